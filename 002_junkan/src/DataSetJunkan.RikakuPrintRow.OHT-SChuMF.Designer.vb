Partial Public Class DataSetJunkan
    Inherits Global.System.Data.DataSet
    
    Partial Public Class RikakuPrintRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OHT() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.OHTColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'OHT' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.OHTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OTT() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.OTTColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'OTT' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.OTTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SFM() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.SFMColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'SFM' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.SFMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OPTM() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.OPTMColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'OPTM' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.OPTMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OTPM() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.OTPMColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'OTPM' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.OTPMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OTUM() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.OTUMColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'OTUM' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.OTUMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OFTM() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.OFTMColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'OFTM' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.OFTMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OTQM() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.OTQMColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'OTQM' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.OTQMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OHTM() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.OHTMColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'OHTM' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.OHTMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OTTM() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.OTTMColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'OTTM' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.OTTMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SFMM() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.SFMMColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'SFMM' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.SFMMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WSChuS() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.WSChuSColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'WSChuS' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.WSChuSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TWChuS() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.TWChuSColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'TWChuS' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.TWChuSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NChuS() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.NChuSColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'NChuS' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.NChuSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ZChuS() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.ZChuSColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'ZChuS' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.ZChuSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SChuS() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.SChuSColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'SChuS' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.SChuSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MChuS() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.MChuSColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'MChuS' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.MChuSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TChuS() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.TChuSColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'TChuS' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.TChuSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DeleChuS() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.DeleChuSColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'DeleChuS' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.DeleChuSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EEChuS() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.EEChuSColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'EEChuS' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.EEChuSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property E0ChuS() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.E0ChuSColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'E0ChuS' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.E0ChuSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HMChuS() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.HMChuSColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'HMChuS' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.HMChuSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WSChuF() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.WSChuFColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'WSChuF' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.WSChuFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TWChuF() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.TWChuFColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'TWChuF' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.TWChuFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NChuF() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.NChuFColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'NChuF' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.NChuFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ZChuF() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.ZChuFColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'ZChuF' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.ZChuFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SChuF() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.SChuFColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'SChuF' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.SChuFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MChuF() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.MChuFColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'MChuF' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.MChuFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TChuF() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.TChuFColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'TChuF' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.TChuFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DeleChufF() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.DeleChufFColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'DeleChufF' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.DeleChufFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EEChuF() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.EEChuFColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'EEChuF' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.EEChuFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property E0ChuF() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.E0ChuFColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'E0ChuF' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.E0ChuFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NChuMS() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.NChuMSColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'NChuMS' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.NChuMSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ZChuMS() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.ZChuMSColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'ZChuMS' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.ZChuMSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SChuMS() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.SChuMSColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'SChuMS' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.SChuMSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MChuMS() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.MChuMSColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'MChuMS' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.MChuMSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TmaxiSMS() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.TmaxiSMSColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'TmaxiSMS' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.TmaxiSMSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DeleChuMS() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.DeleChuMSColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'DeleChuMS' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.DeleChuMSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EEChuMS() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.EEChuMSColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'EEChuMS' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.EEChuMSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property E0ChuMS() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.E0ChuMSColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'E0ChuMS' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.E0ChuMSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HMChuMS() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.HMChuMSColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'HMChuMS' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.HMChuMSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NChuMF() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.NChuMFColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'NChuMF' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.NChuMFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ZChuMF() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.ZChuMFColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'ZChuMF' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.ZChuMFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SChuMF() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.SChuMFColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'SChuMF' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.SChuMFColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
