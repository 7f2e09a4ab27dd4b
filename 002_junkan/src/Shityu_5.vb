''' <summary>
''' Lays out one printed page of a cable-tension table as an ActiveReports report derived from
''' Base_ShityuSI. InitializeComponent creates every label, places it at an absolute position in
''' inches and adds all of them to the single Detail section. Labels with a DataField are filled
''' from the bound data field of that name, and the rest carry fixed captions. Columns cover working
''' time (16 m wind) and storm time (55 m wind), each split into high-support-point tension and
''' horizontal tension. Rows cover single-load and multi-load cases for three cable kinds, in kN.
''' </summary>
Public Class Shityu_5
    Inherits Base_ShityuSI

    ''' <summary>
    ''' InitializeComponent must run before any code reads the label fields, since they hold Nothing
    ''' until it does.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' The height of about 10.24 in fills most of the A4 page, which has zero margins, and
    ''' NewPage.After starts a new page after each printing of this section.
    ''' </summary>
    Private WithEvents Detail As DataDynamics.ActiveReports.Detail
    Friend WithEvents Label24 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' Cells draw only left and top borders, with right borders added on the rightmost column and
    ''' bottom borders on the last row, so neighbouring cells share single lines; keep this pattern
    ''' when moving or adding cells.
    ''' </summary>
    Friend WithEvents Label11 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label12 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label13 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label14 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label15 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label16 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label17 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label18 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label42 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' Holds the first working-time multi-load horizontal value; the storm-time block has no
    ''' multi-load rows at all.
    ''' </summary>
    Friend WithEvents Label45 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label46 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label53 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label54 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' A fixed dash with no field, like Label36 and Label39, fills the horizontal-tension cell of
    ''' the last row.
    ''' </summary>
    Friend WithEvents Label61 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label62 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label47 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label48 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label49 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label50 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label55 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label56 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label57 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label3 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label4 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label1 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label26 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label34 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label43 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label51 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label59 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label2 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label27 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label35 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label44 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label52 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label60 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label5 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label20 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label29 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label37 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label6 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label19 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label28 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label36 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label7 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label21 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label30 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label38 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label8 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label22 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label31 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label39 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label10 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label25 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label33 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label41 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label9 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label23 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label32 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label40 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' Its right edge, 4.527559 + 2.165354 = 6.692913 in, lines up with the table's right edge,
    ''' 4.199475 + 2.493438.
    ''' </summary>
    Friend WithEvents Label58 As DataDynamics.ActiveReports.Label

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Detail = New DataDynamics.ActiveReports.Detail
        Me.Label24 = New DataDynamics.ActiveReports.Label
        Me.Label11 = New DataDynamics.ActiveReports.Label
        Me.Label12 = New DataDynamics.ActiveReports.Label
        Me.Label13 = New DataDynamics.ActiveReports.Label
        Me.Label14 = New DataDynamics.ActiveReports.Label
        Me.Label15 = New DataDynamics.ActiveReports.Label
        Me.Label16 = New DataDynamics.ActiveReports.Label
        Me.Label17 = New DataDynamics.ActiveReports.Label
        Me.Label18 = New DataDynamics.ActiveReports.Label
        Me.Label42 = New DataDynamics.ActiveReports.Label
        Me.Label45 = New DataDynamics.ActiveReports.Label
        Me.Label46 = New DataDynamics.ActiveReports.Label
        Me.Label53 = New DataDynamics.ActiveReports.Label
        Me.Label54 = New DataDynamics.ActiveReports.Label
        Me.Label61 = New DataDynamics.ActiveReports.Label
        Me.Label62 = New DataDynamics.ActiveReports.Label
        Me.Label47 = New DataDynamics.ActiveReports.Label
        Me.Label48 = New DataDynamics.ActiveReports.Label
        Me.Label49 = New DataDynamics.ActiveReports.Label
        Me.Label50 = New DataDynamics.ActiveReports.Label
        Me.Label55 = New DataDynamics.ActiveReports.Label
        Me.Label56 = New DataDynamics.ActiveReports.Label
        Me.Label57 = New DataDynamics.ActiveReports.Label
        Me.Label3 = New DataDynamics.ActiveReports.Label
        Me.Label4 = New DataDynamics.ActiveReports.Label
        Me.Label1 = New DataDynamics.ActiveReports.Label
        Me.Label26 = New DataDynamics.ActiveReports.Label
        Me.Label34 = New DataDynamics.ActiveReports.Label
        Me.Label43 = New DataDynamics.ActiveReports.Label
        Me.Label51 = New DataDynamics.ActiveReports.Label
        Me.Label59 = New DataDynamics.ActiveReports.Label
        Me.Label2 = New DataDynamics.ActiveReports.Label
        Me.Label27 = New DataDynamics.ActiveReports.Label
        Me.Label35 = New DataDynamics.ActiveReports.Label
        Me.Label44 = New DataDynamics.ActiveReports.Label
        Me.Label52 = New DataDynamics.ActiveReports.Label
        Me.Label60 = New DataDynamics.ActiveReports.Label
        Me.Label5 = New DataDynamics.ActiveReports.Label
        Me.Label20 = New DataDynamics.ActiveReports.Label
        Me.Label29 = New DataDynamics.ActiveReports.Label
        Me.Label37 = New DataDynamics.ActiveReports.Label
        Me.Label6 = New DataDynamics.ActiveReports.Label
        Me.Label19 = New DataDynamics.ActiveReports.Label
        Me.Label28 = New DataDynamics.ActiveReports.Label
        Me.Label36 = New DataDynamics.ActiveReports.Label
        Me.Label7 = New DataDynamics.ActiveReports.Label
        Me.Label21 = New DataDynamics.ActiveReports.Label
        Me.Label30 = New DataDynamics.ActiveReports.Label
        Me.Label38 = New DataDynamics.ActiveReports.Label
        Me.Label8 = New DataDynamics.ActiveReports.Label
        Me.Label22 = New DataDynamics.ActiveReports.Label
        Me.Label31 = New DataDynamics.ActiveReports.Label
        Me.Label39 = New DataDynamics.ActiveReports.Label
        Me.Label10 = New DataDynamics.ActiveReports.Label
        Me.Label25 = New DataDynamics.ActiveReports.Label
        Me.Label33 = New DataDynamics.ActiveReports.Label
        Me.Label41 = New DataDynamics.ActiveReports.Label
        Me.Label9 = New DataDynamics.ActiveReports.Label
        Me.Label23 = New DataDynamics.ActiveReports.Label
        Me.Label32 = New DataDynamics.ActiveReports.Label
        Me.Label40 = New DataDynamics.ActiveReports.Label
        Me.Label58 = New DataDynamics.ActiveReports.Label
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label61, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label62, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label55, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label56, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label57, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label59, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label60, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label58, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.ColumnSpacing = 0.0!
        Me.Detail.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.Label24, Me.Label11, Me.Label12, Me.Label13, Me.Label14, Me.Label15, Me.Label16, Me.Label17, Me.Label18, Me.Label42, Me.Label45, Me.Label46, Me.Label53, Me.Label54, Me.Label61, Me.Label62, Me.Label47, Me.Label48, Me.Label49, Me.Label50, Me.Label55, Me.Label56, Me.Label57, Me.Label3, Me.Label4, Me.Label1, Me.Label26, Me.Label34, Me.Label43, Me.Label51, Me.Label59, Me.Label2, Me.Label27, Me.Label35, Me.Label44, Me.Label52, Me.Label60, Me.Label5, Me.Label20, Me.Label29, Me.Label37, Me.Label6, Me.Label19, Me.Label28, Me.Label36, Me.Label7, Me.Label21, Me.Label30, Me.Label38, Me.Label8, Me.Label22, Me.Label31, Me.Label39, Me.Label10, Me.Label25, Me.Label33, Me.Label41, Me.Label9, Me.Label23, Me.Label32, Me.Label40, Me.Label58})
        Me.Detail.Height = 10.23622!
        Me.Detail.Name = "Detail"
        Me.Detail.NewPage = DataDynamics.ActiveReports.NewPage.After
        '
        'Label24
        '
        Me.Label24.Height = 0.1968504!
        Me.Label24.Left = 0.0!
        Me.Label24.Name = "Label24"
        Me.Label24.Style = "text-align: left; "
        Me.Label24.Text = "5. 索張力"
        Me.Label24.Top = 0.0!
        Me.Label24.Width = 2.165354!
        '
        'Label11
        '
        Me.Label11.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label11.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label11.Height = 0.7874015!
        Me.Label11.Left = 0.1312336!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = ""
        Me.Label11.Text = "荷重条件"
        Me.Label11.Top = 0.328084!
        Me.Label11.Width = 0.7874015!
        '
        'Label12
        '
        Me.Label12.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label12.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label12.Height = 0.7874015!
        Me.Label12.Left = 0.9186351!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = ""
        Me.Label12.Text = "索区分"
        Me.Label12.Top = 0.328084!
        Me.Label12.Width = 0.7874016!
        '
        'Label13
        '
        Me.Label13.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label13.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label13.Height = 0.2624672!
        Me.Label13.Left = 1.706037!
        Me.Label13.Name = "Label13"
        Me.Label13.Style = ""
        Me.Label13.Text = "作業時（16m風速）"
        Me.Label13.Top = 0.328084!
        Me.Label13.Width = 2.493438!
        '
        'Label14
        '
        Me.Label14.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label14.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label14.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label14.Height = 0.2624672!
        Me.Label14.Left = 4.199475!
        Me.Label14.Name = "Label14"
        Me.Label14.Style = ""
        Me.Label14.Text = "暴風時（55m風速）"
        Me.Label14.Top = 0.328084!
        Me.Label14.Width = 2.493438!
        '
        'Label15
        '
        Me.Label15.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label15.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label15.Height = 0.2624672!
        Me.Label15.Left = 1.706037!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = ""
        Me.Label15.Text = "高支持点張力"
        Me.Label15.Top = 0.5905512!
        Me.Label15.Width = 1.246719!
        '
        'Label16
        '
        Me.Label16.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label16.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label16.Height = 0.2624672!
        Me.Label16.Left = 2.952756!
        Me.Label16.Name = "Label16"
        Me.Label16.Style = ""
        Me.Label16.Text = "水平張力"
        Me.Label16.Top = 0.5905512!
        Me.Label16.Width = 1.246719!
        '
        'Label17
        '
        Me.Label17.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label17.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label17.Height = 0.2624672!
        Me.Label17.Left = 4.199475!
        Me.Label17.Name = "Label17"
        Me.Label17.Style = ""
        Me.Label17.Text = "高支持点張力"
        Me.Label17.Top = 0.5905512!
        Me.Label17.Width = 1.246719!
        '
        'Label18
        '
        Me.Label18.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label18.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label18.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label18.Height = 0.2624672!
        Me.Label18.Left = 5.446194!
        Me.Label18.Name = "Label18"
        Me.Label18.Style = ""
        Me.Label18.Text = "水平張力"
        Me.Label18.Top = 0.5905512!
        Me.Label18.Width = 1.246719!
        '
        'Label42
        '
        Me.Label42.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label42.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label42.Height = 0.7874015!
        Me.Label42.Left = 0.1312336!
        Me.Label42.Name = "Label42"
        Me.Label42.Style = ""
        Me.Label42.Text = "単荷重"
        Me.Label42.Top = 1.115486!
        Me.Label42.Width = 0.7874015!
        '
        'Label45
        '
        Me.Label45.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label45.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label45.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label45.DataField = "HTMmax"
        Me.Label45.Height = 0.2624672!
        Me.Label45.Left = 3.412073!
        Me.Label45.Name = "Label45"
        Me.Label45.Style = ""
        Me.Label45.Text = "HTMmax"
        Me.Label45.Top = 1.902887!
        Me.Label45.Width = 0.7874016!
        '
        'Label46
        '
        Me.Label46.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label46.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label46.Height = 0.2624672!
        Me.Label46.Left = 2.952756!
        Me.Label46.Name = "Label46"
        Me.Label46.Style = ""
        Me.Label46.Text = "Hs'"
        Me.Label46.Top = 1.902887!
        Me.Label46.Width = 0.4593176!
        '
        'Label53
        '
        Me.Label53.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label53.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label53.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label53.DataField = "HTMmaxF"
        Me.Label53.Height = 0.2624672!
        Me.Label53.Left = 3.412073!
        Me.Label53.Name = "Label53"
        Me.Label53.Style = ""
        Me.Label53.Text = "HTMmaxF"
        Me.Label53.Top = 2.165354!
        Me.Label53.Width = 0.7874016!
        '
        'Label54
        '
        Me.Label54.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label54.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label54.Height = 0.2624672!
        Me.Label54.Left = 2.952756!
        Me.Label54.Name = "Label54"
        Me.Label54.Style = ""
        Me.Label54.Text = "Hf'"
        Me.Label54.Top = 2.165354!
        Me.Label54.Width = 0.4593176!
        '
        'Label61
        '
        Me.Label61.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label61.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label61.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label61.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label61.Height = 0.2624672!
        Me.Label61.Left = 3.412073!
        Me.Label61.Name = "Label61"
        Me.Label61.Style = ""
        Me.Label61.Text = "-"
        Me.Label61.Top = 2.427821!
        Me.Label61.Width = 0.7874016!
        '
        'Label62
        '
        Me.Label62.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label62.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label62.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label62.Height = 0.2624672!
        Me.Label62.Left = 2.952756!
        Me.Label62.Name = "Label62"
        Me.Label62.Style = ""
        Me.Label62.Text = ""
        Me.Label62.Top = 2.427821!
        Me.Label62.Width = 0.4593176!
        '
        'Label47
        '
        Me.Label47.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label47.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label47.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label47.Height = 0.7874015!
        Me.Label47.Left = 0.1312336!
        Me.Label47.Name = "Label47"
        Me.Label47.Style = ""
        Me.Label47.Text = "多荷重"
        Me.Label47.Top = 1.902887!
        Me.Label47.Width = 0.7874015!
        '
        'Label48
        '
        Me.Label48.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label48.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label48.Height = 0.2624672!
        Me.Label48.Left = 0.9186351!
        Me.Label48.Name = "Label48"
        Me.Label48.Style = ""
        Me.Label48.Text = "主索"
        Me.Label48.Top = 1.115486!
        Me.Label48.Width = 0.7874016!
        '
        'Label49
        '
        Me.Label49.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label49.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label49.Height = 0.2624672!
        Me.Label49.Left = 0.9186351!
        Me.Label49.Name = "Label49"
        Me.Label49.Style = ""
        Me.Label49.Text = "復索"
        Me.Label49.Top = 1.377953!
        Me.Label49.Width = 0.7874016!
        '
        'Label50
        '
        Me.Label50.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label50.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label50.Height = 0.2624672!
        Me.Label50.Left = 0.9186351!
        Me.Label50.Name = "Label50"
        Me.Label50.Style = ""
        Me.Label50.Text = "曳索"
        Me.Label50.Top = 1.64042!
        Me.Label50.Width = 0.7874016!
        '
        'Label55
        '
        Me.Label55.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label55.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label55.Height = 0.2624672!
        Me.Label55.Left = 0.9186351!
        Me.Label55.Name = "Label55"
        Me.Label55.Style = ""
        Me.Label55.Text = "主索"
        Me.Label55.Top = 1.902887!
        Me.Label55.Width = 0.7874016!
        '
        'Label56
        '
        Me.Label56.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label56.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label56.Height = 0.2624672!
        Me.Label56.Left = 0.9186351!
        Me.Label56.Name = "Label56"
        Me.Label56.Style = ""
        Me.Label56.Text = "復索"
        Me.Label56.Top = 2.165354!
        Me.Label56.Width = 0.7874016!
        '
        'Label57
        '
        Me.Label57.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label57.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label57.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label57.Height = 0.2624672!
        Me.Label57.Left = 0.9186351!
        Me.Label57.Name = "Label57"
        Me.Label57.Style = ""
        Me.Label57.Text = "曳索"
        Me.Label57.Top = 2.427821!
        Me.Label57.Width = 0.7874016!
        '
        'Label3
        '
        Me.Label3.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label3.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label3.Height = 0.2624672!
        Me.Label3.Left = 1.706037!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = ""
        Me.Label3.Text = "記号"
        Me.Label3.Top = 0.8530183!
        Me.Label3.Width = 0.4593176!
        '
        'Label4
        '
        Me.Label4.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label4.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label4.Height = 0.2624672!
        Me.Label4.Left = 2.165354!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = ""
        Me.Label4.Text = "計算値"
        Me.Label4.Top = 0.8530183!
        Me.Label4.Width = 0.7874016!
        '
        'Label1
        '
        Me.Label1.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label1.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label1.Height = 0.2624672!
        Me.Label1.Left = 1.706037!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = ""
        Me.Label1.Text = "Ts"
        Me.Label1.Top = 1.115486!
        Me.Label1.Width = 0.4593176!
        '
        'Label26
        '
        Me.Label26.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label26.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label26.Height = 0.2624672!
        Me.Label26.Left = 1.706037!
        Me.Label26.Name = "Label26"
        Me.Label26.Style = ""
        Me.Label26.Text = "Tf"
        Me.Label26.Top = 1.377953!
        Me.Label26.Width = 0.4593176!
        '
        'Label34
        '
        Me.Label34.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label34.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label34.Height = 0.2624672!
        Me.Label34.Left = 1.706037!
        Me.Label34.Name = "Label34"
        Me.Label34.Style = ""
        Me.Label34.Text = "Te"
        Me.Label34.Top = 1.64042!
        Me.Label34.Width = 0.4593176!
        '
        'Label43
        '
        Me.Label43.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label43.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label43.Height = 0.2624672!
        Me.Label43.Left = 1.706037!
        Me.Label43.Name = "Label43"
        Me.Label43.Style = ""
        Me.Label43.Text = "Ts'"
        Me.Label43.Top = 1.902887!
        Me.Label43.Width = 0.4593176!
        '
        'Label51
        '
        Me.Label51.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label51.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label51.Height = 0.2624672!
        Me.Label51.Left = 1.706037!
        Me.Label51.Name = "Label51"
        Me.Label51.Style = ""
        Me.Label51.Text = "Tf'"
        Me.Label51.Top = 2.165354!
        Me.Label51.Width = 0.4593176!
        '
        'Label59
        '
        Me.Label59.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label59.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label59.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label59.Height = 0.2624672!
        Me.Label59.Left = 1.706037!
        Me.Label59.Name = "Label59"
        Me.Label59.Style = ""
        Me.Label59.Text = "Te'"
        Me.Label59.Top = 2.427821!
        Me.Label59.Width = 0.4593176!
        '
        'Label2
        '
        Me.Label2.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label2.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label2.DataField = "HChuTmaxS"
        Me.Label2.Height = 0.2624672!
        Me.Label2.Left = 2.165354!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "text-align: center; "
        Me.Label2.Text = "HChuTmaxS"
        Me.Label2.Top = 1.115486!
        Me.Label2.Width = 0.7874016!
        '
        'Label27
        '
        Me.Label27.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label27.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label27.DataField = "Tmax1_f"
        Me.Label27.Height = 0.2624672!
        Me.Label27.Left = 2.165354!
        Me.Label27.Name = "Label27"
        Me.Label27.Style = "text-align: center; "
        Me.Label27.Text = "Tmax1_f"
        Me.Label27.Top = 1.377953!
        Me.Label27.Width = 0.7874016!
        '
        'Label35
        '
        Me.Label35.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label35.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label35.DataField = "OTT"
        Me.Label35.Height = 0.2624672!
        Me.Label35.Left = 2.165354!
        Me.Label35.Name = "Label35"
        Me.Label35.Style = "text-align: center; "
        Me.Label35.Text = "OTT"
        Me.Label35.Top = 1.64042!
        Me.Label35.Width = 0.7874016!
        '
        'Label44
        '
        Me.Label44.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label44.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label44.DataField = "HChuTmaxMS"
        Me.Label44.Height = 0.2624672!
        Me.Label44.Left = 2.165354!
        Me.Label44.Name = "Label44"
        Me.Label44.Style = "text-align: center; "
        Me.Label44.Text = "HChuTmaxMS"
        Me.Label44.Top = 1.902887!
        Me.Label44.Width = 0.7874016!
        '
        'Label52
        '
        Me.Label52.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label52.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label52.DataField = "HChuTmaxMF"
        Me.Label52.Height = 0.2624672!
        Me.Label52.Left = 2.165354!
        Me.Label52.Name = "Label52"
        Me.Label52.Style = "text-align: center; "
        Me.Label52.Text = "HChuTmaxMF"
        Me.Label52.Top = 2.165354!
        Me.Label52.Width = 0.7874016!
        '
        'Label60
        '
        Me.Label60.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label60.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label60.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label60.DataField = "OTTM"
        Me.Label60.Height = 0.2624672!
        Me.Label60.Left = 2.165354!
        Me.Label60.Name = "Label60"
        Me.Label60.Style = "text-align: center; "
        Me.Label60.Text = "OTTM"
        Me.Label60.Top = 2.427821!
        Me.Label60.Width = 0.7874016!
        '
        'Label5
        '
        Me.Label5.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label5.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label5.Height = 0.2624672!
        Me.Label5.Left = 2.952756!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = ""
        Me.Label5.Text = "記号"
        Me.Label5.Top = 0.8530183!
        Me.Label5.Width = 0.4593176!
        '
        'Label20
        '
        Me.Label20.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label20.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label20.Height = 0.2624672!
        Me.Label20.Left = 2.952756!
        Me.Label20.Name = "Label20"
        Me.Label20.Style = ""
        Me.Label20.Text = "Hs"
        Me.Label20.Top = 1.115486!
        Me.Label20.Width = 0.4593176!
        '
        'Label29
        '
        Me.Label29.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label29.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label29.Height = 0.2624672!
        Me.Label29.Left = 2.952756!
        Me.Label29.Name = "Label29"
        Me.Label29.Style = ""
        Me.Label29.Text = "Hf"
        Me.Label29.Top = 1.377953!
        Me.Label29.Width = 0.4593176!
        '
        'Label37
        '
        Me.Label37.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label37.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label37.Height = 0.2624672!
        Me.Label37.Left = 2.952756!
        Me.Label37.Name = "Label37"
        Me.Label37.Style = ""
        Me.Label37.Text = ""
        Me.Label37.Top = 1.64042!
        Me.Label37.Width = 0.4593176!
        '
        'Label6
        '
        Me.Label6.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label6.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label6.Height = 0.2624672!
        Me.Label6.Left = 3.412073!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = ""
        Me.Label6.Text = "計算値"
        Me.Label6.Top = 0.8530183!
        Me.Label6.Width = 0.7874016!
        '
        'Label19
        '
        Me.Label19.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label19.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label19.DataField = "HTTmax"
        Me.Label19.Height = 0.2624672!
        Me.Label19.Left = 3.412073!
        Me.Label19.Name = "Label19"
        Me.Label19.Style = ""
        Me.Label19.Text = "HTTmax"
        Me.Label19.Top = 1.115486!
        Me.Label19.Width = 0.7874016!
        '
        'Label28
        '
        Me.Label28.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label28.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label28.DataField = "HTTmaxF"
        Me.Label28.Height = 0.2624672!
        Me.Label28.Left = 3.412073!
        Me.Label28.Name = "Label28"
        Me.Label28.Style = ""
        Me.Label28.Text = "HTTmaxF"
        Me.Label28.Top = 1.377953!
        Me.Label28.Width = 0.7874016!
        '
        'Label36
        '
        Me.Label36.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label36.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label36.Height = 0.2624672!
        Me.Label36.Left = 3.412073!
        Me.Label36.Name = "Label36"
        Me.Label36.Style = ""
        Me.Label36.Text = "-"
        Me.Label36.Top = 1.64042!
        Me.Label36.Width = 0.7874016!
        '
        'Label7
        '
        Me.Label7.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label7.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label7.Height = 0.2624672!
        Me.Label7.Left = 4.199475!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = ""
        Me.Label7.Text = "記号"
        Me.Label7.Top = 0.8530183!
        Me.Label7.Width = 0.4593176!
        '
        'Label21
        '
        Me.Label21.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label21.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label21.Height = 0.2624672!
        Me.Label21.Left = 4.199475!
        Me.Label21.Name = "Label21"
        Me.Label21.Style = ""
        Me.Label21.Text = "Tsb"
        Me.Label21.Top = 1.115486!
        Me.Label21.Width = 0.4593176!
        '
        'Label30
        '
        Me.Label30.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label30.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label30.Height = 0.2624672!
        Me.Label30.Left = 4.199475!
        Me.Label30.Name = "Label30"
        Me.Label30.Style = ""
        Me.Label30.Text = "Tfb"
        Me.Label30.Top = 1.377953!
        Me.Label30.Width = 0.4593176!
        '
        'Label38
        '
        Me.Label38.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label38.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label38.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label38.Height = 0.2624672!
        Me.Label38.Left = 4.199475!
        Me.Label38.Name = "Label38"
        Me.Label38.Style = ""
        Me.Label38.Text = ""
        Me.Label38.Top = 1.64042!
        Me.Label38.Width = 0.4593176!
        '
        'Label8
        '
        Me.Label8.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label8.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label8.Height = 0.2624672!
        Me.Label8.Left = 4.658792!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = ""
        Me.Label8.Text = "計算値"
        Me.Label8.Top = 0.8530183!
        Me.Label8.Width = 0.7874016!
        '
        'Label22
        '
        Me.Label22.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label22.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label22.DataField = "HBTmax"
        Me.Label22.Height = 0.2624672!
        Me.Label22.Left = 4.658792!
        Me.Label22.Name = "Label22"
        Me.Label22.Style = ""
        Me.Label22.Text = "HBTmax"
        Me.Label22.Top = 1.115486!
        Me.Label22.Width = 0.7874016!
        '
        'Label31
        '
        Me.Label31.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label31.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label31.DataField = "HBTmaxF"
        Me.Label31.Height = 0.2624672!
        Me.Label31.Left = 4.658792!
        Me.Label31.Name = "Label31"
        Me.Label31.Style = ""
        Me.Label31.Text = "HBTmaxF"
        Me.Label31.Top = 1.377953!
        Me.Label31.Width = 0.7874016!
        '
        'Label39
        '
        Me.Label39.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label39.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label39.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label39.Height = 0.2624672!
        Me.Label39.Left = 4.658792!
        Me.Label39.Name = "Label39"
        Me.Label39.Style = ""
        Me.Label39.Text = "-"
        Me.Label39.Top = 1.64042!
        Me.Label39.Width = 0.7874016!
        '
        'Label10
        '
        Me.Label10.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label10.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label10.Height = 0.2624672!
        Me.Label10.Left = 5.446194!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = ""
        Me.Label10.Text = "記号"
        Me.Label10.Top = 0.8530183!
        Me.Label10.Width = 0.4593176!
        '
        'Label25
        '
        Me.Label25.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label25.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label25.Height = 0.2624672!
        Me.Label25.Left = 5.446194!
        Me.Label25.Name = "Label25"
        Me.Label25.Style = ""
        Me.Label25.Text = "Hsb"
        Me.Label25.Top = 1.115486!
        Me.Label25.Width = 0.4593176!
        '
        'Label33
        '
        Me.Label33.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label33.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label33.Height = 0.2624672!
        Me.Label33.Left = 5.446194!
        Me.Label33.Name = "Label33"
        Me.Label33.Style = ""
        Me.Label33.Text = "Hfb"
        Me.Label33.Top = 1.377953!
        Me.Label33.Width = 0.4593176!
        '
        'Label41
        '
        Me.Label41.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label41.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label41.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label41.Height = 0.2624672!
        Me.Label41.Left = 5.446194!
        Me.Label41.Name = "Label41"
        Me.Label41.Style = ""
        Me.Label41.Text = "Heb"
        Me.Label41.Top = 1.64042!
        Me.Label41.Width = 0.4593176!
        '
        'Label9
        '
        Me.Label9.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label9.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label9.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label9.Height = 0.2624672!
        Me.Label9.Left = 5.905512!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = ""
        Me.Label9.Text = "計算値"
        Me.Label9.Top = 0.8530183!
        Me.Label9.Width = 0.7874016!
        '
        'Label23
        '
        Me.Label23.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label23.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label23.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label23.DataField = "HBB"
        Me.Label23.Height = 0.2624672!
        Me.Label23.Left = 5.905512!
        Me.Label23.Name = "Label23"
        Me.Label23.Style = ""
        Me.Label23.Text = "HBB"
        Me.Label23.Top = 1.115486!
        Me.Label23.Width = 0.7874016!
        '
        'Label32
        '
        Me.Label32.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label32.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label32.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label32.DataField = "HBBF"
        Me.Label32.Height = 0.2624672!
        Me.Label32.Left = 5.905512!
        Me.Label32.Name = "Label32"
        Me.Label32.Style = ""
        Me.Label32.Text = "HBBF"
        Me.Label32.Top = 1.377953!
        Me.Label32.Width = 0.7874016!
        '
        'Label40
        '
        Me.Label40.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label40.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label40.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label40.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label40.DataField = "HBBE"
        Me.Label40.Height = 0.2624672!
        Me.Label40.Left = 5.905512!
        Me.Label40.Name = "Label40"
        Me.Label40.Style = ""
        Me.Label40.Text = "HBBE"
        Me.Label40.Top = 1.64042!
        Me.Label40.Width = 0.7874016!
        '
        'Label58
        '
        Me.Label58.Height = 0.1968504!
        Me.Label58.Left = 4.527559!
        Me.Label58.Name = "Label58"
        Me.Label58.Style = "text-align: right; "
        Me.Label58.Text = "( 単位：kN )"
        Me.Label58.Top = 0.1312336!
        Me.Label58.Width = 2.165354!
        '
        'Shityu_5
        '
        Me.MasterReport = False
        Me.PageSettings.Margins.Bottom = 0.0!
        Me.PageSettings.Margins.Left = 0.0!
        Me.PageSettings.Margins.Right = 0.0!
        Me.PageSettings.Margins.Top = 0.0!
        Me.PageSettings.PaperHeight = 11.69!
        Me.PageSettings.PaperWidth = 8.27!
        Me.PrintWidth = 7.086614!
        Me.Sections.Add(Me.Detail)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; color: Black; font-family: ""ＭＳ 明朝""; ddo-char-set: 204; font-size: 9pt; text-align: center; vertical-align: middle; ", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold; ", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 14pt; font-weight: bold; ", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold; ", "Heading3", "Normal"))
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label53, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label54, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label61, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label62, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label55, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label56, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label57, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label59, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label60, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label58, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub

End Class
