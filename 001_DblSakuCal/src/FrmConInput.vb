Imports Gslsn08.Win.Forms

''' <summary>
''' コンクリートブロックの入力画面
''' </summary>
''' <remarks>
''' 全荷重・単位・アンカーの有無を保持し、設計データの参照（ENTファイル）、
''' 保存・読込（CALファイル）、印刷を行う。値は ModKansuu.DS に置いて保存・印刷する。
''' </remarks>
Public Class FrmConInput

    ''' <summary>ModKansuu.DS の入力値テーブル名と列名</summary>
    Friend Const TBL_INPUT As String = "コンクリートブロック"
    ''' <summary>
    ''' ActReptCon_01 reads the load and anchor columns by these names.
    ''' </summary>
    Friend Const CLM_KAJU As String = "荷重"
    Friend Const CLM_TANI As String = "単位"
    Friend Const CLM_ANKA As String = "アンカー"

    ''' <summary>
    ''' The menu checks start from the saved settings, and tsmSetting_Click writes them back.
    ''' </summary>
    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        Me.Icon = My.Resources.icon
        Me.picSokumen.Image = My.Resources.側面
        Me.picSyoumen.Image = My.Resources.正面
        Me.tsmTaniTrans.Checked = My.Settings.tsmTaniTrans
        Me.tsmSankouchiRendou.Checked = My.Settings.SankouchiRendou
        Me.tsmAutoSave.Checked = My.Settings.AutoSave

    End Sub

    ''' <summary>
    '''参照した全荷重を受け取る（参考値連動のときは入力値にも入れる）
    ''' </summary>
    ''' <param name="kaju">全荷重（TALNENIX:[tf]、SI:[kN]）</param>
    Public Sub NecesarryDataServing(ByVal kaju As String)
        ' The reference label uses the unit text shown when the value arrives.
        lblSankouchi.Text = kaju & " " & lblTani.Text
        If tsmSankouchiRendou.Checked = True Then
            txtKaju.Text = kaju
        End If
    End Sub

    ''' <summary>
    '''単位切替（単位変換がチェックされているときは入力値を変換する）
    ''' </summary>
    Private Sub rdoTaniTalnenix_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdoTaniTalnenix.CheckedChanged
        ' CheckedChanged fires both when the TALNENIX option is checked and when it is unchecked,
        ' so the Else branch handles switching to SI.
        Dim kaju As Decimal
        If rdoTaniTalnenix.Checked = True Then
            lblTani.Text = "[tf]"
            ' Text that is not a number is left as it is; the tf result is shown with two
            ' decimals.
            If tsmTaniTrans.Checked AndAlso Decimal.TryParse(txtKaju.Text, kaju) Then
                txtKaju.Text = ModKansuu.TaniTrans(kaju, TaniTrans_Type.kN_To_tf, 2).ToString("0.00")
            End If
        Else
            lblTani.Text = "[kN]"
            If tsmTaniTrans.Checked AndAlso Decimal.TryParse(txtKaju.Text, kaju) Then
                txtKaju.Text = ModKansuu.TaniTrans(kaju, TaniTrans_Type.tf_To_kN, 1).ToString
            End If
        End If
    End Sub

    ''' <summary>
    '''設計データ（ENTファイル）の参照
    ''' </summary>
    Private Sub tsmConSansyo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsmConSansyo.Click
        ' An empty result ends the command before the reference screen is made.
        Dim folder As String = ModKansuu.FolderDataImport()
        If folder = "" Then Exit Sub

        Dim frm As New FrmConSansyo
        Dim cnt As Integer
        Dim files() As String = frm.GetInsideFolderFilePaths(folder, cnt)
        If cnt = 0 Then
            'フォルダが読めないときはメッセージ表示済み
            If files(0) <> "エラー" Then
                MessageBoxCust.Show("このフォルダには、参照ファイル（ENTファイル）がありません。", "参照ファイルなし", _
                                    MessageBoxButtons.OK, MessageBoxIcon.Hand)
            End If
            ' The reference screen is never shown on this path, so it is disposed here.
            frm.Dispose()
            Exit Sub
        End If
        ' The unit is passed before the names are listed.
        frm.TaniServe(rdoTaniTalnenix.Checked)
        frm.SakudouNameShow(files, cnt)
        '選択すると参照画面は隠れる（閉じない）ため、モードレスで表示する
        frm.Show(Me)
    End Sub

    ''' <summary>
    '''入力値をデータセットに置く
    ''' </summary>
    Private Sub SetDS()
        ' The table is created on first use, with the load as String and the unit and anchor as
        ' Boolean.
        Dim tbl As DataTable = ModKansuu.DS.Tables(TBL_INPUT)
        If tbl Is Nothing Then
            tbl = ModKansuu.DS.Tables.Add(TBL_INPUT)
            tbl.Columns.Add(CLM_KAJU, GetType(String))
            tbl.Columns.Add(CLM_TANI, GetType(Boolean))
            tbl.Columns.Add(CLM_ANKA, GetType(Boolean))
        End If
        ' Clearing keeps exactly one row, which GetDS and the report read as row 0.
        tbl.Rows.Clear()
        tbl.Rows.Add(txtKaju.Text, rdoTaniTalnenix.Checked, chkAnka.Checked)
    End Sub

    ''' <summary>
    '''データセットの値を画面に表示する
    ''' </summary>
    Private Sub GetDS()
        Dim tbl As DataTable = ModKansuu.DS.Tables(TBL_INPUT)
        ' When nothing has been loaded, the screen keeps its current values.
        If tbl Is Nothing OrElse tbl.Rows.Count = 0 Then Exit Sub
        'TALNENIX / SI の切替で値が変換されないように単位を先に戻す
        rdoTaniTalnenix.Checked = tbl.Rows(0)(CLM_TANI)
        rdoTaniSI.Checked = Not rdoTaniTalnenix.Checked
        ' The saved text then overwrites any value the unit switch above converted.
        txtKaju.Text = tbl.Rows(0)(CLM_KAJU)
        chkAnka.Checked = tbl.Rows(0)(CLM_ANKA)
    End Sub

    Private Sub tsmSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsmSave.Click
        ' The table is refreshed first, so the file holds the current screen values.
        SetDS()
        ModKansuu.CalResultFileSave()
    End Sub

    Private Sub tsmOpen_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsmOpen.Click
        ' The screen is filled only when the import reports success.
        If ModKansuu.CalFileImport(ModKansuu.DataImportDialog()) = True Then
            GetDS()
        End If
    End Sub

    Private Sub btnPrint_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        ' The report reads ModKansuu.DS, so the table is refreshed before the report opens.
        SetDS()
        Using frm As New FrmConActRpt
            frm.PrintData(rdoTaniTalnenix.Checked, chkAnka.Checked)
            frm.ShowDialog(Me)
        End Using
    End Sub

    ''' <summary>
    '''設定の変更
    ''' </summary>
    Private Sub tsmSetting_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles tsmTaniTrans.Click, tsmSankouchiRendou.Click, tsmAutoSave.Click
        ' One handler serves all three menu items and writes all three settings on each click.
        My.Settings.tsmTaniTrans = tsmTaniTrans.Checked
        My.Settings.SankouchiRendou = tsmSankouchiRendou.Checked
        My.Settings.AutoSave = tsmAutoSave.Checked
    End Sub

    ''' <summary>
    '''設定の自動保存
    ''' </summary>
    Private Sub FrmConInput_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Without AutoSave, this form does not save changed settings.
        If My.Settings.AutoSave = True Then
            My.Settings.Save()
        End If
    End Sub

    ''' <summary>
    '''終了
    ''' </summary>
    Protected Overridable Sub tsmExit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsmExit.Click
        ' Overridable, so a derived form can replace the exit; FrmConc sends it to its own end
        ' processing.
        Me.Close()
    End Sub

End Class
