' Builds this report's formula text and bound fields from MyData when the inherited DataInitialize
' event fires. The Tp values of the EiSekkeiSI rows are joined into an addition expression that is
' split across two text boxes. The left finishing field is bound to whichever of OTT and OTTM is
' larger, and ETA is shown divided by 100.
Partial Public Class Wire_5_3_SI
    Inherits junkan.Base_WireSI

    Public Sub New()
        InitializeComponent()
        ' Base_WireSI_DataInitialize is attached to the same event that Wire_5_3_DataInitialize
        ' handles through Handles, so both run when it is raised.
        AddHandler DataInitialize, AddressOf Base_WireSI_DataInitialize
    End Sub

    '*****************************************************************************************************
    '　機能：イベントプロシージャ
    '*****************************************************************************************************

    '*****************************************************************************************************
    '　機能：初期処理
    '　引数：sender : 呼び出し元を参照している変数
    '　　　：e      : イベント データを格納していイベント オブジェクト
    '　戻値：なし
    '*****************************************************************************************************
    Private Sub Wire_5_3_DataInitialize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.DataInitialize
        '---------------------------------------------------------------------------
        '  画面で入力された数値をセットする
        '---------------------------------------------------------------------------
        'OTP(Max)
        txtSikiOTPM.Text = Format(MyData.EiSekkeiSI(0).Tp, "0.00")
        Dim intI As Integer

        If MyData.EiSekkeiSI.Rows.Count > 1 Then
            ' Row 0 is written above, so appending starts at index 1; the upper bound comes from
            ' Jyudan's row count, while the values are read from EiSekkeiSI.
            For intI = 1 To MyData.Jyudan.Rows.Count - 1
                ' With 13 Jyudan rows, rows 1 to 10 extend txtSikiOTPM and rows 11 to 12 extend
                ' txtSikiOTPM_2, whose text then begins with " + ".
                If intI >= 11 Then
                    '２パス目以降のコントロールに対して加算式の文字列を設定する(LAYERSが11から)
                    txtSikiOTPM_2.Text += " + " & Format(MyData.EiSekkeiSI(intI).Tp, "0.00")
                Else
                    '１パス目のコントロールに対して加算式の文字列を設定する
                    txtSikiOTPM.Text += " + " & Format(MyData.EiSekkeiSI(intI).Tp, "0.00")
                End If
            Next intI
        End If

        '片側仕上
        With MyData.RikakuPrint(0)
            ' PS_R is bound to OTQM in both branches. With OTT 1.20 and OTTM 1.00, PS_L is bound
            ' to OTT; when the two are equal, it is bound to OTTM.
            If .OTT > .OTTM Then
                PS_L.DataField = "OTT"
                PS_R.DataField = "OTQM"
            Else
                PS_L.DataField = "OTTM"
                PS_R.DataField = "OTQM"
            End If
        End With
        '入り側入力ETA
        lblETA.Text = Format(MyData.RikakuInput(0).ETA / 100, "0.00")
    End Sub

    Private Sub Detail_Format(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Detail.Format

    End Sub
End Class
