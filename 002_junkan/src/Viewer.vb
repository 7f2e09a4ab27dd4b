' A preview form for design-calculation reports. The caller first picks the report kind with
' setRptType and then calls showDialog. showDialog runs dlgTyuusyaku with the annotation string,
' and the form appears only if that dialog is not cancelled. On Load, the chosen kind selects one
' of six report classes, hands it the annotation, runs it and gives its document to the viewer
' control. The constructor reshapes the toolbar and adds a PDF button, whose clicks lead to
' PdfExport.
Imports NegaMaruta
Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Export.Pdf

Public Class Viewer

    Public Enum RPT_TYPE
        WIRE_SI
        WIRE_TALNENIX
        WIIRE_SHITYU_SI
        WIRE_SHITYU_TALNENIX
        SHITYU_SI
        SHITYU_TALNENIX
    End Enum

#Region "メンバー変数"

    ''' <summary>
    ''' Without a call to setRptType this keeps the enum's default, WIRE_SI.
    ''' </summary>
    Private m_rptype As RPT_TYPE
    ''' <summary>
    ''' Passed to dlgTyuusyaku in showDialog, then to the chosen report's setTyusyaku on Load.
    ''' </summary>
    Private m_strTyu As String = String.Empty
#End Region

#Region "メソッド"

    Public Sub New()

        ' この呼び出しはデザイナーで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        AddExportMenu()
        ' Runs after AddExportMenu, so the indices ChangeMenu removes and relabels count the PDF
        ' button already inserted at position 3.
        ChangeMenu()
        Call Setting()
    End Sub

    ''' <summary>
    ''' PDFエクスポートボタンの設定を行います
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub AddExportMenu()
        Dim btn As New DataDynamics.ActiveReports.Toolbar.Button
        btn.ImageIndex = 13
        btn.ButtonStyle = DataDynamics.ActiveReports.Toolbar.ButtonStyle.DropDown
        btn.Caption = "PDFの保存"
        ' Viewer1_ToolClick matches this Id to start PdfExport.
        btn.Id = 1000
        btn.ToolTip = "PDF形式でファイルに保存を行います。"

        Me.Viewer1.Toolbar.Tools.Insert(3, btn)
    End Sub

    Private Sub Setting()
        Me.Icon = My.Resources.icon
        Gslsn08.Sys.FormControl.ChangeFormSize(Me, , 1000, 865, 50, 50)
        Me.CenterToScreen()
    End Sub

    ''' <summary>
    ''' メニューをカスタマイズする
    ''' </summary>
    Private Sub ChangeMenu()
        'Save,Clos -> 印刷
        Viewer1.Toolbar.Tools.RemoveAt(24)
        ' Removals go from the highest index down, so each RemoveAt leaves the lower positions
        ' that are still to be removed unchanged.
        Viewer1.Toolbar.Tools.RemoveAt(23)
        'Save,Clos -> 印刷
        Viewer1.Toolbar.Tools.RemoveAt(22)
        Viewer1.Toolbar.Tools.RemoveAt(21)
        'ページ表示設定
        Viewer1.Toolbar.Tools.RemoveAt(6)
        Viewer1.Toolbar.Tools.RemoveAt(5)

        'テキスト検索 ->印刷
        Viewer1.Toolbar.Tools.RemoveAt(1)
        Viewer1.Toolbar.Tools.RemoveAt(0)

        ' After the two removals above, the item at index 0 is the one that was at index 2, and
        ' the PDF button has moved from 3 to 1.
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
#End Region

#Region "IDLGのメソッド"
    Public Function showDialog(Optional ByVal owner As System.Windows.Forms.IWin32Window = Nothing) As System.Windows.Forms.DialogResult
        Dim dlg As New dlgTyuusyaku
        Dim result As New DialogResult

        ' On Cancel the form is closed without being shown, and result keeps its default value,
        ' DialogResult.None.
        If (dlg.showDialog(Me, m_strTyu) = DialogResult.Cancel) Then
            Me.Close()
        Else
            result = MyBase.ShowDialog(owner)
        End If


        Return result
    End Function
#End Region

#Region "Method"
    ''' <summary>
    ''' Must be called before showDialog, since Viewer_Load reads m_rptype to choose the report.
    ''' </summary>
    Public Sub setRptType(ByVal type As RPT_TYPE)
        m_rptype = type

    End Sub

#End Region

