' Fills the report when its data is initialized: it writes a sum of Tp values across two text
' boxes, picks the left and right data fields by comparing OTT with OTTM, and shows ETA scaled
' down by 100.
Partial Public Class Wire_5_3_TALNENIX
    Inherits Base_WireTALNENIX

    Public Sub New()
        MyBase.New()
        'この呼び出しはデザイナで必要です。
        InitializeComponent()
        'InitializeComponent() 呼び出しの後で初期化処理を追加します。
        AddHandler Me.DataInitialize, AddressOf Base_WireTALNENIX_DataInitialize
    End Sub

    Private Sub Wire_5_3_DataInitialize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.DataInitialize
        Me.txtSikiOTPM.Text = Format(MyData.EiSekkeiTALNENIX(0).Tp, "0.0")
        If MyData.EiSekkeiTALNENIX.Rows.Count > 1 Then
            For i As Integer = 1 To MyData.Jyudan.Rows.Count - 1
                ' Indexes 1 to 10 extend the first box and later ones extend the second, so Tp
                ' values 1.2 and 2 give "1.2 + 2.0".
                If i >= 11 Then
                    Me.txtSikiOTPM_2.Text &= " + " & Format(MyData.EiSekkeiTALNENIX(i).Tp, "0.0")
                Else
                    Me.txtSikiOTPM.Text &= " + " & Format(MyData.EiSekkeiTALNENIX(i).Tp, "0.0")
                End If

            Next
        End If
        With MyData.RikakuPrint(1)
            ' Only the left field switches, to OTT when it exceeds OTTM; PS_R binds OTQM either
            ' way.
            If .OTT > .OTTM Then
                PS_L.DataField = "OTT"
                PS_R.DataField = "OTQM"
            Else
                PS_L.DataField = "OTTM"
                PS_R.DataField = "OTQM"
            End If
        End With
        ' An ETA of 150 shows as 1.50.
        lblETA.Text = Format((MyData.RikakuInput(1).ETA / 100), "0.00")
    End Sub
    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format

    End Sub
End Class
