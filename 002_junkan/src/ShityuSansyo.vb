' Lists the .jsk study files of one folder in a grid, lets the user pick one, loads it into the
' shared ComData.MyData and opens ShityuMain modally while this form is hidden. The constructor
' fills the grid before Load runs, Load shows row 0 in the labels, and RowEnter keeps the labels
' in step with the current row. Grid column 2 holds the full path, or Nothing for a file that
' failed to read, which btnSelect uses to refuse that file.
Imports System.IO

Public Class ShityuSansyo

  Private m_DirPath As String

#Region "初期処理"
  ''' <summary>
  ''' 初期処理
  ''' </summary>
  Public Sub New(ByVal dirPath As String)
    MyBase.New()

    Me.InitializeComponent()

    Me.CenterToScreen()

    ' loadDir_DGV reads m_DirPath, so the path must be stored before the grid is filled.
    m_DirPath = dirPath
    Call loadDir_DGV()
  End Sub
#End Region


#Region "読み込み時"
  ''' <summary>
  ''' 読み込み時
  ''' </summary>
  Private Sub ShityuSansyo_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
    Call setFileState(0)
  End Sub
#End Region

#Region "前へ"
  ''' <summary>
  ''' 前へ
  ''' </summary>
  Private Sub btnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack.Click
    Me.Owner.Visible = True

    Me.Close()
  End Sub
#End Region

#Region "選択"
  ''' <summary>
  ''' 選択
  ''' </summary>
  Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click

    Dim myForm As RikakuMain = New RikakuMain

    Dim fileData As DataSetJunkan = New DataSetJunkan

    ' Column 2 is Nothing for a broken file, set by the Catch in loadDir_DGV.
    Dim filePath As String = CType(dgvFiles.CurrentRow.Cells(2).Value, String)
    If filePath = Nothing Then
      PLCMessage.Share.MSG_DamageFileOpen()
      Exit Sub
    End If

    fileData.Clear()
    fileData.ReadXml(filePath)

    ' Clearing before Merge replaces the shared data with the chosen file instead of combining the
    ' two.
    ComData.MyData.Clear()

    ComData.MyData.Merge(fileData)
    ' The pole result shown before belongs to the study replaced here: 計算 sets the flag again.
    PINF_setCalcFin(calcType.SHITU, False)


    Using frmShityuMain As ShityuMain = New ShityuMain

      Me.Visible = False
      ' Passes this form as owner, and it stays hidden until the dialog returns.
      frmShityuMain.ShowDialog(Me)
    End Using

  End Sub
#End Region

#Region "メインメニューへ"
  ''' <summary>
  ''' メインメニューへ
  ''' </summary>
  Private Sub btnMainMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMainMenu.Click
    Call GotoMainMenu()
  End Sub
#End Region


#Region "ディレクトリ内容をDGV表示"
  ''' <summary>
  ''' ディレクトリ内容をDGV表示
  ''' </summary>
  Private Sub loadDir_DGV()
    ' Only the folder itself is searched, not its subfolders.
    Dim fileList() As String = Directory.GetFiles(m_DirPath, "*.jsk", SearchOption.TopDirectoryOnly)

    ' Rows are sized up front so that every file, readable or not, gets row i.
    dgvFiles.RowCount = fileList.Length
    For i As Integer = 0 To fileList.Length - 1
      Try
        Dim myData As DataSetJunkan
        Dim mySer As Xml.Serialization.XmlSerializer = New Xml.Serialization.XmlSerializer(GetType(DataSetJunkan))
        Dim MyStream As FileStream = New FileStream(fileList(i), FileMode.Open, FileAccess.Read)

        Try
          myData = CType(mySer.Deserialize(MyStream), DataSetJunkan)
        Finally
          MyStream.Close()
        End Try

        dgvFiles(0, i).Value = System.IO.Path.GetFileName(fileList(i))

        dgvFiles(1, i).Value = myData.RikakuInput(0).Name


        dgvFiles(2, i).Value = fileList(i)
        dgvFiles(3, i).Value = Format(File.GetLastWriteTime(fileList(i)), "yyyy年M月d日")

      Catch ex As Exception
        dgvFiles(0, i).Value = System.IO.Path.GetFileName(fileList(i))
        dgvFiles(1, i).Value = "ファイルが壊れています。"
        ' Column 3 is left empty for broken files, so the date label shows nothing for them.
        dgvFiles(2, i).Value = Nothing
        dgvFiles.Rows(i).DefaultCellStyle.BackColor = Color.LightGray
      End Try

    Next

    If dgvFiles.SelectedRows.Count > 0 Then
      dgvFiles.SelectedRows(0).Selected = True
    End If
  End Sub
#End Region

#Region "一覧でのファイル選択時"
  ''' <summary>
  ''' 一覧でのファイル選択時
  ''' </summary>
  Private Sub dgvFiles_RowEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvFiles.RowEnter
    Call setFileState(e.RowIndex)
  End Sub
#End Region

#Region "ファイル名・索道名表示"
  ''' <summary>
  ''' ファイル名・索道名表示
  ''' </summary>
  Private Sub setFileState(ByVal index As Integer)

    ' The row index comes from Load (0) or from RowEnter.
    With dgvFiles.Rows(index)
      lblFileName.Text = CType(.Cells(0).Value, String)
      lblSakName.Text = .Cells(1).Value
      lblDate.Text = .Cells(3).Value
    End With

  End Sub
#End Region

  Private Sub dgvFiles_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvFiles.Enter
    rtxtMsg.Text = "  <<ファイル名・索道名選択>>" + vbCrLf + _
                   "　使用したいファイルを選択します。"
  End Sub

  Private Sub rdoSI_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs)
    rtxtMsg.Text = "  <<単位系>>" + vbCrLf + vbCrLf + _
                   "  引用する単位系を【SI単位系】に切り替えます。"
  End Sub

  Private Sub rdoTALNENIX_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs)
    rtxtMsg.Text = "  <<単位系>>" + vbCrLf + vbCrLf + _
                   "  引用する単位系を【CGS単位系】に切り替えます。"

  End Sub
#Region "ｘボタン表示"

  Private Const WM_CLOSE As Integer = &H10
  Private Const WM_SYSCOMMAND As Integer = &H112
  Private Const SC_CLOSE As Integer = &HF060

  <System.Diagnostics.DebuggerStepThrough()> _
  Protected Overrides Sub WndProc(ByRef m As System.Windows.Forms.Message)
    Select Case m.Msg
      Case WM_SYSCOMMAND
        '閉じるボタンがクリックされた時
        If (m.WParam.ToInt32 And &HFFF0) = SC_CLOSE Then
          Call AppEnd()
          Exit Sub
        End If
      Case WM_CLOSE
        'ALT+F4が押された時
    End Select

    MyBase.WndProc(m)
  End Sub

#End Region

End Class
