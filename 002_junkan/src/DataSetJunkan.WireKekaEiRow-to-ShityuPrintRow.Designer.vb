Partial Public Class DataSetJunkan
    Inherits Global.System.Data.DataSet
    
    Partial Public Class WireKekaEiRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSF3eNull()
            Me(Me.tableWireKekaEi.SF3eColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SenkieKekaRow
        Inherits Global.System.Data.DataRow
        
        Private tableSenkieKeka As SenkieKekaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSenkieKeka = CType(Me.Table,SenkieKekaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property K1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSenkieKeka.K1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'SenkieKeka' にある列 'K1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableSenkieKeka.K1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property X1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSenkieKeka.X1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'SenkieKeka' にある列 'X1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableSenkieKeka.X1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property M1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSenkieKeka.M1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'SenkieKeka' にある列 'M1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableSenkieKeka.M1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fx() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSenkieKeka.FxColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'SenkieKeka' にある列 'Fx' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableSenkieKeka.FxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property V1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSenkieKeka.V1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'SenkieKeka' にある列 'V1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableSenkieKeka.V1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ff() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSenkieKeka.FfColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'SenkieKeka' にある列 'Ff' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableSenkieKeka.FfColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ff1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSenkieKeka.Ff1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'SenkieKeka' にある列 'Ff1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableSenkieKeka.Ff1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsK1Null() As Boolean
            Return Me.IsNull(Me.tableSenkieKeka.K1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetK1Null()
            Me(Me.tableSenkieKeka.K1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsX1Null() As Boolean
            Return Me.IsNull(Me.tableSenkieKeka.X1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetX1Null()
            Me(Me.tableSenkieKeka.X1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsM1Null() As Boolean
            Return Me.IsNull(Me.tableSenkieKeka.M1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetM1Null()
            Me(Me.tableSenkieKeka.M1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFxNull() As Boolean
            Return Me.IsNull(Me.tableSenkieKeka.FxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFxNull()
            Me(Me.tableSenkieKeka.FxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsV1Null() As Boolean
            Return Me.IsNull(Me.tableSenkieKeka.V1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetV1Null()
            Me(Me.tableSenkieKeka.V1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFfNull() As Boolean
            Return Me.IsNull(Me.tableSenkieKeka.FfColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFfNull()
            Me(Me.tableSenkieKeka.FfColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFf1Null() As Boolean
            Return Me.IsNull(Me.tableSenkieKeka.Ff1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFf1Null()
            Me(Me.tableSenkieKeka.Ff1Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class RikakuKekaRow
        Inherits Global.System.Data.DataRow
        
        Private tableRikakuKeka As RikakuKekaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRikakuKeka = CType(Me.Table,RikakuKekaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property K2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuKeka.K2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuKeka' にある列 'K2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuKeka.K2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property X2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuKeka.X2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuKeka' にある列 'X2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuKeka.X2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property M2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuKeka.M2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuKeka' にある列 'M2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuKeka.M2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fx2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuKeka.Fx2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuKeka' にある列 'Fx2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuKeka.Fx2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property V2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuKeka.V2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuKeka' にある列 'V2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuKeka.V2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FF2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuKeka.FF2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuKeka' にある列 'FF2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuKeka.FF2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FF3() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuKeka.FF3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuKeka' にある列 'FF3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuKeka.FF3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuKeka.C1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuKeka' にある列 'C1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuKeka.C1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsK2Null() As Boolean
            Return Me.IsNull(Me.tableRikakuKeka.K2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetK2Null()
            Me(Me.tableRikakuKeka.K2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsX2Null() As Boolean
            Return Me.IsNull(Me.tableRikakuKeka.X2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetX2Null()
            Me(Me.tableRikakuKeka.X2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsM2Null() As Boolean
            Return Me.IsNull(Me.tableRikakuKeka.M2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetM2Null()
            Me(Me.tableRikakuKeka.M2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFx2Null() As Boolean
            Return Me.IsNull(Me.tableRikakuKeka.Fx2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFx2Null()
            Me(Me.tableRikakuKeka.Fx2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsV2Null() As Boolean
            Return Me.IsNull(Me.tableRikakuKeka.V2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetV2Null()
            Me(Me.tableRikakuKeka.V2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFF2Null() As Boolean
            Return Me.IsNull(Me.tableRikakuKeka.FF2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFF2Null()
            Me(Me.tableRikakuKeka.FF2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFF3Null() As Boolean
            Return Me.IsNull(Me.tableRikakuKeka.FF3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFF3Null()
            Me(Me.tableRikakuKeka.FF3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC1Null() As Boolean
            Return Me.IsNull(Me.tableRikakuKeka.C1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC1Null()
            Me(Me.tableRikakuKeka.C1Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class EiSekkeiSIRow
        Inherits Global.System.Data.DataRow
        
        Private tableEiSekkeiSI As EiSekkeiSIDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableEiSekkeiSI = CType(Me.Table,EiSekkeiSIDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property L0() As Double
            Get
                Try 
                    Return CType(Me(Me.tableEiSekkeiSI.L0Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'EiSekkeiSI' にある列 'L0' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableEiSekkeiSI.L0Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Q0() As Double
            Get
                Try 
                    Return CType(Me(Me.tableEiSekkeiSI.Q0Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'EiSekkeiSI' にある列 'Q0' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableEiSekkeiSI.Q0Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property I0() As Double
            Get
                Try 
                    Return CType(Me(Me.tableEiSekkeiSI.I0Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'EiSekkeiSI' にある列 'I0' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableEiSekkeiSI.I0Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tp() As Double
            Get
                Try 
                    Return CType(Me(Me.tableEiSekkeiSI.TpColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'EiSekkeiSI' にある列 'Tp' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableEiSekkeiSI.TpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsL0Null() As Boolean
            Return Me.IsNull(Me.tableEiSekkeiSI.L0Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetL0Null()
            Me(Me.tableEiSekkeiSI.L0Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQ0Null() As Boolean
            Return Me.IsNull(Me.tableEiSekkeiSI.Q0Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQ0Null()
            Me(Me.tableEiSekkeiSI.Q0Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsI0Null() As Boolean
            Return Me.IsNull(Me.tableEiSekkeiSI.I0Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetI0Null()
            Me(Me.tableEiSekkeiSI.I0Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTpNull() As Boolean
            Return Me.IsNull(Me.tableEiSekkeiSI.TpColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTpNull()
            Me(Me.tableEiSekkeiSI.TpColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ShityuInputRow
        Inherits Global.System.Data.DataRow
        
        Private tableShityuInput As ShityuInputDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableShityuInput = CType(Me.Table,ShityuInputDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SNO() As Double
            Get
                Try 
                    Return CType(Me(Me.tableShityuInput.SNOColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ShityuInput' にある列 'SNO' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableShityuInput.SNOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SS() As Double
            Get
                Try 
                    Return CType(Me(Me.tableShityuInput.SSColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ShityuInput' にある列 'SS' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableShityuInput.SSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SSITA() As Double
            Get
                Try 
                    Return CType(Me(Me.tableShityuInput.SSITAColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ShityuInput' にある列 'SSITA' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableShityuInput.SSITAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SSW() As Double
            Get
                Try 
                    Return CType(Me(Me.tableShityuInput.SSWColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ShityuInput' にある列 'SSW' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableShityuInput.SSWColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SSO() As Double
            Get
                Try 
                    Return CType(Me(Me.tableShityuInput.SSOColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ShityuInput' にある列 'SSO' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableShityuInput.SSOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SHW() As Double
            Get
                Try 
                    Return CType(Me(Me.tableShityuInput.SHWColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ShityuInput' にある列 'SHW' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableShityuInput.SHWColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SHO() As Double
            Get
                Try 
                    Return CType(Me(Me.tableShityuInput.SHOColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ShityuInput' にある列 'SHO' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableShityuInput.SHOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSNONull() As Boolean
            Return Me.IsNull(Me.tableShityuInput.SNOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSNONull()
            Me(Me.tableShityuInput.SNOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSSNull() As Boolean
            Return Me.IsNull(Me.tableShityuInput.SSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSSNull()
            Me(Me.tableShityuInput.SSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSSITANull() As Boolean
            Return Me.IsNull(Me.tableShityuInput.SSITAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSSITANull()
            Me(Me.tableShityuInput.SSITAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSSWNull() As Boolean
            Return Me.IsNull(Me.tableShityuInput.SSWColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSSWNull()
            Me(Me.tableShityuInput.SSWColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSSONull() As Boolean
            Return Me.IsNull(Me.tableShityuInput.SSOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSSONull()
            Me(Me.tableShityuInput.SSOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSHWNull() As Boolean
            Return Me.IsNull(Me.tableShityuInput.SHWColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSHWNull()
            Me(Me.tableShityuInput.SHWColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSHONull() As Boolean
            Return Me.IsNull(Me.tableShityuInput.SHOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSHONull()
            Me(Me.tableShityuInput.SHOColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class ShityuPrintRow
        Inherits Global.System.Data.DataRow
        
        Private tableShityuPrint As ShityuPrintDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableShityuPrint = CType(Me.Table,ShityuPrintDataTable)
        End Sub
        
    End Class
    
End Class
