' Sets up the main input form: it builds shared binding sources, loads the wire table into three
' combo boxes, binds grids and text boxes to ComData's binding sources, and attaches an allowed
' range to each numeric input before hooking up events. The text boxes and the input combo boxes
' all edit the current row of ComData.g_bsRikakuInput. The grids show ComData.g_bsKeikan,
' g_bsRikaku and the three wire sources. Load then stops the data source from pushing values back
' into the bound controls. Shown clears the starting cell of three grids.
Partial Public Class RikakuMain
    Inherits junkan.BaseForm

    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()
        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        ComData.createBingdingSource()
        ' setBinding reads ComData's binding sources, so the ComData call above runs ahead of it.
        getWireData()
        setBinding()
        CenterToScreen()
        ' Auto save starts switched on each time the form is created.
        msAutoSave.Checked = True
        iniScope()
        setHelpMsg()
        setItemName()
        loadAppSetting()

        ' ForcusDgv runs whenever rows are added to dgvJyudan, including rows added through its
        ' data source.
        AddHandler dgvJyudan.RowsAdded, AddressOf ForcusDgv

        ' The three wire combo boxes share one handler, so wireCombIndexChanged must tell them
        ' apart by its sender.
        AddHandler cmbSyu.SelectedIndexChanged, AddressOf wireCombIndexChanged
        AddHandler cmbFuku.SelectedIndexChanged, AddressOf wireCombIndexChanged
        AddHandler cmbHiki.SelectedIndexChanged, AddressOf wireCombIndexChanged
        ' The button and the menu item both start the same calculation handler.
        AddHandler btnCalc.Click, AddressOf CalcClick
        AddHandler msStartCalc.Click, AddressOf CalcClick

    End Sub

    Private Sub RikakuMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim x As Binding
        ' With ControlUpdateMode set to Never, a change made to the data source in code no longer
        ' refreshes the bound controls. Values still flow from the controls into the source.
        For Each x In ComData.g_bsRikakuInput.CurrencyManager.Bindings
            x.ControlUpdateMode = ControlUpdateMode.Never
        Next x

        ' This runs after the bindings exist, so it formats controls that are already bound.
        allTextBoxFormat()

    End Sub

    Private Sub RikakuMain_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        ' Clearing CurrentCell leaves the grid without a highlighted cell when the form first
        ' appears.
        dgvFuku.CurrentCell = Nothing
        dgvEi.CurrentCell = Nothing
        dgvSyu.CurrentCell = Nothing
    End Sub

    Private Function getWireData() As Boolean
        m_wireDT = ClsDB.GetDtWire()

        ' Each combo box gets its own BindingSource over the same table, so each keeps its own
        ' current position. With one shared source, picking a row in one combo box would move the
        ' other two.
        Dim bsSyu As New BindingSource
        Dim bsFuku As New BindingSource
        Dim bsHiki As New BindingSource
        bsSyu.DataSource = m_wireDT
        bsFuku.DataSource = m_wireDT
        bsHiki.DataSource = m_wireDT

        cmbSyu.DataSource = bsSyu
        cmbSyu.DisplayMember = "合成種別名"
        dgvSyu.AutoGenerateColumns = False
        cmbFuku.DataSource = bsFuku
        cmbFuku.DisplayMember = "合成種別名"
        cmbHiki.DataSource = bsHiki
        cmbHiki.DisplayMember = "合成種別名"

    End Function

    Private Function setBinding() As Boolean

        ' The combo box's SelectedItem is written to the NO field of the current input row.
        cmbJyudan.DataBindings.Add("SelectedItem", ComData.g_bsRikakuInput, "NO")
        ' With AutoGenerateColumns off, only the designer's columns are shown, and each is tied to
        ' a field by its DataPropertyName.
        dgvJyudan.AutoGenerateColumns = False
        dgvJyudan.DataSource = ComData.g_bsKeikan
        clmNo.DataPropertyName = "No"
        clmL.DataPropertyName = "L"
        clmKoutei.DataPropertyName = "Koutei"

        cmbRikaku.DataBindings.Add("SelectedItem", ComData.g_bsRikakuInput, "KEI1")
        dgvRikaku.AutoGenerateColumns = False
        dgvRikaku.DataSource = ComData.g_bsRikaku
        clmNo_R.DataPropertyName = "No"
        clml1.DataPropertyName = "LS"
        clmh1.DataPropertyName = "HS1"
        clmh2.DataPropertyName = "HS2"


        ' The three wire grids follow one pattern, with field suffixes s, f and e. The Dan columns
        ' map to the E fields.
        dgvSyu.AutoGenerateColumns = False
        dgvSyu.DataSource = ComData.g_bsWireSyu
        clmDs.DataPropertyName = "Ds"
        clmWs.DataPropertyName = "Ws"
        clmTs.DataPropertyName = "Ts"
        clmAs.DataPropertyName = "As"
        clmDan_s.DataPropertyName = "Es"

        dgvFuku.AutoGenerateColumns = False
        dgvFuku.DataSource = ComData.g_bsWireFuku
        clmDf.DataPropertyName = "Df"
        clmWf.DataPropertyName = "Wf"
        clmTf.DataPropertyName = "Tf"
        clmAf.DataPropertyName = "Af"
        clmDan_f.DataPropertyName = "Ef"

        dgvEi.AutoGenerateColumns = False
        dgvEi.DataSource = ComData.g_bsWireEi
        clmDe.DataPropertyName = "De"
        clmWe.DataPropertyName = "We"
        clmTe.DataPropertyName = "Te"
        clmAe.DataPropertyName = "Ae"
        clmDan_e.DataPropertyName = "Ee"

        ' Every text box binds to the same current row, so together they edit one input record.
        txtName.DataBindings.Add("Text", ComData.g_bsRikakuInput, "Name")
        txtS.DataBindings.Add("Text", ComData.g_bsRikakuInput, "S2")
        txtP1.DataBindings.Add("Text", ComData.g_bsRikakuInput, "P1U")
        txtPh1.DataBindings.Add("Text", ComData.g_bsRikakuInput, "P1H")
        txtP2.DataBindings.Add("Text", ComData.g_bsRikakuInput, "P2U")
        txtPh2.DataBindings.Add("Text", ComData.g_bsRikakuInput, "P2H")
        txtht.DataBindings.Add("Text", ComData.g_bsRikakuInput, "HT")
        txtLd.DataBindings.Add("Text", ComData.g_bsRikakuInput, "L2")
        txtL0.DataBindings.Add("Text", ComData.g_bsRikakuInput, "DL1")
        txtt.DataBindings.Add("Text", ComData.g_bsRikakuInput, "C1")
        txtAh.DataBindings.Add("Text", ComData.g_bsRikakuInput, "AH")
        txtv.DataBindings.Add("Text", ComData.g_bsRikakuInput, "V")
        txtEta.DataBindings.Add("Text", ComData.g_bsRikakuInput, "ETA")

        txtSyuSF.DataBindings.Add("Text", ComData.g_bsRikakuInput, "SyuSF")
        txtFukuSF.DataBindings.Add("Text", ComData.g_bsRikakuInput, "FukuSF")
        txtEiSF.DataBindings.Add("Text", ComData.g_bsRikakuInput, "EiSF")


    End Function

    Private Sub iniScope()


        ' For each text box, the bound strings carry as many decimals as the count passed before
        ' them. For example, txtS passes 3 with "0.001" to "0.600".
        setScope(txtS, 3, "0.001", "0.600", 0, Nothing, Nothing)
        setScope(txtP1, 0, "100", "6000", 0, Nothing, Nothing)
        setScope(txtPh1, 1, "1.0", "900.0", 0, Nothing, Nothing)
        setScope(txtP2, 0, "10", "3000", 0, Nothing, Nothing)
        setScope(txtPh2, 1, "1.0", "900.0", 0, Nothing, Nothing)
        setScope(txtht, 2, "-200.00", "200.00", 0, Nothing, Nothing)
        setScope(txtLd, 1, "10.0", "500.0", 0, Nothing, Nothing)
        setScope(txtL0, 2, "0.00", "3.00", 0, Nothing, Nothing)
        setScope(txtt, 0, "-50", "50", 0, Nothing, Nothing)
        setScope(txtAh, 2, "0.01", "1.00", 0, Nothing, Nothing)
        setScope(txtv, 0, "1", "300", 0, Nothing, Nothing)
        setScope(txtEta, 0, "50", "100", 0, Nothing, Nothing)

        setScope(txtSyuSF, 1, "1.0", "10.0", 0, Nothing, Nothing)
        setScope(txtFukuSF, 1, "1.0", "10.0", 0, Nothing, Nothing)
        setScope(txtEiSF, 1, "1.0", "10.0", 0, Nothing, Nothing)

        ' The grid columns get the same kind of limits, applied through setDgvScope.
        setDgvScope(clmL, 1, "1.0", "999.0", 0, Nothing, Nothing)
        setDgvScope(clmKoutei, 1, "-200.0", "200.0", 0, Nothing, Nothing)

        setDgvScope(clmh1, 1, "-200.0", "200.0", 0, Nothing, Nothing)
        setDgvScope(clmh2, 1, "1.0", "50.0", 0, Nothing, Nothing)

        ' The Dan columns also pass a second range, "10.00" to "200.00" with 2 decimals, after
        ' their first range.
        setDgvScope(clmDan_s, 3, "1.000", "20.000", 2, "10.00", "200.00")
        setDgvScope(clmDan_f, 3, "1.000", "20.000", 2, "10.00", "200.00")
        setDgvScope(clmDan_e, 3, "1.000", "20.000", 2, "10.00", "200.00")

        ' The wire columns use a wide -99999 to 99999 range. Only the T columns pass a second
        ' range.
        setDgvScope(clmDs, 1, "-99999", "99999", 0, Nothing, Nothing)
        setDgvScope(clmWs, 4, "-99999", "99999", 0, Nothing, Nothing)
        setDgvScope(clmAs, 2, "-99999", "99999", 0, Nothing, Nothing)
        setDgvScope(clmTs, 0, "-99999", "99999", 3, "-99999", "99999")

        setDgvScope(clmDf, 1, "-99999", "99999", 0, Nothing, Nothing)
        setDgvScope(clmWf, 4, "-99999", "99999", 0, Nothing, Nothing)
        setDgvScope(clmAf, 2, "-99999", "99999", 0, Nothing, Nothing)
        setDgvScope(clmTf, 0, "-99999", "99999", 3, "-99999", "99999")


        setDgvScope(clmDe, 1, "-99999", "99999", 0, Nothing, Nothing)
        setDgvScope(clmWe, 4, "-99999", "99999", 0, Nothing, Nothing)
        setDgvScope(clmAe, 2, "-99999", "99999", 0, Nothing, Nothing)
        setDgvScope(clmTe, 0, "-99999", "99999", 3, "-99999", "99999")

        setDgvScope(clml1, 1, "0", "999.9", 0, Nothing, Nothing)

    End Sub

End Class
