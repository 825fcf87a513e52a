Partial Class FMMain
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FMMain))
        Dim GEAENDERTWANNLabel As System.Windows.Forms.Label
        Dim GEAENDERTWERLabel As System.Windows.Forms.Label
        Dim STATUS_SDLabel As System.Windows.Forms.Label
        Dim STATUS_BESTLabel As System.Windows.Forms.Label
        Dim STATUS_OKLabel As System.Windows.Forms.Label
        Dim DEF_SWLabel As System.Windows.Forms.Label
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource2 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Me.StatusStrip_Main = New System.Windows.Forms.StatusStrip
        Me.StatusUser = New System.Windows.Forms.ToolStripStatusLabel
        Me.Status_Machine = New System.Windows.Forms.ToolStripStatusLabel
        Me.Status_Clock = New System.Windows.Forms.ToolStripStatusLabel
        Me.Status_Connection = New System.Windows.Forms.ToolStripStatusLabel
        Me.StatusProgressOn = New System.Windows.Forms.ToolStripStatusLabel
        Me.TCMain = New System.Windows.Forms.TabControl
        Me.tpBewegungen = New System.Windows.Forms.TabPage
        Me.TCUebersicht = New System.Windows.Forms.TabControl
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.VWSUPPLIES_DG = New C1.Win.C1TrueDBGrid.C1TrueDBGrid
        Me.VWSUPPLIESBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TBWH_STATUSFILTERBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MyDataset = New Supply_Supervisor.MyDataset
        Me.Splitter1 = New System.Windows.Forms.Splitter
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.grbStati = New System.Windows.Forms.GroupBox
        Me.TBWH_STATUSFILTERDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.VWSUPPLIESBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem1 = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorMoveFirstItem1 = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem1 = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem1 = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveNextItem1 = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem1 = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.tsbSupplies_Refresh = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton
        Me.tpGeraete = New System.Windows.Forms.TabPage
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.TBGERAET_DG = New C1.Win.C1TrueDBGrid.C1TrueDBGrid
        Me.TBGERAETBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.VWSUPPLIES_GERAETDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.VWSUPPLIES_GERAETBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.TBWH_MARKTDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TBWH_MARKTBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TBGERAETBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem2 = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorMoveFirstItem2 = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem2 = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator6 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem2 = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorSeparator7 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveNextItem2 = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem2 = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator8 = New System.Windows.Forms.ToolStripSeparator
        Me.tsbGeraeteRefresh = New System.Windows.Forms.ToolStripButton
        Me.tpGeraet_Order = New System.Windows.Forms.TabPage
        Me.SPCOrder_Geraet = New System.Windows.Forms.SplitContainer
        Me.VWGERAET_ORDERDG = New C1.Win.C1TrueDBGrid.C1TrueDBGrid
        Me.VWGERAET_ORDERBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.VWGERAET_ORDERBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.tsbGeraeteOrderRefresh = New System.Windows.Forms.ToolStripButton
        Me.VWSUPPLIES_TO_ORDERDataGridView = New System.Windows.Forms.DataGridView
        Me.VWSUPPLIES_TO_ORDERBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.VWSUPPLIES_TO_ORDERBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.ToolStripLabel2 = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripButton6 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton7 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripTextBox2 = New System.Windows.Forms.ToolStripTextBox
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton8 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton9 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator
        Me.tpEinstellungen = New System.Windows.Forms.TabPage
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.btnFolderArchiv = New System.Windows.Forms.Button
        Me.txtArchiv = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.txtXML_Folder = New System.Windows.Forms.TextBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.TBSTATUSDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.statusBezeichnung = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.StatusBeschreibung = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Statusgeaendertwer = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TBSTATUSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TBSTATUSBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.tsbStatus_Refresh = New System.Windows.Forms.ToolStripButton
        Me.tsbStatus_Save = New System.Windows.Forms.ToolStripButton
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.ComboBox3 = New System.Windows.Forms.ComboBox
        Me.TBKONFIGURATIONBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TBWH_STATUS3BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ComboBox2 = New System.Windows.Forms.ComboBox
        Me.TBWH_STATUS2BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.TBWH_STATUS1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.btnSaveKonfig = New System.Windows.Forms.Button
        Me.GEAENDERTWANNTextBox = New System.Windows.Forms.TextBox
        Me.GEAENDERTWERTextBox = New System.Windows.Forms.TextBox
        Me.DEF_SWTextBox = New System.Windows.Forms.TextBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtActualConnection = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtDatenbank = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.BtnConnect = New System.Windows.Forms.Button
        Me.txtServer = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtUser = New System.Windows.Forms.TextBox
        Me.txtPasswort = New System.Windows.Forms.TextBox
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.Timer_Uhrzeit = New System.Windows.Forms.Timer(Me.components)
        Me.TBKONFIGURATIONTableAdapter = New Supply_Supervisor.MyDatasetTableAdapters.TBKONFIGURATIONTableAdapter
        Me.TableAdapterManager = New Supply_Supervisor.MyDatasetTableAdapters.TableAdapterManager
        Me.TBWH_STATUS1TableAdapter = New Supply_Supervisor.MyDatasetTableAdapters.TBWH_STATUS1TableAdapter
        Me.TBWH_STATUS2TableAdapter = New Supply_Supervisor.MyDatasetTableAdapters.TBWH_STATUS2TableAdapter
        Me.TBWH_STATUS3TableAdapter = New Supply_Supervisor.MyDatasetTableAdapters.TBWH_STATUS3TableAdapter
        Me.TBWH_STATUSFILTERTableAdapter = New Supply_Supervisor.MyDatasetTableAdapters.TBWH_STATUSFILTERTableAdapter
        Me.TBSTATUSTableAdapter = New Supply_Supervisor.MyDatasetTableAdapters.TBSTATUSTableAdapter
        Me.TBSUPPLY_VERFOLGUNGBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TBSUPPLY_VERFOLGUNGTableAdapter = New Supply_Supervisor.MyDatasetTableAdapters.TBSUPPLY_VERFOLGUNGTableAdapter
        Me.TBGERAETTableAdapter = New Supply_Supervisor.MyDatasetTableAdapters.TBGERAETTableAdapter
        Me.TBGERAETE_VERFOLGUNGBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TBGERAETE_VERFOLGUNGTableAdapter = New Supply_Supervisor.MyDatasetTableAdapters.TBGERAETE_VERFOLGUNGTableAdapter
        Me.VWSUPPLIESTableAdapter = New Supply_Supervisor.MyDatasetTableAdapters.VWSUPPLIESTableAdapter
        Me.TBWH_MARKTTableAdapter = New Supply_Supervisor.MyDatasetTableAdapters.TBWH_MARKTTableAdapter
        Me.VWSUPPLIES_GERAETTableAdapter = New Supply_Supervisor.MyDatasetTableAdapters.VWSUPPLIES_GERAETTableAdapter
        Me.VWGERAET_ORDERTableAdapter = New Supply_Supervisor.MyDatasetTableAdapters.VWGERAET_ORDERTableAdapter
        Me.VWSUPPLIES_TO_ORDERTableAdapter = New Supply_Supervisor.MyDatasetTableAdapters.VWSUPPLIES_TO_ORDERTableAdapter
        Me.PARTNUMBER = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SCHWELLENWERT = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SERIENNR = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.STATUS = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ERFASSTWANN = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GEAENDERTWER = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer
        Me.ToolStripButton10 = New System.Windows.Forms.ToolStripButton
        GEAENDERTWANNLabel = New System.Windows.Forms.Label
        GEAENDERTWERLabel = New System.Windows.Forms.Label
        STATUS_SDLabel = New System.Windows.Forms.Label
        STATUS_BESTLabel = New System.Windows.Forms.Label
        STATUS_OKLabel = New System.Windows.Forms.Label
        DEF_SWLabel = New System.Windows.Forms.Label
        Me.StatusStrip_Main.SuspendLayout()
        Me.TCMain.SuspendLayout()
        Me.tpBewegungen.SuspendLayout()
        Me.TCUebersicht.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        CType(Me.VWSUPPLIES_DG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VWSUPPLIESBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBWH_STATUSFILTERBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MyDataset, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.grbStati.SuspendLayout()
        CType(Me.TBWH_STATUSFILTERDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VWSUPPLIESBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.VWSUPPLIESBindingNavigator.SuspendLayout()
        Me.tpGeraete.SuspendLayout()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.TBGERAET_DG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBGERAETBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VWSUPPLIES_GERAETDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VWSUPPLIES_GERAETBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        CType(Me.TBWH_MARKTDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBWH_MARKTBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBGERAETBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TBGERAETBindingNavigator.SuspendLayout()
        Me.tpGeraet_Order.SuspendLayout()
        Me.SPCOrder_Geraet.Panel1.SuspendLayout()
        Me.SPCOrder_Geraet.Panel2.SuspendLayout()
        Me.SPCOrder_Geraet.SuspendLayout()
        CType(Me.VWGERAET_ORDERDG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VWGERAET_ORDERBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VWGERAET_ORDERBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.VWGERAET_ORDERBindingNavigator.SuspendLayout()
        CType(Me.VWSUPPLIES_TO_ORDERDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VWSUPPLIES_TO_ORDERBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VWSUPPLIES_TO_ORDERBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.VWSUPPLIES_TO_ORDERBindingNavigator.SuspendLayout()
        Me.tpEinstellungen.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.TBSTATUSDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBSTATUSBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBSTATUSBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TBSTATUSBindingNavigator.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.TBKONFIGURATIONBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBWH_STATUS3BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBWH_STATUS2BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBWH_STATUS1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.TBSUPPLY_VERFOLGUNGBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBGERAETE_VERFOLGUNGBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.SuspendLayout()
        '
        'GEAENDERTWANNLabel
        '
        GEAENDERTWANNLabel.AutoSize = True
        GEAENDERTWANNLabel.Location = New System.Drawing.Point(163, 103)
        GEAENDERTWANNLabel.Name = "GEAENDERTWANNLabel"
        GEAENDERTWANNLabel.Size = New System.Drawing.Size(90, 13)
        GEAENDERTWANNLabel.TabIndex = 32
        GEAENDERTWANNLabel.Text = "Geändert wann:"
        '
        'GEAENDERTWERLabel
        '
        GEAENDERTWERLabel.AutoSize = True
        GEAENDERTWERLabel.Location = New System.Drawing.Point(2, 103)
        GEAENDERTWERLabel.Name = "GEAENDERTWERLabel"
        GEAENDERTWERLabel.Size = New System.Drawing.Size(80, 13)
        GEAENDERTWERLabel.TabIndex = 30
        GEAENDERTWERLabel.Text = "Geändert wer:"
        '
        'STATUS_SDLabel
        '
        STATUS_SDLabel.AutoSize = True
        STATUS_SDLabel.Location = New System.Drawing.Point(320, 59)
        STATUS_SDLabel.Name = "STATUS_SDLabel"
        STATUS_SDLabel.Size = New System.Drawing.Size(110, 13)
        STATUS_SDLabel.TabIndex = 26
        STATUS_SDLabel.Text = "Status Silent Device:"
        '
        'STATUS_BESTLabel
        '
        STATUS_BESTLabel.AutoSize = True
        STATUS_BESTLabel.Location = New System.Drawing.Point(163, 59)
        STATUS_BESTLabel.Name = "STATUS_BESTLabel"
        STATUS_BESTLabel.Size = New System.Drawing.Size(100, 13)
        STATUS_BESTLabel.TabIndex = 24
        STATUS_BESTLabel.Text = "Status Bestellung:"
        '
        'STATUS_OKLabel
        '
        STATUS_OKLabel.AutoSize = True
        STATUS_OKLabel.Location = New System.Drawing.Point(2, 59)
        STATUS_OKLabel.Name = "STATUS_OKLabel"
        STATUS_OKLabel.Size = New System.Drawing.Size(60, 13)
        STATUS_OKLabel.TabIndex = 22
        STATUS_OKLabel.Text = "Status OK:"
        '
        'DEF_SWLabel
        '
        DEF_SWLabel.AutoSize = True
        DEF_SWLabel.Location = New System.Drawing.Point(2, 18)
        DEF_SWLabel.Name = "DEF_SWLabel"
        DEF_SWLabel.Size = New System.Drawing.Size(126, 13)
        DEF_SWLabel.TabIndex = 36
        DEF_SWLabel.Text = "Schwellenwert Default:"
        '
        'StatusStrip_Main
        '
        Me.StatusStrip_Main.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.StatusUser, Me.Status_Machine, Me.Status_Clock, Me.Status_Connection, Me.StatusProgressOn})
        Me.StatusStrip_Main.Location = New System.Drawing.Point(0, 632)
        Me.StatusStrip_Main.Name = "StatusStrip_Main"
        Me.StatusStrip_Main.Size = New System.Drawing.Size(1369, 25)
        Me.StatusStrip_Main.SizingGrip = False
        Me.StatusStrip_Main.TabIndex = 22
        '
        'StatusUser
        '
        Me.StatusUser.BorderSides = CType(((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom)), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.StatusUser.Image = CType(resources.GetObject("StatusUser.Image"), System.Drawing.Image)
        Me.StatusUser.Name = "StatusUser"
        Me.StatusUser.Size = New System.Drawing.Size(141, 20)
        Me.StatusUser.Text = "ToolStripStatusLabel1"
        Me.StatusUser.ToolTipText = "Aktueller Benutzer"
        '
        'Status_Machine
        '
        Me.Status_Machine.BorderSides = CType(((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom)), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.Status_Machine.Image = CType(resources.GetObject("Status_Machine.Image"), System.Drawing.Image)
        Me.Status_Machine.Name = "Status_Machine"
        Me.Status_Machine.Size = New System.Drawing.Size(141, 20)
        Me.Status_Machine.Text = "ToolStripStatusLabel1"
        Me.Status_Machine.ToolTipText = "Client-Name und -IP-Adresse"
        '
        'Status_Clock
        '
        Me.Status_Clock.BorderSides = CType(((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom)), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.Status_Clock.Image = CType(resources.GetObject("Status_Clock.Image"), System.Drawing.Image)
        Me.Status_Clock.Name = "Status_Clock"
        Me.Status_Clock.Size = New System.Drawing.Size(141, 20)
        Me.Status_Clock.Text = "ToolStripStatusLabel1"
        Me.Status_Clock.ToolTipText = "Datum/Uhrzeit"
        '
        'Status_Connection
        '
        Me.Status_Connection.BorderSides = CType(((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom)), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.Status_Connection.Image = CType(resources.GetObject("Status_Connection.Image"), System.Drawing.Image)
        Me.Status_Connection.Name = "Status_Connection"
        Me.Status_Connection.Size = New System.Drawing.Size(141, 20)
        Me.Status_Connection.Text = "ToolStripStatusLabel1"
        '
        'StatusProgressOn
        '
        Me.StatusProgressOn.BackColor = System.Drawing.Color.Lime
        Me.StatusProgressOn.BorderSides = CType(((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom)), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.StatusProgressOn.Name = "StatusProgressOn"
        Me.StatusProgressOn.Size = New System.Drawing.Size(296, 20)
        Me.StatusProgressOn.Text = "Berechnung wird durchgeführt Formular wird geladen"
        Me.StatusProgressOn.Visible = False
        '
        'TCMain
        '
        Me.TCMain.Controls.Add(Me.tpBewegungen)
        Me.TCMain.Controls.Add(Me.tpEinstellungen)
        Me.TCMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TCMain.ImageList = Me.ImageList1
        Me.TCMain.Location = New System.Drawing.Point(0, 0)
        Me.TCMain.Name = "TCMain"
        Me.TCMain.SelectedIndex = 0
        Me.TCMain.Size = New System.Drawing.Size(1369, 632)
        Me.TCMain.TabIndex = 23
        '
        'tpBewegungen
        '
        Me.tpBewegungen.Controls.Add(Me.TCUebersicht)
        Me.tpBewegungen.ImageIndex = 2
        Me.tpBewegungen.Location = New System.Drawing.Point(4, 23)
        Me.tpBewegungen.Name = "tpBewegungen"
        Me.tpBewegungen.Padding = New System.Windows.Forms.Padding(3)
        Me.tpBewegungen.Size = New System.Drawing.Size(1361, 605)
        Me.tpBewegungen.TabIndex = 0
        Me.tpBewegungen.Text = "Übersichten"
        Me.tpBewegungen.UseVisualStyleBackColor = True
        '
        'TCUebersicht
        '
        Me.TCUebersicht.Controls.Add(Me.tpGeraet_Order)
        Me.TCUebersicht.Controls.Add(Me.TabPage2)
        Me.TCUebersicht.Controls.Add(Me.tpGeraete)
        Me.TCUebersicht.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TCUebersicht.Location = New System.Drawing.Point(3, 3)
        Me.TCUebersicht.Name = "TCUebersicht"
        Me.TCUebersicht.SelectedIndex = 0
        Me.TCUebersicht.Size = New System.Drawing.Size(1355, 599)
        Me.TCUebersicht.TabIndex = 0
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.VWSUPPLIES_DG)
        Me.TabPage2.Controls.Add(Me.Splitter1)
        Me.TabPage2.Controls.Add(Me.Panel1)
        Me.TabPage2.Controls.Add(Me.VWSUPPLIESBindingNavigator)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(1347, 573)
        Me.TabPage2.TabIndex = 0
        Me.TabPage2.Text = "Supplies"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'VWSUPPLIES_DG
        '
        Me.VWSUPPLIES_DG.AlternatingRows = True
        Me.VWSUPPLIES_DG.CaptionHeight = 17
        Me.VWSUPPLIES_DG.DataSource = Me.VWSUPPLIESBindingSource
        Me.VWSUPPLIES_DG.DataView = C1.Win.C1TrueDBGrid.DataViewEnum.GroupBy
        Me.VWSUPPLIES_DG.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VWSUPPLIES_DG.FilterBar = True
        Me.VWSUPPLIES_DG.GroupByCaption = "Ziehen Sie eine Spalte in diesen Bereich um nach dieser gruppieren zu lassen:"
        Me.VWSUPPLIES_DG.Images.Add(CType(resources.GetObject("VWSUPPLIES_DG.Images"), System.Drawing.Image))
        Me.VWSUPPLIES_DG.Location = New System.Drawing.Point(179, 28)
        Me.VWSUPPLIES_DG.Name = "VWSUPPLIES_DG"
        Me.VWSUPPLIES_DG.PreviewInfo.Location = New System.Drawing.Point(0, 0)
        Me.VWSUPPLIES_DG.PreviewInfo.Size = New System.Drawing.Size(0, 0)
        Me.VWSUPPLIES_DG.PreviewInfo.ZoomFactor = 75
        Me.VWSUPPLIES_DG.PrintInfo.PageSettings = CType(resources.GetObject("VWSUPPLIES_DG.PrintInfo.PageSettings"), System.Drawing.Printing.PageSettings)
        Me.VWSUPPLIES_DG.RowHeight = 15
        Me.VWSUPPLIES_DG.Size = New System.Drawing.Size(1165, 542)
        Me.VWSUPPLIES_DG.TabIndex = 4
        Me.VWSUPPLIES_DG.Text = "C1TrueDBGrid1"
        Me.VWSUPPLIES_DG.PropBag = resources.GetString("VWSUPPLIES_DG.PropBag")
        '
        'VWSUPPLIESBindingSource
        '
        Me.VWSUPPLIESBindingSource.AllowNew = False
        Me.VWSUPPLIESBindingSource.DataMember = "TBWH_STATUSFILTER_VWSUPPLIES"
        Me.VWSUPPLIESBindingSource.DataSource = Me.TBWH_STATUSFILTERBindingSource
        '
        'TBWH_STATUSFILTERBindingSource
        '
        Me.TBWH_STATUSFILTERBindingSource.DataMember = "TBWH_STATUSFILTER"
        Me.TBWH_STATUSFILTERBindingSource.DataSource = Me.MyDataset
        '
        'MyDataset
        '
        Me.MyDataset.DataSetName = "MyDataset"
        Me.MyDataset.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Splitter1
        '
        Me.Splitter1.BackColor = System.Drawing.SystemColors.Control
        Me.Splitter1.Location = New System.Drawing.Point(176, 28)
        Me.Splitter1.Name = "Splitter1"
        Me.Splitter1.Size = New System.Drawing.Size(3, 542)
        Me.Splitter1.TabIndex = 3
        Me.Splitter1.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.grbStati)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel1.Location = New System.Drawing.Point(3, 28)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(173, 542)
        Me.Panel1.TabIndex = 2
        '
        'grbStati
        '
        Me.grbStati.Controls.Add(Me.TBWH_STATUSFILTERDataGridView)
        Me.grbStati.Dock = System.Windows.Forms.DockStyle.Top
        Me.grbStati.Location = New System.Drawing.Point(0, 0)
        Me.grbStati.Name = "grbStati"
        Me.grbStati.Size = New System.Drawing.Size(173, 385)
        Me.grbStati.TabIndex = 0
        Me.grbStati.TabStop = False
        Me.grbStati.Text = "Stati:"
        '
        'TBWH_STATUSFILTERDataGridView
        '
        Me.TBWH_STATUSFILTERDataGridView.AllowUserToAddRows = False
        Me.TBWH_STATUSFILTERDataGridView.AllowUserToDeleteRows = False
        Me.TBWH_STATUSFILTERDataGridView.AutoGenerateColumns = False
        Me.TBWH_STATUSFILTERDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TBWH_STATUSFILTERDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn3})
        Me.TBWH_STATUSFILTERDataGridView.DataSource = Me.TBWH_STATUSFILTERBindingSource
        Me.TBWH_STATUSFILTERDataGridView.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TBWH_STATUSFILTERDataGridView.Location = New System.Drawing.Point(3, 162)
        Me.TBWH_STATUSFILTERDataGridView.Name = "TBWH_STATUSFILTERDataGridView"
        Me.TBWH_STATUSFILTERDataGridView.ReadOnly = True
        Me.TBWH_STATUSFILTERDataGridView.RowHeadersVisible = False
        Me.TBWH_STATUSFILTERDataGridView.RowHeadersWidth = 21
        Me.TBWH_STATUSFILTERDataGridView.Size = New System.Drawing.Size(167, 220)
        Me.TBWH_STATUSFILTERDataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "BEZEICHNUNG"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Status Bez."
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 190
        '
        'VWSUPPLIESBindingNavigator
        '
        Me.VWSUPPLIESBindingNavigator.AddNewItem = Nothing
        Me.VWSUPPLIESBindingNavigator.BindingSource = Me.VWSUPPLIESBindingSource
        Me.VWSUPPLIESBindingNavigator.CountItem = Me.BindingNavigatorCountItem1
        Me.VWSUPPLIESBindingNavigator.CountItemFormat = "von {0} Supplies"
        Me.VWSUPPLIESBindingNavigator.DeleteItem = Nothing
        Me.VWSUPPLIESBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem1, Me.BindingNavigatorMovePreviousItem1, Me.BindingNavigatorSeparator3, Me.BindingNavigatorPositionItem1, Me.BindingNavigatorCountItem1, Me.BindingNavigatorSeparator4, Me.BindingNavigatorMoveNextItem1, Me.BindingNavigatorMoveLastItem1, Me.BindingNavigatorSeparator5, Me.tsbSupplies_Refresh, Me.ToolStripButton1})
        Me.VWSUPPLIESBindingNavigator.Location = New System.Drawing.Point(3, 3)
        Me.VWSUPPLIESBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem1
        Me.VWSUPPLIESBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem1
        Me.VWSUPPLIESBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem1
        Me.VWSUPPLIESBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem1
        Me.VWSUPPLIESBindingNavigator.Name = "VWSUPPLIESBindingNavigator"
        Me.VWSUPPLIESBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem1
        Me.VWSUPPLIESBindingNavigator.Size = New System.Drawing.Size(1341, 25)
        Me.VWSUPPLIESBindingNavigator.TabIndex = 0
        Me.VWSUPPLIESBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorCountItem1
        '
        Me.BindingNavigatorCountItem1.Name = "BindingNavigatorCountItem1"
        Me.BindingNavigatorCountItem1.Size = New System.Drawing.Size(91, 22)
        Me.BindingNavigatorCountItem1.Text = "von {0} Supplies"
        Me.BindingNavigatorCountItem1.ToolTipText = "Die Gesamtanzahl der Elemente."
        '
        'BindingNavigatorMoveFirstItem1
        '
        Me.BindingNavigatorMoveFirstItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem1.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem1.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem1.Name = "BindingNavigatorMoveFirstItem1"
        Me.BindingNavigatorMoveFirstItem1.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem1.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem1.Text = "Erste verschieben"
        '
        'BindingNavigatorMovePreviousItem1
        '
        Me.BindingNavigatorMovePreviousItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem1.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem1.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem1.Name = "BindingNavigatorMovePreviousItem1"
        Me.BindingNavigatorMovePreviousItem1.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem1.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem1.Text = "Vorherige verschieben"
        '
        'BindingNavigatorSeparator3
        '
        Me.BindingNavigatorSeparator3.Name = "BindingNavigatorSeparator3"
        Me.BindingNavigatorSeparator3.Size = New System.Drawing.Size(6, 25)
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
        Me.BindingNavigatorSeparator4.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorMoveNextItem1
        '
        Me.BindingNavigatorMoveNextItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem1.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem1.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem1.Name = "BindingNavigatorMoveNextItem1"
        Me.BindingNavigatorMoveNextItem1.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem1.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem1.Text = "Nächste verschieben"
        '
        'BindingNavigatorMoveLastItem1
        '
        Me.BindingNavigatorMoveLastItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem1.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem1.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem1.Name = "BindingNavigatorMoveLastItem1"
        Me.BindingNavigatorMoveLastItem1.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem1.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem1.Text = "Letzte verschieben"
        '
        'BindingNavigatorSeparator5
        '
        Me.BindingNavigatorSeparator5.Name = "BindingNavigatorSeparator5"
        Me.BindingNavigatorSeparator5.Size = New System.Drawing.Size(6, 25)
        '
        'tsbSupplies_Refresh
        '
        Me.tsbSupplies_Refresh.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbSupplies_Refresh.Image = My.Resources.Resources.aktualisieren_1
        Me.tsbSupplies_Refresh.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbSupplies_Refresh.Name = "tsbSupplies_Refresh"
        Me.tsbSupplies_Refresh.Size = New System.Drawing.Size(23, 22)
        Me.tsbSupplies_Refresh.Text = "Daten abrufen"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(129, 22)
        Me.ToolStripButton1.Text = "Dateien verarbeiten"
        Me.ToolStripButton1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tpGeraete
        '
        Me.tpGeraete.Controls.Add(Me.SplitContainer1)
        Me.tpGeraete.Controls.Add(Me.GroupBox5)
        Me.tpGeraete.Controls.Add(Me.TBGERAETBindingNavigator)
        Me.tpGeraete.Location = New System.Drawing.Point(4, 22)
        Me.tpGeraete.Name = "tpGeraete"
        Me.tpGeraete.Padding = New System.Windows.Forms.Padding(3)
        Me.tpGeraete.Size = New System.Drawing.Size(1347, 573)
        Me.tpGeraete.TabIndex = 1
        Me.tpGeraete.Text = "Geräte-Übersicht"
        Me.tpGeraete.UseVisualStyleBackColor = True
        '
        'SplitContainer1
        '
        Me.SplitContainer1.DataBindings.Add(New System.Windows.Forms.Binding("SplitterDistance", My.MySettings.Default, "SpDGeraete", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(251, 28)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.TBGERAET_DG)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.AutoScroll = True
        Me.SplitContainer1.Panel2.Controls.Add(Me.VWSUPPLIES_GERAETDataGridView)
        Me.SplitContainer1.Size = New System.Drawing.Size(1093, 542)
        Me.SplitContainer1.SplitterDistance = My.MySettings.Default.SpDGeraete
        Me.SplitContainer1.TabIndex = 2
        '
        'TBGERAET_DG
        '
        Me.TBGERAET_DG.AllowUpdate = False
        Me.TBGERAET_DG.AlternatingRows = True
        Me.TBGERAET_DG.CaptionHeight = 17
        Me.TBGERAET_DG.DataSource = Me.TBGERAETBindingSource
        Me.TBGERAET_DG.DataView = C1.Win.C1TrueDBGrid.DataViewEnum.GroupBy
        Me.TBGERAET_DG.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TBGERAET_DG.FilterBar = True
        Me.TBGERAET_DG.GroupByCaption = "Ziehen Sie eine Spalte in diesen Bereich um nach dieser gruppieren zu lassen"
        Me.TBGERAET_DG.Images.Add(CType(resources.GetObject("TBGERAET_DG.Images"), System.Drawing.Image))
        Me.TBGERAET_DG.Location = New System.Drawing.Point(0, 0)
        Me.TBGERAET_DG.Name = "TBGERAET_DG"
        Me.TBGERAET_DG.PreviewInfo.Location = New System.Drawing.Point(0, 0)
        Me.TBGERAET_DG.PreviewInfo.Size = New System.Drawing.Size(0, 0)
        Me.TBGERAET_DG.PreviewInfo.ZoomFactor = 75
        Me.TBGERAET_DG.PrintInfo.PageSettings = CType(resources.GetObject("TBGERAET_DG.PrintInfo.PageSettings"), System.Drawing.Printing.PageSettings)
        Me.TBGERAET_DG.RowHeight = 15
        Me.TBGERAET_DG.Size = New System.Drawing.Size(1093, 261)
        Me.TBGERAET_DG.TabIndex = 0
        Me.TBGERAET_DG.Text = "C1TrueDBGrid1"
        Me.TBGERAET_DG.PropBag = resources.GetString("TBGERAET_DG.PropBag")
        '
        'TBGERAETBindingSource
        '
        Me.TBGERAETBindingSource.DataMember = "TBGERAET"
        Me.TBGERAETBindingSource.DataSource = Me.MyDataset
        '
        'VWSUPPLIES_GERAETDataGridView
        '
        Me.VWSUPPLIES_GERAETDataGridView.AllowUserToAddRows = False
        Me.VWSUPPLIES_GERAETDataGridView.AllowUserToDeleteRows = False
        Me.VWSUPPLIES_GERAETDataGridView.AllowUserToOrderColumns = True
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.Cyan
        Me.VWSUPPLIES_GERAETDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.VWSUPPLIES_GERAETDataGridView.AutoGenerateColumns = False
        Me.VWSUPPLIES_GERAETDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.VWSUPPLIES_GERAETDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20})
        Me.VWSUPPLIES_GERAETDataGridView.DataSource = Me.VWSUPPLIES_GERAETBindingSource
        Me.VWSUPPLIES_GERAETDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VWSUPPLIES_GERAETDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.VWSUPPLIES_GERAETDataGridView.Name = "VWSUPPLIES_GERAETDataGridView"
        Me.VWSUPPLIES_GERAETDataGridView.ReadOnly = True
        Me.VWSUPPLIES_GERAETDataGridView.Size = New System.Drawing.Size(1093, 277)
        Me.VWSUPPLIES_GERAETDataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "SUPPLY_ID"
        Me.DataGridViewTextBoxColumn2.HeaderText = "SUPPLY_ID"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "MARKT"
        Me.DataGridViewTextBoxColumn7.HeaderText = "MARKT"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "DEVICE"
        Me.DataGridViewTextBoxColumn9.HeaderText = "DEVICE"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "SUPPLY_BEZ"
        Me.DataGridViewTextBoxColumn10.HeaderText = "SUPPLY_BEZ"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "LEVEL"
        Me.DataGridViewTextBoxColumn11.HeaderText = "LEVEL"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "SCHWELLENWERT"
        Me.DataGridViewTextBoxColumn12.HeaderText = "SCHWELLENWERT"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "PARTNUMBER"
        Me.DataGridViewTextBoxColumn13.HeaderText = "PARTNUMBER"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "SERIENNR"
        Me.DataGridViewTextBoxColumn14.HeaderText = "SERIENNR"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "STATUS_ID"
        Me.DataGridViewTextBoxColumn15.HeaderText = "STATUS_ID"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.ReadOnly = True
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "STATUS"
        Me.DataGridViewTextBoxColumn16.HeaderText = "STATUS"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.ReadOnly = True
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "ERFASSTWANN"
        Me.DataGridViewTextBoxColumn17.HeaderText = "ERFASSTWANN"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.ReadOnly = True
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "GEAENDERTWER"
        Me.DataGridViewTextBoxColumn18.HeaderText = "GEAENDERTWER"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.ReadOnly = True
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "GEAENDERTWANN"
        Me.DataGridViewTextBoxColumn19.HeaderText = "GEAENDERTWANN"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.ReadOnly = True
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "GERAET_ID"
        Me.DataGridViewTextBoxColumn20.HeaderText = "GERAET_ID"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.ReadOnly = True
        '
        'VWSUPPLIES_GERAETBindingSource
        '
        Me.VWSUPPLIES_GERAETBindingSource.DataMember = "VWSUPPLIES_GERAET"
        Me.VWSUPPLIES_GERAETBindingSource.DataSource = Me.MyDataset
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.TBWH_MARKTDataGridView)
        Me.GroupBox5.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupBox5.Location = New System.Drawing.Point(3, 28)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(248, 542)
        Me.GroupBox5.TabIndex = 1
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Märkte:"
        '
        'TBWH_MARKTDataGridView
        '
        Me.TBWH_MARKTDataGridView.AllowUserToAddRows = False
        Me.TBWH_MARKTDataGridView.AllowUserToDeleteRows = False
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.Cyan
        Me.TBWH_MARKTDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle5
        Me.TBWH_MARKTDataGridView.AutoGenerateColumns = False
        Me.TBWH_MARKTDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TBWH_MARKTDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn4})
        Me.TBWH_MARKTDataGridView.DataSource = Me.TBWH_MARKTBindingSource
        Me.TBWH_MARKTDataGridView.Dock = System.Windows.Forms.DockStyle.Top
        Me.TBWH_MARKTDataGridView.Location = New System.Drawing.Point(3, 18)
        Me.TBWH_MARKTDataGridView.Name = "TBWH_MARKTDataGridView"
        Me.TBWH_MARKTDataGridView.ReadOnly = True
        Me.TBWH_MARKTDataGridView.RowHeadersVisible = False
        Me.TBWH_MARKTDataGridView.Size = New System.Drawing.Size(242, 182)
        Me.TBWH_MARKTDataGridView.TabIndex = 1
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "MARKT"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Markt"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Width = 220
        '
        'TBWH_MARKTBindingSource
        '
        Me.TBWH_MARKTBindingSource.DataMember = "TBWH_MARKT"
        Me.TBWH_MARKTBindingSource.DataSource = Me.MyDataset
        '
        'TBGERAETBindingNavigator
        '
        Me.TBGERAETBindingNavigator.AddNewItem = Nothing
        Me.TBGERAETBindingNavigator.BindingSource = Me.TBGERAETBindingSource
        Me.TBGERAETBindingNavigator.CountItem = Me.BindingNavigatorCountItem2
        Me.TBGERAETBindingNavigator.CountItemFormat = "von {0} Geräten"
        Me.TBGERAETBindingNavigator.DeleteItem = Nothing
        Me.TBGERAETBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem2, Me.BindingNavigatorMovePreviousItem2, Me.BindingNavigatorSeparator6, Me.BindingNavigatorPositionItem2, Me.BindingNavigatorCountItem2, Me.BindingNavigatorSeparator7, Me.BindingNavigatorMoveNextItem2, Me.BindingNavigatorMoveLastItem2, Me.BindingNavigatorSeparator8, Me.tsbGeraeteRefresh})
        Me.TBGERAETBindingNavigator.Location = New System.Drawing.Point(3, 3)
        Me.TBGERAETBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem2
        Me.TBGERAETBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem2
        Me.TBGERAETBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem2
        Me.TBGERAETBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem2
        Me.TBGERAETBindingNavigator.Name = "TBGERAETBindingNavigator"
        Me.TBGERAETBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem2
        Me.TBGERAETBindingNavigator.Size = New System.Drawing.Size(1341, 25)
        Me.TBGERAETBindingNavigator.TabIndex = 0
        Me.TBGERAETBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorCountItem2
        '
        Me.BindingNavigatorCountItem2.Name = "BindingNavigatorCountItem2"
        Me.BindingNavigatorCountItem2.Size = New System.Drawing.Size(88, 22)
        Me.BindingNavigatorCountItem2.Text = "von {0} Geräten"
        Me.BindingNavigatorCountItem2.ToolTipText = "Die Gesamtanzahl der Elemente."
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
        Me.tsbGeraeteRefresh.Image = My.Resources.Resources.aktualisieren_1
        Me.tsbGeraeteRefresh.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbGeraeteRefresh.Name = "tsbGeraeteRefresh"
        Me.tsbGeraeteRefresh.Size = New System.Drawing.Size(23, 22)
        Me.tsbGeraeteRefresh.Text = "Geräte abrufen"
        '
        'tpGeraet_Order
        '
        Me.tpGeraet_Order.Controls.Add(Me.SPCOrder_Geraet)
        Me.tpGeraet_Order.Location = New System.Drawing.Point(4, 22)
        Me.tpGeraet_Order.Name = "tpGeraet_Order"
        Me.tpGeraet_Order.Padding = New System.Windows.Forms.Padding(3)
        Me.tpGeraet_Order.Size = New System.Drawing.Size(1347, 573)
        Me.tpGeraet_Order.TabIndex = 2
        Me.tpGeraet_Order.Text = "Bestellungen zu Geräten"
        Me.tpGeraet_Order.UseVisualStyleBackColor = True
        '
        'SPCOrder_Geraet
        '
        Me.SPCOrder_Geraet.DataBindings.Add(New System.Windows.Forms.Binding("SplitterDistance", My.MySettings.Default, "SPDOrderGeraet", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.SPCOrder_Geraet.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SPCOrder_Geraet.Location = New System.Drawing.Point(3, 3)
        Me.SPCOrder_Geraet.Name = "SPCOrder_Geraet"
        Me.SPCOrder_Geraet.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SPCOrder_Geraet.Panel1
        '
        Me.SPCOrder_Geraet.Panel1.Controls.Add(Me.VWGERAET_ORDERDG)
        Me.SPCOrder_Geraet.Panel1.Controls.Add(Me.VWGERAET_ORDERBindingNavigator)
        '
        'SPCOrder_Geraet.Panel2
        '
        Me.SPCOrder_Geraet.Panel2.Controls.Add(Me.TabControl1)
        Me.SPCOrder_Geraet.Panel2.Controls.Add(Me.VWSUPPLIES_TO_ORDERBindingNavigator)
        Me.SPCOrder_Geraet.Size = New System.Drawing.Size(1341, 567)
        Me.SPCOrder_Geraet.SplitterDistance = My.MySettings.Default.SPDOrderGeraet
        Me.SPCOrder_Geraet.TabIndex = 2
        '
        'VWGERAET_ORDERDG
        '
        Me.VWGERAET_ORDERDG.AllowUpdate = False
        Me.VWGERAET_ORDERDG.AlternatingRows = True
        Me.VWGERAET_ORDERDG.CaptionHeight = 17
        Me.VWGERAET_ORDERDG.DataSource = Me.VWGERAET_ORDERBindingSource
        Me.VWGERAET_ORDERDG.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VWGERAET_ORDERDG.FilterBar = True
        Me.VWGERAET_ORDERDG.GroupByCaption = "Drag a column header here to group by that column"
        Me.VWGERAET_ORDERDG.Images.Add(CType(resources.GetObject("VWGERAET_ORDERDG.Images"), System.Drawing.Image))
        Me.VWGERAET_ORDERDG.Location = New System.Drawing.Point(0, 25)
        Me.VWGERAET_ORDERDG.Name = "VWGERAET_ORDERDG"
        Me.VWGERAET_ORDERDG.PreviewInfo.Location = New System.Drawing.Point(0, 0)
        Me.VWGERAET_ORDERDG.PreviewInfo.Size = New System.Drawing.Size(0, 0)
        Me.VWGERAET_ORDERDG.PreviewInfo.ZoomFactor = 75
        Me.VWGERAET_ORDERDG.PrintInfo.PageSettings = CType(resources.GetObject("VWGERAET_ORDERDG.PrintInfo.PageSettings"), System.Drawing.Printing.PageSettings)
        Me.VWGERAET_ORDERDG.RowHeight = 15
        Me.VWGERAET_ORDERDG.Size = New System.Drawing.Size(1341, 186)
        Me.VWGERAET_ORDERDG.TabIndex = 2
        Me.VWGERAET_ORDERDG.Text = "C1TrueDBGrid1"
        Me.VWGERAET_ORDERDG.PropBag = resources.GetString("VWGERAET_ORDERDG.PropBag")
        '
        'VWGERAET_ORDERBindingSource
        '
        Me.VWGERAET_ORDERBindingSource.DataMember = "VWGERAET_ORDER"
        Me.VWGERAET_ORDERBindingSource.DataSource = Me.MyDataset
        '
        'VWGERAET_ORDERBindingNavigator
        '
        Me.VWGERAET_ORDERBindingNavigator.AddNewItem = Nothing
        Me.VWGERAET_ORDERBindingNavigator.BindingSource = Me.VWGERAET_ORDERBindingSource
        Me.VWGERAET_ORDERBindingNavigator.CountItem = Me.ToolStripLabel1
        Me.VWGERAET_ORDERBindingNavigator.CountItemFormat = "von {0} Devices mit Bestellungen"
        Me.VWGERAET_ORDERBindingNavigator.DeleteItem = Nothing
        Me.VWGERAET_ORDERBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton2, Me.ToolStripButton3, Me.ToolStripSeparator1, Me.ToolStripTextBox1, Me.ToolStripLabel1, Me.ToolStripSeparator2, Me.ToolStripButton4, Me.ToolStripButton5, Me.ToolStripSeparator3, Me.tsbGeraeteOrderRefresh})
        Me.VWGERAET_ORDERBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.VWGERAET_ORDERBindingNavigator.MoveFirstItem = Me.ToolStripButton2
        Me.VWGERAET_ORDERBindingNavigator.MoveLastItem = Me.ToolStripButton5
        Me.VWGERAET_ORDERBindingNavigator.MoveNextItem = Me.ToolStripButton4
        Me.VWGERAET_ORDERBindingNavigator.MovePreviousItem = Me.ToolStripButton3
        Me.VWGERAET_ORDERBindingNavigator.Name = "VWGERAET_ORDERBindingNavigator"
        Me.VWGERAET_ORDERBindingNavigator.PositionItem = Me.ToolStripTextBox1
        Me.VWGERAET_ORDERBindingNavigator.Size = New System.Drawing.Size(1341, 25)
        Me.VWGERAET_ORDERBindingNavigator.TabIndex = 1
        Me.VWGERAET_ORDERBindingNavigator.Text = "BindingNavigator1"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(179, 22)
        Me.ToolStripLabel1.Text = "von {0} Devices mit Bestellungen"
        Me.ToolStripLabel1.ToolTipText = "Die Gesamtanzahl der Elemente."
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton2.Image = CType(resources.GetObject("ToolStripButton2.Image"), System.Drawing.Image)
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton2.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton2.Text = "Erste verschieben"
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton3.Image = CType(resources.GetObject("ToolStripButton3.Image"), System.Drawing.Image)
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton3.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton3.Text = "Vorherige verschieben"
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
        'ToolStripButton4
        '
        Me.ToolStripButton4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton4.Image = CType(resources.GetObject("ToolStripButton4.Image"), System.Drawing.Image)
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton4.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton4.Text = "Nächste verschieben"
        '
        'ToolStripButton5
        '
        Me.ToolStripButton5.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton5.Image = CType(resources.GetObject("ToolStripButton5.Image"), System.Drawing.Image)
        Me.ToolStripButton5.Name = "ToolStripButton5"
        Me.ToolStripButton5.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton5.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton5.Text = "Letzte verschieben"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 25)
        '
        'tsbGeraeteOrderRefresh
        '
        Me.tsbGeraeteOrderRefresh.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbGeraeteOrderRefresh.Image = My.Resources.Resources.aktualisieren_1
        Me.tsbGeraeteOrderRefresh.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbGeraeteOrderRefresh.Name = "tsbGeraeteOrderRefresh"
        Me.tsbGeraeteOrderRefresh.Size = New System.Drawing.Size(23, 22)
        Me.tsbGeraeteOrderRefresh.Text = "Geräte abrufen"
        '
        'VWSUPPLIES_TO_ORDERDataGridView
        '
        Me.VWSUPPLIES_TO_ORDERDataGridView.AllowUserToAddRows = False
        Me.VWSUPPLIES_TO_ORDERDataGridView.AllowUserToDeleteRows = False
        Me.VWSUPPLIES_TO_ORDERDataGridView.AllowUserToOrderColumns = True
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.Yellow
        Me.VWSUPPLIES_TO_ORDERDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle2
        Me.VWSUPPLIES_TO_ORDERDataGridView.AutoGenerateColumns = False
        Me.VWSUPPLIES_TO_ORDERDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.VWSUPPLIES_TO_ORDERDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PARTNUMBER, Me.Column1, Me.DataGridViewTextBoxColumn27, Me.SCHWELLENWERT, Me.SERIENNR, Me.STATUS, Me.ERFASSTWANN, Me.GEAENDERTWER})
        Me.VWSUPPLIES_TO_ORDERDataGridView.DataSource = Me.VWSUPPLIES_TO_ORDERBindingSource
        Me.VWSUPPLIES_TO_ORDERDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VWSUPPLIES_TO_ORDERDataGridView.Location = New System.Drawing.Point(3, 3)
        Me.VWSUPPLIES_TO_ORDERDataGridView.Name = "VWSUPPLIES_TO_ORDERDataGridView"
        Me.VWSUPPLIES_TO_ORDERDataGridView.ReadOnly = True
        Me.VWSUPPLIES_TO_ORDERDataGridView.Size = New System.Drawing.Size(1327, 295)
        Me.VWSUPPLIES_TO_ORDERDataGridView.TabIndex = 2
        '
        'VWSUPPLIES_TO_ORDERBindingSource
        '
        Me.VWSUPPLIES_TO_ORDERBindingSource.DataMember = "VWGERAET_ORDER_VWSUPPLIES_TO_ORDER"
        Me.VWSUPPLIES_TO_ORDERBindingSource.DataSource = Me.VWGERAET_ORDERBindingSource
        '
        'VWSUPPLIES_TO_ORDERBindingNavigator
        '
        Me.VWSUPPLIES_TO_ORDERBindingNavigator.AddNewItem = Nothing
        Me.VWSUPPLIES_TO_ORDERBindingNavigator.BindingSource = Me.VWSUPPLIES_TO_ORDERBindingSource
        Me.VWSUPPLIES_TO_ORDERBindingNavigator.CountItem = Me.ToolStripLabel2
        Me.VWSUPPLIES_TO_ORDERBindingNavigator.CountItemFormat = "von {0} Supplies"
        Me.VWSUPPLIES_TO_ORDERBindingNavigator.DeleteItem = Nothing
        Me.VWSUPPLIES_TO_ORDERBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton6, Me.ToolStripButton7, Me.ToolStripSeparator4, Me.ToolStripTextBox2, Me.ToolStripLabel2, Me.ToolStripSeparator5, Me.ToolStripButton8, Me.ToolStripButton9, Me.ToolStripSeparator6, Me.ToolStripButton10})
        Me.VWSUPPLIES_TO_ORDERBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.VWSUPPLIES_TO_ORDERBindingNavigator.MoveFirstItem = Me.ToolStripButton6
        Me.VWSUPPLIES_TO_ORDERBindingNavigator.MoveLastItem = Me.ToolStripButton9
        Me.VWSUPPLIES_TO_ORDERBindingNavigator.MoveNextItem = Me.ToolStripButton8
        Me.VWSUPPLIES_TO_ORDERBindingNavigator.MovePreviousItem = Me.ToolStripButton7
        Me.VWSUPPLIES_TO_ORDERBindingNavigator.Name = "VWSUPPLIES_TO_ORDERBindingNavigator"
        Me.VWSUPPLIES_TO_ORDERBindingNavigator.PositionItem = Me.ToolStripTextBox2
        Me.VWSUPPLIES_TO_ORDERBindingNavigator.Size = New System.Drawing.Size(1341, 25)
        Me.VWSUPPLIES_TO_ORDERBindingNavigator.TabIndex = 2
        Me.VWSUPPLIES_TO_ORDERBindingNavigator.Text = "BindingNavigator1"
        '
        'ToolStripLabel2
        '
        Me.ToolStripLabel2.Name = "ToolStripLabel2"
        Me.ToolStripLabel2.Size = New System.Drawing.Size(91, 22)
        Me.ToolStripLabel2.Text = "von {0} Supplies"
        Me.ToolStripLabel2.ToolTipText = "Die Gesamtanzahl der Elemente."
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
        'tpEinstellungen
        '
        Me.tpEinstellungen.Controls.Add(Me.GroupBox1)
        Me.tpEinstellungen.Controls.Add(Me.GroupBox4)
        Me.tpEinstellungen.Controls.Add(Me.GroupBox3)
        Me.tpEinstellungen.Controls.Add(Me.GroupBox2)
        Me.tpEinstellungen.ImageIndex = 0
        Me.tpEinstellungen.Location = New System.Drawing.Point(4, 23)
        Me.tpEinstellungen.Name = "tpEinstellungen"
        Me.tpEinstellungen.Padding = New System.Windows.Forms.Padding(3)
        Me.tpEinstellungen.Size = New System.Drawing.Size(1361, 605)
        Me.tpEinstellungen.TabIndex = 1
        Me.tpEinstellungen.Text = "Einstellungen"
        Me.tpEinstellungen.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.btnFolderArchiv)
        Me.GroupBox1.Controls.Add(Me.txtArchiv)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Controls.Add(Me.txtXML_Folder)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 175)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(1192, 76)
        Me.GroupBox1.TabIndex = 25
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Speicherorte:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(583, 18)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(183, 13)
        Me.Label7.TabIndex = 21
        Me.Label7.Text = "Archivordner für eingelesene XML:"
        '
        'btnFolderArchiv
        '
        Me.btnFolderArchiv.Location = New System.Drawing.Point(1101, 36)
        Me.btnFolderArchiv.Name = "btnFolderArchiv"
        Me.btnFolderArchiv.Size = New System.Drawing.Size(30, 23)
        Me.btnFolderArchiv.TabIndex = 20
        Me.btnFolderArchiv.Text = "..."
        Me.btnFolderArchiv.UseVisualStyleBackColor = True
        '
        'txtArchiv
        '
        Me.txtArchiv.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "XMLArchiv", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtArchiv.Location = New System.Drawing.Point(586, 38)
        Me.txtArchiv.Name = "txtArchiv"
        Me.txtArchiv.Size = New System.Drawing.Size(514, 22)
        Me.txtArchiv.TabIndex = 19
        Me.txtArchiv.Text = My.MySettings.Default.XMLArchiv
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(6, 18)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(147, 13)
        Me.Label6.TabIndex = 18
        Me.Label6.Text = "Überwachungsordner XML:"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(526, 36)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(30, 23)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "..."
        Me.Button1.UseVisualStyleBackColor = True
        '
        'txtXML_Folder
        '
        Me.txtXML_Folder.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "XML_Folder", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtXML_Folder.Location = New System.Drawing.Point(6, 38)
        Me.txtXML_Folder.Name = "txtXML_Folder"
        Me.txtXML_Folder.Size = New System.Drawing.Size(514, 22)
        Me.txtXML_Folder.TabIndex = 2
        Me.txtXML_Folder.Text = My.MySettings.Default.XML_Folder
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.TBSTATUSDataGridView)
        Me.GroupBox4.Controls.Add(Me.TBSTATUSBindingNavigator)
        Me.GroupBox4.Location = New System.Drawing.Point(8, 257)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(793, 333)
        Me.GroupBox4.TabIndex = 24
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Supply-Stati:"
        '
        'TBSTATUSDataGridView
        '
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.Aqua
        Me.TBSTATUSDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle6
        Me.TBSTATUSDataGridView.AutoGenerateColumns = False
        Me.TBSTATUSDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TBSTATUSDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.statusBezeichnung, Me.StatusBeschreibung, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.Statusgeaendertwer, Me.DataGridViewTextBoxColumn8})
        Me.TBSTATUSDataGridView.DataSource = Me.TBSTATUSBindingSource
        Me.TBSTATUSDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TBSTATUSDataGridView.Location = New System.Drawing.Point(3, 43)
        Me.TBSTATUSDataGridView.Name = "TBSTATUSDataGridView"
        Me.TBSTATUSDataGridView.Size = New System.Drawing.Size(787, 287)
        Me.TBSTATUSDataGridView.TabIndex = 1
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "GUID"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Status-ID"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'statusBezeichnung
        '
        Me.statusBezeichnung.DataPropertyName = "BEZEICHNUNG"
        Me.statusBezeichnung.HeaderText = "Status-Bez."
        Me.statusBezeichnung.Name = "statusBezeichnung"
        '
        'StatusBeschreibung
        '
        Me.StatusBeschreibung.DataPropertyName = "BESCHREIBUNG"
        Me.StatusBeschreibung.HeaderText = "Beschreibung"
        Me.StatusBeschreibung.Name = "StatusBeschreibung"
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "ERFASSTWER"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Erfasst wer"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "ERFASSTWANN"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Erf. wann"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        '
        'Statusgeaendertwer
        '
        Me.Statusgeaendertwer.DataPropertyName = "GEAENDERTWER"
        Me.Statusgeaendertwer.HeaderText = "Geändert wer"
        Me.Statusgeaendertwer.Name = "Statusgeaendertwer"
        Me.Statusgeaendertwer.ReadOnly = True
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "GEAENDERTWANN"
        Me.DataGridViewTextBoxColumn8.HeaderText = "Geänd. wann"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        '
        'TBSTATUSBindingSource
        '
        Me.TBSTATUSBindingSource.DataMember = "TBSTATUS"
        Me.TBSTATUSBindingSource.DataSource = Me.MyDataset
        '
        'TBSTATUSBindingNavigator
        '
        Me.TBSTATUSBindingNavigator.AddNewItem = Nothing
        Me.TBSTATUSBindingNavigator.BindingSource = Me.TBSTATUSBindingSource
        Me.TBSTATUSBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.TBSTATUSBindingNavigator.CountItemFormat = "von {0} Supply Stati"
        Me.TBSTATUSBindingNavigator.DeleteItem = Nothing
        Me.TBSTATUSBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.tsbStatus_Refresh, Me.tsbStatus_Save})
        Me.TBSTATUSBindingNavigator.Location = New System.Drawing.Point(3, 18)
        Me.TBSTATUSBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.TBSTATUSBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.TBSTATUSBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.TBSTATUSBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.TBSTATUSBindingNavigator.Name = "TBSTATUSBindingNavigator"
        Me.TBSTATUSBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.TBSTATUSBindingNavigator.Size = New System.Drawing.Size(787, 25)
        Me.TBSTATUSBindingNavigator.TabIndex = 0
        Me.TBSTATUSBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(109, 22)
        Me.BindingNavigatorCountItem.Text = "von {0} Supply Stati"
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
        'tsbStatus_Refresh
        '
        Me.tsbStatus_Refresh.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbStatus_Refresh.Image = My.Resources.Resources.aktualisieren_1
        Me.tsbStatus_Refresh.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbStatus_Refresh.Name = "tsbStatus_Refresh"
        Me.tsbStatus_Refresh.Size = New System.Drawing.Size(23, 22)
        Me.tsbStatus_Refresh.Text = "Aktualisieren"
        '
        'tsbStatus_Save
        '
        Me.tsbStatus_Save.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbStatus_Save.Image = My.Resources.Resources.save
        Me.tsbStatus_Save.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbStatus_Save.Name = "tsbStatus_Save"
        Me.tsbStatus_Save.Size = New System.Drawing.Size(23, 22)
        Me.tsbStatus_Save.Text = "Speichern"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.ComboBox3)
        Me.GroupBox3.Controls.Add(Me.ComboBox2)
        Me.GroupBox3.Controls.Add(Me.ComboBox1)
        Me.GroupBox3.Controls.Add(Me.btnSaveKonfig)
        Me.GroupBox3.Controls.Add(Me.GEAENDERTWANNTextBox)
        Me.GroupBox3.Controls.Add(GEAENDERTWANNLabel)
        Me.GroupBox3.Controls.Add(Me.GEAENDERTWERTextBox)
        Me.GroupBox3.Controls.Add(GEAENDERTWERLabel)
        Me.GroupBox3.Controls.Add(STATUS_SDLabel)
        Me.GroupBox3.Controls.Add(STATUS_BESTLabel)
        Me.GroupBox3.Controls.Add(STATUS_OKLabel)
        Me.GroupBox3.Controls.Add(DEF_SWLabel)
        Me.GroupBox3.Controls.Add(Me.DEF_SWTextBox)
        Me.GroupBox3.Location = New System.Drawing.Point(589, 6)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(611, 163)
        Me.GroupBox3.TabIndex = 23
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Grundeinstellungen/Default-Werte"
        '
        'ComboBox3
        '
        Me.ComboBox3.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.TBKONFIGURATIONBindingSource, "STATUS_SD", True))
        Me.ComboBox3.DataSource = Me.TBWH_STATUS3BindingSource
        Me.ComboBox3.DisplayMember = "BEZEICHNUNG"
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Location = New System.Drawing.Point(323, 75)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(151, 21)
        Me.ComboBox3.TabIndex = 44
        Me.ComboBox3.ValueMember = "GUID"
        '
        'TBKONFIGURATIONBindingSource
        '
        Me.TBKONFIGURATIONBindingSource.DataMember = "TBKONFIGURATION"
        Me.TBKONFIGURATIONBindingSource.DataSource = Me.MyDataset
        '
        'TBWH_STATUS3BindingSource
        '
        Me.TBWH_STATUS3BindingSource.DataMember = "TBWH_STATUS3"
        Me.TBWH_STATUS3BindingSource.DataSource = Me.MyDataset
        '
        'ComboBox2
        '
        Me.ComboBox2.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.TBKONFIGURATIONBindingSource, "STATUS_BEST", True))
        Me.ComboBox2.DataSource = Me.TBWH_STATUS2BindingSource
        Me.ComboBox2.DisplayMember = "BEZEICHNUNG"
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Location = New System.Drawing.Point(166, 75)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(151, 21)
        Me.ComboBox2.TabIndex = 43
        Me.ComboBox2.ValueMember = "GUID"
        '
        'TBWH_STATUS2BindingSource
        '
        Me.TBWH_STATUS2BindingSource.DataMember = "TBWH_STATUS2"
        Me.TBWH_STATUS2BindingSource.DataSource = Me.MyDataset
        '
        'ComboBox1
        '
        Me.ComboBox1.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.TBKONFIGURATIONBindingSource, "STATUS_OK", True))
        Me.ComboBox1.DataSource = Me.TBWH_STATUS1BindingSource
        Me.ComboBox1.DisplayMember = "BEZEICHNUNG"
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(5, 75)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(155, 21)
        Me.ComboBox1.TabIndex = 42
        Me.ComboBox1.ValueMember = "GUID"
        '
        'TBWH_STATUS1BindingSource
        '
        Me.TBWH_STATUS1BindingSource.DataMember = "TBWH_STATUS1"
        Me.TBWH_STATUS1BindingSource.DataSource = Me.MyDataset
        '
        'btnSaveKonfig
        '
        Me.btnSaveKonfig.Image = My.Resources.Resources.save
        Me.btnSaveKonfig.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSaveKonfig.Location = New System.Drawing.Point(323, 117)
        Me.btnSaveKonfig.Name = "btnSaveKonfig"
        Me.btnSaveKonfig.Size = New System.Drawing.Size(151, 23)
        Me.btnSaveKonfig.TabIndex = 41
        Me.btnSaveKonfig.Text = "Speichern"
        Me.btnSaveKonfig.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnSaveKonfig.UseVisualStyleBackColor = True
        '
        'GEAENDERTWANNTextBox
        '
        Me.GEAENDERTWANNTextBox.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GEAENDERTWANNTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TBKONFIGURATIONBindingSource, "GEAENDERTWANN", True))
        Me.GEAENDERTWANNTextBox.Location = New System.Drawing.Point(166, 119)
        Me.GEAENDERTWANNTextBox.Name = "GEAENDERTWANNTextBox"
        Me.GEAENDERTWANNTextBox.ReadOnly = True
        Me.GEAENDERTWANNTextBox.Size = New System.Drawing.Size(151, 22)
        Me.GEAENDERTWANNTextBox.TabIndex = 33
        '
        'GEAENDERTWERTextBox
        '
        Me.GEAENDERTWERTextBox.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GEAENDERTWERTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TBKONFIGURATIONBindingSource, "GEAENDERTWER", True))
        Me.GEAENDERTWERTextBox.Location = New System.Drawing.Point(5, 119)
        Me.GEAENDERTWERTextBox.Name = "GEAENDERTWERTextBox"
        Me.GEAENDERTWERTextBox.ReadOnly = True
        Me.GEAENDERTWERTextBox.Size = New System.Drawing.Size(155, 22)
        Me.GEAENDERTWERTextBox.TabIndex = 31
        '
        'DEF_SWTextBox
        '
        Me.DEF_SWTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TBKONFIGURATIONBindingSource, "DEF_SW", True))
        Me.DEF_SWTextBox.Location = New System.Drawing.Point(5, 34)
        Me.DEF_SWTextBox.Name = "DEF_SWTextBox"
        Me.DEF_SWTextBox.Size = New System.Drawing.Size(123, 22)
        Me.DEF_SWTextBox.TabIndex = 37
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.txtActualConnection)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.txtDatenbank)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.BtnConnect)
        Me.GroupBox2.Controls.Add(Me.txtServer)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.txtUser)
        Me.GroupBox2.Controls.Add(Me.txtPasswort)
        Me.GroupBox2.Location = New System.Drawing.Point(8, 6)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(565, 163)
        Me.GroupBox2.TabIndex = 21
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Verbindungseinstellungen"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(6, 18)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(157, 13)
        Me.Label5.TabIndex = 20
        Me.Label5.Text = "Aktueller ConnenctionString:"
        '
        'txtActualConnection
        '
        Me.txtActualConnection.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtActualConnection.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtActualConnection.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "ConfigConnectionString", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtActualConnection.Location = New System.Drawing.Point(9, 34)
        Me.txtActualConnection.Name = "txtActualConnection"
        Me.txtActualConnection.ReadOnly = True
        Me.txtActualConnection.Size = New System.Drawing.Size(547, 22)
        Me.txtActualConnection.TabIndex = 0
        Me.txtActualConnection.Text = My.MySettings.Default.ConfigConnectionString
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(300, 59)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(67, 13)
        Me.Label4.TabIndex = 19
        Me.Label4.Text = "Datenbank:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 59)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(74, 13)
        Me.Label1.TabIndex = 11
        Me.Label1.Text = "Server-Name:"
        '
        'txtDatenbank
        '
        Me.txtDatenbank.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "SQL_DATENBANK", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtDatenbank.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.txtDatenbank.Location = New System.Drawing.Point(303, 75)
        Me.txtDatenbank.Name = "txtDatenbank"
        Me.txtDatenbank.Size = New System.Drawing.Size(253, 22)
        Me.txtDatenbank.TabIndex = 13
        Me.txtDatenbank.Text = My.MySettings.Default.SQL_DATENBANK
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 103)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(84, 13)
        Me.Label2.TabIndex = 12
        Me.Label2.Text = "Benutzername:"
        '
        'BtnConnect
        '
        Me.BtnConnect.Location = New System.Drawing.Point(303, 117)
        Me.BtnConnect.Name = "BtnConnect"
        Me.BtnConnect.Size = New System.Drawing.Size(253, 23)
        Me.BtnConnect.TabIndex = 16
        Me.BtnConnect.Text = "Verbindung zur Datenbank herstellen"
        Me.BtnConnect.UseVisualStyleBackColor = True
        '
        'txtServer
        '
        Me.txtServer.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "SQL_SERVERNAME", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtServer.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.txtServer.Location = New System.Drawing.Point(9, 75)
        Me.txtServer.Name = "txtServer"
        Me.txtServer.Size = New System.Drawing.Size(288, 22)
        Me.txtServer.TabIndex = 10
        Me.txtServer.Text = My.MySettings.Default.SQL_SERVERNAME
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(140, 103)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(56, 13)
        Me.Label3.TabIndex = 17
        Me.Label3.Text = "Passwort:"
        '
        'txtUser
        '
        Me.txtUser.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "SQL_USER", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtUser.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.txtUser.Location = New System.Drawing.Point(9, 119)
        Me.txtUser.Name = "txtUser"
        Me.txtUser.Size = New System.Drawing.Size(118, 22)
        Me.txtUser.TabIndex = 14
        Me.txtUser.Text = My.MySettings.Default.SQL_USER
        '
        'txtPasswort
        '
        Me.txtPasswort.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "SQL_PW", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtPasswort.Location = New System.Drawing.Point(143, 119)
        Me.txtPasswort.Name = "txtPasswort"
        Me.txtPasswort.Size = New System.Drawing.Size(100, 22)
        Me.txtPasswort.TabIndex = 15
        Me.txtPasswort.Text = My.MySettings.Default.SQL_PW
        Me.txtPasswort.UseSystemPasswordChar = True
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "Einstellungen6.ico")
        Me.ImageList1.Images.SetKeyName(1, "ico1778.ico")
        Me.ImageList1.Images.SetKeyName(2, "Schaf.ico")
        '
        'Timer_Uhrzeit
        '
        Me.Timer_Uhrzeit.Interval = 1000
        '
        'TBKONFIGURATIONTableAdapter
        '
        Me.TBKONFIGURATIONTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.TBGERAETE_VERFOLGUNGTableAdapter = Nothing
        Me.TableAdapterManager.TBGERAETTableAdapter = Nothing
        Me.TableAdapterManager.TBKONFIGURATIONTableAdapter = Me.TBKONFIGURATIONTableAdapter
        Me.TableAdapterManager.TBSTATUSTableAdapter = Nothing
        Me.TableAdapterManager.TBSUPPLY_VERFOLGUNGTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = Supply_Supervisor.MyDatasetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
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
        'TBWH_STATUSFILTERTableAdapter
        '
        Me.TBWH_STATUSFILTERTableAdapter.ClearBeforeFill = True
        '
        'TBSTATUSTableAdapter
        '
        Me.TBSTATUSTableAdapter.ClearBeforeFill = True
        '
        'TBSUPPLY_VERFOLGUNGBindingSource
        '
        Me.TBSUPPLY_VERFOLGUNGBindingSource.DataMember = "TBSUPPLY_VERFOLGUNG"
        Me.TBSUPPLY_VERFOLGUNGBindingSource.DataSource = Me.MyDataset
        '
        'TBSUPPLY_VERFOLGUNGTableAdapter
        '
        Me.TBSUPPLY_VERFOLGUNGTableAdapter.ClearBeforeFill = True
        '
        'TBGERAETTableAdapter
        '
        Me.TBGERAETTableAdapter.ClearBeforeFill = True
        '
        'TBGERAETE_VERFOLGUNGBindingSource
        '
        Me.TBGERAETE_VERFOLGUNGBindingSource.DataMember = "TBGERAETE_VERFOLGUNG"
        Me.TBGERAETE_VERFOLGUNGBindingSource.DataSource = Me.MyDataset
        '
        'TBGERAETE_VERFOLGUNGTableAdapter
        '
        Me.TBGERAETE_VERFOLGUNGTableAdapter.ClearBeforeFill = True
        '
        'VWSUPPLIESTableAdapter
        '
        Me.VWSUPPLIESTableAdapter.ClearBeforeFill = True
        '
        'TBWH_MARKTTableAdapter
        '
        Me.TBWH_MARKTTableAdapter.ClearBeforeFill = True
        '
        'VWSUPPLIES_GERAETTableAdapter
        '
        Me.VWSUPPLIES_GERAETTableAdapter.ClearBeforeFill = True
        '
        'VWGERAET_ORDERTableAdapter
        '
        Me.VWGERAET_ORDERTableAdapter.ClearBeforeFill = True
        '
        'VWSUPPLIES_TO_ORDERTableAdapter
        '
        Me.VWSUPPLIES_TO_ORDERTableAdapter.ClearBeforeFill = True
        '
        'PARTNUMBER
        '
        Me.PARTNUMBER.DataPropertyName = "PARTNUMBER"
        Me.PARTNUMBER.HeaderText = "Part Number"
        Me.PARTNUMBER.Name = "PARTNUMBER"
        Me.PARTNUMBER.ReadOnly = True
        '
        'Column1
        '
        Me.Column1.DataPropertyName = "SUPPLY_ID"
        Me.Column1.HeaderText = "Supply ID"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "SERIENNR"
        Me.DataGridViewTextBoxColumn27.HeaderText = "SerienNr"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        Me.DataGridViewTextBoxColumn27.ReadOnly = True
        '
        'SCHWELLENWERT
        '
        Me.SCHWELLENWERT.DataPropertyName = "SCHWELLENWERT"
        Me.SCHWELLENWERT.HeaderText = "Schwellenwert"
        Me.SCHWELLENWERT.Name = "SCHWELLENWERT"
        Me.SCHWELLENWERT.ReadOnly = True
        '
        'SERIENNR
        '
        Me.SERIENNR.DataPropertyName = "SERIENNR"
        Me.SERIENNR.HeaderText = "Serien Nr"
        Me.SERIENNR.Name = "SERIENNR"
        Me.SERIENNR.ReadOnly = True
        '
        'STATUS
        '
        Me.STATUS.DataPropertyName = "STATUS"
        Me.STATUS.HeaderText = "Status"
        Me.STATUS.Name = "STATUS"
        Me.STATUS.ReadOnly = True
        '
        'ERFASSTWANN
        '
        Me.ERFASSTWANN.DataPropertyName = "ERFASSTWANN"
        Me.ERFASSTWANN.HeaderText = "Erfasst wann"
        Me.ERFASSTWANN.Name = "ERFASSTWANN"
        Me.ERFASSTWANN.ReadOnly = True
        '
        'GEAENDERTWER
        '
        Me.GEAENDERTWER.DataPropertyName = "GEAENDERTWER"
        Me.GEAENDERTWER.HeaderText = "Geändert wer"
        Me.GEAENDERTWER.Name = "GEAENDERTWER"
        Me.GEAENDERTWER.ReadOnly = True
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 25)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1341, 327)
        Me.TabControl1.TabIndex = 3
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.VWSUPPLIES_TO_ORDERDataGridView)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1333, 301)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "TabPage1"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.ReportViewer1)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(1333, 301)
        Me.TabPage3.TabIndex = 1
        Me.TabPage3.Text = "TabPage3"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "Order_Kopf"
        ReportDataSource1.Value = Me.VWGERAET_ORDERBindingSource
        ReportDataSource2.Name = "Order_Pos"
        ReportDataSource2.Value = Me.VWSUPPLIES_TO_ORDERBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "Supply_Supervisor.RptOrder.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(3, 3)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(1327, 295)
        Me.ReportViewer1.TabIndex = 0
        '
        'ToolStripButton10
        '
        Me.ToolStripButton10.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton10.Image = CType(resources.GetObject("ToolStripButton10.Image"), System.Drawing.Image)
        Me.ToolStripButton10.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton10.Name = "ToolStripButton10"
        Me.ToolStripButton10.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton10.Text = "ToolStripButton10"
        '
        'FMMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1369, 657)
        Me.Controls.Add(Me.TCMain)
        Me.Controls.Add(Me.StatusStrip_Main)
        Me.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "FMMain"
        Me.Text = "Form1"
        Me.StatusStrip_Main.ResumeLayout(False)
        Me.StatusStrip_Main.PerformLayout()
        Me.TCMain.ResumeLayout(False)
        Me.tpBewegungen.ResumeLayout(False)
        Me.TCUebersicht.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.VWSUPPLIES_DG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VWSUPPLIESBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBWH_STATUSFILTERBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MyDataset, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.grbStati.ResumeLayout(False)
        CType(Me.TBWH_STATUSFILTERDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VWSUPPLIESBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.VWSUPPLIESBindingNavigator.ResumeLayout(False)
        Me.VWSUPPLIESBindingNavigator.PerformLayout()
        Me.tpGeraete.ResumeLayout(False)
        Me.tpGeraete.PerformLayout()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.TBGERAET_DG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBGERAETBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VWSUPPLIES_GERAETDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VWSUPPLIES_GERAETBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        CType(Me.TBWH_MARKTDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBWH_MARKTBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBGERAETBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TBGERAETBindingNavigator.ResumeLayout(False)
        Me.TBGERAETBindingNavigator.PerformLayout()
        Me.tpGeraet_Order.ResumeLayout(False)
        Me.SPCOrder_Geraet.Panel1.ResumeLayout(False)
        Me.SPCOrder_Geraet.Panel1.PerformLayout()
        Me.SPCOrder_Geraet.Panel2.ResumeLayout(False)
        Me.SPCOrder_Geraet.Panel2.PerformLayout()
        Me.SPCOrder_Geraet.ResumeLayout(False)
        CType(Me.VWGERAET_ORDERDG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VWGERAET_ORDERBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VWGERAET_ORDERBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.VWGERAET_ORDERBindingNavigator.ResumeLayout(False)
        Me.VWGERAET_ORDERBindingNavigator.PerformLayout()
        CType(Me.VWSUPPLIES_TO_ORDERDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VWSUPPLIES_TO_ORDERBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VWSUPPLIES_TO_ORDERBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.VWSUPPLIES_TO_ORDERBindingNavigator.ResumeLayout(False)
        Me.VWSUPPLIES_TO_ORDERBindingNavigator.PerformLayout()
        Me.tpEinstellungen.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.TBSTATUSDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBSTATUSBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBSTATUSBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TBSTATUSBindingNavigator.ResumeLayout(False)
        Me.TBSTATUSBindingNavigator.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.TBKONFIGURATIONBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBWH_STATUS3BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBWH_STATUS2BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBWH_STATUS1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.TBSUPPLY_VERFOLGUNGBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBGERAETE_VERFOLGUNGBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
