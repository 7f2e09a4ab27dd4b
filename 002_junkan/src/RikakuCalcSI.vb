''' <summary>
''' Runs a rope-span tension and clearance calculation that reads its inputs from, and writes its
''' intermediates and results back into, rows of the shared ComData.MyData dataset. StartCalcSI
''' first picks the longest span with keikanCalc. It then runs WireCalc for the WireFuku cable,
''' WireCalc for the WireSyu cable, EisakuCalc and then RikakuKentoCalc, stopping at the first
''' result that is not OK. Later steps read RikakuPrint(0) fields that earlier steps wrote, such as
''' L3, Arufa1, L5, Fai0, NSakuS, E0S, Z2, Ed, Et, I2 and Q2, so the call order matters. Only after
''' all of these pass does it compute Ps and the WireChuCalc tensions.
''' </summary>
Module RikakuCalcSI

    ''' <summary>
    ''' Returns the first result that is not OK, or OK once Ps and WireChuCalc have run; after a
    ''' failure, RikakuPrint(0) still holds whatever the steps that did run had written.
    ''' </summary>
    Function StartCalcSI() As Module1.eWIRERESULT
        ' The sak argument to WireCalc: 1 selects the WireSyu row's properties and result fields,
        ' and 2 selects the WireFuku row's.
        Const sak1 As Integer = 1
        Const sak2 As Integer = 2

        '計算開始
        Dim ret As Module1.eWIRERESULT
        keikanCalc() '離隔計算で使用する径間を選択する
        ' EisakuCalc and RikakuKentoCalc read WWSakuS, PSakuS, WSSakuS, NSakuS and E0S, which only
        ' the sak 1 pass writes, while WireChuCalc also needs WWChuF, PChuSF and PChuMF from the
        ' sak 2 pass, so both passes must finish first.
        ret = WireCalc(sak2)
        If ret = Module1.eWIRERESULT.OK Then
            ret = WireCalc(sak1)
            If ret = Module1.eWIRERESULT.OK Then
                ret = EisakuCalc()
                If ret = Module1.eWIRERESULT.OK Then
                    ret = RikakuKentoCalc()
                    If ret = Module1.eWIRERESULT.OK Then
                        With ComData.MyData.RikakuPrint(0)
                            ' Ps uses the larger of OTT and OTTM, minus OTQM, times V, over 60
                            ' times ETA as a fraction; for OTT 50, OTTM 40, OTQM 10, V 120 and ETA
                            ' 80 it gives 40 * 120 / (60 * 0.8) = 100, and an ETA of 0 makes the
                            ' denominator zero.
                            If .OTT > .OTTM Then
                                .Ps = (.OTT - .OTQM) * ComData.MyData.RikakuInput(0).V / (60 * (ComData.MyData.RikakuInput(0).ETA / 100))
                            Else
                                .Ps = (.OTTM - .OTQM) * ComData.MyData.RikakuInput(0).V / (60 * (ComData.MyData.RikakuInput(0).ETA / 100))
                            End If
                        End With
                        ' WireChuCalc runs only when every check passed and adds no check of its
                        ' own; its return value is not used here.
                        WireChuCalc()
                    End If
                End If
            End If
        End If
        Return ret
    End Function

    ''' <summary>
    ''' Runs the same sequence as StartCalcSI but discards each step's result, so Ps and WireChuCalc
    ''' are computed even after a failed check, and it returns OK whenever it completes.
    ''' </summary>
    Function StartCalcSI_Debug() As Module1.eWIRERESULT
        Const sak1 As Integer = 1
        Const sak2 As Integer = 2

        '計算開始
        Dim ret As Module1.eWIRERESULT
        keikanCalc() '離隔計算で使用する径間を選択する
        ret = WireCalc(sak2)
        ret = WireCalc(sak1)
        ret = EisakuCalc()
        ret = RikakuKentoCalc()
        With ComData.MyData.RikakuPrint(0)
            If .OTT > .OTTM Then
                .Ps = (.OTT - .OTQM) * ComData.MyData.RikakuInput(0).V / (60 * (ComData.MyData.RikakuInput(0).ETA / 100))
            Else
                .Ps = (.OTTM - .OTQM) * ComData.MyData.RikakuInput(0).V / (60 * (ComData.MyData.RikakuInput(0).ETA / 100))
            End If
        End With
        WireChuCalc()
        Return Module1.eWIRERESULT.OK
    End Function

    ''' <summary>
    ''' Checks the safety factors of the carrier cable.
    ''' If they are not satisfied, returns Module1.eWIRERESULT.EI_NOT_OK
    ''' </summary>
    Private Function EisakuCalc() As Module1.eWIRERESULT
        Dim NO As Integer
        ' All inputs and outputs are row 0 of their tables; prt already holds L5, Arufa1, WWSakuS,
        ' PSakuS, WSSakuS, P1UN and P1HN from the WireCalc(1) pass, so this must run after it.
        Dim inp As DataSetJunkan.RikakuInputRow = ComData.MyData.RikakuInput(0)
        Dim prt As DataSetJunkan.RikakuPrintRow = ComData.MyData.RikakuPrint(0)
        Dim ei As DataSetJunkan.WireEiRow = ComData.MyData.WireEi(0)
        '索道の設計（昇降用搬器の設計）
        With prt
            ' WSSak is the WireSyu weight per length spread over the stretched length L5.
            .WSSak = .WWSakuS * .L5
            ' Weights are multiplied by G_SI (0.00980665), standard gravity 9.80665 over 1000, so an
            ' input of 100 becomes 0.980665.
            .W2N = ei.We * G_SI
            '(4.1.11)式で,不等号が生じた場合でも支索の両端の延長が同一であり,(4.1.14)式で計算するものとする
            .NSaku = .PSakuS / .WSSakuS
            '(4.1.34)式　式(4.1.24)を式(4.1.11)に代入し,写像関数(4.1.20)、(4.1.23)を用いる
            .OTanS = Math.Tan(.Arufa1) + 4 * inp.S2 * (1 + .NSaku)
            ' OSita is kept in degrees and turned back into radians for the sine in OTP; an OTanS
            ' of 1 gives 45 degrees.
            .OSita = Math.Atan(.OTanS) * 180 / Math.PI
            '(4.1.35)式
            .OPT = .P1UN + .P1HN + .W2N * .L5 / 2
            '(4.1.36)式
            .OTP = .OPT * Math.Sin(.OSita * Math.PI / 180)
            '(4.1.37)式
            .OTU = 0.05 * .OPT
            '(4.1.38)式
            .OFT = 1.2 * inp.S2 * .L3
            '(4.1.39)式
            .OTQ = ei.We * G_SI * .L3 ^ 2 / (8 * .OFT)
            '(4.1.40)式
            .OHT = ei.We * G_SI * inp.HT
            '(4.1.41)式
            .OTT = .OTP + .OTU + .OTQ + .OHT
            '(4.1.42)式
            .SFM = ei.Te / .OTT
            ' P2UN, P2HN and W2N are recomputed from the same inputs WireCalc used, so their
            ' values match those already in the row.
            .P2UN = inp.P2U * G_SI
            .P2HN = inp.P2H * G_SI
            .W2N = ei.We * G_SI
            '(4.1.43)式
            .OPTM = .P2UN + .P2HN + .W2N * inp.L2
            '(4.1.44)式から(4.1.53)式のIN+1 の直前まで
            .IN1 = 0
            ' IN1 and OTPM are accumulated over the spans, so they are reset to stop repeated runs
            ' from adding to values already held in the row.
            .OTPM = 0
            ' Loops over the first inp.NO spans, so EiSekkeiSI and Jyudan need at least that many
            ' rows; an NO of 0 leaves IN1 and OTPM at zero.
            For NO = 0 To CInt(inp.NO) - 1
                '(4.1.45)式と(4.1.46)式
                ComData.MyData.EiSekkeiSI(NO).L0 = ComData.MyData.Jyudan(NO).L / Math.Cos(ComData.MyData.Jyudan(NO).AR * Math.PI / 180)
                ' Q0 is inp.L2 over that slant length, and it picks the count I0 in the bands
                ' below.
                ComData.MyData.EiSekkeiSI(NO).Q0 = inp.L2 / ComData.MyData.EiSekkeiSI(NO).L0
                '(4.1.47)式から(4.1.53)式のIN+1 の直前まで
                Select Case True
                    Case (ComData.MyData.EiSekkeiSI(NO).Q0 > 0.72)
                        '(4.1.47)式
                        ComData.MyData.EiSekkeiSI(NO).I0 = 1
                    Case (ComData.MyData.EiSekkeiSI(NO).Q0 <= 0.72) And (ComData.MyData.EiSekkeiSI(NO).Q0 > 0.41)
                        '(4.1.48)式
                        ComData.MyData.EiSekkeiSI(NO).I0 = 2
                    Case (ComData.MyData.EiSekkeiSI(NO).Q0 <= 0.41) And (ComData.MyData.EiSekkeiSI(NO).Q0 > 0.29)
                        '(4.1.49)式
                        ComData.MyData.EiSekkeiSI(NO).I0 = 3
                    Case (ComData.MyData.EiSekkeiSI(NO).Q0 <= 0.29) And (ComData.MyData.EiSekkeiSI(NO).Q0 > 0.22)
                        '(4.1.50)式
                        ComData.MyData.EiSekkeiSI(NO).I0 = 4
                    Case (ComData.MyData.EiSekkeiSI(NO).Q0 <= 0.22) And (ComData.MyData.EiSekkeiSI(NO).Q0 > 0.18)
                        '(4.1.51)式
                        ComData.MyData.EiSekkeiSI(NO).I0 = 5
                    Case (ComData.MyData.EiSekkeiSI(NO).Q0 <= 0.18) And (ComData.MyData.EiSekkeiSI(NO).Q0 >= 0.15)
                        '(4.1.52)式
                        ComData.MyData.EiSekkeiSI(NO).I0 = 6
                    Case Else
                        '(4.1.53)式
                        ComData.MyData.EiSekkeiSI(NO).I0 = Int(ComData.MyData.EiSekkeiSI(NO).L0 / inp.L2) + 1
                End Select
                '(4.1.54)式
                .IN1 = .IN1 + ComData.MyData.EiSekkeiSI(NO).I0
                '(4.1.55)式
                ComData.MyData.EiSekkeiSI(NO).Tp = ComData.MyData.EiSekkeiSI(NO).I0 * .OPTM * Math.Sin(ComData.MyData.Jyudan(NO).AR * Math.PI / 180)
                ' OTPM sums I0 * OPTM * sin(AR) for each span, so steeper spans and higher counts
                ' raise it.
                .OTPM += ComData.MyData.EiSekkeiSI(NO).Tp
            Next
            '(4.1.56)式
            .OTUM = 0.05 * .IN1 * .OPTM
            '(4.1.57)式
            .OFTM = 1.2 * inp.S2 * .L3
            '(4.1.58)式
            .OTQM = .W2N * .L3 ^ 2 / (8 * .OFTM)
            '(4.1.59)式
            .OHTM = .W2N * inp.HT
            '(4.1.60)式
            .OTTM = .OTPM + .OTUM + .OTQM + .OHTM
            '(4.1.61)式
            .SFMM = ei.Te / .OTTM
        End With
        '昇降用搬器の設計結果
        With ComData.MyData.WireKekaEi(0)
            ' WireKekaEi(0) receives both tensions and both factors even when the check below
            ' fails.
            .Tmax1_e = prt.OTT
            .Tmaxi_e = prt.OTTM
            .SF2e = prt.SFM
            .SF3e = prt.SFMM
        End With
        ' Either factor below EiSF fails with the same code; a factor equal to EiSF passes.
        If ComData.MyData.WireKekaEi(0).SF2e < inp.EiSF Then
            Return Module1.eWIRERESULT.EI_NOT_OK
        End If
        If ComData.MyData.WireKekaEi(0).SF3e < inp.EiSF Then
            Return Module1.eWIRERESULT.EI_NOT_OK
        End If
        Return Module1.eWIRERESULT.OK
    End Function

    ''' <summary>
    ''' s特性　搬器　空車　最不利荷重時　最大張力状態
    ''' </summary>
    Private Function WireCalc(ByVal sak As Integer) As Module1.eWIRERESULT
        ' sak 1 evaluates the WireSyu cable and writes the *S fields and WireKekaSyu(0); any other
        ' value uses WireFuku and writes the *F fields and WireKekaFuku(0).
        Dim inp As DataSetJunkan.RikakuInputRow = ComData.MyData.RikakuInput(0)
        Dim sSF2, sSF3, fSF2, fSF3 As Double
        Dim Value As String
        Dim Ahin, Acable, tAppEx, EAcable, Weight As Double

        If sak = 1 Then
            Ahin = ComData.MyData.WireSyu(0).Ds
            Acable = ComData.MyData.WireSyu(0)._As
            tAppEx = ComData.MyData.WireSyu(0).Ts
            Weight = ComData.MyData.WireSyu(0).Ws
            EAcable = ComData.MyData.WireSyu(0).Es
        Else
            Ahin = ComData.MyData.WireFuku(0).Df
            Acable = ComData.MyData.WireFuku(0).Af
            tAppEx = ComData.MyData.WireFuku(0).Tf
            Weight = ComData.MyData.WireFuku(0).Wf
            EAcable = ComData.MyData.WireFuku(0).Ef
        End If

        Dim Dcable As Double
        Dcable = ComData.MyData.WireEi(0).De
        Dim We = ComData.MyData.WireEi(0).We

        'Apparent Weight
        Dim AppWeight = Weight
        'Apparent Cross section area
        Dim AppEx2 = tAppEx

        Dim tAux As Double
        ' The span chosen by keikanCalc becomes the radian slope Arufa1 (taken as an absolute
        ' value, so the sign of AR is dropped), the slant length L4 and the stretched length L5 =
        ' Beta * L4; with S2 0.05 on a level span, Beta is 1 + 8/3 * 0.0025 ≈ 1.0067.
        With ComData.MyData.RikakuPrint(0)
            '索道の空荷重時最大張力
            '張力（空荷重時）　(3.4.7)式
            .Arufa1 = Math.Abs(.Arufa * Math.PI / 180)
            '(3.4.17)式
            .L4 = .L3 / Math.Cos(.Arufa1)
            '　(3.4.20)式
            .Beta = 1 + 8 / 3 * inp.S2 ^ 2 * Math.Cos(.Arufa1) ^ 4
            '  (3.4.22)式
            .L5 = .Beta * .L4
            If sak = 1 Then
                '  (3.4.3)式
                .W1MS = AppWeight * G_SI
                '(3.4.7)式
                .Ws1S = .W1MS * .L5
            Else
                '  (3.4.3)式
                .W1MF = AppWeight * G_SI
                '(3.4.7)式
                .Ws1F = .W1MF * .L5
            End If
            '　(3.4.11)式
            .Fai0 = Math.Sqrt(1 + (4 * inp.S2 + Math.Tan(.Arufa1)) ^ 2) / 8 / inp.S2
            '張力（空荷重時）　(3.4.10)式
            If sak = 1 Then
                ' tAux is Fai0 times the weight over L5; with S2 0.05 on a level span, Fai0 =
                ' sqrt(1.04) / 0.4 ≈ 2.55, and tAux is stored as Tmax0_s or Tmax0_f, where
                ' RikakuKentoCalc reads Tmax0_s.
                tAux = .Fai0 * .Ws1S
            Else
                tAux = .Fai0 * .Ws1F
            End If

            '索の応力度（空荷重時最大張力の場合の応力度）
            If sak = 1 Then
                '　(3.4.13)式
                .WWSakuS = ((.W1MS) ^ 2 + (0.199 * Ahin * 0.001) ^ 2) ^ 0.5
                ' Each weight is the root sum of squares of W1M and a term proportional to Ahin,
                ' so it is never below W1M; the Chu forms scale W1M by 1.02 first and are used
                ' only by WireChuCalc.
                .WWChuS = ((1.02 * .W1MS) ^ 2 + (0.199 * Ahin * 0.001) ^ 2) ^ 0.5
            Else
                '　(3.4.13)式
                .WWSakuF = ((.W1MF) ^ 2 + (0.199 * Ahin * 0.001) ^ 2) ^ 0.5
                .WWChuF = ((1.02 * .W1MF) ^ 2 + (0.199 * Ahin * 0.001) ^ 2) ^ 0.5
            End If
            '索の有効張力（空荷重時の有効張力の場合）　　(3.4.28)式
            .P1UN = inp.P1U * G_SI
            .P1HN = inp.P1H * G_SI
            .W2N = We * G_SI
            '(3.4.29)式
            .LK1 = .L5 / 2
            .Wp = 0.166
            .WP1N = .P1UN * 0.1
            .Wh = 0.216
            .AH = inp.AH
            .D2N = 0.199 * Dcable * 0.001
            If sak = 1 Then
                ' Each effective load is the root sum of squares of a vertical part (loads plus
                ' W2N over LK1, which is half of L5) and a horizontal part built from Wp, Wh, AH
                ' and D2N; the WireFuku forms leave out the P1UN terms.
                .PSakuS = Math.Sqrt((.P1UN + .P1HN + .W2N * .LK1) ^ 2 + (.Wp * .WP1N + .Wh * .AH + .D2N * .LK1) ^ 2)
                .PChuS = Math.Sqrt((1.12 * .P1UN + 1.02 * (.P1HN + .W2N * .LK1)) ^ 2 + (.Wp * .WP1N + .Wh * .AH + .D2N * .LK1) ^ 2)
            Else
                .PSakuSF = Math.Sqrt((.P1HN + .W2N * .LK1) ^ 2 + (.Wh * .AH + .D2N * .LK1) ^ 2)
                .PChuSF = Math.Sqrt((1.02 * (.P1HN + .W2N * .LK1)) ^ 2 + (.Wh * .AH + .D2N * .LK1) ^ 2)
            End If
            .P2UN = inp.P2U * G_SI
            .P2HN = inp.P2H * G_SI
            .WP2N = .P2UN * 0.1
            '索の有効張力（空荷重時の最も不利な有効張力の場合）　(3.4.36)式
            If sak = 1 Then
                ' The M forms use the P2 loads and inp.L2 in place of P1 and LK1; they feed the
                ' case below in which I2 loads share the span.
                .PSakuMS = Math.Sqrt((.P2UN + .P2HN + .W2N * inp.L2) ^ 2 + (.Wp * .WP2N + .Wh * .AH + .D2N * inp.L2) ^ 2)
                .PChuMS = Math.Sqrt((1.12 * .P2UN + 1.02 * (.P2HN + .W2N * inp.L2)) ^ 2 + (.Wp * .WP2N + .Wh * .AH + .D2N * inp.L2) ^ 2)
            Else
                .PSakuMF = Math.Sqrt((.P2HN + .W2N * inp.L2) ^ 2 + (.Wh * .AH + .D2N * inp.L2) ^ 2)
                .PChuMF = Math.Sqrt((1.02 * (.P2HN + .W2N * inp.L2)) ^ 2 + (.Wh * .AH + .D2N * inp.L2) ^ 2)
            End If
            '索中間張力　張力（空荷重時）　(3.4.10)式と(3.4.13)式で求めた応力度を含む
            If sak = 1 Then
                ComData.MyData.WireKekaSyu(0).Tmax0_s = tAux
            Else
                ComData.MyData.WireKekaFuku(0).Tmax0_f = tAux
            End If
            '(3.4.65)式と(3.4.60)式から
            'Z値とS値、M値で張力値を求める
            If sak = 1 Then
                ' For a single load, N is load over cable weight and Z = (1 + N) / sqrt(1 + 3N +
                ' 3N²), so N 0 gives Z 1 and N 1 gives 2 / sqrt(7) ≈ 0.756; S = S2 * Z feeds the
                ' mapping M, and Tmax1 = (W + P) * M.
                .WSSakuS = .WWSakuS * .L5
                .TWSakuS = .WSSakuS * .Fai0
                .NSakuS = .PSakuS / .WSSakuS
                .ZSakuS = (1 + .NSakuS) / Math.Sqrt(1 + 3 * .NSakuS + 3 * (.NSakuS) ^ 2)
                .SSakuS = inp.S2 * .ZSakuS
                .MSakuS = Math.Sqrt(1 + (4 * .SSakuS + Math.Tan(.Arufa1)) ^ 2) / (8 * .SSakuS)
                .Tmax1S = (.WSSakuS + .PSakuS) * .MSakuS
            Else
                .WSSakuF = .WWSakuF * .L5
                .TWSakuF = .WSSakuF * .Fai0
                .NSakuF = .PSakuSF / .WSSakuF
                .ZSakuF = (1 + .NSakuF) / Math.Sqrt(1 + 3 * .NSakuF + 3 * (.NSakuF) ^ 2)
                .SSakuF = inp.S2 * .ZSakuF
                .MSakuF = Math.Sqrt(1 + (4 * .SSakuF + Math.Tan(.Arufa1)) ^ 2) / (8 * .SSakuF)
                .Tmax1F = (.WSSakuF + .PSakuSF) * .MSakuF
            End If
            'Z2値　径間の傾斜に関する定数 (3.3.7)式
            .Z2 = 3 / (8 * inp.S2 ^ 2 * Math.Cos(.Arufa1) ^ 4)
            'Dele値
            If sak = 1 Then
                ' Dele is the rise above the weight-only tension TWSaku divided by Acable *
                ' EAcable; Ee is exactly 1 when Dele is 0 and grows with it.
                .DeleS = (.Tmax1S - .TWSakuS) / (Acable * EAcable)
                '径間の弾性に関する係数　(3.4.66)
                .EeS = (1 + Math.Sqrt(1 + (1 + .Z2) * .DeleS)) / 2
            Else
                .DeleF = (.Tmax1F - .TWSakuF) / (Acable * EAcable)
                .EeF = (1 + Math.Sqrt(1 + (1 + .Z2) * .DeleF)) / 2
            End If

            '径間の変化に関する係数　(3.3.69)と(3.3.70)式
            .L6 = inp.DL1 / .L3
            ' L6 is DL1 as a fraction of L3; at 1 or more, Ed would divide by zero or take a root
            ' of a negative, so the pass shows a message box and returns ERR after Tmax0 is stored
            ' but before any Tmax1, Tmaxi or safety factor is written.
            If .L6 >= 1 Then
                Value = "離隔計算を続行できません。径間減少量L0を再検討して下さい。"
                MsgBox(Value, MsgBoxStyle.OkOnly, "循環式索道（離隔検討）")
                Return Module1.eWIRERESULT.ERR
            End If
            ' Ed is 1 when L6 is 0; for Z2 3 and L6 0.01 it is sqrt(1.03 / 0.99) ≈ 1.020.
            .Ed = Math.Sqrt(((1 + .Z2 * .L6) / (1 - .L6)))
            '(3.4.67)式
            .Et = 1 + .Z2 / 2 * inp.C1 * 11 * 0.000001
            '(3.4.66)式
            If sak = 1 Then
                ' E0 is the product of the three correction factors and rescales S2 * Z to HSSaku;
                ' the resulting HSakuTmaxS, not Tmax1S, is the tension used for SF2s.
                .E0S = .Ed * .EeS * .Et
                '原点移動後の支点間水平距離　(3.4.72)式
                .HSSaku = inp.S2 * .ZSakuS * .E0S
                '写像関数M　(3.4.56)式
                .HMSaku = Math.Sqrt(1 + (4 * .HSSaku + Math.Tan(.Arufa1)) ^ 2) / (8 * .HSSaku)
                '斜距離における索の張力　(3.4.63)式
                .HSakuTmaxS = (.WSSakuS + .PSakuS) * .HMSaku
            Else
                .E0F = .Ed * .EeF * .Et
                '原点移動後の支点間水平距離　(3.4.72)式
                .HSSakuF = inp.S2 * .ZSakuF * .E0F
                '写像関数M　(3.4.56)式
                .HMSakuF = Math.Sqrt(1 + (4 * .HSSakuF + Math.Tan(.Arufa1)) ^ 2) / (8 * .HSSakuF)
                '斜距離における索の張力　(3.4.63)式
                .HSakuTmaxSF = (.WSSakuF + .PSakuSF) * .HMSakuF
            End If
            ' WSSaku and TWSaku are recomputed from the same inputs, so their values do not
            ' change; only NsakuM is new.
            If sak = 1 Then
                .WSSakuS = .WWSakuS * .L5
                .TWSakuS = .WSSakuS * .Fai0
                .NsakuM = .PSakuMS / .WSSakuS
            Else
                .WSSakuF = .WWSakuF * .L5
                .TWSakuF = .WSSakuF * .Fai0
                .NsakuMF = .PSakuMF / .WSSakuF
            End If
            '荷重位置による有効張力　(3.4.3)式
            .Q2 = inp.L2 / .L4
            ' Q2 = inp.L2 / L4 picks I2 with the same bands as Q0 in EisakuCalc: 0.5 gives 2, 0.2
            ' gives 5, and below 0.15 the count is Int(L4 / L2) + 1, so L4 300 with L2 30 (Q2 0.1)
            ' gives 11.
            Select Case True
                Case (.Q2 > 0.72)
                    '(3.4.43)式
                    .I2 = 1
                Case (.Q2 <= 0.72) And (.Q2 > 0.41)
                    '(3.4.44)式
                    .I2 = 2
                Case (.Q2 <= 0.41) And (.Q2 > 0.29)
                    '(3.4.45)式
                    .I2 = 3
                Case (.Q2 <= 0.29) And (.Q2 > 0.22)
                    '(3.4.46)式
                    .I2 = 4
                Case (.Q2 <= 0.22) And (.Q2 > 0.18)
                    '(3.4.47)式
                    .I2 = 5
                Case (.Q2 <= 0.18) And (.Q2 >= 0.15)
                    '(3.4.48)式
                    .I2 = 6
                Case Else
                    '(3.4.49)式
                    .I2 = Int(.L4 / inp.L2) + 1
            End Select
            'Z値とS、M値で張力値を求める
            If sak = 1 Then
                '(3.4.40)式　式(3.4.23)〜(3.4.27)を用いる
                .ZsakuM = (1 + .I2 * .NsakuM) / Math.Sqrt(1 + .NsakuM * (3 * .I2 - .I2 * (.I2 - 1) * (.I2 + 1) * (.Q2) ^ 2) + (.NsakuM) ^ 2 * (3 * .I2 ^ 2 - 2 * .I2 * (.I2 - 1) * (.I2 + 1) * .Q2))
                ' This extends Z to I2 loads placed by Q2; with I2 1 every (I2 - 1) term vanishes,
                ' and it reduces to the single-load Z above.
                .SSakuM = inp.S2 * .ZsakuM
                .MSakuM = Math.Sqrt(1 + (4 * .SSakuM + Math.Tan(.Arufa1)) ^ 2) / (8 * .SSakuM)
                ' TmaxiS counts I2 loads of PSakuMS, and the same elastic correction then rescales
                ' S before HMSakuM.
                .TmaxiS = (.WSSakuS + .I2 * .PSakuMS) * .MSakuM
                .DeleM = (.TmaxiS - .TWSakuS) / (Acable * EAcable)
                '径間の弾性に関する係数　(3.4.66)
                .EEM = (1 + Math.Sqrt(1 + (1 + .Z2) * .DeleM)) / 2
                '原点移動量(定ベータサグテンションのRope)
                .E0M = .EEM * .Ed * .Et
                '原点移動後の支点間水平距離　(3.4.72)式
                .HSSakuM = inp.S2 * .ZsakuM * .E0M
                '写像関数M　(3.4.56)式
                .HMSakuM = Math.Sqrt(1 + (4 * .HSSakuM + Math.Tan(.Arufa1)) ^ 2) / (8 * .HSSakuM)
            Else
                '(3.4.40)式　式(3.4.23)〜(3.4.27)を用いる
                .ZSakuMF = (1 + .I2 * .NsakuMF) / Math.Sqrt(1 + .NsakuMF * (3 * .I2 - .I2 * (.I2 - 1) * (.I2 + 1) * (.Q2) ^ 2) + (.NsakuMF) ^ 2 * (3 * .I2 ^ 2 - 2 * .I2 * (.I2 - 1) * (.I2 + 1) * .Q2))
                .SSakuMF = inp.S2 * .ZSakuMF
                .MSakuMF = Math.Sqrt(1 + (4 * .SSakuMF + Math.Tan(.Arufa1)) ^ 2) / (8 * .SSakuMF)
                .TmaxiF = (.WSSakuF + .I2 * .PSakuMF) * .MSakuMF
                .DeleMF = (.TmaxiF - .TWSakuF) / (Acable * EAcable)
                '径間の弾性に関する係数　(3.4.66)
                .EEMF = (1 + Math.Sqrt(1 + (1 + .Z2) * .DeleMF)) / 2
                '原点移動量(定ベータサグテンションのRope)
                .E0MF = .EEMF * .Ed * .Et
                '原点移動後の支点間水平距離　(3.4.72)式
                .HSSakuMF = inp.S2 * .ZSakuMF * .E0MF
                '写像関数M　(3.4.56)式
                .HMSakuMF = Math.Sqrt(1 + (4 * .HSSakuMF + Math.Tan(.Arufa1)) ^ 2) / (8 * .HSSakuMF)
            End If
            If sak = 1 Then
                '斜距離における索の張力　(3.4.63)式
                .HSakuTmaxM = (.WSSakuS + .I2 * .PSakuMS) * .HMSakuM
                '斜距離における索の張力　(3.4.63)式
                ComData.MyData.WireKekaSyu(0).Tmax1_s = .HSakuTmaxS
                ' The result rows receive the elastically corrected tensions, not Tmax1S or
                ' TmaxiS.
                ComData.MyData.WireKekaSyu(0).Tmaxi_s = .HSakuTmaxM

            Else
                '斜距離における索の張力　(3.4.63)式
                .HSakuTmaxMF = (.WSSakuF + .I2 * .PSakuMF) * .HMSakuMF
                '斜距離における索の張力　(3.4.63)式
                ComData.MyData.WireKekaFuku(0).Tmax1_f = .HSakuTmaxSF
                ComData.MyData.WireKekaFuku(0).Tmaxi_f = .HSakuTmaxMF
            End If
            ' Each safety factor divides tAppEx (Ts or Tf) by a corrected tension; Ts 200 over a
            ' tension of 40 gives 5.
            If sak = 1 Then
                '空荷重時最大張力状態の安全率　(3.4.73)式
                sSF2 = AppEx2 / .HSakuTmaxS
                '空荷重時最も不利な張力状態の安全率　(3.4.74)式
                sSF3 = AppEx2 / .HSakuTmaxM
            Else
                '空荷重時最大張力状態の安全率　(3.4.73)式
                fSF2 = AppEx2 / .HSakuTmaxSF
                '空荷重時最も不利な張力状態の安全率　(3.4.74)式
                fSF3 = AppEx2 / .HSakuTmaxMF
            End If
            If sak = 1 Then
                ComData.MyData.WireKekaSyu(0).SF2s = sSF2
                ComData.MyData.WireKekaSyu(0).SF3s = sSF3
            Else
                ComData.MyData.WireKekaFuku(0).SF2f = fSF2
                ComData.MyData.WireKekaFuku(0).SF3f = fSF3
            End If
        End With

        '条件４項目をチェックし、全てOKなら終了
        If sak = 1 And sSF2 < inp.SyuSF Then
            ' SF2 is checked before SF3 for the selected cable, and either one below SyuSF or
            ' FukuSF fails while equality passes; the factors are stored before this point, so
            ' they stay in the result rows after a failure.
            Return Module1.eWIRERESULT.SYU_NOT_OK
        ElseIf sak = 2 And fSF2 < inp.FukuSF Then
            Return Module1.eWIRERESULT.FUKU_NOT_OK
        ElseIf sak = 1 And sSF3 < inp.SyuSF Then
            Return Module1.eWIRERESULT.SYU_NOT_OK
        ElseIf sak = 2 And fSF3 < inp.FukuSF Then
            Return Module1.eWIRERESULT.FUKU_NOT_OK
        End If
        Return Module1.eWIRERESULT.OK
    End Function

    ''' <summary>
    ''' Picks the longest span in Jyudan and writes its 1-based index, AR and L into both
    ''' RikakuPrint rows 0 and 1; because the test is strictly greater, ties keep the earlier span,
    ''' so lengths 80, 120, 120 give No1 2. Jyudan needs at least one row and RikakuPrint at least
    ''' two.
    ''' </summary>
    Private Sub keikanCalc()
        Dim No As Integer
        With ComData.MyData
            '離隔計算で使用する径間を選択する
            .RikakuPrint(0).L3 = .Jyudan(0).L
            .RikakuPrint(1).No1 = 1 : .RikakuPrint(0).No1 = 1
            .RikakuPrint(1).Arufa = .Jyudan(0).AR : .RikakuPrint(0).Arufa = .Jyudan(0).AR
            .RikakuPrint(1).L3 = CDbl(.Jyudan(0).L) : .RikakuPrint(0).L3 = CDbl(.Jyudan(0).L)
        End With
        ' The loop starts at span 1 again, which only compares row 0 with itself and changes
        ' nothing.
        For No = 1 To ComData.MyData.Jyudan.Rows.Count
            If ComData.MyData.Jyudan(No - 1).L > ComData.MyData.RikakuPrint(0).L3 Then
                With ComData.MyData
                    .RikakuPrint(1).No1 = No : .RikakuPrint(0).No1 = No
                    .RikakuPrint(1).Arufa = .Jyudan(No - 1).AR : .RikakuPrint(0).Arufa = .Jyudan(No - 1).AR
                    .RikakuPrint(1).L3 = CDbl(.Jyudan(No - 1).L) : .RikakuPrint(0).L3 = CDbl(.Jyudan(No - 1).L)
                End With
            End If
        Next
    End Sub

    ''' <summary>
    ''' Returns ERR for any runtime error through ErrProc, OK when there are no clearance points,
    ''' RIKAKU_NOT_OK when any point's clearance is negative, and OK otherwise; it relies on NSakuS,
    ''' E0S, Arufa1, L3 and the WireKekaSyu tensions from the WireCalc(1) pass.
    ''' </summary>
    Private Function RikakuKentoCalc() As Module1.eWIRERESULT
        Dim VNo As Integer '繰り返し用インデックス
        Dim Value As String

        On Error GoTo ErrProc

        '離隔検討
        Dim inp As DataSetJunkan.RikakuInputRow = ComData.MyData.RikakuInput(0)
        With ComData.MyData.RikakuPrint(0)
            '索の弾性を考慮した離隔検討
            'Z2値　径間の傾斜に関する定数 (3.3.7)式
            .Z2 = 3 / (8 * inp.S2 ^ 2 * Math.Cos(.Arufa1) ^ 4)
            '径間の変化に関する係数　(3.3.69)と(3.3.70)式
            .L6 = inp.DL1 / .L3
            ' This is the same guard as in WireCalc, but here it returns ERR through ErrProc
            ' without showing Value.
            If .L6 >= 1 Then
                Value = "離隔計算を続行できません。径間減少量L0を再検討してください。"
                GoTo ErrProc
            End If
            .Ed = Math.Sqrt(((1 + .Z2 * .L6) / (1 - .L6)))
            'EE値　(3.4.67)式
            .T1 = ComData.MyData.WireKekaSyu(0).Tmax1_s - ComData.MyData.WireKekaSyu(0).Tmax0_s
            ' Dele is the main cable's tension rise over the empty state, divided by its _As and
            ' by 10000 kgf/mm² in kN/mm² (T1 is in kN here).
            .Dele = .T1 / ComData.MyData.WireSyu(0)._As / (10000 * G_SI)
            ' Ee uses the same form as in WireCalc, with Dele taken from Tmax1_s - Tmax0_s.
            .Ee = (1 + Math.Sqrt(1 + (1 + .Z2) * .Dele)) / 2
            'Et　（3.4.64）式
            .Et = 1 + .Z2 / 2 * inp.C1 * 11 * 0.000001
            'E0　　(3.4.66)式
            .E0 = 1 + (.Ed - 1) + (.Ee - 1) + (.Et - 1)
            'HOS   (4.1.24)式のHOSの斜字体の部分
            .Hos = inp.S2 * .E0S
            ' The sums below scale by E0S from WireCalc rather than by the additive E0 just
            ' computed, so E0 and Hos are only stored; K1 runs from 0.05 to 1.0 in twenty steps.
            For VNo = 1 To 20
                ' M1 = 4(K1 - K1²) is 0 at the span ends and 1 at mid-span; K1 0.25 with S2 0.05
                ' and L3 200 gives M1 0.75 and Fx 7.5, after which V1 corrects Fx using NSakuS and
                ' Ff1 applies E0S.
                With ComData.MyData.SenkieKeka(VNo - 1)
                    '索に沿った任意の点までの水平間隔　試算法としてVnoを20分割している
                    .K1 = VNo / 20
                    '地表線までの垂直距離(1)
                    .X1 = ComData.MyData.RikakuPrint(0).L3 * .K1
                    '最大高点での曲線追加式の中央・・・(4.1.9)式
                    .M1 = 4 * (.K1 - (.K1) ^ 2)
                    '原点の仮定の誤りから生ずる曲線補正　(3.4.38)式から(4.1.11)式の第二項
                    .Fx = inp.S2 * ComData.MyData.RikakuPrint(0).L3 * .M1
                    '　　(4.1.11)式中　　のV式より摩擦作用の補正
                    .V1 = (1 + 2 * ComData.MyData.RikakuPrint(0).NSakuS) / Math.Sqrt(1 + 3 * (ComData.MyData.RikakuPrint(0).NSakuS + (ComData.MyData.RikakuPrint(0).NSakuS) ^ 2) * .M1)
                    '　　(4.1.11)式の第三項
                    .Ff = .V1 * .Fx
                    '　　　　(4.1.17)式
                    .Ff1 = .Ff * ComData.MyData.RikakuPrint(0).E0S
                End With
            Next

            '離隔検討　
            '搬器
            If inp.KEI1 = 0 Then
                ' KEI1 is the number of clearance points, and zero ends the check with OK.
                Return Module1.eWIRERESULT.OK 'リターン　搬器がない
            End If
            Dim ret = Module1.eWIRERESULT.OK
            ' Each point names a span by its 1-based No in Jyudan, a horizontal distance LS along
            ' that span and the heights HS1 and HS2; Rikaku and RikakuKeka need at least KEI1
            ' rows.
            For VNo = 1 To CInt(inp.KEI1)
                With ComData.MyData.RikakuKeka(VNo - 1)
                    '索に沿った任意の点までの水平間隔 K2　(4.1.21)式
                    .K2 = ComData.MyData.Rikaku(VNo - 1).LS / ComData.MyData.Jyudan(ComData.MyData.Rikaku(VNo - 1).No - 1).L
                    '最大高点での曲線追加式の中央　(4.1.22)式のM2
                    .M2 = 4 * (ComData.MyData.RikakuKeka(VNo - 1).K2 - (ComData.MyData.RikakuKeka(VNo - 1).K2) ^ 2)
                    '原点の仮定の誤りから生ずる曲線補正　(3.4.38)式から(4.1.22)式の第二項
                    .Fx2 = ComData.MyData.Jyudan(ComData.MyData.Rikaku(VNo - 1).No - 1).L * inp.S2 * .M2
                    '　　(4.1.22)式　摩擦作用の補正 k
                    .V2 = (1 + 2 * ComData.MyData.RikakuPrint(0).NSakuS) / Math.Sqrt(1 + 3 * (ComData.MyData.RikakuPrint(0).NSakuS + (ComData.MyData.RikakuPrint(0).NSakuS) ^ 2) * .M2)
                    '　　(4.1.22)式の第２項
                    .FF2 = .V2 * .Fx2
                    '　　(4.1.29)式
                    .FF3 = ComData.MyData.RikakuPrint(0).E0S * .FF2
                    '  離隔　地表線から下方への隔離(4.1.31)式
                    .C1 = ComData.MyData.Rikaku(VNo - 1).HS2 + Math.Tan(ComData.MyData.Jyudan(ComData.MyData.Rikaku(VNo - 1).No - 1).AR * Math.PI / 180) _
                        * ComData.MyData.Rikaku(VNo - 1).LS - ComData.MyData.Rikaku(VNo - 1).HS1 - .FF3
                    '  　離隔　標高差(4.1.32)式
                    If .C1 < 0 Then
                        ' C1 = HS2 + tan(AR) * LS - HS1 - FF3, so HS2 5, AR 10°, LS 50, HS1 3 and
                        ' FF3 6 give about 4.8, which passes; a negative C1 marks the result as
                        ' failed, but the loop continues so that every point's C1 is stored.
                        ret = Module1.eWIRERESULT.RIKAKU_NOT_OK
                    End If
                End With
            Next
            Return ret
        End With
ErrProc:
        Return Module1.eWIRERESULT.ERR
    End Function

    ''' <summary>
    ''' Repeats the WireCalc tension chain for both cables with the Chu weights and loads (those
    ''' scaled by 1.02 and 1.12), for both the single-load case and the I2-load case. It reads L5,
    ''' Fai0, Arufa1, Z2, Ed, Et, I2 and Q2 from earlier steps, writes only RikakuPrint(0) fields
    ''' and checks no safety factor.
    ''' </summary>
    Private Function WireChuCalc() As Boolean

        Dim inp As DataSetJunkan.RikakuInputRow = ComData.MyData.RikakuInput(0)
        Dim syu As DataSetJunkan.WireSyuRow = ComData.MyData.WireSyu(0)
        Dim fuku As DataSetJunkan.WireFukuRow = ComData.MyData.WireFuku(0)

        With ComData.MyData.RikakuPrint(0)
            '中間検討
            .WSChuS = .WWChuS * .L5
            .TWChuS = .WSChuS * .Fai0
            .NChuS = .PChuS / .WSChuS
            .ZChuS = (1 + .NChuS) / Math.Sqrt(1 + 3 * .NChuS + 3 * (.NChuS) ^ 2)
            .SChuS = inp.S2 * .ZChuS
            .MChuS = Math.Sqrt(1 + (4 * .SChuS + Math.Tan(.Arufa1)) ^ 2) / (8 * .SChuS)
            .TChuS = (.WSChuS + .PChuS) * .MChuS

            ' The WireSyu elastic correction uses _As and Es, while the WireFuku half below uses
            ' Af and Ef.
            .DeleChuS = (.TChuS - .TWChuS) / (syu._As * syu.Es)
            .EEChuS = 0.5 * (1 + Math.Sqrt(1 + (1 + .Z2) * .DeleChuS))
            .E0ChuS = .EEChuS * .Ed * .Et
            .HSChuS = inp.S2 * .ZChuS * .E0ChuS
            '写像関数M　(3.4.56)式
            .HMChuS = Math.Sqrt(1 + (4 * .HSChuS + Math.Tan(.Arufa1)) ^ 2) / (8 * .HSChuS)
            .HChuTmaxS = (.WSChuS + .PChuS) * .HMChuS

            ' NChuMS is measured against WSChuS, the single-load weight, just as NsakuM is in
            ' WireCalc.
            .NChuMS = .PChuMS / .WSChuS
            .ZChuMS = (1 + .I2 * .NChuMS) / Math.Sqrt(1 + .NChuMS * (3 * .I2 - .I2 * (.I2 - 1) * (.I2 + 1) * (.Q2) ^ 2) + _
                    (.NChuMS) ^ 2 * (3 * .I2 ^ 2 - 2 * .I2 * (.I2 - 1) * (.I2 + 1) * .Q2))
            .SChuMS = inp.S2 * .ZChuMS
            '写像関数M　(3.4.56)式
            .MChuMS = Math.Sqrt(1 + (4 * .SChuMS + Math.Tan(.Arufa1)) ^ 2) / (8 * .SChuMS)
            .TmaxiSMS = (.WSChuS + .I2 * .PChuMS) * .MChuMS
            .DeleChuMS = (.TmaxiSMS - .TWChuS) / (syu._As * syu.Es)
            .EEChuMS = 0.5 * (1 + Math.Sqrt(1 + (1 + .Z2) * .DeleChuMS))
            '原点移動量(定ベータサグテンションのRope)
            .E0ChuMS = .EEChuMS * .Ed * .Et
            '原点移動後の支点間水平距離　(3.4.72)式
            .HSChuMS = inp.S2 * .ZChuMS * .E0ChuMS
            '写像関数M　(3.4.56)式
            .HMChuMS = Math.Sqrt(1 + (4 * .HSChuMS + Math.Tan(.Arufa1)) ^ 2) / (8 * .HSChuMS)
            '斜距離における索の張力　(3.4.63)式
            .HChuTmaxMS = (.WSChuS + .I2 * .PChuMS) * .HMChuMS

            ' The WireFuku half mirrors the WireSyu half, using PChuSF and PChuMF.
            .WSChuF = .WWChuF * .L5
            .TWChuF = .WSChuF * .Fai0
            .NChuF = .PChuSF / .WSChuF
            .ZChuF = (1 + .NChuF) / Math.Sqrt(1 + 3 * .NChuF + 3 * (.NChuF) ^ 2)
            .SChuF = inp.S2 * .ZChuF
            .MChuF = Math.Sqrt(1 + (4 * .SChuF + Math.Tan(.Arufa1)) ^ 2) / (8 * .SChuF)
            .TChuF = (.WSChuF + .PChuSF) * .MChuF

            .DeleChufF = (.TChuF - .TWChuF) / (fuku.Af * fuku.Ef)
            .EEChuF = 0.5 * (1 + Math.Sqrt(1 + (1 + .Z2) * .DeleChufF))
            .E0ChuF = .EEChuF * .Ed * .Et
            .HSChuF = inp.S2 * .ZChuF * .E0ChuF
            '写像関数M　(3.4.56)式
            .HMChuF = Math.Sqrt(1 + (4 * .HSChuF + Math.Tan(.Arufa1)) ^ 2) / (8 * .HSChuF)
            .HChuTmaxF = (.WSChuF + .PChuSF) * .HMChuF

            .NChuMF = .PChuMF / .WSChuF
            .ZChuMF = (1 + .I2 * .NChuMF) / Math.Sqrt(1 + .NChuMF * (3 * .I2 - .I2 * (.I2 - 1) * (.I2 + 1) * (.Q2) ^ 2) + _
                    (.NChuMF) ^ 2 * (3 * .I2 ^ 2 - 2 * .I2 * (.I2 - 1) * _
                    (.I2 + 1) * .Q2))
            .SChuMF = inp.S2 * .ZChuMF
            '写像関数M　(3.4.56)式
            .MChuMF = Math.Sqrt(1 + (4 * .SChuMF + Math.Tan(.Arufa1)) ^ 2) / (8 * .SChuMF)
            ' TmaxiSMF counts I2 loads as in WireCalc, and an I2 of 1 reduces the Z expression
            ' above to the single-load form.
            .TmaxiSMF = (.WSChuF + .I2 * .PChuMF) * .MChuMF
            .DeleChuMF = (.TmaxiSMF - .TWChuF) / (fuku.Af * fuku.Ef)
            .EEChuMF = 0.5 * (1 + Math.Sqrt(1 + (1 + .Z2) * .DeleChuMF))
            '原点移動量(定ベータサグテンションのRope)
            .E0ChuMF = .EEChuMF * .Ed * .Et
            '原点移動後の支点間水平距離　(3.4.72)式
            .HSChuMF = inp.S2 * .ZChuMF * .E0ChuMF
            '写像関数M　(3.4.56)式
            .HMChuMF = Math.Sqrt(1 + (4 * .HSChuMF + Math.Tan(.Arufa1)) ^ 2) / (8 * .HSChuMF)
            '斜距離における索の張力　(3.4.63)式
            .HChuTmaxMF = (.WSChuF + .I2 * .PChuMF) * .HMChuMF
        End With
    End Function

End Module
