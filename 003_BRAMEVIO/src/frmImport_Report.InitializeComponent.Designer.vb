Partial Class frmImport_Report
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgenden Prozeduren sind für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmImport_Report))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.VWSILENT_GERAETBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.VWSILENT_GERAETBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DS_Reporting = New BRAMEVIO.DS_Reporting()
        Me.ToolStripLabel5 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripButton20 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton21 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator13 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripTextBox5 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripSeparator14 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton22 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton23 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator15 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton24 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripLabel8 = New System.Windows.Forms.ToolStripLabel()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.VWNotInListDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SERIENNR = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VWNotInListBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.VWNotInListBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsbExcel_GeraeteNotinList = New System.Windows.Forms.ToolStripButton()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.TBVERTRAG_NOTEXISTDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TBVERTRAG_NOTEXISTBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TBVERTRAG_NOTEXISTBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.VWGERAET_MELDUNG_FEHLTBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.VWGERAET_MELDUNG_FEHLTBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ToolStripLabel2 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripButton6 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton7 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripTextBox2 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton8 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton9 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsbExcel_Geraetemeldung = New System.Windows.Forms.ToolStripButton()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.VWSUPPLY_OHNE_ZOBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.VWSUPPLY_OHNE_ZOBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ToolStripLabel4 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripButton15 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton16 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripTextBox4 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton17 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton18 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton19 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigator1 = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.ToolStripLabel3 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripButton10 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton11 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripTextBox3 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton12 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton13 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton14 = New System.Windows.Forms.ToolStripButton()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.VWSUPPLIES_NICHT_DEFBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.VWSUPPLIES_NICHT_DEFBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ToolStripLabel7 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripButton30 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton31 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator19 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripTextBox7 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripSeparator20 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton32 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton33 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator21 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton34 = New System.Windows.Forms.ToolStripButton()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.BindingNavigator2 = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.VWSILENT_SUPPLIESBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ToolStripLabel6 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripButton25 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton26 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator16 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripTextBox6 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripSeparator17 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton27 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton28 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator18 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton29 = New System.Windows.Forms.ToolStripButton()
        Me.VWNotInListTableAdapter = New BRAMEVIO.DS_ReportingTableAdapters.VWNotInListTableAdapter()
        Me.TableAdapterManager = New BRAMEVIO.DS_ReportingTableAdapters.TableAdapterManager()
        Me.TBVERTRAG_NOTEXISTTableAdapter = New BRAMEVIO.DS_ReportingTableAdapters.TBVERTRAG_NOTEXISTTableAdapter()
        Me.VWGERAET_MELDUNG_FEHLTTableAdapter = New BRAMEVIO.DS_ReportingTableAdapters.VWGERAET_MELDUNG_FEHLTTableAdapter()
        Me.VWSUPPLY_OHNE_ZOTableAdapter = New BRAMEVIO.DS_ReportingTableAdapters.VWSUPPLY_OHNE_ZOTableAdapter()
        Me.VWSILENT_SUPPLIESTableAdapter = New BRAMEVIO.DS_ReportingTableAdapters.VWSILENT_SUPPLIESTableAdapter()
        Me.VWSUPPLIES_NICHT_DEFTableAdapter = New BRAMEVIO.DS_ReportingTableAdapters.VWSUPPLIES_NICHT_DEFTableAdapter()
        Me.VWSILENT_GERAETTableAdapter = New BRAMEVIO.DS_ReportingTableAdapters.VWSILENT_GERAETTableAdapter()
        Me.GridControlSilentDevices = New DevExpress.XtraGrid.GridControl()
        Me.GridViewSilentDevices = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridControl3 = New DevExpress.XtraGrid.GridControl()
        Me.GridView3 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridControl4 = New DevExpress.XtraGrid.GridControl()
        Me.GridView4 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colVERTRAGSNR = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSERIEN_NR = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPRODUKT_NR = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMODELL_NAME = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIP_ADRESSE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.TabControl1.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        CType(Me.VWSILENT_GERAETBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.VWSILENT_GERAETBindingNavigator.SuspendLayout()
        CType(Me.VWSILENT_GERAETBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS_Reporting, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage1.SuspendLayout()
        CType(Me.VWNotInListDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VWNotInListBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VWNotInListBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.VWNotInListBindingNavigator.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        CType(Me.TBVERTRAG_NOTEXISTDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBVERTRAG_NOTEXISTBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBVERTRAG_NOTEXISTBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TBVERTRAG_NOTEXISTBindingNavigator.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        CType(Me.VWGERAET_MELDUNG_FEHLTBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.VWGERAET_MELDUNG_FEHLTBindingNavigator.SuspendLayout()
        CType(Me.VWGERAET_MELDUNG_FEHLTBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        CType(Me.VWSUPPLY_OHNE_ZOBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.VWSUPPLY_OHNE_ZOBindingNavigator.SuspendLayout()
        CType(Me.VWSUPPLY_OHNE_ZOBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator1.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        CType(Me.VWSUPPLIES_NICHT_DEFBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.VWSUPPLIES_NICHT_DEFBindingNavigator.SuspendLayout()
        CType(Me.VWSUPPLIES_NICHT_DEFBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage6.SuspendLayout()
        CType(Me.BindingNavigator2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator2.SuspendLayout()
        CType(Me.VWSILENT_SUPPLIESBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControlSilentDevices, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewSilentDevices, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(908, 539)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.GridControlSilentDevices)
        Me.TabPage5.Controls.Add(Me.VWSILENT_GERAETBindingNavigator)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(900, 513)
        Me.TabPage5.TabIndex = 7
        Me.TabPage5.Text = "Silent Device"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'VWSILENT_GERAETBindingNavigator
        '
        Me.VWSILENT_GERAETBindingNavigator.AddNewItem = Nothing
        Me.VWSILENT_GERAETBindingNavigator.BindingSource = Me.VWSILENT_GERAETBindingSource
        Me.VWSILENT_GERAETBindingNavigator.CountItem = Me.ToolStripLabel5
        Me.VWSILENT_GERAETBindingNavigator.CountItemFormat = "von {0} Silent Devices"
        Me.VWSILENT_GERAETBindingNavigator.DeleteItem = Nothing
        Me.VWSILENT_GERAETBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton20, Me.ToolStripButton21, Me.ToolStripSeparator13, Me.ToolStripTextBox5, Me.ToolStripLabel5, Me.ToolStripSeparator14, Me.ToolStripButton22, Me.ToolStripButton23, Me.ToolStripSeparator15, Me.ToolStripButton24, Me.ToolStripLabel8})
        Me.VWSILENT_GERAETBindingNavigator.Location = New System.Drawing.Point(3, 3)
        Me.VWSILENT_GERAETBindingNavigator.MoveFirstItem = Me.ToolStripButton20
        Me.VWSILENT_GERAETBindingNavigator.MoveLastItem = Me.ToolStripButton23
        Me.VWSILENT_GERAETBindingNavigator.MoveNextItem = Me.ToolStripButton22
        Me.VWSILENT_GERAETBindingNavigator.MovePreviousItem = Me.ToolStripButton21
        Me.VWSILENT_GERAETBindingNavigator.Name = "VWSILENT_GERAETBindingNavigator"
        Me.VWSILENT_GERAETBindingNavigator.PositionItem = Me.ToolStripTextBox5
        Me.VWSILENT_GERAETBindingNavigator.Size = New System.Drawing.Size(894, 25)
        Me.VWSILENT_GERAETBindingNavigator.TabIndex = 2
        Me.VWSILENT_GERAETBindingNavigator.Text = "BindingNavigator1"
        '
        'VWSILENT_GERAETBindingSource
        '
        Me.VWSILENT_GERAETBindingSource.DataMember = "VWSILENT_GERAET"
        Me.VWSILENT_GERAETBindingSource.DataSource = Me.DS_Reporting
        '
        'DS_Reporting
        '
        Me.DS_Reporting.DataSetName = "DS_Reporting"
        Me.DS_Reporting.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ToolStripLabel5
        '
        Me.ToolStripLabel5.Name = "ToolStripLabel5"
        Me.ToolStripLabel5.Size = New System.Drawing.Size(119, 22)
        Me.ToolStripLabel5.Text = "von {0} Silent Devices"
        Me.ToolStripLabel5.ToolTipText = "Die Gesamtanzahl der Elemente."
        '
        'ToolStripButton20
        '
        Me.ToolStripButton20.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton20.Image = CType(resources.GetObject("ToolStripButton20.Image"), System.Drawing.Image)
        Me.ToolStripButton20.Name = "ToolStripButton20"
        Me.ToolStripButton20.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton20.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton20.Text = "Erste verschieben"
        '
        'ToolStripButton21
        '
        Me.ToolStripButton21.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton21.Image = CType(resources.GetObject("ToolStripButton21.Image"), System.Drawing.Image)
        Me.ToolStripButton21.Name = "ToolStripButton21"
        Me.ToolStripButton21.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton21.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton21.Text = "Vorherige verschieben"
        '
        'ToolStripSeparator13
        '
        Me.ToolStripSeparator13.Name = "ToolStripSeparator13"
        Me.ToolStripSeparator13.Size = New System.Drawing.Size(6, 25)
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
        'ToolStripSeparator14
        '
        Me.ToolStripSeparator14.Name = "ToolStripSeparator14"
        Me.ToolStripSeparator14.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton22
        '
        Me.ToolStripButton22.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton22.Image = CType(resources.GetObject("ToolStripButton22.Image"), System.Drawing.Image)
        Me.ToolStripButton22.Name = "ToolStripButton22"
        Me.ToolStripButton22.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton22.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton22.Text = "Nächste verschieben"
        '
        'ToolStripButton23
        '
        Me.ToolStripButton23.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton23.Image = CType(resources.GetObject("ToolStripButton23.Image"), System.Drawing.Image)
        Me.ToolStripButton23.Name = "ToolStripButton23"
        Me.ToolStripButton23.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton23.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton23.Text = "Letzte verschieben"
        '
        'ToolStripSeparator15
        '
        Me.ToolStripSeparator15.Name = "ToolStripSeparator15"
        Me.ToolStripSeparator15.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton24
        '
        Me.ToolStripButton24.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton24.Image = My.Resources.Resources.Excel_25ixel
        Me.ToolStripButton24.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton24.Name = "ToolStripButton24"
        Me.ToolStripButton24.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton24.Text = "Export nach Excel"
        '
        'ToolStripLabel8
        '
        Me.ToolStripLabel8.Name = "ToolStripLabel8"
        Me.ToolStripLabel8.Size = New System.Drawing.Size(389, 22)
        Me.ToolStripLabel8.Text = "Geräte die sich innerhalb der letzten 3 Meldetagen nicht gemeldet haben"
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.VWNotInListDataGridView)
        Me.TabPage1.Controls.Add(Me.VWNotInListBindingNavigator)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(900, 513)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Geräte NICHT in Referenzliste"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'VWNotInListDataGridView
        '
        Me.VWNotInListDataGridView.AllowUserToAddRows = False
        Me.VWNotInListDataGridView.AllowUserToDeleteRows = False
        Me.VWNotInListDataGridView.AllowUserToOrderColumns = True
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.Cyan
        Me.VWNotInListDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.VWNotInListDataGridView.AutoGenerateColumns = False
        Me.VWNotInListDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.VWNotInListDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.SERIENNR, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5})
        Me.VWNotInListDataGridView.DataSource = Me.VWNotInListBindingSource
        Me.VWNotInListDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VWNotInListDataGridView.Location = New System.Drawing.Point(3, 28)
        Me.VWNotInListDataGridView.Name = "VWNotInListDataGridView"
        Me.VWNotInListDataGridView.ReadOnly = True
        Me.VWNotInListDataGridView.Size = New System.Drawing.Size(894, 482)
        Me.VWNotInListDataGridView.TabIndex = 1
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "VERTRAGSNR"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Vertrags-Nr"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "MARKT"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Markt"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'SERIENNR
        '
        Me.SERIENNR.DataPropertyName = "SERIENNR"
        Me.SERIENNR.HeaderText = "Serien-Nr"
        Me.SERIENNR.Name = "SERIENNR"
        Me.SERIENNR.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "MODELL_NAME"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Modell"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "ERFASSTWER"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Erfasst wer"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "ERFASSTWANN"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Erfasst wann"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        '
        'VWNotInListBindingSource
        '
        Me.VWNotInListBindingSource.DataMember = "VWNotInList"
        Me.VWNotInListBindingSource.DataSource = Me.DS_Reporting
        '
        'VWNotInListBindingNavigator
        '
        Me.VWNotInListBindingNavigator.AddNewItem = Nothing
        Me.VWNotInListBindingNavigator.BindingSource = Me.VWNotInListBindingSource
        Me.VWNotInListBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.VWNotInListBindingNavigator.CountItemFormat = "von {0} Geräten ohne Vertragszuordnung"
        Me.VWNotInListBindingNavigator.DeleteItem = Nothing
        Me.VWNotInListBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.tsbExcel_GeraeteNotinList})
        Me.VWNotInListBindingNavigator.Location = New System.Drawing.Point(3, 3)
        Me.VWNotInListBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.VWNotInListBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.VWNotInListBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.VWNotInListBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.VWNotInListBindingNavigator.Name = "VWNotInListBindingNavigator"
        Me.VWNotInListBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.VWNotInListBindingNavigator.Size = New System.Drawing.Size(894, 25)
        Me.VWNotInListBindingNavigator.TabIndex = 1
        Me.VWNotInListBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(222, 22)
        Me.BindingNavigatorCountItem.Text = "von {0} Geräten ohne Vertragszuordnung"
        Me.BindingNavigatorCountItem.ToolTipText = "Die Gesamtanzahl der Elemente."
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "Erste verschieben"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "Vorherige verschieben"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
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
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem.Text = "Nächste verschieben"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem.Text = "Letzte verschieben"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'tsbExcel_GeraeteNotinList
        '
        Me.tsbExcel_GeraeteNotinList.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbExcel_GeraeteNotinList.Image = My.Resources.Resources.Excel_25ixel
        Me.tsbExcel_GeraeteNotinList.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbExcel_GeraeteNotinList.Name = "tsbExcel_GeraeteNotinList"
        Me.tsbExcel_GeraeteNotinList.Size = New System.Drawing.Size(23, 22)
        Me.tsbExcel_GeraeteNotinList.Text = "Export nach Excel"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.TBVERTRAG_NOTEXISTDataGridView)
        Me.TabPage2.Controls.Add(Me.TBVERTRAG_NOTEXISTBindingNavigator)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(900, 513)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Ungültige Verträge"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'TBVERTRAG_NOTEXISTDataGridView
        '
        Me.TBVERTRAG_NOTEXISTDataGridView.AllowUserToAddRows = False
        Me.TBVERTRAG_NOTEXISTDataGridView.AllowUserToDeleteRows = False
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TBVERTRAG_NOTEXISTDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle2
        Me.TBVERTRAG_NOTEXISTDataGridView.AutoGenerateColumns = False
        Me.TBVERTRAG_NOTEXISTDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TBVERTRAG_NOTEXISTDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10})
        Me.TBVERTRAG_NOTEXISTDataGridView.DataSource = Me.TBVERTRAG_NOTEXISTBindingSource
        Me.TBVERTRAG_NOTEXISTDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TBVERTRAG_NOTEXISTDataGridView.Location = New System.Drawing.Point(3, 28)
        Me.TBVERTRAG_NOTEXISTDataGridView.Name = "TBVERTRAG_NOTEXISTDataGridView"
        Me.TBVERTRAG_NOTEXISTDataGridView.ReadOnly = True
        Me.TBVERTRAG_NOTEXISTDataGridView.Size = New System.Drawing.Size(894, 482)
        Me.TBVERTRAG_NOTEXISTDataGridView.TabIndex = 2
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "GUID"
        Me.DataGridViewTextBoxColumn6.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Width = 50
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "VERTRAGSNR"
        Me.DataGridViewTextBoxColumn7.HeaderText = "Vertragsnummer"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.Width = 120
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "MARKT"
        Me.DataGridViewTextBoxColumn8.HeaderText = "Markt"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        Me.DataGridViewTextBoxColumn8.Width = 150
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "DATEINAME"
        Me.DataGridViewTextBoxColumn9.HeaderText = "Dateiname"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        Me.DataGridViewTextBoxColumn9.Width = 200
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "ERFASSTWANN"
        Me.DataGridViewTextBoxColumn10.HeaderText = "Erfasst wann"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        '
        'TBVERTRAG_NOTEXISTBindingSource
        '
        Me.TBVERTRAG_NOTEXISTBindingSource.DataMember = "TBVERTRAG_NOTEXIST"
        Me.TBVERTRAG_NOTEXISTBindingSource.DataSource = Me.DS_Reporting
        '
        'TBVERTRAG_NOTEXISTBindingNavigator
        '
        Me.TBVERTRAG_NOTEXISTBindingNavigator.AddNewItem = Nothing
        Me.TBVERTRAG_NOTEXISTBindingNavigator.BindingSource = Me.TBVERTRAG_NOTEXISTBindingSource
        Me.TBVERTRAG_NOTEXISTBindingNavigator.CountItem = Me.ToolStripLabel1
        Me.TBVERTRAG_NOTEXISTBindingNavigator.CountItemFormat = "von {0} nicht angelegten Verträgen"
        Me.TBVERTRAG_NOTEXISTBindingNavigator.DeleteItem = Nothing
        Me.TBVERTRAG_NOTEXISTBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton1, Me.ToolStripButton2, Me.ToolStripSeparator1, Me.ToolStripTextBox1, Me.ToolStripLabel1, Me.ToolStripSeparator2, Me.ToolStripButton3, Me.ToolStripButton4, Me.ToolStripSeparator3, Me.ToolStripButton5})
        Me.TBVERTRAG_NOTEXISTBindingNavigator.Location = New System.Drawing.Point(3, 3)
        Me.TBVERTRAG_NOTEXISTBindingNavigator.MoveFirstItem = Me.ToolStripButton1
        Me.TBVERTRAG_NOTEXISTBindingNavigator.MoveLastItem = Me.ToolStripButton4
        Me.TBVERTRAG_NOTEXISTBindingNavigator.MoveNextItem = Me.ToolStripButton3
        Me.TBVERTRAG_NOTEXISTBindingNavigator.MovePreviousItem = Me.ToolStripButton2
        Me.TBVERTRAG_NOTEXISTBindingNavigator.Name = "TBVERTRAG_NOTEXISTBindingNavigator"
        Me.TBVERTRAG_NOTEXISTBindingNavigator.PositionItem = Me.ToolStripTextBox1
        Me.TBVERTRAG_NOTEXISTBindingNavigator.Size = New System.Drawing.Size(894, 25)
        Me.TBVERTRAG_NOTEXISTBindingNavigator.TabIndex = 2
        Me.TBVERTRAG_NOTEXISTBindingNavigator.Text = "BindingNavigator1"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(190, 22)
        Me.ToolStripLabel1.Text = "von {0} nicht angelegten Verträgen"
        Me.ToolStripLabel1.ToolTipText = "Die Gesamtanzahl der Elemente."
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
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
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
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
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
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton5
        '
        Me.ToolStripButton5.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton5.Image = My.Resources.Resources.Excel_25ixel
        Me.ToolStripButton5.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton5.Name = "ToolStripButton5"
        Me.ToolStripButton5.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton5.Text = "Export nach Excel"
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.GridControl1)
        Me.TabPage3.Controls.Add(Me.VWGERAET_MELDUNG_FEHLTBindingNavigator)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(900, 513)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Gerätemeldung fehlt"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'VWGERAET_MELDUNG_FEHLTBindingNavigator
        '
        Me.VWGERAET_MELDUNG_FEHLTBindingNavigator.AddNewItem = Nothing
        Me.VWGERAET_MELDUNG_FEHLTBindingNavigator.BindingSource = Me.VWGERAET_MELDUNG_FEHLTBindingSource
        Me.VWGERAET_MELDUNG_FEHLTBindingNavigator.CountItem = Me.ToolStripLabel2
        Me.VWGERAET_MELDUNG_FEHLTBindingNavigator.CountItemFormat = "von {0} am heutigen Kalendertag nicht eingelesenen Geräten"
        Me.VWGERAET_MELDUNG_FEHLTBindingNavigator.DeleteItem = Nothing
        Me.VWGERAET_MELDUNG_FEHLTBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton6, Me.ToolStripButton7, Me.ToolStripSeparator4, Me.ToolStripTextBox2, Me.ToolStripLabel2, Me.ToolStripSeparator5, Me.ToolStripButton8, Me.ToolStripButton9, Me.ToolStripSeparator6, Me.tsbExcel_Geraetemeldung})
        Me.VWGERAET_MELDUNG_FEHLTBindingNavigator.Location = New System.Drawing.Point(3, 3)
        Me.VWGERAET_MELDUNG_FEHLTBindingNavigator.MoveFirstItem = Me.ToolStripButton6
        Me.VWGERAET_MELDUNG_FEHLTBindingNavigator.MoveLastItem = Me.ToolStripButton9
        Me.VWGERAET_MELDUNG_FEHLTBindingNavigator.MoveNextItem = Me.ToolStripButton8
        Me.VWGERAET_MELDUNG_FEHLTBindingNavigator.MovePreviousItem = Me.ToolStripButton7
        Me.VWGERAET_MELDUNG_FEHLTBindingNavigator.Name = "VWGERAET_MELDUNG_FEHLTBindingNavigator"
        Me.VWGERAET_MELDUNG_FEHLTBindingNavigator.PositionItem = Me.ToolStripTextBox2
        Me.VWGERAET_MELDUNG_FEHLTBindingNavigator.Size = New System.Drawing.Size(894, 25)
        Me.VWGERAET_MELDUNG_FEHLTBindingNavigator.TabIndex = 3
        Me.VWGERAET_MELDUNG_FEHLTBindingNavigator.Text = "BindingNavigator1"
        '
        'VWGERAET_MELDUNG_FEHLTBindingSource
        '
        Me.VWGERAET_MELDUNG_FEHLTBindingSource.DataMember = "VWGERAET_MELDUNG_FEHLT"
        Me.VWGERAET_MELDUNG_FEHLTBindingSource.DataSource = Me.DS_Reporting
        '
        'ToolStripLabel2
        '
        Me.ToolStripLabel2.Name = "ToolStripLabel2"
        Me.ToolStripLabel2.Size = New System.Drawing.Size(326, 22)
        Me.ToolStripLabel2.Text = "von {0} am heutigen Kalendertag nicht eingelesenen Geräten"
        Me.ToolStripLabel2.ToolTipText = "Geräte welche eine Zuordnung besitzen aber am heutigen Tag noch nicht eingelesen " &
    "wurden"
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
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 25)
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
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(6, 25)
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
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(6, 25)
        '
        'tsbExcel_Geraetemeldung
        '
        Me.tsbExcel_Geraetemeldung.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbExcel_Geraetemeldung.Image = My.Resources.Resources.Excel_25ixel
        Me.tsbExcel_Geraetemeldung.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbExcel_Geraetemeldung.Name = "tsbExcel_Geraetemeldung"
        Me.tsbExcel_Geraetemeldung.Size = New System.Drawing.Size(23, 22)
        Me.tsbExcel_Geraetemeldung.Text = "Export nach Excel"
        '
        'TabPage4
        '
        Me.TabPage4.AutoScroll = True
        Me.TabPage4.Controls.Add(Me.GridControl2)
        Me.TabPage4.Controls.Add(Me.VWSUPPLY_OHNE_ZOBindingNavigator)
        Me.TabPage4.Controls.Add(Me.BindingNavigator1)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(900, 513)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Supplies - ohne Zuordnung"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'VWSUPPLY_OHNE_ZOBindingNavigator
        '
        Me.VWSUPPLY_OHNE_ZOBindingNavigator.AddNewItem = Nothing
        Me.VWSUPPLY_OHNE_ZOBindingNavigator.BindingSource = Me.VWSUPPLY_OHNE_ZOBindingSource
        Me.VWSUPPLY_OHNE_ZOBindingNavigator.CountItem = Me.ToolStripLabel4
        Me.VWSUPPLY_OHNE_ZOBindingNavigator.CountItemFormat = "von {0} Supplies ohne Zuordnung - heutiger Einlesevorgang"
        Me.VWSUPPLY_OHNE_ZOBindingNavigator.DeleteItem = Nothing
        Me.VWSUPPLY_OHNE_ZOBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton15, Me.ToolStripButton16, Me.ToolStripSeparator10, Me.ToolStripTextBox4, Me.ToolStripLabel4, Me.ToolStripSeparator11, Me.ToolStripButton17, Me.ToolStripButton18, Me.ToolStripSeparator12, Me.ToolStripButton19})
        Me.VWSUPPLY_OHNE_ZOBindingNavigator.Location = New System.Drawing.Point(3, 3)
        Me.VWSUPPLY_OHNE_ZOBindingNavigator.MoveFirstItem = Me.ToolStripButton15
        Me.VWSUPPLY_OHNE_ZOBindingNavigator.MoveLastItem = Me.ToolStripButton18
        Me.VWSUPPLY_OHNE_ZOBindingNavigator.MoveNextItem = Me.ToolStripButton17
        Me.VWSUPPLY_OHNE_ZOBindingNavigator.MovePreviousItem = Me.ToolStripButton16
        Me.VWSUPPLY_OHNE_ZOBindingNavigator.Name = "VWSUPPLY_OHNE_ZOBindingNavigator"
        Me.VWSUPPLY_OHNE_ZOBindingNavigator.PositionItem = Me.ToolStripTextBox4
        Me.VWSUPPLY_OHNE_ZOBindingNavigator.Size = New System.Drawing.Size(894, 25)
        Me.VWSUPPLY_OHNE_ZOBindingNavigator.TabIndex = 5
        Me.VWSUPPLY_OHNE_ZOBindingNavigator.Text = "BindingNavigator1"
        '
        'VWSUPPLY_OHNE_ZOBindingSource
        '
        Me.VWSUPPLY_OHNE_ZOBindingSource.DataMember = "VWSUPPLY_OHNE_ZO"
        Me.VWSUPPLY_OHNE_ZOBindingSource.DataSource = Me.DS_Reporting
        '
        'ToolStripLabel4
        '
        Me.ToolStripLabel4.Name = "ToolStripLabel4"
        Me.ToolStripLabel4.Size = New System.Drawing.Size(322, 22)
        Me.ToolStripLabel4.Text = "von {0} Supplies ohne Zuordnung - heutiger Einlesevorgang"
        Me.ToolStripLabel4.ToolTipText = "Heute eingelesene Supplies ohne Zuordnung"
        '
        'ToolStripButton15
        '
        Me.ToolStripButton15.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton15.Image = CType(resources.GetObject("ToolStripButton15.Image"), System.Drawing.Image)
        Me.ToolStripButton15.Name = "ToolStripButton15"
        Me.ToolStripButton15.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton15.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton15.Text = "Erste verschieben"
        '
        'ToolStripButton16
        '
        Me.ToolStripButton16.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton16.Image = CType(resources.GetObject("ToolStripButton16.Image"), System.Drawing.Image)
        Me.ToolStripButton16.Name = "ToolStripButton16"
        Me.ToolStripButton16.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton16.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton16.Text = "Vorherige verschieben"
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripTextBox4
        '
        Me.ToolStripTextBox4.AccessibleName = "Position"
        Me.ToolStripTextBox4.AutoSize = False
        Me.ToolStripTextBox4.Name = "ToolStripTextBox4"
        Me.ToolStripTextBox4.Size = New System.Drawing.Size(50, 23)
        Me.ToolStripTextBox4.Text = "0"
        Me.ToolStripTextBox4.ToolTipText = "Aktuelle Position"
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.ToolStripSeparator11.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton17
        '
        Me.ToolStripButton17.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton17.Image = CType(resources.GetObject("ToolStripButton17.Image"), System.Drawing.Image)
        Me.ToolStripButton17.Name = "ToolStripButton17"
        Me.ToolStripButton17.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton17.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton17.Text = "Nächste verschieben"
        '
        'ToolStripButton18
        '
        Me.ToolStripButton18.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton18.Image = CType(resources.GetObject("ToolStripButton18.Image"), System.Drawing.Image)
        Me.ToolStripButton18.Name = "ToolStripButton18"
        Me.ToolStripButton18.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton18.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton18.Text = "Letzte verschieben"
        '
        'ToolStripSeparator12
        '
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        Me.ToolStripSeparator12.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton19
        '
        Me.ToolStripButton19.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton19.Image = My.Resources.Resources.Excel_25ixel
        Me.ToolStripButton19.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton19.Name = "ToolStripButton19"
        Me.ToolStripButton19.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton19.Text = "Export nach Excel"
        '
        'BindingNavigator1
        '
        Me.BindingNavigator1.AddNewItem = Nothing
        Me.BindingNavigator1.BindingSource = Me.VWGERAET_MELDUNG_FEHLTBindingSource
        Me.BindingNavigator1.CountItem = Me.ToolStripLabel3
        Me.BindingNavigator1.CountItemFormat = "von {0} heute nicht gemeldeten Geräten"
        Me.BindingNavigator1.DeleteItem = Nothing
        Me.BindingNavigator1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton10, Me.ToolStripButton11, Me.ToolStripSeparator7, Me.ToolStripTextBox3, Me.ToolStripLabel3, Me.ToolStripSeparator8, Me.ToolStripButton12, Me.ToolStripButton13, Me.ToolStripSeparator9, Me.ToolStripButton14})
        Me.BindingNavigator1.Location = New System.Drawing.Point(3, 3)
        Me.BindingNavigator1.MoveFirstItem = Me.ToolStripButton10
        Me.BindingNavigator1.MoveLastItem = Me.ToolStripButton13
        Me.BindingNavigator1.MoveNextItem = Me.ToolStripButton12
        Me.BindingNavigator1.MovePreviousItem = Me.ToolStripButton11
        Me.BindingNavigator1.Name = "BindingNavigator1"
        Me.BindingNavigator1.PositionItem = Me.ToolStripTextBox3
        Me.BindingNavigator1.Size = New System.Drawing.Size(767, 25)
        Me.BindingNavigator1.TabIndex = 4
        Me.BindingNavigator1.Text = "BindingNavigator1"
        Me.BindingNavigator1.Visible = False
        '
        'ToolStripLabel3
        '
        Me.ToolStripLabel3.Name = "ToolStripLabel3"
        Me.ToolStripLabel3.Size = New System.Drawing.Size(217, 22)
        Me.ToolStripLabel3.Text = "von {0} heute nicht gemeldeten Geräten"
        Me.ToolStripLabel3.ToolTipText = "Die Gesamtanzahl der Elemente."
        '
        'ToolStripButton10
        '
        Me.ToolStripButton10.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton10.Image = CType(resources.GetObject("ToolStripButton10.Image"), System.Drawing.Image)
        Me.ToolStripButton10.Name = "ToolStripButton10"
        Me.ToolStripButton10.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton10.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton10.Text = "Erste verschieben"
        '
        'ToolStripButton11
        '
        Me.ToolStripButton11.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton11.Image = CType(resources.GetObject("ToolStripButton11.Image"), System.Drawing.Image)
        Me.ToolStripButton11.Name = "ToolStripButton11"
        Me.ToolStripButton11.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton11.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton11.Text = "Vorherige verschieben"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(6, 25)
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
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton12
        '
        Me.ToolStripButton12.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton12.Image = CType(resources.GetObject("ToolStripButton12.Image"), System.Drawing.Image)
        Me.ToolStripButton12.Name = "ToolStripButton12"
        Me.ToolStripButton12.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton12.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton12.Text = "Nächste verschieben"
        '
        'ToolStripButton13
        '
        Me.ToolStripButton13.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton13.Image = CType(resources.GetObject("ToolStripButton13.Image"), System.Drawing.Image)
        Me.ToolStripButton13.Name = "ToolStripButton13"
        Me.ToolStripButton13.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton13.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton13.Text = "Letzte verschieben"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton14
        '
        Me.ToolStripButton14.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton14.Image = My.Resources.Resources.Excel_25ixel
        Me.ToolStripButton14.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton14.Name = "ToolStripButton14"
        Me.ToolStripButton14.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton14.Text = "ToolStripButton1"
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.GridControl3)
        Me.TabPage7.Controls.Add(Me.VWSUPPLIES_NICHT_DEFBindingNavigator)
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage7.Size = New System.Drawing.Size(900, 513)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Text = "Supplies - ohne Definition"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'VWSUPPLIES_NICHT_DEFBindingNavigator
        '
        Me.VWSUPPLIES_NICHT_DEFBindingNavigator.AddNewItem = Nothing
        Me.VWSUPPLIES_NICHT_DEFBindingNavigator.BindingSource = Me.VWSUPPLIES_NICHT_DEFBindingSource
        Me.VWSUPPLIES_NICHT_DEFBindingNavigator.CountItem = Me.ToolStripLabel7
        Me.VWSUPPLIES_NICHT_DEFBindingNavigator.CountItemFormat = "von {0} Supplies - ohne Definition - heutiger Einlesevorgang"
        Me.VWSUPPLIES_NICHT_DEFBindingNavigator.DeleteItem = Nothing
        Me.VWSUPPLIES_NICHT_DEFBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton30, Me.ToolStripButton31, Me.ToolStripSeparator19, Me.ToolStripTextBox7, Me.ToolStripLabel7, Me.ToolStripSeparator20, Me.ToolStripButton32, Me.ToolStripButton33, Me.ToolStripSeparator21, Me.ToolStripButton34})
        Me.VWSUPPLIES_NICHT_DEFBindingNavigator.Location = New System.Drawing.Point(3, 3)
        Me.VWSUPPLIES_NICHT_DEFBindingNavigator.MoveFirstItem = Me.ToolStripButton30
        Me.VWSUPPLIES_NICHT_DEFBindingNavigator.MoveLastItem = Me.ToolStripButton33
        Me.VWSUPPLIES_NICHT_DEFBindingNavigator.MoveNextItem = Me.ToolStripButton32
        Me.VWSUPPLIES_NICHT_DEFBindingNavigator.MovePreviousItem = Me.ToolStripButton31
        Me.VWSUPPLIES_NICHT_DEFBindingNavigator.Name = "VWSUPPLIES_NICHT_DEFBindingNavigator"
        Me.VWSUPPLIES_NICHT_DEFBindingNavigator.PositionItem = Me.ToolStripTextBox7
        Me.VWSUPPLIES_NICHT_DEFBindingNavigator.Size = New System.Drawing.Size(894, 25)
        Me.VWSUPPLIES_NICHT_DEFBindingNavigator.TabIndex = 6
        Me.VWSUPPLIES_NICHT_DEFBindingNavigator.Text = "BindingNavigator1"
        '
        'VWSUPPLIES_NICHT_DEFBindingSource
        '
        Me.VWSUPPLIES_NICHT_DEFBindingSource.DataMember = "VWSUPPLIES_NICHT_DEF"
        Me.VWSUPPLIES_NICHT_DEFBindingSource.DataSource = Me.DS_Reporting
        '
        'ToolStripLabel7
        '
        Me.ToolStripLabel7.Name = "ToolStripLabel7"
        Me.ToolStripLabel7.Size = New System.Drawing.Size(322, 22)
        Me.ToolStripLabel7.Text = "von {0} Supplies - ohne Definition - heutiger Einlesevorgang"
        Me.ToolStripLabel7.ToolTipText = "Heute eingelesene Supplies ohne Zuordnung"
        '
        'ToolStripButton30
        '
        Me.ToolStripButton30.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton30.Image = CType(resources.GetObject("ToolStripButton30.Image"), System.Drawing.Image)
        Me.ToolStripButton30.Name = "ToolStripButton30"
        Me.ToolStripButton30.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton30.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton30.Text = "Erste verschieben"
        '
        'ToolStripButton31
        '
        Me.ToolStripButton31.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton31.Image = CType(resources.GetObject("ToolStripButton31.Image"), System.Drawing.Image)
        Me.ToolStripButton31.Name = "ToolStripButton31"
        Me.ToolStripButton31.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton31.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton31.Text = "Vorherige verschieben"
        '
        'ToolStripSeparator19
        '
        Me.ToolStripSeparator19.Name = "ToolStripSeparator19"
        Me.ToolStripSeparator19.Size = New System.Drawing.Size(6, 25)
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
        'ToolStripSeparator20
        '
        Me.ToolStripSeparator20.Name = "ToolStripSeparator20"
        Me.ToolStripSeparator20.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton32
        '
        Me.ToolStripButton32.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton32.Image = CType(resources.GetObject("ToolStripButton32.Image"), System.Drawing.Image)
        Me.ToolStripButton32.Name = "ToolStripButton32"
        Me.ToolStripButton32.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton32.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton32.Text = "Nächste verschieben"
        '
        'ToolStripButton33
        '
        Me.ToolStripButton33.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton33.Image = CType(resources.GetObject("ToolStripButton33.Image"), System.Drawing.Image)
        Me.ToolStripButton33.Name = "ToolStripButton33"
        Me.ToolStripButton33.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton33.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton33.Text = "Letzte verschieben"
        '
        'ToolStripSeparator21
        '
        Me.ToolStripSeparator21.Name = "ToolStripSeparator21"
        Me.ToolStripSeparator21.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton34
        '
        Me.ToolStripButton34.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton34.Image = My.Resources.Resources.Excel_25ixel
        Me.ToolStripButton34.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton34.Name = "ToolStripButton34"
        Me.ToolStripButton34.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton34.Text = "Export nach Excel"
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.GridControl4)
        Me.TabPage6.Controls.Add(Me.BindingNavigator2)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(900, 513)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "Silent Supplies"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'BindingNavigator2
        '
        Me.BindingNavigator2.AddNewItem = Nothing
        Me.BindingNavigator2.BindingSource = Me.VWSILENT_SUPPLIESBindingSource
        Me.BindingNavigator2.CountItem = Me.ToolStripLabel6
        Me.BindingNavigator2.CountItemFormat = "von {0} seit 3 Kalendertagen als Silent gemeldete Supplies"
        Me.BindingNavigator2.DeleteItem = Nothing
        Me.BindingNavigator2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton25, Me.ToolStripButton26, Me.ToolStripSeparator16, Me.ToolStripTextBox6, Me.ToolStripLabel6, Me.ToolStripSeparator17, Me.ToolStripButton27, Me.ToolStripButton28, Me.ToolStripSeparator18, Me.ToolStripButton29})
        Me.BindingNavigator2.Location = New System.Drawing.Point(3, 3)
        Me.BindingNavigator2.MoveFirstItem = Me.ToolStripButton25
        Me.BindingNavigator2.MoveLastItem = Me.ToolStripButton28
        Me.BindingNavigator2.MoveNextItem = Me.ToolStripButton27
        Me.BindingNavigator2.MovePreviousItem = Me.ToolStripButton26
        Me.BindingNavigator2.Name = "BindingNavigator2"
        Me.BindingNavigator2.PositionItem = Me.ToolStripTextBox6
        Me.BindingNavigator2.Size = New System.Drawing.Size(894, 25)
        Me.BindingNavigator2.TabIndex = 5
        Me.BindingNavigator2.Text = "BindingNavigator1"
        '
        'VWSILENT_SUPPLIESBindingSource
        '
        Me.VWSILENT_SUPPLIESBindingSource.DataMember = "VWSILENT_SUPPLIES"
        Me.VWSILENT_SUPPLIESBindingSource.DataSource = Me.DS_Reporting
        '
        'ToolStripLabel6
        '
        Me.ToolStripLabel6.Name = "ToolStripLabel6"
        Me.ToolStripLabel6.Size = New System.Drawing.Size(308, 22)
        Me.ToolStripLabel6.Text = "von {0} seit 3 Kalendertagen als Silent gemeldete Supplies"
        Me.ToolStripLabel6.ToolTipText = "Supplies, welche seit 4 Kalendertagen als Silent gemeldet wurden"
        '
        'ToolStripButton25
        '
        Me.ToolStripButton25.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton25.Image = CType(resources.GetObject("ToolStripButton25.Image"), System.Drawing.Image)
        Me.ToolStripButton25.Name = "ToolStripButton25"
        Me.ToolStripButton25.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton25.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton25.Text = "Erste verschieben"
        '
        'ToolStripButton26
        '
        Me.ToolStripButton26.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton26.Image = CType(resources.GetObject("ToolStripButton26.Image"), System.Drawing.Image)
        Me.ToolStripButton26.Name = "ToolStripButton26"
        Me.ToolStripButton26.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton26.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton26.Text = "Vorherige verschieben"
        '
        'ToolStripSeparator16
        '
        Me.ToolStripSeparator16.Name = "ToolStripSeparator16"
        Me.ToolStripSeparator16.Size = New System.Drawing.Size(6, 25)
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
        'ToolStripSeparator17
        '
        Me.ToolStripSeparator17.Name = "ToolStripSeparator17"
        Me.ToolStripSeparator17.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton27
        '
        Me.ToolStripButton27.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton27.Image = CType(resources.GetObject("ToolStripButton27.Image"), System.Drawing.Image)
        Me.ToolStripButton27.Name = "ToolStripButton27"
        Me.ToolStripButton27.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton27.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton27.Text = "Nächste verschieben"
        '
        'ToolStripButton28
        '
        Me.ToolStripButton28.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton28.Image = CType(resources.GetObject("ToolStripButton28.Image"), System.Drawing.Image)
        Me.ToolStripButton28.Name = "ToolStripButton28"
        Me.ToolStripButton28.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton28.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton28.Text = "Letzte verschieben"
        '
        'ToolStripSeparator18
        '
        Me.ToolStripSeparator18.Name = "ToolStripSeparator18"
        Me.ToolStripSeparator18.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton29
        '
        Me.ToolStripButton29.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton29.Image = My.Resources.Resources.Excel_25ixel
        Me.ToolStripButton29.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton29.Name = "ToolStripButton29"
        Me.ToolStripButton29.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton29.Text = "Export nach Excel"
        '
        'VWNotInListTableAdapter
        '
        Me.VWNotInListTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.Connection = Nothing
        Me.TableAdapterManager.TBVERTRAG_NOTEXISTTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = BRAMEVIO.DS_ReportingTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'TBVERTRAG_NOTEXISTTableAdapter
        '
        Me.TBVERTRAG_NOTEXISTTableAdapter.ClearBeforeFill = True
        '
        'VWGERAET_MELDUNG_FEHLTTableAdapter
        '
        Me.VWGERAET_MELDUNG_FEHLTTableAdapter.ClearBeforeFill = True
        '
        'VWSUPPLY_OHNE_ZOTableAdapter
        '
        Me.VWSUPPLY_OHNE_ZOTableAdapter.ClearBeforeFill = True
        '
        'VWSILENT_SUPPLIESTableAdapter
        '
        Me.VWSILENT_SUPPLIESTableAdapter.ClearBeforeFill = True
        '
        'VWSUPPLIES_NICHT_DEFTableAdapter
        '
        Me.VWSUPPLIES_NICHT_DEFTableAdapter.ClearBeforeFill = True
        '
        'VWSILENT_GERAETTableAdapter
        '
        Me.VWSILENT_GERAETTableAdapter.ClearBeforeFill = True
        '
        'GridControlSilentDevices
        '
        Me.GridControlSilentDevices.DataSource = Me.VWSILENT_GERAETBindingSource
        Me.GridControlSilentDevices.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControlSilentDevices.Location = New System.Drawing.Point(3, 28)
        Me.GridControlSilentDevices.MainView = Me.GridViewSilentDevices
        Me.GridControlSilentDevices.Name = "GridControlSilentDevices"
        Me.GridControlSilentDevices.Size = New System.Drawing.Size(894, 482)
        Me.GridControlSilentDevices.TabIndex = 3
        Me.GridControlSilentDevices.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewSilentDevices})
        '
        'GridViewSilentDevices
        '
        Me.GridViewSilentDevices.Appearance.EvenRow.BackColor = System.Drawing.Color.Cyan
        Me.GridViewSilentDevices.Appearance.EvenRow.Options.UseBackColor = True
        Me.GridViewSilentDevices.Appearance.FocusedRow.BackColor = System.Drawing.Color.Magenta
        Me.GridViewSilentDevices.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridViewSilentDevices.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colVERTRAGSNR, Me.colSERIEN_NR, Me.colPRODUKT_NR, Me.colMODELL_NAME, Me.colIP_ADRESSE})
        Me.GridViewSilentDevices.GridControl = Me.GridControlSilentDevices
        Me.GridViewSilentDevices.Name = "GridViewSilentDevices"
        Me.GridViewSilentDevices.OptionsBehavior.CopyToClipboardWithColumnHeaders = False
        Me.GridViewSilentDevices.OptionsBehavior.Editable = False
        Me.GridViewSilentDevices.OptionsBehavior.ReadOnly = True
        Me.GridViewSilentDevices.OptionsSelection.MultiSelect = True
        Me.GridViewSilentDevices.OptionsSelection.MultiSelectMode = DevExpress.XtraGrid.Views.Grid.GridMultiSelectMode.CellSelect
        Me.GridViewSilentDevices.OptionsView.ColumnAutoWidth = False
        Me.GridViewSilentDevices.OptionsView.EnableAppearanceEvenRow = True
        Me.GridViewSilentDevices.OptionsView.ShowAutoFilterRow = True
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.VWGERAET_MELDUNG_FEHLTBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(3, 28)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(894, 482)
        Me.GridControl1.TabIndex = 4
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Appearance.EvenRow.BackColor = System.Drawing.Color.Cyan
        Me.GridView1.Appearance.EvenRow.Options.UseBackColor = True
        Me.GridView1.Appearance.FocusedRow.BackColor = System.Drawing.Color.Magenta
        Me.GridView1.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.CopyToClipboardWithColumnHeaders = False
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsBehavior.ReadOnly = True
        Me.GridView1.OptionsSelection.MultiSelect = True
        Me.GridView1.OptionsSelection.MultiSelectMode = DevExpress.XtraGrid.Views.Grid.GridMultiSelectMode.CellSelect
        Me.GridView1.OptionsView.ColumnAutoWidth = False
        Me.GridView1.OptionsView.EnableAppearanceEvenRow = True
        Me.GridView1.OptionsView.ShowAutoFilterRow = True
        '
        'GridControl2
        '
        Me.GridControl2.DataSource = Me.VWSUPPLY_OHNE_ZOBindingSource
        Me.GridControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl2.Location = New System.Drawing.Point(3, 28)
        Me.GridControl2.MainView = Me.GridView2
        Me.GridControl2.Name = "GridControl2"
        Me.GridControl2.Size = New System.Drawing.Size(894, 482)
        Me.GridControl2.TabIndex = 6
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        '
        'GridView2
        '
        Me.GridView2.Appearance.EvenRow.BackColor = System.Drawing.Color.Cyan
        Me.GridView2.Appearance.EvenRow.Options.UseBackColor = True
        Me.GridView2.Appearance.FocusedRow.BackColor = System.Drawing.Color.Magenta
        Me.GridView2.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridView2.GridControl = Me.GridControl2
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsBehavior.CopyToClipboardWithColumnHeaders = False
        Me.GridView2.OptionsBehavior.Editable = False
        Me.GridView2.OptionsBehavior.ReadOnly = True
        Me.GridView2.OptionsSelection.MultiSelect = True
        Me.GridView2.OptionsSelection.MultiSelectMode = DevExpress.XtraGrid.Views.Grid.GridMultiSelectMode.CellSelect
        Me.GridView2.OptionsView.ColumnAutoWidth = False
        Me.GridView2.OptionsView.EnableAppearanceEvenRow = True
        Me.GridView2.OptionsView.ShowAutoFilterRow = True
        '
        'GridControl3
        '
        Me.GridControl3.DataSource = Me.VWSUPPLIES_NICHT_DEFBindingSource
        Me.GridControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl3.Location = New System.Drawing.Point(3, 28)
        Me.GridControl3.MainView = Me.GridView3
        Me.GridControl3.Name = "GridControl3"
        Me.GridControl3.Size = New System.Drawing.Size(894, 482)
        Me.GridControl3.TabIndex = 7
        Me.GridControl3.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView3})
        '
        'GridView3
        '
        Me.GridView3.Appearance.EvenRow.BackColor = System.Drawing.Color.Cyan
        Me.GridView3.Appearance.EvenRow.Options.UseBackColor = True
        Me.GridView3.Appearance.FocusedRow.BackColor = System.Drawing.Color.Magenta
        Me.GridView3.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridView3.GridControl = Me.GridControl3
        Me.GridView3.Name = "GridView3"
        Me.GridView3.OptionsBehavior.CopyToClipboardWithColumnHeaders = False
        Me.GridView3.OptionsBehavior.Editable = False
        Me.GridView3.OptionsBehavior.ReadOnly = True
        Me.GridView3.OptionsSelection.MultiSelect = True
        Me.GridView3.OptionsSelection.MultiSelectMode = DevExpress.XtraGrid.Views.Grid.GridMultiSelectMode.CellSelect
        Me.GridView3.OptionsView.ColumnAutoWidth = False
        Me.GridView3.OptionsView.EnableAppearanceEvenRow = True
        Me.GridView3.OptionsView.ShowAutoFilterRow = True
        '
        'GridControl4
        '
        Me.GridControl4.DataSource = Me.VWSILENT_SUPPLIESBindingSource
        Me.GridControl4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl4.Location = New System.Drawing.Point(3, 28)
        Me.GridControl4.MainView = Me.GridView4
        Me.GridControl4.Name = "GridControl4"
        Me.GridControl4.Size = New System.Drawing.Size(894, 482)
        Me.GridControl4.TabIndex = 6
        Me.GridControl4.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView4})
        '
        'GridView4
        '
        Me.GridView4.Appearance.EvenRow.BackColor = System.Drawing.Color.Cyan
        Me.GridView4.Appearance.EvenRow.Options.UseBackColor = True
        Me.GridView4.Appearance.FocusedRow.BackColor = System.Drawing.Color.Magenta
        Me.GridView4.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridView4.GridControl = Me.GridControl4
        Me.GridView4.Name = "GridView4"
        Me.GridView4.OptionsBehavior.CopyToClipboardWithColumnHeaders = False
        Me.GridView4.OptionsBehavior.Editable = False
        Me.GridView4.OptionsBehavior.ReadOnly = True
        Me.GridView4.OptionsSelection.MultiSelect = True
        Me.GridView4.OptionsSelection.MultiSelectMode = DevExpress.XtraGrid.Views.Grid.GridMultiSelectMode.CellSelect
        Me.GridView4.OptionsView.ColumnAutoWidth = False
        Me.GridView4.OptionsView.EnableAppearanceEvenRow = True
        Me.GridView4.OptionsView.ShowAutoFilterRow = True
        '
        'colVERTRAGSNR
        '
        Me.colVERTRAGSNR.Caption = "Vertragsnummer"
        Me.colVERTRAGSNR.FieldName = "VERTRAGSNR"
        Me.colVERTRAGSNR.Name = "colVERTRAGSNR"
        Me.colVERTRAGSNR.Visible = True
        Me.colVERTRAGSNR.VisibleIndex = 0
        '
        'colSERIEN_NR
        '
        Me.colSERIEN_NR.Caption = "Seriennummer"
        Me.colSERIEN_NR.FieldName = "SERIEN_NR"
        Me.colSERIEN_NR.Name = "colSERIEN_NR"
        Me.colSERIEN_NR.Visible = True
        Me.colSERIEN_NR.VisibleIndex = 1
        '
        'colPRODUKT_NR
        '
        Me.colPRODUKT_NR.Caption = "Produktnummer"
        Me.colPRODUKT_NR.FieldName = "PRODUKT_NR"
        Me.colPRODUKT_NR.Name = "colPRODUKT_NR"
        Me.colPRODUKT_NR.Visible = True
        Me.colPRODUKT_NR.VisibleIndex = 2
        '
        'colMODELL_NAME
        '
        Me.colMODELL_NAME.Caption = "Modellname"
        Me.colMODELL_NAME.FieldName = "MODELL_NAME"
        Me.colMODELL_NAME.Name = "colMODELL_NAME"
        Me.colMODELL_NAME.Visible = True
        Me.colMODELL_NAME.VisibleIndex = 3
        '
        'colIP_ADRESSE
        '
        Me.colIP_ADRESSE.Caption = "IP Adresse"
        Me.colIP_ADRESSE.FieldName = "IP_ADRESSE"
        Me.colIP_ADRESSE.Name = "colIP_ADRESSE"
        Me.colIP_ADRESSE.Visible = True
        Me.colIP_ADRESSE.VisibleIndex = 4
        '
        'frmImport_Report
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(908, 539)
        Me.Controls.Add(Me.TabControl1)
        Me.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmImport_Report"
        Me.Text = "Ergebnisreports - Import"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        CType(Me.VWSILENT_GERAETBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.VWSILENT_GERAETBindingNavigator.ResumeLayout(False)
        Me.VWSILENT_GERAETBindingNavigator.PerformLayout()
        CType(Me.VWSILENT_GERAETBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DS_Reporting, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.VWNotInListDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VWNotInListBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VWNotInListBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.VWNotInListBindingNavigator.ResumeLayout(False)
        Me.VWNotInListBindingNavigator.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.TBVERTRAG_NOTEXISTDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBVERTRAG_NOTEXISTBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBVERTRAG_NOTEXISTBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TBVERTRAG_NOTEXISTBindingNavigator.ResumeLayout(False)
        Me.TBVERTRAG_NOTEXISTBindingNavigator.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        CType(Me.VWGERAET_MELDUNG_FEHLTBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.VWGERAET_MELDUNG_FEHLTBindingNavigator.ResumeLayout(False)
        Me.VWGERAET_MELDUNG_FEHLTBindingNavigator.PerformLayout()
        CType(Me.VWGERAET_MELDUNG_FEHLTBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        CType(Me.VWSUPPLY_OHNE_ZOBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.VWSUPPLY_OHNE_ZOBindingNavigator.ResumeLayout(False)
        Me.VWSUPPLY_OHNE_ZOBindingNavigator.PerformLayout()
        CType(Me.VWSUPPLY_OHNE_ZOBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator1.ResumeLayout(False)
        Me.BindingNavigator1.PerformLayout()
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage7.PerformLayout()
        CType(Me.VWSUPPLIES_NICHT_DEFBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.VWSUPPLIES_NICHT_DEFBindingNavigator.ResumeLayout(False)
        Me.VWSUPPLIES_NICHT_DEFBindingNavigator.PerformLayout()
        CType(Me.VWSUPPLIES_NICHT_DEFBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        CType(Me.BindingNavigator2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator2.ResumeLayout(False)
        Me.BindingNavigator2.PerformLayout()
        CType(Me.VWSILENT_SUPPLIESBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControlSilentDevices, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewSilentDevices, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
