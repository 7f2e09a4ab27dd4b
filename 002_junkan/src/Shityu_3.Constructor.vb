Partial Public Class Shityu_3
    Inherits Base_ShityuSI

    ''' <summary>
    ''' These Label and Line fields hold the report's layout controls. WithEvents lets a method with
    ''' a Handles clause on one of them receive that control's events, and assigning a new control
    ''' to the field moves those handlers to it. Each field holds Nothing until it is assigned, so
    ''' code that reads one must not run before the constructor has finished.
    ''' </summary>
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
    ''' <summary>
    ''' Line controls are declared in among the labels and follow the same WithEvents rules, so a
    ''' handler can be attached by name to any of them.
    ''' </summary>
    Friend WithEvents Line24 As DataDynamics.ActiveReports.Line
    Friend WithEvents Label157 As DataDynamics.ActiveReports.Label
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
    Friend WithEvents Label193 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label203 As DataDynamics.ActiveReports.Label
    Friend WithEvents Line27 As DataDynamics.ActiveReports.Line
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
    ''' <summary>
    ''' This second group of labels and lines also starts as Nothing and needs the same setup before
    ''' use.
    ''' </summary>
    Friend WithEvents Label119 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label148 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label149 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label150 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label151 As DataDynamics.ActiveReports.Label
    Friend WithEvents Line28 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line29 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line30 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line31 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line45 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line46 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line47 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line48 As DataDynamics.ActiveReports.Line
    Friend WithEvents Label7 As DataDynamics.ActiveReports.Label

    ''' <summary>
    ''' Builds a report instance in a fixed order: base construction, then control setup, then event
    ''' wiring. Each new instance subscribes its own handler once, so creating several reports gives
    ''' each of them a separate subscription.
    ''' </summary>
    Public Sub New()
        ' Runs the Base_ShityuSI constructor first, so whatever it prepares already exists before
        ' this class sets up its controls and handler.
        MyBase.New()

        'この呼び出しは、Designer で必要です。
        InitializeComponent()

        ' Subscribes with AddHandler instead of a Handles clause, so the link exists only for
        ' instances built through this constructor. ActiveReports raises DataInitialize as a run
        ' starts, before records are read, so this handler runs ahead of any per-record
        ' processing.
        AddHandler Me.DataInitialize, AddressOf Me.Base_ShityuSI_DataInitialize

    End Sub
End Class
