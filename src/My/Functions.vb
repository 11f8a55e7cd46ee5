' Holds the worker classes behind the shadow-storage and restore-point screens, plus a reader for
' a table of encrypted strings kept inside the program's own executable file. TopStack,
' AceRegistryAttribute and CommandString each act on a shared StoreGridDeployment window and end
' by closing a ComparerControlStage wait dialog. DeleteEnumMenu and Tool carry a drive and a
' window reference into parameterless methods and event handlers that grow the storage or open the
' storage window. AxlEventConfig finds a marker and key near the end of the executable once, then
' decrypts one string per Get call. Many small classes each load one such string into a shared
' field.
Imports Microsoft.Win32.TaskScheduler
Imports Microsoft.Win32
Imports System.ServiceProcess
Imports System.IO
Imports System.Reflection
Imports System.Text

Namespace My
''' <summary>
''' Both fields must be set before SetSize runs, since it reads the form and then closes the wait
''' dialog.
''' </summary>
Public Class TopStack
    Public Window As My.StoreGridDeployment
    Public Wait As Restore_Point_Creator.SystemRestorePointCreator.Functions.ComparerControlStage

    ''' <summary>
    ''' Turns the size box into a byte count, formats the drive if HasShadowStorage says it must,
    ''' applies the size, then refreshes the form.
    ''' </summary>
    Sub SetSize()
        Dim bytes As Long = 0
        ' Double.Parse throws on text that is not a number, and nothing here catches it, so Wait
        ' would then stay open.
        Dim size As Double = Double.Parse(Window.txtSize.Text)
        If Window.listSizeType.Text = BrushHandler.HighVersion Then
            ' Each branch scales by powers of 1024, and the Double is rounded into the Long on
            ' assignment; for example, 2 in this unit gives 2048.
            bytes = size * 1024
        ElseIf Window.listSizeType.Text = Restore_Point_Creator.SystemRestorePointCreator.Functions.GridLayoutSafe.ValueChange Then
            bytes = size * 1024 * 1024
        ElseIf Window.listSizeType.Text = Trace.GreenKey Then
            ' For example, 1.5 here gives 1.5 × 1073741824 = 1610612736 bytes.
            bytes = size * 1024 * 1024 * 1024
        ElseIf Window.listSizeType.Text = Restore_Point_Creator.SystemRestorePointCreator.Functions.HolderCode.CellEncoded Then
            bytes = size * 1024 * 1024 * 1024 * 1024
        ElseIf Window.listSizeType.Text = EventGrid.Arg Then
            ' This branch treats the box as a percentage of the drive: 10 on a
            ' 500,000,000,000-byte drive gives 0.1 × total = 50,000,000,000 bytes.
            size /= 100
            Dim total As Double = Window.DriveSize(Window.listDriveLetter.Text)
            bytes = size * total
        End If
        ' If no unit matched, bytes is still 0 and 0 is what gets applied below.
        If Restore_Point_Creator.SystemRestorePointCreator.Functions.Functions.HasShadowStorage(Window.listDriveLetter.Text) = False Then
            'format drive
            Dim drive = Window.listDriveLetter.Text
            ' The OS version string decides which of two ways the command is started; both wait
            ' for it to exit, so the size is applied only after it finishes.
            If Environment.OSVersion.ToString.Contains(ItemSumView.Clsctx) Then
                Dim proc = Diagnostics.Process.Start(ServerExceptionSys.Day, String.Format(FieldIgnoreSwitcher.Collate, drive))
                proc.WaitForExit()
            Else
                Dim proc As New Process()
                Dim procInfo As New ProcessStartInfo()
                procInfo.FileName = ServerExceptionSys.Day
                procInfo.Arguments = String.Format(FieldIgnoreSwitcher.Collate, drive)
                procInfo.Verb = Restore_Point_Creator.SystemRestorePointCreator.Functions.ConcatCategorySystem.Expando
                procInfo.UseShellExecute = False
                ' With UseShellExecute False, CreateNoWindow keeps the started command from
                ' opening a console window.
                procInfo.CreateNoWindow = True
                proc.StartInfo = procInfo
                proc.Start()
                proc.WaitForExit()
            End If
        End If
        'apply
        Restore_Point_Creator.SystemRestorePointCreator.Functions.Functions.SetShadowStorageSize(Window.listDriveLetter.Text, bytes)
        'reload infos
        Window.ShowShadowStorage()
        ' Wait must not be Nothing here; it is left as Nothing afterwards, so a second call on the
        ' same instance would throw at this line.
        Wait.Finished = True
        Wait.Close()
        Wait.Dispose()
        Wait = Nothing
        ' The message appears only after the new size has been applied and the form refreshed.
        MsgBox([Error].CellLog, MsgBoxStyle.Information, Window.Text)
    End Sub

