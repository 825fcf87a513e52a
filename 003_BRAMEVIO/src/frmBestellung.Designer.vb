<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBestellung
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.MyDataset = New BRAMEVIO.MyDataset()
        Me.TBWH_MARKTBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TBWH_MARKTTableAdapter = New BRAMEVIO.MyDatasetTableAdapters.TBWH_MARKTTableAdapter()
        Me.TBGERAETByMarktBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TBGERAETByMarktTableAdapter = New BRAMEVIO.MyDatasetTableAdapters.TBGERAETByMarktTableAdapter()
        Me.VWSUPPLIES_AKTUELLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.VWSUPPLIES_AKTUELLTableAdapter = New BRAMEVIO.MyDatasetTableAdapters.VWSUPPLIES_AKTUELLTableAdapter()
        Me.VWSUPPLY_BESTELLUNG_FRONTENDBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.VWSUPPLY_BESTELLUNG_FRONTENDTableAdapter = New BRAMEVIO.MyDatasetTableAdapters.VWSUPPLY_BESTELLUNG_FRONTENDTableAdapter()
        Me.TBSUPPLY_BESTELLUNGBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TBSUPPLY_BESTELLUNGTableAdapter = New BRAMEVIO.MyDatasetTableAdapters.TBSUPPLY_BESTELLUNGTableAdapter()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cmbMarkt = New System.Windows.Forms.ComboBox()
        Me.chkbDatumfilter = New System.Windows.Forms.CheckBox()
        Me.dtpBestelldatum = New System.Windows.Forms.DateTimePicker()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TBGERAETByMarktDataGridView = New System.Windows.Forms.DataGridView()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.VWSUPPLIES_AKTUELLDataGridView = New System.Windows.Forms.DataGridView()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.nudMenge = New System.Windows.Forms.NumericUpDown()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtBestellnr = New System.Windows.Forms.TextBox()
        Me.btnBestellen = New System.Windows.Forms.Button()
        Me.btnAlsBestellt = New System.Windows.Forms.Button()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.TBSUPPLY_BESTELLUNGDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.MyDataset, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBWH_MARKTBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBGERAETByMarktBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VWSUPPLIES_AKTUELLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VWSUPPLY_BESTELLUNG_FRONTENDBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBSUPPLY_BESTELLUNGBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBGERAETByMarktDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VWSUPPLIES_AKTUELLDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudMenge, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBSUPPLY_BESTELLUNGDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'MyDataset
        '
        Me.MyDataset.DataSetName = "MyDataset"
        Me.MyDataset.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TBWH_MARKTBindingSource
        '
        Me.TBWH_MARKTBindingSource.DataMember = "TBWH_MARKT"
        Me.TBWH_MARKTBindingSource.DataSource = Me.MyDataset
        '
        'TBWH_MARKTTableAdapter
        '
        Me.TBWH_MARKTTableAdapter.ClearBeforeFill = True
        '
        'TBGERAETByMarktBindingSource
        '
        Me.TBGERAETByMarktBindingSource.DataMember = "TBGERAETByMarkt"
        Me.TBGERAETByMarktBindingSource.DataSource = Me.MyDataset
        '
        'TBGERAETByMarktTableAdapter
        '
        Me.TBGERAETByMarktTableAdapter.ClearBeforeFill = True
        '
        'VWSUPPLIES_AKTUELLBindingSource
        '
        Me.VWSUPPLIES_AKTUELLBindingSource.DataMember = "VWSUPPLIES_AKTUELL"
        Me.VWSUPPLIES_AKTUELLBindingSource.DataSource = Me.MyDataset
        '
        'VWSUPPLIES_AKTUELLTableAdapter
        '
        Me.VWSUPPLIES_AKTUELLTableAdapter.ClearBeforeFill = True
        '
        'VWSUPPLY_BESTELLUNG_FRONTENDBindingSource
        '
        Me.VWSUPPLY_BESTELLUNG_FRONTENDBindingSource.DataMember = "VWSUPPLY_BESTELLUNG_FRONTEND"
        Me.VWSUPPLY_BESTELLUNG_FRONTENDBindingSource.DataSource = Me.MyDataset
        '
        'VWSUPPLY_BESTELLUNG_FRONTENDTableAdapter
        '
        Me.VWSUPPLY_BESTELLUNG_FRONTENDTableAdapter.ClearBeforeFill = True
        '
        'TBSUPPLY_BESTELLUNGBindingSource
        '
        Me.TBSUPPLY_BESTELLUNGBindingSource.DataMember = "TBSUPPLY_BESTELLUNG"
        Me.TBSUPPLY_BESTELLUNGBindingSource.DataSource = Me.MyDataset
        '
        'TBSUPPLY_BESTELLUNGTableAdapter
        '
        Me.TBSUPPLY_BESTELLUNGTableAdapter.ClearBeforeFill = True
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.dtpBestelldatum)
        Me.Panel1.Controls.Add(Me.chkbDatumfilter)
        Me.Panel1.Controls.Add(Me.cmbMarkt)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(984, 36)
        Me.Panel1.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 11)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(40, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Markt:"
        '
        'cmbMarkt
        '
        Me.cmbMarkt.DataSource = Me.TBWH_MARKTBindingSource
        Me.cmbMarkt.DisplayMember = "MARKT"
        Me.cmbMarkt.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMarkt.FormattingEnabled = True
        Me.cmbMarkt.Location = New System.Drawing.Point(58, 7)
        Me.cmbMarkt.Name = "cmbMarkt"
        Me.cmbMarkt.Size = New System.Drawing.Size(220, 21)
        Me.cmbMarkt.TabIndex = 1
        Me.cmbMarkt.ValueMember = "MARKT"
        '
        'chkbDatumfilter
        '
        Me.chkbDatumfilter.AutoSize = True
        Me.chkbDatumfilter.Location = New System.Drawing.Point(300, 9)
        Me.chkbDatumfilter.Name = "chkbDatumfilter"
        Me.chkbDatumfilter.Size = New System.Drawing.Size(140, 17)
        Me.chkbDatumfilter.TabIndex = 2
        Me.chkbDatumfilter.Text = "Nur Bestellungen vom:"
        Me.chkbDatumfilter.UseVisualStyleBackColor = True
        '
        'dtpBestelldatum
        '
        Me.dtpBestelldatum.Enabled = False
        Me.dtpBestelldatum.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.dtpBestelldatum.Location = New System.Drawing.Point(446, 7)
        Me.dtpBestelldatum.Name = "dtpBestelldatum"
        Me.dtpBestelldatum.Size = New System.Drawing.Size(100, 20)
        Me.dtpBestelldatum.TabIndex = 3
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 36)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.GroupBox2)
        Me.SplitContainer1.Panel1.Controls.Add(Me.GroupBox1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Panel2)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.GroupBox3)
        Me.SplitContainer1.Size = New System.Drawing.Size(984, 525)
        Me.SplitContainer1.SplitterDistance = 280
        Me.SplitContainer1.TabIndex = 1
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.TBGERAETByMarktDataGridView)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupBox1.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(460, 244)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Geräte im Markt"
        '
        'TBGERAETByMarktDataGridView
        '
        Me.TBGERAETByMarktDataGridView.AllowUserToAddRows = False
        Me.TBGERAETByMarktDataGridView.AllowUserToDeleteRows = False
        Me.TBGERAETByMarktDataGridView.AutoGenerateColumns = False
        Me.TBGERAETByMarktDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TBGERAETByMarktDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3})
        Me.TBGERAETByMarktDataGridView.DataSource = Me.TBGERAETByMarktBindingSource
        Me.TBGERAETByMarktDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TBGERAETByMarktDataGridView.Location = New System.Drawing.Point(3, 16)
        Me.TBGERAETByMarktDataGridView.MultiSelect = False
        Me.TBGERAETByMarktDataGridView.Name = "TBGERAETByMarktDataGridView"
        Me.TBGERAETByMarktDataGridView.ReadOnly = True
        Me.TBGERAETByMarktDataGridView.RowHeadersVisible = False
        Me.TBGERAETByMarktDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.TBGERAETByMarktDataGridView.Size = New System.Drawing.Size(454, 225)
        Me.TBGERAETByMarktDataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "BEZEICHNUNG"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Gerät"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Width = 180
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "SERIENNR"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Seriennr."
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Width = 120
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "DATE_INITIAL"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Erfasst am"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Width = 120
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.VWSUPPLIES_AKTUELLDataGridView)
        Me.GroupBox2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox2.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(524, 244)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Supplies des Geräts"
        '
        'VWSUPPLIES_AKTUELLDataGridView
        '
        Me.VWSUPPLIES_AKTUELLDataGridView.AllowUserToAddRows = False
        Me.VWSUPPLIES_AKTUELLDataGridView.AllowUserToDeleteRows = False
        Me.VWSUPPLIES_AKTUELLDataGridView.AutoGenerateColumns = False
        Me.VWSUPPLIES_AKTUELLDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.VWSUPPLIES_AKTUELLDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7})
        Me.VWSUPPLIES_AKTUELLDataGridView.DataSource = Me.VWSUPPLIES_AKTUELLBindingSource
        Me.VWSUPPLIES_AKTUELLDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VWSUPPLIES_AKTUELLDataGridView.Location = New System.Drawing.Point(3, 16)
        Me.VWSUPPLIES_AKTUELLDataGridView.MultiSelect = False
        Me.VWSUPPLIES_AKTUELLDataGridView.Name = "VWSUPPLIES_AKTUELLDataGridView"
        Me.VWSUPPLIES_AKTUELLDataGridView.ReadOnly = True
        Me.VWSUPPLIES_AKTUELLDataGridView.RowHeadersVisible = False
        Me.VWSUPPLIES_AKTUELLDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.VWSUPPLIES_AKTUELLDataGridView.Size = New System.Drawing.Size(518, 225)
        Me.VWSUPPLIES_AKTUELLDataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "SUPPLY_BEZ"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Supply"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.Width = 150
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "PARTNUMBER"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Partnumber"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.Width = 100
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "LEVEL"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Level"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.Width = 50
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "STATUS"
        Me.DataGridViewTextBoxColumn7.HeaderText = "Status"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.Width = 120
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.btnAlsBestellt)
        Me.Panel2.Controls.Add(Me.btnBestellen)
        Me.Panel2.Controls.Add(Me.txtBestellnr)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Controls.Add(Me.nudMenge)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(0, 244)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(984, 36)
        Me.Panel2.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 11)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(43, 13)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Menge:"
        '
        'nudMenge
        '
        Me.nudMenge.Location = New System.Drawing.Point(61, 8)
        Me.nudMenge.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudMenge.Name = "nudMenge"
        Me.nudMenge.Size = New System.Drawing.Size(50, 20)
        Me.nudMenge.TabIndex = 1
        Me.nudMenge.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(125, 11)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(60, 13)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Bestellnr.:"
        '
        'txtBestellnr
        '
        Me.txtBestellnr.Location = New System.Drawing.Point(191, 8)
        Me.txtBestellnr.Name = "txtBestellnr"
        Me.txtBestellnr.Size = New System.Drawing.Size(130, 20)
        Me.txtBestellnr.TabIndex = 3
        '
        'btnBestellen
        '
        Me.btnBestellen.Location = New System.Drawing.Point(335, 6)
        Me.btnBestellen.Name = "btnBestellen"
        Me.btnBestellen.Size = New System.Drawing.Size(180, 25)
        Me.btnBestellen.TabIndex = 4
        Me.btnBestellen.Text = "Manuelle Bestellung anlegen"
        Me.btnBestellen.UseVisualStyleBackColor = True
        '
        'btnAlsBestellt
        '
        Me.btnAlsBestellt.Location = New System.Drawing.Point(525, 6)
        Me.btnAlsBestellt.Name = "btnAlsBestellt"
        Me.btnAlsBestellt.Size = New System.Drawing.Size(260, 25)
        Me.btnAlsBestellt.TabIndex = 5
        Me.btnAlsBestellt.Text = "Bestellungen des Geräts als bestellt markieren"
        Me.btnAlsBestellt.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.TBSUPPLY_BESTELLUNGDataGridView)
        Me.GroupBox3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox3.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(984, 241)
        Me.GroupBox3.TabIndex = 0
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Manuelle Bestellungen des Markts"
        '
        'TBSUPPLY_BESTELLUNGDataGridView
        '
        Me.TBSUPPLY_BESTELLUNGDataGridView.AllowUserToAddRows = False
        Me.TBSUPPLY_BESTELLUNGDataGridView.AllowUserToDeleteRows = False
        Me.TBSUPPLY_BESTELLUNGDataGridView.AutoGenerateColumns = False
        Me.TBSUPPLY_BESTELLUNGDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TBSUPPLY_BESTELLUNGDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14})
        Me.TBSUPPLY_BESTELLUNGDataGridView.DataSource = Me.VWSUPPLY_BESTELLUNG_FRONTENDBindingSource
        Me.TBSUPPLY_BESTELLUNGDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TBSUPPLY_BESTELLUNGDataGridView.Location = New System.Drawing.Point(3, 16)
        Me.TBSUPPLY_BESTELLUNGDataGridView.MultiSelect = False
        Me.TBSUPPLY_BESTELLUNGDataGridView.Name = "TBSUPPLY_BESTELLUNGDataGridView"
        Me.TBSUPPLY_BESTELLUNGDataGridView.ReadOnly = True
        Me.TBSUPPLY_BESTELLUNGDataGridView.RowHeadersVisible = False
        Me.TBSUPPLY_BESTELLUNGDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.TBSUPPLY_BESTELLUNGDataGridView.Size = New System.Drawing.Size(978, 222)
        Me.TBSUPPLY_BESTELLUNGDataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "SUPPLY_BEZEICHNUNG"
        Me.DataGridViewTextBoxColumn8.HeaderText = "Supply"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.Width = 150
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "MENGE"
        Me.DataGridViewTextBoxColumn9.HeaderText = "Menge"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.Width = 50
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "GERAET"
        Me.DataGridViewTextBoxColumn10.HeaderText = "Gerät"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.Width = 150
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "SERIEN_NR"
        Me.DataGridViewTextBoxColumn11.HeaderText = "Seriennr."
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.Width = 110
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "BESTELLNR"
        Me.DataGridViewTextBoxColumn12.HeaderText = "Bestellnr."
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.Width = 110
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "BESTELLT_WER"
        Me.DataGridViewTextBoxColumn13.HeaderText = "Bestellt von"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.Width = 100
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "BESTELLT_WANN"
        Me.DataGridViewTextBoxColumn14.HeaderText = "Bestellt am"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.Width = 120
        '
        'frmBestellung
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(984, 561)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "frmBestellung"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Manuelle Bestellungen"
        CType(Me.MyDataset, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBWH_MARKTBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBGERAETByMarktBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VWSUPPLIES_AKTUELLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VWSUPPLY_BESTELLUNG_FRONTENDBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBSUPPLY_BESTELLUNGBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBGERAETByMarktDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VWSUPPLIES_AKTUELLDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudMenge, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBSUPPLY_BESTELLUNGDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents MyDataset As BRAMEVIO.MyDataset
    Friend WithEvents TBWH_MARKTBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TBWH_MARKTTableAdapter As BRAMEVIO.MyDatasetTableAdapters.TBWH_MARKTTableAdapter
    Friend WithEvents TBGERAETByMarktBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TBGERAETByMarktTableAdapter As BRAMEVIO.MyDatasetTableAdapters.TBGERAETByMarktTableAdapter
    Friend WithEvents VWSUPPLIES_AKTUELLBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents VWSUPPLIES_AKTUELLTableAdapter As BRAMEVIO.MyDatasetTableAdapters.VWSUPPLIES_AKTUELLTableAdapter
    Friend WithEvents VWSUPPLY_BESTELLUNG_FRONTENDBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents VWSUPPLY_BESTELLUNG_FRONTENDTableAdapter As BRAMEVIO.MyDatasetTableAdapters.VWSUPPLY_BESTELLUNG_FRONTENDTableAdapter
    Friend WithEvents TBSUPPLY_BESTELLUNGBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TBSUPPLY_BESTELLUNGTableAdapter As BRAMEVIO.MyDatasetTableAdapters.TBSUPPLY_BESTELLUNGTableAdapter
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmbMarkt As System.Windows.Forms.ComboBox
    Friend WithEvents chkbDatumfilter As System.Windows.Forms.CheckBox
    Friend WithEvents dtpBestelldatum As System.Windows.Forms.DateTimePicker
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents TBGERAETByMarktDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents VWSUPPLIES_AKTUELLDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents nudMenge As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtBestellnr As System.Windows.Forms.TextBox
    Friend WithEvents btnBestellen As System.Windows.Forms.Button
    Friend WithEvents btnAlsBestellt As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents TBSUPPLY_BESTELLUNGDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