#Region "Event"

    Private Sub Viewer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim rpt As ActiveReport3 = Nothing
        Select Case (m_rptype)
            Case RPT_TYPE.WIRE_TALNENIX
                rpt = New TOP_TALNENIX()
                DirectCast(rpt, TOP_TALNENIX).setTyusyaku(m_strTyu)
                Me.Text = "循環式索道設計計算（ワイヤ及び離隔検討結果）"
            Case RPT_TYPE.WIRE_SI
                rpt = New TOP()
                DirectCast(rpt, TOP).setTyusyaku(m_strTyu)
                Me.Text = "循環式索道設計計算（ワイヤ及び離隔検討結果）"
            Case RPT_TYPE.SHITYU_SI
                rpt = New ShiTop()
                DirectCast(rpt, ShiTop).setTyusyaku(m_strTyu)
                Me.Text = "循環式索道設計計算（支柱の荷重計算結果）"
            Case RPT_TYPE.SHITYU_TALNENIX
                rpt = New ShiTop_TALNENIX()
                DirectCast(rpt, ShiTop_TALNENIX).setTyusyaku(m_strTyu)
                Me.Text = "循環式索道設計計算（支柱の荷重計算結果）"
            Case RPT_TYPE.WIIRE_SHITYU_SI
                rpt = New AllPrint_SI()
                DirectCast(rpt, AllPrint_SI).setTyusyaku(m_strTyu)
                Me.Text = "循環式索道設計計算結果"
            Case RPT_TYPE.WIRE_SHITYU_TALNENIX
                rpt = New AllPrint_TALNENIX()
                DirectCast(rpt, AllPrint_TALNENIX).setTyusyaku(m_strTyu)
                Me.Text = "循環式索道設計計算結果"
        End Select

        ' The report is run here, before it reaches the viewer. PdfExport later exports
        ' Viewer1.Document, so the PDF holds these same pages.
        rpt.Run()
        Viewer1.Document = rpt.Document
    End Sub


    Private Sub Viewer1_ToolClick(ByVal sender As Object, ByVal e As DataDynamics.ActiveReports.Toolbar.ToolClickEventArgs) Handles Viewer1.ToolClick
        Try
            Select Case e.Tool.Id
                Case 1000
                    'PDF保存ボタン
                    PdfExport()
            End Select
        Catch ex As Exception
            ' Exceptions from a toolbar click are shown in full instead of leaving the handler.
            Gslsn08.Win.Forms.MessageBoxCust.Show(ex.ToString)
        End Try

    End Sub

    Private Sub PdfExport()
        Dim sav As New SaveFileDialog
        Dim strFName As String = String.Empty
        'PDF出力ルーチン
        Dim pdf As New PdfExport
        Try
            sav.AddExtension = True
            sav.DefaultExt = "pdf"
            sav.Filter = "PDFファイル(*.pdf)|*.pdf"
            Select Case Me.m_rptype
                Case RPT_TYPE.WIRE_SI, RPT_TYPE.WIRE_TALNENIX
                    ' Single-part reports take their suffix from the Name of the first RikakuInput
                    ' entry. The combined reports use a fixed name.
                    strFName = "循環式索道（ワイヤ及び離隔検討結果）" & ComData.MyData.RikakuInput(0).Name
                Case RPT_TYPE.SHITYU_SI, RPT_TYPE.SHITYU_TALNENIX
                    strFName = "循環式索道（支柱の荷重計算結果）" & ComData.MyData.RikakuInput(0).Name
                Case RPT_TYPE.WIIRE_SHITYU_SI, RPT_TYPE.WIRE_SHITYU_TALNENIX
                    strFName = "循環式索道設計計算結果"
            End Select
            ' The current date is appended in yyyyMMdd form inside parentheses, and AddExtension
            ' with DefaultExt adds ".pdf" when no extension is typed.
            sav.FileName = strFName & "(" & Date.Now.Date.ToString("yyyyMMdd") & ")"
            If sav.ShowDialog() = DialogResult.OK Then
                pdf.Export(Me.Viewer1.Document, sav.FileName)
            Else
                ' Cancelling the save dialog leaves without a message, but Finally still disposes
                ' both objects.
                Exit Sub
            End If
        Catch ex As Exception

            Gslsn08.Win.Forms.MessageBoxCust.Show( _
            "PDFの保存に失敗しました。" & vbNewLine & vbNewLine & ex.Message, _
            "ERROR", _
            System.Windows.Forms.MessageBoxButtons.OK, _
            System.Windows.Forms.MessageBoxIcon.Error)

            Exit Sub
        Finally
            sav.Dispose()
            ' The PdfExport is released through its Component base.
            CType(pdf, System.ComponentModel.Component).Dispose()
        End Try
        ' Reached only when the export finished without an exception, since the Catch and Cancel
        ' paths both exit first.
        Gslsn08.Win.Forms.MessageBoxCust.Show( _
            sav.FileName & vbNewLine & "に保存しました。", _
            "PDF Export", _
            System.Windows.Forms.MessageBoxButtons.OK, _
            System.Windows.Forms.MessageBoxIcon.Information)
    End Sub

#End Region

End Class
