''' <summary>
''' Fills the detail section with three concrete-block sub-reports, plus a fourth only when AnkaFlg
''' is True, and hands each one TaniFlg. TaniServe must run before the report is generated, because
''' Detail_Format reads the two flags it stores. PageStart and PageEnd move a wait dialog through
''' PAGE_NUM pages. The page header prints today's date in Japanese-era form.
''' </summary>
Public Class ActReptCon_00
    Dim TaniFlg As Boolean
    Dim AnkaFlg As Boolean

    Private m_waitDlg As dlgWait
    Private m_nowPage As Integer = 1            '表示中のページ数
    Private Const PAGE_NUM As Integer = 3       '表示するページの総数
    Private Const RPT_NAME As String = "コンクリートブロックの検討"

    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
        '----------------------------------------------------------------------
        'コンクリートブロックの検討サブレポート印刷パターンデータをセット
        '----------------------------------------------------------------------

        'コンクリートブロックの検討サブレポート（1カ所目）
        Dim HojoRpt_01 As New ActReptCon_01
        HojoRpt_01.TaniServe(TaniFlg)
        Me.SubReport1.Report = HojoRpt_01

        'コンクリートブロックの検討サブレポート（2カ所目）
        Dim HojoRpt_02 As New ActReptCon_02
        HojoRpt_02.TaniServe(TaniFlg)
        Me.SubReport2.Report = HojoRpt_02

        'コンクリートブロックの検討サブレポート（3カ所目）
        Dim HojoRpt_03 As New ActReptCon_03
        HojoRpt_03.TaniServe(TaniFlg)
        Me.SubReport3.Report = HojoRpt_03

        'コンクリートブロックの検討サブレポート（4カ所目）
        If AnkaFlg = True Then
            Dim HojoRpt_04 As New ActReptCon_04
            HojoRpt_04.TaniServe(TaniFlg)
            Me.SubReport4.Report = HojoRpt_04
        End If
    End Sub

    ''' <summary>
    ''' Only copies both arguments into fields. Call it before running the report, or Detail_Format
    ''' sees both flags as False.
    ''' </summary>
    Public Sub TaniServe(ByRef Tani As Boolean, ByRef Anka As Boolean)
        TaniFlg = Tani
        AnkaFlg = Anka
    End Sub


    Private Sub ActiveRpt_PageStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.PageStart
        ' The dialog is created only on page 1, so the first PageStart must be for page 1;
        ' otherwise m_waitDlg is still Nothing at the NowCount call.
        If m_nowPage = 1 Then
            m_waitDlg = New dlgWait(PAGE_NUM)
            m_waitDlg.FreeText = RPT_NAME
            m_waitDlg.Show()
        End If
        m_waitDlg.NowCount(CStr(m_nowPage))
    End Sub

    Private Sub ActiveRpt_PageEnd(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.PageEnd
        'ページの更新
        If m_nowPage = PAGE_NUM Then
            m_waitDlg.CloseDlg()                '処理完了
        End If
        m_nowPage = m_nowPage + 1
    End Sub

    '----------------------------------------------------------------------
    '帳票の日付文字列を取得
    '----------------------------------------------------------------------
    Public Function DateTimeJpn() As String
        '現在の日付を取得し和暦形式にする
        Dim ci As New System.Globalization.CultureInfo("ja-JP", True)
        ci.DateTimeFormat.Calendar = New System.Globalization.JapaneseCalendar()
        ' "gg" gives the era name and "yy" the two-digit era year, so March 7 of era year 5 prints
        ' as the era name followed by "05年3月7日".
        Return Date.Now.ToString("ggyy年M月d日", ci)
    End Function

    Private Sub PageHeader_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageHeader.Format
        rptDateTime.Text = DateTimeJpn()
    End Sub
End Class