End Class
End Namespace

Namespace My
''' <summary>
''' Refreshes the form for whichever drive is already selected, then closes the wait dialog; it
''' carries the same two fields as TopStack.
''' </summary>
Public Class AceRegistryAttribute
    Public Window As My.StoreGridDeployment
    Public Wait As Restore_Point_Creator.SystemRestorePointCreator.Functions.ComparerControlStage

    Sub ShowDrive()
        'reload infos
        Window.ShowShadowStorage()
        ' The label combines the formatted size of the selected drive with its trimmed letter.
        Window.lblDriveSize.Text = String.Format(Sizing.Len, Restore_Point_Creator.SystemRestorePointCreator.Functions.Functions.FormatSize(Window.DriveSize(Window.listDriveLetter.Text)), Window.listDriveLetter.Text.Trim())
        ' The button text names the current drive, and the button is enabled only once a drive's
        ' details are shown.
        Window.btnSetSize.Text = String.Format(RadioSetupEvents.HandleCells, Window.listDriveLetter.Text)
        Window.btnSetSize.Enabled = True
        Wait.Finished = True
        Wait.Close()
        Wait.Dispose()
        Wait = Nothing
    End Sub
End Class
End Namespace

Namespace My
''' <summary>
''' Reaches the form through Target.Window, so Target and its Window must both be set before
''' SelectDrive runs.
''' </summary>
Public Class CommandString
    Public Wait As Restore_Point_Creator.SystemRestorePointCreator.Functions.ComparerControlStage
    Public Target As My.Access

    ''' <summary>
    ''' Selects the list entry equal to SelectedDrive and refreshes for it; if none matches, the
    ''' labels stay as they were but Wait is still closed.
    ''' </summary>
    Sub SelectDrive()
        ' The match is an exact, case-sensitive string comparison of each item's ToString with
        ' SelectedDrive.
        For i As Integer = 0 To Target.Window.listDriveLetter.Items.Count - 1
            If Target.Window.listDriveLetter.Items(i).ToString() = Target.Window.SelectedDrive Then
                'Select the drive letter
                Target.Window.listDriveLetter.SelectedIndex = i
                'reload infos
                Target.Window.ShowShadowStorage()
                Target.Window.lblDriveSize.Text = String.Format(Sizing.Len, Restore_Point_Creator.SystemRestorePointCreator.Functions.Functions.FormatSize(Target.Window.DriveSize(Target.Window.listDriveLetter.Text)), Target.Window.listDriveLetter.Text.Trim())
                Target.Window.btnSetSize.Text = String.Format(RadioSetupEvents.HandleCells, Target.Window.listDriveLetter.Text)
                Target.Window.btnSetSize.Enabled = True
                ' Only the first matching entry is used; later duplicates are never looked at.
                Exit For
            End If
        Next
        ' This runs whether or not a match was found, so the wait dialog always closes.
        Wait.Finished = True
        Wait.Close()
        Wait.Dispose()
        Wait = Nothing
    End Sub

End Class
End Namespace

