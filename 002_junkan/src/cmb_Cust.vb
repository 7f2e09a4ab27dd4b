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
            ' IndexOf matches by Equals. When no item matches, the setter returns without calling
            ' the base, so the current selection and its change events are left alone.
            If Me.Items.IndexOf(value) >= 0 Then
                MyBase.SelectedItem = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' This is True only while a -1 assignment is being passed to the base. Any set that arrives
    ''' during that time is dropped.
    ''' </summary>
    Private m_noSelection As Boolean = False
    ''' <summary>
    ''' 選択番号（-1 で選択なし）
    ''' </summary>
    ''' <remarks>Mono は一覧が連結されていると、-1 で一覧の位置を先頭に合わせ、その位置で先頭の項目を選び直す。-1 の設定中はその選び直しを受けない。</remarks>
    Public Overrides Property SelectedIndex() As Integer
        Get
            Return MyBase.SelectedIndex
        End Get
        Set(ByVal value As Integer)
            ' A set that comes back in while -1 is being applied is ignored, so the list stays
            ' with nothing selected.
            If m_noSelection Then Exit Property
            m_noSelection = (value = -1)
            Try
                MyBase.SelectedIndex = value
            Finally
                ' Finally clears the guard even if the base throws, for example on an out-of-range
                ' index. Without it, every later set would be ignored.
                m_noSelection = False
            End Try
        End Set
    End Property

End Class
