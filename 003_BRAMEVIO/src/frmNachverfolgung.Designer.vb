<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmNachverfolgung
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmNachverfolgung))
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.GridControlGeraet = New DevExpress.XtraGrid.GridControl()
        Me.TBGERAETBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MyDataset = New BRAMEVIO.MyDataset()
        Me.GridViewGeraet = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colGUID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBEZEICHNUNG = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIP_ADRESSE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSERIENNR = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMARKT = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPAGE_COUNT = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPPM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBEMERKUNG = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colERFASSTWANN = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGEAENDERTWER = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGEAENDERTWANN = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBESTELLUNG = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMARKER = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPC_INITIAL = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDATE_INITIAL = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMODEL_NR = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUMGEZOGEN = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVERTRAGSNR = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colONHOLD = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colONHOLD_DATE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMELDEDATUM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNICHT_AKTIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colABGEBAUT = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMandant = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMandant_KZ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.TBGERAETBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem2 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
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
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.GridControlGeraeteVerfolgung = New DevExpress.XtraGrid.GridControl()
        Me.VWGERAETE_VERFOLGUNGBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridViewGeraeteVerfolgung = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colMODELL = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMARKT1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSERIENNR1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPC_INITIAL1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPAGE_COUNT1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPPM1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMELDEDATUM1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colERFASSTWANN1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDATEINAME = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIP_ADRESSE1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDATE_INITIAL1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGERAETE_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.VWGERAETE_VERFOLGUNGBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton11 = New System.Windows.Forms.ToolStripButton()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.GridControlSupplyverfolgung = New DevExpress.XtraGrid.GridControl()
        Me.VWSUPPLY_VERFOLGUNGBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridViewSupplyverfolgung = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colMODELL1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMARKT2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSERIENNR2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSUPPLY = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSUPPLY_LEVEL = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMELDEDATUM2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colERFASSTWANN2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSTATUS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSUPPLY_SERIENNR = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPARTNUMBER = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.VWSUPPLY_VERFOLGUNGBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.ToolStripLabel2 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton6 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton7 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripTextBox2 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton8 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton9 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton10 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton12 = New System.Windows.Forms.ToolStripButton()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.chkbDatumfilter = New System.Windows.Forms.CheckBox()
        Me.dtpVerfolgung_bis = New System.Windows.Forms.DateTimePicker()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.dtpVerfolgung_von = New System.Windows.Forms.DateTimePicker()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TBGERAETTableAdapter = New BRAMEVIO.MyDatasetTableAdapters.TBGERAETTableAdapter()
        Me.TableAdapterManager = New BRAMEVIO.MyDatasetTableAdapters.TableAdapterManager()
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer()
        Me.VWGERAETE_VERFOLGUNGTableAdapter = New BRAMEVIO.MyDatasetTableAdapters.VWGERAETE_VERFOLGUNGTableAdapter()
        Me.VWSUPPLY_VERFOLGUNGTableAdapter = New BRAMEVIO.MyDatasetTableAdapters.VWSUPPLY_VERFOLGUNGTableAdapter()
        Me.TabControl2 = New System.Windows.Forms.TabControl()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.GridControlGeraet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBGERAETBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MyDataset, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewGeraet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBGERAETBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TBGERAETBindingNavigator.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.GridControlGeraeteVerfolgung, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VWGERAETE_VERFOLGUNGBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewGeraeteVerfolgung, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VWGERAETE_VERFOLGUNGBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.VWGERAETE_VERFOLGUNGBindingNavigator.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        CType(Me.GridControlSupplyverfolgung, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VWSUPPLY_VERFOLGUNGBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewSupplyverfolgung, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VWSUPPLY_VERFOLGUNGBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.VWSUPPLY_VERFOLGUNGBindingNavigator.SuspendLayout()
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        Me.TabControl2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.SuspendLayout()
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.GridControlGeraet)
        Me.SplitContainer1.Panel1.Controls.Add(Me.TBGERAETBindingNavigator)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.TabControl1)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Panel1)
        Me.SplitContainer1.Size = New System.Drawing.Size(765, 538)
        Me.SplitContainer1.SplitterDistance = 174
        Me.SplitContainer1.TabIndex = 1
        '
        'GridControlGeraet
        '
        Me.GridControlGeraet.DataSource = Me.TBGERAETBindingSource
        Me.GridControlGeraet.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControlGeraet.Location = New System.Drawing.Point(0, 25)
        Me.GridControlGeraet.MainView = Me.GridViewGeraet
        Me.GridControlGeraet.Name = "GridControlGeraet"
        Me.GridControlGeraet.Size = New System.Drawing.Size(765, 149)
        Me.GridControlGeraet.TabIndex = 2
        Me.GridControlGeraet.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewGeraet})
        '
        'TBGERAETBindingSource
        '
        Me.TBGERAETBindingSource.DataMember = "TBGERAET"
        Me.TBGERAETBindingSource.DataSource = Me.MyDataset
        '
        'MyDataset
        '
        Me.MyDataset.DataSetName = "MyDataset"
        Me.MyDataset.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridViewGeraet
        '
        Me.GridViewGeraet.Appearance.EvenRow.BackColor = System.Drawing.Color.Cyan
        Me.GridViewGeraet.Appearance.EvenRow.Options.UseBackColor = True
        Me.GridViewGeraet.Appearance.FocusedRow.BackColor = System.Drawing.Color.Magenta
        Me.GridViewGeraet.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridViewGeraet.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colGUID, Me.colBEZEICHNUNG, Me.colIP_ADRESSE, Me.colSERIENNR, Me.colMARKT, Me.colPAGE_COUNT, Me.colPPM, Me.colBEMERKUNG, Me.colERFASSTWANN, Me.colGEAENDERTWER, Me.colGEAENDERTWANN, Me.colBESTELLUNG, Me.colMARKER, Me.colPC_INITIAL, Me.colDATE_INITIAL, Me.colMODEL_NR, Me.colUMGEZOGEN, Me.colVERTRAGSNR, Me.colONHOLD, Me.colONHOLD_DATE, Me.colMELDEDATUM, Me.colNICHT_AKTIV, Me.colABGEBAUT, Me.colMandant, Me.colMandant_KZ})
        Me.GridViewGeraet.GridControl = Me.GridControlGeraet
        Me.GridViewGeraet.Name = "GridViewGeraet"
        Me.GridViewGeraet.OptionsBehavior.CopyToClipboardWithColumnHeaders = False
        Me.GridViewGeraet.OptionsBehavior.Editable = False
        Me.GridViewGeraet.OptionsBehavior.ReadOnly = True
        Me.GridViewGeraet.OptionsSelection.MultiSelect = True
        Me.GridViewGeraet.OptionsSelection.MultiSelectMode = DevExpress.XtraGrid.Views.Grid.GridMultiSelectMode.CellSelect
        Me.GridViewGeraet.OptionsView.ColumnAutoWidth = False
        Me.GridViewGeraet.OptionsView.EnableAppearanceEvenRow = True
        Me.GridViewGeraet.OptionsView.ShowAutoFilterRow = True
        '
        'colGUID
        '
        Me.colGUID.FieldName = "GUID"
        Me.colGUID.Name = "colGUID"
        Me.colGUID.Visible = True
        Me.colGUID.VisibleIndex = 0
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
        'colMARKT
        '
        Me.colMARKT.FieldName = "MARKT"
        Me.colMARKT.Name = "colMARKT"
        Me.colMARKT.Visible = True
        Me.colMARKT.VisibleIndex = 4
        '
        'colPAGE_COUNT
        '
        Me.colPAGE_COUNT.FieldName = "PAGE_COUNT"
        Me.colPAGE_COUNT.Name = "colPAGE_COUNT"
        Me.colPAGE_COUNT.Visible = True
        Me.colPAGE_COUNT.VisibleIndex = 5
        '
        'colPPM
        '
        Me.colPPM.FieldName = "PPM"
        Me.colPPM.Name = "colPPM"
        Me.colPPM.Visible = True
        Me.colPPM.VisibleIndex = 6
        '
        'colBEMERKUNG
        '
        Me.colBEMERKUNG.FieldName = "BEMERKUNG"
        Me.colBEMERKUNG.Name = "colBEMERKUNG"
        Me.colBEMERKUNG.Visible = True
        Me.colBEMERKUNG.VisibleIndex = 7
        '
        'colERFASSTWANN
        '
        Me.colERFASSTWANN.FieldName = "ERFASSTWANN"
        Me.colERFASSTWANN.Name = "colERFASSTWANN"
        Me.colERFASSTWANN.Visible = True
        Me.colERFASSTWANN.VisibleIndex = 8
        '
        'colGEAENDERTWER
        '
        Me.colGEAENDERTWER.FieldName = "GEAENDERTWER"
        Me.colGEAENDERTWER.Name = "colGEAENDERTWER"
        Me.colGEAENDERTWER.Visible = True
        Me.colGEAENDERTWER.VisibleIndex = 9
        '
        'colGEAENDERTWANN
        '
        Me.colGEAENDERTWANN.FieldName = "GEAENDERTWANN"
        Me.colGEAENDERTWANN.Name = "colGEAENDERTWANN"
        Me.colGEAENDERTWANN.Visible = True
        Me.colGEAENDERTWANN.VisibleIndex = 10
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
        'colMODEL_NR
        '
        Me.colMODEL_NR.FieldName = "MODEL_NR"
        Me.colMODEL_NR.Name = "colMODEL_NR"
        Me.colMODEL_NR.Visible = True
        Me.colMODEL_NR.VisibleIndex = 15
        '
        'colUMGEZOGEN
        '
        Me.colUMGEZOGEN.FieldName = "UMGEZOGEN"
        Me.colUMGEZOGEN.Name = "colUMGEZOGEN"
        Me.colUMGEZOGEN.Visible = True
        Me.colUMGEZOGEN.VisibleIndex = 16
        '
        'colVERTRAGSNR
        '
        Me.colVERTRAGSNR.FieldName = "VERTRAGSNR"
        Me.colVERTRAGSNR.Name = "colVERTRAGSNR"
        Me.colVERTRAGSNR.Visible = True
        Me.colVERTRAGSNR.VisibleIndex = 17
        '
        'colONHOLD
        '
        Me.colONHOLD.FieldName = "ONHOLD"
        Me.colONHOLD.Name = "colONHOLD"
        Me.colONHOLD.Visible = True
        Me.colONHOLD.VisibleIndex = 18
        '
        'colONHOLD_DATE
        '
        Me.colONHOLD_DATE.FieldName = "ONHOLD_DATE"
        Me.colONHOLD_DATE.Name = "colONHOLD_DATE"
        Me.colONHOLD_DATE.Visible = True
        Me.colONHOLD_DATE.VisibleIndex = 19
        '
        'colMELDEDATUM
        '
        Me.colMELDEDATUM.FieldName = "MELDEDATUM"
        Me.colMELDEDATUM.Name = "colMELDEDATUM"
        Me.colMELDEDATUM.Visible = True
        Me.colMELDEDATUM.VisibleIndex = 20
        '
        'colNICHT_AKTIV
        '
        Me.colNICHT_AKTIV.FieldName = "NICHT_AKTIV"
        Me.colNICHT_AKTIV.Name = "colNICHT_AKTIV"
        Me.colNICHT_AKTIV.Visible = True
        Me.colNICHT_AKTIV.VisibleIndex = 21
        '
        'colABGEBAUT
        '
        Me.colABGEBAUT.FieldName = "ABGEBAUT"
        Me.colABGEBAUT.Name = "colABGEBAUT"
        Me.colABGEBAUT.Visible = True
        Me.colABGEBAUT.VisibleIndex = 22
        '
        'colMandant
        '
        Me.colMandant.FieldName = "Mandant"
        Me.colMandant.Name = "colMandant"
        Me.colMandant.Visible = True
        Me.colMandant.VisibleIndex = 23
        '
        'colMandant_KZ
        '
        Me.colMandant_KZ.FieldName = "Mandant_KZ"
        Me.colMandant_KZ.Name = "colMandant_KZ"
        Me.colMandant_KZ.Visible = True
        Me.colMandant_KZ.VisibleIndex = 24
        '
        'TBGERAETBindingNavigator
        '
        Me.TBGERAETBindingNavigator.AddNewItem = Nothing
        Me.TBGERAETBindingNavigator.BindingSource = Me.TBGERAETBindingSource
        Me.TBGERAETBindingNavigator.CountItem = Me.BindingNavigatorCountItem2
        Me.TBGERAETBindingNavigator.CountItemFormat = "von {0} Geräten"
        Me.TBGERAETBindingNavigator.DeleteItem = Nothing
        Me.TBGERAETBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSeparator9, Me.BindingNavigatorMoveFirstItem2, Me.BindingNavigatorMovePreviousItem2, Me.BindingNavigatorSeparator6, Me.BindingNavigatorPositionItem2, Me.BindingNavigatorCountItem2, Me.BindingNavigatorSeparator7, Me.BindingNavigatorMoveNextItem2, Me.BindingNavigatorMoveLastItem2, Me.BindingNavigatorSeparator8, Me.tsbGeraeteRefresh, Me.tscmbaktiv})
        Me.TBGERAETBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.TBGERAETBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem2
        Me.TBGERAETBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem2
        Me.TBGERAETBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem2
        Me.TBGERAETBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem2
        Me.TBGERAETBindingNavigator.Name = "TBGERAETBindingNavigator"
        Me.TBGERAETBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem2
        Me.TBGERAETBindingNavigator.Size = New System.Drawing.Size(765, 25)
        Me.TBGERAETBindingNavigator.TabIndex = 1
        Me.TBGERAETBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorCountItem2
        '
        Me.BindingNavigatorCountItem2.Name = "BindingNavigatorCountItem2"
        Me.BindingNavigatorCountItem2.Size = New System.Drawing.Size(88, 22)
        Me.BindingNavigatorCountItem2.Text = "von {0} Geräten"
        Me.BindingNavigatorCountItem2.ToolTipText = "Die Gesamtanzahl der Elemente."
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorMoveFirstItem2
        '
        Me.BindingNavigatorMoveFirstItem2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem2.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem2.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem2.Name = "BindingNavigatorMoveFirstItem2"
        Me.BindingNavigatorMoveFirstItem2.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem2.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem2.Text = "Erste verschieben"
        '
        'BindingNavigatorMovePreviousItem2
        '
        Me.BindingNavigatorMovePreviousItem2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem2.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem2.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem2.Name = "BindingNavigatorMovePreviousItem2"
        Me.BindingNavigatorMovePreviousItem2.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem2.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem2.Text = "Vorherige verschieben"
        '
        'BindingNavigatorSeparator6
        '
        Me.BindingNavigatorSeparator6.Name = "BindingNavigatorSeparator6"
        Me.BindingNavigatorSeparator6.Size = New System.Drawing.Size(6, 25)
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
        Me.BindingNavigatorSeparator7.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorMoveNextItem2
        '
        Me.BindingNavigatorMoveNextItem2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem2.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem2.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem2.Name = "BindingNavigatorMoveNextItem2"
        Me.BindingNavigatorMoveNextItem2.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem2.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem2.Text = "Nächste verschieben"
        '
        'BindingNavigatorMoveLastItem2
        '
        Me.BindingNavigatorMoveLastItem2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem2.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem2.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem2.Name = "BindingNavigatorMoveLastItem2"
        Me.BindingNavigatorMoveLastItem2.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem2.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem2.Text = "Letzte verschieben"
        '
        'BindingNavigatorSeparator8
        '
        Me.BindingNavigatorSeparator8.Name = "BindingNavigatorSeparator8"
        Me.BindingNavigatorSeparator8.Size = New System.Drawing.Size(6, 25)
        '
        'tsbGeraeteRefresh
        '
        Me.tsbGeraeteRefresh.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbGeraeteRefresh.Image = My.Resources.Resources.refresh_16xLG
        Me.tsbGeraeteRefresh.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbGeraeteRefresh.Name = "tsbGeraeteRefresh"
        Me.tsbGeraeteRefresh.Size = New System.Drawing.Size(23, 22)
        Me.tsbGeraeteRefresh.Text = "Geräte abrufen"
        '
        'tscmbaktiv
        '
        Me.tscmbaktiv.Items.AddRange(New Object() {"Nur aktive Geräte", "Inaktive Geräte"})
        Me.tscmbaktiv.Name = "tscmbaktiv"
        Me.tscmbaktiv.Size = New System.Drawing.Size(121, 25)
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 10)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(765, 350)
        Me.TabControl1.TabIndex = 2
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.GridControlGeraeteVerfolgung)
        Me.TabPage1.Controls.Add(Me.VWGERAETE_VERFOLGUNGBindingNavigator)
        Me.TabPage1.Location = New System.Drawing.Point(4, 26)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(757, 320)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Geräteverfolgung"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'GridControlGeraeteVerfolgung
        '
        Me.GridControlGeraeteVerfolgung.DataSource = Me.VWGERAETE_VERFOLGUNGBindingSource
        Me.GridControlGeraeteVerfolgung.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControlGeraeteVerfolgung.Location = New System.Drawing.Point(3, 28)
        Me.GridControlGeraeteVerfolgung.MainView = Me.GridViewGeraeteVerfolgung
        Me.GridControlGeraeteVerfolgung.Name = "GridControlGeraeteVerfolgung"
        Me.GridControlGeraeteVerfolgung.Size = New System.Drawing.Size(751, 289)
        Me.GridControlGeraeteVerfolgung.TabIndex = 3
        Me.GridControlGeraeteVerfolgung.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewGeraeteVerfolgung})
        '
        'VWGERAETE_VERFOLGUNGBindingSource
        '
        Me.VWGERAETE_VERFOLGUNGBindingSource.DataMember = "VWGERAETE_VERFOLGUNG"
        Me.VWGERAETE_VERFOLGUNGBindingSource.DataSource = Me.MyDataset
        '
        'GridViewGeraeteVerfolgung
        '
        Me.GridViewGeraeteVerfolgung.Appearance.EvenRow.BackColor = System.Drawing.Color.Cyan
        Me.GridViewGeraeteVerfolgung.Appearance.EvenRow.Options.UseBackColor = True
        Me.GridViewGeraeteVerfolgung.Appearance.FocusedRow.BackColor = System.Drawing.Color.Magenta
        Me.GridViewGeraeteVerfolgung.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridViewGeraeteVerfolgung.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colMODELL, Me.colMARKT1, Me.colSERIENNR1, Me.colPC_INITIAL1, Me.colPAGE_COUNT1, Me.colPPM1, Me.colMELDEDATUM1, Me.colERFASSTWANN1, Me.colDATEINAME, Me.colIP_ADRESSE1, Me.colDATE_INITIAL1, Me.colGERAETE_ID})
        Me.GridViewGeraeteVerfolgung.GridControl = Me.GridControlGeraeteVerfolgung
        Me.GridViewGeraeteVerfolgung.Name = "GridViewGeraeteVerfolgung"
        Me.GridViewGeraeteVerfolgung.OptionsBehavior.CopyToClipboardWithColumnHeaders = False
        Me.GridViewGeraeteVerfolgung.OptionsBehavior.Editable = False
        Me.GridViewGeraeteVerfolgung.OptionsBehavior.ReadOnly = True
        Me.GridViewGeraeteVerfolgung.OptionsSelection.MultiSelect = True
        Me.GridViewGeraeteVerfolgung.OptionsSelection.MultiSelectMode = DevExpress.XtraGrid.Views.Grid.GridMultiSelectMode.CellSelect
        Me.GridViewGeraeteVerfolgung.OptionsView.ColumnAutoWidth = False
        Me.GridViewGeraeteVerfolgung.OptionsView.EnableAppearanceEvenRow = True
        Me.GridViewGeraeteVerfolgung.OptionsView.ShowAutoFilterRow = True
        '
        'colMODELL
        '
        Me.colMODELL.FieldName = "MODELL"
        Me.colMODELL.Name = "colMODELL"
        Me.colMODELL.Visible = True
        Me.colMODELL.VisibleIndex = 0
        '
        'colMARKT1
        '
        Me.colMARKT1.FieldName = "MARKT"
        Me.colMARKT1.Name = "colMARKT1"
        Me.colMARKT1.Visible = True
        Me.colMARKT1.VisibleIndex = 1
        '
        'colSERIENNR1
        '
        Me.colSERIENNR1.FieldName = "SERIENNR"
        Me.colSERIENNR1.Name = "colSERIENNR1"
        Me.colSERIENNR1.Visible = True
        Me.colSERIENNR1.VisibleIndex = 2
        '
        'colPC_INITIAL1
        '
        Me.colPC_INITIAL1.FieldName = "PC_INITIAL"
        Me.colPC_INITIAL1.Name = "colPC_INITIAL1"
        Me.colPC_INITIAL1.Visible = True
        Me.colPC_INITIAL1.VisibleIndex = 3
        '
        'colPAGE_COUNT1
        '
        Me.colPAGE_COUNT1.FieldName = "PAGE_COUNT"
        Me.colPAGE_COUNT1.Name = "colPAGE_COUNT1"
        Me.colPAGE_COUNT1.Visible = True
        Me.colPAGE_COUNT1.VisibleIndex = 4
        '
        'colPPM1
        '
        Me.colPPM1.FieldName = "PPM"
        Me.colPPM1.Name = "colPPM1"
        Me.colPPM1.Visible = True
        Me.colPPM1.VisibleIndex = 5
        '
        'colMELDEDATUM1
        '
        Me.colMELDEDATUM1.FieldName = "MELDEDATUM"
        Me.colMELDEDATUM1.Name = "colMELDEDATUM1"
        Me.colMELDEDATUM1.Visible = True
        Me.colMELDEDATUM1.VisibleIndex = 6
        '
        'colERFASSTWANN1
        '
        Me.colERFASSTWANN1.FieldName = "ERFASSTWANN"
        Me.colERFASSTWANN1.Name = "colERFASSTWANN1"
        Me.colERFASSTWANN1.Visible = True
        Me.colERFASSTWANN1.VisibleIndex = 7
        '
        'colDATEINAME
        '
        Me.colDATEINAME.FieldName = "DATEINAME"
        Me.colDATEINAME.Name = "colDATEINAME"
        Me.colDATEINAME.Visible = True
        Me.colDATEINAME.VisibleIndex = 8
        '
        'colIP_ADRESSE1
        '
        Me.colIP_ADRESSE1.FieldName = "IP_ADRESSE"
        Me.colIP_ADRESSE1.Name = "colIP_ADRESSE1"
        Me.colIP_ADRESSE1.Visible = True
        Me.colIP_ADRESSE1.VisibleIndex = 9
        '
        'colDATE_INITIAL1
        '
        Me.colDATE_INITIAL1.FieldName = "DATE_INITIAL"
        Me.colDATE_INITIAL1.Name = "colDATE_INITIAL1"
        Me.colDATE_INITIAL1.Visible = True
        Me.colDATE_INITIAL1.VisibleIndex = 10
        '
        'colGERAETE_ID
        '
        Me.colGERAETE_ID.FieldName = "GERAETE_ID"
        Me.colGERAETE_ID.Name = "colGERAETE_ID"
        Me.colGERAETE_ID.Visible = True
        Me.colGERAETE_ID.VisibleIndex = 11
        '
        'VWGERAETE_VERFOLGUNGBindingNavigator
        '
        Me.VWGERAETE_VERFOLGUNGBindingNavigator.AddNewItem = Nothing
        Me.VWGERAETE_VERFOLGUNGBindingNavigator.BindingSource = Me.VWGERAETE_VERFOLGUNGBindingSource
        Me.VWGERAETE_VERFOLGUNGBindingNavigator.CountItem = Me.ToolStripLabel1
        Me.VWGERAETE_VERFOLGUNGBindingNavigator.CountItemFormat = "von {0} Geräteverfolgungssätzen"
        Me.VWGERAETE_VERFOLGUNGBindingNavigator.DeleteItem = Nothing
        Me.VWGERAETE_VERFOLGUNGBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSeparator1, Me.ToolStripButton1, Me.ToolStripButton2, Me.ToolStripSeparator2, Me.ToolStripTextBox1, Me.ToolStripLabel1, Me.ToolStripSeparator3, Me.ToolStripButton3, Me.ToolStripButton4, Me.ToolStripSeparator4, Me.ToolStripButton5, Me.ToolStripButton11})
        Me.VWGERAETE_VERFOLGUNGBindingNavigator.Location = New System.Drawing.Point(3, 3)
        Me.VWGERAETE_VERFOLGUNGBindingNavigator.MoveFirstItem = Me.ToolStripButton1
        Me.VWGERAETE_VERFOLGUNGBindingNavigator.MoveLastItem = Me.ToolStripButton4
        Me.VWGERAETE_VERFOLGUNGBindingNavigator.MoveNextItem = Me.ToolStripButton3
        Me.VWGERAETE_VERFOLGUNGBindingNavigator.MovePreviousItem = Me.ToolStripButton2
        Me.VWGERAETE_VERFOLGUNGBindingNavigator.Name = "VWGERAETE_VERFOLGUNGBindingNavigator"
        Me.VWGERAETE_VERFOLGUNGBindingNavigator.PositionItem = Me.ToolStripTextBox1
        Me.VWGERAETE_VERFOLGUNGBindingNavigator.Size = New System.Drawing.Size(751, 25)
        Me.VWGERAETE_VERFOLGUNGBindingNavigator.TabIndex = 2
        Me.VWGERAETE_VERFOLGUNGBindingNavigator.Text = "BindingNavigator1"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(177, 22)
        Me.ToolStripLabel1.Text = "von {0} Geräteverfolgungssätzen"
        Me.ToolStripLabel1.ToolTipText = "Die Gesamtanzahl der Elemente."
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton1.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton1.Text = "Erste verschieben"
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton2.Image = CType(resources.GetObject("ToolStripButton2.Image"), System.Drawing.Image)
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton2.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton2.Text = "Vorherige verschieben"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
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
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton3.Image = CType(resources.GetObject("ToolStripButton3.Image"), System.Drawing.Image)
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton3.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton3.Text = "Nächste verschieben"
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton4.Image = CType(resources.GetObject("ToolStripButton4.Image"), System.Drawing.Image)
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton4.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton4.Text = "Letzte verschieben"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton5
        '
        Me.ToolStripButton5.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton5.Image = My.Resources.Resources.refresh_16xLG
        Me.ToolStripButton5.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton5.Name = "ToolStripButton5"
        Me.ToolStripButton5.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton5.Text = "Verfolgung Geräte abrufen"
        '
        'ToolStripButton11
        '
        Me.ToolStripButton11.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton11.Image = My.Resources.Resources.Excel_25ixel
        Me.ToolStripButton11.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton11.Name = "ToolStripButton11"
        Me.ToolStripButton11.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton11.Text = "Export Excel"
        '
        'TabPage2
        '
        Me.TabPage2.AutoScroll = True
        Me.TabPage2.Controls.Add(Me.GridControlSupplyverfolgung)
        Me.TabPage2.Controls.Add(Me.VWSUPPLY_VERFOLGUNGBindingNavigator)
        Me.TabPage2.Location = New System.Drawing.Point(4, 26)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(757, 320)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Supplyverfolgung"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'GridControlSupplyverfolgung
        '
        Me.GridControlSupplyverfolgung.DataSource = Me.VWSUPPLY_VERFOLGUNGBindingSource
        Me.GridControlSupplyverfolgung.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControlSupplyverfolgung.Location = New System.Drawing.Point(3, 28)
        Me.GridControlSupplyverfolgung.MainView = Me.GridViewSupplyverfolgung
        Me.GridControlSupplyverfolgung.Name = "GridControlSupplyverfolgung"
        Me.GridControlSupplyverfolgung.Size = New System.Drawing.Size(751, 289)
        Me.GridControlSupplyverfolgung.TabIndex = 4
        Me.GridControlSupplyverfolgung.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewSupplyverfolgung})
        '
        'VWSUPPLY_VERFOLGUNGBindingSource
        '
        Me.VWSUPPLY_VERFOLGUNGBindingSource.DataMember = "VWSUPPLY_VERFOLGUNG"
        Me.VWSUPPLY_VERFOLGUNGBindingSource.DataSource = Me.MyDataset
        '
        'GridViewSupplyverfolgung
        '
        Me.GridViewSupplyverfolgung.Appearance.EvenRow.BackColor = System.Drawing.Color.Cyan
        Me.GridViewSupplyverfolgung.Appearance.EvenRow.Options.UseBackColor = True
        Me.GridViewSupplyverfolgung.Appearance.FocusedRow.BackColor = System.Drawing.Color.Magenta
        Me.GridViewSupplyverfolgung.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridViewSupplyverfolgung.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colMODELL1, Me.colMARKT2, Me.colSERIENNR2, Me.colSUPPLY, Me.colSUPPLY_LEVEL, Me.colMELDEDATUM2, Me.colERFASSTWANN2, Me.colSTATUS, Me.colSUPPLY_SERIENNR, Me.colPARTNUMBER})
        Me.GridViewSupplyverfolgung.GridControl = Me.GridControlSupplyverfolgung
        Me.GridViewSupplyverfolgung.Name = "GridViewSupplyverfolgung"
        Me.GridViewSupplyverfolgung.OptionsBehavior.CopyToClipboardWithColumnHeaders = False
        Me.GridViewSupplyverfolgung.OptionsBehavior.Editable = False
        Me.GridViewSupplyverfolgung.OptionsBehavior.ReadOnly = True
        Me.GridViewSupplyverfolgung.OptionsSelection.MultiSelect = True
        Me.GridViewSupplyverfolgung.OptionsSelection.MultiSelectMode = DevExpress.XtraGrid.Views.Grid.GridMultiSelectMode.CellSelect
        Me.GridViewSupplyverfolgung.OptionsView.ColumnAutoWidth = False
        Me.GridViewSupplyverfolgung.OptionsView.EnableAppearanceEvenRow = True
        Me.GridViewSupplyverfolgung.OptionsView.ShowAutoFilterRow = True
        '
        'colMODELL1
        '
        Me.colMODELL1.FieldName = "MODELL"
        Me.colMODELL1.Name = "colMODELL1"
        Me.colMODELL1.Visible = True
        Me.colMODELL1.VisibleIndex = 0
        '
        'colMARKT2
        '
        Me.colMARKT2.FieldName = "MARKT"
        Me.colMARKT2.Name = "colMARKT2"
        Me.colMARKT2.Visible = True
        Me.colMARKT2.VisibleIndex = 1
        '
        'colSERIENNR2
        '
        Me.colSERIENNR2.FieldName = "SERIENNR"
        Me.colSERIENNR2.Name = "colSERIENNR2"
        Me.colSERIENNR2.Visible = True
        Me.colSERIENNR2.VisibleIndex = 2
        '
        'colSUPPLY
        '
        Me.colSUPPLY.FieldName = "SUPPLY"
        Me.colSUPPLY.Name = "colSUPPLY"
        Me.colSUPPLY.Visible = True
        Me.colSUPPLY.VisibleIndex = 3
        '
        'colSUPPLY_LEVEL
        '
        Me.colSUPPLY_LEVEL.FieldName = "SUPPLY_LEVEL"
        Me.colSUPPLY_LEVEL.Name = "colSUPPLY_LEVEL"
        Me.colSUPPLY_LEVEL.Visible = True
        Me.colSUPPLY_LEVEL.VisibleIndex = 4
        '
        'colMELDEDATUM2
        '
        Me.colMELDEDATUM2.FieldName = "MELDEDATUM"
        Me.colMELDEDATUM2.Name = "colMELDEDATUM2"
        Me.colMELDEDATUM2.Visible = True
        Me.colMELDEDATUM2.VisibleIndex = 5
        '
        'colERFASSTWANN2
        '
        Me.colERFASSTWANN2.FieldName = "ERFASSTWANN"
        Me.colERFASSTWANN2.Name = "colERFASSTWANN2"
        Me.colERFASSTWANN2.Visible = True
        Me.colERFASSTWANN2.VisibleIndex = 6
        '
        'colSTATUS
        '
        Me.colSTATUS.FieldName = "STATUS"
        Me.colSTATUS.Name = "colSTATUS"
        Me.colSTATUS.Visible = True
        Me.colSTATUS.VisibleIndex = 7
        '
        'colSUPPLY_SERIENNR
        '
        Me.colSUPPLY_SERIENNR.FieldName = "SUPPLY_SERIENNR"
        Me.colSUPPLY_SERIENNR.Name = "colSUPPLY_SERIENNR"
        Me.colSUPPLY_SERIENNR.Visible = True
        Me.colSUPPLY_SERIENNR.VisibleIndex = 8
        '
        'colPARTNUMBER
        '
        Me.colPARTNUMBER.FieldName = "PARTNUMBER"
        Me.colPARTNUMBER.Name = "colPARTNUMBER"
        Me.colPARTNUMBER.Visible = True
        Me.colPARTNUMBER.VisibleIndex = 9
        '
        'VWSUPPLY_VERFOLGUNGBindingNavigator
        '
        Me.VWSUPPLY_VERFOLGUNGBindingNavigator.AddNewItem = Nothing
        Me.VWSUPPLY_VERFOLGUNGBindingNavigator.BindingSource = Me.VWSUPPLY_VERFOLGUNGBindingSource
        Me.VWSUPPLY_VERFOLGUNGBindingNavigator.CountItem = Me.ToolStripLabel2
        Me.VWSUPPLY_VERFOLGUNGBindingNavigator.CountItemFormat = "von {0} Supplyverfolgungssätzen"
        Me.VWSUPPLY_VERFOLGUNGBindingNavigator.DeleteItem = Nothing
        Me.VWSUPPLY_VERFOLGUNGBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSeparator5, Me.ToolStripButton6, Me.ToolStripButton7, Me.ToolStripSeparator6, Me.ToolStripTextBox2, Me.ToolStripLabel2, Me.ToolStripSeparator7, Me.ToolStripButton8, Me.ToolStripButton9, Me.ToolStripSeparator8, Me.ToolStripButton10, Me.ToolStripButton12})
        Me.VWSUPPLY_VERFOLGUNGBindingNavigator.Location = New System.Drawing.Point(3, 3)
        Me.VWSUPPLY_VERFOLGUNGBindingNavigator.MoveFirstItem = Me.ToolStripButton6
        Me.VWSUPPLY_VERFOLGUNGBindingNavigator.MoveLastItem = Me.ToolStripButton9
        Me.VWSUPPLY_VERFOLGUNGBindingNavigator.MoveNextItem = Me.ToolStripButton8
        Me.VWSUPPLY_VERFOLGUNGBindingNavigator.MovePreviousItem = Me.ToolStripButton7
        Me.VWSUPPLY_VERFOLGUNGBindingNavigator.Name = "VWSUPPLY_VERFOLGUNGBindingNavigator"
        Me.VWSUPPLY_VERFOLGUNGBindingNavigator.PositionItem = Me.ToolStripTextBox2
        Me.VWSUPPLY_VERFOLGUNGBindingNavigator.Size = New System.Drawing.Size(751, 25)
        Me.VWSUPPLY_VERFOLGUNGBindingNavigator.TabIndex = 3
        Me.VWSUPPLY_VERFOLGUNGBindingNavigator.Text = "BindingNavigator2"
        '
        'ToolStripLabel2
        '
        Me.ToolStripLabel2.Name = "ToolStripLabel2"
        Me.ToolStripLabel2.Size = New System.Drawing.Size(179, 22)
        Me.ToolStripLabel2.Text = "von {0} Supplyverfolgungssätzen"
        Me.ToolStripLabel2.ToolTipText = "Die Gesamtanzahl der Elemente."
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton6
        '
        Me.ToolStripButton6.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton6.Image = CType(resources.GetObject("ToolStripButton6.Image"), System.Drawing.Image)
        Me.ToolStripButton6.Name = "ToolStripButton6"
        Me.ToolStripButton6.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton6.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton6.Text = "Erste verschieben"
        '
        'ToolStripButton7
        '
        Me.ToolStripButton7.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton7.Image = CType(resources.GetObject("ToolStripButton7.Image"), System.Drawing.Image)
        Me.ToolStripButton7.Name = "ToolStripButton7"
        Me.ToolStripButton7.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton7.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton7.Text = "Vorherige verschieben"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripTextBox2
        '
        Me.ToolStripTextBox2.AccessibleName = "Position"
        Me.ToolStripTextBox2.AutoSize = False
        Me.ToolStripTextBox2.Name = "ToolStripTextBox2"
        Me.ToolStripTextBox2.Size = New System.Drawing.Size(50, 23)
        Me.ToolStripTextBox2.Text = "0"
        Me.ToolStripTextBox2.ToolTipText = "Aktuelle Position"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton8
        '
        Me.ToolStripButton8.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton8.Image = CType(resources.GetObject("ToolStripButton8.Image"), System.Drawing.Image)
        Me.ToolStripButton8.Name = "ToolStripButton8"
        Me.ToolStripButton8.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton8.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton8.Text = "Nächste verschieben"
        '
        'ToolStripButton9
        '
        Me.ToolStripButton9.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton9.Image = CType(resources.GetObject("ToolStripButton9.Image"), System.Drawing.Image)
        Me.ToolStripButton9.Name = "ToolStripButton9"
        Me.ToolStripButton9.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton9.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton9.Text = "Letzte verschieben"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton10
        '
        Me.ToolStripButton10.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton10.Image = My.Resources.Resources.refresh_16xLG
        Me.ToolStripButton10.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton10.Name = "ToolStripButton10"
        Me.ToolStripButton10.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton10.Text = "Verfolgung Supply abrufen"
        '
        'ToolStripButton12
        '
        Me.ToolStripButton12.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton12.Image = My.Resources.Resources.Excel_25ixel
        Me.ToolStripButton12.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton12.Name = "ToolStripButton12"
        Me.ToolStripButton12.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton12.Text = "Export Excel"
        '
        'Panel1
        '
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(765, 10)
        Me.Panel1.TabIndex = 1
        Me.Panel1.Visible = False
        '
        'chkbDatumfilter
        '
        Me.chkbDatumfilter.AutoSize = True
        Me.chkbDatumfilter.Location = New System.Drawing.Point(11, 12)
        Me.chkbDatumfilter.Name = "chkbDatumfilter"
        Me.chkbDatumfilter.Size = New System.Drawing.Size(97, 21)
        Me.chkbDatumfilter.TabIndex = 12
        Me.chkbDatumfilter.Text = "Datumsfilter"
        Me.chkbDatumfilter.UseVisualStyleBackColor = True
        '
        'dtpVerfolgung_bis
        '
        Me.dtpVerfolgung_bis.Enabled = False
        Me.dtpVerfolgung_bis.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpVerfolgung_bis.Location = New System.Drawing.Point(11, 108)
        Me.dtpVerfolgung_bis.Name = "dtpVerfolgung_bis"
        Me.dtpVerfolgung_bis.Size = New System.Drawing.Size(118, 25)
        Me.dtpVerfolgung_bis.TabIndex = 11
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(8, 88)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(106, 17)
        Me.Label11.TabIndex = 10
        Me.Label11.Text = "Meldedatum bis:"
        '
        'dtpVerfolgung_von
        '
        Me.dtpVerfolgung_von.Enabled = False
        Me.dtpVerfolgung_von.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpVerfolgung_von.Location = New System.Drawing.Point(11, 58)
        Me.dtpVerfolgung_von.Name = "dtpVerfolgung_von"
        Me.dtpVerfolgung_von.Size = New System.Drawing.Size(118, 25)
        Me.dtpVerfolgung_von.TabIndex = 9
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(8, 38)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(110, 17)
        Me.Label10.TabIndex = 8
        Me.Label10.Text = "Meldedatum von:"
        '
        'TBGERAETTableAdapter
        '
        Me.TBGERAETTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.Connection = Nothing
        Me.TableAdapterManager.TBGERAET_SUPPLY_ZUORDNUNGTableAdapter = Nothing
        Me.TableAdapterManager.TBGERAETByMarktTableAdapter = Nothing
        Me.TableAdapterManager.TBGERAETE_NOTINLISTTableAdapter = Nothing
        Me.TableAdapterManager.TBGERAETE_VERFOLGUNGTableAdapter = Nothing
        Me.TableAdapterManager.TBKONFIGURATIONTableAdapter = Nothing
        Me.TableAdapterManager.TBMANDANTENTableAdapter = Nothing
        Me.TableAdapterManager.TBMELDEDATUMTableAdapter = Nothing
        Me.TableAdapterManager.TBPRODUKT_VERTRAGTableAdapter = Nothing
        Me.TableAdapterManager.TBSTATUSTableAdapter = Nothing
        Me.TableAdapterManager.TBSUPPLIESTableAdapter = Nothing
        Me.TableAdapterManager.TBSUPPLY_BESTELLUNGTableAdapter = Nothing
        Me.TableAdapterManager.TBSUPPLY_DEFINITIONTableAdapter = Nothing
        Me.TableAdapterManager.TBSUPPLY_VERFOLGUNGTableAdapter = Nothing
        Me.TableAdapterManager.TBUSER_RECHTETableAdapter = Nothing
        Me.TableAdapterManager.TBVERTRAEGETableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = BRAMEVIO.MyDatasetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.VWSUPPLY_BESTELLUNG_FRONTENDTableAdapter = Nothing
        '
        'SplitContainer2
        '
        Me.SplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer2.Location = New System.Drawing.Point(3, 3)
        Me.SplitContainer2.Name = "SplitContainer2"
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.Controls.Add(Me.dtpVerfolgung_bis)
        Me.SplitContainer2.Panel1.Controls.Add(Me.Label11)
        Me.SplitContainer2.Panel1.Controls.Add(Me.chkbDatumfilter)
        Me.SplitContainer2.Panel1.Controls.Add(Me.Label10)
        Me.SplitContainer2.Panel1.Controls.Add(Me.dtpVerfolgung_von)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.SplitContainer1)
        Me.SplitContainer2.Size = New System.Drawing.Size(926, 538)
        Me.SplitContainer2.SplitterDistance = 157
        Me.SplitContainer2.TabIndex = 1
        '
        'VWGERAETE_VERFOLGUNGTableAdapter
        '
        Me.VWGERAETE_VERFOLGUNGTableAdapter.ClearBeforeFill = True
        '
        'VWSUPPLY_VERFOLGUNGTableAdapter
        '
        Me.VWSUPPLY_VERFOLGUNGTableAdapter.ClearBeforeFill = True
        '
        'TabControl2
        '
        Me.TabControl2.Controls.Add(Me.TabPage3)
        Me.TabControl2.Controls.Add(Me.TabPage4)
        Me.TabControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl2.Location = New System.Drawing.Point(0, 0)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.Size = New System.Drawing.Size(940, 574)
        Me.TabControl2.TabIndex = 0
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.SplitContainer2)
        Me.TabPage3.Location = New System.Drawing.Point(4, 26)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(932, 544)
        Me.TabPage3.TabIndex = 0
        Me.TabPage3.Text = "Geräteverfolgung"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'TabPage4
        '
        Me.TabPage4.Location = New System.Drawing.Point(4, 26)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(932, 544)
        Me.TabPage4.TabIndex = 1
        Me.TabPage4.Text = "Marktverfolgung"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'frmNachverfolgung
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(940, 574)
        Me.Controls.Add(Me.TabControl2)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "frmNachverfolgung"
        Me.Text = "Nachverfolgung"
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.GridControlGeraet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBGERAETBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MyDataset, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewGeraet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBGERAETBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TBGERAETBindingNavigator.ResumeLayout(False)
        Me.TBGERAETBindingNavigator.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.GridControlGeraeteVerfolgung, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VWGERAETE_VERFOLGUNGBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewGeraeteVerfolgung, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VWGERAETE_VERFOLGUNGBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.VWGERAETE_VERFOLGUNGBindingNavigator.ResumeLayout(False)
        Me.VWGERAETE_VERFOLGUNGBindingNavigator.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.GridControlSupplyverfolgung, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VWSUPPLY_VERFOLGUNGBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewSupplyverfolgung, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VWSUPPLY_VERFOLGUNGBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.VWSUPPLY_VERFOLGUNGBindingNavigator.ResumeLayout(False)
        Me.VWSUPPLY_VERFOLGUNGBindingNavigator.PerformLayout()
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel1.PerformLayout()
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer2.ResumeLayout(False)
        Me.TabControl2.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents SplitContainer1 As SplitContainer
    Friend WithEvents MyDataset As BRAMEVIO.MyDataset
    Friend WithEvents TBGERAETBindingSource As BindingSource
    Friend WithEvents TBGERAETTableAdapter As MyDatasetTableAdapters.TBGERAETTableAdapter
    Friend WithEvents TableAdapterManager As MyDatasetTableAdapters.TableAdapterManager
    Friend WithEvents TBGERAETBindingNavigator As BindingNavigator
    Friend WithEvents BindingNavigatorCountItem2 As ToolStripLabel
    Friend WithEvents ToolStripSeparator9 As ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveFirstItem2 As ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem2 As ToolStripButton
    Friend WithEvents BindingNavigatorSeparator6 As ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem2 As ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator7 As ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem2 As ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem2 As ToolStripButton
    Friend WithEvents BindingNavigatorSeparator8 As ToolStripSeparator
    Friend WithEvents tsbGeraeteRefresh As ToolStripButton
    Friend WithEvents tscmbaktiv As ToolStripComboBox
    Friend WithEvents Panel1 As Panel
    Friend WithEvents chkbDatumfilter As CheckBox
    Friend WithEvents dtpVerfolgung_bis As DateTimePicker
    Friend WithEvents Label11 As Label
    Friend WithEvents dtpVerfolgung_von As DateTimePicker
    Friend WithEvents Label10 As Label
    Friend WithEvents TabControl1 As TabControl
    Friend WithEvents TabPage1 As TabPage
    Friend WithEvents VWGERAETE_VERFOLGUNGBindingNavigator As BindingNavigator
    Friend WithEvents ToolStripLabel1 As ToolStripLabel
    Friend WithEvents ToolStripSeparator1 As ToolStripSeparator
    Friend WithEvents ToolStripButton1 As ToolStripButton
    Friend WithEvents ToolStripButton2 As ToolStripButton
    Friend WithEvents ToolStripSeparator2 As ToolStripSeparator
    Friend WithEvents ToolStripTextBox1 As ToolStripTextBox
    Friend WithEvents ToolStripSeparator3 As ToolStripSeparator
    Friend WithEvents ToolStripButton3 As ToolStripButton
    Friend WithEvents ToolStripButton4 As ToolStripButton
    Friend WithEvents ToolStripSeparator4 As ToolStripSeparator
    Friend WithEvents ToolStripButton5 As ToolStripButton
    Friend WithEvents TabPage2 As TabPage
    Friend WithEvents SplitContainer2 As SplitContainer
    Friend WithEvents VWGERAETE_VERFOLGUNGBindingSource As BindingSource
    Friend WithEvents VWGERAETE_VERFOLGUNGTableAdapter As MyDatasetTableAdapters.VWGERAETE_VERFOLGUNGTableAdapter
    Friend WithEvents VWSUPPLY_VERFOLGUNGBindingSource As BindingSource
    Friend WithEvents VWSUPPLY_VERFOLGUNGTableAdapter As MyDatasetTableAdapters.VWSUPPLY_VERFOLGUNGTableAdapter
    Friend WithEvents VWSUPPLY_VERFOLGUNGBindingNavigator As BindingNavigator
    Friend WithEvents ToolStripLabel2 As ToolStripLabel
    Friend WithEvents ToolStripSeparator5 As ToolStripSeparator
    Friend WithEvents ToolStripButton6 As ToolStripButton
    Friend WithEvents ToolStripButton7 As ToolStripButton
    Friend WithEvents ToolStripSeparator6 As ToolStripSeparator
    Friend WithEvents ToolStripTextBox2 As ToolStripTextBox
    Friend WithEvents ToolStripSeparator7 As ToolStripSeparator
    Friend WithEvents ToolStripButton8 As ToolStripButton
    Friend WithEvents ToolStripButton9 As ToolStripButton
    Friend WithEvents ToolStripSeparator8 As ToolStripSeparator
    Friend WithEvents ToolStripButton10 As ToolStripButton
    Friend WithEvents TabControl2 As TabControl
    Friend WithEvents TabPage3 As TabPage
    Friend WithEvents TabPage4 As TabPage
    Friend WithEvents ToolStripButton11 As ToolStripButton
    Friend WithEvents ToolStripButton12 As ToolStripButton
    Friend WithEvents GridControlGeraet As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewGeraet As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colGUID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBEZEICHNUNG As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIP_ADRESSE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSERIENNR As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMARKT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPAGE_COUNT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPPM As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBEMERKUNG As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colERFASSTWANN As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGEAENDERTWER As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGEAENDERTWANN As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBESTELLUNG As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMARKER As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPC_INITIAL As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDATE_INITIAL As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMODEL_NR As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUMGEZOGEN As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVERTRAGSNR As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colONHOLD As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colONHOLD_DATE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMELDEDATUM As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNICHT_AKTIV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colABGEBAUT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMandant As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMandant_KZ As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridControlGeraeteVerfolgung As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewGeraeteVerfolgung As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colMODELL As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMARKT1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSERIENNR1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPC_INITIAL1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPAGE_COUNT1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPPM1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMELDEDATUM1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colERFASSTWANN1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDATEINAME As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIP_ADRESSE1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDATE_INITIAL1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGERAETE_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridControlSupplyverfolgung As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewSupplyverfolgung As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colMODELL1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMARKT2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSERIENNR2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSUPPLY As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSUPPLY_LEVEL As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMELDEDATUM2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colERFASSTWANN2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSTATUS As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSUPPLY_SERIENNR As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPARTNUMBER As DevExpress.XtraGrid.Columns.GridColumn
End Class
