Partial Class frmImport_Report
    Inherits System.Windows.Forms.Form

End Class
