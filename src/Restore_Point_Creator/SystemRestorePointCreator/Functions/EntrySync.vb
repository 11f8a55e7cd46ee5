' Runs the Windows Forms application. The constructor fixes the framework settings, and
' OnCreateMainForm supplies the start form. The framework then routes unhandled exceptions to an
' error report. ResolveAssembly serves two assemblies from embedded resource bytes when it is used
' as an assembly resolve handler, and WriteTimestamp records the current time in a file.
Namespace Restore_Point_Creator.SystemRestorePointCreator.Functions

    Partial Public Class EntrySync
        Inherits Microsoft.VisualBasic.ApplicationServices.WindowsFormsApplicationBase

        ''' <summary>
        ''' Path beside the running executable: the directory of the process's main module combined
        ''' with a file name, fixed when the instance is created.
        ''' </summary>
        Public Dtm As String = IO.Path.Combine(New IO.FileInfo(Process.GetCurrentProcess().MainModule.FileName).DirectoryName, FormatsUri.Connect)

        Public WaitWindow As ComparerControlStage

        ''' <summary>
        ''' Matching uses only the simple name parsed from the requested full name, so the version
        ''' or culture in the request does not affect it. Any other name returns Nothing, which
        ''' leaves the runtime to keep looking or to fail the load.
        ''' </summary>
        Public Function ResolveAssembly(ByVal sender As Object, ByVal args As ResolveEventArgs) As Reflection.Assembly
            Dim requested As Reflection.AssemblyName = New Reflection.AssemblyName(args.Name)
            Dim data As Byte()
            If requested.Name = ThumbString.Shadow Then
                data = CType(My.DataMetadata.ResourceManager().GetObject(ThumbString.Shadow, My.DataMetadata.Culture), Byte())
                Return Reflection.Assembly.Load(data)
            ElseIf requested.Name = ResultEventTab.Callback Then
                data = CType(My.DataMetadata.ResourceManager().GetObject(BoxQueryGet.Perf, My.DataMetadata.Culture), Byte())
                Return Reflection.Assembly.Load(data)
            End If
            Return Nothing
        End Function

        Public Sub WriteTimestamp()
            ' The single-argument StreamWriter overwrites an existing file, so the file holds only
            ' the latest time, formatted in the current culture.
            Dim writer As IO.StreamWriter = New IO.StreamWriter(AuthenticationEncoderAddress.Faggregatable)
            writer.Write(Now.ToString())
            writer.Close()
            writer.Dispose()
        End Sub

        Public Sub ShowErrorReport(ByVal sender As Object, ByVal e As ApplicationServices.UnhandledExceptionEventArgs) Handles Me.UnhandledException
            ' The report shows the exception's message, its stack trace and its type.
            GridBrushSoap.Show(e.Exception.Message, e.Exception.StackTrace, e.Exception.GetType())
        End Sub

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Public Sub New()
            ' Sets Windows authentication and allows several instances at once. Settings are saved
            ' on exit, and the application ends when the main form closes rather than when every
            ' form closes.
            MyBase.New(Global.Microsoft.VisualBasic.ApplicationServices.AuthenticationMode.Windows)
            Me.IsSingleInstance = False
            Me.EnableVisualStyles = True
            Me.SaveMySettingsOnExit = True
            Me.ShutDownStyle = Global.Microsoft.VisualBasic.ApplicationServices.ShutdownMode.AfterMainFormCloses
        End Sub

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = My.Forms.MibControlHandler
        End Sub

        Public Sub CreateRestorePoint()
            ' Forwards, with fixed arguments, to the overload that takes a flag and an operation.
            CreateRestorePoint(True, Operation.Cms)
        End Sub

    End Class

End Namespace
