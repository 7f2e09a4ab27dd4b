''' <summary>
''' コンクリートブロックの検討サブレポート（3カ所目）
''' </summary>
''' <remarks>入力画面が ModKansuu.DS に置いた全荷重とアンカーの有無を印刷する。</remarks>
Public Class ActReptCon_03
    Dim TaniFlg As Boolean

    ''' <summary>単位の設定（True=TALNENIX[tf]  False=SI[kN]）</summary>
    Public Sub TaniServe(ByRef Tani As Boolean)
        TaniFlg = Tani
    End Sub

    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
        Dim row As DataRow = ModKansuu.DS.Tables(FrmConInput.TBL_INPUT).Rows(0)
        txtKaju.Text = row(FrmConInput.CLM_KAJU).ToString
        If TaniFlg = True Then
            txtTani.Text = "[tf]"
        Else
            txtTani.Text = "[kN]"
        End If
        If row(FrmConInput.CLM_ANKA) = True Then
            txtAnka.Text = "設ける"
        Else
            txtAnka.Text = "設けない"
        End If
    End Sub
End Class
