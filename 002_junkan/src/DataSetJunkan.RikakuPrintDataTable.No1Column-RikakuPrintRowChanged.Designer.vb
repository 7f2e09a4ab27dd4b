Option Strict Off
Option Explicit On

Partial Public Class DataSetJunkan
    Inherits Global.System.Data.DataSet
    
    Partial Public Class RikakuPrintDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property No1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property L3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnL3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property L4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnL4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property L5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnL5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ArufaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArufa
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Arufa1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnArufa1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Q2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQ2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property I2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnI2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BetaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBeta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Fai0Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFai0
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property W1MSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnW1MS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property W1MFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnW1MF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Ws1SColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWs1S
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Ws1FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWs1F
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WWSakuFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWWSakuF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Tmax1SColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTmax1S
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TmaxiSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTmaxiS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Tmax1FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTmax1F
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TmaxiFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTmaxiF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property W2NColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnW2N
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LK1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLK1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WP1NColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWP1N
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WhColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWh
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAH
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property D2NColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD2N
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WP2NColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWP2N
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PSakuMSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPSakuMS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P1UNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP1UN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P1HNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP1HN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P2UNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP2UN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P2HNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP2HN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PSakuMFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPSakuMF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TWSakuSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTWSakuS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ZSakuSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZSakuS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SSakuSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSSakuS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MSakuSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMSakuS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WSSakuFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWSSakuF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TWSakuFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTWSakuF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NSakuFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNSakuF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ZSakuFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZSakuF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SSakuFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSSakuF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MSakuFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMSakuF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DeleSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDeleS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DeleFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDeleF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Z2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnZ2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EeSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEeS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EeFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEeF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property L6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnL6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property E0SColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnE0S
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property E0FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnE0F
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HSSakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHSSaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HSSakuFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHSSakuF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HMSakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHMSaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HMSakuFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHMSakuF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HSakuTmaxSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHSakuTmaxS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HSakuTmaxSFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHSakuTmaxSF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NsakuMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNsakuM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ZsakuMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZsakuM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SSakuMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSSakuM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MSakuMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMSakuM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DeleMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDeleM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NsakuMFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNsakuMF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ZSakuMFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZSakuMF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SSakuMFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSSakuMF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MSakuMFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMSakuMF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DeleMFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDeleMF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EEMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEEM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EEMFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEEMF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property E0MColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnE0M
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property E0MFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnE0MF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HSSakuMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHSSakuM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HSSakuMFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHSSakuMF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HMSakuMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHMSakuM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HMSakuMFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHMSakuMF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HSakuTmaxMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHSakuTmaxM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HSakuTmaxMFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHSakuTmaxMF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PSakuSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPSakuS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PSakuSFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPSakuSF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WWSakuSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWWSakuS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WWChuSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWWChuS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WWChuFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWWChuF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WSSakuSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWSSakuS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NSakuSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNSakuS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PChuSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPChuS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PChuSFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPChuSF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PChuMSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPChuMS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PChuMFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPChuMF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HSChuSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHSChuS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HSChuMSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHSChuMS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HMChuFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHMChuF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HSChuMFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHSChuMF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HSChuFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHSChuF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HChuTmaxSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHChuTmaxS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HChuTmaxFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHChuTmaxF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HChuTmaxMSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHChuTmaxMS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HChuTmaxMFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHChuTmaxMF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPs
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property T1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnT1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHos
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property K1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnK1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property X1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnX1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property M1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFx
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property V1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnV1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFf
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Ff1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFf1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DeleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDele
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property E0Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnE0
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property L0Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnL0
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Q0Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQ0
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property I0Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnI0
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IN1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIN1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WSSakColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWSSak
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NSakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNSaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OTanSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOTanS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OSitaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOSita
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OPTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOPT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OTPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOTP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OTUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOTU
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OFTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOFT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OTQColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOTQ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OHTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOHT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OTTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOTT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SFMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSFM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OPTMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOPTM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OTPMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOTPM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OTUMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOTUM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OFTMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOFTM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OTQMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOTQM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OHTMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOHTM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OTTMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOTTM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SFMMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSFMM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WSChuSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWSChuS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TWChuSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTWChuS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NChuSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNChuS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ZChuSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZChuS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SChuSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSChuS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MChuSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMChuS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TChuSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTChuS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DeleChuSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDeleChuS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EEChuSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEEChuS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property E0ChuSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnE0ChuS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HMChuSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHMChuS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WSChuFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWSChuF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TWChuFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTWChuF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NChuFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNChuF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ZChuFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZChuF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SChuFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSChuF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MChuFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMChuF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TChuFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTChuF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DeleChufFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDeleChufF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EEChuFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEEChuF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property E0ChuFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnE0ChuF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NChuMSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNChuMS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ZChuMSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZChuMS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SChuMSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSChuMS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MChuMSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMChuMS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TmaxiSMSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTmaxiSMS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DeleChuMSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDeleChuMS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EEChuMSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEEChuMS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property E0ChuMSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnE0ChuMS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HMChuMSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHMChuMS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NChuMFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNChuMF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ZChuMFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZChuMF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SChuMFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSChuMF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MChuMFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMChuMF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TmaxiSMFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTmaxiSMF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DeleChuMFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDeleChuMF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EEChuMFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEEChuMF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property E0ChuMFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnE0ChuMF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HMChuMFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHMChuMF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As RikakuPrintRow
            Get
                Return CType(Me.Rows(index),RikakuPrintRow)
            End Get
        End Property
        
        Public Event RikakuPrintRowChanging As RikakuPrintRowChangeEventHandler
        
        Public Event RikakuPrintRowChanged As RikakuPrintRowChangeEventHandler
        
    End Class
    
End Class
