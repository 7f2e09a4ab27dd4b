''' <summary>
''' Base report that fills every field with preformatted text taken from the first row of each
''' MyData table.
''' </summary>
Public Class Base_ShityuSI
    Inherits DataDynamics.ActiveReports.ActiveReport3


    ''' <summary>
    ''' Adds one report field per column of every MyData table. FetchData finds each field by its
    ''' column name, so any column it sets must exist in some table when this runs.
    ''' </summary>
    Protected Sub Base_ShityuSI_DataInitialize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.DataInitialize
        Dim DT As DataTable
        Dim DC As DataColumn
        ' Every table in the dataset is walked, including any that FetchData never reads, so their
        ' columns also become fields; those fields are never given a value by this class.
        For Each DT In MyData.Tables
            For Each DC In DT.Columns
                Me.Fields.Add(DC.ColumnName)
            Next
        Next
    End Sub

    ''' <summary>
    ''' Each value is stored as a formatted string, so the rounding and number of decimals shown are
    ''' decided here. Every table read needs at least one row, since only row 0 is used.
    ''' </summary>
    Private Sub Base_ShityuSI_FetchData(ByVal sender As Object, ByVal eArgs As DataDynamics.ActiveReports.ActiveReport3.FetchEventArgs) Handles MyBase.FetchData
        ' Indexing the typed table at 0 throws if ShityuInput has no rows, before any field is
        ' set. This row is read once and reused below, while the SS test further down indexes the
        ' table again.
        Dim ShityuInput As DataSetJunkan.ShityuInputRow = MyData.ShityuInput(0)
        ' The With block gives the typed table, whose Column properties supply the field names;
        ' the values come from the row variable.
        With MyData.ShityuInput
            ' The "0" pattern shows no decimals, so if SNO holds a fraction it is rounded: 12.6
            ' prints as 13.
            Me.Fields(.SNOColumn.ColumnName).Value = Format(ShityuInput.SNO, "0")
            ' Prints SS plus one: a stored 0 prints as 1, and the SS = 1 case below prints as 2.
            Me.Fields(.SSColumn.ColumnName).Value = Format(ShityuInput.SS + 1, "0") '修正2017/03/28
            Me.Fields(.SSITAColumn.ColumnName).Value = Format(ShityuInput.SSITA, "0")
            ' SSW, SSO, SHW and SHO all use one decimal, so 12.34 prints as 12.3 and 7 prints as
            ' 7.0.
            Me.Fields(.SSWColumn.ColumnName).Value = Format(ShityuInput.SSW, "0.0")
            Me.Fields(.SSOColumn.ColumnName).Value = Format(ShityuInput.SSO, "0.0")
            Me.Fields(.SHWColumn.ColumnName).Value = Format(ShityuInput.SHW, "0.0")
            Me.Fields(.SHOColumn.ColumnName).Value = Format(ShityuInput.SHO, "0.0")
        End With

        ' This row is fetched only after the ShityuInput fields are set, so an empty ShityuPrint
        ' table leaves those fields filled and throws here.
        Dim ShityuPrint As DataSetJunkan.ShityuPrintRow = MyData.ShityuPrint(0)

        'ページの固定側より撤去
        With MyData.ShityuPrint
            ' Each pattern pads to exactly its number of decimals, so 5 formatted with "0.00"
            ' prints as 5.00 and 3.14159 prints as 3.14.
            Me.Fields(.HTTmaxColumn.ColumnName).Value = Format(ShityuPrint.HTTmax, "0.00")
            Me.Fields(.WBMColumn.ColumnName).Value = Format(ShityuPrint.WBM, "0.000")
            Me.Fields(.TB1Column.ColumnName).Value = Format(ShityuPrint.TB1, "0.00")
            ' Five decimals keep very small values visible: 0.0001234 prints as 0.00012, where
            ' "0.00" would show 0.00.
            Me.Fields(.DeleBColumn.ColumnName).Value = Format(ShityuPrint.DeleB, "0.00000")
            Me.Fields(.EEBColumn.ColumnName).Value = Format(ShityuPrint.EEB, "0.000")
            Me.Fields(.HBBColumn.ColumnName).Value = Format(ShityuPrint.HBB, "0.00")
            Me.Fields(.HBTmaxColumn.ColumnName).Value = Format(ShityuPrint.HBTmax, "0.00")
            Me.Fields(.HTMmaxColumn.ColumnName).Value = Format(ShityuPrint.HTMmax, "0.00")
            ' Each F field uses the same pattern as its counterpart above: HTTmaxF matches HTTmax,
            ' WBMF matches WBM, and so on through HTMmaxF. The two sets therefore print with equal
            ' precision.
            Me.Fields(.HTTmaxFColumn.ColumnName).Value = Format(ShityuPrint.HTTmaxF, "0.00")
            Me.Fields(.WBMFColumn.ColumnName).Value = Format(ShityuPrint.WBMF, "0.000")
            Me.Fields(.TB1FColumn.ColumnName).Value = Format(ShityuPrint.TB1F, "0.00")
            Me.Fields(.DeleBFColumn.ColumnName).Value = Format(ShityuPrint.DeleBF, "0.00000")
            Me.Fields(.EEBFColumn.ColumnName).Value = Format(ShityuPrint.EEBF, "0.000")
            Me.Fields(.HBBFColumn.ColumnName).Value = Format(ShityuPrint.HBBF, "0.00")
            Me.Fields(.HBTmaxFColumn.ColumnName).Value = Format(ShityuPrint.HBTmaxF, "0.00")
            Me.Fields(.HTMmaxFColumn.ColumnName).Value = Format(ShityuPrint.HTMmaxF, "0.00")
            ' Scaled by 1000 before printing, so 0.00125 prints as 1.25.
            Me.Fields(.W2MColumn.ColumnName).Value = Format(ShityuPrint.W2M * 1000, "0.00")
            ' WBEM uses three decimals like WBM and WBMF, and HBBE and HBETmax use two decimals
            ' like their HBB counterparts.
            Me.Fields(.WBEMColumn.ColumnName).Value = Format(ShityuPrint.WBEM, "0.000")
            Me.Fields(.HBBEColumn.ColumnName).Value = Format(ShityuPrint.HBBE, "0.00")
            Me.Fields(.HBETmaxColumn.ColumnName).Value = Format(ShityuPrint.HBETmax, "0.00")

            Me.Fields(.SVS1Column.ColumnName).Value = Format(ShityuPrint.SVS1, "0.00")
            ' Angles are held in radians and printed in degrees, so 0.5236 prints as 30.0.
            Me.Fields(.SFaiS1Column.ColumnName).Value = Format(ShityuPrint.SFaiS1 * 180 / Math.PI, "0.0")
            ' SFaiS2 gets the same radians-to-degrees conversion as SFaiS1, with one decimal after
            ' conversion.
            Me.Fields(.SFaiS2Column.ColumnName).Value = Format(ShityuPrint.SFaiS2 * 180 / Math.PI, "0.0")
            Me.Fields(.SVS2Column.ColumnName).Value = Format(ShityuPrint.SVS2, "0.00")
            Me.Fields(.SVSColumn.ColumnName).Value = Format(ShityuPrint.SVS, "0.00")

            ' The SVF group repeats the SVS group's layout: two decimals for the V values, and
            ' degrees with one decimal for both angles.
            Me.Fields(.SVF1Column.ColumnName).Value = Format(ShityuPrint.SVF1, "0.00")
            Me.Fields(.SFaiF1Column.ColumnName).Value = Format(ShityuPrint.SFaiF1 * 180 / Math.PI, "0.0")
            Me.Fields(.SFaiF2Column.ColumnName).Value = Format(ShityuPrint.SFaiF2 * 180 / Math.PI, "0.0")
            Me.Fields(.SVF2Column.ColumnName).Value = Format(ShityuPrint.SVF2, "0.00")
            Me.Fields(.SVFColumn.ColumnName).Value = Format(ShityuPrint.SVF, "0.00")

            Me.Fields(.SVSBColumn.ColumnName).Value = Format(ShityuPrint.SVSB, "0.00")
            Me.Fields(.SVFBColumn.ColumnName).Value = Format(ShityuPrint.SVFB, "0.00")

            '中央部外径
            If MyData.ShityuInput(0).SS = 1 Then
                ' The test reads the stored SS, not the SS + 1 that is printed. When SS is 1, only
                ' SHYSC and SHYFC are set and SFaiS11, SHYSE and SHYFE stay unset. The else branch
                ' does the reverse.
                Me.Fields(.SHYSCColumn.ColumnName).Value = Format(ShityuPrint.SHYSC, "0.00")
                Me.Fields(.SHYFCColumn.ColumnName).Value = Format(ShityuPrint.SHYFC, "0.00")
            Else
                ' Every SS other than 1 lands here, including 0 and any negative value. SFaiS11 is
                ' converted to degrees like the other angles.
                Me.Fields(.SFaiS11Column.ColumnName).Value = Format(ShityuPrint.SFaiS11 * 180 / Math.PI, "0.0")
                Me.Fields(.SHYSEColumn.ColumnName).Value = Format(ShityuPrint.SHYSE, "0.00")
                Me.Fields(.SHYFEColumn.ColumnName).Value = Format(ShityuPrint.SHYFE, "0.00")
            End If

            '補剛板
            Me.Fields(.SSIGHColumn.ColumnName).Value = Format(ShityuPrint.SSIGH, "0.00")
            ' SSIGW uses three decimals while SSIGH and SHX use two; the binding fields below
            ' follow the same split.
            Me.Fields(.SSIGWColumn.ColumnName).Value = Format(ShityuPrint.SSIGW, "0.000")
            Me.Fields(.SHXColumn.ColumnName).Value = Format(ShityuPrint.SHX, "0.00")
            'バインド材（空欄の場合があるため、両方で処理をおこなう）
            Me.Fields(.SSIGHBColumn.ColumnName).Value = Format(ShityuPrint.SSIGHB, "0.00")
            ' SSIGWB uses three decimals like SSIGW, and SSIGHB and SHXB use two like their plain
            ' counterparts.
            Me.Fields(.SSIGWBColumn.ColumnName).Value = Format(ShityuPrint.SSIGWB, "0.000")
            Me.Fields(.SHXBColumn.ColumnName).Value = Format(ShityuPrint.SHXB, "0.00")

            Me.Fields(.SEK0Column.ColumnName).Value = Format(ShityuPrint.SEK0, "0.00")

            ' Written as Not greater, so QI1, QI2, SI1 and SI2 are also filled when the two values
            ' are equal. When HChuTmaxS is greater, they are left unset.
            If Not (MyData.RikakuPrint(0).HChuTmaxS > MyData.RikakuPrint(0).HChuTmaxMS) Then
                ' The condition above already indexed RikakuPrint(0), so an empty RikakuPrint
                ' table throws there, earlier than the wire section. QI1 and QI2 use three
                ' decimals. SI1 and SI2 below are whole numbers, so 4.7 prints as 5.
                Me.Fields(.QI1Column.ColumnName).Value = Format(ShityuPrint.QI1, "0.000")
                Me.Fields(.QI2Column.ColumnName).Value = Format(ShityuPrint.QI2, "0.000")
                Me.Fields(.SI1Column.ColumnName).Value = Format(ShityuPrint.SI1, "0")
                Me.Fields(.SI2Column.ColumnName).Value = Format(ShityuPrint.SI2, "0")
            End If
        End With

        ' If any of these tables has no row, this throws before any wire or Rikaku field below is
        ' set.
        Dim WireSyu As DataSetJunkan.WireSyuRow = MyData.WireSyu(0)
        Dim WireFuku As DataSetJunkan.WireFukuRow = MyData.WireFuku(0)
        Dim WireEi As DataSetJunkan.WireEiRow = MyData.WireEi(0)
        Dim RikakuInput As DataSetJunkan.RikakuInputRow = MyData.RikakuInput(0)
        Dim RikakuPrint As DataSetJunkan.RikakuPrintRow = MyData.RikakuPrint(0)
        ' The three WireKeka rows are fetched here but read only in their own blocks further down.
        Dim WireKekaSyu As DataSetJunkan.WireKekaSyuRow = MyData.WireKekaSyu(0)
        Dim WireKekaFuku As DataSetJunkan.WireKekaFukuRow = MyData.WireKekaFuku(0)
        Dim WireKekaEi As DataSetJunkan.WireKekaEiRow = MyData.WireKekaEi(0)

        With MyData.WireSyu
            ' Each wire block uses the same five patterns: one decimal for the D value, two for A,
            ' four for W, three for T and two for E.
            Me.Fields(.DsColumn.ColumnName).Value = Format(WireSyu.Ds, "0.0")
            Me.Fields(.AsColumn.ColumnName).Value = Format(WireSyu._As, "0.00")
            ' Four decimals, so 0.12346 prints as 0.1235.
            Me.Fields(.WsColumn.ColumnName).Value = Format(WireSyu.Ws, "0.0000")
            Me.Fields(.TsColumn.ColumnName).Value = Format(WireSyu.Ts, "0.000")
            Me.Fields(.EsColumn.ColumnName).Value = Format(WireSyu.Es, "0.00")
        End With


        With MyData.WireFuku
            ' WireFuku uses exactly the patterns of WireSyu, so both wires print side by side with
            ' equal precision.
            Me.Fields(.DfColumn.ColumnName).Value = Format(WireFuku.Df, "0.0")
            Me.Fields(.AfColumn.ColumnName).Value = Format(WireFuku.Af, "0.00")
            Me.Fields(.WfColumn.ColumnName).Value = Format(WireFuku.Wf, "0.0000")
            Me.Fields(.TfColumn.ColumnName).Value = Format(WireFuku.Tf, "0.000")
            Me.Fields(.EfColumn.ColumnName).Value = Format(WireFuku.Ef, "0.00")
        End With

        With MyData.WireEi
            ' WireEi follows the same patterns as the other two wire tables.
            Me.Fields(.DeColumn.ColumnName).Value = Format(WireEi.De, "0.0")
            Me.Fields(.AeColumn.ColumnName).Value = Format(WireEi.Ae, "0.00")
            Me.Fields(.WeColumn.ColumnName).Value = Format(WireEi.We, "0.0000")
            Me.Fields(.TeColumn.ColumnName).Value = Format(WireEi.Te, "0.000")
            Me.Fields(.EeColumn.ColumnName).Value = Format(WireEi.Ee, "0.00")
        End With

        '施工用データテーブル
        With MyData.WireKekaSyu
            ' Tmax0_s uses two decimals, while the SF values use one, so 3.456 prints as 3.5.
            Me.Fields(.Tmax0_sColumn.ColumnName).Value = Format(WireKekaSyu.Tmax0_s, "0.00")
            Me.Fields(.SF2sColumn.ColumnName).Value = Format(WireKekaSyu.SF2s, "0.0")
            Me.Fields(.SF3sColumn.ColumnName).Value = Format(WireKekaSyu.SF3s, "0.0")
        End With

        With MyData.WireKekaFuku
            ' WireKekaFuku also sets Tmax1_f and Tmaxi_f, which the other two result tables lack.
            ' Tmaxi_f uses one decimal while Tmax0_f and Tmax1_f use two.
            Me.Fields(.Tmax0_fColumn.ColumnName).Value = Format(WireKekaFuku.Tmax0_f, "0.00")
            Me.Fields(.SF2fColumn.ColumnName).Value = Format(WireKekaFuku.SF2f, "0.0")
            Me.Fields(.SF3fColumn.ColumnName).Value = Format(WireKekaFuku.SF3f, "0.0")
            Me.Fields(.Tmax1_fColumn.ColumnName).Value = Format(WireKekaFuku.Tmax1_f, "0.00")
            Me.Fields(.Tmaxi_fColumn.ColumnName).Value = Format(WireKekaFuku.Tmaxi_f, "0.0")
        End With

        With MyData.WireKekaEi
            ' Only SF2e and SF3e are set from WireKekaEi; no Tmax value is printed for it.
            Me.Fields(.SF2eColumn.ColumnName).Value = Format(WireKekaEi.SF2e, "0.0")
            Me.Fields(.SF3eColumn.ColumnName).Value = Format(WireKekaEi.SF3e, "0.0")
        End With

        With MyData.RikakuInput
            ' The label prefix is part of the field value itself rather than a separate text.
            Me.Fields(.NameColumn.ColumnName).Value = "索道名：" & RikakuInput.Name
            ' S2 uses three decimals while L2 uses one, so 1.23456 prints as 1.235.
            Me.Fields(.S2Column.ColumnName).Value = Format(RikakuInput.S2, "0.000")
            Me.Fields(.L2Column.ColumnName).Value = Format(RikakuInput.L2, "0.0")
        End With

        With MyData.RikakuPrint
            Me.Fields(.L3Column.ColumnName).Value = Format(RikakuPrint.L3, "0.0")
            ' Only the magnitude is printed: -12.34 prints as 12.3, and the sign is lost.
            Me.Fields(.ArufaColumn.ColumnName).Value = Format(Math.Abs(RikakuPrint.Arufa), "0.0")
            ' Uses the same scale of 1000 as W2M, so 0.0034 prints as 3.40.
            Me.Fields(.W1MSColumn.ColumnName).Value = Format(RikakuPrint.W1MS * 1000, "0.00")
            Me.Fields(.Ws1SColumn.ColumnName).Value = Format(RikakuPrint.Ws1S, "0.00")
            ' L5 uses one decimal like L3.
            Me.Fields(.L5Column.ColumnName).Value = Format(RikakuPrint.L5, "0.0")

            Me.Fields(.PChuSColumn.ColumnName).Value = Format(RikakuPrint.PChuS, "0.00")
            Me.Fields(.PChuMSColumn.ColumnName).Value = Format(RikakuPrint.PChuMS, "0.00")
            ' I2 is printed as a whole number, so any fraction is rounded away.
            Me.Fields(.I2Column.ColumnName).Value = Format(RikakuPrint.I2, "0")

            Me.Fields(.ZsakuMColumn.ColumnName).Value = Format(RikakuPrint.ZsakuM, "0.00")
            ' SSakuM uses four decimals, MSakuM three and ZsakuM two, so the same value prints
            ' with different precision in each field.
            Me.Fields(.SSakuMColumn.ColumnName).Value = Format(RikakuPrint.SSakuM, "0.0000")
            Me.Fields(.MSakuMColumn.ColumnName).Value = Format(RikakuPrint.MSakuM, "0.000")
            Me.Fields(.TmaxiSColumn.ColumnName).Value = Format(RikakuPrint.TmaxiS, "0.00")
            ' DeleM uses five decimals, matching DeleB and DeleBF above.
            Me.Fields(.DeleMColumn.ColumnName).Value = Format(RikakuPrint.DeleM, "0.00000")
            Me.Fields(.E0MColumn.ColumnName).Value = Format(RikakuPrint.E0M, "0.00")
            Me.Fields(.HSSakuMColumn.ColumnName).Value = Format(RikakuPrint.HSSakuM, "0.0000")
            Me.Fields(.HMSakuMColumn.ColumnName).Value = Format(RikakuPrint.HMSakuM, "0.00")
            Me.Fields(.HSakuTmaxMColumn.ColumnName).Value = Format(RikakuPrint.HSakuTmaxM, "0.0")

            Me.Fields(.TWChuSColumn.ColumnName).Value = Format(RikakuPrint.TWChuS, "0.00")
            Me.Fields(.HSChuSColumn.ColumnName).Value = Format(RikakuPrint.HSChuS, "0.0000")
            ' HChuTmaxS and HChuTmaxMS are the two values compared earlier to decide whether QI1,
            ' QI2, SI1 and SI2 are filled.
            Me.Fields(.HChuTmaxSColumn.ColumnName).Value = Format(RikakuPrint.HChuTmaxS, "0.00")
            Me.Fields(.HSChuMSColumn.ColumnName).Value = Format(RikakuPrint.HSChuMS, "0.0000")
            Me.Fields(.HChuTmaxMSColumn.ColumnName).Value = Format(RikakuPrint.HChuTmaxMS, "0.00")

            Me.Fields(.PChuSFColumn.ColumnName).Value = Format(RikakuPrint.PChuSF, "0.00")
            Me.Fields(.PChuMFColumn.ColumnName).Value = Format(RikakuPrint.PChuMF, "0.00")
            ' HSChuF keeps four decimals like the other HS fields, and HChuTmaxMF keeps two like
            ' the other HChuTmax fields.
            Me.Fields(.HSChuFColumn.ColumnName).Value = Format(RikakuPrint.HSChuF, "0.0000")
            Me.Fields(.HChuTmaxMFColumn.ColumnName).Value = Format(RikakuPrint.HChuTmaxMF, "0.00")

            Me.Fields(.OTTColumn.ColumnName).Value = Format(RikakuPrint.OTT, "0.00")
            Me.Fields(.OTTMColumn.ColumnName).Value = Format(RikakuPrint.OTTM, "0.00")

            ' W1MF is scaled by 1000 like W1MS, so 0.0021 prints as 2.10.
            Me.Fields(.W1MFColumn.ColumnName).Value = Format(RikakuPrint.W1MF * 1000, "0.00")
            Me.Fields(.Ws1FColumn.ColumnName).Value = Format(RikakuPrint.Ws1F, "0.00")
            Me.Fields(.TWSakuFColumn.ColumnName).Value = Format(RikakuPrint.TWSakuF, "0.00")
            Me.Fields(.HSSakuFColumn.ColumnName).Value = Format(RikakuPrint.HSSakuF, "0.0000")
            Me.Fields(.HChuTmaxFColumn.ColumnName).Value = Format(RikakuPrint.HChuTmaxF, "0.00")
            ' This is the last field set. Any field added in DataInitialize but not assigned in
            ' this method keeps no value from this class.
            Me.Fields(.HSChuMFColumn.ColumnName).Value = Format(RikakuPrint.HSChuMF, "0.0000")
        End With

    End Sub


    ''' <summary>
    ''' No cleanup is added here; disposal is passed straight to the ActiveReport3 base class.
    ''' </summary>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

End Class
