' Stand-in for PdfiumViewer, which no registry serves. It neither renders a PDF nor drives a
' printer: its print document prints one page for each page of the PDF, counted from the file,
' as a PNG image in the folder Printer beside the program, which stands in for the printer.
Imports System.Drawing.Printing
Imports System.IO
Imports System.Text
Imports System.Text.RegularExpressions

Namespace PdfiumViewer

    Public Class PdfDocument
        Implements IDisposable
        Private ReadOnly bestand As String
        Private ReadOnly paginas As Integer

        Private Sub New(bestand As String, paginas As Integer)
            Me.bestand = bestand
            Me.paginas = paginas
        End Sub

        ''' <summary>Opens a PDF; any other file is refused.</summary>
        Public Shared Function Load(path As String) As PdfDocument
            Dim inhoud As String = File.ReadAllText(path, Encoding.GetEncoding(28591))
            If Not inhoud.StartsWith("%PDF-") Then Throw New InvalidDataException("Not a PDF file: " & path)
            Return New PdfDocument(path, Regex.Matches(inhoud, "/Type\s*/Page(?![a-zA-Z])").Count)
        End Function

        Public Function CreatePrintDocument() As PdfPrintDocument
            Return New PdfPrintDocument(bestand, paginas)
        End Function

        ''' <summary>Load reads the file whole and keeps it closed, so nothing is held to release.</summary>
        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

    Public Class PdfPrintDocument
        Inherits PrintDocument
        Private ReadOnly paginas As Integer

        Friend Sub New(bestand As String, paginas As Integer)
            Me.paginas = paginas
            DocumentName = Path.GetFileNameWithoutExtension(bestand)
        End Sub

        ''' <summary>
        ''' Prints every page into the Printer folder. It stands in for PrintDocument.Print, which
        ''' on Mono fails on a machine without a printer.
        ''' </summary>
        Public Shadows Sub Print()
            Dim map As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Printer")
            Directory.CreateDirectory(map)
            For pagina = 1 To paginas
                Using blad As New Bitmap(850, 1100), g As Graphics = Graphics.FromImage(blad)
                    g.Clear(Color.White)
                    g.DrawString(DocumentName & " - pagina " & pagina & " van " & paginas, SystemFonts.DefaultFont, Brushes.Black, 50, 50)
                    blad.Save(Path.Combine(map, DocumentName & "-" & pagina & ".png"), Imaging.ImageFormat.Png)
                End Using
            Next
        End Sub
    End Class

End Namespace
