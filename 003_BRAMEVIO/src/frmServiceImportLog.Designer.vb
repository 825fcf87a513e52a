<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmServiceImportLog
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmServiceImportLog))
        Me.MyDataset = New BRAMEVIO.MyDataset()
        Me.TBSERVICE_IMP_LOGBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TBSERVICE_IMP_LOGTableAdapter = New BRAMEVIO.MyDatasetTableAdapters.TBSERVICE_IMP_LOGTableAdapter()
        Me.TableAdapterManager = New BRAMEVIO.MyDatasetTableAdapters.TableAdapterManager()
        Me.TBSERVICE_IMP_LOGBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colNAME = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVERTRAG = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMELDEDATUM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIMPORT_DATUM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colERFASSTWANN = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIMPORT_STATE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDATEI = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.VWGERAETE_MELDUNG_STATUSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colMANDANT_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGERAETE_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBEZEICHNUNG = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSERIENNR = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMARKT = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMELDEDATUM1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVERTRAG1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSTATE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMARKER = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.VWGERAETE_MELDUNG_STATUSBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton6 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton7 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton8 = New System.Windows.Forms.ToolStripButton()
        Me.VWGERAETE_MELDUNG_STATUSTableAdapter = New BRAMEVIO.MyDatasetTableAdapters.VWGERAETE_MELDUNG_STATUSTableAdapter()
        CType(Me.MyDataset, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBSERVICE_IMP_LOGBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBSERVICE_IMP_LOGBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TBSERVICE_IMP_LOGBindingNavigator.SuspendLayout()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VWGERAETE_MELDUNG_STATUSBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VWGERAETE_MELDUNG_STATUSBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.VWGERAETE_MELDUNG_STATUSBindingNavigator.SuspendLayout()
        Me.SuspendLayout()
        '
        'MyDataset
        '
        Me.MyDataset.DataSetName = "MyDataset"
        Me.MyDataset.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TBSERVICE_IMP_LOGBindingSource
        '
        Me.TBSERVICE_IMP_LOGBindingSource.DataMember = "TBSERVICE_IMP_LOG"
        Me.TBSERVICE_IMP_LOGBindingSource.DataSource = Me.MyDataset
        '
        'TBSERVICE_IMP_LOGTableAdapter
        '
        Me.TBSERVICE_IMP_LOGTableAdapter.ClearBeforeFill = True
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
        'TBSERVICE_IMP_LOGBindingNavigator
        '
        Me.TBSERVICE_IMP_LOGBindingNavigator.AddNewItem = Nothing
        Me.TBSERVICE_IMP_LOGBindingNavigator.BindingSource = Me.TBSERVICE_IMP_LOGBindingSource
        Me.TBSERVICE_IMP_LOGBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.TBSERVICE_IMP_LOGBindingNavigator.CountItemFormat = "von {0} importierten Files"
        Me.TBSERVICE_IMP_LOGBindingNavigator.DeleteItem = Nothing
        Me.TBSERVICE_IMP_LOGBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.ToolStripButton1, Me.ToolStripButton2})
        Me.TBSERVICE_IMP_LOGBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.TBSERVICE_IMP_LOGBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.TBSERVICE_IMP_LOGBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.TBSERVICE_IMP_LOGBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.TBSERVICE_IMP_LOGBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.TBSERVICE_IMP_LOGBindingNavigator.Name = "TBSERVICE_IMP_LOGBindingNavigator"
        Me.TBSERVICE_IMP_LOGBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.TBSERVICE_IMP_LOGBindingNavigator.Size = New System.Drawing.Size(1081, 25)
        Me.TBSERVICE_IMP_LOGBindingNavigator.TabIndex = 0
        Me.TBSERVICE_IMP_LOGBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(139, 22)
        Me.BindingNavigatorCountItem.Text = "von {0} importierten Files"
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
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton1.Image = My.Resources.Resources.aktualisieren_1
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton1.Text = "Refresh"
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton2.Image = My.Resources.Resources.Excel_25ixel
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton2.Text = "ExportExcel"
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControl1.Location = New System.Drawing.Point(0, 0)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(1087, 540)
        Me.XtraTabControl1.TabIndex = 2
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.GridControl1)
        Me.XtraTabPage1.Controls.Add(Me.TBSERVICE_IMP_LOGBindingNavigator)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(1081, 512)
        Me.XtraTabPage1.Text = "Dateiverarbeitung"
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.TBSERVICE_IMP_LOGBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(0, 25)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(1081, 487)
        Me.GridControl1.TabIndex = 1
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Appearance.EvenRow.BackColor = System.Drawing.Color.Cyan
        Me.GridView1.Appearance.EvenRow.Options.UseBackColor = True
        Me.GridView1.Appearance.OddRow.BackColor = System.Drawing.Color.LightGray
        Me.GridView1.Appearance.OddRow.Options.UseBackColor = True
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colNAME, Me.colVERTRAG, Me.colMELDEDATUM, Me.colIMPORT_DATUM, Me.colERFASSTWANN, Me.colIMPORT_STATE, Me.colDATEI})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridView1.OptionsBehavior.Editable = False
        '
        'colNAME
        '
        Me.colNAME.Caption = "Mandant"
        Me.colNAME.FieldName = "NAME"
        Me.colNAME.Name = "colNAME"
        Me.colNAME.Visible = True
        Me.colNAME.VisibleIndex = 0
        '
        'colVERTRAG
        '
        Me.colVERTRAG.Caption = "Vertrag"
        Me.colVERTRAG.FieldName = "VERTRAG"
        Me.colVERTRAG.Name = "colVERTRAG"
        Me.colVERTRAG.Visible = True
        Me.colVERTRAG.VisibleIndex = 1
        '
        'colMELDEDATUM
        '
        Me.colMELDEDATUM.Caption = "Meldedatum"
        Me.colMELDEDATUM.FieldName = "MELDEDATUM"
        Me.colMELDEDATUM.Name = "colMELDEDATUM"
        Me.colMELDEDATUM.Visible = True
        Me.colMELDEDATUM.VisibleIndex = 2
        '
        'colIMPORT_DATUM
        '
        Me.colIMPORT_DATUM.Caption = "Importdatum"
        Me.colIMPORT_DATUM.FieldName = "IMPORT_DATUM"
        Me.colIMPORT_DATUM.Name = "colIMPORT_DATUM"
        Me.colIMPORT_DATUM.Visible = True
        Me.colIMPORT_DATUM.VisibleIndex = 3
        '
        'colERFASSTWANN
        '
        Me.colERFASSTWANN.Caption = "Erfasst wann"
        Me.colERFASSTWANN.FieldName = "ERFASSTWANN"
        Me.colERFASSTWANN.Name = "colERFASSTWANN"
        Me.colERFASSTWANN.Visible = True
        Me.colERFASSTWANN.VisibleIndex = 4
        '
        'colIMPORT_STATE
        '
        Me.colIMPORT_STATE.Caption = "Import Status"
        Me.colIMPORT_STATE.FieldName = "IMPORT_STATE"
        Me.colIMPORT_STATE.Name = "colIMPORT_STATE"
        Me.colIMPORT_STATE.Visible = True
        Me.colIMPORT_STATE.VisibleIndex = 5
        '
        'colDATEI
        '
        Me.colDATEI.Caption = "Dateiname"
        Me.colDATEI.FieldName = "DATEI"
        Me.colDATEI.Name = "colDATEI"
        Me.colDATEI.Visible = True
        Me.colDATEI.VisibleIndex = 6
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.GridControl2)
        Me.XtraTabPage2.Controls.Add(Me.VWGERAETE_MELDUNG_STATUSBindingNavigator)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(1081, 512)
        Me.XtraTabPage2.Text = "Geräte Verarbeitet"
        '
        'GridControl2
        '
        Me.GridControl2.DataSource = Me.VWGERAETE_MELDUNG_STATUSBindingSource
        Me.GridControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl2.Location = New System.Drawing.Point(0, 25)
        Me.GridControl2.MainView = Me.GridView2
        Me.GridControl2.Name = "GridControl2"
        Me.GridControl2.Size = New System.Drawing.Size(1081, 487)
        Me.GridControl2.TabIndex = 2
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        '
        'VWGERAETE_MELDUNG_STATUSBindingSource
        '
        Me.VWGERAETE_MELDUNG_STATUSBindingSource.DataMember = "VWGERAETE_MELDUNG_STATUS"
        Me.VWGERAETE_MELDUNG_STATUSBindingSource.DataSource = Me.MyDataset
        '
        'GridView2
        '
        Me.GridView2.Appearance.EvenRow.BackColor = System.Drawing.Color.Cyan
        Me.GridView2.Appearance.EvenRow.Options.UseBackColor = True
        Me.GridView2.Appearance.OddRow.BackColor = System.Drawing.Color.LightGray
        Me.GridView2.Appearance.OddRow.Options.UseBackColor = True
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colMANDANT_ID, Me.colGERAETE_ID, Me.colBEZEICHNUNG, Me.colSERIENNR, Me.colMARKT, Me.colMELDEDATUM1, Me.colVERTRAG1, Me.colSTATE, Me.colMARKER})
        Me.GridView2.GridControl = Me.GridControl2
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridView2.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridView2.OptionsBehavior.Editable = False
        '
        'colMANDANT_ID
        '
        Me.colMANDANT_ID.Caption = "Mandant-ID"
        Me.colMANDANT_ID.FieldName = "MANDANT_ID"
        Me.colMANDANT_ID.Name = "colMANDANT_ID"
        Me.colMANDANT_ID.Visible = True
        Me.colMANDANT_ID.VisibleIndex = 0
        '
        'colGERAETE_ID
        '
        Me.colGERAETE_ID.Caption = "Geräte-ID"
        Me.colGERAETE_ID.FieldName = "GERAETE_ID"
        Me.colGERAETE_ID.Name = "colGERAETE_ID"
        Me.colGERAETE_ID.Visible = True
        Me.colGERAETE_ID.VisibleIndex = 1
        '
        'colBEZEICHNUNG
        '
        Me.colBEZEICHNUNG.Caption = "Bezeichnung"
        Me.colBEZEICHNUNG.FieldName = "BEZEICHNUNG"
        Me.colBEZEICHNUNG.Name = "colBEZEICHNUNG"
        Me.colBEZEICHNUNG.Visible = True
        Me.colBEZEICHNUNG.VisibleIndex = 2
        '
        'colSERIENNR
        '
        Me.colSERIENNR.Caption = "Serial"
        Me.colSERIENNR.FieldName = "SERIENNR"
        Me.colSERIENNR.Name = "colSERIENNR"
        Me.colSERIENNR.Visible = True
        Me.colSERIENNR.VisibleIndex = 3
        '
        'colMARKT
        '
        Me.colMARKT.Caption = "Markt etc"
        Me.colMARKT.FieldName = "MARKT"
        Me.colMARKT.Name = "colMARKT"
        Me.colMARKT.Visible = True
        Me.colMARKT.VisibleIndex = 4
        '
        'colMELDEDATUM1
        '
        Me.colMELDEDATUM1.Caption = "Meldedatum"
        Me.colMELDEDATUM1.FieldName = "MELDEDATUM"
        Me.colMELDEDATUM1.Name = "colMELDEDATUM1"
        Me.colMELDEDATUM1.Visible = True
        Me.colMELDEDATUM1.VisibleIndex = 5
        '
        'colVERTRAG1
        '
        Me.colVERTRAG1.Caption = "Vertrag"
        Me.colVERTRAG1.FieldName = "VERTRAG"
        Me.colVERTRAG1.Name = "colVERTRAG1"
        Me.colVERTRAG1.Visible = True
        Me.colVERTRAG1.VisibleIndex = 6
        '
        'colSTATE
        '
        Me.colSTATE.Caption = "State"
        Me.colSTATE.FieldName = "STATE"
        Me.colSTATE.Name = "colSTATE"
        Me.colSTATE.Visible = True
        Me.colSTATE.VisibleIndex = 7
        '
        'colMARKER
        '
        Me.colMARKER.Caption = "Marker"
        Me.colMARKER.FieldName = "MARKER"
        Me.colMARKER.Name = "colMARKER"
        Me.colMARKER.Visible = True
        Me.colMARKER.VisibleIndex = 8
        '
        'VWGERAETE_MELDUNG_STATUSBindingNavigator
        '
        Me.VWGERAETE_MELDUNG_STATUSBindingNavigator.AddNewItem = Nothing
        Me.VWGERAETE_MELDUNG_STATUSBindingNavigator.BindingSource = Me.VWGERAETE_MELDUNG_STATUSBindingSource
        Me.VWGERAETE_MELDUNG_STATUSBindingNavigator.CountItem = Me.ToolStripLabel1
        Me.VWGERAETE_MELDUNG_STATUSBindingNavigator.CountItemFormat = "von {0} importierten Gerätedatensätzen"
        Me.VWGERAETE_MELDUNG_STATUSBindingNavigator.DeleteItem = Nothing
        Me.VWGERAETE_MELDUNG_STATUSBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton3, Me.ToolStripButton4, Me.ToolStripSeparator1, Me.ToolStripTextBox1, Me.ToolStripLabel1, Me.ToolStripSeparator2, Me.ToolStripButton5, Me.ToolStripButton6, Me.ToolStripSeparator3, Me.ToolStripButton7, Me.ToolStripButton8})
        Me.VWGERAETE_MELDUNG_STATUSBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.VWGERAETE_MELDUNG_STATUSBindingNavigator.MoveFirstItem = Me.ToolStripButton3
        Me.VWGERAETE_MELDUNG_STATUSBindingNavigator.MoveLastItem = Me.ToolStripButton6
        Me.VWGERAETE_MELDUNG_STATUSBindingNavigator.MoveNextItem = Me.ToolStripButton5
        Me.VWGERAETE_MELDUNG_STATUSBindingNavigator.MovePreviousItem = Me.ToolStripButton4
        Me.VWGERAETE_MELDUNG_STATUSBindingNavigator.Name = "VWGERAETE_MELDUNG_STATUSBindingNavigator"
        Me.VWGERAETE_MELDUNG_STATUSBindingNavigator.PositionItem = Me.ToolStripTextBox1
        Me.VWGERAETE_MELDUNG_STATUSBindingNavigator.Size = New System.Drawing.Size(1081, 25)
        Me.VWGERAETE_MELDUNG_STATUSBindingNavigator.TabIndex = 1
        Me.VWGERAETE_MELDUNG_STATUSBindingNavigator.Text = "BindingNavigator1"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(213, 22)
        Me.ToolStripLabel1.Text = "von {0} importierten Gerätedatensätzen"
        Me.ToolStripLabel1.ToolTipText = "Die Gesamtanzahl der Elemente."
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton3.Image = CType(resources.GetObject("ToolStripButton3.Image"), System.Drawing.Image)
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton3.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton3.Text = "Erste verschieben"
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton4.Image = CType(resources.GetObject("ToolStripButton4.Image"), System.Drawing.Image)
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton4.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton4.Text = "Vorherige verschieben"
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
        'ToolStripButton5
        '
        Me.ToolStripButton5.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton5.Image = CType(resources.GetObject("ToolStripButton5.Image"), System.Drawing.Image)
        Me.ToolStripButton5.Name = "ToolStripButton5"
        Me.ToolStripButton5.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton5.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton5.Text = "Nächste verschieben"
        '
        'ToolStripButton6
        '
        Me.ToolStripButton6.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton6.Image = CType(resources.GetObject("ToolStripButton6.Image"), System.Drawing.Image)
        Me.ToolStripButton6.Name = "ToolStripButton6"
        Me.ToolStripButton6.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton6.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton6.Text = "Letzte verschieben"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton7
        '
        Me.ToolStripButton7.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton7.Image = My.Resources.Resources.aktualisieren_1
        Me.ToolStripButton7.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton7.Name = "ToolStripButton7"
        Me.ToolStripButton7.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton7.Text = "Refresh"
        '
        'ToolStripButton8
        '
        Me.ToolStripButton8.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton8.Image = My.Resources.Resources.Excel_25ixel
        Me.ToolStripButton8.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton8.Name = "ToolStripButton8"
        Me.ToolStripButton8.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton8.Text = "ExportExcel"
        '
        'VWGERAETE_MELDUNG_STATUSTableAdapter
        '
        Me.VWGERAETE_MELDUNG_STATUSTableAdapter.ClearBeforeFill = True
        '
        'frmServiceImportLog
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1087, 540)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "frmServiceImportLog"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Heutige Importe nach Mandant"
        CType(Me.MyDataset, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBSERVICE_IMP_LOGBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBSERVICE_IMP_LOGBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TBSERVICE_IMP_LOGBindingNavigator.ResumeLayout(False)
        Me.TBSERVICE_IMP_LOGBindingNavigator.PerformLayout()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        Me.XtraTabPage1.PerformLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage2.ResumeLayout(False)
        Me.XtraTabPage2.PerformLayout()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VWGERAETE_MELDUNG_STATUSBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VWGERAETE_MELDUNG_STATUSBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.VWGERAETE_MELDUNG_STATUSBindingNavigator.ResumeLayout(False)
        Me.VWGERAETE_MELDUNG_STATUSBindingNavigator.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents MyDataset As MyDataset
    Friend WithEvents TBSERVICE_IMP_LOGBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TBSERVICE_IMP_LOGTableAdapter As MyDatasetTableAdapters.TBSERVICE_IMP_LOGTableAdapter
    Friend WithEvents TableAdapterManager As MyDatasetTableAdapters.TableAdapterManager
    Friend WithEvents TBSERVICE_IMP_LOGBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colNAME As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVERTRAG As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMELDEDATUM As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIMPORT_DATUM As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colERFASSTWANN As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIMPORT_STATE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDATEI As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents VWGERAETE_MELDUNG_STATUSBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton4 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripTextBox1 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton5 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton6 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton7 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton8 As System.Windows.Forms.ToolStripButton
    Friend WithEvents VWGERAETE_MELDUNG_STATUSBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents VWGERAETE_MELDUNG_STATUSTableAdapter As MyDatasetTableAdapters.VWGERAETE_MELDUNG_STATUSTableAdapter
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colGERAETE_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBEZEICHNUNG As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSERIENNR As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMARKT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMELDEDATUM1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVERTRAG1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSTATE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMARKER As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMANDANT_ID As DevExpress.XtraGrid.Columns.GridColumn
End Class
