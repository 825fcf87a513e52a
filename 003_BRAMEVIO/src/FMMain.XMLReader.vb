Imports System.Xml

Partial Public Class FMMain
    Inherits System.Windows.Forms.Form

#Region "XML-Import"

    ''' <summary>
    ''' Reads one device report (layout in the README, "XML device reports"): the root element holds
    ''' the market in its attribute Markt, each child element of the root is one device, and each
    ''' child element of a device is one tag, its name the tag and its text the value. Runs on the
    ''' worker thread of bwXMLverarbeiten. Returns True when every device was inserted and the file
    ''' was moved to the archive. Returns False when the file is in use (it stays for the next run),
    ''' or when the contract is unknown, the file cannot be read or an insert fails (it is moved to
    ''' \Fehler of the import folder).
    ''' </summary>
    Public Function XMLReader(ByVal filepath As String, ByVal filename As String, ByVal vertrag_fix As String, ByVal meldedatum As String, ByVal vertrag As String, ByVal mandanten_kz As String, ByVal swaktiv As Boolean) As Boolean
        Dim markt As String = ""
        Dim vertrag_id As Integer = 0
        Dim Anzahl_Geraete As Integer = 0

        marker = "1. Die XML-File lesen: " & filename
        Try
            If file_inuse(filepath) Then
                ClassLoggerSW.Add(" ==> Datei in Benutzung, wird beim nächsten Lauf verarbeitet: " & filename, False)
                Return False
            End If

            Dim doc As New XmlDocument
            doc.Load(filepath)
            markt = doc.DocumentElement.GetAttribute("Markt")

            ' Only active contracts count; a report for any other contract is noted for the import
            ' report and not read.
            Dim Vertraege() As DataRow = TBVERTRAEGETableAdapter.GetData().Select("VERTRAGSNR = '" & vertrag.Replace("'", "''") & "'")
            If Vertraege.Length = 0 Then
                TBVERTRAG_NOTEXISTTableAdapter.Insert(vertrag, markt, filename)
                ClassLoggerSW.Add(" ==> Vertrag nicht vorhanden: " & vertrag & " - Markt: " & markt & " - Datei: " & filename, False)
                MoveFile(filepath, filename, pathImport, pathImportArchiv, True)
                Return False
            End If

            vertrag_id = Vertraege(0)("GUID")
            ' The active reference list (serial numbers) of all contracts; this file's contract is
            ' filtered per device.
            Dim Referenzliste As DataTable = TBPRODUKT_VERTRAGTableAdapter.GetData()

            If TBMELDEDATUMTableAdapter.cmdDateexists(meldedatum, markt).GetValueOrDefault = 0 Then
                TBMELDEDATUMTableAdapter.Insert(meldedatum, markt, Environment.UserName)
            End If

            For Each Geraet As XmlNode In doc.DocumentElement.ChildNodes
                If Geraet.NodeType <> XmlNodeType.Element Then Continue For

                marker = "1. Gerät " & (Anzahl_Geraete + 1) & " aus " & filename & " lesen"
                ListeInsert.Clear()
                For Each Tag As XmlNode In Geraet.ChildNodes
                    If Tag.NodeType = XmlNodeType.Element Then
                        ListeInsert.Add(New Insert_String(Tag.Name, Tag.InnerText.Trim))
                    End If
                Next

                Geraet_inserted = Insert_Geraet(markt, filename, meldedatum, vertrag, mandanten_kz)
                If Geraet_inserted = False Then
                    MoveFile(filepath, filename, pathImport, pathImportArchiv, True)
                    Return False
                End If

                ' Insert_Geraet has set vSerienNrGeraet and vGeraete_Bez for this device.
                If Referenzliste.Select("VERTRAG_ID = " & vertrag_id & " AND SERIEN_NR = '" & vSerienNrGeraet.Replace("'", "''") & "'").Length = 0 Then
                    TBGERAETE_NOTINLISTTableAdapter.Insert(vertrag_id, vGeraete_Bez, markt, Environment.UserName, Now, Environment.UserName, Now)
                    ClassLoggerSW.Add(" ==> Gerät nicht in der Referenzliste: " & vGeraete_Bez & " - " & vSerienNrGeraet, False)
                End If

                ' The database has found or created the device of the tracking row by its serial.
                _GID = TBGERAETTableAdapter.cmdGetGERAET_ID(vSerienNrGeraet).GetValueOrDefault
                If _GID <> 0 And swaktiv Then
                    ' Supplies are tracked only for clients with SupplyWatch active.
                    If Insert_Supply(filename, vSerienNrGeraet, _GID, meldedatum) = False Then
                        MoveFile(filepath, filename, pathImport, pathImportArchiv, True)
                        Return False
                    End If
                End If
                Anzahl_Geraete += 1
            Next

            MoveFile(filepath, filename, pathImport, pathImportArchiv)
            ClassLoggerSW.Add(" ==> Datei verarbeitet: " & filename & " - Vertrag: " & vertrag & " (" & vertrag_fix & ") - Markt: " & markt & " - Geräte: " & Anzahl_Geraete, False)
            Return True
        Catch ex As Exception
            ClassLoggerSW.Add("###################### ACHTUNG FEHLER:- " & Now & " " & Now.Millisecond & " #############################################", False)
            ClassLoggerSW.Add("Marker #############################################################", False)
            ClassLoggerSW.Add(marker, False)
            ClassLoggerSW.Add("###################################################################", False)
            ClassLoggerSW.Add("FEHLERMELDUNG: " & ex.Message, False)
            MsgBox("Fehler beim Lesen der XML-Datei:" & vbNewLine & "Datei: " & filename & vbNewLine & ex.Message, MsgBoxStyle.Critical, "Fehler bei XMLReader")
            MoveFile(filepath, filename, pathImport, pathImportArchiv, True)
            Return False
        End Try

    End Function

#End Region

End Class
