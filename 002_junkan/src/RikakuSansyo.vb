' Lists the *.jsk data files in the folder given to the constructor, lets the user pick one and a
' unit system, and opens RikakuMain in quotation mode with that file's data. loadDir_DGV
' deserializes each file once to fill the grid, whose columns hold the file name, the first
' RikakuInput row's Name, the full path and the last-write date. A file that fails to load keeps
' only its name, gets a grey row and a Nothing path, and btnSelect_Click uses that Nothing path to
' refuse it.
Imports junkan.DataSetJunkan
Imports System.IO
Imports System.Xml.Serialization
Public Class RikakuSansyo


    ' Ｍ．Ｄ・工事報告書の参照ダイアログ
    '
    ' 機能　：　引用（初期設定）用のデータを選択する
    ' 　　　　　所定のフォルダにあるファイルのリストを表示し、選択された
    ' 　　　　　データから入力パラメータを抽出する。
    '
    ' 更新　：　H.21/1/13
    '
    '

    Private m_DirPath As String     ' ファイルを検索するディレクトリpath

    Private Const WM_CLOSE As Integer = 16
    Private Const WM_SYSCOMMAND As Integer = &H112
    Private Const SC_CLOSE As Integer = &HF060

#Region " コンストラクタ "

    Public Sub New(ByVal dirPath As String)

        ' この呼び出しは、 Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' 画面の中心表示
        Me.CenterToScreen()

        ' 初期設定で表示するフォルダ
        m_DirPath = dirPath

        ' 所定のフォルダｐａｔｈ以下にある計算データファイルをdgvに表示する
        loadDir_DGV()

    End Sub
#End Region

#Region " Eventハンドラ "
#Region " RikakuSansyo_Load "
    Private Sub RikakuSansyo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The guard avoids indexing row 0 of an empty grid when the folder has no *.jsk files.
        If dgvFiles.RowCount > 0 Then
            setFileState(0)
        End If

    End Sub
#End Region

#Region " 前へ "
    Private Sub btnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack.Click
        ' Owner is dereferenced, so whoever shows this form must set itself as owner.
        Me.Owner.Visible = True
        Me.Close()
    End Sub
#End Region

#Region " 選択 "
    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click
        Dim frmMain As New RikakuMain
        Dim ds As New DataSetJunkan

        ' Column 2 holds the full path, or Nothing for a damaged file.
        Dim filePath As String = dgvFiles.CurrentRow.Cells(2).Value

        ' 該当行のパスが nothing のときは終了
        If filePath = Nothing Then
            PLCMessage.Share.MSG_DamageFileOpen()
            Exit Sub
        End If

        ' 単位系の取得
        Dim unit As Integer
        ' Neither button starts checked, so the user must pick a unit. 0 means SI and 1 means TALNENIX
        ' when passed to setUnit.
        If rdoSI.Checked = True Then
            unit = SI
        ElseIf rdoTALNENIX.Checked = True Then
            unit = TALNENIX
        Else
            Gslsn08.Win.Forms.MessageBoxCust.Show("引用データの単位を選択して下さい。", "引用データ単位選択", MessageBoxButtons.OK, _
                                             MessageBoxIcon.Question)
            Exit Sub
        End If

        ' データセットへの読み込み
        ds.Clear()
        ' The file is read again here with ReadXml into a fresh dataset, apart from the
        ' XmlSerializer pass that built the list.
        ds.ReadXml(filePath)
        PINF_setCalcFin(calcType.WIRE, False)
        PINF_setCalcFin(calcType.SHITU, False)

        ' The dialog is hidden, not closed, so it can still act as owner of the modal RikakuMain
        ' below.
        Me.Visible = False

        ' 単位系を引き渡す
        ' setUnit clears the rope lists' choice, so it comes before the data that sets the rope names.
        frmMain.setUnit(unit)

        ' DB に保存されているデータを引数で渡す
        frmMain.setSansyoData(ds)

        ' 引用モードでダイアログ表示
        frmMain.ShowDialog(Me)
        ' ShowDialog returns only after RikakuMain closes, so disposing it here follows its use.
        frmMain.Dispose()

    End Sub
#End Region

#Region " メインメニュー "
    Private Sub btnMainMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMainMenu.Click
        GotoMainMenu()

    End Sub
#End Region
#End Region

