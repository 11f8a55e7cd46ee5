' Gathers system-level helpers. A restore point is created through a late-bound object obtained
' with GetObject. Restore points are read through WMI queries and removed with the native
' SRRemoveRestorePoint. A drive is first mapped to its volume with VolumeOf before its shadow
' storage is read or resized. SetRestorePoint relies on LastRestorePoint to report the new point,
' and RemoveSurplusPoints reads the shared KeepCount from Template. Other helpers copy registry
' keys, format byte counts, resize bitmaps, name restore types and end processes.
Imports System.Management
Imports System.Text.RegularExpressions
Imports Microsoft.Win32
Imports System.Windows.Forms
Imports Microsoft.Win32.TaskScheduler
Imports System.Runtime.InteropServices
Imports System.Threading

Namespace Restore_Point_Creator.SystemRestorePointCreator.Functions

	Friend Module Functions

		''' <summary>
		''' Native entry point that deletes the restore point with the given sequence number and
		''' returns a status code; RemoveSurplusPoints does not look at that code.
		''' </summary>
		<DllImport("Srclient.dll")> Public Function SRRemoveRestorePoint(ByVal index As Integer) As Integer
		End Function

#Region "Copy Registry Key"
		''' <summary>
		''' Recursively copies all values and subkeys of a registry key into another registry key.
		''' </summary>
		''' <param name="SourceFolder">
		''' 	The registry key to copy from
		''' </param>
		''' <param name="DestFolder">
		''' 	The registry key to copy into
		''' </param>
		Public Sub CopyRegistryKey(ByVal SourceFolder As RegistryKey, ByVal DestFolder As RegistryKey)
			Dim s As String
			Dim arrSubValues As String() = SourceFolder.GetValueNames()
			Dim i As Integer
			' The loop runs to Length but exits when i reaches it, so only indexes 0 to Length-1
			' are read and an empty array does nothing.
			For i = 0 To arrSubValues.Length
				If i = arrSubValues.Length Then
					Exit For
				End If
				s = arrSubValues(i)
				' Passing the value kind keeps each value's registry type instead of letting
				' SetValue infer one from the object.
				DestFolder.SetValue(s, SourceFolder.GetValue(s), SourceFolder.GetValueKind(s))
			Next
			Dim arrSubKeys As String() = SourceFolder.GetSubKeyNames()

			For i = 0 To arrSubKeys.Length
				If i = arrSubKeys.Length Then
					Exit For
				End If
				s = arrSubKeys(i)
				' Recurses once per subkey. CreateSubKey opens a destination subkey that already
				' exists, so same-named values there are overwritten rather than duplicated. Both
				' subkeys are closed once copied.
				Using source As RegistryKey = SourceFolder.OpenSubKey(s), dest As RegistryKey = DestFolder.CreateSubKey(s)
					CopyRegistryKey(source, dest)
				End Using
			Next i
		End Sub

#End Region

#Region "Restore Type"
		''' <summary>
		''' The numbers are not contiguous. RestoreTypeName has a text for each of these types.
		''' </summary>
		Public Enum RestoreType
			ApplicationInstall = 0
			ApplicationUninstall = 1
			ModifySettings = 12
			CancelledOperation = 13
			Restore = 6
			Checkpoint = 7
			DeviceDriverInstall = 10
			FirstRun = 11
			BackupRecovery = 14
			WindowsType = 16
		End Enum

		''' <summary>
		''' Each defined number maps to its own text. Any other number, such as 2 through 5, falls
		''' to Case Else and gets a shared fallback text.
		''' </summary>
		Public Function RestoreTypeName(ByVal value As Integer) As String
			Select Case value
				Case RestoreType.ApplicationInstall
					Return My.TypeCounterSum.Element

				Case RestoreType.ApplicationUninstall
					Return My.ModeData.Static

				Case RestoreType.Restore
					Return My.DescriptorChanged.Largeicon

				Case RestoreType.Checkpoint
					Return LocalWorker.Count

				Case RestoreType.DeviceDriverInstall
					Return PropertyFramework.Security

				Case RestoreType.FirstRun
					Return TransformTypeCng.Body

				Case RestoreType.ModifySettings
					Return My.ServiceHelloSplit.Parent

				Case RestoreType.CancelledOperation
					Return StoreEventReplacement.Full

				Case RestoreType.BackupRecovery
					Return My.EntryData.EntryFallback

				Case RestoreType.WindowsType
					Return PickupRecipient.Null

				Case Else
					Return My.AttributeOperationNews.Changed
			End Select

		End Function
