' Nests in the form a small holder pairing a type label with a string value.
Partial Class FMMain
    Inherits System.Windows.Forms.Form

    Public Class Insert_String
        Public Typ As String
        Public Value As String

        Public Sub New(lBezeichnung As String, iValue As String)
            Typ = lBezeichnung
            Value = iValue
        End Sub

        ''' <summary>
        ''' Leaves both fields Nothing until they are assigned.
        ''' </summary>
        Public Sub New()
        End Sub
    End Class

End Class
