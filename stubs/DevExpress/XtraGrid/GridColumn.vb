' Stands in for DevExpress.XtraGrid.Columns (GridColumn and its collection) of DevExpress WinForms: a plain
' working stand-in. A column shows the data field FieldName; only visible columns are shown, in VisibleIndex order.
Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports DevExpress.XtraGrid.Views.Grid

Namespace DevExpress.XtraGrid.Columns

    ''' <summary>
    ''' An empty Caption shows the FieldName exactly as written, whereas DevExpress builds a caption
    ''' from the field name by putting spaces between its words (OrderDate gives Order Date).
    ''' </summary>
    Public Class GridColumn
        Inherits Component

        Friend View As GridView
        Friend IsVisible As Boolean
        Friend Position As Integer = -1
        Private _caption As String = ""
        Private _fieldName As String = ""
        Friend ColumnWidth As Integer = 75

        Public Property Name As String = ""

        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(value As String)
                _caption = value
                View?.RefreshGrid()
            End Set
        End Property

        Public Property FieldName As String
            Get
                Return _fieldName
            End Get
            Set(value As String)
                _fieldName = value
                View?.RefreshGrid()
            End Set
        End Property

        Public Property Width As Integer
            Get
                Return ColumnWidth
            End Get
            Set(value As Integer)
                ColumnWidth = value
                View?.RefreshGrid()
            End Set
        End Property

        ''' <summary>Showing a hidden column puts it last; hiding it closes the gap.</summary>
        Public Property Visible As Boolean
            Get
                Return IsVisible
            End Get
            Set(value As Boolean)
                If value = IsVisible Then Return
                VisibleIndex = If(value, Integer.MaxValue, -1)
            End Set
        End Property

        ''' <summary>Position among the visible columns; setting it moves the column there, -1 hides it.</summary>
        Public Property VisibleIndex As Integer
            Get
                Return If(IsVisible, Position, -1)
            End Get
            Set(value As Integer)
                If View Is Nothing Then
                    IsVisible = value >= 0
                    Position = If(IsVisible, value, -1)
                Else
                    View.PlaceColumn(Me, value)
                End If
            End Set
        End Property

        Friend ReadOnly Property HeaderText As String
            Get
                Return If(_caption <> "", _caption, _fieldName)
            End Get
        End Property
    End Class

    Public Class GridColumnCollection
        Inherits Collection(Of GridColumn)

        Private ReadOnly _view As GridView

        Friend Sub New(view As GridView)
            _view = view
        End Sub

        ''' <summary>The column whose FieldName is fieldName, or Nothing.</summary>
        Default Public Overloads ReadOnly Property Item(fieldName As String) As GridColumn
            Get
                For Each c In Me
                    If c.FieldName = fieldName Then Return c
                Next
                Return Nothing
            End Get
        End Property

        Public Sub AddRange(columns As GridColumn())
            For Each c In columns
                Add(c)
            Next
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As GridColumn)
            MyBase.InsertItem(index, item)
            item.View = _view
            _view.RefreshGrid()
        End Sub
    End Class

End Namespace
