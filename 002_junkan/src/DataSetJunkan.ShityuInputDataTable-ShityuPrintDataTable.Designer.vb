Partial Public Class DataSetJunkan
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class ShityuInputDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnSNO As Global.System.Data.DataColumn
        
        Private columnSS As Global.System.Data.DataColumn
        
        Private columnSSITA As Global.System.Data.DataColumn
        
        Private columnSSW As Global.System.Data.DataColumn
        
        Private columnSSO As Global.System.Data.DataColumn
        
        Private columnSHW As Global.System.Data.DataColumn
        
        Private columnSHO As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ShityuInput"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SNOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSNO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SSITAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSSITA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SSWColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSSW
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SSOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSSO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SHWColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSHW
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SHOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSHO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As ShityuInputRow
            Get
                Return CType(Me.Rows(index),ShityuInputRow)
            End Get
        End Property
        
        Public Event ShityuInputRowChanging As ShityuInputRowChangeEventHandler
        
        Public Event ShityuInputRowChanged As ShityuInputRowChangeEventHandler
        
        Public Event ShityuInputRowDeleting As ShityuInputRowChangeEventHandler
        
        Public Event ShityuInputRowDeleted As ShityuInputRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddShityuInputRow(ByVal row As ShityuInputRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddShityuInputRow(ByVal SNO As Double, ByVal SS As Double, ByVal SSITA As Double, ByVal SSW As Double, ByVal SSO As Double, ByVal SHW As Double, ByVal SHO As Double) As ShityuInputRow
            Dim rowShityuInputRow As ShityuInputRow = CType(Me.NewRow,ShityuInputRow)
            Dim columnValuesArray() As Object = New Object() {SNO, SS, SSITA, SSW, SSO, SHW, SHO}
            rowShityuInputRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowShityuInputRow)
            Return rowShityuInputRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ShityuInputDataTable = CType(MyBase.Clone,ShityuInputDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ShityuInputDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnSNO = MyBase.Columns("SNO")
            Me.columnSS = MyBase.Columns("SS")
            Me.columnSSITA = MyBase.Columns("SSITA")
            Me.columnSSW = MyBase.Columns("SSW")
            Me.columnSSO = MyBase.Columns("SSO")
            Me.columnSHW = MyBase.Columns("SHW")
            Me.columnSHO = MyBase.Columns("SHO")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnSNO = New Global.System.Data.DataColumn("SNO", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSNO)
            Me.columnSS = New Global.System.Data.DataColumn("SS", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSS)
            Me.columnSSITA = New Global.System.Data.DataColumn("SSITA", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSSITA)
            Me.columnSSW = New Global.System.Data.DataColumn("SSW", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSSW)
            Me.columnSSO = New Global.System.Data.DataColumn("SSO", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSSO)
            Me.columnSHW = New Global.System.Data.DataColumn("SHW", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSHW)
            Me.columnSHO = New Global.System.Data.DataColumn("SHO", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSHO)
            Me.columnSS.DefaultValue = CType(-1,Double)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewShityuInputRow() As ShityuInputRow
            Return CType(Me.NewRow,ShityuInputRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ShityuInputRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ShityuInputRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ShityuInputRowChangedEvent) Is Nothing) Then
                RaiseEvent ShityuInputRowChanged(Me, New ShityuInputRowChangeEvent(CType(e.Row,ShityuInputRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ShityuInputRowChangingEvent) Is Nothing) Then
                RaiseEvent ShityuInputRowChanging(Me, New ShityuInputRowChangeEvent(CType(e.Row,ShityuInputRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ShityuInputRowDeletedEvent) Is Nothing) Then
                RaiseEvent ShityuInputRowDeleted(Me, New ShityuInputRowChangeEvent(CType(e.Row,ShityuInputRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ShityuInputRowDeletingEvent) Is Nothing) Then
                RaiseEvent ShityuInputRowDeleting(Me, New ShityuInputRowChangeEvent(CType(e.Row,ShityuInputRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveShityuInputRow(ByVal row As ShityuInputRow)
            Me.Rows.Remove(row)
        End Sub
        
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
            attribute2.FixedValue = "ShityuInputDataTable"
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
        
        Private Sub ShityuInputDataTable_Initialized(ByVal sender As Object, ByVal e As Global.System.EventArgs) Handles Me.Initialized
            Me.Rows.Add(New Object() {})
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class ShityuPrintDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnW1M As Global.System.Data.DataColumn
        
        Private columnHTTmax As Global.System.Data.DataColumn
        
        Private columnWBM As Global.System.Data.DataColumn
        
        Private columnTB1 As Global.System.Data.DataColumn
        
        Private columnDeleB As Global.System.Data.DataColumn
        
        Private columnEEB As Global.System.Data.DataColumn
        
        Private columnHBB As Global.System.Data.DataColumn
        
        Private columnHBTmax As Global.System.Data.DataColumn
        
        Private columnHTMmax As Global.System.Data.DataColumn
        
        Private columnWs3S As Global.System.Data.DataColumn
        
        Private columnW3M As Global.System.Data.DataColumn
        
        Private columnHTTmaxF As Global.System.Data.DataColumn
        
        Private columnWBMF As Global.System.Data.DataColumn
        
        Private columnTB1F As Global.System.Data.DataColumn
        
        Private columnDeleBF As Global.System.Data.DataColumn
        
        Private columnEEBF As Global.System.Data.DataColumn
        
        Private columnHBBF As Global.System.Data.DataColumn
        
        Private columnHBTmaxF As Global.System.Data.DataColumn
        
        Private columnHTMmaxF As Global.System.Data.DataColumn
        
        Private columnW2M As Global.System.Data.DataColumn
        
        Private columnWBEM As Global.System.Data.DataColumn
        
        Private columnHBBE As Global.System.Data.DataColumn
        
        Private columnHBETmax As Global.System.Data.DataColumn
        
        Private columnSVS1 As Global.System.Data.DataColumn
        
        Private columnSFaiS1 As Global.System.Data.DataColumn
        
        Private columnSFaiS2 As Global.System.Data.DataColumn
        
        Private columnSVS2 As Global.System.Data.DataColumn
        
        Private columnSVS As Global.System.Data.DataColumn
        
        Private columnSVF1 As Global.System.Data.DataColumn
        
        Private columnSFaiF1 As Global.System.Data.DataColumn
        
        Private columnSFaiF2 As Global.System.Data.DataColumn
        
        Private columnSVF2 As Global.System.Data.DataColumn
        
        Private columnSVF As Global.System.Data.DataColumn
        
        Private columnSVSB As Global.System.Data.DataColumn
        
        Private columnSVFB As Global.System.Data.DataColumn
        
        Private columnQI1 As Global.System.Data.DataColumn
        
        Private columnQI2 As Global.System.Data.DataColumn
        
        Private columnSI1 As Global.System.Data.DataColumn
        
        Private columnSI2 As Global.System.Data.DataColumn
        
        Private columnSHYSC As Global.System.Data.DataColumn
        
        Private columnSHYFC As Global.System.Data.DataColumn
        
        Private columnSFaiS11 As Global.System.Data.DataColumn
        
        Private columnSHYSE As Global.System.Data.DataColumn
        
        Private columnSHYFE As Global.System.Data.DataColumn
        
        Private columnSSIGH As Global.System.Data.DataColumn
        
        Private columnSSIGW As Global.System.Data.DataColumn
        
        Private columnSHX As Global.System.Data.DataColumn
        
        Private columnSSIGHB As Global.System.Data.DataColumn
        
        Private columnSEK0 As Global.System.Data.DataColumn
        
        Private columnSEK As Global.System.Data.DataColumn
        
        Private columnSSIGWB As Global.System.Data.DataColumn
        
        Private columnSHXB As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ShityuPrint"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property W1MColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnW1M
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HTTmaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHTTmax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WBMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWBM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TB1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTB1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DeleBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDeleB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EEBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEEB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HBBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHBB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HBTmaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHBTmax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HTMmaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHTMmax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Ws3SColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWs3S
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property W3MColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnW3M
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HTTmaxFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHTTmaxF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WBMFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWBMF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TB1FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTB1F
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DeleBFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDeleBF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EEBFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEEBF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HBBFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHBBF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HBTmaxFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHBTmaxF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HTMmaxFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHTMmaxF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property W2MColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnW2M
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WBEMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWBEM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HBBEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHBBE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HBETmaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHBETmax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SVS1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSVS1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SFaiS1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSFaiS1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SFaiS2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSFaiS2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SVS2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSVS2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SVSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSVS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SVF1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSVF1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SFaiF1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSFaiF1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SFaiF2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSFaiF2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SVF2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSVF2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SVFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSVF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SVSBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSVSB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SVFBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSVFB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QI1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQI1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QI2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQI2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SI1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSI1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SI2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSI2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SHYSCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSHYSC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SHYFCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSHYFC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SFaiS11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSFaiS11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SHYSEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSHYSE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SHYFEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSHYFE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SSIGHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSSIGH
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SSIGWColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSSIGW
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SHXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSHX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SSIGHBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSSIGHB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SEK0Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSEK0
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SEKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSEK
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SSIGWBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSSIGWB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SHXBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSHXB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As ShityuPrintRow
            Get
                Return CType(Me.Rows(index),ShityuPrintRow)
            End Get
        End Property
        
        Public Event ShityuPrintRowChanging As ShityuPrintRowChangeEventHandler
        
        Public Event ShityuPrintRowChanged As ShityuPrintRowChangeEventHandler
        
    End Class
    
End Class
