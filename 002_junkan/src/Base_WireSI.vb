''' <summary>
''' Fills an ActiveReports report with wire strength results from the shared typed dataset
''' ComData.MyData. When the report starts its data phase, the DataInitialize handler adds one
''' report field for each column of each table in that dataset. When a record is fetched, the
''' FetchData handler reads the first row of eight of those tables and writes a formatted string
''' into the field that has the same name as each column. Both handlers take field names from the
''' dataset schema, so they stay in step. ComData.MyData must therefore be filled before the report
''' runs.
''' </summary>
Public Class Base_WireSI
    Inherits DataDynamics.ActiveReports.ActiveReport3
    ''' <summary>
    ''' Calls only the base constructor. The report fields this class needs are not created here;
    ''' they are added later, when the DataInitialize handler runs.
    ''' </summary>
    Public Sub New()
        MyBase.New()
    End Sub
#Region " ActiveReports Designer で生成されたコード "
    ''' <summary>
    ''' Passes the disposing flag straight to the base report. The class declares no fields of its
    ''' own, so there is nothing else to release.
    ''' </summary>
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub
#End Region
#Region "データセットの列名をフィールドに追加（ActiveReportsのバグ対策）"
    ''' <summary>
    ''' Adds one report field for each column of each table in ComData.MyData, so that every
    ''' Fields(name) lookup in FetchData has an entry to write to. The names are read from the
    ''' dataset schema when data initialisation starts. ComData.MyData must already be assigned at
    ''' that point, and tables or columns added afterwards are not registered.
    ''' </summary>
    Protected Sub Base_WireSI_DataInitialize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.DataInitialize
        'バグ対策：データセットの全フィールドをレポートのフィールドコレクションに
        '　　　　　追加しないとデータセットが正常にロードされない場合あり
        Dim T As DataTable
        Dim col As DataColumn
        ' Tables are visited in collection order and columns in table order. A column name that
        ' appears in two tables is passed to Fields.Add once for each of those tables.
        For Each T In ComData.MyData.Tables
            ' The inner loop goes through the column collection of the current table. Every column
            ' of every table therefore becomes a field, whether or not FetchData later writes a
            ' value to it.
            For Each col In T.Columns
                ' Only the name is registered here, with no value or binding. Values are assigned
                ' for each record in FetchData, as strings that are already formatted.
                Fields.Add(col.ColumnName)
            Next
        Next
    End Sub
#End Region
    ''' <summary>
    ''' Copies the calculation results into the report fields for the record being fetched. Only
    ''' position 0 of each of the eight typed tables is read, so any further rows are ignored. Each
    ''' of these tables must hold at least one row; otherwise the indexing below raises an exception
    ''' before any field is written.
    ''' </summary>
    Private Sub Base_WireSI_FetchData(ByVal sender As Object, ByVal eArgs As DataDynamics.ActiveReports.ActiveReport3.FetchEventArgs) Handles MyBase.FetchData
        ' Each row variable is paired with a table variable. The row supplies the value, and the
        ' table supplies the column object whose ColumnName is used as the field key. That is the
        ' same name the DataInitialize handler registered, so renaming a dataset column keeps both
        ' handlers in step.
        Dim syuR As DataSetJunkan.WireSyuRow = ComData.MyData.WireSyu(0)
        Dim syuTB As DataSetJunkan.WireSyuDataTable = ComData.MyData.WireSyu
        Dim fukuR As DataSetJunkan.WireFukuRow = ComData.MyData.WireFuku(0)
        Dim fukuTB As DataSetJunkan.WireFukuDataTable = ComData.MyData.WireFuku
        Dim eiR As DataSetJunkan.WireEiRow = ComData.MyData.WireEi(0)
        Dim eiTB As DataSetJunkan.WireEiDataTable = ComData.MyData.WireEi
        Dim rikakuinputR As DataSetJunkan.RikakuInputRow = ComData.MyData.RikakuInput(0)
        Dim rikakuinputTB As DataSetJunkan.RikakuInputDataTable = ComData.MyData.RikakuInput
        Dim rR As DataSetJunkan.RikakuPrintRow = ComData.MyData.RikakuPrint(0)
        Dim rTB As DataSetJunkan.RikakuPrintDataTable = ComData.MyData.RikakuPrint
        Dim syuwireR As DataSetJunkan.WireKekaSyuRow = ComData.MyData.WireKekaSyu(0)
        Dim syuwireTB As DataSetJunkan.WireKekaSyuDataTable = ComData.MyData.WireKekaSyu
        Dim fukuwireR As DataSetJunkan.WireKekaFukuRow = ComData.MyData.WireKekaFuku(0)
        Dim fukuwireTB As DataSetJunkan.WireKekaFukuDataTable = ComData.MyData.WireKekaFuku
        Dim eiwireR As DataSetJunkan.WireKekaEiRow = ComData.MyData.WireKekaEi(0)
        Dim eiwireTB As DataSetJunkan.WireKekaEiDataTable = ComData.MyData.WireKekaEi
        '主索データ
        Fields(syuTB.DsColumn.ColumnName).Value = Format(syuR.Ds, "0.0")                    '主索直径
        ' Format turns each number into text with a fixed number of decimals, using the current
        ' culture, so the field holds a string rather than a number. For example, 3.14159 with
        ' "0.00" becomes "3.14", and 7 with "0.00" becomes "7.00".
        Fields(syuTB.AsColumn.ColumnName).Value = Format(syuR._As, "0.00")                  '主索断面積
        Fields(syuTB.WsColumn.ColumnName).Value = Format(syuR.Ws, "0.0000")                 '主索単位重量
        Fields(syuTB.TsColumn.ColumnName).Value = Format(syuR.Ts, "0.000")                  '主索単位張力
        Fields(syuTB.EsColumn.ColumnName).Value = Format(syuR.Es, "0.00")                   '主索断面係数
        '副索データ
        Fields(fukuTB.DfColumn.ColumnName).Value = Format(fukuR.Df, "0.0")                  '副索直径
        ' The WireFuku row uses the same five format strings, in the same order, as the WireSyu
        ' row above. The WireEi row below repeats them again, so the three wires print with
        ' matching precision.
        Fields(fukuTB.AfColumn.ColumnName).Value = Format(fukuR.Af, "0.00")                 '副索断面積
        Fields(fukuTB.WfColumn.ColumnName).Value = Format(fukuR.Wf, "0.0000")               '副索単位重量
        Fields(fukuTB.TfColumn.ColumnName).Value = Format(fukuR.Tf, "0.000")                '副索単位張力
        Fields(fukuTB.EfColumn.ColumnName).Value = Format(fukuR.Ef, "0.00")                 '副索断面係数
        '曳索データ
        Fields(eiTB.DeColumn.ColumnName).Value = Format(eiR.De, "0.0")                      '曳索直径
        Fields(eiTB.AeColumn.ColumnName).Value = Format(eiR.Ae, "0.00")                     '曳索断面積
        Fields(eiTB.WeColumn.ColumnName).Value = Format(eiR.We, "0.0000")                   '曳索単位重量
        Fields(eiTB.TeColumn.ColumnName).Value = Format(eiR.Te, "0.000")                    '曳索単位張力
        Fields(eiTB.EeColumn.ColumnName).Value = Format(eiR.Ee, "0.00")                     '曳索断面係数

        '強度計算データ(主索)
        Fields(syuwireTB.Tmax0_sColumn.ColumnName).Value = Format(syuwireR.Tmax0_s, "0.00")                  '必要最小破断張力
        ' Safety factors keep one decimal, and the next digit is rounded away. For example, 2.96
        ' becomes "3.0".
        Fields(syuwireTB.SF2sColumn.ColumnName).Value = Format(syuwireR.SF2s, "0.0")                         '安全率(最小破断張力に対する)
        Fields(syuwireTB.SF3sColumn.ColumnName).Value = Format(syuwireR.SF3s, "0.0")                         '安全率(作業時)
        '強度計算データ(副索)
        Fields(fukuwireTB.Tmax0_fColumn.ColumnName).Value = Format(fukuwireR.Tmax0_f, "0.00")                 '必要最小破断張力
        Fields(fukuwireTB.SF2fColumn.ColumnName).Value = Format(fukuwireR.SF2f, "0.0")                        '安全率(必要最小破断張力に対する)
        Fields(fukuwireTB.SF3fColumn.ColumnName).Value = Format(fukuwireR.SF3f, "0.0")                        '安全率(作業時)
        ' Only the WireKekaFuku row supplies these two extra values. The WireKekaEi block below
        ' writes its two safety factors and nothing else.
        Fields(fukuwireTB.Tmax1_fColumn.ColumnName).Value = Format(fukuwireR.Tmax1_f, "0.00")                 '空塔時         
        Fields(fukuwireTB.Tmaxi_fColumn.ColumnName).Value = Format(fukuwireR.Tmaxi_f, "0.00")                 '中間時
        '強度計算データ(曳索)
        Fields(eiwireTB.SF2eColumn.ColumnName).Value = Format(eiwireR.SF2e, "0.0")                            '安全率(必要最小破断張力に対する)
        Fields(eiwireTB.SF3eColumn.ColumnName).Value = Format(eiwireR.SF3e, "0.0")                            '安全率(作業時)
        '共通データ
        Fields(rikakuinputTB.NameColumn.ColumnName).Value = "索道名：" & rikakuinputR.Name                  '索道名
        Fields(rikakuinputTB.S2Column.ColumnName).Value = Format(rikakuinputR.S2, "0.000")                  'S2
        ' A "0" format rounds to a whole number, so 12.6 prints as "13". Other values in this
        ' common block keep one, two or three decimals, each chosen per column.
        Fields(rikakuinputTB.P1UColumn.ColumnName).Value = Format(rikakuinputR.P1U, "0")                    'P1上
        Fields(rikakuinputTB.P1HColumn.ColumnName).Value = Format(rikakuinputR.P1H, "0.0")                  'P1比高
        Fields(rikakuinputTB.P2UColumn.ColumnName).Value = Format(rikakuinputR.P2U, "0")                    'P2上
        Fields(rikakuinputTB.P2HColumn.ColumnName).Value = Format(rikakuinputR.P2H, "0.0")                  'P2比高
        Fields(rikakuinputTB.HTColumn.ColumnName).Value = Format(rikakuinputR.HT, "0.00")                   '平均中間高HT
        Fields(rikakuinputTB.L2Column.ColumnName).Value = Format(rikakuinputR.L2, "0.0")                    '延長L2
        Fields(rikakuinputTB.DL1Column.ColumnName).Value = Format(rikakuinputR.DL1, "0.00")                 '緯距DL1
        Fields(rikakuinputTB.C1Column.ColumnName).Value = Format(rikakuinputR.C1, "0")                      'c1
        Fields(rikakuinputTB.AHColumn.ColumnName).Value = Format(rikakuinputR.AH, "0.00")                   '平均中間高AH
        Fields(rikakuinputTB.VColumn.ColumnName).Value = Format(rikakuinputR.V, "0")                        '風速V
        Fields(rikakuinputTB.ETAColumn.ColumnName).Value = Format(rikakuinputR.ETA, "0")                    'β
        Fields(rikakuinputTB.SyuSFColumn.ColumnName).Value = Format(rikakuinputR.SyuSF, "0.0")              '主索安全率
        Fields(rikakuinputTB.FukuSFColumn.ColumnName).Value = Format(rikakuinputR.FukuSF, "0.0")            '副索安全率
        Fields(rikakuinputTB.EiSFColumn.ColumnName).Value = Format(rikakuinputR.EiSF, "0.0")                '曳索安全率

        ' The three wire names are assigned as they are, without Format. They also do not get the
        ' label prefix that the site name above receives.
        Fields(syuTB.NameSColumn.ColumnName).Value = syuR.NameS                                           '主索名
        Fields(fukuTB.NameFColumn.ColumnName).Value = fukuR.NameF                                         '副索名
        Fields(eiTB.NameEColumn.ColumnName).Value = eiR.NameE                                             '曳索名

        '力学計算書
        Fields(rTB.No1Column.ColumnName).Value = Format(rR.No1, "0")                                           'No
        ' From here on, almost every value comes from the RikakuPrint row rR. Its table rTB
        ' supplies the field names.
        Fields(rTB.L3Column.ColumnName).Value = Format(rR.L3, "0.0")                                           'L3
        ' Math.Abs removes the sign before formatting, so -12.34 and 12.34 both print as "12.3".
        Fields(rTB.ArufaColumn.ColumnName).Value = Format(Math.Abs(rR.Arufa), "0.0")                                       'α                        
        Fields(rTB.BetaColumn.ColumnName).Value = Format(rR.Beta, "0.000")                                      'β
        ' The stored value is multiplied by 1000 before formatting: 0.0456 becomes 45.6 and prints
        ' as "45.6". The same factor is applied to WWSakuS, WWChuS, W2N and D2N below, and to
        ' W1MF, WWSakuF and WWChuF further down.
        Fields(rTB.W1MSColumn.ColumnName).Value = Format(rR.W1MS * 1000, "0.0")                                        'w_1

        '支索
        Fields(rTB.Ws1SColumn.ColumnName).Value = Format(rR.Ws1S, "0.00")                                                'ws_1
        Fields(rTB.L5Column.ColumnName).Value = Format(rR.L5, "0.0")                                                  'L5
        Fields(rTB.L4Column.ColumnName).Value = Format(rR.L4, "0.0")                                                  'L4
        Fields(rTB.Fai0Column.ColumnName).Value = Format(rR.Fai0, "0.00")                                              'φ0

        Fields(rTB.WWSakuSColumn.ColumnName).Value = Format(rR.WWSakuS * 1000, "0.0")                                        'WW吊り深さ最大
        Fields(rTB.WWChuSColumn.ColumnName).Value = Format(rR.WWChuS * 1000, "0.0")                                      'WW中間塔 

        Fields(rTB.PSakuSColumn.ColumnName).Value = Format(rR.PSakuS, "0.00")                                                'P作業塔
        Fields(rTB.P1UNColumn.ColumnName).Value = Format(rR.P1UN, "0.00")                                                'P上吊り
        Fields(rTB.P1HNColumn.ColumnName).Value = Format(rR.P1HN, "0.00")                                                'P上比高
        ' The value is multiplied by 1000 and then kept to two decimals, so 0.00123 becomes 1.23
        ' and prints as "1.23".
        Fields(rTB.W2NColumn.ColumnName).Value = Format(rR.W2N * 1000, "0.00")                                                'W_2
        Fields(rTB.LK1Column.ColumnName).Value = Format(rR.LK1, "0.0")                                                  'LK_1
        Fields(rTB.WP1NColumn.ColumnName).Value = Format(rR.WP1N, "0.00")                                                'WP_1
        Fields(rTB.D2NColumn.ColumnName).Value = Format(rR.D2N * 1000, "0.00")                                                'd_2
        Fields(rTB.PChuSColumn.ColumnName).Value = Format(rR.PChuS, "0.00")                                                'P中間塔
        Fields(rTB.P2UNColumn.ColumnName).Value = Format(rR.P2UN, "0.00")                                                'P下吊り
        Fields(rTB.P2HNColumn.ColumnName).Value = Format(rR.P2HN, "0.00")                                                'P下比高
        Fields(rTB.WP2NColumn.ColumnName).Value = Format(rR.WP2N, "0.00")                                                'WP_2
        '作業時(主索)
        '最深の吊り高低差        
        Fields(rTB.PSakuMSColumn.ColumnName).Value = Format(rR.PSakuMS, "0.00")                                             '吊り側(作業塔)
        ' Precision is fixed per quantity in this block and in the later ones. Z values keep three
        ' decimals, S values keep four, and the others here keep two. The same choice recurs in
        ' the Chu, M-suffixed and F-suffixed blocks.
        Fields(rTB.PChuMSColumn.ColumnName).Value = Format(rR.PChuMS, "0.00")                                             '吊り側(中間塔)   
        Fields(rTB.WSSakuSColumn.ColumnName).Value = Format(rR.WSSakuS, "0.00")                                             'WS(作業塔付近)   
        Fields(rTB.TWSakuSColumn.ColumnName).Value = Format(rR.TWSakuS, "0.00")                                             'T0(作業塔付近)   
        Fields(rTB.NSakuSColumn.ColumnName).Value = Format(rR.NSakuS, "0.00")                                               'N(作業塔付近)    
        Fields(rTB.ZSakuSColumn.ColumnName).Value = Format(rR.ZSakuS, "0.000")                                              'Z(作業塔付近)    
        Fields(rTB.SSakuSColumn.ColumnName).Value = Format(rR.SSakuS, "0.0000")                                             'S(作業塔付近)    
        Fields(rTB.MSakuSColumn.ColumnName).Value = Format(rR.MSakuS, "0.00")                                               'M(作業塔付近)    
        Fields(rTB.Tmax1SColumn.ColumnName).Value = Format(rR.Tmax1S, "0.00")                                               'Tmax(作業塔付近)    
        '空塔時
        Fields(rTB.DeleSColumn.ColumnName).Value = Format(rR.DeleS, "0.00000")                                              'δ
        ' DeleS above and L6 below keep five decimals, while the E-named values keep three. Under
        ' "0.00000", for example, 0.000123 prints as "0.00012".
        Fields(rTB.EeSColumn.ColumnName).Value = Format(rR.EeS, "0.000")                                                'ε
        Fields(rTB.L6Column.ColumnName).Value = Format(rR.L6, "0.00000")                                                '_L
        Fields(rTB.EdColumn.ColumnName).Value = Format(rR.Ed, "0.000")                                                'ε_d
        Fields(rTB.EtColumn.ColumnName).Value = Format(rR.Et, "0.000")                                                'ε_t
        Fields(rTB.E0SColumn.ColumnName).Value = Format(rR.E0S, "0.000")                                               'ε_0
        Fields(rTB.HSSakuColumn.ColumnName).Value = Format(rR.HSSaku, "0.0000")                                             'Hs(作業塔付近)    
        Fields(rTB.HMSakuColumn.ColumnName).Value = Format(rR.HMSaku, "0.00")                                               'HM(作業塔付近)
        Fields(rTB.HSakuTmaxSColumn.ColumnName).Value = Format(rR.HSakuTmaxS, "0.00")                                             'HSaku
        '作業時(副索)
        Fields(rTB.NsakuMColumn.ColumnName).Value = Format(rR.NsakuM, "0.00")                                               'N(作業塔付近)
        ' Unlike the main wire block above, this M-suffixed work-time block has no WS or T0
        ' entries. It uses Q2 and I2 instead, and I2 is rounded to a whole number.
        Fields(rTB.Q2Column.ColumnName).Value = Format(rR.Q2, "0.00")                                               'Q2
        Fields(rTB.I2Column.ColumnName).Value = Format(rR.I2, "0")                                               'I2
        Fields(rTB.ZsakuMColumn.ColumnName).Value = Format(rR.ZsakuM, "0.000")                                               ' 副索 20120123 追加
        Fields(rTB.SSakuMColumn.ColumnName).Value = Format(rR.SSakuM, "0.0000")                                               ' 副索 20120123 追加
        Fields(rTB.MSakuMColumn.ColumnName).Value = Format(rR.MSakuM, "0.00")                                               'M(作業塔付近)
        Fields(rTB.TmaxiSColumn.ColumnName).Value = Format(rR.TmaxiS, "0.00")                                               'Tmaxi　'20111220追加　　     
        '最深の吊り高低差        
        Fields(rTB.DeleMColumn.ColumnName).Value = Format(rR.DeleM, "0.00000")                                              'δ         
        ' This sequence repeats the Dele, E, E0, Hs, HM and HSaku values of the S-suffixed block
        ' above, with the same formats. It has no counterpart to L6, Ed or Et.
        Fields(rTB.EEMColumn.ColumnName).Value = Format(rR.EEM, "0.000")                                                'ε         
        Fields(rTB.E0MColumn.ColumnName).Value = Format(rR.E0M, "0.000")                                               'ε_0       
        Fields(rTB.HSSakuMColumn.ColumnName).Value = Format(rR.HSSakuM, "0.0000")                                             'Hs(作業塔付近)    副索
        Fields(rTB.HMSakuMColumn.ColumnName).Value = Format(rR.HMSakuM, "0.00")                                               'HM(作業塔付近)    副索
        Fields(rTB.HSakuTmaxMColumn.ColumnName).Value = Format(rR.HSakuTmaxM, "0.00")                                             'HSaku
        '最頂起点に対し
        '主索
        Fields(rTB.WSChuSColumn.ColumnName).Value = Format(rR.WSChuS, "0.00")                                               'WS(中間塔付近)       
        ' The Chu-named block repeats the layout of the Saku-named block above, using the same
        ' format string for each matching quantity.
        Fields(rTB.TWChuSColumn.ColumnName).Value = Format(rR.TWChuS, "0.00")                                               'T0(中間塔付近)       
        Fields(rTB.NChuSColumn.ColumnName).Value = Format(rR.NChuS, "0.00")                                               'N(塔付近)        
        Fields(rTB.ZChuSColumn.ColumnName).Value = Format(rR.ZChuS, "0.000")                                              'Z(塔付近)        
        Fields(rTB.SChuSColumn.ColumnName).Value = Format(rR.SChuS, "0.0000")                                             'S(塔付近)        
        Fields(rTB.MChuSColumn.ColumnName).Value = Format(rR.MChuS, "0.00")                                               'M(塔付近)        
        Fields(rTB.TChuSColumn.ColumnName).Value = Format(rR.TChuS, "0.00")                                               'Tmax(塔付近)        
        Fields(rTB.DeleChuSColumn.ColumnName).Value = Format(rR.DeleChuS, "0.00000")                                              'δ        
        Fields(rTB.EEChuSColumn.ColumnName).Value = Format(rR.EEChuS, "0.000")                                                'ε        
        Fields(rTB.E0ChuSColumn.ColumnName).Value = Format(rR.E0ChuS, "0.000")                                               'ε_0      
        Fields(rTB.HSChuSColumn.ColumnName).Value = Format(rR.HSChuS, "0.0000")                                             'Hs(作業塔付近)   
        Fields(rTB.HMChuSColumn.ColumnName).Value = Format(rR.HMChuS, "0.00")                                               'HM(作業塔付近)   
        Fields(rTB.HChuTmaxSColumn.ColumnName).Value = Format(rR.HChuTmaxS, "0.00")                                             'HChuTmax主
        '副索
        Fields(rTB.NChuMSColumn.ColumnName).Value = Format(rR.NChuMS, "0.00")                                               'N(作業塔付近)
        Fields(rTB.ZChuMSColumn.ColumnName).Value = Format(rR.ZChuMS, "0.000")                                              'Z(作業塔付近)             
        Fields(rTB.SChuMSColumn.ColumnName).Value = Format(rR.SChuMS, "0.0000")                                             'S(作業塔付近)             
        Fields(rTB.MChuMSColumn.ColumnName).Value = Format(rR.MChuMS, "0.00")                                               'M(作業塔付近)             
        Fields(rTB.TmaxiSMSColumn.ColumnName).Value = Format(rR.TmaxiSMS, "0.00")                                               'Tmaxi(起点)             
        Fields(rTB.DeleChuMSColumn.ColumnName).Value = Format(rR.DeleChuMS, "0.00000")                                              'δ             
        Fields(rTB.EEChuMSColumn.ColumnName).Value = Format(rR.EEChuMS, "0.000")                                                'ε             
        Fields(rTB.E0ChuMSColumn.ColumnName).Value = Format(rR.E0ChuMS, "0.000")                                               'ε_0           
        Fields(rTB.HSChuMSColumn.ColumnName).Value = Format(rR.HSChuMS, "0.0000")                                             'Hs(作業塔付近)        
        Fields(rTB.HMChuMSColumn.ColumnName).Value = Format(rR.HMChuMS, "0.00")                                             'HMChu
        Fields(rTB.HChuTmaxMSColumn.ColumnName).Value = Format(rR.HChuTmaxMS, "0.00")                                             'HChuTmax

        '各支索張力比(Psumc/Psumg)
        Fields(rTB.PChuSFColumn.ColumnName).Value = Format(rR.PChuSF, "0.00")                                       '中間塔 2012/12/18追加
        Fields(rTB.PChuMFColumn.ColumnName).Value = Format(rR.PChuMF, "0.00")                                       '中間塔 2012/12/18追加
        ' HSChuF, HChuTmaxF and HSChuMF are also assigned again further down, with the same
        ' format. HChuTmaxMF is the only field in this group that is written just once.
        Fields(rTB.HSChuFColumn.ColumnName).Value = Format(rR.HSChuF, "0.0000")                                     'Hs(中間塔付近) 20111227 追加
        Fields(rTB.HChuTmaxFColumn.ColumnName).Value = Format(rR.HChuTmaxF, "0.00")                                 'HChuTmax
        Fields(rTB.HSChuMFColumn.ColumnName).Value = Format(rR.HSChuMF, "0.0000")                                     'Hs(中間塔付近) 20111227 追加
        Fields(rTB.HChuTmaxMFColumn.ColumnName).Value = Format(rR.HChuTmaxMF, "0.00")                                 'HChuTmax

        ''''限界釣合張力法の出力
        ''''最頂起点に対し
        '最頂起点に対し
        Fields(rTB.WSSakColumn.ColumnName).Value = Format(rR.WSSak, "0.00")                                                'WS(塔1付近)
        ' This block writes the O-prefixed values and their M-suffixed counterparts from the same
        ' row. OTanS keeps three decimals, OSita and OPT keep one, IN1 keeps none, and the rest
        ' keep two. OPT uses one decimal while OPTM uses two.
        Fields(rTB.NSakuColumn.ColumnName).Value = Format(rR.NSaku, "0.00")                                              'P作業塔
        Fields(rTB.OTanSColumn.ColumnName).Value = Format(rR.OTanS, "0.000")                                                'OTanS
        Fields(rTB.OSitaColumn.ColumnName).Value = Format(rR.OSita, "0.0")                                                'OSita
        Fields(rTB.OPTColumn.ColumnName).Value = Format(rR.OPT, "0.0")                                                'OPT
        Fields(rTB.OTPColumn.ColumnName).Value = Format(rR.OTP, "0.00")                                              'OTP
        Fields(rTB.OTUColumn.ColumnName).Value = Format(rR.OTU, "0.00")                                                'OTU
        Fields(rTB.OFTColumn.ColumnName).Value = Format(rR.OFT, "0.00")                                                'OFT
        Fields(rTB.OTQColumn.ColumnName).Value = Format(rR.OTQ, "0.00")                                                'OTQ
        Fields(rTB.OHTColumn.ColumnName).Value = Format(rR.OHT, "0.00")                                                'OHT
        Fields(rTB.OTTColumn.ColumnName).Value = Format(rR.OTT, "0.00")                                                'OTT
        ' IN1 is rounded to a whole number, so 3.5 or more prints as "4" and anything less than
        ' 3.5 (but at least 2.5) prints as "3".
        Fields(rTB.IN1Column.ColumnName).Value = Format(rR.IN1, "0")                                                'IN1
        Fields(rTB.OPTMColumn.ColumnName).Value = Format(rR.OPTM, "0.00")                                            'OPTM
        Fields(rTB.OTPMColumn.ColumnName).Value = Format(rR.OTPM, "0.00")                                                'OTPM
        Fields(rTB.OTUMColumn.ColumnName).Value = Format(rR.OTUM, "0.00")                                                'OTUM
        Fields(rTB.OFTMColumn.ColumnName).Value = Format(rR.OFTM, "0.00")                                                'OFTM
        Fields(rTB.OTQMColumn.ColumnName).Value = Format(rR.OTQM, "0.00")                                                'OTQM
        Fields(rTB.OHTMColumn.ColumnName).Value = Format(rR.OHTM, "0.00")                                                'OHTM
        Fields(rTB.OTTMColumn.ColumnName).Value = Format(rR.OTTM, "0.00")                                                'OTTM
        Fields(rTB.PsColumn.ColumnName).Value = Format(rR.Ps, "0.00")                                                '荷重作用時
        '作業時
        '主索径間ごとの荷重法の条件
        '吊り点(作業塔側)
        '主索        
        Fields(rTB.W1MFColumn.ColumnName).Value = Format(rR.W1MF * 1000, "0.0")                                            'W1M   
        ' The F-suffixed block mirrors the S-suffixed fields written earlier. It uses the same
        ' format strings and applies the same 1000 scaling to W1MF, WWSakuF and WWChuF.
        Fields(rTB.Ws1FColumn.ColumnName).Value = Format(rR.Ws1F, "0.00")                                               'ws_1
        Fields(rTB.WWSakuFColumn.ColumnName).Value = Format(rR.WWSakuF * 1000, "0.0")                                            'WW吊り深さ最大
        Fields(rTB.WWChuFColumn.ColumnName).Value = Format(rR.WWChuF * 1000, "0.0")                                        'WW中間塔 
        Fields(rTB.PSakuSFColumn.ColumnName).Value = Format(rR.PSakuSF, "0.00")                                         'P作業塔(主索)
        ' This assignment overrides the PChuSF value set earlier in the ratio block, so this is
        ' the format that reaches the report. The same holds for PChuMF two lines below.
        Fields(rTB.PChuSFColumn.ColumnName).Value = Format(rR.PChuSF, "0.00")                                         '主索中間塔
        Fields(rTB.PSakuMFColumn.ColumnName).Value = Format(rR.PSakuMF, "0.00")                                         'P作業塔(副索)
        Fields(rTB.PChuMFColumn.ColumnName).Value = Format(rR.PChuMF, "0.00")                                         '副索中間塔
        '作業時(主索)
        '最深の吊り高低差
        Fields(rTB.WSSakuFColumn.ColumnName).Value = Format(rR.WSSakuF, "0.00")                                             'WS(作業塔付近)   
        Fields(rTB.TWSakuFColumn.ColumnName).Value = Format(rR.TWSakuF, "0.00")                                             'T0(作業塔付近)   
        Fields(rTB.NSakuFColumn.ColumnName).Value = Format(rR.NSakuF, "0.00")                                               'N(作業塔付近)    
        Fields(rTB.ZSakuFColumn.ColumnName).Value = Format(rR.ZSakuF, "0.000")                                              'Z(作業塔付近)    
        Fields(rTB.SSakuFColumn.ColumnName).Value = Format(rR.SSakuF, "0.0000")                                             'S(作業塔付近)    
        Fields(rTB.MSakuFColumn.ColumnName).Value = Format(rR.MSakuF, "0.00")                                               'M(作業塔付近)    
        Fields(rTB.Tmax1FColumn.ColumnName).Value = Format(rR.Tmax1F, "0.00")                                              'Tmax       
        '空塔時主索
        Fields(rTB.DeleFColumn.ColumnName).Value = Format(rR.DeleF, "0.00000")                                             'δ
        Fields(rTB.EeFColumn.ColumnName).Value = Format(rR.EeF, "0.000")                                                'ε
        Fields(rTB.E0FColumn.ColumnName).Value = Format(rR.E0F, "0.000")                                               'ε_0       
        ' Hs values keep four decimals and HM values keep two, matching the S-suffixed and
        ' M-suffixed blocks above.
        Fields(rTB.HSSakuFColumn.ColumnName).Value = Format(rR.HSSakuF, "0.0000")                                             'Hs(作業塔付近)
        Fields(rTB.HMSakuFColumn.ColumnName).Value = Format(rR.HMSakuF, "0.00")                                               'HM(作業塔付近)
        '作業時(副索)
        '最深の吊り高低差
        Fields(rTB.NsakuMFColumn.ColumnName).Value = Format(rR.NsakuMF, "0.00")                                               'N(作業塔付近)
        Fields(rTB.ZSakuMFColumn.ColumnName).Value = Format(rR.ZSakuMF, "0.000")                                              'Z(作業塔付近)    
        Fields(rTB.SSakuMFColumn.ColumnName).Value = Format(rR.SSakuMF, "0.0000")                                             'S(作業塔付近)    
        Fields(rTB.MSakuMFColumn.ColumnName).Value = Format(rR.MSakuMF, "0.00")                                               'M(作業塔付近)    
        Fields(rTB.TmaxiFColumn.ColumnName).Value = Format(rR.TmaxiF, "0.00")                                               'Tmaxi 20111220追加
        '空塔時副索
        Fields(rTB.DeleMFColumn.ColumnName).Value = Format(rR.DeleMF, "0.00000")                                              'δ         
        ' The F-suffixed secondary wire block has no HSaku entry, unlike its M-suffixed
        ' counterpart earlier in the handler.
        Fields(rTB.EEMFColumn.ColumnName).Value = Format(rR.EEMF, "0.000")                                                'ε         
        Fields(rTB.E0MFColumn.ColumnName).Value = Format(rR.E0MF, "0.000")                                                'ε_0       
        Fields(rTB.HSSakuMFColumn.ColumnName).Value = Format(rR.HSSakuMF, "0.0000")                                             'Hs(作業塔付近)    副索
        Fields(rTB.HMSakuMFColumn.ColumnName).Value = Format(rR.HMSakuMF, "0.00")                                               'HM(作業塔付近)    副索
        '最頂起点に対し
        '主索
        Fields(rTB.WSChuFColumn.ColumnName).Value = Format(rR.WSChuF, "0.00")                                                'WS(中間塔付近)   
        Fields(rTB.TWChuFColumn.ColumnName).Value = Format(rR.TWChuF, "0.00")                                                'T0(中間塔付近)   
        Fields(rTB.NChuFColumn.ColumnName).Value = Format(rR.NChuF, "0.00")                                                'N(中間塔付近)
        Fields(rTB.ZChuFColumn.ColumnName).Value = Format(rR.ZChuF, "0.000")                                                  'Z(中間塔付近)
        Fields(rTB.SChuFColumn.ColumnName).Value = Format(rR.SChuF, "0.0000")                                               'S(中間塔付近)
        Fields(rTB.MChuFColumn.ColumnName).Value = Format(rR.MChuF, "0.00")                                                'M(中間塔付近)
        Fields(rTB.TChuFColumn.ColumnName).Value = Format(rR.TChuF, "0.00")                                                'T(中間塔付近)
        ' DeleChufF is the field that receives this block's Dele value. Like the other Dele
        ' fields, it keeps five decimals.
        Fields(rTB.DeleChufFColumn.ColumnName).Value = Format(rR.DeleChufF, "0.00000")                                              'δ
        Fields(rTB.EEChuFColumn.ColumnName).Value = Format(rR.EEChuF, "0.000")                                                'ε
        Fields(rTB.E0ChuFColumn.ColumnName).Value = Format(rR.E0ChuF, "0.000")                                               'ε_0
        ' HSChuF is written here for the second time, and HChuTmaxF is written again two lines
        ' down. These later writes are the values left in the fields.
        Fields(rTB.HSChuFColumn.ColumnName).Value = Format(rR.HSChuF, "0.0000")                                             'Hs(中間塔付近)
        Fields(rTB.HMChuFColumn.ColumnName).Value = Format(rR.HMChuF, "0.00")                                               'HM(中間塔付近)
        Fields(rTB.HChuTmaxFColumn.ColumnName).Value = Format(rR.HChuTmaxF, "0.00")                                               'HChuTmax
        '副索
        Fields(rTB.NChuMFColumn.ColumnName).Value = Format(rR.NChuMF, "0.00")                                                'N(中間塔付近)
        Fields(rTB.ZChuMFColumn.ColumnName).Value = Format(rR.ZChuMF, "0.000")                                               'Z(中間塔付近)
        Fields(rTB.SChuMFColumn.ColumnName).Value = Format(rR.SChuMF, "0.0000")                                                'S(中間塔付近)
        Fields(rTB.MChuMFColumn.ColumnName).Value = Format(rR.MChuMF, "0.00")                                               'M(中間塔付近)
        Fields(rTB.TmaxiSMFColumn.ColumnName).Value = Format(rR.TmaxiSMF, "0.00")                                               'Tmaxi(起点)             
        Fields(rTB.DeleChuMFColumn.ColumnName).Value = Format(rR.DeleChuMF, "0.00000")                                              'δ             
        Fields(rTB.EEChuMFColumn.ColumnName).Value = Format(rR.EEChuMF, "0.000")                                                'ε             
        Fields(rTB.E0ChuMFColumn.ColumnName).Value = Format(rR.E0ChuMF, "0.000")                                               'ε_0           
        ' HSChuMF is also written for the second time here, replacing the earlier assignment with
        ' an identically formatted value.
        Fields(rTB.HSChuMFColumn.ColumnName).Value = Format(rR.HSChuMF, "0.0000")                                             'Hs(作業塔付近)        
        ' HMChuMF is the last field set. No loop or row advance follows, so every field comes from
        ' the rows taken at position 0 at the top of the handler.
        Fields(rTB.HMChuMFColumn.ColumnName).Value = Format(rR.HMChuMF, "0.00")                                             'HMChu

    End Sub
End Class
