''' <summary>
''' File-system helpers: existence checks for paths, and the per-user file name for a saved grid
''' layout.
''' </summary>
Public Class ClassHelper
    Public Function FileExists(ByVal FileFullPath As String) As Boolean
        Dim fi As New System.IO.FileInfo(FileFullPath)
        Return fi.Exists
    End Function
    Public Function FolderExists(ByVal FolderPath As String) As Boolean
        Dim di As New System.IO.DirectoryInfo(FolderPath)
        Return di.Exists
    End Function

    Public Shared Function GetSelectionGridName(ByVal Name As String)
        ' Example: Name "Orders" gives Orders-UserLayout.xml inside the user's application data
        ' folder.
        Return System.IO.Path.Combine(Application.UserAppDataPath, Name & "-UserLayout.xml")
    End Function
End Class
