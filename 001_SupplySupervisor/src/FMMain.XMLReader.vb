' Platzhalter, bis das XML-Format der Geräteberichte feststeht (Schritt 7, Import in 003): XML_verarbeiten
' ruft XMLReader auf, und ohne ihn übersetzt FMMain nicht. Er liest nichts ein und meldet das; der echte
' XMLReader ersetzt diese Datei.
Partial Public Class FMMain

    Private Sub XMLReader(ByVal strFullName As String, ByVal strFileName As String, ByVal strGeraet As String)
        Throw New NotImplementedException("XML-Import ist noch nicht verfügbar: " & strFileName)
    End Sub

End Class
