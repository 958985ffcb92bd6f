' Stand-in for the ActiveReports 3 report renderer, which can't be had: writes the pages' texts to a PDF
' file through PDFsharp, in the IPA Mincho font (Debian's fonts-ipafont).
Imports PdfSharp.Drawing
Imports PdfSharp.Fonts
Imports PdfSharp.Pdf

Namespace DataDynamics.ActiveReports.Export.Pdf
    Public Class PdfExport
        Inherits System.ComponentModel.Component

        ''' <summary>
        ''' Unlike ActiveReports, which renders the full page layout and styles, this stub draws
        ''' only non-empty texts, all in one 8-point font at each item's top-left.
        ''' </summary>
        Public Sub Export(ByVal document As Global.DataDynamics.ActiveReports.Document.Document, ByVal filePath As String)
            If GlobalFontSettings.FontResolver Is Nothing Then GlobalFontSettings.FontResolver = New FontFile()
            Using file As New PdfDocument()
                Dim font As New XFont("IPAMincho", 8)
                For Each p In document.Pages
                    Dim page As PdfPage = file.AddPage()
                    page.Width = XUnit.FromInch(p.Width)
                    page.Height = XUnit.FromInch(p.Height)
                    Using g As XGraphics = XGraphics.FromPdfPage(page)
                        For Each item In p.Items
                            If Not String.IsNullOrEmpty(item.Text) Then g.DrawString(item.Text, font, XBrushes.Black, item.Left * 72, item.Top * 72, XStringFormats.TopLeft)
                        Next
                    End Using
                Next
                file.Save(filePath)
            End Using
        End Sub

        Private Class FontFile
            Implements IFontResolver

            Public Function ResolveTypeface(ByVal familyName As String, ByVal bold As Boolean, ByVal italic As Boolean) As FontResolverInfo Implements IFontResolver.ResolveTypeface
                Return New FontResolverInfo("IPAMincho")
            End Function

            Public Function GetFont(ByVal faceName As String) As Byte() Implements IFontResolver.GetFont
                Return System.IO.File.ReadAllBytes("/usr/share/fonts/opentype/ipafont-mincho/ipam.ttf")
            End Function
        End Class
    End Class
End Namespace
