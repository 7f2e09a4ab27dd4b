Option Strict Off
Option Explicit On

Partial Public Class DataSetJunkan
    Inherits Global.System.Data.DataSet
    
    Partial Public Class RikakuPrintRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MSakuS() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.MSakuSColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'MSakuS' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.MSakuSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WSSakuF() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.WSSakuFColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'WSSakuF' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.WSSakuFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TWSakuF() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.TWSakuFColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'TWSakuF' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.TWSakuFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NSakuF() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.NSakuFColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'NSakuF' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.NSakuFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ZSakuF() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.ZSakuFColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'ZSakuF' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.ZSakuFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SSakuF() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.SSakuFColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'SSakuF' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.SSakuFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MSakuF() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.MSakuFColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'MSakuF' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.MSakuFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DeleS() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.DeleSColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'DeleS' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.DeleSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DeleF() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.DeleFColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'DeleF' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.DeleFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Z2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.Z2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'Z2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.Z2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EeS() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.EeSColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'EeS' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.EeSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EeF() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.EeFColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'EeF' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.EeFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property L6() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.L6Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'L6' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.L6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ed() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.EdColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'Ed' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.EdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Et() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.EtColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'Et' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.EtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property E0S() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.E0SColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'E0S' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.E0SColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property E0F() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.E0FColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'E0F' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.E0FColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HSSaku() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.HSSakuColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'HSSaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.HSSakuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HSSakuF() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.HSSakuFColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'HSSakuF' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.HSSakuFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HMSaku() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.HMSakuColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'HMSaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.HMSakuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HMSakuF() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.HMSakuFColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'HMSakuF' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.HMSakuFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HSakuTmaxS() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.HSakuTmaxSColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'HSakuTmaxS' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.HSakuTmaxSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HSakuTmaxSF() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.HSakuTmaxSFColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'HSakuTmaxSF' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.HSakuTmaxSFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NsakuM() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.NsakuMColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'NsakuM' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.NsakuMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ZsakuM() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.ZsakuMColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'ZSakuM' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.ZsakuMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SSakuM() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.SSakuMColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'SSakuM' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.SSakuMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MSakuM() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.MSakuMColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'MSakuM' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.MSakuMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DeleM() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.DeleMColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'DeleM' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.DeleMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NsakuMF() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.NsakuMFColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'NsakuMF' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.NsakuMFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ZSakuMF() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.ZSakuMFColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'ZSakuMF' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.ZSakuMFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SSakuMF() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.SSakuMFColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'SSakuMF' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.SSakuMFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MSakuMF() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.MSakuMFColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'MSakuMF' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.MSakuMFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DeleMF() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.DeleMFColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'DeleMF' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.DeleMFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EEM() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.EEMColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'EEM' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.EEMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EEMF() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.EEMFColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'EEMF' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.EEMFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property E0M() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.E0MColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'E0M' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.E0MColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property E0MF() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.E0MFColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'E0MF' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.E0MFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HSSakuM() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.HSSakuMColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'HSSakuM' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.HSSakuMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HSSakuMF() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.HSSakuMFColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'HSSakuMF' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.HSSakuMFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HMSakuM() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.HMSakuMColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'HMSakuM' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.HMSakuMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HMSakuMF() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.HMSakuMFColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'HMSakuMF' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.HMSakuMFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HSakuTmaxM() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.HSakuTmaxMColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'HSakuTmaxM' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.HSakuTmaxMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HSakuTmaxMF() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.HSakuTmaxMFColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'HSakuTmaxMF' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.HSakuTmaxMFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PSakuS() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.PSakuSColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'PSakuS' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.PSakuSColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
