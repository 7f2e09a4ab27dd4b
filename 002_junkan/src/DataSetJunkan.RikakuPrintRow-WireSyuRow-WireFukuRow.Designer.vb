Partial Public Class DataSetJunkan
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class RikakuPrintRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWSChuSNull()
            Me(Me.tableRikakuPrint.WSChuSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTWChuSNull() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.TWChuSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTWChuSNull()
            Me(Me.tableRikakuPrint.TWChuSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNChuSNull() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.NChuSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNChuSNull()
            Me(Me.tableRikakuPrint.NChuSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsZChuSNull() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.ZChuSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetZChuSNull()
            Me(Me.tableRikakuPrint.ZChuSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSChuSNull() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.SChuSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSChuSNull()
            Me(Me.tableRikakuPrint.SChuSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMChuSNull() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.MChuSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMChuSNull()
            Me(Me.tableRikakuPrint.MChuSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTChuSNull() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.TChuSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTChuSNull()
            Me(Me.tableRikakuPrint.TChuSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDeleChuSNull() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.DeleChuSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDeleChuSNull()
            Me(Me.tableRikakuPrint.DeleChuSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEEChuSNull() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.EEChuSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEEChuSNull()
            Me(Me.tableRikakuPrint.EEChuSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsE0ChuSNull() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.E0ChuSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetE0ChuSNull()
            Me(Me.tableRikakuPrint.E0ChuSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHMChuSNull() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.HMChuSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHMChuSNull()
            Me(Me.tableRikakuPrint.HMChuSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWSChuFNull() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.WSChuFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWSChuFNull()
            Me(Me.tableRikakuPrint.WSChuFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTWChuFNull() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.TWChuFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTWChuFNull()
            Me(Me.tableRikakuPrint.TWChuFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNChuFNull() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.NChuFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNChuFNull()
            Me(Me.tableRikakuPrint.NChuFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsZChuFNull() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.ZChuFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetZChuFNull()
            Me(Me.tableRikakuPrint.ZChuFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSChuFNull() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.SChuFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSChuFNull()
            Me(Me.tableRikakuPrint.SChuFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMChuFNull() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.MChuFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMChuFNull()
            Me(Me.tableRikakuPrint.MChuFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTChuFNull() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.TChuFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTChuFNull()
            Me(Me.tableRikakuPrint.TChuFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDeleChufFNull() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.DeleChufFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDeleChufFNull()
            Me(Me.tableRikakuPrint.DeleChufFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEEChuFNull() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.EEChuFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEEChuFNull()
            Me(Me.tableRikakuPrint.EEChuFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsE0ChuFNull() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.E0ChuFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetE0ChuFNull()
            Me(Me.tableRikakuPrint.E0ChuFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNChuMSNull() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.NChuMSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNChuMSNull()
            Me(Me.tableRikakuPrint.NChuMSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsZChuMSNull() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.ZChuMSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetZChuMSNull()
            Me(Me.tableRikakuPrint.ZChuMSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSChuMSNull() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.SChuMSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSChuMSNull()
            Me(Me.tableRikakuPrint.SChuMSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMChuMSNull() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.MChuMSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMChuMSNull()
            Me(Me.tableRikakuPrint.MChuMSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTmaxiSMSNull() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.TmaxiSMSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTmaxiSMSNull()
            Me(Me.tableRikakuPrint.TmaxiSMSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDeleChuMSNull() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.DeleChuMSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDeleChuMSNull()
            Me(Me.tableRikakuPrint.DeleChuMSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEEChuMSNull() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.EEChuMSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEEChuMSNull()
            Me(Me.tableRikakuPrint.EEChuMSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsE0ChuMSNull() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.E0ChuMSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetE0ChuMSNull()
            Me(Me.tableRikakuPrint.E0ChuMSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHMChuMSNull() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.HMChuMSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHMChuMSNull()
            Me(Me.tableRikakuPrint.HMChuMSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNChuMFNull() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.NChuMFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNChuMFNull()
            Me(Me.tableRikakuPrint.NChuMFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsZChuMFNull() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.ZChuMFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetZChuMFNull()
            Me(Me.tableRikakuPrint.ZChuMFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSChuMFNull() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.SChuMFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSChuMFNull()
            Me(Me.tableRikakuPrint.SChuMFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMChuMFNull() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.MChuMFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMChuMFNull()
            Me(Me.tableRikakuPrint.MChuMFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTmaxiSMFNull() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.TmaxiSMFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTmaxiSMFNull()
            Me(Me.tableRikakuPrint.TmaxiSMFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDeleChuMFNull() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.DeleChuMFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDeleChuMFNull()
            Me(Me.tableRikakuPrint.DeleChuMFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEEChuMFNull() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.EEChuMFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEEChuMFNull()
            Me(Me.tableRikakuPrint.EEChuMFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsE0ChuMFNull() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.E0ChuMFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetE0ChuMFNull()
            Me(Me.tableRikakuPrint.E0ChuMFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHMChuMFNull() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.HMChuMFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHMChuMFNull()
            Me(Me.tableRikakuPrint.HMChuMFColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class WireSyuRow
        Inherits Global.System.Data.DataRow
        
        Private tableWireSyu As WireSyuDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableWireSyu = CType(Me.Table,WireSyuDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UNIT() As String
            Get
                Try 
                    Return CType(Me(Me.tableWireSyu.UNITColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'WireSyu' にある列 'UNIT' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableWireSyu.UNITColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NameS() As String
            Get
                Try 
                    Return CType(Me(Me.tableWireSyu.NameSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'WireSyu' にある列 'NameS' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableWireSyu.NameSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ds() As Double
            Get
                Try 
                    Return CType(Me(Me.tableWireSyu.DsColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'WireSyu' にある列 'Ds' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableWireSyu.DsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ws() As Double
            Get
                Try 
                    Return CType(Me(Me.tableWireSyu.WsColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'WireSyu' にある列 'Ws' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableWireSyu.WsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ts() As Double
            Get
                Try 
                    Return CType(Me(Me.tableWireSyu.TsColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'WireSyu' にある列 'Ts' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableWireSyu.TsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _As() As Double
            Get
                Try 
                    Return CType(Me(Me.tableWireSyu.AsColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'WireSyu' にある列 'As' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableWireSyu.AsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Es() As Double
            Get
                Try 
                    Return CType(Me(Me.tableWireSyu.EsColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'WireSyu' にある列 'Es' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableWireSyu.EsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUNITNull() As Boolean
            Return Me.IsNull(Me.tableWireSyu.UNITColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUNITNull()
            Me(Me.tableWireSyu.UNITColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNameSNull() As Boolean
            Return Me.IsNull(Me.tableWireSyu.NameSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNameSNull()
            Me(Me.tableWireSyu.NameSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDsNull() As Boolean
            Return Me.IsNull(Me.tableWireSyu.DsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDsNull()
            Me(Me.tableWireSyu.DsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWsNull() As Boolean
            Return Me.IsNull(Me.tableWireSyu.WsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWsNull()
            Me(Me.tableWireSyu.WsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTsNull() As Boolean
            Return Me.IsNull(Me.tableWireSyu.TsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTsNull()
            Me(Me.tableWireSyu.TsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_AsNull() As Boolean
            Return Me.IsNull(Me.tableWireSyu.AsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_AsNull()
            Me(Me.tableWireSyu.AsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEsNull() As Boolean
            Return Me.IsNull(Me.tableWireSyu.EsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEsNull()
            Me(Me.tableWireSyu.EsColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class WireFukuRow
        Inherits Global.System.Data.DataRow
        
        Private tableWireFuku As WireFukuDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableWireFuku = CType(Me.Table,WireFukuDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UNIT() As String
            Get
                Try 
                    Return CType(Me(Me.tableWireFuku.UNITColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'WireFuku' にある列 'UNIT' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableWireFuku.UNITColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NameF() As String
            Get
                Try 
                    Return CType(Me(Me.tableWireFuku.NameFColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'WireFuku' にある列 'NameF' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableWireFuku.NameFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Df() As Double
            Get
                Try 
                    Return CType(Me(Me.tableWireFuku.DfColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'WireFuku' にある列 'Df' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableWireFuku.DfColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Wf() As Double
            Get
                Try 
                    Return CType(Me(Me.tableWireFuku.WfColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'WireFuku' にある列 'Wf' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableWireFuku.WfColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tf() As Double
            Get
                Try 
                    Return CType(Me(Me.tableWireFuku.TfColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'WireFuku' にある列 'Tf' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableWireFuku.TfColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Af() As Double
            Get
                Try 
                    Return CType(Me(Me.tableWireFuku.AfColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'WireFuku' にある列 'Af' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableWireFuku.AfColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ef() As Double
            Get
                Try 
                    Return CType(Me(Me.tableWireFuku.EfColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'WireFuku' にある列 'Ef' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableWireFuku.EfColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUNITNull() As Boolean
            Return Me.IsNull(Me.tableWireFuku.UNITColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUNITNull()
            Me(Me.tableWireFuku.UNITColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNameFNull() As Boolean
            Return Me.IsNull(Me.tableWireFuku.NameFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNameFNull()
            Me(Me.tableWireFuku.NameFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDfNull() As Boolean
            Return Me.IsNull(Me.tableWireFuku.DfColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDfNull()
            Me(Me.tableWireFuku.DfColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWfNull() As Boolean
            Return Me.IsNull(Me.tableWireFuku.WfColumn)
        End Function
        
    End Class
    
End Class
