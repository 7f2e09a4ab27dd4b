Imports System.Windows.Forms.DataGridView
Imports System.IO
Imports System.Runtime.Serialization.Formatters.Binary
Imports PLCMessage

Public Class FrmConSansyo
    ''' <summary>
    '''参照する設計データの単位設定
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Const TALNENIX As Integer = 0
    Public Const SI As Integer = 1

    ''' <summary>
    '''フォルダから取って来たデータセット
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public DS As New DataSet

    ''' <summary>
    '''取って来たファイルの置いてある場所
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public FileName As String

    ''' <summary>
    '''単位を保存
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private m_unitType As Integer = NON

    ''' <summary>
    '''フォームを閉じる時の値
    ''' </summary>
    ''' <remarks></remarks>
    Private Const NON As Integer = -1

    ''' <summary>
    '''各点張力を取り込む配列
    ''' </summary>
    ''' <remarks></remarks>
    Public NeedValue_TALNENIX(,) As Double = Nothing
    ''' <summary>
    ''' Both arrays share one layout: the first index 0..2 holds Tsmax, Tomax and Tmmax in that
    ''' order, and the second index is the grid row the values belong to.
    ''' </summary>
    Public NeedValue_SI(,) As Double = Nothing

    ''' <summary>
    '''計算データが存在するかどうか
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public CalDataExist() As Boolean = Nothing

    ''' <summary>
    '''選択された行を把握するためのもの
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public RowIndex As Integer

    ''' <summary>
    '''単位の設定（True=TALNENIX  false=SI)
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public SansyoTani As Boolean

    ''' <summary>
    ''' The two buttons are told apart by their Tag. Tag 1 imports the file of the current row and
    ''' passes the computed total to the owning input form. Tag 2 closes this form.
    ''' </summary>
    Private Sub MenuBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSentaku.Click, btnMenu.Click
        Select Case sender.tag
            Case 1
                ' With no current row there is nothing to import, so the click is ignored.
                If DataGridView_Cust1.CurrentRow Is Nothing Then
                    Exit Sub
                End If
                'データのインポートに成功したとき 
                If ModKansuu.CalFileImport(DataGridView_Cust1.Rows(DataGridView_Cust1.CurrentRow.Index).Cells(2).Value) = False Then
                    ' On import failure the form stays open so another row can be chosen.
                    Exit Sub
                End If
                ' The owner must be a FrmConInput. lblKaju already holds the total computed in
                ' RowEnter for the selected row, in the chosen unit.
                Dim frmInput As FrmConInput = Me.Owner
                frmInput.NecesarryDataServing(lblKaju.Text)
                ' Hide rather than Close keeps the grid and the loaded arrays for the next time
                ' the form is shown.
                Me.Hide()
            Case 2
                Close()
        End Select
    End Sub

    '''<summary>
    '''グリッド設定時の処理
    '''</summary>
    Public Sub DataGridSetting1()
        DataGridView_Cust1.AllowUserToDeleteRows = False '削除サセズ
        DataGridView_Cust1.AllowUserToOrderColumns = False '列移動サセズ
        DataGridView_Cust1.AllowUserToResizeColumns = False '列高さ移動サセズ
        DataGridView_Cust1.AllowUserToResizeColumns = False '列幅移動サせズ
        DataGridView_Cust1.AllowUserToResizeRows = False '行数移動サセズ
        DataGridView_Cust1.ImeMode = ImeMode.Off

    End Sub

    ''' <summary>
    '''エンターの処理
    ''' </summary>
    ''' <param name="sender">通知された対象オブジェクト</param>
    ''' <param name="e">通知された内容のクラス</param>
    Private Sub FrmConSansyo_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        '何でも返り時エンター可
        If e.KeyCode = Keys.Enter Then
            '入力中のテキストがネクストに行くのを防ぐ
            Dim inGrid As Boolean = False
            ' Enter is left to the grid and its combo editor, so the focus only moves when another
            ' control is active.
            If TypeOf Me.ActiveControl Is DataGridView_Cust OrElse _
                TypeOf Me.ActiveControl Is DataGridViewComboBoxEditingControl Then _
                inGrid = True

            If Not inGrid Then
                'シフト＋エンターで連動して戻る
                Dim enterFlg As Boolean
                ' When Shift is held, enterFlg is False and SelectNextControl moves focus backward
                ' instead of forward.
                enterFlg = (e.Modifiers <> Keys.Shift)
                Me.SelectNextControl(Me.ActiveControl, enterFlg, True, True, True)
            End If
        End If

        ' When the key code equals the combined Shift|Enter value, focus steps backward from this
        ' form within its top-level control, again skipping grids.
        If e.KeyCode = (Keys.Shift Or Keys.Enter) Then
            '入力中のテキストがネクストに行くのを防ぐ
            Dim inGrid As Boolean = False
            If TypeOf Me.ActiveControl Is DataGridView_Cust OrElse _
                TypeOf Me.ActiveControl Is DataGridViewComboBoxEditingControl Then _
                inGrid = True

            If Not inGrid Then
                'シフト＋エンターで連動して戻る
                Dim enterFlg As Boolean
                enterFlg = (e.Modifiers <> Keys.Shift)
                Me.TopLevelControl.SelectNextControl(Me, False, True, True, True)
            End If
        End If

    End Sub

    ''' <summary>
    '''索道名等を取って来る場所にあるファイルを取って来る
    ''' </summary>
    ''' <param name="FolderPath">取って来たい場所</param>
    ''' <returns>取って来たパスが返ってくる</returns>
    ''' <remarks></remarks>
    Public Function GetInsideFolderFilePaths(ByVal FolderPath As String, ByRef FileCount As Integer) As String()
        Dim fn As String
        ' Paths are stored from index 1 up to FileCount. Index 0 is a spare slot that is only
        ' filled on error.
        Dim FilePaths(0) As String
        FileCount = 0
        Try
            For Each fn In Directory.GetFiles(FolderPath, "*.ent")
                FileCount += 1
                ' The array grows by one per file, so with 3 .ent files it ends as 0..3 with paths
                ' in 1..3.
                ReDim Preserve FilePaths(FileCount)
                FilePaths(FileCount) = fn
            Next fn
            If FileCount = 0 Then

                GetInsideFolderFilePaths = FilePaths
            Else
                GetInsideFolderFilePaths = FilePaths
            End If

        Catch ex As Exception
            ' If GetFiles throws, FileCount stays 0 and the caller gets a one-element array whose
            ' slot 0 holds the error marker.
            S008DblEndless.MSG_FolderErr(ex)
            FilePaths(0) = "エラー"
            GetInsideFolderFilePaths = FilePaths
        End Try

    End Function

    ''' <summary>
    '''索道名を表示する
    ''' </summary>
    ''' <param name="FilePaths">取ってき得たいファイルの場所</param>
    ''' <param name="FileCount">取って来たファイルの数</param>
    ''' <remarks></remarks>
    Public Sub SakudouNameShow(ByVal FilePaths() As String, ByVal FileCount As Integer)
        ' Expects FilePaths filled from index 1 to FileCount, as GetInsideFolderFilePaths returns
        ' them. Each file is a binary-serialized DataSet that is read through DataSetBinder.
        Dim fs As FileStream
        Dim bf As New Runtime.Serialization.Formatters.Binary.BinaryFormatter
        bf.Binder = New DataSetBinder

        ' k is the 1-based count of grid rows filled so far. Row k-1 and array column k-1 receive
        ' the next file.
        Dim k As Integer = 1
        Dim j As Integer = 1
        Dim strFilename As String = FilePaths(1)

        For j = 1 To FileCount
            strFilename = FilePaths(j)

            ' The stream is opened outside the Try, so a file that cannot be opened is not caught
            ' here.
            fs = New FileStream(strFilename, FileMode.Open, FileAccess.Read, FileShare.ReadWrite)
            ' The arrays are resized before parsing so that the Catch branch can still write
            ' CalDataExist(k-1). Only the last dimension is preserved-resized, which VB allows.
            ReDim Preserve NeedValue_TALNENIX(2, k)
            ReDim Preserve NeedValue_SI(2, k)
            ReDim Preserve CalDataExist(k)

            Try
                DS.Clear()
                DS = bf.Deserialize(fs)

                ' A file with no usable name row is skipped: no grid row is added and k is not
                ' advanced, so the next file reuses the same slot.
                If DS.Tables("索道名") IsNot Nothing AndAlso _
                    DS.Tables("索道名").Rows.Count > 0 AndAlso _
                    DS.Tables("索道名").Rows(0)("索道名") IsNot Nothing Then

                    DataGridView_Cust1.RowCount = k
                    DataGridView_Cust1.Rows(k - 1).Cells(0).Value = Path.GetFileName(strFilename)

                    DataGridView_Cust1.Rows(k - 1).Cells(1).Value = DS.Tables("索道名").Rows(0)("索道名")
                    ' Column 2 keeps the full path, which MenuBtn_Click later hands to
                    ' CalFileImport.
                    DataGridView_Cust1.Rows(k - 1).Cells(2).Value = strFilename

                    ReDim Preserve NeedValue_TALNENIX(2, k)
                    ReDim Preserve NeedValue_SI(2, k)
                    ' Row 0 of the result table holds the TALNENIX-unit values and row 1 holds the
                    ' SI values of the same quantity.
                    NeedValue_TALNENIX(0, k - 1) = DS.Tables("ワイヤ検討結果").Rows(0)("HSAKUTMAX") 'Tsmax
                    NeedValue_SI(0, k - 1) = DS.Tables("ワイヤ検討結果").Rows(1)("HSAKUTMAX") 'Tsmax
                    NeedValue_TALNENIX(1, k - 1) = DS.Tables("ワイヤ検討結果").Rows(0)("TSMAX1") 'Tomax
                    NeedValue_SI(1, k - 1) = DS.Tables("ワイヤ検討結果").Rows(1)("TSMAX1") 'Tomax
                    NeedValue_TALNENIX(2, k - 1) = DS.Tables("ワイヤ検討結果").Rows(0)("TNMAX")  'Tmmax
                    NeedValue_SI(2, k - 1) = DS.Tables("ワイヤ検討結果").Rows(1)("TNMAX")  'Tmmax

                    CalDataExist(k - 1) = True
                    k = k + 1
                End If
            Catch ex As Exception
                ' A deserialization error or a missing result table lands here. The row is still
                ' shown, greyed and marked as having no data, so RowEnter blanks its values.
                ' Column 2 keeps a path only if it was set before the failure.
                DataGridView_Cust1.RowCount = k
                DataGridView_Cust1.Rows(k - 1).Cells(1).Value = "ファイルが壊れています。"
                DataGridView_Cust1.Rows(k - 1).Cells(0).Value = Path.GetFileName(strFilename)
                DataGridView_Cust1.Rows(k - 1).DefaultCellStyle.BackColor = Color.LightGray
                CalDataExist(k - 1) = False
                k = k + 1
            End Try

            fs.Close()
        Next

    End Sub

    ''' <summary>
    '''選択されたときの行を把握する
    ''' </summary>
    ''' <param name="sender">通知された対象オブジェクト</param>
    ''' <param name="e">通知された内容のクラス</param>
    ''' <remarks></remarks>
    Private Sub DataGridView_Cust1_RowEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView_Cust1.RowEnter
        ' RowIndex is shared with rdoKgf_Click and relies on grid rows matching the array columns
        ' filled in SakudouNameShow.
        RowIndex = e.RowIndex
        lblFile.Text = DataGridView_Cust1.Rows(RowIndex).Cells(0).Value
        lblsakuName.Text = DataGridView_Cust1.Rows(RowIndex).Cells(1).Value


        If CalDataExist(RowIndex) = True Then
            If SansyoTani = True Then
                ' TALNENIX values are divided by 1000 to match the [tf] labels set in Load.
                lblTsmax.Text = Format(NeedValue_TALNENIX(0, RowIndex) / 1000, "######0.00")
                lblTomax.Text = Format(NeedValue_TALNENIX(1, RowIndex) / 1000, "######0.00")
                lblTmmax.Text = Format(NeedValue_TALNENIX(2, RowIndex) / 1000, "######0.00")
                ' The total is Tsmax + 2·Tomax + Tmmax. For example, 1500, 800 and 700 give
                ' (1500+1600+700)/1000 = 3.80.
                lblKaju.Text = Format((NeedValue_TALNENIX(0, RowIndex) + 2 * NeedValue_TALNENIX(1, RowIndex) + NeedValue_TALNENIX(2, RowIndex)) / 1000, "##0.00")


            ElseIf SansyoTani = False Then
                lblTsmax.Text = Format(NeedValue_SI(0, RowIndex), "######0.0")
                lblTomax.Text = Format(NeedValue_SI(1, RowIndex), "######0.0")
                lblTmmax.Text = Format(NeedValue_SI(2, RowIndex), "#####0.0")
                ' SI values are shown as stored. For example, 12.3 + 2·6.0 + 5.5 = 29.8.
                lblKaju.Text = Format(NeedValue_SI(0, RowIndex) + 2 * NeedValue_SI(1, RowIndex) + NeedValue_SI(2, RowIndex), "##0.0")

            End If
        Else
            ' Rows from broken files clear every value label, so an empty lblKaju is what
            ' MenuBtn_Click would pass on.
            lblTsmax.Text = ""
            lblTomax.Text = ""
            lblTmmax.Text = ""
            lblKaju.Text = ""

        End If

    End Sub

    Private Sub FrmConSansyo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' SansyoTani must be set through TaniServe before the form loads, otherwise the unit
        ' labels use its default False (SI).
        If SansyoTani = True Then 'TALNENIX
            Tani_Syu.Text = "[tf]"
            Tani_Ou.Text = "[tf]"
            Tani_Maki.Text = "[tf]"
            Tani_Shityu.Text = "[tf]"
        ElseIf SansyoTani = False Then 'SI
            Tani_Syu.Text = "[kN]"
            Tani_Ou.Text = "[kN]"
            Tani_Maki.Text = "[kN]"
            Tani_Shityu.Text = "[kN]"
        End If
        DataGridSetting1()
    End Sub

    ''' <summary>
    ''' Uses the same formatting as RowEnter but for the last recorded RowIndex and without checking
    ''' CalDataExist, so it relies on that row having loaded values.
    ''' </summary>
    Private Sub rdoKgf_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        If SansyoTani = True Then 'TALNENIX
            lblTsmax.Text = Format(NeedValue_TALNENIX(0, RowIndex) / 1000, "######0.00")
            lblTomax.Text = Format(NeedValue_TALNENIX(1, RowIndex) / 1000, "######0.00")
            lblTmmax.Text = Format(NeedValue_TALNENIX(2, RowIndex) / 1000, "######0.00")
            lblKaju.Text = Format((NeedValue_TALNENIX(0, RowIndex) + 2 * NeedValue_TALNENIX(1, RowIndex) + NeedValue_TALNENIX(2, RowIndex)) / 1000, "##0.00")
        ElseIf SansyoTani = False Then 'SI
            lblTsmax.Text = Format(NeedValue_SI(0, RowIndex), "######0.0")
            lblTomax.Text = Format(NeedValue_SI(1, RowIndex), "######0.0")
            lblTmmax.Text = Format(NeedValue_SI(2, RowIndex), "#####0.0")
            lblKaju.Text = Format(NeedValue_SI(0, RowIndex) + 2 * NeedValue_SI(1, RowIndex) + NeedValue_SI(2, RowIndex), "##0.0")
        End If
    End Sub

    ''' <summary>
    ''' Only copies the flag into SansyoTani. Tani is not changed despite being passed ByRef.
    ''' </summary>
    Public Sub TaniServe(ByRef Tani As Boolean)
        If Tani = True Then
            'TALNENIX
            SansyoTani = True
        Else
            'SI
            SansyoTani = False
        End If
    End Sub

    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。

    End Sub

End Class
