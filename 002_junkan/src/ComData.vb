''' <summary>
''' 共通データ
''' </summary>
''' <remarks>
''' 入力値・計算結果のデータセットと、画面の入力項目を結び付けるバインディングソース。
''' </remarks>
Module ComData

    ''' <summary>入力値・計算結果</summary>
    Public MyData As New DataSetJunkan

    ''' <summary>入力値（行0:SI、行1:TALNENIX）</summary>
    Public g_bsRikakuInput As BindingSource
    ''' <summary>縦断（径間）</summary>
    Public g_bsKeikan As BindingSource
    ''' <summary>離隔</summary>
    Public g_bsRikaku As BindingSource
    ''' <summary>主索</summary>
    Public g_bsWireSyu As BindingSource
    ''' <summary>復索</summary>
    Public g_bsWireFuku As BindingSource
    ''' <summary>曳索</summary>
    Public g_bsWireEi As BindingSource

    ''' <summary>
    ''' バインディングソースの作成
    ''' </summary>
    ''' <remarks>MyData の各テーブルに結び付ける。</remarks>
    Public Sub createBingdingSource()
        ' Each source uses MyData as its DataSource and a table name as its DataMember, so this
        ' must run before controls bind to these fields, which are Nothing until then. loadData
        ' and setSansyoData Clear and Merge into this same MyData, so the bindings stay attached.
        ' For g_bsRikakuInput, Position selects the SI or TALNENIX row.
        g_bsRikakuInput = New BindingSource(MyData, MyData.RikakuInput.TableName)
        g_bsKeikan = New BindingSource(MyData, MyData.Jyudan.TableName)
        g_bsRikaku = New BindingSource(MyData, MyData.Rikaku.TableName)
        g_bsWireSyu = New BindingSource(MyData, MyData.WireSyu.TableName)
        g_bsWireFuku = New BindingSource(MyData, MyData.WireFuku.TableName)
        g_bsWireEi = New BindingSource(MyData, MyData.WireEi.TableName)
    End Sub

End Module
