''' <summary>
''' 選択用コンボボックス（径間数・離隔径間数・ワイヤロープの選択）
''' </summary>
Public Class cmb_Cust

    ''' <summary>
    ''' 選択項目（一覧にない値が設定されたときは選択を変えない）
    ''' </summary>
    ''' <remarks>データバインドで一覧と型の違う値（径間数 NO は Double、一覧は文字列）が来ても選択を消さない。</remarks>
    Public Shadows Property SelectedItem() As Object
        Get
            Return MyBase.SelectedItem
        End Get
        Set(ByVal value As Object)
            If Me.Items.IndexOf(value) >= 0 Then
                MyBase.SelectedItem = value
            End If
        End Set
    End Property

End Class
