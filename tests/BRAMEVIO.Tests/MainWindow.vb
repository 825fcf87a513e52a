Imports System.Reflection
Imports BRAMEVIO

''' <summary>
''' The main window FMMain as the program builds it (New FMMain: InitializeComponent and the constructor),
''' shown so that its Load and Shown handlers run, with the program's settings on the SQL Server stand-in.
'''   Using w = MainWindow.Open()               ' ConfigConnectionString = TestDb; Open("") starts without one
'''       w.Form.tsbStatus_Refresh.PerformClick()
'''       MainWindow.Raise(w.Form.cmbDatenbank, "Click")        ' events without a PerformClick
'''       w.WaitForWorkers()                    ' the form's background workers have finished
'''   End Using                                 ' closes the window (FormClosing saves the grid layouts)
''' The dialogs that Load and Shown show are answered with Open's answer and path (folder dialogs get the
''' path); their texts are in MessageBoxes.Texts afterwards. Dialogs later on: Using MessageBoxes.Answer(…).
''' An exception that reaches the message loop is kept in Errors and fails the test when the window closes.
''' </summary>
Public NotInheritable Class MainWindow
    Implements IDisposable

    Public ReadOnly Form As FMMain
    Public Shared ReadOnly Errors As New List(Of Exception)

    Shared Sub New()
        AddHandler Application.ThreadException, Sub(sender, e) Errors.Add(e.Exception)
    End Sub

    Private Sub New(form As FMMain)
        Me.Form = form
    End Sub

    Public Shared Function Open(Optional connectionString As String = Nothing,
                                Optional answer As DialogResult = DialogResult.Cancel,
                                Optional path As String = Nothing) As MainWindow
        BRAMEVIO.My.MySettings.Default.ConfigConnectionString = If(connectionString, TestDb.ConnectionString)
        BRAMEVIO.My.MySettings.Default("BRAMEVIOConnectionString") = TestDb.ConnectionString
        Errors.Clear()
        Dim shown = False
        Dim form As New FMMain()
        AddHandler form.Shown, Sub() shown = True
        Using MessageBoxes.Answer(answer, path)
            form.Show()
            Assert.True(WaitUntil(Function() shown), "FMMain.Shown was not raised")
        End Using
        Return New MainWindow(form)
    End Function

    ''' <summary>Pumps the message loop until the condition holds (False after the timeout).</summary>
    Public Shared Function WaitUntil(condition As Func(Of Boolean), Optional timeoutMs As Integer = 30000) As Boolean
        Dim watch = Diagnostics.Stopwatch.StartNew()
        Do
            Application.DoEvents()
            If condition() Then Return True
            Threading.Thread.Sleep(10)
        Loop While watch.ElapsedMilliseconds < timeoutMs
        Return False
    End Function

    ''' <summary>Waits until no BackgroundWorker of the form is busy (their completion handlers have run).</summary>
    Public Sub WaitForWorkers(Optional timeoutMs As Integer = 60000)
        Dim workers = GetType(FMMain).GetFields(BindingFlags.NonPublic Or BindingFlags.Instance).
            Where(Function(f) f.FieldType Is GetType(ComponentModel.BackgroundWorker)).
            Select(Function(f) CType(f.GetValue(Form), ComponentModel.BackgroundWorker)).ToList()
        Assert.True(WaitUntil(Function() workers.All(Function(w) Not w.IsBusy), timeoutMs), "background worker still busy")
    End Sub

    ''' <summary>Raises an event of a control or component through its protected On&lt;Event&gt; method.</summary>
    Public Shared Sub Raise(target As Object, eventName As String, Optional e As EventArgs = Nothing)
        Dim method = target.GetType().GetMethod("On" & eventName, BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance)
        method.Invoke(target, {If(e, EventArgs.Empty)})
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Using MessageBoxes.Answer(DialogResult.OK)
            Form.Close()
            WaitUntil(Function() Form.IsDisposed, 5000)
        End Using
        Form.Dispose()
        ' open_Verfolgung drops a first, never shown frmNachverfolgung undisposed. Mono would dispose its tool
        ' strips from the finalizer when the test domain unloads, without a display, and the runner would end
        ' without results; such windows, found through Mono's list of tool strips, are disposed here.
        Dim strips = CType(GetType(ToolStripManager).GetField("toolstrips", BindingFlags.NonPublic Or BindingFlags.Static).GetValue(Nothing), List(Of WeakReference))
        For Each dropped In strips.Select(Function(r) TryCast(r.Target, ToolStrip)?.FindForm()).
                                   Where(Function(f) f IsNot Nothing AndAlso Not f.Visible AndAlso Not f.IsDisposed).Distinct().ToList()
            dropped.Dispose()
        Next
        ' finalizers of the windows' fonts run now, not later beside the next window's drawing (libgdiplus)
        GC.Collect()
        GC.WaitForPendingFinalizers()
        Assert.True(Errors.Count = 0, "unhandled: " & String.Join(vbLf, Errors))
    End Sub
End Class
