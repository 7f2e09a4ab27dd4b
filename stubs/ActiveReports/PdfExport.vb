' Stand-in for the ActiveReports report engine (DataDynamics.ActiveReports.Export.Pdf), which is not
' available here: the export of a report's pages to a PDF file, written from the project's calls.
Namespace DataDynamics.ActiveReports.Export.Pdf

    Public Class PdfExport
        Inherits System.ComponentModel.Component

        ''' <summary>Writes every page of the document to a PDF file at filePath.</summary>
        Public Sub Export(ByVal document As Global.DataDynamics.ActiveReports.Document.Document, ByVal filePath As String)
            Throw New NotImplementedException("PDF export is not written yet.")
        End Sub

    End Class

End Namespace
