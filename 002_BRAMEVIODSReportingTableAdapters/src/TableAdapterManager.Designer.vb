Option Strict Off
Option Explicit On


'''<summary>
'''TableAdapterManager is used to coordinate TableAdapters in the dataset to enable Hierarchical Update scenarios
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerDesigner, Microsoft.VSD"& _ 
    "esigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapterManager")>  _
Partial Public Class TableAdapterManager
    Inherits Global.System.ComponentModel.Component
    
    Private _updateOrder As UpdateOrderOption
    
    Private _tBVERTRAG_NOTEXISTTableAdapter As TBVERTRAG_NOTEXISTTableAdapter
    
    Private _backupDataSetBeforeUpdate As Boolean
    
    Private _connection As Global.System.Data.IDbConnection
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Property UpdateOrder() As UpdateOrderOption
        Get
            Return Me._updateOrder
        End Get
        Set
            Me._updateOrder = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
        "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
        "", "System.Drawing.Design.UITypeEditor")>  _
    Public Property TBVERTRAG_NOTEXISTTableAdapter() As TBVERTRAG_NOTEXISTTableAdapter
        Get
            Return Me._tBVERTRAG_NOTEXISTTableAdapter
        End Get
        Set
            Me._tBVERTRAG_NOTEXISTTableAdapter = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Property BackupDataSetBeforeUpdate() As Boolean
        Get
            Return Me._backupDataSetBeforeUpdate
        End Get
        Set
            Me._backupDataSetBeforeUpdate = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public Property Connection() As Global.System.Data.IDbConnection
        Get
            Return Me._connection
        End Get
        Set
            Me._connection = value
        End Set
    End Property
    
    '''<summary>
    '''Update Order Option
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Enum UpdateOrderOption
        
        InsertUpdateDelete = 0
        
        UpdateInsertDelete = 1
    End Enum
End Class
