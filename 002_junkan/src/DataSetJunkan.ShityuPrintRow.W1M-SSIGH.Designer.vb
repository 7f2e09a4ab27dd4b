Option Strict Off
Option Explicit On

Partial Public Class DataSetJunkan
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ShityuPrintRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property W1M() As Double
            Get
                Try 
                    Return CType(Me(Me.tableShityuPrint.W1MColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ShityuPrint' にある列 'W1M' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableShityuPrint.W1MColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HTTmax() As Double
            Get
                Try 
                    Return CType(Me(Me.tableShityuPrint.HTTmaxColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ShityuPrint' にある列 'HTTmax' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableShityuPrint.HTTmaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WBM() As Double
            Get
                Try 
                    Return CType(Me(Me.tableShityuPrint.WBMColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ShityuPrint' にある列 'WBM' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableShityuPrint.WBMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TB1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableShityuPrint.TB1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ShityuPrint' にある列 'TB1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableShityuPrint.TB1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DeleB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableShityuPrint.DeleBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ShityuPrint' にある列 'DeleB' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableShityuPrint.DeleBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EEB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableShityuPrint.EEBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ShityuPrint' にある列 'EEB' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableShityuPrint.EEBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HBB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableShityuPrint.HBBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ShityuPrint' にある列 'HBB' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableShityuPrint.HBBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HBTmax() As Double
            Get
                Try 
                    Return CType(Me(Me.tableShityuPrint.HBTmaxColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ShityuPrint' にある列 'HBTmax' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableShityuPrint.HBTmaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HTMmax() As Double
            Get
                Try 
                    Return CType(Me(Me.tableShityuPrint.HTMmaxColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ShityuPrint' にある列 'HTMmax' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableShityuPrint.HTMmaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ws3S() As Double
            Get
                Try 
                    Return CType(Me(Me.tableShityuPrint.Ws3SColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ShityuPrint' にある列 'Ws3S' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableShityuPrint.Ws3SColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property W3M() As Double
            Get
                Try 
                    Return CType(Me(Me.tableShityuPrint.W3MColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ShityuPrint' にある列 'W3M' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableShityuPrint.W3MColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HTTmaxF() As Double
            Get
                Try 
                    Return CType(Me(Me.tableShityuPrint.HTTmaxFColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ShityuPrint' にある列 'HTTmaxF' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableShityuPrint.HTTmaxFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WBMF() As Double
            Get
                Try 
                    Return CType(Me(Me.tableShityuPrint.WBMFColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ShityuPrint' にある列 'WBMF' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableShityuPrint.WBMFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TB1F() As Double
            Get
                Try 
                    Return CType(Me(Me.tableShityuPrint.TB1FColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ShityuPrint' にある列 'TB1F' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableShityuPrint.TB1FColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DeleBF() As Double
            Get
                Try 
                    Return CType(Me(Me.tableShityuPrint.DeleBFColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ShityuPrint' にある列 'DeleBF' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableShityuPrint.DeleBFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EEBF() As Double
            Get
                Try 
                    Return CType(Me(Me.tableShityuPrint.EEBFColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ShityuPrint' にある列 'EEBF' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableShityuPrint.EEBFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HBBF() As Double
            Get
                Try 
                    Return CType(Me(Me.tableShityuPrint.HBBFColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ShityuPrint' にある列 'HBBF' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableShityuPrint.HBBFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HBTmaxF() As Double
            Get
                Try 
                    Return CType(Me(Me.tableShityuPrint.HBTmaxFColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ShityuPrint' にある列 'HBTmaxF' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableShityuPrint.HBTmaxFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HTMmaxF() As Double
            Get
                Try 
                    Return CType(Me(Me.tableShityuPrint.HTMmaxFColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ShityuPrint' にある列 'HTMmaxF' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableShityuPrint.HTMmaxFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property W2M() As Double
            Get
                Try 
                    Return CType(Me(Me.tableShityuPrint.W2MColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ShityuPrint' にある列 'W2M' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableShityuPrint.W2MColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WBEM() As Double
            Get
                Try 
                    Return CType(Me(Me.tableShityuPrint.WBEMColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ShityuPrint' にある列 'WBEM' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableShityuPrint.WBEMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HBBE() As Double
            Get
                Try 
                    Return CType(Me(Me.tableShityuPrint.HBBEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ShityuPrint' にある列 'HBBE' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableShityuPrint.HBBEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HBETmax() As Double
            Get
                Try 
                    Return CType(Me(Me.tableShityuPrint.HBETmaxColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ShityuPrint' にある列 'HBETmax' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableShityuPrint.HBETmaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SVS1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableShityuPrint.SVS1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ShityuPrint' にある列 'SVS1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableShityuPrint.SVS1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SFaiS1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableShityuPrint.SFaiS1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ShityuPrint' にある列 'SFaiS1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableShityuPrint.SFaiS1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SFaiS2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableShityuPrint.SFaiS2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ShityuPrint' にある列 'SFaiS2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableShityuPrint.SFaiS2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SVS2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableShityuPrint.SVS2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ShityuPrint' にある列 'SVS2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableShityuPrint.SVS2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SVS() As Double
            Get
                Try 
                    Return CType(Me(Me.tableShityuPrint.SVSColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ShityuPrint' にある列 'SVS' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableShityuPrint.SVSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SVF1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableShityuPrint.SVF1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ShityuPrint' にある列 'SVF1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableShityuPrint.SVF1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SFaiF1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableShityuPrint.SFaiF1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ShityuPrint' にある列 'SFaiF1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableShityuPrint.SFaiF1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SFaiF2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableShityuPrint.SFaiF2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ShityuPrint' にある列 'SFaiF2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableShityuPrint.SFaiF2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SVF2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableShityuPrint.SVF2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ShityuPrint' にある列 'SVF2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableShityuPrint.SVF2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SVF() As Double
            Get
                Try 
                    Return CType(Me(Me.tableShityuPrint.SVFColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ShityuPrint' にある列 'SVF' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableShityuPrint.SVFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SVSB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableShityuPrint.SVSBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ShityuPrint' にある列 'SVSB' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableShityuPrint.SVSBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SVFB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableShityuPrint.SVFBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ShityuPrint' にある列 'SVFB' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableShityuPrint.SVFBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QI1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableShityuPrint.QI1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ShityuPrint' にある列 'QI1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableShityuPrint.QI1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QI2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableShityuPrint.QI2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ShityuPrint' にある列 'QI2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableShityuPrint.QI2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SI1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableShityuPrint.SI1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ShityuPrint' にある列 'SI1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableShityuPrint.SI1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SI2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableShityuPrint.SI2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ShityuPrint' にある列 'SI2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableShityuPrint.SI2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SHYSC() As Double
            Get
                Try 
                    Return CType(Me(Me.tableShityuPrint.SHYSCColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ShityuPrint' にある列 'SHYSC' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableShityuPrint.SHYSCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SHYFC() As Double
            Get
                Try 
                    Return CType(Me(Me.tableShityuPrint.SHYFCColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ShityuPrint' にある列 'SHYFC' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableShityuPrint.SHYFCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SFaiS11() As Double
            Get
                Try 
                    Return CType(Me(Me.tableShityuPrint.SFaiS11Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ShityuPrint' にある列 'SFaiS11' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableShityuPrint.SFaiS11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SHYSE() As Double
            Get
                Try 
                    Return CType(Me(Me.tableShityuPrint.SHYSEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ShityuPrint' にある列 'SHYSE' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableShityuPrint.SHYSEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SHYFE() As Double
            Get
                Try 
                    Return CType(Me(Me.tableShityuPrint.SHYFEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ShityuPrint' にある列 'SHYFE' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableShityuPrint.SHYFEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SSIGH() As Double
            Get
                Try 
                    Return CType(Me(Me.tableShityuPrint.SSIGHColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ShityuPrint' にある列 'SSIGH' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableShityuPrint.SSIGHColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
