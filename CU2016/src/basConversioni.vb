''' <summary>
''' Brings the database up to the running program's version at startup. Conversioni reads the stored
''' release from _RELEASE, Conversione applies the schema and data changes whose threshold that
''' release does not exceed, and the program's own version is then written back. Every step goes
''' through the shared Base connection. Conversioni must set the module-level version strings before
''' Conversione runs. The remaining helpers check tables, columns and field sizes, or rebuild a
''' primary key.
''' </summary>
Module basConversioni

    Private VersioneCheConverte As String
    Private VersioneDatabase As String
    Private Fase As String = ""

    Public Function Conversioni() As Boolean
        On Error GoTo Errore_Conversioni
        Dim AppoggioRS As New ADODB.Recordset
        Dim Conta As Integer
        Dim chiv As Boolean


        'Prendo la versione del programma.
        VersioneCheConverte = Format(My.Application.Info.Version.Major, "000") & Format(My.Application.Info.Version.Minor, "000") & Format(My.Application.Info.Version.Revision, "000")
        ' Default used when _RELEASE has no row or any of its three parts is null or non-numeric,
        ' so a database without a release record gets every conversion step.
        VersioneDatabase = "001000000"
        AppoggioRS.Open("SELECT * FROM _RELEASE", Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockOptimistic)
        If Not AppoggioRS.EOF Then
            If Not IsDBNull(AppoggioRS.Fields("Major").Value) Then
                If IsNumeric(AppoggioRS.Fields("Major").Value) Then
                    If Not IsDBNull(AppoggioRS.Fields("Minor").Value) Then
                        If IsNumeric(AppoggioRS.Fields("Minor").Value) Then
                            If Not IsDBNull(AppoggioRS.Fields("Revision").Value) Then
                                If IsNumeric(AppoggioRS.Fields("Revision").Value) Then
                                    ' Each part is padded to three digits so that string
                                    ' comparison matches numeric order, e.g. 1, 8, 0 gives
                                    ' "001008000"; this only holds while every part stays between
                                    ' 0 and 999.
                                    VersioneDatabase = Format(CInt(AppoggioRS.Fields("Major").Value), "000") & Format(CInt(AppoggioRS.Fields("Minor").Value), "000") & Format(CInt(AppoggioRS.Fields("Revision").Value), "000")
                                End If
                            End If
                        End If
                    End If
                End If
            End If
        End If
        AppoggioRS.Close()

        ' Must run after VersioneDatabase is read and before the new release is stored, or the
        ' version tests inside it would see the wrong value.
        Conversione()
        chiv = True

        'FINE CONVERSIONI DI DATABASE E PARAMETRI--------------------------------------------------
        If chiv = True Then
            AppoggioRS.Open("SELECT * FROM _RELEASE", Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockOptimistic)
            ' A database with no release row gets one inserted; otherwise the first row is
            ' overwritten with the program's version.
            If AppoggioRS.EOF Then AppoggioRS.AddNew()
            AppoggioRS.Fields("Major").Value = Format(My.Application.Info.Version.Major, "000")
            AppoggioRS.Fields("Minor").Value = Format(My.Application.Info.Version.Minor, "000")
            AppoggioRS.Fields("Revision").Value = Format(My.Application.Info.Version.Revision, "000")
            AppoggioRS.Update()
            AppoggioRS.Close()
        Else
            'PRODUCO UN MESSAGGIO DI INTERRUZIONE
        End If

        Conversioni = chiv
Fine:
        Exit Function
Errore_Conversioni:

        ' GestioneERRORE returns "Y" to continue with the statement after the failing one; any
        ' other reply ends the program.
        If GestioneERRORE(Err().Number, Err.Description, "Conversioni", False) <> "N" Then
            Resume Next
        End If

        End

    End Function

    Private Sub Conversione()
        On Error GoTo Errore_Conversione
        Dim AppoggioRS As ADODB.Recordset

        Dim Conta As Integer

        ' Compares the padded version strings: a database at "001008000" or below gets these
        ' steps, while "001009000" skips them.
        If VersioneDatabase <= "001008000" Then

         Base.Execute("ALTER TABLE G1 ALTER COLUMN DB001002 DOUBLE")
         Base.Execute("ALTER TABLE G1 ALTER COLUMN DB001091 DOUBLE")
         Base.Execute("ALTER TABLE G1 ALTER COLUMN DB001093 DOUBLE")
         Base.Execute("ALTER TABLE G1 ALTER COLUMN DB001101 DOUBLE")
         Base.Execute("ALTER TABLE G1 ALTER COLUMN DB001106 DOUBLE")
         Base.Execute("ALTER TABLE G1 ALTER COLUMN DB001111 DOUBLE")
         Base.Execute("ALTER TABLE G1 ALTER COLUMN DB001121 DOUBLE")

         AppoggioRS = New ADODB.Recordset
         ' Inserts the AI annotation only when it is missing, so running this step again on a
         ' later start adds no duplicate.
         AppoggioRS.Open("SELECT * FROM [_TCANNOTAZIONI] WHERE CODICE='AI'", Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockOptimistic)
            If AppoggioRS.EOF = True Then
                AppoggioRS.AddNew()
                AppoggioRS.Fields("CODICE").Value = "AI"
                AppoggioRS.Fields("DESCRIZIONE").Value = "Informazioni relative al reddito/i certificato/i: tipologia (…), data inizio e data fine per ciascun periodo di lavoro o pensione (…), importo (…)."
                AppoggioRS.Update()
            End If
            AppoggioRS.Close()

        End If

        ' These null backfills run on every start, whatever the stored version.
        Base.Execute("UPDATE D SET TIPOINVIO='0' WHERE TIPOINVIO IS NULL")
        Base.Execute("UPDATE D SET PROTOCOLLO_SOST_ANN='' WHERE PROTOCOLLO_SOST_ANN IS NULL")
        Base.Execute("UPDATE D SET PROTOCOLLO='' WHERE PROTOCOLLO IS NULL")

        Exit Sub
