<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmImport_Produkte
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmImport_Produkte))
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.btnexit = New System.Windows.Forms.Button()
        Me.btnStartImport = New System.Windows.Forms.Button()
        Me.MyDataset = New BRAMEVIO.MyDataset()
        Me.TBPRODUKT_VERTRAGTableAdapter = New BRAMEVIO.MyDatasetTableAdapters.TBPRODUKT_VERTRAGTableAdapter()
        Me.TBIMPORT_PRODUKTTableAdapter = New BRAMEVIO.MyDatasetTableAdapters.TBIMPORT_PRODUKTTableAdapter()
        Me.TBVERTRAEGETableAdapter = New BRAMEVIO.MyDatasetTableAdapters.TBVERTRAEGETableAdapter()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.TBGERAETE_NOTINLISTTableAdapter = New BRAMEVIO.MyDatasetTableAdapters.TBGERAETE_NOTINLISTTableAdapter()
        Me.TBPRODUKT_VERTRAGBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TableAdapterManager = New BRAMEVIO.MyDatasetTableAdapters.TableAdapterManager()
        Me.TBVERTRAEGEBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TBIMPORT_PRODUKTBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TBGERAETE_NOTINLISTBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.cmbMandant = New System.Windows.Forms.ComboBox()
        Me.TBMANDANTENBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.TBREFLISTE_HISTORYDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TBREFLISTE_HISTORYBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingNavigator1 = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.TBREFLISTE_HISTORYTableAdapter = New BRAMEVIO.MyDatasetTableAdapters.TBREFLISTE_HISTORYTableAdapter()
        Me.TBMANDANTENTableAdapter = New BRAMEVIO.MyDatasetTableAdapters.TBMANDANTENTableAdapter()
        Me.TBIMPORT_PRODUKTE_DUPLIKATEBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TBIMPORT_PRODUKTE_DUPLIKATETableAdapter = New BRAMEVIO.MyDatasetTableAdapters.TBIMPORT_PRODUKTE_DUPLIKATETableAdapter()
        Me.TBIMPORT_PRODUKTE_DUPLIKATEDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.MyDataset, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBPRODUKT_VERTRAGBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBVERTRAEGEBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBIMPORT_PRODUKTBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBGERAETE_NOTINLISTBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.TBMANDANTENBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.TBREFLISTE_HISTORYDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBREFLISTE_HISTORYBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator1.SuspendLayout()
        CType(Me.TBIMPORT_PRODUKTE_DUPLIKATEBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBIMPORT_PRODUKTE_DUPLIKATEDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnexit
        '
        Me.btnexit.Image = My.Resources.Resources.Beenden2
        Me.btnexit.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnexit.Location = New System.Drawing.Point(228, 68)
        Me.btnexit.Name = "btnexit"
        Me.btnexit.Size = New System.Drawing.Size(88, 42)
        Me.btnexit.TabIndex = 1
        Me.btnexit.Text = "Abbruch"
        Me.btnexit.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnexit.UseVisualStyleBackColor = True
        '
        'btnStartImport
        '
        Me.btnStartImport.Image = My.Resources.Resources.My_Downloads_XP
        Me.btnStartImport.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnStartImport.Location = New System.Drawing.Point(20, 68)
        Me.btnStartImport.Name = "btnStartImport"
        Me.btnStartImport.Size = New System.Drawing.Size(179, 42)
        Me.btnStartImport.TabIndex = 0
        Me.btnStartImport.Text = "Produkt-Liste importieren"
        Me.btnStartImport.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnStartImport.UseVisualStyleBackColor = True
        '
        'MyDataset
        '
        Me.MyDataset.DataSetName = "MyDataset"
        Me.MyDataset.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TBPRODUKT_VERTRAGTableAdapter
        '
        Me.TBPRODUKT_VERTRAGTableAdapter.ClearBeforeFill = True
        '
        'TBIMPORT_PRODUKTTableAdapter
        '
        Me.TBIMPORT_PRODUKTTableAdapter.ClearBeforeFill = True
        '
        'TBVERTRAEGETableAdapter
        '
        Me.TBVERTRAEGETableAdapter.ClearBeforeFill = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'TBGERAETE_NOTINLISTTableAdapter
        '
        Me.TBGERAETE_NOTINLISTTableAdapter.ClearBeforeFill = True
        '
        'TBPRODUKT_VERTRAGBindingSource
        '
        Me.TBPRODUKT_VERTRAGBindingSource.DataMember = "TBPRODUKT_VERTRAG"
        Me.TBPRODUKT_VERTRAGBindingSource.DataSource = Me.MyDataset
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
        Me.TableAdapterManager.VWSUPPLY_BESTELLUNG_FRONTENDTableAdapter = Nothing
        Me.TableAdapterManager.TBSUPPLY_DEFINITIONTableAdapter = Nothing
        Me.TableAdapterManager.TBSUPPLY_VERFOLGUNGTableAdapter = Nothing
        Me.TableAdapterManager.TBUSER_RECHTETableAdapter = Nothing
        Me.TableAdapterManager.TBVERTRAEGETableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = BRAMEVIO.MyDatasetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'TBVERTRAEGEBindingSource
        '
        Me.TBVERTRAEGEBindingSource.DataMember = "TBVERTRAEGE"
        Me.TBVERTRAEGEBindingSource.DataSource = Me.MyDataset
        '
        'TBIMPORT_PRODUKTBindingSource
        '
        Me.TBIMPORT_PRODUKTBindingSource.DataMember = "TBIMPORT_PRODUKT"
        Me.TBIMPORT_PRODUKTBindingSource.DataSource = Me.MyDataset
        '
        'TBGERAETE_NOTINLISTBindingSource
        '
        Me.TBGERAETE_NOTINLISTBindingSource.DataMember = "TBGERAETE_NOTINLIST"
        Me.TBGERAETE_NOTINLISTBindingSource.DataSource = Me.MyDataset
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(346, 378)
        Me.TabControl1.TabIndex = 3
        '
        'TabPage1
        '
        Me.TabPage1.AutoScroll = True
        Me.TabPage1.Controls.Add(Me.TBIMPORT_PRODUKTE_DUPLIKATEDataGridView)
        Me.TabPage1.Controls.Add(Me.cmbMandant)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.btnStartImport)
        Me.TabPage1.Controls.Add(Me.btnexit)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(338, 352)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Import"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'cmbMandant
        '
        Me.cmbMandant.DataSource = Me.TBMANDANTENBindingSource
        Me.cmbMandant.DisplayMember = "NAME"
        Me.cmbMandant.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbMandant.FormattingEnabled = True
        Me.cmbMandant.Location = New System.Drawing.Point(20, 32)
        Me.cmbMandant.Name = "cmbMandant"
        Me.cmbMandant.Size = New System.Drawing.Size(179, 25)
        Me.cmbMandant.TabIndex = 4
        Me.cmbMandant.ValueMember = "GUID"
        '
        'TBMANDANTENBindingSource
        '
        Me.TBMANDANTENBindingSource.DataMember = "TBMANDANTEN"
        Me.TBMANDANTENBindingSource.DataSource = Me.MyDataset
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(17, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(150, 17)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Bitte Mandanten wählen:"
        '
        'TabPage2
        '
        Me.TabPage2.AutoScroll = True
        Me.TabPage2.Controls.Add(Me.TBREFLISTE_HISTORYDataGridView)
        Me.TabPage2.Controls.Add(Me.BindingNavigator1)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(338, 354)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "History"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'TBREFLISTE_HISTORYDataGridView
        '
        Me.TBREFLISTE_HISTORYDataGridView.AllowUserToAddRows = False
        Me.TBREFLISTE_HISTORYDataGridView.AllowUserToDeleteRows = False
        Me.TBREFLISTE_HISTORYDataGridView.AutoGenerateColumns = False
        Me.TBREFLISTE_HISTORYDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TBREFLISTE_HISTORYDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2})
        Me.TBREFLISTE_HISTORYDataGridView.DataSource = Me.TBREFLISTE_HISTORYBindingSource
        Me.TBREFLISTE_HISTORYDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TBREFLISTE_HISTORYDataGridView.Location = New System.Drawing.Point(3, 28)
        Me.TBREFLISTE_HISTORYDataGridView.Name = "TBREFLISTE_HISTORYDataGridView"
        Me.TBREFLISTE_HISTORYDataGridView.ReadOnly = True
        Me.TBREFLISTE_HISTORYDataGridView.Size = New System.Drawing.Size(332, 323)
        Me.TBREFLISTE_HISTORYDataGridView.TabIndex = 1
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "ERFASSTWER"
        Me.DataGridViewTextBoxColumn1.HeaderText = "ERFASSTWER"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Datum"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Datum"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'TBREFLISTE_HISTORYBindingSource
        '
        Me.TBREFLISTE_HISTORYBindingSource.DataMember = "TBREFLISTE_HISTORY"
        Me.TBREFLISTE_HISTORYBindingSource.DataSource = Me.MyDataset
        '
        'BindingNavigator1
        '
        Me.BindingNavigator1.AddNewItem = Nothing
        Me.BindingNavigator1.BindingSource = Me.TBREFLISTE_HISTORYBindingSource
        Me.BindingNavigator1.CountItem = Me.BindingNavigatorCountItem
        Me.BindingNavigator1.CountItemFormat = "von {0} Imports"
        Me.BindingNavigator1.DeleteItem = Nothing
        Me.BindingNavigator1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2})
        Me.BindingNavigator1.Location = New System.Drawing.Point(3, 3)
        Me.BindingNavigator1.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.BindingNavigator1.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.BindingNavigator1.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.BindingNavigator1.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.BindingNavigator1.Name = "BindingNavigator1"
        Me.BindingNavigator1.PositionItem = Me.BindingNavigatorPositionItem
        Me.BindingNavigator1.Size = New System.Drawing.Size(332, 25)
        Me.BindingNavigator1.TabIndex = 0
        Me.BindingNavigator1.Text = "BindingNavigator1"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(88, 22)
        Me.BindingNavigatorCountItem.Text = "von {0} Imports"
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
        'TBREFLISTE_HISTORYTableAdapter
        '
        Me.TBREFLISTE_HISTORYTableAdapter.ClearBeforeFill = True
        '
        'TBMANDANTENTableAdapter
        '
        Me.TBMANDANTENTableAdapter.ClearBeforeFill = True
        '
        'TBIMPORT_PRODUKTE_DUPLIKATEBindingSource
        '
        Me.TBIMPORT_PRODUKTE_DUPLIKATEBindingSource.DataMember = "TBIMPORT_PRODUKTE_DUPLIKATE"
        Me.TBIMPORT_PRODUKTE_DUPLIKATEBindingSource.DataSource = Me.MyDataset
        '
        'TBIMPORT_PRODUKTE_DUPLIKATETableAdapter
        '
        Me.TBIMPORT_PRODUKTE_DUPLIKATETableAdapter.ClearBeforeFill = True
        '
        'TBIMPORT_PRODUKTE_DUPLIKATEDataGridView
        '
        Me.TBIMPORT_PRODUKTE_DUPLIKATEDataGridView.AllowUserToAddRows = False
        Me.TBIMPORT_PRODUKTE_DUPLIKATEDataGridView.AllowUserToOrderColumns = True
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.Yellow
        Me.TBIMPORT_PRODUKTE_DUPLIKATEDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle2
        Me.TBIMPORT_PRODUKTE_DUPLIKATEDataGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TBIMPORT_PRODUKTE_DUPLIKATEDataGridView.AutoGenerateColumns = False
        Me.TBIMPORT_PRODUKTE_DUPLIKATEDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TBIMPORT_PRODUKTE_DUPLIKATEDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4})
        Me.TBIMPORT_PRODUKTE_DUPLIKATEDataGridView.DataSource = Me.TBIMPORT_PRODUKTE_DUPLIKATEBindingSource
        Me.TBIMPORT_PRODUKTE_DUPLIKATEDataGridView.Location = New System.Drawing.Point(20, 125)
        Me.TBIMPORT_PRODUKTE_DUPLIKATEDataGridView.Name = "TBIMPORT_PRODUKTE_DUPLIKATEDataGridView"
        Me.TBIMPORT_PRODUKTE_DUPLIKATEDataGridView.ReadOnly = True
        Me.TBIMPORT_PRODUKTE_DUPLIKATEDataGridView.Size = New System.Drawing.Size(296, 218)
        Me.TBIMPORT_PRODUKTE_DUPLIKATEDataGridView.TabIndex = 4
        Me.TBIMPORT_PRODUKTE_DUPLIKATEDataGridView.Visible = False
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "SERIAL"
        Me.DataGridViewTextBoxColumn3.HeaderText = "SERIAL"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "DUPLIKATE"
        Me.DataGridViewTextBoxColumn4.HeaderText = "DUPLIKATE"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'frmImport_Produkte
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(346, 378)
        Me.Controls.Add(Me.TabControl1)
        Me.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.Name = "frmImport_Produkte"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Import Produktliste"
        Me.TopMost = True
        CType(Me.MyDataset, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBPRODUKT_VERTRAGBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBVERTRAEGEBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBIMPORT_PRODUKTBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBGERAETE_NOTINLISTBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.TBMANDANTENBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.TBREFLISTE_HISTORYDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBREFLISTE_HISTORYBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator1.ResumeLayout(False)
        Me.BindingNavigator1.PerformLayout()
        CType(Me.TBIMPORT_PRODUKTE_DUPLIKATEBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBIMPORT_PRODUKTE_DUPLIKATEDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnStartImport As System.Windows.Forms.Button
    Friend WithEvents btnexit As System.Windows.Forms.Button
    Friend WithEvents MyDataset As BRAMEVIO.MyDataset
    Friend WithEvents TBPRODUKT_VERTRAGBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TBPRODUKT_VERTRAGTableAdapter As BRAMEVIO.MyDatasetTableAdapters.TBPRODUKT_VERTRAGTableAdapter
    Friend WithEvents TableAdapterManager As BRAMEVIO.MyDatasetTableAdapters.TableAdapterManager
    Friend WithEvents TBVERTRAEGETableAdapter As BRAMEVIO.MyDatasetTableAdapters.TBVERTRAEGETableAdapter
    Friend WithEvents TBVERTRAEGEBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TBIMPORT_PRODUKTTableAdapter As BRAMEVIO.MyDatasetTableAdapters.TBIMPORT_PRODUKTTableAdapter
    Friend WithEvents TBIMPORT_PRODUKTBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents TBGERAETE_NOTINLISTBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TBGERAETE_NOTINLISTTableAdapter As BRAMEVIO.MyDatasetTableAdapters.TBGERAETE_NOTINLISTTableAdapter
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents BindingNavigator1 As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TBREFLISTE_HISTORYBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TBREFLISTE_HISTORYTableAdapter As BRAMEVIO.MyDatasetTableAdapters.TBREFLISTE_HISTORYTableAdapter
    Friend WithEvents TBREFLISTE_HISTORYDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cmbMandant As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TBMANDANTENBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TBMANDANTENTableAdapter As BRAMEVIO.MyDatasetTableAdapters.TBMANDANTENTableAdapter
    Friend WithEvents TBIMPORT_PRODUKTE_DUPLIKATEBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TBIMPORT_PRODUKTE_DUPLIKATETableAdapter As BRAMEVIO.MyDatasetTableAdapters.TBIMPORT_PRODUKTE_DUPLIKATETableAdapter
    Friend WithEvents TBIMPORT_PRODUKTE_DUPLIKATEDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