Namespace Restore_Point_Creator.SystemRestorePointCreator.Functions
''' <summary>
''' Carries a drive letter and main window into the Increase and Manage handlers, which have the
''' standard event signature and so can be attached to click events.
''' </summary>
Public Class DeleteEnumMenu
    Public DriveLetter As String
    Public MainWindow As MibControlHandler

    ''' <summary>
    ''' With Nothing, DriveLetter and MainWindow stay Nothing and IncreaseStorage will fail on its
    ''' first use of them.
    ''' </summary>
    Public Sub New(ByVal other As DeleteEnumMenu)
        If other IsNot Nothing Then
            DriveLetter = other.DriveLetter
            MainWindow = other.MainWindow
        End If
    End Sub

    Public Sub Increase(ByVal sender As Object, ByVal e As EventArgs)
        IncreaseStorage()
    End Sub

    ''' <summary>
    ''' Grows the drive's shadow storage by the largest fixed step that fits, or opens the storage
    ''' window when none fits or anything fails.
    ''' </summary>
    Sub IncreaseStorage()
        Try
            ' Both lookups run inside the Try, so a failure here leads to the catch branch, not an
            ' unhandled error.
            Dim space As EventAsync = Functions.ShadowStorage(Functions.VolumeOf(DriveLetter))
            Dim totalSize As Long = 0
            For Each drive As DriveInfo In My.Computer.FileSystem.Drives
                ' When no drive matches, totalSize stays 0, no step below can fit, and the else
                ' branch opens the storage window.
                If drive.RootDirectory.ToString().Replace(InfoDialog.EventMulticodepage, My.Property.Owner) = DriveLetter Then
                    totalSize = drive.TotalSize
                    Exit For
                End If
            Next
            Dim currentSize As Long = space.MaxSpace
            Dim newSize As Long
            Dim note As String
            ' The steps are 20, 15, 10 and 5 GiB, tried largest first. Example: current 10 GiB on
            ' a 30 GiB drive gives 30 < 30 false, then 25 < 30 true, so the new size is 25 GiB.
            If currentSize + 21474836480L < totalSize Then
                newSize = currentSize + 21474836480L
                note = AssemblyAdapters.Adjust
            ElseIf currentSize + 16106127360L < totalSize Then
                newSize = currentSize + 16106127360L
                note = My.ResultSbcs.PropRenderer
            ElseIf currentSize + 10737418240L < totalSize Then
                newSize = currentSize + 10737418240L
                note = My.EncodeInfo.DataAptca
            ElseIf currentSize + 5368709120L < totalSize Then
                newSize = currentSize + 5368709120L
                note = ChangeSecureField.KeyInvalid
            Else
                ' Even a 5 GiB step would reach the drive's total size, so the user is sent to set
                ' a size by hand.
                MsgBox(My.ScopeData.ReadHeight, MsgBoxStyle.Information, MainWindow.Text)
                MainWindow.OpenStorageWindow(DriveLetter)
                Exit Sub
            End If
            ' The size is applied before the message is built; if this throws, the catch branch
            ' shows the fallback message instead.
            Functions.SetShadowStorageSize(DriveLetter, newSize)
            Dim message As New StringBuilder()
            message.AppendLine(EditorCode.StyleAscii)
            message.AppendLine()
            ' The message shows the old and new sizes side by side, followed by the note chosen
            ' with the step.
            message.AppendLine(UnmanagedZip.Headers & Functions.FormatSize(currentSize))
            message.AppendLine(SetMetadata.CurrentHandle & Functions.FormatSize(newSize))
            message.AppendLine(note)
            MsgBox(message.ToString().Trim(), MsgBoxStyle.Information, MainWindow.Text)
        Catch ex As Exception
            ' Any exception ends in the same message and storage window as the no-room case.
            MsgBox(My.ScopeData.ReadHeight, MsgBoxStyle.Information, MainWindow.Text)
            MainWindow.OpenStorageWindow(DriveLetter)
        End Try
    End Sub

    Public Sub Manage(ByVal sender As Object, ByVal e As EventArgs)
        ShowStorageWindow()
    End Sub

    Sub ShowStorageWindow()
        MainWindow.OpenStorageWindow(DriveLetter)
    End Sub

End Class
End Namespace

Namespace My
Public Class Access
    Public Window As My.StoreGridDeployment
End Class
End Namespace