Errore_Conversione:
        If GestioneERRORE(Err().Number, Err.Description, "Conversione", False) <> "N" Then
            Resume Next
        End If

        End

    End Sub

    Private Function VerificaDimensioneCampo(ByVal Tabella As String, ByVal NOME As String, ByVal Dimensione As Integer) As Boolean
        Dim oField As ADODB.Field
        Dim AppoggioRS As New ADODB.Recordset
        Dim Trovato As Boolean

        Trovato = False
        ' Opens the bracketed table name whole just to read its field list; if the column is not
        ' found, the result stays False.
        AppoggioRS.Open("[" & Tabella & "]", Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)

        For Each oField In AppoggioRS.Fields
            ' Names are compared case-insensitively, and the first match decides the result.
            If UCase(oField.Name) = UCase(NOME) Then
                If oField.DefinedSize = Dimensione Then
                    Trovato = True
                Else
                    Trovato = False
                End If
                Exit For
            End If
        Next
        AppoggioRS.Close()
        AppoggioRS = Nothing

        VerificaDimensioneCampo = Trovato

    End Function

    Public Function VerificaEsistenzaTabella(ByVal NOME As String) As Boolean
        Dim AppoggioRS As ADODB.Recordset
        Dim T As Boolean

        AppoggioRS = New ADODB.Recordset
        T = True

        Try
            ' Any failure to open, not only a missing table, is reported as False.
            AppoggioRS.Open("SELECT TOP 1 * FROM " & NOME & "", Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)
            AppoggioRS.Close()
        Catch ex As Exception
            T = False
        End Try

        AppoggioRS = Nothing

        VerificaEsistenzaTabella = T

    End Function

    Public Function VerifiEsistenzaCampo(ByVal Tabella As String, ByVal ParamArray Campo() As Object) As Boolean
        On Error Resume Next
        Dim Elenco As String
        Dim Indice As Integer
        Dim AppoggioRS As New ADODB.Recordset
        Dim Ritorno As String

        Elenco = ""
        ' Reopens the shared connection with a 120-second command timeout before the check.
        Base.Close()
        Base.CommandTimeout = 120
        Base.Open()

        ' Joins the column names with commas, e.g. table "T" with "A", "B" gives "SELECT TOP 1 A,
        ' B FROM [T]".
        For Indice = LBound(Campo, 1) To UBound(Campo, 1)
            If Indice = LBound(Campo, 1) Then
                Elenco = CStr(Campo(Indice))
            Else
                Elenco = Elenco & ", " & Campo(Indice)
            End If
        Next

        Ritorno = "SELECT TOP 1 " & Elenco & " FROM [" & Tabella & "]"
        AppoggioRS.Open(Ritorno, Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)
        ' Any error raised while the query opens, such as an unknown column, turns into False
        ' instead of stopping the caller.
        If Err.Number <> 0 Then
            VerifiEsistenzaCampo = False
            Exit Function
        End If
        AppoggioRS.Close()

        VerifiEsistenzaCampo = True

    End Function

    Private Sub CreaChiave(ByVal Tabella As String, ByVal CampiChiaveDivisiDaVirgola As String)
        Dim Ritorno As String

        ' Treats the existing key as the constraint named PrimaryKey, drops it, and then adds the
        ' new key under the same name.
        Ritorno = "ALTER TABLE " & Tabella & " DROP CONSTRAINT PrimaryKey"
        On Error GoTo ERRORE
        Base.Execute(Ritorno)
        On Error GoTo 0

        ' The connection is reopened after each schema change, before the next statement runs.
        Base.Close()
        Base.Open()

        Ritorno = "ALTER TABLE " & Tabella & " ADD CONSTRAINT PrimaryKey PRIMARY KEY (" & CampiChiaveDivisiDaVirgola & ")"
        On Error GoTo ERRORE
        Base.Execute(Ritorno)
        On Error GoTo 0


        Base.Close()
        Base.Open()
        Exit Sub
ERRORE:
        ' The two error numbers here and the one below are skipped silently; any other error shows
        ' a message quoting Fase and the description, and then still resumes.
        If Err.Number = -2147217900 Or Err.Number = -2147217873 Then
            Resume Next
        End If

        If Err.Number = -2147467259 Then
            Resume Next
        End If


        MsgBox("Blocco nella " & Fase & " " & Err.Description & ". Contattare l'assistenza e comunicare la fase di blocco", MsgBoxStyle.Critical, "Errore Conversioni")
        Resume Next

    End Sub


End Module
