' A partial class derived from Base_WireSI that adds an ActiveReports detail section and leaves
' all disposal to the base.
Option Strict Off
Option Explicit On

Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document

Partial Public Class Wire_3_5_SI
    Inherits Base_WireSI
#Region " Windows フォーム デザイナで生成されたコード "

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub


#End Region


    ''' <summary>
    ''' WithEvents allows Handles clauses to bind this section's events.
    ''' </summary>
    Private WithEvents Detail As DataDynamics.ActiveReports.Detail

End Class
