''' <summary>
''' Keeps string values in a small XML file in a fixed subfolder of the user's local application
''' data folder. Callers pass a logical key, which ConvertiNomeNodo turns into the element name
''' actually stored. mLeggiDatoXml and mScriviDatoXml then look for that element among the children
''' of elements with the given parent tag. Both first call CreaFileXmlLicenza when the file is
''' missing. Errors appear in message boxes instead of being thrown, and each call loads the whole
''' file again, so no document is held between calls.
''' </summary>
Module basGestioneFileXMLLicenza
    ''' <summary>
    ''' File name that all three routines join to the folder path.
    ''' </summary>
    Dim NomeFileXML As String = "backupcu2016.xml"
    ''' <summary>
    ''' Tag of the element under the root that CreaFileXmlLicenza fills with the value elements;
    ''' readers and writers only reach those values when they pass this same tag as NomeNodoPadre.
    ''' </summary>
    Dim NomeElementoXML As String = "CU2016"

    Function mLeggiDatoXml(ByVal NomeNodoPadre As String, ByVal NomeNodo As String) As String
        Dim m_NomeFileXml As String = ""
        Dim m_docXml As System.Xml.XmlDocument

        m_NomeFileXml = System.Environment.GetFolderPath(System.Environment.SpecialFolder.LocalApplicationData) & "\ZallaFen\"

        Dim m_valoreDatoRichiesto As String = ""
        Dim m_nodoCercato As System.Xml.XmlNode
        Dim m_nodo As System.Xml.XmlNode

        ' A key not known to ConvertiNomeNodo becomes an empty name, which no element has, so the
        ' read returns an empty string.
        NomeNodo = ConvertiNomeNodo(NomeNodo)

        Try
            ' If the file still cannot be created, Load below throws and the catch leaves the
            ' result empty.
            If System.IO.File.Exists(m_NomeFileXml & NomeFileXML) = False Then CreaFileXmlLicenza()

            m_docXml = New System.Xml.XmlDocument
            ' Loading then resolves no external resources that the file refers to.
            m_docXml.XmlResolver = Nothing
            m_docXml.Load(m_NomeFileXml & NomeFileXML)

            ' The tag lookup is case-sensitive, while the child match below ignores case through
            ' UCase.
            Dim NodeList As System.Xml.XmlNodeList = m_docXml.GetElementsByTagName(NomeNodoPadre)

            ' Exit For only leaves the inner loop, so when several parents hold the key the last
            ' one wins: parents holding "A" and then "B" give "B".
            For Index As Integer = 0 To NodeList.Count - 1
                m_nodoCercato = NodeList.Item(Index)

                For Each m_nodo In m_nodoCercato.ChildNodes
                    If UCase(m_nodo.Name) = UCase(NomeNodo) Then
                        m_valoreDatoRichiesto = m_nodo.InnerText
                        Exit For
                    End If
                Next
            Next

        Catch ex As Exception

            ' The value found before the failure is still returned, usually an empty string.
            MsgBox(ex.Message)

        End Try

        Return m_valoreDatoRichiesto
    End Function

    Sub mScriviDatoXml(ByVal NomeNodoPadre As String, ByVal NomeNodo As String, ByVal Valore As String)
        Try
            NomeNodo = ConvertiNomeNodo(NomeNodo)
            Dim m_docXml As System.Xml.XmlDocument
            Dim m_nodoCercato As System.Xml.XmlNode
            Dim m_nodo As System.Xml.XmlNode

            Dim m_NomeFileXml As String = System.Environment.GetFolderPath(System.Environment.SpecialFolder.LocalApplicationData) & "\ZallaFen\"

            If System.IO.File.Exists(m_NomeFileXml & NomeFileXML) = False Then CreaFileXmlLicenza()
            ' A second check is needed because CreaFileXmlLicenza only shows a message and returns
            ' when the folder cannot be made.
            If Not System.IO.File.Exists(m_NomeFileXml & NomeFileXML) Then MsgBox("Impossibile trovare la cartella " & m_NomeFileXml, MsgBoxStyle.Exclamation, "Controllo:") : Exit Sub

            m_docXml = New System.Xml.XmlDocument
            m_docXml.XmlResolver = Nothing
            m_docXml.Load(m_NomeFileXml & NomeFileXML)
            Dim NodeList As System.Xml.XmlNodeList = m_docXml.GetElementsByTagName(NomeNodoPadre)

            For Index As Integer = 0 To NodeList.Count - 1
                m_nodoCercato = NodeList.Item(Index)

                For Each m_nodo In m_nodoCercato.ChildNodes
                    If UCase(m_nodo.Name) = UCase(NomeNodo) Then
                        ' Every matching parent is updated, but only its first matching child; a
                        ' key with no element adds nothing.
                        m_nodo.InnerText = Valore

                        Exit For
                    End If
                Next

            Next

            ' The file is saved even when nothing matched, leaving its content unchanged.
            m_docXml.Save(m_NomeFileXml & NomeFileXML)

        Catch ex As Exception

            MsgBox(ex.Message)

        End Try
    End Sub
    Sub CreaFileXmlLicenza()

        Dim m_NomeFileXml As String = System.Environment.GetFolderPath(System.Environment.SpecialFolder.LocalApplicationData) & "\ZallaFen\"
        Dim m_doc As New System.Xml.XmlDocument

        ' Created before the folder check; it joins the document only at the append under the
        ' root.
        Dim m_nodoBilancio As System.Xml.XmlNode = m_doc.CreateNode("element", NomeElementoXML, "")

        If Not System.IO.Directory.Exists(m_NomeFileXml) Then
            Try
                System.IO.Directory.CreateDirectory(m_NomeFileXml)
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If

        ' Returns without writing a file, so callers check the file's existence themselves.
        If Not System.IO.Directory.Exists(m_NomeFileXml) Then MsgBox("Impossibile trovare la cartella " & m_NomeFileXml, MsgBoxStyle.Exclamation, "Controllo:") : Exit Sub ' Cartella non trovata

        Dim m_dichiarazione As System.Xml.XmlDeclaration = m_doc.CreateXmlDeclaration("1.0", "utf-8", "")
        Dim m_nodoRoot As System.Xml.XmlNode = m_doc.CreateElement("ZallaFen")
        ' DocumentElement is still Nothing, so InsertBefore puts the declaration at the end of the
        ' empty document, ahead of the root appended next.
        m_doc.InsertBefore(m_dichiarazione, m_doc.DocumentElement)
        m_doc.AppendChild(m_nodoRoot)
        Dim nodo As System.Xml.XmlNode

        nodo = m_doc.CreateElement("Codbackup")
        nodo.InnerText = ""
        Dim nodo1 As System.Xml.XmlNode
        nodo1 = m_doc.CreateElement("Ripristino")
        nodo1.InnerText = ""
        Dim nodo2 As System.Xml.XmlNode
        nodo2 = m_doc.CreateElement("Codripristino")
        nodo2.InnerText = ""
        Dim nodo3 As System.Xml.XmlNode
        nodo3 = m_doc.CreateElement("RS")
        nodo3.InnerText = ""
        Dim nodo4 As System.Xml.XmlNode
        nodo4 = m_doc.CreateElement("Ultimoristino")
        nodo4.InnerText = ""
        Dim nodo5 As System.Xml.XmlNode
        nodo5 = m_doc.CreateElement("Nristino")
        nodo5.InnerText = ""
        Dim nodo6 As System.Xml.XmlNode
        nodo6 = m_doc.CreateElement("CodripristinoNullo")
        nodo6.InnerText = ""

        ' Result: root, then one CU2016-tagged element, then seven empty elements in the order
        ' appended below.
        m_nodoRoot.AppendChild(m_nodoBilancio)

        nodo = m_doc.CreateElement("Codbackup")
        nodo.InnerText = ""
        m_nodoBilancio.AppendChild(nodo)

        nodo1 = m_doc.CreateElement("Ripristino")
        nodo1.InnerText = ""
        m_nodoBilancio.AppendChild(nodo1)

        nodo2 = m_doc.CreateElement("Codripristino")
        nodo2.InnerText = ""
        m_nodoBilancio.AppendChild(nodo2)

        nodo3 = m_doc.CreateElement("RS")
        nodo3.InnerText = ""
        m_nodoBilancio.AppendChild(nodo3)

        nodo4 = m_doc.CreateElement("Ultimoristino")
        nodo4.InnerText = ""
        m_nodoBilancio.AppendChild(nodo4)

        nodo5 = m_doc.CreateElement("Nristino")
        nodo5.InnerText = ""
        m_nodoBilancio.AppendChild(nodo5)

        nodo6 = m_doc.CreateElement("CodripristinoNullo")
        nodo6.InnerText = ""
        m_nodoBilancio.AppendChild(nodo6)

        ' Overwrites any file at this path; this call has no Try, so a write failure reaches the
        ' caller.
        m_doc.Save(m_NomeFileXml & NomeFileXML)

    End Sub
    ''' <summary>
    ''' Maps the seven logical keys to stored element names, for example "GUID" to "Ripristino"; any
    ''' other key gives an empty string.
    ''' </summary>
    Function ConvertiNomeNodo(ByVal NomeNodo As String) As String
        Dim NewNome As String = ""

        Select Case NomeNodo
            Case Is = "NLicenza"
                NewNome = "Codbackup"
            Case Is = "GUID"
                NewNome = "Ripristino"
            Case Is = "CodiceMacchina"
                NewNome = "Codripristino"
            Case Is = "DataUltimoControllo"
                NewNome = "Ultimoristino"
            Case Is = "ControlloN"
                NewNome = "Nristino"
            Case Is = "RagSocLicenza"
                NewNome = "RS"
            Case Is = "CodiceMacchinaNullo"
                NewNome = "CodripristinoNullo"
        End Select

        Return NewNome
    End Function

End Module
