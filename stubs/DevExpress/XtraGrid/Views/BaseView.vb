' Stands in for DevExpress.XtraGrid.Views.Base of DevExpress WinForms (a plain working stand-in): BaseView,
' the type of GridControl.MainView, and the event-args types of the grid view's events.
Imports System.ComponentModel
Imports DevExpress.XtraGrid.Columns

Namespace DevExpress.XtraGrid.Views.Base

    Public MustInherit Class BaseView
        Inherits Component
        Implements ISupportInitialize

        Private _grid As GridControl
        Protected Initializing As Boolean

        Public Property Name As String = ""
        ''' <summary>
        ''' ViewCaption is only stored in this stub and nothing draws it; DevExpress shows it in a
        ''' caption bar above the view when the view's ShowViewCaption option is on.
        ''' </summary>
        Public Property ViewCaption As String = ""

        Public Property GridControl As GridControl
            Get
                Return _grid
            End Get
            Set(value As GridControl)
                If value Is _grid Then Return
                Dim old = _grid
                _grid = value
                OnGridControlChanged(old)
                If value IsNot Nothing AndAlso value.MainView Is Nothing Then value.MainView = Me
            End Set
        End Property

        Protected MustOverride Sub OnGridControlChanged(oldGrid As GridControl)
        Friend MustOverride Sub Bind()
        Public MustOverride Sub SaveLayoutToXml(xmlFile As String)
        Public MustOverride Sub RestoreLayoutFromXml(xmlFile As String)
        Public MustOverride Sub ExportToXls(filePath As String)
        Public MustOverride Sub ExportToXlsx(filePath As String)

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            Initializing = True
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            Initializing = False
            Bind()
        End Sub
    End Class

    Public Class FocusedRowChangedEventArgs
        Inherits EventArgs

        Public Sub New(prevFocusedRowHandle As Integer, focusedRowHandle As Integer)
            Me.PrevFocusedRowHandle = prevFocusedRowHandle
            Me.FocusedRowHandle = focusedRowHandle
        End Sub

        Public ReadOnly Property PrevFocusedRowHandle As Integer
        Public ReadOnly Property FocusedRowHandle As Integer
    End Class

    Public Class FocusedColumnChangedEventArgs
        Inherits EventArgs

        Public Sub New(prevFocusedColumn As GridColumn, focusedColumn As GridColumn)
            Me.PrevFocusedColumn = prevFocusedColumn
            Me.FocusedColumn = focusedColumn
        End Sub

        Public ReadOnly Property PrevFocusedColumn As GridColumn
        Public ReadOnly Property FocusedColumn As GridColumn
    End Class

    Public Class CellValueChangedEventArgs
        Inherits EventArgs

        Public Sub New(rowHandle As Integer, column As GridColumn, value As Object)
            Me.RowHandle = rowHandle
            Me.Column = column
            Me.Value = value
        End Sub

        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property Column As GridColumn
        Public ReadOnly Property Value As Object
    End Class

    Public Class RowObjectEventArgs
        Inherits EventArgs

        Public Sub New(rowHandle As Integer, row As Object)
            Me.RowHandle = rowHandle
            Me.Row = row
        End Sub

        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property Row As Object
    End Class

End Namespace
