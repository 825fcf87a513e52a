Imports System.IO
Imports Supply_Supervisor

''' <summary>FMMain as the program builds it, pointed at the stand-in through the program's own settings.</summary>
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

    ''' <summary>The values of one column of a grid, as it shows them.</summary>
    Friend Function Column(grid As DataGridView, name As String) As List(Of Object)
        Return grid.Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow).Select(Function(r) r.Cells(name).Value).ToList()
    End Function
End Module
