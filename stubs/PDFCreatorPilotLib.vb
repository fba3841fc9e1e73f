' Stand-in for the PDFCreatorPilotLib COM library (PDFDocument4) used by DllStampaModello, over
' iTextSharp.LGPLv2.Core: opens a one-page template, writes text at points given from the top-left
' corner (y down, y = top of the text), appends other PDFs and saves. Every font is DejaVu Sans Mono.
Imports iTextSharp.text
Imports iTextSharp.text.pdf

Namespace PDFCreatorPilotLib

    Public Enum fontCharset
        fontCharsetANSI = 0
        DEFAULT_CHARSET = 1
        fcDefault = 1
    End Enum

    Public Class PDFDocument4

        Private Const FileFont As String = "/usr/share/fonts/truetype/dejavu/DejaVuSansMono.ttf"
        Private Base As Byte()
        Private ReadOnly Aggiunti As New List(Of Byte())
        Private ReadOnly Testi As New List(Of Tuple(Of Single, Single, Single, String))
        Private Caratteri As BaseFont
        Private Dimensione As Single = 10

        ''' <summary>Accepted and ignored.</summary>
        Public Sub SetLicenseData(ByVal Nome As String, ByVal Chiave As String)
        End Sub

        ''' <summary>Password: not used (the templates have none).</summary>
        Public Sub Open(ByVal NomeFile As String, Optional ByVal Password As String = "")
            Base = IO.File.ReadAllBytes(NomeFile)
            Aggiunti.Clear()
            Testi.Clear()
        End Sub

        ''' <summary>Every name maps to DejaVu Sans Mono (for "Lucida Console", same advance); styles and charset are not used.</summary>
        Public Function AddFont(ByVal Nome As String, Optional ByVal Grassetto As Boolean = False, Optional ByVal Corsivo As Boolean = False,
                                Optional ByVal Sottolineato As Boolean = False, Optional ByVal Barrato As Boolean = False,
                                Optional ByVal Charset As fontCharset = fontCharset.DEFAULT_CHARSET) As Integer
            Caratteri = BaseFont.CreateFont(FileFont, BaseFont.CP1252, BaseFont.EMBEDDED)
            Return 1
        End Function

        Public Sub UseFont(ByVal IdFont As Integer, ByVal Punti As Single)
            Dimensione = Punti
        End Sub

        ''' <summary>Text on the first page of the opened document.</summary>
        Public Sub ShowTextAt(ByVal X As Single, ByVal Y As Single, ByVal Testo As String)
            If Not String.IsNullOrEmpty(Testo) Then Testi.Add(Tuple.Create(X, Y, Dimensione, Testo))
        End Sub

        ''' <summary>Adds every page of another PDF after this document's pages.</summary>
        Public Sub Append(ByVal NomeFile As String)
            Aggiunti.Add(IO.File.ReadAllBytes(NomeFile))
        End Sub

        Public Sub SaveToFile(ByVal NomeFile As String)
            Dim Documento As New Document()
            Using Uscita As New IO.FileStream(NomeFile, IO.FileMode.Create)
                Dim Copia As New PdfCopy(Documento, Uscita)
                Documento.Open()
                For Each Contenuto In {ConTesti()}.Concat(Aggiunti)
                    Dim Lettore As New PdfReader(Contenuto)
                    For P = 1 To Lettore.NumberOfPages
                        Copia.AddPage(Copia.GetImportedPage(Lettore, P))
                    Next
                Next
                Documento.Close()
            End Using
        End Sub

        ' The opened document with the text drawn over its first page.
        Private Function ConTesti() As Byte()
            If Testi.Count = 0 Then Return Base
            Dim Lettore As New PdfReader(Base)
            Dim Memoria As New IO.MemoryStream()
            Dim Timbro As New PdfStamper(Lettore, Memoria)
            Dim Altezza = Lettore.GetPageSize(1).Height
            Dim Pagina = Timbro.GetOverContent(1)
            Pagina.BeginText()
            For Each T In Testi
                Pagina.SetFontAndSize(Caratteri, T.Item3)
                Pagina.ShowTextAligned(Element.ALIGN_LEFT, T.Item4, T.Item1, Altezza - T.Item2 - Caratteri.GetFontDescriptor(BaseFont.ASCENT, T.Item3), 0)
            Next
            Pagina.EndText()
            Timbro.Close()
            Return Memoria.ToArray()
        End Function

    End Class

    Public Class PDFDocument4Class
        Inherits PDFDocument4
    End Class

End Namespace