Namespace Restore_Point_Creator.SystemRestorePointCreator.Functions
''' <summary>
''' Binds one DriveInfo to one GroupPopup row and adds that row's controls to the window's
''' GroupBox1; Row and Row.Window must be set before any Add method or OpenStorageWindow runs.
''' </summary>
Public Class Tool
    Public Drive As DriveInfo
    Public Row As My.GroupPopup

    ''' <summary>
    ''' Only Drive is copied; Row must be assigned separately, and with Nothing both fields stay
    ''' Nothing.
    ''' </summary>
    Public Sub New(ByVal other As Tool)
        If other IsNot Nothing Then
            Drive = other.Drive
        End If
    End Sub

    Sub AddUsedLabel()
        Row.Window.GroupBox1.Controls.Add(Row.UsedLabel)
    End Sub

    Sub AddDriveBar()
        Row.Window.GroupBox1.Controls.Add(Row.DriveBar)
    End Sub

    Sub AddShadowBar()
        Row.Window.GroupBox1.Controls.Add(Row.ShadowBar)
    End Sub

    Sub AddDriveLabel()
        Row.Window.GroupBox1.Controls.Add(Row.DriveLabel)
    End Sub

    Sub AddTotalLabel()
        Row.Window.GroupBox1.Controls.Add(Row.TotalLabel)
    End Sub

    Sub AddFreeLabel()
        Row.Window.GroupBox1.Controls.Add(Row.FreeLabel)
    End Sub

    Public Sub ManageClicked(ByVal sender As Object, ByVal e As EventArgs)
        OpenStorageWindow()
    End Sub

    Sub OpenStorageWindow()
        Dim owner As My.CheckNews = Row.Window
        ' The letter is derived from the root directory by the same replacement DeleteEnumMenu
        ' uses, so both compare letters in the same form.
        Dim driveLetter As String = Drive.RootDirectory.ToString().Replace(InfoDialog.EventMulticodepage, My.Property.Owner)
        ' Only one StoreGridDeployment window at a time: a new one takes the drive through
        ' SelectedDrive, while an open one is handed it through SelectDrive and brought forward.
        If Template.StorageWindow Is Nothing Then
            ' The new window takes its icon from the row's owner window.
            Template.StorageWindow = New My.StoreGridDeployment()
            Template.StorageWindow.Icon = owner.Icon
            Template.StorageWindow.SelectedDrive = driveLetter
            Template.StorageWindow.Show()
        Else
            Template.StorageWindow.SelectDrive(driveLetter)
            Template.StorageWindow.BringToFront()
        End If
    End Sub

    Sub AddManageLink()
        Row.Window.GroupBox1.Controls.Add(Row.ManageLink)
    End Sub

    Sub AddShadowLabel()
        Row.Window.GroupBox1.Controls.Add(Row.ShadowLabel)
    End Sub

End Class
End Namespace

Namespace My
Public Class Parsing
    Public Application As Restore_Point_Creator.SystemRestorePointCreator.Functions.EntrySync
    Public Description As String

    ''' <summary>
    ''' Run takes no arguments, so Application and Description must be stored first; the first
    ''' argument passed on is always True.
    ''' </summary>
    Sub Run()
        Application.CreateRestorePoint(True, Description)
    End Sub
End Class
End Namespace

Namespace My
''' <summary>
''' Groups the labels, link and two progress bars that make up one drive's row, together with the
''' window they are added to.
''' </summary>
Public Class GroupPopup
    Public Window As My.CheckNews

    Public DriveLabel As Label
    Public TotalLabel As Label
    Public FreeLabel As Label
    Public ShadowLabel As Label
    Public UsedLabel As Label
    Public ManageLink As LinkLabel
    Public DriveBar As Tom.SmoothProgressBar
    Public ShadowBar As Tom.SmoothProgressBar

End Class
End Namespace

