Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlRootAttribute("MyDataset"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class MyDataset
    Inherits Global.System.Data.DataSet
    
    Private tableTBKONFIGURATION As TBKONFIGURATIONDataTable
    
    Private tableTBWH_STATUS1 As TBWH_STATUS1DataTable
    
    Private tableTBWH_STATUS2 As TBWH_STATUS2DataTable
    
    Private tableTBWH_STATUS3 As TBWH_STATUS3DataTable
    
    Private tableTBWH_STATUSFILTER As TBWH_STATUSFILTERDataTable
    
    Private tableTBSTATUS As TBSTATUSDataTable
    
    Private tableTBSUPPLY_VERFOLGUNG As TBSUPPLY_VERFOLGUNGDataTable
    
    Private tableTBGERAET As TBGERAETDataTable
    
    Private tableTBGERAETE_VERFOLGUNG As TBGERAETE_VERFOLGUNGDataTable
    
    Private tableVWSUPPLIES As VWSUPPLIESDataTable
    
    Private tableTBWH_MARKT As TBWH_MARKTDataTable
    
    Private tableVWSUPPLIES_GERAET As VWSUPPLIES_GERAETDataTable
    
    Private tableVWGERAET_ORDER As VWGERAET_ORDERDataTable
    
    Private tableVWSUPPLIES_TO_ORDER As VWSUPPLIES_TO_ORDERDataTable
    
    Private relationTBWH_STATUSFILTER_VWSUPPLIES As Global.System.Data.DataRelation
    
    Private relationVWGERAET_ORDER_VWSUPPLIES_TO_ORDER As Global.System.Data.DataRelation
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TBKONFIGURATION() As TBKONFIGURATIONDataTable
        Get
            Return Me.tableTBKONFIGURATION
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TBWH_STATUS1() As TBWH_STATUS1DataTable
        Get
            Return Me.tableTBWH_STATUS1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TBWH_STATUS2() As TBWH_STATUS2DataTable
        Get
            Return Me.tableTBWH_STATUS2
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TBWH_STATUS3() As TBWH_STATUS3DataTable
        Get
            Return Me.tableTBWH_STATUS3
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TBWH_STATUSFILTER() As TBWH_STATUSFILTERDataTable
        Get
            Return Me.tableTBWH_STATUSFILTER
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TBSTATUS() As TBSTATUSDataTable
        Get
            Return Me.tableTBSTATUS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TBSUPPLY_VERFOLGUNG() As TBSUPPLY_VERFOLGUNGDataTable
        Get
            Return Me.tableTBSUPPLY_VERFOLGUNG
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TBGERAET() As TBGERAETDataTable
        Get
            Return Me.tableTBGERAET
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TBGERAETE_VERFOLGUNG() As TBGERAETE_VERFOLGUNGDataTable
        Get
            Return Me.tableTBGERAETE_VERFOLGUNG
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property VWSUPPLIES() As VWSUPPLIESDataTable
        Get
            Return Me.tableVWSUPPLIES
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TBWH_MARKT() As TBWH_MARKTDataTable
        Get
            Return Me.tableTBWH_MARKT
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property VWSUPPLIES_GERAET() As VWSUPPLIES_GERAETDataTable
        Get
            Return Me.tableVWSUPPLIES_GERAET
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property VWGERAET_ORDER() As VWGERAET_ORDERDataTable
        Get
            Return Me.tableVWGERAET_ORDER
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property VWSUPPLIES_TO_ORDER() As VWSUPPLIES_TO_ORDERDataTable
        Get
            Return Me.tableVWSUPPLIES_TO_ORDER
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "MyDataset"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/MyDataset.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableTBKONFIGURATION = New TBKONFIGURATIONDataTable()
        MyBase.Tables.Add(Me.tableTBKONFIGURATION)
        Me.tableTBWH_STATUS1 = New TBWH_STATUS1DataTable()
        MyBase.Tables.Add(Me.tableTBWH_STATUS1)
        Me.tableTBWH_STATUS2 = New TBWH_STATUS2DataTable()
        MyBase.Tables.Add(Me.tableTBWH_STATUS2)
        Me.tableTBWH_STATUS3 = New TBWH_STATUS3DataTable()
        MyBase.Tables.Add(Me.tableTBWH_STATUS3)
        Me.tableTBWH_STATUSFILTER = New TBWH_STATUSFILTERDataTable()
        MyBase.Tables.Add(Me.tableTBWH_STATUSFILTER)
        Me.tableTBSTATUS = New TBSTATUSDataTable()
        MyBase.Tables.Add(Me.tableTBSTATUS)
        Me.tableTBSUPPLY_VERFOLGUNG = New TBSUPPLY_VERFOLGUNGDataTable()
        MyBase.Tables.Add(Me.tableTBSUPPLY_VERFOLGUNG)
        Me.tableTBGERAET = New TBGERAETDataTable()
        MyBase.Tables.Add(Me.tableTBGERAET)
        Me.tableTBGERAETE_VERFOLGUNG = New TBGERAETE_VERFOLGUNGDataTable()
        MyBase.Tables.Add(Me.tableTBGERAETE_VERFOLGUNG)
        Me.tableVWSUPPLIES = New VWSUPPLIESDataTable()
        MyBase.Tables.Add(Me.tableVWSUPPLIES)
        Me.tableTBWH_MARKT = New TBWH_MARKTDataTable()
        MyBase.Tables.Add(Me.tableTBWH_MARKT)
        Me.tableVWSUPPLIES_GERAET = New VWSUPPLIES_GERAETDataTable()
        MyBase.Tables.Add(Me.tableVWSUPPLIES_GERAET)
        Me.tableVWGERAET_ORDER = New VWGERAET_ORDERDataTable()
        MyBase.Tables.Add(Me.tableVWGERAET_ORDER)
        Me.tableVWSUPPLIES_TO_ORDER = New VWSUPPLIES_TO_ORDERDataTable()
        MyBase.Tables.Add(Me.tableVWSUPPLIES_TO_ORDER)
        Me.relationTBWH_STATUSFILTER_VWSUPPLIES = New Global.System.Data.DataRelation("TBWH_STATUSFILTER_VWSUPPLIES", New Global.System.Data.DataColumn() {Me.tableTBWH_STATUSFILTER.GUIDColumn}, New Global.System.Data.DataColumn() {Me.tableVWSUPPLIES.STATUS_IDColumn}, false)
        Me.Relations.Add(Me.relationTBWH_STATUSFILTER_VWSUPPLIES)
        Me.relationVWGERAET_ORDER_VWSUPPLIES_TO_ORDER = New Global.System.Data.DataRelation("VWGERAET_ORDER_VWSUPPLIES_TO_ORDER", New Global.System.Data.DataColumn() {Me.tableVWGERAET_ORDER.GERAET_IDColumn}, New Global.System.Data.DataColumn() {Me.tableVWSUPPLIES_TO_ORDER.GERAET_IDColumn}, false)
        Me.Relations.Add(Me.relationVWGERAET_ORDER_VWSUPPLIES_TO_ORDER)
    End Sub
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class TBKONFIGURATIONDataTable
        Inherits Global.System.Data.DataTable
        
        Private columnGUID As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TBKONFIGURATION"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnGUID = New Global.System.Data.DataColumn("GUID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGUID)
            MyBase.Columns.Add(New Global.System.Data.DataColumn("STATUS_OK", GetType(Integer), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("STATUS_BEST", GetType(Integer), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("STATUS_SD", GetType(Integer), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("DEF_SW", GetType(Integer), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("BEMERKUNG", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("GEAENDERTWER", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("GEAENDERTWANN", GetType(Date), Nothing, Global.System.Data.MappingType.Element))
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnGUID}, true))
            Me.columnGUID.AllowDBNull = false
            Me.columnGUID.Unique = true
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class TBWH_STATUS1DataTable
        Inherits Global.System.Data.DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TBWH_STATUS1"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            MyBase.Columns.Add(New Global.System.Data.DataColumn("GUID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("BEZEICHNUNG", GetType(String), Nothing, Global.System.Data.MappingType.Element))
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class TBWH_STATUS2DataTable
        Inherits Global.System.Data.DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TBWH_STATUS2"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            MyBase.Columns.Add(New Global.System.Data.DataColumn("GUID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("BEZEICHNUNG", GetType(String), Nothing, Global.System.Data.MappingType.Element))
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class TBWH_STATUS3DataTable
        Inherits Global.System.Data.DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TBWH_STATUS3"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            MyBase.Columns.Add(New Global.System.Data.DataColumn("GUID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("BEZEICHNUNG", GetType(String), Nothing, Global.System.Data.MappingType.Element))
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class TBWH_STATUSFILTERDataTable
        Inherits Global.System.Data.DataTable
        
        Private columnGUID As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TBWH_STATUSFILTER"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGUID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnGUID = New Global.System.Data.DataColumn("GUID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGUID)
            MyBase.Columns.Add(New Global.System.Data.DataColumn("BEZEICHNUNG", GetType(String), Nothing, Global.System.Data.MappingType.Element))
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class TBSTATUSDataTable
        Inherits Global.System.Data.DataTable
        
        Private columnGUID As Global.System.Data.DataColumn
        
        Private columnERFASSTWER As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TBSTATUS"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ERFASSTWERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnERFASSTWER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnGUID = New Global.System.Data.DataColumn("GUID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGUID)
            MyBase.Columns.Add(New Global.System.Data.DataColumn("BEZEICHNUNG", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("BESCHREIBUNG", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            Me.columnERFASSTWER = New Global.System.Data.DataColumn("ERFASSTWER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnERFASSTWER)
            MyBase.Columns.Add(New Global.System.Data.DataColumn("ERFASSTWANN", GetType(Date), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("GEAENDERTWER", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("GEAENDERTWANN", GetType(Date), Nothing, Global.System.Data.MappingType.Element))
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnGUID}, true))
            Me.columnGUID.AutoIncrement = true
            Me.columnGUID.AutoIncrementSeed = -1
            Me.columnGUID.AutoIncrementStep = -1
            Me.columnGUID.AllowDBNull = false
            Me.columnGUID.ReadOnly = true
            Me.columnGUID.Unique = true
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class TBSUPPLY_VERFOLGUNGDataTable
        Inherits Global.System.Data.DataTable
        
        Private columnGUID As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TBSUPPLY_VERFOLGUNG"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnGUID = New Global.System.Data.DataColumn("GUID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGUID)
            MyBase.Columns.Add(New Global.System.Data.DataColumn("BEZEICHNUNG", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("SERIENNR", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("GERAET_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("LEVEL", GetType(Integer), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("PARTNUMBER", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("ERFASSTWER", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("ERFASSTWANN", GetType(Date), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("GEAENDERTWER", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("GEAENDERTWANN", GetType(Date), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("MARKER", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("MELDEDATUM", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnGUID}, true))
            Me.columnGUID.AutoIncrement = true
            Me.columnGUID.AutoIncrementSeed = -1
            Me.columnGUID.AutoIncrementStep = -1
            Me.columnGUID.AllowDBNull = false
            Me.columnGUID.ReadOnly = true
            Me.columnGUID.Unique = true
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class TBGERAETDataTable
        Inherits Global.System.Data.DataTable
        
        Private columnGUID As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TBGERAET"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnGUID = New Global.System.Data.DataColumn("GUID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGUID)
            MyBase.Columns.Add(New Global.System.Data.DataColumn("BEZEICHNUNG", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("IP_ADRESSE", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("SERIENNR", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("MARKT", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("PAGE_COUNT", GetType(Integer), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("PPM", GetType(Integer), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("BESTELLUNG", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("BEMERKUNG", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("ERFASSTWANN", GetType(Date), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("GEAENDERTWER", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("GEAENDERTWANN", GetType(Date), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("MODEL_NR", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnGUID}, true))
            Me.columnGUID.AutoIncrement = true
            Me.columnGUID.AutoIncrementSeed = -1
            Me.columnGUID.AutoIncrementStep = -1
            Me.columnGUID.AllowDBNull = false
            Me.columnGUID.ReadOnly = true
            Me.columnGUID.Unique = true
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class TBGERAETE_VERFOLGUNGDataTable
        Inherits Global.System.Data.DataTable
        
        Private columnGUID As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TBGERAETE_VERFOLGUNG"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnGUID = New Global.System.Data.DataColumn("GUID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGUID)
            MyBase.Columns.Add(New Global.System.Data.DataColumn("GERAETE_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("BEZEICHNUNG", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("IP_ADRESSE", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("SERIENNR", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("PAGE_COUNT", GetType(Integer), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("MARKT", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("DATEINAME", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("MELDEDATUM", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("MODEL_NR", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("ERFASSTWANN", GetType(Date), Nothing, Global.System.Data.MappingType.Element))
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnGUID}, true))
            Me.columnGUID.AutoIncrement = true
            Me.columnGUID.AutoIncrementSeed = -1
            Me.columnGUID.AutoIncrementStep = -1
            Me.columnGUID.AllowDBNull = false
            Me.columnGUID.ReadOnly = true
            Me.columnGUID.Unique = true
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class VWSUPPLIESDataTable
        Inherits Global.System.Data.DataTable
        
        Private columnSTATUS_ID As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "VWSUPPLIES"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property STATUS_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSTATUS_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            MyBase.Columns.Add(New Global.System.Data.DataColumn("SUPPLY_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("MARKT", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("DEVICE", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("SUPPLY_BEZ", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("LEVEL", GetType(Integer), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("SCHWELLENWERT", GetType(Integer), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("PARTNUMBER", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("SERIENNR", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            Me.columnSTATUS_ID = New Global.System.Data.DataColumn("STATUS_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTATUS_ID)
            MyBase.Columns.Add(New Global.System.Data.DataColumn("STATUS", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("ERFASSTWANN", GetType(Date), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("GEAENDERTWER", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("GEAENDERTWANN", GetType(Date), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("GERAET_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element))
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class TBWH_MARKTDataTable
        Inherits Global.System.Data.DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TBWH_MARKT"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            MyBase.Columns.Add(New Global.System.Data.DataColumn("MARKT", GetType(String), Nothing, Global.System.Data.MappingType.Element))
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class VWSUPPLIES_GERAETDataTable
        Inherits Global.System.Data.DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "VWSUPPLIES_GERAET"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            MyBase.Columns.Add(New Global.System.Data.DataColumn("SUPPLY_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("MARKT", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("DEVICE", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("SUPPLY_BEZ", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("LEVEL", GetType(Integer), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("SCHWELLENWERT", GetType(Integer), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("PARTNUMBER", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("SERIENNR", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("STATUS_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("STATUS", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("ERFASSTWANN", GetType(Date), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("GEAENDERTWER", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("GEAENDERTWANN", GetType(Date), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("GERAET_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element))
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class VWGERAET_ORDERDataTable
        Inherits Global.System.Data.DataTable
        
        Private columnGERAET_ID As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "VWGERAET_ORDER"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GERAET_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGERAET_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnGERAET_ID = New Global.System.Data.DataColumn("GERAET_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGERAET_ID)
            MyBase.Columns.Add(New Global.System.Data.DataColumn("DEVICE", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("SERIENNR", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("MARKT", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("IP_ADRESSE", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("PAGE_COUNT", GetType(Integer), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("PPM", GetType(Integer), Nothing, Global.System.Data.MappingType.Element))
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class VWSUPPLIES_TO_ORDERDataTable
        Inherits Global.System.Data.DataTable
        
        Private columnGERAET_ID As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "VWSUPPLIES_TO_ORDER"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GERAET_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGERAET_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnGERAET_ID = New Global.System.Data.DataColumn("GERAET_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGERAET_ID)
            MyBase.Columns.Add(New Global.System.Data.DataColumn("SUPPLY_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("SUPPLY_BEZ", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("PARTNUMBER", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("SERIENNR", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("LEVEL", GetType(Integer), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("SCHWELLENWERT", GetType(Integer), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("STATUS", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("ERFASSTWANN", GetType(Date), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("GEAENDERTWER", GetType(String), Nothing, Global.System.Data.MappingType.Element))
        End Sub
    End Class
    
End Class
