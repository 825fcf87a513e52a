' Stands in for DevExpress.Utils of DevExpress WinForms (a plain working stand-in): DefaultBoolean and the
' appearance objects that the grid designers set.
Imports System.Drawing

Namespace DevExpress.Utils

    Public Enum DefaultBoolean
        [True]
        [False]
        [Default]
    End Enum

    Public Class AppearanceOptions
        Public Property UseBackColor As Boolean
    End Class

    Public Class AppearanceObject
        Public Property BackColor As Color = Color.Empty
        Public ReadOnly Property Options As New AppearanceOptions
    End Class

End Namespace