Namespace My
''' <summary>
''' Locates a marker and a 16-byte key near the end of the executable once, in the shared
''' constructor; Get then decrypts strings found at offsets relative to that marker.
''' </summary>
Public NotInheritable Class AxlEventConfig
    Private Shared cipherKey As UInteger()
    Private Shared dataEnd As Long

    ''' <summary>
    ''' Scans backwards from the end of the file in 4096-byte blocks. The marker is compared in
    ''' reverse, so it is stored backwards in the file. If it is never found, a seek eventually
    ''' lands before the file start and throws, which fails type initialization.
    ''' </summary>
    Shared Sub New()
        Dim marker As Byte() = {146, 240, 177, 228, 188, 170, 227, 97, 254, 193, 161, 7, 94, 76, 225, 238, 105, 96, 208, 134, 248, 53, 199, 213, 228, 114, 131, 226, 13, 195, 118, 201}
        Using stream As FileStream = IO.File.Open(Assembly.GetExecutingAssembly().Location, FileMode.Open, FileAccess.Read, FileShare.Read)
            Dim block(4095) As Byte
            Dim offset As Long = -4096
            Dim origin As SeekOrigin = SeekOrigin.End
            Do
                stream.Seek(offset, origin)
                Dim count As Integer = 0
                ' Read may return fewer bytes than asked, so the loop keeps reading until the
                ' block is full.
                While count < 4096
                    count += stream.Read(block, count, 4096 - count)
                End While
                Dim index As Integer = 4095
                ' Stopping at 31 keeps index - matched at 0 or above for all 32 marker bytes.
                While index >= 31
                    Dim matched As Integer = 0
                    While matched < marker.Length AndAlso block(index - matched) = marker(matched)
                        matched += 1
                    End While
                    If matched = marker.Length Then
                        ' The block starts at Position - 4096, and the match spans index - 31 to
                        ' index, so dataEnd is the file offset of the match's lowest byte.
                        dataEnd = stream.Position - 4096 + index - 31
                        stream.Seek(dataEnd - 16, SeekOrigin.Begin)
                        Dim keyBytes(15) As Byte
                        count = 0
                        While count < 16
                            count += stream.Read(keyBytes, count, 16 - count)
                        End While
                        cipherKey = New UInteger(3) {}
                        ' The 16 bytes just before the marker become four 32-bit key words.
                        System.Buffer.BlockCopy(keyBytes, 0, cipherKey, 0, 16)
                        Return
                    End If
                    index -= Math.Max(matched, 1)
                End While
                ' After a read the position is at the block's end, so -8160 moves back 4096 +
                ' 4064: the next block overlaps the previous one by 32 bytes, and a marker
                ' straddling the boundary is still found.
                offset = -8160
                origin = SeekOrigin.Current
            Loop
        End Using
    End Sub

    ''' <summary>
    ''' Each call opens the file again; id is scaled by 4 bytes and positioned relative to dataEnd.
    ''' </summary>
    Public Shared Function [Get](ByVal id As Integer) As String
        Using stream As FileStream = IO.File.Open(Assembly.GetExecutingAssembly().Location, FileMode.Open, FileAccess.Read, FileShare.Read)
            Using reader As New BinaryReader(stream)
                stream.Seek(dataEnd + id * 4 - 31336L, SeekOrigin.Begin)
                Dim words As UInteger() = Nothing
                Dim bytes As Byte() = Nothing
                Dim index As Integer = 0
                ' Decrypts 8-byte blocks until the words array is full; the first block also
                ' yields the byte length.
                Do Until words IsNot Nothing AndAlso index >= words.Length
                    Dim first As UInteger = reader.ReadUInt32()
                    Dim second As UInteger = reader.ReadUInt32()
                    Dim sum As UInteger = 3337565984UI
                    ' Each round undoes one round of the block cipher: the running sum steps down
                    ' by a constant, and its bits choose which key word is used.
                    For round As Integer = 1 To 32
                        second = SubtractWrapped(second, AddWrapped((first << 4) Xor (first >> 5), first) Xor AddWrapped(sum, cipherKey(CInt((sum >> 11) And 3UI))))
                        sum = SubtractWrapped(sum, 2654435769UI)
                        first = SubtractWrapped(first, AddWrapped((second << 4) Xor (second >> 5), second) Xor AddWrapped(sum, cipherKey(CInt(sum And 3UI))))
                    Next
                    If words Is Nothing Then
                        ' In the first block, the first word is the string's byte length.
                        bytes = New Byte(CInt(first) - 1) {}
                        ' Word count is ((len + 11) \ 8) * 2 - 1, i.e. the length word plus data
                        ' rounded up to whole 8-byte blocks, minus the length word. Example: len 5
                        ' gives (16 \ 8) * 2 - 1 = 3 words, 12 bytes, of which 5 are kept. Len 0
                        ' gives one word and an empty string.
                        words = New UInteger(CInt(((CLng(first) + 11) \ 8) * 2 - 1) - 1) {}
                    Else
                        ' The length word is not stored, so indices lag by one: block two fills
                        ' words(1) and words(2), and index becomes 4.
                        words(index - 1) = first
                    End If
                    words(index) = second
                    index += 2
                Loop
                ' Only the first length bytes are copied, which drops the block padding.
                System.Buffer.BlockCopy(words, 0, bytes, 0, bytes.Length)
                Return Encoding.UTF8.GetString(bytes)
            End Using
        End Using
    End Function

    ''' <summary>
    ''' The sum is done in 64 bits and masked, because VB checks integer overflow and 32-bit
    ''' wraparound would throw.
    ''' </summary>
    Private Shared Function AddWrapped(ByVal x As UInteger, ByVal y As UInteger) As UInteger
        Return CUInt((CULng(x) + y) And &HFFFFFFFFUL)
    End Function

    Private Shared Function SubtractWrapped(ByVal x As UInteger, ByVal y As UInteger) As UInteger
        ' Adding 2^32 before subtracting keeps the intermediate value non-negative, so the masked
        ' result is the wrapped difference.
        Return CUInt((CULng(x) + &H100000000UL - y) And &HFFFFFFFFUL)
    End Function
