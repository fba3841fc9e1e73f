' Stand-in for the Chilkat Csv component (only the members frmImportaCSV calls), over
' Microsoft.VisualBasic.FileIO.TextFieldParser. The file is read as UTF-8 when it has a BOM or is
' valid UTF-8, else as Windows-1252.

Namespace Chilkat

    Public Class Csv
        Public Property HasColumnNames As Boolean
        Public Property Delimiter As String = ","
        Public Property LastErrorText As String = ""

        Private _righe As New List(Of String())
        Private _intestazione As String()

        Public Function LoadFile(ByVal path As String) As Boolean
            _righe.Clear()
            _intestazione = Nothing
            LastErrorText = ""
            Try
                Dim dati As Byte() = IO.File.ReadAllBytes(path)
                Using parser As New FileIO.TextFieldParser(New IO.StringReader(Decodifica(dati)))
                    parser.SetDelimiters(Delimiter)
                    parser.HasFieldsEnclosedInQuotes = True
                    parser.TrimWhiteSpace = False
                    Do While Not parser.EndOfData
                        Dim campi As String() = parser.ReadFields()
                        If HasColumnNames AndAlso _intestazione Is Nothing Then
                            _intestazione = campi
                        Else
                            _righe.Add(campi)
                        End If
                    Loop
                End Using
                Return True
            Catch ex As Exception
                _righe.Clear()
                _intestazione = Nothing
                LastErrorText = "LoadFile: " & path & vbCrLf & ex.Message
                Return False
            End Try
        End Function

        Private Shared Function Decodifica(ByVal dati As Byte()) As String
            If dati.Length >= 3 AndAlso dati(0) = &HEF AndAlso dati(1) = &HBB AndAlso dati(2) = &HBF Then
                Return Text.Encoding.UTF8.GetString(dati, 3, dati.Length - 3)
            End If
            Try
                Return New Text.UTF8Encoding(False, True).GetString(dati)
            Catch ex As Text.DecoderFallbackException
                Return Text.Encoding.GetEncoding(1252).GetString(dati)
            End Try
        End Function

        Public ReadOnly Property NumRows As Integer
            Get
                Return _righe.Count
            End Get
        End Property

        Public ReadOnly Property NumColumns As Integer
            Get
                If _intestazione IsNot Nothing Then Return _intestazione.Length
                If _righe.Count > 0 Then Return _righe(0).Length
                Return 0
            End Get
        End Property

        ' Nothing when the row or column is out of range.
        Public Function GetCell(ByVal row As Integer, ByVal col As Integer) As String
            If row < 0 OrElse row >= _righe.Count Then Return Nothing
            If col < 0 OrElse col >= _righe(row).Length Then Return Nothing
            Return _righe(row)(col)
        End Function
    End Class

End Namespace
