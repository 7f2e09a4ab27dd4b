' Stand-in for the ActiveReports report engine (DataDynamics.ActiveReports.Export.Pdf), which is not
' available here: the export of a report's pages to a PDF file, written from the project's calls.
' The PDF itself is written by PDFsharp.
Imports PdfSharp.Drawing
Imports PdfSharp.Pdf

Namespace DataDynamics.ActiveReports.Export.Pdf

    Public Class PdfExport
        Inherits System.ComponentModel.Component

        ''' <summary>Dots per inch of the picture of each page.</summary>
        Private Const Dpi As Single = 150.0!

        ''' <summary>Writes every page of the document to a PDF file at filePath, each page as a picture of it.</summary>
        Public Sub Export(ByVal document As Global.DataDynamics.ActiveReports.Document.Document, ByVal filePath As String)
            Using pdf As New PdfDocument
                For Each p As Global.DataDynamics.ActiveReports.Document.Page In document.Pages.Items
                    Dim pg As PdfPage = pdf.AddPage()
                    pg.Width = XUnit.FromInch(p.Width)
                    pg.Height = XUnit.FromInch(p.Height)
                    Using bmp As Bitmap = p.ToBitmap(Dpi), png As New System.IO.MemoryStream
                        bmp.Save(png, Imaging.ImageFormat.Png)
                        png.Position = 0
                        Using gfx As XGraphics = XGraphics.FromPdfPage(pg), img As XImage = XImage.FromStream(png)
                            gfx.DrawImage(img, 0, 0, pg.Width.Point, pg.Height.Point)
                        End Using
                    End Using
                Next
                pdf.Save(filePath)
            End Using
        End Sub

    End Class

End Namespace
