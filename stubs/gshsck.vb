' Stand-in for gshsck, the hardware-key (dongle) licence check. There is no key here: the check
' always refuses, so IstFrmHaspCheck is always Nothing.
Namespace gshsck

    Public Class FrmHsck
        Inherits Form

        ''' <summary>The checked key's form, or Nothing when the key check fails. No key exists here.</summary>
        Public Shared ReadOnly Property IstFrmHaspCheck() As FrmHsck
            Get
                Return Nothing
            End Get
        End Property

    End Class

End Namespace
