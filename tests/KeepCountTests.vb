Imports Microsoft.Win32

''' <summary>
''' Keep X restore points: the main window's item, MuiAsync, and Template.KeepCount that
''' RemoveSurplusPoints reads.
''' </summary>
Public Class KeepCountTests
    Implements IDisposable

    Private ReadOnly Window As MibControlHandler = New StartedProgram().MainWindow()
    Private ReadOnly Dialog As New MuiAsync()

    Public Sub New()
        Template.KeepCountEnabled = False
        Template.KeepCount = -10
        Window.Show()
        Dialog.MainWindow = Window
        Dialog.Show()
        StartedProgram.Pump()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Dialog.Dispose()
        Window.Close()
        ' The values MuiAsync.Save writes under the machine key.
        Registry.LocalMachine.OpenSubKey(My.ChannelAsync.Lresult, True).DeleteValue(ControlAggregation.Cell, False)
        Template.KeepCountEnabled = False
        Template.KeepCount = -10
    End Sub

    <Fact>
    Public Sub ConfirmedCountReachesTheLimitAndTheMenuText()
        Window.KeepXAmountOfRestorePointsToolStripMenuItem.Checked = True
        Dialog.txtMaxNumber.Text = " 12 "
        Dialog.btnOK.PerformClick()
        Assert.True(Template.KeepCountEnabled)
        Assert.Equal(12S, Template.KeepCount)
        Assert.Equal(My.NameKorean.Version & "12" & ContextsHandler.Millis, Window.KeepXAmountOfRestorePointsToolStripMenuItem.Text)
        Assert.False(Dialog.Visible)
    End Sub

    <Fact>
    Public Sub ACountThatIsNoShortIsRefusedUnsavedAndTheDialogStays()
        Dim settings As RegistryKey = Registry.LocalMachine.OpenSubKey(My.ChannelAsync.Lresult, False)
        Dim saved As Object = settings.GetValue(My.SchemesDeflate.Msocbvcr)
        ' IsNumeric takes the last two, which Short.Parse refuses.
        For Each text As String In New String() {"twelve", "1.5", "40000"}
            Dialog.txtMaxNumber.Text = text
            Dialog.btnOK.PerformClick()
            Assert.Equal(saved, settings.GetValue(My.SchemesDeflate.Msocbvcr))
            Assert.False(Template.KeepCountEnabled)
            Assert.Equal(-10S, Template.KeepCount)
            Assert.True(Dialog.Visible)
        Next
    End Sub

    <Fact>
    Public Sub CancelUnchecksTheItem()
        Window.KeepXAmountOfRestorePointsToolStripMenuItem.Checked = True
        Dialog.btnCancel.PerformClick()
        Assert.False(Window.KeepXAmountOfRestorePointsToolStripMenuItem.Checked)
        Assert.False(Dialog.Visible)
    End Sub

    <Fact>
    Public Sub UncheckingTheItemTurnsTheLimitOff()
        Template.KeepCountEnabled = True
        Template.KeepCount = 5
        Window.KeepXAmountOfRestorePointsToolStripMenuItem.Checked = True
        Window.KeepXAmountOfRestorePointsToolStripMenuItem.PerformClick()
        Assert.False(Window.KeepXAmountOfRestorePointsToolStripMenuItem.Checked)
        Assert.False(Template.KeepCountEnabled)
        Assert.Equal(-10S, Template.KeepCount)
    End Sub

    <Fact>
    Public Sub TheMainWindowShowsASavedLimit()
        Template.KeepCountEnabled = True
        Template.KeepCount = 7
        Dim second As MibControlHandler = New MibControlHandler()
        second.Show()
        Assert.True(second.KeepXAmountOfRestorePointsToolStripMenuItem.Checked)
        Assert.Equal(My.NameKorean.Version & "7" & ContextsHandler.Millis, second.KeepXAmountOfRestorePointsToolStripMenuItem.Text)
        second.Close()
    End Sub
End Class
