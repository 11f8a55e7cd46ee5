Namespace My
''' <summary>
''' The shadow storage of one drive, and the box that sets its size.
''' </summary>
Public Class StoreGridDeployment

    Public SelectedDrive As String

    Sub Loaded(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        For Each drive As IO.DriveInfo In My.Computer.FileSystem.Drives
            If drive.IsReady AndAlso drive.DriveType = IO.DriveType.Fixed Then
                listDriveLetter.Items.Add(drive.Name.TrimEnd(IO.Path.DirectorySeparatorChar))
            End If
        Next
        SelectDrive(SelectedDrive)
    End Sub

    ''' <summary>
    ''' Selects the drive and shows its figures.
    ''' </summary>
    Public Sub SelectDrive(ByVal drive As String)
        SelectedDrive = drive
        Dim task As New CommandString()
        task.Wait = New ComparerControlStage()
        task.Target = New Access()
        task.Target.Window = Me
        RunWaiting(task.Wait, AddressOf task.SelectDrive)
    End Sub

    Sub DriveChanged(ByVal sender As Object, ByVal e As EventArgs) Handles listDriveLetter.SelectionChangeCommitted
        Dim task As New AceRegistryAttribute()
        task.Window = Me
        task.Wait = New ComparerControlStage()
        RunWaiting(task.Wait, AddressOf task.ShowDrive)
    End Sub

    Sub SetSize(ByVal sender As Object, ByVal e As EventArgs) Handles btnSetSize.Click
        Dim task As New TopStack()
        task.Window = Me
        task.Wait = New ComparerControlStage()
        RunWaiting(task.Wait, AddressOf task.SetSize)
    End Sub

    ''' <summary>
    ''' Runs the task on the UI thread while its please-wait window is up; the task closes it.
    ''' </summary>
    Sub RunWaiting(ByVal wait As ComparerControlStage, ByVal task As MethodInvoker)
        wait.Show(Me)
        wait.Update()
        task()
    End Sub

    ''' <summary>
    ''' The drive's total size in bytes, or 0 when no ready drive has that letter.
    ''' </summary>
    Public Function DriveSize(ByVal drive As String) As Long
        For Each info As IO.DriveInfo In My.Computer.FileSystem.Drives
            If info.IsReady AndAlso info.Name.TrimEnd(IO.Path.DirectorySeparatorChar) = drive Then
                Return info.TotalSize
            End If
        Next
        Return 0
    End Function

    ''' <summary>
    ''' Shows the selected drive's shadow storage: used, allocated and maximum size.
    ''' </summary>
    Public Sub ShowShadowStorage()
        Dim space As EventAsync = Functions.ShadowStorage(Functions.VolumeOf(listDriveLetter.Text))
        lblShadowStorage.Text = String.Format(StorageFigures.Spread, Functions.FormatSize(space.UsedSpace), Functions.FormatSize(space.AllocatedSpace), Functions.FormatSize(space.MaxSpace))
    End Sub

    Sub Released(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles Me.FormClosed
        Template.StorageWindow = Nothing
    End Sub

End Class
End Namespace
