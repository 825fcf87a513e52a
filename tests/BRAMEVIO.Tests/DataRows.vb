''' <summary>Rows the tests write first into the stand-in database, and how they read rows back from tables and grids.</summary>
Friend Module DataRows

    Public Class Geraet
        Public U, Mandant, Kz, VertragsNr, Serial, Markt, Modell As String
        Public MandantId, VertragId, Id As Integer
    End Class

    ''' <summary>A client, a contract and a device of both that reported today.</summary>
    Public Function NeuesGeraet(Optional aktiv As Boolean = True) As Geraet
        Dim g As New Geraet With {.U = Uid()}
        g.Mandant = "Kunde " & g.U : g.Kz = "K" & g.U : g.VertragsNr = "V" & g.U
        g.Serial = "SN" & g.U : g.Markt = "Markt " & g.U : g.Modell = "Modell " & g.U
        g.MandantId = NewId("INSERT INTO TBMANDANTEN (NAME, KENNZEICHEN, SUPPLYWATCH, ERSTELLLTWER) VALUES (@p0, @p1, 1, 'test')", g.Mandant, g.Kz)
        g.VertragId = NewId("INSERT INTO TBVERTRAEGE (VERTRAGSNR, ERFASSTWER) VALUES (@p0, 'test')", g.VertragsNr)
        g.Id = NeuesGeraetZu(g, g.Serial, aktiv)
        Return g
    End Function

    ''' <summary>Another device of the same client, contract, market and model.</summary>
    Public Function NeuesGeraetZu(g As Geraet, serial As String, aktiv As Boolean) As Integer
        Return NewId("INSERT INTO TBGERAET (BEZEICHNUNG, IP_ADRESSE, SERIENNR, MARKT, MODEL_NR, PAGE_COUNT, PPM, PC_INITIAL, MELDEDATUM, " &
                     "AKTIV_REFLISTE, MANDANT_ID, VERTRAG_ID) VALUES (@p0, '10.1.1.1', @p1, @p2, 'M1', 1000, 30, 900, GETDATE(), @p3, @p4, @p5)",
                     g.Modell, serial, g.Markt, aktiv, g.MandantId, g.VertragId)
    End Function

    ''' <summary>A supply of the device in TBSUPPLIES with the given status.</summary>
    Public Function NeuerSupply(g As Geraet, bez As String, level As Integer, status As Integer) As Integer
        Return NewId("INSERT INTO TBSUPPLIES (GERAET_ID, BEZEICHNUNG, SERIENNR, PARTNUMBER, LEVEL, SCHWELLENWERT, STATUS_ID, MELDEDATUM, ERFASSTWER) " &
                     "VALUES (@p0, @p1, @p2, 'P1', @p3, 20, @p4, GETDATE(), 'test')", g.Id, bez, "C" & Uid(), level, status)
    End Function

    Public Function Werte(t As DataTable, column As String) As List(Of Object)
        Return t.Rows.Cast(Of DataRow).Select(Function(r) r(column)).ToList()
    End Function

    Public Function Zeilen(t As DataTable, column As String, value As Object) As List(Of DataRow)
        Return t.Rows.Cast(Of DataRow).Where(Function(r) Object.Equals(r(column), value)).ToList()
    End Function

    Public Function Werte(view As DevExpress.XtraGrid.Views.Grid.GridView, field As String) As List(Of Object)
        Return Enumerable.Range(0, view.RowCount).Select(Function(h) view.GetRowCellValue(h, field)).ToList()
    End Function

    ''' <summary>The values of a grid column as numbers, in ascending order.</summary>
    Public Function Ids(view As DevExpress.XtraGrid.Views.Grid.GridView, field As String) As List(Of Integer)
        Return Werte(view, field).Select(Function(v) CInt(v)).OrderBy(Function(i) i).ToList()
    End Function

    ''' <summary>The row handle of the one row whose field holds the value.</summary>
    Public Function Handle(view As DevExpress.XtraGrid.Views.Grid.GridView, field As String, value As Object) As Integer
        Return Enumerable.Range(0, view.RowCount).Single(Function(h) value.Equals(view.GetRowCellValue(h, field)))
    End Function

    ''' <summary>A cell of a grid row as the user edits it (a DevExpress grid of the stand-in hosts a DataGridView).</summary>
    Public Function Zelle(grid As DevExpress.XtraGrid.GridControl, rowHandle As Integer, field As String) As DataGridViewCell
        Dim cells = grid.Controls.OfType(Of DataGridView)().Single()
        Return cells.Rows(rowHandle).Cells.Cast(Of DataGridViewCell)().Single(Function(c) c.OwningColumn.DataPropertyName = field)
    End Function

    ''' <summary>A mouse click on a cell (down and up), then the messages it leaves are handled.</summary>
    Public Sub Klicken(cell As DataGridViewCell)
        Dim r = cell.DataGridView.GetCellDisplayRectangle(cell.ColumnIndex, cell.RowIndex, False)
        Dim e As New MouseEventArgs(MouseButtons.Left, 1, r.X + 2, r.Y + 2, 0)
        MainWindow.Raise(cell.DataGridView, "MouseDown", e)
        MainWindow.Raise(cell.DataGridView, "MouseUp", e)
        Application.DoEvents()
    End Sub
End Module
