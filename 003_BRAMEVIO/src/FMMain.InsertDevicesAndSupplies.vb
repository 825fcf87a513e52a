' Turns one device's collected readings into database rows: a device tracking row, then supply
' tracking rows. Both functions read the shared ListeInsert list of Typ/Value pairs, so the list
' must be filled before either is called. Insert_Geraet sets form-level fields (vIP, vGeraete_Bez,
' vSerienNrGeraet, vModelNr, vPORT_DISPLAY) and inserts through TBGERAETE_VERFOLGUNGTableAdapter.
' Insert_Supply groups consecutive supply entries and inserts through
' TBSUPPLY_VERFOLGUNGTableAdapter, keyed by LastGERAETID. Both append trace lines to the shared
' marker string, which is logged only on error. Option Strict Off allows the implicit
' String-to-Integer assignments and the untyped Boolean returns used below.
Option Strict Off

Imports System.Data.SqlClient
Imports DevExpress.XtraGrid.Views.Grid
Imports System.Runtime.InteropServices
Imports DevExpress.LookAndFeel
Imports System.Drawing.Printing
Imports DevExpress.XtraPrinting

Partial Public Class FMMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Makes one pass over ListeInsert, routing each Typ into a variable. A later entry for the
    ''' same counter overwrites an earlier one, except the serial number, where only the first entry
    ''' is kept. Counters that never appear stay at their Integer or Double default of 0. The
    ''' function has no declared return type, so it returns True or False boxed as Object.
    ''' </summary>
    Public Function Insert_Geraet(ByVal Markt As String, ByVal filename As String, ByVal Datum As String, ByVal vVertrag As String, ByVal vKD_KZ As String)
        ' Clearing the shared field lets the serialnumber case accept the first serial of this
        ' call; otherwise the previous device's serial would block it.
        vSerienNrGeraet = ""
        Dim vPagecount As Integer
        Dim vPRINTSHEETUSAGE_ISOANDJISA3_DUPLEXSHEETS As Integer
        Dim vPRINTSHEETUSAGE_ISOANDJISA3_SIMPLEXSHEETS As Integer
        Dim vPRINTSHEETUSAGE_ISOANDJISA4_DUPLEXSHEETS As Integer
        Dim vPRINTSHEETUSAGE_ISOANDJISA4_SIMPLEXSHEETS As Integer
        Dim vPRINTUSAGE_ISOANDJISA3_TOTAL_COLOR_IMPRESSIONS As Integer
        Dim vPRINTUSAGE_ISOANDJISA3_TOTAL_MONO_IMPRESSIONS As Integer
        Dim vPRINTUSAGE_ISOANDJISA4_TOTAL_MONO_IMPRESSIONS As Integer
        Dim vPRINTUSAGE_ISOANDJISA4_TOTAL_COLOR_IMPRESSIONS As Integer
        Dim vSCANUSAGE_ISOANDJISA3_TOTAL_IMAGES As Integer
        Dim vSCANUSAGE_ISOANDJISA4_TOTAL_IMAGES As Integer
        Dim vPages_Received As Integer
        Dim vAverage_Black_Coverage As Double
        Dim vAverage_Cyan_Coverage As Double
        Dim vAverage_Magenta_Coverage As Double
        Dim vAverage_Yellow_Coverage As Double
        Try

            ' Reset so a device without a port display gets "NOT SPECIFIED" after the loop instead
            ' of the previous device's value.
            vPORT_DISPLAY = Nothing
            For i As Integer = 0 To ListeInsert.Count - 1 Step +1
                Dim item As String = ListeInsert(i).Value
                ' Both sides are lowercased, so matching ignores case. Labels written without
                ' .ToLower are already lowercase and still match.
                Select Case ListeInsert(i).Typ.ToLower
                    Case "ipv4address".ToLower
                        vIP = item
                        ' marker is only a trace; the Catch block writes it to the log to show how
                        ' far parsing got.
                        marker &= vbCrLf & "- ipv4address: " & vIP
                    Case "PortDisplayString".ToLower
                        vPORT_DISPLAY = item
                        marker &= vbCrLf & "- portdisplaystring: " & vPORT_DISPLAY
                    Case "displayname".ToLower
                        vGeraete_Bez = item
                        marker &= vbCrLf & "- vgeraete_bez: " & vGeraete_Bez
                    Case "serialnumber".ToLower
                        ' Only the first serialnumber entry of this call is used; any later one is
                        ' skipped.
                        If vSerienNrGeraet = "" Then
                            vSerienNrGeraet = item
                            ' Any value starting with "<" or shorter than 6 characters becomes
                            ' "<nicht gemeldet>". For example, "AB12" (4 characters) is replaced,
                            ' and so is "<needs credentials>".
                            If (vSerienNrGeraet.ToLower = "<unbekannt>" Or
                                vSerienNrGeraet.ToLower = "<nicht unterstützt>" Or
                                vSerienNrGeraet.ToLower = "<unknown>" Or
                                vSerienNrGeraet.ToLower.StartsWith("<") Or
                                vSerienNrGeraet.Length < 6 Or
                                vSerienNrGeraet.ToLower = ("<needs credentials>")) Then
                                vSerienNrGeraet = "<nicht gemeldet>"
                            End If
                            marker &= vbCrLf & "- vseriennrgeraet: " & vSerienNrGeraet
                        End If
                    Case "pagecount".ToLower
                        ' A numeric string such as "12345" is converted implicitly to Integer
                        ' 12345. Anything else gives 0; the string "0" is converted the same way.
                        If IsNumeric(item) Then
                            vPagecount = item
                        Else
                            vPagecount = "0"
                        End If
                        marker &= vbCrLf & "- vpagecount: " & vPagecount
                    ' pagecount, pagecountdigitalsend and printusage.totalimpressions all write
                    ' vPagecount, so the last one in the list wins. For example, pagecount=500
                    ' followed by printusage.totalimpressions=800 stores 800.
                    Case "pagecountdigitalsend"
                        If IsNumeric(item) Then
                            vPagecount = item
                        Else
                            vPagecount = "0"
                        End If
                        marker &= vbCrLf & "- vpagecount: " & vPagecount
                    Case "printusage.totalimpressions"
                        If IsNumeric(item) Then
                            vPagecount = item
                        Else
                            vPagecount = "0"
                        End If
                        marker &= vbCrLf & "- printusage.totalimpressions: " & vPagecount
                    Case "devicemodelnumber".ToLower
                        ' Model placeholders become "<nicht unterstützt>", not the "<nicht
                        ' gemeldet>" used for serials.
                        If item = "<unbekannt>" Or
                                   item = "<nicht unterstützt>" Or
                                   item.StartsWith("<") Or
                                   item Is Nothing Then
                            vModelNr = "<nicht unterstützt>"
                        Else
                            vModelNr = item
                        End If
                        marker &= vbCrLf & "- vmodelnr: " & vModelNr
                    ' The sheet, impression and scan counters all follow one pattern: a bracketed
                    ' placeholder gives 0, and any other text is converted implicitly to Integer.
                    ' Text that is neither numeric nor bracketed raises a conversion error and
                    ' ends in the Catch block.
                    Case "printsheetusage.isoandjisa3.duplexsheets".ToLower
                        If item = "<unbekannt>" Or
                                  item = "<nicht unterstützt>" Or
                                  item.StartsWith("<") Or
                                  item Is Nothing Then
                            vPRINTSHEETUSAGE_ISOANDJISA3_DUPLEXSHEETS = 0
                        Else
                            vPRINTSHEETUSAGE_ISOANDJISA3_DUPLEXSHEETS = item
                        End If
                    Case "printsheetusage.isoandjisa3.simplexsheets".ToLower
                        If item = "<unbekannt>" Or
                                 item = "<nicht unterstützt>" Or
                                 item.StartsWith("<") Or
                                 item Is Nothing Then
                            vPRINTSHEETUSAGE_ISOANDJISA3_SIMPLEXSHEETS = 0
                        Else
                            vPRINTSHEETUSAGE_ISOANDJISA3_SIMPLEXSHEETS = item
                        End If
                    Case "printsheetusage.isoandjisa4.duplexsheets".ToLower
                        If item = "<unbekannt>" Or
                                 item = "<nicht unterstützt>" Or
                                 item.StartsWith("<") Or
                                 item Is Nothing Then
                            vPRINTSHEETUSAGE_ISOANDJISA4_DUPLEXSHEETS = 0
                        Else
                            vPRINTSHEETUSAGE_ISOANDJISA4_DUPLEXSHEETS = item
                        End If
                    Case "printsheetusage.isoandjisa4.simplexsheets".ToLower
                        If item = "<unbekannt>" Or
                                 item = "<nicht unterstützt>" Or
                                 item.StartsWith("<") Or
                                 item Is Nothing Then
                            vPRINTSHEETUSAGE_ISOANDJISA4_SIMPLEXSHEETS = 0
                        Else
                            vPRINTSHEETUSAGE_ISOANDJISA4_SIMPLEXSHEETS = item
                        End If
                    Case "printusage.isoandjisa3.totalcolorimpressions".ToLower
                        If item = "<unbekannt>" Or
                                item = "<nicht unterstützt>" Or
                                item.StartsWith("<") Or
                                item Is Nothing Then
                            vPRINTUSAGE_ISOANDJISA3_TOTAL_COLOR_IMPRESSIONS = 0
                        Else
                            vPRINTUSAGE_ISOANDJISA3_TOTAL_COLOR_IMPRESSIONS = item
                        End If

                    ' The "totalcolorimpressions" and "color.totalimpressions" spellings fill the
                    ' same variable, so either naming reaches the same column. If both appear, the
                    ' later one counts.
                    Case "printusage.isoandjisa3.color.totalimpressions".ToLower
                        If item = "<unbekannt>" Or
                                item = "<nicht unterstützt>" Or
                                item.StartsWith("<") Or
                                item Is Nothing Then
                            vPRINTUSAGE_ISOANDJISA3_TOTAL_COLOR_IMPRESSIONS = 0
                        Else
                            vPRINTUSAGE_ISOANDJISA3_TOTAL_COLOR_IMPRESSIONS = item
                        End If

                    Case "printusage.isoandjisa3.totalmonoimpressions".ToLower
                        If item = "<unbekannt>" Or
                                  item = "<nicht unterstützt>" Or
                                  item.StartsWith("<") Or
                                  item Is Nothing Then
                            vPRINTUSAGE_ISOANDJISA3_TOTAL_MONO_IMPRESSIONS = 0
                        Else
                            vPRINTUSAGE_ISOANDJISA3_TOTAL_MONO_IMPRESSIONS = item
                        End If

                    ' Same pairing as for colour: both mono spellings feed one A3 mono variable.
                    Case "printusage.isoandjisa3.mono.totalimpressions".ToLower
                        If item = "<unbekannt>" Or
                                  item = "<nicht unterstützt>" Or
                                  item.StartsWith("<") Or
                                  item Is Nothing Then
                            vPRINTUSAGE_ISOANDJISA3_TOTAL_MONO_IMPRESSIONS = 0
                        Else
                            vPRINTUSAGE_ISOANDJISA3_TOTAL_MONO_IMPRESSIONS = item
                        End If

                    Case "printusage.isoandjisa4.totalcolorimpressions".ToLower
                        If item = "<unbekannt>" Or
                                   item = "<nicht unterstützt>" Or
                                   item.StartsWith("<") Or
                                   item Is Nothing Then
                            vPRINTUSAGE_ISOANDJISA4_TOTAL_COLOR_IMPRESSIONS = 0
                        Else
                            vPRINTUSAGE_ISOANDJISA4_TOTAL_COLOR_IMPRESSIONS = item
                        End If
                    ' The A4 colour total also accepts both spellings, with the later entry
                    ' winning.
                    Case "printusage.isoandjisa4.color.totalimpressions".ToLower
                        If item = "<unbekannt>" Or
                                   item = "<nicht unterstützt>" Or
                                   item.StartsWith("<") Or
                                   item Is Nothing Then
                            vPRINTUSAGE_ISOANDJISA4_TOTAL_COLOR_IMPRESSIONS = 0
                        Else
                            vPRINTUSAGE_ISOANDJISA4_TOTAL_COLOR_IMPRESSIONS = item
                        End If
                    Case "printusage.isoandjisa4.totalmonoimpressions".ToLower
                        If item = "<unbekannt>" Or
                                   item = "<nicht unterstützt>" Or
                                   item.StartsWith("<") Or
                                   item Is Nothing Then
                            vPRINTUSAGE_ISOANDJISA4_TOTAL_MONO_IMPRESSIONS = 0
                        Else
                            vPRINTUSAGE_ISOANDJISA4_TOTAL_MONO_IMPRESSIONS = item
                        End If
                    ' Scan image totals for A3 and A4 are kept separately and each defaults to 0
                    ' on a placeholder.
                    Case "scanusage.isoandjisa3.totalimages".ToLower
                        If item = "<unbekannt>" Or
                                 item = "<nicht unterstützt>" Or
                                 item.StartsWith("<") Or
                                 item Is Nothing Then
                            vSCANUSAGE_ISOANDJISA3_TOTAL_IMAGES = 0
                        Else
                            vSCANUSAGE_ISOANDJISA3_TOTAL_IMAGES = item
                        End If
                    Case "scanusage.isoandjisa4.totalimages".ToLower
                        If item = "<unbekannt>" Or
                                 item = "<nicht unterstützt>" Or
                                 item.StartsWith("<") Or
                                 item Is Nothing Then
                            vSCANUSAGE_ISOANDJISA4_TOTAL_IMAGES = 0
                        Else
                            vSCANUSAGE_ISOANDJISA4_TOTAL_IMAGES = item
                        End If
                    ' Incoming fax pages go into vPages_Received, which defaults to 0 on a
                    ' placeholder.
                    Case "pagecountfaxincoming"
                        If item = "<unbekannt>" Or
                                item = "<nicht unterstützt>" Or
                                item.StartsWith("<") Or
                                item Is Nothing Then
                            vPages_Received = 0
                        Else
                            vPages_Received = item
                        End If

                    ' Coverage values are parsed with CDec, which uses the current culture, so the
                    ' decimal separator in the data must match it. The Decimal result is then
                    ' widened to Double.
                    Case "averageblackcoverage".ToLower

                        If item = "<unbekannt>" Or
                                   item = "<nicht unterstützt>" Or
                                   item.StartsWith("<") Or
                                   item Is Nothing Then
                            vAverage_Black_Coverage = 0.0
                        Else
                            vAverage_Black_Coverage = CDec(item)
                        End If
                    Case "averagecyancoverage".ToLower
                        If item = "<unbekannt>" Or
                                 item = "<nicht unterstützt>" Or
                                 item.StartsWith("<") Or
                                 item Is Nothing Then
                            vAverage_Cyan_Coverage = 0.0
                        Else
                            vAverage_Cyan_Coverage = CDec(item)
                        End If
                    Case "averagemagentacoverage".ToLower
                        If item = "<unbekannt>" Or
                                item = "<nicht unterstützt>" Or
                                item.StartsWith("<") Or
                                item Is Nothing Then
                            vAverage_Magenta_Coverage = 0.0
                        Else
                            vAverage_Magenta_Coverage = CDec(item)
                        End If
                    Case "averageyellowcoverage".ToLower
                        If item = "<unbekannt>" Or
                                item = "<nicht unterstützt>" Or
                                item.StartsWith("<") Or
                                item Is Nothing Then
                            vAverage_Yellow_Coverage = 0.0
                        Else
                            vAverage_Yellow_Coverage = CDec(item)
                        End If
                    ' Any Typ not listed above is ignored.
                    Case Else

                End Select
            Next
            If vPORT_DISPLAY Is Nothing Then
                vPORT_DISPLAY = "NOT SPECIFIED"
            End If

            ' Written before the insert, so a failing insert leaves this serial as the last trace
            ' line in the log.
            marker &= vbCrLf & "2. Den Geräteverfolgungsdatensatz " & vSerienNrGeraet & " inserten"
            ' Argument positions must stay in step with cmdinsert's parameter list. The A4 and A3
            ' scan totals are passed again near the end, in reversed order, just before the port
            ' display.
            TBGERAETE_VERFOLGUNGTableAdapter.cmdinsert(vGeraete_Bez, vIP, vSerienNrGeraet, vPagecount, Markt, filename, Datum, vVertrag, vModelNr, vPRINTSHEETUSAGE_ISOANDJISA3_DUPLEXSHEETS, _
                       vPRINTSHEETUSAGE_ISOANDJISA3_SIMPLEXSHEETS, vPRINTSHEETUSAGE_ISOANDJISA4_DUPLEXSHEETS, vPRINTSHEETUSAGE_ISOANDJISA4_SIMPLEXSHEETS, _
                       vPRINTUSAGE_ISOANDJISA3_TOTAL_COLOR_IMPRESSIONS, vPRINTUSAGE_ISOANDJISA3_TOTAL_MONO_IMPRESSIONS, vPRINTUSAGE_ISOANDJISA4_TOTAL_MONO_IMPRESSIONS, _
                       vPRINTUSAGE_ISOANDJISA4_TOTAL_COLOR_IMPRESSIONS, vAverage_Black_Coverage, vAverage_Cyan_Coverage, vAverage_Magenta_Coverage, vAverage_Yellow_Coverage, _
                       vSCANUSAGE_ISOANDJISA3_TOTAL_IMAGES, vSCANUSAGE_ISOANDJISA4_TOTAL_IMAGES, vKD_KZ, vPages_Received, vSCANUSAGE_ISOANDJISA4_TOTAL_IMAGES, vSCANUSAGE_ISOANDJISA3_TOTAL_IMAGES, vPORT_DISPLAY)
            ' Logged only after the insert returned without an exception.
            ClassLoggerSW.Add(" ==> Gerät inserted: " & vGeraete_Bez & " - " & vSerienNrGeraet, False)
            Return True
        Catch ex As Exception
            ' The log entry is a timestamped header, the whole marker trace, and the exception
            ' message. Two modal message boxes follow, and they halt processing until the user
            ' confirms.
            ClassLoggerSW.Add("###################### ACHTUNG FEHLER:- " & Now & " " & Now.Millisecond & " #############################################", False)
            ClassLoggerSW.Add("Marker #############################################################", False)
            ClassLoggerSW.Add(marker, False)
            ClassLoggerSW.Add("###################################################################", False)
            ClassLoggerSW.Add("FEHLERMELDUNG: " & ex.Message, False)
            MsgBox("Fehler bei Insert des Gerätedatensatzes:" & vbNewLine & "Datei: " & filename & vbNewLine & "Gerät-SN Nummer: " & vSerienNrGeraet & vbNewLine & ex.Message, MsgBoxStyle.Critical, "Fehler bei InsertGerät")
            MsgBox("Überprüfen Sie die LogFile", MsgBoxStyle.Critical, "Hinweis:")
            ' False tells the caller the device row was not written.
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Walks ListeInsert and builds supply records from consecutive entries that share a tag type,
    ''' inserting a row once enough properties are known. vTyp, vPart, vProduct, vLevel and vSerial
    ''' are declared outside the loop, so they carry over between list entries. The vSerienNrGeraet
    ''' parameter hides the form field of the same name and is only used in the error message.
    ''' LastGERAETID links each supply row to its device.
    ''' </summary>
    Public Function Insert_Supply(ByVal vfilename As String, ByVal vSerienNrGeraet As String, ByVal LastGERAETID As String, ByVal vDatum As String)
        Dim vSerial As String
        Dim vLevel As String
        Dim vProduct As String
        Dim vPart As String
        Dim vTyp As String
        Dim maydoinsert As Boolean
        Dim vTagTyp As String
        Dim vTo_Tag_Type As Integer
        Try

            ' Set again for every supply entry in the insert decision further down.
            maydoinsert = False
            For i As Integer = 0 To ListeInsert.Count - 1 Step +1
                Dim item As String = ListeInsert(i).Value
                Dim Name As String = ListeInsert(i).Typ.ToLower
                Dim ptypstring() As String

                ' Only names starting with "supp" or "marker" are considered. Other entries are
                ' skipped without disturbing the supply being collected.
                If Name.ToLower.StartsWith("supp") Or Name.ToLower.StartsWith("marker") Then

                    ' The split uses the original casing of Typ, so the "All" test below is
                    ' case-sensitive, unlike the lowercased Name checks.
                    ptypstring = ListeInsert(i).Typ.Split(".")
                    If ptypstring.Length > 1 Then

                        ' Classification examples: "SupplyId.All.AvgPercentLife" keeps its first
                        ' three parts, type 1. "TransferKit.Levels.PCT" gives "TransferKit", type
                        ' 4. "Supplies.MaintenanceKit.x" gives "Supplies.MaintenanceKit", type 5.
                        ' "TonerBlack.PartNumber" gives "TonerBlack", type 2. The "Kit" suffix is
                        ' checked before the Supplies/maintenancekit case, so it wins when both
                        ' apply.
                        If ptypstring(1) = "All" Then
                            vTagTyp = ptypstring(0) & "." & ptypstring(1) & "." & ptypstring(2)
                            vTo_Tag_Type = 1    ' immer dann, wenn SupplyId.All.detail (SupplyID.ALL.AvgPercentLife) vorhanden ist!!!
                        ElseIf ptypstring(0).ToString.EndsWith("Kit") Then
                            vTagTyp = ptypstring(0)
                            vTo_Tag_Type = 4      'Ist für Transfer Kit und MaintenanceKit Life Level relevant , wo Tags immer organisiert sind als TransferKit.Levels.PCT und MaintenanceKit.LifeLevel.PCT
                        ElseIf ptypstring(0) = "Supplies" And ptypstring(1).ToLower = "maintenancekit" Then
                            vTagTyp = ptypstring(0) & "." & ptypstring(1)
                            vTo_Tag_Type = 5
                        Else
                            vTagTyp = ptypstring(0)
                            vTo_Tag_Type = 2 ' immer dann, wenn SupplyId.detail (SupplyID.AvgPercentLife) oder SupplyIdPartNumber (TonerBlack>12D87>PartNumber) vorhanden ist!!!! 
                        End If
                    Else
                        ' For a name without dots, only one starting with "markersupplies" sets
                        ' type 3. Any other dotless name keeps vTagTyp and vTo_Tag_Type from the
                        ' previous entry.
                        If ptypstring(0).ToString.ToLower.StartsWith("markersupplies") Then
                            vTagTyp = ptypstring(0)
                            vTo_Tag_Type = 3    ' immer nur dann , wenn MarkerSupplies vorkommt
                        End If
                    End If
                    'Neuer Supply - Löschen alle Objekte von vorherigen Datensätzen
                    If vTyp = "" Then
                        ' vTyp is Nothing before the first supply and after each insert. VB treats
                        ' Nothing = "" as True for strings, so this branch starts a fresh record.
                        vTyp = vTagTyp
                        vPart = ""
                        vProduct = ""
                        vLevel = ""
                        vSerial = ""
                    End If
                    ' A change of tag type drops everything collected so far, so values combine
                    ' only across consecutive entries of the same type. For example,
                    ' TonerBlack.PartNumber followed by TonerCyan.Level discards the black part
                    ' number.
                    If vTyp <> vTagTyp Then
                        vTyp = vTagTyp
                        vPart = ""
                        vProduct = ""
                        vLevel = ""
                        vSerial = ""
                    Else
                        'eigenschaften nicht zurücksetzen
                        'weiter machen
                    End If
                    ' Properties are recognised by the suffix of the lowercased name, and one
                    ' entry can match several of the blocks below. For example,
                    ' "markersupplieslevel" also ends with "level".
                    If Name.ToLower.EndsWith("partnumber") Then
                        vPart = item
                        ' The exact-text comparisons here are case-sensitive, but StartsWith("<")
                        ' replaces any bracketed value anyway.
                        If vPart = "<Unbekannt>" Or Trim(vPart) = "<Nicht unterstützt>" Or Trim(item).StartsWith("<") Then vPart = "<Nicht gemeldet>"
                    End If
                    If Name.ToLower.EndsWith("level") Then
                        vLevel = item
                        ' Non-numeric levels are stored as "201", so the CInt conversion before
                        ' the insert always gets a number.
                        If Not IsNumeric(vLevel) Then vLevel = "201"
                    End If

                    If Name.ToLower.EndsWith("serialnumber") Then
                        vSerial = ""
                        vSerial = item
                        If vSerial = "<Unbekannt>" Or Trim(item) = "<Nicht unterstützt>" Or Trim(item).StartsWith("<") Then vSerial = "<Nicht gemeldet>"
                        ' Guarantees a non-empty serial, so the insert condition below can be met
                        ' even when the device reports nothing.
                        If vSerial.Length = 0 Or vSerial = "" Then
                            vSerial = "<Nicht gemeldet>"
                        End If
                    End If

                    If Name.ToLower.EndsWith("approxpercentremaining") Or Name.ToLower.EndsWith("approxpercentremaining title") Then
                        vLevel = item
                        If Not IsNumeric(vLevel) Then vLevel = "201"
                    End If
                    'Extra - Abfrage für Marker Supply Tonne, da diese nicht wie andere Supplies mit .Level sondern mit Instances  Marker Supplias laenden
                    If Name.ToLower.StartsWith("markersupplieslevel") And vTo_Tag_Type = 3 Then
                        marker &= vbCrLf & "==>Ein MarkerSupply - also existieren nur Level-Tags"
                        vLevel = item
                        vPart = "4711part"
                        vSerial = "4711Serial"
                        vProduct = "4711product"
                        If Not IsNumeric(vLevel) Then vLevel = "201"
                    End If

                    If Name.ToLower.EndsWith("productnumber") Then
                        vProduct = item
                        If vProduct = "<Unbekannt>" Or Trim(item) = "<Nicht unterstützt>" Or Trim(item).StartsWith("<") Then vProduct = "<Nicht gemeldet>"
                    End If
                    ' For kit types 4 and 5, the fill texts are reapplied on every entry. The row
                    ' is therefore written as soon as a level has been seen.
                    If vTo_Tag_Type = 4 Or vTo_Tag_Type = 5 Then
                        marker &= vbCrLf & "==>Ein TransferKit bzw Maintenance - also interessieren nur Level-Tags"
                        vSerial = "4711Serial"
                        vProduct = "4711product"
                        vPart = "4711part"
                    End If


                    ' An insert needs a level and a serial, plus either a part or a product;
                    ' whichever one is missing is copied from the other. For example, level "45",
                    ' serial "X", part "Y" and product "" make the product "Y", and the row is
                    ' inserted.
                    If vLevel <> "" And vSerial <> "" Then
                        If vPart <> "" And vProduct <> "" Then
                            maydoinsert = True
                        Else
                            'jetzt doch noch DoInsert = true
                            If (vPart <> "") Then
                                'ImageDrumColor.021ColorTransfer.PartNumber
                                vProduct = vPart
                                maydoinsert = True
                            ElseIf (vProduct <> "") Then
                                'ImageDrumColor.021ColorTransfer.ProductNumber
                                vPart = vProduct
                                maydoinsert = True
                            End If
                        End If

                    Else
                        ' Without both level and serial nothing is written, and the values
                        ' collected so far are kept for the next entry of the same type.
                        maydoinsert = False
                    End If
                    If maydoinsert = True Then
                        marker &= vbCrLf & "3. Den Supplyverfolgungsdatensatz " & vTyp & " inserten"
                        marker &= vbCrLf & "-vSerial " & vSerial
                        marker &= vbCrLf & "-vLevel " & vLevel
                        marker &= vbCrLf & "-vPartNumber " & vPart
                        marker &= vbCrLf & "-LastGERAETID " & LastGERAETID
                        marker &= vbCrLf & "-vDatum " & vDatum
                        ' CInt rounds a fractional level such as "45.5" to 46. The product number
                        ' is not passed to the adapter; the current Windows user name is stored
                        ' with the row.
                        TBSUPPLY_VERFOLGUNGTableAdapter.cmdInsertmanuell(vTyp, vSerial, CInt(vLevel), vPart, Environment.UserName, LastGERAETID, vDatum)

                        marker &= vbCrLf & "==> ## SUPPLY ERFOLGREICH INSERTED! ## - " & Now & " " & Now.Millisecond
                        ' Clearing vTyp makes the next supply entry take the fresh-record branch,
                        ' which also clears vProduct. Even an entry of the same tag type then
                        ' starts a new record.
                        vTyp = ""
                        vSerial = ""
                        vLevel = ""
                        vPart = ""
                    End If


                End If
            Next


            ' Returns True even when no supply row was inserted.
            Return True
        Catch ex As Exception
            ' Same error handling as the device insert: the marker trace is logged, then two modal
            ' boxes block until the user confirms.
            ClassLoggerSW.Add("###################### ACHTUNG FEHLER:- " & Now & " " & Now.Millisecond & " #############################################", False)
            ClassLoggerSW.Add("Marker #############################################################", False)
            ClassLoggerSW.Add(marker, False)
            ClassLoggerSW.Add("###################################################################", False)
            ClassLoggerSW.Add("FEHLERMELDUNG: " & ex.Message, False)
            MsgBox("Fehler bei Insert des Supplydatensatzes:" & vbNewLine & "Datei: " & vfilename & vbNewLine & "Gerät-SN Nummer: " & vSerienNrGeraet & vbNewLine & ex.Message, MsgBoxStyle.Critical, "Fehler bei InsertGerät")
            MsgBox("Überprüfen Sie die LogFile", MsgBoxStyle.Critical, "Hinweis:")
            ' False tells the caller the supply loop stopped at the failing entry, and rows
            ' inserted earlier are not removed.
            Return False
        End Try

    End Function

End Class
