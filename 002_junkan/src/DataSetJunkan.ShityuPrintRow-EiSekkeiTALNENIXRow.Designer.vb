Option Strict Off
Option Explicit On

Partial Public Class DataSetJunkan
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ShityuPrintRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SSIGW() As Double
            Get
                Try 
                    Return CType(Me(Me.tableShityuPrint.SSIGWColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ShityuPrint' にある列 'SSIGW' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableShityuPrint.SSIGWColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SHX() As Double
            Get
                Try 
                    Return CType(Me(Me.tableShityuPrint.SHXColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ShityuPrint' にある列 'SHX' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableShityuPrint.SHXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SSIGHB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableShityuPrint.SSIGHBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ShityuPrint' にある列 'SSIGHB' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableShityuPrint.SSIGHBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SEK0() As Double
            Get
                Try 
                    Return CType(Me(Me.tableShityuPrint.SEK0Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ShityuPrint' にある列 'SEK0' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableShityuPrint.SEK0Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SEK() As Double
            Get
                Try 
                    Return CType(Me(Me.tableShityuPrint.SEKColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ShityuPrint' にある列 'SEK' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableShityuPrint.SEKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SSIGWB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableShityuPrint.SSIGWBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ShityuPrint' にある列 'SSIGWB' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableShityuPrint.SSIGWBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SHXB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableShityuPrint.SHXBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ShityuPrint' にある列 'SHXB' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableShityuPrint.SHXBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsW1MNull() As Boolean
            Return Me.IsNull(Me.tableShityuPrint.W1MColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetW1MNull()
            Me(Me.tableShityuPrint.W1MColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHTTmaxNull() As Boolean
            Return Me.IsNull(Me.tableShityuPrint.HTTmaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHTTmaxNull()
            Me(Me.tableShityuPrint.HTTmaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWBMNull() As Boolean
            Return Me.IsNull(Me.tableShityuPrint.WBMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWBMNull()
            Me(Me.tableShityuPrint.WBMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTB1Null() As Boolean
            Return Me.IsNull(Me.tableShityuPrint.TB1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTB1Null()
            Me(Me.tableShityuPrint.TB1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDeleBNull() As Boolean
            Return Me.IsNull(Me.tableShityuPrint.DeleBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDeleBNull()
            Me(Me.tableShityuPrint.DeleBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEEBNull() As Boolean
            Return Me.IsNull(Me.tableShityuPrint.EEBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEEBNull()
            Me(Me.tableShityuPrint.EEBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHBBNull() As Boolean
            Return Me.IsNull(Me.tableShityuPrint.HBBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHBBNull()
            Me(Me.tableShityuPrint.HBBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHBTmaxNull() As Boolean
            Return Me.IsNull(Me.tableShityuPrint.HBTmaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHBTmaxNull()
            Me(Me.tableShityuPrint.HBTmaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHTMmaxNull() As Boolean
            Return Me.IsNull(Me.tableShityuPrint.HTMmaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHTMmaxNull()
            Me(Me.tableShityuPrint.HTMmaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWs3SNull() As Boolean
            Return Me.IsNull(Me.tableShityuPrint.Ws3SColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWs3SNull()
            Me(Me.tableShityuPrint.Ws3SColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsW3MNull() As Boolean
            Return Me.IsNull(Me.tableShityuPrint.W3MColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetW3MNull()
            Me(Me.tableShityuPrint.W3MColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHTTmaxFNull() As Boolean
            Return Me.IsNull(Me.tableShityuPrint.HTTmaxFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHTTmaxFNull()
            Me(Me.tableShityuPrint.HTTmaxFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWBMFNull() As Boolean
            Return Me.IsNull(Me.tableShityuPrint.WBMFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWBMFNull()
            Me(Me.tableShityuPrint.WBMFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTB1FNull() As Boolean
            Return Me.IsNull(Me.tableShityuPrint.TB1FColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTB1FNull()
            Me(Me.tableShityuPrint.TB1FColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDeleBFNull() As Boolean
            Return Me.IsNull(Me.tableShityuPrint.DeleBFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDeleBFNull()
            Me(Me.tableShityuPrint.DeleBFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEEBFNull() As Boolean
            Return Me.IsNull(Me.tableShityuPrint.EEBFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEEBFNull()
            Me(Me.tableShityuPrint.EEBFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHBBFNull() As Boolean
            Return Me.IsNull(Me.tableShityuPrint.HBBFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHBBFNull()
            Me(Me.tableShityuPrint.HBBFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHBTmaxFNull() As Boolean
            Return Me.IsNull(Me.tableShityuPrint.HBTmaxFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHBTmaxFNull()
            Me(Me.tableShityuPrint.HBTmaxFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHTMmaxFNull() As Boolean
            Return Me.IsNull(Me.tableShityuPrint.HTMmaxFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHTMmaxFNull()
            Me(Me.tableShityuPrint.HTMmaxFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsW2MNull() As Boolean
            Return Me.IsNull(Me.tableShityuPrint.W2MColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetW2MNull()
            Me(Me.tableShityuPrint.W2MColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWBEMNull() As Boolean
            Return Me.IsNull(Me.tableShityuPrint.WBEMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWBEMNull()
            Me(Me.tableShityuPrint.WBEMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHBBENull() As Boolean
            Return Me.IsNull(Me.tableShityuPrint.HBBEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHBBENull()
            Me(Me.tableShityuPrint.HBBEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHBETmaxNull() As Boolean
            Return Me.IsNull(Me.tableShityuPrint.HBETmaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHBETmaxNull()
            Me(Me.tableShityuPrint.HBETmaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSVS1Null() As Boolean
            Return Me.IsNull(Me.tableShityuPrint.SVS1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSVS1Null()
            Me(Me.tableShityuPrint.SVS1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSFaiS1Null() As Boolean
            Return Me.IsNull(Me.tableShityuPrint.SFaiS1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSFaiS1Null()
            Me(Me.tableShityuPrint.SFaiS1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSFaiS2Null() As Boolean
            Return Me.IsNull(Me.tableShityuPrint.SFaiS2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSFaiS2Null()
            Me(Me.tableShityuPrint.SFaiS2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSVS2Null() As Boolean
            Return Me.IsNull(Me.tableShityuPrint.SVS2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSVS2Null()
            Me(Me.tableShityuPrint.SVS2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSVSNull() As Boolean
            Return Me.IsNull(Me.tableShityuPrint.SVSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSVSNull()
            Me(Me.tableShityuPrint.SVSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSVF1Null() As Boolean
            Return Me.IsNull(Me.tableShityuPrint.SVF1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSVF1Null()
            Me(Me.tableShityuPrint.SVF1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSFaiF1Null() As Boolean
            Return Me.IsNull(Me.tableShityuPrint.SFaiF1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSFaiF1Null()
            Me(Me.tableShityuPrint.SFaiF1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSFaiF2Null() As Boolean
            Return Me.IsNull(Me.tableShityuPrint.SFaiF2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSFaiF2Null()
            Me(Me.tableShityuPrint.SFaiF2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSVF2Null() As Boolean
            Return Me.IsNull(Me.tableShityuPrint.SVF2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSVF2Null()
            Me(Me.tableShityuPrint.SVF2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSVFNull() As Boolean
            Return Me.IsNull(Me.tableShityuPrint.SVFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSVFNull()
            Me(Me.tableShityuPrint.SVFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSVSBNull() As Boolean
            Return Me.IsNull(Me.tableShityuPrint.SVSBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSVSBNull()
            Me(Me.tableShityuPrint.SVSBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSVFBNull() As Boolean
            Return Me.IsNull(Me.tableShityuPrint.SVFBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSVFBNull()
            Me(Me.tableShityuPrint.SVFBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQI1Null() As Boolean
            Return Me.IsNull(Me.tableShityuPrint.QI1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQI1Null()
            Me(Me.tableShityuPrint.QI1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQI2Null() As Boolean
            Return Me.IsNull(Me.tableShityuPrint.QI2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQI2Null()
            Me(Me.tableShityuPrint.QI2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSI1Null() As Boolean
            Return Me.IsNull(Me.tableShityuPrint.SI1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSI1Null()
            Me(Me.tableShityuPrint.SI1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSI2Null() As Boolean
            Return Me.IsNull(Me.tableShityuPrint.SI2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSI2Null()
            Me(Me.tableShityuPrint.SI2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSHYSCNull() As Boolean
            Return Me.IsNull(Me.tableShityuPrint.SHYSCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSHYSCNull()
            Me(Me.tableShityuPrint.SHYSCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSHYFCNull() As Boolean
            Return Me.IsNull(Me.tableShityuPrint.SHYFCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSHYFCNull()
            Me(Me.tableShityuPrint.SHYFCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSFaiS11Null() As Boolean
            Return Me.IsNull(Me.tableShityuPrint.SFaiS11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSFaiS11Null()
            Me(Me.tableShityuPrint.SFaiS11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSHYSENull() As Boolean
            Return Me.IsNull(Me.tableShityuPrint.SHYSEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSHYSENull()
            Me(Me.tableShityuPrint.SHYSEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSHYFENull() As Boolean
            Return Me.IsNull(Me.tableShityuPrint.SHYFEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSHYFENull()
            Me(Me.tableShityuPrint.SHYFEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSSIGHNull() As Boolean
            Return Me.IsNull(Me.tableShityuPrint.SSIGHColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSSIGHNull()
            Me(Me.tableShityuPrint.SSIGHColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSSIGWNull() As Boolean
            Return Me.IsNull(Me.tableShityuPrint.SSIGWColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSSIGWNull()
            Me(Me.tableShityuPrint.SSIGWColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSHXNull() As Boolean
            Return Me.IsNull(Me.tableShityuPrint.SHXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSHXNull()
            Me(Me.tableShityuPrint.SHXColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSSIGHBNull() As Boolean
            Return Me.IsNull(Me.tableShityuPrint.SSIGHBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSSIGHBNull()
            Me(Me.tableShityuPrint.SSIGHBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSEK0Null() As Boolean
            Return Me.IsNull(Me.tableShityuPrint.SEK0Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSEK0Null()
            Me(Me.tableShityuPrint.SEK0Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSEKNull() As Boolean
            Return Me.IsNull(Me.tableShityuPrint.SEKColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSEKNull()
            Me(Me.tableShityuPrint.SEKColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSSIGWBNull() As Boolean
            Return Me.IsNull(Me.tableShityuPrint.SSIGWBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSSIGWBNull()
            Me(Me.tableShityuPrint.SSIGWBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSHXBNull() As Boolean
            Return Me.IsNull(Me.tableShityuPrint.SHXBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSHXBNull()
            Me(Me.tableShityuPrint.SHXBColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class EiSekkeiTALNENIXRow
        Inherits Global.System.Data.DataRow
        
        Private tableEiSekkeiTALNENIX As EiSekkeiTALNENIXDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableEiSekkeiTALNENIX = CType(Me.Table,EiSekkeiTALNENIXDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property L0() As Double
            Get
                Try 
                    Return CType(Me(Me.tableEiSekkeiTALNENIX.L0Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'EiSekkeiTALNENIX' にある列 'L0' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableEiSekkeiTALNENIX.L0Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Q0() As Double
            Get
                Try 
                    Return CType(Me(Me.tableEiSekkeiTALNENIX.Q0Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'EiSekkeiTALNENIX' にある列 'Q0' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableEiSekkeiTALNENIX.Q0Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property I0() As Double
            Get
                Try 
                    Return CType(Me(Me.tableEiSekkeiTALNENIX.I0Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'EiSekkeiTALNENIX' にある列 'I0' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableEiSekkeiTALNENIX.I0Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tp() As Double
            Get
                Try 
                    Return CType(Me(Me.tableEiSekkeiTALNENIX.TpColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'EiSekkeiTALNENIX' にある列 'Tp' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableEiSekkeiTALNENIX.TpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsL0Null() As Boolean
            Return Me.IsNull(Me.tableEiSekkeiTALNENIX.L0Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetL0Null()
            Me(Me.tableEiSekkeiTALNENIX.L0Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQ0Null() As Boolean
            Return Me.IsNull(Me.tableEiSekkeiTALNENIX.Q0Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQ0Null()
            Me(Me.tableEiSekkeiTALNENIX.Q0Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsI0Null() As Boolean
            Return Me.IsNull(Me.tableEiSekkeiTALNENIX.I0Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetI0Null()
            Me(Me.tableEiSekkeiTALNENIX.I0Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
End Class
