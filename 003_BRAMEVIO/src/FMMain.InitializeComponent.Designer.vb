Partial Class FMMain
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource
        Dim NAMELabel As System.Windows.Forms.Label
        Dim NAME_LANGLabel As System.Windows.Forms.Label
        Dim KENNZEICHENLabel As System.Windows.Forms.Label
        Dim FILTERLabel As System.Windows.Forms.Label
        Dim GEAENDERTWERLabel1 As System.Windows.Forms.Label
        Me.StatusStrip_Main = New System.Windows.Forms.StatusStrip()
        Me.tsbtnSupplyverfolgung = New System.Windows.Forms.ToolStrip()
        Me.TCMain = New System.Windows.Forms.TabControl()
        Me.StatusUser = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Status_Machine = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Status_Clock = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tslbl_Hinweis = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripLabel3 = New System.Windows.Forms.ToolStripLabel()
        Me.cmbMandanten = New System.Windows.Forms.ToolStripComboBox()
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsbImport = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton30 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton10 = New System.Windows.Forms.ToolStripButton()
        Me.tsbtnNAchverfolgung = New System.Windows.Forms.ToolStripButton()
        Me.tsbtnManaulOrders = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripDropDownButton1 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.StarteMailExporterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ProfileMailExporterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsProgressBar = New System.Windows.Forms.ToolStripProgressBar()
        Me.tslbl_Files = New System.Windows.Forms.ToolStripLabel()
        Me.tsbtnAbbrechen = New System.Windows.Forms.ToolStripButton()
        Me.MyDataset = New BRAMEVIO.MyDataset()
        Me.Timer_Uhrzeit = New System.Windows.Forms.Timer(Me.components)
        Me.TBKONFIGURATIONTableAdapter = New BRAMEVIO.MyDatasetTableAdapters.TBKONFIGURATIONTableAdapter()
        Me.TBSTATUSTableAdapter = New BRAMEVIO.MyDatasetTableAdapters.TBSTATUSTableAdapter()
        Me.TBWH_STATUS1TableAdapter = New BRAMEVIO.MyDatasetTableAdapters.TBWH_STATUS1TableAdapter()
        Me.TBWH_STATUS2TableAdapter = New BRAMEVIO.MyDatasetTableAdapters.TBWH_STATUS2TableAdapter()
        Me.TBWH_STATUS3TableAdapter = New BRAMEVIO.MyDatasetTableAdapters.TBWH_STATUS3TableAdapter()
        Me.TBWH_STATUS4TableAdapter = New BRAMEVIO.MyDatasetTableAdapters.TBWH_STATUS4TableAdapter()
        Me.TBWH_STATUS5TableAdapter = New BRAMEVIO.MyDatasetTableAdapters.TBWH_STATUS5TableAdapter()
        Me.TBWH_STATUSFILTERTableAdapter = New BRAMEVIO.MyDatasetTableAdapters.TBWH_STATUSFILTERTableAdapter()
        Me.TBMANDANTENTableAdapter = New BRAMEVIO.MyDatasetTableAdapters.TBMANDANTENTableAdapter()
        Me.TBGERAETTableAdapter = New BRAMEVIO.MyDatasetTableAdapters.TBGERAETTableAdapter()
        Me.TBGERAETE_VERFOLGUNGTableAdapter = New BRAMEVIO.MyDatasetTableAdapters.TBGERAETE_VERFOLGUNGTableAdapter()
        Me.TBSUPPLIESTableAdapter = New BRAMEVIO.MyDatasetTableAdapters.TBSUPPLIESTableAdapter()
        Me.TBSUPPLY_VERFOLGUNGTableAdapter = New BRAMEVIO.MyDatasetTableAdapters.TBSUPPLY_VERFOLGUNGTableAdapter()
        Me.TBWH_MARKTTableAdapter = New BRAMEVIO.MyDatasetTableAdapters.TBWH_MARKTTableAdapter()
        Me.TBVERTRAEGETableAdapter = New BRAMEVIO.MyDatasetTableAdapters.TBVERTRAEGETableAdapter()
        Me.TBGERAETE_NOTINLISTTableAdapter = New BRAMEVIO.MyDatasetTableAdapters.TBGERAETE_NOTINLISTTableAdapter()
        Me.TBMELDEDATUMTableAdapter = New BRAMEVIO.MyDatasetTableAdapters.TBMELDEDATUMTableAdapter()
        Me.TBSUPPLY_DEFINITIONTableAdapter = New BRAMEVIO.MyDatasetTableAdapters.TBSUPPLY_DEFINITIONTableAdapter()
        Me.TBWH_MODELLTableAdapter = New BRAMEVIO.MyDatasetTableAdapters.TBWH_MODELLTableAdapter()
        Me.TBGERAET_SUPPLY_ZUORDNUNGTableAdapter = New BRAMEVIO.MyDatasetTableAdapters.TBGERAET_SUPPLY_ZUORDNUNGTableAdapter()
        Me.VWGERAET_ORDERTableAdapter = New BRAMEVIO.MyDatasetTableAdapters.VWGERAET_ORDERTableAdapter()
        Me.VWSUPPLIES_2_ORDERTableAdapter = New BRAMEVIO.MyDatasetTableAdapters.VWSUPPLIES_2_ORDERTableAdapter()
        Me.VWRPT_SUPPLIES_TOORDERTableAdapter = New BRAMEVIO.MyDatasetTableAdapters.VWRPT_SUPPLIES_TOORDERTableAdapter()
        Me.VWSUPPLIES_TO_ORDERTableAdapter = New BRAMEVIO.MyDatasetTableAdapters.VWSUPPLIES_TO_ORDERTableAdapter()
        Me.VWSUPPLIESTableAdapter = New BRAMEVIO.MyDatasetTableAdapters.VWSUPPLIESTableAdapter()
        Me.TBSUPPLY_BESTELLUNGTableAdapter = New BRAMEVIO.MyDatasetTableAdapters.TBSUPPLY_BESTELLUNGTableAdapter()
        Me.TBPRODUKT_VERTRAGTableAdapter = New BRAMEVIO.MyDatasetTableAdapters.TBPRODUKT_VERTRAGTableAdapter()
        Me.TBGERAETByMarktTableAdapter = New BRAMEVIO.MyDatasetTableAdapters.TBGERAETByMarktTableAdapter()
        Me.VWGERAETE_VERFOLGUNGTableAdapter = New BRAMEVIO.MyDatasetTableAdapters.VWGERAETE_VERFOLGUNGTableAdapter()
        Me.VWSUPPLY_VERFOLGUNGTableAdapter = New BRAMEVIO.MyDatasetTableAdapters.VWSUPPLY_VERFOLGUNGTableAdapter()
        Me.VWGeraet_Supply_ZuordnungTableAdapter = New BRAMEVIO.MyDatasetTableAdapters.VWGeraet_Supply_ZuordnungTableAdapter()
        Me.ViewSUPPLY_STATUS_VERFOLGUNGTableAdapter = New BRAMEVIO.MyDatasetTableAdapters.ViewSUPPLY_STATUS_VERFOLGUNGTableAdapter()
        Me.TBCHANGE_LOG_GERAETTableAdapter = New BRAMEVIO.MyDatasetTableAdapters.TBCHANGE_LOG_GERAETTableAdapter()
        Me.VWSUPPLIES_BESTELLUNG_GESENDETTableAdapter = New BRAMEVIO.MyDatasetTableAdapters.VWSUPPLIES_BESTELLUNG_GESENDETTableAdapter()
        Me.VWSUPPLIES_GERAETTableAdapter = New BRAMEVIO.MyDatasetTableAdapters.VWSUPPLIES_AKTUELLTableAdapter()
        Me.TBSUPPLY_BESTELLUNGViewTableAdapter = New BRAMEVIO.MyDatasetTableAdapters.VWSUPPLY_BESTELLUNG_FRONTENDTableAdapter()
        Me.TBVERTRAG_NOTEXISTTableAdapter = New BRAMEVIO.DS_ReportingTableAdapters.TBVERTRAG_NOTEXISTTableAdapter()
        Me.TBKONFIGURATIONBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TBSTATUSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TBWH_STATUSFILTERBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TBMANDANTENBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TBGERAETBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TBCHANGE_LOG_GERAETBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.VWSUPPLIES_GERAETBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ViewSUPPLY_STATUS_VERFOLGUNGBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.VWSUPPLIESBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TBWH_MARKTBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.VWSUPPLIES_2_ORDERBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.VWSUPPLY_VERFOLGUNGBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.VWRPT_SUPPLIES_TOORDERBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.VWSUPPLIES_BESTELLUNG_GESENDETBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TBSUPPLY_BESTELLUNGViewBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TBSUPPLY_DEFINITIONBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TBWH_MODELLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.VWGeraet_Supply_ZuordnungBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TBVERTRAEGEBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TBPRODUKT_VERTRAGBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.VWMarkt_VerfolgungBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.tpBewegungen = New System.Windows.Forms.TabPage()
        Me.TCUebersicht = New System.Windows.Forms.TabControl()
        Me.tpGeraete = New System.Windows.Forms.TabPage()
        Me.SCGeraete_Uebersicht = New System.Windows.Forms.SplitContainer()
        Me.TBGERAETBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem2 = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorMoveFirstItem2 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem2 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem2 = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem2 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem2 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsbGeraeteRefresh = New System.Windows.Forms.ToolStripButton()
        Me.tscmbaktiv = New System.Windows.Forms.ToolStripComboBox()
        Me.tsbexcel_geraete = New System.Windows.Forms.ToolStripButton()
        Me.tsbtnONHOLD = New System.Windows.Forms.ToolStripButton()
        Me.tsbtnChangelog = New System.Windows.Forms.ToolStripButton()
        Me.tsbGeraeteverfolgung_Geraet = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsbImport1 = New System.Windows.Forms.ToolStripButton()
        Me.SplitContainerGeraet = New DevExpress.XtraEditors.SplitContainerControl()
        Me.GridControlGeraete = New DevExpress.XtraGrid.GridControl()
        Me.GridViewGeraete = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GUID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBEZEICHNUNG = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIP_ADRESSE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSERIENNR = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMODEL_NR = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMARKT2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPAGE_COUNT = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPPM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colERFASSTWANN = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGEAENDERTWANN = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGEAENDERTWER = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBESTELLUNG = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMARKER = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPC_INITIAL = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDATE_INITIAL = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUMGEZOGEN = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVERTRAGSNR = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colONHOLD = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colONHOLD_DATE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMELDEDATUM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNICHT_AKTIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colABGEBAUT = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.TBCHANGE_LOG_GERAETDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ERFASSTWANN = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BindingNavigator1 = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem7 = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorMoveFirstItem7 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem7 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator21 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem7 = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator22 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem7 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem7 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator23 = New System.Windows.Forms.ToolStripSeparator()
        Me.SplitContainerSupplies = New System.Windows.Forms.SplitContainer()
        Me.VWSUPPLIES_AKTUELLDataGridView = New System.Windows.Forms.DataGridView()
        Me.VWSUPPLIES_AKTUELLDataGridViewSupplyID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn38 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn39 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn40 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn41 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn42 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn44 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn50 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn49 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VWSUPPLIES_AKTUELLDataGridViewOnHold = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn51 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn45 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn46 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn47 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VWSUPPLIES_GERAETBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem8 = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorMoveFirstItem8 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem8 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator24 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem8 = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator25 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem8 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem8 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator26 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsbtnSuppliesSetStatusOnHold = New System.Windows.Forms.ToolStripButton()
        Me.tsbtnChangebestellt = New System.Windows.Forms.ToolStripButton()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.MeldedatumDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StatusDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MarkerDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ErfasstWannDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BindingNavigator2 = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem9 = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorMoveFirstItem9 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem9 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator27 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem9 = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator28 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem9 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem9 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator29 = New System.Windows.Forms.ToolStripSeparator()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.GridControlVWSupplies = New DevExpress.XtraGrid.GridControl()
        Me.GridViewVWSupplies = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colSUPPLY_ID1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMARKT4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDEVICE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSUPPLY_BEZ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLEVEL = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSCHWELLENWERT = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPARTNUMBER = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSERIENNR2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSTATUS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colERFASSTWANN1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGEAENDERTWER1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGEAENDERTWANN1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGERAET_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSTATUS_WANN = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGERAET2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGERAET_IP = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGERAET_SERIENNR = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGERAET_PAGECOUNT = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGERAET_PPM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBESTELLUNG1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSTATUS_WER = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.grbStati = New System.Windows.Forms.GroupBox()
        Me.TBWH_STATUSFILTERDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.chbFilterStatus = New System.Windows.Forms.CheckBox()
        Me.VWSUPPLIESBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem1 = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorMoveFirstItem1 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem1 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem1 = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem1 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem1 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsbSupplies_Refresh = New System.Windows.Forms.ToolStripButton()
        Me.tsbExcel_Supplies = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsbImport2 = New System.Windows.Forms.ToolStripButton()
        Me.tpGeraet_Order = New System.Windows.Forms.TabPage()
        Me.TCGeraeteOrder = New System.Windows.Forms.TabControl()
        Me.tpOrderGeraete = New System.Windows.Forms.TabPage()
        Me.SPCOrder = New System.Windows.Forms.SplitContainer()
        Me.GridControlSupplies2Order = New DevExpress.XtraGrid.GridControl()
        Me.GridViewSupplies2Order = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colGUI_SELECTED = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSUPPLY_ID2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGERAET_ID1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDEVICE1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDEVICE_SERIAL = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMARKT5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPAGE_COUNT2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPPM2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSUPPLY_BEZEICHNUNG2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLEVEL1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSCHWELLENWERT2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPARTNUMBER2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSERIENNR3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSTATUS1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSTATUS_WANN1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSTATUS_WER1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMENGE2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMANUELL2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFW = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGUID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cmsBestellungen = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.AlleMarkierenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MarkierungAufhebenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DataGridView3 = New System.Windows.Forms.DataGridView()
        Me.MELDEDATUMDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SUPPLYLEVELDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.STATUSDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ERFASSTWANNDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BindingNavigator3 = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem10 = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorMoveFirstItem10 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem10 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator30 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem10 = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator31 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem10 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem10 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator32 = New System.Windows.Forms.ToolStripSeparator()
        Me.VWGERAET_ORDERBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsbGeraeteOrderRefresh = New System.Windows.Forms.ToolStripButton()
        Me.tsbSetBest_gesendet = New System.Windows.Forms.ToolStripButton()
        Me.btnsetBestellt = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton38 = New System.Windows.Forms.ToolStripButton()
        Me.tsborders = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripDropDownButton2 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.GerätebestellungLöschenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SupplybestellungLöschenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.tpGeraeteOrderReport = New System.Windows.Forms.TabPage()
        Me.rptViewerBestellungen = New Microsoft.Reporting.WinForms.ReportViewer()
        ReportDataSource1 = New Microsoft.Reporting.WinForms.ReportDataSource()
        Me.TabPageBestGesendet = New System.Windows.Forms.TabPage()
        Me.GridControlBestellungen_gesendet = New DevExpress.XtraGrid.GridControl()
        Me.GridViewBestellungen_Gesendet = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colBESTELL_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSUPPLY_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBESTELLT_WANN = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBESTELLT_WER = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGERAET = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMANUELL = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMARKT = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMENGE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSERIEN_NR = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSUPPLY_BEZEICHNUNG = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BindingNavigator4 = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.ToolStripLabel4 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripButton12 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton13 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripTextBox3 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton14 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton15 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator13 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton16 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton37 = New System.Windows.Forms.ToolStripButton()
        Me.tsbtn_setBack2Besterford = New System.Windows.Forms.ToolStripButton()
        Me.tsbtnSet2BestelltManually = New System.Windows.Forms.ToolStripButton()
        Me.tpBestellungen = New System.Windows.Forms.TabPage()
        Me.GridControlBestellungen = New DevExpress.XtraGrid.GridControl()
        Me.GridViewBestellUebersicht = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colBestellID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGERAET1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSERIEN_NR1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSUPPLY_BEZEICHNUNG1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMENGE1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMENGE_ORIGIN = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBESTELLNR = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMARKT1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMANUELL1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBESTELLT_WANN1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBESTELLT_WER1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFILE_ORDER_CONFIRM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.chkbDatumfilterOrder = New System.Windows.Forms.CheckBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.dtpOrder_von = New System.Windows.Forms.DateTimePicker()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.dtpOrder_bis = New System.Windows.Forms.DateTimePicker()
        Me.chbFilterMarkt_Bestellungen = New System.Windows.Forms.CheckBox()
        Me.DGTBWH_Markt_Bestellungen = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TBSUPPLY_BESTELLUNGViewBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem3 = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorMoveFirstItem3 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem3 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem3 = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator10 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem3 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem3 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator11 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsbRefresh_Bestellungen = New System.Windows.Forms.ToolStripButton()
        Me.tsbExel_bestellungen = New System.Windows.Forms.ToolStripButton()
        Me.TabPageBestell_Import = New System.Windows.Forms.TabPage()
        Me.btnImportBestellungen = New System.Windows.Forms.Button()
        Me.chkLogData = New System.Windows.Forms.CheckBox()
        Me.tpVerfolgung = New System.Windows.Forms.TabPage()
        Me.TabControlNachverfolgung = New System.Windows.Forms.TabControl()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.GridControlATR = New DevExpress.XtraGrid.GridControl()
        Me.GridViewATR = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.VWMarkt_VerfolgungBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.ToolStripLabel7 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripButton31 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton32 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator22 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripTextBox7 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripSeparator23 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton33 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton34 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator24 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton35 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton36 = New System.Windows.Forms.ToolStripButton()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.chkbDatumfilter = New System.Windows.Forms.CheckBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.dtpVerfolgung_von = New System.Windows.Forms.DateTimePicker()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.dtpVerfolgung_bis = New System.Windows.Forms.DateTimePicker()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.txtTimeout = New System.Windows.Forms.TextBox()
        Me.chbFilterMarktNV = New System.Windows.Forms.CheckBox()
        Me.DGVTBWH_MARKT_VF = New System.Windows.Forms.DataGridView()
        Me.clmMarkt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tpEinstellungen = New System.Windows.Forms.TabPage()
        Me.TabControlEinstellungen = New System.Windows.Forms.TabControl()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.IMPORT_XMLTextBox = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.IMPORT_XMLARCHIVTextBox = New System.Windows.Forms.TextBox()
        Me.btnFolderArchiv = New System.Windows.Forms.Button()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.IMPORT_BESTELLUNGENTextBox = New System.Windows.Forms.TextBox()
        Me.btnFolderBestellungen = New System.Windows.Forms.Button()
        Me.btnsavePath = New System.Windows.Forms.Button()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.GEAENDERTWERTextBox = New System.Windows.Forms.TextBox()
        Me.GEAENDERTWANNTextBox = New System.Windows.Forms.TextBox()
        Me.btnSaveKonfig = New System.Windows.Forms.Button()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.TBSTATUSDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.statusBezeichnung = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StatusBeschreibung = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Statusgeaendertwer = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TBSTATUSBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsbStatus_Refresh = New System.Windows.Forms.ToolStripButton()
        Me.tsbStatus_Save = New System.Windows.Forms.ToolStripButton()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.TBSUPPLY_DEFINITIONDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SUPPLY_NAME_DATEI = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn28 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn30 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn31 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn32 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TBSUPPLY_DEFINITIONBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.ToolStripLabel5 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripButton17 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton18 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator16 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripTextBox5 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripSeparator17 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton19 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton20 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator18 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton21 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton22 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton27 = New System.Windows.Forms.ToolStripButton()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtActualConnection = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtServer = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.cmbDatenbank = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtUser = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtPasswort = New System.Windows.Forms.TextBox()
        Me.BtnConnect = New System.Windows.Forms.Button()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtConfigPath = New System.Windows.Forms.TextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.TBMANDANTENBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem4 = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorMoveFirstItem4 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem4 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator12 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem4 = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator13 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem4 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem4 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator14 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.TBMANDANTENDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn2 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        NAMELabel = New System.Windows.Forms.Label()
        Me.NAMETextBox = New System.Windows.Forms.TextBox()
        NAME_LANGLabel = New System.Windows.Forms.Label()
        Me.NAME_LANGTextBox = New System.Windows.Forms.TextBox()
        KENNZEICHENLabel = New System.Windows.Forms.Label()
        Me.KENNZEICHENTextBox = New System.Windows.Forms.TextBox()
        FILTERLabel = New System.Windows.Forms.Label()
        Me.FILTERTextBox = New System.Windows.Forms.TextBox()
        GEAENDERTWERLabel1 = New System.Windows.Forms.Label()
        Me.GEAENDERTWERTextBox1 = New System.Windows.Forms.TextBox()
        Me.FLEETWATCHCheckBox = New System.Windows.Forms.CheckBox()
        Me.SUPPLYWATCHCheckBox = New System.Windows.Forms.CheckBox()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.cmbModelle_WH = New System.Windows.Forms.ComboBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.cmbSupplyDefinition = New System.Windows.Forms.ComboBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.txtPartnumber = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.txtPartnumerORDER = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.txtSchwellenwert = New System.Windows.Forms.TextBox()
        Me.btnaddgeraete_SupplyZO = New System.Windows.Forms.Button()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.GridControlSupplyZuordnung = New DevExpress.XtraGrid.GridControl()
        Me.GridViewSupplyZuordnung = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colGUID2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGERAET_BEZ1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSUPPLY_BEZ1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPARTNUMBER1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPARTNUMBER_ORDER = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSCHWELLENWERT1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.VWGeraet_Supply_ZuordnungBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.ToolStripLabel6 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripButton23 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton24 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator19 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripTextBox6 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripSeparator20 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton25 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton26 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator21 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton28 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton29 = New System.Windows.Forms.ToolStripButton()
        Me.Splitter1 = New System.Windows.Forms.Splitter()
        Me.spltC_Vertrag_Produkt = New System.Windows.Forms.SplitContainer()
        Me.GridControlVertraege = New DevExpress.XtraGrid.GridControl()
        Me.GridViewVertraege = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colGUID1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVERTRAGSNR1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colERFASSTWER1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colERFASSTWANN3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.TBVERTRAEGEBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem5 = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorMoveFirstItem5 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem5 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator15 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem5 = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator16 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem5 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem5 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator17 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsbn_refresh_Vertraege = New System.Windows.Forms.ToolStripButton()
        Me.tsbtn_showImport = New System.Windows.Forms.ToolStripButton()
        Me.GridControlProduktVertrag = New DevExpress.XtraGrid.GridControl()
        Me.GridViewProduktVertrag = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colGUID3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSERIEN_NR2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPRODUKT_NR = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMODELL_NAME = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.TBPRODUKT_VERTRAGBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem6 = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorMoveFirstItem6 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem6 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator18 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem6 = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator19 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem6 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem6 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator20 = New System.Windows.Forms.ToolStripSeparator()
        Me.StatusStrip_Main.SuspendLayout()
        Me.tsbtnSupplyverfolgung.SuspendLayout()
        Me.TCMain.SuspendLayout()
        CType(Me.MyDataset, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBKONFIGURATIONBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBSTATUSBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBWH_STATUSFILTERBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBMANDANTENBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBGERAETBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBCHANGE_LOG_GERAETBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VWSUPPLIES_GERAETBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ViewSUPPLY_STATUS_VERFOLGUNGBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VWSUPPLIESBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBWH_MARKTBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VWSUPPLIES_2_ORDERBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VWSUPPLY_VERFOLGUNGBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VWRPT_SUPPLIES_TOORDERBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VWSUPPLIES_BESTELLUNG_GESENDETBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBSUPPLY_BESTELLUNGViewBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBSUPPLY_DEFINITIONBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBWH_MODELLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VWGeraet_Supply_ZuordnungBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBVERTRAEGEBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBPRODUKT_VERTRAGBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VWMarkt_VerfolgungBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tpBewegungen.SuspendLayout()
        Me.TCUebersicht.SuspendLayout()
        Me.tpGeraete.SuspendLayout()
        CType(Me.SCGeraete_Uebersicht, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SCGeraete_Uebersicht.SuspendLayout()
        CType(Me.TBGERAETBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TBGERAETBindingNavigator.SuspendLayout()
        Me.SplitContainerGeraet.SuspendLayout()
        CType(Me.GridControlGeraete, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewGeraete, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBCHANGE_LOG_GERAETDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator1.SuspendLayout()
        CType(Me.SplitContainerSupplies, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerSupplies.SuspendLayout()
        CType(Me.VWSUPPLIES_AKTUELLDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VWSUPPLIES_GERAETBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.VWSUPPLIES_GERAETBindingNavigator.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingNavigator2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator2.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        CType(Me.GridControlVWSupplies, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewVWSupplies, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.grbStati.SuspendLayout()
        CType(Me.TBWH_STATUSFILTERDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VWSUPPLIESBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.VWSUPPLIESBindingNavigator.SuspendLayout()
        Me.tpGeraet_Order.SuspendLayout()
        Me.TCGeraeteOrder.SuspendLayout()
        Me.tpOrderGeraete.SuspendLayout()
        CType(Me.SPCOrder, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SPCOrder.SuspendLayout()
        CType(Me.GridControlSupplies2Order, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewSupplies2Order, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cmsBestellungen.SuspendLayout()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingNavigator3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator3.SuspendLayout()
        CType(Me.VWGERAET_ORDERBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.VWGERAET_ORDERBindingNavigator.SuspendLayout()
        Me.tpGeraeteOrderReport.SuspendLayout()
        Me.TabPageBestGesendet.SuspendLayout()
        CType(Me.GridControlBestellungen_gesendet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewBestellungen_Gesendet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingNavigator4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator4.SuspendLayout()
        Me.tpBestellungen.SuspendLayout()
        CType(Me.GridControlBestellungen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewBestellUebersicht, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        CType(Me.DGTBWH_Markt_Bestellungen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBSUPPLY_BESTELLUNGViewBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TBSUPPLY_BESTELLUNGViewBindingNavigator.SuspendLayout()
        Me.TabPageBestell_Import.SuspendLayout()
        Me.tpVerfolgung.SuspendLayout()
        Me.TabControlNachverfolgung.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        CType(Me.GridControlATR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewATR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VWMarkt_VerfolgungBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.VWMarkt_VerfolgungBindingNavigator.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        CType(Me.DGVTBWH_MARKT_VF, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tpEinstellungen.SuspendLayout()
        Me.TabControlEinstellungen.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.TBSTATUSDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBSTATUSBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TBSTATUSBindingNavigator.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        CType(Me.TBSUPPLY_DEFINITIONDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBSUPPLY_DEFINITIONBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TBSUPPLY_DEFINITIONBindingNavigator.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        CType(Me.TBMANDANTENBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TBMANDANTENBindingNavigator.SuspendLayout()
        CType(Me.TBMANDANTENDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.GridControlSupplyZuordnung, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewSupplyZuordnung, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VWGeraet_Supply_ZuordnungBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.VWGeraet_Supply_ZuordnungBindingNavigator.SuspendLayout()
        CType(Me.spltC_Vertrag_Produkt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.spltC_Vertrag_Produkt.SuspendLayout()
        CType(Me.GridControlVertraege, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewVertraege, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBVERTRAEGEBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TBVERTRAEGEBindingNavigator.SuspendLayout()
        CType(Me.GridControlProduktVertrag, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewProduktVertrag, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBPRODUKT_VERTRAGBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TBPRODUKT_VERTRAGBindingNavigator.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusStrip_Main
        '
        Me.StatusStrip_Main.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.StatusUser, Me.Status_Machine, Me.Status_Clock, Me.tslbl_Hinweis})
        Me.StatusStrip_Main.Name = "StatusStrip_Main"
        '
        'tsbtnSupplyverfolgung
        '
        Me.tsbtnSupplyverfolgung.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel3, Me.cmbMandanten, Me.ToolStripSeparator10, Me.tsbImport, Me.ToolStripSeparator7, Me.ToolStripButton30, Me.ToolStripButton10, Me.tsbtnNAchverfolgung, Me.tsbtnManaulOrders, Me.ToolStripSeparator4, Me.ToolStripDropDownButton1, Me.tsProgressBar, Me.tslbl_Files, Me.tsbtnAbbrechen})
        Me.tsbtnSupplyverfolgung.Name = "tsbtnSupplyverfolgung"
        Me.tsbtnSupplyverfolgung.Text = "tsbtnSupplyverfolgung"
        '
        'TCMain
        '
        Me.TCMain.Controls.Add(Me.tpBewegungen)
        Me.TCMain.Controls.Add(Me.tpEinstellungen)
        Me.TCMain.Controls.Add(Me.TabPage1)
        Me.TCMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TCMain.Name = "TCMain"
        Me.TCMain.SelectedIndex = 0
        '
        'StatusUser
        '
        Me.StatusUser.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
        Me.StatusUser.Name = "StatusUser"
        Me.StatusUser.Text = "StatusUser"
        Me.StatusUser.ToolTipText = "Aktueller Benutzer"
        '
        'Status_Machine
        '
        Me.Status_Machine.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
        Me.Status_Machine.Name = "Status_Machine"
        Me.Status_Machine.Text = "Status_Machine"
        Me.Status_Machine.ToolTipText = "Client-Name und -IP-Adresse"
        '
        'Status_Clock
        '
        Me.Status_Clock.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
        Me.Status_Clock.Name = "Status_Clock"
        Me.Status_Clock.Text = "Status_Clock"
        Me.Status_Clock.ToolTipText = "Datum/Uhrzeit"
        '
        'tslbl_Hinweis
        '
        Me.tslbl_Hinweis.Name = "tslbl_Hinweis"
        Me.tslbl_Hinweis.Text = "Hinweis"
        Me.tslbl_Hinweis.Visible = False
        Me.tslbl_Hinweis.ForeColor = System.Drawing.Color.Red
        '
        'ToolStripLabel3
        '
        Me.ToolStripLabel3.Name = "ToolStripLabel3"
        Me.ToolStripLabel3.Text = "Mandant:"
        '
        'cmbMandanten
        '
        Me.cmbMandanten.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMandanten.Name = "cmbMandanten"
        Me.cmbMandanten.Size = New System.Drawing.Size(200, 25)
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        '
        'tsbImport
        '
        Me.tsbImport.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.ImageAndText
        Me.tsbImport.Image = My.Resources.Resources.database_lightning
        Me.tsbImport.Name = "tsbImport"
        Me.tsbImport.Text = "XML-Import"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        '
        'ToolStripButton30
        '
        Me.ToolStripButton30.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.ImageAndText
        Me.ToolStripButton30.Image = My.Resources.Resources.table_add
        Me.ToolStripButton30.Name = "ToolStripButton30"
        Me.ToolStripButton30.Text = "Import-Report"
        '
        'ToolStripButton10
        '
        Me.ToolStripButton10.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.ImageAndText
        Me.ToolStripButton10.Image = My.Resources.Resources.bug
        Me.ToolStripButton10.Name = "ToolStripButton10"
        Me.ToolStripButton10.Text = "Import-Log"
        '
        'tsbtnNAchverfolgung
        '
        Me.tsbtnNAchverfolgung.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.ImageAndText
        Me.tsbtnNAchverfolgung.Image = My.Resources.Resources.link_add
        Me.tsbtnNAchverfolgung.Name = "tsbtnNAchverfolgung"
        Me.tsbtnNAchverfolgung.Text = "Nachverfolgung"
        '
        'tsbtnManaulOrders
        '
        Me.tsbtnManaulOrders.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.ImageAndText
        Me.tsbtnManaulOrders.Image = My.Resources.Resources.table_save
        Me.tsbtnManaulOrders.Name = "tsbtnManaulOrders"
        Me.tsbtnManaulOrders.Text = "Manuelle Bestellungen"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        '
        'ToolStripDropDownButton1
        '
        Me.ToolStripDropDownButton1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.StarteMailExporterToolStripMenuItem, Me.ProfileMailExporterToolStripMenuItem})
        Me.ToolStripDropDownButton1.Image = My.Resources.Resources.EMAIL
        Me.ToolStripDropDownButton1.Name = "ToolStripDropDownButton1"
        Me.ToolStripDropDownButton1.Text = "Mail-Exporter"
        '
        'StarteMailExporterToolStripMenuItem
        '
        Me.StarteMailExporterToolStripMenuItem.Name = "StarteMailExporterToolStripMenuItem"
        Me.StarteMailExporterToolStripMenuItem.Text = "Mail-Exporter starten"
        '
        'ProfileMailExporterToolStripMenuItem
        '
        Me.ProfileMailExporterToolStripMenuItem.Name = "ProfileMailExporterToolStripMenuItem"
        Me.ProfileMailExporterToolStripMenuItem.Text = "Profile Mail-Exporter"
        '
        'tsProgressBar
        '
        Me.tsProgressBar.Name = "tsProgressBar"
        Me.tsProgressBar.Size = New System.Drawing.Size(150, 22)
        Me.tsProgressBar.Visible = False
        '
        'tslbl_Files
        '
        Me.tslbl_Files.Name = "tslbl_Files"
        Me.tslbl_Files.Text = "Noch zu verarbeiten:"
        Me.tslbl_Files.Visible = False
        '
        'tsbtnAbbrechen
        '
        Me.tsbtnAbbrechen.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.ImageAndText
        Me.tsbtnAbbrechen.Image = My.Resources.Resources.delete
        Me.tsbtnAbbrechen.Name = "tsbtnAbbrechen"
        Me.tsbtnAbbrechen.Text = "Abbrechen"
        Me.tsbtnAbbrechen.Visible = False
        '
        'MyDataset
        '
        Me.MyDataset.DataSetName = "MyDataset"
        Me.MyDataset.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Timer_Uhrzeit
        '
        Me.Timer_Uhrzeit.Interval = 1000
        '
        'TBKONFIGURATIONTableAdapter
        '
        Me.TBKONFIGURATIONTableAdapter.ClearBeforeFill = True
        '
        'TBSTATUSTableAdapter
        '
        Me.TBSTATUSTableAdapter.ClearBeforeFill = True
        '
        'TBWH_STATUS1TableAdapter
        '
        Me.TBWH_STATUS1TableAdapter.ClearBeforeFill = True
        '
        'TBWH_STATUS2TableAdapter
        '
        Me.TBWH_STATUS2TableAdapter.ClearBeforeFill = True
        '
        'TBWH_STATUS3TableAdapter
        '
        Me.TBWH_STATUS3TableAdapter.ClearBeforeFill = True
        '
        'TBWH_STATUS4TableAdapter
        '
        Me.TBWH_STATUS4TableAdapter.ClearBeforeFill = True
        '
        'TBWH_STATUS5TableAdapter
        '
        Me.TBWH_STATUS5TableAdapter.ClearBeforeFill = True
        '
        'TBWH_STATUSFILTERTableAdapter
        '
        Me.TBWH_STATUSFILTERTableAdapter.ClearBeforeFill = True
        '
        'TBMANDANTENTableAdapter
        '
        Me.TBMANDANTENTableAdapter.ClearBeforeFill = True
        '
        'TBGERAETTableAdapter
        '
        Me.TBGERAETTableAdapter.ClearBeforeFill = True
        '
        'TBGERAETE_VERFOLGUNGTableAdapter
        '
        Me.TBGERAETE_VERFOLGUNGTableAdapter.ClearBeforeFill = True
        '
        'TBSUPPLIESTableAdapter
        '
        Me.TBSUPPLIESTableAdapter.ClearBeforeFill = True
        '
        'TBSUPPLY_VERFOLGUNGTableAdapter
        '
        Me.TBSUPPLY_VERFOLGUNGTableAdapter.ClearBeforeFill = True
        '
        'TBWH_MARKTTableAdapter
        '
        Me.TBWH_MARKTTableAdapter.ClearBeforeFill = True
        '
        'TBVERTRAEGETableAdapter
        '
        Me.TBVERTRAEGETableAdapter.ClearBeforeFill = True
        '
        'TBGERAETE_NOTINLISTTableAdapter
        '
        Me.TBGERAETE_NOTINLISTTableAdapter.ClearBeforeFill = True
        '
        'TBMELDEDATUMTableAdapter
        '
        Me.TBMELDEDATUMTableAdapter.ClearBeforeFill = True
        '
        'TBSUPPLY_DEFINITIONTableAdapter
        '
        Me.TBSUPPLY_DEFINITIONTableAdapter.ClearBeforeFill = True
        '
        'TBWH_MODELLTableAdapter
        '
        Me.TBWH_MODELLTableAdapter.ClearBeforeFill = True
        '
        'TBGERAET_SUPPLY_ZUORDNUNGTableAdapter
        '
        Me.TBGERAET_SUPPLY_ZUORDNUNGTableAdapter.ClearBeforeFill = True
        '
        'VWGERAET_ORDERTableAdapter
        '
        Me.VWGERAET_ORDERTableAdapter.ClearBeforeFill = True
        '
        'VWSUPPLIES_2_ORDERTableAdapter
        '
        Me.VWSUPPLIES_2_ORDERTableAdapter.ClearBeforeFill = True
        '
        'VWRPT_SUPPLIES_TOORDERTableAdapter
        '
        Me.VWRPT_SUPPLIES_TOORDERTableAdapter.ClearBeforeFill = True
        '
        'VWSUPPLIES_TO_ORDERTableAdapter
        '
        Me.VWSUPPLIES_TO_ORDERTableAdapter.ClearBeforeFill = True
        '
        'VWSUPPLIESTableAdapter
        '
        Me.VWSUPPLIESTableAdapter.ClearBeforeFill = True
        '
        'TBSUPPLY_BESTELLUNGTableAdapter
        '
        Me.TBSUPPLY_BESTELLUNGTableAdapter.ClearBeforeFill = True
        '
        'TBPRODUKT_VERTRAGTableAdapter
        '
        Me.TBPRODUKT_VERTRAGTableAdapter.ClearBeforeFill = True
        '
        'TBGERAETByMarktTableAdapter
        '
        Me.TBGERAETByMarktTableAdapter.ClearBeforeFill = True
        '
        'VWGERAETE_VERFOLGUNGTableAdapter
        '
        Me.VWGERAETE_VERFOLGUNGTableAdapter.ClearBeforeFill = True
        '
        'VWSUPPLY_VERFOLGUNGTableAdapter
        '
        Me.VWSUPPLY_VERFOLGUNGTableAdapter.ClearBeforeFill = True
        '
        'VWGeraet_Supply_ZuordnungTableAdapter
        '
        Me.VWGeraet_Supply_ZuordnungTableAdapter.ClearBeforeFill = True
        '
        'ViewSUPPLY_STATUS_VERFOLGUNGTableAdapter
        '
        Me.ViewSUPPLY_STATUS_VERFOLGUNGTableAdapter.ClearBeforeFill = True
        '
        'TBCHANGE_LOG_GERAETTableAdapter
        '
        Me.TBCHANGE_LOG_GERAETTableAdapter.ClearBeforeFill = True
        '
        'VWSUPPLIES_BESTELLUNG_GESENDETTableAdapter
        '
        Me.VWSUPPLIES_BESTELLUNG_GESENDETTableAdapter.ClearBeforeFill = True
        '
        'VWSUPPLIES_GERAETTableAdapter
        '
        Me.VWSUPPLIES_GERAETTableAdapter.ClearBeforeFill = True
        '
        'TBSUPPLY_BESTELLUNGViewTableAdapter
        '
        Me.TBSUPPLY_BESTELLUNGViewTableAdapter.ClearBeforeFill = True
        '
        'TBVERTRAG_NOTEXISTTableAdapter
        '
        Me.TBVERTRAG_NOTEXISTTableAdapter.ClearBeforeFill = True
        '
        'TBKONFIGURATIONBindingSource
        '
        Me.TBKONFIGURATIONBindingSource.DataMember = "TBKONFIGURATION"
        Me.TBKONFIGURATIONBindingSource.DataSource = Me.MyDataset
        '
        'TBSTATUSBindingSource
        '
        Me.TBSTATUSBindingSource.DataMember = "TBSTATUS"
        Me.TBSTATUSBindingSource.DataSource = Me.MyDataset
        '
        'TBWH_STATUSFILTERBindingSource
        '
        Me.TBWH_STATUSFILTERBindingSource.DataMember = "TBWH_STATUSFILTER"
        Me.TBWH_STATUSFILTERBindingSource.DataSource = Me.MyDataset
        '
        'TBMANDANTENBindingSource
        '
        Me.TBMANDANTENBindingSource.DataMember = "TBMANDANTEN"
        Me.TBMANDANTENBindingSource.DataSource = Me.MyDataset
        '
        'TBGERAETBindingSource
        '
        Me.TBGERAETBindingSource.DataMember = "TBGERAET"
        Me.TBGERAETBindingSource.DataSource = Me.MyDataset
        '
        'TBCHANGE_LOG_GERAETBindingSource
        '
        Me.TBCHANGE_LOG_GERAETBindingSource.DataMember = "TBCHANGE_LOG_GERAET"
        Me.TBCHANGE_LOG_GERAETBindingSource.DataSource = Me.MyDataset
        '
        'VWSUPPLIES_GERAETBindingSource
        '
        Me.VWSUPPLIES_GERAETBindingSource.DataMember = "VWSUPPLIES_AKTUELL"
        Me.VWSUPPLIES_GERAETBindingSource.DataSource = Me.MyDataset
        '
        'ViewSUPPLY_STATUS_VERFOLGUNGBindingSource
        '
        Me.ViewSUPPLY_STATUS_VERFOLGUNGBindingSource.DataMember = "ViewSUPPLY_STATUS_VERFOLGUNG"
        Me.ViewSUPPLY_STATUS_VERFOLGUNGBindingSource.DataSource = Me.MyDataset
        '
        'VWSUPPLIESBindingSource
        '
        Me.VWSUPPLIESBindingSource.DataMember = "VWSUPPLIES"
        Me.VWSUPPLIESBindingSource.DataSource = Me.MyDataset
        '
        'TBWH_MARKTBindingSource
        '
        Me.TBWH_MARKTBindingSource.DataMember = "TBWH_MARKT"
        Me.TBWH_MARKTBindingSource.DataSource = Me.MyDataset
        '
        'VWSUPPLIES_2_ORDERBindingSource
        '
        Me.VWSUPPLIES_2_ORDERBindingSource.DataMember = "VWSUPPLIES_2_ORDER"
        Me.VWSUPPLIES_2_ORDERBindingSource.DataSource = Me.MyDataset
        '
        'VWSUPPLY_VERFOLGUNGBindingSource
        '
        Me.VWSUPPLY_VERFOLGUNGBindingSource.DataMember = "VWSUPPLY_VERFOLGUNG"
        Me.VWSUPPLY_VERFOLGUNGBindingSource.DataSource = Me.MyDataset
        '
        'VWRPT_SUPPLIES_TOORDERBindingSource
        '
        Me.VWRPT_SUPPLIES_TOORDERBindingSource.DataMember = "VWRPT_SUPPLIES_TOORDER"
        Me.VWRPT_SUPPLIES_TOORDERBindingSource.DataSource = Me.MyDataset
        '
        'VWSUPPLIES_BESTELLUNG_GESENDETBindingSource
        '
        Me.VWSUPPLIES_BESTELLUNG_GESENDETBindingSource.DataMember = "VWSUPPLIES_BESTELLUNG_GESENDET"
        Me.VWSUPPLIES_BESTELLUNG_GESENDETBindingSource.DataSource = Me.MyDataset
        '
        'TBSUPPLY_BESTELLUNGViewBindingSource
        '
        Me.TBSUPPLY_BESTELLUNGViewBindingSource.DataMember = "VWSUPPLY_BESTELLUNG_FRONTEND"
        Me.TBSUPPLY_BESTELLUNGViewBindingSource.DataSource = Me.MyDataset
        '
        'TBSUPPLY_DEFINITIONBindingSource
        '
        Me.TBSUPPLY_DEFINITIONBindingSource.DataMember = "TBSUPPLY_DEFINITION"
        Me.TBSUPPLY_DEFINITIONBindingSource.DataSource = Me.MyDataset
        '
        'TBWH_MODELLBindingSource
        '
        Me.TBWH_MODELLBindingSource.DataMember = "TBWH_MODELL"
        Me.TBWH_MODELLBindingSource.DataSource = Me.MyDataset
        '
        'VWGeraet_Supply_ZuordnungBindingSource
        '
        Me.VWGeraet_Supply_ZuordnungBindingSource.DataMember = "VWGeraet_Supply_Zuordnung"
        Me.VWGeraet_Supply_ZuordnungBindingSource.DataSource = Me.MyDataset
        '
        'TBVERTRAEGEBindingSource
        '
        Me.TBVERTRAEGEBindingSource.DataMember = "TBVERTRAEGE"
        Me.TBVERTRAEGEBindingSource.DataSource = Me.MyDataset
        '
        'TBPRODUKT_VERTRAGBindingSource
        '
        Me.TBPRODUKT_VERTRAGBindingSource.DataMember = "TBPRODUKT_VERTRAG"
        Me.TBPRODUKT_VERTRAGBindingSource.DataSource = Me.MyDataset
        '
        'tpBewegungen
        '
        Me.tpBewegungen.Controls.Add(Me.TCUebersicht)
        Me.tpBewegungen.Name = "tpBewegungen"
        Me.tpBewegungen.Padding = New System.Windows.Forms.Padding(3)
        Me.tpBewegungen.Text = "Meine Arbeit"
        Me.tpBewegungen.UseVisualStyleBackColor = True
        '
        'TCUebersicht
        '
        Me.TCUebersicht.Controls.Add(Me.tpGeraete)
        Me.TCUebersicht.Controls.Add(Me.TabPage2)
        Me.TCUebersicht.Controls.Add(Me.tpGeraet_Order)
        Me.TCUebersicht.Controls.Add(Me.tpVerfolgung)
        Me.TCUebersicht.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TCUebersicht.Name = "TCUebersicht"
        Me.TCUebersicht.SelectedIndex = 0
        '
        'tpGeraete
        '
        Me.tpGeraete.Controls.Add(Me.SCGeraete_Uebersicht)
        Me.tpGeraete.Controls.Add(Me.TBGERAETBindingNavigator)
        Me.tpGeraete.Name = "tpGeraete"
        Me.tpGeraete.Padding = New System.Windows.Forms.Padding(3)
        Me.tpGeraete.Text = "Geräte"
        Me.tpGeraete.UseVisualStyleBackColor = True
        '
        'SCGeraete_Uebersicht
        '
        Me.SCGeraete_Uebersicht.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SCGeraete_Uebersicht.Name = "SCGeraete_Uebersicht"
        Me.SCGeraete_Uebersicht.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.SCGeraete_Uebersicht.Panel1.Controls.Add(Me.SplitContainerGeraet)
        Me.SCGeraete_Uebersicht.Panel2.Controls.Add(Me.SplitContainerSupplies)
        Me.SCGeraete_Uebersicht.SplitterDistance = 250
        '
        'TBGERAETBindingNavigator
        '
        Me.TBGERAETBindingNavigator.AddNewItem = Nothing
        Me.TBGERAETBindingNavigator.BindingSource = Me.TBGERAETBindingSource
        Me.TBGERAETBindingNavigator.CountItem = Me.BindingNavigatorCountItem2
        Me.TBGERAETBindingNavigator.DeleteItem = Nothing
        Me.TBGERAETBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem2, Me.BindingNavigatorMovePreviousItem2, Me.BindingNavigatorSeparator6, Me.BindingNavigatorPositionItem2, Me.BindingNavigatorCountItem2, Me.BindingNavigatorSeparator7, Me.BindingNavigatorMoveNextItem2, Me.BindingNavigatorMoveLastItem2, Me.BindingNavigatorSeparator8, Me.tsbGeraeteRefresh, Me.tscmbaktiv, Me.tsbexcel_geraete, Me.tsbtnONHOLD, Me.tsbtnChangelog, Me.tsbGeraeteverfolgung_Geraet, Me.ToolStripSeparator8, Me.tsbImport1})
        Me.TBGERAETBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem2
        Me.TBGERAETBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem2
        Me.TBGERAETBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem2
        Me.TBGERAETBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem2
        Me.TBGERAETBindingNavigator.Name = "TBGERAETBindingNavigator"
        Me.TBGERAETBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem2
        Me.TBGERAETBindingNavigator.Text = "TBGERAETBindingNavigator"
        '
        'BindingNavigatorCountItem2
        '
        Me.BindingNavigatorCountItem2.Name = "BindingNavigatorCountItem2"
        Me.BindingNavigatorCountItem2.Text = "von {0}"
        Me.BindingNavigatorCountItem2.ToolTipText = "Die Gesamtanzahl der Elemente."
        '
        'BindingNavigatorMoveFirstItem2
        '
        Me.BindingNavigatorMoveFirstItem2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem2.Image = My.Resources.Resources.arrow_back_16xLG
        Me.BindingNavigatorMoveFirstItem2.Name = "BindingNavigatorMoveFirstItem2"
        Me.BindingNavigatorMoveFirstItem2.Text = "Erste verschieben"
        '
        'BindingNavigatorMovePreviousItem2
        '
        Me.BindingNavigatorMovePreviousItem2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem2.Image = My.Resources.Resources.arrow_back_16xLG
        Me.BindingNavigatorMovePreviousItem2.Name = "BindingNavigatorMovePreviousItem2"
        Me.BindingNavigatorMovePreviousItem2.Text = "Vorherige verschieben"
        '
        'BindingNavigatorSeparator6
        '
        Me.BindingNavigatorSeparator6.Name = "BindingNavigatorSeparator6"
        '
        'BindingNavigatorPositionItem2
        '
        Me.BindingNavigatorPositionItem2.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem2.AutoSize = False
        Me.BindingNavigatorPositionItem2.Name = "BindingNavigatorPositionItem2"
        Me.BindingNavigatorPositionItem2.Size = New System.Drawing.Size(50, 23)
        Me.BindingNavigatorPositionItem2.Text = "0"
        Me.BindingNavigatorPositionItem2.ToolTipText = "Aktuelle Position"
        '
        'BindingNavigatorSeparator7
        '
        Me.BindingNavigatorSeparator7.Name = "BindingNavigatorSeparator7"
        '
        'BindingNavigatorMoveNextItem2
        '
        Me.BindingNavigatorMoveNextItem2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem2.Image = My.Resources.Resources.arrow_Forward_16xLG
        Me.BindingNavigatorMoveNextItem2.Name = "BindingNavigatorMoveNextItem2"
        Me.BindingNavigatorMoveNextItem2.Text = "Nächste verschieben"
        '
        'BindingNavigatorMoveLastItem2
        '
        Me.BindingNavigatorMoveLastItem2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem2.Image = My.Resources.Resources.arrow_Forward_16xMD
        Me.BindingNavigatorMoveLastItem2.Name = "BindingNavigatorMoveLastItem2"
        Me.BindingNavigatorMoveLastItem2.Text = "Letzte verschieben"
        '
        'BindingNavigatorSeparator8
        '
        Me.BindingNavigatorSeparator8.Name = "BindingNavigatorSeparator8"
        '
        'tsbGeraeteRefresh
        '
        Me.tsbGeraeteRefresh.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.ImageAndText
        Me.tsbGeraeteRefresh.Image = My.Resources.Resources.refresh_16xLG
        Me.tsbGeraeteRefresh.Name = "tsbGeraeteRefresh"
        Me.tsbGeraeteRefresh.Text = "Aktualisieren"
        '
        'tscmbaktiv
        '
        Me.tscmbaktiv.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.tscmbaktiv.Items.AddRange(New Object() {"aktive Geräte", "inaktive Geräte"})
        Me.tscmbaktiv.Name = "tscmbaktiv"
        Me.tscmbaktiv.Size = New System.Drawing.Size(121, 25)
        '
        'tsbexcel_geraete
        '
        Me.tsbexcel_geraete.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.ImageAndText
        Me.tsbexcel_geraete.Image = My.Resources.Resources.Excel_25ixel
        Me.tsbexcel_geraete.Name = "tsbexcel_geraete"
        Me.tsbexcel_geraete.Text = "Excel"
        '
        'tsbtnONHOLD
        '
        Me.tsbtnONHOLD.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.ImageAndText
        Me.tsbtnONHOLD.Image = My.Resources.Resources.asterisk_orange
        Me.tsbtnONHOLD.Name = "tsbtnONHOLD"
        Me.tsbtnONHOLD.Text = "OnHold setzen/aufheben"
        '
        'tsbtnChangelog
        '
        Me.tsbtnChangelog.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.ImageAndText
        Me.tsbtnChangelog.Image = My.Resources.Resources.bug_edit
        Me.tsbtnChangelog.Name = "tsbtnChangelog"
        Me.tsbtnChangelog.Text = "Zeige ChangeLog"
        '
        'tsbGeraeteverfolgung_Geraet
        '
        Me.tsbGeraeteverfolgung_Geraet.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.ImageAndText
        Me.tsbGeraeteverfolgung_Geraet.Image = My.Resources.Resources.link_add
        Me.tsbGeraeteverfolgung_Geraet.Name = "tsbGeraeteverfolgung_Geraet"
        Me.tsbGeraeteverfolgung_Geraet.Text = "Geräteverfolgung"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        '
        'tsbImport1
        '
        Me.tsbImport1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.ImageAndText
        Me.tsbImport1.Image = My.Resources.Resources.database_lightning
        Me.tsbImport1.Name = "tsbImport1"
        Me.tsbImport1.Text = "XML-Import"
        '
        'SplitContainerGeraet
        '
        Me.SplitContainerGeraet.CollapsePanel = DevExpress.XtraEditors.SplitCollapsePanel.Panel2
        Me.SplitContainerGeraet.Collapsed = True
        Me.SplitContainerGeraet.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerGeraet.Horizontal = True
        Me.SplitContainerGeraet.Name = "SplitContainerGeraet"
        Me.SplitContainerGeraet.Panel1.Controls.Add(Me.GridControlGeraete)
        Me.SplitContainerGeraet.Panel2.Controls.Add(Me.TBCHANGE_LOG_GERAETDataGridView)
        Me.SplitContainerGeraet.Panel2.Controls.Add(Me.BindingNavigator1)
        Me.SplitContainerGeraet.SplitterPosition = 700
        '
        'GridControlGeraete
        '
        Me.GridControlGeraete.DataSource = Me.TBGERAETBindingSource
        Me.GridControlGeraete.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControlGeraete.MainView = Me.GridViewGeraete
        Me.GridControlGeraete.Name = "GridControlGeraete"
        Me.GridControlGeraete.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewGeraete})
        '
        'GridViewGeraete
        '
        Me.GridViewGeraete.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GUID, Me.colBEZEICHNUNG, Me.colIP_ADRESSE, Me.colSERIENNR, Me.colMODEL_NR, Me.colMARKT2, Me.colPAGE_COUNT, Me.colPPM, Me.colERFASSTWANN, Me.colGEAENDERTWANN, Me.colGEAENDERTWER, Me.colBESTELLUNG, Me.colMARKER, Me.colPC_INITIAL, Me.colDATE_INITIAL, Me.colUMGEZOGEN, Me.colVERTRAGSNR, Me.colONHOLD, Me.colONHOLD_DATE, Me.colMELDEDATUM, Me.colNICHT_AKTIV, Me.colABGEBAUT})
        Me.GridViewGeraete.GridControl = Me.GridControlGeraete
        Me.GridViewGeraete.Name = "GridViewGeraete"
        Me.GridViewGeraete.OptionsBehavior.Editable = False
        Me.GridViewGeraete.OptionsView.ShowGroupPanel = False
        '
        'GUID
        '
        Me.GUID.FieldName = "GUID"
        Me.GUID.Name = "GUID"
        Me.GUID.Visible = True
        Me.GUID.VisibleIndex = 0
        '
        'colBEZEICHNUNG
        '
        Me.colBEZEICHNUNG.FieldName = "BEZEICHNUNG"
        Me.colBEZEICHNUNG.Name = "colBEZEICHNUNG"
        Me.colBEZEICHNUNG.Visible = True
        Me.colBEZEICHNUNG.VisibleIndex = 1
        '
        'colIP_ADRESSE
        '
        Me.colIP_ADRESSE.FieldName = "IP_ADRESSE"
        Me.colIP_ADRESSE.Name = "colIP_ADRESSE"
        Me.colIP_ADRESSE.Visible = True
        Me.colIP_ADRESSE.VisibleIndex = 2
        '
        'colSERIENNR
        '
        Me.colSERIENNR.FieldName = "SERIENNR"
        Me.colSERIENNR.Name = "colSERIENNR"
        Me.colSERIENNR.Visible = True
        Me.colSERIENNR.VisibleIndex = 3
        '
        'colMODEL_NR
        '
        Me.colMODEL_NR.FieldName = "MODEL_NR"
        Me.colMODEL_NR.Name = "colMODEL_NR"
        Me.colMODEL_NR.Visible = True
        Me.colMODEL_NR.VisibleIndex = 4
        '
        'colMARKT2
        '
        Me.colMARKT2.FieldName = "MARKT"
        Me.colMARKT2.Name = "colMARKT2"
        Me.colMARKT2.Visible = True
        Me.colMARKT2.VisibleIndex = 5
        '
        'colPAGE_COUNT
        '
        Me.colPAGE_COUNT.FieldName = "PAGE_COUNT"
        Me.colPAGE_COUNT.Name = "colPAGE_COUNT"
        Me.colPAGE_COUNT.Visible = True
        Me.colPAGE_COUNT.VisibleIndex = 6
        '
        'colPPM
        '
        Me.colPPM.FieldName = "PPM"
        Me.colPPM.Name = "colPPM"
        Me.colPPM.Visible = True
        Me.colPPM.VisibleIndex = 7
        '
        'colERFASSTWANN
        '
        Me.colERFASSTWANN.FieldName = "ERFASSTWANN"
        Me.colERFASSTWANN.Name = "colERFASSTWANN"
        Me.colERFASSTWANN.Visible = True
        Me.colERFASSTWANN.VisibleIndex = 8
        '
        'colGEAENDERTWANN
        '
        Me.colGEAENDERTWANN.FieldName = "GEAENDERTWANN"
        Me.colGEAENDERTWANN.Name = "colGEAENDERTWANN"
        Me.colGEAENDERTWANN.Visible = True
        Me.colGEAENDERTWANN.VisibleIndex = 9
        '
        'colGEAENDERTWER
        '
        Me.colGEAENDERTWER.FieldName = "GEAENDERTWER"
        Me.colGEAENDERTWER.Name = "colGEAENDERTWER"
        Me.colGEAENDERTWER.Visible = True
        Me.colGEAENDERTWER.VisibleIndex = 10
        '
        'colBESTELLUNG
        '
        Me.colBESTELLUNG.FieldName = "BESTELLUNG"
        Me.colBESTELLUNG.Name = "colBESTELLUNG"
        Me.colBESTELLUNG.Visible = True
        Me.colBESTELLUNG.VisibleIndex = 11
        '
        'colMARKER
        '
        Me.colMARKER.FieldName = "MARKER"
        Me.colMARKER.Name = "colMARKER"
        Me.colMARKER.Visible = True
        Me.colMARKER.VisibleIndex = 12
        '
        'colPC_INITIAL
        '
        Me.colPC_INITIAL.FieldName = "PC_INITIAL"
        Me.colPC_INITIAL.Name = "colPC_INITIAL"
        Me.colPC_INITIAL.Visible = True
        Me.colPC_INITIAL.VisibleIndex = 13
        '
        'colDATE_INITIAL
        '
        Me.colDATE_INITIAL.FieldName = "DATE_INITIAL"
        Me.colDATE_INITIAL.Name = "colDATE_INITIAL"
        Me.colDATE_INITIAL.Visible = True
        Me.colDATE_INITIAL.VisibleIndex = 14
        '
        'colUMGEZOGEN
        '
        Me.colUMGEZOGEN.FieldName = "UMGEZOGEN"
        Me.colUMGEZOGEN.Name = "colUMGEZOGEN"
        Me.colUMGEZOGEN.Visible = True
        Me.colUMGEZOGEN.VisibleIndex = 15
        '
        'colVERTRAGSNR
        '
        Me.colVERTRAGSNR.FieldName = "VERTRAGSNR"
        Me.colVERTRAGSNR.Name = "colVERTRAGSNR"
        Me.colVERTRAGSNR.Visible = True
        Me.colVERTRAGSNR.VisibleIndex = 16
        '
        'colONHOLD
        '
        Me.colONHOLD.FieldName = "ONHOLD"
        Me.colONHOLD.Name = "colONHOLD"
        Me.colONHOLD.Visible = True
        Me.colONHOLD.VisibleIndex = 17
        '
        'colONHOLD_DATE
        '
        Me.colONHOLD_DATE.FieldName = "ONHOLD_DATE"
        Me.colONHOLD_DATE.Name = "colONHOLD_DATE"
        Me.colONHOLD_DATE.Visible = True
        Me.colONHOLD_DATE.VisibleIndex = 18
        '
        'colMELDEDATUM
        '
        Me.colMELDEDATUM.FieldName = "MELDEDATUM"
        Me.colMELDEDATUM.Name = "colMELDEDATUM"
        Me.colMELDEDATUM.Visible = True
        Me.colMELDEDATUM.VisibleIndex = 19
        '
        'colNICHT_AKTIV
        '
        Me.colNICHT_AKTIV.FieldName = "NICHT_AKTIV"
        Me.colNICHT_AKTIV.Name = "colNICHT_AKTIV"
        Me.colNICHT_AKTIV.Visible = True
        Me.colNICHT_AKTIV.VisibleIndex = 20
        '
        'colABGEBAUT
        '
        Me.colABGEBAUT.FieldName = "ABGEBAUT"
        Me.colABGEBAUT.Name = "colABGEBAUT"
        Me.colABGEBAUT.Visible = True
        Me.colABGEBAUT.VisibleIndex = 21
        '
        'TBCHANGE_LOG_GERAETDataGridView
        '
        Me.TBCHANGE_LOG_GERAETDataGridView.AllowUserToAddRows = False
        Me.TBCHANGE_LOG_GERAETDataGridView.AllowUserToDeleteRows = False
        Me.TBCHANGE_LOG_GERAETDataGridView.AutoGenerateColumns = False
        Me.TBCHANGE_LOG_GERAETDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TBCHANGE_LOG_GERAETDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn4, Me.ERFASSTWANN})
        Me.TBCHANGE_LOG_GERAETDataGridView.DataSource = Me.TBCHANGE_LOG_GERAETBindingSource
        Me.TBCHANGE_LOG_GERAETDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TBCHANGE_LOG_GERAETDataGridView.Name = "TBCHANGE_LOG_GERAETDataGridView"
        Me.TBCHANGE_LOG_GERAETDataGridView.ReadOnly = True
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "BESCHREIBUNG"
        Me.DataGridViewTextBoxColumn2.HeaderText = "BESCHREIBUNG"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "ERFASSTWER"
        Me.DataGridViewTextBoxColumn4.HeaderText = "ERFASSTWER"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'ERFASSTWANN
        '
        Me.ERFASSTWANN.DataPropertyName = "ERFASSTWANN"
        Me.ERFASSTWANN.HeaderText = "ERFASSTWANN"
        Me.ERFASSTWANN.Name = "ERFASSTWANN"
        Me.ERFASSTWANN.ReadOnly = True
        '
        'BindingNavigator1
        '
        Me.BindingNavigator1.AddNewItem = Nothing
        Me.BindingNavigator1.BindingSource = Me.TBCHANGE_LOG_GERAETBindingSource
        Me.BindingNavigator1.CountItem = Me.BindingNavigatorCountItem7
        Me.BindingNavigator1.DeleteItem = Nothing
        Me.BindingNavigator1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem7, Me.BindingNavigatorMovePreviousItem7, Me.BindingNavigatorSeparator21, Me.BindingNavigatorPositionItem7, Me.BindingNavigatorCountItem7, Me.BindingNavigatorSeparator22, Me.BindingNavigatorMoveNextItem7, Me.BindingNavigatorMoveLastItem7, Me.BindingNavigatorSeparator23})
        Me.BindingNavigator1.MoveFirstItem = Me.BindingNavigatorMoveFirstItem7
        Me.BindingNavigator1.MoveLastItem = Me.BindingNavigatorMoveLastItem7
        Me.BindingNavigator1.MoveNextItem = Me.BindingNavigatorMoveNextItem7
        Me.BindingNavigator1.MovePreviousItem = Me.BindingNavigatorMovePreviousItem7
        Me.BindingNavigator1.Name = "BindingNavigator1"
        Me.BindingNavigator1.PositionItem = Me.BindingNavigatorPositionItem7
        Me.BindingNavigator1.Text = "BindingNavigator1"
        '
        'BindingNavigatorCountItem7
        '
        Me.BindingNavigatorCountItem7.Name = "BindingNavigatorCountItem7"
        Me.BindingNavigatorCountItem7.Text = "von {0}"
        Me.BindingNavigatorCountItem7.ToolTipText = "Die Gesamtanzahl der Elemente."
        '
        'BindingNavigatorMoveFirstItem7
        '
        Me.BindingNavigatorMoveFirstItem7.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem7.Image = My.Resources.Resources.arrow_back_16xLG
        Me.BindingNavigatorMoveFirstItem7.Name = "BindingNavigatorMoveFirstItem7"
        Me.BindingNavigatorMoveFirstItem7.Text = "Erste verschieben"
        '
        'BindingNavigatorMovePreviousItem7
        '
        Me.BindingNavigatorMovePreviousItem7.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem7.Image = My.Resources.Resources.arrow_back_16xLG
        Me.BindingNavigatorMovePreviousItem7.Name = "BindingNavigatorMovePreviousItem7"
        Me.BindingNavigatorMovePreviousItem7.Text = "Vorherige verschieben"
        '
        'BindingNavigatorSeparator21
        '
        Me.BindingNavigatorSeparator21.Name = "BindingNavigatorSeparator21"
        '
        'BindingNavigatorPositionItem7
        '
        Me.BindingNavigatorPositionItem7.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem7.AutoSize = False
        Me.BindingNavigatorPositionItem7.Name = "BindingNavigatorPositionItem7"
        Me.BindingNavigatorPositionItem7.Size = New System.Drawing.Size(50, 23)
        Me.BindingNavigatorPositionItem7.Text = "0"
        Me.BindingNavigatorPositionItem7.ToolTipText = "Aktuelle Position"
        '
        'BindingNavigatorSeparator22
        '
        Me.BindingNavigatorSeparator22.Name = "BindingNavigatorSeparator22"
        '
        'BindingNavigatorMoveNextItem7
        '
        Me.BindingNavigatorMoveNextItem7.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem7.Image = My.Resources.Resources.arrow_Forward_16xLG
        Me.BindingNavigatorMoveNextItem7.Name = "BindingNavigatorMoveNextItem7"
        Me.BindingNavigatorMoveNextItem7.Text = "Nächste verschieben"
        '
        'BindingNavigatorMoveLastItem7
        '
        Me.BindingNavigatorMoveLastItem7.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem7.Image = My.Resources.Resources.arrow_Forward_16xMD
        Me.BindingNavigatorMoveLastItem7.Name = "BindingNavigatorMoveLastItem7"
        Me.BindingNavigatorMoveLastItem7.Text = "Letzte verschieben"
        '
        'BindingNavigatorSeparator23
        '
        Me.BindingNavigatorSeparator23.Name = "BindingNavigatorSeparator23"
        '
        'SplitContainerSupplies
        '
        Me.SplitContainerSupplies.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerSupplies.Name = "SplitContainerSupplies"
        Me.SplitContainerSupplies.Panel1.Controls.Add(Me.VWSUPPLIES_AKTUELLDataGridView)
        Me.SplitContainerSupplies.Panel1.Controls.Add(Me.VWSUPPLIES_GERAETBindingNavigator)
        Me.SplitContainerSupplies.Panel2.Controls.Add(Me.DataGridView1)
        Me.SplitContainerSupplies.Panel2.Controls.Add(Me.BindingNavigator2)
        Me.SplitContainerSupplies.SplitterDistance = 700
        '
        'VWSUPPLIES_AKTUELLDataGridView
        '
        Me.VWSUPPLIES_AKTUELLDataGridView.AllowUserToAddRows = False
        Me.VWSUPPLIES_AKTUELLDataGridView.AllowUserToDeleteRows = False
        Me.VWSUPPLIES_AKTUELLDataGridView.AutoGenerateColumns = False
        Me.VWSUPPLIES_AKTUELLDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.VWSUPPLIES_AKTUELLDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.VWSUPPLIES_AKTUELLDataGridViewSupplyID, Me.DataGridViewTextBoxColumn38, Me.DataGridViewTextBoxColumn39, Me.DataGridViewTextBoxColumn40, Me.DataGridViewTextBoxColumn41, Me.DataGridViewTextBoxColumn42, Me.DataGridViewTextBoxColumn44, Me.DataGridViewTextBoxColumn50, Me.DataGridViewTextBoxColumn49, Me.VWSUPPLIES_AKTUELLDataGridViewOnHold, Me.DataGridViewTextBoxColumn51, Me.DataGridViewTextBoxColumn45, Me.DataGridViewTextBoxColumn46, Me.DataGridViewTextBoxColumn47})
        Me.VWSUPPLIES_AKTUELLDataGridView.DataSource = Me.VWSUPPLIES_GERAETBindingSource
        Me.VWSUPPLIES_AKTUELLDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VWSUPPLIES_AKTUELLDataGridView.Name = "VWSUPPLIES_AKTUELLDataGridView"
        Me.VWSUPPLIES_AKTUELLDataGridView.ReadOnly = True
        Me.VWSUPPLIES_AKTUELLDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        '
        'VWSUPPLIES_AKTUELLDataGridViewSupplyID
        '
        Me.VWSUPPLIES_AKTUELLDataGridViewSupplyID.DataPropertyName = "SUPPLY_ID"
        Me.VWSUPPLIES_AKTUELLDataGridViewSupplyID.HeaderText = "SUPPLY_ID"
        Me.VWSUPPLIES_AKTUELLDataGridViewSupplyID.Name = "VWSUPPLIES_AKTUELLDataGridViewSupplyID"
        Me.VWSUPPLIES_AKTUELLDataGridViewSupplyID.ReadOnly = True
        '
        'DataGridViewTextBoxColumn38
        '
        Me.DataGridViewTextBoxColumn38.DataPropertyName = "SUPPLY_BEZ"
        Me.DataGridViewTextBoxColumn38.HeaderText = "SUPPLY_BEZ"
        Me.DataGridViewTextBoxColumn38.Name = "DataGridViewTextBoxColumn38"
        Me.DataGridViewTextBoxColumn38.ReadOnly = True
        '
        'DataGridViewTextBoxColumn39
        '
        Me.DataGridViewTextBoxColumn39.DataPropertyName = "LEVEL"
        Me.DataGridViewTextBoxColumn39.HeaderText = "LEVEL"
        Me.DataGridViewTextBoxColumn39.Name = "DataGridViewTextBoxColumn39"
        Me.DataGridViewTextBoxColumn39.ReadOnly = True
        '
        'DataGridViewTextBoxColumn40
        '
        Me.DataGridViewTextBoxColumn40.DataPropertyName = "SCHWELLENWERT"
        Me.DataGridViewTextBoxColumn40.HeaderText = "SCHWELLENWERT"
        Me.DataGridViewTextBoxColumn40.Name = "DataGridViewTextBoxColumn40"
        Me.DataGridViewTextBoxColumn40.ReadOnly = True
        '
        'DataGridViewTextBoxColumn41
        '
        Me.DataGridViewTextBoxColumn41.DataPropertyName = "PARTNUMBER"
        Me.DataGridViewTextBoxColumn41.HeaderText = "PARTNUMBER"
        Me.DataGridViewTextBoxColumn41.Name = "DataGridViewTextBoxColumn41"
        Me.DataGridViewTextBoxColumn41.ReadOnly = True
        '
        'DataGridViewTextBoxColumn42
        '
        Me.DataGridViewTextBoxColumn42.DataPropertyName = "SERIENNR"
        Me.DataGridViewTextBoxColumn42.HeaderText = "SERIENNR"
        Me.DataGridViewTextBoxColumn42.Name = "DataGridViewTextBoxColumn42"
        Me.DataGridViewTextBoxColumn42.ReadOnly = True
        '
        'DataGridViewTextBoxColumn44
        '
        Me.DataGridViewTextBoxColumn44.DataPropertyName = "STATUS"
        Me.DataGridViewTextBoxColumn44.HeaderText = "STATUS"
        Me.DataGridViewTextBoxColumn44.Name = "DataGridViewTextBoxColumn44"
        Me.DataGridViewTextBoxColumn44.ReadOnly = True
        '
        'DataGridViewTextBoxColumn50
        '
        Me.DataGridViewTextBoxColumn50.DataPropertyName = "STATUS_WANN"
        Me.DataGridViewTextBoxColumn50.HeaderText = "STATUS_WANN"
        Me.DataGridViewTextBoxColumn50.Name = "DataGridViewTextBoxColumn50"
        Me.DataGridViewTextBoxColumn50.ReadOnly = True
        '
        'DataGridViewTextBoxColumn49
        '
        Me.DataGridViewTextBoxColumn49.DataPropertyName = "STATUS_WER"
        Me.DataGridViewTextBoxColumn49.HeaderText = "STATUS_WER"
        Me.DataGridViewTextBoxColumn49.Name = "DataGridViewTextBoxColumn49"
        Me.DataGridViewTextBoxColumn49.ReadOnly = True
        '
        'VWSUPPLIES_AKTUELLDataGridViewOnHold
        '
        Me.VWSUPPLIES_AKTUELLDataGridViewOnHold.DataPropertyName = "ON_HOLD"
        Me.VWSUPPLIES_AKTUELLDataGridViewOnHold.HeaderText = "ON_HOLD"
        Me.VWSUPPLIES_AKTUELLDataGridViewOnHold.Name = "VWSUPPLIES_AKTUELLDataGridViewOnHold"
        Me.VWSUPPLIES_AKTUELLDataGridViewOnHold.ReadOnly = True
        '
        'DataGridViewTextBoxColumn51
        '
        Me.DataGridViewTextBoxColumn51.DataPropertyName = "OH_DATE"
        Me.DataGridViewTextBoxColumn51.HeaderText = "OH_DATE"
        Me.DataGridViewTextBoxColumn51.Name = "DataGridViewTextBoxColumn51"
        Me.DataGridViewTextBoxColumn51.ReadOnly = True
        '
        'DataGridViewTextBoxColumn45
        '
        Me.DataGridViewTextBoxColumn45.DataPropertyName = "ERFASSTWANN"
        Me.DataGridViewTextBoxColumn45.HeaderText = "ERFASSTWANN"
        Me.DataGridViewTextBoxColumn45.Name = "DataGridViewTextBoxColumn45"
        Me.DataGridViewTextBoxColumn45.ReadOnly = True
        '
        'DataGridViewTextBoxColumn46
        '
        Me.DataGridViewTextBoxColumn46.DataPropertyName = "GEAENDERTWER"
        Me.DataGridViewTextBoxColumn46.HeaderText = "GEAENDERTWER"
        Me.DataGridViewTextBoxColumn46.Name = "DataGridViewTextBoxColumn46"
        Me.DataGridViewTextBoxColumn46.ReadOnly = True
        '
        'DataGridViewTextBoxColumn47
        '
        Me.DataGridViewTextBoxColumn47.DataPropertyName = "GEAENDERTWANN"
        Me.DataGridViewTextBoxColumn47.HeaderText = "GEAENDERTWANN"
        Me.DataGridViewTextBoxColumn47.Name = "DataGridViewTextBoxColumn47"
        Me.DataGridViewTextBoxColumn47.ReadOnly = True
        '
        'VWSUPPLIES_GERAETBindingNavigator
        '
        Me.VWSUPPLIES_GERAETBindingNavigator.AddNewItem = Nothing
        Me.VWSUPPLIES_GERAETBindingNavigator.BindingSource = Me.VWSUPPLIES_GERAETBindingSource
        Me.VWSUPPLIES_GERAETBindingNavigator.CountItem = Me.BindingNavigatorCountItem8
        Me.VWSUPPLIES_GERAETBindingNavigator.DeleteItem = Nothing
        Me.VWSUPPLIES_GERAETBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem8, Me.BindingNavigatorMovePreviousItem8, Me.BindingNavigatorSeparator24, Me.BindingNavigatorPositionItem8, Me.BindingNavigatorCountItem8, Me.BindingNavigatorSeparator25, Me.BindingNavigatorMoveNextItem8, Me.BindingNavigatorMoveLastItem8, Me.BindingNavigatorSeparator26, Me.tsbtnSuppliesSetStatusOnHold, Me.tsbtnChangebestellt})
        Me.VWSUPPLIES_GERAETBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem8
        Me.VWSUPPLIES_GERAETBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem8
        Me.VWSUPPLIES_GERAETBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem8
        Me.VWSUPPLIES_GERAETBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem8
        Me.VWSUPPLIES_GERAETBindingNavigator.Name = "VWSUPPLIES_GERAETBindingNavigator"
        Me.VWSUPPLIES_GERAETBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem8
        Me.VWSUPPLIES_GERAETBindingNavigator.Text = "VWSUPPLIES_GERAETBindingNavigator"
        '
        'BindingNavigatorCountItem8
        '
        Me.BindingNavigatorCountItem8.Name = "BindingNavigatorCountItem8"
        Me.BindingNavigatorCountItem8.Text = "von {0}"
        Me.BindingNavigatorCountItem8.ToolTipText = "Die Gesamtanzahl der Elemente."
        '
        'BindingNavigatorMoveFirstItem8
        '
        Me.BindingNavigatorMoveFirstItem8.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem8.Image = My.Resources.Resources.arrow_back_16xLG
        Me.BindingNavigatorMoveFirstItem8.Name = "BindingNavigatorMoveFirstItem8"
        Me.BindingNavigatorMoveFirstItem8.Text = "Erste verschieben"
        '
        'BindingNavigatorMovePreviousItem8
        '
        Me.BindingNavigatorMovePreviousItem8.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem8.Image = My.Resources.Resources.arrow_back_16xLG
        Me.BindingNavigatorMovePreviousItem8.Name = "BindingNavigatorMovePreviousItem8"
        Me.BindingNavigatorMovePreviousItem8.Text = "Vorherige verschieben"
        '
        'BindingNavigatorSeparator24
        '
        Me.BindingNavigatorSeparator24.Name = "BindingNavigatorSeparator24"
        '
        'BindingNavigatorPositionItem8
        '
        Me.BindingNavigatorPositionItem8.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem8.AutoSize = False
        Me.BindingNavigatorPositionItem8.Name = "BindingNavigatorPositionItem8"
        Me.BindingNavigatorPositionItem8.Size = New System.Drawing.Size(50, 23)
        Me.BindingNavigatorPositionItem8.Text = "0"
        Me.BindingNavigatorPositionItem8.ToolTipText = "Aktuelle Position"
        '
        'BindingNavigatorSeparator25
        '
        Me.BindingNavigatorSeparator25.Name = "BindingNavigatorSeparator25"
        '
        'BindingNavigatorMoveNextItem8
        '
        Me.BindingNavigatorMoveNextItem8.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem8.Image = My.Resources.Resources.arrow_Forward_16xLG
        Me.BindingNavigatorMoveNextItem8.Name = "BindingNavigatorMoveNextItem8"
        Me.BindingNavigatorMoveNextItem8.Text = "Nächste verschieben"
        '
        'BindingNavigatorMoveLastItem8
        '
        Me.BindingNavigatorMoveLastItem8.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem8.Image = My.Resources.Resources.arrow_Forward_16xMD
        Me.BindingNavigatorMoveLastItem8.Name = "BindingNavigatorMoveLastItem8"
        Me.BindingNavigatorMoveLastItem8.Text = "Letzte verschieben"
        '
        'BindingNavigatorSeparator26
        '
        Me.BindingNavigatorSeparator26.Name = "BindingNavigatorSeparator26"
        '
        'tsbtnSuppliesSetStatusOnHold
        '
        Me.tsbtnSuppliesSetStatusOnHold.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.ImageAndText
        Me.tsbtnSuppliesSetStatusOnHold.Image = My.Resources.Resources.asterisk_orange
        Me.tsbtnSuppliesSetStatusOnHold.Name = "tsbtnSuppliesSetStatusOnHold"
        Me.tsbtnSuppliesSetStatusOnHold.Text = "OnHold setzen/aufheben"
        '
        'tsbtnChangebestellt
        '
        Me.tsbtnChangebestellt.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.ImageAndText
        Me.tsbtnChangebestellt.Image = My.Resources.Resources.CheckIn_13188
        Me.tsbtnChangebestellt.Name = "tsbtnChangebestellt"
        Me.tsbtnChangebestellt.Text = "Auf bestellt setzen"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.MeldedatumDataGridViewTextBoxColumn, Me.StatusDataGridViewTextBoxColumn, Me.MarkerDataGridViewTextBoxColumn, Me.ErfasstWannDataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.ViewSUPPLY_STATUS_VERFOLGUNGBindingSource
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        '
        'MeldedatumDataGridViewTextBoxColumn
        '
        Me.MeldedatumDataGridViewTextBoxColumn.DataPropertyName = "MELDEDATUM"
        Me.MeldedatumDataGridViewTextBoxColumn.HeaderText = "MELDEDATUM"
        Me.MeldedatumDataGridViewTextBoxColumn.Name = "MeldedatumDataGridViewTextBoxColumn"
        Me.MeldedatumDataGridViewTextBoxColumn.ReadOnly = True
        '
        'StatusDataGridViewTextBoxColumn
        '
        Me.StatusDataGridViewTextBoxColumn.DataPropertyName = "STATUS"
        Me.StatusDataGridViewTextBoxColumn.HeaderText = "STATUS"
        Me.StatusDataGridViewTextBoxColumn.Name = "StatusDataGridViewTextBoxColumn"
        Me.StatusDataGridViewTextBoxColumn.ReadOnly = True
        '
        'MarkerDataGridViewTextBoxColumn
        '
        Me.MarkerDataGridViewTextBoxColumn.DataPropertyName = "MARKER"
        Me.MarkerDataGridViewTextBoxColumn.HeaderText = "MARKER"
        Me.MarkerDataGridViewTextBoxColumn.Name = "MarkerDataGridViewTextBoxColumn"
        Me.MarkerDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ErfasstWannDataGridViewTextBoxColumn
        '
        Me.ErfasstWannDataGridViewTextBoxColumn.DataPropertyName = "ERFASSTWANN"
        Me.ErfasstWannDataGridViewTextBoxColumn.HeaderText = "ERFASSTWANN"
        Me.ErfasstWannDataGridViewTextBoxColumn.Name = "ErfasstWannDataGridViewTextBoxColumn"
        Me.ErfasstWannDataGridViewTextBoxColumn.ReadOnly = True
        '
        'BindingNavigator2
        '
        Me.BindingNavigator2.AddNewItem = Nothing
        Me.BindingNavigator2.BindingSource = Me.ViewSUPPLY_STATUS_VERFOLGUNGBindingSource
        Me.BindingNavigator2.CountItem = Me.BindingNavigatorCountItem9
        Me.BindingNavigator2.DeleteItem = Nothing
        Me.BindingNavigator2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem9, Me.BindingNavigatorMovePreviousItem9, Me.BindingNavigatorSeparator27, Me.BindingNavigatorPositionItem9, Me.BindingNavigatorCountItem9, Me.BindingNavigatorSeparator28, Me.BindingNavigatorMoveNextItem9, Me.BindingNavigatorMoveLastItem9, Me.BindingNavigatorSeparator29})
        Me.BindingNavigator2.MoveFirstItem = Me.BindingNavigatorMoveFirstItem9
        Me.BindingNavigator2.MoveLastItem = Me.BindingNavigatorMoveLastItem9
        Me.BindingNavigator2.MoveNextItem = Me.BindingNavigatorMoveNextItem9
        Me.BindingNavigator2.MovePreviousItem = Me.BindingNavigatorMovePreviousItem9
        Me.BindingNavigator2.Name = "BindingNavigator2"
        Me.BindingNavigator2.PositionItem = Me.BindingNavigatorPositionItem9
        Me.BindingNavigator2.Text = "BindingNavigator2"
        '
        'BindingNavigatorCountItem9
        '
        Me.BindingNavigatorCountItem9.Name = "BindingNavigatorCountItem9"
        Me.BindingNavigatorCountItem9.Text = "von {0}"
        Me.BindingNavigatorCountItem9.ToolTipText = "Die Gesamtanzahl der Elemente."
        '
        'BindingNavigatorMoveFirstItem9
        '
        Me.BindingNavigatorMoveFirstItem9.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem9.Image = My.Resources.Resources.arrow_back_16xLG
        Me.BindingNavigatorMoveFirstItem9.Name = "BindingNavigatorMoveFirstItem9"
        Me.BindingNavigatorMoveFirstItem9.Text = "Erste verschieben"
        '
        'BindingNavigatorMovePreviousItem9
        '
        Me.BindingNavigatorMovePreviousItem9.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem9.Image = My.Resources.Resources.arrow_back_16xLG
        Me.BindingNavigatorMovePreviousItem9.Name = "BindingNavigatorMovePreviousItem9"
        Me.BindingNavigatorMovePreviousItem9.Text = "Vorherige verschieben"
        '
        'BindingNavigatorSeparator27
        '
        Me.BindingNavigatorSeparator27.Name = "BindingNavigatorSeparator27"
        '
        'BindingNavigatorPositionItem9
        '
        Me.BindingNavigatorPositionItem9.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem9.AutoSize = False
        Me.BindingNavigatorPositionItem9.Name = "BindingNavigatorPositionItem9"
        Me.BindingNavigatorPositionItem9.Size = New System.Drawing.Size(50, 23)
        Me.BindingNavigatorPositionItem9.Text = "0"
        Me.BindingNavigatorPositionItem9.ToolTipText = "Aktuelle Position"
        '
        'BindingNavigatorSeparator28
        '
        Me.BindingNavigatorSeparator28.Name = "BindingNavigatorSeparator28"
        '
        'BindingNavigatorMoveNextItem9
        '
        Me.BindingNavigatorMoveNextItem9.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem9.Image = My.Resources.Resources.arrow_Forward_16xLG
        Me.BindingNavigatorMoveNextItem9.Name = "BindingNavigatorMoveNextItem9"
        Me.BindingNavigatorMoveNextItem9.Text = "Nächste verschieben"
        '
        'BindingNavigatorMoveLastItem9
        '
        Me.BindingNavigatorMoveLastItem9.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem9.Image = My.Resources.Resources.arrow_Forward_16xMD
        Me.BindingNavigatorMoveLastItem9.Name = "BindingNavigatorMoveLastItem9"
        Me.BindingNavigatorMoveLastItem9.Text = "Letzte verschieben"
        '
        'BindingNavigatorSeparator29
        '
        Me.BindingNavigatorSeparator29.Name = "BindingNavigatorSeparator29"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.GridControlVWSupplies)
        Me.TabPage2.Controls.Add(Me.Panel1)
        Me.TabPage2.Controls.Add(Me.VWSUPPLIESBindingNavigator)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Text = "Supplies"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'GridControlVWSupplies
        '
        Me.GridControlVWSupplies.DataSource = Me.VWSUPPLIESBindingSource
        Me.GridControlVWSupplies.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControlVWSupplies.MainView = Me.GridViewVWSupplies
        Me.GridControlVWSupplies.Name = "GridControlVWSupplies"
        Me.GridControlVWSupplies.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewVWSupplies})
        '
        'GridViewVWSupplies
        '
        Me.GridViewVWSupplies.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colSUPPLY_ID1, Me.colMARKT4, Me.colDEVICE, Me.colSUPPLY_BEZ, Me.colLEVEL, Me.colSCHWELLENWERT, Me.colPARTNUMBER, Me.colSERIENNR2, Me.colSTATUS, Me.colERFASSTWANN1, Me.colGEAENDERTWER1, Me.colGEAENDERTWANN1, Me.colGERAET_ID, Me.colSTATUS_WANN, Me.colGERAET2, Me.colGERAET_IP, Me.colGERAET_SERIENNR, Me.colGERAET_PAGECOUNT, Me.colGERAET_PPM, Me.colBESTELLUNG1, Me.colSTATUS_WER})
        Me.GridViewVWSupplies.GridControl = Me.GridControlVWSupplies
        Me.GridViewVWSupplies.Name = "GridViewVWSupplies"
        Me.GridViewVWSupplies.OptionsView.ShowGroupPanel = False
        '
        'colSUPPLY_ID1
        '
        Me.colSUPPLY_ID1.FieldName = "SUPPLY_ID"
        Me.colSUPPLY_ID1.Name = "colSUPPLY_ID1"
        Me.colSUPPLY_ID1.Visible = True
        Me.colSUPPLY_ID1.VisibleIndex = 0
        '
        'colMARKT4
        '
        Me.colMARKT4.FieldName = "MARKT"
        Me.colMARKT4.Name = "colMARKT4"
        Me.colMARKT4.Visible = True
        Me.colMARKT4.VisibleIndex = 1
        '
        'colDEVICE
        '
        Me.colDEVICE.FieldName = "DEVICE"
        Me.colDEVICE.Name = "colDEVICE"
        Me.colDEVICE.Visible = True
        Me.colDEVICE.VisibleIndex = 2
        '
        'colSUPPLY_BEZ
        '
        Me.colSUPPLY_BEZ.FieldName = "SUPPLY_BEZ"
        Me.colSUPPLY_BEZ.Name = "colSUPPLY_BEZ"
        Me.colSUPPLY_BEZ.Visible = True
        Me.colSUPPLY_BEZ.VisibleIndex = 3
        '
        'colLEVEL
        '
        Me.colLEVEL.FieldName = "LEVEL"
        Me.colLEVEL.Name = "colLEVEL"
        Me.colLEVEL.Visible = True
        Me.colLEVEL.VisibleIndex = 4
        '
        'colSCHWELLENWERT
        '
        Me.colSCHWELLENWERT.FieldName = "SCHWELLENWERT"
        Me.colSCHWELLENWERT.Name = "colSCHWELLENWERT"
        Me.colSCHWELLENWERT.Visible = True
        Me.colSCHWELLENWERT.VisibleIndex = 5
        '
        'colPARTNUMBER
        '
        Me.colPARTNUMBER.FieldName = "PARTNUMBER"
        Me.colPARTNUMBER.Name = "colPARTNUMBER"
        Me.colPARTNUMBER.Visible = True
        Me.colPARTNUMBER.VisibleIndex = 6
        '
        'colSERIENNR2
        '
        Me.colSERIENNR2.FieldName = "SERIENNR"
        Me.colSERIENNR2.Name = "colSERIENNR2"
        Me.colSERIENNR2.Visible = True
        Me.colSERIENNR2.VisibleIndex = 7
        '
        'colSTATUS
        '
        Me.colSTATUS.FieldName = "STATUS"
        Me.colSTATUS.Name = "colSTATUS"
        Me.colSTATUS.Visible = True
        Me.colSTATUS.VisibleIndex = 8
        '
        'colERFASSTWANN1
        '
        Me.colERFASSTWANN1.FieldName = "ERFASSTWANN"
        Me.colERFASSTWANN1.Name = "colERFASSTWANN1"
        Me.colERFASSTWANN1.Visible = True
        Me.colERFASSTWANN1.VisibleIndex = 9
        '
        'colGEAENDERTWER1
        '
        Me.colGEAENDERTWER1.FieldName = "GEAENDERTWER"
        Me.colGEAENDERTWER1.Name = "colGEAENDERTWER1"
        Me.colGEAENDERTWER1.Visible = True
        Me.colGEAENDERTWER1.VisibleIndex = 10
        '
        'colGEAENDERTWANN1
        '
        Me.colGEAENDERTWANN1.FieldName = "GEAENDERTWANN"
        Me.colGEAENDERTWANN1.Name = "colGEAENDERTWANN1"
        Me.colGEAENDERTWANN1.Visible = True
        Me.colGEAENDERTWANN1.VisibleIndex = 11
        '
        'colGERAET_ID
        '
        Me.colGERAET_ID.FieldName = "GERAET_ID"
        Me.colGERAET_ID.Name = "colGERAET_ID"
        Me.colGERAET_ID.Visible = True
        Me.colGERAET_ID.VisibleIndex = 12
        '
        'colSTATUS_WANN
        '
        Me.colSTATUS_WANN.FieldName = "STATUS_WANN"
        Me.colSTATUS_WANN.Name = "colSTATUS_WANN"
        Me.colSTATUS_WANN.Visible = True
        Me.colSTATUS_WANN.VisibleIndex = 13
        '
        'colGERAET2
        '
        Me.colGERAET2.FieldName = "GERAET"
        Me.colGERAET2.Name = "colGERAET2"
        Me.colGERAET2.Visible = True
        Me.colGERAET2.VisibleIndex = 14
        '
        'colGERAET_IP
        '
        Me.colGERAET_IP.FieldName = "GERAET_IP"
        Me.colGERAET_IP.Name = "colGERAET_IP"
        Me.colGERAET_IP.Visible = True
        Me.colGERAET_IP.VisibleIndex = 15
        '
        'colGERAET_SERIENNR
        '
        Me.colGERAET_SERIENNR.FieldName = "GERAET_SERIENNR"
        Me.colGERAET_SERIENNR.Name = "colGERAET_SERIENNR"
        Me.colGERAET_SERIENNR.Visible = True
        Me.colGERAET_SERIENNR.VisibleIndex = 16
        '
        'colGERAET_PAGECOUNT
        '
        Me.colGERAET_PAGECOUNT.FieldName = "GERAET_PAGECOUNT"
        Me.colGERAET_PAGECOUNT.Name = "colGERAET_PAGECOUNT"
        Me.colGERAET_PAGECOUNT.Visible = True
        Me.colGERAET_PAGECOUNT.VisibleIndex = 17
        '
        'colGERAET_PPM
        '
        Me.colGERAET_PPM.FieldName = "GERAET_PPM"
        Me.colGERAET_PPM.Name = "colGERAET_PPM"
        Me.colGERAET_PPM.Visible = True
        Me.colGERAET_PPM.VisibleIndex = 18
        '
        'colBESTELLUNG1
        '
        Me.colBESTELLUNG1.FieldName = "BESTELLUNG"
        Me.colBESTELLUNG1.Name = "colBESTELLUNG1"
        Me.colBESTELLUNG1.Visible = True
        Me.colBESTELLUNG1.VisibleIndex = 19
        '
        'colSTATUS_WER
        '
        Me.colSTATUS_WER.FieldName = "STATUS_WER"
        Me.colSTATUS_WER.Name = "colSTATUS_WER"
        Me.colSTATUS_WER.Visible = True
        Me.colSTATUS_WER.VisibleIndex = 20
        '
        'Panel1
        '
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(220, 500)
        Me.Panel1.Controls.Add(Me.grbStati)
        '
        'grbStati
        '
        Me.grbStati.Controls.Add(Me.TBWH_STATUSFILTERDataGridView)
        Me.grbStati.Controls.Add(Me.chbFilterStatus)
        Me.grbStati.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grbStati.Name = "grbStati"
        Me.grbStati.TabStop = False
        Me.grbStati.Text = "Status"
        '
        'TBWH_STATUSFILTERDataGridView
        '
        Me.TBWH_STATUSFILTERDataGridView.AllowUserToAddRows = False
        Me.TBWH_STATUSFILTERDataGridView.AllowUserToDeleteRows = False
        Me.TBWH_STATUSFILTERDataGridView.AutoGenerateColumns = False
        Me.TBWH_STATUSFILTERDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TBWH_STATUSFILTERDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn3})
        Me.TBWH_STATUSFILTERDataGridView.DataSource = Me.TBWH_STATUSFILTERBindingSource
        Me.TBWH_STATUSFILTERDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TBWH_STATUSFILTERDataGridView.Name = "TBWH_STATUSFILTERDataGridView"
        Me.TBWH_STATUSFILTERDataGridView.ReadOnly = True
        Me.TBWH_STATUSFILTERDataGridView.Visible = False
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "BEZEICHNUNG"
        Me.DataGridViewTextBoxColumn3.HeaderText = "BEZEICHNUNG"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'chbFilterStatus
        '
        Me.chbFilterStatus.AutoSize = True
        Me.chbFilterStatus.Dock = System.Windows.Forms.DockStyle.Top
        Me.chbFilterStatus.Name = "chbFilterStatus"
        Me.chbFilterStatus.Text = "Nach Status filtern"
        '
        'VWSUPPLIESBindingNavigator
        '
        Me.VWSUPPLIESBindingNavigator.AddNewItem = Nothing
        Me.VWSUPPLIESBindingNavigator.BindingSource = Me.VWSUPPLIESBindingSource
        Me.VWSUPPLIESBindingNavigator.CountItem = Me.BindingNavigatorCountItem1
        Me.VWSUPPLIESBindingNavigator.DeleteItem = Nothing
        Me.VWSUPPLIESBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem1, Me.BindingNavigatorMovePreviousItem1, Me.BindingNavigatorSeparator3, Me.BindingNavigatorPositionItem1, Me.BindingNavigatorCountItem1, Me.BindingNavigatorSeparator4, Me.BindingNavigatorMoveNextItem1, Me.BindingNavigatorMoveLastItem1, Me.BindingNavigatorSeparator5, Me.tsbSupplies_Refresh, Me.tsbExcel_Supplies, Me.ToolStripSeparator9, Me.tsbImport2})
        Me.VWSUPPLIESBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem1
        Me.VWSUPPLIESBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem1
        Me.VWSUPPLIESBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem1
        Me.VWSUPPLIESBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem1
        Me.VWSUPPLIESBindingNavigator.Name = "VWSUPPLIESBindingNavigator"
        Me.VWSUPPLIESBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem1
        Me.VWSUPPLIESBindingNavigator.Text = "VWSUPPLIESBindingNavigator"
        '
        'BindingNavigatorCountItem1
        '
        Me.BindingNavigatorCountItem1.Name = "BindingNavigatorCountItem1"
        Me.BindingNavigatorCountItem1.Text = "von {0}"
        Me.BindingNavigatorCountItem1.ToolTipText = "Die Gesamtanzahl der Elemente."
        '
        'BindingNavigatorMoveFirstItem1
        '
        Me.BindingNavigatorMoveFirstItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem1.Image = My.Resources.Resources.arrow_back_16xLG
        Me.BindingNavigatorMoveFirstItem1.Name = "BindingNavigatorMoveFirstItem1"
        Me.BindingNavigatorMoveFirstItem1.Text = "Erste verschieben"
        '
        'BindingNavigatorMovePreviousItem1
        '
        Me.BindingNavigatorMovePreviousItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem1.Image = My.Resources.Resources.arrow_back_16xLG
        Me.BindingNavigatorMovePreviousItem1.Name = "BindingNavigatorMovePreviousItem1"
        Me.BindingNavigatorMovePreviousItem1.Text = "Vorherige verschieben"
        '
        'BindingNavigatorSeparator3
        '
        Me.BindingNavigatorSeparator3.Name = "BindingNavigatorSeparator3"
        '
        'BindingNavigatorPositionItem1
        '
        Me.BindingNavigatorPositionItem1.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem1.AutoSize = False
        Me.BindingNavigatorPositionItem1.Name = "BindingNavigatorPositionItem1"
        Me.BindingNavigatorPositionItem1.Size = New System.Drawing.Size(50, 23)
        Me.BindingNavigatorPositionItem1.Text = "0"
        Me.BindingNavigatorPositionItem1.ToolTipText = "Aktuelle Position"
        '
        'BindingNavigatorSeparator4
        '
        Me.BindingNavigatorSeparator4.Name = "BindingNavigatorSeparator4"
        '
        'BindingNavigatorMoveNextItem1
        '
        Me.BindingNavigatorMoveNextItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem1.Image = My.Resources.Resources.arrow_Forward_16xLG
        Me.BindingNavigatorMoveNextItem1.Name = "BindingNavigatorMoveNextItem1"
        Me.BindingNavigatorMoveNextItem1.Text = "Nächste verschieben"
        '
        'BindingNavigatorMoveLastItem1
        '
        Me.BindingNavigatorMoveLastItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem1.Image = My.Resources.Resources.arrow_Forward_16xMD
        Me.BindingNavigatorMoveLastItem1.Name = "BindingNavigatorMoveLastItem1"
        Me.BindingNavigatorMoveLastItem1.Text = "Letzte verschieben"
        '
        'BindingNavigatorSeparator5
        '
        Me.BindingNavigatorSeparator5.Name = "BindingNavigatorSeparator5"
        '
        'tsbSupplies_Refresh
        '
        Me.tsbSupplies_Refresh.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.ImageAndText
        Me.tsbSupplies_Refresh.Image = My.Resources.Resources.refresh_16xLG
        Me.tsbSupplies_Refresh.Name = "tsbSupplies_Refresh"
        Me.tsbSupplies_Refresh.Text = "Aktualisieren"
        '
        'tsbExcel_Supplies
        '
        Me.tsbExcel_Supplies.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.ImageAndText
        Me.tsbExcel_Supplies.Image = My.Resources.Resources.Excel_25ixel
        Me.tsbExcel_Supplies.Name = "tsbExcel_Supplies"
        Me.tsbExcel_Supplies.Text = "Excel"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        '
        'tsbImport2
        '
        Me.tsbImport2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.ImageAndText
        Me.tsbImport2.Image = My.Resources.Resources.database_lightning
        Me.tsbImport2.Name = "tsbImport2"
        Me.tsbImport2.Text = "XML-Import"
        '
        'tpGeraet_Order
        '
        Me.tpGeraet_Order.Controls.Add(Me.TCGeraeteOrder)
        Me.tpGeraet_Order.Name = "tpGeraet_Order"
        Me.tpGeraet_Order.Padding = New System.Windows.Forms.Padding(3)
        Me.tpGeraet_Order.Text = "Bestellungen"
        Me.tpGeraet_Order.UseVisualStyleBackColor = True
        '
        'TCGeraeteOrder
        '
        Me.TCGeraeteOrder.Controls.Add(Me.tpOrderGeraete)
        Me.TCGeraeteOrder.Controls.Add(Me.tpGeraeteOrderReport)
        Me.TCGeraeteOrder.Controls.Add(Me.TabPageBestGesendet)
        Me.TCGeraeteOrder.Controls.Add(Me.tpBestellungen)
        Me.TCGeraeteOrder.Controls.Add(Me.TabPageBestell_Import)
        Me.TCGeraeteOrder.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TCGeraeteOrder.Name = "TCGeraeteOrder"
        Me.TCGeraeteOrder.SelectedIndex = 0
        '
        'tpOrderGeraete
        '
        Me.tpOrderGeraete.Controls.Add(Me.SPCOrder)
        Me.tpOrderGeraete.Controls.Add(Me.VWGERAET_ORDERBindingNavigator)
        Me.tpOrderGeraete.Name = "tpOrderGeraete"
        Me.tpOrderGeraete.Padding = New System.Windows.Forms.Padding(3)
        Me.tpOrderGeraete.Text = "Zu bestellen"
        Me.tpOrderGeraete.UseVisualStyleBackColor = True
        '
        'SPCOrder
        '
        Me.SPCOrder.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SPCOrder.Name = "SPCOrder"
        Me.SPCOrder.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.SPCOrder.Panel1.Controls.Add(Me.GridControlSupplies2Order)
        Me.SPCOrder.Panel2.Controls.Add(Me.DataGridView3)
        Me.SPCOrder.Panel2.Controls.Add(Me.BindingNavigator3)
        Me.SPCOrder.Panel2Collapsed = True
        '
        'GridControlSupplies2Order
        '
        Me.GridControlSupplies2Order.DataSource = Me.VWSUPPLIES_2_ORDERBindingSource
        Me.GridControlSupplies2Order.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControlSupplies2Order.MainView = Me.GridViewSupplies2Order
        Me.GridControlSupplies2Order.Name = "GridControlSupplies2Order"
        Me.GridControlSupplies2Order.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewSupplies2Order})
        Me.GridControlSupplies2Order.ContextMenuStrip = Me.cmsBestellungen
        '
        'GridViewSupplies2Order
        '
        Me.GridViewSupplies2Order.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colGUI_SELECTED, Me.colSUPPLY_ID2, Me.colGERAET_ID1, Me.colDEVICE1, Me.colDEVICE_SERIAL, Me.colMARKT5, Me.colPAGE_COUNT2, Me.colPPM2, Me.colSUPPLY_BEZEICHNUNG2, Me.colLEVEL1, Me.colSCHWELLENWERT2, Me.colPARTNUMBER2, Me.colSERIENNR3, Me.colSTATUS1, Me.colSTATUS_WANN1, Me.colSTATUS_WER1, Me.colMENGE2, Me.colMANUELL2, Me.colFW, Me.colGUID})
        Me.GridViewSupplies2Order.GridControl = Me.GridControlSupplies2Order
        Me.GridViewSupplies2Order.Name = "GridViewSupplies2Order"
        Me.GridViewSupplies2Order.OptionsView.ShowGroupPanel = False
        '
        'colGUI_SELECTED
        '
        Me.colGUI_SELECTED.FieldName = "GUI_SELECTED"
        Me.colGUI_SELECTED.Name = "colGUI_SELECTED"
        Me.colGUI_SELECTED.Visible = True
        Me.colGUI_SELECTED.VisibleIndex = 0
        '
        'colSUPPLY_ID2
        '
        Me.colSUPPLY_ID2.FieldName = "SUPPLY_ID"
        Me.colSUPPLY_ID2.Name = "colSUPPLY_ID2"
        Me.colSUPPLY_ID2.Visible = True
        Me.colSUPPLY_ID2.VisibleIndex = 1
        '
        'colGERAET_ID1
        '
        Me.colGERAET_ID1.FieldName = "GERAET_ID"
        Me.colGERAET_ID1.Name = "colGERAET_ID1"
        Me.colGERAET_ID1.Visible = True
        Me.colGERAET_ID1.VisibleIndex = 2
        '
        'colDEVICE1
        '
        Me.colDEVICE1.FieldName = "DEVICE"
        Me.colDEVICE1.Name = "colDEVICE1"
        Me.colDEVICE1.Visible = True
        Me.colDEVICE1.VisibleIndex = 3
        '
        'colDEVICE_SERIAL
        '
        Me.colDEVICE_SERIAL.FieldName = "DEVICE_SERIAL"
        Me.colDEVICE_SERIAL.Name = "colDEVICE_SERIAL"
        Me.colDEVICE_SERIAL.Visible = True
        Me.colDEVICE_SERIAL.VisibleIndex = 4
        '
        'colMARKT5
        '
        Me.colMARKT5.FieldName = "MARKT"
        Me.colMARKT5.Name = "colMARKT5"
        Me.colMARKT5.Visible = True
        Me.colMARKT5.VisibleIndex = 5
        '
        'colPAGE_COUNT2
        '
        Me.colPAGE_COUNT2.FieldName = "PAGE_COUNT"
        Me.colPAGE_COUNT2.Name = "colPAGE_COUNT2"
        Me.colPAGE_COUNT2.Visible = True
        Me.colPAGE_COUNT2.VisibleIndex = 6
        '
        'colPPM2
        '
        Me.colPPM2.FieldName = "PPM"
        Me.colPPM2.Name = "colPPM2"
        Me.colPPM2.Visible = True
        Me.colPPM2.VisibleIndex = 7
        '
        'colSUPPLY_BEZEICHNUNG2
        '
        Me.colSUPPLY_BEZEICHNUNG2.FieldName = "SUPPLY_BEZEICHNUNG"
        Me.colSUPPLY_BEZEICHNUNG2.Name = "colSUPPLY_BEZEICHNUNG2"
        Me.colSUPPLY_BEZEICHNUNG2.Visible = True
        Me.colSUPPLY_BEZEICHNUNG2.VisibleIndex = 8
        '
        'colLEVEL1
        '
        Me.colLEVEL1.FieldName = "LEVEL"
        Me.colLEVEL1.Name = "colLEVEL1"
        Me.colLEVEL1.Visible = True
        Me.colLEVEL1.VisibleIndex = 9
        '
        'colSCHWELLENWERT2
        '
        Me.colSCHWELLENWERT2.FieldName = "SCHWELLENWERT"
        Me.colSCHWELLENWERT2.Name = "colSCHWELLENWERT2"
        Me.colSCHWELLENWERT2.Visible = True
        Me.colSCHWELLENWERT2.VisibleIndex = 10
        '
        'colPARTNUMBER2
        '
        Me.colPARTNUMBER2.FieldName = "PARTNUMBER"
        Me.colPARTNUMBER2.Name = "colPARTNUMBER2"
        Me.colPARTNUMBER2.Visible = True
        Me.colPARTNUMBER2.VisibleIndex = 11
        '
        'colSERIENNR3
        '
        Me.colSERIENNR3.FieldName = "SERIENNR"
        Me.colSERIENNR3.Name = "colSERIENNR3"
        Me.colSERIENNR3.Visible = True
        Me.colSERIENNR3.VisibleIndex = 12
        '
        'colSTATUS1
        '
        Me.colSTATUS1.FieldName = "STATUS"
        Me.colSTATUS1.Name = "colSTATUS1"
        Me.colSTATUS1.Visible = True
        Me.colSTATUS1.VisibleIndex = 13
        '
        'colSTATUS_WANN1
        '
        Me.colSTATUS_WANN1.FieldName = "STATUS_WANN"
        Me.colSTATUS_WANN1.Name = "colSTATUS_WANN1"
        Me.colSTATUS_WANN1.Visible = True
        Me.colSTATUS_WANN1.VisibleIndex = 14
        '
        'colSTATUS_WER1
        '
        Me.colSTATUS_WER1.FieldName = "STATUS_WER"
        Me.colSTATUS_WER1.Name = "colSTATUS_WER1"
        Me.colSTATUS_WER1.Visible = True
        Me.colSTATUS_WER1.VisibleIndex = 15
        '
        'colMENGE2
        '
        Me.colMENGE2.FieldName = "MENGE"
        Me.colMENGE2.Name = "colMENGE2"
        Me.colMENGE2.Visible = True
        Me.colMENGE2.VisibleIndex = 16
        '
        'colMANUELL2
        '
        Me.colMANUELL2.FieldName = "MANUELL"
        Me.colMANUELL2.Name = "colMANUELL2"
        Me.colMANUELL2.Visible = True
        Me.colMANUELL2.VisibleIndex = 17
        '
        'colFW
        '
        Me.colFW.FieldName = "FW"
        Me.colFW.Name = "colFW"
        Me.colFW.Visible = True
        Me.colFW.VisibleIndex = 18
        '
        'colGUID
        '
        Me.colGUID.FieldName = "GUID"
        Me.colGUID.Name = "colGUID"
        Me.colGUID.Visible = True
        Me.colGUID.VisibleIndex = 19
        '
        'cmsBestellungen
        '
        Me.cmsBestellungen.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AlleMarkierenToolStripMenuItem, Me.MarkierungAufhebenToolStripMenuItem})
        Me.cmsBestellungen.Name = "cmsBestellungen"
        '
        'AlleMarkierenToolStripMenuItem
        '
        Me.AlleMarkierenToolStripMenuItem.Name = "AlleMarkierenToolStripMenuItem"
        Me.AlleMarkierenToolStripMenuItem.Text = "Alle markieren"
        '
        'MarkierungAufhebenToolStripMenuItem
        '
        Me.MarkierungAufhebenToolStripMenuItem.Name = "MarkierungAufhebenToolStripMenuItem"
        Me.MarkierungAufhebenToolStripMenuItem.Text = "Markierung aufheben"
        '
        'DataGridView3
        '
        Me.DataGridView3.AllowUserToAddRows = False
        Me.DataGridView3.AllowUserToDeleteRows = False
        Me.DataGridView3.AutoGenerateColumns = False
        Me.DataGridView3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView3.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.MELDEDATUMDataGridViewTextBoxColumn1, Me.SUPPLYLEVELDataGridViewTextBoxColumn, Me.STATUSDataGridViewTextBoxColumn1, Me.ERFASSTWANNDataGridViewTextBoxColumn1})
        Me.DataGridView3.DataSource = Me.VWSUPPLY_VERFOLGUNGBindingSource
        Me.DataGridView3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView3.Name = "DataGridView3"
        Me.DataGridView3.ReadOnly = True
        '
        'MELDEDATUMDataGridViewTextBoxColumn1
        '
        Me.MELDEDATUMDataGridViewTextBoxColumn1.DataPropertyName = "MELDEDATUM"
        Me.MELDEDATUMDataGridViewTextBoxColumn1.HeaderText = "MELDEDATUM"
        Me.MELDEDATUMDataGridViewTextBoxColumn1.Name = "MELDEDATUMDataGridViewTextBoxColumn1"
        Me.MELDEDATUMDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'SUPPLYLEVELDataGridViewTextBoxColumn
        '
        Me.SUPPLYLEVELDataGridViewTextBoxColumn.DataPropertyName = "SUPPLY_LEVEL"
        Me.SUPPLYLEVELDataGridViewTextBoxColumn.HeaderText = "SUPPLY_LEVEL"
        Me.SUPPLYLEVELDataGridViewTextBoxColumn.Name = "SUPPLYLEVELDataGridViewTextBoxColumn"
        Me.SUPPLYLEVELDataGridViewTextBoxColumn.ReadOnly = True
        '
        'STATUSDataGridViewTextBoxColumn1
        '
        Me.STATUSDataGridViewTextBoxColumn1.DataPropertyName = "STATUS"
        Me.STATUSDataGridViewTextBoxColumn1.HeaderText = "STATUS"
        Me.STATUSDataGridViewTextBoxColumn1.Name = "STATUSDataGridViewTextBoxColumn1"
        Me.STATUSDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'ERFASSTWANNDataGridViewTextBoxColumn1
        '
        Me.ERFASSTWANNDataGridViewTextBoxColumn1.DataPropertyName = "ERFASSTWANN"
        Me.ERFASSTWANNDataGridViewTextBoxColumn1.HeaderText = "ERFASSTWANN"
        Me.ERFASSTWANNDataGridViewTextBoxColumn1.Name = "ERFASSTWANNDataGridViewTextBoxColumn1"
        Me.ERFASSTWANNDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'BindingNavigator3
        '
        Me.BindingNavigator3.AddNewItem = Nothing
        Me.BindingNavigator3.BindingSource = Me.VWSUPPLY_VERFOLGUNGBindingSource
        Me.BindingNavigator3.CountItem = Me.BindingNavigatorCountItem10
        Me.BindingNavigator3.DeleteItem = Nothing
        Me.BindingNavigator3.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem10, Me.BindingNavigatorMovePreviousItem10, Me.BindingNavigatorSeparator30, Me.BindingNavigatorPositionItem10, Me.BindingNavigatorCountItem10, Me.BindingNavigatorSeparator31, Me.BindingNavigatorMoveNextItem10, Me.BindingNavigatorMoveLastItem10, Me.BindingNavigatorSeparator32})
        Me.BindingNavigator3.MoveFirstItem = Me.BindingNavigatorMoveFirstItem10
        Me.BindingNavigator3.MoveLastItem = Me.BindingNavigatorMoveLastItem10
        Me.BindingNavigator3.MoveNextItem = Me.BindingNavigatorMoveNextItem10
        Me.BindingNavigator3.MovePreviousItem = Me.BindingNavigatorMovePreviousItem10
        Me.BindingNavigator3.Name = "BindingNavigator3"
        Me.BindingNavigator3.PositionItem = Me.BindingNavigatorPositionItem10
        Me.BindingNavigator3.Text = "BindingNavigator3"
        '
        'BindingNavigatorCountItem10
        '
        Me.BindingNavigatorCountItem10.Name = "BindingNavigatorCountItem10"
        Me.BindingNavigatorCountItem10.Text = "von {0}"
        Me.BindingNavigatorCountItem10.ToolTipText = "Die Gesamtanzahl der Elemente."
        '
        'BindingNavigatorMoveFirstItem10
        '
        Me.BindingNavigatorMoveFirstItem10.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem10.Image = My.Resources.Resources.arrow_back_16xLG
        Me.BindingNavigatorMoveFirstItem10.Name = "BindingNavigatorMoveFirstItem10"
        Me.BindingNavigatorMoveFirstItem10.Text = "Erste verschieben"
        '
        'BindingNavigatorMovePreviousItem10
        '
        Me.BindingNavigatorMovePreviousItem10.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem10.Image = My.Resources.Resources.arrow_back_16xLG
        Me.BindingNavigatorMovePreviousItem10.Name = "BindingNavigatorMovePreviousItem10"
        Me.BindingNavigatorMovePreviousItem10.Text = "Vorherige verschieben"
        '
        'BindingNavigatorSeparator30
        '
        Me.BindingNavigatorSeparator30.Name = "BindingNavigatorSeparator30"
        '
        'BindingNavigatorPositionItem10
        '
        Me.BindingNavigatorPositionItem10.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem10.AutoSize = False
        Me.BindingNavigatorPositionItem10.Name = "BindingNavigatorPositionItem10"
        Me.BindingNavigatorPositionItem10.Size = New System.Drawing.Size(50, 23)
        Me.BindingNavigatorPositionItem10.Text = "0"
        Me.BindingNavigatorPositionItem10.ToolTipText = "Aktuelle Position"
        '
        'BindingNavigatorSeparator31
        '
        Me.BindingNavigatorSeparator31.Name = "BindingNavigatorSeparator31"
        '
        'BindingNavigatorMoveNextItem10
        '
        Me.BindingNavigatorMoveNextItem10.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem10.Image = My.Resources.Resources.arrow_Forward_16xLG
        Me.BindingNavigatorMoveNextItem10.Name = "BindingNavigatorMoveNextItem10"
        Me.BindingNavigatorMoveNextItem10.Text = "Nächste verschieben"
        '
        'BindingNavigatorMoveLastItem10
        '
        Me.BindingNavigatorMoveLastItem10.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem10.Image = My.Resources.Resources.arrow_Forward_16xMD
        Me.BindingNavigatorMoveLastItem10.Name = "BindingNavigatorMoveLastItem10"
        Me.BindingNavigatorMoveLastItem10.Text = "Letzte verschieben"
        '
        'BindingNavigatorSeparator32
        '
        Me.BindingNavigatorSeparator32.Name = "BindingNavigatorSeparator32"
        '
        'VWGERAET_ORDERBindingNavigator
        '
        Me.VWGERAET_ORDERBindingNavigator.AddNewItem = Nothing
        Me.VWGERAET_ORDERBindingNavigator.BindingSource = Me.VWSUPPLIES_2_ORDERBindingSource
        Me.VWGERAET_ORDERBindingNavigator.CountItem = Me.ToolStripLabel1
        Me.VWGERAET_ORDERBindingNavigator.DeleteItem = Nothing
        Me.VWGERAET_ORDERBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton2, Me.ToolStripButton3, Me.ToolStripSeparator1, Me.ToolStripTextBox1, Me.ToolStripLabel1, Me.ToolStripSeparator2, Me.ToolStripButton4, Me.ToolStripButton5, Me.ToolStripSeparator3, Me.tsbGeraeteOrderRefresh, Me.tsbSetBest_gesendet, Me.btnsetBestellt, Me.ToolStripButton38, Me.tsborders, Me.ToolStripDropDownButton2})
        Me.VWGERAET_ORDERBindingNavigator.MoveFirstItem = Me.ToolStripButton2
        Me.VWGERAET_ORDERBindingNavigator.MoveLastItem = Me.ToolStripButton5
        Me.VWGERAET_ORDERBindingNavigator.MoveNextItem = Me.ToolStripButton4
        Me.VWGERAET_ORDERBindingNavigator.MovePreviousItem = Me.ToolStripButton3
        Me.VWGERAET_ORDERBindingNavigator.Name = "VWGERAET_ORDERBindingNavigator"
        Me.VWGERAET_ORDERBindingNavigator.PositionItem = Me.ToolStripTextBox1
        Me.VWGERAET_ORDERBindingNavigator.Text = "VWGERAET_ORDERBindingNavigator"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Text = "von {0}"
        Me.ToolStripLabel1.ToolTipText = "Die Gesamtanzahl der Elemente."
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton2.Image = My.Resources.Resources.arrow_back_16xLG
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Text = "Erste verschieben"
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton3.Image = My.Resources.Resources.arrow_back_16xLG
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Text = "Vorherige verschieben"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        '
        'ToolStripTextBox1
        '
        Me.ToolStripTextBox1.AccessibleName = "Position"
        Me.ToolStripTextBox1.AutoSize = False
        Me.ToolStripTextBox1.Name = "ToolStripTextBox1"
        Me.ToolStripTextBox1.Size = New System.Drawing.Size(50, 23)
        Me.ToolStripTextBox1.Text = "0"
        Me.ToolStripTextBox1.ToolTipText = "Aktuelle Position"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton4.Image = My.Resources.Resources.arrow_Forward_16xLG
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.Text = "Nächste verschieben"
        '
        'ToolStripButton5
        '
        Me.ToolStripButton5.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton5.Image = My.Resources.Resources.arrow_Forward_16xMD
        Me.ToolStripButton5.Name = "ToolStripButton5"
        Me.ToolStripButton5.Text = "Letzte verschieben"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        '
        'tsbGeraeteOrderRefresh
        '
        Me.tsbGeraeteOrderRefresh.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.ImageAndText
        Me.tsbGeraeteOrderRefresh.Image = My.Resources.Resources.refresh_16xLG
        Me.tsbGeraeteOrderRefresh.Name = "tsbGeraeteOrderRefresh"
        Me.tsbGeraeteOrderRefresh.Text = "Aktualisieren"
        '
        'tsbSetBest_gesendet
        '
        Me.tsbSetBest_gesendet.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.ImageAndText
        Me.tsbSetBest_gesendet.Image = My.Resources.Resources.EMAIL
        Me.tsbSetBest_gesendet.Name = "tsbSetBest_gesendet"
        Me.tsbSetBest_gesendet.Text = "Bestellung gesendet"
        '
        'btnsetBestellt
        '
        Me.btnsetBestellt.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.ImageAndText
        Me.btnsetBestellt.Image = My.Resources.Resources.CheckIn_13188
        Me.btnsetBestellt.Name = "btnsetBestellt"
        Me.btnsetBestellt.Text = "Bestellt"
        '
        'ToolStripButton38
        '
        Me.ToolStripButton38.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.ImageAndText
        Me.ToolStripButton38.Image = My.Resources.Resources.link_add
        Me.ToolStripButton38.Name = "ToolStripButton38"
        Me.ToolStripButton38.Text = "Nachverfolgung"
        '
        'tsborders
        '
        Me.tsborders.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.ImageAndText
        Me.tsborders.Image = My.Resources.Resources.table_save
        Me.tsborders.Name = "tsborders"
        Me.tsborders.Text = "Manuelle Bestellungen"
        '
        'ToolStripDropDownButton2
        '
        Me.ToolStripDropDownButton2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GerätebestellungLöschenToolStripMenuItem, Me.SupplybestellungLöschenToolStripMenuItem})
        Me.ToolStripDropDownButton2.Image = My.Resources.Resources.table_delete
        Me.ToolStripDropDownButton2.Name = "ToolStripDropDownButton2"
        Me.ToolStripDropDownButton2.Text = "Löschen"
        '
        'GerätebestellungLöschenToolStripMenuItem
        '
        Me.GerätebestellungLöschenToolStripMenuItem.Name = "GerätebestellungLöschenToolStripMenuItem"
        Me.GerätebestellungLöschenToolStripMenuItem.Text = "Gerätebestellung löschen"
        '
        'SupplybestellungLöschenToolStripMenuItem
        '
        Me.SupplybestellungLöschenToolStripMenuItem.Name = "SupplybestellungLöschenToolStripMenuItem"
        Me.SupplybestellungLöschenToolStripMenuItem.Text = "Supplybestellung löschen"
        '
        'tpGeraeteOrderReport
        '
        Me.tpGeraeteOrderReport.Controls.Add(Me.rptViewerBestellungen)
        Me.tpGeraeteOrderReport.Name = "tpGeraeteOrderReport"
        Me.tpGeraeteOrderReport.Padding = New System.Windows.Forms.Padding(3)
        Me.tpGeraeteOrderReport.Text = "Bericht"
        Me.tpGeraeteOrderReport.UseVisualStyleBackColor = True
        '
        'rptViewerBestellungen
        '
        Me.rptViewerBestellungen.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "VWRPT_SUPPLIES_TOORDER"
        ReportDataSource1.Value = Me.VWRPT_SUPPLIES_TOORDERBindingSource
        Me.rptViewerBestellungen.LocalReport.DataSources.Add(ReportDataSource1)
        Me.rptViewerBestellungen.Name = "rptViewerBestellungen"
        '
        'TabPageBestGesendet
        '
        Me.TabPageBestGesendet.Controls.Add(Me.GridControlBestellungen_gesendet)
        Me.TabPageBestGesendet.Controls.Add(Me.BindingNavigator4)
        Me.TabPageBestGesendet.Name = "TabPageBestGesendet"
        Me.TabPageBestGesendet.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageBestGesendet.Text = "Bestellung gesendet"
        Me.TabPageBestGesendet.UseVisualStyleBackColor = True
        '
        'GridControlBestellungen_gesendet
        '
        Me.GridControlBestellungen_gesendet.DataSource = Me.VWSUPPLIES_BESTELLUNG_GESENDETBindingSource
        Me.GridControlBestellungen_gesendet.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControlBestellungen_gesendet.MainView = Me.GridViewBestellungen_Gesendet
        Me.GridControlBestellungen_gesendet.Name = "GridControlBestellungen_gesendet"
        Me.GridControlBestellungen_gesendet.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewBestellungen_Gesendet})
        '
        'GridViewBestellungen_Gesendet
        '
        Me.GridViewBestellungen_Gesendet.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colBESTELL_ID, Me.colSUPPLY_ID, Me.colBESTELLT_WANN, Me.colBESTELLT_WER, Me.colGERAET, Me.colMANUELL, Me.colMARKT, Me.colMENGE, Me.colSERIEN_NR, Me.colSUPPLY_BEZEICHNUNG})
        Me.GridViewBestellungen_Gesendet.GridControl = Me.GridControlBestellungen_gesendet
        Me.GridViewBestellungen_Gesendet.Name = "GridViewBestellungen_Gesendet"
        Me.GridViewBestellungen_Gesendet.OptionsBehavior.Editable = False
        Me.GridViewBestellungen_Gesendet.OptionsView.ShowGroupPanel = False
        '
        'colBESTELL_ID
        '
        Me.colBESTELL_ID.FieldName = "BESTELL_ID"
        Me.colBESTELL_ID.Name = "colBESTELL_ID"
        Me.colBESTELL_ID.Visible = True
        Me.colBESTELL_ID.VisibleIndex = 0
        '
        'colSUPPLY_ID
        '
        Me.colSUPPLY_ID.FieldName = "SUPPLY_ID"
        Me.colSUPPLY_ID.Name = "colSUPPLY_ID"
        Me.colSUPPLY_ID.Visible = True
        Me.colSUPPLY_ID.VisibleIndex = 1
        '
        'colBESTELLT_WANN
        '
        Me.colBESTELLT_WANN.FieldName = "BESTELLT_WANN"
        Me.colBESTELLT_WANN.Name = "colBESTELLT_WANN"
        Me.colBESTELLT_WANN.Visible = True
        Me.colBESTELLT_WANN.VisibleIndex = 2
        '
        'colBESTELLT_WER
        '
        Me.colBESTELLT_WER.FieldName = "BESTELLT_WER"
        Me.colBESTELLT_WER.Name = "colBESTELLT_WER"
        Me.colBESTELLT_WER.Visible = True
        Me.colBESTELLT_WER.VisibleIndex = 3
        '
        'colGERAET
        '
        Me.colGERAET.FieldName = "GERAET"
        Me.colGERAET.Name = "colGERAET"
        Me.colGERAET.Visible = True
        Me.colGERAET.VisibleIndex = 4
        '
        'colMANUELL
        '
        Me.colMANUELL.FieldName = "MANUELL"
        Me.colMANUELL.Name = "colMANUELL"
        Me.colMANUELL.Visible = True
        Me.colMANUELL.VisibleIndex = 5
        '
        'colMARKT
        '
        Me.colMARKT.FieldName = "MARKT"
        Me.colMARKT.Name = "colMARKT"
        Me.colMARKT.Visible = True
        Me.colMARKT.VisibleIndex = 6
        '
        'colMENGE
        '
        Me.colMENGE.FieldName = "MENGE"
        Me.colMENGE.Name = "colMENGE"
        Me.colMENGE.Visible = True
        Me.colMENGE.VisibleIndex = 7
        '
        'colSERIEN_NR
        '
        Me.colSERIEN_NR.FieldName = "SERIEN_NR"
        Me.colSERIEN_NR.Name = "colSERIEN_NR"
        Me.colSERIEN_NR.Visible = True
        Me.colSERIEN_NR.VisibleIndex = 8
        '
        'colSUPPLY_BEZEICHNUNG
        '
        Me.colSUPPLY_BEZEICHNUNG.FieldName = "SUPPLY_BEZEICHNUNG"
        Me.colSUPPLY_BEZEICHNUNG.Name = "colSUPPLY_BEZEICHNUNG"
        Me.colSUPPLY_BEZEICHNUNG.Visible = True
        Me.colSUPPLY_BEZEICHNUNG.VisibleIndex = 9
        '
        'BindingNavigator4
        '
        Me.BindingNavigator4.AddNewItem = Nothing
        Me.BindingNavigator4.BindingSource = Me.VWSUPPLIES_BESTELLUNG_GESENDETBindingSource
        Me.BindingNavigator4.CountItem = Me.ToolStripLabel4
        Me.BindingNavigator4.DeleteItem = Nothing
        Me.BindingNavigator4.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton12, Me.ToolStripButton13, Me.ToolStripSeparator11, Me.ToolStripTextBox3, Me.ToolStripLabel4, Me.ToolStripSeparator12, Me.ToolStripButton14, Me.ToolStripButton15, Me.ToolStripSeparator13, Me.ToolStripButton16, Me.ToolStripButton37, Me.tsbtn_setBack2Besterford, Me.tsbtnSet2BestelltManually})
        Me.BindingNavigator4.MoveFirstItem = Me.ToolStripButton12
        Me.BindingNavigator4.MoveLastItem = Me.ToolStripButton15
        Me.BindingNavigator4.MoveNextItem = Me.ToolStripButton14
        Me.BindingNavigator4.MovePreviousItem = Me.ToolStripButton13
        Me.BindingNavigator4.Name = "BindingNavigator4"
        Me.BindingNavigator4.PositionItem = Me.ToolStripTextBox3
        Me.BindingNavigator4.Text = "BindingNavigator4"
        '
        'ToolStripLabel4
        '
        Me.ToolStripLabel4.Name = "ToolStripLabel4"
        Me.ToolStripLabel4.Text = "von {0}"
        Me.ToolStripLabel4.ToolTipText = "Die Gesamtanzahl der Elemente."
        '
        'ToolStripButton12
        '
        Me.ToolStripButton12.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton12.Image = My.Resources.Resources.arrow_back_16xLG
        Me.ToolStripButton12.Name = "ToolStripButton12"
        Me.ToolStripButton12.Text = "Erste verschieben"
        '
        'ToolStripButton13
        '
        Me.ToolStripButton13.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton13.Image = My.Resources.Resources.arrow_back_16xLG
        Me.ToolStripButton13.Name = "ToolStripButton13"
        Me.ToolStripButton13.Text = "Vorherige verschieben"
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        '
        'ToolStripTextBox3
        '
        Me.ToolStripTextBox3.AccessibleName = "Position"
        Me.ToolStripTextBox3.AutoSize = False
        Me.ToolStripTextBox3.Name = "ToolStripTextBox3"
        Me.ToolStripTextBox3.Size = New System.Drawing.Size(50, 23)
        Me.ToolStripTextBox3.Text = "0"
        Me.ToolStripTextBox3.ToolTipText = "Aktuelle Position"
        '
        'ToolStripSeparator12
        '
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        '
        'ToolStripButton14
        '
        Me.ToolStripButton14.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton14.Image = My.Resources.Resources.arrow_Forward_16xLG
        Me.ToolStripButton14.Name = "ToolStripButton14"
        Me.ToolStripButton14.Text = "Nächste verschieben"
        '
        'ToolStripButton15
        '
        Me.ToolStripButton15.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton15.Image = My.Resources.Resources.arrow_Forward_16xMD
        Me.ToolStripButton15.Name = "ToolStripButton15"
        Me.ToolStripButton15.Text = "Letzte verschieben"
        '
        'ToolStripSeparator13
        '
        Me.ToolStripSeparator13.Name = "ToolStripSeparator13"
        '
        'ToolStripButton16
        '
        Me.ToolStripButton16.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.ImageAndText
        Me.ToolStripButton16.Image = My.Resources.Resources.refresh_16xLG
        Me.ToolStripButton16.Name = "ToolStripButton16"
        Me.ToolStripButton16.Text = "Aktualisieren"
        '
        'ToolStripButton37
        '
        Me.ToolStripButton37.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.ImageAndText
        Me.ToolStripButton37.Image = My.Resources.Resources.Excel_25ixel
        Me.ToolStripButton37.Name = "ToolStripButton37"
        Me.ToolStripButton37.Text = "Excel"
        '
        'tsbtn_setBack2Besterford
        '
        Me.tsbtn_setBack2Besterford.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.ImageAndText
        Me.tsbtn_setBack2Besterford.Image = My.Resources.Resources.arrow_back_16xLG
        Me.tsbtn_setBack2Besterford.Name = "tsbtn_setBack2Besterford"
        Me.tsbtn_setBack2Besterford.Text = "Zurück auf 'Bestellung erforderlich'"
        '
        'tsbtnSet2BestelltManually
        '
        Me.tsbtnSet2BestelltManually.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.ImageAndText
        Me.tsbtnSet2BestelltManually.Image = My.Resources.Resources.CheckIn_13188
        Me.tsbtnSet2BestelltManually.Name = "tsbtnSet2BestelltManually"
        Me.tsbtnSet2BestelltManually.Text = "Manuell auf 'Bestellt'"
        '
        'tpBestellungen
        '
        Me.tpBestellungen.Controls.Add(Me.GridControlBestellungen)
        Me.tpBestellungen.Controls.Add(Me.GroupBox6)
        Me.tpBestellungen.Controls.Add(Me.TBSUPPLY_BESTELLUNGViewBindingNavigator)
        Me.tpBestellungen.Name = "tpBestellungen"
        Me.tpBestellungen.Padding = New System.Windows.Forms.Padding(3)
        Me.tpBestellungen.Text = "Bestellübersicht"
        Me.tpBestellungen.UseVisualStyleBackColor = True
        '
        'GridControlBestellungen
        '
        Me.GridControlBestellungen.DataSource = Me.TBSUPPLY_BESTELLUNGViewBindingSource
        Me.GridControlBestellungen.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControlBestellungen.MainView = Me.GridViewBestellUebersicht
        Me.GridControlBestellungen.Name = "GridControlBestellungen"
        Me.GridControlBestellungen.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewBestellUebersicht})
        '
        'GridViewBestellUebersicht
        '
        Me.GridViewBestellUebersicht.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colBestellID, Me.colGERAET1, Me.colSERIEN_NR1, Me.colSUPPLY_BEZEICHNUNG1, Me.colMENGE1, Me.colMENGE_ORIGIN, Me.colBESTELLNR, Me.colMARKT1, Me.colMANUELL1, Me.colBESTELLT_WANN1, Me.colBESTELLT_WER1, Me.colFILE_ORDER_CONFIRM})
        Me.GridViewBestellUebersicht.GridControl = Me.GridControlBestellungen
        Me.GridViewBestellUebersicht.Name = "GridViewBestellUebersicht"
        Me.GridViewBestellUebersicht.OptionsView.ShowGroupPanel = False
        '
        'colBestellID
        '
        Me.colBestellID.FieldName = "GUID"
        Me.colBestellID.Name = "colBestellID"
        Me.colBestellID.Visible = True
        Me.colBestellID.VisibleIndex = 0
        '
        'colGERAET1
        '
        Me.colGERAET1.FieldName = "GERAET"
        Me.colGERAET1.Name = "colGERAET1"
        Me.colGERAET1.Visible = True
        Me.colGERAET1.VisibleIndex = 1
        '
        'colSERIEN_NR1
        '
        Me.colSERIEN_NR1.FieldName = "SERIEN_NR"
        Me.colSERIEN_NR1.Name = "colSERIEN_NR1"
        Me.colSERIEN_NR1.Visible = True
        Me.colSERIEN_NR1.VisibleIndex = 2
        '
        'colSUPPLY_BEZEICHNUNG1
        '
        Me.colSUPPLY_BEZEICHNUNG1.FieldName = "SUPPLY_BEZEICHNUNG"
        Me.colSUPPLY_BEZEICHNUNG1.Name = "colSUPPLY_BEZEICHNUNG1"
        Me.colSUPPLY_BEZEICHNUNG1.Visible = True
        Me.colSUPPLY_BEZEICHNUNG1.VisibleIndex = 3
        '
        'colMENGE1
        '
        Me.colMENGE1.FieldName = "MENGE"
        Me.colMENGE1.Name = "colMENGE1"
        Me.colMENGE1.Visible = True
        Me.colMENGE1.VisibleIndex = 4
        '
        'colMENGE_ORIGIN
        '
        Me.colMENGE_ORIGIN.FieldName = "MENGE_ORIGIN"
        Me.colMENGE_ORIGIN.Name = "colMENGE_ORIGIN"
        Me.colMENGE_ORIGIN.Visible = True
        Me.colMENGE_ORIGIN.VisibleIndex = 5
        '
        'colBESTELLNR
        '
        Me.colBESTELLNR.FieldName = "BESTELLNR"
        Me.colBESTELLNR.Name = "colBESTELLNR"
        Me.colBESTELLNR.Visible = True
        Me.colBESTELLNR.VisibleIndex = 6
        '
        'colMARKT1
        '
        Me.colMARKT1.FieldName = "MARKT"
        Me.colMARKT1.Name = "colMARKT1"
        Me.colMARKT1.Visible = True
        Me.colMARKT1.VisibleIndex = 7
        '
        'colMANUELL1
        '
        Me.colMANUELL1.FieldName = "MANUELL"
        Me.colMANUELL1.Name = "colMANUELL1"
        Me.colMANUELL1.Visible = True
        Me.colMANUELL1.VisibleIndex = 8
        '
        'colBESTELLT_WANN1
        '
        Me.colBESTELLT_WANN1.FieldName = "BESTELLT_WANN"
        Me.colBESTELLT_WANN1.Name = "colBESTELLT_WANN1"
        Me.colBESTELLT_WANN1.Visible = True
        Me.colBESTELLT_WANN1.VisibleIndex = 9
        '
        'colBESTELLT_WER1
        '
        Me.colBESTELLT_WER1.FieldName = "BESTELLT_WER"
        Me.colBESTELLT_WER1.Name = "colBESTELLT_WER1"
        Me.colBESTELLT_WER1.Visible = True
        Me.colBESTELLT_WER1.VisibleIndex = 10
        '
        'colFILE_ORDER_CONFIRM
        '
        Me.colFILE_ORDER_CONFIRM.FieldName = "FILE_ORDER_CONFIRM"
        Me.colFILE_ORDER_CONFIRM.Name = "colFILE_ORDER_CONFIRM"
        Me.colFILE_ORDER_CONFIRM.Visible = True
        Me.colFILE_ORDER_CONFIRM.VisibleIndex = 11
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.DGTBWH_Markt_Bestellungen)
        Me.GroupBox6.Controls.Add(Me.chbFilterMarkt_Bestellungen)
        Me.GroupBox6.Controls.Add(Me.dtpOrder_bis)
        Me.GroupBox6.Controls.Add(Me.Label12)
        Me.GroupBox6.Controls.Add(Me.dtpOrder_von)
        Me.GroupBox6.Controls.Add(Me.Label13)
        Me.GroupBox6.Controls.Add(Me.chkbDatumfilterOrder)
        Me.GroupBox6.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(230, 500)
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Filter"
        '
        'chkbDatumfilterOrder
        '
        Me.chkbDatumfilterOrder.AutoSize = True
        Me.chkbDatumfilterOrder.Location = New System.Drawing.Point(6, 19)
        Me.chkbDatumfilterOrder.Name = "chkbDatumfilterOrder"
        Me.chkbDatumfilterOrder.Text = "Datumsfilter"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(6, 45)
        Me.Label13.Name = "Label13"
        Me.Label13.Text = "von:"
        '
        'dtpOrder_von
        '
        Me.dtpOrder_von.Enabled = False
        Me.dtpOrder_von.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpOrder_von.Location = New System.Drawing.Point(40, 42)
        Me.dtpOrder_von.Name = "dtpOrder_von"
        Me.dtpOrder_von.Size = New System.Drawing.Size(180, 20)
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(6, 71)
        Me.Label12.Name = "Label12"
        Me.Label12.Text = "bis:"
        '
        'dtpOrder_bis
        '
        Me.dtpOrder_bis.Enabled = False
        Me.dtpOrder_bis.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpOrder_bis.Location = New System.Drawing.Point(40, 68)
        Me.dtpOrder_bis.Name = "dtpOrder_bis"
        Me.dtpOrder_bis.Size = New System.Drawing.Size(180, 20)
        '
        'chbFilterMarkt_Bestellungen
        '
        Me.chbFilterMarkt_Bestellungen.AutoSize = True
        Me.chbFilterMarkt_Bestellungen.Location = New System.Drawing.Point(6, 97)
        Me.chbFilterMarkt_Bestellungen.Name = "chbFilterMarkt_Bestellungen"
        Me.chbFilterMarkt_Bestellungen.Text = "Nach Markt filtern"
        '
        'DGTBWH_Markt_Bestellungen
        '
        Me.DGTBWH_Markt_Bestellungen.AllowUserToAddRows = False
        Me.DGTBWH_Markt_Bestellungen.AllowUserToDeleteRows = False
        Me.DGTBWH_Markt_Bestellungen.AutoGenerateColumns = False
        Me.DGTBWH_Markt_Bestellungen.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGTBWH_Markt_Bestellungen.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn15})
        Me.DGTBWH_Markt_Bestellungen.DataSource = Me.TBWH_MARKTBindingSource
        Me.DGTBWH_Markt_Bestellungen.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.DGTBWH_Markt_Bestellungen.Name = "DGTBWH_Markt_Bestellungen"
        Me.DGTBWH_Markt_Bestellungen.ReadOnly = True
        Me.DGTBWH_Markt_Bestellungen.Visible = False
        Me.DGTBWH_Markt_Bestellungen.Size = New System.Drawing.Size(224, 360)
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "MARKT"
        Me.DataGridViewTextBoxColumn15.HeaderText = "MARKT"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.ReadOnly = True
        '
        'TBSUPPLY_BESTELLUNGViewBindingNavigator
        '
        Me.TBSUPPLY_BESTELLUNGViewBindingNavigator.AddNewItem = Nothing
        Me.TBSUPPLY_BESTELLUNGViewBindingNavigator.BindingSource = Me.TBSUPPLY_BESTELLUNGViewBindingSource
        Me.TBSUPPLY_BESTELLUNGViewBindingNavigator.CountItem = Me.BindingNavigatorCountItem3
        Me.TBSUPPLY_BESTELLUNGViewBindingNavigator.DeleteItem = Nothing
        Me.TBSUPPLY_BESTELLUNGViewBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem3, Me.BindingNavigatorMovePreviousItem3, Me.BindingNavigatorSeparator9, Me.BindingNavigatorPositionItem3, Me.BindingNavigatorCountItem3, Me.BindingNavigatorSeparator10, Me.BindingNavigatorMoveNextItem3, Me.BindingNavigatorMoveLastItem3, Me.BindingNavigatorSeparator11, Me.tsbRefresh_Bestellungen, Me.tsbExel_bestellungen})
        Me.TBSUPPLY_BESTELLUNGViewBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem3
        Me.TBSUPPLY_BESTELLUNGViewBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem3
        Me.TBSUPPLY_BESTELLUNGViewBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem3
        Me.TBSUPPLY_BESTELLUNGViewBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem3
        Me.TBSUPPLY_BESTELLUNGViewBindingNavigator.Name = "TBSUPPLY_BESTELLUNGViewBindingNavigator"
        Me.TBSUPPLY_BESTELLUNGViewBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem3
        Me.TBSUPPLY_BESTELLUNGViewBindingNavigator.Text = "TBSUPPLY_BESTELLUNGViewBindingNavigator"
        '
        'BindingNavigatorCountItem3
        '
        Me.BindingNavigatorCountItem3.Name = "BindingNavigatorCountItem3"
        Me.BindingNavigatorCountItem3.Text = "von {0}"
        Me.BindingNavigatorCountItem3.ToolTipText = "Die Gesamtanzahl der Elemente."
        '
        'BindingNavigatorMoveFirstItem3
        '
        Me.BindingNavigatorMoveFirstItem3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem3.Image = My.Resources.Resources.arrow_back_16xLG
        Me.BindingNavigatorMoveFirstItem3.Name = "BindingNavigatorMoveFirstItem3"
        Me.BindingNavigatorMoveFirstItem3.Text = "Erste verschieben"
        '
        'BindingNavigatorMovePreviousItem3
        '
        Me.BindingNavigatorMovePreviousItem3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem3.Image = My.Resources.Resources.arrow_back_16xLG
        Me.BindingNavigatorMovePreviousItem3.Name = "BindingNavigatorMovePreviousItem3"
        Me.BindingNavigatorMovePreviousItem3.Text = "Vorherige verschieben"
        '
        'BindingNavigatorSeparator9
        '
        Me.BindingNavigatorSeparator9.Name = "BindingNavigatorSeparator9"
        '
        'BindingNavigatorPositionItem3
        '
        Me.BindingNavigatorPositionItem3.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem3.AutoSize = False
        Me.BindingNavigatorPositionItem3.Name = "BindingNavigatorPositionItem3"
        Me.BindingNavigatorPositionItem3.Size = New System.Drawing.Size(50, 23)
        Me.BindingNavigatorPositionItem3.Text = "0"
        Me.BindingNavigatorPositionItem3.ToolTipText = "Aktuelle Position"
        '
        'BindingNavigatorSeparator10
        '
        Me.BindingNavigatorSeparator10.Name = "BindingNavigatorSeparator10"
        '
        'BindingNavigatorMoveNextItem3
        '
        Me.BindingNavigatorMoveNextItem3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem3.Image = My.Resources.Resources.arrow_Forward_16xLG
        Me.BindingNavigatorMoveNextItem3.Name = "BindingNavigatorMoveNextItem3"
        Me.BindingNavigatorMoveNextItem3.Text = "Nächste verschieben"
        '
        'BindingNavigatorMoveLastItem3
        '
        Me.BindingNavigatorMoveLastItem3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem3.Image = My.Resources.Resources.arrow_Forward_16xMD
        Me.BindingNavigatorMoveLastItem3.Name = "BindingNavigatorMoveLastItem3"
        Me.BindingNavigatorMoveLastItem3.Text = "Letzte verschieben"
        '
        'BindingNavigatorSeparator11
        '
        Me.BindingNavigatorSeparator11.Name = "BindingNavigatorSeparator11"
        '
        'tsbRefresh_Bestellungen
        '
        Me.tsbRefresh_Bestellungen.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.ImageAndText
        Me.tsbRefresh_Bestellungen.Image = My.Resources.Resources.refresh_16xLG
        Me.tsbRefresh_Bestellungen.Name = "tsbRefresh_Bestellungen"
        Me.tsbRefresh_Bestellungen.Text = "Aktualisieren"
        '
        'tsbExel_bestellungen
        '
        Me.tsbExel_bestellungen.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.ImageAndText
        Me.tsbExel_bestellungen.Image = My.Resources.Resources.Excel_25ixel
        Me.tsbExel_bestellungen.Name = "tsbExel_bestellungen"
        Me.tsbExel_bestellungen.Text = "Excel"
        '
        'TabPageBestell_Import
        '
        Me.TabPageBestell_Import.Controls.Add(Me.chkLogData)
        Me.TabPageBestell_Import.Controls.Add(Me.btnImportBestellungen)
        Me.TabPageBestell_Import.Name = "TabPageBestell_Import"
        Me.TabPageBestell_Import.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageBestell_Import.Text = "Bestell-Import"
        Me.TabPageBestell_Import.UseVisualStyleBackColor = True
        '
        'btnImportBestellungen
        '
        Me.btnImportBestellungen.UseVisualStyleBackColor = True
        Me.btnImportBestellungen.Location = New System.Drawing.Point(20, 20)
        Me.btnImportBestellungen.Name = "btnImportBestellungen"
        Me.btnImportBestellungen.Size = New System.Drawing.Size(250, 60)
        Me.btnImportBestellungen.Text = "Import Bestellungen"
        '
        'chkLogData
        '
        Me.chkLogData.AutoSize = True
        Me.chkLogData.Location = New System.Drawing.Point(20, 90)
        Me.chkLogData.Name = "chkLogData"
        Me.chkLogData.Text = "Daten protokollieren"
        '
        'tpVerfolgung
        '
        Me.tpVerfolgung.Controls.Add(Me.TabControlNachverfolgung)
        Me.tpVerfolgung.Controls.Add(Me.GroupBox7)
        Me.tpVerfolgung.Name = "tpVerfolgung"
        Me.tpVerfolgung.Padding = New System.Windows.Forms.Padding(3)
        Me.tpVerfolgung.Text = "Markt-Nachverfolgung"
        Me.tpVerfolgung.UseVisualStyleBackColor = True
        '
        'TabControlNachverfolgung
        '
        Me.TabControlNachverfolgung.Controls.Add(Me.TabPage6)
        Me.TabControlNachverfolgung.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlNachverfolgung.Name = "TabControlNachverfolgung"
        Me.TabControlNachverfolgung.SelectedIndex = 0
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.GridControlATR)
        Me.TabPage6.Controls.Add(Me.VWMarkt_VerfolgungBindingNavigator)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Text = "ATR Zeitraum"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'GridControlATR
        '
        Me.GridControlATR.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControlATR.MainView = Me.GridViewATR
        Me.GridControlATR.Name = "GridControlATR"
        Me.GridControlATR.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewATR})
        '
        'GridViewATR
        '
        Me.GridViewATR.GridControl = Me.GridControlATR
        Me.GridViewATR.Name = "GridViewATR"
        Me.GridViewATR.OptionsBehavior.Editable = False
        Me.GridViewATR.OptionsView.ShowGroupPanel = False
        '
        'VWMarkt_VerfolgungBindingNavigator
        '
        Me.VWMarkt_VerfolgungBindingNavigator.AddNewItem = Nothing
        Me.VWMarkt_VerfolgungBindingNavigator.BindingSource = Me.VWMarkt_VerfolgungBindingSource
        Me.VWMarkt_VerfolgungBindingNavigator.CountItem = Me.ToolStripLabel7
        Me.VWMarkt_VerfolgungBindingNavigator.DeleteItem = Nothing
        Me.VWMarkt_VerfolgungBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton31, Me.ToolStripButton32, Me.ToolStripSeparator22, Me.ToolStripTextBox7, Me.ToolStripLabel7, Me.ToolStripSeparator23, Me.ToolStripButton33, Me.ToolStripButton34, Me.ToolStripSeparator24, Me.ToolStripButton35, Me.ToolStripButton36})
        Me.VWMarkt_VerfolgungBindingNavigator.MoveFirstItem = Me.ToolStripButton31
        Me.VWMarkt_VerfolgungBindingNavigator.MoveLastItem = Me.ToolStripButton34
        Me.VWMarkt_VerfolgungBindingNavigator.MoveNextItem = Me.ToolStripButton33
        Me.VWMarkt_VerfolgungBindingNavigator.MovePreviousItem = Me.ToolStripButton32
        Me.VWMarkt_VerfolgungBindingNavigator.Name = "VWMarkt_VerfolgungBindingNavigator"
        Me.VWMarkt_VerfolgungBindingNavigator.PositionItem = Me.ToolStripTextBox7
        Me.VWMarkt_VerfolgungBindingNavigator.Text = "VWMarkt_VerfolgungBindingNavigator"
        '
        'ToolStripLabel7
        '
        Me.ToolStripLabel7.Name = "ToolStripLabel7"
        Me.ToolStripLabel7.Text = "von {0}"
        Me.ToolStripLabel7.ToolTipText = "Die Gesamtanzahl der Elemente."
        '
        'ToolStripButton31
        '
        Me.ToolStripButton31.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton31.Image = My.Resources.Resources.arrow_back_16xLG
        Me.ToolStripButton31.Name = "ToolStripButton31"
        Me.ToolStripButton31.Text = "Erste verschieben"
        '
        'ToolStripButton32
        '
        Me.ToolStripButton32.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton32.Image = My.Resources.Resources.arrow_back_16xLG
        Me.ToolStripButton32.Name = "ToolStripButton32"
        Me.ToolStripButton32.Text = "Vorherige verschieben"
        '
        'ToolStripSeparator22
        '
        Me.ToolStripSeparator22.Name = "ToolStripSeparator22"
        '
        'ToolStripTextBox7
        '
        Me.ToolStripTextBox7.AccessibleName = "Position"
        Me.ToolStripTextBox7.AutoSize = False
        Me.ToolStripTextBox7.Name = "ToolStripTextBox7"
        Me.ToolStripTextBox7.Size = New System.Drawing.Size(50, 23)
        Me.ToolStripTextBox7.Text = "0"
        Me.ToolStripTextBox7.ToolTipText = "Aktuelle Position"
        '
        'ToolStripSeparator23
        '
        Me.ToolStripSeparator23.Name = "ToolStripSeparator23"
        '
        'ToolStripButton33
        '
        Me.ToolStripButton33.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton33.Image = My.Resources.Resources.arrow_Forward_16xLG
        Me.ToolStripButton33.Name = "ToolStripButton33"
        Me.ToolStripButton33.Text = "Nächste verschieben"
        '
        'ToolStripButton34
        '
        Me.ToolStripButton34.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton34.Image = My.Resources.Resources.arrow_Forward_16xMD
        Me.ToolStripButton34.Name = "ToolStripButton34"
        Me.ToolStripButton34.Text = "Letzte verschieben"
        '
        'ToolStripSeparator24
        '
        Me.ToolStripSeparator24.Name = "ToolStripSeparator24"
        '
        'ToolStripButton35
        '
        Me.ToolStripButton35.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.ImageAndText
        Me.ToolStripButton35.Image = My.Resources.Resources.refresh_16xLG
        Me.ToolStripButton35.Name = "ToolStripButton35"
        Me.ToolStripButton35.Text = "Aktualisieren"
        '
        'ToolStripButton36
        '
        Me.ToolStripButton36.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.ImageAndText
        Me.ToolStripButton36.Image = My.Resources.Resources.Excel_25ixel
        Me.ToolStripButton36.Name = "ToolStripButton36"
        Me.ToolStripButton36.Text = "Excel"
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.DGVTBWH_MARKT_VF)
        Me.GroupBox7.Controls.Add(Me.chbFilterMarktNV)
        Me.GroupBox7.Controls.Add(Me.txtTimeout)
        Me.GroupBox7.Controls.Add(Me.Label21)
        Me.GroupBox7.Controls.Add(Me.dtpVerfolgung_bis)
        Me.GroupBox7.Controls.Add(Me.Label11)
        Me.GroupBox7.Controls.Add(Me.dtpVerfolgung_von)
        Me.GroupBox7.Controls.Add(Me.Label10)
        Me.GroupBox7.Controls.Add(Me.chkbDatumfilter)
        Me.GroupBox7.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(230, 500)
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Filter"
        '
        'chkbDatumfilter
        '
        Me.chkbDatumfilter.AutoSize = True
        Me.chkbDatumfilter.Location = New System.Drawing.Point(6, 19)
        Me.chkbDatumfilter.Name = "chkbDatumfilter"
        Me.chkbDatumfilter.Text = "Datumsfilter"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(6, 45)
        Me.Label10.Name = "Label10"
        Me.Label10.Text = "von:"
        '
        'dtpVerfolgung_von
        '
        Me.dtpVerfolgung_von.Enabled = False
        Me.dtpVerfolgung_von.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpVerfolgung_von.Location = New System.Drawing.Point(40, 42)
        Me.dtpVerfolgung_von.Name = "dtpVerfolgung_von"
        Me.dtpVerfolgung_von.Size = New System.Drawing.Size(180, 20)
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(6, 71)
        Me.Label11.Name = "Label11"
        Me.Label11.Text = "bis:"
        '
        'dtpVerfolgung_bis
        '
        Me.dtpVerfolgung_bis.Enabled = False
        Me.dtpVerfolgung_bis.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpVerfolgung_bis.Location = New System.Drawing.Point(40, 68)
        Me.dtpVerfolgung_bis.Name = "dtpVerfolgung_bis"
        Me.dtpVerfolgung_bis.Size = New System.Drawing.Size(180, 20)
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(6, 97)
        Me.Label21.Name = "Label21"
        Me.Label21.Text = "Timeout (s):"
        '
        'txtTimeout
        '
        Me.txtTimeout.Location = New System.Drawing.Point(80, 94)
        Me.txtTimeout.Name = "txtTimeout"
        Me.txtTimeout.Size = New System.Drawing.Size(60, 20)
        Me.txtTimeout.Text = "300"
        '
        'chbFilterMarktNV
        '
        Me.chbFilterMarktNV.AutoSize = True
        Me.chbFilterMarktNV.Location = New System.Drawing.Point(6, 123)
        Me.chbFilterMarktNV.Name = "chbFilterMarktNV"
        Me.chbFilterMarktNV.Text = "Nach Markt filtern"
        '
        'DGVTBWH_MARKT_VF
        '
        Me.DGVTBWH_MARKT_VF.AllowUserToAddRows = False
        Me.DGVTBWH_MARKT_VF.AllowUserToDeleteRows = False
        Me.DGVTBWH_MARKT_VF.AutoGenerateColumns = False
        Me.DGVTBWH_MARKT_VF.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVTBWH_MARKT_VF.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.clmMarkt})
        Me.DGVTBWH_MARKT_VF.DataSource = Me.TBWH_MARKTBindingSource
        Me.DGVTBWH_MARKT_VF.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.DGVTBWH_MARKT_VF.Name = "DGVTBWH_MARKT_VF"
        Me.DGVTBWH_MARKT_VF.ReadOnly = True
        Me.DGVTBWH_MARKT_VF.Visible = False
        Me.DGVTBWH_MARKT_VF.Size = New System.Drawing.Size(224, 340)
        '
        'clmMarkt
        '
        Me.clmMarkt.DataPropertyName = "MARKT"
        Me.clmMarkt.HeaderText = "MARKT"
        Me.clmMarkt.Name = "clmMarkt"
        Me.clmMarkt.ReadOnly = True
        '
        'tpEinstellungen
        '
        Me.tpEinstellungen.Controls.Add(Me.TabControlEinstellungen)
        Me.tpEinstellungen.Name = "tpEinstellungen"
        Me.tpEinstellungen.Padding = New System.Windows.Forms.Padding(3)
        Me.tpEinstellungen.Text = "Stammdaten"
        Me.tpEinstellungen.UseVisualStyleBackColor = True
        '
        'TabControlEinstellungen
        '
        Me.TabControlEinstellungen.Controls.Add(Me.TabPage5)
        Me.TabControlEinstellungen.Controls.Add(Me.TabPage7)
        Me.TabControlEinstellungen.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlEinstellungen.Name = "TabControlEinstellungen"
        Me.TabControlEinstellungen.SelectedIndex = 0
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.GroupBox8)
        Me.TabPage5.Controls.Add(Me.GroupBox4)
        Me.TabPage5.Controls.Add(Me.GroupBox3)
        Me.TabPage5.Controls.Add(Me.GroupBox1)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Text = "Konfiguration"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.btnsavePath)
        Me.GroupBox1.Controls.Add(Me.btnFolderBestellungen)
        Me.GroupBox1.Controls.Add(Me.IMPORT_BESTELLUNGENTextBox)
        Me.GroupBox1.Controls.Add(Me.Label20)
        Me.GroupBox1.Controls.Add(Me.btnFolderArchiv)
        Me.GroupBox1.Controls.Add(Me.IMPORT_XMLARCHIVTextBox)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Controls.Add(Me.IMPORT_XMLTextBox)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(1000, 125)
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Import-Ordner"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(6, 22)
        Me.Label6.Name = "Label6"
        Me.Label6.Text = "XML-Ordner:"
        '
        'IMPORT_XMLTextBox
        '
        Me.IMPORT_XMLTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TBKONFIGURATIONBindingSource, "IMPORT_XML", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.IMPORT_XMLTextBox.Location = New System.Drawing.Point(130, 19)
        Me.IMPORT_XMLTextBox.Name = "IMPORT_XMLTextBox"
        Me.IMPORT_XMLTextBox.Size = New System.Drawing.Size(500, 20)
        '
        'Button1
        '
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Location = New System.Drawing.Point(636, 17)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(30, 23)
        Me.Button1.Text = "..."
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(6, 48)
        Me.Label7.Name = "Label7"
        Me.Label7.Text = "Archiv-Ordner:"
        '
        'IMPORT_XMLARCHIVTextBox
        '
        Me.IMPORT_XMLARCHIVTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TBKONFIGURATIONBindingSource, "IMPORT_XMLARCHIV", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.IMPORT_XMLARCHIVTextBox.Location = New System.Drawing.Point(130, 45)
        Me.IMPORT_XMLARCHIVTextBox.Name = "IMPORT_XMLARCHIVTextBox"
        Me.IMPORT_XMLARCHIVTextBox.Size = New System.Drawing.Size(500, 20)
        '
        'btnFolderArchiv
        '
        Me.btnFolderArchiv.UseVisualStyleBackColor = True
        Me.btnFolderArchiv.Location = New System.Drawing.Point(636, 43)
        Me.btnFolderArchiv.Name = "btnFolderArchiv"
        Me.btnFolderArchiv.Size = New System.Drawing.Size(30, 23)
        Me.btnFolderArchiv.Text = "..."
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(6, 74)
        Me.Label20.Name = "Label20"
        Me.Label20.Text = "Bestellungen-Ordner:"
        '
        'IMPORT_BESTELLUNGENTextBox
        '
        Me.IMPORT_BESTELLUNGENTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TBKONFIGURATIONBindingSource, "IMPORT_BESTELLUNGEN", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.IMPORT_BESTELLUNGENTextBox.Location = New System.Drawing.Point(130, 71)
        Me.IMPORT_BESTELLUNGENTextBox.Name = "IMPORT_BESTELLUNGENTextBox"
        Me.IMPORT_BESTELLUNGENTextBox.Size = New System.Drawing.Size(500, 20)
        '
        'btnFolderBestellungen
        '
        Me.btnFolderBestellungen.UseVisualStyleBackColor = True
        Me.btnFolderBestellungen.Location = New System.Drawing.Point(636, 69)
        Me.btnFolderBestellungen.Name = "btnFolderBestellungen"
        Me.btnFolderBestellungen.Size = New System.Drawing.Size(30, 23)
        Me.btnFolderBestellungen.Text = "..."
        '
        'btnsavePath
        '
        Me.btnsavePath.UseVisualStyleBackColor = True
        Me.btnsavePath.Visible = False
        Me.btnsavePath.Location = New System.Drawing.Point(130, 96)
        Me.btnsavePath.Name = "btnsavePath"
        Me.btnsavePath.Size = New System.Drawing.Size(150, 23)
        Me.btnsavePath.Text = "Pfade speichern"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.btnSaveKonfig)
        Me.GroupBox3.Controls.Add(Me.GEAENDERTWANNTextBox)
        Me.GroupBox3.Controls.Add(Me.GEAENDERTWERTextBox)
        Me.GroupBox3.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(1000, 50)
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Konfiguration"
        '
        'GEAENDERTWERTextBox
        '
        Me.GEAENDERTWERTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TBKONFIGURATIONBindingSource, "GEAENDERTWER", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.GEAENDERTWERTextBox.[ReadOnly] = True
        Me.GEAENDERTWERTextBox.Location = New System.Drawing.Point(6, 19)
        Me.GEAENDERTWERTextBox.Name = "GEAENDERTWERTextBox"
        Me.GEAENDERTWERTextBox.Size = New System.Drawing.Size(150, 20)
        '
        'GEAENDERTWANNTextBox
        '
        Me.GEAENDERTWANNTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TBKONFIGURATIONBindingSource, "GEAENDERTWANN", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.GEAENDERTWANNTextBox.[ReadOnly] = True
        Me.GEAENDERTWANNTextBox.Location = New System.Drawing.Point(162, 19)
        Me.GEAENDERTWANNTextBox.Name = "GEAENDERTWANNTextBox"
        Me.GEAENDERTWANNTextBox.Size = New System.Drawing.Size(150, 20)
        '
        'btnSaveKonfig
        '
        Me.btnSaveKonfig.UseVisualStyleBackColor = True
        Me.btnSaveKonfig.Location = New System.Drawing.Point(318, 17)
        Me.btnSaveKonfig.Name = "btnSaveKonfig"
        Me.btnSaveKonfig.Size = New System.Drawing.Size(180, 23)
        Me.btnSaveKonfig.Text = "Konfiguration speichern"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.TBSTATUSDataGridView)
        Me.GroupBox4.Controls.Add(Me.TBSTATUSBindingNavigator)
        Me.GroupBox4.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(560, 400)
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Status"
        '
        'TBSTATUSDataGridView
        '
        Me.TBSTATUSDataGridView.AllowUserToAddRows = False
        Me.TBSTATUSDataGridView.AutoGenerateColumns = False
        Me.TBSTATUSDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TBSTATUSDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.statusBezeichnung, Me.StatusBeschreibung, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.Statusgeaendertwer, Me.DataGridViewTextBoxColumn8})
        Me.TBSTATUSDataGridView.DataSource = Me.TBSTATUSBindingSource
        Me.TBSTATUSDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TBSTATUSDataGridView.Name = "TBSTATUSDataGridView"
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "GUID"
        Me.DataGridViewTextBoxColumn1.HeaderText = "GUID"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'statusBezeichnung
        '
        Me.statusBezeichnung.DataPropertyName = "BEZEICHNUNG"
        Me.statusBezeichnung.HeaderText = "BEZEICHNUNG"
        Me.statusBezeichnung.Name = "statusBezeichnung"
        '
        'StatusBeschreibung
        '
        Me.StatusBeschreibung.DataPropertyName = "BESCHREIBUNG"
        Me.StatusBeschreibung.HeaderText = "BESCHREIBUNG"
        Me.StatusBeschreibung.Name = "StatusBeschreibung"
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "ERFASSTWER"
        Me.DataGridViewTextBoxColumn5.HeaderText = "ERFASSTWER"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "ERFASSTWANN"
        Me.DataGridViewTextBoxColumn6.HeaderText = "ERFASSTWANN"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        '
        'Statusgeaendertwer
        '
        Me.Statusgeaendertwer.DataPropertyName = "GEAENDERTWER"
        Me.Statusgeaendertwer.HeaderText = "GEAENDERTWER"
        Me.Statusgeaendertwer.Name = "Statusgeaendertwer"
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "GEAENDERTWANN"
        Me.DataGridViewTextBoxColumn8.HeaderText = "GEAENDERTWANN"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        '
        'TBSTATUSBindingNavigator
        '
        Me.TBSTATUSBindingNavigator.AddNewItem = Nothing
        Me.TBSTATUSBindingNavigator.BindingSource = Me.TBSTATUSBindingSource
        Me.TBSTATUSBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.TBSTATUSBindingNavigator.DeleteItem = Nothing
        Me.TBSTATUSBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.tsbStatus_Refresh, Me.tsbStatus_Save})
        Me.TBSTATUSBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.TBSTATUSBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.TBSTATUSBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.TBSTATUSBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.TBSTATUSBindingNavigator.Name = "TBSTATUSBindingNavigator"
        Me.TBSTATUSBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.TBSTATUSBindingNavigator.Text = "TBSTATUSBindingNavigator"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Text = "von {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Die Gesamtanzahl der Elemente."
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = My.Resources.Resources.arrow_back_16xLG
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.Text = "Erste verschieben"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = My.Resources.Resources.arrow_back_16xLG
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.Text = "Vorherige verschieben"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 23)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Aktuelle Position"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = My.Resources.Resources.arrow_Forward_16xLG
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.Text = "Nächste verschieben"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = My.Resources.Resources.arrow_Forward_16xMD
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.Text = "Letzte verschieben"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        '
        'tsbStatus_Refresh
        '
        Me.tsbStatus_Refresh.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.ImageAndText
        Me.tsbStatus_Refresh.Image = My.Resources.Resources.refresh_16xLG
        Me.tsbStatus_Refresh.Name = "tsbStatus_Refresh"
        Me.tsbStatus_Refresh.Text = "Aktualisieren"
        '
        'tsbStatus_Save
        '
        Me.tsbStatus_Save.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.ImageAndText
        Me.tsbStatus_Save.Image = My.Resources.Resources.save
        Me.tsbStatus_Save.Name = "tsbStatus_Save"
        Me.tsbStatus_Save.Text = "Speichern"
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.TBSUPPLY_DEFINITIONDataGridView)
        Me.GroupBox8.Controls.Add(Me.TBSUPPLY_DEFINITIONBindingNavigator)
        Me.GroupBox8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Supply-Typen"
        '
        'TBSUPPLY_DEFINITIONDataGridView
        '
        Me.TBSUPPLY_DEFINITIONDataGridView.AllowUserToAddRows = False
        Me.TBSUPPLY_DEFINITIONDataGridView.AutoGenerateColumns = False
        Me.TBSUPPLY_DEFINITIONDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TBSUPPLY_DEFINITIONDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn26, Me.SUPPLY_NAME_DATEI, Me.DataGridViewTextBoxColumn28, Me.DataGridViewTextBoxColumn30, Me.DataGridViewTextBoxColumn31, Me.DataGridViewTextBoxColumn32})
        Me.TBSUPPLY_DEFINITIONDataGridView.DataSource = Me.TBSUPPLY_DEFINITIONBindingSource
        Me.TBSUPPLY_DEFINITIONDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TBSUPPLY_DEFINITIONDataGridView.Name = "TBSUPPLY_DEFINITIONDataGridView"
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "GUID"
        Me.DataGridViewTextBoxColumn20.HeaderText = "GUID"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.DataPropertyName = "SUPPLY_BEZ"
        Me.DataGridViewTextBoxColumn26.HeaderText = "SUPPLY_BEZ"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        '
        'SUPPLY_NAME_DATEI
        '
        Me.SUPPLY_NAME_DATEI.DataPropertyName = "SUPPLY_NAME_DATEI"
        Me.SUPPLY_NAME_DATEI.HeaderText = "SUPPLY_NAME_DATEI"
        Me.SUPPLY_NAME_DATEI.Name = "SUPPLY_NAME_DATEI"
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.DataPropertyName = "ERFASSTWER"
        Me.DataGridViewTextBoxColumn28.HeaderText = "ERFASSTWER"
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        '
        'DataGridViewTextBoxColumn30
        '
        Me.DataGridViewTextBoxColumn30.DataPropertyName = "ERFASSTWANN"
        Me.DataGridViewTextBoxColumn30.HeaderText = "ERFASSTWANN"
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        '
        'DataGridViewTextBoxColumn31
        '
        Me.DataGridViewTextBoxColumn31.DataPropertyName = "GEAENDERTWER"
        Me.DataGridViewTextBoxColumn31.HeaderText = "GEAENDERTWER"
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        '
        'DataGridViewTextBoxColumn32
        '
        Me.DataGridViewTextBoxColumn32.DataPropertyName = "GEAENDERTWANN"
        Me.DataGridViewTextBoxColumn32.HeaderText = "GEAENDERTWANN"
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        '
        'TBSUPPLY_DEFINITIONBindingNavigator
        '
        Me.TBSUPPLY_DEFINITIONBindingNavigator.AddNewItem = Nothing
        Me.TBSUPPLY_DEFINITIONBindingNavigator.BindingSource = Me.TBSUPPLY_DEFINITIONBindingSource
        Me.TBSUPPLY_DEFINITIONBindingNavigator.CountItem = Me.ToolStripLabel5
        Me.TBSUPPLY_DEFINITIONBindingNavigator.DeleteItem = Nothing
        Me.TBSUPPLY_DEFINITIONBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton17, Me.ToolStripButton18, Me.ToolStripSeparator16, Me.ToolStripTextBox5, Me.ToolStripLabel5, Me.ToolStripSeparator17, Me.ToolStripButton19, Me.ToolStripButton20, Me.ToolStripSeparator18, Me.ToolStripButton21, Me.ToolStripButton22, Me.ToolStripButton27})
        Me.TBSUPPLY_DEFINITIONBindingNavigator.MoveFirstItem = Me.ToolStripButton17
        Me.TBSUPPLY_DEFINITIONBindingNavigator.MoveLastItem = Me.ToolStripButton20
        Me.TBSUPPLY_DEFINITIONBindingNavigator.MoveNextItem = Me.ToolStripButton19
        Me.TBSUPPLY_DEFINITIONBindingNavigator.MovePreviousItem = Me.ToolStripButton18
        Me.TBSUPPLY_DEFINITIONBindingNavigator.Name = "TBSUPPLY_DEFINITIONBindingNavigator"
        Me.TBSUPPLY_DEFINITIONBindingNavigator.PositionItem = Me.ToolStripTextBox5
        Me.TBSUPPLY_DEFINITIONBindingNavigator.Text = "TBSUPPLY_DEFINITIONBindingNavigator"
        '
        'ToolStripLabel5
        '
        Me.ToolStripLabel5.Name = "ToolStripLabel5"
        Me.ToolStripLabel5.Text = "von {0}"
        Me.ToolStripLabel5.ToolTipText = "Die Gesamtanzahl der Elemente."
        '
        'ToolStripButton17
        '
        Me.ToolStripButton17.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton17.Image = My.Resources.Resources.arrow_back_16xLG
        Me.ToolStripButton17.Name = "ToolStripButton17"
        Me.ToolStripButton17.Text = "Erste verschieben"
        '
        'ToolStripButton18
        '
        Me.ToolStripButton18.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton18.Image = My.Resources.Resources.arrow_back_16xLG
        Me.ToolStripButton18.Name = "ToolStripButton18"
        Me.ToolStripButton18.Text = "Vorherige verschieben"
        '
        'ToolStripSeparator16
        '
        Me.ToolStripSeparator16.Name = "ToolStripSeparator16"
        '
        'ToolStripTextBox5
        '
        Me.ToolStripTextBox5.AccessibleName = "Position"
        Me.ToolStripTextBox5.AutoSize = False
        Me.ToolStripTextBox5.Name = "ToolStripTextBox5"
        Me.ToolStripTextBox5.Size = New System.Drawing.Size(50, 23)
        Me.ToolStripTextBox5.Text = "0"
        Me.ToolStripTextBox5.ToolTipText = "Aktuelle Position"
        '
        'ToolStripSeparator17
        '
        Me.ToolStripSeparator17.Name = "ToolStripSeparator17"
        '
        'ToolStripButton19
        '
        Me.ToolStripButton19.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton19.Image = My.Resources.Resources.arrow_Forward_16xLG
        Me.ToolStripButton19.Name = "ToolStripButton19"
        Me.ToolStripButton19.Text = "Nächste verschieben"
        '
        'ToolStripButton20
        '
        Me.ToolStripButton20.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton20.Image = My.Resources.Resources.arrow_Forward_16xMD
        Me.ToolStripButton20.Name = "ToolStripButton20"
        Me.ToolStripButton20.Text = "Letzte verschieben"
        '
        'ToolStripSeparator18
        '
        Me.ToolStripSeparator18.Name = "ToolStripSeparator18"
        '
        'ToolStripButton21
        '
        Me.ToolStripButton21.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.ImageAndText
        Me.ToolStripButton21.Image = My.Resources.Resources.refresh_16xLG
        Me.ToolStripButton21.Name = "ToolStripButton21"
        Me.ToolStripButton21.Text = "Aktualisieren"
        '
        'ToolStripButton22
        '
        Me.ToolStripButton22.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.ImageAndText
        Me.ToolStripButton22.Image = My.Resources.Resources.save
        Me.ToolStripButton22.Name = "ToolStripButton22"
        Me.ToolStripButton22.Text = "Speichern"
        '
        'ToolStripButton27
        '
        Me.ToolStripButton27.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.ImageAndText
        Me.ToolStripButton27.Image = My.Resources.Resources.table_add
        Me.ToolStripButton27.Name = "ToolStripButton27"
        Me.ToolStripButton27.Text = "Neu"
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.GroupBox12)
        Me.TabPage7.Controls.Add(Me.GroupBox2)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage7.Text = "Datenbank / Mandanten"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Button2)
        Me.GroupBox2.Controls.Add(Me.txtConfigPath)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Controls.Add(Me.txtPasswort)
        Me.GroupBox2.Controls.Add(Me.txtUser)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.txtServer)
        Me.GroupBox2.Controls.Add(Me.BtnConnect)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.cmbDatenbank)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.txtActualConnection)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(1000, 175)
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Verbindungseinstellungen"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(6, 18)
        Me.Label5.Name = "Label5"
        Me.Label5.Text = "Aktueller ConnectionString:"
        '
        'txtActualConnection
        '
        Me.txtActualConnection.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "ConfigConnectionString", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtActualConnection.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtActualConnection.[ReadOnly] = True
        Me.txtActualConnection.Location = New System.Drawing.Point(9, 34)
        Me.txtActualConnection.Name = "txtActualConnection"
        Me.txtActualConnection.Size = New System.Drawing.Size(660, 20)
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 59)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "Server-Name:"
        '
        'txtServer
        '
        Me.txtServer.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "SQL_SERVERNAME", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtServer.Location = New System.Drawing.Point(9, 75)
        Me.txtServer.Name = "txtServer"
        Me.txtServer.Size = New System.Drawing.Size(288, 20)
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(300, 59)
        Me.Label4.Name = "Label4"
        Me.Label4.Text = "Datenbank:"
        '
        'cmbDatenbank
        '
        Me.cmbDatenbank.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "SQL_DATENBANK", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.cmbDatenbank.Location = New System.Drawing.Point(303, 75)
        Me.cmbDatenbank.Name = "cmbDatenbank"
        Me.cmbDatenbank.Size = New System.Drawing.Size(253, 21)
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 103)
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "Benutzername:"
        '
        'txtUser
        '
        Me.txtUser.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "SQL_USER", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtUser.Location = New System.Drawing.Point(9, 119)
        Me.txtUser.Name = "txtUser"
        Me.txtUser.Size = New System.Drawing.Size(118, 20)
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(140, 103)
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "Passwort:"
        '
        'txtPasswort
        '
        Me.txtPasswort.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "SQL_PW", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtPasswort.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtPasswort.Location = New System.Drawing.Point(143, 119)
        Me.txtPasswort.Name = "txtPasswort"
        Me.txtPasswort.Size = New System.Drawing.Size(100, 20)
        '
        'BtnConnect
        '
        Me.BtnConnect.UseVisualStyleBackColor = True
        Me.BtnConnect.Location = New System.Drawing.Point(303, 117)
        Me.BtnConnect.Name = "BtnConnect"
        Me.BtnConnect.Size = New System.Drawing.Size(253, 23)
        Me.BtnConnect.Text = "Verbindung zur Datenbank herstellen"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(6, 150)
        Me.Label14.Name = "Label14"
        Me.Label14.Text = "Konfigurationsordner:"
        '
        'txtConfigPath
        '
        Me.txtConfigPath.[ReadOnly] = True
        Me.txtConfigPath.Location = New System.Drawing.Point(130, 147)
        Me.txtConfigPath.Name = "txtConfigPath"
        Me.txtConfigPath.Size = New System.Drawing.Size(426, 20)
        '
        'Button2
        '
        Me.Button2.UseVisualStyleBackColor = True
        Me.Button2.Location = New System.Drawing.Point(562, 145)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.Text = "Öffnen"
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.TBMANDANTENDataGridView)
        Me.GroupBox12.Controls.Add(Me.SUPPLYWATCHCheckBox)
        Me.GroupBox12.Controls.Add(Me.FLEETWATCHCheckBox)
        Me.GroupBox12.Controls.Add(Me.NAMETextBox)
        Me.GroupBox12.Controls.Add(NAMELabel)
        Me.GroupBox12.Controls.Add(Me.NAME_LANGTextBox)
        Me.GroupBox12.Controls.Add(NAME_LANGLabel)
        Me.GroupBox12.Controls.Add(Me.KENNZEICHENTextBox)
        Me.GroupBox12.Controls.Add(KENNZEICHENLabel)
        Me.GroupBox12.Controls.Add(Me.FILTERTextBox)
        Me.GroupBox12.Controls.Add(FILTERLabel)
        Me.GroupBox12.Controls.Add(Me.GEAENDERTWERTextBox1)
        Me.GroupBox12.Controls.Add(GEAENDERTWERLabel1)
        Me.GroupBox12.Controls.Add(Me.TBMANDANTENBindingNavigator)
        Me.GroupBox12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "Mandanten"
        '
        'TBMANDANTENBindingNavigator
        '
        Me.TBMANDANTENBindingNavigator.AddNewItem = Nothing
        Me.TBMANDANTENBindingNavigator.BindingSource = Me.TBMANDANTENBindingSource
        Me.TBMANDANTENBindingNavigator.CountItem = Me.BindingNavigatorCountItem4
        Me.TBMANDANTENBindingNavigator.DeleteItem = Nothing
        Me.TBMANDANTENBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem4, Me.BindingNavigatorMovePreviousItem4, Me.BindingNavigatorSeparator12, Me.BindingNavigatorPositionItem4, Me.BindingNavigatorCountItem4, Me.BindingNavigatorSeparator13, Me.BindingNavigatorMoveNextItem4, Me.BindingNavigatorMoveLastItem4, Me.BindingNavigatorSeparator14, Me.BindingNavigatorAddNewItem, Me.ToolStripButton1})
        Me.TBMANDANTENBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem4
        Me.TBMANDANTENBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem4
        Me.TBMANDANTENBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem4
        Me.TBMANDANTENBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem4
        Me.TBMANDANTENBindingNavigator.Name = "TBMANDANTENBindingNavigator"
        Me.TBMANDANTENBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem4
        Me.TBMANDANTENBindingNavigator.Text = "TBMANDANTENBindingNavigator"
        '
        'BindingNavigatorCountItem4
        '
        Me.BindingNavigatorCountItem4.Name = "BindingNavigatorCountItem4"
        Me.BindingNavigatorCountItem4.Text = "von {0}"
        Me.BindingNavigatorCountItem4.ToolTipText = "Die Gesamtanzahl der Elemente."
        '
        'BindingNavigatorMoveFirstItem4
        '
        Me.BindingNavigatorMoveFirstItem4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem4.Image = My.Resources.Resources.arrow_back_16xLG
        Me.BindingNavigatorMoveFirstItem4.Name = "BindingNavigatorMoveFirstItem4"
        Me.BindingNavigatorMoveFirstItem4.Text = "Erste verschieben"
        '
        'BindingNavigatorMovePreviousItem4
        '
        Me.BindingNavigatorMovePreviousItem4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem4.Image = My.Resources.Resources.arrow_back_16xLG
        Me.BindingNavigatorMovePreviousItem4.Name = "BindingNavigatorMovePreviousItem4"
        Me.BindingNavigatorMovePreviousItem4.Text = "Vorherige verschieben"
        '
        'BindingNavigatorSeparator12
        '
        Me.BindingNavigatorSeparator12.Name = "BindingNavigatorSeparator12"
        '
        'BindingNavigatorPositionItem4
        '
        Me.BindingNavigatorPositionItem4.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem4.AutoSize = False
        Me.BindingNavigatorPositionItem4.Name = "BindingNavigatorPositionItem4"
        Me.BindingNavigatorPositionItem4.Size = New System.Drawing.Size(50, 23)
        Me.BindingNavigatorPositionItem4.Text = "0"
        Me.BindingNavigatorPositionItem4.ToolTipText = "Aktuelle Position"
        '
        'BindingNavigatorSeparator13
        '
        Me.BindingNavigatorSeparator13.Name = "BindingNavigatorSeparator13"
        '
        'BindingNavigatorMoveNextItem4
        '
        Me.BindingNavigatorMoveNextItem4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem4.Image = My.Resources.Resources.arrow_Forward_16xLG
        Me.BindingNavigatorMoveNextItem4.Name = "BindingNavigatorMoveNextItem4"
        Me.BindingNavigatorMoveNextItem4.Text = "Nächste verschieben"
        '
        'BindingNavigatorMoveLastItem4
        '
        Me.BindingNavigatorMoveLastItem4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem4.Image = My.Resources.Resources.arrow_Forward_16xMD
        Me.BindingNavigatorMoveLastItem4.Name = "BindingNavigatorMoveLastItem4"
        Me.BindingNavigatorMoveLastItem4.Text = "Letzte verschieben"
        '
        'BindingNavigatorSeparator14
        '
        Me.BindingNavigatorSeparator14.Name = "BindingNavigatorSeparator14"
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = My.Resources.Resources.table_add
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.Text = "Neu hinzufügen"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.ImageAndText
        Me.ToolStripButton1.Image = My.Resources.Resources.save
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Text = "Speichern"
        '
        'TBMANDANTENDataGridView
        '
        Me.TBMANDANTENDataGridView.AllowUserToAddRows = False
        Me.TBMANDANTENDataGridView.AllowUserToDeleteRows = False
        Me.TBMANDANTENDataGridView.AutoGenerateColumns = False
        Me.TBMANDANTENDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TBMANDANTENDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn23, Me.DataGridViewCheckBoxColumn1, Me.DataGridViewCheckBoxColumn2, Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn25})
        Me.TBMANDANTENDataGridView.DataSource = Me.TBMANDANTENBindingSource
        Me.TBMANDANTENDataGridView.Dock = System.Windows.Forms.DockStyle.Left
        Me.TBMANDANTENDataGridView.Name = "TBMANDANTENDataGridView"
        Me.TBMANDANTENDataGridView.ReadOnly = True
        Me.TBMANDANTENDataGridView.Size = New System.Drawing.Size(600, 300)
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "NAME"
        Me.DataGridViewTextBoxColumn21.HeaderText = "NAME"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn21.ReadOnly = True
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "NAME_LANG"
        Me.DataGridViewTextBoxColumn22.HeaderText = "NAME_LANG"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        Me.DataGridViewTextBoxColumn22.ReadOnly = True
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "KENNZEICHEN"
        Me.DataGridViewTextBoxColumn23.HeaderText = "KENNZEICHEN"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        Me.DataGridViewTextBoxColumn23.ReadOnly = True
        '
        'DataGridViewCheckBoxColumn1
        '
        Me.DataGridViewCheckBoxColumn1.DataPropertyName = "FLEETWATCH"
        Me.DataGridViewCheckBoxColumn1.HeaderText = "FLEETWATCH"
        Me.DataGridViewCheckBoxColumn1.Name = "DataGridViewCheckBoxColumn1"
        Me.DataGridViewCheckBoxColumn1.ReadOnly = True
        '
        'DataGridViewCheckBoxColumn2
        '
        Me.DataGridViewCheckBoxColumn2.DataPropertyName = "SUPPLYWATCH"
        Me.DataGridViewCheckBoxColumn2.HeaderText = "SUPPLYWATCH"
        Me.DataGridViewCheckBoxColumn2.Name = "DataGridViewCheckBoxColumn2"
        Me.DataGridViewCheckBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "FILTER"
        Me.DataGridViewTextBoxColumn24.HeaderText = "FILTER"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        Me.DataGridViewTextBoxColumn24.ReadOnly = True
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "GEAENDERTWER"
        Me.DataGridViewTextBoxColumn25.HeaderText = "GEAENDERTWER"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        Me.DataGridViewTextBoxColumn25.ReadOnly = True
        '
        'NAMELabel
        '
        NAMELabel.AutoSize = True
        NAMELabel.Location = New System.Drawing.Point(620, 50)
        NAMELabel.Name = "NAMELabel"
        NAMELabel.Text = "Name:"
        '
        'NAMETextBox
        '
        Me.NAMETextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TBMANDANTENBindingSource, "NAME", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NAMETextBox.Location = New System.Drawing.Point(720, 47)
        Me.NAMETextBox.Name = "NAMETextBox"
        Me.NAMETextBox.Size = New System.Drawing.Size(250, 20)
        '
        'NAME_LANGLabel
        '
        NAME_LANGLabel.AutoSize = True
        NAME_LANGLabel.Location = New System.Drawing.Point(620, 76)
        NAME_LANGLabel.Name = "NAME_LANGLabel"
        NAME_LANGLabel.Text = "Name lang:"
        '
        'NAME_LANGTextBox
        '
        Me.NAME_LANGTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TBMANDANTENBindingSource, "NAME_LANG", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NAME_LANGTextBox.Location = New System.Drawing.Point(720, 73)
        Me.NAME_LANGTextBox.Name = "NAME_LANGTextBox"
        Me.NAME_LANGTextBox.Size = New System.Drawing.Size(250, 20)
        '
        'KENNZEICHENLabel
        '
        KENNZEICHENLabel.AutoSize = True
        KENNZEICHENLabel.Location = New System.Drawing.Point(620, 102)
        KENNZEICHENLabel.Name = "KENNZEICHENLabel"
        KENNZEICHENLabel.Text = "Kennzeichen:"
        '
        'KENNZEICHENTextBox
        '
        Me.KENNZEICHENTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TBMANDANTENBindingSource, "KENNZEICHEN", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.KENNZEICHENTextBox.Location = New System.Drawing.Point(720, 99)
        Me.KENNZEICHENTextBox.Name = "KENNZEICHENTextBox"
        Me.KENNZEICHENTextBox.Size = New System.Drawing.Size(250, 20)
        '
        'FILTERLabel
        '
        FILTERLabel.AutoSize = True
        FILTERLabel.Location = New System.Drawing.Point(620, 128)
        FILTERLabel.Name = "FILTERLabel"
        FILTERLabel.Text = "Filter:"
        '
        'FILTERTextBox
        '
        Me.FILTERTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TBMANDANTENBindingSource, "FILTER", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.FILTERTextBox.Location = New System.Drawing.Point(720, 125)
        Me.FILTERTextBox.Name = "FILTERTextBox"
        Me.FILTERTextBox.Size = New System.Drawing.Size(250, 20)
        '
        'GEAENDERTWERLabel1
        '
        GEAENDERTWERLabel1.AutoSize = True
        GEAENDERTWERLabel1.Location = New System.Drawing.Point(620, 154)
        GEAENDERTWERLabel1.Name = "GEAENDERTWERLabel1"
        GEAENDERTWERLabel1.Text = "Geändert von:"
        '
        'GEAENDERTWERTextBox1
        '
        Me.GEAENDERTWERTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TBMANDANTENBindingSource, "GEAENDERTWER", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.GEAENDERTWERTextBox1.[ReadOnly] = True
        Me.GEAENDERTWERTextBox1.Location = New System.Drawing.Point(720, 151)
        Me.GEAENDERTWERTextBox1.Name = "GEAENDERTWERTextBox1"
        Me.GEAENDERTWERTextBox1.Size = New System.Drawing.Size(250, 20)
        '
        'FLEETWATCHCheckBox
        '
        Me.FLEETWATCHCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.TBMANDANTENBindingSource, "FLEETWATCH", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.FLEETWATCHCheckBox.AutoSize = True
        Me.FLEETWATCHCheckBox.Location = New System.Drawing.Point(720, 180)
        Me.FLEETWATCHCheckBox.Name = "FLEETWATCHCheckBox"
        Me.FLEETWATCHCheckBox.Text = "FLEETWATCH"
        '
        'SUPPLYWATCHCheckBox
        '
        Me.SUPPLYWATCHCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.TBMANDANTENBindingSource, "SUPPLYWATCH", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.SUPPLYWATCHCheckBox.AutoSize = True
        Me.SUPPLYWATCHCheckBox.Location = New System.Drawing.Point(720, 204)
        Me.SUPPLYWATCHCheckBox.Name = "SUPPLYWATCHCheckBox"
        Me.SUPPLYWATCHCheckBox.Text = "SUPPLYWATCH"
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.spltC_Vertrag_Produkt)
        Me.TabPage1.Controls.Add(Me.Splitter1)
        Me.TabPage1.Controls.Add(Me.Panel3)
        Me.TabPage1.Controls.Add(Me.GroupBox9)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Text = "Supply-Definition"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.btnaddgeraete_SupplyZO)
        Me.GroupBox9.Controls.Add(Me.txtSchwellenwert)
        Me.GroupBox9.Controls.Add(Me.Label18)
        Me.GroupBox9.Controls.Add(Me.txtPartnumerORDER)
        Me.GroupBox9.Controls.Add(Me.Label19)
        Me.GroupBox9.Controls.Add(Me.txtPartnumber)
        Me.GroupBox9.Controls.Add(Me.Label17)
        Me.GroupBox9.Controls.Add(Me.cmbSupplyDefinition)
        Me.GroupBox9.Controls.Add(Me.Label16)
        Me.GroupBox9.Controls.Add(Me.cmbModelle_WH)
        Me.GroupBox9.Controls.Add(Me.Label15)
        Me.GroupBox9.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(1000, 100)
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Geräte-Supply-Zuordnung"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(6, 22)
        Me.Label15.Name = "Label15"
        Me.Label15.Text = "Modell:"
        '
        'cmbModelle_WH
        '
        Me.cmbModelle_WH.DataSource = Me.TBWH_MODELLBindingSource
        Me.cmbModelle_WH.DisplayMember = "GERAET_BEZ"
        Me.cmbModelle_WH.ValueMember = "GERAET_BEZ"
        Me.cmbModelle_WH.Location = New System.Drawing.Point(110, 19)
        Me.cmbModelle_WH.Name = "cmbModelle_WH"
        Me.cmbModelle_WH.Size = New System.Drawing.Size(250, 21)
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(370, 22)
        Me.Label16.Name = "Label16"
        Me.Label16.Text = "Supply-Typ:"
        '
        'cmbSupplyDefinition
        '
        Me.cmbSupplyDefinition.DataSource = Me.TBSUPPLY_DEFINITIONBindingSource
        Me.cmbSupplyDefinition.DisplayMember = "SUPPLY_BEZ"
        Me.cmbSupplyDefinition.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSupplyDefinition.ValueMember = "GUID"
        Me.cmbSupplyDefinition.Location = New System.Drawing.Point(450, 19)
        Me.cmbSupplyDefinition.Name = "cmbSupplyDefinition"
        Me.cmbSupplyDefinition.Size = New System.Drawing.Size(200, 21)
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(6, 49)
        Me.Label17.Name = "Label17"
        Me.Label17.Text = "Partnumber:"
        '
        'txtPartnumber
        '
        Me.txtPartnumber.Location = New System.Drawing.Point(110, 46)
        Me.txtPartnumber.Name = "txtPartnumber"
        Me.txtPartnumber.Size = New System.Drawing.Size(150, 20)
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(270, 49)
        Me.Label19.Name = "Label19"
        Me.Label19.Text = "Partnumber Bestellung:"
        '
        'txtPartnumerORDER
        '
        Me.txtPartnumerORDER.Location = New System.Drawing.Point(400, 46)
        Me.txtPartnumerORDER.Name = "txtPartnumerORDER"
        Me.txtPartnumerORDER.Size = New System.Drawing.Size(150, 20)
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(560, 49)
        Me.Label18.Name = "Label18"
        Me.Label18.Text = "Schwellenwert:"
        '
        'txtSchwellenwert
        '
        Me.txtSchwellenwert.Location = New System.Drawing.Point(650, 46)
        Me.txtSchwellenwert.Name = "txtSchwellenwert"
        Me.txtSchwellenwert.Size = New System.Drawing.Size(60, 20)
        '
        'btnaddgeraete_SupplyZO
        '
        Me.btnaddgeraete_SupplyZO.UseVisualStyleBackColor = True
        Me.btnaddgeraete_SupplyZO.Location = New System.Drawing.Point(110, 72)
        Me.btnaddgeraete_SupplyZO.Name = "btnaddgeraete_SupplyZO"
        Me.btnaddgeraete_SupplyZO.Size = New System.Drawing.Size(150, 23)
        Me.btnaddgeraete_SupplyZO.Text = "Zuordnung anlegen"
        '
        'Panel3
        '
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(600, 500)
        Me.Panel3.Controls.Add(Me.GridControlSupplyZuordnung)
        Me.Panel3.Controls.Add(Me.VWGeraet_Supply_ZuordnungBindingNavigator)
        '
        'GridControlSupplyZuordnung
        '
        Me.GridControlSupplyZuordnung.DataSource = Me.VWGeraet_Supply_ZuordnungBindingSource
        Me.GridControlSupplyZuordnung.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControlSupplyZuordnung.MainView = Me.GridViewSupplyZuordnung
        Me.GridControlSupplyZuordnung.Name = "GridControlSupplyZuordnung"
        Me.GridControlSupplyZuordnung.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewSupplyZuordnung})
        '
        'GridViewSupplyZuordnung
        '
        Me.GridViewSupplyZuordnung.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colGUID2, Me.colGERAET_BEZ1, Me.colSUPPLY_BEZ1, Me.colPARTNUMBER1, Me.colPARTNUMBER_ORDER, Me.colSCHWELLENWERT1})
        Me.GridViewSupplyZuordnung.GridControl = Me.GridControlSupplyZuordnung
        Me.GridViewSupplyZuordnung.Name = "GridViewSupplyZuordnung"
        Me.GridViewSupplyZuordnung.OptionsView.ShowGroupPanel = False
        '
        'colGUID2
        '
        Me.colGUID2.FieldName = "GUID"
        Me.colGUID2.Name = "colGUID2"
        Me.colGUID2.Visible = True
        Me.colGUID2.VisibleIndex = 0
        '
        'colGERAET_BEZ1
        '
        Me.colGERAET_BEZ1.FieldName = "GERAET_BEZ"
        Me.colGERAET_BEZ1.Name = "colGERAET_BEZ1"
        Me.colGERAET_BEZ1.Visible = True
        Me.colGERAET_BEZ1.VisibleIndex = 1
        '
        'colSUPPLY_BEZ1
        '
        Me.colSUPPLY_BEZ1.FieldName = "SUPPLY_BEZ"
        Me.colSUPPLY_BEZ1.Name = "colSUPPLY_BEZ1"
        Me.colSUPPLY_BEZ1.Visible = True
        Me.colSUPPLY_BEZ1.VisibleIndex = 2
        '
        'colPARTNUMBER1
        '
        Me.colPARTNUMBER1.FieldName = "PARTNUMBER"
        Me.colPARTNUMBER1.Name = "colPARTNUMBER1"
        Me.colPARTNUMBER1.Visible = True
        Me.colPARTNUMBER1.VisibleIndex = 3
        '
        'colPARTNUMBER_ORDER
        '
        Me.colPARTNUMBER_ORDER.FieldName = "PARTNUMBER_ORDER"
        Me.colPARTNUMBER_ORDER.Name = "colPARTNUMBER_ORDER"
        Me.colPARTNUMBER_ORDER.Visible = True
        Me.colPARTNUMBER_ORDER.VisibleIndex = 4
        '
        'colSCHWELLENWERT1
        '
        Me.colSCHWELLENWERT1.FieldName = "SCHWELLENWERT"
        Me.colSCHWELLENWERT1.Name = "colSCHWELLENWERT1"
        Me.colSCHWELLENWERT1.Visible = True
        Me.colSCHWELLENWERT1.VisibleIndex = 5
        '
        'VWGeraet_Supply_ZuordnungBindingNavigator
        '
        Me.VWGeraet_Supply_ZuordnungBindingNavigator.AddNewItem = Nothing
        Me.VWGeraet_Supply_ZuordnungBindingNavigator.BindingSource = Me.VWGeraet_Supply_ZuordnungBindingSource
        Me.VWGeraet_Supply_ZuordnungBindingNavigator.CountItem = Me.ToolStripLabel6
        Me.VWGeraet_Supply_ZuordnungBindingNavigator.DeleteItem = Nothing
        Me.VWGeraet_Supply_ZuordnungBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton23, Me.ToolStripButton24, Me.ToolStripSeparator19, Me.ToolStripTextBox6, Me.ToolStripLabel6, Me.ToolStripSeparator20, Me.ToolStripButton25, Me.ToolStripButton26, Me.ToolStripSeparator21, Me.ToolStripButton28, Me.ToolStripButton29})
        Me.VWGeraet_Supply_ZuordnungBindingNavigator.MoveFirstItem = Me.ToolStripButton23
        Me.VWGeraet_Supply_ZuordnungBindingNavigator.MoveLastItem = Me.ToolStripButton26
        Me.VWGeraet_Supply_ZuordnungBindingNavigator.MoveNextItem = Me.ToolStripButton25
        Me.VWGeraet_Supply_ZuordnungBindingNavigator.MovePreviousItem = Me.ToolStripButton24
        Me.VWGeraet_Supply_ZuordnungBindingNavigator.Name = "VWGeraet_Supply_ZuordnungBindingNavigator"
        Me.VWGeraet_Supply_ZuordnungBindingNavigator.PositionItem = Me.ToolStripTextBox6
        Me.VWGeraet_Supply_ZuordnungBindingNavigator.Text = "VWGeraet_Supply_ZuordnungBindingNavigator"
        '
        'ToolStripLabel6
        '
        Me.ToolStripLabel6.Name = "ToolStripLabel6"
        Me.ToolStripLabel6.Text = "von {0}"
        Me.ToolStripLabel6.ToolTipText = "Die Gesamtanzahl der Elemente."
        '
        'ToolStripButton23
        '
        Me.ToolStripButton23.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton23.Image = My.Resources.Resources.arrow_back_16xLG
        Me.ToolStripButton23.Name = "ToolStripButton23"
        Me.ToolStripButton23.Text = "Erste verschieben"
        '
        'ToolStripButton24
        '
        Me.ToolStripButton24.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton24.Image = My.Resources.Resources.arrow_back_16xLG
        Me.ToolStripButton24.Name = "ToolStripButton24"
        Me.ToolStripButton24.Text = "Vorherige verschieben"
        '
        'ToolStripSeparator19
        '
        Me.ToolStripSeparator19.Name = "ToolStripSeparator19"
        '
        'ToolStripTextBox6
        '
        Me.ToolStripTextBox6.AccessibleName = "Position"
        Me.ToolStripTextBox6.AutoSize = False
        Me.ToolStripTextBox6.Name = "ToolStripTextBox6"
        Me.ToolStripTextBox6.Size = New System.Drawing.Size(50, 23)
        Me.ToolStripTextBox6.Text = "0"
        Me.ToolStripTextBox6.ToolTipText = "Aktuelle Position"
        '
        'ToolStripSeparator20
        '
        Me.ToolStripSeparator20.Name = "ToolStripSeparator20"
        '
        'ToolStripButton25
        '
        Me.ToolStripButton25.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton25.Image = My.Resources.Resources.arrow_Forward_16xLG
        Me.ToolStripButton25.Name = "ToolStripButton25"
        Me.ToolStripButton25.Text = "Nächste verschieben"
        '
        'ToolStripButton26
        '
        Me.ToolStripButton26.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton26.Image = My.Resources.Resources.arrow_Forward_16xMD
        Me.ToolStripButton26.Name = "ToolStripButton26"
        Me.ToolStripButton26.Text = "Letzte verschieben"
        '
        'ToolStripSeparator21
        '
        Me.ToolStripSeparator21.Name = "ToolStripSeparator21"
        '
        'ToolStripButton28
        '
        Me.ToolStripButton28.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.ImageAndText
        Me.ToolStripButton28.Image = My.Resources.Resources.refresh_16xLG
        Me.ToolStripButton28.Name = "ToolStripButton28"
        Me.ToolStripButton28.Text = "Aktualisieren"
        '
        'ToolStripButton29
        '
        Me.ToolStripButton29.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.ImageAndText
        Me.ToolStripButton29.Image = My.Resources.Resources.Delete1
        Me.ToolStripButton29.Name = "ToolStripButton29"
        Me.ToolStripButton29.Text = "Löschen"
        '
        'Splitter1
        '
        Me.Splitter1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Splitter1.Name = "Splitter1"
        Me.Splitter1.Size = New System.Drawing.Size(3, 500)
        '
        'spltC_Vertrag_Produkt
        '
        Me.spltC_Vertrag_Produkt.Dock = System.Windows.Forms.DockStyle.Fill
        Me.spltC_Vertrag_Produkt.Name = "spltC_Vertrag_Produkt"
        Me.spltC_Vertrag_Produkt.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.spltC_Vertrag_Produkt.Panel1.Controls.Add(Me.GridControlVertraege)
        Me.spltC_Vertrag_Produkt.Panel1.Controls.Add(Me.TBVERTRAEGEBindingNavigator)
        Me.spltC_Vertrag_Produkt.Panel2.Controls.Add(Me.GridControlProduktVertrag)
        Me.spltC_Vertrag_Produkt.Panel2.Controls.Add(Me.TBPRODUKT_VERTRAGBindingNavigator)
        '
        'GridControlVertraege
        '
        Me.GridControlVertraege.DataSource = Me.TBVERTRAEGEBindingSource
        Me.GridControlVertraege.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControlVertraege.MainView = Me.GridViewVertraege
        Me.GridControlVertraege.Name = "GridControlVertraege"
        Me.GridControlVertraege.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewVertraege})
        '
        'GridViewVertraege
        '
        Me.GridViewVertraege.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colGUID1, Me.colVERTRAGSNR1, Me.colERFASSTWER1, Me.colERFASSTWANN3})
        Me.GridViewVertraege.GridControl = Me.GridControlVertraege
        Me.GridViewVertraege.Name = "GridViewVertraege"
        Me.GridViewVertraege.OptionsBehavior.Editable = False
        Me.GridViewVertraege.OptionsView.ShowGroupPanel = False
        '
        'colGUID1
        '
        Me.colGUID1.FieldName = "GUID"
        Me.colGUID1.Name = "colGUID1"
        Me.colGUID1.Visible = True
        Me.colGUID1.VisibleIndex = 0
        '
        'colVERTRAGSNR1
        '
        Me.colVERTRAGSNR1.FieldName = "VERTRAGSNR"
        Me.colVERTRAGSNR1.Name = "colVERTRAGSNR1"
        Me.colVERTRAGSNR1.Visible = True
        Me.colVERTRAGSNR1.VisibleIndex = 1
        '
        'colERFASSTWER1
        '
        Me.colERFASSTWER1.FieldName = "ERFASSTWER"
        Me.colERFASSTWER1.Name = "colERFASSTWER1"
        Me.colERFASSTWER1.Visible = True
        Me.colERFASSTWER1.VisibleIndex = 2
        '
        'colERFASSTWANN3
        '
        Me.colERFASSTWANN3.FieldName = "ERFASSTWANN"
        Me.colERFASSTWANN3.Name = "colERFASSTWANN3"
        Me.colERFASSTWANN3.Visible = True
        Me.colERFASSTWANN3.VisibleIndex = 3
        '
        'TBVERTRAEGEBindingNavigator
        '
        Me.TBVERTRAEGEBindingNavigator.AddNewItem = Nothing
        Me.TBVERTRAEGEBindingNavigator.BindingSource = Me.TBVERTRAEGEBindingSource
        Me.TBVERTRAEGEBindingNavigator.CountItem = Me.BindingNavigatorCountItem5
        Me.TBVERTRAEGEBindingNavigator.DeleteItem = Nothing
        Me.TBVERTRAEGEBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem5, Me.BindingNavigatorMovePreviousItem5, Me.BindingNavigatorSeparator15, Me.BindingNavigatorPositionItem5, Me.BindingNavigatorCountItem5, Me.BindingNavigatorSeparator16, Me.BindingNavigatorMoveNextItem5, Me.BindingNavigatorMoveLastItem5, Me.BindingNavigatorSeparator17, Me.tsbn_refresh_Vertraege, Me.tsbtn_showImport})
        Me.TBVERTRAEGEBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem5
        Me.TBVERTRAEGEBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem5
        Me.TBVERTRAEGEBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem5
        Me.TBVERTRAEGEBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem5
        Me.TBVERTRAEGEBindingNavigator.Name = "TBVERTRAEGEBindingNavigator"
        Me.TBVERTRAEGEBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem5
        Me.TBVERTRAEGEBindingNavigator.Text = "TBVERTRAEGEBindingNavigator"
        '
        'BindingNavigatorCountItem5
        '
        Me.BindingNavigatorCountItem5.Name = "BindingNavigatorCountItem5"
        Me.BindingNavigatorCountItem5.Text = "von {0}"
        Me.BindingNavigatorCountItem5.ToolTipText = "Die Gesamtanzahl der Elemente."
        '
        'BindingNavigatorMoveFirstItem5
        '
        Me.BindingNavigatorMoveFirstItem5.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem5.Image = My.Resources.Resources.arrow_back_16xLG
        Me.BindingNavigatorMoveFirstItem5.Name = "BindingNavigatorMoveFirstItem5"
        Me.BindingNavigatorMoveFirstItem5.Text = "Erste verschieben"
        '
        'BindingNavigatorMovePreviousItem5
        '
        Me.BindingNavigatorMovePreviousItem5.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem5.Image = My.Resources.Resources.arrow_back_16xLG
        Me.BindingNavigatorMovePreviousItem5.Name = "BindingNavigatorMovePreviousItem5"
        Me.BindingNavigatorMovePreviousItem5.Text = "Vorherige verschieben"
        '
        'BindingNavigatorSeparator15
        '
        Me.BindingNavigatorSeparator15.Name = "BindingNavigatorSeparator15"
        '
        'BindingNavigatorPositionItem5
        '
        Me.BindingNavigatorPositionItem5.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem5.AutoSize = False
        Me.BindingNavigatorPositionItem5.Name = "BindingNavigatorPositionItem5"
        Me.BindingNavigatorPositionItem5.Size = New System.Drawing.Size(50, 23)
        Me.BindingNavigatorPositionItem5.Text = "0"
        Me.BindingNavigatorPositionItem5.ToolTipText = "Aktuelle Position"
        '
        'BindingNavigatorSeparator16
        '
        Me.BindingNavigatorSeparator16.Name = "BindingNavigatorSeparator16"
        '
        'BindingNavigatorMoveNextItem5
        '
        Me.BindingNavigatorMoveNextItem5.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem5.Image = My.Resources.Resources.arrow_Forward_16xLG
        Me.BindingNavigatorMoveNextItem5.Name = "BindingNavigatorMoveNextItem5"
        Me.BindingNavigatorMoveNextItem5.Text = "Nächste verschieben"
        '
        'BindingNavigatorMoveLastItem5
        '
        Me.BindingNavigatorMoveLastItem5.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem5.Image = My.Resources.Resources.arrow_Forward_16xMD
        Me.BindingNavigatorMoveLastItem5.Name = "BindingNavigatorMoveLastItem5"
        Me.BindingNavigatorMoveLastItem5.Text = "Letzte verschieben"
        '
        'BindingNavigatorSeparator17
        '
        Me.BindingNavigatorSeparator17.Name = "BindingNavigatorSeparator17"
        '
        'tsbn_refresh_Vertraege
        '
        Me.tsbn_refresh_Vertraege.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.ImageAndText
        Me.tsbn_refresh_Vertraege.Image = My.Resources.Resources.refresh_16xLG
        Me.tsbn_refresh_Vertraege.Name = "tsbn_refresh_Vertraege"
        Me.tsbn_refresh_Vertraege.Text = "Aktualisieren"
        '
        'tsbtn_showImport
        '
        Me.tsbtn_showImport.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.ImageAndText
        Me.tsbtn_showImport.Image = My.Resources.Resources.table_add
        Me.tsbtn_showImport.Name = "tsbtn_showImport"
        Me.tsbtn_showImport.Text = "Produkt-Import"
        '
        'GridControlProduktVertrag
        '
        Me.GridControlProduktVertrag.DataSource = Me.TBPRODUKT_VERTRAGBindingSource
        Me.GridControlProduktVertrag.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControlProduktVertrag.MainView = Me.GridViewProduktVertrag
        Me.GridControlProduktVertrag.Name = "GridControlProduktVertrag"
        Me.GridControlProduktVertrag.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewProduktVertrag})
        '
        'GridViewProduktVertrag
        '
        Me.GridViewProduktVertrag.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colGUID3, Me.colSERIEN_NR2, Me.colPRODUKT_NR, Me.colMODELL_NAME})
        Me.GridViewProduktVertrag.GridControl = Me.GridControlProduktVertrag
        Me.GridViewProduktVertrag.Name = "GridViewProduktVertrag"
        Me.GridViewProduktVertrag.OptionsBehavior.Editable = False
        Me.GridViewProduktVertrag.OptionsView.ShowGroupPanel = False
        '
        'colGUID3
        '
        Me.colGUID3.FieldName = "GUID"
        Me.colGUID3.Name = "colGUID3"
        Me.colGUID3.Visible = True
        Me.colGUID3.VisibleIndex = 0
        '
        'colSERIEN_NR2
        '
        Me.colSERIEN_NR2.FieldName = "SERIEN_NR"
        Me.colSERIEN_NR2.Name = "colSERIEN_NR2"
        Me.colSERIEN_NR2.Visible = True
        Me.colSERIEN_NR2.VisibleIndex = 1
        '
        'colPRODUKT_NR
        '
        Me.colPRODUKT_NR.FieldName = "PRODUKT_NR"
        Me.colPRODUKT_NR.Name = "colPRODUKT_NR"
        Me.colPRODUKT_NR.Visible = True
        Me.colPRODUKT_NR.VisibleIndex = 2
        '
        'colMODELL_NAME
        '
        Me.colMODELL_NAME.FieldName = "MODELL_NAME"
        Me.colMODELL_NAME.Name = "colMODELL_NAME"
        Me.colMODELL_NAME.Visible = True
        Me.colMODELL_NAME.VisibleIndex = 3
        '
        'TBPRODUKT_VERTRAGBindingNavigator
        '
        Me.TBPRODUKT_VERTRAGBindingNavigator.AddNewItem = Nothing
        Me.TBPRODUKT_VERTRAGBindingNavigator.BindingSource = Me.TBPRODUKT_VERTRAGBindingSource
        Me.TBPRODUKT_VERTRAGBindingNavigator.CountItem = Me.BindingNavigatorCountItem6
        Me.TBPRODUKT_VERTRAGBindingNavigator.DeleteItem = Nothing
        Me.TBPRODUKT_VERTRAGBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem6, Me.BindingNavigatorMovePreviousItem6, Me.BindingNavigatorSeparator18, Me.BindingNavigatorPositionItem6, Me.BindingNavigatorCountItem6, Me.BindingNavigatorSeparator19, Me.BindingNavigatorMoveNextItem6, Me.BindingNavigatorMoveLastItem6, Me.BindingNavigatorSeparator20})
        Me.TBPRODUKT_VERTRAGBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem6
        Me.TBPRODUKT_VERTRAGBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem6
        Me.TBPRODUKT_VERTRAGBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem6
        Me.TBPRODUKT_VERTRAGBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem6
        Me.TBPRODUKT_VERTRAGBindingNavigator.Name = "TBPRODUKT_VERTRAGBindingNavigator"
        Me.TBPRODUKT_VERTRAGBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem6
        Me.TBPRODUKT_VERTRAGBindingNavigator.Text = "TBPRODUKT_VERTRAGBindingNavigator"
        '
        'BindingNavigatorCountItem6
        '
        Me.BindingNavigatorCountItem6.Name = "BindingNavigatorCountItem6"
        Me.BindingNavigatorCountItem6.Text = "von {0}"
        Me.BindingNavigatorCountItem6.ToolTipText = "Die Gesamtanzahl der Elemente."
        '
        'BindingNavigatorMoveFirstItem6
        '
        Me.BindingNavigatorMoveFirstItem6.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem6.Image = My.Resources.Resources.arrow_back_16xLG
        Me.BindingNavigatorMoveFirstItem6.Name = "BindingNavigatorMoveFirstItem6"
        Me.BindingNavigatorMoveFirstItem6.Text = "Erste verschieben"
        '
        'BindingNavigatorMovePreviousItem6
        '
        Me.BindingNavigatorMovePreviousItem6.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem6.Image = My.Resources.Resources.arrow_back_16xLG
        Me.BindingNavigatorMovePreviousItem6.Name = "BindingNavigatorMovePreviousItem6"
        Me.BindingNavigatorMovePreviousItem6.Text = "Vorherige verschieben"
        '
        'BindingNavigatorSeparator18
        '
        Me.BindingNavigatorSeparator18.Name = "BindingNavigatorSeparator18"
        '
        'BindingNavigatorPositionItem6
        '
        Me.BindingNavigatorPositionItem6.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem6.AutoSize = False
        Me.BindingNavigatorPositionItem6.Name = "BindingNavigatorPositionItem6"
        Me.BindingNavigatorPositionItem6.Size = New System.Drawing.Size(50, 23)
        Me.BindingNavigatorPositionItem6.Text = "0"
        Me.BindingNavigatorPositionItem6.ToolTipText = "Aktuelle Position"
        '
        'BindingNavigatorSeparator19
        '
        Me.BindingNavigatorSeparator19.Name = "BindingNavigatorSeparator19"
        '
        'BindingNavigatorMoveNextItem6
        '
        Me.BindingNavigatorMoveNextItem6.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem6.Image = My.Resources.Resources.arrow_Forward_16xLG
        Me.BindingNavigatorMoveNextItem6.Name = "BindingNavigatorMoveNextItem6"
        Me.BindingNavigatorMoveNextItem6.Text = "Nächste verschieben"
        '
        'BindingNavigatorMoveLastItem6
        '
        Me.BindingNavigatorMoveLastItem6.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem6.Image = My.Resources.Resources.arrow_Forward_16xMD
        Me.BindingNavigatorMoveLastItem6.Name = "BindingNavigatorMoveLastItem6"
        Me.BindingNavigatorMoveLastItem6.Text = "Letzte verschieben"
        '
        'BindingNavigatorSeparator20
        '
        Me.BindingNavigatorSeparator20.Name = "BindingNavigatorSeparator20"
        '
        'FMMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1200, 760)
        Me.Controls.Add(Me.TCMain)
        Me.Controls.Add(Me.tsbtnSupplyverfolgung)
        Me.Controls.Add(Me.StatusStrip_Main)
        Me.Name = "FMMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "BRAMEVIO"
        Me.StatusStrip_Main.ResumeLayout(False)
        Me.StatusStrip_Main.PerformLayout()
        Me.tsbtnSupplyverfolgung.ResumeLayout(False)
        Me.tsbtnSupplyverfolgung.PerformLayout()
        Me.TCMain.ResumeLayout(False)
        Me.TCMain.PerformLayout()
        CType(Me.MyDataset, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBKONFIGURATIONBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBSTATUSBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBWH_STATUSFILTERBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBMANDANTENBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBGERAETBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBCHANGE_LOG_GERAETBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VWSUPPLIES_GERAETBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ViewSUPPLY_STATUS_VERFOLGUNGBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VWSUPPLIESBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBWH_MARKTBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VWSUPPLIES_2_ORDERBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VWSUPPLY_VERFOLGUNGBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VWRPT_SUPPLIES_TOORDERBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VWSUPPLIES_BESTELLUNG_GESENDETBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBSUPPLY_BESTELLUNGViewBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBSUPPLY_DEFINITIONBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBWH_MODELLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VWGeraet_Supply_ZuordnungBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBVERTRAEGEBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBPRODUKT_VERTRAGBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VWMarkt_VerfolgungBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpBewegungen.ResumeLayout(False)
        Me.tpBewegungen.PerformLayout()
        Me.TCUebersicht.ResumeLayout(False)
        Me.TCUebersicht.PerformLayout()
        Me.tpGeraete.ResumeLayout(False)
        Me.tpGeraete.PerformLayout()
        CType(Me.SCGeraete_Uebersicht, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SCGeraete_Uebersicht.ResumeLayout(False)
        Me.SCGeraete_Uebersicht.PerformLayout()
        CType(Me.TBGERAETBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TBGERAETBindingNavigator.ResumeLayout(False)
        Me.TBGERAETBindingNavigator.PerformLayout()
        Me.SplitContainerGeraet.ResumeLayout(False)
        Me.SplitContainerGeraet.PerformLayout()
        CType(Me.GridControlGeraete, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewGeraete, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBCHANGE_LOG_GERAETDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator1.ResumeLayout(False)
        Me.BindingNavigator1.PerformLayout()
        CType(Me.SplitContainerSupplies, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerSupplies.ResumeLayout(False)
        Me.SplitContainerSupplies.PerformLayout()
        CType(Me.VWSUPPLIES_AKTUELLDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VWSUPPLIES_GERAETBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.VWSUPPLIES_GERAETBindingNavigator.ResumeLayout(False)
        Me.VWSUPPLIES_GERAETBindingNavigator.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingNavigator2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator2.ResumeLayout(False)
        Me.BindingNavigator2.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.GridControlVWSupplies, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewVWSupplies, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.grbStati.ResumeLayout(False)
        Me.grbStati.PerformLayout()
        CType(Me.TBWH_STATUSFILTERDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VWSUPPLIESBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.VWSUPPLIESBindingNavigator.ResumeLayout(False)
        Me.VWSUPPLIESBindingNavigator.PerformLayout()
        Me.tpGeraet_Order.ResumeLayout(False)
        Me.tpGeraet_Order.PerformLayout()
        Me.TCGeraeteOrder.ResumeLayout(False)
        Me.TCGeraeteOrder.PerformLayout()
        Me.tpOrderGeraete.ResumeLayout(False)
        Me.tpOrderGeraete.PerformLayout()
        CType(Me.SPCOrder, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SPCOrder.ResumeLayout(False)
        Me.SPCOrder.PerformLayout()
        CType(Me.GridControlSupplies2Order, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewSupplies2Order, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cmsBestellungen.ResumeLayout(False)
        Me.cmsBestellungen.PerformLayout()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingNavigator3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator3.ResumeLayout(False)
        Me.BindingNavigator3.PerformLayout()
        CType(Me.VWGERAET_ORDERBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.VWGERAET_ORDERBindingNavigator.ResumeLayout(False)
        Me.VWGERAET_ORDERBindingNavigator.PerformLayout()
        Me.tpGeraeteOrderReport.ResumeLayout(False)
        Me.tpGeraeteOrderReport.PerformLayout()
        Me.TabPageBestGesendet.ResumeLayout(False)
        Me.TabPageBestGesendet.PerformLayout()
        CType(Me.GridControlBestellungen_gesendet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewBestellungen_Gesendet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingNavigator4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator4.ResumeLayout(False)
        Me.BindingNavigator4.PerformLayout()
        Me.tpBestellungen.ResumeLayout(False)
        Me.tpBestellungen.PerformLayout()
        CType(Me.GridControlBestellungen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewBestellUebersicht, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        CType(Me.DGTBWH_Markt_Bestellungen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBSUPPLY_BESTELLUNGViewBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TBSUPPLY_BESTELLUNGViewBindingNavigator.ResumeLayout(False)
        Me.TBSUPPLY_BESTELLUNGViewBindingNavigator.PerformLayout()
        Me.TabPageBestell_Import.ResumeLayout(False)
        Me.TabPageBestell_Import.PerformLayout()
        Me.tpVerfolgung.ResumeLayout(False)
        Me.tpVerfolgung.PerformLayout()
        Me.TabControlNachverfolgung.ResumeLayout(False)
        Me.TabControlNachverfolgung.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        CType(Me.GridControlATR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewATR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VWMarkt_VerfolgungBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.VWMarkt_VerfolgungBindingNavigator.ResumeLayout(False)
        Me.VWMarkt_VerfolgungBindingNavigator.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        CType(Me.DGVTBWH_MARKT_VF, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpEinstellungen.ResumeLayout(False)
        Me.tpEinstellungen.PerformLayout()
        Me.TabControlEinstellungen.ResumeLayout(False)
        Me.TabControlEinstellungen.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.TBSTATUSDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBSTATUSBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TBSTATUSBindingNavigator.ResumeLayout(False)
        Me.TBSTATUSBindingNavigator.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        CType(Me.TBSUPPLY_DEFINITIONDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBSUPPLY_DEFINITIONBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TBSUPPLY_DEFINITIONBindingNavigator.ResumeLayout(False)
        Me.TBSUPPLY_DEFINITIONBindingNavigator.PerformLayout()
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage7.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        CType(Me.TBMANDANTENBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TBMANDANTENBindingNavigator.ResumeLayout(False)
        Me.TBMANDANTENBindingNavigator.PerformLayout()
        CType(Me.TBMANDANTENDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.GridControlSupplyZuordnung, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewSupplyZuordnung, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VWGeraet_Supply_ZuordnungBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.VWGeraet_Supply_ZuordnungBindingNavigator.ResumeLayout(False)
        Me.VWGeraet_Supply_ZuordnungBindingNavigator.PerformLayout()
        CType(Me.spltC_Vertrag_Produkt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.spltC_Vertrag_Produkt.ResumeLayout(False)
        Me.spltC_Vertrag_Produkt.PerformLayout()
        CType(Me.GridControlVertraege, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewVertraege, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBVERTRAEGEBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TBVERTRAEGEBindingNavigator.ResumeLayout(False)
        Me.TBVERTRAEGEBindingNavigator.PerformLayout()
        CType(Me.GridControlProduktVertrag, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewProduktVertrag, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBPRODUKT_VERTRAGBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TBPRODUKT_VERTRAGBindingNavigator.ResumeLayout(False)
        Me.TBPRODUKT_VERTRAGBindingNavigator.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