End Class

''' <summary>
''' Each of these classes fills its one shared string from Get when the class is first used; a bad
''' id or file surfaces as a type initialization failure.
''' </summary>
Public NotInheritable Class ItemSumView
    Public Shared Clsctx As String = AxlEventConfig.Get(24)
End Class

Public NotInheritable Class SafeSubcategories
    Public Shared Header As String = AxlEventConfig.Get(34)
End Class

Public NotInheritable Class PushSerial
    Public Shared [Option] As String = AxlEventConfig.Get(120)
End Class

Public NotInheritable Class TypePadding
    Public Shared Administrators As String = AxlEventConfig.Get(148)
End Class

Public NotInheritable Class ChannelFlow
    Public Shared Key As String = AxlEventConfig.Get(244)
End Class

Public NotInheritable Class ChannelAsync
    Public Shared Lresult As String = AxlEventConfig.Get(270)
End Class

Public NotInheritable Class ThreadTime
    Public Shared Transformed As String = AxlEventConfig.Get(322)
End Class

Public NotInheritable Class [Property]
    Public Shared Owner As String = AxlEventConfig.Get(402)
End Class

Public NotInheritable Class ActionData
    Public Shared WeekButton As String = AxlEventConfig.Get(406)
End Class

Public NotInheritable Class SetReaderMapped
    Public Shared [Event] As String = AxlEventConfig.Get(416)
End Class

Public NotInheritable Class SafeCsp
    Public Shared Value As String = AxlEventConfig.Get(420)
End Class

Public NotInheritable Class CompletedStoreElement
    Public Shared Buffer As String = AxlEventConfig.Get(422)
End Class

Public NotInheritable Class NullableHandler
    Public Shared Varflag As String = AxlEventConfig.Get(472)
End Class

Public NotInheritable Class InformationRegex
    Public Shared Int As String = AxlEventConfig.Get(476)
End Class

Public NotInheritable Class EventNativePhysical
    Public Shared ValueMatch As String = AxlEventConfig.Get(486)
End Class

Public NotInheritable Class StripHitGrid
    Public Shared Bypasslist As String = AxlEventConfig.Get(578)
End Class

Public NotInheritable Class CollectionMethods
    Public Shared Accelerations As String = AxlEventConfig.Get(586)
End Class

