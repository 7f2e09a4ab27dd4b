''' <summary>
''' Shows the concrete block result report in a preview viewer with a reworked toolbar and an added
''' PDF save button. A caller invokes PrintData, which builds the report, hands it the two flags,
''' runs it and gives its document to the viewer. The same report object is used later for PDF
''' export and is disposed when the form closes. On load the form sets its icon and size, inserts
''' the PDF button, and then removes and retitles stock toolbar tools.
''' </summary>
Public Class FrmConActRpt
    Inherits System.Windows.Forms.Form

    Dim m_kind As Integer
    Dim m_report As ActReptCon_00

    Public PrintTani As Boolean
    Public FlgAnka As Boolean

    ''' <summary>
    ''' フォームロード
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub FrmConActRpt_Load(ByVal sender As Object, _
        ByVal e As System.EventArgs) Handles MyBase.Load
        ' The PDF button is inserted before ChangeMenu runs, so the hard-coded indices in
        ' ChangeMenu refer to the toolbar as it stands after that insertion.
        Setting()
        AddExportMenu()
        ChangeMenu()
        Try

        Catch ex As Exception
            Gslsn08.Win.Forms.MessageBoxCust.Show(ex.Message, "ERROR", _
                MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
        End Try
    End Sub


    Private Sub Setting()
        Me.Icon = My.Resources.icon
        Gslsn08.Sys.FormControl.ChangeFormSize(Me, False, 1000, 860, 50, 50)
        Me.CenterToScreen()
    End Sub

    ''' <summary>
    ''' Removes the tools in descending index order so that each removal leaves the lower indices
    ''' still to be removed unshifted. The later ToolTip indices then refer to the shortened
    ''' toolbar.
    ''' </summary>
    Private Sub ChangeMenu()
        '不要なボタンをまとめて一気に消す
        Me.Viewer1.Toolbar.Tools.RemoveAt(24)
        Me.Viewer1.Toolbar.Tools.RemoveAt(23)
        Me.Viewer1.Toolbar.Tools.RemoveAt(22)
        Me.Viewer1.Toolbar.Tools.RemoveAt(21)
        Me.Viewer1.Toolbar.Tools.RemoveAt(6)
        Me.Viewer1.Toolbar.Tools.RemoveAt(5)
        Me.Viewer1.Toolbar.Tools.RemoveAt(1)
        Me.Viewer1.Toolbar.Tools.RemoveAt(0)

        ''スクリーンチップスの変更
        '印刷
        Me.Viewer1.Toolbar.Tools(0).Caption = "印刷"
        Me.Viewer1.Toolbar.Tools(0).ToolTip = "印刷"
        Me.Viewer1.Toolbar.Tools(3).ToolTip = "検索"

        Me.Viewer1.Toolbar.Tools(5).ToolTip = "単一ページ"
        Me.Viewer1.Toolbar.Tools(6).ToolTip = "複数ページ"
        Me.Viewer1.Toolbar.Tools(7).ToolTip = "連続ページ"
        Me.Viewer1.Toolbar.Tools(9).ToolTip = "縮小"
        Me.Viewer1.Toolbar.Tools(10).ToolTip = "拡大"
        Me.Viewer1.Toolbar.Tools(11).ToolTip = "ズーム"
        Me.Viewer1.Toolbar.Tools(13).ToolTip = "前ページ"
        Me.Viewer1.Toolbar.Tools(14).ToolTip = "次ページ"
        Me.Viewer1.Toolbar.Tools(15).ToolTip = "現在のページ番号"

    End Sub

    Private Sub AddExportMenu()
        Dim btnPdfExport As New DataDynamics.ActiveReports.Toolbar.Button
        btnPdfExport.ImageIndex = 13
        btnPdfExport.ButtonStyle = DataDynamics.ActiveReports.Toolbar.ButtonStyle.TextAndIcon
        btnPdfExport.Caption = "PDFの保存"
        ' Id 1000 is the value that Viewer1_ToolClick matches to start the PDF export.
        btnPdfExport.Id = 1000
        btnPdfExport.ToolTip = "PDF形式でファイルに保存を行います。"
        Me.Viewer1.Toolbar.Tools.Insert(3, btnPdfExport)

    End Sub

    Private Sub PdfExport()
        Dim sfd As New System.Windows.Forms.SaveFileDialog
        Dim pdfe As New DataDynamics.ActiveReports.Export.Pdf.PdfExport

        Try
            sfd.AddExtension = True
            sfd.DefaultExt = "pdf"
            sfd.Filter = "PDFファイル(*.pdf)|*.pdf"


            Dim strHead As String
            strHead = "循環式索道（コンクリートブロックの検討結果）"
            ' The suggested name is the heading followed by today's date in parentheses as eight
            ' digits (year, month, day). The dialog appends .pdf.
            sfd.FileName = strHead & "(" & DateTime.Now.Date.ToString("yyyyMMdd") & ")"

            If sfd.ShowDialog = Windows.Forms.DialogResult.OK Then
                ' This needs PrintData to have set m_report. Any exception is caught below and
                ' shown with the failure message.
                pdfe.Export(m_report.Document, sfd.FileName)
            Else
                Exit Sub
            End If

        Catch ex As Exception
            Gslsn08.Win.Forms.MessageBoxCust.Show _
            ("PDFのエクスポートに失敗しました。" & ControlChars.CrLf & ControlChars.CrLf & ex.Message, "ERROR", _
            MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        Finally
            ' Both the dialog and the exporter are disposed on every path, including cancel and
            ' error.
            sfd.Dispose()
            pdfe.Dispose()
        End Try

        ' This line is reached only after a successful export, because cancel and the catch block
        ' both exit the method early.
        Gslsn08.Win.Forms.MessageBoxCust.Show(sfd.FileName & ControlChars.NewLine _
            & "に保存しました。", "PDF Export", MessageBoxButtons.OK, _
            MessageBoxIcon.Information)

    End Sub

    Private Sub Viewer1_ToolClick(ByVal sender As Object, ByVal e As DataDynamics.ActiveReports.Toolbar.ToolClickEventArgs) Handles Viewer1.ToolClick
        Try
            ' Clicks on all other tools fall through and are left to the viewer's default
            ' handling.
            Select Case e.Tool.Id
                Case 1000
                    PdfExport()

            End Select

        Catch ex As Exception
            Gslsn08.Win.Forms.MessageBoxCust.Show(ex.ToString)
        End Try
    End Sub

    Private Sub FrmConActRpt_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        If m_report IsNot Nothing Then m_report.Dispose()
    End Sub

    ''' <summary>
    ''' Stores the flags on the form, then builds and runs a new report. TaniServe must come before
    ''' Run so the flags take effect in the rendered pages, and the viewer is given the document
    ''' only after Run has filled it.
    ''' </summary>
    Public Sub PrintData(ByRef Tani As Boolean, ByRef Anka As Boolean)
        FlgAnka = Anka
        PrintTani = Tani
        m_report = New ActReptCon_00
        m_report.TaniServe(PrintTani, FlgAnka)
        m_report.Run()
        Viewer1.Document = m_report.Document
    End Sub

End Class
