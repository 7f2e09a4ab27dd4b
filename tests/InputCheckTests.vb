''' <summary>
''' The input checks of BaseForm, which every input screen (RikakuMain, ShityuMain) attaches to its
''' text boxes with setScope.
''' </summary>
Public Class InputCheckTests

    ''' <summary>
    ''' A screen on BaseForm with the sag-ratio box S registered as RikakuMain.Initialization.vb's iniScope
    ''' registers it, and a second box to move the focus to.
    ''' </summary>
    Private Class ScopeForm
        Inherits junkan.BaseForm

        Public ReadOnly txtS As New TextBox
        Public ReadOnly txtNext As New TextBox

        Public Sub New()
            txtNext.Top = 30
            Controls.Add(txtS)
            Controls.Add(txtNext)
            setScope(txtS, 3, "0.001", "0.600", 0, Nothing, Nothing)
        End Sub
    End Class

    ''' <summary>
    ''' The user types into S and moves on to the next box: the value is cut to S's three
    ''' decimals and shown with them; out of range, not a number or starting with "." it is
    ''' refused with a message and the box is emptied.
    ''' </summary>
    <Theory>
    <InlineData("0.1239", "0.123", Nothing)>
    <InlineData("0.7", "", "入力値の規定オーバー|入力値が範囲外です。" & vbCrLf & "【入力可能範囲:0.001～0.600】")>
    <InlineData("abc", "", "入力エラー|数値を正しく入力してください。")>
    <InlineData(".5", "", "入力エラー|数値を正しく入力してください。")>
    Public Sub TypedValueIsCheckedWhenTheUserLeavesTheBox(ByVal typed As String, ByVal shownAfter As String, ByVal message As String)
        Using m As New Messages, f As New ScopeForm
            f.Show()
            f.txtS.Focus()
            f.txtS.Text = typed
            f.txtNext.Focus()
            Application.DoEvents()

            Assert.Equal(shownAfter, f.txtS.Text)
            If message Is Nothing Then
                Assert.Empty(m.Shown)
            Else
                Assert.Equal({message.Replace(vbCrLf, Environment.NewLine)}, m.Shown)
            End If
        End Using
    End Sub

End Class
