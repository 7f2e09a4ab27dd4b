Partial Public Class DataSetJunkan
    Inherits Global.System.Data.DataSet
    
    Partial Public Class RikakuPrintRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MChuMF() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.MChuMFColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'MChuMF' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.MChuMFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TmaxiSMF() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.TmaxiSMFColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'TmaxiSMF' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.TmaxiSMFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DeleChuMF() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.DeleChuMFColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'DeleChuMF' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.DeleChuMFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EEChuMF() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.EEChuMFColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'EEChuMF' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.EEChuMFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property E0ChuMF() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.E0ChuMFColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'E0ChuMF' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.E0ChuMFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HMChuMF() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRikakuPrint.HMChuMFColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RikakuPrint' にある列 'HMChuMF' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRikakuPrint.HMChuMFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNo1Null() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.No1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNo1Null()
            Me(Me.tableRikakuPrint.No1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsL3Null() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.L3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetL3Null()
            Me(Me.tableRikakuPrint.L3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsL4Null() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.L4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetL4Null()
            Me(Me.tableRikakuPrint.L4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsL5Null() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.L5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetL5Null()
            Me(Me.tableRikakuPrint.L5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsArufaNull() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.ArufaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetArufaNull()
            Me(Me.tableRikakuPrint.ArufaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsArufa1Null() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.Arufa1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetArufa1Null()
            Me(Me.tableRikakuPrint.Arufa1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQ2Null() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.Q2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQ2Null()
            Me(Me.tableRikakuPrint.Q2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsI2Null() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.I2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetI2Null()
            Me(Me.tableRikakuPrint.I2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBetaNull() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.BetaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBetaNull()
            Me(Me.tableRikakuPrint.BetaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFai0Null() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.Fai0Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFai0Null()
            Me(Me.tableRikakuPrint.Fai0Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsW1MSNull() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.W1MSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetW1MSNull()
            Me(Me.tableRikakuPrint.W1MSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsW1MFNull() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.W1MFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetW1MFNull()
            Me(Me.tableRikakuPrint.W1MFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWs1SNull() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.Ws1SColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWs1SNull()
            Me(Me.tableRikakuPrint.Ws1SColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWs1FNull() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.Ws1FColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWs1FNull()
            Me(Me.tableRikakuPrint.Ws1FColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWWSakuFNull() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.WWSakuFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWWSakuFNull()
            Me(Me.tableRikakuPrint.WWSakuFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTmax1SNull() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.Tmax1SColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTmax1SNull()
            Me(Me.tableRikakuPrint.Tmax1SColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTmaxiSNull() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.TmaxiSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTmaxiSNull()
            Me(Me.tableRikakuPrint.TmaxiSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTmax1FNull() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.Tmax1FColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTmax1FNull()
            Me(Me.tableRikakuPrint.Tmax1FColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTmaxiFNull() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.TmaxiFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTmaxiFNull()
            Me(Me.tableRikakuPrint.TmaxiFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsW2NNull() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.W2NColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetW2NNull()
            Me(Me.tableRikakuPrint.W2NColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLK1Null() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.LK1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLK1Null()
            Me(Me.tableRikakuPrint.LK1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWpNull() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.WpColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWpNull()
            Me(Me.tableRikakuPrint.WpColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWP1NNull() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.WP1NColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWP1NNull()
            Me(Me.tableRikakuPrint.WP1NColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWhNull() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.WhColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWhNull()
            Me(Me.tableRikakuPrint.WhColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAHNull() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.AHColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAHNull()
            Me(Me.tableRikakuPrint.AHColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsD2NNull() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.D2NColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetD2NNull()
            Me(Me.tableRikakuPrint.D2NColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWP2NNull() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.WP2NColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWP2NNull()
            Me(Me.tableRikakuPrint.WP2NColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPSakuMSNull() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.PSakuMSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPSakuMSNull()
            Me(Me.tableRikakuPrint.PSakuMSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP1UNNull() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.P1UNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP1UNNull()
            Me(Me.tableRikakuPrint.P1UNColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP1HNNull() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.P1HNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP1HNNull()
            Me(Me.tableRikakuPrint.P1HNColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP2UNNull() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.P2UNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP2UNNull()
            Me(Me.tableRikakuPrint.P2UNColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP2HNNull() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.P2HNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP2HNNull()
            Me(Me.tableRikakuPrint.P2HNColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPSakuMFNull() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.PSakuMFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPSakuMFNull()
            Me(Me.tableRikakuPrint.PSakuMFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTWSakuSNull() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.TWSakuSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTWSakuSNull()
            Me(Me.tableRikakuPrint.TWSakuSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsZSakuSNull() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.ZSakuSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetZSakuSNull()
            Me(Me.tableRikakuPrint.ZSakuSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSSakuSNull() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.SSakuSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSSakuSNull()
            Me(Me.tableRikakuPrint.SSakuSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMSakuSNull() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.MSakuSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMSakuSNull()
            Me(Me.tableRikakuPrint.MSakuSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWSSakuFNull() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.WSSakuFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWSSakuFNull()
            Me(Me.tableRikakuPrint.WSSakuFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTWSakuFNull() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.TWSakuFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTWSakuFNull()
            Me(Me.tableRikakuPrint.TWSakuFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNSakuFNull() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.NSakuFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNSakuFNull()
            Me(Me.tableRikakuPrint.NSakuFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsZSakuFNull() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.ZSakuFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetZSakuFNull()
            Me(Me.tableRikakuPrint.ZSakuFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSSakuFNull() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.SSakuFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSSakuFNull()
            Me(Me.tableRikakuPrint.SSakuFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMSakuFNull() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.MSakuFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMSakuFNull()
            Me(Me.tableRikakuPrint.MSakuFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDeleSNull() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.DeleSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDeleSNull()
            Me(Me.tableRikakuPrint.DeleSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDeleFNull() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.DeleFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDeleFNull()
            Me(Me.tableRikakuPrint.DeleFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsZ2Null() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.Z2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetZ2Null()
            Me(Me.tableRikakuPrint.Z2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEeSNull() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.EeSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEeSNull()
            Me(Me.tableRikakuPrint.EeSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEeFNull() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.EeFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEeFNull()
            Me(Me.tableRikakuPrint.EeFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsL6Null() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.L6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetL6Null()
            Me(Me.tableRikakuPrint.L6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEdNull() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.EdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEdNull()
            Me(Me.tableRikakuPrint.EdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEtNull() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.EtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEtNull()
            Me(Me.tableRikakuPrint.EtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsE0SNull() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.E0SColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetE0SNull()
            Me(Me.tableRikakuPrint.E0SColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsE0FNull() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.E0FColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetE0FNull()
            Me(Me.tableRikakuPrint.E0FColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHSSakuNull() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.HSSakuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHSSakuNull()
            Me(Me.tableRikakuPrint.HSSakuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHSSakuFNull() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.HSSakuFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHSSakuFNull()
            Me(Me.tableRikakuPrint.HSSakuFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHMSakuNull() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.HMSakuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHMSakuNull()
            Me(Me.tableRikakuPrint.HMSakuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHMSakuFNull() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.HMSakuFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHMSakuFNull()
            Me(Me.tableRikakuPrint.HMSakuFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHSakuTmaxSNull() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.HSakuTmaxSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHSakuTmaxSNull()
            Me(Me.tableRikakuPrint.HSakuTmaxSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHSakuTmaxSFNull() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.HSakuTmaxSFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHSakuTmaxSFNull()
            Me(Me.tableRikakuPrint.HSakuTmaxSFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNsakuMNull() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.NsakuMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNsakuMNull()
            Me(Me.tableRikakuPrint.NsakuMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsZsakuMNull() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.ZsakuMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetZsakuMNull()
            Me(Me.tableRikakuPrint.ZsakuMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSSakuMNull() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.SSakuMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSSakuMNull()
            Me(Me.tableRikakuPrint.SSakuMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMSakuMNull() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.MSakuMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMSakuMNull()
            Me(Me.tableRikakuPrint.MSakuMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDeleMNull() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.DeleMColumn)
        End Function
        
    End Class
    
End Class
