' Stand-in for Gslsn08, the maker's general library (not available here): only the members that
' the project calls, written from those calls.
Namespace Gslsn08.Win.Forms

    ''' <summary>A message box that behaves as MessageBox.Show.</summary>
    Public Class MessageBoxCust

        Public Shared Function Show(ByVal text As String) As DialogResult
            Return Stubs.MessagePoint.Show(text, "", MessageBoxButtons.OK, MessageBoxIcon.None)
        End Function

        Public Shared Function Show(ByVal text As String, ByVal caption As String, ByVal buttons As MessageBoxButtons, _
                                    ByVal icon As MessageBoxIcon) As DialogResult
            Return Stubs.MessagePoint.Show(text, caption, buttons, icon)
        End Function

        Public Shared Function Show(ByVal text As String, ByVal caption As String, ByVal buttons As MessageBoxButtons, _
                                    ByVal icon As MessageBoxIcon, ByVal defaultButton As MessageBoxDefaultButton) As DialogResult
            Return Stubs.MessagePoint.Show(text, caption, buttons, icon, defaultButton)
        End Function

    End Class

End Namespace

Namespace Gslsn08.Sys

    Public Class MathSn

        ''' <summary>Cuts the value down (toward zero) to the given number of decimal places.</summary>
        Public Shared Function MyRoundDown(ByVal value As Object, ByVal digits As Integer, ByVal flag As Boolean, ByVal format As String) As Double
            Dim scale As Decimal = CDec(10 ^ digits)
            Return CDbl(Decimal.Truncate(CDec(value) * scale) / scale)
        End Function

    End Class

    Public Class ConvertSn

        Public Enum TaniTrans_Type
            ''' <summary>kN/mm² to kgf/mm²</summary>
            tanKG_mm2
            ''' <summary>kgf/mm² to kN/mm²</summary>
            tanKG_cm2
        End Enum

        Private Const G_KN As Decimal = 0.00980665D

        Public Shared Function TaniTrans(ByVal value As Decimal, ByVal type As TaniTrans_Type) As Decimal
            If type = TaniTrans_Type.tanKG_mm2 Then Return value / G_KN
            Return value * G_KN
        End Function

    End Class

    Public Class FormControl

        ''' <summary>Sizes and places the form, kept within the screen's working area.</summary>
        Public Shared Sub ChangeFormSize(ByVal frm As Form, Optional ByVal flag As Boolean = False, _
                                         Optional ByVal width As Integer = 1000, Optional ByVal height As Integer = 860, _
                                         Optional ByVal x As Integer = 0, Optional ByVal y As Integer = 0)
            Dim area As Rectangle = Screen.GetWorkingArea(frm)
            frm.Size = New Size(Math.Min(width, area.Width), Math.Min(height, area.Height))
            frm.Location = New Point(area.Left + Math.Min(x, area.Width - frm.Width), area.Top + Math.Min(y, area.Height - frm.Height))
        End Sub

        Public Shared Sub CenterPosition(ByVal frm As Form)
            Dim area As Rectangle = Screen.GetWorkingArea(frm)
            frm.StartPosition = FormStartPosition.Manual
            frm.Location = New Point(area.Left + (area.Width - frm.Width) \ 2, area.Top + (area.Height - frm.Height) \ 2)
        End Sub

    End Class

End Namespace
