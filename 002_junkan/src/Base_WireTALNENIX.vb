''' <summary>
''' A report built on the ActiveReports 3 base class that prints one page of calculated wire and
''' user-crossing values held in the shared ComData.MyData dataset. On DataInitialize it registers
''' one report field for each column of each table in that dataset, so every field name equals a
''' column name. On FetchData it reads row index 1 of eight typed tables (main, secondary and
''' auxiliary wire data, user-crossing input, user print data, and three result tables). It then
''' writes each value into the field of the same name as a string fixed by a custom numeric format.
''' The two handlers share nothing but ComData.MyData, and the fields must be added before FetchData
''' looks them up by name.
''' </summary>
Public Class Base_WireTALNENIX
    Inherits DataDynamics.ActiveReports.ActiveReport3

    ''' <summary>
    ''' Adds no cleanup of its own and passes the call straight to the ActiveReports base class, so
    ''' any resources the report holds are released there.
    ''' </summary>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    '**************************************************************************
    Protected Sub Base_WireTALNENIX_DataInitialize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.DataInitialize


        ' Loop variables for walking the whole dataset, table by table and then column by column.
        Dim dt As DataTable
        Dim dc As DataColumn
        ' Every table in ComData.MyData is visited, not only the eight that FetchData reads, so
        ' the field set follows whatever the dataset schema holds at the time the report
        ' initialises; if the dataset has no tables, no fields are added.
        For Each dt In ComData.MyData.Tables
            For Each dc In dt.Columns
                ' The field is named exactly after the column, which is what lets FetchData find
                ' it with the typed table's Column.ColumnName. A name missing here would make the
                ' later Me.Fields lookup for it fail.
                Fields.Add(dc.ColumnName)
            Next
        Next

    End Sub
    '***************************************************************************
    Private Sub Base_WireTALNENIX_FetchData(ByVal sender As Object, ByVal eArgs As DataDynamics.ActiveReports.ActiveReport3.FetchEventArgs) Handles MyBase.FetchData
        '鋼線データ
        Dim wSyuRow As DataSetJunkan.WireSyuRow = ComData.MyData.WireSyu.Item(1)
        ' Each typed table is taken twice: as a row for reading values and as the table itself,
        ' whose Column objects give the field names. Item(1) is zero-based, so it reads the second
        ' row, and every one of these tables must hold at least two rows before the report runs or
        ' the lookup throws before any field is filled.
        Dim wSyu As DataSetJunkan.WireSyuDataTable = ComData.MyData.WireSyu
        Dim wFukuRow As DataSetJunkan.WireFukuRow = ComData.MyData.WireFuku.Item(1)
        Dim wFuku As DataSetJunkan.WireFukuDataTable = ComData.MyData.WireFuku
        ' Auxiliary wire row and table, taken in the same way as the main and secondary wire pairs
        ' above.
        Dim wEiRow As DataSetJunkan.WireEiRow = ComData.MyData.WireEi.Item(1)
        Dim wEi As DataSetJunkan.WireEiDataTable = ComData.MyData.WireEi
        '利用客交差データ
        Dim rikakuInputRow As DataSetJunkan.RikakuInputRow = ComData.MyData.RikakuInput.Item(1)
        ' The user-crossing input table supplies the title name, the section values and the three
        ' safety-factor inputs printed further down.
        Dim rikakuInput As DataSetJunkan.RikakuInputDataTable = ComData.MyData.RikakuInput
        '利用客データ
        Dim riyoRow As DataSetJunkan.RikakuPrintRow = ComData.MyData.RikakuPrint.Item(1)
        ' The user print table holds the long list of intermediate values that fill most of the
        ' report; it is typed as RikakuPrint though the variable is named riyo.
        Dim riyo As DataSetJunkan.RikakuPrintDataTable = ComData.MyData.RikakuPrint
        '結果データ
        Dim wSyuKekaRow As DataSetJunkan.WireKekaSyuRow = ComData.MyData.WireKekaSyu.Item(1)
        ' Result rows for main, secondary and auxiliary wires; their Tmax and SF values are
        ' printed in the results block.
        Dim wSyuKeka As DataSetJunkan.WireKekaSyuDataTable = ComData.MyData.WireKekaSyu
        Dim wFukuKekaRow As DataSetJunkan.WireKekaFukuRow = ComData.MyData.WireKekaFuku.Item(1)
        Dim wFukuKeka As DataSetJunkan.WireKekaFukuDataTable = ComData.MyData.WireKekaFuku
        Dim wEiKekaRow As DataSetJunkan.WireKekaEiRow = ComData.MyData.WireKekaEi.Item(1)
        Dim wEiKeka As DataSetJunkan.WireKekaEiDataTable = ComData.MyData.WireKekaEi

        '鋼線データ
        Me.Fields(wSyu.DsColumn.ColumnName).Value = Format(wSyuRow.Ds, "0.0")
        ' Format rounds to the number of zeros after the point, so a value of 123.456 under "0.00"
        ' prints as "123.46". The decimal mark follows the current culture.
        Me.Fields(wSyu.AsColumn.ColumnName).Value = Format(wSyuRow._As, "0.00")
        Me.Fields(wSyu.WsColumn.ColumnName).Value = Format(wSyuRow.Ws, "0.0000")
        ' A pattern of "0" rounds to a whole number with no decimal point, for example 1234.6
        ' prints as "1235"; the wire T and E values are always shown this way.
        Me.Fields(wSyu.TsColumn.ColumnName).Value = Format(wSyuRow.Ts, "0")
        Me.Fields(wSyu.EsColumn.ColumnName).Value = Format(wSyuRow.Es, "0")
        Me.Fields(wFuku.DfColumn.ColumnName).Value = Format(wFukuRow.Df, "0.0")
        Me.Fields(wFuku.AfColumn.ColumnName).Value = Format(wFukuRow.Af, "0.00")
        Me.Fields(wFuku.WfColumn.ColumnName).Value = Format(wFukuRow.Wf, "0.0000")
        Me.Fields(wFuku.TfColumn.ColumnName).Value = Format(wFukuRow.Tf, "0")
        Me.Fields(wFuku.EfColumn.ColumnName).Value = Format(wFukuRow.Ef, "0")
        Me.Fields(wEi.DeColumn.ColumnName).Value = Format(wEiRow.De, "0.0")
        Me.Fields(wEi.AeColumn.ColumnName).Value = Format(wEiRow.Ae, "0.00")
        Me.Fields(wEi.WeColumn.ColumnName).Value = Format(wEiRow.We, "0.0000")
        Me.Fields(wEi.TeColumn.ColumnName).Value = Format(wEiRow.Te, "0")
        Me.Fields(wEi.EeColumn.ColumnName).Value = Format(wEiRow.Ee, "0")
        '結果データ
        Me.Fields(wSyuKeka.Tmax0_sColumn.ColumnName).Value = Format(wSyuKekaRow.Tmax0_s, "0.00")
        ' Safety factors are shown to one decimal, so 4.26 prints as "4.3".
        Me.Fields(wSyuKeka.SF2sColumn.ColumnName).Value = Format(wSyuKekaRow.SF2s, "0.0")
        Me.Fields(wSyuKeka.SF3sColumn.ColumnName).Value = Format(wSyuKekaRow.SF3s, "0.0")
        ' The secondary wire carries three tension results (Tmax0_f, Tmax1_f, Tmaxi_f), while the
        ' main and auxiliary result rows only print the values set here and just after.
        Me.Fields(wFukuKeka.Tmax0_fColumn.ColumnName).Value = Format(wFukuKekaRow.Tmax0_f, "0.00")
        Me.Fields(wFukuKeka.SF2fColumn.ColumnName).Value = Format(wFukuKekaRow.SF2f, "0.0")
        Me.Fields(wFukuKeka.SF3fColumn.ColumnName).Value = Format(wFukuKekaRow.SF3f, "0.0")
        Me.Fields(wFukuKeka.Tmax1_fColumn.ColumnName).Value = Format(wFukuKekaRow.Tmax1_f, "0.00")
        Me.Fields(wFukuKeka.Tmaxi_fColumn.ColumnName).Value = Format(wFukuKekaRow.Tmaxi_f, "0.00")
        ' The auxiliary result row gives only its two safety factors to this report.
        Me.Fields(wEiKeka.SF2eColumn.ColumnName).Value = Format(wEiKekaRow.SF2e, "0.0")
        Me.Fields(wEiKeka.SF3eColumn.ColumnName).Value = Format(wEiKekaRow.SF3e, "0.0")
        '利用客交差データ
        Me.Fields(rikakuInput.NameColumn.ColumnName).Value = "索道名：" & rikakuInputRow.Name
        ' S2 keeps three decimals, so 0.12345 prints as "0.123".
        Me.Fields(rikakuInput.S2Column.ColumnName).Value = Format(rikakuInputRow.S2, "0.000")
        Me.Fields(rikakuInput.P1UColumn.ColumnName).Value = Format(rikakuInputRow.P1U, "0")
        Me.Fields(rikakuInput.P1HColumn.ColumnName).Value = Format(rikakuInputRow.P1H, "0.0")
        Me.Fields(rikakuInput.P2UColumn.ColumnName).Value = Format(rikakuInputRow.P2U, "0")
        Me.Fields(rikakuInput.P2HColumn.ColumnName).Value = Format(rikakuInputRow.P2H, "0.0")
        Me.Fields(rikakuInput.HTColumn.ColumnName).Value = Format(rikakuInputRow.HT, "0.00")
        Me.Fields(rikakuInput.L2Column.ColumnName).Value = Format(rikakuInputRow.L2, "0.0")
        Me.Fields(rikakuInput.DL1Column.ColumnName).Value = Format(rikakuInputRow.DL1, "0.00")
        ' C1 is rounded to a whole number like the other count-like inputs V and ETA below.
        Me.Fields(rikakuInput.C1Column.ColumnName).Value = Format(rikakuInputRow.C1, "0")
        Me.Fields(rikakuInput.AHColumn.ColumnName).Value = Format(rikakuInputRow.AH, "0.00")
        Me.Fields(rikakuInput.VColumn.ColumnName).Value = Format(rikakuInputRow.V, "0")
        Me.Fields(rikakuInput.ETAColumn.ColumnName).Value = Format(rikakuInputRow.ETA, "0")
        Me.Fields(rikakuInput.SyuSFColumn.ColumnName).Value = Format(rikakuInputRow.SyuSF, "0.0")
        Me.Fields(rikakuInput.FukuSFColumn.ColumnName).Value = Format(rikakuInputRow.FukuSF, "0.0")
        Me.Fields(rikakuInput.EiSFColumn.ColumnName).Value = Format(rikakuInputRow.EiSF, "0.0")
        ' The three wire names are copied as they are, with no Format call, so they print exactly
        ' as stored in their rows.
        Me.Fields(wSyu.NameSColumn.ColumnName).Value = wSyuRow.NameS '総合：曲線部SFLoretyへの対応 2010/05/27
        Me.Fields(wFuku.NameFColumn.ColumnName).Value = wFukuRow.NameF
        Me.Fields(wEi.NameEColumn.ColumnName).Value = wEiRow.NameE

        ' From here every value comes from the user print row, each written to the field that
        ' matches its own column in that table.
        Me.Fields(riyo.No1Column.ColumnName).Value = Format(riyoRow.No1, "0")
        Me.Fields(riyo.L3Column.ColumnName).Value = Format(riyoRow.L3, "0.0")
        ' Only the magnitude of Arufa is printed; the sign is dropped before formatting, so -12.34
        ' prints as "12.3".
        Me.Fields(riyo.ArufaColumn.ColumnName).Value = Format(Math.Abs(riyoRow.Arufa), "0.0")
        ' Beta keeps three decimals, so 0.0456 prints as "0.046".
        Me.Fields(riyo.BetaColumn.ColumnName).Value = Format(riyoRow.Beta, "0.000")
        ' Four decimals for W1MS, so 0.123456 prints as "0.1235".
        Me.Fields(riyo.W1MSColumn.ColumnName).Value = Format(riyoRow.W1MS, "0.0000")
        Me.Fields(riyo.Ws1SColumn.ColumnName).Value = Format(riyoRow.Ws1S, "0.00")
        Me.Fields(riyo.L5Column.ColumnName).Value = Format(riyoRow.L5, "0.0")
        Me.Fields(riyo.L4Column.ColumnName).Value = Format(riyoRow.L4, "0.0")
        Me.Fields(riyo.Fai0Column.ColumnName).Value = Format(riyoRow.Fai0, "0.00")
        Me.Fields(riyo.WWSakuSColumn.ColumnName).Value = Format(riyoRow.WWSakuS, "0.00")
        Me.Fields(riyo.WWChuSColumn.ColumnName).Value = Format(riyoRow.WWChuS, "0.00")
        Me.Fields(riyo.PSakuSColumn.ColumnName).Value = Format(riyoRow.PSakuS, "0.00")
        ' The N-suffixed P values repeat the input pattern above: U values as whole numbers, H
        ' values to one decimal.
        Me.Fields(riyo.P1UNColumn.ColumnName).Value = Format(riyoRow.P1UN, "0")
        Me.Fields(riyo.P1HNColumn.ColumnName).Value = Format(riyoRow.P1HN, "0.0")
        Me.Fields(riyo.W2NColumn.ColumnName).Value = Format(riyoRow.W2N, "0.0000")
        Me.Fields(riyo.LK1Column.ColumnName).Value = Format(riyoRow.LK1, "0.0")
        Me.Fields(riyo.WP1NColumn.ColumnName).Value = Format(riyoRow.WP1N, "0.00")
        Me.Fields(riyo.D2NColumn.ColumnName).Value = Format(riyoRow.D2N, "0.000")
        Me.Fields(riyo.PChuSColumn.ColumnName).Value = Format(riyoRow.PChuS, "0.00")
        Me.Fields(riyo.P2UNColumn.ColumnName).Value = Format(riyoRow.P2UN, "0")
        Me.Fields(riyo.P2HNColumn.ColumnName).Value = Format(riyoRow.P2HN, "0.0")
        Me.Fields(riyo.WP2NColumn.ColumnName).Value = Format(riyoRow.WP2N, "0.00")
        Me.Fields(riyo.PSakuMSColumn.ColumnName).Value = Format(riyoRow.PSakuMS, "0.00")
        Me.Fields(riyo.PChuMSColumn.ColumnName).Value = Format(riyoRow.PChuMS, "0.00")
        Me.Fields(riyo.WSSakuSColumn.ColumnName).Value = Format(riyoRow.WSSakuS, "0.00")
        Me.Fields(riyo.TWSakuSColumn.ColumnName).Value = Format(riyoRow.TWSakuS, "0.00")
        Me.Fields(riyo.NSakuSColumn.ColumnName).Value = Format(riyoRow.NSakuS, "0.00")
        Me.Fields(riyo.ZSakuSColumn.ColumnName).Value = Format(riyoRow.ZSakuS, "0.000")
        Me.Fields(riyo.SSakuSColumn.ColumnName).Value = Format(riyoRow.SSakuS, "0.0000")
        Me.Fields(riyo.MSakuSColumn.ColumnName).Value = Format(riyoRow.MSakuS, "0.00")
        Me.Fields(riyo.Tmax1SColumn.ColumnName).Value = Format(riyoRow.Tmax1S, "0.00")
        ' The Dele values keep five decimals, the finest precision in this report, so 0.0001234
        ' prints as "0.00012"; a coarser pattern would show them as zero.
        Me.Fields(riyo.DeleSColumn.ColumnName).Value = Format(riyoRow.DeleS, "0.00000")
        Me.Fields(riyo.EeSColumn.ColumnName).Value = Format(riyoRow.EeS, "0.000")
        ' L6 also uses five decimals, unlike L3, L4 and L5, which print to one.
        Me.Fields(riyo.L6Column.ColumnName).Value = Format(riyoRow.L6, "0.00000")
        Me.Fields(riyo.EdColumn.ColumnName).Value = Format(riyoRow.Ed, "0.000")
        Me.Fields(riyo.EtColumn.ColumnName).Value = Format(riyoRow.Et, "0.000")
        Me.Fields(riyo.E0SColumn.ColumnName).Value = Format(riyoRow.E0S, "0.000")
        Me.Fields(riyo.HSSakuColumn.ColumnName).Value = Format(riyoRow.HSSaku, "0.0000")
        Me.Fields(riyo.HMSakuColumn.ColumnName).Value = Format(riyoRow.HMSaku, "0.00")
        Me.Fields(riyo.HSakuTmaxSColumn.ColumnName).Value = Format(riyoRow.HSakuTmaxS, "0.00")
        Me.Fields(riyo.NsakuMColumn.ColumnName).Value = Format(riyoRow.NsakuM, "0.00")
        Me.Fields(riyo.Q2Column.ColumnName).Value = Format(riyoRow.Q2, "0.00")
        ' I2 is rounded to a whole number, so 7.5 prints as "8".
        Me.Fields(riyo.I2Column.ColumnName).Value = Format(riyoRow.I2, "0")
        Me.Fields(riyo.ZsakuMColumn.ColumnName).Value = Format(riyoRow.ZsakuM, "0.000")
        Me.Fields(riyo.SSakuMColumn.ColumnName).Value = Format(riyoRow.SSakuM, "0.0000")
        Me.Fields(riyo.MSakuMColumn.ColumnName).Value = Format(riyoRow.MSakuM, "0.00")
        Me.Fields(riyo.TmaxiSColumn.ColumnName).Value = Format(riyoRow.TmaxiS, "0.00")
        Me.Fields(riyo.DeleMColumn.ColumnName).Value = Format(riyoRow.DeleM, "0.00000")
        Me.Fields(riyo.EEMColumn.ColumnName).Value = Format(riyoRow.EEM, "0.000")
        Me.Fields(riyo.E0MColumn.ColumnName).Value = Format(riyoRow.E0M, "0.000")
        Me.Fields(riyo.HSSakuMColumn.ColumnName).Value = Format(riyoRow.HSSakuM, "0.0000")
        Me.Fields(riyo.HMSakuMColumn.ColumnName).Value = Format(riyoRow.HMSakuM, "0.00")
        Me.Fields(riyo.HSakuTmaxMColumn.ColumnName).Value = Format(riyoRow.HSakuTmaxM, "0.00")
        Me.Fields(riyo.WSChuSColumn.ColumnName).Value = Format(riyoRow.WSChuS, "0.00")
        Me.Fields(riyo.TWChuSColumn.ColumnName).Value = Format(riyoRow.TWChuS, "0.00")
        Me.Fields(riyo.NChuSColumn.ColumnName).Value = Format(riyoRow.NChuS, "0.00")
        Me.Fields(riyo.ZChuSColumn.ColumnName).Value = Format(riyoRow.ZChuS, "0.000")
        Me.Fields(riyo.SChuSColumn.ColumnName).Value = Format(riyoRow.SChuS, "0.0000")
        Me.Fields(riyo.MChuSColumn.ColumnName).Value = Format(riyoRow.MChuS, "0.00")
        Me.Fields(riyo.TChuSColumn.ColumnName).Value = Format(riyoRow.TChuS, "0.00")
        Me.Fields(riyo.DeleChuSColumn.ColumnName).Value = Format(riyoRow.DeleChuS, "0.00000")
        Me.Fields(riyo.EEChuSColumn.ColumnName).Value = Format(riyoRow.EEChuS, "0.000")
        Me.Fields(riyo.E0ChuSColumn.ColumnName).Value = Format(riyoRow.E0ChuS, "0.000")
        Me.Fields(riyo.HSChuSColumn.ColumnName).Value = Format(riyoRow.HSChuS, "0.0000")
        Me.Fields(riyo.HMChuSColumn.ColumnName).Value = Format(riyoRow.HMChuS, "0.00")
        Me.Fields(riyo.HChuTmaxSColumn.ColumnName).Value = Format(riyoRow.HChuTmaxS, "0.00")
        Me.Fields(riyo.NChuMSColumn.ColumnName).Value = Format(riyoRow.NChuMS, "0.00")
        Me.Fields(riyo.ZChuMSColumn.ColumnName).Value = Format(riyoRow.ZChuMS, "0.000")
        Me.Fields(riyo.SChuMSColumn.ColumnName).Value = Format(riyoRow.SChuMS, "0.0000")
        Me.Fields(riyo.MChuMSColumn.ColumnName).Value = Format(riyoRow.MChuMS, "0.00")
        Me.Fields(riyo.TmaxiSMSColumn.ColumnName).Value = Format(riyoRow.TmaxiSMS, "0.00")
        Me.Fields(riyo.DeleChuMSColumn.ColumnName).Value = Format(riyoRow.DeleChuMS, "0.00000")
        Me.Fields(riyo.EEChuMSColumn.ColumnName).Value = Format(riyoRow.EEChuMS, "0.000")
        Me.Fields(riyo.E0ChuMSColumn.ColumnName).Value = Format(riyoRow.E0ChuMS, "0.000")
        Me.Fields(riyo.HSChuMSColumn.ColumnName).Value = Format(riyoRow.HSChuMS, "0.0000")
        Me.Fields(riyo.HMChuMSColumn.ColumnName).Value = Format(riyoRow.HMChuMS, "0.00")
        Me.Fields(riyo.HChuTmaxMSColumn.ColumnName).Value = Format(riyoRow.HChuTmaxMS, "0.00")
        ' The F-suffixed P and H values are written here and again further down; since the same
        ' row value and pattern are used both times, the field ends with the same text.
        Me.Fields(riyo.PChuSFColumn.ColumnName).Value = Format(riyoRow.PChuSF, "0.00")
        Me.Fields(riyo.PChuMFColumn.ColumnName).Value = Format(riyoRow.PChuMF, "0.00")
        Me.Fields(riyo.HSChuFColumn.ColumnName).Value = Format(riyoRow.HSChuF, "0.0000")
        Me.Fields(riyo.HChuTmaxFColumn.ColumnName).Value = Format(riyoRow.HChuTmaxF, "0.00")
        Me.Fields(riyo.HSChuMFColumn.ColumnName).Value = Format(riyoRow.HSChuMF, "0.0000")
        Me.Fields(riyo.HChuTmaxMFColumn.ColumnName).Value = Format(riyoRow.HChuTmaxMF, "0.00")
        Me.Fields(riyo.WSSakColumn.ColumnName).Value = Format(riyoRow.WSSak, "0.00")
        Me.Fields(riyo.NSakuColumn.ColumnName).Value = Format(riyoRow.NSaku, "0.00")
        Me.Fields(riyo.OTanSColumn.ColumnName).Value = Format(riyoRow.OTanS, "0.000")
        Me.Fields(riyo.OSitaColumn.ColumnName).Value = Format(riyoRow.OSita, "0.0")
        Me.Fields(riyo.OPTColumn.ColumnName).Value = Format(riyoRow.OPT, "0.0")
        Me.Fields(riyo.OTPColumn.ColumnName).Value = Format(riyoRow.OTP, "0.0")
        Me.Fields(riyo.OTUColumn.ColumnName).Value = Format(riyoRow.OTU, "0.00")
        Me.Fields(riyo.OFTColumn.ColumnName).Value = Format(riyoRow.OFT, "0.00")
        Me.Fields(riyo.OTQColumn.ColumnName).Value = Format(riyoRow.OTQ, "0.00")
        Me.Fields(riyo.OHTColumn.ColumnName).Value = Format(riyoRow.OHT, "0.00")
        Me.Fields(riyo.OTTColumn.ColumnName).Value = Format(riyoRow.OTT, "0.00")
        ' IN1 is printed as a whole number among the O values, which use one or two decimals.
        Me.Fields(riyo.IN1Column.ColumnName).Value = Format(riyoRow.IN1, "0")
        Me.Fields(riyo.OPTMColumn.ColumnName).Value = Format(riyoRow.OPTM, "0.0")
        Me.Fields(riyo.OTPMColumn.ColumnName).Value = Format(riyoRow.OTPM, "0.0")
        Me.Fields(riyo.OTUMColumn.ColumnName).Value = Format(riyoRow.OTUM, "0.00")
        Me.Fields(riyo.OFTMColumn.ColumnName).Value = Format(riyoRow.OFTM, "0.00")
        Me.Fields(riyo.OTQMColumn.ColumnName).Value = Format(riyoRow.OTQM, "0.00")
        Me.Fields(riyo.OHTMColumn.ColumnName).Value = Format(riyoRow.OHTM, "0.00")
        Me.Fields(riyo.OTTMColumn.ColumnName).Value = Format(riyoRow.OTTM, "0.00")
        ' From here the F-suffixed values follow the same order and the same patterns as the
        ' S-suffixed block above, so a change to one block's precision usually needs the matching
        ' change in the other.
        Me.Fields(riyo.PsColumn.ColumnName).Value = Format(riyoRow.Ps, "0.00")
        ' W1MF keeps four decimals, matching W1MS.
        Me.Fields(riyo.W1MFColumn.ColumnName).Value = Format(riyoRow.W1MF, "0.0000")
        Me.Fields(riyo.Ws1FColumn.ColumnName).Value = Format(riyoRow.Ws1F, "0.00")
        Me.Fields(riyo.WWSakuFColumn.ColumnName).Value = Format(riyoRow.WWSakuF, "0.00")
        Me.Fields(riyo.WWChuFColumn.ColumnName).Value = Format(riyoRow.WWChuF, "0.00")
        Me.Fields(riyo.PSakuSFColumn.ColumnName).Value = Format(riyoRow.PSakuSF, "0.00")
        Me.Fields(riyo.PChuSFColumn.ColumnName).Value = Format(riyoRow.PChuSF, "0.00")
        Me.Fields(riyo.PSakuMFColumn.ColumnName).Value = Format(riyoRow.PSakuMF, "0.00")
        Me.Fields(riyo.PChuMFColumn.ColumnName).Value = Format(riyoRow.PChuMF, "0.00")
        Me.Fields(riyo.WSSakuFColumn.ColumnName).Value = Format(riyoRow.WSSakuF, "0.00")
        Me.Fields(riyo.TWSakuFColumn.ColumnName).Value = Format(riyoRow.TWSakuF, "0.00")
        Me.Fields(riyo.NSakuFColumn.ColumnName).Value = Format(riyoRow.NSakuF, "0.00")
        Me.Fields(riyo.ZSakuFColumn.ColumnName).Value = Format(riyoRow.ZSakuF, "0.000")
        Me.Fields(riyo.SSakuFColumn.ColumnName).Value = Format(riyoRow.SSakuF, "0.0000")
        Me.Fields(riyo.MSakuFColumn.ColumnName).Value = Format(riyoRow.MSakuF, "0.00")
        Me.Fields(riyo.Tmax1FColumn.ColumnName).Value = Format(riyoRow.Tmax1F, "0.00")
        ' DeleF keeps five decimals like DeleS and DeleM, so small values still show their digits.
        Me.Fields(riyo.DeleFColumn.ColumnName).Value = Format(riyoRow.DeleF, "0.00000")
        Me.Fields(riyo.EeFColumn.ColumnName).Value = Format(riyoRow.EeF, "0.000")
        Me.Fields(riyo.E0FColumn.ColumnName).Value = Format(riyoRow.E0F, "0.000")
        Me.Fields(riyo.HSSakuFColumn.ColumnName).Value = Format(riyoRow.HSSakuF, "0.0000")
        Me.Fields(riyo.HMSakuFColumn.ColumnName).Value = Format(riyoRow.HMSakuF, "0.00")
        Me.Fields(riyo.NsakuMFColumn.ColumnName).Value = Format(riyoRow.NsakuMF, "0.00")
        Me.Fields(riyo.ZSakuMFColumn.ColumnName).Value = Format(riyoRow.ZSakuMF, "0.000")
        Me.Fields(riyo.SSakuMFColumn.ColumnName).Value = Format(riyoRow.SSakuMF, "0.0000")
        Me.Fields(riyo.MSakuMFColumn.ColumnName).Value = Format(riyoRow.MSakuMF, "0.00")
        Me.Fields(riyo.TmaxiFColumn.ColumnName).Value = Format(riyoRow.TmaxiF, "0.00")
        Me.Fields(riyo.DeleMFColumn.ColumnName).Value = Format(riyoRow.DeleMF, "0.00000")
        Me.Fields(riyo.EEMFColumn.ColumnName).Value = Format(riyoRow.EEMF, "0.000")
        Me.Fields(riyo.E0MFColumn.ColumnName).Value = Format(riyoRow.E0MF, "0.000")
        Me.Fields(riyo.HSSakuMFColumn.ColumnName).Value = Format(riyoRow.HSSakuMF, "0.0000")
        Me.Fields(riyo.HMSakuMFColumn.ColumnName).Value = Format(riyoRow.HMSakuMF, "0.00")
        Me.Fields(riyo.WSChuFColumn.ColumnName).Value = Format(riyoRow.WSChuF, "0.00")
        Me.Fields(riyo.TWChuFColumn.ColumnName).Value = Format(riyoRow.TWChuF, "0.00")
        Me.Fields(riyo.NChuFColumn.ColumnName).Value = Format(riyoRow.NChuF, "0.00")
        Me.Fields(riyo.ZChuFColumn.ColumnName).Value = Format(riyoRow.ZChuF, "0.000")
        Me.Fields(riyo.SChuFColumn.ColumnName).Value = Format(riyoRow.SChuF, "0.0000")
        Me.Fields(riyo.MChuFColumn.ColumnName).Value = Format(riyoRow.MChuF, "0.00")
        Me.Fields(riyo.TChuFColumn.ColumnName).Value = Format(riyoRow.TChuF, "0.00")
        Me.Fields(riyo.DeleChufFColumn.ColumnName).Value = Format(riyoRow.DeleChufF, "0.00000")
        Me.Fields(riyo.EEChuFColumn.ColumnName).Value = Format(riyoRow.EEChuF, "0.000")
        Me.Fields(riyo.E0ChuFColumn.ColumnName).Value = Format(riyoRow.E0ChuF, "0.000")
        ' HSChuF and HChuTmaxF are assigned again with the same value and pattern as before, so
        ' the printed text does not change.
        Me.Fields(riyo.HSChuFColumn.ColumnName).Value = Format(riyoRow.HSChuF, "0.0000")
        Me.Fields(riyo.HMChuFColumn.ColumnName).Value = Format(riyoRow.HMChuF, "0.00")
        Me.Fields(riyo.HChuTmaxFColumn.ColumnName).Value = Format(riyoRow.HChuTmaxF, "0.00")
        Me.Fields(riyo.NChuMFColumn.ColumnName).Value = Format(riyoRow.NChuMF, "0.00")
        Me.Fields(riyo.ZChuMFColumn.ColumnName).Value = Format(riyoRow.ZChuMF, "0.000")
        Me.Fields(riyo.SChuMFColumn.ColumnName).Value = Format(riyoRow.SChuMF, "0.0000")
        Me.Fields(riyo.MChuMFColumn.ColumnName).Value = Format(riyoRow.MChuMF, "0.00")
        Me.Fields(riyo.TmaxiSMFColumn.ColumnName).Value = Format(riyoRow.TmaxiSMF, "0.00")
        Me.Fields(riyo.DeleChuMFColumn.ColumnName).Value = Format(riyoRow.DeleChuMF, "0.00000")
        Me.Fields(riyo.EEChuMFColumn.ColumnName).Value = Format(riyoRow.EEChuMF, "0.000")
        Me.Fields(riyo.E0ChuMFColumn.ColumnName).Value = Format(riyoRow.E0ChuMF, "0.000")
        Me.Fields(riyo.HSChuMFColumn.ColumnName).Value = Format(riyoRow.HSChuMF, "0.0000")
        ' HMChuMF is the last field filled; after this FetchData returns, and each field keeps the
        ' string set during this call.
        Me.Fields(riyo.HMChuMFColumn.ColumnName).Value = Format(riyoRow.HMChuMF, "0.00")

    End Sub
    '*********************************************************************************************************
End Class
