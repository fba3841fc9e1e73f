' Reads one set of fixed-layout field records, each a code followed by a value, and saves them as
' one row of table H. The row is keyed by ID, progressive number and module number. If no H row
' exists for those keys, a new row is created with blank, zero or False defaults, and then every
' record whose code matches a known H column overwrites that column. The method then finds the
' matching D row by ID and progressive number, marks it as having H data and raises its module
' count. Both tables are reached through the shared connection basModulo.Base, and the H row is
' saved and closed before D is opened.
Partial Public Class frmImportaFile
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Inserts or updates the H row for (ID, shProgressivo, shModulo) from the items in Dato.
    ''' CodiceAz and CFPercipiente are written only when a new row is created, so an existing row
    ''' keeps its stored company code and CF. Each Dato item is laid out by position: characters 1–8
    ''' hold the column code and characters 9–24 hold the value, and the rest is ignored. Items are
    ''' read from index 1 through 75 only, so Dato must have at least 76 elements, and Dato(0) is
    ''' never examined.
    ''' </summary>
    Private Sub ScriviH(ID As Long, shProgressivo As Long, shModulo As Long, _
                        CodiceAz As String, CFPercipiente As String, ParamArray Dato() As String)
        ' Every runtime error, including a failed query, a missing column or an index past the end
        ' of Dato, jumps to gestioneerrori at the end of the method.
        On Error GoTo gestioneerrori
        Dim sCampo As String = ""
        Dim rec As New ADODB.Recordset
        Dim i As Integer, k As Integer
        
        ' The keys are Long values joined straight into the SQL, so the query matches at most the
        ' rows with exactly these three numbers. The keyset cursor with pessimistic locking lets
        ' this recordset add or edit the row and save it later with Update.
        rec.Open("SELECT * FROM H WHERE ID=" & ID & _
               " AND PROGRESSIVO=" & shProgressivo & " AND MODULO=" & shModulo & "", _
               basModulo.Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockPessimistic)
        ' Nothing elements are replaced with empty strings so that the Trim(Mid(...)) calls in the
        ' matching loop work on a string. A Nothing item then simply matches no code.
        For i = LBound(Dato) To UBound(Dato)
            If IsNothing(Dato(i)) Then
                Dato(i) = ""
            End If
        Next i
        ' EOF right after Open means no H row has these keys. In that case a new row is started
        ' and every column this method knows about gets a neutral default, so columns that no Dato
        ' item mentions are still filled. An existing row skips this block and keeps its current
        ' values, except for the columns named in Dato.
        If rec.EOF Then
            rec.AddNew()
            rec.Fields("ID").Value = ID
            rec.Fields("PROGRESSIVO").Value = shProgressivo
            rec.Fields("CodiceAz").Value = CodiceAz
            rec.Fields("CF").Value = CFPercipiente
            rec.Fields("MODULO").Value = shModulo
            ' The defaults follow the kind of each column: text columns get "", flag columns get
            ' False and numeric columns get 0. The same split decides how the loop below converts
            ' values. AU001022 and AU001023 get no default here and are written only when an item
            ' names them.
            rec.Fields("AU001001").Value = ""
            rec.Fields("AU001002").Value = ""
            rec.Fields("AU001003").Value = False
            rec.Fields("AU001004").Value = 0
            rec.Fields("AU001005").Value = 0
            rec.Fields("AU001006").Value = 0
            rec.Fields("AU001007").Value = 0
            rec.Fields("AU001008").Value = 0
            rec.Fields("AU001009").Value = 0
            rec.Fields("AU001010").Value = 0
            rec.Fields("AU001011").Value = 0
            rec.Fields("AU001012").Value = 0
            rec.Fields("AU001013").Value = 0
            rec.Fields("AU001014").Value = 0
            rec.Fields("AU001015").Value = 0
            rec.Fields("AU001016").Value = 0
            rec.Fields("AU001017").Value = 0
            rec.Fields("AU001018").Value = 0
            rec.Fields("AU001019").Value = 0
            rec.Fields("AU001020").Value = 0
            rec.Fields("AU001021").Value = 0
            rec.Fields("AU001029").Value = ""
            rec.Fields("AU001030").Value = ""
            rec.Fields("AU001031").Value = ""
            rec.Fields("AU001032").Value = ""
            rec.Fields("AU001033").Value = ""
            rec.Fields("AU001034").Value = 0
            rec.Fields("AU001035").Value = 0
            rec.Fields("AU001036").Value = False
            rec.Fields("AU001037").Value = 0
            rec.Fields("AU001038").Value = 0
            rec.Fields("AU001039").Value = 0
            rec.Fields("AU001041").Value = 0
            rec.Fields("AU001042").Value = 0
            rec.Fields("AU001052").Value = ""
            rec.Fields("AU001053").Value = 0
            rec.Fields("AU001054").Value = 0
            rec.Fields("AU001055").Value = 0
            rec.Fields("AU001056").Value = 0
            rec.Fields("AU001057").Value = 0
            rec.Fields("AU001058").Value = 0
            rec.Fields("AU001059").Value = 0
            rec.Fields("AU001060").Value = 0
            rec.Fields("AU001061").Value = 0
            rec.Fields("AU001062").Value = 0
            rec.Fields("AU001071").Value = ""
            rec.Fields("AU001072").Value = ""
            rec.Fields("AU001073").Value = ""
            rec.Fields("AU001101").Value = ""
            rec.Fields("AU001102").Value = 0
            rec.Fields("AU001103").Value = 0
            rec.Fields("AU001104").Value = False
            rec.Fields("AU001105").Value = ""
            rec.Fields("AU001106").Value = 0
            rec.Fields("AU001107").Value = 0
            rec.Fields("AU001108").Value = False
            rec.Fields("AU001131").Value = 0
            rec.Fields("AU001132").Value = 0
            rec.Fields("AU001133").Value = 0
            rec.Fields("AU001134").Value = 0
            rec.Fields("AU001135").Value = 0
            rec.Fields("AU001136").Value = 0
            rec.Fields("AU001137").Value = 0
            rec.Fields("AU001138").Value = 0
        End If
        ' Each item is checked against every known code in turn, and at most one block can match,
        ' because a code is compared in full. If two items carry the same code, the one with the
        ' higher index is written last and wins. Items with unknown codes, or codes longer than 8
        ' characters, change nothing.
        For k = 1 To 75
            sCampo = "AU001001"
            ' Example: for the item "AU001004" followed by "        1500,00", Mid(...,1,8) gives
            ' "AU001004". Mid(...,9,16) then takes characters 9 to 24, and after trimming that
            ' leaves "1500,00", which is handed to csDbl.
            If Trim(Mid(Dato(k), 1, 8)) = sCampo Then
                ' Text columns store the trimmed characters 9–24 as they are, so a value longer
                ' than 16 characters is cut to its first 16.
                rec.Fields(sCampo).Value = Trim(Mid(Dato(k), 9, 16))
            End If
            sCampo = "AU001002"
            If Trim(Mid(Dato(k), 1, 8)) = sCampo Then
                rec.Fields(sCampo).Value = Trim(Mid(Dato(k), 9, 16))
            End If
            sCampo = "AU001003"
            If Trim(Mid(Dato(k), 1, 8)) = sCampo Then
                ' Flag columns are set from a number: the field becomes True whenever csLong of
                ' the value text is nonzero, and False otherwise.
                rec.Fields(sCampo).Value = csLong(Trim(Mid(Dato(k), 9, 16))) <> 0
            End If
            sCampo = "AU001004"
            If Trim(Mid(Dato(k), 1, 8)) = sCampo Then
                ' Numeric columns store the result of csDbl on the trimmed value text.
                rec.Fields(sCampo).Value = csDbl(Trim(Mid(Dato(k), 9, 16)))
            End If
            sCampo = "AU001005"
            If Trim(Mid(Dato(k), 1, 8)) = sCampo Then
                rec.Fields(sCampo).Value = csDbl(Trim(Mid(Dato(k), 9, 16)))
            End If
            sCampo = "AU001006"
            If Trim(Mid(Dato(k), 1, 8)) = sCampo Then
                rec.Fields(sCampo).Value = csDbl(Trim(Mid(Dato(k), 9, 16)))
            End If
            sCampo = "AU001007"
            If Trim(Mid(Dato(k), 1, 8)) = sCampo Then
                rec.Fields(sCampo).Value = csDbl(Trim(Mid(Dato(k), 9, 16)))
            End If
            sCampo = "AU001008"
            If Trim(Mid(Dato(k), 1, 8)) = sCampo Then
                rec.Fields(sCampo).Value = csDbl(Trim(Mid(Dato(k), 9, 16)))
            End If
            sCampo = "AU001009"
            If Trim(Mid(Dato(k), 1, 8)) = sCampo Then
                rec.Fields(sCampo).Value = csDbl(Trim(Mid(Dato(k), 9, 16)))
            End If
            sCampo = "AU001010"
            If Trim(Mid(Dato(k), 1, 8)) = sCampo Then
                rec.Fields(sCampo).Value = csDbl(Trim(Mid(Dato(k), 9, 16)))
            End If
            sCampo = "AU001011"
            If Trim(Mid(Dato(k), 1, 8)) = sCampo Then
                rec.Fields(sCampo).Value = csDbl(Trim(Mid(Dato(k), 9, 16)))
            End If
            sCampo = "AU001012"
            If Trim(Mid(Dato(k), 1, 8)) = sCampo Then
                rec.Fields(sCampo).Value = csDbl(Trim(Mid(Dato(k), 9, 16)))
            End If
            sCampo = "AU001013"
            If Trim(Mid(Dato(k), 1, 8)) = sCampo Then
                rec.Fields(sCampo).Value = csDbl(Trim(Mid(Dato(k), 9, 16)))
            End If
            sCampo = "AU001014"
            If Trim(Mid(Dato(k), 1, 8)) = sCampo Then
                rec.Fields(sCampo).Value = csDbl(Trim(Mid(Dato(k), 9, 16)))
            End If
            sCampo = "AU001015"
            If Trim(Mid(Dato(k), 1, 8)) = sCampo Then
                rec.Fields(sCampo).Value = csDbl(Trim(Mid(Dato(k), 9, 16)))
            End If
            sCampo = "AU001016"
            If Trim(Mid(Dato(k), 1, 8)) = sCampo Then
                rec.Fields(sCampo).Value = csDbl(Trim(Mid(Dato(k), 9, 16)))
            End If
            sCampo = "AU001017"
            If Trim(Mid(Dato(k), 1, 8)) = sCampo Then
                rec.Fields(sCampo).Value = csDbl(Trim(Mid(Dato(k), 9, 16)))
            End If
            sCampo = "AU001018"
            If Trim(Mid(Dato(k), 1, 8)) = sCampo Then
                rec.Fields(sCampo).Value = csDbl(Trim(Mid(Dato(k), 9, 16)))
            End If
            sCampo = "AU001019"
            If Trim(Mid(Dato(k), 1, 8)) = sCampo Then
                rec.Fields(sCampo).Value = csDbl(Trim(Mid(Dato(k), 9, 16)))
            End If
            sCampo = "AU001020"
            If Trim(Mid(Dato(k), 1, 8)) = sCampo Then
                rec.Fields(sCampo).Value = csDbl(Trim(Mid(Dato(k), 9, 16)))
            End If
            sCampo = "AU001021"
            If Trim(Mid(Dato(k), 1, 8)) = sCampo Then
                rec.Fields(sCampo).Value = csDbl(Trim(Mid(Dato(k), 9, 16)))
            End If
            ' AU001022 and AU001023 are matched and converted like the other numeric columns, but
            ' they were not given a default when a new row was started.
            sCampo = "AU001022"
            If Trim(Mid(Dato(k), 1, 8)) = sCampo Then
                rec.Fields(sCampo).Value = csDbl(Trim(Mid(Dato(k), 9, 16)))
            End If
            sCampo = "AU001023"
            If Trim(Mid(Dato(k), 1, 8)) = sCampo Then
                rec.Fields(sCampo).Value = csDbl(Trim(Mid(Dato(k), 9, 16)))
            End If
            sCampo = "AU001029"
            If Trim(Mid(Dato(k), 1, 8)) = sCampo Then
                rec.Fields(sCampo).Value = Trim(Mid(Dato(k), 9, 16))
            End If
            sCampo = "AU001030"
            If Trim(Mid(Dato(k), 1, 8)) = sCampo Then
                rec.Fields(sCampo).Value = Trim(Mid(Dato(k), 9, 16))
            End If
            sCampo = "AU001031"
            If Trim(Mid(Dato(k), 1, 8)) = sCampo Then
                rec.Fields(sCampo).Value = Trim(Mid(Dato(k), 9, 16))
            End If
            sCampo = "AU001032"
            If Trim(Mid(Dato(k), 1, 8)) = sCampo Then
                rec.Fields(sCampo).Value = Trim(Mid(Dato(k), 9, 16))
            End If
            sCampo = "AU001033"
            If Trim(Mid(Dato(k), 1, 8)) = sCampo Then
                rec.Fields(sCampo).Value = Trim(Mid(Dato(k), 9, 16))
            End If
            sCampo = "AU001034"
            If Trim(Mid(Dato(k), 1, 8)) = sCampo Then
                rec.Fields(sCampo).Value = csDbl(Trim(Mid(Dato(k), 9, 16)))
            End If
            sCampo = "AU001035"
            If Trim(Mid(Dato(k), 1, 8)) = sCampo Then
                rec.Fields(sCampo).Value = csDbl(Trim(Mid(Dato(k), 9, 16)))
            End If
            sCampo = "AU001036"
            If Trim(Mid(Dato(k), 1, 8)) = sCampo Then
                ' Same conversion as AU001003: a nonzero csLong result stores True.
                rec.Fields(sCampo).Value = csLong(Trim(Mid(Dato(k), 9, 16))) <> 0
            End If
            sCampo = "AU001037"
            If Trim(Mid(Dato(k), 1, 8)) = sCampo Then
                rec.Fields(sCampo).Value = csDbl(Trim(Mid(Dato(k), 9, 16)))
            End If
            sCampo = "AU001038"
            If Trim(Mid(Dato(k), 1, 8)) = sCampo Then
                rec.Fields(sCampo).Value = csDbl(Trim(Mid(Dato(k), 9, 16)))
            End If
            sCampo = "AU001039"
            If Trim(Mid(Dato(k), 1, 8)) = sCampo Then
                rec.Fields(sCampo).Value = csDbl(Trim(Mid(Dato(k), 9, 16)))
            End If
            sCampo = "AU001041"
            If Trim(Mid(Dato(k), 1, 8)) = sCampo Then
                rec.Fields(sCampo).Value = csDbl(Trim(Mid(Dato(k), 9, 16)))
            End If
            sCampo = "AU001042"
            If Trim(Mid(Dato(k), 1, 8)) = sCampo Then
                rec.Fields(sCampo).Value = csDbl(Trim(Mid(Dato(k), 9, 16)))
            End If
            sCampo = "AU001052"
            If Trim(Mid(Dato(k), 1, 8)) = sCampo Then
                rec.Fields(sCampo).Value = Trim(Mid(Dato(k), 9, 16))
            End If
            sCampo = "AU001053"
            If Trim(Mid(Dato(k), 1, 8)) = sCampo Then
                rec.Fields(sCampo).Value = csDbl(Trim(Mid(Dato(k), 9, 16)))
            End If
            sCampo = "AU001054"
            If Trim(Mid(Dato(k), 1, 8)) = sCampo Then
                rec.Fields(sCampo).Value = csDbl(Trim(Mid(Dato(k), 9, 16)))
            End If
            sCampo = "AU001055"
            If Trim(Mid(Dato(k), 1, 8)) = sCampo Then
                rec.Fields(sCampo).Value = csDbl(Trim(Mid(Dato(k), 9, 16)))
            End If
            sCampo = "AU001056"
            If Trim(Mid(Dato(k), 1, 8)) = sCampo Then
                rec.Fields(sCampo).Value = csDbl(Trim(Mid(Dato(k), 9, 16)))
            End If
            sCampo = "AU001057"
            If Trim(Mid(Dato(k), 1, 8)) = sCampo Then
                rec.Fields(sCampo).Value = csDbl(Trim(Mid(Dato(k), 9, 16)))
            End If
            sCampo = "AU001058"
            If Trim(Mid(Dato(k), 1, 8)) = sCampo Then
                rec.Fields(sCampo).Value = csDbl(Trim(Mid(Dato(k), 9, 16)))
            End If
            sCampo = "AU001059"
            If Trim(Mid(Dato(k), 1, 8)) = sCampo Then
                rec.Fields(sCampo).Value = csDbl(Trim(Mid(Dato(k), 9, 16)))
            End If
            sCampo = "AU001060"
            If Trim(Mid(Dato(k), 1, 8)) = sCampo Then
                rec.Fields(sCampo).Value = csDbl(Trim(Mid(Dato(k), 9, 16)))
            End If
            sCampo = "AU001061"
            If Trim(Mid(Dato(k), 1, 8)) = sCampo Then
                rec.Fields(sCampo).Value = csDbl(Trim(Mid(Dato(k), 9, 16)))
            End If
            sCampo = "AU001062"
            If Trim(Mid(Dato(k), 1, 8)) = sCampo Then
                rec.Fields(sCampo).Value = csDbl(Trim(Mid(Dato(k), 9, 16)))
            End If
            sCampo = "AU001071"
            If Trim(Mid(Dato(k), 1, 8)) = sCampo Then
                rec.Fields(sCampo).Value = Trim(Mid(Dato(k), 9, 16))
            End If
            sCampo = "AU001072"
            If Trim(Mid(Dato(k), 1, 8)) = sCampo Then
                rec.Fields(sCampo).Value = Trim(Mid(Dato(k), 9, 16))
            End If
            sCampo = "AU001073"
            If Trim(Mid(Dato(k), 1, 8)) = sCampo Then
                rec.Fields(sCampo).Value = Trim(Mid(Dato(k), 9, 16))
            End If
            sCampo = "AU001101"
            If Trim(Mid(Dato(k), 1, 8)) = sCampo Then
                rec.Fields(sCampo).Value = Trim(Mid(Dato(k), 9, 16))
            End If
            sCampo = "AU001102"
            If Trim(Mid(Dato(k), 1, 8)) = sCampo Then
                rec.Fields(sCampo).Value = csDbl(Trim(Mid(Dato(k), 9, 16)))
            End If
            sCampo = "AU001103"
            If Trim(Mid(Dato(k), 1, 8)) = sCampo Then
                rec.Fields(sCampo).Value = csDbl(Trim(Mid(Dato(k), 9, 16)))
            End If
            sCampo = "AU001104"
            If Trim(Mid(Dato(k), 1, 8)) = sCampo Then
                ' Same flag conversion: a nonzero csLong result stores True, and zero stores
                ' False.
                rec.Fields(sCampo).Value = csLong(Trim(Mid(Dato(k), 9, 16))) <> 0
            End If
            sCampo = "AU001105"
            If Trim(Mid(Dato(k), 1, 8)) = sCampo Then
                rec.Fields(sCampo).Value = Trim(Mid(Dato(k), 9, 16))
            End If
            sCampo = "AU001106"
            If Trim(Mid(Dato(k), 1, 8)) = sCampo Then
                rec.Fields(sCampo).Value = csDbl(Trim(Mid(Dato(k), 9, 16)))
            End If
            sCampo = "AU001107"
            If Trim(Mid(Dato(k), 1, 8)) = sCampo Then
                rec.Fields(sCampo).Value = csDbl(Trim(Mid(Dato(k), 9, 16)))
            End If
            sCampo = "AU001108"
            If Trim(Mid(Dato(k), 1, 8)) = sCampo Then
                rec.Fields(sCampo).Value = csLong(Trim(Mid(Dato(k), 9, 16))) <> 0
            End If
            sCampo = "AU001131"
            If Trim(Mid(Dato(k), 1, 8)) = sCampo Then
                rec.Fields(sCampo).Value = csDbl(Trim(Mid(Dato(k), 9, 16)))
            End If
            sCampo = "AU001132"
            If Trim(Mid(Dato(k), 1, 8)) = sCampo Then
                rec.Fields(sCampo).Value = csDbl(Trim(Mid(Dato(k), 9, 16)))
            End If
            sCampo = "AU001133"
            If Trim(Mid(Dato(k), 1, 8)) = sCampo Then
                rec.Fields(sCampo).Value = csDbl(Trim(Mid(Dato(k), 9, 16)))
            End If
            sCampo = "AU001134"
            If Trim(Mid(Dato(k), 1, 8)) = sCampo Then
                rec.Fields(sCampo).Value = csDbl(Trim(Mid(Dato(k), 9, 16)))
            End If
            sCampo = "AU001135"
            If Trim(Mid(Dato(k), 1, 8)) = sCampo Then
                rec.Fields(sCampo).Value = csDbl(Trim(Mid(Dato(k), 9, 16)))
            End If
            sCampo = "AU001136"
            If Trim(Mid(Dato(k), 1, 8)) = sCampo Then
                rec.Fields(sCampo).Value = csDbl(Trim(Mid(Dato(k), 9, 16)))
            End If
            sCampo = "AU001137"
            If Trim(Mid(Dato(k), 1, 8)) = sCampo Then
                rec.Fields(sCampo).Value = csDbl(Trim(Mid(Dato(k), 9, 16)))
            End If
            sCampo = "AU001138"
            If Trim(Mid(Dato(k), 1, 8)) = sCampo Then
                rec.Fields(sCampo).Value = csDbl(Trim(Mid(Dato(k), 9, 16)))
            End If
        Next k

        ' Update saves either the new row or the edits to the existing one in a single write. The
        ' H recordset is then closed before D is opened.
        rec.Update()
        rec.Close()


        Dim recD As New ADODB.Recordset

        ' The D row is found by ID and progressive number only, so every H module for the same
        ' pair updates the same D row.
        recD.Open("SELECT * FROM D WHERE ID=" & ID & _
                 " AND PROGRESSIVO=" & shProgressivo & "", _
                  basModulo.Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockPessimistic)
        ' If there is no D row, nothing is created and the H row stays saved as it is.
        If recD.EOF = False Then
            recD.Fields("QUADROH").Value = True
            ' NMODULIH goes up by one on every call, whether or not the H row was just created.
            ' For example, writing module 1 and then module 2 for the same keys moves the count
            ' from 0 to 2, and writing module 1 a second time moves it to 3.
            recD.Fields("NMODULIH").Value = recD.Fields("NMODULIH").Value + 1
            recD.Update()
        End If
        recD.Close()
        ' Exit Sub keeps the normal path from running into the error handler below.
        Exit Sub
gestioneerrori:
        ' GestioneERRORE receives the error number, its text and a location string made of the
        ' form caption plus " ScriviH". Any answer other than "N" resumes at the statement after
        ' the one that failed, so the rest of the write carries on. An "N" answer falls through to
        ' End, which stops the whole application.
        If GestioneERRORE(Err.Number, Err.Description, Me.Text & " ScriviH", False) <> "N" Then
            Resume Next
        End If
        End

    End Sub

End Class
