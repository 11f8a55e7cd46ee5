''' <summary>
''' What the tests share: the program's start, and a pump that lets queued window work run.
''' </summary>
Public Class StartedProgram
    Inherits EntrySync

    ''' <summary>
    ''' The main window as the program creates it at start.
    ''' </summary>
    Public Function MainWindow() As MibControlHandler
        OnCreateMainForm()
        Return CType(MainForm, MibControlHandler)
    End Function

    Public Shared Sub Pump()
        For round As Integer = 1 To 20
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Next
    End Sub

    Public Shared Function FixedDrives() As String()
        Return (From drive In IO.DriveInfo.GetDrives()
                Where drive.IsReady AndAlso drive.DriveType = IO.DriveType.Fixed
                Select drive.Name.TrimEnd(IO.Path.DirectorySeparatorChar)).ToArray()
    End Function
End Class
