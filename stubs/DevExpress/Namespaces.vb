' Stands in for DevExpress WinForms (a plain working stand-in): the namespaces that the program's files
' only import. Each holds one empty type so that the Imports lines name a namespace that exists.

Namespace DevExpress.Data
    Public NotInheritable Class NamespaceMarker
    End Class
End Namespace

Namespace DevExpress.LookAndFeel
    Public NotInheritable Class NamespaceMarker
    End Class
End Namespace

Namespace DevExpress.XtraPrinting
    Public NotInheritable Class NamespaceMarker
    End Class
End Namespace

Namespace DevExpress.XtraSplashScreen
    Public NotInheritable Class NamespaceMarker
    End Class
End Namespace

Namespace DevExpress.XtraEditors.Controls
    Public NotInheritable Class NamespaceMarker
    End Class
End Namespace

Namespace DevExpress.XtraEditors.ViewInfo
    Public NotInheritable Class NamespaceMarker
    End Class
End Namespace

Namespace DevExpress.XtraGrid.Views.Grid.ViewInfo
    Public NotInheritable Class NamespaceMarker
    End Class
End Namespace
