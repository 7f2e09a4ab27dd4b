''' <summary>
''' Lays out one A4 page of load-calculation working: each quantity, from HTTmaxF through WBMF, TB1F
''' and DeleBF to EEBF, appears as a symbolic formula and then as the same formula with data values
''' substituted. The constructor only calls InitializeComponent, which places every Label and Line
''' at absolute inch coordinates in the single Detail section, so moving part of a formula means
''' shifting its neighbours too. Nothing is computed here; each number is the value of the field
''' named in DataField, so results must already be in the data. Small 6.75pt labels serve as
''' exponents and subscripts, 20.25pt labels as tall braces, and clusters of short Lines beside an
''' overline as root signs.
''' </summary>
Public Class Shityu_3_TALNENIX
    Inherits Base_ShityuTALNENIX

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' NewPage.After breaks the page after each pass. The 10.23622 in (260 mm) height fits the
    ''' 11.69 in A4 sheet, which has zero margins.
    ''' </summary>
    Private WithEvents Detail As DataDynamics.ActiveReports.Detail
    Friend WithEvents Label49 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label50 As DataDynamics.ActiveReports.Label
    Friend WithEvents Line7 As DataDynamics.ActiveReports.Line
    Friend WithEvents Label51 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' The numerator Ws1F + PChuSF (Label52, Label54, Label53) sits over Line8, with '8 ×' HSChuF
    ''' below it, at 0.1968504 in (5 mm) per text row.
    ''' </summary>
    Friend WithEvents Label52 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label53 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label54 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label55 As DataDynamics.ActiveReports.Label
    Friend WithEvents Line8 As DataDynamics.ActiveReports.Line
    Friend WithEvents Label56 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' Expected to hold the quotient of that fraction: with Ws1F 100, PChuSF 60 and HSChuF 0.05 the
    ''' page prints (100 + 60)/(8 × 0.05), so HTTmaxF should read 400.
    ''' </summary>
    Friend WithEvents Label57 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label58 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label59 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label60 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label61 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label62 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label63 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label64 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label71 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label75 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label76 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label77 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label79 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' Vertical stroke from y 5.052494 to 6.233596. With the diagonal ticks Line10 and Line11 it
    ''' forms the bracket grouping the Ws1F, Pf and S' legend rows, so all three move together.
    ''' </summary>
    Friend WithEvents Line9 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line10 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line11 As DataDynamics.ActiveReports.Line
    ''' <summary>
    ''' Same field as Label53, just as HSChuF in Label65 repeats Label51; renaming a data field
    ''' means updating every label bound to it.
    ''' </summary>
    Friend WithEvents Label35 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label65 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label66 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label78 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label72 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label80 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' Symbolic √(Wf² + (Pw·Df·10⁻³)²): Label143, Label82 and Label83 supply the exponents, Line15
    ''' the overline and Line32–Line35 the root sign.
    ''' </summary>
    Friend WithEvents Label81 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label82 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label83 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label85 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' Df feeds the numeric form √(Wf² + (240 × Df × 10⁻³)²) under overline Line16. The 240 is
    ''' fixed text matching the Pw caption in Label99, so a different wind pressure needs both
    ''' edited.
    ''' </summary>
    Friend WithEvents Label86 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label87 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label88 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label89 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label92 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label94 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label95 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' Printed as the root's result: Wf 1.0 and Df 20 give √(1 + 4.8²) = √24.04 ≈ 4.903, the value
    ''' WBMF should carry.
    ''' </summary>
    Friend WithEvents Label96 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label97 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label98 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label99 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label100 As DataDynamics.ActiveReports.Label
    Friend WithEvents Line12 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line13 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line14 As DataDynamics.ActiveReports.Line
    Friend WithEvents Label102 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label142 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label143 As DataDynamics.ActiveReports.Label
    Friend WithEvents Line15 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line16 As DataDynamics.ActiveReports.Line
    Friend WithEvents Label103 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label104 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label105 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label106 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' Symbolic Wbf·ℓ₀/(8S·cosα) × √(1 + (4S + tanα)²), built over Line18 and under Line17, with
    ''' root lines Line28–Line31 and exponent Label150.
    ''' </summary>
    Friend WithEvents Label107 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label108 As DataDynamics.ActiveReports.Label
    Friend WithEvents Line18 As DataDynamics.ActiveReports.Line
    Friend WithEvents Label110 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label111 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label112 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label113 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label114 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label115 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label116 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label117 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label118 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label120 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label121 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label122 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' Style is empty, so the Normal rule centres it; Label103, Label105, Label119, Label133 and
    ''' Label137 rely on the same default.
    ''' </summary>
    Friend WithEvents Label123 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' Stands for Wbf in the numeric row: WBMF × L3 over 8 × S2 × cos(Arufa), times the root under
    ''' Line20, equals TB1F. For example, 4.903, 100, 0.05 and Arufa 0 give 490.3/0.4 × √1.04 ≈
    ''' 1250.0.
    ''' </summary>
    Friend WithEvents Label101 As DataDynamics.ActiveReports.Label
    Friend WithEvents Line19 As DataDynamics.ActiveReports.Line
    ''' <summary>
    ''' Symbolic εe = ½·{1 + √(1 + (1 + 3/(8S²·cos⁴α))·⊿e)}, with Label140 and Label144 as the
    ''' exponents and Line55 with Line56–Line58 as the root.
    ''' </summary>
    Friend WithEvents Label126 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label127 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label128 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label129 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label130 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label131 As DataDynamics.ActiveReports.Label
    Friend WithEvents Line21 As DataDynamics.ActiveReports.Line
    Friend WithEvents Label132 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' Numeric ⊿e row (TB1F − Tmax0_f)/(Af × Ef), mirroring (T₁ − T₀)/(Af·Ef) to its left.
    ''' </summary>
    Friend WithEvents Label133 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label134 As DataDynamics.ActiveReports.Label
    Friend WithEvents Line22 As DataDynamics.ActiveReports.Line
    Friend WithEvents Label169 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label168 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label167 As DataDynamics.ActiveReports.Label
    Friend WithEvents Line23 As DataDynamics.ActiveReports.Line
    Friend WithEvents Label136 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' DeleBF is printed again in Label191 inside εe. TB1F 1250, Tmax0_f 1000, Af 100 and Ef 500
    ''' give 250/50000 = 0.005.
    ''' </summary>
    Friend WithEvents Label137 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label138 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label176 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label174 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label173 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label139 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label140 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label177 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label141 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label144 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label175 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label145 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label146 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label156 As DataDynamics.ActiveReports.Label
    Friend WithEvents Line24 As DataDynamics.ActiveReports.Line
    Friend WithEvents Label157 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' A 20.25pt brace sized to the 0.3937007 in row so it spans the stacked 3 over 8S²·cos⁴α
    ''' fraction; Label161, Label162 and Label164 do the same.
    ''' </summary>
    Friend WithEvents Label158 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label159 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label147 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label161 As DataDynamics.ActiveReports.Label
    Friend WithEvents Line25 As DataDynamics.ActiveReports.Line
    Friend WithEvents Label162 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label163 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label164 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label165 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label166 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label180 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label181 As DataDynamics.ActiveReports.Label
    Friend WithEvents Line26 As DataDynamics.ActiveReports.Line
    Friend WithEvents Label182 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label183 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label184 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label185 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label186 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label187 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label188 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label189 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label190 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label191 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label192 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' Final εe value: S2 0.05, Arufa 0 and DeleBF 0.005 give 3/0.02 = 150, (1 + 150) × 0.005 =
    ''' 0.755 and √1.755 ≈ 1.325, so EEBF ≈ 1.162.
    ''' </summary>
    Friend WithEvents Label193 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label203 As DataDynamics.ActiveReports.Label
    Friend WithEvents Line27 As DataDynamics.ActiveReports.Line
    ''' <summary>
    ''' Overline of the numeric εe root, from x 1.771654 to 5.183727, ending where Label216's brace
    ''' begins; Line52–Line54 form its sign.
    ''' </summary>
    Friend WithEvents Line44 As DataDynamics.ActiveReports.Line
    Friend WithEvents Label216 As DataDynamics.ActiveReports.Label
    Friend WithEvents Line32 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line33 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line34 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line35 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line36 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line37 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line38 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line39 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line52 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line53 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line54 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line55 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line56 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line57 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line58 As DataDynamics.ActiveReports.Line
    Friend WithEvents Label119 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label148 As DataDynamics.ActiveReports.Label
    Friend WithEvents Line20 As DataDynamics.ActiveReports.Line
    Friend WithEvents Label149 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label150 As DataDynamics.ActiveReports.Label
    Friend WithEvents Line17 As DataDynamics.ActiveReports.Line
    Friend WithEvents Label109 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label151 As DataDynamics.ActiveReports.Label
    Friend WithEvents Line28 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line29 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line30 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line31 As DataDynamics.ActiveReports.Line
    ''' <summary>
    ''' Line45–Line48 copy the Line28–Line31 root sign, moved 0.979167 in right and 0.447917 in
    ''' down, to precede Line20.
    ''' </summary>
    Friend WithEvents Line45 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line46 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line47 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line48 As DataDynamics.ActiveReports.Line

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Detail = New DataDynamics.ActiveReports.Detail
        Me.Label49 = New DataDynamics.ActiveReports.Label
        Me.Label50 = New DataDynamics.ActiveReports.Label
        Me.Line7 = New DataDynamics.ActiveReports.Line
        Me.Label51 = New DataDynamics.ActiveReports.Label
        Me.Label52 = New DataDynamics.ActiveReports.Label
        Me.Label53 = New DataDynamics.ActiveReports.Label
        Me.Label54 = New DataDynamics.ActiveReports.Label
        Me.Label55 = New DataDynamics.ActiveReports.Label
        Me.Line8 = New DataDynamics.ActiveReports.Line
        Me.Label56 = New DataDynamics.ActiveReports.Label
        Me.Label57 = New DataDynamics.ActiveReports.Label
        Me.Label58 = New DataDynamics.ActiveReports.Label
        Me.Label59 = New DataDynamics.ActiveReports.Label
        Me.Label60 = New DataDynamics.ActiveReports.Label
        Me.Label61 = New DataDynamics.ActiveReports.Label
        Me.Label62 = New DataDynamics.ActiveReports.Label
        Me.Label63 = New DataDynamics.ActiveReports.Label
        Me.Label64 = New DataDynamics.ActiveReports.Label
        Me.Label71 = New DataDynamics.ActiveReports.Label
        Me.Label75 = New DataDynamics.ActiveReports.Label
        Me.Label76 = New DataDynamics.ActiveReports.Label
        Me.Label77 = New DataDynamics.ActiveReports.Label
        Me.Label79 = New DataDynamics.ActiveReports.Label
        Me.Line9 = New DataDynamics.ActiveReports.Line
        Me.Line10 = New DataDynamics.ActiveReports.Line
        Me.Line11 = New DataDynamics.ActiveReports.Line
        Me.Label35 = New DataDynamics.ActiveReports.Label
        Me.Label65 = New DataDynamics.ActiveReports.Label
        Me.Label66 = New DataDynamics.ActiveReports.Label
        Me.Label78 = New DataDynamics.ActiveReports.Label
        Me.Label72 = New DataDynamics.ActiveReports.Label
        Me.Label80 = New DataDynamics.ActiveReports.Label
        Me.Label81 = New DataDynamics.ActiveReports.Label
        Me.Label82 = New DataDynamics.ActiveReports.Label
        Me.Label83 = New DataDynamics.ActiveReports.Label
        Me.Label85 = New DataDynamics.ActiveReports.Label
        Me.Label86 = New DataDynamics.ActiveReports.Label
        Me.Label87 = New DataDynamics.ActiveReports.Label
        Me.Label88 = New DataDynamics.ActiveReports.Label
        Me.Label89 = New DataDynamics.ActiveReports.Label
        Me.Label92 = New DataDynamics.ActiveReports.Label
        Me.Label94 = New DataDynamics.ActiveReports.Label
        Me.Label95 = New DataDynamics.ActiveReports.Label
        Me.Label96 = New DataDynamics.ActiveReports.Label
        Me.Label97 = New DataDynamics.ActiveReports.Label
        Me.Label98 = New DataDynamics.ActiveReports.Label
        Me.Label99 = New DataDynamics.ActiveReports.Label
        Me.Label100 = New DataDynamics.ActiveReports.Label
        Me.Line12 = New DataDynamics.ActiveReports.Line
        Me.Line13 = New DataDynamics.ActiveReports.Line
        Me.Line14 = New DataDynamics.ActiveReports.Line
        Me.Label102 = New DataDynamics.ActiveReports.Label
        Me.Label142 = New DataDynamics.ActiveReports.Label
        Me.Label143 = New DataDynamics.ActiveReports.Label
        Me.Line15 = New DataDynamics.ActiveReports.Line
        Me.Line16 = New DataDynamics.ActiveReports.Line
        Me.Label103 = New DataDynamics.ActiveReports.Label
        Me.Label104 = New DataDynamics.ActiveReports.Label
        Me.Label105 = New DataDynamics.ActiveReports.Label
        Me.Label106 = New DataDynamics.ActiveReports.Label
        Me.Label107 = New DataDynamics.ActiveReports.Label
        Me.Label108 = New DataDynamics.ActiveReports.Label
        Me.Line18 = New DataDynamics.ActiveReports.Line
        Me.Label110 = New DataDynamics.ActiveReports.Label
        Me.Label111 = New DataDynamics.ActiveReports.Label
        Me.Label112 = New DataDynamics.ActiveReports.Label
        Me.Label113 = New DataDynamics.ActiveReports.Label
        Me.Label114 = New DataDynamics.ActiveReports.Label
        Me.Label115 = New DataDynamics.ActiveReports.Label
        Me.Label116 = New DataDynamics.ActiveReports.Label
        Me.Label117 = New DataDynamics.ActiveReports.Label
        Me.Label118 = New DataDynamics.ActiveReports.Label
        Me.Label120 = New DataDynamics.ActiveReports.Label
        Me.Label121 = New DataDynamics.ActiveReports.Label
        Me.Label122 = New DataDynamics.ActiveReports.Label
        Me.Label123 = New DataDynamics.ActiveReports.Label
        Me.Label101 = New DataDynamics.ActiveReports.Label
        Me.Line19 = New DataDynamics.ActiveReports.Line
        Me.Label126 = New DataDynamics.ActiveReports.Label
        Me.Label127 = New DataDynamics.ActiveReports.Label
        Me.Label128 = New DataDynamics.ActiveReports.Label
        Me.Label129 = New DataDynamics.ActiveReports.Label
        Me.Label130 = New DataDynamics.ActiveReports.Label
        Me.Label131 = New DataDynamics.ActiveReports.Label
        Me.Line21 = New DataDynamics.ActiveReports.Line
        Me.Label132 = New DataDynamics.ActiveReports.Label
        Me.Label133 = New DataDynamics.ActiveReports.Label
        Me.Label134 = New DataDynamics.ActiveReports.Label
        Me.Line22 = New DataDynamics.ActiveReports.Line
        Me.Label169 = New DataDynamics.ActiveReports.Label
        Me.Label168 = New DataDynamics.ActiveReports.Label
        Me.Label167 = New DataDynamics.ActiveReports.Label
        Me.Line23 = New DataDynamics.ActiveReports.Line
        Me.Label136 = New DataDynamics.ActiveReports.Label
        Me.Label137 = New DataDynamics.ActiveReports.Label
        Me.Label138 = New DataDynamics.ActiveReports.Label
        Me.Label176 = New DataDynamics.ActiveReports.Label
        Me.Label174 = New DataDynamics.ActiveReports.Label
        Me.Label173 = New DataDynamics.ActiveReports.Label
        Me.Label139 = New DataDynamics.ActiveReports.Label
        Me.Label140 = New DataDynamics.ActiveReports.Label
        Me.Label177 = New DataDynamics.ActiveReports.Label
        Me.Label141 = New DataDynamics.ActiveReports.Label
        Me.Label144 = New DataDynamics.ActiveReports.Label
        Me.Label175 = New DataDynamics.ActiveReports.Label
        Me.Label145 = New DataDynamics.ActiveReports.Label
        Me.Label146 = New DataDynamics.ActiveReports.Label
        Me.Label156 = New DataDynamics.ActiveReports.Label
        Me.Line24 = New DataDynamics.ActiveReports.Line
        Me.Label157 = New DataDynamics.ActiveReports.Label
        Me.Label158 = New DataDynamics.ActiveReports.Label
        Me.Label159 = New DataDynamics.ActiveReports.Label
        Me.Label147 = New DataDynamics.ActiveReports.Label
        Me.Label161 = New DataDynamics.ActiveReports.Label
        Me.Line25 = New DataDynamics.ActiveReports.Line
        Me.Label162 = New DataDynamics.ActiveReports.Label
        Me.Label163 = New DataDynamics.ActiveReports.Label
        Me.Label164 = New DataDynamics.ActiveReports.Label
        Me.Label165 = New DataDynamics.ActiveReports.Label
        Me.Label166 = New DataDynamics.ActiveReports.Label
        Me.Label180 = New DataDynamics.ActiveReports.Label
        Me.Label181 = New DataDynamics.ActiveReports.Label
        Me.Line26 = New DataDynamics.ActiveReports.Line
        Me.Label182 = New DataDynamics.ActiveReports.Label
        Me.Label183 = New DataDynamics.ActiveReports.Label
        Me.Label184 = New DataDynamics.ActiveReports.Label
        Me.Label185 = New DataDynamics.ActiveReports.Label
        Me.Label186 = New DataDynamics.ActiveReports.Label
        Me.Label187 = New DataDynamics.ActiveReports.Label
        Me.Label188 = New DataDynamics.ActiveReports.Label
        Me.Label189 = New DataDynamics.ActiveReports.Label
        Me.Label190 = New DataDynamics.ActiveReports.Label
        Me.Label191 = New DataDynamics.ActiveReports.Label
        Me.Label192 = New DataDynamics.ActiveReports.Label
        Me.Label193 = New DataDynamics.ActiveReports.Label
        Me.Label203 = New DataDynamics.ActiveReports.Label
        Me.Line27 = New DataDynamics.ActiveReports.Line
        Me.Line44 = New DataDynamics.ActiveReports.Line
        Me.Label216 = New DataDynamics.ActiveReports.Label
        Me.Line32 = New DataDynamics.ActiveReports.Line
        Me.Line33 = New DataDynamics.ActiveReports.Line
        Me.Line34 = New DataDynamics.ActiveReports.Line
        Me.Line35 = New DataDynamics.ActiveReports.Line
        Me.Line36 = New DataDynamics.ActiveReports.Line
        Me.Line37 = New DataDynamics.ActiveReports.Line
        Me.Line38 = New DataDynamics.ActiveReports.Line
        Me.Line39 = New DataDynamics.ActiveReports.Line
        Me.Line52 = New DataDynamics.ActiveReports.Line
        Me.Line53 = New DataDynamics.ActiveReports.Line
        Me.Line54 = New DataDynamics.ActiveReports.Line
        Me.Line55 = New DataDynamics.ActiveReports.Line
        Me.Line56 = New DataDynamics.ActiveReports.Line
        Me.Line57 = New DataDynamics.ActiveReports.Line
        Me.Line58 = New DataDynamics.ActiveReports.Line
        Me.Label119 = New DataDynamics.ActiveReports.Label
        Me.Label148 = New DataDynamics.ActiveReports.Label
        Me.Line20 = New DataDynamics.ActiveReports.Line
        Me.Label149 = New DataDynamics.ActiveReports.Label
        Me.Label150 = New DataDynamics.ActiveReports.Label
        Me.Line17 = New DataDynamics.ActiveReports.Line
        Me.Label109 = New DataDynamics.ActiveReports.Label
        Me.Label151 = New DataDynamics.ActiveReports.Label
        Me.Line28 = New DataDynamics.ActiveReports.Line
        Me.Line29 = New DataDynamics.ActiveReports.Line
        Me.Line30 = New DataDynamics.ActiveReports.Line
        Me.Line31 = New DataDynamics.ActiveReports.Line
        Me.Line45 = New DataDynamics.ActiveReports.Line
        Me.Line46 = New DataDynamics.ActiveReports.Line
        Me.Line47 = New DataDynamics.ActiveReports.Line
        Me.Line48 = New DataDynamics.ActiveReports.Line
        CType(Me.Label49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label55, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label56, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label57, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label58, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label59, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label60, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label61, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label62, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label63, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label64, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label71, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label75, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label76, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label77, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label79, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label65, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label66, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label78, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label72, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label80, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label81, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label82, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label83, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label85, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label86, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label87, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label88, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label89, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label92, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label94, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label95, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label96, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label97, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label98, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label99, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label100, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label102, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label142, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label143, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label103, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label104, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label105, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label106, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label107, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label108, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label110, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label111, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label112, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label113, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label114, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label115, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label116, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label117, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label118, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label120, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label121, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label122, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label123, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label101, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label126, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label127, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label128, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label129, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label130, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label131, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label132, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label133, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label134, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label169, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label168, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label167, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label136, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label137, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label138, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label176, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label174, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label173, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label139, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label140, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label177, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label141, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label144, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label175, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label145, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label146, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label156, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label157, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label158, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label159, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label147, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label161, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label162, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label163, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label164, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label165, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label166, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label180, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label181, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label182, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label183, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label184, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label185, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label186, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label187, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label188, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label189, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label190, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label191, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label192, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label193, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label203, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label216, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label119, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label148, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label149, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label150, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label109, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label151, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.ColumnSpacing = 0.0!
        Me.Detail.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.Label49, Me.Label50, Me.Line7, Me.Label51, Me.Label52, Me.Label53, Me.Label54, Me.Label55, Me.Line8, Me.Label56, Me.Label57, Me.Label58, Me.Label59, Me.Label60, Me.Label61, Me.Label62, Me.Label63, Me.Label64, Me.Label71, Me.Label75, Me.Label76, Me.Label77, Me.Label79, Me.Line9, Me.Line10, Me.Line11, Me.Label35, Me.Label65, Me.Label66, Me.Label78, Me.Label72, Me.Label80, Me.Label81, Me.Label82, Me.Label83, Me.Label85, Me.Label86, Me.Label87, Me.Label88, Me.Label89, Me.Label92, Me.Label94, Me.Label95, Me.Label96, Me.Label97, Me.Label98, Me.Label99, Me.Label100, Me.Line12, Me.Line13, Me.Line14, Me.Label102, Me.Label142, Me.Label143, Me.Line15, Me.Line16, Me.Label103, Me.Label104, Me.Label105, Me.Label106, Me.Label107, Me.Label108, Me.Line18, Me.Label110, Me.Label111, Me.Label112, Me.Label113, Me.Label114, Me.Label115, Me.Label116, Me.Label117, Me.Label118, Me.Label120, Me.Label121, Me.Label122, Me.Label123, Me.Label101, Me.Line19, Me.Label126, Me.Label127, Me.Label128, Me.Label129, Me.Label130, Me.Label131, Me.Line21, Me.Label132, Me.Label133, Me.Label134, Me.Line22, Me.Label169, Me.Label168, Me.Label167, Me.Line23, Me.Label136, Me.Label137, Me.Label138, Me.Label176, Me.Label174, Me.Label173, Me.Label139, Me.Label140, Me.Label177, Me.Label141, Me.Label144, Me.Label175, Me.Label145, Me.Label146, Me.Label156, Me.Line24, Me.Label157, Me.Label158, Me.Label159, Me.Label147, Me.Label161, Me.Line25, Me.Label162, Me.Label163, Me.Label164, Me.Label165, Me.Label166, Me.Label180, Me.Label181, Me.Line26, Me.Label182, Me.Label183, Me.Label184, Me.Label185, Me.Label186, Me.Label187, Me.Label188, Me.Label189, Me.Label190, Me.Label191, Me.Label192, Me.Label193, Me.Label203, Me.Line27, Me.Line44, Me.Label216, Me.Line32, Me.Line33, Me.Line34, Me.Line35, Me.Line36, Me.Line37, Me.Line38, Me.Line39, Me.Line52, Me.Line53, Me.Line54, Me.Line55, Me.Line56, Me.Line57, Me.Line58, Me.Label119, Me.Label148, Me.Line20, Me.Label149, Me.Label150, Me.Line17, Me.Label109, Me.Label151, Me.Line28, Me.Line29, Me.Line30, Me.Line31, Me.Line45, Me.Line46, Me.Line47, Me.Line48})
        Me.Detail.Height = 10.23622!
        Me.Detail.Name = "Detail"
        Me.Detail.NewPage = DataDynamics.ActiveReports.NewPage.After
        '
        'Label49
        '
        Me.Label49.Width = 0.07291666!
        '
        'Label50
        '
        Me.Label50.Height = 0.3937008!
        Me.Label50.Left = 1.574803!
        Me.Label50.Name = "Label50"
        Me.Label50.Style = "text-align: left; "
        Me.Label50.Text = "  ="
        Me.Label50.Top = 4.527559!
        Me.Label50.Width = 0.328084!
        '
        'Line7
        '
        Me.Line7.Height = 0.0!
        Me.Line7.Left = 0.9186351!
        Me.Line7.LineWeight = 1.0!
        Me.Line7.Name = "Line7"
        Me.Line7.Top = 4.72441!
        Me.Line7.Width = 0.6561679!
        Me.Line7.X1 = 0.9186351!
        Me.Line7.X2 = 1.574803!
        Me.Line7.Y1 = 4.72441!
        Me.Line7.Y2 = 4.72441!
        '
        'Label51
        '
        Me.Label51.DataField = "HSChuF"
        Me.Label51.Height = 0.1968503!
        Me.Label51.Left = 2.559055!
        Me.Label51.Name = "Label51"
        Me.Label51.Style = "text-align: left; "
        Me.Label51.Text = "00.0000"
        Me.Label51.Top = 4.72441!
        Me.Label51.Width = 0.5249344!
        '
        'Label52
        '
        Me.Label52.DataField = "Ws1F"
        Me.Label52.Height = 0.1968503!
        Me.Label52.Left = 1.902887!
        Me.Label52.Name = "Label52"
        Me.Label52.Style = "text-align: center; "
        Me.Label52.Text = "0000.00"
        Me.Label52.Top = 4.527559!
        Me.Label52.Width = 0.5249345!
        '
        'Label53
        '
        Me.Label53.DataField = "PChuSF"
        Me.Label53.Height = 0.1968503!
        Me.Label53.Left = 2.624672!
        Me.Label53.Name = "Label53"
        Me.Label53.Style = "text-align: center; "
        Me.Label53.Text = "0000.00"
        Me.Label53.Top = 4.527559!
        Me.Label53.Width = 0.5249344!
        '
        'Label54
        '
        Me.Label54.Height = 0.1968504!
        Me.Label54.Left = 2.427821!
        Me.Label54.Name = "Label54"
        Me.Label54.Style = "text-align: center; "
        Me.Label54.Text = "+"
        Me.Label54.Top = 4.527559!
        Me.Label54.Width = 0.1968505!
        '
        'Label55
        '
        Me.Label55.Height = 0.1968503!
        Me.Label55.Left = 1.902887!
        Me.Label55.Name = "Label55"
        Me.Label55.Style = "text-align: right; "
        Me.Label55.Text = "8 ×"
        Me.Label55.Top = 4.72441!
        Me.Label55.Width = 0.656168!
        '
        'Line8
        '
        Me.Line8.Height = 0.0!
        Me.Line8.Left = 1.902887!
        Me.Line8.LineWeight = 1.0!
        Me.Line8.Name = "Line8"
        Me.Line8.Top = 4.72441!
        Me.Line8.Width = 1.246719!
        Me.Line8.X1 = 1.902887!
        Me.Line8.X2 = 3.149606!
        Me.Line8.Y1 = 4.72441!
        Me.Line8.Y2 = 4.72441!
        '
        'Label56
        '
        Me.Label56.Height = 0.3937008!
        Me.Label56.Left = 3.149606!
        Me.Label56.Name = "Label56"
        Me.Label56.Style = "text-align: left; "
        Me.Label56.Text = "  ="
        Me.Label56.Top = 4.527559!
        Me.Label56.Width = 0.328084!
        '
        'Label57
        '
        Me.Label57.DataField = "HTTmaxF"
        Me.Label57.Height = 0.3937008!
        Me.Label57.Left = 3.47769!
        Me.Label57.Name = "Label57"
        Me.Label57.Style = "text-align: left; "
        Me.Label57.Text = "0000.00"
        Me.Label57.Top = 4.527559!
        Me.Label57.Width = 0.5249345!
        '
        'Label58
        '
        Me.Label58.Height = 0.3937008!
        Me.Label58.Left = 4.068242!
        Me.Label58.Name = "Label58"
        Me.Label58.Style = "text-align: left; "
        Me.Label58.Text = "(kgf)"
        Me.Label58.Top = 4.527559!
        Me.Label58.Width = 0.5249343!
        '
        'Label59
        '
        Me.Label59.Height = 0.1968503!
        Me.Label59.Left = 0.9186351!
        Me.Label59.Name = "Label59"
        Me.Label59.Style = "text-align: left; "
        Me.Label59.Text = "Pf  =  "
        Me.Label59.Top = 5.446194!
        Me.Label59.Width = 0.4593176!
        '
        'Label60
        '
        Me.Label60.Height = 0.1968503!
        Me.Label60.Left = 0.9186351!
        Me.Label60.Name = "Label60"
        Me.Label60.Style = "text-align: left; "
        Me.Label60.Text = "S ' =  "
        Me.Label60.Top = 5.839895!
        Me.Label60.Width = 0.4593176!
        '
        'Label61
        '
        Me.Label61.Height = 0.1979167!
        Me.Label61.Left = 0.984252!
        Me.Label61.Name = "Label61"
        Me.Label61.Style = "ddo-char-set: 128; text-align: center; font-size: 6.75pt; vertical-align: bottom" & "; "
        Me.Label61.Text = "1"
        Me.Label61.Top = 5.839895!
        Me.Label61.Width = 0.07291666!
        '
        'Label62
        '
        Me.Label62.Height = 0.1968504!
        Me.Label62.Left = 1.049869!
        Me.Label62.Name = "Label62"
        Me.Label62.Style = "text-align: left; "
        Me.Label62.Text = "（復索の総重量）"
        Me.Label62.Top = 5.249344!
        Me.Label62.Width = 1.968504!
        '
        'Label63
        '
        Me.Label63.Height = 0.1968504!
        Me.Label63.Left = 1.049869!
        Me.Label63.Name = "Label63"
        Me.Label63.Style = "text-align: left; "
        Me.Label63.Text = "搬器1個の荷重(搬器重量及び搬器に加わる荷重)"
        Me.Label63.Top = 5.643045!
        Me.Label63.Width = 3.233062!
        '
        'Label64
        '
        Me.Label64.Height = 0.1968504!
        Me.Label64.Left = 1.049869!
        Me.Label64.Name = "Label64"
        Me.Label64.Style = "text-align: left; "
        Me.Label64.Text = "（単荷重補正後の当値垂下比）"
        Me.Label64.Top = 6.036745!
        Me.Label64.Width = 1.968504!
        '
        'Label71
        '
        Me.Label71.Height = 0.1968504!
        Me.Label71.Left = 1.968504!
        Me.Label71.Name = "Label71"
        Me.Label71.Style = "text-align: left; "
        Me.Label71.Text = "(kgf)"
        Me.Label71.Top = 5.446194!
        Me.Label71.Width = 0.5249344!
        '
        'Label75
        '
        Me.Label75.DataField = "L5"
        Me.Label75.Height = 0.1968505!
        Me.Label75.Left = 4.068242!
        Me.Label75.Name = "Label75"
        Me.Label75.Style = "text-align: center; "
        Me.Label75.Text = "0000.0"
        Me.Label75.Top = 5.052494!
        Me.Label75.Width = 0.4593176!
        '
        'Label76
        '
        Me.Label76.Height = 0.1968504!
        Me.Label76.Left = 3.871391!
        Me.Label76.Name = "Label76"
        Me.Label76.Style = "text-align: center; "
        Me.Label76.Text = "×"
        Me.Label76.Top = 5.052494!
        Me.Label76.Width = 0.1968505!
        '
        'Label77
        '
        Me.Label77.Height = 0.1968503!
        Me.Label77.Left = 4.527559!
        Me.Label77.Name = "Label77"
        Me.Label77.Style = "text-align: left; "
        Me.Label77.Text = "  ="
        Me.Label77.Top = 5.052494!
        Me.Label77.Width = 0.3280839!
        '
        'Label79
        '
        Me.Label79.Height = 0.1968504!
        Me.Label79.Left = 5.446194!
        Me.Label79.Name = "Label79"
        Me.Label79.Style = "text-align: left; "
        Me.Label79.Text = "(kgf)"
        Me.Label79.Top = 5.052494!
        Me.Label79.Width = 0.5249344!
        '
        'Line9
        '
        Me.Line9.Height = 1.181102!
        Me.Line9.Left = 0.8530183!
        Me.Line9.LineWeight = 1.0!
        Me.Line9.Name = "Line9"
        Me.Line9.Top = 5.052494!
        Me.Line9.Width = 0!
        Me.Line9.X1 = 0.8530183!
        Me.Line9.X2 = 0.8530183!
        Me.Line9.Y1 = 5.052494!
        Me.Line9.Y2 = 6.233596!
        '
        'Line10
        '
        Me.Line10.Height = 0.06561708!
        Me.Line10.Left = 0.8530183!
        Me.Line10.LineWeight = 1.0!
        Me.Line10.Name = "Line10"
        Me.Line10.Top = 6.233596!
        Me.Line10.Width = 0.06561679!
        Me.Line10.X1 = 0.8530183!
        Me.Line10.X2 = 0.9186351!
        Me.Line10.Y1 = 6.233596!
        Me.Line10.Y2 = 6.299213!
        '
        'Line11
        '
        Me.Line11.Height = 0.06561708!
        Me.Line11.Left = 0.8530183!
        Me.Line11.LineWeight = 1.0!
        Me.Line11.Name = "Line11"
        Me.Line11.Top = 4.986877!
        Me.Line11.Width = 0.06561679!
        Me.Line11.X1 = 0.8530183!
        Me.Line11.X2 = 0.9186351!
        Me.Line11.Y1 = 5.052494!
        Me.Line11.Y2 = 4.986877!
        '
        'Label35
        '
        Me.Label35.DataField = "PChuSF"
        Me.Label35.Height = 0.1968503!
        Me.Label35.Left = 1.377953!
        Me.Label35.Name = "Label35"
        Me.Label35.Style = "text-align: left; "
        Me.Label35.Text = "0000.00"
        Me.Label35.Top = 5.446194!
        Me.Label35.Width = 0.5249344!
        '
        'Label65
        '
        Me.Label65.DataField = "HSChuF"
        Me.Label65.Height = 0.1968503!
        Me.Label65.Left = 1.377953!
        Me.Label65.Name = "Label65"
        Me.Label65.Style = "text-align: left; "
        Me.Label65.Text = "00.0000"
        Me.Label65.Top = 5.839895!
        Me.Label65.Width = 0.5249344!
        '
        'Label66
        '
        Me.Label66.DataField = "Ws1F"
        Me.Label66.Height = 0.1968503!
        Me.Label66.Left = 4.855643!
        Me.Label66.Name = "Label66"
        Me.Label66.Style = "text-align: left; "
        Me.Label66.Text = "0000.00"
        Me.Label66.Top = 5.052494!
        Me.Label66.Width = 0.5249345!
        '
        'Label78
        '
        Me.Label78.DataField = "Wf"
        Me.Label78.Height = 0.1968503!
        Me.Label78.Left = 2.887139!
        Me.Label78.Name = "Label78"
        Me.Label78.Style = "text-align: center; "
        Me.Label78.Text = "00.0000"
        Me.Label78.Top = 5.052494!
        Me.Label78.Width = 0.5249344!
        '
        'Label72
        '
        Me.Label72.Height = 0.1968504!
        Me.Label72.Left = 0.2624672!
        Me.Label72.Name = "Label72"
        Me.Label72.Style = "text-align: left; "
        Me.Label72.Text = "c)暴風時の張力"
        Me.Label72.Top = 6.36483!
        Me.Label72.Width = 1.312336!
        '
        'Label80
        '
        Me.Label80.Height = 0.1968504!
        Me.Label80.Left = 0.3937007!
        Me.Label80.Name = "Label80"
        Me.Label80.Style = "text-align: left; "
        Me.Label80.Text = "Wbf  ="
        Me.Label80.Top = 6.627296!
        Me.Label80.Width = 0.5249344!
        '
        'Label81
        '
        Me.Label81.Height = 0.1968503!
        Me.Label81.Left = 1.049869!
        Me.Label81.Name = "Label81"
        Me.Label81.Style = "text-align: left; "
        Me.Label81.Text = "Wf  + ( Pw ・ Df ・ 10   )   ="
        Me.Label81.Top = 6.627296!
        Me.Label81.Width = 2.034121!
        '
        'Label82
        '
        Me.Label82.Height = 0.1968504!
        Me.Label82.Left = 2.427821!
        Me.Label82.Name = "Label82"
        Me.Label82.Style = "ddo-char-set: 128; text-align: center; font-size: 6.75pt; vertical-align: top; "
        Me.Label82.Text = "-3"
        Me.Label82.Top = 6.627296!
        Me.Label82.Width = 0.1312337!
        '
        'Label83
        '
        Me.Label83.Height = 0.1968503!
        Me.Label83.Left = 2.690289!
        Me.Label83.Name = "Label83"
        Me.Label83.Style = "ddo-char-set: 128; text-align: left; font-size: 6.75pt; vertical-align: top; "
        Me.Label83.Text = "2."
        Me.Label83.Top = 6.627296!
        Me.Label83.Width = 0.06561678!
        '
        'Label85
        '
        Me.Label85.DataField = "Wf"
        Me.Label85.Height = 0.1968507!
        Me.Label85.Left = 3.215224!
        Me.Label85.Name = "Label85"
        Me.Label85.Style = "text-align: center; "
        Me.Label85.Text = "00.0000"
        Me.Label85.Top = 6.627296!
        Me.Label85.Width = 0.5249344!
        '
        'Label86
        '
        Me.Label86.DataField = "Df"
        Me.Label86.Height = 0.1968505!
        Me.Label86.Left = 4.527561!
        Me.Label86.Name = "Label86"
        Me.Label86.Style = "text-align: center; "
        Me.Label86.Text = "00.0"
        Me.Label86.Top = 6.627296!
        Me.Label86.Width = 0.328084!
        '
        'Label87
        '
        Me.Label87.Height = 0.1968504!
        Me.Label87.Left = 5.183729!
        Me.Label87.Name = "Label87"
        Me.Label87.Style = "ddo-char-set: 128; text-align: center; font-size: 6.75pt; vertical-align: top; "
        Me.Label87.Text = "-3"
        Me.Label87.Top = 6.627296!
        Me.Label87.Width = 0.1312337!
        '
        'Label88
        '
        Me.Label88.Height = 0.1968505!
        Me.Label88.Left = 5.314962!
        Me.Label88.Name = "Label88"
        Me.Label88.Style = "text-align: left; "
        Me.Label88.Text = ")"
        Me.Label88.Top = 6.627296!
        Me.Label88.Width = 0.1312333!
        '
        'Label89
        '
        Me.Label89.Height = 0.1968503!
        Me.Label89.Left = 5.380578!
        Me.Label89.Name = "Label89"
        Me.Label89.Style = "ddo-char-set: 128; text-align: center; font-size: 6.75pt; vertical-align: top; "
        Me.Label89.Text = "2"
        Me.Label89.Top = 6.627296!
        Me.Label89.Width = 0.0656167!
        '
        'Label92
        '
        Me.Label92.Height = 0.1968503!
        Me.Label92.Left = 3.805775!
        Me.Label92.Name = "Label92"
        Me.Label92.Style = "text-align: left; "
        Me.Label92.Text = " + ( 240 ×"
        Me.Label92.Top = 6.627296!
        Me.Label92.Width = 0.7217848!
        '
        'Label94
        '
        Me.Label94.Height = 0.1968504!
        Me.Label94.Left = 4.855644!
        Me.Label94.Name = "Label94"
        Me.Label94.Style = "text-align: center; "
        Me.Label94.Text = "× 10"
        Me.Label94.Top = 6.627296!
        Me.Label94.Width = 0.3937007!
        '
        'Label95
        '
        Me.Label95.Height = 0.1968504!
        Me.Label95.Left = 0.3937007!
        Me.Label95.Name = "Label95"
        Me.Label95.Style = "text-align: left; "
        Me.Label95.Text = "　   ="
        Me.Label95.Top = 6.824147!
        Me.Label95.Width = 0.5249344!
        '
        'Label96
        '
        Me.Label96.DataField = "WBMF"
        Me.Label96.Height = 0.1968505!
        Me.Label96.Left = 0.9186351!
        Me.Label96.Name = "Label96"
        Me.Label96.Style = "text-align: left; "
        Me.Label96.Text = "00.000"
        Me.Label96.Top = 6.824147!
        Me.Label96.Width = 0.4593176!
        '
        'Label97
        '
        Me.Label97.Height = 0.1968504!
        Me.Label97.Left = 1.443569!
        Me.Label97.Name = "Label97"
        Me.Label97.Style = "text-align: left; "
        Me.Label97.Text = "(kgf/m)"
        Me.Label97.Top = 6.824147!
        Me.Label97.Width = 0.5249344!
        '
        'Label98
        '
        Me.Label98.Height = 0.1968505!
        Me.Label98.Left = 0.9186351!
        Me.Label98.Name = "Label98"
        Me.Label98.Style = "text-align: left; "
        Me.Label98.Text = "Wf ：復索1m当りの重量"
        Me.Label98.Top = 7.152231!
        Me.Label98.Width = 1.706037!
        '
        'Label99
        '
        Me.Label99.Height = 0.1968505!
        Me.Label99.Left = 0.9186351!
        Me.Label99.Name = "Label99"
        Me.Label99.Style = "text-align: left; "
        Me.Label99.Text = "Pw ：風圧荷重 240 (kgf/m )"
        Me.Label99.Top = 7.349081!
        Me.Label99.Width = 1.706037!
        '
        'Label100
        '
        Me.Label100.Height = 0.1968505!
        Me.Label100.Left = 0.9186351!
        Me.Label100.Name = "Label100"
        Me.Label100.Style = "text-align: left; "
        Me.Label100.Text = "Df ：復索直径 (mm)"
        Me.Label100.Top = 7.545931!
        Me.Label100.Width = 1.706037!
        '
        'Line12
        '
        Me.Line12.Height = 0.5905509!
        Me.Line12.Left = 0.8530183!
        Me.Line12.LineWeight = 1.0!
        Me.Line12.Name = "Line12"
        Me.Line12.Top = 7.152231!
        Me.Line12.Width = 0.0!
        Me.Line12.X1 = 0.8530183!
        Me.Line12.X2 = 0.8530183!
        Me.Line12.Y1 = 7.152231!
        Me.Line12.Y2 = 7.742782!
        '
        'Line13
        '
        Me.Line13.Height = 0.06561708!
        Me.Line13.Left = 0.8530183!
        Me.Line13.LineWeight = 1.0!
        Me.Line13.Name = "Line13"
        Me.Line13.Top = 7.086614!
        Me.Line13.Width = 0.06561679!
        Me.Line13.X1 = 0.8530183!
        Me.Line13.X2 = 0.9186351!
        Me.Line13.Y1 = 7.152231!
        Me.Line13.Y2 = 7.086614!
        '
        'Line14
        '
        Me.Line14.Height = 0.06561708!
        Me.Line14.Left = 0.8530183!
        Me.Line14.LineWeight = 1.0!
        Me.Line14.Name = "Line14"
        Me.Line14.Top = 7.742782!
        Me.Line14.Width = 0.06561679!
        Me.Line14.X1 = 0.8530183!
        Me.Line14.X2 = 0.9186351!
        Me.Line14.Y1 = 7.742782!
        Me.Line14.Y2 = 7.808399!
        '
        'Label102
        '
        Me.Label102.Height = 0.1968503!
        Me.Label102.Left = 2.427821!
        Me.Label102.Name = "Label102"
        Me.Label102.Style = "ddo-char-set: 128; text-align: left; font-size: 6.75pt; vertical-align: top; "
        Me.Label102.Text = "2."
        Me.Label102.Top = 7.349081!
        Me.Label102.Width = 0.06561678!
        '
        'Label142
        '
        Me.Label142.Height = 0.1968503!
        Me.Label142.Left = 3.740158!
        Me.Label142.Name = "Label142"
        Me.Label142.Style = "ddo-char-set: 128; text-align: left; font-size: 6.75pt; vertical-align: top; "
        Me.Label142.Text = "2"
        Me.Label142.Top = 6.627296!
        Me.Label142.Width = 0.06561666!
        '
        'Label143
        '
        Me.Label143.Height = 0.1968503!
        Me.Label143.Left = 1.181102!
        Me.Label143.Name = "Label143"
        Me.Label143.Style = "ddo-char-set: 128; text-align: left; font-size: 6.75pt; vertical-align: top; "
        Me.Label143.Text = "2"
        Me.Label143.Top = 6.627296!
        Me.Label143.Width = 0.06561666!
        '
        'Line15
        '
        Me.Line15.Height = 0.0!
        Me.Line15.Left = 1.049869!
        Me.Line15.LineWeight = 1.0!
        Me.Line15.Name = "Line15"
        Me.Line15.Top = 6.627296!
        Me.Line15.Width = 1.706036!
        Me.Line15.X1 = 1.049869!
        Me.Line15.X2 = 2.755905!
        Me.Line15.Y1 = 6.627296!
        Me.Line15.Y2 = 6.627296!
        '
        'Line16
        '
        Me.Line16.Height = 0.0!
        Me.Line16.Left = 3.215223!
        Me.Line16.LineWeight = 1.0!
        Me.Line16.Name = "Line16"
        Me.Line16.Top = 6.627296!
        Me.Line16.Width = 2.230971!
        Me.Line16.X1 = 3.215223!
        Me.Line16.X2 = 5.446192!
        Me.Line16.Y1 = 6.627296!
        Me.Line16.Y2 = 6.627296!
        '
        'Label103
        '
        Me.Label103.DataField = "L3"
        Me.Label103.Height = 0.1968502!
        Me.Label103.Left = 1.83727!
        Me.Label103.Name = "Label103"
        Me.Label103.Style = ""
        Me.Label103.Text = "000.0"
        Me.Label103.Top = 8.333333!
        Me.Label103.Width = 0.4593175!
        '
        'Label104
        '
        Me.Label104.DataField = "S2"
        Me.Label104.Height = 0.1968503!
        Me.Label104.Left = 1.181102!
        Me.Label104.Name = "Label104"
        Me.Label104.Style = "text-align: center; "
        Me.Label104.Text = "0.0000"
        Me.Label104.Top = 8.530184!
        Me.Label104.Width = 0.4593177!
        '
        'Label105
        '
        Me.Label105.DataField = "Arufa"
        Me.Label105.Height = 0.1968504!
        Me.Label105.Left = 2.099737!
        Me.Label105.Name = "Label105"
        Me.Label105.Style = ""
        Me.Label105.Text = "00.00"
        Me.Label105.Top = 8.530184!
        Me.Label105.Width = 0.3937009!
        '
        'Label106
        '
        Me.Label106.Height = 0.1968505!
        Me.Label106.Left = 0.8530183!
        Me.Label106.Name = "Label106"
        Me.Label106.Style = "text-align: center; "
        Me.Label106.Text = "8S ・ cosα"
        Me.Label106.Top = 8.070867!
        Me.Label106.Width = 0.7874015!
        '
        'Label107
        '
        Me.Label107.Height = 0.1968502!
        Me.Label107.Left = 0.8530183!
        Me.Label107.Name = "Label107"
        Me.Label107.Style = "text-align: center; "
        Me.Label107.Text = "Wbf ・ ℓ"
        Me.Label107.Top = 7.874016!
        Me.Label107.Width = 0.6561679!
        '
        'Label108
        '
        Me.Label108.Height = 0.1979167!
        Me.Label108.Left = 1.44357!
        Me.Label108.Name = "Label108"
        Me.Label108.Style = "ddo-char-set: 128; font-size: 6.75pt; vertical-align: bottom; "
        Me.Label108.Text = "0"
        Me.Label108.Top = 7.874016!
        Me.Label108.Width = 0.07291666!
        '
        'Line18
        '
        Me.Line18.Height = 0.0!
        Me.Line18.Left = 0.8530183!
        Me.Line18.LineWeight = 1.0!
        Me.Line18.Name = "Line18"
        Me.Line18.Top = 8.070867!
        Me.Line18.Width = 0.7874017!
        Me.Line18.X1 = 0.8530183!
        Me.Line18.X2 = 1.64042!
        Me.Line18.Y1 = 8.070867!
        Me.Line18.Y2 = 8.070867!
        '
        'Label110
        '
        Me.Label110.Height = 0.1979167!
        Me.Label110.Left = 0.5218176!
        Me.Label110.Name = "Label110"
        Me.Label110.Style = "ddo-char-set: 128; text-align: left; font-size: 6.75pt; vertical-align: middle; "
        Me.Label110.Text = "1"
        Me.Label110.Top = 8.005249!
        Me.Label110.Width = 0.07291666!
        '
        'Label111
        '
        Me.Label111.Height = 0.1968504!
        Me.Label111.Left = 1.64042!
        Me.Label111.Name = "Label111"
        Me.Label111.Style = "text-align: center; "
        Me.Label111.Text = "×"
        Me.Label111.Top = 8.333333!
        Me.Label111.Width = 0.1968505!
        '
        'Label112
        '
        Me.Label112.Height = 0.1968503!
        Me.Label112.Left = 0.8530183!
        Me.Label112.Name = "Label112"
        Me.Label112.Style = "text-align: center; "
        Me.Label112.Text = "8 ×"
        Me.Label112.Top = 8.530184!
        Me.Label112.Width = 0.328084!
        '
        'Label113
        '
        Me.Label113.Height = 0.1968503!
        Me.Label113.Left = 1.64042!
        Me.Label113.Name = "Label113"
        Me.Label113.Style = "text-align: center; "
        Me.Label113.Text = "× cos("
        Me.Label113.Top = 8.530184!
        Me.Label113.Width = 0.5249344!
        '
        'Label114
        '
        Me.Label114.Height = 0.1968505!
        Me.Label114.Left = 2.493438!
        Me.Label114.Name = "Label114"
        Me.Label114.Style = "text-align: left; "
        Me.Label114.Text = ")"
        Me.Label114.Top = 8.530184!
        Me.Label114.Width = 0.1312333!
        '
        'Label115
        '
        Me.Label115.Height = 0.3937008!
        Me.Label115.Left = 0.3937007!
        Me.Label115.Name = "Label115"
        Me.Label115.Style = "text-align: left; "
        Me.Label115.Text = "     ="
        Me.Label115.Top = 8.333333!
        Me.Label115.Width = 0.4593176!
        '
        'Label116
        '
        Me.Label116.Height = 0.3280842!
        Me.Label116.Left = 2.952756!
        Me.Label116.Name = "Label116"
        Me.Label116.Style = "text-align: center; "
        Me.Label116.Text = "1 + ( 4 ×"
        Me.Label116.Top = 8.39895!
        Me.Label116.Width = 0.656168!
        '
        'Label117
        '
        Me.Label117.DataField = "S2"
        Me.Label117.Height = 0.3280842!
        Me.Label117.Left = 3.608924!
        Me.Label117.Name = "Label117"
        Me.Label117.Style = "text-align: center; "
        Me.Label117.Text = "0.0000"
        Me.Label117.Top = 8.39895!
        Me.Label117.Width = 0.4593176!
        '
        'Label118
        '
        Me.Label118.Height = 0.3280842!
        Me.Label118.Left = 4.068242!
        Me.Label118.Name = "Label118"
        Me.Label118.Style = "text-align: left; "
        Me.Label118.Text = " + tan("
        Me.Label118.Top = 8.39895!
        Me.Label118.Width = 0.5249345!
        '
        'Label120
        '
        Me.Label120.Height = 0.3280842!
        Me.Label120.Left = 4.92126!
        Me.Label120.Name = "Label120"
        Me.Label120.Style = "text-align: justify; "
        Me.Label120.Text = "))"
        Me.Label120.Top = 8.39895!
        Me.Label120.Width = 0.1968504!
        '
        'Label121
        '
        Me.Label121.Height = 0.3937008!
        Me.Label121.Left = 5.183727!
        Me.Label121.Name = "Label121"
        Me.Label121.Style = "text-align: left; "
        Me.Label121.Text = "  ="
        Me.Label121.Top = 8.333333!
        Me.Label121.Width = 0.328084!
        '
        'Label122
        '
        Me.Label122.Height = 0.3937008!
        Me.Label122.Left = 6.036745!
        Me.Label122.Name = "Label122"
        Me.Label122.Style = "text-align: left; "
        Me.Label122.Text = "(kgf)"
        Me.Label122.Top = 8.333333!
        Me.Label122.Width = 0.5249341!
        '
        'Label123
        '
        Me.Label123.DataField = "TB1F"
        Me.Label123.Height = 0.3937008!
        Me.Label123.Left = 5.511811!
        Me.Label123.Name = "Label123"
        Me.Label123.Style = ""
        Me.Label123.Text = "000.00"
        Me.Label123.Top = 8.333333!
        Me.Label123.Width = 0.4593175!
        '
        'Label101
        '
        Me.Label101.DataField = "WBMF"
        Me.Label101.Height = 0.1968505!
        Me.Label101.Left = 1.246719!
        Me.Label101.Name = "Label101"
        Me.Label101.Style = "text-align: left; "
        Me.Label101.Text = "0.000"
        Me.Label101.Top = 8.333333!
        Me.Label101.Width = 0.3937007!
        '
        'Line19
        '
        Me.Line19.Height = 0.0!
        Me.Line19.Left = 0.8530183!
        Me.Line19.LineWeight = 1.0!
        Me.Line19.Name = "Line19"
        Me.Line19.Top = 8.530184!
        Me.Line19.Width = 1.771654!
        Me.Line19.X1 = 0.8530183!
        Me.Line19.X2 = 2.624672!
        Me.Line19.Y1 = 8.530184!
        Me.Line19.Y2 = 8.530184!
        '
        'Label126
        '
        Me.Label126.Height = 0.3937007!
        Me.Label126.Left = 0.3937007!
        Me.Label126.Name = "Label126"
        Me.Label126.Style = "text-align: left; "
        Me.Label126.Text = "εe  ="
        Me.Label126.Top = 9.251968!
        Me.Label126.Width = 0.5249344!
        '
        'Label127
        '
        Me.Label127.Height = 0.1968504!
        Me.Label127.Left = 0.9186351!
        Me.Label127.Name = "Label127"
        Me.Label127.Style = "text-align: center; "
        Me.Label127.Text = "Af ・ Ef"
        Me.Label127.Top = 8.989501!
        Me.Label127.Width = 0.6561679!
        '
        'Label128
        '
        Me.Label128.Height = 0.1968504!
        Me.Label128.Left = 0.9186351!
        Me.Label128.Name = "Label128"
        Me.Label128.Style = "text-align: left; "
        Me.Label128.Text = " T  - T"
        Me.Label128.Top = 8.792651!
        Me.Label128.Width = 0.6561679!
        '
        'Label129
        '
        Me.Label129.Height = 0.1979167!
        Me.Label129.Left = 1.377953!
        Me.Label129.Name = "Label129"
        Me.Label129.Style = "ddo-char-set: 128; font-size: 6.75pt; vertical-align: bottom; "
        Me.Label129.Text = "0"
        Me.Label129.Top = 8.792651!
        Me.Label129.Width = 0.07291666!
        '
        'Label130
        '
        Me.Label130.Height = 0.1979167!
        Me.Label130.Left = 1.049869!
        Me.Label130.Name = "Label130"
        Me.Label130.Style = "ddo-char-set: 128; font-size: 6.75pt; vertical-align: bottom; "
        Me.Label130.Text = "1"
        Me.Label130.Top = 8.792651!
        Me.Label130.Width = 0.07291666!
        '
        'Label131
        '
        Me.Label131.Height = 0.3937008!
        Me.Label131.Left = 1.574803!
        Me.Label131.Name = "Label131"
        Me.Label131.Style = "text-align: left; "
        Me.Label131.Text = "  ="
        Me.Label131.Top = 8.792651!
        Me.Label131.Width = 0.328084!
        '
        'Line21
        '
        Me.Line21.Height = 0.0!
        Me.Line21.Left = 0.9186351!
        Me.Line21.LineWeight = 1.0!
        Me.Line21.Name = "Line21"
        Me.Line21.Top = 8.989501!
        Me.Line21.Width = 0.6561679!
        Me.Line21.X1 = 0.9186351!
        Me.Line21.X2 = 1.574803!
        Me.Line21.Y1 = 8.989501!
        Me.Line21.Y2 = 8.989501!
        '
        'Label132
        '
        Me.Label132.DataField = "Tmax0_f"
        Me.Label132.Height = 0.1968504!
        Me.Label132.Left = 2.559055!
        Me.Label132.Name = "Label132"
        Me.Label132.Style = "text-align: center; "
        Me.Label132.Text = "0000.00"
        Me.Label132.Top = 8.792651!
        Me.Label132.Width = 0.5249344!
        '
        'Label133
        '
        Me.Label133.DataField = "TB1F"
        Me.Label133.Height = 0.1968505!
        Me.Label133.Left = 1.902887!
        Me.Label133.Name = "Label133"
        Me.Label133.Style = ""
        Me.Label133.Text = "000.00"
        Me.Label133.Top = 8.792651!
        Me.Label133.Width = 0.4593175!
        '
        'Label134
        '
        Me.Label134.Height = 0.1968504!
        Me.Label134.Left = 2.362205!
        Me.Label134.Name = "Label134"
        Me.Label134.Style = "text-align: center; "
        Me.Label134.Text = "-"
        Me.Label134.Top = 8.792651!
        Me.Label134.Width = 0.1968505!
        '
        'Line22
        '
        Me.Line22.Height = 0.0!
        Me.Line22.Left = 1.902887!
        Me.Line22.LineWeight = 1.0!
        Me.Line22.Name = "Line22"
        Me.Line22.Top = 8.989501!
        Me.Line22.Width = 1.181102!
        Me.Line22.X1 = 1.902887!
        Me.Line22.X2 = 3.083989!
        Me.Line22.Y1 = 8.989501!
        Me.Line22.Y2 = 8.989501!
        '
        'Label169
        '
        Me.Label169.Height = 0.1968504!
        Me.Label169.Left = 2.427821!
        Me.Label169.Name = "Label169"
        Me.Label169.Style = "text-align: center; "
        Me.Label169.Text = "×"
        Me.Label169.Top = 8.989501!
        Me.Label169.Width = 0.1968505!
        '
        'Label168
        '
        Me.Label168.DataField = "Ef"
        Me.Label168.Height = 0.1968502!
        Me.Label168.Left = 2.624672!
        Me.Label168.Name = "Label168"
        Me.Label168.Style = "text-align: center; "
        Me.Label168.Text = "000.00"
        Me.Label168.Top = 8.989501!
        Me.Label168.Width = 0.4593175!
        '
        'Label167
        '
        Me.Label167.DataField = "Af"
        Me.Label167.Height = 0.1968502!
        Me.Label167.Left = 1.902887!
        Me.Label167.Name = "Label167"
        Me.Label167.Style = "text-align: center; "
        Me.Label167.Text = "0000.00"
        Me.Label167.Top = 8.989501!
        Me.Label167.Width = 0.5249345!
        '
        'Line23
        '
        Me.Line23.Height = 0.0!
        Me.Line23.Left = 1.902887!
        Me.Line23.LineWeight = 1.0!
        Me.Line23.Name = "Line23"
        Me.Line23.Top = 8.989501!
        Me.Line23.Width = 1.181102!
        Me.Line23.X1 = 1.902887!
        Me.Line23.X2 = 3.083989!
        Me.Line23.Y1 = 8.989501!
        Me.Line23.Y2 = 8.989501!
        '
        'Label136
        '
        Me.Label136.Height = 0.3937008!
        Me.Label136.Left = 3.083989!
        Me.Label136.Name = "Label136"
        Me.Label136.Style = "text-align: left; "
        Me.Label136.Text = "  ="
        Me.Label136.Top = 8.792651!
        Me.Label136.Width = 0.328084!
        '
        'Label137
        '
        Me.Label137.DataField = "DeleBF"
        Me.Label137.Height = 0.3937008!
        Me.Label137.Left = 3.412073!
        Me.Label137.Name = "Label137"
        Me.Label137.Style = ""
        Me.Label137.Text = "00.00000"
        Me.Label137.Top = 8.792651!
        Me.Label137.Width = 0.5905513!
        '
        'Label138
        '
        Me.Label138.Height = 0.1968503!
        Me.Label138.Left = 2.362205!
        Me.Label138.Name = "Label138"
        Me.Label138.Style = "text-align: center; "
        Me.Label138.Text = "8S  ・ cos α"
        Me.Label138.Top = 9.448819!
        Me.Label138.Width = 0.8530183!
        '
        'Label176
        '
        Me.Label176.DataField = "Arufa"
        Me.Label176.Height = 0.1968504!
        Me.Label176.Left = 3.805774!
        Me.Label176.Name = "Label176"
        Me.Label176.Style = ""
        Me.Label176.Text = "00.00"
        Me.Label176.Top = 9.908136!
        Me.Label176.Width = 0.3937009!
        '
        'Label174
        '
        Me.Label174.Height = 0.1968504!
        Me.Label174.Left = 3.215223!
        Me.Label174.Name = "Label174"
        Me.Label174.Style = "ddo-char-set: 128; text-align: left; font-size: 6.75pt; vertical-align: top; "
        Me.Label174.Text = "2"
        Me.Label174.Top = 9.908136!
        Me.Label174.Width = 0.06561681!
        '
        'Label173
        '
        Me.Label173.DataField = "S2"
        Me.Label173.Height = 0.1968503!
        Me.Label173.Left = 2.755905!
        Me.Label173.Name = "Label173"
        Me.Label173.Style = "text-align: center; "
        Me.Label173.Text = "0.0000"
        Me.Label173.Top = 9.908136!
        Me.Label173.Width = 0.4593177!
        '
        'Label139
        '
        Me.Label139.Height = 0.1968502!
        Me.Label139.Left = 2.427821!
        Me.Label139.Name = "Label139"
        Me.Label139.Style = "text-align: left; "
        Me.Label139.Text = "8 × "
        Me.Label139.Top = 9.908136!
        Me.Label139.Width = 0.3280841!
        '
        'Label140
        '
        Me.Label140.Height = 0.1968503!
        Me.Label140.Left = 2.493438!
        Me.Label140.Name = "Label140"
        Me.Label140.Style = "ddo-char-set: 128; text-align: center; font-size: 6.75pt; vertical-align: top; "
        Me.Label140.Text = "2"
        Me.Label140.Top = 9.448819!
        Me.Label140.Width = 0.1312336!
        '
        'Label177
        '
        Me.Label177.Height = 0.1968504!
        Me.Label177.Left = 3.674541!
        Me.Label177.Name = "Label177"
        Me.Label177.Style = "ddo-char-set: 128; text-align: left; font-size: 6.75pt; vertical-align: top; "
        Me.Label177.Text = "4"
        Me.Label177.Top = 9.908136!
        Me.Label177.Width = 0.06561681!
        '
        'Label141
        '
        Me.Label141.Height = 0.1968503!
        Me.Label141.Left = 2.362205!
        Me.Label141.Name = "Label141"
        Me.Label141.Style = "text-align: center; "
        Me.Label141.Text = "3"
        Me.Label141.Top = 9.251968!
        Me.Label141.Width = 0.8530183!
        '
        'Label144
        '
        Me.Label144.Height = 0.1968504!
        Me.Label144.Left = 3.018373!
        Me.Label144.Name = "Label144"
        Me.Label144.Style = "ddo-char-set: 128; text-align: left; font-size: 6.75pt; vertical-align: top; "
        Me.Label144.Text = "4"
        Me.Label144.Top = 9.448819!
        Me.Label144.Width = 0.06561681!
        '
        'Label175
        '
        Me.Label175.Height = 0.1968503!
        Me.Label175.Left = 3.28084!
        Me.Label175.Name = "Label175"
        Me.Label175.Style = "text-align: left; "
        Me.Label175.Text = "× cos ( "
        Me.Label175.Top = 9.908136!
        Me.Label175.Width = 0.5905513!
        '
        'Label145
        '
        Me.Label145.Height = 0.3937007!
        Me.Label145.Left = 0.3937007!
        Me.Label145.Name = "Label145"
        Me.Label145.Style = "text-align: left; "
        Me.Label145.Text = "⊿e  ="
        Me.Label145.Top = 8.792651!
        Me.Label145.Width = 0.5249344!
        '
        'Label146
        '
        Me.Label146.Height = 0.1968504!
        Me.Label146.Left = 0.9186351!
        Me.Label146.Name = "Label146"
        Me.Label146.Style = "text-align: center; "
        Me.Label146.Text = "1"
        Me.Label146.Top = 9.251968!
        Me.Label146.Width = 0.1312336!
        '
        'Label156
        '
        Me.Label156.Height = 0.1968504!
        Me.Label156.Left = 0.9186351!
        Me.Label156.Name = "Label156"
        Me.Label156.Style = "text-align: center; "
        Me.Label156.Text = "2"
        Me.Label156.Top = 9.448819!
        Me.Label156.Width = 0.1312336!
        '
        'Line24
        '
        Me.Line24.Height = 0.0!
        Me.Line24.Left = 0.9186351!
        Me.Line24.LineWeight = 1.0!
        Me.Line24.Name = "Line24"
        Me.Line24.Top = 9.448819!
        Me.Line24.Width = 0.1312339!
        Me.Line24.X1 = 0.9186351!
        Me.Line24.X2 = 1.049869!
        Me.Line24.Y1 = 9.448819!
        Me.Line24.Y2 = 9.448819!
        '
        'Label157
        '
        Me.Label157.Height = 0.3937007!
        Me.Label157.Left = 1.049869!
        Me.Label157.Name = "Label157"
        Me.Label157.Style = "text-align: center; "
        Me.Label157.Text = "・"
        Me.Label157.Top = 9.251968!
        Me.Label157.Width = 0.1312336!
        '
        'Label158
        '
        Me.Label158.Height = 0.3937007!
        Me.Label158.Left = 1.181102!
        Me.Label158.Name = "Label158"
        Me.Label158.Style = "ddo-char-set: 128; text-align: center; font-size: 20.25pt; "
        Me.Label158.Text = "{"
        Me.Label158.Top = 9.251968!
        Me.Label158.Width = 0.1312337!
        '
        'Label159
        '
        Me.Label159.Height = 0.3937007!
        Me.Label159.Left = 1.312336!
        Me.Label159.Name = "Label159"
        Me.Label159.Style = "text-align: center; "
        Me.Label159.Text = "1 +"
        Me.Label159.Top = 9.251968!
        Me.Label159.Width = 0.2624672!
        '
        'Label147
        '
        Me.Label147.Height = 0.3937007!
        Me.Label147.Left = 2.099737!
        Me.Label147.Name = "Label147"
        Me.Label147.Style = "text-align: center; "
        Me.Label147.Text = "1 +"
        Me.Label147.Top = 9.251968!
        Me.Label147.Width = 0.2624672!
        '
        'Label161
        '
        Me.Label161.Height = 0.3937006!
        Me.Label161.Left = 1.968504!
        Me.Label161.Name = "Label161"
        Me.Label161.Style = "ddo-char-set: 128; text-align: right; font-size: 20.25pt; "
        Me.Label161.Text = "("
        Me.Label161.Top = 9.251968!
        Me.Label161.Width = 0.1312335!
        '
        'Line25
        '
        Me.Line25.Height = 0.0!
        Me.Line25.Left = 2.362205!
        Me.Line25.LineWeight = 1.0!
        Me.Line25.Name = "Line25"
        Me.Line25.Top = 9.448819!
        Me.Line25.Width = 0.853018!
        Me.Line25.X1 = 2.362205!
        Me.Line25.X2 = 3.215223!
        Me.Line25.Y1 = 9.448819!
        Me.Line25.Y2 = 9.448819!
        '
        'Label162
        '
        Me.Label162.Height = 0.3937007!
        Me.Label162.Left = 3.215223!
        Me.Label162.Name = "Label162"
        Me.Label162.Style = "ddo-char-set: 128; text-align: center; font-size: 20.25pt; "
        Me.Label162.Text = "）"
        Me.Label162.Top = 9.251968!
        Me.Label162.Width = 0.1312337!
        '
        'Label163
        '
        Me.Label163.Height = 0.3937007!
        Me.Label163.Left = 3.346457!
        Me.Label163.Name = "Label163"
        Me.Label163.Style = "text-align: left; "
        Me.Label163.Text = "・ ⊿e"
        Me.Label163.Top = 9.251968!
        Me.Label163.Width = 0.4593177!
        '
        'Label164
        '
        Me.Label164.Height = 0.3937007!
        Me.Label164.Left = 3.805774!
        Me.Label164.Name = "Label164"
        Me.Label164.Style = "ddo-char-set: 128; text-align: center; font-size: 20.25pt; "
        Me.Label164.Text = "}"
        Me.Label164.Top = 9.251968!
        Me.Label164.Width = 0.1312337!
        '
        'Label165
        '
        Me.Label165.Height = 0.3937007!
        Me.Label165.Left = 0.3937007!
        Me.Label165.Name = "Label165"
        Me.Label165.Style = "text-align: left; "
        Me.Label165.Text = "     ="
        Me.Label165.Top = 9.711286!
        Me.Label165.Width = 0.5249344!
        '
        'Label166
        '
        Me.Label166.Height = 0.3937007!
        Me.Label166.Left = 1.706037!
        Me.Label166.Name = "Label166"
        Me.Label166.Style = "text-align: center; "
        Me.Label166.Text = "1 +"
        Me.Label166.Top = 9.251968!
        Me.Label166.Width = 0.2624672!
        '
        'Label180
        '
        Me.Label180.Height = 0.1968504!
        Me.Label180.Left = 0.9186351!
        Me.Label180.Name = "Label180"
        Me.Label180.Style = "text-align: center; "
        Me.Label180.Text = "1"
        Me.Label180.Top = 9.711286!
        Me.Label180.Width = 0.1312336!
        '
        'Label181
        '
        Me.Label181.Height = 0.1968504!
        Me.Label181.Left = 0.9186351!
        Me.Label181.Name = "Label181"
        Me.Label181.Style = "text-align: center; "
        Me.Label181.Text = "2"
        Me.Label181.Top = 9.908136!
        Me.Label181.Width = 0.1312336!
        '
        'Line26
        '
        Me.Line26.Height = 0!
        Me.Line26.Left = 0.9186351!
        Me.Line26.LineWeight = 1.0!
        Me.Line26.Name = "Line26"
        Me.Line26.Top = 9.908136!
        Me.Line26.Width = 0.1312339!
        Me.Line26.X1 = 0.9186351!
        Me.Line26.X2 = 1.049869!
        Me.Line26.Y1 = 9.908136!
        Me.Line26.Y2 = 9.908136!
        '
        'Label182
        '
        Me.Label182.Height = 0.3937008!
        Me.Label182.Left = 1.049869!
        Me.Label182.Name = "Label182"
        Me.Label182.Style = "text-align: center; "
        Me.Label182.Text = "×"
        Me.Label182.Top = 9.711286!
        Me.Label182.Width = 0.1968504!
        '
        'Label183
        '
        Me.Label183.Height = 0.3937007!
        Me.Label183.Left = 1.377953!
        Me.Label183.Name = "Label183"
        Me.Label183.Style = "text-align: center; "
        Me.Label183.Text = "1 +"
        Me.Label183.Top = 9.711286!
        Me.Label183.Width = 0.2624672!
        '
        'Label184
        '
        Me.Label184.Height = 0.3937007!
        Me.Label184.Left = 1.246719!
        Me.Label184.Name = "Label184"
        Me.Label184.Style = "ddo-char-set: 128; text-align: center; font-size: 20.25pt; "
        Me.Label184.Text = "{"
        Me.Label184.Top = 9.711286!
        Me.Label184.Width = 0.1312337!
        '
        'Label185
        '
        Me.Label185.Height = 0.3937007!
        Me.Label185.Left = 1.771654!
        Me.Label185.Name = "Label185"
        Me.Label185.Style = "text-align: center; "
        Me.Label185.Text = "1 +"
        Me.Label185.Top = 9.711286!
        Me.Label185.Width = 0.2624672!
        '
        'Label186
        '
        Me.Label186.Height = 0.3937007!
        Me.Label186.Left = 2.165354!
        Me.Label186.Name = "Label186"
        Me.Label186.Style = "text-align: center; "
        Me.Label186.Text = "1 +"
        Me.Label186.Top = 9.711286!
        Me.Label186.Width = 0.2624672!
        '
        'Label187
        '
        Me.Label187.Height = 0.3937006!
        Me.Label187.Left = 2.034121!
        Me.Label187.Name = "Label187"
        Me.Label187.Style = "ddo-char-set: 128; text-align: right; font-size: 20.25pt; "
        Me.Label187.Text = "("
        Me.Label187.Top = 9.711286!
        Me.Label187.Width = 0.1312335!
        '
        'Label188
        '
        Me.Label188.Height = 0.1968503!
        Me.Label188.Left = 4.199475!
        Me.Label188.Name = "Label188"
        Me.Label188.Style = "text-align: left; "
        Me.Label188.Text = ")"
        Me.Label188.Top = 9.908136!
        Me.Label188.Width = 0.06561666!
        '
        'Label189
        '
        Me.Label189.Height = 0.3937007!
        Me.Label189.Left = 4.265092!
        Me.Label189.Name = "Label189"
        Me.Label189.Style = "ddo-char-set: 128; text-align: center; font-size: 20.25pt; "
        Me.Label189.Text = "）"
        Me.Label189.Top = 9.711286!
        Me.Label189.Width = 0.1312337!
        '
        'Label190
        '
        Me.Label190.Height = 0.3937008!
        Me.Label190.Left = 4.396326!
        Me.Label190.Name = "Label190"
        Me.Label190.Style = "text-align: center; "
        Me.Label190.Text = "×"
        Me.Label190.Top = 9.711286!
        Me.Label190.Width = 0.1968505!
        '
        'Label191
        '
        Me.Label191.DataField = "DeleBF"
        Me.Label191.Height = 0.3937007!
        Me.Label191.Left = 4.593176!
        Me.Label191.Name = "Label191"
        Me.Label191.Style = "text-align: left; "
        Me.Label191.Text = "00.00000"
        Me.Label191.Top = 9.711286!
        Me.Label191.Width = 0.5905512!
        '
        'Label192
        '
        Me.Label192.Height = 0.3937009!
        Me.Label192.Left = 5.31496!
        Me.Label192.Name = "Label192"
        Me.Label192.Style = "text-align: left; "
        Me.Label192.Text = "  ="
        Me.Label192.Top = 9.711286!
        Me.Label192.Width = 0.328084!
        '
        'Label193
        '
        Me.Label193.DataField = "EEBF"
        Me.Label193.Height = 0.3937008!
        Me.Label193.Left = 5.643045!
        Me.Label193.Name = "Label193"
        Me.Label193.Style = "text-align: left; "
        Me.Label193.Text = "00.000"
        Me.Label193.Top = 9.711286!
        Me.Label193.Width = 0.6853673!
        '
        'Label203
        '
        Me.Label203.Height = 0.1968504!
        Me.Label203.Left = 2.427821!
        Me.Label203.Name = "Label203"
        Me.Label203.Style = "text-align: center; "
        Me.Label203.Text = "3"
        Me.Label203.Top = 9.711286!
        Me.Label203.Width = 1.83727!
        '
        'Line27
        '
        Me.Line27.Height = 0!
        Me.Line27.Left = 2.427821!
        Me.Line27.LineWeight = 1.0!
        Me.Line27.Name = "Line27"
        Me.Line27.Top = 9.908136!
        Me.Line27.Width = 1.837271!
        Me.Line27.X1 = 2.427821!
        Me.Line27.X2 = 4.265092!
        Me.Line27.Y1 = 9.908136!
        Me.Line27.Y2 = 9.908136!
        '
        'Line44
        '
        Me.Line44.Height = 0!
        Me.Line44.Left = 1.771654!
        Me.Line44.LineWeight = 1.0!
        Me.Line44.Name = "Line44"
        Me.Line44.Top = 9.711287!
        Me.Line44.Width = 3.412073!
        Me.Line44.X1 = 1.771654!
        Me.Line44.X2 = 5.183727!
        Me.Line44.Y1 = 9.711287!
        Me.Line44.Y2 = 9.711287!
        '
        'Label216
        '
        Me.Label216.Height = 0.3937007!
        Me.Label216.Left = 5.183727!
        Me.Label216.Name = "Label216"
        Me.Label216.Style = "ddo-char-set: 128; text-align: center; font-size: 20.25pt; "
        Me.Label216.Text = "}"
        Me.Label216.Top = 9.711286!
        Me.Label216.Width = 0.1312337!
        '
        'Line32
        '
        Me.Line32.Height = 0!
        Me.Line32.Left = 0.9770341!
        Me.Line32.LineWeight = 1.0!
        Me.Line32.Name = "Line32"
        Me.Line32.Top = 6.75418!
        Me.Line32.Width = 0!
        Me.Line32.X1 = 0.9770341!
        Me.Line32.X2 = 0.9770341!
        Me.Line32.Y1 = 6.75418!
        Me.Line32.Y2 = 6.75418!
        '
        'Line33
        '
        Me.Line33.Height = 0.02371073!
        Me.Line33.Left = 0.9773621!
        Me.Line33.LineWeight = 1.0!
        Me.Line33.Name = "Line33"
        Me.Line33.Top = 6.764111!
        Me.Line33.Width = 0.01264191!
        Me.Line33.X1 = 0.9773621!
        Me.Line33.X2 = 0.990004!
        Me.Line33.Y1 = 6.787822!
        Me.Line33.Y2 = 6.764111!
        '
        'Line34
        '
        Me.Line34.Height = 0.04166985!
        Me.Line34.Left = 0.9889802!
        Me.Line34.LineWeight = 1.0!
        Me.Line34.Name = "Line34"
        Me.Line34.Top = 6.765791!
        Me.Line34.Width = 0.01562488!
        Me.Line34.X1 = 0.9889802!
        Me.Line34.X2 = 1.004605!
        Me.Line34.Y1 = 6.765791!
        Me.Line34.Y2 = 6.807461!
        '
        'Line35
        '
        Me.Line35.Height = 0.166666!
        Me.Line35.Left = 1.004603!
        Me.Line35.LineWeight = 1.0!
        Me.Line35.Name = "Line35"
        Me.Line35.Top = 6.625164!
        Me.Line35.Width = 0.04166603!
        Me.Line35.X1 = 1.046269!
        Me.Line35.X2 = 1.004603!
        Me.Line35.Y1 = 6.625164!
        Me.Line35.Y2 = 6.79183!
        '
        'Line36
        '
        Me.Line36.Height = 0!
        Me.Line36.Left = 3.164534!
        Me.Line36.LineWeight = 1.0!
        Me.Line36.Name = "Line36"
        Me.Line36.Top = 6.75418!
        Me.Line36.Width = 0!
        Me.Line36.X1 = 3.164534!
        Me.Line36.X2 = 3.164534!
        Me.Line36.Y1 = 6.75418!
        Me.Line36.Y2 = 6.75418!
        '
        'Line37
        '
        Me.Line37.Height = 0.02371073!
        Me.Line37.Left = 3.164862!
        Me.Line37.LineWeight = 1.0!
        Me.Line37.Name = "Line37"
        Me.Line37.Top = 6.764111!
        Me.Line37.Width = 0.01264215!
        Me.Line37.X1 = 3.164862!
        Me.Line37.X2 = 3.177504!
        Me.Line37.Y1 = 6.787822!
        Me.Line37.Y2 = 6.764111!
        '
        'Line38
        '
        Me.Line38.Height = 0.04166985!
        Me.Line38.Left = 3.17648!
        Me.Line38.LineWeight = 1.0!
        Me.Line38.Name = "Line38"
        Me.Line38.Top = 6.765791!
        Me.Line38.Width = 0.015625!
        Me.Line38.X1 = 3.17648!
        Me.Line38.X2 = 3.192105!
        Me.Line38.Y1 = 6.765791!
        Me.Line38.Y2 = 6.807461!
        '
        'Line39
        '
        Me.Line39.Height = 0.166666!
        Me.Line39.Left = 3.192103!
        Me.Line39.LineWeight = 1.0!
        Me.Line39.Name = "Line39"
        Me.Line39.Top = 6.625164!
        Me.Line39.Width = 0.04166603!
        Me.Line39.X1 = 3.233769!
        Me.Line39.X2 = 3.192103!
        Me.Line39.Y1 = 6.625164!
        Me.Line39.Y2 = 6.79183!
        '
        'Line52
        '
        Me.Line52.Height = 0.3333368!
        Me.Line52.Left = 1.681359!
        Me.Line52.LineWeight = 1.0!
        Me.Line52.Name = "Line52"
        Me.Line52.Top = 9.715633!
        Me.Line52.Width = 0.09374893!
        Me.Line52.X1 = 1.775108!
        Me.Line52.X2 = 1.681359!
        Me.Line52.Y1 = 9.715633!
        Me.Line52.Y2 = 10.04897!
        '
        'Line53
        '
        Me.Line53.Height = 0.04166985!
        Me.Line53.Left = 1.665736!
        Me.Line53.LineWeight = 1.0!
        Me.Line53.Name = "Line53"
        Me.Line53.Top = 10.02293!
        Me.Line53.Width = 0.015625!
        Me.Line53.X1 = 1.665736!
        Me.Line53.X2 = 1.681361!
        Me.Line53.Y1 = 10.02293!
        Me.Line53.Y2 = 10.0646!
        '
        'Line54
        '
        Me.Line54.Height = 0.02371025!
        Me.Line54.Left = 1.654117!
        Me.Line54.LineWeight = 1.0!
        Me.Line54.Name = "Line54"
        Me.Line54.Top = 10.02125!
        Me.Line54.Width = 0.01264298!
        Me.Line54.X1 = 1.654117!
        Me.Line54.X2 = 1.66676!
        Me.Line54.Y1 = 10.04496!
        Me.Line54.Y2 = 10.02125!
        '
        'Line55
        '
        Me.Line55.Height = 0!
        Me.Line55.Left = 1.709154!
        Me.Line55.LineWeight = 1.0!
        Me.Line55.Name = "Line55"
        Me.Line55.Top = 9.252954!
        Me.Line55.Width = 2.099573!
        Me.Line55.X1 = 1.709154!
        Me.Line55.X2 = 3.808727!
        Me.Line55.Y1 = 9.252954!
        Me.Line55.Y2 = 9.252954!
        '
        'Line56
        '
        Me.Line56.Height = 0.3333359!
        Me.Line56.Left = 1.618859!
        Me.Line56.LineWeight = 1.0!
        Me.Line56.Name = "Line56"
        Me.Line56.Top = 9.246883!
        Me.Line56.Width = 0.09374893!
        Me.Line56.X1 = 1.712608!
        Me.Line56.X2 = 1.618859!
        Me.Line56.Y1 = 9.246883!
        Me.Line56.Y2 = 9.580219!
        '
        'Line57
        '
        Me.Line57.Height = 0.04166985!
        Me.Line57.Left = 1.603236!
        Me.Line57.LineWeight = 1.0!
        Me.Line57.Name = "Line57"
        Me.Line57.Top = 9.55418!
        Me.Line57.Width = 0.015625!
        Me.Line57.X1 = 1.603236!
        Me.Line57.X2 = 1.618861!
        Me.Line57.Y1 = 9.55418!
        Me.Line57.Y2 = 9.59585!
        '
        'Line58
        '
        Me.Line58.Height = 0.02371025!
        Me.Line58.Left = 1.591617!
        Me.Line58.LineWeight = 1.0!
        Me.Line58.Name = "Line58"
        Me.Line58.Top = 9.552502!
        Me.Line58.Width = 0.01264298!
        Me.Line58.X1 = 1.591617!
        Me.Line58.X2 = 1.60426!
        Me.Line58.Y1 = 9.576212!
        Me.Line58.Y2 = 9.552502!
        '
        'Label119
        '
        Me.Label119.DataField = "Arufa"
        Me.Label119.Height = 0.328084!
        Me.Label119.Left = 4.527559!
        Me.Label119.Name = "Label119"
        Me.Label119.Style = ""
        Me.Label119.Text = "00.00"
        Me.Label119.Top = 8.39895!
        Me.Label119.Width = 0.3937008!
        '
        'Label148
        '
        Me.Label148.Height = 0.1968505!
        Me.Label148.Left = 5.052494!
        Me.Label148.Name = "Label148"
        Me.Label148.Style = "ddo-char-set: 128; text-align: center; font-size: 6.75pt; vertical-align: top; "
        Me.Label148.Text = "2"
        Me.Label148.Top = 8.464566!
        Me.Label148.Width = 0.1312336!
        '
        'Line20
        '
        Me.Line20.Height = 0!
        Me.Line20.Left = 2.952756!
        Me.Line20.LineWeight = 1.0!
        Me.Line20.Name = "Line20"
        Me.Line20.Top = 8.464567!
        Me.Line20.Width = 2.230971!
        Me.Line20.X1 = 2.952756!
        Me.Line20.X2 = 5.183727!
        Me.Line20.Y1 = 8.464567!
        Me.Line20.Y2 = 8.464567!
        '
        'Label149
        '
        Me.Label149.Height = 0.3937005!
        Me.Label149.Left = 1.64042!
        Me.Label149.Name = "Label149"
        Me.Label149.Style = "text-align: center; "
        Me.Label149.Text = "・"
        Me.Label149.Top = 7.874016!
        Me.Label149.Width = 0.1968503!
        '
        'Label150
        '
        Me.Label150.Height = 0.1968505!
        Me.Label150.Left = 3.083989!
        Me.Label150.Name = "Label150"
        Me.Label150.Style = "ddo-char-set: 128; text-align: right; font-size: 6.75pt; vertical-align: top; "
        Me.Label150.Text = "2"
        Me.Label150.Top = 8.005249!
        Me.Label150.Width = 0.1312336!
        '
        'Line17
        '
        Me.Line17.Height = 0!
        Me.Line17.Left = 1.968504!
        Me.Line17.LineWeight = 1.0!
        Me.Line17.Name = "Line17"
        Me.Line17.Top = 8.00525!
        Me.Line17.Width = 1.246719!
        Me.Line17.X1 = 1.968504!
        Me.Line17.X2 = 3.215223!
        Me.Line17.Y1 = 8.00525!
        Me.Line17.Y2 = 8.00525!
        '
        'Label109
        '
        Me.Label109.Height = 0.3280838!
        Me.Label109.Left = 1.968504!
        Me.Label109.Name = "Label109"
        Me.Label109.Style = "text-align: center; "
        Me.Label109.Text = "1 + ( 4S + tanα )"
        Me.Label109.Top = 7.939632!
        Me.Label109.Width = 1.181102!
        '
        'Label151
        '
        Me.Label151.Height = 0.3937005!
        Me.Label151.Left = 2.624672!
        Me.Label151.Name = "Label151"
        Me.Label151.Style = "text-align: center; "
        Me.Label151.Text = "×"
        Me.Label151.Top = 8.333333!
        Me.Label151.Width = 0.1968503!
        '
        'Line28
        '
        Me.Line28.Height = 0.166667!
        Me.Line28.Left = 1.942103!
        Me.Line28.LineWeight = 1.0!
        Me.Line28.Name = "Line28"
        Me.Line28.Top = 8.010583!
        Me.Line28.Width = 0.04166603!
        Me.Line28.X1 = 1.983769!
        Me.Line28.X2 = 1.942103!
        Me.Line28.Y1 = 8.010583!
        Me.Line28.Y2 = 8.17725!
        '
        'Line29
        '
        Me.Line29.Height = 0.0237112!
        Me.Line29.Left = 1.914862!
        Me.Line29.LineWeight = 1.0!
        Me.Line29.Name = "Line29"
        Me.Line29.Top = 8.149528!
        Me.Line29.Width = 0.01264298!
        Me.Line29.X1 = 1.914862!
        Me.Line29.X2 = 1.927505!
        Me.Line29.Y1 = 8.173239!
        Me.Line29.Y2 = 8.149528!
        '
        'Line30
        '
        Me.Line30.Height = 0.04166985!
        Me.Line30.Left = 1.92648!
        Me.Line30.LineWeight = 1.0!
        Me.Line30.Name = "Line30"
        Me.Line30.Top = 8.151208!
        Me.Line30.Width = 0.015625!
        Me.Line30.X1 = 1.92648!
        Me.Line30.X2 = 1.942105!
        Me.Line30.Y1 = 8.151208!
        Me.Line30.Y2 = 8.192878!
        '
        'Line31
        '
        Me.Line31.Height = 0!
        Me.Line31.Left = 1.914534!
        Me.Line31.LineWeight = 1.0!
        Me.Line31.Name = "Line31"
        Me.Line31.Top = 8.139597!
        Me.Line31.Width = 0!
        Me.Line31.X1 = 1.914534!
        Me.Line31.X2 = 1.914534!
        Me.Line31.Y1 = 8.139597!
        Me.Line31.Y2 = 8.139597!
        '
        'Line45
        '
        Me.Line45.Height = 0.166667!
        Me.Line45.Left = 2.92127!
        Me.Line45.LineWeight = 1.0!
        Me.Line45.Name = "Line45"
        Me.Line45.Top = 8.4585!
        Me.Line45.Width = 0.04166603!
        Me.Line45.X1 = 2.962936!
        Me.Line45.X2 = 2.92127!
        Me.Line45.Y1 = 8.4585!
        Me.Line45.Y2 = 8.625167!
        '
        'Line46
        '
        Me.Line46.Height = 0.02371216!
        Me.Line46.Left = 2.894029!
        Me.Line46.LineWeight = 1.0!
        Me.Line46.Name = "Line46"
        Me.Line46.Top = 8.597444!
        Me.Line46.Width = 0.01264215!
        Me.Line46.X1 = 2.894029!
        Me.Line46.X2 = 2.906671!
        Me.Line46.Y1 = 8.621156!
        Me.Line46.Y2 = 8.597444!
        '
        'Line47
        '
        Me.Line47.Height = 0.04166889!
        Me.Line47.Left = 2.905647!
        Me.Line47.LineWeight = 1.0!
        Me.Line47.Name = "Line47"
        Me.Line47.Top = 8.599125!
        Me.Line47.Width = 0.015625!
        Me.Line47.X1 = 2.905647!
        Me.Line47.X2 = 2.921272!
        Me.Line47.Y1 = 8.599125!
        Me.Line47.Y2 = 8.640794!
        '
        'Line48
        '
        Me.Line48.Height = 0!
        Me.Line48.Left = 2.893701!
        Me.Line48.LineWeight = 1.0!
        Me.Line48.Name = "Line48"
        Me.Line48.Top = 8.587514!
        Me.Line48.Width = 0!
        Me.Line48.X1 = 2.893701!
        Me.Line48.X2 = 2.893701!
        Me.Line48.Y1 = 8.587514!
        Me.Line48.Y2 = 8.587514!
        '
        'Shityu_3_TALNENIX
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
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; color: Black; font-" & "family: ""ＭＳ 明朝""; font-size: 9pt; text-align: center; vertical-align: m" & "iddle; ddo-char-set: 204; ", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold; ", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 14pt; font-weight: bold; ", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold; ", "Heading3", "Normal"))
        CType(Me.Label49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label53, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label54, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label55, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label56, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label57, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label58, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label59, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label60, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label61, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label62, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label63, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label64, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label71, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label75, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label76, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label77, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label79, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label65, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label66, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label78, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label72, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label80, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label81, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label82, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label83, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label85, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label86, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label87, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label88, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label89, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label92, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label94, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label95, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label96, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label97, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label98, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label99, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label100, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label102, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label142, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label143, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label103, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label104, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label105, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label106, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label107, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label108, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label110, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label111, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label112, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label113, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label114, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label115, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label116, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label117, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label118, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label120, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label121, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label122, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label123, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label101, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label126, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label127, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label128, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label129, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label130, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label131, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label132, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label133, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label134, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label169, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label168, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label167, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label136, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label137, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label138, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label176, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label174, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label173, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label139, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label140, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label177, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label141, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label144, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label175, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label145, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label146, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label156, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label157, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label158, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label159, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label147, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label161, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label162, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label163, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label164, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label165, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label166, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label180, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label181, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label182, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label183, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label184, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label185, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label186, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label187, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label188, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label189, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label190, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label191, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label192, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label193, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label203, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label216, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label119, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label148, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label149, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label150, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label109, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label151, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub

End Class
