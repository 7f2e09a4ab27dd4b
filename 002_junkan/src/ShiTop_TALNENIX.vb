' Builds an ActiveReports report of support-column load calculations by attaching a fixed set of
' subreports when data initializes, and shows a wait dialog tracking progress across an expected
' eight pages. The caller must pass the note text through setTyusyaku before the report runs,
' because DataInitialize forwards it to the first subreport. PageStart and PageEnd share the
' m_nowPage counter to open, update and close the dialog. The page header is stamped with today's
' date in Japanese era format.
Option Explicit On 
Imports DataDynamics.ActiveReports 
Imports DataDynamics.ActiveReports.Document 

Public Class ShiTop_TALNENIX

    Private m_waitDlg As dlgWait
    Private m_nowPage As Integer = 1 '現在の頁数保持

    Const PAGE_NUM As Integer = 8  '頁数の設定
    Const RPT_NAME As String = "支柱の加重計算"


    Private Sub ActiveRpt_PageStart(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.PageStart
        If m_nowPage = 1 Then
            m_waitDlg = New dlgWait(PAGE_NUM)
            m_waitDlg.FreeText = RPT_NAME
            m_waitDlg.Show()
        End If
        ' Runs for every page and updates the dialog that was created when the counter was 1.
        m_waitDlg.NowCount(m_nowPage.ToString)
    End Sub

    Private Sub ActiveRpt_PageEnd(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.PageEnd
        ' The dialog closes only at the end of the page whose number equals PAGE_NUM (8).
        If m_nowPage = PAGE_NUM Then
            m_waitDlg.CloseDlg()
        End If

        ' Incrementing after each page makes the next PageStart report the following page number.
        m_nowPage = m_nowPage + 1
    End Sub

    Private m_strTyu As String
    Public Sub setTyusyaku(ByVal str As String)
        m_strTyu = str
    End Sub

    Private Sub ShiTop_TALNENIX_DataInitialize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.DataInitialize
        '１－１ページのデータセット（中間でのサブレポート）
        SubReport1.Report = New Shityu_1_TALNENIX
        ' Only this first subreport receives the stored note text.
        CType(SubReport1.Report, Shityu_1_TALNENIX).setTyusyaku(m_strTyu)

        '１－２ページのデータセット（中間でのサブレポート）
        SubReport2.Report = New Shityu_2_TALNENIX

        '２－１ページのデータセット（中間でのサブレポート）
        SubReport3.Report = New Shityu_3_TALNENIX

        '２－２ページのデータセット（中間でのサブレポート）
        SubReport4.Report = New Shityu_4_TALNENIX

        '２－３ページのデータセット（中間でのサブレポート）
        SubReport5.Report = New Shityu_5_TALNENIX

        '２－４ページのデータセット（中間でのサブレポート）
        '２－５ページのデータセット（中間でのサブレポート）
        '２－６ページのデータセット（中間でのサブレポート）
        If ComData.MyData.RikakuPrint(1).HChuTmaxS > ComData.MyData.RikakuPrint(1).HChuTmaxMS Then
            ' Picks the S set of subreports only when HChuTmaxS is strictly greater than
            ' HChuTmaxMS; for example, 12 against 10 gives S, but 10 against 10 gives M.
            SubReport6.Report = New Shityu_6_1_S_TALNENIX
            SubReport6_2.Report = New Shityu_6_2_S_TALNENIX
            SubReport6_3.Report = New Shityu_6_3_S_TALNENIX
        Else
            SubReport6.Report = New Shityu_6_1_M_TALNENIX
            SubReport6_2.Report = New Shityu_6_2_M_TALNENIX
            SubReport6_3.Report = New Shityu_6_3_M_TALNENIX
        End If
    End Sub

    Private Sub PageHeader_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageHeader.Format
        rptDateTime.Text = DateTimeJpn()
    End Sub

    Function DateTimeJpn() As String
        Dim CultureTok As New System.Globalization.CultureInfo("ja-JP", True)
        CultureTok.DateTimeFormat.Calendar = New System.Globalization.JapaneseCalendar
        ' JapaneseCalendar makes "gg" print the era name and "yy" the two-digit year within that
        ' era.
        DateTimeJpn = System.DateTime.Now.ToString("ggyy年M月d日", CultureTok)
    End Function
End Class