#Region " 所定のフォルダ以下にあるファイルリストを表示する - loadDir_DGV(m_DirPath) - "
    Private Sub loadDir_DGV()
        Dim filePath() As String = Directory.GetFiles(m_DirPath, "*.jsk")

        ' Sizing the grid first lets each row be filled by index; with no files the grid stays
        ' empty.
        dgvFiles.RowCount = filePath.Length

        For i As Integer = 0 To filePath.Length - 1
            Try
                Dim ds As DataSetJunkan

                ' 破損ファイルはシリアライズのときに例外発生するんだって！！！
                Dim Myserializer As New XmlSerializer(GetType(DataSetJunkan))
                ' The stream is closed in Finally even when Deserialize throws, and the exception
                ' then reaches the outer Catch.
                Dim MyFilestream As New FileStream(filePath(i), FileMode.Open, FileAccess.Read)
                Try
                    ds = CType(Myserializer.Deserialize(MyFilestream), DataSetJunkan)
                Finally
                    MyFilestream.Close()
                End Try

                dgvFiles.Item(0, i).Value = Path.GetFileName(filePath(i))
                ' An empty RikakuInput table throws here as well, so such a file is also marked
                ' broken.
                dgvFiles.Item(1, i).Value = ds.RikakuInput(0).Name
                dgvFiles.Item(2, i).Value = filePath(i)
                ' Only successful rows get a date, so setFileState shows a blank date for broken
                ' rows.
                dgvFiles.Item(3, i).Value = Format(File.GetLastWriteTime(filePath(i)), "yyyy年M月d日")
            Catch ex As Exception
                dgvFiles.Item(0, i).Value = Path.GetFileName(filePath(i))
                dgvFiles.Item(1, i).Value = "ファイルが壊れています。"
                ' This Nothing is the marker btnSelect_Click checks to reject the row.
                dgvFiles.Item(2, i).Value = Nothing
                dgvFiles.Rows(i).DefaultCellStyle.BackColor = Color.LightGray

            End Try
        Next

        ' 最初の行を選択状態にする
        If dgvFiles.SelectedRows.Count > 0 Then
            dgvFiles.SelectedRows(0).Selected = True
        End If
    End Sub
#End Region

#Region " DGV-RowIndex変更⇒テキストボックス表示切換"

    Private Sub dgvFiles_RowEnter(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvFiles.RowEnter
        ' e.RowIndex is the row being entered, so the labels follow both keyboard and mouse moves.
        setFileState(e.RowIndex)

    End Sub
#End Region

#Region " 表示切換 - setFileState(index) - "
    Private Sub setFileState(ByVal index As Integer)
        With dgvFiles.Rows(index)
            lblFileName.Text = .Cells(0).Value
            lblSakName.Text = .Cells(1).Value
            lblDate.Text = .Cells(3).Value
        End With
    End Sub
#End Region

#Region " DGV-Focus"
    Private Sub dgvFiles_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvFiles.Enter
        rtxtMsg.Text = "  <<ファイル名・索道名選択>>" & vbCrLf & _
                       "　使用したいファイルを選択します。"
    End Sub
#End Region

#Region " SI"
    ''' <summary>
    ''' The hover handlers only change the help text; the unit itself is read from the radio buttons
    ''' when Select is pressed.
    ''' </summary>
    Private Sub rdoSI_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoSI.MouseHover
        rtxtMsg.Text = "  <<単位系>>" & vbCrLf & vbCrLf & _
                       "  引用する単位系を【SI単位系】に切り替えます。"
    End Sub
#End Region

#Region " TALNENIX"
    Private Sub rdoTALNENIX_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoTALNENIX.MouseHover
        rtxtMsg.Text = "  <<単位系>>" & vbCrLf & vbCrLf & _
                       "  引用する単位系を【CGS単位系】に切り替えます。"
    End Sub
#End Region

#Region " WndProc - 閉じるボタン処理"

    ''--------------------------------------------------------------
    ''<summary>閉じるボタン処理</summary>
    ''<param name="m"></param>
    ''<remarks></remarks>
    ''--------------------------------------------------------------
    <System.Diagnostics.DebuggerStepThrough()> _
    Protected Overrides Sub WndProc(ByRef m As System.Windows.Forms.Message)
        Select Case m.Msg
            Case WM_SYSCOMMAND
                ' The low four bits of WParam are masked off before comparing; for example &HF062
                ' And &HFFF0 gives &HF060, which still counts as close.
                If (m.WParam.ToInt32() And &HFFF0) = SC_CLOSE Then
                    ' A close from the title bar or system menu ends the whole application, and
                    ' Exit Sub keeps the message from the base handler.
                    AppEnd()
                    Exit Sub
                End If
            Case WM_CLOSE
        End Select

        ' Every other message, WM_CLOSE included, gets the default handling.
        MyBase.WndProc(m)
    End Sub

#End Region

End Class
