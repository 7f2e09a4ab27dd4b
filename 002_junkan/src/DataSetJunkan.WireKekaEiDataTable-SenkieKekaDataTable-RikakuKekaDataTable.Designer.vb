Imports System.Runtime.Serialization
Imports System.Xml
Imports System.Xml.Schema


Partial Public Class DataSetJunkan
    Inherits DataSet
    
    Partial Public Class WireKekaEiDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable
        
        Public Event WireKekaEiRowChanging As WireKekaEiRowChangeEventHandler
        
        Public Event WireKekaEiRowChanged As WireKekaEiRowChangeEventHandler
        
        Public Event WireKekaEiRowDeleting As WireKekaEiRowChangeEventHandler
        
        Public Event WireKekaEiRowDeleted As WireKekaEiRowChangeEventHandler
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddWireKekaEiRow(ByVal row As WireKekaEiRow)
            Me.Rows.Add(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddWireKekaEiRow(ByVal Tmax0_e As Double, ByVal Tmax1_e As Double, ByVal Tmaxi_e As Double, ByVal SF1e As Double, ByVal SF2e As Double, ByVal SF3e As Double) As WireKekaEiRow
            Dim rowWireKekaEiRow As WireKekaEiRow = CType(Me.NewRow,WireKekaEiRow)
            Dim columnValuesArray() As Object = New Object() {Tmax0_e, Tmax1_e, Tmaxi_e, SF1e, SF2e, SF3e}
            rowWireKekaEiRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowWireKekaEiRow)
            Return rowWireKekaEiRow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As DataTable
            Dim cln As WireKekaEiDataTable = CType(MyBase.Clone,WireKekaEiDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As DataTable
            Return New WireKekaEiDataTable
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnTmax0_e = Me.Columns("Tmax0_e")
            Me.columnTmax1_e = Me.Columns("Tmax1_e")
            Me.columnTmaxi_e = Me.Columns("Tmaxi_e")
            Me.columnSF1e = Me.Columns("SF1e")
            Me.columnSF2e = Me.Columns("SF2e")
            Me.columnSF3e = Me.Columns("SF3e")
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnTmax0_e = New DataColumn("Tmax0_e", GetType(Double), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTmax0_e)
            Me.columnTmax1_e = New DataColumn("Tmax1_e", GetType(Double), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTmax1_e)
            Me.columnTmaxi_e = New DataColumn("Tmaxi_e", GetType(Double), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTmaxi_e)
            Me.columnSF1e = New DataColumn("SF1e", GetType(Double), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnSF1e)
            Me.columnSF2e = New DataColumn("SF2e", GetType(Double), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnSF2e)
            Me.columnSF3e = New DataColumn("SF3e", GetType(Double), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnSF3e)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewWireKekaEiRow() As WireKekaEiRow
            Return CType(Me.NewRow,WireKekaEiRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New WireKekaEiRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(WireKekaEiRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.WireKekaEiRowChangedEvent) Is Nothing) Then
                RaiseEvent WireKekaEiRowChanged(Me, New WireKekaEiRowChangeEvent(CType(e.Row,WireKekaEiRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.WireKekaEiRowChangingEvent) Is Nothing) Then
                RaiseEvent WireKekaEiRowChanging(Me, New WireKekaEiRowChangeEvent(CType(e.Row,WireKekaEiRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.WireKekaEiRowDeletedEvent) Is Nothing) Then
                RaiseEvent WireKekaEiRowDeleted(Me, New WireKekaEiRowChangeEvent(CType(e.Row,WireKekaEiRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.WireKekaEiRowDeletingEvent) Is Nothing) Then
                RaiseEvent WireKekaEiRowDeleting(Me, New WireKekaEiRowChangeEvent(CType(e.Row,WireKekaEiRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveWireKekaEiRow(ByVal row As WireKekaEiRow)
            Me.Rows.Remove(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As XmlSchemaComplexType
            Dim type As XmlSchemaComplexType = New XmlSchemaComplexType
            Dim sequence As XmlSchemaSequence = New XmlSchemaSequence
            Dim ds As DataSetJunkan = New DataSetJunkan
            Dim any1 As XmlSchemaAny = New XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As XmlSchemaAny = New XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "WireKekaEiDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream
                Try 
                    Dim schema As XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,XmlSchema)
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
        
        Private Sub WireKekaEiDataTable_Initialized(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Initialized
            Rows.Add(New Object(){})
            Rows.Add(New Object(){})
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class SenkieKekaDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable
        
        Private columnK1 As DataColumn
        
        Private columnX1 As DataColumn
        
        Private columnM1 As DataColumn
        
        Private columnFx As DataColumn
        
        Private columnV1 As DataColumn
        
        Private columnFf As DataColumn
        
        Private columnFf1 As DataColumn
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SenkieKeka"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property K1Column() As DataColumn
            Get
                Return Me.columnK1
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property X1Column() As DataColumn
            Get
                Return Me.columnX1
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property M1Column() As DataColumn
            Get
                Return Me.columnM1
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FxColumn() As DataColumn
            Get
                Return Me.columnFx
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property V1Column() As DataColumn
            Get
                Return Me.columnV1
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FfColumn() As DataColumn
            Get
                Return Me.columnFf
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Ff1Column() As DataColumn
            Get
                Return Me.columnFf1
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As SenkieKekaRow
            Get
                Return CType(Me.Rows(index),SenkieKekaRow)
            End Get
        End Property
        
        Public Event SenkieKekaRowChanging As SenkieKekaRowChangeEventHandler
        
        Public Event SenkieKekaRowChanged As SenkieKekaRowChangeEventHandler
        
        Public Event SenkieKekaRowDeleting As SenkieKekaRowChangeEventHandler
        
        Public Event SenkieKekaRowDeleted As SenkieKekaRowChangeEventHandler
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddSenkieKekaRow(ByVal row As SenkieKekaRow)
            Me.Rows.Add(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddSenkieKekaRow(ByVal K1 As Double, ByVal X1 As Double, ByVal M1 As Double, ByVal Fx As Double, ByVal V1 As Double, ByVal Ff As Double, ByVal Ff1 As Double) As SenkieKekaRow
            Dim rowSenkieKekaRow As SenkieKekaRow = CType(Me.NewRow,SenkieKekaRow)
            Dim columnValuesArray() As Object = New Object() {K1, X1, M1, Fx, V1, Ff, Ff1}
            rowSenkieKekaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSenkieKekaRow)
            Return rowSenkieKekaRow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As DataTable
            Dim cln As SenkieKekaDataTable = CType(MyBase.Clone,SenkieKekaDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As DataTable
            Return New SenkieKekaDataTable
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnK1 = Me.Columns("K1")
            Me.columnX1 = Me.Columns("X1")
            Me.columnM1 = Me.Columns("M1")
            Me.columnFx = Me.Columns("Fx")
            Me.columnV1 = Me.Columns("V1")
            Me.columnFf = Me.Columns("Ff")
            Me.columnFf1 = Me.Columns("Ff1")
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnK1 = New DataColumn("K1", GetType(Double), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnK1)
            Me.columnX1 = New DataColumn("X1", GetType(Double), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnX1)
            Me.columnM1 = New DataColumn("M1", GetType(Double), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnM1)
            Me.columnFx = New DataColumn("Fx", GetType(Double), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnFx)
            Me.columnV1 = New DataColumn("V1", GetType(Double), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnV1)
            Me.columnFf = New DataColumn("Ff", GetType(Double), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnFf)
            Me.columnFf1 = New DataColumn("Ff1", GetType(Double), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnFf1)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewSenkieKekaRow() As SenkieKekaRow
            Return CType(Me.NewRow,SenkieKekaRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New SenkieKekaRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(SenkieKekaRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.SenkieKekaRowChangedEvent) Is Nothing) Then
                RaiseEvent SenkieKekaRowChanged(Me, New SenkieKekaRowChangeEvent(CType(e.Row,SenkieKekaRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.SenkieKekaRowChangingEvent) Is Nothing) Then
                RaiseEvent SenkieKekaRowChanging(Me, New SenkieKekaRowChangeEvent(CType(e.Row,SenkieKekaRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.SenkieKekaRowDeletedEvent) Is Nothing) Then
                RaiseEvent SenkieKekaRowDeleted(Me, New SenkieKekaRowChangeEvent(CType(e.Row,SenkieKekaRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.SenkieKekaRowDeletingEvent) Is Nothing) Then
                RaiseEvent SenkieKekaRowDeleting(Me, New SenkieKekaRowChangeEvent(CType(e.Row,SenkieKekaRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveSenkieKekaRow(ByVal row As SenkieKekaRow)
            Me.Rows.Remove(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As XmlSchemaComplexType
            Dim type As XmlSchemaComplexType = New XmlSchemaComplexType
            Dim sequence As XmlSchemaSequence = New XmlSchemaSequence
            Dim ds As DataSetJunkan = New DataSetJunkan
            Dim any1 As XmlSchemaAny = New XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As XmlSchemaAny = New XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "SenkieKekaDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream
                Try 
                    Dim schema As XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,XmlSchema)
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
        
        Private Sub SenkieKekaDataTable_Initialized(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Initialized
            Dim I As Integer
            I = 1
            Do While (I <= 20)
                Me.Rows.Add(New Object(){})
                I = (I + 1)
            Loop
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class RikakuKekaDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable
        
        Private columnK2 As DataColumn
        
        Private columnX2 As DataColumn
        
        Private columnM2 As DataColumn
        
        Private columnFx2 As DataColumn
        
        Private columnV2 As DataColumn
        
        Private columnFF2 As DataColumn
        
        Private columnFF3 As DataColumn
        
        Private columnC1 As DataColumn
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "RikakuKeka"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        Public Event RikakuKekaRowChanging As RikakuKekaRowChangeEventHandler
        
        Public Event RikakuKekaRowChanged As RikakuKekaRowChangeEventHandler
        
        Public Event RikakuKekaRowDeleting As RikakuKekaRowChangeEventHandler
        
        Public Event RikakuKekaRowDeleted As RikakuKekaRowChangeEventHandler
        
    End Class
    
End Class
