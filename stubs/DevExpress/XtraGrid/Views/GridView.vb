' Stands in for DevExpress.XtraGrid.Views.Grid.GridView of DevExpress WinForms: a plain working stand-in.
' The rows are the items of the grid control's DataSource in the order the grid shows them (a click on a
' column header sorts that list), so a row handle is an index into that list. The focused row is the
' position of the data source's CurrencyManager, which the DataGridView and a BindingNavigator on the same
' BindingSource share. Column filters, grouping and preview rows are not offered.
Imports System.ComponentModel
Imports System.IO
Imports System.Windows.Forms
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports NPOI.HSSF.UserModel
Imports NPOI.SS.UserModel
Imports NPOI.XSSF.UserModel

Namespace DevExpress.XtraGrid.Views.Grid

    ''' <summary>
    ''' Only two modes exist in this stub; DevExpress also has CheckBoxRowSelect, which selects rows
    ''' through a check box column.
    ''' </summary>
    Public Enum GridMultiSelectMode
        RowSelect
        CellSelect
    End Enum

    Public Class GridOptionsBehavior
        Public Property AllowAddRows As DefaultBoolean = DefaultBoolean.Default
        Public Property AllowDeleteRows As DefaultBoolean = DefaultBoolean.Default
        ''' <summary>
        ''' Only stored: RefreshGrid never reads it, so copying follows the DataGridView's own
        ''' clipboard behaviour, whereas DevExpress adds the column headers to copied rows when this
        ''' is True.
        ''' </summary>
        Public Property CopyToClipboardWithColumnHeaders As Boolean = True
        Public Property Editable As Boolean = True
        Public Property [ReadOnly] As Boolean
    End Class

    Public Class GridOptionsSelection
        Public Property MultiSelect As Boolean
        Public Property MultiSelectMode As GridMultiSelectMode = GridMultiSelectMode.RowSelect
    End Class

    Public Class GridOptionsView
        Public Property ColumnAutoWidth As Boolean = True
        Public Property EnableAppearanceEvenRow As Boolean
        ''' <summary>
        ''' ShowAutoFilterRow, ShowGroupPanel and ShowPreview are only stored and change nothing on
        ''' screen, whereas DevExpress draws a filter row, a group panel above the headers and
        ''' preview text under each row when they are True.
        ''' </summary>
        Public Property ShowAutoFilterRow As Boolean
        Public Property ShowGroupPanel As Boolean = True
        Public Property ShowPreview As Boolean
    End Class

    Public Class GridViewAppearances
        Public ReadOnly Property EvenRow As New AppearanceObject
        ''' <summary>
        ''' OddRow is kept but never applied by this stub; DevExpress paints odd rows with it when
        ''' the view's EnableAppearanceOddRow option is set.
        ''' </summary>
        Public ReadOnly Property OddRow As New AppearanceObject
        Public ReadOnly Property FocusedRow As New AppearanceObject
    End Class

    Public Class GridView
        Inherits BaseView

        Private Const Invalid As Integer = Integer.MinValue
        Private ReadOnly _ownContext As New BindingContext
        Private _bound As Boolean
        Private _source As Object
        Private _cm As CurrencyManager
        Private _list As IBindingList
        Private _focusRow As Integer = Invalid
        Private _editedRow As Integer = Invalid
        Private _leftRow As Object
        Private _focusColumn As GridColumn
        Private _building As Boolean

        Public Event FocusedRowChanged(sender As Object, e As FocusedRowChangedEventArgs)
        Public Event FocusedColumnChanged(sender As Object, e As FocusedColumnChangedEventArgs)
        Public Event CellValueChanged(sender As Object, e As CellValueChangedEventArgs)
        Public Event RowUpdated(sender As Object, e As RowObjectEventArgs)

        Public Sub New()
            Columns = New GridColumnCollection(Me)
        End Sub

        Public ReadOnly Property Columns As GridColumnCollection
        Public ReadOnly Property Appearance As New GridViewAppearances
        Public ReadOnly Property OptionsBehavior As New GridOptionsBehavior
        Public ReadOnly Property OptionsSelection As New GridOptionsSelection
        Public ReadOnly Property OptionsView As New GridOptionsView

#Region "Rows and cells"

        Public ReadOnly Property RowCount As Integer
            Get
                Return If(_cm Is Nothing, 0, _cm.Count)
            End Get
        End Property

        ''' <summary>Moving the focus ends the edit of the row left (RowUpdated) and raises FocusedRowChanged.</summary>
        Public Property FocusedRowHandle As Integer
            Get
                Return _focusRow
            End Get
            Set(value As Integer)
                If _cm Is Nothing OrElse value < 0 OrElse value >= _cm.Count Then Return
                _cm.Position = value
                PostRow()
                SyncFocus()
            End Set
        End Property

        Public ReadOnly Property FocusedValue As Object
            Get
                Return GetFocusedRowCellValue(If(_focusColumn, VisibleColumns().FirstOrDefault()))
            End Get
        End Property

        Public Function GetRowCellValue(rowHandle As Integer, column As GridColumn) As Object
            If column Is Nothing Then Return Nothing
            Return GetRowCellValue(rowHandle, column.FieldName)
        End Function

        Public Function GetRowCellValue(rowHandle As Integer, fieldName As String) As Object
            Dim row = RowObject(rowHandle)
            If row Is Nothing Then Return Nothing
            Return _cm.GetItemProperties().Find(fieldName, False)?.GetValue(row)
        End Function

        Public Function GetFocusedRowCellValue(column As GridColumn) As Object
            Return GetRowCellValue(_focusRow, column)
        End Function

        Public Function GetFocusedRowCellValue(fieldName As String) As Object
            Return GetRowCellValue(_focusRow, fieldName)
        End Function

        Public Function GetDataRow(rowHandle As Integer) As DataRow
            Return TryCast(RowObject(rowHandle), DataRowView)?.Row
        End Function

        ''' <summary>Without MultiSelect the focused row, else the rows that hold selected cells.</summary>
        Public Function GetSelectedRows() As Integer()
            If Not OptionsSelection.MultiSelect OrElse GridControl Is Nothing Then
                Return If(_focusRow >= 0, {_focusRow}, New Integer() {})
            End If
            Return GridControl.Grid.SelectedCells.Cast(Of DataGridViewCell)().Select(Function(c) c.RowIndex).
                Distinct().OrderBy(Function(i) i).ToArray()
        End Function

        Public Sub ClearSelection()
            GridControl?.Grid.ClearSelection()
        End Sub

        ''' <summary>This stand-in offers no column filters, so there is none to clear.</summary>
        Public Sub ClearColumnsFilter()
        End Sub

        Private Function RowObject(rowHandle As Integer) As Object
            If _cm Is Nothing OrElse rowHandle < 0 OrElse rowHandle >= _cm.Count Then Return Nothing
            Return _cm.List(rowHandle)
        End Function

        Private Sub SyncFocus()
            Dim position = If(_cm Is Nothing OrElse _cm.Count = 0 OrElse _cm.Position < 0, Invalid, _cm.Position)
            If position = _focusRow OrElse _leftRow IsNot Nothing Then Return
            If _editedRow = _focusRow AndAlso _focusRow <> Invalid Then
                ' The row left was edited: post it, then tell while it is still the focused row, once the
                ' DataGridView has moved its current cell (handlers may reload the grid).
                _editedRow = Invalid
                _leftRow = RowObject(_focusRow)
                TryCast(_leftRow, IEditableObject)?.EndEdit()
                ' When the user leaves an edited row, RowUpdated and then FocusedRowChanged come
                ' only after the current message is handled, and until then FocusedRowHandle still
                ' gives the row left. In DevExpress, both come while the focus moves. Setting
                ' FocusedRowHandle in code gets both at once, because its setter calls PostRow
                ' itself.
                GridControl.BeginInvoke(New Action(AddressOf PostRow))
                Return
            End If
            _editedRow = Invalid
            Dim previous = _focusRow
            _focusRow = position
            RaiseEvent FocusedRowChanged(Me, New FocusedRowChangedEventArgs(previous, position))
        End Sub

        Private Sub PostRow()
            Dim row = _leftRow
            If row Is Nothing Then Return
            _leftRow = Nothing
            RaiseEvent RowUpdated(Me, New RowObjectEventArgs(_focusRow, row))
            SyncFocus()
        End Sub

#End Region

#Region "Binding and the DataGridView"

        Friend Overrides Sub Bind()
            Dim g = GridControl
            If g Is Nothing OrElse g.Initializing OrElse Initializing Then Return
            Dim source = g.DataSource
            Dim cm As CurrencyManager = Nothing
            If source IsNot Nothing Then
                cm = If(TryCast(source, ICurrencyManagerProvider)?.CurrencyManager,
                        CType(If(g.BindingContext, _ownContext)(source), CurrencyManager))
            End If
            If _bound AndAlso cm Is _cm AndAlso source Is _source Then
                RefreshGrid()
                Return
            End If
            If _cm IsNot Nothing Then RemoveHandler _cm.PositionChanged, AddressOf OnPositionChanged
            If _list IsNot Nothing Then RemoveHandler _list.ListChanged, AddressOf OnListChanged
            _bound = True
            _source = source
            _cm = cm
            _list = TryCast(cm?.List, IBindingList)
            If cm IsNot Nothing AndAlso Columns.Count = 0 Then PopulateColumns()
            RefreshGrid()
            g.Grid.DataSource = source
            If _cm IsNot Nothing Then AddHandler _cm.PositionChanged, AddressOf OnPositionChanged
            If _list IsNot Nothing Then AddHandler _list.ListChanged, AddressOf OnListChanged
            _editedRow = Invalid
            SyncFocus()
        End Sub

        ''' <summary>Without designer columns there is one column per data field, as the view would add.</summary>
        Private Sub PopulateColumns()
            Dim was = Initializing
            Initializing = True
            For Each prop As PropertyDescriptor In _cm.GetItemProperties()
                If GetType(IList).IsAssignableFrom(prop.PropertyType) Then Continue For
                Columns.Add(New GridColumn With {.Name = "col" & prop.Name, .FieldName = prop.Name, .VisibleIndex = Columns.Count})
            Next
            Initializing = was
        End Sub

        Private Sub OnPositionChanged(sender As Object, e As EventArgs)
            SyncFocus()
        End Sub

        Private Sub OnListChanged(sender As Object, e As ListChangedEventArgs)
            If e.ListChangedType = ListChangedType.Reset Then _editedRow = Invalid
            SyncFocus()
        End Sub

        Private Function VisibleColumns() As List(Of GridColumn)
            Return Columns.Where(Function(c) c.IsVisible).OrderBy(Function(c) c.Position).ToList()
        End Function

        ''' <summary>Moves a column to a place among the visible ones (-1 hides it); while the view loads, only stores it.</summary>
        Friend Sub PlaceColumn(column As GridColumn, index As Integer)
            column.IsVisible = index >= 0
            If Initializing OrElse GridControl Is Nothing OrElse GridControl.Initializing Then
                column.Position = If(column.IsVisible, index, -1)
                Return
            End If
            Dim order = VisibleColumns().Where(Function(c) c IsNot column).ToList()
            column.Position = -1
            If index >= 0 Then order.Insert(Math.Min(index, order.Count), column)
            For i = 0 To order.Count - 1
                order(i).Position = i
            Next
            RefreshGrid()
        End Sub

        ''' <summary>Builds the DataGridView's columns from the visible columns and applies the options.</summary>
        Friend Sub RefreshGrid()
            Dim g = GridControl
            If g Is Nothing OrElse g.Initializing OrElse Initializing OrElse _building Then Return
            Dim d = g.Grid
            Dim props = If(_cm?.GetItemProperties(), New PropertyDescriptorCollection(Nothing))
            _building = True
            Try
                d.Columns.Clear()
                Dim visible = VisibleColumns()
                For Each c In Columns.Where(Function(x) Not x.IsVisible)
                    c.Position = -1
                Next
                For i = 0 To visible.Count - 1
                    Dim c = visible(i)
                    c.Position = i
                    Dim type = props.Find(c.FieldName, False)?.PropertyType
                    Dim isBoolean = type Is GetType(Boolean) OrElse type Is GetType(Boolean?)
                    ' Only Boolean fields get a check box; every other type gets a plain text
                    ' cell, whereas DevExpress picks an editor by type, such as a date editor for
                    ' DateTime fields.
                    Dim dc As DataGridViewColumn = If(isBoolean, New DataGridViewCheckBoxColumn(), New DataGridViewTextBoxColumn())
                    dc.DataPropertyName = c.FieldName
                    dc.HeaderText = c.HeaderText
                    dc.Width = c.ColumnWidth
                    dc.Tag = c
                    d.Columns.Add(dc)
                Next
                d.ReadOnly = Not OptionsBehavior.Editable OrElse OptionsBehavior.ReadOnly
                d.MultiSelect = OptionsSelection.MultiSelect
                d.SelectionMode = If(OptionsSelection.MultiSelectMode = GridMultiSelectMode.CellSelect,
                                     DataGridViewSelectionMode.CellSelect, DataGridViewSelectionMode.FullRowSelect)
                d.AutoSizeColumnsMode = If(OptionsView.ColumnAutoWidth, DataGridViewAutoSizeColumnsMode.Fill, DataGridViewAutoSizeColumnsMode.None)
                If OptionsView.EnableAppearanceEvenRow AndAlso Appearance.EvenRow.Options.UseBackColor Then
                    d.AlternatingRowsDefaultCellStyle.BackColor = Appearance.EvenRow.BackColor
                End If
                If Appearance.FocusedRow.Options.UseBackColor Then d.DefaultCellStyle.SelectionBackColor = Appearance.FocusedRow.BackColor
            Finally
                _building = False
            End Try
        End Sub

        Protected Overrides Sub OnGridControlChanged(oldGrid As GridControl)
            If oldGrid IsNot Nothing Then
                RemoveHandler oldGrid.Grid.CellValueChanged, AddressOf Grid_CellValueChanged
                RemoveHandler oldGrid.Grid.CurrentCellDirtyStateChanged, AddressOf Grid_CurrentCellDirtyStateChanged
                RemoveHandler oldGrid.Grid.CurrentCellChanged, AddressOf Grid_CurrentCellChanged
                RemoveHandler oldGrid.Grid.ColumnWidthChanged, AddressOf Grid_ColumnChanged
                RemoveHandler oldGrid.Grid.ColumnDisplayIndexChanged, AddressOf Grid_ColumnChanged
            End If
            If GridControl IsNot Nothing Then
                AddHandler GridControl.Grid.CellValueChanged, AddressOf Grid_CellValueChanged
                AddHandler GridControl.Grid.CurrentCellDirtyStateChanged, AddressOf Grid_CurrentCellDirtyStateChanged
                AddHandler GridControl.Grid.CurrentCellChanged, AddressOf Grid_CurrentCellChanged
                AddHandler GridControl.Grid.ColumnWidthChanged, AddressOf Grid_ColumnChanged
                AddHandler GridControl.Grid.ColumnDisplayIndexChanged, AddressOf Grid_ColumnChanged
            End If
        End Sub

        ''' <summary>A committed cell edit: the value is in the bound row; the row counts as edited.</summary>
        Private Sub Grid_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs)
            If _building OrElse e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Return
            Dim column = TryCast(GridControl.Grid.Columns(e.ColumnIndex).Tag, GridColumn)
            _editedRow = e.RowIndex
            RaiseEvent CellValueChanged(Me, New CellValueChangedEventArgs(e.RowIndex, column, GetRowCellValue(e.RowIndex, column)))
        End Sub

        ''' <summary>A check box commits as soon as it is clicked.</summary>
        Private Sub Grid_CurrentCellDirtyStateChanged(sender As Object, e As EventArgs)
            Dim d = GridControl.Grid
            If d.IsCurrentCellDirty AndAlso TypeOf d.CurrentCell Is DataGridViewCheckBoxCell Then
                d.CommitEdit(DataGridViewDataErrorContexts.Commit)
            End If
        End Sub

        Private Sub Grid_CurrentCellChanged(sender As Object, e As EventArgs)
            Dim cell = GridControl.Grid.CurrentCell
            If _building OrElse cell Is Nothing Then Return
            Dim column = TryCast(cell.OwningColumn.Tag, GridColumn)
            If column Is Nothing OrElse column Is _focusColumn Then Return
            Dim previous = _focusColumn
            _focusColumn = column
            RaiseEvent FocusedColumnChanged(Me, New FocusedColumnChangedEventArgs(previous, column))
        End Sub

        ''' <summary>Width and order that the user gives the columns go back to the columns.</summary>
        Private Sub Grid_ColumnChanged(sender As Object, e As DataGridViewColumnEventArgs)
            If _building Then Return
            For Each dc As DataGridViewColumn In GridControl.Grid.Columns
                Dim c = TryCast(dc.Tag, GridColumn)
                If c Is Nothing Then Continue For
                c.Position = dc.DisplayIndex
                c.ColumnWidth = dc.Width
            Next
        End Sub

#End Region

#Region "Layout and export"

        ''' <summary>Writes each column's name, field, place among the visible columns (-1: hidden) and width.</summary>
        Public Overrides Sub SaveLayoutToXml(xmlFile As String)
            ' This stub's own XML holds only these four values per column; DevExpress writes
            ' layouts in its own serializer format and keeps more view settings, such as sorting
            ' and filters.
            Dim root As New XElement("GridLayout",
                From c In Columns Select New XElement("Column",
                    New XAttribute("Name", c.Name), New XAttribute("FieldName", c.FieldName),
                    New XAttribute("VisibleIndex", c.VisibleIndex), New XAttribute("Width", c.ColumnWidth)))
            Using s = File.Create(xmlFile)
                root.Save(s)
            End Using
        End Sub

        ''' <summary>Gives the columns named in the file (by Name, else FieldName) their saved place and width.</summary>
        Public Overrides Sub RestoreLayoutFromXml(xmlFile As String)
            Dim root As XElement
            Using s = File.OpenRead(xmlFile)
                root = XElement.Load(s)
            End Using
            Dim was = Initializing
            Initializing = True
            For Each entry In root.Elements("Column")
                Dim name = entry.@Name
                Dim c = If(Columns.FirstOrDefault(Function(x) name <> "" AndAlso x.Name = name), Columns(entry.@FieldName))
                If c Is Nothing Then Continue For
                c.ColumnWidth = CInt(entry.@Width)
                c.VisibleIndex = CInt(entry.@VisibleIndex)
            Next
            Initializing = was
            RefreshGrid()
        End Sub

        Public Overrides Sub ExportToXls(filePath As String)
            Export(New HSSFWorkbook(), filePath)
        End Sub

        Public Overrides Sub ExportToXlsx(filePath As String)
            Export(New XSSFWorkbook(), filePath)
        End Sub

        ''' <summary>One sheet: a header row of the visible columns' captions, then the rows in row-handle order.</summary>
        Private Sub Export(book As IWorkbook, filePath As String)
            ' DevExpress's export keeps the view's appearance and the columns' display formats;
            ' here cells get raw values without styling, every DateTime uses one fixed date
            ' format, and the sheet has a fixed name.
            Dim sheet = book.CreateSheet("Tabelle1")
            Dim dateStyle = book.CreateCellStyle()
            dateStyle.DataFormat = book.CreateDataFormat().GetFormat("dd.mm.yyyy hh:mm:ss")
            Dim cols = VisibleColumns()
            Dim header = sheet.CreateRow(0)
            For i = 0 To cols.Count - 1
                header.CreateCell(i).SetCellValue(cols(i).HeaderText)
            Next
            For r = 0 To RowCount - 1
                Dim row = sheet.CreateRow(r + 1)
                For i = 0 To cols.Count - 1
                    Dim value = GetRowCellValue(r, cols(i))
                    Dim cell = row.CreateCell(i)
                    Select Case Type.GetTypeCode(value?.GetType())
                        Case TypeCode.Empty, TypeCode.DBNull
                        Case TypeCode.Boolean
                            cell.SetCellValue(CBool(value))
                        Case TypeCode.DateTime
                            cell.SetCellValue(CDate(value))
                            cell.CellStyle = dateStyle
                        Case TypeCode.SByte To TypeCode.Decimal
                            cell.SetCellValue(CDbl(value))
                        Case Else
                            cell.SetCellValue(value.ToString())
                    End Select
                Next
            Next
            Using s = File.Create(filePath)
                book.Write(s)
            End Using
        End Sub

#End Region

    End Class

End Namespace
