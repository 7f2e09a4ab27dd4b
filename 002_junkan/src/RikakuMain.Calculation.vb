Option Explicit On
Option Strict On

Imports junkan.ComData
Imports Gslsn08

Partial Public Class RikakuMain

    Inherits junkan.BaseForm


    ''' <summary>
    ''' Only the clmNo_R column is checked. An empty value is accepted and the edit is committed.
    ''' Any other value must be numeric, from 1 to the dgvJyudan row count, and different from every
    ''' other row's value in this column. For example, with 3 rows in dgvJyudan, 0 and 4 are
    ''' rejected and 3 passes unless another row already shows "3".
    ''' </summary>
    Private Sub dgvRikaku_CellValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles dgvRikaku.CellValidating

        Dim dgv As DataGridView = CType(sender, DataGridView)

        If dgv.Columns.Item(e.ColumnIndex).Name <> clmNo_R.Name Then
            Return
        End If

        If e.FormattedValue.ToString = String.Empty Then
            dgv.EndEdit()
            Return
        Else
            If Not IsNumeric(e.FormattedValue) OrElse CDbl(e.FormattedValue) <= 0 OrElse CDbl(e.FormattedValue) > dgvJyudan.Rows.Count Then
                MsgBox("索道の径間Noに不正なデータがあります。" & vbCrLf & _
                       "上記で入力したの索道径間に存在するか" & vbCrLf & _
                       "確認の上再度入力下さい。", MsgBoxStyle.Exclamation, "入力エラー")
            Else
                ' Compares formatted text with the other rows. The edited row is skipped because
                ' its cell still holds the value from before this edit.
                For bb As Integer = 0 To dgv.Rows.Count - 1
                    If bb = e.RowIndex Then
                        Continue For
                    End If
                    If e.FormattedValue.ToString = dgv(e.ColumnIndex, bb).FormattedValue.ToString Then
                        MsgBox("重複したNoがあります。確認の上再度入力下さい。", MsgBoxStyle.Exclamation, "入力エラー")
                        GoTo ItemNg
                    End If
                Next

                Return
            End If
        End If
