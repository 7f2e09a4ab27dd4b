Option Strict Off
Option Explicit On

Partial Public Class DataSetJunkan
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ShityuPrintDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Public Event ShityuPrintRowDeleting As ShityuPrintRowChangeEventHandler
        
        Public Event ShityuPrintRowDeleted As ShityuPrintRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddShityuPrintRow(ByVal row As ShityuPrintRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddShityuPrintRow( _
                    ByVal W1M As Double,  _
                    ByVal HTTmax As Double,  _
                    ByVal WBM As Double,  _
                    ByVal TB1 As Double,  _
                    ByVal DeleB As Double,  _
                    ByVal EEB As Double,  _
                    ByVal HBB As Double,  _
                    ByVal HBTmax As Double,  _
                    ByVal HTMmax As Double,  _
                    ByVal Ws3S As Double,  _
                    ByVal W3M As Double,  _
                    ByVal HTTmaxF As Double,  _
                    ByVal WBMF As Double,  _
                    ByVal TB1F As Double,  _
                    ByVal DeleBF As Double,  _
                    ByVal EEBF As Double,  _
                    ByVal HBBF As Double,  _
                    ByVal HBTmaxF As Double,  _
                    ByVal HTMmaxF As Double,  _
                    ByVal W2M As Double,  _
                    ByVal WBEM As Double,  _
                    ByVal HBBE As Double,  _
                    ByVal HBETmax As Double,  _
                    ByVal SVS1 As Double,  _
                    ByVal SFaiS1 As Double,  _
                    ByVal SFaiS2 As Double,  _
                    ByVal SVS2 As Double,  _
                    ByVal SVS As Double,  _
                    ByVal SVF1 As Double,  _
                    ByVal SFaiF1 As Double,  _
                    ByVal SFaiF2 As Double,  _
                    ByVal SVF2 As Double,  _
                    ByVal SVF As Double,  _
                    ByVal SVSB As Double,  _
                    ByVal SVFB As Double,  _
                    ByVal QI1 As Double,  _
                    ByVal QI2 As Double,  _
                    ByVal SI1 As Double,  _
                    ByVal SI2 As Double,  _
                    ByVal SHYSC As Double,  _
                    ByVal SHYFC As Double,  _
                    ByVal SFaiS11 As Double,  _
                    ByVal SHYSE As Double,  _
                    ByVal SHYFE As Double,  _
                    ByVal SSIGH As Double,  _
                    ByVal SSIGW As Double,  _
                    ByVal SHX As Double,  _
                    ByVal SSIGHB As Double,  _
                    ByVal SEK0 As Double,  _
                    ByVal SEK As Double,  _
                    ByVal SSIGWB As Double,  _
                    ByVal SHXB As Double) As ShityuPrintRow
            Dim rowShityuPrintRow As ShityuPrintRow = CType(Me.NewRow,ShityuPrintRow)
            Dim columnValuesArray() As Object = New Object() {W1M, HTTmax, WBM, TB1, DeleB, EEB, HBB, HBTmax, HTMmax, Ws3S, W3M, HTTmaxF, WBMF, TB1F, DeleBF, EEBF, HBBF, HBTmaxF, HTMmaxF, W2M, WBEM, HBBE, HBETmax, SVS1, SFaiS1, SFaiS2, SVS2, SVS, SVF1, SFaiF1, SFaiF2, SVF2, SVF, SVSB, SVFB, QI1, QI2, SI1, SI2, SHYSC, SHYFC, SFaiS11, SHYSE, SHYFE, SSIGH, SSIGW, SHX, SSIGHB, SEK0, SEK, SSIGWB, SHXB}
            rowShityuPrintRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowShityuPrintRow)
            Return rowShityuPrintRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ShityuPrintDataTable = CType(MyBase.Clone,ShityuPrintDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ShityuPrintDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnW1M = MyBase.Columns("W1M")
            Me.columnHTTmax = MyBase.Columns("HTTmax")
            Me.columnWBM = MyBase.Columns("WBM")
            Me.columnTB1 = MyBase.Columns("TB1")
            Me.columnDeleB = MyBase.Columns("DeleB")
            Me.columnEEB = MyBase.Columns("EEB")
            Me.columnHBB = MyBase.Columns("HBB")
            Me.columnHBTmax = MyBase.Columns("HBTmax")
            Me.columnHTMmax = MyBase.Columns("HTMmax")
            Me.columnWs3S = MyBase.Columns("Ws3S")
            Me.columnW3M = MyBase.Columns("W3M")
            Me.columnHTTmaxF = MyBase.Columns("HTTmaxF")
            Me.columnWBMF = MyBase.Columns("WBMF")
            Me.columnTB1F = MyBase.Columns("TB1F")
            Me.columnDeleBF = MyBase.Columns("DeleBF")
            Me.columnEEBF = MyBase.Columns("EEBF")
            Me.columnHBBF = MyBase.Columns("HBBF")
            Me.columnHBTmaxF = MyBase.Columns("HBTmaxF")
            Me.columnHTMmaxF = MyBase.Columns("HTMmaxF")
            Me.columnW2M = MyBase.Columns("W2M")
            Me.columnWBEM = MyBase.Columns("WBEM")
            Me.columnHBBE = MyBase.Columns("HBBE")
            Me.columnHBETmax = MyBase.Columns("HBETmax")
            Me.columnSVS1 = MyBase.Columns("SVS1")
            Me.columnSFaiS1 = MyBase.Columns("SFaiS1")
            Me.columnSFaiS2 = MyBase.Columns("SFaiS2")
            Me.columnSVS2 = MyBase.Columns("SVS2")
            Me.columnSVS = MyBase.Columns("SVS")
            Me.columnSVF1 = MyBase.Columns("SVF1")
            Me.columnSFaiF1 = MyBase.Columns("SFaiF1")
            Me.columnSFaiF2 = MyBase.Columns("SFaiF2")
            Me.columnSVF2 = MyBase.Columns("SVF2")
            Me.columnSVF = MyBase.Columns("SVF")
            Me.columnSVSB = MyBase.Columns("SVSB")
            Me.columnSVFB = MyBase.Columns("SVFB")
            Me.columnQI1 = MyBase.Columns("QI1")
            Me.columnQI2 = MyBase.Columns("QI2")
            Me.columnSI1 = MyBase.Columns("SI1")
            Me.columnSI2 = MyBase.Columns("SI2")
            Me.columnSHYSC = MyBase.Columns("SHYSC")
            Me.columnSHYFC = MyBase.Columns("SHYFC")
            Me.columnSFaiS11 = MyBase.Columns("SFaiS11")
            Me.columnSHYSE = MyBase.Columns("SHYSE")
            Me.columnSHYFE = MyBase.Columns("SHYFE")
            Me.columnSSIGH = MyBase.Columns("SSIGH")
            Me.columnSSIGW = MyBase.Columns("SSIGW")
            Me.columnSHX = MyBase.Columns("SHX")
            Me.columnSSIGHB = MyBase.Columns("SSIGHB")
            Me.columnSEK0 = MyBase.Columns("SEK0")
            Me.columnSEK = MyBase.Columns("SEK")
            Me.columnSSIGWB = MyBase.Columns("SSIGWB")
            Me.columnSHXB = MyBase.Columns("SHXB")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnW1M = New Global.System.Data.DataColumn("W1M", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnW1M)
            Me.columnHTTmax = New Global.System.Data.DataColumn("HTTmax", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHTTmax)
            Me.columnWBM = New Global.System.Data.DataColumn("WBM", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWBM)
            Me.columnTB1 = New Global.System.Data.DataColumn("TB1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTB1)
            Me.columnDeleB = New Global.System.Data.DataColumn("DeleB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeleB)
            Me.columnEEB = New Global.System.Data.DataColumn("EEB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEEB)
            Me.columnHBB = New Global.System.Data.DataColumn("HBB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHBB)
            Me.columnHBTmax = New Global.System.Data.DataColumn("HBTmax", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHBTmax)
            Me.columnHTMmax = New Global.System.Data.DataColumn("HTMmax", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHTMmax)
            Me.columnWs3S = New Global.System.Data.DataColumn("Ws3S", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWs3S)
            Me.columnW3M = New Global.System.Data.DataColumn("W3M", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnW3M)
            Me.columnHTTmaxF = New Global.System.Data.DataColumn("HTTmaxF", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHTTmaxF)
            Me.columnWBMF = New Global.System.Data.DataColumn("WBMF", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWBMF)
            Me.columnTB1F = New Global.System.Data.DataColumn("TB1F", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTB1F)
            Me.columnDeleBF = New Global.System.Data.DataColumn("DeleBF", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeleBF)
            Me.columnEEBF = New Global.System.Data.DataColumn("EEBF", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEEBF)
            Me.columnHBBF = New Global.System.Data.DataColumn("HBBF", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHBBF)
            Me.columnHBTmaxF = New Global.System.Data.DataColumn("HBTmaxF", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHBTmaxF)
            Me.columnHTMmaxF = New Global.System.Data.DataColumn("HTMmaxF", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHTMmaxF)
            Me.columnW2M = New Global.System.Data.DataColumn("W2M", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnW2M)
            Me.columnWBEM = New Global.System.Data.DataColumn("WBEM", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWBEM)
            Me.columnHBBE = New Global.System.Data.DataColumn("HBBE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHBBE)
            Me.columnHBETmax = New Global.System.Data.DataColumn("HBETmax", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHBETmax)
            Me.columnSVS1 = New Global.System.Data.DataColumn("SVS1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSVS1)
            Me.columnSFaiS1 = New Global.System.Data.DataColumn("SFaiS1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSFaiS1)
            Me.columnSFaiS2 = New Global.System.Data.DataColumn("SFaiS2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSFaiS2)
            Me.columnSVS2 = New Global.System.Data.DataColumn("SVS2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSVS2)
            Me.columnSVS = New Global.System.Data.DataColumn("SVS", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSVS)
            Me.columnSVF1 = New Global.System.Data.DataColumn("SVF1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSVF1)
            Me.columnSFaiF1 = New Global.System.Data.DataColumn("SFaiF1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSFaiF1)
            Me.columnSFaiF2 = New Global.System.Data.DataColumn("SFaiF2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSFaiF2)
            Me.columnSVF2 = New Global.System.Data.DataColumn("SVF2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSVF2)
            Me.columnSVF = New Global.System.Data.DataColumn("SVF", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSVF)
            Me.columnSVSB = New Global.System.Data.DataColumn("SVSB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSVSB)
            Me.columnSVFB = New Global.System.Data.DataColumn("SVFB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSVFB)
            Me.columnQI1 = New Global.System.Data.DataColumn("QI1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQI1)
            Me.columnQI2 = New Global.System.Data.DataColumn("QI2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQI2)
            Me.columnSI1 = New Global.System.Data.DataColumn("SI1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSI1)
            Me.columnSI2 = New Global.System.Data.DataColumn("SI2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSI2)
            Me.columnSHYSC = New Global.System.Data.DataColumn("SHYSC", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSHYSC)
            Me.columnSHYFC = New Global.System.Data.DataColumn("SHYFC", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSHYFC)
            Me.columnSFaiS11 = New Global.System.Data.DataColumn("SFaiS11", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSFaiS11)
            Me.columnSHYSE = New Global.System.Data.DataColumn("SHYSE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSHYSE)
            Me.columnSHYFE = New Global.System.Data.DataColumn("SHYFE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSHYFE)
            Me.columnSSIGH = New Global.System.Data.DataColumn("SSIGH", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSSIGH)
            Me.columnSSIGW = New Global.System.Data.DataColumn("SSIGW", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSSIGW)
            Me.columnSHX = New Global.System.Data.DataColumn("SHX", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSHX)
            Me.columnSSIGHB = New Global.System.Data.DataColumn("SSIGHB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSSIGHB)
            Me.columnSEK0 = New Global.System.Data.DataColumn("SEK0", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSEK0)
            Me.columnSEK = New Global.System.Data.DataColumn("SEK", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSEK)
            Me.columnSSIGWB = New Global.System.Data.DataColumn("SSIGWB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSSIGWB)
            Me.columnSHXB = New Global.System.Data.DataColumn("SHXB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSHXB)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewShityuPrintRow() As ShityuPrintRow
            Return CType(Me.NewRow,ShityuPrintRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ShityuPrintRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ShityuPrintRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ShityuPrintRowChangedEvent) Is Nothing) Then
                RaiseEvent ShityuPrintRowChanged(Me, New ShityuPrintRowChangeEvent(CType(e.Row,ShityuPrintRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ShityuPrintRowChangingEvent) Is Nothing) Then
                RaiseEvent ShityuPrintRowChanging(Me, New ShityuPrintRowChangeEvent(CType(e.Row,ShityuPrintRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ShityuPrintRowDeletedEvent) Is Nothing) Then
                RaiseEvent ShityuPrintRowDeleted(Me, New ShityuPrintRowChangeEvent(CType(e.Row,ShityuPrintRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ShityuPrintRowDeletingEvent) Is Nothing) Then
                RaiseEvent ShityuPrintRowDeleting(Me, New ShityuPrintRowChangeEvent(CType(e.Row,ShityuPrintRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveShityuPrintRow(ByVal row As ShityuPrintRow)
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
            attribute2.FixedValue = "ShityuPrintDataTable"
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
        
        Private Sub ShityuPrintDataTable_Initialized(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Initialized
            Me.Rows.Add()
            Me.Rows.Add()
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class EiSekkeiTALNENIXDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnL0 As Global.System.Data.DataColumn
        
        Private columnQ0 As Global.System.Data.DataColumn
        
        Private columnI0 As Global.System.Data.DataColumn
        
        Private columnTp As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "EiSekkeiTALNENIX"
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
        Public ReadOnly Property L0Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnL0
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Q0Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQ0
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property I0Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnI0
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTp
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As EiSekkeiTALNENIXRow
            Get
                Return CType(Me.Rows(index),EiSekkeiTALNENIXRow)
            End Get
        End Property
        
        Public Event EiSekkeiTALNENIXRowChanging As EiSekkeiTALNENIXRowChangeEventHandler
        
        Public Event EiSekkeiTALNENIXRowChanged As EiSekkeiTALNENIXRowChangeEventHandler
        
        Public Event EiSekkeiTALNENIXRowDeleting As EiSekkeiTALNENIXRowChangeEventHandler
        
        Public Event EiSekkeiTALNENIXRowDeleted As EiSekkeiTALNENIXRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddEiSekkeiTALNENIXRow(ByVal row As EiSekkeiTALNENIXRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddEiSekkeiTALNENIXRow(ByVal L0 As Double, ByVal Q0 As Double, ByVal I0 As Double, ByVal Tp As Double) As EiSekkeiTALNENIXRow
            Dim rowEiSekkeiTALNENIXRow As EiSekkeiTALNENIXRow = CType(Me.NewRow,EiSekkeiTALNENIXRow)
            Dim columnValuesArray() As Object = New Object() {L0, Q0, I0, Tp}
            rowEiSekkeiTALNENIXRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowEiSekkeiTALNENIXRow)
            Return rowEiSekkeiTALNENIXRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As EiSekkeiTALNENIXDataTable = CType(MyBase.Clone,EiSekkeiTALNENIXDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New EiSekkeiTALNENIXDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnL0 = MyBase.Columns("L0")
            Me.columnQ0 = MyBase.Columns("Q0")
            Me.columnI0 = MyBase.Columns("I0")
            Me.columnTp = MyBase.Columns("Tp")
        End Sub
        
    End Class
    
End Class
