''' <summary>
''' A restore point from the command line, the storage window, the disk usage window, the per-drive
''' items and the error report, each as the program opens it.
''' </summary>
Public Class WindowTests
    Implements IDisposable

    Private ReadOnly Window As MibControlHandler = New StartedProgram().MainWindow()

    Public Sub New()
        Window.Show()
        StartedProgram.Pump()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If Template.StorageWindow IsNot Nothing Then Template.StorageWindow.Close()
        If Template.DiskUsageWindow IsNot Nothing Then Template.DiskUsageWindow.Close()
        Window.Close()
    End Sub

    <Fact>
    Public Sub ANewPointIsMadeThroughSetRestorePointWhichNeedsWindowsCom()
        ' GetObject of the restore moniker has no COM server here.
        Dim program As New StartedProgram()
        Dim failure As Exception = Assert.ThrowsAny(Of Exception)(Sub() program.CreateRestorePoint(False, "before the update"))
        Assert.Contains("Functions.SetRestorePoint", failure.StackTrace)
    End Sub

    <Fact>
    Public Sub StartedWithoutArgumentsTheMainWindowOpens()
        Dim start As New ApplicationServices.StartupEventArgs(New ObjectModel.ReadOnlyCollection(Of String)(New String() {}))
        Dim program As New StartedProgram()
        program.Begin(Nothing, start)
        Assert.False(start.Cancel)
        Assert.Null(program.WaitWindow)
    End Sub

    <Fact>
    Public Sub TheStorageWindowOpensOnTheDriveAndFollowsADriveChange()
        Dim drive As String = StartedProgram.FixedDrives()(0)
        Window.OpenStorageWindow(drive)
        StartedProgram.Pump()
        Dim storage As My.StoreGridDeployment = Template.StorageWindow
        Assert.Equal(drive, storage.listDriveLetter.SelectedItem)
        Assert.True(storage.btnSetSize.Enabled)
        Assert.Equal(New IO.DriveInfo(storage.listDriveLetter.Text & IO.Path.DirectorySeparatorChar).TotalSize, storage.DriveSize(drive))
        Assert.Equal(0L, storage.DriveSize("no such drive"))
        storage.DriveChanged(storage.listDriveLetter, EventArgs.Empty)
        StartedProgram.Pump()
        ' Each task closes its please-wait window.
        Assert.Empty(Application.OpenForms.OfType(Of ComparerControlStage)())
        Window.OpenStorageWindow(drive)
        Assert.Same(storage, Template.StorageWindow)
        storage.Close()
        Assert.Null(Template.StorageWindow)
    End Sub

    <Fact>
    Public Sub TheDiskUsageWindowHasARowForEachReadyDriveAndOpensOnce()
        Window.ViewDiskUsageToolStripMenuItem.PerformClick()
        Dim usage As My.CheckNews = Template.DiskUsageWindow
        StartedProgram.Pump()
        Dim ready As Integer = IO.DriveInfo.GetDrives().Count(Function(drive) drive.IsReady)
        Assert.Equal(8 * ready, usage.GroupBox1.Controls.Count)
        Assert.Equal(2 * ready, usage.GroupBox1.Controls.OfType(Of Tom.SmoothProgressBar)().Count())
        Window.ViewDiskUsageToolStripMenuItem.PerformClick()
        Assert.Same(usage, Template.DiskUsageWindow)
        usage.Close()
        Assert.Null(Template.DiskUsageWindow)
    End Sub

    <Fact>
    Public Sub EachFixedDriveHasItsItemsAndManageOpensTheStorageWindowOnIt()
        Dim drives As String() = StartedProgram.FixedDrives()
        For index As Integer = 0 To drives.Length - 1
            Assert.Equal(drives(index), Window.IncreaseShadowStorageToolStripMenuItem.DropDownItems(index).Text)
            Window.ManageShadowStorageToolStripMenuItem.DropDownItems(index).PerformClick()
            Assert.Equal(drives(index), Template.StorageWindow.SelectedDrive)
        Next
    End Sub

    <Fact>
    Public Sub TheErrorReportShowsMessageTypeAndTraceAndItsHeaderBlinks()
        Dim report As New StringHandler()
        report.Message = "the disk is gone"
        report.StackTrace = "   at One()" & vbCrLf & "   at Two()"
        report.ExceptionType = GetType(IO.IOException).ToString()
        report.Show()
        Assert.Contains("the disk is gone", report.txtStackTrace.Text)
        Assert.Contains("System.IO.IOException", report.txtStackTrace.Text)
        Assert.Contains("at One()" & Environment.NewLine & "at Two()", report.txtStackTrace.Text)
        Dim shown As Boolean = report.lblHeader.Visible
        Dim waited As Integer = 0
        While report.lblHeader.Visible = shown AndAlso waited < 3000
            Application.DoEvents()
            Threading.Thread.Sleep(50)
            waited += 50
        End While
        Assert.NotEqual(shown, report.lblHeader.Visible)
        ' Closing the report ends the process, so it is only hidden.
        report.Timer1.Stop()
        report.Hide()
    End Sub
End Class