' Reached when the range check fails or a duplicate is found. Cancel keeps the cell in edit, and
' CancelEdit puts back the previous value.
ItemNg:
        e.Cancel = True

        dgv.CancelEdit()

    End Sub


    ''' <summary>
    ''' On entering the clml1 column, the span No in column 0 of the same row picks the dgvJyudan
    ''' row whose clmL text is passed to setDgvScope along with "0.0". For example, No 2 reads
    ''' dgvJyudan row index 1. No span No gives "0", and an empty clmL text gives "0.0".
    ''' </summary>
    Private Sub dgvRikaku_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvRikaku.CellEnter

        Dim dgv As DataGridView = CType(sender, DataGridView)

        If dgv.Columns.Item(e.ColumnIndex).Name <> clml1.Name Then
            Return
        End If

        Dim ss As String
        Dim nowNo As Integer

        If dgv(0, e.RowIndex).FormattedValue.ToString = String.Empty Then
            nowNo = -1
        Else
            ' Relies on CellValidating having limited column 0 to 1 through the dgvJyudan row
            ' count, which keeps nowNo - 1 a valid row index.
            nowNo = CInt(dgv(0, e.RowIndex).Value)
        End If

        If nowNo <> -1 Then
            ss = String.Empty & dgvJyudan(clmL.Name, nowNo - 1).FormattedValue.ToString
        Else
            ss = "0"
        End If

        If ss = String.Empty Then
            ss = "0.0"
        End If
        setDgvScope(clml1, 1, "0.0", ss, 0, Nothing, Nothing)

    End Sub

    ''' <summary>
    ''' When rows are added while the current cell is the top-left one, focus moves to column 1, row
    ''' 0 of dgvJyudan, whichever grid raised the event.
    ''' </summary>
    Private Sub ForcusDgv(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowsAddedEventArgs)

        Dim dgv As DataGridView = CType(sender, DataGridView)

        If dgv.CurrentCell Is Nothing Then
            Return
        End If

        If dgv.CurrentCell.ColumnIndex = 0 AndAlso dgv.CurrentCell.RowIndex = 0 Then
            dgv.CurrentCell = dgvJyudan(1, 0)
        End If

    End Sub

    ''' <summary>
    ''' Returns ERR without touching the data when CheckTextNULL_TAB fails. Otherwise calcPre runs
    ''' before inptPre, so AR is set before the unit rows are filled and scaled, and the two
    ''' calculations run on the result.
    ''' </summary>
    Private Function calcStart() As eWIRERESULT
        Dim chk_cnt As System.Windows.Forms.Control = Nothing

        Dim chk_rtn As Boolean = CheckTextNULL_TAB(chk_cnt)
        If chk_rtn = False Then Return eWIRERESULT.ERR

        calcPre()
        inptPre()

        calcStart = RikakuCalcSI.StartCalcSI()


        'cgs用データ作成
        calcStart = RikakuCalcTALNENIX.StartCalcTALNENIX()

    End Function

    ''' <summary>
    ''' For each Jyudan row, AR is atan(Koutei / L) in degrees, rounded to one decimal by Int(x * 10
    ''' + 0.5) / 10. For example, Koutei 10 and L 100 give atan(0.1) = 5.7106°, then 57.606
    ''' truncates to 57, which is 5.7.
    ''' </summary>
    Private Sub calcPre()

        Dim ii As Integer

        With ComData.MyData

            For ii = 0 To ComData.MyData.Jyudan.Rows.Count - 1
                'AR = tanT / L
                .Jyudan(ii).AR = Int(Math.Atan(System.Convert.ToDouble(.Jyudan(ii).Koutei / .Jyudan(ii).L)) * 180 / System.Math.PI * 10 + 0.5) / 10
            Next

        End With

    End Sub

    '計算用データ調整
    'SI単位系へデータ変換
    'In-KgsからCmsに対応
    Private Sub inptPre()
        ' src is the row the user edited in the active UNIT, and dst is the row derived from it.
        Dim src As Integer
        Dim dst As Integer
        If UNIT = SI Then
            src = 0
            dst = 1
        Else
            src = 1
            dst = 0
        End If
        ' Row 0 holds SI values and row 1 TALNENIX values; the row for the active UNIT is the source
        ' and is copied over the other.
        ComData.MyData.RikakuInput(dst).ItemArray = ComData.MyData.RikakuInput(src).ItemArray
        ' In SI, row 0 holds the entered Es and row 1 is produced from it with the tanKG_mm2
        ' conversion, so there is no ×1000 here, although callers still divide row 1 afterwards.
        If UNIT = SI Then     'SI
            ComData.MyData.WireSyu(1).Es = CDbl(Sys.ConvertSn.TaniTrans(CDec(ComData.MyData.WireSyu(0).Es), Sys.ConvertSn.TaniTrans_Type.tanKG_mm2))
        Else                        'TALNENIX
            ' Row-1 stiffness is scaled by 1000 here, divided back by 1000 when the input screen
            ' shows again, and set back when that screen closes; running this twice without that
            ' division scales it twice.
            ComData.MyData.WireSyu(1).Es = ComData.MyData.WireSyu(1).Es * 1000
            ComData.MyData.WireSyu(0).Es = CDbl(Sys.ConvertSn.TaniTrans(CDec(ComData.MyData.WireSyu(1).Es), Sys.ConvertSn.TaniTrans_Type.tanKG_cm2))
        End If

        ' Ef and then Ee follow the same pattern as Es. All three must stay in step because every
        ' caller divides or restores them together.
        If UNIT = SI Then     'SI
            ComData.MyData.WireFuku(1).Ef = CDbl(Sys.ConvertSn.TaniTrans(CDec(ComData.MyData.WireFuku(0).Ef), Sys.ConvertSn.TaniTrans_Type.tanKG_mm2))
        Else                        'TALNENIX
            ComData.MyData.WireFuku(1).Ef = ComData.MyData.WireFuku(1).Ef * 1000
            ComData.MyData.WireFuku(0).Ef = CDbl(Sys.ConvertSn.TaniTrans(CDec(ComData.MyData.WireFuku(1).Ef), Sys.ConvertSn.TaniTrans_Type.tanKG_cm2))
        End If

        If UNIT = SI Then     'SI
            ComData.MyData.WireEi(1).Ee = CDbl(Sys.ConvertSn.TaniTrans(CDec(ComData.MyData.WireEi(0).Ee), Sys.ConvertSn.TaniTrans_Type.tanKG_mm2))
        Else                        'TALNENIX
            ComData.MyData.WireEi(1).Ee = ComData.MyData.WireEi(1).Ee * 1000
            ComData.MyData.WireEi(0).Ee = CDbl(Sys.ConvertSn.TaniTrans(CDec(ComData.MyData.WireEi(1).Ee), Sys.ConvertSn.TaniTrans_Type.tanKG_cm2))
        End If

    End Sub


    'ステータスバーへメッセージをセット
    Protected Overrides Sub helpMsg(ByVal message As String)
        rtxtMsg.Text = message
    End Sub

    '循環式読み込み
    Public Sub loadData(ByVal filePath As String)

        ' Reads into a separate dataset, so a failed ReadXml shows a message and leaves MyData
        ' unchanged.
        Dim loaDs As New DataSetJunkan
        loaDs.Clear()
        Try
            loaDs.ReadXml(filePath)
        Catch ex As Exception
            MsgBox("壊れてます")
            Return
        End Try

        '項目を設定
        cmbSyu.Text = loaDs.WireSyu(0).NameS
        cmbFuku.Text = loaDs.WireFuku(0).NameF
        cmbHiki.Text = loaDs.WireEi(0).NameE
        ' NO and KEI1 are stored 1-based, so value 1 selects combo index 0.
        cmbJyudan.SelectedIndex = CInt(loaDs.RikakuInput(0).NO) - 1
        cmbRikaku.SelectedIndex = CInt(loaDs.RikakuInput(0).KEI1) - 1

        '変更中止
        For Each twf As Binding In ComData.g_bsRikakuInput.CurrencyManager.Bindings
            twf.ControlUpdateMode = System.Windows.Forms.ControlUpdateMode.OnPropertyChanged
        Next

        ComData.MyData.Clear()
        ComData.MyData.Merge(loaDs)

        '変更中止
        For Each twf As Binding In ComData.g_bsRikakuInput.CurrencyManager.Bindings
            twf.ControlUpdateMode = System.Windows.Forms.ControlUpdateMode.Never
        Next

        'データの読み込み
        allTextBoxFormat()
    End Sub

    '参照系の時はデータ渡し
    Public Sub setSansyoData(ByVal Ds As DataSetJunkan)

        '表示を追加（設定操作不能に）
        grpUnit.Enabled = False
        ' Disables the unit controls so the data passed in is viewed in its own unit.
        msUnitChange.Enabled = False

        '項目を設定
        cmbSyu.Text = Ds.WireSyu(0).NameS & " " & Ds.WireSyu(0).Ds.ToString & "[mm]"
        ' The combo text adds each wire's diameter with an [mm] suffix.
        cmbFuku.Text = Ds.WireFuku(0).NameF & " " & Ds.WireFuku(0).Df.ToString & "[mm]"
        cmbHiki.Text = Ds.WireEi(0).NameE & " " & Ds.WireEi(0).De.ToString & "[mm]"
        cmbJyudan.SelectedIndex = CInt(Ds.RikakuInput(0).NO) - 1
        cmbRikaku.SelectedIndex = CInt(Ds.RikakuInput(0).KEI1) - 1

        '変更中止
        For Each twf As Binding In ComData.g_bsRikakuInput.CurrencyManager.Bindings
            twf.ControlUpdateMode = System.Windows.Forms.ControlUpdateMode.OnPropertyChanged
        Next

        'Call inptPre() で呼ばれたので除外
        Ds.WireSyu(1).Es = Ds.WireSyu(1).Es / 1000
        Ds.WireFuku(1).Ef = Ds.WireFuku(1).Ef / 1000
        Ds.WireEi(1).Ee = Ds.WireEi(1).Ee / 1000

        ComData.MyData.Clear()
        ComData.MyData.Merge(Ds)
        ' Moves the binding source to the RikakuInput row whose index equals UNIT.
        ComData.g_bsRikakuInput.Position = UNIT

        '変更中止
        For Each twf As Binding In ComData.g_bsRikakuInput.CurrencyManager.Bindings
            twf.ControlUpdateMode = System.Windows.Forms.ControlUpdateMode.Never
        Next

    End Sub

    '単位変更実行（副処理）
    Friend Sub setUnit(ByVal Unit As Integer)
        chgUnit(Unit, False)
    End Sub

    ' Row 1's Es/Ef/Ee as the last 計算 left them, before they were divided for this screen.
    Private m_fullModulus As Double()

    ''' <summary>
    ''' Owned forms are closed first. The WIRE flag follows whether the result is OK, and SHITU is
    ''' always cleared. ERR exits before the division because inptPre did not run on that path. Each
    ''' other handled result hides this form and shows its result form modally, and RikakuNotOK is
    ''' the only one that gets no setUnit.
    ''' </summary>
    Private Sub CalcClick(ByVal sender As System.Object, ByVal e As System.EventArgs)

        closeOwndForm()

        Dim rtn As eWIRERESULT


        rtn = calcStart()

        If rtn = eWIRERESULT.OK Then
            PINF_setCalcFin(calcType.WIRE, True)
        Else
            PINF_setCalcFin(calcType.WIRE, False)
        End If
        PINF_setCalcFin(calcType.SHITU, False)

        Select Case rtn
            Case eWIRERESULT.ERR        '入力に誤りがある
                Exit Sub
            Case eWIRERESULT.OK
                Dim frmRet As New RikakuResult
                frmRet.setUnit(UNIT)
                Me.Visible = False
                frmRet.ShowDialog(Me)
                frmRet.Dispose()
            Case eWIRERESULT.SYU_NOT_OK     '主索
                Dim frmRet As New SyuNotOK
                frmRet.setUnit(UNIT)
                Me.Visible = False
                frmRet.ShowDialog(Me)
                frmRet.Dispose()
            Case eWIRERESULT.FUKU_NOT_OK    '副索
                Dim frmRet As New FukuNotOK
                frmRet.setUnit(UNIT)
                Me.Visible = False
                frmRet.ShowDialog(Me)
                frmRet.Dispose()
            Case eWIRERESULT.EI_NOT_OK      '曳索
                Dim frmRet As New EiNotOK
                frmRet.setUnit(UNIT)
                Me.Visible = False
                frmRet.ShowDialog(Me)
                frmRet.Dispose()
            Case eWIRERESULT.RIKAKU_NOT_OK  '離隔距離
                Dim frmRet As New RikakuNotOK
                Me.Visible = False
                frmRet.ShowDialog(Me)
                frmRet.Dispose()
        End Select


        '終わる
        ' Only a result screen's 前へ shows this screen again; after メインメニューへ the full value
        ' stays for print all, as a saved study holds it.
        If Me.Visible Then
            ' Keeps the multiplied values so FormClosing can put them back if the user leaves from
            ' here.
            m_fullModulus = {ComData.MyData.WireSyu(1).Es, ComData.MyData.WireFuku(1).Ef, ComData.MyData.WireEi(1).Ee}
            ComData.MyData.WireSyu(1).Es = ComData.MyData.WireSyu(1).Es / 1000
            ComData.MyData.WireFuku(1).Ef = ComData.MyData.WireFuku(1).Ef / 1000
            ComData.MyData.WireEi(1).Ee = ComData.MyData.WireEi(1).Ee / 1000
        End If
    End Sub

    ' Leaving this screen after 前へ gives back the full values divided above, as メインメニューへ on
    ' a result screen leaves them for print all.
    Private Sub RikakuMain_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' m_fullModulus is Nothing until a calculation has returned to this screen. Me.Visible is
        ' still true when btnRet closes the form, so the values are restored on that path.
        If Me.Visible AndAlso m_fullModulus IsNot Nothing Then
            ComData.MyData.WireSyu(1).Es = m_fullModulus(0)
            ComData.MyData.WireFuku(1).Ef = m_fullModulus(1)
            ComData.MyData.WireEi(1).Ee = m_fullModulus(2)
        End If
    End Sub

    '各所の参考図表示
    Private Sub btnSanko_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSanko.Click

        ' At most one dlgImage owned by this form is shown. A second click returns while one is
        ' open.
        Dim myForm As junkan.dlgImage

        For Each owndForm As System.Windows.Forms.Form In OwnedForms
            If TypeOf owndForm Is junkan.dlgImage Then
                Return
            End If
        Next

        myForm = New junkan.dlgImage()

        myForm.Show(Me)

    End Sub

    '一つ前の設定へ
    Private Sub btnRet_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnRet.Click
        ' Shows the owner before closing, so Owner must be set when this form is opened.
        Me.Owner.Visible = True
        Me.Close()
    End Sub

    'メインメニュー
    Private Sub btnMeinMenu_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnMeinMenu.Click

        GotoMainMenu()

    End Sub

    'オーナーフォームの消去
    Private Sub closeOwndForm()

        ' Closes every owned form, such as an open dlgImage, before a calculation runs.
        For Each owndForm As System.Windows.Forms.Form In OwnedForms
            owndForm.Close()
        Next

    End Sub

    '閉じるを無効にする
    <System.Diagnostics.DebuggerStepThrough()> _
    Protected Overrides Sub WndProc(ByRef m As System.Windows.Forms.Message)
        ' The low four bits of WParam in WM_SYSCOMMAND are masked off before comparing with
        ' SC_CLOSE. The close box then runs AppEnd, and the message never reaches the base class,
        ' so the default close does not happen. WM_CLOSE passes through unchanged.
        Select Case m.Msg
            Case WM_SYSCOMMAND
                '閉じる
                If (m.WParam.ToInt32() And &HFFF0) = SC_CLOSE Then
                    AppEnd()
                    Return
                End If
            Case WM_CLOSE
        End Select
        MyBase.WndProc(m)
    End Sub


    ''' <summary>
    ''' The file gets row 1 as inptPre leaves it, multiplied when not in SI. FileMode.Create
    ''' overwrites an existing file, and Finally closes the stream even if Serialize throws.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        ' Fills both unit rows so the saved file holds SI and TALNENIX values.
        inptPre()

        Dim myDialog As New SaveFileDialog

        '設定
        '!!!Array配列をシリアライズできない!!!
        If myDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Dim ser As New System.Xml.Serialization.XmlSerializer(GetType(DataSetJunkan))
            Dim st As New System.IO.FileStream(myDialog.FileName, System.IO.FileMode.Create)
            Try
                ser.Serialize(st, ComData.MyData)
            Finally
                st.Close()
            End Try
        End If

        ' Runs whether or not the dialog was confirmed, because inptPre has already scaled row 1.
        ComData.MyData.WireSyu(1).Es = ComData.MyData.WireSyu(1).Es / 1000
        ComData.MyData.WireFuku(1).Ef = ComData.MyData.WireFuku(1).Ef / 1000
        ComData.MyData.WireEi(1).Ee = ComData.MyData.WireEi(1).Ee / 1000

    End Sub

    ''' <summary>
    ''' DragEnter admits only a single existing file, so filePath(0) is that file.
    ''' </summary>
    Private Sub Label22_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Label22.DragDrop

        Dim filePath As String() = CType(e.Data.GetData(System.Windows.Forms.DataFormats.FileDrop), String())

        loadData(filePath(0))


    End Sub

    ''' <summary>
    ''' The effect stays None, which refuses the drop, when more than one path is dragged or a path
    ''' is not an existing file. A folder fails File.Exists.
    ''' </summary>
    Private Sub Label22_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Label22.DragEnter

        '入力はファイル一つ
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then

            Dim files As String() = CType(e.Data.GetData(DataFormats.FileDrop), String())
            If (files.Length > 1) Then
                Return
            End If

            '実体が存在していれば

            Dim sAFile As String
            For Each sAFile In files
                If System.IO.File.Exists(sAFile) = False Then
                    Return
                End If
            Next

            e.Effect = DragDropEffects.Copy
        End If

    End Sub

    ''' <summary>
    ''' Repeats the calcStart preparation without the input check, runs the SI debug calculation,
    ''' and shows its Viewer modally. It then divides row 1 back, as the other paths through inptPre
    ''' do.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        '開いているsubフォームを閉じる
        closeOwndForm()

        '初期処理(連動したデータのセット）
        calcPre()
        inptPre()

        Dim rslt As eWIRERESULT = RikakuCalcSI.StartCalcSI_Debug()

        Dim dlg As New Viewer
        dlg.Text = "循環式索道検討結果"
        dlg.showDialog(Nothing)


        '終わる
        ComData.MyData.WireSyu(1).Es = ComData.MyData.WireSyu(1).Es / 1000
        ComData.MyData.WireFuku(1).Ef = ComData.MyData.WireFuku(1).Ef / 1000
        ComData.MyData.WireEi(1).Ee = ComData.MyData.WireEi(1).Ee / 1000
    End Sub

End Class
