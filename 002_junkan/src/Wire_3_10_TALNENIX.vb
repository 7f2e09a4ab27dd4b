''' <summary>
''' b)障害物との離隔検討結果) of the TALNENIX report. The clearance points' figures (m and factors) are
''' the same in both units and the sheet binds no fetched field, so it is Wire_3_10_SI's sheet.
''' </summary>
Public Class Wire_3_10_TALNENIX
    Inherits junkan.Wire_3_10_SI
End Class
