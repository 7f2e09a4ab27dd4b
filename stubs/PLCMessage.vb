' Stand-in for PLCMessage, the maker's message catalogue (not available here): only the message
' functions the project calls, each worded from what its caller does with it. The Yes/No
' questions return the answer.
Namespace PLCMessage

    ''' <summary>Messages shared by the maker's programs.</summary>
    Public Class Share

        Public Shared Function MSG_ProgramExit() As DialogResult
            Return Stubs.MessagePoint.Show("プログラムを終了しますか？", "終了確認", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        End Function

        Public Shared Function MSG_DamageFileOpen() As DialogResult
            Return Stubs.MessagePoint.Show("選択したファイルは壊れているため開けません。", "ファイルエラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Function

    End Class

    ''' <summary>Messages of the circulating-cableway program.</summary>
    Public Class S017EndlessT

        Public Shared Function MSG_MainMenuRe() As DialogResult
            Return Stubs.MessagePoint.Show("メインメニューへ戻りますか？", "メインメニュー", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        End Function

        Public Shared Function MSG_InputErr() As DialogResult
            Return Stubs.MessagePoint.Show("数値を正しく入力してください。", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Function

        Public Shared Function MSG_ALLPRINT_NOTCALC() As DialogResult
            Return Stubs.MessagePoint.Show("計算が終了していないため、印刷できる項目がありません。", "一括印刷", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Function

        Public Shared Function MSG_ALLPRINT_NOTUNIT() As DialogResult
            Return Stubs.MessagePoint.Show("印刷する単位系を選択してください。", "一括印刷", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Function

        Public Shared Function MSG_ALLPRINT_NOTITEM() As DialogResult
            Return Stubs.MessagePoint.Show("印刷する項目を選択してください。", "一括印刷", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Function

        Public Shared Function MSG_AllClear() As DialogResult
            Return Stubs.MessagePoint.Show("全ての入力値をクリアしますか？", "全てクリア", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        End Function

        Public Shared Function MSG_UnitChange(ByVal unitName As String) As DialogResult
            Return Stubs.MessagePoint.Show("単位系を" & unitName & "に切り替えますか？", "単位系の切替", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        End Function

        Public Shared Function MSG_InputNull(ByVal itemName As String) As DialogResult
            Return Stubs.MessagePoint.Show(itemName & "が入力されていません。", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Function

    End Class

    ''' <summary>Messages of the concrete-block program.</summary>
    Public Class S008DblEndless

        Public Shared Function MSG_InputErr() As DialogResult
            Return S017EndlessT.MSG_InputErr()
        End Function

        Public Shared Function MSG_FolderErr(ByVal ex As Exception) As DialogResult
            Return Stubs.MessagePoint.Show("フォルダの読み込みに失敗しました。" & Environment.NewLine & ex.Message, "フォルダエラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Function

    End Class

End Namespace
