' Stand-in for DMWire, the maker's wire-rope master and its maintenance screen (not available
' here; the original kept the master in an Access database, C:/PLCData/Wire.mdb). The master is
' kept in Wire.xml beside the program: ClsDB.GetDtWire reads it, FrmWireMainte edits, adds and
' deletes its rows and saves them.
Imports System.IO

Namespace DMWire

    ''' <summary>The wire-rope master (table wire).</summary>
    Public Class ClsDB

        ''' <summary>The data file beside the program.</summary>
        Public Shared ReadOnly Property FilePath() As String
            Get
                Return Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Wire.xml")
            End Get
        End Property

        ''' <summary>
        ''' The rows of the master, in order of No (the file is written in that order): Key, No, 種別, 線種 (0 none, 1 A種, 2 B種, 3 C種, 4 G種, 5 特種),
        ''' 径 [mm], 上層素線径 [mm], 計算断面積 [mm²], 切断荷重_SI [kN], 切断荷重_TALNENIX [kgf], 単位重量 [kg/m]
        ''' and 合成種別名 (the name shown in the lists).
        ''' </summary>
        Public Shared Function GetDtWire() As DataTable
            Dim ds As New DataSet("WireDB")
            Dim dt As DataTable = ds.Tables.Add("wire")
            dt.Columns.Add("Key", GetType(Integer))
            dt.Columns.Add("No", GetType(Integer))
            dt.Columns.Add("種別", GetType(String)).AllowDBNull = False
            dt.Columns.Add("線種", GetType(Integer)).AllowDBNull = False
            dt.Columns("線種").DefaultValue = 0
            For Each name As String In New String() {"径", "上層素線径", "計算断面積", "切断荷重_SI", "切断荷重_TALNENIX", "単位重量"}
                dt.Columns.Add(name, GetType(Double)).AllowDBNull = False
            Next
            dt.Columns.Add("合成種別名", GetType(String))
            If File.Exists(FilePath) Then ds.ReadXml(FilePath, XmlReadMode.IgnoreSchema)
            Return dt
        End Function

        ''' <summary>Numbers the rows in their order, gives new rows a Key, names them and writes the file.</summary>
        Friend Shared Sub Save(ByVal dt As DataTable)
            Dim NAMES() As String = {"", " A種", " B種", " C種", " G種", " 特種"}
            Dim maxKey As Integer = 0
            For Each row As DataRow In dt.Select("Key IS NOT NULL")
                maxKey = Math.Max(maxKey, CInt(row("Key")))
            Next
            Dim no As Integer = 0
            For Each row As DataRow In dt.Select("", "", DataViewRowState.CurrentRows)
                no += 1
                row("No") = no
                If row.IsNull("Key") Then
                    maxKey += 1
                    row("Key") = maxKey
                End If
                Dim sensyu As Integer = CInt(row("線種"))
                row("合成種別名") = row("種別").ToString & If(sensyu > 0 AndAlso sensyu < NAMES.Length, NAMES(sensyu), "") & _
                                    " " & CDbl(row("径")).ToString & "[mm]"
            Next
            dt.AcceptChanges()
            Dim ds As New DataSet("WireDB")
            ds.Tables.Add(dt.Copy())
            ds.WriteXml(FilePath)
        End Sub

    End Class

    ''' <summary>
    ''' Maintenance of the wire-rope master: rows are edited and deleted in the grid, and 追加 adds one
    ''' (the grid's own new row is off: on Mono it breaks when a DataTable is bound). 保存 writes them
    ''' and closes with Yes; 閉じる closes with Cancel and nothing is written.
    ''' </summary>
    Public Class FrmWireMainte
        Inherits Form

        Friend WithEvents dgvWire As New DataGridView
        Friend WithEvents btnAdd As New Button
        Friend WithEvents btnSave As New Button
        Friend WithEvents btnClose As New Button
        Private ReadOnly m_table As DataTable = ClsDB.GetDtWire()

        Public Sub New()
            Me.Text = "ワイヤ・ロープデータメンテナンス"
            Me.ClientSize = New Size(820, 400)
            Me.StartPosition = FormStartPosition.CenterParent
            dgvWire.SetBounds(8, 8, 804, 348)
            dgvWire.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
            dgvWire.DataSource = m_table
            dgvWire.AllowUserToAddRows = False
            btnAdd.SetBounds(8, 364, 85, 28)
            btnAdd.Text = "追加"
            btnAdd.Anchor = AnchorStyles.Bottom Or AnchorStyles.Left
            btnSave.SetBounds(636, 364, 85, 28)
            btnSave.Text = "保存"
            btnClose.SetBounds(727, 364, 85, 28)
            btnClose.Text = "閉じる"
            btnClose.DialogResult = DialogResult.Cancel
            btnSave.Anchor = AnchorStyles.Bottom Or AnchorStyles.Right
            btnClose.Anchor = AnchorStyles.Bottom Or AnchorStyles.Right
            Me.CancelButton = btnClose
            Me.Controls.AddRange(New Control() {dgvWire, btnAdd, btnSave, btnClose})
        End Sub

        Private Sub FrmWireMainte_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
            For Each name As String In New String() {"Key", "No", "合成種別名"}
                dgvWire.Columns(name).ReadOnly = True
            Next
            ' The grid shows the rows in the order they are numbered and saved (on Mono a row added into a
            ' grid sorted by a heading also breaks it).
            For Each col As DataGridViewColumn In dgvWire.Columns
                col.SortMode = DataGridViewColumnSortMode.NotSortable
            Next
            dgvWire.Columns("線種").HeaderText = "線種(0:なし 1:A 2:B 3:C 4:G 5:特)"
        End Sub

        ''' <summary>Appends an empty rope (numbers 0) and puts the cursor in its first cell that takes input, 種別.</summary>
        Private Sub btnAdd_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnAdd.Click
            m_table.Rows.Add(Nothing, Nothing, "", 0, 0, 0, 0, 0, 0, 0)
            dgvWire.CurrentCell = dgvWire.Rows(dgvWire.Rows.Count - 1).Cells("種別")
            dgvWire.Focus()
            dgvWire.BeginEdit(True)
        End Sub

        Private Sub btnSave_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnSave.Click
            dgvWire.EndEdit()
            ClsDB.Save(m_table)
            Me.DialogResult = DialogResult.Yes
        End Sub

        Private Sub dgvWire_DataError(ByVal sender As Object, ByVal e As DataGridViewDataErrorEventArgs) Handles dgvWire.DataError
            Stubs.MessagePoint.Show(dgvWire.Columns(e.ColumnIndex).HeaderText & "の値が正しくありません。" & Environment.NewLine & _
                                    e.Exception.Message, "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Sub

    End Class

End Namespace
