' Stands in for ComponentOne's True DBGrid for WinForms (C1.Win.C1TrueDBGrid.C1TrueDBGrid), which no
' registry here serves. Only the members 001_SupplySupervisor's FMMain uses: a WinForms DataGridView that
' shows the rows of its DataSource/DataMember, LoadLayout/SaveLayout of column order, width and
' visibility to an XML file, and the designer-set options as plain properties.
Imports System.ComponentModel
Imports System.Drawing
Imports System.IO
Imports System.Windows.Forms
Imports System.Xml

Namespace C1.Win.C1TrueDBGrid

    Public Enum DataViewEnum
        Normal
        GroupBy
    End Enum

    Public Class PreviewInfo
        Public Property Location As Point
        Public Property Size As Size
        Public Property ZoomFactor As Double
    End Class

    Public Class PrintInfo
        Public Property PageSettings As System.Drawing.Printing.PageSettings
    End Class

    Public Class C1TrueDBGrid
        Inherits DataGridView

        ' Layout read by LoadLayout before the grid had the columns it names; applied once they are bound.
        Private pendingLayout As XmlDocument

        Public Sub New()
            AllowUserToAddRows = False
            AllowUserToDeleteRows = False
            AllowUserToOrderColumns = True
        End Sub

        Public Property AlternatingRows As Boolean
        Public Property CaptionHeight As Integer
        Public Property DataView As DataViewEnum
        Public Property FilterBar As Boolean
        Public Property GroupByCaption As String
        Public Property PropBag As String
        Public ReadOnly Property Images As New List(Of Image)
        Public ReadOnly Property PreviewInfo As New PreviewInfo
        Public ReadOnly Property PrintInfo As New PrintInfo

        Public Property AllowUpdate As Boolean
            Get
                Return Not [ReadOnly]
            End Get
            Set(value As Boolean)
                [ReadOnly] = Not value
            End Set
        End Property

        ' Mono's DataGridView draws no text in a row lower than its font needs (font height + 6).
        Public Property RowHeight As Integer
            Get
                Return RowTemplate.Height
            End Get
            Set(value As Integer)
                RowTemplate.Height = Math.Max(value, Font.Height + 6)
            End Set
        End Property

        ' Writes one <Column> per data column (a field of the bound list): data field, display position,
        ' width, visibility. A grid without data columns yet (under Mono one on a tab never shown has
        ' columns of its binding source's own properties) leaves the file as it is.
        Public Sub SaveLayout(filename As String)
            Dim fields = ListBindingHelper.GetListItemProperties(ListBindingHelper.GetList(DataSource, DataMember)).Cast(Of PropertyDescriptor)().Select(Function(p) p.Name).ToList()
            Dim doc As New XmlDocument()
            Dim root As XmlElement = doc.AppendChild(doc.CreateElement("Layout"))
            For Each c As DataGridViewColumn In Columns.Cast(Of DataGridViewColumn)().Where(Function(col) fields.Contains(FieldOf(col)))
                Dim el As XmlElement = root.AppendChild(doc.CreateElement("Column"))
                el.SetAttribute("Field", FieldOf(c))
                el.SetAttribute("DisplayIndex", c.DisplayIndex.ToString())
                el.SetAttribute("Width", c.Width.ToString())
                el.SetAttribute("Visible", c.Visible.ToString())
            Next
            If Not root.HasChildNodes Then Return
            Using s As Stream = File.Create(filename)
                doc.Save(s)
            End Using
        End Sub

        ' A file that does not exist yet (first start) leaves the layout as it is.
        Public Sub LoadLayout(filename As String)
            If Not File.Exists(filename) Then Return
            Dim doc As New XmlDocument()
            Using s As Stream = File.OpenRead(filename)
                doc.Load(s)
            End Using
            pendingLayout = doc
            If Columns.Count > 0 Then ApplyLayout()
        End Sub

        Protected Overrides Sub OnDataBindingComplete(e As DataGridViewBindingCompleteEventArgs)
            MyBase.OnDataBindingComplete(e)
            If pendingLayout IsNot Nothing AndAlso Columns.Count > 0 Then ApplyLayout()
        End Sub

        ' Columns are moved behind all others in the saved order, so they end up in that order. The layout
        ' waits until the grid has the columns it names.
        Private Sub ApplyLayout()
            Dim entries = pendingLayout.DocumentElement.SelectNodes("Column").Cast(Of XmlElement)() _
                .OrderBy(Function(el) Integer.Parse(el.GetAttribute("DisplayIndex"))).ToList()
            If Not entries.Any(Function(el) Columns.Cast(Of DataGridViewColumn)().Any(Function(c) FieldOf(c) = el.GetAttribute("Field"))) Then Return
            pendingLayout = Nothing
            For Each el In entries
                For Each c As DataGridViewColumn In Columns
                    If FieldOf(c) = el.GetAttribute("Field") Then
                        c.Width = Integer.Parse(el.GetAttribute("Width"))
                        c.Visible = Boolean.Parse(el.GetAttribute("Visible"))
                        ' Mono numbers the positions anew after each change and reads a position past
                        ' the end as "last"; .NET refuses it and shifts the others itself.
                        Try
                            c.DisplayIndex = Columns.Count
                        Catch ex As ArgumentOutOfRangeException
                            c.DisplayIndex = Columns.Count - 1
                        End Try
                    End If
                Next
            Next
        End Sub

        Private Shared Function FieldOf(c As DataGridViewColumn) As String
            Return If(String.IsNullOrEmpty(c.DataPropertyName), c.Name, c.DataPropertyName)
        End Function

    End Class

End Namespace
