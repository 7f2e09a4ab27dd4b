'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DataSetJunkan"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class DataSetJunkan
    Inherits Global.System.Data.DataSet
    
    Private tableRikakuInput As RikakuInputDataTable
    
    Private tableJyudan As JyudanDataTable
    
    Private tableRikaku As RikakuDataTable
    
    Private tableRikakuPrint As RikakuPrintDataTable
    
    Private tableWireSyu As WireSyuDataTable
    
    Private tableWireFuku As WireFukuDataTable
    
    Private tableWireEi As WireEiDataTable
    
    Private tableWireKekaSyu As WireKekaSyuDataTable
    
    Private tableWireKekaFuku As WireKekaFukuDataTable
    
    Private tableWireKekaEi As WireKekaEiDataTable
    
    Private tableSenkieKeka As SenkieKekaDataTable
    
    Private tableRikakuKeka As RikakuKekaDataTable
    
    Private tableEiSekkeiSI As EiSekkeiSIDataTable
    
    Private tableShityuInput As ShityuInputDataTable
    
    Private tableShityuPrint As ShityuPrintDataTable
    
    Private tableEiSekkeiTALNENIX As EiSekkeiTALNENIXDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("RikakuInput")) Is Nothing) Then
                MyBase.Tables.Add(New RikakuInputDataTable(ds.Tables("RikakuInput")))
            End If
            If (Not (ds.Tables("Jyudan")) Is Nothing) Then
                MyBase.Tables.Add(New JyudanDataTable(ds.Tables("Jyudan")))
            End If
            If (Not (ds.Tables("Rikaku")) Is Nothing) Then
                MyBase.Tables.Add(New RikakuDataTable(ds.Tables("Rikaku")))
            End If
            If (Not (ds.Tables("RikakuPrint")) Is Nothing) Then
                MyBase.Tables.Add(New RikakuPrintDataTable(ds.Tables("RikakuPrint")))
            End If
            If (Not (ds.Tables("WireSyu")) Is Nothing) Then
                MyBase.Tables.Add(New WireSyuDataTable(ds.Tables("WireSyu")))
            End If
            If (Not (ds.Tables("WireFuku")) Is Nothing) Then
                MyBase.Tables.Add(New WireFukuDataTable(ds.Tables("WireFuku")))
            End If
            If (Not (ds.Tables("WireEi")) Is Nothing) Then
                MyBase.Tables.Add(New WireEiDataTable(ds.Tables("WireEi")))
            End If
            If (Not (ds.Tables("WireKekaSyu")) Is Nothing) Then
                MyBase.Tables.Add(New WireKekaSyuDataTable(ds.Tables("WireKekaSyu")))
            End If
            If (Not (ds.Tables("WireKekaFuku")) Is Nothing) Then
                MyBase.Tables.Add(New WireKekaFukuDataTable(ds.Tables("WireKekaFuku")))
            End If
            If (Not (ds.Tables("WireKekaEi")) Is Nothing) Then
                MyBase.Tables.Add(New WireKekaEiDataTable(ds.Tables("WireKekaEi")))
            End If
            If (Not (ds.Tables("SenkieKeka")) Is Nothing) Then
                MyBase.Tables.Add(New SenkieKekaDataTable(ds.Tables("SenkieKeka")))
            End If
            If (Not (ds.Tables("RikakuKeka")) Is Nothing) Then
                MyBase.Tables.Add(New RikakuKekaDataTable(ds.Tables("RikakuKeka")))
            End If
            If (Not (ds.Tables("EiSekkeiSI")) Is Nothing) Then
                MyBase.Tables.Add(New EiSekkeiSIDataTable(ds.Tables("EiSekkeiSI")))
            End If
            If (Not (ds.Tables("ShityuInput")) Is Nothing) Then
                MyBase.Tables.Add(New ShityuInputDataTable(ds.Tables("ShityuInput")))
            End If
            If (Not (ds.Tables("ShityuPrint")) Is Nothing) Then
                MyBase.Tables.Add(New ShityuPrintDataTable(ds.Tables("ShityuPrint")))
            End If
            If (Not (ds.Tables("EiSekkeiTALNENIX")) Is Nothing) Then
                MyBase.Tables.Add(New EiSekkeiTALNENIXDataTable(ds.Tables("EiSekkeiTALNENIX")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RikakuInput() As RikakuInputDataTable
        Get
            Return Me.tableRikakuInput
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Jyudan() As JyudanDataTable
        Get
            Return Me.tableJyudan
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Rikaku() As RikakuDataTable
        Get
            Return Me.tableRikaku
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RikakuPrint() As RikakuPrintDataTable
        Get
            Return Me.tableRikakuPrint
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property WireSyu() As WireSyuDataTable
        Get
            Return Me.tableWireSyu
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property WireFuku() As WireFukuDataTable
        Get
            Return Me.tableWireFuku
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property WireEi() As WireEiDataTable
        Get
            Return Me.tableWireEi
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property WireKekaSyu() As WireKekaSyuDataTable
        Get
            Return Me.tableWireKekaSyu
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property WireKekaFuku() As WireKekaFukuDataTable
        Get
            Return Me.tableWireKekaFuku
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property WireKekaEi() As WireKekaEiDataTable
        Get
            Return Me.tableWireKekaEi
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SenkieKeka() As SenkieKekaDataTable
        Get
            Return Me.tableSenkieKeka
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RikakuKeka() As RikakuKekaDataTable
        Get
            Return Me.tableRikakuKeka
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property EiSekkeiSI() As EiSekkeiSIDataTable
        Get
            Return Me.tableEiSekkeiSI
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ShityuInput() As ShityuInputDataTable
        Get
            Return Me.tableShityuInput
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ShityuPrint() As ShityuPrintDataTable
        Get
            Return Me.tableShityuPrint
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property EiSekkeiTALNENIX() As EiSekkeiTALNENIXDataTable
        Get
            Return Me.tableEiSekkeiTALNENIX
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DataSetJunkan = CType(MyBase.Clone,DataSetJunkan)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("RikakuInput")) Is Nothing) Then
                MyBase.Tables.Add(New RikakuInputDataTable(ds.Tables("RikakuInput")))
            End If
            If (Not (ds.Tables("Jyudan")) Is Nothing) Then
                MyBase.Tables.Add(New JyudanDataTable(ds.Tables("Jyudan")))
            End If
            If (Not (ds.Tables("Rikaku")) Is Nothing) Then
                MyBase.Tables.Add(New RikakuDataTable(ds.Tables("Rikaku")))
            End If
            If (Not (ds.Tables("RikakuPrint")) Is Nothing) Then
                MyBase.Tables.Add(New RikakuPrintDataTable(ds.Tables("RikakuPrint")))
            End If
            If (Not (ds.Tables("WireSyu")) Is Nothing) Then
                MyBase.Tables.Add(New WireSyuDataTable(ds.Tables("WireSyu")))
            End If
            If (Not (ds.Tables("WireFuku")) Is Nothing) Then
                MyBase.Tables.Add(New WireFukuDataTable(ds.Tables("WireFuku")))
            End If
            If (Not (ds.Tables("WireEi")) Is Nothing) Then
                MyBase.Tables.Add(New WireEiDataTable(ds.Tables("WireEi")))
            End If
            If (Not (ds.Tables("WireKekaSyu")) Is Nothing) Then
                MyBase.Tables.Add(New WireKekaSyuDataTable(ds.Tables("WireKekaSyu")))
            End If
            If (Not (ds.Tables("WireKekaFuku")) Is Nothing) Then
                MyBase.Tables.Add(New WireKekaFukuDataTable(ds.Tables("WireKekaFuku")))
            End If
            If (Not (ds.Tables("WireKekaEi")) Is Nothing) Then
                MyBase.Tables.Add(New WireKekaEiDataTable(ds.Tables("WireKekaEi")))
            End If
            If (Not (ds.Tables("SenkieKeka")) Is Nothing) Then
                MyBase.Tables.Add(New SenkieKekaDataTable(ds.Tables("SenkieKeka")))
            End If
            If (Not (ds.Tables("RikakuKeka")) Is Nothing) Then
                MyBase.Tables.Add(New RikakuKekaDataTable(ds.Tables("RikakuKeka")))
            End If
            If (Not (ds.Tables("EiSekkeiSI")) Is Nothing) Then
                MyBase.Tables.Add(New EiSekkeiSIDataTable(ds.Tables("EiSekkeiSI")))
            End If
            If (Not (ds.Tables("ShityuInput")) Is Nothing) Then
                MyBase.Tables.Add(New ShityuInputDataTable(ds.Tables("ShityuInput")))
            End If
            If (Not (ds.Tables("ShityuPrint")) Is Nothing) Then
                MyBase.Tables.Add(New ShityuPrintDataTable(ds.Tables("ShityuPrint")))
            End If
            If (Not (ds.Tables("EiSekkeiTALNENIX")) Is Nothing) Then
                MyBase.Tables.Add(New EiSekkeiTALNENIXDataTable(ds.Tables("EiSekkeiTALNENIX")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableRikakuInput = CType(MyBase.Tables("RikakuInput"),RikakuInputDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRikakuInput) Is Nothing) Then
                Me.tableRikakuInput.InitVars
            End If
        End If
        Me.tableJyudan = CType(MyBase.Tables("Jyudan"),JyudanDataTable)
        If (initTable = true) Then
            If (Not (Me.tableJyudan) Is Nothing) Then
                Me.tableJyudan.InitVars
            End If
        End If
        Me.tableRikaku = CType(MyBase.Tables("Rikaku"),RikakuDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRikaku) Is Nothing) Then
                Me.tableRikaku.InitVars
            End If
        End If
        Me.tableRikakuPrint = CType(MyBase.Tables("RikakuPrint"),RikakuPrintDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRikakuPrint) Is Nothing) Then
                Me.tableRikakuPrint.InitVars
            End If
        End If
        Me.tableWireSyu = CType(MyBase.Tables("WireSyu"),WireSyuDataTable)
        If (initTable = true) Then
            If (Not (Me.tableWireSyu) Is Nothing) Then
                Me.tableWireSyu.InitVars
            End If
        End If
        Me.tableWireFuku = CType(MyBase.Tables("WireFuku"),WireFukuDataTable)
        If (initTable = true) Then
            If (Not (Me.tableWireFuku) Is Nothing) Then
                Me.tableWireFuku.InitVars
            End If
        End If
        Me.tableWireEi = CType(MyBase.Tables("WireEi"),WireEiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableWireEi) Is Nothing) Then
                Me.tableWireEi.InitVars
            End If
        End If
        Me.tableWireKekaSyu = CType(MyBase.Tables("WireKekaSyu"),WireKekaSyuDataTable)
        If (initTable = true) Then
            If (Not (Me.tableWireKekaSyu) Is Nothing) Then
                Me.tableWireKekaSyu.InitVars
            End If
        End If
        Me.tableWireKekaFuku = CType(MyBase.Tables("WireKekaFuku"),WireKekaFukuDataTable)
        If (initTable = true) Then
            If (Not (Me.tableWireKekaFuku) Is Nothing) Then
                Me.tableWireKekaFuku.InitVars
            End If
        End If
        Me.tableWireKekaEi = CType(MyBase.Tables("WireKekaEi"),WireKekaEiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableWireKekaEi) Is Nothing) Then
                Me.tableWireKekaEi.InitVars
            End If
        End If
        Me.tableSenkieKeka = CType(MyBase.Tables("SenkieKeka"),SenkieKekaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSenkieKeka) Is Nothing) Then
                Me.tableSenkieKeka.InitVars
            End If
        End If
        Me.tableRikakuKeka = CType(MyBase.Tables("RikakuKeka"),RikakuKekaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRikakuKeka) Is Nothing) Then
                Me.tableRikakuKeka.InitVars
            End If
        End If
        Me.tableEiSekkeiSI = CType(MyBase.Tables("EiSekkeiSI"),EiSekkeiSIDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEiSekkeiSI) Is Nothing) Then
                Me.tableEiSekkeiSI.InitVars
            End If
        End If
        Me.tableShityuInput = CType(MyBase.Tables("ShityuInput"),ShityuInputDataTable)
        If (initTable = true) Then
            If (Not (Me.tableShityuInput) Is Nothing) Then
                Me.tableShityuInput.InitVars
            End If
        End If
        Me.tableShityuPrint = CType(MyBase.Tables("ShityuPrint"),ShityuPrintDataTable)
        If (initTable = true) Then
            If (Not (Me.tableShityuPrint) Is Nothing) Then
                Me.tableShityuPrint.InitVars
            End If
        End If
        Me.tableEiSekkeiTALNENIX = CType(MyBase.Tables("EiSekkeiTALNENIX"),EiSekkeiTALNENIXDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEiSekkeiTALNENIX) Is Nothing) Then
                Me.tableEiSekkeiTALNENIX.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "DataSetJunkan"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DataSetJunkan.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableRikakuInput = New RikakuInputDataTable()
        MyBase.Tables.Add(Me.tableRikakuInput)
        Me.tableJyudan = New JyudanDataTable()
        MyBase.Tables.Add(Me.tableJyudan)
        Me.tableRikaku = New RikakuDataTable()
        MyBase.Tables.Add(Me.tableRikaku)
        Me.tableRikakuPrint = New RikakuPrintDataTable()
        MyBase.Tables.Add(Me.tableRikakuPrint)
        Me.tableWireSyu = New WireSyuDataTable()
        MyBase.Tables.Add(Me.tableWireSyu)
        Me.tableWireFuku = New WireFukuDataTable()
        MyBase.Tables.Add(Me.tableWireFuku)
        Me.tableWireEi = New WireEiDataTable()
        MyBase.Tables.Add(Me.tableWireEi)
        Me.tableWireKekaSyu = New WireKekaSyuDataTable()
        MyBase.Tables.Add(Me.tableWireKekaSyu)
        Me.tableWireKekaFuku = New WireKekaFukuDataTable()
        MyBase.Tables.Add(Me.tableWireKekaFuku)
        Me.tableWireKekaEi = New WireKekaEiDataTable()
        MyBase.Tables.Add(Me.tableWireKekaEi)
        Me.tableSenkieKeka = New SenkieKekaDataTable()
        MyBase.Tables.Add(Me.tableSenkieKeka)
        Me.tableRikakuKeka = New RikakuKekaDataTable()
        MyBase.Tables.Add(Me.tableRikakuKeka)
        Me.tableEiSekkeiSI = New EiSekkeiSIDataTable()
        MyBase.Tables.Add(Me.tableEiSekkeiSI)
        Me.tableShityuInput = New ShityuInputDataTable()
        MyBase.Tables.Add(Me.tableShityuInput)
        Me.tableShityuPrint = New ShityuPrintDataTable()
        MyBase.Tables.Add(Me.tableShityuPrint)
        Me.tableEiSekkeiTALNENIX = New EiSekkeiTALNENIXDataTable()
        MyBase.Tables.Add(Me.tableEiSekkeiTALNENIX)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeRikakuInput() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeJyudan() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeRikaku() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeRikakuPrint() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeWireSyu() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeWireFuku() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeWireEi() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeWireKekaSyu() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeWireKekaFuku() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeWireKekaEi() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSenkieKeka() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeRikakuKeka() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeEiSekkeiSI() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeShityuInput() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeShityuPrint() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeEiSekkeiTALNENIX() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As DataSetJunkan = New DataSetJunkan()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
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
    
End Class