#End Region

		Public Sub RemoveSurplusPoints()
			' -10 is the default of Template.KeepCount and turns this cleanup off entirely.
			If Template.KeepCount <> -10 Then
				Dim count As Short
				' Counting and deleting both follow the query's order, so the first points
				' returned are the ones removed.
				Dim searcher As ManagementObjectSearcher = New ManagementObjectSearcher(CallbackKey.Info, TaskBinaryEntry.Cmdid)
				If searcher.Get.Count <> 0 Then
					' Example: 12 points with KeepCount 10 gives 2, and the loop below deletes the
					' first two returned. With 8 points the difference is negative and is raised
					' to 0, so nothing is deleted.
					count = CShort(searcher.Get.Count - Template.KeepCount)
					If count < 0 Then
						count = 0
					End If
					If count <> 0 Then
						Dim point As ManagementObject
						For Each point In searcher.Get
							If count = 0 Then
								Exit For
							End If
							count = CShort(count - 1)
							' The property read here is parsed as the integer that the native call
							' removes.
							SRRemoveRestorePoint(Integer.Parse(CStr(point(OneChunk.KeyArgument))))
						Next
					End If
				End If
				searcher.Dispose()
			End If
		End Sub


		Public Sub KillProcess(ByVal processId As Integer)
			' Kill only requests termination. The check below repeats until the process no longer
			' appears in the WMI query; a process that has already exited ends the wait.
			Try
				Process.GetProcessById(processId).Kill()
			Catch ex As ArgumentException
				' GetProcessById throws ArgumentException for an id that no longer exists, so
				' there is nothing left to end.
				Return
			End Try
			' Gives the termination a moment before the check. If the query still finds the
			' process, the method calls itself, which kills and waits again.
			Thread.Sleep(100)
			Dim search As ManagementObjectSearcher = New ManagementObjectSearcher(AssemblyParse.NameGrid, String.Format(My.EventSortName.Transition, processId))
			If search.[Get].Count = 0 Then
				search.Dispose()
			Else
				search.Dispose()
				KillProcess(processId)
			End If
		End Sub

		Public Function SetRestorePoint(ByVal description As String, ByVal pointType As Functions.RestoreType, ByRef sequence As Long) As Integer
			Dim restore As Object = GetObject(My.NumericSingleSettings.Columns)
			' Passes the description, the restore type as its enum number and a fixed third value
			' to the member named by the setting.
			Dim args As Object() = {description, pointType, 100}
			' CallByName with CallType.Get invokes that member with these arguments. Its result is
			' narrowed to Short before being returned as Integer.
			Dim result As Short = CShort(CallByName(restore, My.EventScreen.State, CallType.Get, args))
			' LastRestorePoint returns the last listed point, so it is called after the creation
			' call to pick up the new point.
			sequence = LastRestorePoint()
			Return result
		End Function


		Public Sub List()
			Dim process As Object = GetObject(EventEntry.Invalid)

			For Each process In CallByName(process, ElementSinkBit.Msaa, CallType.Get, My.StaticManager.Pane)
				' For each returned item, the member is called with 6 and 0. Each item whose
				' result, converted to Single, is nonzero shows its own message box.
				If CSng(CallByName(process, My.SigStateInternal.Typeof, CallType.Get, 6, 0)) <> 0.0F Then
					MsgBox(My.CancelInfo.Task)
				End If
			Next
		End Sub


		''' <summary>
		''' Collects the property of every point the query returns and keeps only the last, so the
		''' answer follows the query's order. It returns 0 when no point exists, and parsing throws
		''' if that last value is not a whole number.
		''' </summary>
		Public Function LastRestorePoint() As Integer
			Dim searcher As ManagementObjectSearcher = New ManagementObjectSearcher(CallbackKey.Info, TaskBinaryEntry.Cmdid)
			Dim points As ManagementObjectCollection = searcher.[Get]
			Dim numbers As ArrayList = New ArrayList()

			If points.Count = 0 Then
				points.Dispose()
				searcher.Dispose()
				Return 0
			End If
			Dim point As ManagementObject
			For Each point In points
				numbers.Add(point(OneChunk.KeyArgument).ToString())
			Next
			points.Dispose()
			searcher.Dispose()
			Return Integer.Parse(CStr(numbers(numbers.Count - 1)))
		End Function
#Region "Resize an image"
		''' <summary>
		''' Resizes an image to fit the given size, keeping its aspect ratio
		''' </summary>
		Public Function ResizeImage(ByVal ImgToResize As Bitmap, ByVal nWidth As Integer, ByVal nHeight As Integer) As Bitmap
			Dim nBmp = New Bitmap(nWidth, nHeight, Drawing.Imaging.PixelFormat.Format32bppArgb)
			' Example: a 400x200 source (ratio 2.0) drawn into 100x100 (ratio 1.0) takes the Else
			' branch. The height becomes floor(0.5*100)=50 and StartY becomes floor(50/2)=25, so
			' the image sits centred with unfilled rows above and below.
			Dim AspectRatio As Double = ImgToResize.Width / ImgToResize.Height
			Dim nBmpRatio As Double = nBmp.Width / nBmp.Height
			Dim StartX As Integer = 0
			Dim StartY As Integer = 0
			Dim ActualWidth As Integer = nBmp.Width
			Dim ActualHeight As Integer = nBmp.Height
			' Equal ratios skip both branches, and the image fills the whole target.
			If nBmpRatio <> AspectRatio Then
				' A target wider in ratio than the source keeps full height and narrows the width.
				' For example, a 100x200 source drawn into 100x100 gives a width of 50 at StartX
				' 25.
				If nBmpRatio > AspectRatio Then
					ActualWidth = System.Convert.ToInt32(Math.Floor(AspectRatio * ActualHeight))
					StartX = System.Convert.ToInt32(Math.Floor((nBmp.Width - ActualWidth) / 2.0R))
				Else
					ActualHeight = System.Convert.ToInt32(Math.Floor((1.0R / AspectRatio) * ActualWidth))
					StartY = System.Convert.ToInt32(Math.Floor((nBmp.Height - ActualHeight) / 2.0R))
				End If
			End If
			Using g As Graphics = Graphics.FromImage(nBmp)
				g.CompositingQuality = Drawing2D.CompositingQuality.HighQuality
				g.InterpolationMode = Drawing2D.InterpolationMode.HighQualityBicubic
				g.PixelOffsetMode = Drawing2D.PixelOffsetMode.HighQuality
				g.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
				g.CompositingMode = Drawing2D.CompositingMode.SourceOver
				g.DrawImage(ImgToResize, StartX, StartY, ActualWidth, ActualHeight)
			End Using
			' The returned bitmap is newly created; the source bitmap is only read.
			Return nBmp
		End Function

