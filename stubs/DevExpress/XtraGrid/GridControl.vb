' Stands in for DevExpress.XtraGrid.GridControl of DevExpress WinForms: a plain working stand-in that
' hosts a WinForms DataGridView; its MainView (a GridView) binds it to DataSource and builds its columns.
Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports System.Windows.Forms
Imports DevExpress.XtraGrid.Views.Base

Namespace DevExpress.XtraGrid

    Public Class GridControl
        Inherits Control
        Implements ISupportInitialize

        ''' <summary>The row handle of "no row" (FocusedRowHandle of an empty grid).</summary>
        Public Const InvalidRowHandle As Integer = Integer.MinValue

        Friend ReadOnly Grid As New DataGridView
        Private _dataSource As Object
        Private _mainView As BaseView
        Private _initializing As Boolean

        Public ReadOnly Property ViewCollection As New ViewRepositoryCollection

        Public Sub New()
            Grid.Dock = DockStyle.Fill
            Grid.AutoGenerateColumns = False
            Grid.AllowUserToAddRows = False
            Grid.AllowUserToDeleteRows = False
            Grid.AllowUserToOrderColumns = True
            Controls.Add(Grid)
        End Sub

        Public Property DataSource As Object
            Get
                Return _dataSource
            End Get
            Set(value As Object)
                _dataSource = value
                Rebind()
            End Set
        End Property

        Public Property MainView As BaseView
            Get
                Return _mainView
            End Get
            Set(value As BaseView)
                If value Is _mainView Then Return
                _mainView = value
                If value IsNot Nothing Then value.GridControl = Me
                Rebind()
            End Set
        End Property

        Friend ReadOnly Property Initializing As Boolean
            Get
                Return _initializing
            End Get
        End Property

        Private Sub Rebind()
            If Not _initializing AndAlso _mainView IsNot Nothing Then _mainView.Bind()
        End Sub

        Protected Overrides Sub OnBindingContextChanged(e As EventArgs)
            MyBase.OnBindingContextChanged(e)
            Rebind()
        End Sub

        Public Sub ExportToXlsx(filePath As String)
            MainView.ExportToXlsx(filePath)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            _initializing = True
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            _initializing = False
            Rebind()
        End Sub
    End Class

    Public Class ViewRepositoryCollection
        Inherits Collection(Of BaseView)

        Public Sub AddRange(views As BaseView())
            For Each v In views
                Add(v)
            Next
        End Sub
    End Class

End Namespace
