Option Strict Off
Option Explicit On

Partial Public Class DataSetJunkan
    Inherits Global.System.Data.DataSet
    
    Partial Public Class RikakuPrintRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The debugger attribute makes the debugger step over these one-line members, so an
        ''' exception raised by the assignment inside is reported at the caller's line.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDeleMNull()
            ' Convert.DBNull is DBNull.Value, which ADO.NET uses to mark a missing value. The
            ' write goes through the row indexer, so the table's ColumnChanging and ColumnChanged
            ' events run and the row state can move from Unchanged to Modified. It throws
            ' NoNullAllowedException if the column has AllowDBNull set to False, ReadOnlyException
            ' for a read-only column, and DeletedRowInaccessibleException on a deleted row.
            Me(Me.tableRikakuPrint.DeleMColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clearing and testing are independent per column. Clearing one column leaves every other
        ''' column as it was, so the order in which columns are cleared does not matter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNsakuMFNull() As Boolean
            ' This is True only when the stored value is DBNull. A stored 0 or empty string counts
            ' as present, so a cleared entry and a real zero stay distinguishable. During
            ' BeginEdit the test sees the proposed value, and on a deleted row it throws
            ' DeletedRowInaccessibleException instead of returning True.
            Return Me.IsNull(Me.tableRikakuPrint.NsakuMFColumn)
        End Function
        
        ''' <summary>
        ''' VB binds names without regard to case, so NsakuMF here and a spelling of NSakuMF refer
        ''' to the same member. It is still a different column from NSaku and NSakuS further down.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNsakuMFNull()
            Me(Me.tableRikakuPrint.NsakuMFColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' ZSakuMF, SSakuMF, MSakuMF and NsakuMF share a suffix but are separate columns. A value
        ''' cleared in one does not show as missing in the others.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsZSakuMFNull() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.ZSakuMFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetZSakuMFNull()
            Me(Me.tableRikakuPrint.ZSakuMFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSSakuMFNull() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.SSakuMFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSSakuMFNull()
            Me(Me.tableRikakuPrint.SSakuMFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMSakuMFNull() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.MSakuMFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMSakuMFNull()
            Me(Me.tableRikakuPrint.MSakuMFColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' DeleMF is a separate column from DeleM and Dele. Each method pair names its own column
        ''' in its body, so a copied pair must have both the method name and the column reference
        ''' changed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDeleMFNull() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.DeleMFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDeleMFNull()
            Me(Me.tableRikakuPrint.DeleMFColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' EEM and EEMF are separate from Ee. The names differ only by case and suffix, and VB's
        ''' case-insensitive binding does not merge them because the suffixes differ.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEEMNull() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.EEMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEEMNull()
            Me(Me.tableRikakuPrint.EEMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEEMFNull() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.EEMFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEEMFNull()
            Me(Me.tableRikakuPrint.EEMFColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' E0M, E0MF and E0 are three separate columns. Clearing E0 leaves E0M and E0MF as they
        ''' were.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsE0MNull() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.E0MColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetE0MNull()
            Me(Me.tableRikakuPrint.E0MColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsE0MFNull() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.E0MFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetE0MFNull()
            Me(Me.tableRikakuPrint.E0MFColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' HSSakuM and HSSakuMF form one pair of columns, and HMSakuM and HMSakuMF form another.
        ''' The names differ by a single letter, so check the column reference when editing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHSSakuMNull() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.HSSakuMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHSSakuMNull()
            Me(Me.tableRikakuPrint.HSSakuMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHSSakuMFNull() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.HSSakuMFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHSSakuMFNull()
            Me(Me.tableRikakuPrint.HSSakuMFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHMSakuMNull() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.HMSakuMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHMSakuMNull()
            Me(Me.tableRikakuPrint.HMSakuMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHMSakuMFNull() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.HMSakuMFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHMSakuMFNull()
            Me(Me.tableRikakuPrint.HMSakuMFColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' HSakuTmaxM and HSakuTmaxMF are separate from the HChuTmax columns further down, which
        ''' end in S, F, MS and MF.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHSakuTmaxMNull() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.HSakuTmaxMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHSakuTmaxMNull()
            Me(Me.tableRikakuPrint.HSakuTmaxMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHSakuTmaxMFNull() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.HSakuTmaxMFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHSakuTmaxMFNull()
            Me(Me.tableRikakuPrint.HSakuTmaxMFColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' PSakuS and PSakuSF are separate columns, and so are PChuS, PChuSF, PChuMS and PChuMF
        ''' below. A missing S entry says nothing about the matching SF or MS entry.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPSakuSNull() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.PSakuSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPSakuSNull()
            Me(Me.tableRikakuPrint.PSakuSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPSakuSFNull() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.PSakuSFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPSakuSFNull()
            Me(Me.tableRikakuPrint.PSakuSFColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' WWSakuS, WWChuS and WWChuF each hold their own value. Testing one for DBNull does not
        ''' cover the others.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWWSakuSNull() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.WWSakuSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWWSakuSNull()
            Me(Me.tableRikakuPrint.WWSakuSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWWChuSNull() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.WWChuSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWWChuSNull()
            Me(Me.tableRikakuPrint.WWChuSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWWChuFNull() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.WWChuFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWWChuFNull()
            Me(Me.tableRikakuPrint.WWChuFColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' WSSakuS is a different column from WSSak further down. The shorter name is not an alias.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWSSakuSNull() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.WSSakuSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWSSakuSNull()
            Me(Me.tableRikakuPrint.WSSakuSColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' NSakuS is a different column from NSaku further down.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNSakuSNull() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.NSakuSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNSakuSNull()
            Me(Me.tableRikakuPrint.NSakuSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPChuSNull() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.PChuSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPChuSNull()
            Me(Me.tableRikakuPrint.PChuSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPChuSFNull() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.PChuSFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPChuSFNull()
            Me(Me.tableRikakuPrint.PChuSFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPChuMSNull() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.PChuMSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPChuMSNull()
            Me(Me.tableRikakuPrint.PChuMSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPChuMFNull() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.PChuMFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPChuMFNull()
            Me(Me.tableRikakuPrint.PChuMFColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' HSChuS, HSChuMS, HSChuMF, HSChuF and HMChuF are five separate columns. They are not in
        ''' alphabetical order here, so search by the full name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHSChuSNull() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.HSChuSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHSChuSNull()
            Me(Me.tableRikakuPrint.HSChuSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHSChuMSNull() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.HSChuMSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHSChuMSNull()
            Me(Me.tableRikakuPrint.HSChuMSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHMChuFNull() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.HMChuFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHMChuFNull()
            Me(Me.tableRikakuPrint.HMChuFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHSChuMFNull() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.HSChuMFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHSChuMFNull()
            Me(Me.tableRikakuPrint.HSChuMFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHSChuFNull() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.HSChuFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHSChuFNull()
            Me(Me.tableRikakuPrint.HSChuFColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The four HChuTmax columns end in S, F, MS and MF. Each is tested and cleared on its own.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHChuTmaxSNull() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.HChuTmaxSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHChuTmaxSNull()
            Me(Me.tableRikakuPrint.HChuTmaxSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHChuTmaxFNull() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.HChuTmaxFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHChuTmaxFNull()
            Me(Me.tableRikakuPrint.HChuTmaxFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHChuTmaxMSNull() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.HChuTmaxMSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHChuTmaxMSNull()
            Me(Me.tableRikakuPrint.HChuTmaxMSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHChuTmaxMFNull() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.HChuTmaxMFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHChuTmaxMFNull()
            Me(Me.tableRikakuPrint.HChuTmaxMFColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' From here on the columns have short names such as Ps, T1, Hos, K1, X1, M1, Fx, V1, Ff
        ''' and Ff1. Ff and Ff1 are separate columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPsNull() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.PsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPsNull()
            Me(Me.tableRikakuPrint.PsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsT1Null() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.T1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetT1Null()
            Me(Me.tableRikakuPrint.T1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHosNull() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.HosColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHosNull()
            Me(Me.tableRikakuPrint.HosColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsK1Null() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.K1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetK1Null()
            Me(Me.tableRikakuPrint.K1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsX1Null() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.X1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetX1Null()
            Me(Me.tableRikakuPrint.X1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsM1Null() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.M1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetM1Null()
            Me(Me.tableRikakuPrint.M1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFxNull() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.FxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFxNull()
            Me(Me.tableRikakuPrint.FxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsV1Null() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.V1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetV1Null()
            Me(Me.tableRikakuPrint.V1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFfNull() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.FfColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFfNull()
            Me(Me.tableRikakuPrint.FfColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFf1Null() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.Ff1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFf1Null()
            Me(Me.tableRikakuPrint.Ff1Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Dele is separate from DeleM and DeleMF above. Clearing it does not clear them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDeleNull() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.DeleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDeleNull()
            Me(Me.tableRikakuPrint.DeleColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Ee is a separate column from EEM and EEMF above.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEeNull() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.EeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEeNull()
            Me(Me.tableRikakuPrint.EeColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' E0 is a separate column from E0M and E0MF above.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsE0Null() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.E0Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetE0Null()
            Me(Me.tableRikakuPrint.E0Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' L0, Q0, I0 and IN1 are tested and cleared independently, like every other column in this
        ''' row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsL0Null() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.L0Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetL0Null()
            Me(Me.tableRikakuPrint.L0Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQ0Null() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.Q0Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQ0Null()
            Me(Me.tableRikakuPrint.Q0Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsI0Null() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.I0Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetI0Null()
            Me(Me.tableRikakuPrint.I0Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIN1Null() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.IN1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIN1Null()
            Me(Me.tableRikakuPrint.IN1Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' WSSak is a separate column from WSSakuS above.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWSSakNull() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.WSSakColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWSSakNull()
            Me(Me.tableRikakuPrint.WSSakColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' NSaku is a separate column from NSakuS and NsakuMF above.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNSakuNull() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.NSakuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNSakuNull()
            Me(Me.tableRikakuPrint.NSakuColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The O group starts here. OTanS and OSita come first, then OPT, OTP, OTU, OFT, OTQ, OHT
        ''' and OTT.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOTanSNull() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.OTanSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOTanSNull()
            Me(Me.tableRikakuPrint.OTanSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOSitaNull() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.OSitaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOSitaNull()
            Me(Me.tableRikakuPrint.OSitaColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' OPT and OPTM are separate columns. The M-suffixed set from OPTM to OTTM, together with
        ''' SFMM, mirrors the OPT to OTT set and SFM.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOPTNull() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.OPTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOPTNull()
            Me(Me.tableRikakuPrint.OPTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOTPNull() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.OTPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOTPNull()
            Me(Me.tableRikakuPrint.OTPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOTUNull() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.OTUColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOTUNull()
            Me(Me.tableRikakuPrint.OTUColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOFTNull() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.OFTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOFTNull()
            Me(Me.tableRikakuPrint.OFTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOTQNull() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.OTQColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOTQNull()
            Me(Me.tableRikakuPrint.OTQColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOHTNull() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.OHTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOHTNull()
            Me(Me.tableRikakuPrint.OHTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOTTNull() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.OTTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOTTNull()
            Me(Me.tableRikakuPrint.OTTColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' SFM is separate from SFMM further down.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSFMNull() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.SFMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSFMNull()
            Me(Me.tableRikakuPrint.SFMColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' OPTM is the M-suffixed counterpart of OPT above. Clearing one leaves the other as it
        ''' was.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOPTMNull() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.OPTMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOPTMNull()
            Me(Me.tableRikakuPrint.OPTMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOTPMNull() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.OTPMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOTPMNull()
            Me(Me.tableRikakuPrint.OTPMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOTUMNull() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.OTUMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOTUMNull()
            Me(Me.tableRikakuPrint.OTUMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOFTMNull() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.OFTMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOFTMNull()
            Me(Me.tableRikakuPrint.OFTMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOTQMNull() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.OTQMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOTQMNull()
            Me(Me.tableRikakuPrint.OTQMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOHTMNull() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.OHTMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOHTMNull()
            Me(Me.tableRikakuPrint.OHTMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOTTMNull() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.OTTMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOTTMNull()
            Me(Me.tableRikakuPrint.OTTMColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' SFMM is a different column from SFM above.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSFMMNull() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.SFMMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSFMMNull()
            Me(Me.tableRikakuPrint.SFMMColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' WSChuS is a different column from WSSakuS and WSSak. The names differ only in the middle
        ''' part.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWSChuSNull() As Boolean
            Return Me.IsNull(Me.tableRikakuPrint.WSChuSColumn)
        End Function
        
    End Class
    
End Class
