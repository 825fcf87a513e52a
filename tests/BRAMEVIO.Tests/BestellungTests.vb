''' <summary>frmBestellung, the manual-orders window (FMMain.Load_Bestellungen_Manuell).</summary>
<Collection("UI")>
Public Class BestellungTests

    ''' <summary>
    ''' Open selects this market and Bestellungen filters by it. As a result, the order counts only
    ''' see rows written under this test instance's market name.
    ''' </summary>
    Private ReadOnly markt As String = "Markt-" & Uid()
    Private ReadOnly geraetId, supplyId As Integer

    ''' <summary>
    ''' xUnit runs this constructor before each test. Each test therefore starts with its own device
    ''' and one toner supply (part TN-1, level 40, status 1) in that market.
    ''' </summary>
    Public Sub New()
        geraetId = NewId("INSERT INTO TBGERAET (BEZEICHNUNG, SERIENNR, MARKT) VALUES ('Drucker X', @p0, @p1)", "SN-" & Uid(), markt)
        supplyId = NewId("INSERT INTO TBSUPPLIES (GERAET_ID, BEZEICHNUNG, PARTNUMBER, LEVEL, STATUS_ID) VALUES (@p0, 'Toner schwarz', 'TN-1', 40, 1)", geraetId)
    End Sub

    ' As FMMain opens it: its manual-orders button (Load_Bestellungen_Manuell).
    Private Function Open(w As MainWindow) As frmBestellung
        w.Form.tsbtnManaulOrders.PerformClick()
        ' The assertions read the grids of the My.Forms default instance. Setting cmbMarkt
        ' afterwards is what loads that market's device and supplies into the grids.
        Dim frm = Global.BRAMEVIO.My.MyProject.Forms.frmBestellung
        frm.cmbMarkt.SelectedValue = markt
        Return frm
    End Function

    ''' <summary>
    ''' The where argument is pasted into the SQL text as is. For that reason the callers pass only
    ''' literal conditions, such as "MANUELL_BESTELLT = 1".
    ''' </summary>
    Private Function Bestellungen(where As String) As Integer
        Return CInt(Sql("SELECT COUNT(*) FROM TBSUPPLY_BESTELLUNG WHERE MARKT = @p0 AND " & where, markt))
    End Function

    <Fact>
    Public Sub Manual_order_is_listed_by_store_and_date_and_marked_as_ordered()
        Using w = MainWindow.Open()
            Dim frm = Open(w)
            Try
                Assert.Equal(1, frm.TBGERAETByMarktDataGridView.Rows.Count)
                Assert.Equal("Toner schwarz", frm.VWSUPPLIES_AKTUELLDataGridView.Rows(0).Cells(0).Value)

                ' An order without an order number is stored as manual and not yet ordered, with
                ' quantity 2. It also gets a matching TBSUPPLIES_2_ORDER_TEMP row flagged
                ' MANUALLY.
                frm.nudMenge.Value = 2
                frm.btnBestellen.PerformClick()
                Assert.Equal(1, Bestellungen("MANUELL = 1 AND MANUELL_BESTELLT = 0 AND MENGE = 2 AND SUPPLY_ID = " & supplyId))
                Assert.Equal(1, CInt(Sql("SELECT COUNT(*) FROM TBSUPPLIES_2_ORDER_TEMP WHERE MANUALLY = 1 AND SUPPLY_ID = @p0", supplyId)))
                Assert.Equal(1, frm.TBSUPPLY_BESTELLUNGDataGridView.Rows.Count)
                Assert.Equal(2, frm.TBSUPPLY_BESTELLUNGDataGridView.Rows(0).Cells(1).Value)

                ' With the date filter on, the grid must stay bound to the same binding source.
                ' Today's date keeps the new order visible, while yesterday's date hides it.
                frm.chkbDatumfilter.Checked = True
                Assert.Same(frm.TBSUPPLY_BESTELLUNGBindingSource, frm.TBSUPPLY_BESTELLUNGDataGridView.DataSource)
                Assert.Equal(1, frm.TBSUPPLY_BESTELLUNGDataGridView.Rows.Count)
                frm.dtpBestelldatum.Value = Today.AddDays(-1)
                Assert.Equal(0, frm.TBSUPPLY_BESTELLUNGDataGridView.Rows.Count)
                frm.chkbDatumfilter.Checked = False

                ' Marking as ordered shows a message box, which is answered OK. After that the
                ' order has MANUELL_BESTELLT = 1 and its temp row is removed.
                Using MessageBoxes.Answer(DialogResult.OK)
                    frm.btnAlsBestellt.PerformClick()
                End Using
                Assert.Equal(1, Bestellungen("MANUELL_BESTELLT = 1"))
                Assert.Equal(0, CInt(Sql("SELECT COUNT(*) FROM TBSUPPLIES_2_ORDER_TEMP WHERE SUPPLY_ID = @p0", supplyId)))

                ' With an order number the order is entered as already placed.
                frm.txtBestellnr.Text = "B-4711"
                Using MessageBoxes.Answer(DialogResult.Yes)
                    frm.btnBestellen.PerformClick()
                End Using
                Assert.Equal(1, Bestellungen("BESTELLNR = 'B-4711' AND MANUELL_BESTELLT = 1 AND MARKER LIKE 'Manuell bestellt durch:%'"))
                Assert.Equal(2, frm.TBSUPPLY_BESTELLUNGDataGridView.Rows.Count)
            Finally
                frm.Close()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub Second_open_order_needs_confirmation_and_an_order_needs_a_supply()
        Using w = MainWindow.Open()
            Dim frm = Open(w)
            Try
                ' The first order goes through without a prompt. The second open order for the
                ' same supply asks for confirmation, and the answer No leaves the count at 1.
                frm.btnBestellen.PerformClick()
                Using MessageBoxes.Answer(DialogResult.No)
                    frm.btnBestellen.PerformClick()
                End Using
                Assert.Contains("Für dieses Supply gibt es im Markt bereits eine Bestellung ohne Bestellnummer! Trotzdem bestellen?", MessageBoxes.Texts)
                Assert.Equal(1, Bestellungen("1 = 1"))

                ' The supply row is deleted and the market is reset to -1 and back, which reloads
                ' the lists with no supply to select. Ordering then only shows the hint and writes
                ' no row.
                Sql("DELETE FROM TBSUPPLIES WHERE GUID = @p0", supplyId)
                frm.cmbMarkt.SelectedIndex = -1
                frm.cmbMarkt.SelectedValue = markt
                Using MessageBoxes.Answer(DialogResult.OK)
                    frm.btnBestellen.PerformClick()
                End Using
                Assert.Contains("Bitte zuerst ein Gerät und eines seiner Supplies wählen!", MessageBoxes.Texts)
                Assert.Equal(1, Bestellungen("1 = 1"))
            Finally
                frm.Close()
            End Try
        End Using
    End Sub
End Class
