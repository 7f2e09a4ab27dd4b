''' <summary>
''' a)索の弾性を考慮した離隔検討) of the TALNENIX report: Wire_3_9_SI's sheet, printing the terms of
''' RikakuPrint row 1.
''' </summary>
Public Class Wire_3_9_TALNENIX
    Inherits junkan.Wire_3_9_SI

    Public Sub New()
        MyBase.New()
        printRow = Module1.TALNENIX
    End Sub
End Class
