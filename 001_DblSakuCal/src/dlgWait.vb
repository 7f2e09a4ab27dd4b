''' <summary>
''' 帳票作成中の待機ダイアログ
''' </summary>
''' <remarks>帳票の各ページの作成開始ごとに NowCount、最終ページの作成後に CloseDlg を呼ぶ。</remarks>
Public Class dlgWait

    Private m_pageNum As Integer     '作成するページの総数

    Public Sub New(ByVal pageNum As Integer)

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' The page count is also the progress bar maximum.
        m_pageNum = pageNum
        pbPage.Maximum = pageNum
    End Sub

    ''' <summary>作成中の帳票名</summary>
    Public Property FreeText() As String
        Get
            Return lblFreeText.Text
        End Get
        Set(ByVal value As String)
            lblFreeText.Text = value
        End Set
    End Property

    ''' <summary>作成中のページを表示する</summary>
    Public Sub NowCount(ByVal page As String)
        ' page must be numeric text. Math.Min keeps the bar within its maximum: page "5" of 4
        ' shows "5 / 4" with the bar full.
        lblCount.Text = page & " / " & m_pageNum.ToString & " ページ作成中"
        pbPage.Value = Math.Min(CInt(page), m_pageNum)
        ' Refresh repaints now, without waiting for the message loop.
        Me.Refresh()
    End Sub

    ''' <summary>作成完了で閉じる</summary>
    Public Sub CloseDlg()
        Me.Close()
    End Sub

End Class
