' Declares the shared state and the controls of the main form FMMain. Private fields hold import
' and order paths, a DataTable, a selected supply id, several string values describing one device,
' a profile exporter object, an Excel application reference and a Boolean flag. The WithEvents
' fields hold WinForms grids, BindingSources with their BindingNavigators, typed TableAdapters,
' and DevExpress grid controls, views and columns. A Win32 declaration at the end maps a window
' handle to its owning process.
Imports System.Windows.Forms
Imports System.Threading

<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class FMMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Dim at class level declares Private fields. Each String here starts as Nothing until code
    ''' assigns it, so reads before assignment see Nothing rather than text.
    ''' </summary>
    Dim marker As String
    Dim Resultdatei As String
    Dim pathImport As String
    Dim pathImportArchiv As String
    Dim pathBestellungen As String
    ''' <summary>
    ''' Holds no table until one is created or assigned, so any access to its rows or columns needs
    ''' it set first.
    ''' </summary>
    Dim ATRDATATABLE As DataTable
    ''' <summary>
    ''' An Integer field starts at 0 until a supply is selected, so 0 is what any read sees before
    ''' that.
    ''' </summary>
    Private SelSupplyID As Integer
    ''' <summary>
    ''' These v-prefixed fields are all typed String, including vPagecount and vModelNr. Any numeric
    ''' comparison or arithmetic on them needs an explicit conversion, and that conversion fails on
    ''' text that isn't a number.
    ''' </summary>
    Dim vGeraete_Bez As String
    Dim vIP As String
    Dim vPORT_DISPLAY As String
    Dim vSerienNrGeraet As String
    Dim vPagecount As String
    Dim vModelNr As String
    Dim vWert As String
    ''' <summary>
    ''' The type ClassBWProfilExport is not defined in this file. The field stays Nothing until an
    ''' instance is assigned.
    ''' </summary>
    Private _EmailProfile As ClassBWProfilExport
    ''' <summary>
    ''' Holds an Excel Application COM object through the Office interop assembly. Excel runs in its
    ''' own process, separate from this one. That process can be identified from its main window
    ''' handle with the GetWindowThreadProcessId declaration below.
    ''' </summary>
    Private xlsApp As Microsoft.Office.Interop.Excel.Application
    ''' <summary>
    ''' Visual Basic names ignore case, so inside this class the name refresh means this Boolean and
    ''' hides the Refresh method inherited from Control. It starts as False.
    ''' </summary>
    Private refresh As Boolean

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend WithEvents fields let handlers in this class bind with Handles clauses. If another
    ''' instance is assigned to such a field, those handlers move to the new object.
    ''' </summary>
    Friend WithEvents ProfileMailExporterToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents StarteMailExporterToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents cmbDatenbank As ComboBox
    Friend WithEvents TabControlNachverfolgung As TabControl
    Friend WithEvents TabPage6 As TabPage
    ''' <summary>
    ''' A BindingNavigator drives the Position of the BindingSource assigned to it. Its first,
    ''' previous, next and last buttons and its position box all act on that source.
    ''' </summary>
    Friend WithEvents VWMarkt_VerfolgungBindingNavigator As BindingNavigator
    Friend WithEvents ToolStripLabel7 As ToolStripLabel
    Friend WithEvents ToolStripButton31 As ToolStripButton
    Friend WithEvents ToolStripButton32 As ToolStripButton
    Friend WithEvents ToolStripSeparator22 As ToolStripSeparator
    Friend WithEvents ToolStripTextBox7 As ToolStripTextBox
    Friend WithEvents ToolStripSeparator23 As ToolStripSeparator
    Friend WithEvents ToolStripButton33 As ToolStripButton
    Friend WithEvents ToolStripButton34 As ToolStripButton
    Friend WithEvents ToolStripSeparator24 As ToolStripSeparator
    Friend WithEvents ToolStripButton35 As ToolStripButton
    Friend WithEvents ToolStripButton36 As ToolStripButton
    ''' <summary>
    ''' The BindingSource sits between the bound controls and the data. The grid and the navigator
    ''' both follow its current row.
    ''' </summary>
    Friend WithEvents VWMarkt_VerfolgungBindingSource As BindingSource
    ''' <summary>
    ''' The typed TableAdapters in MyDatasetTableAdapters run the database commands that load rows
    ''' for their matching table or view.
    ''' </summary>
    Friend WithEvents VWMarkt_VerfolgungTableAdapter As MyDatasetTableAdapters.VWMarkt_VerfolgungTableAdapter
    Friend WithEvents NächstesMELDEDATUMDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents PAGECOUNTlDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents TBGERAETTableAdapter As MyDatasetTableAdapters.TBGERAETTableAdapter
    ''' <summary>
    ''' This combo box lives inside a ToolStrip, not directly on the form.
    ''' </summary>
    Friend WithEvents tscmbaktiv As ToolStripComboBox
    Friend WithEvents IMPORT_XMLTextBox As TextBox
    Friend WithEvents IMPORT_XMLARCHIVTextBox As TextBox
    Friend WithEvents IMPORT_BESTELLUNGENTextBox As TextBox
    Friend WithEvents btnsavePath As Button
    ''' <summary>
    ''' This label lives in a status strip, where it can show short messages to the user.
    ''' </summary>
    Friend WithEvents tslbl_Hinweis As ToolStripStatusLabel
    Friend WithEvents tsbtnNAchverfolgung As ToolStripButton
    Friend WithEvents TBSUPPLY_BESTELLUNGBindingSource As BindingSource
    Friend WithEvents TBSUPPLY_BESTELLUNGTableAdapter As MyDatasetTableAdapters.TBSUPPLY_BESTELLUNGTableAdapter
    Friend WithEvents TabControlEinstellungen As TabControl
    Friend WithEvents TabPage5 As TabPage
    Friend WithEvents GroupBox12 As GroupBox
    ''' <summary>
    ''' The numbered navigator items below make up one navigator's standard set: a count label, move
    ''' buttons, a position box and separators. The number suffix only keeps the designer names
    ''' unique.
    ''' </summary>
    Friend WithEvents TBMANDANTENBindingNavigator As BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As ToolStripButton
    Friend WithEvents BindingNavigatorCountItem4 As ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem4 As ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem4 As ToolStripButton
    Friend WithEvents BindingNavigatorSeparator12 As ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem4 As ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator13 As ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem4 As ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem4 As ToolStripButton
    Friend WithEvents BindingNavigatorSeparator14 As ToolStripSeparator
    Friend WithEvents TabPage7 As TabPage
    Friend WithEvents TBMANDANTENBindingSource As BindingSource
    Friend WithEvents TBMANDANTENTableAdapter As MyDatasetTableAdapters.TBMANDANTENTableAdapter
    ''' <summary>
    ''' The seven columns declared next include two check box columns. These render Boolean cell
    ''' values as check marks.
    ''' </summary>
    Friend WithEvents TBMANDANTENDataGridView As DataGridView
    Friend WithEvents DataGridViewTextBoxColumn21 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn22 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn23 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn1 As DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn2 As DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn24 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn25 As DataGridViewTextBoxColumn
    Friend WithEvents GUIDTextBox As TextBox
    Friend WithEvents NAMETextBox As TextBox
    Friend WithEvents NAME_LANGTextBox As TextBox
    Friend WithEvents KENNZEICHENTextBox As TextBox
    Friend WithEvents BindingNavigatorCountItem10 As ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem10 As ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem10 As ToolStripButton
    Friend WithEvents BindingNavigatorSeparator30 As ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem10 As ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator31 As ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem10 As ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem10 As ToolStripButton
    Friend WithEvents BindingNavigatorSeparator32 As ToolStripSeparator
    ''' <summary>
    ''' A second plain DataGridView with four text columns. None of its field names ties it to a
    ''' particular BindingSource.
    ''' </summary>
    Friend WithEvents DataGridView3 As DataGridView
    Friend WithEvents MELDEDATUMDataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents SUPPLYLEVELDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents STATUSDataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents ERFASSTWANNDataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents tsbtnChangebestellt As ToolStripButton
    Friend WithEvents btnsetBestellt As ToolStripButton
    Friend WithEvents VWSUPPLIES_BESTELLUNG_GESENDETBindingSource As BindingSource
    Friend WithEvents VWSUPPLIES_BESTELLUNG_GESENDETTableAdapter As MyDatasetTableAdapters.VWSUPPLIES_BESTELLUNG_GESENDETTableAdapter
    Friend WithEvents TabPageBestGesendet As TabPage
    Friend WithEvents BindingNavigator4 As BindingNavigator
    Friend WithEvents ToolStripLabel4 As ToolStripLabel
    Friend WithEvents ToolStripButton12 As ToolStripButton
    Friend WithEvents ToolStripButton13 As ToolStripButton
    Friend WithEvents ToolStripSeparator11 As ToolStripSeparator
    Friend WithEvents ToolStripTextBox3 As ToolStripTextBox
    Friend WithEvents ToolStripSeparator12 As ToolStripSeparator
    Friend WithEvents ToolStripButton14 As ToolStripButton
    Friend WithEvents ToolStripButton15 As ToolStripButton
    Friend WithEvents ToolStripSeparator13 As ToolStripSeparator
    Friend WithEvents ToolStripButton16 As ToolStripButton
    Friend WithEvents ToolStripButton37 As ToolStripButton
    ''' <summary>
    ''' A DevExpress GridControl hosts one or more views. The GridView declared with it renders the
    ''' rows, and the GridColumn fields after it are that view's columns.
    ''' </summary>
    Friend WithEvents GridControlBestellungen_gesendet As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewBestellungen_Gesendet As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colBESTELL_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBESTELLT_WANN As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBESTELLT_WER As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGERAET As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMANUELL As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMARKT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMENGE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSERIEN_NR As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSUPPLY_BEZEICHNUNG As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents tsbtn_setBack2Besterford As ToolStripButton
    Friend WithEvents Button2 As Button
    Friend WithEvents colSUPPLY_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents tsbtnSet2BestelltManually As ToolStripButton
    ''' <summary>
    ''' A second DevExpress grid with its own view. Its column fields carry a 1 suffix so they don't
    ''' clash with the similarly named columns above.
    ''' </summary>
    Friend WithEvents GridControlBestellungen As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewBestellUebersicht As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colBestellID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGERAET1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSERIEN_NR1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSUPPLY_BEZEICHNUNG1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMENGE1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBESTELLNR As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMARKT1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMANUELL1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBESTELLT_WANN1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBESTELLT_WER1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFILE_ORDER_CONFIRM As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' The field named GUID below is a GridColumn, not an identifier value. Within this class the
    ''' name refers to that column object.
    ''' </summary>
    Friend WithEvents GridControlGeraete As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewGeraete As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GUID As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' This GridView is declared without a GridControl field of its own. Its columns use the
    ''' suffixes 1, 2, 3 and 5.
    ''' </summary>
    Friend WithEvents GridViewSupplies2Order As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colSUPPLY_ID2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGERAET_ID1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDEVICE1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDEVICE_SERIAL As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMARKT5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPAGE_COUNT2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPPM2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSUPPLY_BEZEICHNUNG2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLEVEL1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSCHWELLENWERT2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPARTNUMBER2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSERIENNR3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSTATUS1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSTATUS_WANN1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSTATUS_WER1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMANUELL2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFW As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' A drop-down button that shows the two menu items declared after it in its drop-down list.
    ''' </summary>
    Friend WithEvents ToolStripDropDownButton2 As ToolStripDropDownButton
    Friend WithEvents GerätebestellungLöschenToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SupplybestellungLöschenToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripButton38 As ToolStripButton
    Friend WithEvents colGUI_SELECTED As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGUID As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' A plain check box. Code reads its Checked property to decide whether the option is on.
    ''' </summary>
    Friend WithEvents chkLogData As CheckBox
    Friend WithEvents Panel1 As Panel
    ''' <summary>
    ''' A DevExpress split container divides its area into two panels that the user can resize with
    ''' the splitter.
    ''' </summary>
    Friend WithEvents SplitContainerGeraet As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents Panel2 As Panel
    Friend WithEvents BindingNavigator1 As BindingNavigator
    Friend WithEvents BindingNavigatorCountItem7 As ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem7 As ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem7 As ToolStripButton
    Friend WithEvents BindingNavigatorSeparator21 As ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem7 As ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator22 As ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem7 As ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem7 As ToolStripButton
    Friend WithEvents BindingNavigatorSeparator23 As ToolStripSeparator
    ''' <summary>
    ''' A DataGridView with the three text columns declared right after it. One of them is named
    ''' ERFASSTWANN without the usual designer suffix.
    ''' </summary>
    Friend WithEvents TBCHANGE_LOG_GERAETDataGridView As DataGridView
    Friend WithEvents DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As DataGridViewTextBoxColumn
    Friend WithEvents ERFASSTWANN As DataGridViewTextBoxColumn
    ''' <summary>
    ''' Another DevExpress grid and view pair. It declares no column fields here, so its columns may
    ''' come from the bound data.
    ''' </summary>
    Friend WithEvents GridControlATR As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewATR As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents tsbtnManaulOrders As ToolStripButton
    Friend WithEvents ToolStripSeparator4 As ToolStripSeparator
    ''' <summary>
    ''' Two quantity columns, colMENGE2 and colMENGE_ORIGIN, are declared together. This lets a view
    ''' show both values side by side.
    ''' </summary>
    Friend WithEvents colMENGE2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMENGE_ORIGIN As DevExpress.XtraGrid.Columns.GridColumn

    ''' <summary>
    ''' This calls the Win32 GetWindowThreadProcessId function. It writes the id of the process that
    ''' created window hWnd into lpdwProcessId and returns the id of the thread that created it.
    ''' Ansi has no effect here because no strings are passed. hWnd is typed Integer, the same type
    ''' as the Excel Application.Hwnd property.
    ''' </summary>
    Private Declare Ansi Function GetWindowThreadProcessId Lib "user32" (ByVal hWnd As Integer, ByRef lpdwProcessId As IntPtr) As IntPtr
End Class
