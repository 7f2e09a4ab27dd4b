Option Strict Off
Option Explicit On

Partial Public Class DataSetJunkan
    Inherits Global.System.Data.DataSet
    
    Partial Public Class WireFukuRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWfNull()
            Me(Me.tableWireFuku.WfColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTfNull() As Boolean
            Return Me.IsNull(Me.tableWireFuku.TfColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTfNull()
            Me(Me.tableWireFuku.TfColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAfNull() As Boolean
            Return Me.IsNull(Me.tableWireFuku.AfColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAfNull()
            Me(Me.tableWireFuku.AfColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEfNull() As Boolean
            Return Me.IsNull(Me.tableWireFuku.EfColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEfNull()
            Me(Me.tableWireFuku.EfColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class WireEiRow
        Inherits Global.System.Data.DataRow
        
        Private tableWireEi As WireEiDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableWireEi = CType(Me.Table,WireEiDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UNIT() As String
            Get
                Try 
                    Return CType(Me(Me.tableWireEi.UNITColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'WireEi' にある列 'UNIT' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableWireEi.UNITColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NameE() As String
            Get
                Try 
                    Return CType(Me(Me.tableWireEi.NameEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'WireEi' にある列 'NameE' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableWireEi.NameEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property De() As Double
            Get
                Try 
                    Return CType(Me(Me.tableWireEi.DeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'WireEi' にある列 'De' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableWireEi.DeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property We() As Double
            Get
                Try 
                    Return CType(Me(Me.tableWireEi.WeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'WireEi' にある列 'We' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableWireEi.WeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Te() As Double
            Get
                Try 
                    Return CType(Me(Me.tableWireEi.TeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'WireEi' にある列 'Te' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableWireEi.TeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ae() As Double
            Get
                Try 
                    Return CType(Me(Me.tableWireEi.AeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'WireEi' にある列 'Ae' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableWireEi.AeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ee() As Double
            Get
                Try 
                    Return CType(Me(Me.tableWireEi.EeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'WireEi' にある列 'Ee' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableWireEi.EeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUNITNull() As Boolean
            Return Me.IsNull(Me.tableWireEi.UNITColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUNITNull()
            Me(Me.tableWireEi.UNITColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNameENull() As Boolean
            Return Me.IsNull(Me.tableWireEi.NameEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNameENull()
            Me(Me.tableWireEi.NameEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDeNull() As Boolean
            Return Me.IsNull(Me.tableWireEi.DeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDeNull()
            Me(Me.tableWireEi.DeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWeNull() As Boolean
            Return Me.IsNull(Me.tableWireEi.WeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWeNull()
            Me(Me.tableWireEi.WeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTeNull() As Boolean
            Return Me.IsNull(Me.tableWireEi.TeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTeNull()
            Me(Me.tableWireEi.TeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAeNull() As Boolean
            Return Me.IsNull(Me.tableWireEi.AeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAeNull()
            Me(Me.tableWireEi.AeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEeNull() As Boolean
            Return Me.IsNull(Me.tableWireEi.EeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEeNull()
            Me(Me.tableWireEi.EeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class WireKekaSyuRow
        Inherits Global.System.Data.DataRow
        
        Private tableWireKekaSyu As WireKekaSyuDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableWireKekaSyu = CType(Me.Table,WireKekaSyuDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tmax0_s() As Double
            Get
                Try 
                    Return CType(Me(Me.tableWireKekaSyu.Tmax0_sColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'WireKekaSyu' にある列 'Tmax0_s' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableWireKekaSyu.Tmax0_sColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tmax1_s() As Double
            Get
                Try 
                    Return CType(Me(Me.tableWireKekaSyu.Tmax1_sColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'WireKekaSyu' にある列 'Tmax1_s' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableWireKekaSyu.Tmax1_sColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tmaxi_s() As Double
            Get
                Try 
                    Return CType(Me(Me.tableWireKekaSyu.Tmaxi_sColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'WireKekaSyu' にある列 'Tmaxi_s' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableWireKekaSyu.Tmaxi_sColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SF1s() As Double
            Get
                Try 
                    Return CType(Me(Me.tableWireKekaSyu.SF1sColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'WireKekaSyu' にある列 'SF1s' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableWireKekaSyu.SF1sColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SF2s() As Double
            Get
                Try 
                    Return CType(Me(Me.tableWireKekaSyu.SF2sColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'WireKekaSyu' にある列 'SF2s' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableWireKekaSyu.SF2sColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SF3s() As Double
            Get
                Try 
                    Return CType(Me(Me.tableWireKekaSyu.SF3sColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'WireKekaSyu' にある列 'SF3s' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableWireKekaSyu.SF3sColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTmax0_sNull() As Boolean
            Return Me.IsNull(Me.tableWireKekaSyu.Tmax0_sColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTmax0_sNull()
            Me(Me.tableWireKekaSyu.Tmax0_sColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTmax1_sNull() As Boolean
            Return Me.IsNull(Me.tableWireKekaSyu.Tmax1_sColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTmax1_sNull()
            Me(Me.tableWireKekaSyu.Tmax1_sColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTmaxi_sNull() As Boolean
            Return Me.IsNull(Me.tableWireKekaSyu.Tmaxi_sColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTmaxi_sNull()
            Me(Me.tableWireKekaSyu.Tmaxi_sColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSF1sNull() As Boolean
            Return Me.IsNull(Me.tableWireKekaSyu.SF1sColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSF1sNull()
            Me(Me.tableWireKekaSyu.SF1sColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSF2sNull() As Boolean
            Return Me.IsNull(Me.tableWireKekaSyu.SF2sColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSF2sNull()
            Me(Me.tableWireKekaSyu.SF2sColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSF3sNull() As Boolean
            Return Me.IsNull(Me.tableWireKekaSyu.SF3sColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSF3sNull()
            Me(Me.tableWireKekaSyu.SF3sColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class WireKekaFukuRow
        Inherits Global.System.Data.DataRow
        
        Private tableWireKekaFuku As WireKekaFukuDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableWireKekaFuku = CType(Me.Table,WireKekaFukuDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tmax0_f() As Double
            Get
                Try 
                    Return CType(Me(Me.tableWireKekaFuku.Tmax0_fColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'WireKekaFuku' にある列 'Tmax0_f' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableWireKekaFuku.Tmax0_fColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tmax1_f() As Double
            Get
                Try 
                    Return CType(Me(Me.tableWireKekaFuku.Tmax1_fColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'WireKekaFuku' にある列 'Tmax1_f' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableWireKekaFuku.Tmax1_fColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tmaxi_f() As Double
            Get
                Try 
                    Return CType(Me(Me.tableWireKekaFuku.Tmaxi_fColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'WireKekaFuku' にある列 'Tmaxi_f' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableWireKekaFuku.Tmaxi_fColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SF1f() As Double
            Get
                Try 
                    Return CType(Me(Me.tableWireKekaFuku.SF1fColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'WireKekaFuku' にある列 'SF1f' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableWireKekaFuku.SF1fColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SF2f() As Double
            Get
                Try 
                    Return CType(Me(Me.tableWireKekaFuku.SF2fColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'WireKekaFuku' にある列 'SF2f' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableWireKekaFuku.SF2fColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SF3f() As Double
            Get
                Try 
                    Return CType(Me(Me.tableWireKekaFuku.SF3fColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'WireKekaFuku' にある列 'SF3f' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableWireKekaFuku.SF3fColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTmax0_fNull() As Boolean
            Return Me.IsNull(Me.tableWireKekaFuku.Tmax0_fColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTmax0_fNull()
            Me(Me.tableWireKekaFuku.Tmax0_fColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTmax1_fNull() As Boolean
            Return Me.IsNull(Me.tableWireKekaFuku.Tmax1_fColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTmax1_fNull()
            Me(Me.tableWireKekaFuku.Tmax1_fColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTmaxi_fNull() As Boolean
            Return Me.IsNull(Me.tableWireKekaFuku.Tmaxi_fColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTmaxi_fNull()
            Me(Me.tableWireKekaFuku.Tmaxi_fColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSF1fNull() As Boolean
            Return Me.IsNull(Me.tableWireKekaFuku.SF1fColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSF1fNull()
            Me(Me.tableWireKekaFuku.SF1fColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSF2fNull() As Boolean
            Return Me.IsNull(Me.tableWireKekaFuku.SF2fColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSF2fNull()
            Me(Me.tableWireKekaFuku.SF2fColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSF3fNull() As Boolean
            Return Me.IsNull(Me.tableWireKekaFuku.SF3fColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSF3fNull()
            Me(Me.tableWireKekaFuku.SF3fColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class WireKekaEiRow
        Inherits Global.System.Data.DataRow
        
        Private tableWireKekaEi As WireKekaEiDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableWireKekaEi = CType(Me.Table,WireKekaEiDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tmax0_e() As Double
            Get
                Try 
                    Return CType(Me(Me.tableWireKekaEi.Tmax0_eColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'WireKekaEi' にある列 'Tmax0_e' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableWireKekaEi.Tmax0_eColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tmax1_e() As Double
            Get
                Try 
                    Return CType(Me(Me.tableWireKekaEi.Tmax1_eColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'WireKekaEi' にある列 'Tmax1_e' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableWireKekaEi.Tmax1_eColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tmaxi_e() As Double
            Get
                Try 
                    Return CType(Me(Me.tableWireKekaEi.Tmaxi_eColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'WireKekaEi' にある列 'Tmaxi_e' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableWireKekaEi.Tmaxi_eColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SF1e() As Double
            Get
                Try 
                    Return CType(Me(Me.tableWireKekaEi.SF1eColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'WireKekaEi' にある列 'SF1e' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableWireKekaEi.SF1eColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SF2e() As Double
            Get
                Try 
                    Return CType(Me(Me.tableWireKekaEi.SF2eColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'WireKekaEi' にある列 'SF2e' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableWireKekaEi.SF2eColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SF3e() As Double
            Get
                Try 
                    Return CType(Me(Me.tableWireKekaEi.SF3eColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'WireKekaEi' にある列 'SF3e' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableWireKekaEi.SF3eColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTmax0_eNull() As Boolean
            Return Me.IsNull(Me.tableWireKekaEi.Tmax0_eColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTmax0_eNull()
            Me(Me.tableWireKekaEi.Tmax0_eColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTmax1_eNull() As Boolean
            Return Me.IsNull(Me.tableWireKekaEi.Tmax1_eColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTmax1_eNull()
            Me(Me.tableWireKekaEi.Tmax1_eColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTmaxi_eNull() As Boolean
            Return Me.IsNull(Me.tableWireKekaEi.Tmaxi_eColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTmaxi_eNull()
            Me(Me.tableWireKekaEi.Tmaxi_eColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSF1eNull() As Boolean
            Return Me.IsNull(Me.tableWireKekaEi.SF1eColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSF1eNull()
            Me(Me.tableWireKekaEi.SF1eColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSF2eNull() As Boolean
            Return Me.IsNull(Me.tableWireKekaEi.SF2eColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSF2eNull()
            Me(Me.tableWireKekaEi.SF2eColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSF3eNull() As Boolean
            Return Me.IsNull(Me.tableWireKekaEi.SF3eColumn)
        End Function
        
    End Class
    
End Class
