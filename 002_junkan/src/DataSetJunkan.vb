' Defines typed DataTable classes nested in the DataSetJunkan dataset: a Jyudan table whose rows
' carry a 1-based No, a Rikaku table with four Double columns (No, LS, HS1, HS2), and a
' RikakuPrint table. Each table keeps its DataColumn objects in fields, filled by InitClass at
' construction or by InitVars after deserialization or Clone, and the column properties return
' those fields. Rows are created through NewRowFromBuilder, so NewRow results and event rows can
' be cast to the typed row class. setNewRow grows or trims a table to a wanted row count by
' working at the end of Rows, and valueClear blanks every cell while keeping the rows.
' GetTypedTableSchema gives the XML serializer the table's schema type and registers the dataset
' schema in the schema set at most once per matching copy.
Option Strict Off
Option Explicit On

Partial Public Class DataSetJunkan
    Inherits Global.System.Data.DataSet
    
    Partial Public Class JyudanDataTable
        Inherits Global.System.Data.DataTable
        
        ''' <summary>
        ''' Runs the base deletion handling first, then re-raises the notification as the typed
        ''' JyudanRowDeleting event; the cast expects e.Row to be a JyudanRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent JyudanRowDeleting(Me, New JyudanRowChangeEvent(CType(e.Row,JyudanRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' DataRowCollection.Remove takes the row out at once, the same as Delete followed by
        ''' AcceptChanges, so no Deleted-state row remains for later change tracking.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveJyudanRow(ByVal row As JyudanRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Builds the complex type the serializer uses for this table: a sequence of any XML Schema
        ''' elements followed by one diffgram element, plus fixed attributes giving the dataset
        ''' namespace and the table type name. It also makes sure xs holds the dataset's own schema,
        ''' adding it only when no matching copy is already registered for the same target
        ''' namespace.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            ' A fresh dataset is created only to read its Namespace and serializable schema; it
            ' holds no data.
            Dim ds As DataSetJunkan = New DataSetJunkan
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue is how the XmlSchema object model expresses maxOccurs="unbounded",
            ' so any number of inline schema elements may come before the data.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MinOccurs 1 makes the diffgram element required in the serialized form.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "JyudanDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' A comparison is needed only when the set already has schemas for this target
            ' namespace; otherwise execution goes straight to xs.Add below.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The dataset schema is serialized once into s1; each candidate is written
                    ' into s2, which is truncated with SetLength(0) first so bytes from the
                    ' previous candidate cannot remain.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Schemas with different serialized lengths are skipped without reading,
                        ' so the byte loop runs only for equal sizes, for example 2,048 against
                        ' 2,048 bytes.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Both streams advance together while their bytes agree; when s1's
                            ' position reaches its end the candidate is treated as the same
                            ' schema, and the type is returned without adding a duplicate.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Both streams are closed whether the method returns from inside the loop or
                    ' an exception is thrown while writing a schema.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no registered schema matched or none existed for the namespace, so the
            ' dataset schema is added to the set before the type is returned.
            xs.Add(dsSchema)
            Return type
        End Function
        
        '20090413追加
        ''' <summary>
        ''' 純断数の設定
        ''' </summary>
        Public Sub setNewRow(ByVal count As Integer)
            'データテーブルのデータ数を確認
            Dim dataCount As Integer = Me.Rows.Count
            'データ数を比較する
            Dim RowCount As Integer
            ' RowCount is the signed gap between wanted and current rows: count 5 with 3 rows
            ' gives 2 to append, count 1 with 3 rows gives -2 to remove; the equal case yields 0,
            ' the same result the subtraction would give.
            If dataCount = count Then
                'データ数が同じであれば削除・追加する必要なし！
                RowCount = 0
            Else
                '新数-元数で追加・削除する数を計算
                RowCount = count - dataCount
            End If
            '新数がデータより多い場合は追加、少ない場合は削除
            Dim i As Integer
            ' Rows are appended one at a time so each new No is computed from the current size:
            ' with 3 rows, the two new rows get No 4 and 5, continuing a 1..n sequence.
            If RowCount > 0 Then
                For i = 0 To RowCount - 1
                    Dim newr As JyudanRow = CType(Me.NewRow, JyudanRow)
                    newr.No = Me.Rows.Count + 1
                    Me.Rows.Add(newr)
                Next i
            ElseIf RowCount < 0 Then
                ' Counting from 0 down to RowCount + 1 runs once per row to remove: RowCount -2
                ' gives i = 0 and -1, so the last two rows go. A negative count asks for more
                ' removals than there are rows, and RemoveAt then fails with index -1 once the
                ' table is empty.
                For i = 0 To RowCount + 1 Step -1
                    ' Removing from the end keeps the No values of the remaining rows unchanged.
                    Me.Rows.RemoveAt(Me.Rows.Count - 1)
                Next i
            End If
        End Sub
        '20090413追加
        ''' <summary>
        ''' 値を消去
        ''' </summary>
        Public Sub valueClear()
            ' Every column of every row, No included, is set to DBNull; the row count stays the
            ' same, and setNewRow numbers only rows it appends, so cleared rows keep a null No.
            Dim row As DataRow
            For Each row In Rows
                For i As Integer = 0 To Columns.Count - 1
                    ' Only cell values change, not the Rows collection, so the For Each
                    ' enumeration is not disturbed; each assignment raises the row changing and
                    ' changed events once per cell.
                    row.Item(i) = DBNull.Value
                Next i
            Next row
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class RikakuDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Column fields are Nothing until InitClass or InitVars runs; the Column properties return
        ''' them as they are.
        ''' </summary>
        Private columnNo As Global.System.Data.DataColumn
        
        Private columnLS As Global.System.Data.DataColumn
        
        Private columnHS1 As Global.System.Data.DataColumn
        
        Private columnHS2 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' BeginInit and EndInit bracket the column setup so the table treats it as a single
        ''' initialization.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Rikaku"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies name, Prefix and MinimumCapacity from an untyped table, and CaseSensitive, Locale
        ''' and Namespace only where they differ from the owning DataSet, so values inherited from
        ''' the dataset stay inherited. table.DataSet is dereferenced, so the source table must
        ''' belong to a DataSet. No columns are created here and the column fields stay Nothing
        ''' until InitVars runs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their ToString culture names rather than by reference.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' The base constructor restores the columns from the serialized data; InitVars then binds
        ''' the column fields to them by name, since InitClass is not called on this path.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HS1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHS1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HS2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHS2
            End Get
        End Property
        
        ''' <summary>
        ''' Same value as Rows.Count; Browsable(false) keeps it out of designer property grids.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' The cast depends on rows being created as RikakuRow; an index outside 0 to Count - 1
        ''' makes Rows(index) throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As RikakuRow
            Get
                Return CType(Me.Rows(index),RikakuRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four typed events are raised by the OnRow overrides below, each after the base
        ''' handler has run.
        ''' </summary>
        Public Event RikakuRowChanging As RikakuRowChangeEventHandler
        
        Public Event RikakuRowChanged As RikakuRowChangeEventHandler
        
        Public Event RikakuRowDeleting As RikakuRowChangeEventHandler
        
        Public Event RikakuRowDeleted As RikakuRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddRikakuRow(ByVal row As RikakuRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' ItemArray fills columns by position, so the array order No, LS, HS1, HS2 must match the
        ''' order InitClass adds the columns; the row is added to the table before being returned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddRikakuRow(ByVal No As Double, ByVal LS As Double, ByVal HS1 As Double, ByVal HS2 As Double) As RikakuRow
            Dim rowRikakuRow As RikakuRow = CType(Me.NewRow,RikakuRow)
            Dim columnValuesArray() As Object = New Object() {No, LS, HS1, HS2}
            rowRikakuRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowRikakuRow)
            Return rowRikakuRow
        End Function
        
        ''' <summary>
        ''' Enumerates the same DataRow objects as Rows, returned untyped through IEnumerator.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' The base Clone builds the new table through CreateInstance, so the result can be cast to
        ''' RikakuDataTable; InitVars then re-reads the clone's columns by name so its fields refer
        ''' to the clone's own columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As RikakuDataTable = CType(MyBase.Clone,RikakuDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Lets Clone and Copy produce a RikakuDataTable instead of a plain DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New RikakuDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnNo = MyBase.Columns("No")
            Me.columnLS = MyBase.Columns("LS")
            Me.columnHS1 = MyBase.Columns("HS1")
            Me.columnHS2 = MyBase.Columns("HS2")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            ' All four columns hold Double values, map to XML elements and have no default set, so
            ' rows added by setNewRow start with DBNull in each.
            Me.columnNo = New Global.System.Data.DataColumn("No", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo)
            Me.columnLS = New Global.System.Data.DataColumn("LS", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLS)
            Me.columnHS1 = New Global.System.Data.DataColumn("HS1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHS1)
            Me.columnHS2 = New Global.System.Data.DataColumn("HS2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHS2)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewRikakuRow() As RikakuRow
            Return CType(Me.NewRow,RikakuRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New RikakuRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(RikakuRow)
        End Function
        
        ''' <summary>
        ''' The base handler runs first, then the typed event carries the same row and e.Action, so
        ''' handlers can tell an add from a change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent RikakuRowChanged(Me, New RikakuRowChangeEvent(CType(e.Row,RikakuRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent RikakuRowChanging(Me, New RikakuRowChangeEvent(CType(e.Row,RikakuRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent RikakuRowDeleted(Me, New RikakuRowChangeEvent(CType(e.Row,RikakuRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent RikakuRowDeleting(Me, New RikakuRowChangeEvent(CType(e.Row,RikakuRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveRikakuRow(ByVal row As RikakuRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Same construction as the Jyudan version; only the fixed tableTypeName differs, and the
        ''' dataset schema is again added to xs only when no matching copy is found.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As DataSetJunkan = New DataSetJunkan
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "RikakuDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
        
        '20090507追加
        ''' <summary>
        ''' 列角の設定
        ''' </summary>
        Public Sub setNewRow(ByVal count As Integer)
            'データテーブルのデータ数を確認
            Dim dataCount As Integer = Me.Rows.Count
            'データ数を比較する
            Dim RowCount As Integer
            ' RowCount is wanted rows minus current rows: count 4 with 6 rows gives -2, so two
            ' rows are removed from the end.
            If dataCount = count Then
                'データ数が同じであれば削除・追加する必要なし！
                RowCount = 0
            Else
                '新数-元数で追加・削除する数を計算
                RowCount = count - dataCount
            End If
            '新数がデータより多い場合は追加、少ない場合は削除
            Dim i As Integer
            ' Unlike the Jyudan table, No is not set here, so appended rows start with DBNull in
            ' No and in every other column.
            If RowCount > 0 Then
                For i = 0 To RowCount - 1
                    Dim newr As RikakuRow = CType(Me.NewRow, RikakuRow)
                    Me.Rows.Add(newr)
                Next i
            ElseIf RowCount < 0 Then
                ' Runs once for each row to remove, always at the last index; a negative count
                ' fails once the table is empty, as in the Jyudan version.
                For i = 0 To RowCount + 1 Step -1
                    Me.Rows.RemoveAt(Me.Rows.Count - 1)
                Next i
            End If
        End Sub
        
        '20090507追加
        ''' <summary>
        ''' 値を消去
        ''' </summary>
        Public Sub valueClear()
            ' Blanks every column of every row while keeping the row count; each cell assignment
            ' raises the row events and so the typed RikakuRowChanging and RikakuRowChanged
            ' events.
            Dim row As DataRow
            For Each row In Rows
                For i As Integer = 0 To Columns.Count - 1
                    row.Item(i) = DBNull.Value
                Next i
            Next row
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class RikakuPrintDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Sets the table name RikakuPrint and brackets InitClass with BeginInit and EndInit, the
        ''' same construction steps as the Rikaku table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "RikakuPrint"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
    End Class
    
End Class
