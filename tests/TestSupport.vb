''' <summary>
''' Test support shared by the tests: answers the stand-ins' messages and drives forms that a
''' program's own code shows with ShowDialog.
''' </summary>
Public Class Messages
    Implements IDisposable

    ''' <summary>Every message shown through the stand-ins while this object lives: "caption|text".</summary>
    Public ReadOnly Shown As New List(Of String)
    ''' <summary>The answer to Yes/No questions; OK-only messages are answered OK.</summary>
    Public Property Reply As DialogResult

    Public Sub New(Optional ByVal reply As DialogResult = DialogResult.Yes)
        Me.Reply = reply
        Stubs.MessagePoint.Answer = Function(text As String, caption As String, buttons As MessageBoxButtons)
                                        Shown.Add(caption & "|" & text)
                                        If buttons = MessageBoxButtons.OK Then Return DialogResult.OK
                                        Return Me.Reply
                                    End Function
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Stubs.MessagePoint.Answer = Nothing
    End Sub
End Class

Public Module FormDriver

    ''' <summary>A new empty folder under the temporary folder.</summary>
    Public Function NewFolder(ByVal prefix As String) As String
        Dim folder As String = Path.Combine(Path.GetTempPath(), prefix & "-" & Guid.NewGuid.ToString("N"))
        Directory.CreateDirectory(folder)
        Return folder
    End Function

    ''' <summary>
    ''' Runs the action, once, on the next visible form that matches, from the message loop of the
    ''' dialog that shows it.
    ''' </summary>
    Private Sub WhenVisible(ByVal match As Func(Of Form, Boolean), ByVal action As Action(Of Form))
        Dim handler As EventHandler = Nothing
        handler = Sub(sender As Object, e As EventArgs)
                      For Each f As Form In Application.OpenForms
                          If f.Visible AndAlso match(f) Then
                              RemoveHandler Application.Idle, handler
                              action(f)
                              Exit For
                          End If
                      Next
                  End Sub
        AddHandler Application.Idle, handler
    End Sub

    ''' <summary>
    ''' Runs the action, once, on the next visible form of type T. The action is expected to close the
    ''' form (or one it opens).
    ''' </summary>
    Public Sub WhenShown(Of T As Form)(ByVal action As Action(Of T))
        WhenVisible(Function(f) TypeOf f Is T, Sub(f) action(DirectCast(f, T)))
    End Sub

    ''' <summary>
    ''' Answers the next folder or file dialog with OK; for a file dialog, after typing the file name.
    ''' (A folder dialog opens at the folder the program's setting holds.)
    ''' </summary>
    Public Sub WhenDialog(Optional ByVal fileName As String = Nothing)
        WhenVisible(Function(f) f.GetType.Name = "DialogForm",
                    Sub(f)
                        For Each c As Control In f.Controls
                            If fileName IsNot Nothing AndAlso c.GetType Is GetType(ComboBox) AndAlso _
                               CType(c, ComboBox).DropDownStyle = ComboBoxStyle.DropDown Then c.Text = fileName
                        Next
                        f.AcceptButton.PerformClick()
                    End Sub)
    End Sub

End Module
