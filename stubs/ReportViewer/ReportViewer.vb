' Stands in for the Microsoft Report Viewer control for WinForms (Microsoft.Reporting.WinForms), which no
' registry here serves. Only the members 001's and 003's FMMain use. It renders no report definition:
' RefreshReport shows the current rows of each report data source (DataTable, DataView or BindingSource)
' in a plain grid, one box per data source, titled with its name.
Imports System.Collections.ObjectModel
Imports System.Windows.Forms

Namespace Microsoft.Reporting.WinForms

    Public Class ReportDataSource
        Public Sub New()
        End Sub

        Public Sub New(name As String, value As Object)
            Me.Name = name
            Me.Value = value
        End Sub

        Public Property Name As String
        Public Property Value As Object
    End Class

    Public Class LocalReport
        Public ReadOnly Property DataSources As New Collection(Of ReportDataSource)
        Public Property ReportEmbeddedResource As String
        Public Property ReportPath As String
    End Class

    Public Class ReportViewer
        Inherits Control

        Public ReadOnly Property LocalReport As New LocalReport

        Public Sub RefreshReport()
            For Each old As Control In Controls.Cast(Of Control)().ToList()
                old.Dispose()
            Next
            Dim table As New TableLayoutPanel With {.Dock = DockStyle.Fill, .ColumnCount = 1}
            For Each source In LocalReport.DataSources
                table.RowStyles.Add(New RowStyle(SizeType.Percent, 100))
                Dim box As New GroupBox With {.Text = source.Name, .Dock = DockStyle.Fill}
                box.Controls.Add(New DataGridView With {.Dock = DockStyle.Fill, .ReadOnly = True,
                    .AllowUserToAddRows = False, .DataSource = RowsOf(source.Value)})
                table.Controls.Add(box)
            Next
            Controls.Add(table)
        End Sub

        ' A copy of the rows as they are now: a report shows the data of the moment it was refreshed.
        Private Shared Function RowsOf(value As Object) As DataTable
            If TypeOf value Is BindingSource Then value = DirectCast(value, BindingSource).List
            If TypeOf value Is DataTable Then value = DirectCast(value, DataTable).DefaultView
            Dim view = TryCast(value, DataView)
            Return If(view Is Nothing, Nothing, view.ToTable())
        End Function
    End Class

End Namespace
