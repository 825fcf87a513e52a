Imports System.IO
Imports System.Xml

Partial Public Class FMMain

    ''' <summary>
    ''' Reads one device report (layout in the README, "XML device reports"): each child element of
    ''' the root is one device, the root's attribute Markt its market, each child element of a device
    ''' one tag. Each device gets a row in TBGERAETE_VERFOLGUNG; the database finds or creates the
    ''' device by its serial and the insert reads back its GERAETE_ID, to which each complete supply
    ''' is written as a row in TBSUPPLY_VERFOLGUNG. Then the file goes to the archive folder. When the
    ''' file cannot be read or a row fails, a message names it and the file stays in the XML folder.
    ''' strGeraet, the device key from the file name, is not read: the devices come from the file.
    ''' </summary>
    Private Sub XMLReader(ByVal strFullName As String, ByVal strFileName As String, ByVal strGeraet As String)
        Try
            Dim doc As New XmlDocument
            doc.Load(strFullName)
            Dim strMarkt As String = doc.DocumentElement.GetAttribute("Markt")

            For Each nodeGeraet As XmlNode In doc.DocumentElement.ChildNodes
                If nodeGeraet.NodeType <> XmlNodeType.Element Then Continue For

                Dim rowGeraet As DataRow = Me.MyDataset.TBGERAETE_VERFOLGUNG.NewRow
                rowGeraet("MARKT") = strMarkt
                rowGeraet("DATEINAME") = strFileName
                Dim rowSupply As DataRow = Nothing
                Dim strSupply As String = ""
                Dim listSupplies As New List(Of DataRow)

                For Each nodeTag As XmlNode In nodeGeraet.ChildNodes
                    If nodeTag.NodeType <> XmlNodeType.Element Then Continue For
                    Dim strTag As String = nodeTag.Name.ToLower
                    Dim strWert As String = nodeTag.InnerText.Trim
                    'Werte wie <unbekannt> oder <nicht unterstützt> wurden nicht gemeldet
                    If strWert.StartsWith("<") Then Continue For

                    Select Case strTag
                        Case "displayname"
                            rowGeraet("BEZEICHNUNG") = strWert
                        Case "ipv4address"
                            rowGeraet("IP_ADRESSE") = strWert
                        Case "serialnumber"
                            If rowGeraet.IsNull("SERIENNR") Then rowGeraet("SERIENNR") = strWert
                        Case "devicemodelnumber"
                            rowGeraet("MODEL_NR") = strWert
                        Case "pagecount"
                            If IsNumeric(strWert) Then rowGeraet("PAGE_COUNT") = CInt(strWert)
                    End Select

                    'Supplies: <Supply>.<Detail>, die Tags eines Supplies stehen zusammen
                    If (strTag.StartsWith("supp") Or strTag.StartsWith("marker")) And strTag.Contains(".") Then
                        If nodeTag.Name.Split(".")(0) <> strSupply Then
                            strSupply = nodeTag.Name.Split(".")(0)
                            rowSupply = Me.MyDataset.TBSUPPLY_VERFOLGUNG.NewRow
                            rowSupply("BEZEICHNUNG") = strSupply
                            rowSupply("ERFASSTWER") = Environment.UserName
                        End If
                        If strTag.EndsWith("partnumber") Then rowSupply("PARTNUMBER") = strWert
                        If strTag.EndsWith("productnumber") And rowSupply.IsNull("PARTNUMBER") Then rowSupply("PARTNUMBER") = strWert
                        If strTag.EndsWith("serialnumber") Then rowSupply("SERIENNR") = strWert
                        If strTag.EndsWith("level") And IsNumeric(strWert) Then rowSupply("LEVEL") = CInt(strWert)

                        'Vollständig mit Level, Seriennummer und Teilenummer: der nächste Tag beginnt ein neues Supply
                        If Not (rowSupply.IsNull("LEVEL") Or rowSupply.IsNull("SERIENNR") Or rowSupply.IsNull("PARTNUMBER")) Then
                            listSupplies.Add(rowSupply)
                            strSupply = ""
                        End If
                    End If
                Next

                Me.MyDataset.TBGERAETE_VERFOLGUNG.Rows.Add(rowGeraet)
                Me.TBGERAETE_VERFOLGUNGTableAdapter.Update(New DataRow() {rowGeraet})

                'Ohne Seriennummer gibt es kein Gerät, dem die Supplies gehören
                If Not rowGeraet.IsNull("GERAETE_ID") Then
                    For Each rowSupply In listSupplies
                        rowSupply("GERAET_ID") = rowGeraet("GERAETE_ID")
                        Me.MyDataset.TBSUPPLY_VERFOLGUNG.Rows.Add(rowSupply)
                    Next
                    Me.TBSUPPLY_VERFOLGUNGTableAdapter.Update(listSupplies.ToArray)
                End If
            Next

            File.Move(strFullName, My.Settings.XMLArchiv & "\" & strFileName)

        Catch ex As Exception
            MsgBox("Datei: " & strFileName & vbNewLine & ex.Message, MsgBoxStyle.Critical, "Fehler beim Einlesen der XML-Datei:")
        End Try

    End Sub

End Class
