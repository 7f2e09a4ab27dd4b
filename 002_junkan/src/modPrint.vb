''' <summary>
''' Holds one finished-calculation flag per calcType in a module-level array, which forms read to
''' decide which results can be printed.
''' </summary>
Module modPrint
    Private Const PRINTITEMNUM As Integer = 4
    Private info(PRINTITEMNUM - 1) As Boolean
    Public Enum calcType
        WIRE
        SHITU
        MARU
        CON
        NUM
    End Enum

    Public Sub PINF_setCalcFin(ByVal calcType As calcType, ByVal fin As Boolean)
        ' calcType.NUM equals PRINTITEMNUM, one past the last index, so passing it here or to
        ' PINF_getCalcFin throws IndexOutOfRangeException.
        info(calcType) = fin
    End Sub
    Private Sub PINF_resetALL()
        For ii As Integer = 0 To PRINTITEMNUM - 1
            info(ii) = Nothing
        Next
    End Sub
    Public Function PINF_getCalcFin(ByVal calcType As calcType) As Boolean

        Return info(calcType)


    End Function

    Public Function PINF_CheckPrintItem() As Boolean
        Dim i As Integer = 0

        For i = 0 To PRINTITEMNUM - 1
            If info(i) Then
                Return True
            End If
        Next

        Return False
    End Function


End Module
