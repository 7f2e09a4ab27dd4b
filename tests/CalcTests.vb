''' <summary>
''' The wire and clearance calculation (RikakuCalcSI, RikakuCalcTALNENIX) and the pole load
''' calculation (ShityuCalcSI, ShityuCalcTALNENIX) on a DataSetJunkan filled as the program fills
''' ComData.MyData, with figures worked out by hand.
''' </summary>
Public Class CalcTests

    ''' <summary>
    ''' A new wire study entered in SI units, as RikakuMain leaves ComData.MyData just before
    ''' calcStart calls the calculations:
    ''' two spans, 200 m level and 100 m rising 10 m; S 0.05; P1 600 kg, Ph1 50; P2 300 kg, Ph2 50;
    ''' ht 10; ℓ' 50; ⊿ℓ 0.1; t 20 ℃; Ah 0.5; v 120 m/min; η 80 %; safety factors 5.0;
    ''' 主索 φ20 A150 w1.5 T 250 kN / 25500 kgf, 復索 φ16 A100 w1.0 T 160 kN / 16300 kgf,
    ''' 曳索 φ12 A55 w0.5 T 80 kN / 8150 kgf, modulus 98.0665 kN/mm² (10000 kgf/mm²);
    ''' one clearance point on span 1 at 100 m, HS1 5, HS2 30.
    ''' </summary>
    Friend Shared Sub NewWireStudy()
        ' 新規データ作成 (RikakuMenu.btnShinki_Click)
        junkan.ComData.MyData = New junkan.DataSetJunkan
        With junkan.ComData.MyData
            ' 径間数 (cmbJyudan → Jyudan.setNewRow), the 縦断 grid, and AR as calcPre derives it:
            ' atan(10 / 100) = 5.71° → 5.7.
            .Jyudan.setNewRow(2)
            .Jyudan(0).L = 200 : .Jyudan(0).Koutei = 0 : .Jyudan(0).AR = 0
            .Jyudan(1).L = 100 : .Jyudan(1).Koutei = 10 : .Jyudan(1).AR = 5.7
            ' 離隔径間数 (cmbRikaku → Rikaku.setNewRow) and the 離隔 grid.
            .Rikaku.setNewRow(1)
            .Rikaku(0).No = 1 : .Rikaku(0).LS = 100 : .Rikaku(0).HS1 = 5 : .Rikaku(0).HS2 = 30
            ' The text boxes are bound to the SI row; inptPre copies it over the TALNENIX row.
            With .RikakuInput(0)
                .Name = "試験索道" : .NO = 2 : .KEI1 = 1
                .S2 = 0.05 : .P1U = 600 : .P1H = 50 : .P2U = 300 : .P2H = 50 : .HT = 10
                .L2 = 50 : .DL1 = 0.1 : .C1 = 20 : .AH = 0.5 : .V = 120 : .ETA = 80
                .SyuSF = 5 : .FukuSF = 5 : .EiSF = 5
            End With
            .RikakuInput(1).ItemArray = .RikakuInput(0).ItemArray
            ' The rope combos fill both rows (wireCombIndexChanged) with the breaking load of each
            ' unit; the modulus typed in SI is converted into the TALNENIX row by inptPre.
            For i As Integer = 0 To 1
                .WireSyu(i).Ds = 20 : .WireSyu(i)._As = 150 : .WireSyu(i).Ws = 1.5
                .WireFuku(i).Df = 16 : .WireFuku(i).Af = 100 : .WireFuku(i).Wf = 1.0
                .WireEi(i).De = 12 : .WireEi(i).Ae = 55 : .WireEi(i).We = 0.5
                .WireSyu(i).NameS = "主索ロープ" : .WireFuku(i).NameF = "復索ロープ" : .WireEi(i).NameE = "曳索ロープ"
            Next
            .WireSyu(0).Ts = 250 : .WireSyu(1).Ts = 25500
            .WireFuku(0).Tf = 160 : .WireFuku(1).Tf = 16300
            .WireEi(0).Te = 80 : .WireEi(1).Te = 8150
            .WireSyu(0).Es = 98.0665 : .WireSyu(1).Es = 10000
            .WireFuku(0).Ef = 98.0665 : .WireFuku(1).Ef = 10000
            .WireEi(0).Ee = 98.0665 : .WireEi(1).Ee = 10000
        End With
    End Sub

    ''' <summary>
    ''' Runs the calculation in calcStart's order, SI first, then TALNENIX for the TALNENIX row, and
    ''' gives the result kind of the last one run.
    ''' </summary>
    Friend Shared Function Calculate(ByVal unit As Integer) As String
        Dim ret As Object = junkan.RikakuCalcSI.StartCalcSI()
        If unit = junkan.Module1.TALNENIX Then ret = junkan.RikakuCalcTALNENIX.StartCalcTALNENIX()
        Return ret.ToString
    End Function

    Private Shared Sub Near(ByVal expected As Double, ByVal actual As Double)
        Assert.Equal(expected, actual, Math.Abs(expected) * 0.0002)
    End Sub

    ' Hand calculation, SI (kN, m). The longest span is span 1, level: L3 = 200, α = 0.
    '  L5 = 200·(1 + 8/3·0.05²) = 201.333, φ0 = √1.04/0.4 = 2.5495, Z2 = 3/(8·0.05²) = 150,
    '  εd = √((1 + 150·0.1/200)/(1 − 0.0005)) = 1.03708, εt = 1 + 75·20·11e-6 = 1.0165,
    '  q = 50/200 = 0.25 → i = 4 carriers. g = 0.00980665.
    '  主索: w = 1.5g = 0.014710, Tmax0 = φ0·w·L5 = 7.5506.
    '   With wind w' = √(w² + (0.199·0.020)²) = 0.015239, W = w'·L5 = 3.0681, Tw = φ0·W = 7.8221.
    '   P = √((600g + 50g + 0.5g·100.667)² + (0.166·60g + 0.216·0.5 + 0.199·0.012·100.667)²)
    '     = √(6.8679² + 0.44607²) = 6.8824, N = P/W = 2.2432, Z = (1 + N)/√(1 + 3N + 3N²) = 0.67883,
    '   M = √(1 + (0.2Z)²)/(0.4Z) = 3.7166, T = (W + P)·M = 36.982,
    '   δ = (T − Tw)/(150·98.0665) = 0.0019823, εe = (1 + √(1 + 151δ))/2 = 1.06994, ε0 = εd·εe·εt = 1.12792,
    '   M at S = 0.05·Z·ε0: 3.30316 → Tmax1 = (W + P)·3.30316 = 32.868, SF2 = 250/32.868 = 7.6062.
    '   Reversal: Pm = √((3.6775)² + (0.048837 + 0.108 + 0.1194)²) = 3.6879, Nm = 1.2020,
    '   Zm = (1 + 4Nm)/√(1 + Nm(12 − 60·0.25²) + Nm²(48 − 120·0.25)) = 0.95582, Mm = 2.66290,
    '   Ti = (W + 4Pm)·Mm = 47.452, εm = 1.09304, ε0m = 1.15228, M → 2.32430,
    '   Tmaxi = (W + 4Pm)·2.32430 = 41.418, SF3 = 250/41.418 = 6.0360.
    '  復索 (no P1U, no Wp term): w = 0.0098067, Tmax0 = 5.0338, W = 2.0759,
    '   P = √(0.98393² + 0.34839²) = 1.0438 → Tmax1 = 8.8959, SF2 = 160/8.8959 = 17.986;
    '   Pm = √(0.73550² + 0.22740²) = 0.76985 → Tmaxi = 12.479, SF3 = 12.822.
    '  曳索: θ = atan(4·0.05·(1 + N)) = 32.969°, OPT = 600g + 50g + 0.5g·L5/2 = 6.8679,
    '   Tt = OPT·sin θ + 0.05·OPT + 0.5g·200²/(8·1.2·0.05·200) + 0.5g·10
    '      = 3.7374 + 0.3434 + 2.0431 + 0.0490 = 6.1729, SF2e = 80/6.1729 = 12.960.
    '   Reversal, per span q0 = 50/200 → 4 carriers (sin 0°), 50/100.497 = 0.4975 → 2 carriers (sin 5.7°):
    '   OPTM = 300g + 50g + 0.5g·50 = 3.6775, Ttm = 2·3.6775·sin5.7° + 0.05·6·3.6775 + 2.0431 + 0.0490
    '      = 0.7305 + 1.1032 + 2.0431 + 0.0490 = 3.9258, SF3e = 80/3.9258 = 20.378.
    '  Clearance at K = 100/200 = 0.5 (M = 1): sag = ε0·(1 + 2N)/√(1 + 3(N + N²))·200·0.05
    '   = 1.12792·1.14836·10 = 12.953, C1 = 30 + 0 − 5 − 12.953 = 12.047.
    '  Ps = (Tt − 2.0431)·120/(60·0.80) = 10.325 kW.
    '  Elasticity term δ = (Tmax1 − Tmax0)/(As·10000 kgf/mm² in kN/mm²) = 25.317/(150·98.0665) = 0.0017211.
    '  Mid-pass (loads ×1.12 on P1U, ×1.02 on the rest, rope weight ×1.02): PChu = 7.6068,
    '   PChuM = 4.0547 → HChuTmaxS = 35.549, HChuTmaxMS = 44.665.
    <Fact>
    Public Sub WireCalcSI_PassingDesign_GivesTheHandCheckedTensionsFactorsClearanceAndPower()
        NewWireStudy()

        Assert.Equal("OK", Calculate(junkan.Module1.SI))

        With junkan.ComData.MyData
            Near(7.5506, .WireKekaSyu(0).Tmax0_s)
            Near(32.868, .WireKekaSyu(0).Tmax1_s)
            Near(41.418, .WireKekaSyu(0).Tmaxi_s)
            Near(7.6062, .WireKekaSyu(0).SF2s)
            Near(6.036, .WireKekaSyu(0).SF3s)
            Near(8.8959, .WireKekaFuku(0).Tmax1_f)
            Near(12.479, .WireKekaFuku(0).Tmaxi_f)
            Near(17.986, .WireKekaFuku(0).SF2f)
            Near(12.822, .WireKekaFuku(0).SF3f)
            Near(6.1729, .WireKekaEi(0).Tmax1_e)
            Near(3.9258, .WireKekaEi(0).Tmaxi_e)
            Near(12.96, .WireKekaEi(0).SF2e)
            Near(20.378, .WireKekaEi(0).SF3e)
            Near(12.047, .RikakuKeka(0).C1)
            Near(10.325, .RikakuPrint(0).Ps)
            Near(0.0017211, .RikakuPrint(0).Dele)
            Near(35.549, .RikakuPrint(0).HChuTmaxS)
            Near(44.665, .RikakuPrint(0).HChuTmaxMS)
        End With
    End Sub

    ' Hand calculation, TALNENIX (kgf, m), the same study: L5, φ0, Z2, εd, εt and i as in SI.
    '  主索: w = 1.5, Tmax0 = φ0·1.5·201.333 = 769.95; w' = √(1.5² + (20.3·0.020)²) = 1.55397, W = 312.867.
    '   P = √((600 + 50 + 0.5·100.667)² + (16.9·0.6 + 22·0.5 + 20.3·0.012·100.667)²) = √(700.333² + 45.662²)
    '     = 701.82, N = 2.24319 → T = 3771.15, δ = (T − 797.66)/(150·10000) = 0.0019823, ε0 = 1.12792,
    '   Tmax1 = 3351.7, SF2 = 25500/3351.7 = 7.6082.
    '   Pm = √(375² + (5.07 + 11 + 12.18)²) = 376.063, Nm = 1.20199 → Ti = 4838.8, ε0m = 1.15228,
    '   Tmaxi = 4223.5, SF3 = 25500/4223.5 = 6.0376.
    '  復索: P = √(100.333² + 35.522²) = 106.436 → Tmax1 = 907.14, SF2 = 16300/907.14 = 17.969;
    '   Pm = √(75² + 23.18²) = 78.500 → Tmaxi = 1272.5, SF3 = 12.809.
    '  曳索: θ = 32.969°, OPT = 700.333, Tt = 381.111 + 35.017 + 0.5·200²/(8·12) + 0.5·10
    '   = 381.111 + 35.017 + 208.333 + 5 = 629.46, SF2e = 8150/629.46 = 12.948;
    '   OPTM = 375, Ttm = 2·375·sin5.7° + 0.05·6·375 + 208.333 + 5 = 74.490 + 112.5 + 213.333 = 400.32,
    '   SF3e = 8150/400.32 = 20.359.
    '  Clearance: C1 = 25 − 1.12792·1.14836·10 = 12.047.
    '  Ps = (629.46 − 208.333)·120/(75·60·0.80) = 14.038 PS.
    '  δ = (3351.7 − 769.95)/(150·10000) = 0.0017212, as in SI.
    '  Mid-pass: HChuTmaxS = 3625.0, HChuTmaxMS = 4554.6.
    <Fact>
    Public Sub WireCalcTALNENIX_PassingDesign_GivesTheHandCheckedTensionsFactorsClearanceAndPower()
        NewWireStudy()

        Assert.Equal("OK", Calculate(junkan.Module1.TALNENIX))

        With junkan.ComData.MyData
            Near(769.95, .WireKekaSyu(1).Tmax0_s)
            Near(3351.7, .WireKekaSyu(1).Tmax1_s)
            Near(4223.5, .WireKekaSyu(1).Tmaxi_s)
            Near(7.6082, .WireKekaSyu(1).SF2s)
            Near(6.0376, .WireKekaSyu(1).SF3s)
            Near(907.14, .WireKekaFuku(1).Tmax1_f)
            Near(1272.5, .WireKekaFuku(1).Tmaxi_f)
            Near(17.969, .WireKekaFuku(1).SF2f)
            Near(12.809, .WireKekaFuku(1).SF3f)
            Near(629.46, .WireKekaEi(1).Tmax1_e)
            Near(400.32, .WireKekaEi(1).Tmaxi_e)
            Near(12.948, .WireKekaEi(1).SF2e)
            Near(20.359, .WireKekaEi(1).SF3e)
            Near(12.047, .RikakuKeka(0).C1)
            Near(14.038, .RikakuPrint(1).Ps)
            Near(0.0017212, .RikakuPrint(1).Dele)
            Near(3625.0, .RikakuPrint(1).HChuTmaxS)
            Near(4554.6, .RikakuPrint(1).HChuTmaxMS)
        End With
    End Sub

    ' A weaker 復索 (60 kN / 6100 kgf): SF2 = 60/8.8959 = 6.74 passes, SF3 = 60/12.479 = 4.808
    ' (6100/1272.5 = 4.794) is below 5.0. The 復索 is checked first, so the 主索 is never worked out.
    <Theory>
    <InlineData(0, 4.808)>
    <InlineData(1, 4.7937)>
    Public Sub WireCalc_WeakAuxiliaryRope_IsFukuNotOkAndStopsBeforeTheMainRope(ByVal unit As Integer, ByVal sf3 As Double)
        NewWireStudy()
        junkan.ComData.MyData.WireFuku(0).Tf = 60 : junkan.ComData.MyData.WireFuku(1).Tf = 6100

        Assert.Equal("FUKU_NOT_OK", Calculate(unit))

        Near(sf3, junkan.ComData.MyData.WireKekaFuku(unit).SF3f)
        Assert.True(junkan.ComData.MyData.WireKekaSyu(unit).IsTmax1_sNull)
    End Sub

    ' A weaker 主索 (190 kN / 19400 kgf): SF2 = 190/32.868 = 5.78 passes, SF3 = 190/41.418 = 4.5874
    ' (19400/4223.5 = 4.5933) is below 5.0; the 曳索 is not worked out.
    <Theory>
    <InlineData(0, 4.5874)>
    <InlineData(1, 4.5933)>
    Public Sub WireCalc_WeakMainRope_IsSyuNotOkAndStopsBeforeTheHaulRope(ByVal unit As Integer, ByVal sf3 As Double)
        NewWireStudy()
        junkan.ComData.MyData.WireSyu(0).Ts = 190 : junkan.ComData.MyData.WireSyu(1).Ts = 19400

        Assert.Equal("SYU_NOT_OK", Calculate(unit))

        Near(sf3, junkan.ComData.MyData.WireKekaSyu(unit).SF3s)
        Assert.True(junkan.ComData.MyData.WireKekaEi(unit).IsTmax1_eNull)
    End Sub

    ' A weaker 曳索 (30 kN / 3060 kgf): SF2e = 30/6.1729 = 4.8599 (3060/629.46 = 4.8613) is below
    ' 5.0; the clearance is not worked out.
    <Theory>
    <InlineData(0, 4.8599)>
    <InlineData(1, 4.8613)>
    Public Sub WireCalc_WeakHaulRope_IsEiNotOkAndStopsBeforeTheClearance(ByVal unit As Integer, ByVal sf2 As Double)
        NewWireStudy()
        junkan.ComData.MyData.WireEi(0).Te = 30 : junkan.ComData.MyData.WireEi(1).Te = 3060

        Assert.Equal("EI_NOT_OK", Calculate(unit))

        Near(sf2, junkan.ComData.MyData.WireKekaEi(unit).SF2e)
        Assert.True(junkan.ComData.MyData.RikakuKeka(0).IsC1Null)
    End Sub

    ' An obstacle 25 m high under the same point: C1 = 30 − 25 − 12.953 = −7.953 < 0; the drive
    ' power is not worked out.
    <Theory>
    <InlineData(0)>
    <InlineData(1)>
    Public Sub WireCalc_ObstacleTooHigh_IsRikakuNotOkWithTheNegativeClearance(ByVal unit As Integer)
        NewWireStudy()
        junkan.ComData.MyData.Rikaku(0).HS1 = 25

        Assert.Equal("RIKAKU_NOT_OK", Calculate(unit))

        Near(-7.9526, junkan.ComData.MyData.RikakuKeka(0).C1)
        Assert.True(junkan.ComData.MyData.RikakuPrint(unit).IsPsNull)
    End Sub

    ''' <summary>
    ''' The figures a saved study brings to the pole calculation (ShityuSansyo merges the .jsk into
    ''' ComData.MyData): S 0.05, ℓ' 50, L3 200, L5 202, α 0.1 rad, i 4; mid-pass loads and sag ratios
    ''' PChuS 7.6 / 775 with 0.038, PChuMS 4.0 / 410 with 0.055, PChuSF 1.06 / 108 with 0.045,
    ''' PChuMF 0.78 / 80 with 0.053; Tmax0 主索 7.55 / 770, 復索 5.03 / 513; 曳索 Tmax1 6.17 / 629,
    ''' Tmaxi 3.93 / 400; the ropes of the wire study (TALNENIX modulus 10000 kgf/mm² as saved).
    ''' The mid-pass tensions are 45 / 4590 and 35 / 3570 (主索), 12 / 1220 and 9 / 920 (復索),
    ''' the larger pair going to the single-load (S) figures when singleLoad is True, else to the
    ''' multi-load (M) figures.
    ''' </summary>
    Friend Shared Sub SavedStudy(ByVal singleLoad As Boolean)
        NewWireStudy()
        With junkan.ComData.MyData
            For i As Integer = 0 To 1
                Dim cgs As Boolean = (i = junkan.Module1.TALNENIX)
                With .RikakuPrint(i)
                    .L3 = 200 : .L5 = 202 : .Arufa1 = 0.1 : .I2 = 4
                    .PChuS = If(cgs, 775, 7.6) : .HSChuS = 0.038
                    .PChuMS = If(cgs, 410, 4.0) : .HSChuMS = 0.055
                    .PChuSF = If(cgs, 108, 1.06) : .HSChuF = 0.045
                    .PChuMF = If(cgs, 80, 0.78) : .HSChuMF = 0.053
                    Dim hi As Double = If(cgs, 4590, 45), lo As Double = If(cgs, 3570, 35)
                    Dim hiF As Double = If(cgs, 1220, 12), loF As Double = If(cgs, 920, 9)
                    .HChuTmaxS = If(singleLoad, hi, lo) : .HChuTmaxMS = If(singleLoad, lo, hi)
                    .HChuTmaxF = If(singleLoad, hiF, loF) : .HChuTmaxMF = If(singleLoad, loF, hiF)
                End With
                .WireKekaSyu(i).Tmax0_s = If(cgs, 770, 7.55)
                .WireKekaFuku(i).Tmax0_f = If(cgs, 513, 5.03)
                .WireKekaEi(i).Tmax1_e = If(cgs, 629, 6.17)
                .WireKekaEi(i).Tmaxi_e = If(cgs, 400, 3.93)
            Next
        End With
    End Sub

    ''' <summary>計算 in ShityuMain (StartCalc): SI, then TALNENIX, on the pole inputs of ShityuInput row 0.</summary>
    Friend Shared Sub CalculatePole(ByVal type As Integer, ByVal angle As Double, ByVal s1 As Double, ByVal s2 As Double, _
                                     ByVal h1 As Double, ByVal h2 As Double)
        With junkan.ComData.MyData.ShityuInput(0)
            .SNO = 3 : .SS = type : .SSITA = angle : .SSW = s1 : .SSO = s2 : .SHW = h1 : .SHO = h2
        End With
        junkan.ShityuCalcSI.StartShityuCalcSI()
        junkan.ShityuCalcTALNENIX.StartShityuCalcTALNENIX()
    End Sub

    ' 両端柱, θ 20°, spans 60 / 100 m, heights +6 / −4 m; HChuTmaxS > HChuTmaxMS: single-load case.
    ' SI (kN): w = 1.5g = 0.014710, Ws = 202w = 2.9714, H = (2.9714 + 7.6)/(8·0.038) = 34.774;
    '  復索 w = 0.0098067, H = (1.9809 + 1.06)/(8·0.045) = 8.4471.
    '  Vs1 = 7.6/2 + 160w/2 + (6/60 − 4/100)·34.774 = 3.8 + 1.1768 + 2.0865 = 7.0633,
    '  φ1 = atan(60w/(2H) + 0.1) = 6.4296°, φ2 = atan((7.6 + 100w)/(2H) − 0.04) = 5.1670°,
    '  Vs = 7.0633 + 6.17(sin φ1 + sin φ2) = 7.0633 + 1.2466 = 8.3099;
    '  Vf1 = 0.53 + 0.78453 + 0.06·8.4471 = 1.8214, φ 7.6788° / 4.6190° → Vf = 1.8214 + 1.3213 = 3.1427.
    '  Gust: k = √(1 + (0.2 + tan0.1)²) = 1.04413; wB = √(w² + (2.35·0.020)²) = 0.049248,
    '  TB = wB·200/(0.4·cos0.1)·k = 25.840, δ = (25.840 − 7.55)/(150·98.0665) = 0.0012434,
    '  Z2 = 3/(8·0.05²·cos⁴0.1) = 153.04, εB = (1 + √(1 + 154.04δ))/2 = 1.04578, HB = TB/(k·εB) = 23.664;
    '  復索 HBF = 18.473; 曳索 (no ε) HBE = √(0.0049033² + (2.35·0.012)²)·200/(0.4·cos0.1) = 14.383.
    '  Vsb = 160·(w + 0.0049033)/2 + 0.06·(23.664 + 14.383) = 1.5691 + 2.2828 = 3.8519; Vfb = 3.1482.
    '  Hys = 45·|cos5.1670° − cos(atan 0.1)| = 0.040466, Hyf = 12·|cos4.6190° − cos5.7106°| = 0.020581.
    '  Hx = 2·(34.774 + 8.4471 + 2·6.17)·sin10° + 80·0.199·0.060 = 19.296 + 0.9552 = 20.251.
    '  0.35 + 56/160 = 0.70 lies outside 0.39–0.63, so the factor is 1:
    '  Hxb = 2·(23.664 + 18.473 + 2·14.383)·sin10° + 80·2.35·0.060 = 24.624 + 11.28 = 35.905.
    ' TALNENIX (kgf): H = (303 + 775)/0.304 = 3546.05, 復索 (202 + 108)/0.36 = 861.11;
    '  Vs1 = 387.5 + 120 + 212.763 = 720.263, φ 6.4295° / 5.1670° → Vs = 720.263 + 127.084 = 847.35;
    '  Vf1 = 54 + 80 + 51.667 = 185.667 → Vf = 320.36; wB = √(1.5² + 4.8²) = 5.0289, HB = 2416.25,
    '  HBF = 1886.20, HBE = 1468.88 → Vsb = 160 + 0.06·3885.13 = 393.11, Vfb = 321.30;
    '  Hys = 4590·0.00089922 = 4.1274, Hyf = 2.0941;
    '  Hx = 2·(3546.05 + 861.11 + 2·629)·sin10° + 80·20.3·0.060 = 1967.49 + 97.44 = 2064.9;
    '  Hxb = 2·(2416.25 + 1886.20 + 2·1468.88)·sin10° + 80·240·0.060 = 2514.50 + 1152 = 3666.5.
    <Fact>
    Public Sub PoleCalc_EndPoleSingleLoadCase_GivesTheHandCheckedLoadsInBothUnits()
        SavedStudy(singleLoad:=True)

        CalculatePole(0, 20, 60, 100, 6, -4)

        With junkan.ComData.MyData.ShityuPrint(0)
            Near(8.3099, .SVS) : Near(3.1427, .SVF) : Near(3.8519, .SVSB) : Near(3.1482, .SVFB)
            Near(0.040466, .SHYSE) : Near(0.020581, .SHYFE) : Near(20.251, .SHX) : Near(35.905, .SHXB)
        End With
        With junkan.ComData.MyData.ShityuPrint(1)
            Near(847.35, .SVS) : Near(320.36, .SVF) : Near(393.11, .SVSB) : Near(321.3, .SVFB)
            Near(4.1274, .SHYSE) : Near(2.0941, .SHYFE) : Near(2064.9, .SHX) : Near(3666.5, .SHXB)
        End With
    End Sub

    ' 中間柱, θ 30°, spans 150 / 80 m, heights +10 / +5 m; HChuTmaxS < HChuTmaxMS: multi-load case.
    ' Carriers per side: q1 = 50/√(150² + 10²) = 0.3326 → 3, q2 = 50/√(80² + 5²) = 0.6238 → 2.
    ' SI (kN): H = (2.9714 + 4·4.0)/(8·0.055) = 43.117, 復索 (1.9809 + 4·0.78)/(8·0.053) = 12.031.
    '  Vs1 = 4.0·(3 + 2)/2 + 230w/2 + (10/150 + 5/80)·43.117 = 10 + 1.6916 + 5.5693 = 17.261,
    '  φ1 = atan((3·4.0 + 150w)/(2H) + 10/150) = 13.0295°, φ2 = atan((2·4.0 + 80w)/(2H) + 5/80) = 9.5878°,
    '  Vs = 17.261 + 3.93(sin φ1 + sin φ2) = 17.261 + 1.5406 = 18.802;
    '  Vf1 = 1.95 + 1.1278 + 0.12917·12.031 = 4.6317, φ 12.6834° / 9.0870° → Vf = 4.6317 + 1.4836 = 6.1153.
    '  Gust as in the single-load case: Vsb = 230·(w + 0.0049033)/2 + 0.12917·38.048 = 7.1700, Vfb = 5.9355.
    '  Hys = 0.2·17.261 + 3.93·|cos φ1 − cos φ2| = 3.4522 + 0.0463 = 3.4985, Hyf = 0.97292.
    '  Hx = 2·(43.117 + 12.031 + 2·3.93)·sin15° + 115·0.199·0.060 = 32.615 + 1.3731 = 33.988.
    '  0.35 + 56/230 = 0.59348 is within 0.39–0.63:
    '  Hxb = 2·70.904·sin15° + 115·2.35·0.59348·0.060 = 36.702 + 9.6233 = 46.326.
    ' TALNENIX (kgf): H = (303 + 1640)/0.44 = 4415.91, 復索 (202 + 320)/0.424 = 1231.13;
    '  Vs1 = 1025 + 172.5 + 570.39 = 1767.89 → Vs = 1767.89 + 156.81 = 1924.7; Vf1 = 474.02 → Vf = 625.03;
    '  Vsb = 731.83, Vfb = 605.86; Hys = 353.578 + 4.710 = 358.29, Hyf = 99.543;
    '  Hx = 2·(4415.91 + 1231.13 + 800)·sin15° + 115·20.3·0.060 = 3337.23 + 140.07 = 3477.3;
    '  Hxb = 2·7240.21·sin15° + 115·240·0.59348·0.060 = 3747.81 + 982.8 = 4730.6.
    <Fact>
    Public Sub PoleCalc_MiddlePoleMultiLoadCase_GivesTheHandCheckedLoadsInBothUnits()
        SavedStudy(singleLoad:=False)

        CalculatePole(1, 30, 150, 80, 10, 5)

        With junkan.ComData.MyData.ShityuPrint(0)
            Near(18.802, .SVS) : Near(6.1153, .SVF) : Near(7.17, .SVSB) : Near(5.9355, .SVFB)
            Near(3.4985, .SHYSC) : Near(0.97292, .SHYFC) : Near(33.988, .SHX) : Near(46.326, .SHXB)
        End With
        With junkan.ComData.MyData.ShityuPrint(1)
            Near(1924.7, .SVS) : Near(625.03, .SVF) : Near(731.83, .SVSB) : Near(605.86, .SVFB)
            Near(358.29, .SHYSC) : Near(99.543, .SHYFC) : Near(3477.3, .SHX) : Near(4730.6, .SHXB)
        End With
    End Sub

End Class
