' Handles the menu and input side of the clearance study form: it registers help texts and error
' item names, answers the menu commands, switches the unit system between SI and TALNENIX, copies
' a chosen wire rope into the dataset, and checks for empty inputs before calculation. Unit state
' lives in UNIT and in paired dataset rows, where RikakuInput and the three wire tables keep row 0
' for SI and row 1 for TALNENIX. Binding source positions and filters pick which side the form
' shows. CheckTextNULL_TAB walks the controls in tab order and stops at the first empty input,
' focusing it and showing a message.
Option Strict Off
Option Explicit On

Imports PLCMessage.S017EndlessT
Imports DMWire
Imports Gslsn08.Win.Forms

Partial Public Class RikakuMain
    Inherits BaseForm


    ''' <summary>
    ''' Registers one help text per input control through SetCtrMsg and per grid column through
    ''' SetDgvMsg. Range-checked inputs carry $MIN$～$MAX$ markers rather than fixed numbers. The
    ''' elastic modulus columns spell out a separate range for each unit system instead.
    ''' </summary>
    Private Sub setHelpMsg()

        'ヘルプメッセージ
        '<第1版用>
        '前処理部
        SetCtrMsg(cmbJyudan, "  <<索道の径間数>>" & vbCrLf & vbCrLf & _
                                 "　索道の径間数を選択" & vbCrLf & _
                                 " 【選択可能範囲 1～17】", Nothing)
        ' No range is shown because cmbRikaku's list is rebuilt from the chosen span count, capped
        ' at 6, in cmbJyudan_SelectedIndexChanged.
        SetCtrMsg(cmbRikaku, "  <<障害物との離隔検討をする径間数>>" & vbCrLf & vbCrLf & _
                             "　障害物との離隔検討をする径間数を選択" & vbCrLf, Nothing)

        '単位切換部
        SetCtrMsg(rdoTALNENIX, "  <<単位系>>" & vbCrLf & vbCrLf & _
                          "  入力の単位系を【CGS単位系】に切り替えます。", Nothing)
        SetCtrMsg(rdoSI, "  <<単位系>>" & vbCrLf & vbCrLf & _
                         "  入力の単位系を【SI単位系】に切り替えます。", Nothing)

        '入力部
        '種別(ワイヤロープデータより選択)
        SetCtrMsg(cmbSyu, "  <<主索ワイヤロープ>>" & vbCrLf & vbCrLf & _
                          "　主索ワイヤロープを選択" & vbCrLf & _
                          "　追加等は、" & vbCrLf & _
                          "  [ツール]→[ワイヤ・ロープデータメンテナンス]" & vbCrLf & _
                          "  より可能。", Nothing)
        SetCtrMsg(cmbFuku, "  <<復索ワイヤロープ>>" & vbCrLf & vbCrLf & _
                         "　復索ワイヤロープを選択" & vbCrLf & _
                         "　追加等は、" & vbCrLf & _
                         "  [ツール]→[ワイヤ・ロープデータメンテナンス]" & vbCrLf & _
                         "  より可能。", Nothing)
        SetCtrMsg(cmbHiki, "  <<曳索ワイヤロープ>>" & vbCrLf & vbCrLf & _
                         "　曳索ワイヤロープを選択" & vbCrLf & _
                         "　追加等は、" & vbCrLf & _
                         "  [ツール]→[ワイヤ・ロープデータメンテナンス]" & vbCrLf & _
                         "  より可能。", Nothing)
        SetDgvMsg(clmDs, "  <<主索ワイヤ 径 Ds>>" & vbCrLf & vbCrLf & _
                         "　主索ワイヤ 径を表示" & vbCrLf & _
                         " 【単位=mm】", Nothing)
        SetDgvMsg(clmAs, "  <<主索ワイヤ 断面積 As>>" & vbCrLf & vbCrLf & _
                         "　主索ワイヤ 断面積を表示" & vbCrLf & _
                         " 【単位=m㎡】", Nothing)
        SetDgvMsg(clmWs, "  <<主索ワイヤ 単位重量 Ws>>" & vbCrLf & vbCrLf & _
                         "　主索ワイヤ 単位重量を表示" & vbCrLf & _
                         " 【単位=kg/m】", Nothing)
        ' The second text carries TALNENIX units (kgf) and the third SI units (kN); items whose text
        ' does not depend on the unit pass Nothing as the third text.
        SetDgvMsg(clmTs, "  <<主索ワイヤ 切断荷重 Ts>>" & vbCrLf & vbCrLf & _
                         "　主索ワイヤ 切断荷重を表示" & vbCrLf & _
                         " 【単位=kgf】", _
                         "  <<主索ワイヤ 切断荷重 Ts>>" & vbCrLf & vbCrLf & _
                         "　主索ワイヤ 切断荷重を表示" & vbCrLf & _
                         " 【単位=kN】")
        ' The SI bounds are ten times the kgf ones, 1.000 becoming 10.00 and 20.000 becoming
        ' 200.00, which matches 10³ kgf/mm² being about 9.8 kN/mm².
        SetDgvMsg(clmDan_s, "  <<主索の弾性係数>>" & vbCrLf & vbCrLf & _
                            "　主索の弾性係数を入力" & vbCrLf & _
                            "  【入力可能範囲 1.000～20.000】" & vbCrLf & _
                            "  単位=kgf/m㎡ × 10³", _
                            "  <<主索の弾性係数>>" & vbCrLf & vbCrLf & _
                            "　主索の弾性係数を入力" & vbCrLf & _
                            "  【入力可能範囲 10.00～200.00】" & vbCrLf & _
                            "  単位=kN/m㎡")
        SetDgvMsg(clmDf, "  <<復索ワイヤ 径 Df>>" & vbCrLf & vbCrLf & _
                         "　復索ワイヤ 径を表示" & vbCrLf & _
                         " 【単位=mm】", Nothing)
        SetDgvMsg(clmAf, "  <<復索ワイヤ 断面積 Af>>" & vbCrLf & vbCrLf & _
                         "　復索ワイヤ 断面積を表示" & vbCrLf & _
                         " 【単位=m㎡】", Nothing)
        SetDgvMsg(clmWf, "  <<復索ワイヤ 単位重量 Wf>>" & vbCrLf & vbCrLf & _
                         "　復索ワイヤ 単位重量を表示" & vbCrLf & _
                         " 【単位=kg/m】", Nothing)
        SetDgvMsg(clmTf, "  <<復索ワイヤ 切断荷重 Tf>>" & vbCrLf & vbCrLf & _
                         "　復索ワイヤ 切断荷重を表示" & vbCrLf & _
                         " 【単位=kgf】", _
                         "  <<復索ワイヤ 切断荷重 Tf>>" & vbCrLf & vbCrLf & _
                         "　復索ワイヤ 切断荷重を表示" & vbCrLf & _
                         " 【単位=kN】")
        SetDgvMsg(clmDan_f, "  <<復索の弾性係数>>" & vbCrLf & vbCrLf & _
                            "　復索の弾性係数を入力" & vbCrLf & _
                            "  【入力可能範囲 1.000～20.000】" & vbCrLf & _
                            "  単位=kgf/m㎡ × 10³", _
                            "  <<復索の弾性係数>>" & vbCrLf & vbCrLf & _
                            "　復索の弾性係数を入力" & vbCrLf & _
                            "  【入力可能範囲 10.00～200.00】" & vbCrLf & _
                            "  単位=kN/m㎡")
        SetDgvMsg(clmDe, "  <<曳索ワイヤ 径 De>>" & vbCrLf & vbCrLf & _
                         "　曳索ワイヤ 径を表示" & vbCrLf & _
                         " 【単位=mm】", Nothing)
        SetDgvMsg(clmAe, "  <<曳索ワイヤ 断面積 Ae>>" & vbCrLf & vbCrLf & _
                        "　曳索ワイヤ 断面積を表示" & vbCrLf & _
                        " 【単位=m㎡】", Nothing)
        SetDgvMsg(clmWe, "  <<曳索ワイヤ 単位重量 We>>" & vbCrLf & vbCrLf & _
                         "　曳索ワイヤ 単位重量を表示" & vbCrLf & _
                         " 【単位=kg/m】", Nothing)
        SetDgvMsg(clmTe, "  <<曳索ワイヤ 切断荷重 Te>>" & vbCrLf & vbCrLf & _
                         "　曳索ワイヤ 切断荷重を表示" & vbCrLf & _
                         " 【単位=kgf】", _
                         "  <<曳索ワイヤ 切断荷重 Te>>" & vbCrLf & vbCrLf & _
                         "　曳索ワイヤ 切断荷重を表示" & vbCrLf & _
                         " 【単位=kN】")
        SetDgvMsg(clmDan_e, "  <<曳索の弾性係数>>" & vbCrLf & vbCrLf & _
                            "  曳索の弾性係数を入力" & vbCrLf & _
                            "  【入力可能範囲 1.000～20.000】" & vbCrLf & _
                            "  単位=kgf/m㎡ × 10³", _
                            "  <<曳索の弾性係数>>" & vbCrLf & vbCrLf & _
                            "　曳索の弾性係数を入力" & vbCrLf & _
                            "  【入力可能範囲 10.00～200.00】" & vbCrLf & _
                            "  単位=kN/m㎡")
        SetCtrMsg(txtName, "  <<索道名>>" & vbCrLf & vbCrLf & _
                          "　索道名を入力（20文字以内）", Nothing)
        SetCtrMsg(txtS, "  <<中央垂下比>>" & vbCrLf & vbCrLf & _
                                   "　中央垂下比を入力" & vbCrLf & _
                                   " 【入力可能範囲：$MIN$～$MAX$】", Nothing)
        SetCtrMsg(txtP1, "  <<運搬物重量(単荷重運搬時主索側)>>" & vbCrLf & vbCrLf & _
                             "　運搬物重量(単荷重運搬時主索側)を入力" & vbCrLf & _
                             " 【入力可能範囲：$MIN$～$MAX$】" & vbCrLf & vbCrLf & _
                             "  鉄塔部材、重機等の重量。", Nothing)
        SetCtrMsg(txtPh1, "  <<空搬器重量(単荷重運搬時復索側)>>" & vbCrLf & vbCrLf & _
                             "　空搬器重量(単荷重運搬時復索側)を入力" & vbCrLf & _
                             " 【入力可能範囲：$MIN$～$MAX$】", Nothing)
        SetCtrMsg(txtP2, "  <<運搬物重量(多荷重運搬時主索側)>>" & vbCrLf & vbCrLf & _
                         "　運搬物重量(多荷重運搬時主索側)を入力" & vbCrLf & _
                         " 【入力可能範囲：$MIN$～$MAX$】" & vbCrLf & vbCrLf & _
                         "  生コン等の重量。", Nothing)
        SetCtrMsg(txtPh2, "  <<空搬器重量(多荷重運搬時復索側)>>" & vbCrLf & vbCrLf & _
                             "　空搬器重量(多荷重運搬時復索側)を入力" & vbCrLf & _
                             " 【入力可能範囲：$MIN$～$MAX$】" & vbCrLf & vbCrLf & _
                             "  空バッケト等がある場合は、重量を考慮する。", Nothing)
        SetCtrMsg(txtht, "  <<張力補正高低差>>" & vbCrLf & vbCrLf & _
                            "　張力補正高低差を入力" & vbCrLf & _
                            " 【入力可能範囲：$MIN$～$MAX$】", Nothing)
        SetCtrMsg(txtLd, "  <<搬器の間隔>>" & vbCrLf & vbCrLf & _
                            "　搬器の間隔を入力" & vbCrLf & _
                            " 【入力可能範囲：$MIN$～$MAX$】", Nothing)
        SetCtrMsg(txtL0, "  <<積荷による支持点変位置(径間減少量)>>" & vbCrLf & vbCrLf & _
                            "　積荷による支持点変位置(径間減少量)を入力" & vbCrLf & _
                            " 【入力可能範囲：$MIN$～$MAX$】", Nothing)
        SetCtrMsg(txtt, "  <<補正温度差(作業時温度－架設時温度)>>" & vbCrLf & vbCrLf & _
                            "　補正温度差(作業時温度－架設時温度)" & vbCrLf & _
                            " 【入力可能範囲：$MIN$～$MAX$】", Nothing)
        SetCtrMsg(txtAh, "  <<搬器受風面積>>" & vbCrLf & vbCrLf & _
                            "　搬器受風面積を入力" & vbCrLf & _
                            " 【入力可能範囲：$MIN$～$MAX$】", Nothing)
        SetCtrMsg(txtv, "  <<索道の運転速度>>" & vbCrLf & vbCrLf & _
                            "　索道の運転速度を入力" & vbCrLf & _
                            " 【入力可能範囲：$MIN$～$MAX$】", Nothing)
        SetCtrMsg(txtEta, "  <<駆動装置の効率>>" & vbCrLf & vbCrLf & _
                            "　駆動装置の効率を入力" & vbCrLf & _
                            " 【入力可能範囲：$MIN$～$MAX$】", Nothing)
        SetCtrMsg(txtSyuSF, "  <<主索の安全率>>" & vbCrLf & vbCrLf & _
                            "  主索の安全率を入力" & vbCrLf & _
                            " 【入力可能範囲：$MIN$～$MAX$】" & vbCrLf & _
                            "  参考値:2.7 ", Nothing)
        SetCtrMsg(txtFukuSF, "  <<復索の安全率>>" & vbCrLf & vbCrLf & _
                            "  復索の安全率を入力" & vbCrLf & _
                            " 【入力可能範囲：$MIN$～$MAX$】" & vbCrLf & _
                            "  参考値:2.7 ", Nothing)
        SetCtrMsg(txtEiSF, "  <<曳索の安全率>>" & vbCrLf & vbCrLf & _
                            "  曳索の安全率を入力" & vbCrLf & _
                            " 【入力可能範囲：$MIN$～$MAX$】" & vbCrLf & _
                            "  参考値:4.0", Nothing)
        SetDgvMsg(clmL, "  <<径間長>> " & vbCrLf & vbCrLf & _
                         "  径間長を入力" & vbCrLf & _
                         " 【入力可能範囲：$MIN$～$MAX$】", Nothing)
        SetDgvMsg(clmKoutei, "  <<支持点高低差>>" & vbCrLf & vbCrLf & _
                             "  支持点高低差を入力" & vbCrLf & _
                             " 【入力可能範囲：$MIN$～$MAX$】", Nothing)
        SetDgvMsg(clmNo_R, "  <<検討径間 No>>" & vbCrLf & vbCrLf & _
                            "  検討径間 Noを入力" & vbCrLf & _
                            " 【入力可能範囲：$MIN$～$MAX$】", Nothing)
        SetDgvMsg(clml1, "  <<ℓ1>>" & vbCrLf & vbCrLf & _
                            "  ℓ1を入力" & vbCrLf & _
                            " 【入力可能範囲：$MIN$～$MAX$】", Nothing)
        SetDgvMsg(clmh1, "  <<h1>>" & vbCrLf & vbCrLf & _
                            "  h1を入力" & vbCrLf & _
                            " 【入力可能範囲：$MIN$～$MAX$】", Nothing)
        SetDgvMsg(clmh2, "  <<h2>>" & vbCrLf & vbCrLf & _
                            "  h2を入力" & vbCrLf & _
                            " 【入力可能範囲：$MIN$～$MAX$】", Nothing)
    End Sub

    ''' <summary>
    ''' CheckTextNULL_TAB passes ctrl.Tag.ToString to MSG_InputNull for an empty TextBox or
    ''' ComboBox. Any such control reached by the tab walk therefore needs a Tag set here, or that
    ''' call has nothing to convert when the control is found empty.
    ''' </summary>
    Private Sub setItemName()

        'エラー出力用項目名の設定
        txtName.Tag = "索道名"
        txtS.Tag = "中央垂下比"
        txtP1.Tag = "運搬物重量(単荷重運搬時主索側)"
        txtPh1.Tag = "空搬器重量(単荷重運搬時復索側)"
        txtP2.Tag = "運搬物重量(多荷重運搬時主索側)"
        txtPh2.Tag = "空搬器重量(多荷重運搬時復索側)"
        txtht.Tag = "張力補正高低差"
        txtLd.Tag = "搬器の間隔"
        txtL0.Tag = "積荷による支持点変位置"
        txtt.Tag = "補正温度差"
        txtAh.Tag = "搬器受風面積"
        txtv.Tag = "索道の運転速度"
        txtEta.Tag = "駆動装置の効率"
        txtSyuSF.Tag = "主索の安全率"
        txtFukuSF.Tag = "復索の安全率"
        txtEiSF.Tag = "曳索の安全率"
        ' The combo boxes take their item names from Message constants rather than literal text.
        cmbJyudan.Tag = Message.IN_KEIKAN
        cmbRikaku.Tag = Message.IN_RIKAKUKEIKAN
        cmbSyu.Tag = Message.IN_SYU
        cmbFuku.Tag = Message.IN_FUKU
        cmbHiki.Tag = Message.IN_EI

    End Sub

    ''' <summary>
    ''' Msg is False, so no confirmation appears and chgUnit runs its full setup even when the
    ''' stored unit already equals UNIT. This leaves positions, filters and the menu text set at
    ''' startup.
    ''' </summary>
    Private Sub loadAppSetting()

        chgUnit(My.Settings.App_Unit, False)
        msAutoSave.Checked = My.Settings.App_Save

    End Sub

    ''' <summary>
    ''' Writes only the unit. The auto-save flag is written only at form close, in
    ''' autoSaveAppSetting.
    ''' </summary>
    Private Sub saveAppSetting()

        My.Settings.App_Unit = UNIT
        My.Settings.Save()

    End Sub

    ''' <summary>
    ''' The auto-save flag is always stored. The unit is overwritten only while auto-save is
    ''' checked, so with it unchecked the unit saved last through msSaveAppSetting stays the startup
    ''' unit.
    ''' </summary>
    Private Sub autoSaveAppSetting()

        My.Settings.App_Save = msAutoSave.Checked

        If msAutoSave.Checked = True Then
            My.Settings.App_Unit = UNIT
        End If

        My.Settings.Save()

    End Sub

    Private Sub RikakuMain_FormClosed(ByVal sender As System.Object, _
                                      ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed

        '設定の自動保存
        autoSaveAppSetting()

    End Sub

    ''' <summary>
    ''' Runs only after the user confirms. It empties the text boxes, the six dataset tables, the
    ''' five combo boxes and the grid selections, in that order.
    ''' </summary>
    Private Sub msAllClear_Click(ByVal sender As System.Object, _
                            ByVal e As System.EventArgs) Handles msAllClear.Click

        '全解除メニュー
        If MSG_AllClear() = DialogResult.No Then Exit Sub

        ' The local variable only refers to ComData.MyData; setting it to Nothing further down
        ' drops this reference and leaves the shared dataset in place.
        Dim MyData As DataSetJunkan = ComData.MyData

        txtBoxAllClear()

        'データセットはクリアする
        MyData.RikakuInput.valueClear()
        MyData.Jyudan.valueClear()
        MyData.Rikaku.valueClear()
        MyData.WireSyu.valueClear()
        MyData.WireFuku.valueClear()
        MyData.WireEi.valueClear()
        ' The WIRE flag is reset to False here, as in msWireMente_Click and chgUnit, whenever the
        ' wire values are cleared.
        PINF_setCalcFin(calcType.WIRE, False)

        MyData = Nothing

        cmbJyudan.SelectedIndex = -1
        cmbRikaku.SelectedIndex = -1
        cmbSyu.SelectedIndex = -1
        cmbFuku.SelectedIndex = -1
        cmbHiki.SelectedIndex = -1

        ' Text is emptied as well as the index. CheckTextNULL_TAB tests Text, so after a clear
        ' these combos are reported as not entered.
        cmbJyudan.Text = String.Empty
        cmbRikaku.Text = String.Empty
        cmbSyu.Text = String.Empty
        cmbFuku.Text = String.Empty
        cmbHiki.Text = String.Empty

        ' Clearing CurrentCell leaves the wire grids with no selected cell.
        dgvFuku.CurrentCell = Nothing
        dgvEi.CurrentCell = Nothing
        dgvSyu.CurrentCell = Nothing

    End Sub

    ''' <summary>
    ''' Only a Yes result from the maintenance dialog reloads the wire list through getWireData.
    ''' wireCombIndexChanged reads m_wireDT by combo index, so the old selections and the values
    ''' copied from them are dropped after a reload.
    ''' </summary>
    Private Sub msWireMente_Click(ByVal sender As System.Object, _
                          ByVal e As System.EventArgs) Handles msWireMente.Click

        'ワイヤーデータメンテナンスを起動する
        Dim dlg As New FrmWireMainte
        Dim res As DialogResult

        res = dlg.ShowDialog()
        If res = Windows.Forms.DialogResult.Yes Then
            getWireData()
            cmbSyu.SelectedIndex = -1
            cmbFuku.SelectedIndex = -1
            cmbHiki.SelectedIndex = -1

            ComData.MyData.WireSyu.valueClear()
            ComData.MyData.WireFuku.valueClear()
            ComData.MyData.WireEi.valueClear()
            PINF_setCalcFin(calcType.WIRE, False)

        End If
        ' A form shown with ShowDialog is not disposed when it closes, so it is disposed here
        ' explicitly.
        dlg.Dispose()
        dlg = Nothing

    End Sub

    Private Sub msCaluclator_Click(ByVal sender As System.Object, _
                            ByVal e As System.EventArgs) Handles msCaluclator.Click

        '簡易電卓
        Using dlg As New dlgTaniDentaku
            dlg.ShowDialog(Me)
        End Using

    End Sub

    Private Sub msVersion_Click(ByVal sender As System.Object, _
                          ByVal e As System.EventArgs) Handles msVersion.Click

        'バージョン
        Using dlg As New AboutBox1
            dlg.ShowDialog(Me)
        End Using
    End Sub

    Private Sub mmsCut_Click(ByVal sender As System.Object, _
                      ByVal e As System.EventArgs) Handles mmsCut.Click


        '切り取り
        If TypeOf Me.ActiveControl Is System.Windows.Forms.TextBox Then
            DirectCast(Me.ActiveControl, TextBox).Cut()
        End If

    End Sub

    Private Sub msCopy_Click(ByVal sender As System.Object, _
                  ByVal e As System.EventArgs) Handles msCopy.Click

        'コピー
        If TypeOf Me.ActiveControl Is System.Windows.Forms.TextBox Then
            DirectCast(Me.ActiveControl, TextBox).Copy()
        End If


    End Sub

    Private Sub msPaste_Click(ByVal sender As System.Object, _
                  ByVal e As System.EventArgs) Handles msPaste.Click

        '貼り付け
        If TypeOf Me.ActiveControl Is System.Windows.Forms.TextBox Then
            DirectCast(Me.ActiveControl, TextBox).Paste()
        End If

    End Sub

    Private Sub msSaveAppSetting_Click(ByVal sender As System.Object, _
                                     ByVal e As System.EventArgs) Handles msSaveAppSetting.Click

        '起動スイッチ設定保存
        saveAppSetting()

    End Sub

    Private Sub msEnd_Click(ByVal sender As System.Object, _
                      ByVal e As System.EventArgs) Handles msEnd.Click

        '終了メニュー
        AppEnd()

    End Sub

    ''' <summary>
    ''' Unit code 1 means TALNENIX.
    ''' </summary>
    Private Sub rdoTALNENIX_Click(ByVal sender As System.Object, _
                       ByVal e As System.EventArgs) Handles rdoTALNENIX.Click

        '単位系切替メニュー
        chgUnit(TALNENIX)

    End Sub

    ''' <summary>
    ''' chgUnit asks for confirmation; if the user declines, it checks the radio button for the
    ''' current unit again.
    ''' </summary>
    Private Sub rdoSI_Click(ByVal sender As System.Object, _
                     ByVal e As System.EventArgs) Handles rdoSI.Click

        '単位系切替メニュー
        chgUnit(SI)

    End Sub

    ''' <summary>
    ''' Toggles the unit: from SI it goes to TALNENIX, and from any other value of UNIT it goes to
    ''' SI.
    ''' </summary>
    Private Sub msUnitChange_Click(ByVal sender As System.Object, _
                                  ByVal e As System.EventArgs) Handles msUnitChange.Click

        '単位切替チェンジ
        If UNIT = SI Then
            chgUnit(TALNENIX)
        Else
            chgUnit(SI)
        End If

    End Sub

    ''' <summary>
    ''' Switches UNIT and everything that depends on it. It moves the RikakuInput binding to the
    ''' matching row after copying the other row into it, filters the three wire binding sources by
    ''' unit name, and updates the menu text and radio buttons. With Msg True, the user call, it
    ''' asks first and clears the wire selections and values. With Msg False, the startup call, it
    ''' skips the question and only resets the combo indexes.
    ''' </summary>
    Private Sub chgUnit(ByVal setUnit As Integer, _
                        Optional ByVal Msg As Boolean = True)

        '単位系を切り替える
        '引数　setUnit:単位系(0=SI,1=TALNENIX)
        Dim res As DialogResult = Windows.Forms.DialogResult.Yes

        ' Only a user call returns early when the unit is unchanged. With Msg False the setup
        ' always runs, which loadAppSetting relies on.
        If UNIT = setUnit Then
            If Msg = True Then
                Exit Sub
            End If
        End If

        ' The prompt names the target system: from SI it offers CGS [kgf], otherwise SI [KN].
        If Msg = True Then
            If UNIT = SI Then
                res = MSG_UnitChange("CGS単位系[kgf]")
            Else
                res = MSG_UnitChange("SI単位系[KN]")
            End If
        End If

        ' On No, the radio button for the current unit is checked again, because the click has
        ' already checked the other button.
        If res = Windows.Forms.DialogResult.No Then
            If UNIT = SI Then
                rdoSI.Checked = True
            Else
                rdoTALNENIX.Checked = True
            End If
            Exit Sub
        End If

        'UNITに単位系をセット
        UNIT = setUnit

        'ペアとなるDataRowを作成
        ComData.g_bsRikakuInput.Position = setUnit
        If UNIT = SI Then
            ComData.g_bsRikakuInput.Position = 0
            ' RikakuInput holds a pair of rows, row 0 for SI and row 1 for TALNENIX. The row being left
            ' is copied whole into the row being entered, so every number typed so far keeps its
            ' value across the switch, with no kgf/kN conversion.
            ComData.MyData.RikakuInput(0).ItemArray = ComData.MyData.RikakuInput(1).ItemArray
            ' Each wire binding source keeps only rows whose UNIT column holds the text 'SI'; the
            ' other branch uses 'TALNENIX'.
            ComData.g_bsWireSyu.Filter = "UNIT = 'SI'"
            ComData.g_bsWireFuku.Filter = "UNIT = 'SI'"
            ComData.g_bsWireEi.Filter = "UNIT = 'SI'"
            ' The menu text names the other system, the one msUnitChange_Click switches to next.
            msUnitChange.Text = "CGS単位系[kgf]に切替"
        Else
            ComData.g_bsRikakuInput.Position = 1
            ComData.MyData.RikakuInput(1).ItemArray = ComData.MyData.RikakuInput(0).ItemArray
            ComData.g_bsWireSyu.Filter = "UNIT = 'TALNENIX'"
            ComData.g_bsWireFuku.Filter = "UNIT = 'TALNENIX'"
            ComData.g_bsWireEi.Filter = "UNIT = 'TALNENIX'"
            msUnitChange.Text = "SI単位系[kN]に切替"
        End If

        ' A user switch drops the chosen wires, their dataset values and the WIRE flag. The
        ' startup path only resets the combo indexes and keeps the values already in the wire
        ' tables.
        If Msg = True Then
            cmbSyu.SelectedIndex = -1
            cmbSyu.Text = String.Empty
            cmbFuku.SelectedIndex = -1
            cmbFuku.Text = String.Empty
            cmbHiki.SelectedIndex = -1
            cmbHiki.Text = String.Empty
            ComData.MyData.WireSyu.valueClear()
            ComData.MyData.WireFuku.valueClear()
            ComData.MyData.WireEi.valueClear()
            PINF_setCalcFin(calcType.WIRE, False)


        Else
            cmbSyu.SelectedIndex = -1
            cmbFuku.SelectedIndex = -1
            cmbHiki.SelectedIndex = -1
        End If

        dgvFuku.CurrentCell = Nothing
        dgvEi.CurrentCell = Nothing
        dgvSyu.CurrentCell = Nothing

        ' The radio buttons are synced to UNIT because msUnitChange_Click and loadAppSetting reach
        ' here without clicking them.
        If UNIT = SI Then
            rdoSI.Checked = True
        Else
            rdoTALNENIX.Checked = True
        End If

    End Sub

    ''' <summary>
    ''' Sizes the span table and rebuilds the clearance-span list for the chosen span count. With 4
    ''' spans, cmbRikaku offers 1 to 4; with 10 spans it offers 1 to 6. The Rikaku rows are cleared
    ''' because the previous count may no longer fit.
    ''' </summary>
    Private Sub cmbJyudan_SelectedIndexChanged(ByVal sender As System.Object, _
                                               ByVal e As System.EventArgs) _
                               Handles cmbJyudan.SelectedIndexChanged

        '径間数選択
        Dim cmb As ComboBox = DirectCast(sender, ComboBox)

        '入力されていない場合のために、SelectedItemの値を取得
        Dim keikanNum As Integer = CInt(cmb.SelectedItem)
        Dim max As Integer

        'データセットに径間分の行の領域を確保
        ComData.MyData.Jyudan.setNewRow(keikanNum)

        If keikanNum <= 6 Then
            max = keikanNum
        Else
            max = 6
        End If

        cmbRikaku.Items.Clear()
        For i As Integer = 1 To max
            cmbRikaku.Items.Add(i)
        Next

        '離隔行をクリア
        ComData.MyData.Rikaku.Clear()

        '検討径間Noの初期値を設定
        setDgvScope(clmNo_R, 0, "1", keikanNum.ToString, 0, Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' SelectedItem is one of the Integer values added in cmbJyudan_SelectedIndexChanged. With no
    ''' selection CInt gives 0, so setNewRow receives 0.
    ''' </summary>
    Private Sub cmbRikaku_SelectedIndexChanged(ByVal sender As System.Object, _
                                               ByVal e As System.EventArgs) _
                     Handles cmbRikaku.SelectedIndexChanged

        '障害物離隔条件の個数入力時
        Dim cmb As ComboBox = DirectCast(sender, ComboBox)

        '入力されていない場合のために、SelectedItemの値を取得
        Dim rowNum As Integer = CInt(cmb.SelectedItem)

        'データセットに径間分の行の領域を確保
        ComData.MyData.Rikaku.setNewRow(rowNum)
    End Sub

    ''' <summary>
    ''' Copies the chosen wire rope from m_wireDT into both rows of the matching wire table.
    ''' Diameter, calculated area and unit weight go into both rows. The breaking load is taken from
    ''' the SI column for row 0 and from the TALNENIX column for row 1. The target table is chosen
    ''' by comparing the sender's Name with the three wire combos.
    ''' </summary>
    Private Sub wireCombIndexChanged(ByVal sender As System.Object, _
                                           ByVal e As System.EventArgs)


        Dim cmb As ComboBox = DirectCast(sender, ComboBox)
        '単位系によりセットする切断荷重を切り替える。
        '1行目はSI値,2行目はCGS値
        Dim itemT() As String

        ' Index 0 names the SI breaking-load column and index 1 the TALNENIX one, matching the two
        ' WireSyu/WireFuku/WireEi rows (0 = SI, 1 = TALNENIX). Both rows are filled on every selection,
        ' so a later unit switch needs no lookup.
        itemT = {"切断荷重_SI", "切断荷重_TALNENIX"}

        ' Reset paths in msAllClear_Click, msWireMente_Click and chgUnit set SelectedIndex to -1.
        ' Nothing is copied then, and the wire rows keep whatever those paths left in them.
        If cmb.SelectedIndex < 0 Then
            Exit Sub
        End If

        '表示用のテキストを作成する(素線Typeと線種)
        Dim displayStr As String
        Dim i, j, k As Integer
        ' The combo's SelectedIndex is used directly as a row index into m_wireDT, so its items
        ' have to be in the same order as those rows.
        Dim dt As DataTable = m_wireDT

        displayStr = dt.Rows(cmb.SelectedIndex).Item("種別").ToString

        ' The type code only adds a suffix. For example, 種別 with code "2" shows as "<種別> B種",
        ' while code "0" or any code not listed leaves 種別 unchanged.
        Dim wtype As String = dt.Rows(cmb.SelectedIndex).Item("線種").ToString
        Select Case wtype
            Case "0" : displayStr = displayStr
            Case "1" : displayStr &= " A種"
            Case "2" : displayStr &= " B種"
            Case "3" : displayStr &= " C種"
            Case "4" : displayStr &= " G種"
            Case "5" : displayStr &= " 特種"
        End Select
        ' Only the local alias is cleared; the reads below use m_wireDT directly.
        dt = Nothing

        Select Case cmb.Name

            Case Me.cmbSyu.Name

                'データセットに選択されたDataRow
                For i = 0 To 1
                    ComData.MyData.WireSyu(i).NameS = displayStr
                    ComData.MyData.WireSyu(i).Ds = CDbl(m_wireDT.Rows(cmb.SelectedIndex).Item("径"))
                    ComData.MyData.WireSyu(i)._As = CDbl(m_wireDT.Rows(cmb.SelectedIndex).Item("計算断面積"))
                    ComData.MyData.WireSyu(i).Ws = CDbl(m_wireDT.Rows(cmb.SelectedIndex).Item("単位重量"))
                    If i = 0 Then
                        ComData.MyData.WireSyu(i).Ts = CDbl(m_wireDT.Rows(cmb.SelectedIndex).Item(itemT(0)))
                    Else
                        ComData.MyData.WireSyu(i).Ts = CDbl(m_wireDT.Rows(cmb.SelectedIndex).Item(itemT(1)))
                    End If
                Next

            Case Me.cmbFuku.Name

                'データセットに選択されたDataRow
                For j = 0 To 1
                    ComData.MyData.WireFuku(j).NameF = displayStr
                    ComData.MyData.WireFuku(j).Df = CDbl(m_wireDT.Rows(cmb.SelectedIndex).Item("径"))
                    ComData.MyData.WireFuku(j).Af = CDbl(m_wireDT.Rows(cmb.SelectedIndex).Item("計算断面積"))
                    ComData.MyData.WireFuku(j).Wf = CDbl(m_wireDT.Rows(cmb.SelectedIndex).Item("単位重量"))
                    If j = 0 Then
                        ComData.MyData.WireFuku(j).Tf = CDbl(m_wireDT.Rows(cmb.SelectedIndex).Item(itemT(0)))
                    Else
                        ComData.MyData.WireFuku(j).Tf = CDbl(m_wireDT.Rows(cmb.SelectedIndex).Item(itemT(1)))
                    End If

                Next

            Case Me.cmbHiki.Name

                'データセットに選択されたDataRow
                For k = 0 To 1
                    ComData.MyData.WireEi(k).NameE = displayStr
                    ComData.MyData.WireEi(k).De = CDbl(m_wireDT.Rows(cmb.SelectedIndex).Item("径"))
                    ComData.MyData.WireEi(k).Ae = CDbl(m_wireDT.Rows(cmb.SelectedIndex).Item("計算断面積"))
                    ComData.MyData.WireEi(k).We = CDbl(m_wireDT.Rows(cmb.SelectedIndex).Item("単位重量"))
                    If k = 0 Then
                        ComData.MyData.WireEi(k).Te = CDbl(m_wireDT.Rows(cmb.SelectedIndex).Item(itemT(0)))
                    Else
                        ComData.MyData.WireEi(k).Te = CDbl(m_wireDT.Rows(cmb.SelectedIndex).Item(itemT(1)))
                    End If
                Next
        End Select
        'コンボボックスが変更された場合は、baseのdgvを選択されていない状態にする
        setDgvForcus(sender)
    End Sub

    ''' <summary>
    ''' Returns False at the first empty input and sets errCtrl to it. For a TextBox or ComboBox, it
    ''' focuses the control and shows MSG_InputNull with the control's Tag. For a grid, CheckDgvNULL
    ''' focuses the grid and shows its own message. Returns True with errCtrl untouched when nothing
    ''' is empty.
    ''' </summary>
    Public Function CheckTextNULL_TAB(ByRef errCtrl As Control) As Boolean

        'tabindexを指定されているコントロールの未入力チェックを行う
        '引数　errCtrl:nullとなっているコントロールを返す
        Dim clist As List(Of Control) = GetAllControls()
        Dim ctrl As Control

        For Each ctrl In clist
            If TypeOf ctrl Is TextBox OrElse TypeOf ctrl Is TextBox Then

                If DirectCast(ctrl, TextBox).Text = "" Then
                    errCtrl = ctrl
                    errCtrl.Focus()
                    MSG_InputNull(ctrl.Tag.ToString)
                    Return False
                End If
            ElseIf TypeOf ctrl Is ComboBox Then
                If DirectCast(ctrl, ComboBox).Text = "" Then
                    errCtrl = ctrl
                    errCtrl.Focus()
                    MSG_InputNull(ctrl.Tag.ToString)
                    Return False
                End If
            ElseIf TypeOf ctrl Is DataGridView OrElse _
                    TypeOf ctrl Is DataGridView_Cust Then
                If CheckDgvNULL(ctrl) = False Then
                    errCtrl = ctrl
                    Return False
                End If
            End If
        Next

        Return True

    End Function

    ''' <summary>
    ''' Only dgvJyudan and dgvRikaku get a full cell check. The wire grids go to CheckDgvDansei, and
    ''' every other grid passes. The table is read by index, so grid row i and column j are assumed
    ''' to show table row i and column j.
    ''' </summary>
    Private Function CheckDgvNULL(ByVal ctrl As Control) As Boolean

        '検査対象のコントロールがDataGridViewの場合の検査関数
        'ctrl:検査対象のコントロール
        '検査対象のDataTable
        Dim dgv As DataGridView = DirectCast(ctrl, DataGridView)
        Dim dt As DataTable = Nothing
        Dim dr As DataRow
        Dim i, j As Integer
        Dim dgvTag As String = Nothing

        If ctrl Is dgvJyudan Then
            dt = ComData.MyData.Jyudan
            dgvTag = "縦断条件"
        ElseIf ctrl Is dgvRikaku Then
            dt = ComData.MyData.Rikaku
            dgvTag = "障害物との離隔条件"
        ElseIf ctrl Is dgvSyu OrElse _
                ctrl Is dgvFuku OrElse _
                ctrl Is dgvEi Then
            Return CheckDgvDansei(dgv)
        Else
            Return True
        End If

        '全て入っていないとエラーとする。
        For i = 0 To dgv.RowCount - 1
            dr = dt.Rows(i)
            For j = 0 To dgv.ColumnCount - 1
                If dr.IsNull(j) Then
                    dgv.Focus()
                    dgv.CurrentCell = dgv(j, i)

                    MessageBoxCust.Show(dgvTag & "の【" & (i + 1).ToString & "行目の " & dgv.Columns(j).HeaderText & _
                            "】が未入力です。" & vbCrLf & "入力項目を確認してください。", _
                            "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Return False

                End If
            Next j


        Next i

        Return True

    End Function

    ''' <summary>
    ''' Checks only the cell in column 4 of the first grid row, which the message calls the elastic
    ''' modulus. Its name in the message follows whichever of the three wire grids was passed in.
    ''' </summary>
    Private Function CheckDgvDansei(ByVal dgv As DataGridView) As Boolean

        'dgvが主索・復索・曳索の時のエラーチェック
        Dim wiComName As String = String.Empty

        ' DBNull.ToString returns an empty string, so a DBNull cell counts as not entered.
        If dgv(4, 0).Value.ToString = String.Empty Then
            dgv.Focus()
            dgv.CurrentCell = dgv(4, 0)
            If dgv Is dgvSyu Then wiComName = "主索"
            If dgv Is dgvFuku Then wiComName = "復索"
            If dgv Is dgvEi Then wiComName = "曳索"
            MessageBoxCust.Show(wiComName & "ワイヤーロープの【弾性係数】が未入力です。" & vbCrLf & "入力項目を確認してください。", _
                    "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Warning)

            Return False
        End If

        Return True

    End Function

    ''' <summary>
    ''' GetNextControl with forward set to True walks the tab order down into nested containers. The
    ''' list therefore holds containers and their children, in the order the checks visit them.
    ''' </summary>
    Public Function GetAllControls() As List(Of Control)

        '現在開いているフォーム上の全てのコントロールを操作
        '返り値は、全てのコントロールを格納したList(Of Control)

        Dim lst As New List(Of Control)
        Dim ctrl As Control = Me.GetNextControl(Me, True)

        Do
            lst.Add(ctrl)
            ctrl = Me.GetNextControl(ctrl, True)
            If ctrl Is Nothing Then Exit Do
        Loop

        Return lst

    End Function

    ''' <summary>
    ''' Compares the sender with each wire combo and clears the current cell of its grid; any other
    ''' sender changes nothing.
    ''' </summary>
    Private Sub setDgvForcus(ByVal sender As Object)

        'コンボボックスが変更された場合は、baseのdgvを選択されていない状態にする
        If sender.Equals(cmbSyu) Then
            dgvSyu.CurrentCell = Nothing
        ElseIf sender.Equals(cmbFuku) Then
            dgvFuku.CurrentCell = Nothing
        ElseIf sender.Equals(cmbHiki) Then
            dgvEi.CurrentCell = Nothing
        End If

    End Sub


End Class
