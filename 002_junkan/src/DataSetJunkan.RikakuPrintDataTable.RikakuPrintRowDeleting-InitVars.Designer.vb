Partial Public Class DataSetJunkan
    Inherits Global.System.Data.DataSet
    
    Partial Public Class RikakuPrintDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnNo1 As Global.System.Data.DataColumn
        
        Private columnL3 As Global.System.Data.DataColumn
        
        Private columnL4 As Global.System.Data.DataColumn
        
        Private columnL5 As Global.System.Data.DataColumn
        
        Private columnArufa As Global.System.Data.DataColumn
        
        Private columnArufa1 As Global.System.Data.DataColumn
        
        Private columnQ2 As Global.System.Data.DataColumn
        
        Private columnI2 As Global.System.Data.DataColumn
        
        Private columnBeta As Global.System.Data.DataColumn
        
        Private columnFai0 As Global.System.Data.DataColumn
        
        Private columnW1MS As Global.System.Data.DataColumn
        
        Private columnW1MF As Global.System.Data.DataColumn
        
        Private columnWs1S As Global.System.Data.DataColumn
        
        Private columnWs1F As Global.System.Data.DataColumn
        
        Private columnWWSakuF As Global.System.Data.DataColumn
        
        Private columnTmax1S As Global.System.Data.DataColumn
        
        Private columnTmaxiS As Global.System.Data.DataColumn
        
        Private columnTmax1F As Global.System.Data.DataColumn
        
        Private columnTmaxiF As Global.System.Data.DataColumn
        
        Private columnW2N As Global.System.Data.DataColumn
        
        Private columnLK1 As Global.System.Data.DataColumn
        
        Private columnWp As Global.System.Data.DataColumn
        
        Private columnWP1N As Global.System.Data.DataColumn
        
        Private columnWh As Global.System.Data.DataColumn
        
        Private columnAH As Global.System.Data.DataColumn
        
        Private columnD2N As Global.System.Data.DataColumn
        
        Private columnWP2N As Global.System.Data.DataColumn
        
        Private columnPSakuMS As Global.System.Data.DataColumn
        
        Private columnP1UN As Global.System.Data.DataColumn
        
        Private columnP1HN As Global.System.Data.DataColumn
        
        Private columnP2UN As Global.System.Data.DataColumn
        
        Private columnP2HN As Global.System.Data.DataColumn
        
        Private columnPSakuMF As Global.System.Data.DataColumn
        
        Private columnTWSakuS As Global.System.Data.DataColumn
        
        Private columnZSakuS As Global.System.Data.DataColumn
        
        Private columnSSakuS As Global.System.Data.DataColumn
        
        Private columnMSakuS As Global.System.Data.DataColumn
        
        Private columnWSSakuF As Global.System.Data.DataColumn
        
        Private columnTWSakuF As Global.System.Data.DataColumn
        
        Private columnNSakuF As Global.System.Data.DataColumn
        
        Private columnZSakuF As Global.System.Data.DataColumn
        
        Private columnSSakuF As Global.System.Data.DataColumn
        
        Private columnMSakuF As Global.System.Data.DataColumn
        
        Private columnDeleS As Global.System.Data.DataColumn
        
        Private columnDeleF As Global.System.Data.DataColumn
        
        Private columnZ2 As Global.System.Data.DataColumn
        
        Private columnEeS As Global.System.Data.DataColumn
        
        Private columnEeF As Global.System.Data.DataColumn
        
        Private columnL6 As Global.System.Data.DataColumn
        
        Private columnEd As Global.System.Data.DataColumn
        
        Private columnEt As Global.System.Data.DataColumn
        
        Private columnE0S As Global.System.Data.DataColumn
        
        Private columnE0F As Global.System.Data.DataColumn
        
        Private columnHSSaku As Global.System.Data.DataColumn
        
        Private columnHSSakuF As Global.System.Data.DataColumn
        
        Private columnHMSaku As Global.System.Data.DataColumn
        
        Private columnHMSakuF As Global.System.Data.DataColumn
        
        Private columnHSakuTmaxS As Global.System.Data.DataColumn
        
        Private columnHSakuTmaxSF As Global.System.Data.DataColumn
        
        Private columnNsakuM As Global.System.Data.DataColumn
        
        Private columnZsakuM As Global.System.Data.DataColumn
        
        Private columnSSakuM As Global.System.Data.DataColumn
        
        Private columnMSakuM As Global.System.Data.DataColumn
        
        Private columnDeleM As Global.System.Data.DataColumn
        
        Private columnNsakuMF As Global.System.Data.DataColumn
        
        Private columnZSakuMF As Global.System.Data.DataColumn
        
        Private columnSSakuMF As Global.System.Data.DataColumn
        
        Private columnMSakuMF As Global.System.Data.DataColumn
        
        Private columnDeleMF As Global.System.Data.DataColumn
        
        Private columnEEM As Global.System.Data.DataColumn
        
        Private columnEEMF As Global.System.Data.DataColumn
        
        Private columnE0M As Global.System.Data.DataColumn
        
        Private columnE0MF As Global.System.Data.DataColumn
        
        Private columnHSSakuM As Global.System.Data.DataColumn
        
        Private columnHSSakuMF As Global.System.Data.DataColumn
        
        Private columnHMSakuM As Global.System.Data.DataColumn
        
        Private columnHMSakuMF As Global.System.Data.DataColumn
        
        Private columnHSakuTmaxM As Global.System.Data.DataColumn
        
        Private columnHSakuTmaxMF As Global.System.Data.DataColumn
        
        Private columnPSakuS As Global.System.Data.DataColumn
        
        Private columnPSakuSF As Global.System.Data.DataColumn
        
        Private columnWWSakuS As Global.System.Data.DataColumn
        
        Private columnWWChuS As Global.System.Data.DataColumn
        
        Private columnWWChuF As Global.System.Data.DataColumn
        
        Private columnWSSakuS As Global.System.Data.DataColumn
        
        Private columnNSakuS As Global.System.Data.DataColumn
        
        Private columnPChuS As Global.System.Data.DataColumn
        
        Private columnPChuSF As Global.System.Data.DataColumn
        
        Private columnPChuMS As Global.System.Data.DataColumn
        
        Private columnPChuMF As Global.System.Data.DataColumn
        
        Private columnHSChuS As Global.System.Data.DataColumn
        
        Private columnHSChuMS As Global.System.Data.DataColumn
        
        Private columnHMChuF As Global.System.Data.DataColumn
        
        Private columnHSChuMF As Global.System.Data.DataColumn
        
        Private columnHSChuF As Global.System.Data.DataColumn
        
        Private columnHChuTmaxS As Global.System.Data.DataColumn
        
        Private columnHChuTmaxF As Global.System.Data.DataColumn
        
        Private columnHChuTmaxMS As Global.System.Data.DataColumn
        
        Private columnHChuTmaxMF As Global.System.Data.DataColumn
        
        Private columnPs As Global.System.Data.DataColumn
        
        Private columnT1 As Global.System.Data.DataColumn
        
        Private columnHos As Global.System.Data.DataColumn
        
        Private columnK1 As Global.System.Data.DataColumn
        
        Private columnX1 As Global.System.Data.DataColumn
        
        Private columnM1 As Global.System.Data.DataColumn
        
        Private columnFx As Global.System.Data.DataColumn
        
        Private columnV1 As Global.System.Data.DataColumn
        
        Private columnFf As Global.System.Data.DataColumn
        
        Private columnFf1 As Global.System.Data.DataColumn
        
        Private columnDele As Global.System.Data.DataColumn
        
        Private columnEe As Global.System.Data.DataColumn
        
        Private columnE0 As Global.System.Data.DataColumn
        
        Private columnL0 As Global.System.Data.DataColumn
        
        Private columnQ0 As Global.System.Data.DataColumn
        
        Private columnI0 As Global.System.Data.DataColumn
        
        Private columnIN1 As Global.System.Data.DataColumn
        
        Private columnWSSak As Global.System.Data.DataColumn
        
        Private columnNSaku As Global.System.Data.DataColumn
        
        Private columnOTanS As Global.System.Data.DataColumn
        
        Private columnOSita As Global.System.Data.DataColumn
        
        Private columnOPT As Global.System.Data.DataColumn
        
        Private columnOTP As Global.System.Data.DataColumn
        
        Private columnOTU As Global.System.Data.DataColumn
        
        Private columnOFT As Global.System.Data.DataColumn
        
        Private columnOTQ As Global.System.Data.DataColumn
        
        Private columnOHT As Global.System.Data.DataColumn
        
        Private columnOTT As Global.System.Data.DataColumn
        
        Private columnSFM As Global.System.Data.DataColumn
        
        Private columnOPTM As Global.System.Data.DataColumn
        
        Private columnOTPM As Global.System.Data.DataColumn
        
        Private columnOTUM As Global.System.Data.DataColumn
        
        Private columnOFTM As Global.System.Data.DataColumn
        
        Private columnOTQM As Global.System.Data.DataColumn
        
        Private columnOHTM As Global.System.Data.DataColumn
        
        Private columnOTTM As Global.System.Data.DataColumn
        
        Private columnSFMM As Global.System.Data.DataColumn
        
        Private columnWSChuS As Global.System.Data.DataColumn
        
        Private columnTWChuS As Global.System.Data.DataColumn
        
        Private columnNChuS As Global.System.Data.DataColumn
        
        Private columnZChuS As Global.System.Data.DataColumn
        
        Private columnSChuS As Global.System.Data.DataColumn
        
        Private columnMChuS As Global.System.Data.DataColumn
        
        Private columnTChuS As Global.System.Data.DataColumn
        
        Private columnDeleChuS As Global.System.Data.DataColumn
        
        Private columnEEChuS As Global.System.Data.DataColumn
        
        Private columnE0ChuS As Global.System.Data.DataColumn
        
        Private columnHMChuS As Global.System.Data.DataColumn
        
        Private columnWSChuF As Global.System.Data.DataColumn
        
        Private columnTWChuF As Global.System.Data.DataColumn
        
        Private columnNChuF As Global.System.Data.DataColumn
        
        Private columnZChuF As Global.System.Data.DataColumn
        
        Private columnSChuF As Global.System.Data.DataColumn
        
        Private columnMChuF As Global.System.Data.DataColumn
        
        Private columnTChuF As Global.System.Data.DataColumn
        
        Private columnDeleChufF As Global.System.Data.DataColumn
        
        Private columnEEChuF As Global.System.Data.DataColumn
        
        Private columnE0ChuF As Global.System.Data.DataColumn
        
        Private columnNChuMS As Global.System.Data.DataColumn
        
        Private columnZChuMS As Global.System.Data.DataColumn
        
        Private columnSChuMS As Global.System.Data.DataColumn
        
        Private columnMChuMS As Global.System.Data.DataColumn
        
        Private columnTmaxiSMS As Global.System.Data.DataColumn
        
        Private columnDeleChuMS As Global.System.Data.DataColumn
        
        Private columnEEChuMS As Global.System.Data.DataColumn
        
        Private columnE0ChuMS As Global.System.Data.DataColumn
        
        Private columnHMChuMS As Global.System.Data.DataColumn
        
        Private columnNChuMF As Global.System.Data.DataColumn
        
        Private columnZChuMF As Global.System.Data.DataColumn
        
        Private columnSChuMF As Global.System.Data.DataColumn
        
        Private columnMChuMF As Global.System.Data.DataColumn
        
        Private columnTmaxiSMF As Global.System.Data.DataColumn
        
        Private columnDeleChuMF As Global.System.Data.DataColumn
        
        Private columnEEChuMF As Global.System.Data.DataColumn
        
        Private columnE0ChuMF As Global.System.Data.DataColumn
        
        Private columnHMChuMF As Global.System.Data.DataColumn
        
        Public Event RikakuPrintRowDeleting As RikakuPrintRowChangeEventHandler
        
        Public Event RikakuPrintRowDeleted As RikakuPrintRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddRikakuPrintRow(ByVal row As RikakuPrintRow)
            Me.Rows.Add(CType(row,Global.System.Data.DataRow))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddRikakuPrintRow( _
                    ByVal No1 As Double,  _
                    ByVal L3 As Double,  _
                    ByVal L4 As Double,  _
                    ByVal L5 As Double,  _
                    ByVal Arufa As Double,  _
                    ByVal Arufa1 As Double,  _
                    ByVal Q2 As Double,  _
                    ByVal I2 As Double,  _
                    ByVal Beta As Double,  _
                    ByVal Fai0 As Double,  _
                    ByVal W1MS As Double,  _
                    ByVal W1MF As Double,  _
                    ByVal Ws1S As Double,  _
                    ByVal Ws1F As Double,  _
                    ByVal WWSakuF As Double,  _
                    ByVal Tmax1S As Double,  _
                    ByVal TmaxiS As Double,  _
                    ByVal Tmax1F As Double,  _
                    ByVal TmaxiF As Double,  _
                    ByVal W2N As Double,  _
                    ByVal LK1 As Double,  _
                    ByVal Wp As Double,  _
                    ByVal WP1N As Double,  _
                    ByVal Wh As Double,  _
                    ByVal AH As Double,  _
                    ByVal D2N As Double,  _
                    ByVal WP2N As Double,  _
                    ByVal PSakuMS As Double,  _
                    ByVal P1UN As Double,  _
                    ByVal P1HN As Double,  _
                    ByVal P2UN As Double,  _
                    ByVal P2HN As Double,  _
                    ByVal PSakuMF As Double,  _
                    ByVal TWSakuS As Double,  _
                    ByVal ZSakuS As Double,  _
                    ByVal SSakuS As Double,  _
                    ByVal MSakuS As Double,  _
                    ByVal WSSakuF As Double,  _
                    ByVal TWSakuF As Double,  _
                    ByVal NSakuF As Double,  _
                    ByVal ZSakuF As Double,  _
                    ByVal SSakuF As Double,  _
                    ByVal MSakuF As Double,  _
                    ByVal DeleS As Double,  _
                    ByVal DeleF As Double,  _
                    ByVal Z2 As Double,  _
                    ByVal EeS As Double,  _
                    ByVal EeF As Double,  _
                    ByVal L6 As Double,  _
                    ByVal Ed As Double,  _
                    ByVal Et As Double,  _
                    ByVal E0S As Double,  _
                    ByVal E0F As Double,  _
                    ByVal HSSaku As Double,  _
                    ByVal HSSakuF As Double,  _
                    ByVal HMSaku As Double,  _
                    ByVal HMSakuF As Double,  _
                    ByVal HSakuTmaxS As Double,  _
                    ByVal HSakuTmaxSF As Double,  _
                    ByVal NsakuM As Double,  _
                    ByVal ZsakuM As Double,  _
                    ByVal SSakuM As Double,  _
                    ByVal MSakuM As Double,  _
                    ByVal DeleM As Double,  _
                    ByVal NsakuMF As Double,  _
                    ByVal ZSakuMF As Double,  _
                    ByVal SSakuMF As Double,  _
                    ByVal MSakuMF As Double,  _
                    ByVal DeleMF As Double,  _
                    ByVal EEM As Double,  _
                    ByVal EEMF As Double,  _
                    ByVal E0M As Double,  _
                    ByVal E0MF As Double,  _
                    ByVal HSSakuM As Double,  _
                    ByVal HSSakuMF As Double,  _
                    ByVal HMSakuM As Double,  _
                    ByVal HMSakuMF As Double,  _
                    ByVal HSakuTmaxM As Double,  _
                    ByVal HSakuTmaxMF As Double,  _
                    ByVal PSakuS As Double,  _
                    ByVal PSakuSF As Double,  _
                    ByVal WWSakuS As Double,  _
                    ByVal WWChuS As Double,  _
                    ByVal WWChuF As Double,  _
                    ByVal WSSakuS As Double,  _
                    ByVal NSakuS As Double,  _
                    ByVal PChuS As Double,  _
                    ByVal PChuSF As Double,  _
                    ByVal PChuMS As Double,  _
                    ByVal PChuMF As Double,  _
                    ByVal HSChuS As Double,  _
                    ByVal HSChuMS As Double,  _
                    ByVal HMChuF As Double,  _
                    ByVal HSChuMF As Double,  _
                    ByVal HSChuF As Double,  _
                    ByVal HChuTmaxS As Double,  _
                    ByVal HChuTmaxF As Double,  _
                    ByVal HChuTmaxMS As Double,  _
                    ByVal HChuTmaxMF As Double,  _
                    ByVal Ps As Double,  _
                    ByVal T1 As Double,  _
                    ByVal Hos As Double,  _
                    ByVal K1 As Double,  _
                    ByVal X1 As Double,  _
                    ByVal M1 As Double,  _
                    ByVal Fx As Double,  _
                    ByVal V1 As Double,  _
                    ByVal Ff As Double,  _
                    ByVal Ff1 As Double,  _
                    ByVal Dele As Double,  _
                    ByVal Ee As Double,  _
                    ByVal E0 As Double,  _
                    ByVal L0 As Double,  _
                    ByVal Q0 As Double,  _
                    ByVal I0 As Double,  _
                    ByVal IN1 As Double,  _
                    ByVal WSSak As Double,  _
                    ByVal NSaku As Double,  _
                    ByVal OTanS As Double,  _
                    ByVal OSita As Double,  _
                    ByVal OPT As Double,  _
                    ByVal OTP As Double,  _
                    ByVal OTU As Double,  _
                    ByVal OFT As Double,  _
                    ByVal OTQ As Double,  _
                    ByVal OHT As Double,  _
                    ByVal OTT As Double,  _
                    ByVal SFM As Double,  _
                    ByVal OPTM As Double,  _
                    ByVal OTPM As Double,  _
                    ByVal OTUM As Double,  _
                    ByVal OFTM As Double,  _
                    ByVal OTQM As Double,  _
                    ByVal OHTM As Double,  _
                    ByVal OTTM As Double,  _
                    ByVal SFMM As Double,  _
                    ByVal WSChuS As Double,  _
                    ByVal TWChuS As Double,  _
                    ByVal NChuS As Double,  _
                    ByVal ZChuS As Double,  _
                    ByVal SChuS As Double,  _
                    ByVal MChuS As Double,  _
                    ByVal TChuS As Double,  _
                    ByVal DeleChuS As Double,  _
                    ByVal EEChuS As Double,  _
                    ByVal E0ChuS As Double,  _
                    ByVal HMChuS As Double,  _
                    ByVal WSChuF As Double,  _
                    ByVal TWChuF As Double,  _
                    ByVal NChuF As Double,  _
                    ByVal ZChuF As Double,  _
                    ByVal SChuF As Double,  _
                    ByVal MChuF As Double,  _
                    ByVal TChuF As Double,  _
                    ByVal DeleChufF As Double,  _
                    ByVal EEChuF As Double,  _
                    ByVal E0ChuF As Double,  _
                    ByVal NChuMS As Double,  _
                    ByVal ZChuMS As Double,  _
                    ByVal SChuMS As Double,  _
                    ByVal MChuMS As Double,  _
                    ByVal TmaxiSMS As Double,  _
                    ByVal DeleChuMS As Double,  _
                    ByVal EEChuMS As Double,  _
                    ByVal E0ChuMS As Double,  _
                    ByVal HMChuMS As Double,  _
                    ByVal NChuMF As Double,  _
                    ByVal ZChuMF As Double,  _
                    ByVal SChuMF As Double,  _
                    ByVal MChuMF As Double,  _
                    ByVal TmaxiSMF As Double,  _
                    ByVal DeleChuMF As Double,  _
                    ByVal EEChuMF As Double,  _
                    ByVal E0ChuMF As Double,  _
                    ByVal HMChuMF As Double) As RikakuPrintRow
            Dim rowRikakuPrintRow As RikakuPrintRow = CType(Me.NewRow,RikakuPrintRow)
            Dim columnValuesArray() As Object = New Object() {No1, L3, L4, L5, Arufa, Arufa1, Q2, I2, Beta, Fai0, W1MS, W1MF, Ws1S, Ws1F, WWSakuF, Tmax1S, TmaxiS, Tmax1F, TmaxiF, W2N, LK1, Wp, WP1N, Wh, AH, D2N, WP2N, PSakuMS, P1UN, P1HN, P2UN, P2HN, PSakuMF, TWSakuS, ZSakuS, SSakuS, MSakuS, WSSakuF, TWSakuF, NSakuF, ZSakuF, SSakuF, MSakuF, DeleS, DeleF, Z2, EeS, EeF, L6, Ed, Et, E0S, E0F, HSSaku, HSSakuF, HMSaku, HMSakuF, HSakuTmaxS, HSakuTmaxSF, NsakuM, ZsakuM, SSakuM, MSakuM, DeleM, NsakuMF, ZSakuMF, SSakuMF, MSakuMF, DeleMF, EEM, EEMF, E0M, E0MF, HSSakuM, HSSakuMF, HMSakuM, HMSakuMF, HSakuTmaxM, HSakuTmaxMF, PSakuS, PSakuSF, WWSakuS, WWChuS, WWChuF, WSSakuS, NSakuS, PChuS, PChuSF, PChuMS, PChuMF, HSChuS, HSChuMS, HMChuF, HSChuMF, HSChuF, HChuTmaxS, HChuTmaxF, HChuTmaxMS, HChuTmaxMF, Ps, T1, Hos, K1, X1, M1, Fx, V1, Ff, Ff1, Dele, Ee, E0, L0, Q0, I0, IN1, WSSak, NSaku, OTanS, OSita, OPT, OTP, OTU, OFT, OTQ, OHT, OTT, SFM, OPTM, OTPM, OTUM, OFTM, OTQM, OHTM, OTTM, SFMM, WSChuS, TWChuS, NChuS, ZChuS, SChuS, MChuS, TChuS, DeleChuS, EEChuS, E0ChuS, HMChuS, WSChuF, TWChuF, NChuF, ZChuF, SChuF, MChuF, TChuF, DeleChufF, EEChuF, E0ChuF, NChuMS, ZChuMS, SChuMS, MChuMS, TmaxiSMS, DeleChuMS, EEChuMS, E0ChuMS, HMChuMS, NChuMF, ZChuMF, SChuMF, MChuMF, TmaxiSMF, DeleChuMF, EEChuMF, E0ChuMF, HMChuMF}
            rowRikakuPrintRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowRikakuPrintRow)
            Return rowRikakuPrintRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As RikakuPrintDataTable = CType(MyBase.Clone,RikakuPrintDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New RikakuPrintDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnNo1 = Me.Columns("No1")
            Me.columnL3 = Me.Columns("L3")
            Me.columnL4 = Me.Columns("L4")
            Me.columnL5 = Me.Columns("L5")
            Me.columnArufa = Me.Columns("Arufa")
            Me.columnArufa1 = Me.Columns("Arufa1")
            Me.columnQ2 = Me.Columns("Q2")
            Me.columnI2 = Me.Columns("I2")
            Me.columnBeta = Me.Columns("Beta")
            Me.columnFai0 = Me.Columns("Fai0")
            Me.columnW1MS = Me.Columns("W1MS")
            Me.columnW1MF = Me.Columns("W1MF")
            Me.columnWs1S = Me.Columns("Ws1S")
            Me.columnWs1F = Me.Columns("Ws1F")
            Me.columnWWSakuF = Me.Columns("WWSakuF")
            Me.columnTmax1S = Me.Columns("Tmax1S")
            Me.columnTmaxiS = Me.Columns("TmaxiS")
            Me.columnTmax1F = Me.Columns("Tmax1F")
            Me.columnTmaxiF = Me.Columns("TmaxiF")
            Me.columnW2N = Me.Columns("W2N")
            Me.columnLK1 = Me.Columns("LK1")
            Me.columnWp = Me.Columns("Wp")
            Me.columnWP1N = Me.Columns("WP1N")
            Me.columnWh = Me.Columns("Wh")
            Me.columnAH = Me.Columns("AH")
            Me.columnD2N = Me.Columns("D2N")
            Me.columnWP2N = Me.Columns("WP2N")
            Me.columnPSakuMS = Me.Columns("PSakuMS")
            Me.columnP1UN = Me.Columns("P1UN")
            Me.columnP1HN = Me.Columns("P1HN")
            Me.columnP2UN = Me.Columns("P2UN")
            Me.columnP2HN = Me.Columns("P2HN")
            Me.columnPSakuMF = Me.Columns("PSakuMF")
            Me.columnTWSakuS = Me.Columns("TWSakuS")
            Me.columnZSakuS = Me.Columns("ZSakuS")
            Me.columnSSakuS = Me.Columns("SSakuS")
            Me.columnMSakuS = Me.Columns("MSakuS")
            Me.columnWSSakuF = Me.Columns("WSSakuF")
            Me.columnTWSakuF = Me.Columns("TWSakuF")
            Me.columnNSakuF = Me.Columns("NSakuF")
            Me.columnZSakuF = Me.Columns("ZSakuF")
            Me.columnSSakuF = Me.Columns("SSakuF")
            Me.columnMSakuF = Me.Columns("MSakuF")
            Me.columnDeleS = Me.Columns("DeleS")
            Me.columnDeleF = Me.Columns("DeleF")
            Me.columnZ2 = Me.Columns("Z2")
            Me.columnEeS = Me.Columns("EeS")
            Me.columnEeF = Me.Columns("EeF")
            Me.columnL6 = Me.Columns("L6")
            Me.columnEd = Me.Columns("Ed")
            Me.columnEt = Me.Columns("Et")
            Me.columnE0S = Me.Columns("E0S")
            Me.columnE0F = Me.Columns("E0F")
            Me.columnHSSaku = Me.Columns("HSSaku")
            Me.columnHSSakuF = Me.Columns("HSSakuF")
            Me.columnHMSaku = Me.Columns("HMSaku")
            Me.columnHMSakuF = Me.Columns("HMSakuF")
            Me.columnHSakuTmaxS = Me.Columns("HSakuTmaxS")
            Me.columnHSakuTmaxSF = Me.Columns("HSakuTmaxSF")
            Me.columnNsakuM = Me.Columns("NsakuM")
            Me.columnZsakuM = Me.Columns("ZSakuM")
            Me.columnSSakuM = Me.Columns("SSakuM")
            Me.columnMSakuM = Me.Columns("MSakuM")
            Me.columnDeleM = Me.Columns("DeleM")
            Me.columnNsakuMF = Me.Columns("NsakuMF")
            Me.columnZSakuMF = Me.Columns("ZSakuMF")
            Me.columnSSakuMF = Me.Columns("SSakuMF")
            Me.columnMSakuMF = Me.Columns("MSakuMF")
            Me.columnDeleMF = Me.Columns("DeleMF")
            Me.columnEEM = Me.Columns("EEM")
            Me.columnEEMF = Me.Columns("EEMF")
            Me.columnE0M = Me.Columns("E0M")
            Me.columnE0MF = Me.Columns("E0MF")
            Me.columnHSSakuM = Me.Columns("HSSakuM")
            Me.columnHSSakuMF = Me.Columns("HSSakuMF")
            Me.columnHMSakuM = Me.Columns("HMSakuM")
            Me.columnHMSakuMF = Me.Columns("HMSakuMF")
            Me.columnHSakuTmaxM = Me.Columns("HSakuTmaxM")
            Me.columnHSakuTmaxMF = Me.Columns("HSakuTmaxMF")
            Me.columnPSakuS = Me.Columns("PSakuS")
            Me.columnPSakuSF = Me.Columns("PSakuSF")
            Me.columnWWSakuS = Me.Columns("WWSakuS")
            Me.columnWWChuS = Me.Columns("WWChuS")
            Me.columnWWChuF = Me.Columns("WWChuF")
            Me.columnWSSakuS = Me.Columns("WSSakuS")
            Me.columnNSakuS = Me.Columns("NSakuS")
            Me.columnPChuS = Me.Columns("PChuS")
            Me.columnPChuSF = Me.Columns("PChuSF")
            Me.columnPChuMS = Me.Columns("PChuMS")
            Me.columnPChuMF = Me.Columns("PChuMF")
            Me.columnHSChuS = Me.Columns("HSChuS")
            Me.columnHSChuMS = Me.Columns("HSChuMS")
            Me.columnHMChuF = Me.Columns("HMChuF")
            Me.columnHSChuMF = Me.Columns("HSChuMF")
            Me.columnHSChuF = Me.Columns("HSChuF")
            Me.columnHChuTmaxS = Me.Columns("HChuTmaxS")
            Me.columnHChuTmaxF = Me.Columns("HChuTmaxF")
            Me.columnHChuTmaxMS = Me.Columns("HChuTmaxMS")
            Me.columnHChuTmaxMF = Me.Columns("HChuTmaxMF")
            Me.columnPs = Me.Columns("Ps")
            Me.columnT1 = Me.Columns("T1")
            Me.columnHos = Me.Columns("Hos")
            Me.columnK1 = Me.Columns("K1")
            Me.columnX1 = Me.Columns("X1")
            Me.columnM1 = Me.Columns("M1")
            Me.columnFx = Me.Columns("Fx")
            Me.columnV1 = Me.Columns("V1")
            Me.columnFf = Me.Columns("Ff")
            Me.columnFf1 = Me.Columns("Ff1")
            Me.columnDele = Me.Columns("Dele")
            Me.columnEe = Me.Columns("Ee")
            Me.columnE0 = Me.Columns("E0")
            Me.columnL0 = Me.Columns("L0")
            Me.columnQ0 = Me.Columns("Q0")
            Me.columnI0 = Me.Columns("I0")
            Me.columnIN1 = Me.Columns("IN1")
            Me.columnWSSak = Me.Columns("WSSak")
            Me.columnNSaku = Me.Columns("NSaku")
            Me.columnOTanS = Me.Columns("OTanS")
            Me.columnOSita = Me.Columns("OSita")
            Me.columnOPT = Me.Columns("OPT")
            Me.columnOTP = Me.Columns("OTP")
            Me.columnOTU = Me.Columns("OTU")
            Me.columnOFT = Me.Columns("OFT")
            Me.columnOTQ = Me.Columns("OTQ")
            Me.columnOHT = Me.Columns("OHT")
            Me.columnOTT = Me.Columns("OTT")
            Me.columnSFM = Me.Columns("SFM")
            Me.columnOPTM = Me.Columns("OPTM")
            Me.columnOTPM = Me.Columns("OTPM")
            Me.columnOTUM = Me.Columns("OTUM")
            Me.columnOFTM = Me.Columns("OFTM")
            Me.columnOTQM = Me.Columns("OTQM")
            Me.columnOHTM = Me.Columns("OHTM")
            Me.columnOTTM = Me.Columns("OTTM")
            Me.columnSFMM = Me.Columns("SFMM")
            Me.columnWSChuS = Me.Columns("WSChuS")
            Me.columnTWChuS = Me.Columns("TWChuS")
            Me.columnNChuS = Me.Columns("NChuS")
            Me.columnZChuS = Me.Columns("ZChuS")
            Me.columnSChuS = Me.Columns("SChuS")
            Me.columnMChuS = Me.Columns("MChuS")
            Me.columnTChuS = Me.Columns("TChuS")
            Me.columnDeleChuS = Me.Columns("DeleChuS")
            Me.columnEEChuS = Me.Columns("EEChuS")
            Me.columnE0ChuS = Me.Columns("E0ChuS")
            Me.columnHMChuS = Me.Columns("HMChuS")
            Me.columnWSChuF = Me.Columns("WSChuF")
            Me.columnTWChuF = Me.Columns("TWChuF")
            Me.columnNChuF = Me.Columns("NChuF")
            Me.columnZChuF = Me.Columns("ZChuF")
            Me.columnSChuF = Me.Columns("SChuF")
            Me.columnMChuF = Me.Columns("MChuF")
            Me.columnTChuF = Me.Columns("TChuF")
            Me.columnDeleChufF = Me.Columns("DeleChufF")
            Me.columnEEChuF = Me.Columns("EEChuF")
            Me.columnE0ChuF = Me.Columns("E0ChuF")
            Me.columnNChuMS = Me.Columns("NChuMS")
            Me.columnZChuMS = Me.Columns("ZChuMS")
            Me.columnSChuMS = Me.Columns("SChuMS")
            Me.columnMChuMS = Me.Columns("MChuMS")
            Me.columnTmaxiSMS = Me.Columns("TmaxiSMS")
            Me.columnDeleChuMS = Me.Columns("DeleChuMS")
            Me.columnEEChuMS = Me.Columns("EEChuMS")
            Me.columnE0ChuMS = Me.Columns("E0ChuMS")
            Me.columnHMChuMS = Me.Columns("HMChuMS")
            Me.columnNChuMF = Me.Columns("NChuMF")
            Me.columnZChuMF = Me.Columns("ZChuMF")
            Me.columnSChuMF = Me.Columns("SChuMF")
            Me.columnMChuMF = Me.Columns("MChuMF")
            Me.columnTmaxiSMF = Me.Columns("TmaxiSMF")
            Me.columnDeleChuMF = Me.Columns("DeleChuMF")
            Me.columnEEChuMF = Me.Columns("EEChuMF")
            Me.columnE0ChuMF = Me.Columns("E0ChuMF")
            Me.columnHMChuMF = Me.Columns("HMChuMF")
        End Sub
        
    End Class
    
End Class
