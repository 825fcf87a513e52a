' Declares the main form's designer-managed members: a typed table adapter and binding source for
' the VWSUPPLIES_TO_ORDER view, a DataGridView with eight text columns, a tab control with two
' pages, a report viewer and a toolbar button. Every control and data component is Friend
' WithEvents, so other parts of this partial class can attach handlers to it with Handles clauses.
Imports C1.Win.C1TrueDBGrid

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FMMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' A Boolean field, so it reads False until code assigns it.
    ''' </summary>
    Private FormLoaded As Boolean

    Private components As System.ComponentModel.IContainer
    Friend WithEvents VWSUPPLIES_TO_ORDERBindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' Typed adapter generated for the MyDataset dataset, referenced through Global so a local name
    ''' cannot shadow the Supply_Supervisor namespace.
    ''' </summary>
    Friend WithEvents VWSUPPLIES_TO_ORDERTableAdapter As Global.Supply_Supervisor.MyDatasetTableAdapters.VWSUPPLIES_TO_ORDERTableAdapter
    Friend WithEvents VWSUPPLIES_TO_ORDERDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents PARTNUMBER As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn27 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SCHWELLENWERT As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SERIENNR As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents STATUS As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ERFASSTWANN As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GEAENDERTWER As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents ToolStripButton10 As System.Windows.Forms.ToolStripButton
End Class