#End Region

		Public Sub Results()
			' Reads a value from a key under HKEY_CLASSES_ROOT and takes the first capture group
			' of the regex match. A substring is then replaced and the result trimmed, giving the
			' program path. A missing key makes OpenSubKey return Nothing, and the chain then
			' throws.
			Dim program As String = Regex.Match(CStr(Registry.ClassesRoot.OpenSubKey(My.MessageView.Dialog).GetValue(My.Property.Owner)), Http.NetName, RegexOptions.IgnoreCase).Groups(1).Value.Replace(My.DataApplicationCert.Range, My.Property.Owner).Trim
			' The message box is modal, so the program starts only after the user dismisses it.
			MsgBox(ViewNameArgs.Mouse, MsgBoxStyle.Critical, AttributeInfo.Sweep)
			Process.Start(program, My.ObjectProperty.Uri)
		End Sub

		Public Function Before(ByVal drive As String) As String
			Dim entry As ManagementObject
			' The drive is uppercased before the exact, case-sensitive comparison with each
			' entry's property.
			drive = drive.ToUpper
			Dim volume As String = VolumeOf(drive)
			Dim searcher As ManagementObjectSearcher = New ManagementObjectSearcher(AssemblyParse.NameGrid, NameCollectionBrush.Close)
			Dim result As String
			For Each entry In searcher.[Get]
				' The first entry whose property equals the drive decides the result. A null value
				' there gives Nothing, the same as no match.
				If entry(Scope.Section).ToString = drive Then
					If entry(My.LogLine.Strip) = Nothing Then
						searcher.Dispose()
						entry.Dispose()
						Return Nothing
					End If
					result = CStr(entry(My.LogLine.Strip))
					searcher.Dispose()
					entry.Dispose()
					Return result
				End If
			Next
			searcher.Dispose()
			Return Nothing
		End Function

		Public Function FormatSize(ByVal bytes As Long) As String
			Dim number As String
			Dim unit As String
			' Each tier is a power of 1024 and includes its upper bound, so exactly 1024 stays in
			' the first tier. Example: 1536 fails the first test, passes the second and becomes
			' 1536/1024 = 1.5 with the second unit.
			If bytes <= 1024.0R Then
				number = CStr(bytes)
				unit = My.IdentityInternal.Prov
			ElseIf bytes > 1024.0R And bytes <= 1048576.0R Then
				' Rounded to two decimals and converted with CStr, so the decimal separator
				' follows the current culture.
				number = CStr(Math.Round((bytes / 1024.0R), 2))
				unit = StreamingCellHandler.Access
			Else
				If bytes > 1048576.0R And bytes <= 1073741824.0R Then
					number = CStr(Math.Round((bytes / 1048576.0R), 2))
					unit = My.HistoryDocument.Tls
				ElseIf bytes > 1073741824.0R And bytes <= 1099511627776.0R Then
					number = CStr(Math.Round((bytes / 1073741824.0R), 2))
					unit = My.MaxEntryBind.Cxiconspacing
				Else
					If bytes > 1099511627776.0R And bytes <= 1125899906842624.0R Then
						number = CStr(Math.Round((bytes / 1099511627776.0R), 2))
						unit = Grid.StateExtensions
					ElseIf bytes > 1125899906842624.0R And bytes <= 1152921504606847000.0R Then
						number = CStr(Math.Round((bytes / 1125899906842624.0R), 2))
						unit = My.WindowWeb.Misty
					Else
						' Values above the last bound return a fixed text with no number.
						Return My.PermissionFinderResult.Box
					End If
				End If
			End If
			Return (number & unit)
		End Function

		''' <summary>
		''' The shadow storage of a volume; its fields stay empty when the query finds none.
		''' </summary>
		Public Function ShadowStorage(ByVal volume As String) As EventAsync
			Dim space As New EventAsync()
			Dim searcher As ManagementObjectSearcher = New ManagementObjectSearcher(AssemblyParse.NameGrid, String.Format(StorageQuery.Shelf, volume))
			' When several storages match, each pass overwrites the fields, so the last one
			' returned wins.
			For Each storage As ManagementObject In searcher.Get
				space.Volume = CStr(storage(StorageVolume.Plate))
				space.DiffVolume = CStr(storage(StorageDiffVolume.Spare))
				space.AllocatedSpace = CLng(storage(StorageAllocated.Taken))
				space.MaxSpace = CLng(storage(StorageMax.Ceiling))
				space.UsedSpace = CLng(storage(StorageUsed.Spent))
				storage.Dispose()
			Next
			searcher.Dispose()
			Return space
		End Function

		''' <summary>
		''' Whether the drive's volume has shadow storage.
		''' </summary>
		Public Function HasShadowStorage(ByVal drive As String) As Boolean
			Dim searcher As ManagementObjectSearcher = New ManagementObjectSearcher(AssemblyParse.NameGrid, String.Format(StorageQuery.Shelf, VolumeOf(drive)))
			Dim found As Boolean = searcher.Get.Count <> 0
			searcher.Dispose()
			Return found
		End Function

		''' <summary>
		''' Sets the maximum size of the drive's shadow storage, in bytes.
		''' </summary>
		Public Sub SetShadowStorageSize(ByVal drive As String, ByVal bytes As Long)
			Dim searcher As ManagementObjectSearcher = New ManagementObjectSearcher(AssemblyParse.NameGrid, String.Format(StorageQuery.Shelf, VolumeOf(drive)))
			For Each storage As ManagementObject In searcher.Get
				' Each matching storage gets the new maximum, and Put writes the change back;
				' without Put the assignment would stay local to the object.
				storage(StorageMax.Ceiling) = bytes
				storage.Put()
				storage.Dispose()
			Next
			searcher.Dispose()
		End Sub

		''' <summary>
		''' Returns "0" both when no entry matches the drive and when the matching entry's property is
		''' empty.
		''' </summary>
		Public Function VolumeOf(ByVal drive As String) As String
			Dim entry As ManagementObject
			Dim searcher As ManagementObjectSearcher = New ManagementObjectSearcher(ExpressionAuditHandler.Cert)
			Dim entries As ManagementObjectCollection = searcher.Get

			For Each entry In entries
				' Compares the drive string with the property value; the first match ends the
				' search.
				If drive = entry(StoreKindsType.EventText) Then
					If entry(My.SignatureProvider.Trusted) = Nothing Then
						entries.Dispose()
						searcher.Dispose()
						entry.Dispose()
						Return "0"
					End If
					Dim volume As String = CStr(entry(My.SignatureProvider.Trusted))
					entries.Dispose()
					searcher.Dispose()
					entry.Dispose()
					Return volume
				End If
			Next
			entries.Dispose()
			searcher.Dispose()
			Return "0"
		End Function
	End Module

End Namespace
