Imports System.Management
Imports System.Text.RegularExpressions
Imports Microsoft.Win32
Imports System.Windows.Forms
Imports Microsoft.Win32.TaskScheduler
Imports System.Runtime.InteropServices
Imports System.Threading

Namespace Restore_Point_Creator.SystemRestorePointCreator.Functions

	''' <summary>
	''' Helpers for restore points, registry copying, waiting for process exit, and size formatting.
	''' </summary>
	Friend Module Functions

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
		Public Sub Init(ByVal SourceFolder As RegistryKey, ByVal DestFolder As RegistryKey)
			Dim s As String
			Dim arrSubValues As String() = SourceFolder.GetValueNames()
			Dim i As Integer
			' The loop runs to Length inclusive, so this check ends it before indexing past the
			' last name. A key with no values copies nothing.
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
					Init(source, dest)
				End Using
			Next i
		End Sub

#End Region

#Region "Restore Type"
		''' <summary>
		''' The numbers are not contiguous, and Set switches on the same numbers, so a change here
		''' must be matched there.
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
		''' Any number not listed, including ones outside RestoreType, gets the fallback text.
		''' </summary>
		Public Function [Set](ByVal value As Integer) As String
			Select Case value
				Case 0
					Return My.TypeCounterSum.Element

				Case 1
					Return My.ModeData.Static

				Case 6
					Return My.DescriptorChanged.Largeicon

				Case 7
					Return LocalWorker.Count

				Case 10
					Return PropertyFramework.Security

				Case 11
					Return TransformTypeCng.Body

				Case 12
					Return My.ServiceHelloSplit.Parent

				Case 13
					Return StoreEventReplacement.Full

				Case 14
					Return My.EntryData.EntryFallback

				Case 16
					Return PickupRecipient.Null

				Case Else
					Return My.AttributeOperationNews.Changed
			End Select

		End Function
#End Region

		Public Sub Contrast()
			' -10 is the default of Template.Data and turns this cleanup off entirely.
			If Template.Data <> -10 Then
				Dim count As Short
				Dim searcher As ManagementObjectSearcher = New ManagementObjectSearcher(CallbackKey.Info, TaskBinaryEntry.Cmdid)
				If searcher.Get.Count <> 0 Then
					' The surplus over the limit is what gets deleted: 12 points with a limit of
					' 10 gives 2. Below the limit the result is negative and is clamped to 0.
					count = CShort(searcher.Get.Count - Template.Data)
					If count < 0 Then
						count = 0
					End If
					If count <> 0 Then
						Dim Management As ManagementObject
						' Points are removed in the order the query returns them, stopping as soon
						' as the surplus reaches zero.
						For Each Management In searcher.Get
							If count = 0 Then
								Exit For
							End If
							count = CShort(count - 1)
							' The sequence number is read as text and parsed, so a non-numeric
							' value throws here.
							SRRemoveRestorePoint(Integer.Parse(CStr(Management(OneChunk.KeyArgument))))
						Next
					End If
				End If
				searcher.Dispose()
				searcher = Nothing
			End If
		End Sub


		Public Sub Auto(ByVal style As Integer)
			Dim ID As Integer
			ID = style
			' Kill only requests termination. The check below repeats until the process no longer
			' appears in the WMI query; a process that has already exited ends the wait.
			Try
				Process.GetProcessById(ID).Kill()
			Catch ex As ArgumentException
				Return
			End Try
			' Each retry kills again and waits another 100 ms before querying, so the recursion
			' does not spin without pause.
			Thread.Sleep(100)
			Dim processId As Integer = ID
			Dim search As ManagementObjectSearcher = New ManagementObjectSearcher(AssemblyParse.NameGrid, String.Format(My.EventSortName.Transition, processId))
			Dim stillRunning As Integer
			If search.[Get].Count = 0 Then
				search.Dispose()
				stillRunning = 0
			Else
				search.Dispose()
				stillRunning = 1
			End If
			If stillRunning <> 0 Then
				Auto(style)
			End If
		End Sub

		Public Function Validating(ByVal Descr As String, ByVal v As Functions.RestoreType, ByRef Ok As Long) As Integer
			Dim createandRun As Object
			createandRun = GetObject(My.NumericSingleSettings.Columns)
			Dim args As Object() = {Descr, v, 100}
			Dim Culturetype As Object = CallByName(createandRun, My.EventScreen.State, CallType.Get, args)
			Dim result As Short = CShort(Culturetype)
			' Resolve returns the last listed point, so it is called after the creation call to
			' pick up the new point.
			Ok = Resolve()
			Return result
		End Function


		Public Sub List()
			Dim process As Object = GetObject(EventEntry.Invalid)

			For Each process In CallByName(process, ElementSinkBit.Msaa, CallType.Get, My.StaticManager.Pane)
				If CSng(CallByName(process, My.SigStateInternal.Typeof, CallType.Get, 6, 0)) <> 0.0F Then
					MsgBox(My.CancelInfo.Task)
				End If
			Next
		End Sub


		''' <summary>
		''' Returns the sequence number of the last point the query yields, or 0 when it yields
		''' none.
		''' </summary>
		Public Function Resolve() As Integer
			Dim provision As Integer
			Dim explicit As Integer = 0
			Dim value As ManagementObjectSearcher = New ManagementObjectSearcher(CallbackKey.Info, TaskBinaryEntry.Cmdid)
			Dim points As ManagementObjectCollection = value.[Get]
			Dim [dim] As ArrayList = New ArrayList()

			If points.Count = 0 Then
				points.Dispose()
				value.Dispose()
				provision = explicit
				Return explicit
			End If
			Dim management As ManagementObject
			For Each management In points
				[dim].Add(management(OneChunk.KeyArgument).ToString())
			Next
			points.Dispose()
			value.Dispose()
			explicit = Integer.Parse(CStr([dim]([dim].Count - 1)))
			provision = explicit
			Return explicit
		End Function
