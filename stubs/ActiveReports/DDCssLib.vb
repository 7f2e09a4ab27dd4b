' Stand-in for DDCssLib, the style-sheet part of the ActiveReports report engine, which is not
' available here: a named style in the CSS text that the report controls' Style uses.
Namespace DDCssLib

    ''' <summary>A named style; a rule with a base name adds its settings to those of the base rule.</summary>
    Public Class StyleSheetRule

        Friend ReadOnly Style As String
        Friend ReadOnly Name As String
        Friend ReadOnly BaseName As String

        Public Sub New(ByVal style As String, ByVal name As String)
            Me.New(style, name, Nothing)
        End Sub

        Public Sub New(ByVal style As String, ByVal name As String, ByVal baseName As String)
            Me.Style = style
            Me.Name = name
            Me.BaseName = baseName
        End Sub

        ''' <summary>Adds the settings of CSS text ("name: value; ...") to settings, over those already there.</summary>
        Friend Shared Sub Parse(ByVal css As String, ByVal settings As Dictionary(Of String, String))
            If css Is Nothing Then Return
            For Each decl As String In css.Split(";"c)
                Dim colon As Integer = decl.IndexOf(":"c)
                If colon > 0 Then settings(decl.Substring(0, colon).Trim()) = decl.Substring(colon + 1).Trim()
            Next
        End Sub

    End Class

End Namespace
