''' <summary>
''' Computes support loads for row 0 of the ComData.MyData tables from the WireSyu, WireFuku and
''' WireEi weights, the ShityuInput spans and offsets, and values already held in RikakuPrint. Each
''' weight is scaled by G_SI and paired with a term proportional to its wire's D value. These give
''' the tensions HTTmax, HBB, HBBE and HTMmax and their F counterparts. A comparison of HChuTmaxS
''' with HChuTmaxMS then picks one of two branches, which compute vertical loads, angles, transverse
''' loads chosen by SS, and the lateral loads SHX and SHXB. Results go to ShityuPrint row 0, while
''' Ws1S and Z2 go back into RikakuPrint row 0 and are read again further down, so statement order
''' matters.
''' </summary>
Module ShityuCalcSI

    ''' <summary>
    ''' L3, L5, PChuS, HSChuS, Arufa1, I2, HChuTmaxS and the other RikakuPrint and WireKeka fields
    ''' used here are only read, never assigned, so they must be set before this sub runs.
    ''' </summary>
    Public Sub StartShityuCalcSI()
        '電線作用荷重の算定
        '風速40/sec以下

        Dim rikakuIn As DataSetJunkan.RikakuInputRow = ComData.MyData.RikakuInput.Item(0)
        Dim shityuIn As DataSetJunkan.ShityuInputRow
        Dim rikakuPr As DataSetJunkan.RikakuPrintRow = ComData.MyData.RikakuPrint.Item(0)
        shityuIn = ComData.MyData.ShityuInput.Item(0)
        With ComData.MyData.ShityuPrint.Item(0)

            ' G_SI (0.00980665) is 9.80665 N per kgf divided by 1000, which turns a kgf value into kN;
            ' 1.5 per metre becomes about 0.0147. W2M and W3M use the same factor, so all three
            ' weights share one unit.
            .W1M = ComData.MyData.WireSyu(0).Ws * G_SI

            '電線自重
            rikakuPr.Ws1S = .W1M * rikakuPr.L5

            '短時間許容張力時
            .HTTmax = (rikakuPr.Ws1S + rikakuPr.PChuS) / (8 * rikakuPr.HSChuS)

            ' WBM is the hypotenuse of W1M and 2.35 * Ds * 0.001; with W1M 0.0147 and Ds 20 the
            ' second leg is 0.047 and WBM is about 0.0492.
            .WBM = Math.Sqrt(Math.Pow(.W1M, 2) + Math.Pow(2.35 * ComData.MyData.WireSyu(0).Ds * 0.001, 2))

            ' Arufa1 goes to Math.Cos and Math.Tan, so it must be in radians; with Arufa1 0 and S2
            ' 0.05 the trailing factor is sqrt(1.04), about 1.02.
            .TB1 = (.WBM * rikakuPr.L3 / (8 * rikakuIn.S2 * Math.Cos(rikakuPr.Arufa1))) _
                * Math.Sqrt(1 + Math.Pow(4 * rikakuIn.S2 + Math.Tan(rikakuPr.Arufa1), 2))

            .DeleB = (.TB1 - ComData.MyData.WireKekaSyu(0).Tmax0_s) _
                / (ComData.MyData.WireSyu(0)._As * ComData.MyData.WireSyu(0).Es)

            ' Z2 is stored in RikakuPrint row 0 and reused by EEBF below; with S2 0.05 and Arufa1
            ' 0 it is 3 / 0.02 = 150.
            rikakuPr.Z2 = 3 / (8 * Math.Pow(rikakuIn.S2, 2) * Math.Pow(Math.Cos(rikakuPr.Arufa1), 4))

            ' EEB is 1 when DeleB is 0; with Z2 150, a DeleB below about -0.0066 makes the root
            ' argument negative, Math.Sqrt returns NaN, and NaN then flows into HBB and everything
            ' built on it.
            .EEB = 0.5 * (1 + Math.Sqrt(1 + (1 + rikakuPr.Z2) * .DeleB))

            ' HBB is TB1 without its square-root factor and divided by EEB, so with EEB 1 the next
            ' line gives HBTmax equal to TB1.
            .HBB = (.WBM * rikakuPr.L3) / (8 * rikakuIn.S2 * Math.Cos(rikakuPr.Arufa1) * .EEB)
            .HBTmax = .HBB * Math.Sqrt(1 + Math.Pow(4 * rikakuIn.S2 + Math.Tan(rikakuPr.Arufa1), 2))

            .HTMmax = (rikakuPr.Ws1S + rikakuPr.I2 * rikakuPr.PChuMS) / (8 * rikakuPr.HSChuMS)
            .W3M = ComData.MyData.WireFuku(0).Wf * G_SI

            '複導体の自重

            .Ws3S = .W3M * rikakuPr.L5
            ' From here to HTMmaxF the WireSyu steps repeat for W3M with WireFuku, WireKekaFuku
            ' and the F-suffixed RikakuPrint fields, reusing Z2 rather than recomputing it.
            .HTTmaxF = (.Ws3S + rikakuPr.PChuSF) / (8 * rikakuPr.HSChuF)
            .WBMF = Math.Sqrt(Math.Pow(.W3M, 2) + Math.Pow(2.35 * ComData.MyData.WireFuku(0).Df * 0.001, 2))
            .TB1F = (.WBMF * rikakuPr.L3 / (8 * rikakuIn.S2 * Math.Cos(rikakuPr.Arufa1))) * Math.Sqrt(1 + Math.Pow(4 * rikakuIn.S2 + Math.Tan(rikakuPr.Arufa1), 2))
            .DeleBF = (.TB1F - ComData.MyData.WireKekaFuku(0).Tmax0_f) / (ComData.MyData.WireFuku(0).Af * ComData.MyData.WireFuku(0).Ef)
            .EEBF = 0.5 * (1 + Math.Sqrt(1 + (1 + rikakuPr.Z2) * .DeleBF))
            .HBBF = ((.WBMF * rikakuPr.L3) / (8 * rikakuIn.S2 * Math.Cos(rikakuPr.Arufa1) * .EEBF))
            .HBTmaxF = .HBBF * Math.Sqrt(1 + Math.Pow((4 * rikakuIn.S2 + Math.Tan(rikakuPr.Arufa1)), 2))
            .HTMmaxF = (.Ws3S + rikakuPr.I2 * rikakuPr.PChuMF) / (8 * rikakuPr.HSChuMF)

            '噴風固定時

            .W2M = ComData.MyData.WireEi(0).We * G_SI
            '横風時は垂直に設置されるものとする
            .WBEM = Math.Sqrt(Math.Pow(.W2M, 2) + Math.Pow(2.35 * ComData.MyData.WireEi(0).De * 0.001, 2))
            .HBBE = ((.WBEM * rikakuPr.L3) / (8 * rikakuIn.S2 * Math.Cos(rikakuPr.Arufa1)))
            .HBETmax = .HBBE * Math.Sqrt(1 + Math.Pow(4 * rikakuIn.S2 + Math.Tan(rikakuPr.Arufa1), 2))

            '初期横荷重の算定

            If rikakuPr.HChuTmaxS > rikakuPr.HChuTmaxMS Then '短時間許容張力作用時の規定和度がそれ移行の時
                '最大風速時
                .SVS1 = rikakuPr.PChuS / 2 + (shityuIn.SSW + shityuIn.SSO) * .W1M / 2 _
                        + (shityuIn.SHW / shityuIn.SSW + shityuIn.SHO / shityuIn.SSO) * .HTTmax

                .SFaiS1 = Math.Atan(shityuIn.SSW * .W1M / (2 * .HTTmax) + shityuIn.SHW / shityuIn.SSW)
                ' PChuS enters only this SSO-side angle, while SVS1 above takes half of it.
                .SFaiS2 = Math.Atan((rikakuPr.PChuS + shityuIn.SSO * .W1M) / (2 * .HTTmax) _
                                     + shityuIn.SHO / shityuIn.SSO)

                .SVS2 = ComData.MyData.WireKekaEi(0).Tmax1_e * (Math.Sin(.SFaiS1) + Math.Sin(.SFaiS2))
                .SVS = .SVS1 + .SVS2
                .SVF1 = rikakuPr.PChuSF / 2 + (shityuIn.SSW + shityuIn.SSO) * .W3M / 2 + (shityuIn.SHW / shityuIn.SSW + shityuIn.SHO / shityuIn.SSO) * .HTTmaxF
                .SFaiF1 = Math.Atan(shityuIn.SSW * .W3M / (2 * .HTTmaxF) + shityuIn.SHW / shityuIn.SSW)
                .SFaiF2 = Math.Atan((rikakuPr.PChuSF + shityuIn.SSO * .W3M) / (2 * .HTTmaxF) + shityuIn.SHO / shityuIn.SSO)

                .SVF2 = ComData.MyData.WireKekaEi(0).Tmax1_e * (Math.Sin(.SFaiF1) + Math.Sin(.SFaiF2))

                .SVF = .SVF1 + .SVF2

                '最大噴風時
                .SVSB = (shityuIn.SSW + shityuIn.SSO) * (.W1M + .W2M) / 2 _
                      + (shityuIn.SHW / shityuIn.SSW + shityuIn.SHO / shityuIn.SSO) * (.HBB + .HBBE)
                ' SVSB and SVFB do not depend on the branch test, and the other branch repeats the
                ' same formulas, so an edit here needs the same edit there.
                .SVFB = (shityuIn.SSW + shityuIn.SSO) * (.W3M + .W2M) / 2 _
                      + (shityuIn.SHW / shityuIn.SSW + shityuIn.SHO / shityuIn.SSO) * (.HBBF + .HBBE)

                '横方向荷重の算定
                If shityuIn.SS = 1 Then
                    ' With equal angles the cosine term is 0 and SHYSC is just 0.2 * SVS1; this
                    ' path leaves SHYSE and SHYFE unassigned, and the other path leaves SHYSC and
                    ' SHYFC unassigned.
                    .SHYSC = 0.2 * .SVS1 + ComData.MyData.WireKekaEi(0).Tmax1_e * Math.Abs(Math.Cos(.SFaiS1) - Math.Cos(.SFaiS2))
                    '単導体の場合
                    .SHYFC = 0.2 * .SVF1 + ComData.MyData.WireKekaEi(0).Tmax1_e * Math.Abs(Math.Cos(.SFaiF1) - Math.Cos(.SFaiF2))
                    '複導体の場合
                Else
                    '標準支間の場合
                    .SFaiS11 = Math.Atan(shityuIn.SHW / shityuIn.SSW)
                    ' SFaiS11 is the SSW-side angle with no load term, and both SHYSE and SHYFE
                    ' compare against it.
                    .SHYSE = rikakuPr.HChuTmaxS * Math.Abs(Math.Cos(.SFaiS2) - Math.Cos(.SFaiS11))
                    .SHYFE = rikakuPr.HChuTmaxF * Math.Abs(Math.Cos(.SFaiF2) - Math.Cos(.SFaiS11))
                End If

                '最大風速時のドラムの縦の大きさSとドラムの幅w
                .SSIGH = .HTTmax + .HTTmaxF + 2 * ComData.MyData.WireKekaEi(0).Tmax1_e
                .SSIGW = 0.199 * (ComData.MyData.WireSyu(0).Ds + ComData.MyData.WireFuku(0).Df + 2 * ComData.MyData.WireEi(0).De) / 1000
                ' SSITA is in degrees and is halved after conversion; with SSITA 60 the sine is
                ' 0.5, so the first term equals SSIGH, and an SSW + SSO of 200 makes the second
                ' term 100 * SSIGW.
                .SHX = 2 * .SSIGH * Math.Sin((shityuIn.SSITA * Math.PI / 180) / 2) _
                      + (shityuIn.SSW + shityuIn.SSO) / 2 * .SSIGW

                '最大噴風時のドラムの縦の大きさSとドラムの幅w
                .SSIGHB = .HBB + .HBBF + 2 * .HBBE
                ' SEK0 lands in the 0.39 to 0.63 band only when SSW + SSO is from 200 to 1400; a
                ' sum of 200 gives 0.35 + 0.28 = 0.63.
                .SEK0 = 0.35 + 56 / (shityuIn.SSW + shityuIn.SSO)

                If (0.39 <= .SEK0) And (.SEK0 <= 0.63) Then
                    .SEK = .SEK0
                Else
                    ' Values outside the band on either side become 1, not the nearest band edge:
                    ' a sum of 100 gives 0.91 and a sum of 2000 gives 0.378, and both end as SEK
                    ' 1.
                    .SEK = 1
                End If

                .SSIGWB = 2.35 * .SEK * (ComData.MyData.WireSyu(0).Ds + ComData.MyData.WireFuku(0).Df + 2 * ComData.MyData.WireEi(0).De) / 1000
                .SHXB = 2 * .SSIGHB * Math.Sin((shityuIn.SSITA * Math.PI / 180) / 2) + (shityuIn.SSW + shityuIn.SSO) / 2 * .SSIGWB
            Else '規定張力による腕金指針関す相対制度が超える場合
                ' QI1 is L2 over sqrt(SSW² + SHW²); with L2 50, SSW 120 and SHW 50 the root is
                ' 130, QI1 is about 0.385, and SI1 becomes 3.
                .QI1 = rikakuIn.L2 / Math.Sqrt(Math.Pow(shityuIn.SSW, 2) + Math.Pow(shityuIn.SHW, 2))
                .QI2 = rikakuIn.L2 / Math.Sqrt(Math.Pow(shityuIn.SSO, 2) + Math.Pow(shityuIn.SHO, 2))

                ' Select Case True runs the first case that is True, so a QI1 of exactly 0.72
                ' gives 2 and exactly 0.15 falls to Case Else.
                Select Case True
                    '片引流しの時 .QI1<1だから抵抗率は1
                    Case (.QI1 > 0.72)
                        .SI1 = 1
                    Case (.QI1 <= 0.72) And (.QI1 > 0.41)
                        .SI1 = 2
                    Case (.QI1 <= 0.41) And (.QI1 > 0.29)
                        .SI1 = 3
                    Case (.QI1 <= 0.29) And (.QI1 > 0.22)
                        .SI1 = 4
                    Case (.QI1 <= 0.22) And (.QI1 > 0.18)
                        .SI1 = 5
                    Case (.QI1 <= 0.18) And (.QI1 > 0.15)
                        .SI1 = 6
                    Case Else
                        If shityuIn.SS = 1 Then
                            ' Int floors 1 / QI1, which continues the bands past 6: QI1 0.15 gives
                            ' 6 + 1 = 7, and QI1 0.1 gives 11.
                            .SI1 = [Int](1 / .QI1) + 1
                        Else
                            ' With SI1 0, SFaiS1 gets no PChuMS term and SVS1 takes only the SI2
                            ' share.
                            .SI1 = 0
                        End If
                End Select

                Select Case True
                    '両引流しの時
                    Case (.QI2 > 0.72)
                        .SI2 = 1
                    Case (.QI2 <= 0.72) And (.QI2 > 0.41)
                        .SI2 = 2
                    Case (.QI2 <= 0.41) And (.QI2 > 0.29)
                        .SI2 = 3
                    Case (.QI2 <= 0.29) And (.QI2 > 0.22)
                        .SI2 = 4
                    Case (.QI2 <= 0.22) And (.QI2 > 0.18)
                        .SI2 = 5
                    Case (.QI2 <= 0.18) And (.QI2 > 0.15)
                        .SI2 = 6
                    Case Else
                        ' SI2 has no SS test, so any QI2 at or below 0.15 uses Int(1 / QI2) + 1.
                        .SI2 = [Int](1 / .QI2) + 1
                End Select

                '最大風速時
                .SVS1 = rikakuPr.PChuMS * (.SI1 + .SI2) / 2 + (shityuIn.SSW + shityuIn.SSO) * .W1M / 2 _
                        + (shityuIn.SHW / shityuIn.SSW + shityuIn.SHO / shityuIn.SSO) * .HTMmax
                ' PChuMS is split by side, SI1 times it here and SI2 times it in SFaiS2, while
                ' SVS1 above took half their sum; SI1 3 and SI2 2 give SVS1 2.5 * PChuMS.
                .SFaiS1 = Math.Atan((rikakuPr.PChuMS * .SI1 + shityuIn.SSW * .W1M) / (2 * .HTMmax) + shityuIn.SHW / shityuIn.SSW)
                .SFaiS2 = Math.Atan((rikakuPr.PChuMS * .SI2 + shityuIn.SSO * .W1M) / (2 * .HTMmax) + shityuIn.SHO / shityuIn.SSO)
                ' This branch uses Tmaxi_e in place of Tmax1_e in SVS2, SVF2, SHYSC, SHYFC and
                ' SSIGH.
                .SVS2 = ComData.MyData.WireKekaEi(0).Tmaxi_e * (Math.Sin(.SFaiS1) + Math.Sin(.SFaiS2))
                .SVS = .SVS1 + .SVS2
                .SVF1 = rikakuPr.PChuMF * (.SI1 + .SI2) / 2 + (shityuIn.SSW + shityuIn.SSO) * .W3M / 2 _
                      + (shityuIn.SHW / shityuIn.SSW + shityuIn.SHO / shityuIn.SSO) * .HTMmaxF
                .SFaiF1 = Math.Atan((rikakuPr.PChuMF * .SI1 + shityuIn.SSW * .W3M) / (2 * .HTMmaxF) + shityuIn.SHW / shityuIn.SSW)
                .SFaiF2 = Math.Atan((rikakuPr.PChuMF * .SI2 + shityuIn.SSO * .W3M) / (2 * .HTMmaxF) + shityuIn.SHO / shityuIn.SSO)
                .SVF2 = ComData.MyData.WireKekaEi(0).Tmaxi_e * (Math.Sin(.SFaiF1) + Math.Sin(.SFaiF2))
                .SVF = .SVF1 + .SVF2

                '最大噴風時
                .SVSB = (shityuIn.SSW + shityuIn.SSO) * (.W1M + .W2M) / 2 + (shityuIn.SHW / shityuIn.SSW + shityuIn.SHO / shityuIn.SSO) * (.HBB + .HBBE)
                .SVFB = (shityuIn.SSW + shityuIn.SSO) * (.W3M + .W2M) / 2 + (shityuIn.SHW / shityuIn.SSW + shityuIn.SHO / shityuIn.SSO) * (.HBBF + .HBBE)

                '横方向荷重の算定
                If shityuIn.SS = 1 Then
                    .SHYSC = 0.2 * .SVS1 + ComData.MyData.WireKekaEi(0).Tmaxi_e * Math.Abs(Math.Cos(.SFaiS1) - Math.Cos(.SFaiS2))
                    '単導体の場合
                    .SHYFC = 0.2 * .SVF1 + ComData.MyData.WireKekaEi(0).Tmaxi_e * Math.Abs(Math.Cos(.SFaiF1) - Math.Cos(.SFaiF2))
                    ' 複導体の場合
                Else
                    .SFaiS11 = Math.Atan(shityuIn.SHW / shityuIn.SSW)
                    .SHYSE = rikakuPr.HChuTmaxMS * Math.Abs(Math.Cos(.SFaiS2) - Math.Cos(.SFaiS11))
                    '標準支間の時
                    .SHYFE = rikakuPr.HChuTmaxMF * Math.Abs(Math.Cos(.SFaiF2) - Math.Cos(.SFaiS11))
                    '標準支間の時
                End If

                '最大風速時のドラムの縦の大きさSとドラムの幅w
                .SSIGH = .HTMmax + .HTMmaxF + 2 * ComData.MyData.WireKekaEi(0).Tmaxi_e
                ' SSIGH above takes HTMmax, HTMmaxF and Tmaxi_e, and every line from here to the
                ' branch end repeats the first branch, so the two copies must change together.
                .SSIGW = 0.199 * (ComData.MyData.WireSyu(0).Ds + ComData.MyData.WireFuku(0).Df + 2 * ComData.MyData.WireEi(0).De) / 1000
                .SHX = 2 * .SSIGH * Math.Sin((shityuIn.SSITA * Math.PI / 180) / 2) + (shityuIn.SSW + shityuIn.SSO) / 2 * .SSIGW

                '最大噴風時のドラムの縦の大きさSとドラムの幅w
                .SSIGHB = .HBB + .HBBF + 2 * .HBBE
                .SEK0 = 0.35 + 56 / (shityuIn.SSW + shityuIn.SSO)
                If (0.39 <= .SEK0) And (.SEK0 <= 0.63) Then
                    .SEK = .SEK0
                Else
                    .SEK = 1
                End If

                .SSIGWB = 2.35 * .SEK * (ComData.MyData.WireSyu(0).Ds + ComData.MyData.WireFuku(0).Df + 2 * ComData.MyData.WireEi(0).De) / 1000
                .SHXB = 2 * .SSIGHB * Math.Sin((shityuIn.SSITA * Math.PI / 180) / 2) + (shityuIn.SSW + shityuIn.SSO) / 2 * .SSIGWB
            End If
        End With

    End Sub
End Module
