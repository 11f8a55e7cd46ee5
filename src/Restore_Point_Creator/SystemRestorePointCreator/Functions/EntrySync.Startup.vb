Imports Microsoft.Win32

Namespace Restore_Point_Creator.SystemRestorePointCreator.Functions

    Partial Public Class EntrySync

        Public Shared Sub Main(ByVal args As String())
            Dim application As New EntrySync()
            application.Run(args)
        End Sub

        ''' <summary>
        ''' Loads the saved keep-count. With arguments, their text is the description of a new
        ''' restore point: it is made on another thread while WaitWindow is shown, and no main
        ''' window opens.
        ''' </summary>
        Sub Begin(ByVal sender As Object, ByVal e As ApplicationServices.StartupEventArgs) Handles Me.Startup
            AddHandler AppDomain.CurrentDomain.AssemblyResolve, AddressOf ResolveAssembly
            ' The values MuiAsync.Save writes; the count is used only when it parses as a Short.
            Dim settings As RegistryKey = Registry.LocalMachine.OpenSubKey(My.ChannelAsync.Lresult, False)
            Dim count As Short
            If CStr(settings.GetValue(ControlAggregation.Cell, Nothing)) = IdentityInfo.Calg AndAlso Short.TryParse(CStr(settings.GetValue(My.SchemesDeflate.Msocbvcr, Nothing)), count) Then
                Template.KeepCountEnabled = True
                Template.KeepCount = count
            End If
            settings.Close()
            If e.CommandLine.Count <> 0 Then
                WaitWindow = New ComparerControlStage()
                Dim task As New My.Parsing()
                task.Application = Me
                task.Description = String.Join(" ", e.CommandLine)
                Dim worker As New Threading.Thread(AddressOf task.Run)
                worker.Start()
                WaitWindow.ShowDialog()
                WaitWindow.Dispose()
                e.Cancel = True
            End If
        End Sub

        ''' <summary>
        ''' Creates a restore point with the given description, then removes the points over the
        ''' keep-count. While WaitWindow is up, it waits for the new point, when the creation
        ''' succeeded, before closing it.
        ''' </summary>
        Public Sub CreateRestorePoint(ByVal showErrors As Boolean, ByVal description As String)
            Dim sequence As Long = 0
            Dim lastPoint As Integer = Functions.LastRestorePoint()
            Dim restorePointType As Functions.RestoreType = Functions.RestoreType.WindowsType
            If Environment.OSVersion.ToString().Contains(My.ItemSumView.Clsctx) Then
                restorePointType = Functions.RestoreType.Checkpoint
            End If
            Dim result As Integer = Functions.SetRestorePoint(description, restorePointType, sequence)
            Functions.RemoveSurplusPoints()
            If WaitWindow IsNot Nothing Then
                While result = 0 AndAlso Functions.LastRestorePoint() = lastPoint
                    Threading.Thread.Sleep(500)
                End While
                WaitWindow.Invoke(New MethodInvoker(Sub()
                                                    WaitWindow.Finished = True
                                                    WaitWindow.Close()
                                                End Sub))
            End If
            If showErrors AndAlso result <> 0 Then
                Dim message As String
                Select Case result
                    Case 112
                        message = SpaceResult.Disk
                    Case 1359
                        message = InternalFailure.Cause
                    Case 13
                        message = InvalidData.Detail
                    Case 1460
                        message = TimeoutCode.Expired
                    Case 1058
                        message = ServiceDisabled.Halted
                    Case 10
                        message = EnvironmentBad.Setting
                    Case Else
                        message = UnknownCode.Reason
                End Select
                MsgBox(message, MsgBoxStyle.Critical, CreationTitle.Caption)
            End If
        End Sub

    End Class

End Namespace
