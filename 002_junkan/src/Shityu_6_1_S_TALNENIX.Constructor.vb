' Constructor runs base construction and InitializeComponent, then attaches
' Base_ShityuTALNENIX_DataInitialize to the DataInitialize event.
Option Strict Off
Option Explicit On
Partial Public Class Shityu_6_1_S_TALNENIX
    Inherits junkan.Base_ShityuTALNENIX

    Public Sub New()
        MyBase.New()
        InitializeComponent()
        AddHandler Me.DataInitialize, AddressOf Base_ShityuTALNENIX_DataInitialize
    End Sub

End Class
