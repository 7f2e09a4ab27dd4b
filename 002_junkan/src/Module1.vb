Imports System.IO
Imports System.Windows.Forms

Imports PLCMessage: Imports NegaMaruta

Module Module1

    Public Const G As Double = 9.80665
    ''' <summary>
    ''' G_SI is G / 1000 and turns kgf into kN. For example, 1000 kgf × 0.00980665 = 9.80665 kN.
    ''' </summary>
    Public Const G_SI As Double = 0.00980665

    Public Const NON As Integer = 0
    ''' <summary>
    ''' NON and SI are both 0, so a zero unit value cannot tell "none" apart from SI.
    ''' </summary>
    Public Const SI As Integer = 0
    Public Const TALNENIX As Integer = 1

    Public Enum eWIRERESULT
        OK
        ERR
        SYU_NOT_OK
        FUKU_NOT_OK
        EI_NOT_OK
        RIKAKU_NOT_OK
    End Enum

    ''' <summary>アプリ終了処理</summary>
    ''' 
    ''' <remarks>
    ''' 作成 2012/05/28
    ''' 終了メッセージを ＭＳＧ＿ Programend から
    ''' MSG_ProgramExit へ変更。
    ''' </remarks>
    Public Sub AppEnd()

        Dim re As DialogResult
        re = Share.MSG_ProgramExit()
        ' Only Yes closes the open forms, the last opened first and the main form last: a modal
        ' screen disables the forms below it, and a disabled form does not close. The main form
        ' closes once every screen's modal loop has ended: closed from inside one, it would not end
        ' the program's message loop.
        If re = DialogResult.Yes Then
            Dim mainform As Form = CType(My.Application.ApplicationContext.MainForm, Form)
            Dim forms As New ArrayList(My.Application.OpenForms)
            forms.Reverse()
            For Each f As Form In forms
                If f IsNot mainform Then f.Close()
            Next
            Dim closeMain As EventHandler = Nothing
            closeMain = Sub()
                            For Each f As Form In forms
                                If f.Modal Then Exit Sub
                            Next
                            RemoveHandler Application.Idle, closeMain
                            mainform.Close()
                        End Sub
            AddHandler Application.Idle, closeMain
        End If
    End Sub

    ''' <summary>掲示板用メニューへ戻る</summary>
    ''' 
    ''' <remarks>
    ''' 作成 2012/05/28
    ''' 終了メッセージを ＭＳＧ＿ Programend から
    ''' MSG_MainMenuRe へ変更。
    ''' </remarks>
    Public Sub GotoMainMenu()
        Dim reValue As DialogResult = S017EndlessT.MSG_MainMenuRe()
        ' Only No cancels; any other answer continues.
        If reValue = DialogResult.No Then Exit Sub

        Dim f As FORM
        Dim mainform As Form = CType(My.Application.ApplicationContext.MainForm, Form)

        ' 他の開いているフォームを閉じる
        ' The last opened first: each screen's ShowDialog then ends in turn and enables its owner again.
        Dim forms As New ArrayList(My.Application.OpenForms)
        forms.Reverse()
        For Each f In forms
            ' The main form and FrmHsck forms stay open, and every other open form is closed.
            If (f Is mainform) OrElse TypeOf f Is gshsck.FrmHsck Then
                ' メインフォームや連携フォームは閉じない
            Else
                f.Close()
            End If
        Next

        ' メインフォーム表示
        mainform.Visible = True
        Exit Sub

    End Sub


    ''' <summary>
    ''' フォルダブラウザ
    ''' </summary>
    ''' <param name="msg">表示メッセージ</param>
    ''' <returns>選択したフォルダのパス</returns>
    ''' <remarks>
    ''' 作成 2012/05/11
    ''' デフォルトパスを設定から取得するように修正
    ''' </remarks>
    Public Function selectFolder(ByVal msg As String) As String
        ' This stays empty if the dialog is cancelled.
        Dim returnVal As String = String.Empty
        Dim dlg As New FolderBrowserDialog

        dlg.ShowNewFolderButton = False
        ' If the saved folder no longer exists, browsing starts at the Desktop.
        If IO.Directory.Exists(My.Settings.App_Root) Then
            dlg.SelectedPath = My.Settings.App_Root
        Else
            dlg.RootFolder = Environment.SpecialFolder.Desktop
        End If
        dlg.Description = msg
        If dlg.ShowDialog() = DialogResult.OK Then
            returnVal = dlg.SelectedPath
            ' The chosen folder is stored in App_Root so the next call starts there.
            My.Settings.App_Root = dlg.SelectedPath
        End If

        Return returnVal
    End Function

End Module