Public NotInheritable Class CallEventSafe
    Public Shared Panel As String = AxlEventConfig.Get(636)
End Class

Public NotInheritable Class ViewAndGet
    Public Shared Environment As String = AxlEventConfig.Get(638)
End Class
End Namespace

Namespace Restore_Point_Creator.SystemRestorePointCreator.Functions
''' <summary>
''' Like the classes above, these load one string each through Get on first use of the class.
''' </summary>
Public NotInheritable Class StreamTraceTool
    Public Shared Num As String = My.AxlEventConfig.Get(0)
End Class

Public NotInheritable Class AttributeInfo
    Public Shared Sweep As String = My.AxlEventConfig.Get(26)
End Class

Public NotInheritable Class PageHttp
    Public Shared Finished As String = My.AxlEventConfig.Get(62)
End Class

Public NotInheritable Class ManagerType
    Public Shared Week As String = My.AxlEventConfig.Get(92)
End Class

Public NotInheritable Class Invoke
    Public Shared Negotiation As String = My.AxlEventConfig.Get(178)
End Class

Public NotInheritable Class WeakUnitInt
    Public Shared Name As String = My.AxlEventConfig.Get(208)
End Class

Public NotInheritable Class CallbackKey
    Public Shared Info As String = My.AxlEventConfig.Get(232)
End Class

Public NotInheritable Class TaskBinaryEntry
    Public Shared Cmdid As String = My.AxlEventConfig.Get(236)
End Class

Public NotInheritable Class Operation
    Public Shared Cms As String = My.AxlEventConfig.Get(248)
End Class

Public NotInheritable Class OneChunk
    Public Shared KeyArgument As String = My.AxlEventConfig.Get(264)
End Class

Public NotInheritable Class InfoBitsArgs
    Public Shared Attributes As String = My.AxlEventConfig.Get(280)
End Class

Public NotInheritable Class BackgroundMutables
    Public Shared Net As String = My.AxlEventConfig.Get(288)
End Class

Public NotInheritable Class ArrayEvent
    Public Shared Called As String = My.AxlEventConfig.Get(292)
End Class

Public NotInheritable Class PropertySlotSerial
    Public Shared Find As String = My.AxlEventConfig.Get(296)
End Class

Public NotInheritable Class OleChanging
    Public Shared Untrusted As String = My.AxlEventConfig.Get(302)
End Class

Public NotInheritable Class HtmlUriView
    Public Shared Ignore As String = My.AxlEventConfig.Get(304)
End Class

Public NotInheritable Class ConnectionProperty
    Public Shared Args As String = My.AxlEventConfig.Get(308)
End Class

Public NotInheritable Class PaintLinked
    Public Shared [Auto] As String = My.AxlEventConfig.Get(348)
End Class

Public NotInheritable Class PositionPropertyWriter
    Public Shared Window As String = My.AxlEventConfig.Get(372)
End Class

Public NotInheritable Class EnumeratorView
    Public Shared Control As String = My.AxlEventConfig.Get(398)
End Class

Public NotInheritable Class GeneratorRight
    Public Shared Removed As String = My.AxlEventConfig.Get(404)
End Class

Public NotInheritable Class Time
    Public Shared [For] As String = My.AxlEventConfig.Get(410)
End Class

Public NotInheritable Class EndingTestProxy
    Public Shared Flag As String = My.AxlEventConfig.Get(412)
End Class

Public NotInheritable Class ThumbString
    Public Shared Shadow As String = My.AxlEventConfig.Get(442)
End Class

Public NotInheritable Class ResultEventTab
    Public Shared Callback As String = My.AxlEventConfig.Get(448)
End Class

Public NotInheritable Class BoxQueryGet
    Public Shared Perf As String = My.AxlEventConfig.Get(458)
End Class

Public NotInheritable Class AuthenticationEncoderAddress
    Public Shared Faggregatable As String = My.AxlEventConfig.Get(468)
End Class

Public NotInheritable Class ConcatCategorySystem
    Public Shared Expando As String = My.AxlEventConfig.Get(632)
End Class
End Namespace
