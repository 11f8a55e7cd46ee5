Public Class StartTests
    <Fact>
    Public Sub MainWindowOpensWithItsMenuAndAnEntryForEachFixedDrive()
        Dim window As MibControlHandler = New StartedProgram().MainWindow()
        window.Show()
        StartedProgram.Pump()
        Assert.True(window.Visible)
        Assert.Same(window.MenuStrip1, window.MainMenuStrip)
        Dim drives As String() = StartedProgram.FixedDrives()
        Assert.Equal(drives.Length, window.IncreaseShadowStorageToolStripMenuItem.DropDownItems.Count)
        Assert.Equal(drives.Length, window.ManageShadowStorageToolStripMenuItem.DropDownItems.Count)
        window.Close()
    End Sub
End Class
