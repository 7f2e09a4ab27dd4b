' Stand-in support, not part of any outside library: the one point where the stand-ins
' (Gslsn08's MessageBoxCust and PLCMessage) show a message. A test's own call sets Answer to
' answer the messages itself, so that no message box waits for a click.
Namespace Stubs

    Public Module MessagePoint

        ''' <summary>When set, it receives (text, caption, buttons) and its result is the answer; no box is shown.</summary>
        Public Answer As Func(Of String, String, MessageBoxButtons, DialogResult)

        Public Function Show(ByVal text As String, ByVal caption As String, ByVal buttons As MessageBoxButtons, _
                             ByVal icon As MessageBoxIcon, _
                             Optional ByVal defaultButton As MessageBoxDefaultButton = MessageBoxDefaultButton.Button1) As DialogResult
            If Answer IsNot Nothing Then Return Answer(text, caption, buttons)
            Return MessageBox.Show(text, caption, buttons, icon, defaultButton)
        End Function

    End Module

End Namespace
