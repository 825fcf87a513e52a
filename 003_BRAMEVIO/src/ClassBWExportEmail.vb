''' <summary>
''' Builds one mail message step by step and sends it over SMTP with explicit account credentials.
''' The sender, recipient, copy, subject, body, format, priority and attachment calls all write into
''' the same MailMessage field. Senden_MitAuthenzierung then sets up the SmtpClient field and sends
''' that message. Those calls can come in any order, but sending must come last: its Finally block
''' disposes both the message and the client, so another mail needs a new instance.
''' </summary>
Public Class ClassBWExportEmail

#Region "Membervariables"

    Dim Message As New System.Net.Mail.MailMessage
    Dim Attach As System.Net.Mail.Attachment
    Dim SmtpUser As New System.Net.NetworkCredential
    Dim Smtp As New System.Net.Mail.SmtpClient

#End Region

#Region "Properties"

    Public Function Absender(ByVal Address As String, ByVal DisplayName As String) As String
        Message.From = New System.Net.Mail.MailAddress(Address, DisplayName)
        Return Address & " (" & DisplayName & ")"
    End Function

    Public Function Empfänger(ByVal Address As String, ByVal DisplayName As String) As String
        Message.To.Add(New System.Net.Mail.MailAddress(Address, DisplayName))
        Return Address & " (" & DisplayName & ")"
    End Function

    Public Function WeitereEmpfänger(ByVal Addresses As String) As String

        Dim Display As String = ""

        Message.CC.Add(Addresses)
        For i As Integer = 0 To Message.CC.Count - 1
            Display = Display & Message.CC(i).Address & "; "
        Next

        'Ende prüfen
        If Display.EndsWith("; ") Then
            'Wenn Text abschneiden
            Display = Display.Substring(0, Display.Length - 2)
        End If

        Return Display
    End Function

    Public Function Nachricht(ByVal Betreff As String, ByVal Text As String) As System.Net.Mail.MailMessage
        Message.Subject = Betreff
        Message.Body = Text
        Return Message
    End Function

    Public Function Nachricht_Einstellungen(ByVal IsTextHTML As Boolean, ByVal Priorität As System.Net.Mail.MailPriority) As System.Net.Mail.MailMessage
        Message.IsBodyHtml = IsTextHTML
        Message.Priority = Priorität
        Return Message
    End Function

#End Region

#Region "Methods"

    Public Sub Anlage(ByVal Pfad As String)
        'Anlage erstellen und an Nachricht anhängen!
        Attach = New System.Net.Mail.Attachment(Pfad)
        Message.Attachments.Add(Attach)
    End Sub


    Public Function Senden_MitAuthenzierung(ByVal Kontoname As String, ByVal Password As String, ByVal SmtpAddress As String, Optional ByVal test As Boolean = False) As Boolean

        'Daten verarbeiten
        SmtpUser.UserName = Kontoname
        SmtpUser.Password = Password

        'Daten anmelden
        Smtp.UseDefaultCredentials = False
        Smtp.Credentials = SmtpUser
        Smtp.Host = SmtpAddress
        Smtp.DeliveryMethod = System.Net.Mail.SmtpDeliveryMethod.Network

        'senden
        Try

            Smtp.Send(Message)
            If test Then
                MsgBox("Email erfolgreich versendet!", MsgBoxStyle.Information, "Erfolgsmeldung:")
            End If
            Return True
        Catch ex As Exception
            If test Then
                MsgBox(ex.Message, MsgBoxStyle.Critical, "Fehler in Send_EMail")
            End If
            ' Failures are logged even when test is False; without test, the caller sees only the
            ' False result.
            ClassLogger.Add("ACHTUNG_ FEHLERAUSNAHME", "Fehler in Send_EMail.", ex)
            Return False
        Finally
            'Nachricht (inkl. Anlagen) und Client freigeben
            Message.Dispose()
            Smtp.Dispose()
        End Try
    End Function

#End Region
End Class
