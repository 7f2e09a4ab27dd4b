Option Strict Off
Option Explicit On

Partial Public Class DataSetJunkan
    Inherits Global.System.Data.DataSet
    
    Partial Public Class JyudanRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLNull()
            Me(Me.tableJyudan.LColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKouteiNull() As Boolean
            Return Me.IsNull(Me.tableJyudan.KouteiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKouteiNull()
            Me(Me.tableJyudan.KouteiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsARNull() As Boolean
            Return Me.IsNull(Me.tableJyudan.ARColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetARNull()
            Me(Me.tableJyudan.ARColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class RikakuRow
        Inherits Global.System.Data.DataRow
        
        Private tableRikaku As RikakuDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRikaku = CType(Me.Table,RikakuDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property No As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikaku.NoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Rikaku' にある列 'No' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikaku.NoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LS As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikaku.LSColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Rikaku' にある列 'LS' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikaku.LSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HS1 As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikaku.HS1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Rikaku' にある列 'HS1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikaku.HS1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HS2 As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikaku.HS2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Rikaku' にある列 'HS2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikaku.HS2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNoNull() As Boolean
            Return Me.IsNull(Me.tableRikaku.NoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNoNull()
            Me(Me.tableRikaku.NoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLSNull() As Boolean
            Return Me.IsNull(Me.tableRikaku.LSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLSNull()
            Me(Me.tableRikaku.LSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHS1Null() As Boolean
            Return Me.IsNull(Me.tableRikaku.HS1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHS1Null()
            Me(Me.tableRikaku.HS1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHS2Null() As Boolean
            Return Me.IsNull(Me.tableRikaku.HS2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHS2Null()
            Me(Me.tableRikaku.HS2Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class RikakuPrintRow
        Inherits Global.System.Data.DataRow
        
        Private tableRikakuPrint As RikakuPrintDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRikakuPrint = CType(Me.Table,RikakuPrintDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property No1 As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.No1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'No1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.No1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property L3 As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.L3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'L3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.L3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property L4 As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.L4Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'L4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.L4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property L5 As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.L5Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'L5' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.L5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Arufa As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.ArufaColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'Arufa' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.ArufaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Arufa1 As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.Arufa1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'Arufa1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.Arufa1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Q2 As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.Q2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'Q2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.Q2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property I2 As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.I2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'I2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.I2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Beta As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.BetaColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'Beta' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.BetaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fai0 As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.Fai0Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'Fai0' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.Fai0Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property W1MS As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.W1MSColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'W1MS' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.W1MSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property W1MF As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.W1MFColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'W1MF' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.W1MFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ws1S As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.Ws1SColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'Ws1S' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.Ws1SColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ws1F As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.Ws1FColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'Ws1F' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.Ws1FColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WWSakuF As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.WWSakuFColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'WWSakuF' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.WWSakuFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tmax1S As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.Tmax1SColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'Tmax1S' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.Tmax1SColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TmaxiS As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.TmaxiSColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'TmaxiS' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.TmaxiSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tmax1F As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.Tmax1FColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'Tmax1F' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.Tmax1FColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TmaxiF As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.TmaxiFColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'TmaxiF' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.TmaxiFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property W2N As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.W2NColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'W2N' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.W2NColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LK1 As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.LK1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'LK1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.LK1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Wp As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.WpColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'Wp' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.WpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WP1N As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.WP1NColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'WP1N' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.WP1NColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Wh As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.WhColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'Wh' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.WhColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AH As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.AHColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'AH' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.AHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property D2N As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.D2NColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'D2N' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.D2NColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WP2N As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.WP2NColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'WP2N' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.WP2NColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PSakuMS As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.PSakuMSColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'PSakuMS' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.PSakuMSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P1UN As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.P1UNColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'P1UN' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.P1UNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P1HN As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.P1HNColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'P1HN' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.P1HNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P2UN As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.P2UNColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'P2UN' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.P2UNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P2HN As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.P2HNColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'P2HN' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.P2HNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PSakuMF As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.PSakuMFColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'PSakuMF' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.PSakuMFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TWSakuS As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.TWSakuSColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'TWSakuS' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.TWSakuSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ZSakuS As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.ZSakuSColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'ZSakuS' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.ZSakuSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SSakuS As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.SSakuSColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'SSakuS' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.SSakuSColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
