Option Strict Off
Option Explicit On
Partial Public Class Wire_4_8_SI
    Inherits Base_WireSI

#Region " Windows フォーム デザイナで生成されたコード "

    ''' <summary>
    ''' Adds no cleanup of its own; all disposal is handed to Base_WireSI unchanged.
    ''' </summary>
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    ' メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    Private WithEvents Detail As DataDynamics.ActiveReports.Detail

#End Region

End Class