#Region "Resize an image"
		''' <summary>
		''' Resizes an image to fit the given size, keeping its aspect ratio
		''' </summary>
		Public Function Page(ByVal ImgToResize As Bitmap, ByVal nWidth As Integer, ByVal nHeight As Integer) As Bitmap
			Dim nBmp = New Bitmap(nWidth, nHeight, Drawing.Imaging.PixelFormat.Format32bppArgb)
			' Example: 400x200 into 100x100 gives ratios 2 and 1, so the height becomes
			' floor(0.5*100)=50 and StartY becomes 25. The image is centred, with the unused bands
			' left transparent.
			Dim AspectRatio As Double = CDbl(ImgToResize.Width) / CDbl(ImgToResize.Height)
			Dim nBmpRatio As Double = CDbl(nBmp.Width) / CDbl(nBmp.Height)
			Dim StartX As Integer = 0
			Dim StartY As Integer = 0
			Dim ActualWidth As Integer = nBmp.Width
			Dim ActualHeight As Integer = nBmp.Height
			If nBmpRatio <> AspectRatio Then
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
			Return nBmp
		End Function

#End Region

		Public Sub Results()
			Dim Provision As String = Regex.Match(CStr(Registry.ClassesRoot.OpenSubKey(My.MessageView.Dialog).GetValue(My.Property.Owner)), Http.NetName, RegexOptions.IgnoreCase).Groups(1).Value.Replace(My.DataApplicationCert.Range, My.Property.Owner).Trim
			MsgBox(ViewNameArgs.Mouse, MsgBoxStyle.Critical, AttributeInfo.Sweep)
			Process.Start(Provision, My.ObjectProperty.Uri)
		End Sub

		Public Function Before(ByVal plugins As String) As String
			Dim carte As ManagementObject
			plugins = plugins.ToUpper
			Dim str As String = Events(plugins)
			Dim value As ManagementObjectSearcher = New ManagementObjectSearcher(AssemblyParse.NameGrid, NameCollectionBrush.Close)
			Dim str2 As String
			For Each carte In value.[Get]
				' The argument was uppercased above, so this is an exact match against the
				' uppercased text.
				If carte(Scope.Section).ToString = plugins Then
					' Nothing is returned both when no entry matches and when the matching entry
					' has no value.
					If carte(My.LogLine.Strip) = Nothing Then
						value.Dispose()
						carte.Dispose()
						Return Nothing
					End If
					str2 = CStr(carte(My.LogLine.Strip))
					str = str2
					value.Dispose()
					carte.Dispose()
					value = Nothing
					Return str2
				End If
			Next
			value.Dispose()
			Return Nothing
		End Function

		''' <summary>
		''' Scales by steps of 1024 with two decimals. For example, 1536 gives "1.5" followed by the
		''' second-tier suffix. CStr uses the current culture's decimal separator.
		''' </summary>
		Public Function Config(ByVal modules As Long) As String
			Dim str As String
			Dim str2 As String
			Dim num1 As Long = modules
			' Each upper bound is inclusive, so exactly 1024 stays in the first tier as "1024".
			' Negative counts also land here unchanged.
			If modules <= 1024.0R Then
				str = CStr(num1)
				str2 = My.IdentityInternal.Prov
			ElseIf num1 > 1024.0R And modules <= 1048576.0R Then
				str = CStr(Math.Round((modules / 1024.0R), 2))
				str2 = StreamingCellHandler.Access
			Else
				Dim num2 As Long = modules
				If modules > 1048576.0R And modules <= 1073741824.0R Then
					str = CStr(Math.Round((num2 / 1048576.0R), 2))
					str2 = My.HistoryDocument.Tls
				ElseIf num2 > 1073741824.0R And modules <= 1099511627776.0R Then
					str = CStr(Math.Round((modules / 1073741824.0R), 2))
					str2 = My.MaxEntryBind.Cxiconspacing
				Else
					Dim num3 As Long = modules
					If modules > 1099511627776.0R And modules <= 1125899906842624.0R Then
						str = CStr(Math.Round((num3 / 1099511627776.0R), 2))
						str2 = Grid.StateExtensions
					ElseIf num3 > 1125899906842624.0R And modules <= 1152921504606847000.0R Then
						str = CStr(Math.Round((modules / 1125899906842624.0R), 2))
						str2 = My.WindowWeb.Misty
					Else
						' Values above the last tier return a fixed text with no number.
						Return My.PermissionFinderResult.Box
					End If
				End If
			End If
			Return (str & str2)
		End Function

		''' <summary>
		''' The shadow storage of a volume; its fields stay empty when the query finds none.
		''' </summary>
		Public Function Size(ByVal volume As String) As EventAsync
			Dim space As New EventAsync()
			Dim searcher As ManagementObjectSearcher = New ManagementObjectSearcher(AssemblyParse.NameGrid, String.Format(StorageQuery.Shelf, volume))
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
		Public Function Spin(ByVal drive As String) As Boolean
			Dim searcher As ManagementObjectSearcher = New ManagementObjectSearcher(AssemblyParse.NameGrid, String.Format(StorageQuery.Shelf, Events(drive)))
			Dim found As Boolean = searcher.Get.Count <> 0
			searcher.Dispose()
			Return found
		End Function

		''' <summary>
		''' Sets the maximum size of the drive's shadow storage, in bytes.
		''' </summary>
		Public Sub Synchronized(ByVal drive As String, ByVal bytes As Long)
			Dim searcher As ManagementObjectSearcher = New ManagementObjectSearcher(AssemblyParse.NameGrid, String.Format(StorageQuery.Shelf, Events(drive)))
			For Each storage As ManagementObject In searcher.Get
				storage(StorageMax.Ceiling) = bytes
				storage.Put()
				storage.Dispose()
			Next
			searcher.Dispose()
		End Sub

		''' <summary>
		''' Returns "0" both when no entry matches region and when the matching entry's property is
		''' empty.
		''' </summary>
		Public Function Events(ByVal region As String) As String
			Dim carte As ManagementObject
			Dim index As ManagementObjectSearcher = New ManagementObjectSearcher(ExpressionAuditHandler.Cert)
			Dim obj3 As ManagementObjectCollection = index.Get

			For Each carte In obj3
				If region = carte(StoreKindsType.EventText) Then
					If carte(My.SignatureProvider.Trusted) = Nothing Then
						obj3.Dispose()
						index.Dispose()
						carte.Dispose()
						Return "0"
					End If
					Dim str As String = CStr(carte(My.SignatureProvider.Trusted))
					obj3.Dispose()
					index.Dispose()
					carte.Dispose()
					obj3 = Nothing
					index = Nothing
					Return str
				End If
			Next
			obj3.Dispose()
			index.Dispose()
			Return "0"
		End Function
	End Module

End Namespace
