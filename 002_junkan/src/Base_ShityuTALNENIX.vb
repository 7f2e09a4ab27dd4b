' Builds the printed fields of an ActiveReports report from the shared dataset ComData.MyData,
' which must be filled in before the report runs. DataInitialize registers one report field per
' column of every table in that dataset. FetchData then copies values from fixed rows into the
' fields that share those column names: row 0 of ShityuInput and row 1 of each other table. Each
' value becomes a string with its own number of decimals, and angle values are converted from
' radians to degrees. Two conditions decide which optional fields get a value.
Imports DUtl
Imports System.Math

Public Class Base_ShityuTALNENIX

    Inherits DataDynamics.ActiveReports.ActiveReport3

  
    ''' <summary>
    ''' Only forwards to the base class; no resources of its own are released here.
    ''' </summary>
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub


    '   *****************************'
    '   *    報告書出力項目の作成   *'
    '   *****************************'

    Protected Sub Base_ShityuTALNENIX_DataInitialize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.DataInitialize

        '   帳票フィールドの作成

        Dim DT As DataTable
        Dim DC As DataColumn

        '   MyData内のすべてのフィールドを帳票フィールドとする

        For Each DT In ComData.MyData.Tables

            ' Walks every column of every table, so the field set follows the dataset's schema and
            ' not the layout of this report.
            For Each DC In DT.Columns

                ' Each field takes the exact column name, which is why FetchData can address it
                ' through the typed XxxColumn.ColumnName properties.
                Me.Fields.Add(DC.ColumnName)

            Next DC

        Next DT

    End Sub


    '   ************************'
    '   *    フィールド代入    *'
    '   ************************'

    Private Sub Base_ShityuTALNENIX_FetchData(ByVal sender As Object, ByVal eArgs As DataDynamics.ActiveReports.ActiveReport3.FetchEventArgs) Handles MyBase.FetchData

        '   具一行のみ（ｈ）回して値を代入

        With ComData.MyData.ShityuInput(0)

            ' Input values come from row 0 of ShityuInput, while every other table below is read
            ' at row 1, so both rows must exist or the indexer fails. The "0" pattern rounds to a
            ' whole number, e.g. 3.6 prints as "4".
            Me.Fields(ComData.MyData.ShityuInput.SNOColumn.ColumnName).Value = Format(.SNO, "0")

            ' The shown value is SS plus one, so a stored 0 prints "1" and a stored 1 prints "2".
            ' The branch further down tests the raw stored SS, not this shown value.
            Me.Fields(ComData.MyData.ShityuInput.SSColumn.ColumnName).Value = Format(.SS + 1, "0")

            Me.Fields(ComData.MyData.ShityuInput.SSITAColumn.ColumnName).Value = Format(.SSITA, "0")

            ' "0.0" keeps one decimal, e.g. 12.34 prints as "12.3".
            Me.Fields(ComData.MyData.ShityuInput.SSWColumn.ColumnName).Value = Format(.SSW, "0.0")

            Me.Fields(ComData.MyData.ShityuInput.SSOColumn.ColumnName).Value = Format(.SSO, "0.0")

            Me.Fields(ComData.MyData.ShityuInput.SHWColumn.ColumnName).Value = Format(.SHW, "0.0")

            Me.Fields(ComData.MyData.ShityuInput.SHOColumn.ColumnName).Value = Format(.SHO, "0.0")

        End With


        ' Results are read from row 1 of ShityuPrint, so that table needs at least two rows.
        With ComData.MyData.ShityuPrint(1)

            Me.Fields(ComData.MyData.ShityuPrint.HTTmaxColumn.ColumnName).Value = Format(.HTTmax, "0.00")

            Me.Fields(ComData.MyData.ShityuPrint.WBMColumn.ColumnName).Value = Format(.WBM, "0.000")

            Me.Fields(ComData.MyData.ShityuPrint.TB1Column.ColumnName).Value = Format(.TB1, "0.00")

            ' Printed with five decimals because these values are small enough that fewer places
            ' would round them toward zero, e.g. 0.000123 shows as "0.00012".
            Me.Fields(ComData.MyData.ShityuPrint.DeleBColumn.ColumnName).Value = Format(.DeleB, "0.00000")

            Me.Fields(ComData.MyData.ShityuPrint.EEBColumn.ColumnName).Value = Format(.EEB, "0.000")

            Me.Fields(ComData.MyData.ShityuPrint.HBBColumn.ColumnName).Value = Format(.HBB, "0.00")

            Me.Fields(ComData.MyData.ShityuPrint.HBTmaxColumn.ColumnName).Value = Format(.HBTmax, "0.00")

            Me.Fields(ComData.MyData.ShityuPrint.HTMmaxColumn.ColumnName).Value = Format(.HTMmax, "0.00")

            Me.Fields(ComData.MyData.ShityuPrint.HTTmaxFColumn.ColumnName).Value = Format(.HTTmaxF, "0.00")

            Me.Fields(ComData.MyData.ShityuPrint.WBMFColumn.ColumnName).Value = Format(.WBMF, "0.000")

            Me.Fields(ComData.MyData.ShityuPrint.TB1FColumn.ColumnName).Value = Format(.TB1F, "0.00")

            Me.Fields(ComData.MyData.ShityuPrint.DeleBFColumn.ColumnName).Value = Format(.DeleBF, "0.00000")

            Me.Fields(ComData.MyData.ShityuPrint.EEBFColumn.ColumnName).Value = Format(.EEBF, "0.000")

            Me.Fields(ComData.MyData.ShityuPrint.HBBFColumn.ColumnName).Value = Format(.HBBF, "0.00")

            Me.Fields(ComData.MyData.ShityuPrint.HBTmaxFColumn.ColumnName).Value = Format(.HBTmaxF, "0.00")

            Me.Fields(ComData.MyData.ShityuPrint.HTMmaxFColumn.ColumnName).Value = Format(.HTMmaxF, "0.00")

            Me.Fields(ComData.MyData.ShityuPrint.W2MColumn.ColumnName).Value = Format(.W2M, "0.0000")

            Me.Fields(ComData.MyData.ShityuPrint.WBEMColumn.ColumnName).Value = Format(.WBEM, "0.000")

            Me.Fields(ComData.MyData.ShityuPrint.HBBEColumn.ColumnName).Value = Format(.HBBE, "0.00")

            Me.Fields(ComData.MyData.ShityuPrint.HBETmaxColumn.ColumnName).Value = Format(.HBETmax, "0.00")

            Me.Fields(ComData.MyData.ShityuPrint.SVS1Column.ColumnName).Value = Format(.SVS1, "0.00")

            ' The stored angle is in radians and is multiplied by 180/PI before formatting, e.g.
            ' 0.5236 becomes "30.0".
            Me.Fields(ComData.MyData.ShityuPrint.SFaiS1Column.ColumnName).Value = Format(.SFaiS1 * 180 / PI, "0.0")

            Me.Fields(ComData.MyData.ShityuPrint.SFaiS2Column.ColumnName).Value = Format(.SFaiS2 * 180 / PI, "0.0")

            Me.Fields(ComData.MyData.ShityuPrint.SVS2Column.ColumnName).Value = Format(.SVS2, "0.00")

            Me.Fields(ComData.MyData.ShityuPrint.SVSColumn.ColumnName).Value = Format(.SVS, "0.00")

            Me.Fields(ComData.MyData.ShityuPrint.SVF1Column.ColumnName).Value = Format(.SVF1, "0.00")

            ' Same radian-to-degree conversion as the S angles above, kept to one decimal.
            Me.Fields(ComData.MyData.ShityuPrint.SFaiF1Column.ColumnName).Value = Format(.SFaiF1 * 180 / PI, "0.0")

            Me.Fields(ComData.MyData.ShityuPrint.SFaiF2Column.ColumnName).Value = Format(.SFaiF2 * 180 / PI, "0.0")

            Me.Fields(ComData.MyData.ShityuPrint.SVF2Column.ColumnName).Value = Format(.SVF2, "0.00")

            Me.Fields(ComData.MyData.ShityuPrint.SVFColumn.ColumnName).Value = Format(.SVF, "0.00")

            Me.Fields(ComData.MyData.ShityuPrint.SVSBColumn.ColumnName).Value = Format(.SVSB, "0.00")

            Me.Fields(ComData.MyData.ShityuPrint.SVFBColumn.ColumnName).Value = Format(.SVFB, "0.00")

            ' Tests the stored SS (shown as 2). A value of exactly 1 fills only the two C results;
            ' any other value fills the E results and the SFaiS11 angle instead, and the set not
            ' chosen gets no value in this handler.
            If ComData.MyData.ShityuInput(0).SS = 1 Then

                Me.Fields(ComData.MyData.ShityuPrint.SHYSCColumn.ColumnName).Value = Format(.SHYSC, "0.00")

                Me.Fields(ComData.MyData.ShityuPrint.SHYFCColumn.ColumnName).Value = Format(.SHYFC, "0.00")

            Else

                ' This angle exists only in the non-1 branch and is converted from radians like
                ' the others.
                Me.Fields(ComData.MyData.ShityuPrint.SFaiS11Column.ColumnName).Value = Format(.SFaiS11 * 180 / PI, "0.0")

                Me.Fields(ComData.MyData.ShityuPrint.SHYSEColumn.ColumnName).Value = Format(.SHYSE, "0.00")

                Me.Fields(ComData.MyData.ShityuPrint.SHYFEColumn.ColumnName).Value = Format(.SHYFE, "0.00")

            End If


            ' These fields are written whatever SS holds, after the branch.
            Me.Fields(ComData.MyData.ShityuPrint.SSIGHColumn.ColumnName).Value = Format(.SSIGH, "0.00")

            Me.Fields(ComData.MyData.ShityuPrint.SSIGWColumn.ColumnName).Value = Format(.SSIGW, "0.000")

            Me.Fields(ComData.MyData.ShityuPrint.SHXColumn.ColumnName).Value = Format(.SHX, "0.00")

            Me.Fields(ComData.MyData.ShityuPrint.SSIGHBColumn.ColumnName).Value = Format(.SSIGHB, "0.00")

            Me.Fields(ComData.MyData.ShityuPrint.SSIGWBColumn.ColumnName).Value = Format(.SSIGWB, "0.000")

            Me.Fields(ComData.MyData.ShityuPrint.SHXBColumn.ColumnName).Value = Format(.SHXB, "0.00")

            Me.Fields(ComData.MyData.ShityuPrint.SEK0Column.ColumnName).Value = Format(.SEK0, "0.00")


            ' The four fields below get values only when HChuTmaxS is not greater than HChuTmaxMS,
            ' with equality counting as printable, e.g. 10.00 against 10.00 prints them and 10.01
            ' against 10.00 does not. Both values come from row 1 of RikakuPrint and are compared
            ' before rounding, so they can look equal on the page while this test still fails.
            If Not (ComData.MyData.RikakuPrint(1).HChuTmaxS > ComData.MyData.RikakuPrint(1).HChuTmaxMS) Then ' 2004/8/16 追加

                ' パックリンク(f)不可の場合は、そもそも張力(SHXof)がマズイ場合しかあり得ない
                ' したがって、Of = Fの話にはならない

                Me.Fields(ComData.MyData.ShityuPrint.QI1Column.ColumnName).Value = Format(.QI1, "0.000")

                Me.Fields(ComData.MyData.ShityuPrint.QI2Column.ColumnName).Value = Format(.QI2, "0.000")

                ' SI1 and SI2 use "0" and print as rounded whole numbers, unlike QI1 and QI2 with
                ' three decimals.
                Me.Fields(ComData.MyData.ShityuPrint.SI1Column.ColumnName).Value = Format(.SI1, "0")

                Me.Fields(ComData.MyData.ShityuPrint.SI2Column.ColumnName).Value = Format(.SI2, "0")
            End If

        End With


        ' The three wire tables WireSyu, WireFuku and WireEi are filled the same way from row 1:
        ' diameter to one decimal, area to two, unit value to four, and the last two values as
        ' whole numbers.
        With ComData.MyData.WireSyu(1)

            Me.Fields(ComData.MyData.WireSyu.DsColumn.ColumnName).Value = Format(.Ds, "0.0")

            Me.Fields(ComData.MyData.WireSyu.AsColumn.ColumnName).Value = Format(._As, "0.00")

            Me.Fields(ComData.MyData.WireSyu.WsColumn.ColumnName).Value = Format(.Ws, "0.0000")

            ' "0" drops the fraction by rounding, so 1234.5 and 1235.4 both print "1235" under the
            ' VB Format rules.
            Me.Fields(ComData.MyData.WireSyu.TsColumn.ColumnName).Value = Format(.Ts, "0")

            Me.Fields(ComData.MyData.WireSyu.EsColumn.ColumnName).Value = Format(.Es, "0")

        End With


        ' Same column layout and formats as the block above, read from a separate table.
        With ComData.MyData.WireFuku(1)

            Me.Fields(ComData.MyData.WireFuku.DfColumn.ColumnName).Value = Format(.Df, "0.0")

            Me.Fields(ComData.MyData.WireFuku.AfColumn.ColumnName).Value = Format(.Af, "0.00")

            Me.Fields(ComData.MyData.WireFuku.WfColumn.ColumnName).Value = Format(.Wf, "0.0000")

            Me.Fields(ComData.MyData.WireFuku.TfColumn.ColumnName).Value = Format(.Tf, "0")

            Me.Fields(ComData.MyData.WireFuku.EfColumn.ColumnName).Value = Format(.Ef, "0")

        End With


        ' Third wire table, same formats again.
        With ComData.MyData.WireEi(1)

            Me.Fields(ComData.MyData.WireEi.DeColumn.ColumnName).Value = Format(.De, "0.0")

            Me.Fields(ComData.MyData.WireEi.AeColumn.ColumnName).Value = Format(.Ae, "0.00")

            Me.Fields(ComData.MyData.WireEi.WeColumn.ColumnName).Value = Format(.We, "0.0000")

            Me.Fields(ComData.MyData.WireEi.TeColumn.ColumnName).Value = Format(.Te, "0")

            Me.Fields(ComData.MyData.WireEi.EeColumn.ColumnName).Value = Format(.Ee, "0")

        End With


        ' The result tables are read at row 1 like their input tables, so every table touched in
        ' this handler must already hold that row.
        With ComData.MyData.WireKekaSyu(1)

            Me.Fields(ComData.MyData.WireKekaSyu.Tmax0_sColumn.ColumnName).Value = Format(.Tmax0_s, "0.00")

            Me.Fields(ComData.MyData.WireKekaSyu.SF2sColumn.ColumnName).Value = Format(.SF2s, "0.0")

            Me.Fields(ComData.MyData.WireKekaSyu.SF3sColumn.ColumnName).Value = Format(.SF3s, "0.0")

        End With


        With ComData.MyData.WireKekaFuku(1)

            Me.Fields(ComData.MyData.WireKekaFuku.Tmax0_fColumn.ColumnName).Value = Format(.Tmax0_f, "0.00")

            Me.Fields(ComData.MyData.WireKekaFuku.SF2fColumn.ColumnName).Value = Format(.SF2f, "0.0")

            Me.Fields(ComData.MyData.WireKekaFuku.SF3fColumn.ColumnName).Value = Format(.SF3f, "0.0")

            Me.Fields(ComData.MyData.WireKekaFuku.Tmax1_fColumn.ColumnName).Value = Format(.Tmax1_f, "0.00")

            ' Unlike Tmax0_f and Tmax1_f above, Tmaxi_f keeps only one decimal.
            Me.Fields(ComData.MyData.WireKekaFuku.Tmaxi_fColumn.ColumnName).Value = Format(.Tmaxi_f, "0.0")

        End With


        ' Only the two SF values are printed from this result table.
        With ComData.MyData.WireKekaEi(1)

            Me.Fields(ComData.MyData.WireKekaEi.SF2eColumn.ColumnName).Value = Format(.SF2e, "0.0")

            Me.Fields(ComData.MyData.WireKekaEi.SF3eColumn.ColumnName).Value = Format(.SF3e, "0.0")

        End With


        With ComData.MyData.RikakuInput(1)

            ' The name is shown as text with a fixed Japanese label in front and gets no numeric
            ' formatting. If the name were null in the dataset, the typed accessor could throw
            ' before the join.
            Me.Fields(ComData.MyData.RikakuInput.NameColumn.ColumnName).Value = "索道名：" & .Name

            ' S2 and L2 are numeric inputs and use their own precisions, three and one decimals.
            Me.Fields(ComData.MyData.RikakuInput.S2Column.ColumnName).Value = Format(.S2, "0.000")

            Me.Fields(ComData.MyData.RikakuInput.L2Column.ColumnName).Value = Format(.L2, "0.0")

        End With


        ' Row 1 of RikakuPrint is the same row that the QI/SI condition above already read.
        With ComData.MyData.RikakuPrint(1)

            Me.Fields(ComData.MyData.RikakuPrint.L3Column.ColumnName).Value = Format(.L3, "0.0")

            ' Abs removes the sign before formatting, so -12.34 and 12.34 both print "12.3", and
            ' the page cannot show the direction.
            Me.Fields(ComData.MyData.RikakuPrint.ArufaColumn.ColumnName).Value = Format(Abs(.Arufa), "0.0")

            Me.Fields(ComData.MyData.RikakuPrint.W1MSColumn.ColumnName).Value = Format(.W1MS, "0.0000")

            Me.Fields(ComData.MyData.RikakuPrint.Ws1SColumn.ColumnName).Value = Format(.Ws1S, "0.00")

            Me.Fields(ComData.MyData.RikakuPrint.L5Column.ColumnName).Value = Format(.L5, "0.0")

            Me.Fields(ComData.MyData.RikakuPrint.PChuSColumn.ColumnName).Value = Format(.PChuS, "0.00")

            Me.Fields(ComData.MyData.RikakuPrint.PChuMSColumn.ColumnName).Value = Format(.PChuMS, "0.00")

            ' I2 is printed as a rounded whole number.
            Me.Fields(ComData.MyData.RikakuPrint.I2Column.ColumnName).Value = Format(.I2, "0")

            Me.Fields(ComData.MyData.RikakuPrint.ZsakuMColumn.ColumnName).Value = Format(.ZsakuM, "0.00")

            Me.Fields(ComData.MyData.RikakuPrint.SSakuMColumn.ColumnName).Value = Format(.SSakuM, "0.0000")

            Me.Fields(ComData.MyData.RikakuPrint.MSakuMColumn.ColumnName).Value = Format(.MSakuM, "0.000")

            Me.Fields(ComData.MyData.RikakuPrint.TmaxiSColumn.ColumnName).Value = Format(.TmaxiS, "0.00")

            ' Five decimals, like the DeleB values earlier.
            Me.Fields(ComData.MyData.RikakuPrint.DeleMColumn.ColumnName).Value = Format(.DeleM, "0.00000")

            Me.Fields(ComData.MyData.RikakuPrint.E0MColumn.ColumnName).Value = Format(.E0M, "0.00")

            Me.Fields(ComData.MyData.RikakuPrint.HSSakuMColumn.ColumnName).Value = Format(.HSSakuM, "0.0000")

            Me.Fields(ComData.MyData.RikakuPrint.HMSakuMColumn.ColumnName).Value = Format(.HMSakuM, "0.00")

            Me.Fields(ComData.MyData.RikakuPrint.HSakuTmaxMColumn.ColumnName).Value = Format(.HSakuTmaxM, "0.0")

            Me.Fields(ComData.MyData.RikakuPrint.TWChuSColumn.ColumnName).Value = Format(.TWChuS, "0.00")

            Me.Fields(ComData.MyData.RikakuPrint.HSChuSColumn.ColumnName).Value = Format(.HSChuS, "0.0000")

            ' This value and HChuTmaxMS below are the pair tested by the QI/SI condition. Both are
            ' printed here whatever that test decides.
            Me.Fields(ComData.MyData.RikakuPrint.HChuTmaxSColumn.ColumnName).Value = Format(.HChuTmaxS, "0.00")

            Me.Fields(ComData.MyData.RikakuPrint.HSChuMSColumn.ColumnName).Value = Format(.HSChuMS, "0.0000")


            ' Printed with the same two decimals as HChuTmaxS, so a reader can compare the pair on
            ' the page.
            Me.Fields(ComData.MyData.RikakuPrint.HChuTmaxMSColumn.ColumnName).Value = Format(.HChuTmaxMS, "0.00")

            Me.Fields(ComData.MyData.RikakuPrint.PChuSFColumn.ColumnName).Value = Format(.PChuSF, "0.00")

            Me.Fields(ComData.MyData.RikakuPrint.PChuMFColumn.ColumnName).Value = Format(.PChuMF, "0.00")

            Me.Fields(ComData.MyData.RikakuPrint.HSChuFColumn.ColumnName).Value = Format(.HSChuF, "0.0000")

            Me.Fields(ComData.MyData.RikakuPrint.HChuTmaxMFColumn.ColumnName).Value = Format(.HChuTmaxMF, "0.00")

            ' OTT and OTTM are printed side by side with the same two-decimal format.
            Me.Fields(ComData.MyData.RikakuPrint.OTTColumn.ColumnName).Value = Format(.OTT, "0.00")

            Me.Fields(ComData.MyData.RikakuPrint.OTTMColumn.ColumnName).Value = Format(.OTTM, "0.00")


            ' The F values mirror the S values written earlier in this block: W1MF with four
            ' decimals and Ws1F with two.
            Me.Fields(ComData.MyData.RikakuPrint.W1MFColumn.ColumnName).Value = Format(.W1MF, "0.0000")

            Me.Fields(ComData.MyData.RikakuPrint.Ws1FColumn.ColumnName).Value = Format(.Ws1F, "0.00")

            Me.Fields(ComData.MyData.RikakuPrint.TWSakuFColumn.ColumnName).Value = Format(.TWSakuF, "0.00")

            Me.Fields(ComData.MyData.RikakuPrint.HSSakuFColumn.ColumnName).Value = Format(.HSSakuF, "0.0000")

            Me.Fields(ComData.MyData.RikakuPrint.HChuTmaxFColumn.ColumnName).Value = Format(.HChuTmaxF, "0.00")

            ' Last assignment of the handler. Any registered field that matches a dataset column
            ' but is not written anywhere above gets no value from this handler.
            Me.Fields(ComData.MyData.RikakuPrint.HSChuMFColumn.ColumnName).Value = Format(.HSChuMF, "0.0000")

        End With

    End Sub


End Class
