' Holds the label and line controls of a designer-maintained ActiveReports layout as Friend
' WithEvents fields, adding them to what the class inherits from junkan.Base_WireTALNENIX.
<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Wire_4_8_TALNENIX
    Inherits junkan.Base_WireTALNENIX

	''' <summary>
	''' WithEvents lets a method of the class handle these controls' events through a Handles
	''' clause, and Friend opens each field to other code in the same assembly; with no initializer,
	''' each field stays Nothing until something assigns it.
	''' </summary>
	Friend WithEvents Label219 As DataDynamics.ActiveReports.Label
	Friend WithEvents Label220 As DataDynamics.ActiveReports.Label
	''' <summary>
	''' Labels and lines are interleaved and their numbers skip values, so a suffix gives no order,
	''' position or count to rely on when matching a field to a drawn shape.
	''' </summary>
	Friend WithEvents Line47 As DataDynamics.ActiveReports.Line
	Friend WithEvents Label221 As DataDynamics.ActiveReports.Label
	Friend WithEvents Line30 As DataDynamics.ActiveReports.Line
	Friend WithEvents Label37 As DataDynamics.ActiveReports.Label
	Friend WithEvents Line2 As DataDynamics.ActiveReports.Line
	Friend WithEvents Line5 As DataDynamics.ActiveReports.Line
	Friend WithEvents Line6 As DataDynamics.ActiveReports.Line
	Friend WithEvents Line7 As DataDynamics.ActiveReports.Line
	Friend WithEvents Line8 As DataDynamics.ActiveReports.Line
    ''' <summary>
    ''' Renaming or removing any of these fields breaks every reference to it by name, including
    ''' Handles clauses that target it.
    ''' </summary>
    Friend WithEvents Line32 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line34 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line35 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line37 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line38 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line39 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line40 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line41 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line48 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line52 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line54 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line31 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line33 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line36 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line42 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line43 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line44 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line45 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line46 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line49 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line50 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line51 As DataDynamics.ActiveReports.Line
End Class
