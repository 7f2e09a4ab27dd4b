' Checks a circulating ropeway's ropes for tension and safety factor, and the clearance below the
' rope, one step at a time. StartCalcTALNENIX runs WireCalc for the sub rope and then the main
' rope, EisakuCalc for the carrier rope and RikakuKentoCalc for the clearance points. It then
' computes a power value and calls WireChuCalc. Every step reads and writes row 1 of the shared
' ComData.MyData tables: RikakuInput holds the inputs, RikakuPrint collects each intermediate
' value, and the WireKeka tables receive the tensions and factors. Later steps read values that
' the main-rope pass of WireCalc writes, such as Arufa1, L5, Fai0, PSakuS and E0S, so the call
' order must be kept.
Imports System.Math

Module RikakuCalcTALNENIX
    ''' <summary>
    ''' CGS計算を開始する
    ''' </summary>
    Public Function StartCalcTALNENIX() As eWIRERESULT

        'ケーブル計算（復線）
        StartCalcTALNENIX = WireCalc(2)
        ' Each step runs only when the one before it returned OK, so the first non-OK result is
        ' what StartCalcTALNENIX returns, and the later steps are not run and write nothing.
        If StartCalcTALNENIX = eWIRERESULT.OK Then
            'ケーブル計算（主線）
            StartCalcTALNENIX = WireCalc(1)
            If StartCalcTALNENIX = eWIRERESULT.OK Then
                'ケーブル計算（搬器）
                StartCalcTALNENIX = EisakuCalc()
                If StartCalcTALNENIX = eWIRERESULT.OK Then
                    'ケーブル計算（力角）
                    StartCalcTALNENIX = RikakuKentoCalc()
                    If StartCalcTALNENIX = eWIRERESULT.OK Then
                        ' Ps takes the larger of the static tension OTT and the reverse tension
                        ' OTTM, subtracts OTQM and scales the result by V over 75*60*ETA/100.
                        ' Example: OTT 30, OTTM 40, OTQM 10, V 120 and ETA 80 give
                        ' (40-10)*120/3600 = 1.
                        With ComData.MyData.RikakuPrint.Item(1)
                            ' When OTT equals OTTM the Else branch runs, and it gives the same
                            ' value.
                            If .OTT > .OTTM Then
                                .Ps = (.OTT - .OTQM) * ComData.MyData.RikakuInput(1).V _
                                       / (75 * 60 * (ComData.MyData.RikakuInput(1).ETA / 100))
                            Else
                                .Ps = (.OTTM - .OTQM) * ComData.MyData.RikakuInput(1).V _
                                       / (75 * 60 * (ComData.MyData.RikakuInput(1).ETA / 100))
                            End If
                        End With
                        'ケーブル計算（中間点通過時）
                        WireChuCalc()
                    End If
                End If
            End If
        End If

    End Function

    '第６－２－４表　ケーブル計算書（最大離隔時）
    Private Function WireCalc(ByVal sak As Integer) As eWIRERESULT
        ' Both rows are index 1 of their tables and are shared with every other step; all results
        ' of this pass are written back into prt or into the WireKeka rows.
        Dim inp As DataSetJunkan.RikakuInputRow = _
            ComData.MyData.RikakuInput(1)
        Dim prt As DataSetJunkan.RikakuPrintRow = _
            ComData.MyData.RikakuPrint.Item(1)
        Dim msg As String
        ' fSF2 and fSF3 are set only for the sub rope.
        Dim fSF2 As Double, fSF3 As Double
        Dim D0 As Double, tmp As Double, tmp2 As Double, WM As Double
        Dim Df As Double, Af As Double, Tf As Double, Wf As Double, Ef As Double
        '引数によって使用するケーブル仕様を変える
        If sak = 1 Then
            '主ロープ
            Df = ComData.MyData.WireSyu(1).Ds
            ' Any sak other than 1 takes the sub-rope branch here and in every later sak test, but
            ' the closing checks test sak = 2 explicitly, so any other value would return OK
            ' without a check.
            Af = ComData.MyData.WireSyu(1)._As
            Tf = ComData.MyData.WireSyu(1).Ts
            Wf = ComData.MyData.WireSyu(1).Ws
            Ef = ComData.MyData.WireSyu(1).Es
        Else
            '副ロープ
            Df = ComData.MyData.WireFuku(1).Df
            Af = ComData.MyData.WireFuku(1).Af
            Tf = ComData.MyData.WireFuku(1).Tf
            Wf = ComData.MyData.WireFuku(1).Wf
            Ef = ComData.MyData.WireFuku(1).Ef
        End If
        ' The carrier-rope spec is read for both ropes; De becomes the D2N term and We becomes the
        ' running weight W2N.
        Dim De As Double = ComData.MyData.WireEi(1).De
        Dim Ae As Double = ComData.MyData.WireEi(1).Ae
        Dim Te As Double = ComData.MyData.WireEi(1).Te
        Dim We As Double = ComData.MyData.WireEi(1).We

        ' WM is the rope's weight per metre and D0 is its Tf value, which is later divided by the
        ' computed tensions to give the safety factors.
        WM = Wf : D0 = Tf
        '斜距離L1
        prt.Arufa1 = Math.Abs(prt.Arufa * Math.PI / 180)
        '補正径間L4
        prt.L4 = prt.L3 / Math.Cos(prt.Arufa1)
        'β
        prt.Beta = 1 + 8 / 3 * (inp.S2 ^ 2) * (Math.Cos(prt.Arufa1) ^ 4)
        '必要径間
        prt.L5 = prt.Beta * prt.L4
        '１ｍ当たり重量W1M
        If sak = 1 Then
            ' Ws1S is the rope weight over the required span L5 = Beta * L3 / cos(Arufa1), where
            ' Arufa1 is |Arufa| in radians. Example: L3 300, Arufa 0 and S2 0.05 give Beta 1.00667
            ' and L5 302; with Wf 2 the weight is 604.
            prt.W1MS = WM '片固定　主ロープ
            prt.Ws1S = prt.W1MS * prt.L5
        Else
            prt.W1MF = WM '片固定　副ロープ
            prt.Ws1F = prt.W1MF * prt.L5
        End If
        'φ0
        prt.Fai0 = Math.Sqrt(1 + (4 * inp.S2 + Math.Tan(prt.Arufa1)) ^ 2) / 8 / inp.S2
        'Tws
        If sak = 1 Then
            ' Fai0 turns the bare rope weight into the unloaded tension kept in tmp. Continuing
            ' the example, Fai0 = sqrt(1 + 0.2^2) / 8 / 0.05 ≈ 2.55, so tmp ≈ 1540; tmp is stored
            ' as Tmax0 below and then reused for the main-rope factor.
            tmp = prt.Fai0 * prt.Ws1S '主ロープ
        Else
            tmp = prt.Fai0 * prt.Ws1F '副ロープ
        End If
        '＊＊＊＊＊＊＊　搬　器　静　止　時　＊＊＊＊＊＊＊
        If sak = 1 Then
            '１ｍ当たり風重量
            prt.WWSakuS = ((prt.W1MS ^ 2) + (20.3 * Df * 0.001) ^ 2) ^ 0.5 '主ロープ
            '静止
            prt.WWChuS = ((1.02 * prt.W1MS) ^ 2 + (20.3 * Df * 0.001) ^ 2) ^ 0.5
        Else
            ' Each wind weight is the square root of the sum of the squares of the rope weight and
            ' the 20.3 * Df * 0.001 term; the Chu value first multiplies the weight by 1.02 and is
            ' used by WireChuCalc.
            prt.WWSakuF = ((prt.W1MF) ^ 2 + (20.3 * Df * 0.001) ^ 2) ^ 0.5 '副ロープ
            '静止
            prt.WWChuF = ((1.02 * prt.W1MF) ^ 2 + (20.3 * Df * 0.001) ^ 2) ^ 0.5
        End If
        'P1UN
        prt.P1UN = inp.P1U
        'P1HN
        prt.P1HN = inp.P1H
        '搬器走行重量W2N
        '静止
        prt.W2N = We
        'LK1
        prt.LK1 = prt.L5 / 2
        'WP1N
        prt.Wp = 16.9
        ' WP1N is P1UN divided by 1000; Wp and Wh are fixed at 16.9 and 22, and AH comes straight
        ' from the input.
        prt.WP1N = ((prt.P1UN) * 0.001)
        'Wh(ピンの自重)
        prt.Wh = 22
        prt.AH = inp.AH
        'D2N
        prt.D2N = 20.3 * De * 0.001
        '静止
        If sak = 1 Then
            ' The load on the main rope is the resultant of a vertical sum (P1UN + P1HN + W2N *
            ' LK1, with LK1 half of L5) and a horizontal sum (Wp * WP1N + Wh * AH + D2N * LK1).
            ' The Chu variant scales P1UN by 1.12 and the rest of the vertical sum by 1.02.
            prt.PSakuS = Math.Sqrt((prt.P1UN + prt.P1HN + prt.W2N * prt.LK1) ^ 2 + (prt.Wp * prt.WP1N + prt.Wh * prt.AH + prt.D2N * prt.LK1) ^ 2) '主ロープ
            prt.PChuS = Math.Sqrt((1.12 * prt.P1UN + 1.02 * (prt.P1HN + prt.W2N * prt.LK1)) ^ 2 + (prt.Wp * prt.WP1N + prt.Wh * prt.AH + prt.D2N * prt.LK1) ^ 2)
        Else
            ' The sub-rope load uses the same resultant but leaves out the P1UN and Wp * WP1N
            ' terms.
            prt.PSakuSF = Math.Sqrt((prt.P1HN + prt.W2N * prt.LK1) ^ 2 + (prt.Wh * prt.AH + prt.D2N * prt.LK1) ^ 2) '副ロープ
            prt.PChuSF = Math.Sqrt((1.02 * (prt.P1HN + prt.W2N * prt.LK1)) ^ 2 + (prt.Wh * prt.AH + prt.D2N * prt.LK1) ^ 2)
        End If
        'P2UN
        prt.P2UN = inp.P2U
        'P2HN
        prt.P2HN = inp.P2H
        'WP2N = P2UN * 0.001
        prt.WP2N = (prt.P2UN * 0.001)
        '逆転
        If sak = 1 Then
            ' The reverse-case loads repeat the static pattern, using the P2 inputs and the fixed
            ' length inp.L2 in place of LK1.
            prt.PSakuMS = Math.Sqrt((prt.P2UN + prt.P2HN + prt.W2N * inp.L2) ^ 2 + (prt.Wp * prt.WP2N + prt.Wh * prt.AH + prt.D2N * inp.L2) ^ 2) '主ロープ
            prt.PChuMS = Math.Sqrt((1.12 * prt.P2UN + 1.02 * (prt.P2HN + prt.W2N * inp.L2)) ^ 2 + (prt.Wp * prt.WP2N + prt.Wh * prt.AH + prt.D2N * inp.L2) ^ 2)
        Else
            prt.PSakuMF = Math.Sqrt((prt.P2HN + prt.W2N * inp.L2) ^ 2 + (prt.Wh * prt.AH + prt.D2N * inp.L2) ^ 2) '副ロープ
            prt.PChuMF = Math.Sqrt((1.02 * (prt.P2HN + prt.W2N * inp.L2)) ^ 2 + (prt.Wh * prt.AH + prt.D2N * inp.L2) ^ 2)
        End If
        '＊＊＊＊＊＊＊　無　荷　時　＊＊＊＊＊＊＊
        If sak = 1 Then
            ' The unloaded tension in tmp is stored here, before tmp is overwritten by the safety
            ' factor further down.
            ComData.MyData.WireKekaSyu(1).Tmax0_s = tmp '主ロープ
        Else
            ComData.MyData.WireKekaFuku(1).Tmax0_f = tmp '副ロープ
        End If
        '＊＊＊＊＊＊＊　搬器　静　止　時　＊＊＊＊＊＊＊
        If sak = 1 Then
            '風荷重WS'主ロープ
            prt.WSSakuS = prt.WWSakuS * prt.L5
            ''Tws
            prt.TWSakuS = prt.WSSakuS * prt.Fai0
            'Ｎ
            prt.NSakuS = prt.PSakuS / prt.WSSakuS
            'Ｚ
            prt.ZSakuS = (1 + prt.NSakuS) / (Math.Sqrt(1 + 3 * prt.NSakuS + 3 * (prt.NSakuS ^ 2)))
            'Ｓ
            prt.SSakuS = inp.S2 * prt.ZSakuS
            'Ｍ
            prt.MSakuS = (Math.Sqrt((1 + (4 * prt.SSakuS + Math.Tan(prt.Arufa1)) ^ 2))) / (8 * prt.SSakuS)
            '張力Tmax1は、Mが頂点に達する時に働く。'張力Tmax1
            prt.Tmax1S = (prt.WSSakuS + prt.PSakuS) * prt.MSakuS '主ロープ
        Else
            '風荷重WS' 副ロープ
            prt.WSSakuF = prt.WWSakuF * prt.L5
            ''Tws
            prt.TWSakuF = prt.WSSakuF * prt.Fai0
            ' N is the point load over the wind rope weight, and Z = (1 + N) / sqrt(1 + 3N + 3N^2)
            ' shrinks the sag ratio: N 0 gives Z 1, and N 1 gives 2 / sqrt(7) ≈ 0.756. M is then
            ' recomputed from S2 * Z, and Tmax1F is the total load times M.
            prt.NSakuF = prt.PSakuSF / prt.WSSakuF
            prt.ZSakuF = (1 + prt.NSakuF) / (Math.Sqrt(1 + 3 * prt.NSakuF + 3 * (prt.NSakuF ^ 2)))
            prt.SSakuF = inp.S2 * prt.ZSakuF
            prt.MSakuF = (Math.Sqrt((1 + (4 * prt.SSakuF + Math.Tan(prt.Arufa1)) ^ 2))) / (8 * prt.SSakuF)
            prt.Tmax1F = (prt.WSSakuF + prt.PSakuSF) * prt.MSakuF '副ロープ
        End If
        '伸び計算用釣合定数Z２
        prt.Z2 = 3 / (8 * (inp.S2 ^ 2) * (Math.Cos(prt.Arufa1) ^ 4))
        '静止伸長
        If sak = 1 Then
            ' Dele is the rise in tension above the wind-only tension TWSakuS per unit of Af * Ef;
            ' EeS = (1 + sqrt(1 + (1 + Z2) * Dele)) / 2, so EeS is 1 when Dele is 0.
            prt.DeleS = (prt.Tmax1S - prt.TWSakuS) / (Af * Ef) '主ロープ
            prt.EeS = (1 + Sqrt(1 + (1 + prt.Z2) * prt.DeleS)) / 2
        Else
            ' This is the same elongation step for the sub rope, using the sub rope's Af and Ef.
            prt.DeleF = (prt.Tmax1F - prt.TWSakuF) / (Af * Ef) '副ロープ
            prt.EeF = (1 + Math.Sqrt(1 + (1 + prt.Z2) * prt.DeleF)) / 2
        End If
        'L6
        prt.L6 = inp.DL1 / prt.L3
        ' L6 = DL1 / L3. At 1 or more, the term 1 - L6 under the square root for Ed would be zero
        ' or negative, so the pass stops, shows the message and returns ERR before Tmax1 and Tmaxi
        ' are written. Example: DL1 0.3 and L3 300 give L6 0.001.
        If prt.L6 >= 1 Then
            '離隔計算を続行できません。径間減少量L0を再検討して下さい。
            msg = "離隔計算を続行できません。径間減少量L0を再検討して下さい。"
            MsgBox(msg, , "循環式索道（離隔検討）")
            Return eWIRERESULT.ERR
        End If
        'εd
        prt.Ed = Math.Sqrt((1 + prt.Z2 * prt.L6) / (1 - prt.L6))
        'εｔ
        prt.Et = 1 + (prt.Z2 / 2) * inp.C1 * 11 * 0.000001
        '静止張力Tmax
        '静止
        If sak = 1 Then
            ' The three stretch factors multiply into E0S, which scales the sag ratio S2 * Z. M is
            ' recomputed from the scaled ratio, and the static tension HSakuTmaxS is later saved
            ' as Tmax1_s. E0S is also read by RikakuKentoCalc.
            prt.E0S = prt.Ed * prt.EeS * prt.Et
            prt.HSSaku = inp.S2 * prt.ZSakuS * prt.E0S
            prt.HMSaku = Math.Sqrt(1 + ((4 * prt.HSSaku + Math.Tan(prt.Arufa1)) ^ 2)) / (8 * prt.HSSaku)
            prt.HSakuTmaxS = (prt.WSSakuS + prt.PSakuS) * prt.HMSaku
        Else
            ' This is the sub-rope version; its HSakuTmaxSF becomes Tmax1_f.
            prt.E0F = prt.Ed * prt.EeF * prt.Et
            prt.HSSakuF = inp.S2 * prt.ZSakuF * prt.E0F
            prt.HMSakuF = Math.Sqrt(1 + ((4 * prt.HSSakuF + Math.Tan(prt.Arufa1)) ^ 2)) / (8 * prt.HSSakuF)
            prt.HSakuTmaxSF = (prt.WSSakuF + prt.PSakuSF) * prt.HMSakuF
        End If

        '*******************************************************************
        '離隔計算中間点張力（逆転時）
        '*******************************************************************
        '無荷重時張力の計算  
        '搬器走行重量に搬器全速を作用させたときのS0'主ロープ
        If sak = 1 Then
            ' The reverse case uses the same wind weight and TWSakuS as the static case; NsakuM is
            ' the reverse load PSakuMS over that weight.
            prt.WSSakuS = prt.WWSakuS * prt.L5
            ''Tws 
            prt.TWSakuS = prt.WSSakuS * prt.Fai0
            '正規荷重に逆転荷重Ｐを作用させたとき（中間点通過時）
            '逆転荷重Ｐが作用したときのＮm
            prt.NsakuM = prt.PSakuMS / prt.WSSakuS
        Else
            prt.WSSakuF = prt.WWSakuF * prt.L5
            ''Tws 
            prt.TWSakuF = prt.WSSakuF * prt.Fai0
            '正規荷重に逆転荷重Ｐを作用させたとき（中間点通過時）
            '逆転荷重Ｐが作用したときのＮm
            prt.NsakuMF = prt.PSakuMF / prt.WSSakuF
        End If
        'q2
        prt.Q2 = inp.L2 / prt.L4
        '入力数
        If prt.Q2 > 0.72 Then
            ' I2 counts the loads on the span from Q2 = L2 / L4: Q2 above 0.72 gives 1, and each
            ' lower band adds one, down to 6 for Q2 from 0.15 to 0.18. For example, Q2 0.5 gives
            ' 2.
            prt.I2 = 1
        ElseIf prt.Q2 <= 0.72 And prt.Q2 > 0.41 Then
            prt.I2 = 2
        ElseIf prt.Q2 <= 0.41 And prt.Q2 > 0.29 Then
            prt.I2 = 3
        ElseIf prt.Q2 <= 0.29 And prt.Q2 > 0.22 Then
            prt.I2 = 4
        ElseIf prt.Q2 <= 0.22 And prt.Q2 > 0.18 Then
            prt.I2 = 5
        ElseIf prt.Q2 <= 0.18 And prt.Q2 >= 0.15 Then
            prt.I2 = 6
        Else
            ' Below 0.15 the count is Int(L4 / L2) + 1; L4 300 with L2 30 gives Q2 0.1 and I2 11.
            prt.I2 = Int(prt.L4 / inp.L2) + 1
        End If
        'iPを作用させる場合の釣合い定数Zm
        If sak = 1 Then
            ' Zm extends Z to I2 loads; with I2 = 1 the Q2 terms vanish and Zm equals Z = (1 + N)
            ' / sqrt(1 + 3N + 3N^2). The tension TmaxiS then counts I2 loads, and its elongation,
            ' E0M and M0 follow the static steps.
            prt.ZsakuM = (1 + prt.I2 * prt.NsakuM) / Sqrt(1 + prt.NsakuM * (3 * prt.I2 - prt.I2 * (prt.I2 - 1) * (prt.I2 + 1) * prt.Q2 ^ 2) + prt.NsakuM ^ 2 * (3 * prt.I2 ^ 2 - 2 * prt.I2 * (prt.I2 - 1) * (prt.I2 + 1) * prt.Q2))
            'S1の計算
            prt.SSakuM = inp.S2 * prt.ZsakuM
            'M0の計算
            prt.MSakuM = (Sqrt((1 + (4 * prt.SSakuM + Math.Tan(prt.Arufa1)) ^ 2))) / (8 * prt.SSakuM)
            '張力T0の計算
            prt.TmaxiS = (prt.WSSakuS + prt.I2 * prt.PSakuMS) * prt.MSakuM
            'δ0'主ロープ
            prt.DeleM = (prt.TmaxiS - prt.TWSakuS) / (Af * Ef)
            '伸び率εm
            prt.EEM = (1 + Sqrt(1 + (1 + prt.Z2) * prt.DeleM)) / 2
            'ε0
            prt.E0M = prt.EEM * prt.Ed * prt.Et
            'S0
            prt.HSSakuM = inp.S2 * prt.ZsakuM * prt.E0M
            'M0
            prt.HMSakuM = Math.Sqrt(1 + ((4 * prt.HSSakuM + Math.Tan(prt.Arufa1)) ^ 2)) / (8 * prt.HSSakuM)
        Else
            ' This is the same reverse-case chain for the sub rope, using its own load PSakuMF and
            ' its own Af * Ef.
            prt.ZSakuMF = (1 + prt.I2 * prt.NsakuMF) / Sqrt(1 + prt.NsakuMF * (3 * prt.I2 - prt.I2 * (prt.I2 - 1) * _
            (prt.I2 + 1) * prt.Q2 ^ 2) + prt.NsakuMF ^ 2 * (3 * prt.I2 ^ 2 - _
            2 * prt.I2 * (prt.I2 - 1) * (prt.I2 + 1) * prt.Q2))
            'S1の計算
            prt.SSakuMF = inp.S2 * prt.ZSakuMF
            'M0の計算
            prt.MSakuMF = (Math.Sqrt((1 + (4 * prt.SSakuMF + Math.Tan(prt.Arufa1)) ^ 2))) / (8 * prt.SSakuMF)
            '張力T0の計算
            prt.TmaxiF = (prt.WSSakuF + prt.I2 * prt.PSakuMF) * prt.MSakuMF
            'δm
            prt.DeleMF = (prt.TmaxiF - prt.TWSakuF) / (Af * Ef)
            '伸び率εm
            prt.EEMF = (1 + Math.Sqrt(1 + (1 + prt.Z2) * prt.DeleMF)) / 2
            'ε0
            prt.E0MF = prt.EEMF * prt.Ed * prt.Et
            'S0
            prt.HSSakuMF = inp.S2 * prt.ZSakuMF * prt.E0MF
            'M0
            prt.HMSakuMF = Math.Sqrt(1 + ((4 * prt.HSSakuMF + Math.Tan(prt.Arufa1)) ^ 2)) / (8 * prt.HSSakuMF)
        End If
        If sak = 1 Then
            '離隔計算中間点張力TL0（使用PL0）
            prt.HSakuTmaxM = (prt.WSSakuS + prt.I2 * prt.PSakuMS) * prt.HMSakuM '主ロープ
            ' Tmax1_s takes the static tension and Tmaxi_s the reverse tension with I2 loads; both
            ' feed the factors below, and RikakuKentoCalc reads Tmax1_s.
            ComData.MyData.WireKekaSyu(1).Tmax1_s = prt.HSakuTmaxS
            ComData.MyData.WireKekaSyu(1).Tmaxi_s = prt.HSakuTmaxM
        Else
            '離隔計算中間点張力TL0（使用PL0）
            prt.HSakuTmaxMF = (prt.WSSakuF + prt.I2 * prt.PSakuMF) * prt.HMSakuMF '副ロープ
            ' These are the sub-rope equivalents, stored in WireKekaFuku.
            ComData.MyData.WireKekaFuku(1).Tmax1_f = prt.HSakuTmaxSF
            ComData.MyData.WireKekaFuku(1).Tmaxi_f = prt.HSakuTmaxMF
        End If
        If sak = 1 Then
            ' tmp and tmp2 hold the main-rope factors and fSF2 and fSF3 the sub-rope ones. Only
            ' the pair for the current sak is set.
            tmp = D0 / prt.HSakuTmaxS
            ' Each factor is Tf divided by a tension: Tf 6000 over a tension of 2000 gives 3.
            tmp2 = D0 / prt.HSakuTmaxM
        Else
            fSF2 = D0 / prt.HSakuTmaxSF
            fSF3 = D0 / prt.HSakuTmaxMF
        End If
        ' The factors are saved before they are checked, so a failing rope still leaves its
        ' factors in WireKeka.
        If sak = 1 Then
            '安全率 (1)Tmax1
            ComData.MyData.WireKekaSyu(1).SF2s = tmp
            '安全率 (2)Tmaxi
            ComData.MyData.WireKekaSyu(1).SF3s = tmp2
        Else
            '安全率 (1)Tmax1
            ComData.MyData.WireKekaFuku(1).SF2f = fSF2
            '安全率 (2)Tmaxi
            ComData.MyData.WireKekaFuku(1).SF3f = fSF3
        End If
        ' The static factor is checked before the reverse one, but both map to the same result
        ' code for a rope; a factor equal to the limit passes.
        If sak = 1 And tmp < inp.SyuSF Then
            Return eWIRERESULT.SYU_NOT_OK
        ElseIf sak = 2 And fSF2 < inp.FukuSF Then
            Return eWIRERESULT.FUKU_NOT_OK
        ElseIf sak = 1 And tmp2 < inp.SyuSF Then
            Return eWIRERESULT.SYU_NOT_OK
        ElseIf sak = 2 And fSF3 < inp.FukuSF Then
            Return eWIRERESULT.FUKU_NOT_OK
        End If
        ' With sak 1 or 2, reaching OK means both factors are at or above that rope's limit.
        Return eWIRERESULT.OK
    End Function

    '第６－４表　ケーブル（搬器）計算書
    Private Function EisakuCalc() As eWIRERESULT
        ' This step needs WireCalc(1) to have run first, since it reads Arufa1, L5, L3, WWSakuS,
        ' PSakuS, P1UN and P1HN from prt; WSSak here equals the WSSakuS used for NSaku because
        ' both are WWSakuS * L5.
        Dim inp As DataSetJunkan.RikakuInputRow = ComData.MyData.RikakuInput(1)
        Dim prt As DataSetJunkan.RikakuPrintRow = ComData.MyData.RikakuPrint.Item(1)
        Dim ee As DataSetJunkan.WireEiRow = ComData.MyData.WireEi(1)
        Dim N As Integer

        'Ｗs'静止時
        prt.WSSak = prt.WWSakuS * prt.L5
        ' The static tension OTT sums four parts. OTP is the load OPT times the sine of the angle
        ' OSita taken from OTanS. OTU is 5% of OPT. OTQ = We * L3^2 / (8 * OFT), with OFT = 1.2 *
        ' S2 * L3. OHT is We * HT. Example: We 1, L3 300 and S2 0.05 give OFT 18 and OTQ 625.
        prt.W2N = ee.We
        'Ｎsaku
        prt.NSaku = prt.PSakuS / prt.WSSakuS

        'OTtanaka
        prt.OTanS = Math.Tan(prt.Arufa1) + 4 * inp.S2 * (1 + prt.NSaku)
        'OSita
        prt.OSita = Atan(prt.OTanS) * 180 / Math.PI
        'OPT
        prt.OPT = prt.P1UN + prt.P1HN + prt.W2N * prt.L5 / 2
        'OTP
        prt.OTP = prt.OPT * Math.Sin(prt.OSita * Math.PI / 180)
        'OTU
        prt.OTU = 0.05 * prt.OPT
        'OFT
        prt.OFT = 1.2 * inp.S2 * prt.L3
        'OTQ
        prt.OTQ = ee.We * prt.L3 ^ 2 / (8 * prt.OFT)
        'OHT
        prt.OHT = ee.We * inp.HT
        'OTT
        prt.OTT = prt.OTP + prt.OTU + prt.OTQ + prt.OHT '10.1

        '安全率 (3)Tmaxi @10.3
        '搬器全速時
        prt.SFM = ee.Te / prt.OTT '10.3

        '#########################逆転時#####################################
        'P2UN
        prt.P2UN = inp.P2U
        'P2HN
        prt.P2HN = inp.P2H
        '搬器走行重量W2N
        prt.W2N = ee.We
        'OPTM
        prt.OPTM = prt.P2UN + prt.P2HN + prt.W2N * inp.L2
        ' Both sums start at zero so that the loop below totals only this run's spans.
        prt.IN1 = 0
        prt.OTPM = 0
        ' There is one pass per span, so Jyudan and EiSekkeiTALNENIX need at least NO rows. With NO = 0
        ' the loop is skipped and OTPM stays 0.
        For N = 0 To CInt(inp.NO) - 1
            'L0
            ComData.MyData.EiSekkeiTALNENIX(N).L0 = ComData.MyData.Jyudan(N).L / Math.Cos(ComData.MyData.Jyudan(N).AR * Math.PI / 180)
            'Q0
            ComData.MyData.EiSekkeiTALNENIX(N).Q0 = inp.L2 / ComData.MyData.EiSekkeiTALNENIX(N).L0
            '入力数
            If ComData.MyData.EiSekkeiTALNENIX(N).Q0 > 0.72 Then
                ' Each span gets its own load count I0 from Q0 = L2 / L0, using the same bands as
                ' I2 in WireCalc; L0 is the span length L divided by the cosine of its angle AR.
                ComData.MyData.EiSekkeiTALNENIX(N).I0 = 1
            ElseIf ComData.MyData.EiSekkeiTALNENIX(N).Q0 <= 0.72 And ComData.MyData.EiSekkeiTALNENIX(N).Q0 > 0.41 Then
                ComData.MyData.EiSekkeiTALNENIX(N).I0 = 2
            ElseIf ComData.MyData.EiSekkeiTALNENIX(N).Q0 <= 0.41 And ComData.MyData.EiSekkeiTALNENIX(N).Q0 > 0.29 Then
                ComData.MyData.EiSekkeiTALNENIX(N).I0 = 3
            ElseIf ComData.MyData.EiSekkeiTALNENIX(N).Q0 <= 0.29 And ComData.MyData.EiSekkeiTALNENIX(N).Q0 > 0.22 Then
                ComData.MyData.EiSekkeiTALNENIX(N).I0 = 4
            ElseIf ComData.MyData.EiSekkeiTALNENIX(N).Q0 <= 0.22 And ComData.MyData.EiSekkeiTALNENIX(N).Q0 > 0.18 Then
                ComData.MyData.EiSekkeiTALNENIX(N).I0 = 5
            ElseIf ComData.MyData.EiSekkeiTALNENIX(N).Q0 <= 0.18 And ComData.MyData.EiSekkeiTALNENIX(N).Q0 >= 0.15 Then
                ComData.MyData.EiSekkeiTALNENIX(N).I0 = 6
            Else
                ComData.MyData.EiSekkeiTALNENIX(N).I0 = Int(ComData.MyData.EiSekkeiTALNENIX(N).L0 / inp.L2) + 1
            End If
            ' IN1 totals the load counts of all spans and sets OTUM as 5% of IN1 * OPTM.
            prt.IN1 = prt.IN1 + ComData.MyData.EiSekkeiTALNENIX(N).I0
            'TpL
            ComData.MyData.EiSekkeiTALNENIX(N).Tp = ComData.MyData.EiSekkeiTALNENIX(N).I0 * prt.OPTM * Math.Sin(ComData.MyData.Jyudan(N).AR * Math.PI / 180)
            ' Each span adds I0 * OPTM * sin(AR); a level span (AR 0) adds nothing, and a span
            ' with negative AR lowers the total. Example: I0 2, OPTM 100 and AR 30 add 100.
            prt.OTPM += ComData.MyData.EiSekkeiTALNENIX(N).Tp
        Next
        'OTUM
        prt.OTUM = 0.05 * prt.IN1 * prt.OPTM
        'OFTM
        prt.OFTM = 1.2 * inp.S2 * prt.L3
        'OTQM
        prt.OTQM = prt.W2N * prt.L3 ^ 2 / (8 * prt.OFTM)
        'OHTM
        prt.OHTM = prt.W2N * inp.HT
        'OTTM
        prt.OTTM = prt.OTPM + prt.OTUM + prt.OTQM + prt.OHTM '11.1

        '安全率(7)Tmaxi
        prt.SFMM = ee.Te / prt.OTTM '11.3
        ' The tensions and factors are saved before the check, so they are still reported when
        ' EI_NOT_OK is returned.
        With ComData.MyData.WireKekaEi(1)
            .Tmax1_e = prt.OTT
            .Tmaxi_e = prt.OTTM
            .SF2e = prt.SFM
            .SF3e = prt.SFMM
        End With
        ' Either factor below EiSF fails the carrier rope; a value equal to EiSF passes.
        If (ComData.MyData.WireKekaEi(1).SF2e < inp.EiSF) Then
            Return eWIRERESULT.EI_NOT_OK
        End If
        If (ComData.MyData.WireKekaEi(1).SF3e < inp.EiSF) Then
            Return eWIRERESULT.EI_NOT_OK
        End If
        Return eWIRERESULT.OK
    End Function

    '第６－６－１表　支柱足部間隔及び索道上の張力支柱間距離
    '第６－６－２表　（１）静止時ケーブルの張力の計算
    '第６－６－３表　（１）逆転時ケーブルの張力の計算（LS)の計算
    '第６－６－３表　（２）逆転時ケーブルの張力の計算（中間点通過時の最大張力計算）
    Private Function RikakuKentoCalc() As eWIRERESULT
        ' Any run-time error from here on, such as a row index beyond the end of a table, jumps to
        ' ErrQuit and returns ERR.
        On Error GoTo ErrQuit
        Dim inp As DataSetJunkan.RikakuInputRow = ComData.MyData.RikakuInput(1)
        Dim prt As DataSetJunkan.RikakuPrintRow = ComData.MyData.RikakuPrint.Item(1)

        Dim ZZ2 As Integer, tmp As String
        'Z2
        prt.Z2 = 3 / (8 * (inp.S2 ^ 2) * (Math.Cos(prt.Arufa1) ^ 4))
        'L6
        prt.L6 = inp.DL1 / prt.L3
        ' Z2, L6 and Ed are recomputed with the same formulas as in WireCalc; the same L6 limit
        ' applies here but no message box is shown.
        If prt.L6 >= 1 Then
            '離隔計算を続行できません。径間減少量L0を再検討してください。
            tmp = "離隔計算を続行できません。径間減少量L0を再検討してください。"
            Return eWIRERESULT.ERR
        End If
        'εd
        prt.Ed = Sqrt((1 + prt.Z2 * prt.L6) / (1 - prt.L6))
        'T1
        prt.T1 = ComData.MyData.WireKekaSyu(1).Tmax1_s - ComData.MyData.WireKekaSyu(1).Tmax0_s
        'Δ
        prt.Dele = prt.T1 / ComData.MyData.WireSyu(1)._As / 10000
        'εe
        prt.Ee = (1 + Sqrt(1 + (1 + prt.Z2) * prt.Dele)) / 2
        'εｔ
        prt.Et = 1 + (prt.Z2 / 2) * inp.C1 * 11 * 0.000001
        'ε0
        prt.E0 = 1 + (prt.Ed - 1) + (prt.Ee - 1) + (prt.Et - 1)
        'Hos
        prt.Hos = inp.S2 * prt.E0S
        '＊＊＊＊＊＊＊　ローラー間吊下張力　静　止　時　＊＊＊＊＊＊＊
        For ZZ2 = 1 To 20
            ' Before this loop, E0 adds up the deviations of Ed, Ee and Et from 1 instead of
            ' multiplying the factors, and Ee is built from the main-rope rise Tmax1_s - Tmax0_s;
            ' Hos scales S2 by E0S from WireCalc.
            With ComData.MyData.SenkieKeka(ZZ2 - 1)
                ' The static rope sag is taken at 20 points, K1 = 0.05, 0.10, ... 1.0 along L3, so
                ' SenkieKeka needs 20 rows. M1 = 4(K1 - K1^2) is 0 at both ends and 1 at mid-span,
                ' and Fx = S2 * L3 * M1; at K1 0.5, L3 300 and S2 0.05, Fx is 15. V1 then scales
                ' Fx using NSakuS from the main-rope pass.
                .K1 = ZZ2 / 20
                '(1)　X1
                .X1 = (ComData.MyData.RikakuPrint(1).L3 * .K1)
                '(2)　M1
                .M1 = 4 * (.K1 - (.K1 ^ 2))
                '(3)　Fx
                .Fx = (inp.S2 * (ComData.MyData.RikakuPrint(1).L3)) * .M1
                '(4)　V1
                .V1 = (1 + 2 * ComData.MyData.RikakuPrint(1).NSakuS) / Sqrt(1 + 3 * (ComData.MyData.RikakuPrint(1).NSakuS + ComData.MyData.RikakuPrint(1).NSakuS ^ 2) * .M1)
                '(5)　Ff
                .Ff = .V1 * .Fx 'KN
                ' Ff1 scales the sag by E0S from the main-rope pass of WireCalc.
                .Ff1 = .Ff * ComData.MyData.RikakuPrint(1).E0S
            End With
        Next
        '静止時張力
        If inp.KEI1 = Nothing Then
            ' When KEI1 equals its type's default, the function exits without assigning a return
            ' value, so the caller gets eWIRERESULT's default value and no reverse check runs.
            Exit Function '計算不要
        Else
            ' The result starts as OK; any clearance point with a negative C1 switches it to
            ' RIKAKU_NOT_OK, but the loop still fills every RikakuKeka row up to KEI1.
            RikakuKentoCalc = eWIRERESULT.OK
            '＊＊＊＊＊＊＊　ローラー間吊下張力　逆　転　時　＊＊＊＊＊＊＊
            For ZZ2 = 1 To inp.KEI1
                With ComData.MyData.RikakuKeka(ZZ2 - 1)
                    ' K2 is the point's distance LS as a fraction of the length L of the Jyudan
                    ' span named by the 1-based No, so No must lie between 1 and the Jyudan row
                    ' count. M2, V2 and the sag FF3 repeat the static formulas for that fraction.
                    .K2 = (ComData.MyData.Rikaku(ZZ2 - 1).LS) / ComData.MyData.Jyudan(CInt(ComData.MyData.Rikaku(ZZ2 - 1).No) - 1).L
                    '(2)　M2
                    .M2 = 4 * (.K2 - (.K2 ^ 2))
                    '(3)　Fx2
                    .Fx2 = (ComData.MyData.Jyudan(CInt(ComData.MyData.Rikaku(ZZ2 - 1).No) - 1).L * inp.S2) * .M2
                    '(4)　V2
                    .V2 = (1 + 2 * ComData.MyData.RikakuPrint(1).NSakuS) / Sqrt(1 + 3 * (ComData.MyData.RikakuPrint(1).NSakuS + ComData.MyData.RikakuPrint(1).NSakuS ^ 2) * .M2)
                    '(5)　FF2
                    .FF2 = .V2 * .Fx2
                    '(6)　FF3
                    .FF3 = ComData.MyData.RikakuPrint(1).E0S * .FF2
                    'C
                    .C1 = (ComData.MyData.Rikaku(ZZ2 - 1).HS2 + Math.Tan(ComData.MyData.Jyudan(CInt(ComData.MyData.Rikaku(ZZ2 - 1).No) - 1).AR * Math.PI / 180) * ComData.MyData.Rikaku(ZZ2 - 1).LS - ComData.MyData.Rikaku(ZZ2 - 1).HS1) - .FF3
                    ' C1 is the height HS2 + tan(AR) * LS - HS1 minus the sag FF3. Example: HS2 5,
                    ' AR 0, HS1 2 and FF3 2.5 give C1 0.5, which passes; any negative C1 fails.
                    If .C1 < 0 Then
                        RikakuKentoCalc = eWIRERESULT.RIKAKU_NOT_OK
                    End If
                End With
            Next
            ' Exit Function returns the result set in the loop; without it, execution would fall
            ' through to ErrQuit and return ERR.
            Exit Function
        End If

        '########################################
ErrQuit:
        ' This line is reached only through the On Error jump.
        Return eWIRERESULT.ERR
    End Function

    '第６－９－２表　ケーブル計算書（CGS用中間点通過時）
    Private Function WireChuCalc() As Boolean
        ' This computes the midpoint-pass tensions for both ropes from the Chu loads. It reuses
        ' Fai0, I2, Q2, Z2, Ed and Et from earlier steps, so it runs last. StartCalcTALNENIX does not
        ' check its return value.
        Dim inp As DataSetJunkan.RikakuInputRow = ComData.MyData.RikakuInput(1)
        Dim prt As DataSetJunkan.RikakuPrintRow = ComData.MyData.RikakuPrint.Item(1)
        Dim b As Boolean
        ' The main-rope chain below divides by syush._As * syush.Es and the sub-rope chain by
        ' fukush.Af * fukush.Ef, so both spec rows are read in one pass, whereas WireCalc handles
        ' one rope per call.
        Dim syush As DataSetJunkan.WireSyuRow = ComData.MyData.WireSyu(1)
        ' Each rope runs the static steps (N, Z, S, M, elongation, E0, tension) and then the
        ' reverse steps with I2 loads, in the same sequence as WireCalc. They use the Chu weights
        ' WWChuS and WWChuF and the loads PChuS, PChuMS, PChuSF and PChuMF, whose 1.12 and 1.02
        ' multipliers were applied in WireCalc. Results stay in prt only; nothing is written to
        ' the WireKeka tables or checked against a limit.
        Dim fukush As DataSetJunkan.WireFukuRow = ComData.MyData.WireFuku(1)

        'Ｗs'静止時：片固定！
        prt.WSChuS = prt.WWChuS * prt.L5
        'Tws
        prt.TWChuS = prt.WSChuS * prt.Fai0
        'N
        prt.NChuS = prt.PChuS / prt.WSChuS
        'Ｚ
        prt.ZChuS = (1 + prt.NChuS) / Sqrt(1 + 3 * prt.NChuS + 3 * prt.NChuS ^ 2)
        'Ｓ
        prt.SChuS = inp.S2 * prt.ZChuS
        'Ｍ
        prt.MChuS = Math.Sqrt(1 + (4 * prt.SChuS + Math.Tan(prt.Arufa1)) ^ 2) / (8 * prt.SChuS)
        '張力Tmaxは、Mが頂点に達する時に働く。
        prt.TChuS = (prt.WSChuS + prt.PChuS) * prt.MChuS
        'Δ
        prt.DeleChuS = (prt.TChuS - prt.TWChuS) / (syush._As * syush.Es)
        'εm
        prt.EEChuS = 1 / 2 * (1 + Math.Sqrt(1 + (1 + prt.Z2) * prt.DeleChuS))
        'ε0
        prt.E0ChuS = prt.EEChuS * prt.Ed * prt.Et
        'S0
        prt.HSChuS = inp.S2 * prt.ZChuS * prt.E0ChuS
        'M0
        prt.HMChuS = Math.Sqrt(1 + (4 * prt.HSChuS + Math.Tan(prt.Arufa1)) ^ 2) / (8 * prt.HSChuS)
        'T0
        prt.HChuTmaxS = (prt.WSChuS + prt.PChuS) * prt.HMChuS
        'Ｎm
        prt.NChuMS = prt.PChuMS / prt.WSChuS
        'Ｚm
        prt.ZChuMS = (1 + prt.I2 * prt.NChuMS) / Math.Sqrt(1 + prt.NChuMS * (3 * prt.I2 - prt.I2 * (prt.I2 - 1) * (prt.I2 + 1) * prt.Q2 ^ 2) + _
        prt.NChuMS ^ 2 * (3 * prt.I2 ^ 2 - 2 * prt.I2 * (prt.I2 - 1) * (prt.I2 + 1) * prt.Q2))
        'Ｓm
        prt.SChuMS = inp.S2 * prt.ZChuMS
        'Mm
        prt.MChuMS = Math.Sqrt(1 + (4 * prt.SChuMS + Math.Tan(prt.Arufa1)) ^ 2) / (8 * prt.SChuMS)
        'tmaxi
        prt.TmaxiSMS = (prt.WSChuS + prt.I2 * prt.PChuMS) * prt.MChuMS
        'δm
        prt.DeleChuMS = (prt.TmaxiSMS - prt.TWChuS) / (syush._As * syush.Es)
        'εm
        prt.EEChuMS = 1 / 2 * (1 + Math.Sqrt(1 + (1 + prt.Z2) * prt.DeleChuMS))
        'ε0
        prt.E0ChuMS = prt.EEChuMS * prt.Ed * prt.Et
        'S0
        prt.HSChuMS = inp.S2 * prt.ZChuMS * prt.E0ChuMS
        'M0
        prt.HMChuMS = Math.Sqrt(1 + (4 * prt.HSChuMS + Math.Tan(prt.Arufa1)) ^ 2) / (8 * prt.HSChuMS)
        'TmaxL0
        prt.HChuTmaxMS = (prt.WSChuS + prt.I2 * prt.PChuMS) * prt.HMChuMS


        'Ｗs'静止時：片固定！
        prt.WSChuF = prt.WWChuF * prt.L5
        'Tws
        prt.TWChuF = prt.WSChuF * prt.Fai0
        'N
        prt.NChuF = prt.PChuSF / prt.WSChuF
        'Ｚ
        prt.ZChuF = (1 + prt.NChuF) / Sqrt(1 + 3 * prt.NChuF + 3 * prt.NChuF ^ 2)
        'Ｓ
        prt.SChuF = inp.S2 * prt.ZChuF
        'Ｍ
        prt.MChuF = Math.Sqrt(1 + (4 * prt.SChuF + Math.Tan(prt.Arufa1)) ^ 2) / (8 * prt.SChuF)
        '張力Tmaxは、Mが頂点に達する時に働く。
        prt.TChuF = (prt.WSChuF + prt.PChuSF) * prt.MChuF
        'Δ
        prt.DeleChufF = (prt.TChuF - prt.TWChuF) / (fukush.Af * fukush.Ef)
        'εm
        prt.EEChuF = 1 / 2 * (1 + Math.Sqrt(1 + (1 + prt.Z2) * prt.DeleChufF))
        'ε0
        prt.E0ChuF = prt.EEChuF * prt.Ed * prt.Et
        'S0
        prt.HSChuF = inp.S2 * prt.ZChuF * prt.E0ChuF
        'M0
        prt.HMChuF = Math.Sqrt(1 + (4 * prt.HSChuF + Math.Tan(prt.Arufa1)) ^ 2) / (8 * prt.HSChuF)
        'T0
        prt.HChuTmaxF = (prt.WSChuF + prt.PChuSF) * prt.HMChuF
        'Ｎm
        prt.NChuMF = prt.PChuMF / prt.WSChuF
        'Ｚm
        prt.ZChuMF = (1 + prt.I2 * prt.NChuMF) / Math.Sqrt(1 + prt.NChuMF * (3 * prt.I2 - prt.I2 * (prt.I2 - 1) * (prt.I2 + 1) * prt.Q2 ^ 2) + _
        prt.NChuMF ^ 2 * (3 * prt.I2 ^ 2 - 2 * prt.I2 * (prt.I2 - 1) * (prt.I2 + 1) * prt.Q2))
        'Ｓm
        prt.SChuMF = inp.S2 * prt.ZChuMF
        'Mm
        prt.MChuMF = Math.Sqrt(1 + (4 * prt.SChuMF + Math.Tan(prt.Arufa1)) ^ 2) / (8 * prt.SChuMF)
        'tmaxi
        prt.TmaxiSMF = (prt.WSChuF + prt.I2 * prt.PChuMF) * prt.MChuMF
        'δm
        prt.DeleChuMF = (prt.TmaxiSMF - prt.TWChuF) / (fukush.Af * fukush.Ef)
        'εm
        prt.EEChuMF = 1 / 2 * (1 + Math.Sqrt(1 + (1 + prt.Z2) * prt.DeleChuMF))
        'ε0
        prt.E0ChuMF = prt.EEChuMF * prt.Ed * prt.Et
        'S0
        prt.HSChuMF = inp.S2 * prt.ZChuMF * prt.E0ChuMF
        'M0
        prt.HMChuMF = Math.Sqrt(1 + (4 * prt.HSChuMF + Math.Tan(prt.Arufa1)) ^ 2) / (8 * prt.HSChuMF)
        'TmaxL0
        prt.HChuTmaxMF = (prt.WSChuF + prt.I2 * prt.PChuMF) * prt.HMChuMF

        Return b
    End Function
End Module
