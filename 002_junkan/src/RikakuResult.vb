' Displays a set of clearance results from the shared ComData.MyData dataset and lets the user
' print them, save the whole dataset as an XML file, or leave the screen. On load only the grid is
' filled, from the Rikaku and RikakuKeka tables. The tension and safety-factor labels are filled
' only through changeUnit, which runs when setUnit is called or a unit radio button is clicked;
' until then they keep their designer text. Printing reads the same radio buttons, so the report's
' unit system matches the screen. WndProc intercepts the window's system close command and calls
' AppEnd instead of closing the form.
Imports System.IO
Imports System.xml
Imports System.Xml.Serialization

''' <summary>
''' Keeps no data of its own besides the message constants; every shown value is read from
''' ComData.MyData at the moment a show method runs.
''' </summary>
Public Class RikakuResult

    '定数
    Const WM_CLOSE As Integer = &H10
    ''' <summary>
    ''' Standard Win32 message and command codes, compared against m.Msg and wParam in WndProc to
    ''' catch closing from the title bar or system menu.
    ''' </summary>
    Const WM_SYSCOMMAND As Int32 = &H112
    Const SC_CLOSE As Int32 = &HF060

    ''' <summary>
    ''' 画面ロード時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub RikakuResult_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'フォームを中央に表示
        Me.CenterToScreen()

        '離隔結果表示
        showRikaku()

    End Sub


    ''' <summary>
    ''' 単位設定
    ''' </summary>
    ''' <param name="Unit"></param>
    ''' <remarks></remarks>
    Friend Sub setUnit(ByVal Unit As Integer)

        ' Setting Checked from code does not raise Click, so the values and unit labels are shown
        ' here through changeUnit. Any nonzero Unit selects TALNENIX.
        If Unit = SI Then
            rdoSI.Checked = True
        Else
            rdoTALNENIX.Checked = True
        End If
        changeUnit(Unit)

    End Sub

    ''' <summary>
    ''' SI単位　クリック時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub rdoSI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoSI.Click

        '単位変更
        '0:SI単位系,1:CGS単位系
        changeUnit(SI)

    End Sub

    ''' <summary>
    ''' CGS単位系　クリック時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub rdoTALNENIX_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoTALNENIX.Click

        '単位変更
        '0:SI単位系,1:CGS単位系
        changeUnit(TALNENIX)

    End Sub

    ''' <summary>
    ''' 単位変換
    ''' </summary>
    ''' <param name="Unit"></param>
    ''' <remarks></remarks>
    Private Sub changeUnit(ByVal Unit As Integer)

        Dim TANI As String

        ' Row 0 of each result table holds SI values and row 1 holds TALNENIX values. showSI and
        ' showTALNENIX read only their own row.
        If Unit = SI Then
            TANI = "[kN]"
            showSI()
        Else
            TANI = "[kgf]"
            showTALNENIX()
        End If

        ' All nine unit labels get the same text, so switching units relabels every tension figure
        ' together with its value.
        lblTani1.Text = TANI
        lblTani2.Text = TANI
        lblTani3.Text = TANI
        lblTani4.Text = TANI
        lblTani5.Text = TANI
        lblTani6.Text = TANI
        lblTani7.Text = TANI
        lblTani8.Text = TANI
        lblTani9.Text = TANI

    End Sub

    ''' <summary>
    ''' 検討結果表示(SI単位)
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub showSI()

        ' In SI, tensions are shown to one decimal place and breaking loads to three. For example,
        ' 12.3456 kN shows as "12.3" or "12.346". In TALNENIX both are shown as whole kgf.
        lblTs1max.Text = Format(ComData.MyData.WireKekaSyu(0).Tmax1_s, "0.0")
        lblTsimax.Text = Format(ComData.MyData.WireKekaSyu(0).Tmaxi_s, "0.0")
        ' Ts comes from WireSyu, not the WireKekaSyu result table used in the lines around it, so
        ' the two tables must both have a row 0.
        lblTs.Text = Format(ComData.MyData.WireSyu(0).Ts, "0.000")
        ' Safety factors keep the "0.0" format in both unit modes; only the force values change
        ' precision.
        lblSF2s.Text = Format(ComData.MyData.WireKekaSyu(0).SF2s, "0.0")
        lblSF3s.Text = Format(ComData.MyData.WireKekaSyu(0).SF3s, "0.0")
        ' One stored value, SyuSF, is shown in two labels; the same pattern holds for FukuSF and
        ' EiSF below.
        lblSyuSF1.Text = Format(ComData.MyData.RikakuInput(0).SyuSF, "0.0")
        lblSyuSF2.Text = Format(ComData.MyData.RikakuInput(0).SyuSF, "0.0")
        lblTf1max.Text = Format(ComData.MyData.WireKekaFuku(0).Tmax1_f, "0.0")
        lblTfimax.Text = Format(ComData.MyData.WireKekaFuku(0).Tmaxi_f, "0.0")
        lblTf.Text = Format(ComData.MyData.WireFuku(0).Tf, "0.000")
        lblSF2f.Text = Format(ComData.MyData.WireKekaFuku(0).SF2f, "0.0")
        lblSF3f.Text = Format(ComData.MyData.WireKekaFuku(0).SF3f, "0.0")
        lblFukuSF1.Text = Format(ComData.MyData.RikakuInput(0).FukuSF, "0.0")
        lblFukuSF2.Text = Format(ComData.MyData.RikakuInput(0).FukuSF, "0.0")
        lblTe1max.Text = Format(ComData.MyData.WireKekaEi(0).Tmax1_e, "0.0")
        lblTeimax.Text = Format(ComData.MyData.WireKekaEi(0).Tmaxi_e, "0.0")
        lblTe.Text = Format(ComData.MyData.WireEi(0).Te, "0.000")
        lblSF2e.Text = Format(ComData.MyData.WireKekaEi(0).SF2e, "0.0")
        lblSF3e.Text = Format(ComData.MyData.WireKekaEi(0).SF3e, "0.0")
        lblEiSF1.Text = Format(ComData.MyData.RikakuInput(0).EiSF, "0.0")
        lblEiSF2.Text = Format(ComData.MyData.RikakuInput(0).EiSF, "0.0")

    End Sub

    ''' <summary>
    ''' 検討結果表示(CGS単位)
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub showTALNENIX()

        ' The "0" format rounds to a whole number, so 1234.6 shows as "1235".
        lblTs1max.Text = Format(ComData.MyData.WireKekaSyu(1).Tmax1_s, "0")
        lblTsimax.Text = Format(ComData.MyData.WireKekaSyu(1).Tmaxi_s, "0")
        lblTs.Text = Format(ComData.MyData.WireSyu(1).Ts, "0")
        lblSF2s.Text = Format(ComData.MyData.WireKekaSyu(1).SF2s, "0.0")
        lblSF3s.Text = Format(ComData.MyData.WireKekaSyu(1).SF3s, "0.0")
        lblSyuSF1.Text = Format(ComData.MyData.RikakuInput(1).SyuSF, "0.0")
        lblSyuSF2.Text = Format(ComData.MyData.RikakuInput(1).SyuSF, "0.0")
        lblTf1max.Text = Format(ComData.MyData.WireKekaFuku(1).Tmax1_f, "0")
        lblTfimax.Text = Format(ComData.MyData.WireKekaFuku(1).Tmaxi_f, "0")
        lblTf.Text = Format(ComData.MyData.WireFuku(1).Tf, "0")
        lblSF2f.Text = Format(ComData.MyData.WireKekaFuku(1).SF2f, "0.0")
        lblSF3f.Text = Format(ComData.MyData.WireKekaFuku(1).SF3f, "0.0")
        lblFukuSF1.Text = Format(ComData.MyData.RikakuInput(1).FukuSF, "0.0")
        lblFukuSF2.Text = Format(ComData.MyData.RikakuInput(1).FukuSF, "0.0")
        lblTe1max.Text = Format(ComData.MyData.WireKekaEi(1).Tmax1_e, "0")
        lblTeimax.Text = Format(ComData.MyData.WireKekaEi(1).Tmaxi_e, "0")
        lblTe.Text = Format(ComData.MyData.WireEi(1).Te, "0")
        lblSF2e.Text = Format(ComData.MyData.WireKekaEi(1).SF2e, "0.0")
        lblSF3e.Text = Format(ComData.MyData.WireKekaEi(1).SF3e, "0.0")
        lblEiSF1.Text = Format(ComData.MyData.RikakuInput(1).EiSF, "0.0")
        lblEiSF2.Text = Format(ComData.MyData.RikakuInput(1).EiSF, "0.0")

    End Sub

    ''' <summary>
    ''' 離隔検討結果表示
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub showRikaku()

        ' The grid gets one row per Rikaku row. RikakuKeka is indexed with the same i, so it needs
        ' at least as many rows as Rikaku. With no Rikaku rows the loop body never runs.
        dgvRikaku.RowCount = ComData.MyData.Rikaku.Rows.Count

        Dim i As Integer

        For i = 0 To ComData.MyData.Rikaku.Rows.Count - 1
            dgvRikaku.Item(0, i).Value = Format(ComData.MyData.Rikaku(i).No, "0")
            ' Two decimal places are always shown, so 0.5 appears as "0.50".
            dgvRikaku.Item(1, i).Value = Format(ComData.MyData.RikakuKeka(i).K2, "0.00")
            ' LS is converted with CStr and no format pattern, so it appears as stored instead of
            ' being rounded like the other columns.
            dgvRikaku.Item(2, i).Value = CStr(ComData.MyData.Rikaku(i).LS)
            dgvRikaku.Item(3, i).Value = Format(ComData.MyData.RikakuKeka(i).Fx2, "0.00")
            dgvRikaku.Item(4, i).Value = Format(ComData.MyData.RikakuKeka(i).FF2, "0.00")
            dgvRikaku.Item(5, i).Value = Format(ComData.MyData.RikakuKeka(i).FF3, "0.00")
            dgvRikaku.Item(6, i).Value = Format(ComData.MyData.RikakuKeka(i).C1, "0.00")

        Next

    End Sub

    ''' <summary>
    ''' 印刷ボタンクリック時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click

        Dim frmViewer As New Viewer()
        ' The report type follows whichever radio button is checked at click time, not the unit
        ' last passed to setUnit.
        If rdoSI.Checked = True Then
            'SI単位
            frmViewer.setRptType(junkan.Viewer.RPT_TYPE.WIRE_SI)
        Else
            'CGS単位
            frmViewer.setRptType(junkan.Viewer.RPT_TYPE.WIRE_TALNENIX)
        End If

        ' The viewer is shown modally with no owner. A form shown with ShowDialog is not disposed
        ' when it closes, so Dispose is called explicitly afterwards.
        frmViewer.showDialog(Nothing)
        frmViewer.Dispose()

    End Sub

    ''' <summary>
    ''' 前へボタンクリック時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack.Click

        ' Owner must have been set by whoever opened this form; it is made visible again before
        ' this form closes.
        Owner.Visible = True
        Me.Close()

    End Sub

    ''' <summary>
    ''' メインメニューへボタンクリック時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnMainMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMainMenu.Click

        Call GotoMainMenu()

    End Sub

    ''' <summary>
    ''' 登録ボタンクリック時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnTouroku_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTouroku.Click

        Dim sfdSaveFile As New System.Windows.Forms.SaveFileDialog

        With sfdSaveFile
            .AddExtension = True                '拡張子追加設定True
            .DefaultExt = "jsk"                '選択されていない場合の規定拡張子：jsk
            ' The suggested file name is taken from the Name field of RikakuInput row 0.
            .FileName = ComData.MyData.RikakuInput(0).Name                 'ファイル名
            .InitialDirectory = "C:\"           '初期表示フォルダ設定
            .Filter = "JSKファイル(*.jsk)|*.jsk;*.jsk"           '表示されるファイルの種類
            .Title = "保存先のファイルを選択してください"      'タイトルバー表示
            ' RestoreDirectory puts the process's current directory back after the dialog closes.
            .RestoreDirectory = True            'フォルダを記憶
            .FilterIndex = 0           '初期表示選択ファイルタイプ
        End With

        ' Nothing is written unless the user confirms with OK.
        If sfdSaveFile.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' The whole DataSetJunkan instance is serialized, so the file holds every table in
            ' MyData, not just the values on this screen.
            Dim xmlS As New XmlSerializer(GetType(DataSetJunkan))

            ' FileMode.Create overwrites an existing file. The Using block closes the stream even
            ' if Serialize throws.
            Using fs As New System.IO.FileStream(sfdSaveFile.FileName, _
                    System.IO.FileMode.Create)
                xmlS.Serialize(fs, ComData.MyData)
                fs.Close()
            End Using
        End If

    End Sub


    ''' <summary>
    ''' Keeps the debugger from stepping into this method, which runs for every window message.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Protected Overrides Sub WndProc(ByRef m As System.Windows.Forms.Message)

        Select Case m.Msg

            Case WM_SYSCOMMAND

                ' Windows uses the low four bits of wParam internally for WM_SYSCOMMAND, so they
                ' are masked off before comparing with SC_CLOSE.
                If (m.WParam.ToInt32 And &HFFF0) = SC_CLOSE Then
                    'ボタンが押された
                    Call AppEnd()
                    ' Returning here skips MyBase.WndProc, so the default close never happens and
                    ' AppEnd handles shutdown instead.
                    Exit Sub
                End If

            ' This case does nothing, so WM_CLOSE still falls through to MyBase.WndProc and is
            ' processed normally, as in Me.Close from btnBack.
            Case WM_CLOSE
                '何もしない

        End Select

        'その他のメッセージは通常の動作
        MyBase.WndProc(m)

    End Sub

End Class
