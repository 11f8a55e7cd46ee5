Imports System.IO

Namespace My
    Partial Class ElementMethod
        Inherits Global.Microsoft.VisualBasic.ApplicationServices.WindowsFormsApplicationBase

        ''' <summary>
        ''' Dtm is resolved from the main module's folder, not the working directory, so it finds
        ''' the same file however the program was started.
        ''' </summary>
        Public Dtm As String = Path.Combine(New FileInfo(Diagnostics.Process.GetCurrentProcess().MainModule.FileName).DirectoryName, CallEventSafe.Panel)
        Public WaitWindow As ArgsSearch

        Public Sub New()
            MyBase.New(Global.Microsoft.VisualBasic.ApplicationServices.AuthenticationMode.Windows)
            Me.IsSingleInstance = False
            Me.EnableVisualStyles = True
            Me.SaveMySettingsOnExit = True
            Me.ShutdownStyle = Global.Microsoft.VisualBasic.ApplicationServices.ShutdownMode.AfterMainFormCloses
        End Sub

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = EnumeratorFlags
        End Sub

        ''' <summary>
        ''' ResolveAssembly matches on the simple assembly name only, so a request for any version or
        ''' culture of these two libraries gets the bundled bytes. Any other name returns Nothing
        ''' and resolution carries on as if this handler were absent.
        ''' </summary>
        Public Function ResolveAssembly(ByVal sender As Object, ByVal args As System.ResolveEventArgs) As System.Reflection.Assembly
            Select Case (New System.Reflection.AssemblyName(args.Name)).Name
                Case "SmoothProgressBar"
                    Dim bits As Byte() = DataMetadata.SmoothProgressBar
                    Return System.Reflection.Assembly.Load(bits)
                Case "Microsoft.Win32.TaskScheduler"
                    Dim bits As Byte() = DataMetadata.Microsoft_Win32_TaskScheduler
                    Return System.Reflection.Assembly.Load(bits)
                Case Else
                    Return Nothing
            End Select
        End Function

        Public Sub WriteTimestamp()
            ' The StreamWriter path constructor overwrites the file, so it only ever holds the
            ' latest local time.
            Dim write As New StreamWriter(AsyncProperty.Process)
            write.Write(Now.ToString())
            write.Close()
            write.Dispose()
        End Sub

        Public Sub ShowErrorReport(ByVal sender As Object, ByVal e As Global.Microsoft.VisualBasic.ApplicationServices.UnhandledExceptionEventArgs) Handles Me.UnhandledException
            Collection.Internal(e.Exception.Message, e.Exception.Message, e.Exception.GetType())
        End Sub

        Public Sub Base()
            [Get](True, ServiceAxl.Critical)
        End Sub
    End Class
End Namespace
