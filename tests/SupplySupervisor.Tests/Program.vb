Imports System.IO
Imports Supply_Supervisor

''' <summary>
''' FMMain as the program builds it, pointed at the stand-in through the program's own settings, and the
''' rows a test puts there before it drives the program.
''' </summary>
Friend Module Program
    Friend ReadOnly Property Settings As Global.Supply_Supervisor.My.MySettings
        Get
            Return Global.Supply_Supervisor.My.MySettings.Default
        End Get
    End Property

    ''' <summary>A new empty folder for this test run.</summary>
    Friend Function NewFolder(name As String) As String
        Dim path = IO.Path.Combine(IO.Path.GetTempPath(), "SupplySupervisor.Tests", name & "-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(path)
        Return path
    End Function

    ''' <summary>
    ''' Sets the adapters' connection string and ConfigConnectionString to the stand-in (and the XML and
    ''' archive folders, unless the test empties them first), then shows FMMain, which runs its Load.
    ''' </summary>
    Friend Function Start(Optional withFolders As Boolean = True) As FMMain
        Settings("MC2_SUPPLYWATCHConnectionString") = TestDb.ConnectionString
        Settings.ConfigConnectionString = TestDb.ConnectionString
        If withFolders Then
            Settings.XML_Folder = NewFolder("xml")
            Settings.XMLArchiv = NewFolder("archiv")
        End If
        Dim form As New FMMain()
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    ''' <summary>A device (TBGERAET) with a serial number no other test uses; returns its GUID.</summary>
    Friend Function Device(name As String, markt As String) As Integer
        Return NewId("INSERT INTO TBGERAET (BEZEICHNUNG, SERIENNR, MARKT, IP_ADRESSE, PAGE_COUNT) VALUES (@p0, @p1, @p2, '10.0.0.1', 1000)",
                     name, "T" & Uid(), markt)
    End Function

    ''' <summary>A current supply (TBSUPPLIES) of a device in the given status; returns its GUID.</summary>
    Friend Function Supply(geraetId As Integer, name As String, level As Integer, statusId As Integer) As Integer
        Return NewId("INSERT INTO TBSUPPLIES (GERAET_ID, BEZEICHNUNG, SERIENNR, PARTNUMBER, LEVEL, SCHWELLENWERT, STATUS_ID, ERFASSTWER) " &
                     "VALUES (@p0, @p1, @p2, @p3, @p4, 10, @p5, 'TEST')", geraetId, name, "S-" & name, "P-" & name, level, statusId)
    End Function

    ''' <summary>The values of one column of a grid, as it shows them.</summary>
    Friend Function Column(grid As DataGridView, name As String) As List(Of Object)
        Return grid.Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow).Select(Function(r) r.Cells(name).Value).ToList()
    End Function
End Module
