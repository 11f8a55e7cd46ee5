Imports Microsoft.Win32

Namespace Restore_Point_Creator.SystemRestorePointCreator.Functions
Public Class MibControlHandler

    Sub Loaded(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ' The keep-count loaded at start shows as MuiAsync shows a confirmed one.
        If Template.KeepCountEnabled Then
            KeepXAmountOfRestorePointsToolStripMenuItem.Checked = True
            KeepXAmountOfRestorePointsToolStripMenuItem.Text = My.NameKorean.Version & Template.KeepCount & ContextsHandler.Millis
        End If
        ' One DeleteEnumMenu per fixed drive backs both of that drive's items.
        For Each drive As IO.DriveInfo In My.Computer.FileSystem.Drives
            If drive.DriveType = IO.DriveType.Fixed Then
                Dim entry As New DeleteEnumMenu(Nothing)
                entry.DriveLetter = drive.Name.TrimEnd(IO.Path.DirectorySeparatorChar)
                entry.MainWindow = Me
                IncreaseShadowStorageToolStripMenuItem.DropDownItems.Add(entry.DriveLetter, Nothing, AddressOf entry.Increase)
                ManageShadowStorageToolStripMenuItem.DropDownItems.Add(entry.DriveLetter, Nothing, AddressOf entry.Manage)
            End If
        Next
    End Sub

    Sub KeepCount(ByVal sender As Object, ByVal e As EventArgs) Handles KeepXAmountOfRestorePointsToolStripMenuItem.Click
        If KeepXAmountOfRestorePointsToolStripMenuItem.Checked Then
            Dim dialog As New MuiAsync()
            dialog.MainWindow = Me
            dialog.Icon = Me.Icon
            dialog.ShowDialog(Me)
        Else
            ' Unchecking turns the limit off, so RemoveSurplusPoints deletes nothing.
            Using settings As RegistryKey = Registry.LocalMachine.OpenSubKey(My.ChannelAsync.Lresult, True)
                settings.DeleteValue(ControlAggregation.Cell, False)
            End Using
            Template.KeepCountEnabled = False
            Template.KeepCount = -10
            KeepXAmountOfRestorePointsToolStripMenuItem.Text = CountingPoints.Keep
        End If
    End Sub

    ''' <summary>
    ''' Only one CheckNews window at a time; an open one is brought forward.
    ''' </summary>
    Sub DiskUsage(ByVal sender As Object, ByVal e As EventArgs) Handles ViewDiskUsageToolStripMenuItem.Click
        If Template.DiskUsageWindow Is Nothing Then
            Template.DiskUsageWindow = New My.CheckNews()
            Template.DiskUsageWindow.Icon = Me.Icon
            Template.DiskUsageWindow.Show()
        Else
            Template.DiskUsageWindow.BringToFront()
        End If
    End Sub

    ''' <summary>
    ''' Opens the StoreGridDeployment window for the drive, as Tool.OpenStorageWindow does.
    ''' </summary>
    Public Sub OpenStorageWindow(ByVal drive As String)
        If Template.StorageWindow Is Nothing Then
            Template.StorageWindow = New My.StoreGridDeployment()
            Template.StorageWindow.Icon = Me.Icon
            Template.StorageWindow.SelectedDrive = drive
            Template.StorageWindow.Show()
        Else
            Template.StorageWindow.SelectDrive(drive)
            Template.StorageWindow.BringToFront()
        End If
    End Sub

End Class
End Namespace
