Option Strict Off
Option Explicit On

Partial Public Class DataSetJunkan
    Inherits Global.System.Data.DataSet
    
    Partial Public Class RikakuPrintRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PSakuSF() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.PSakuSFColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'PSakuSF' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.PSakuSFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WWSakuS() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.WWSakuSColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'WWSakuS' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.WWSakuSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WWChuS() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.WWChuSColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'WWChuS' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.WWChuSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WWChuF() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.WWChuFColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'WWChuF' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.WWChuFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WSSakuS() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.WSSakuSColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'WSSakuS' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.WSSakuSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NSakuS() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.NSakuSColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'NSakuS' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.NSakuSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PChuS() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.PChuSColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'PChuS' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.PChuSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PChuSF() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.PChuSFColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'PChuSF' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.PChuSFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PChuMS() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.PChuMSColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'PChuMS' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.PChuMSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PChuMF() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.PChuMFColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'PChuMF' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.PChuMFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HSChuS() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.HSChuSColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'HSChuS' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.HSChuSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HSChuMS() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.HSChuMSColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'HSChuMS' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.HSChuMSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HMChuF() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.HMChuFColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'HMChuF' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.HMChuFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HSChuMF() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.HSChuMFColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'HSChuMF' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.HSChuMFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HSChuF() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.HSChuFColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'HSChuF' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.HSChuFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HChuTmaxS() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.HChuTmaxSColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'HChuTmaxS' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.HChuTmaxSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HChuTmaxF() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.HChuTmaxFColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'HChuTmaxF' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.HChuTmaxFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HChuTmaxMS() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.HChuTmaxMSColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'HChuTmaxMS' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.HChuTmaxMSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HChuTmaxMF() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.HChuTmaxMFColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'HChuTmaxMF' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.HChuTmaxMFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ps() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.PsColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'Ps' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.PsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property T1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.T1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'T1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.T1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Hos() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.HosColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'Hos' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.HosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property K1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.K1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'K1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.K1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property X1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.X1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'X1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.X1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property M1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.M1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'M1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.M1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fx() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.FxColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'Fx' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.FxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property V1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.V1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'V1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.V1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ff() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.FfColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'Ff' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.FfColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ff1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.Ff1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'Ff1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.Ff1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Dele() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.DeleColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'Dele' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.DeleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ee() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.EeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'Ee' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.EeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property E0() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.E0Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'E0' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.E0Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property L0() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.L0Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'L0' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.L0Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Q0() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.Q0Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'Q0' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.Q0Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property I0() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.I0Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'I0' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.I0Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IN1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.IN1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'IN1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.IN1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WSSak() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.WSSakColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'WSSak' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.WSSakColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NSaku() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.NSakuColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'NSaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.NSakuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OTanS() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.OTanSColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'OTanS' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.OTanSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OSita() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.OSitaColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'OSita' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.OSitaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OPT() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.OPTColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'OPT' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.OPTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OTP() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.OTPColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'OTP' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.OTPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OTU() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.OTUColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'OTU' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.OTUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OFT() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.OFTColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'OFT' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.OFTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OTQ() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.OTQColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'OTQ' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.OTQColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
