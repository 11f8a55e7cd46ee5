Namespace My
    Public Module CharacterCounterState
        Public Sub CopyRegistryKey(target As Microsoft.Win32.RegistryKey, names As Microsoft.Win32.RegistryKey)
            Dim strValueName As String
            For Each strValueName In target.GetValueNames()
                names.SetValue(strValueName, target.GetValue(strValueName), target.GetValueKind(strValueName))
            Next
            Dim strSubKeyName As String
            For Each strSubKeyName In target.GetSubKeyNames()
                CopyRegistryKey(target.OpenSubKey(strSubKeyName), names.CreateSubKey(strSubKeyName))
            Next
        End Sub

        ''' <summary>
        ''' RemoveSurplusPoints deletes restore points until only LongEvent.KeepCount remain. While
        ''' KeepCount still holds its -10 marker, nothing is deleted.
        ''' </summary>
        Public Sub RemoveSurplusPoints()
            If LongEvent.KeepCount = -10 Then
                Exit Sub
            End If
            ' The searcher is disposed at the end, so an exception before that point leaves it
            ' undisposed.
            Dim oWSPerson2 As New System.Management.ManagementObjectSearcher(CollectionView.Net, Enh.Cache)
            Dim remove As Short
            If oWSPerson2.[Get]().Count <> 0 Then
                ' Example: 12 points with KeepCount = 5 gives remove = 7. With KeepCount = 20 the
                ' result is -8, which is clamped to 0. With KeepCount = 0 every point is removed.
                ' CShort throws OverflowException if the difference leaves the Short range.
                remove = CShort(oWSPerson2.[Get]().Count - LongEvent.KeepCount)
                If remove < 0 Then remove = CShort(0)
                If remove <> CShort(0) Then
                    Dim ItemRestorePoint As System.Management.ManagementObject
                    ' The points deleted are the first ones the query yields, so the query's order
                    ' decides which points survive. The counter drops before each delete: with
                    ' remove = 7, seven points are deleted and the loop exits at the eighth.
                    For Each ItemRestorePoint In oWSPerson2.[Get]()
                        If remove = 0 Then
                            Exit For
                        Else
                            remove -= CShort(1)
                        End If
                        ' The field must parse as an Integer, because that is the number
                        ' SRRemoveRestorePoint takes. Anything else throws here, partway through
                        ' the loop.
                        SystemRestore.SRRemoveRestorePoint(Integer.Parse(CStr(ItemRestorePoint(AxlEventPermission.Subdev))))
                    Next
                End If
            End If
            oWSPerson2.Dispose()
            oWSPerson2 = Nothing
        End Sub

        ''' <summary>
        ''' Kill can return before the process has ended. The pause and the WMI re-query repeat the
        ''' kill until the id is no longer reported. Each retry calls GetProcessById again, which
        ''' throws if no running process has that id.
        ''' </summary>
        Public Sub KillProcess(processId As Integer)
            Diagnostics.Process.GetProcessById(processId).Kill()
            System.Threading.Thread.Sleep(100)

            Dim oWMI3 As New System.Management.ManagementObjectSearcher(Window.Hot, String.Format(ServiceEvent.Complete, processId))
            If oWMI3.[Get]().Count <> 0 Then
                oWMI3.Dispose()
                KillProcess(processId)
            Else
                oWMI3.Dispose()
            End If
        End Sub

        ''' <summary>
        ''' LastRestorePoint returns the field of the last point the query yields, or 0 when the
        ''' query returns none. The field must parse as an Integer.
        ''' </summary>
        Public Function LastRestorePoint() As Integer
            Dim oWSPerson As New System.Management.ManagementObjectSearcher(CollectionView.Net, Enh.Cache)
            Dim num As Integer = 0
            Dim lstCount As New ArrayList()
            If oWSPerson.[Get]().Count <> 0 Then
                For Each ItemRestorePoint As System.Management.ManagementObject In oWSPerson.[Get]()
                    lstCount.Add(ItemRestorePoint(AxlEventPermission.Subdev).ToString())
                Next

                num = Integer.Parse(CStr(lstCount(lstCount.Count - 1)))
            End If
            Return num
        End Function

        ''' <summary>
        ''' ResizeImage fits the whole image inside width by height without distortion and centres
        ''' it. Example: a 400x300 image into 200x200 gives 200x150 drawn at y = 25. The uncovered
        ''' bands stay transparent because the new ARGB bitmap starts empty.
        ''' </summary>
        Public Function ResizeImage(img As Bitmap, ByVal width As Integer, ByVal height As Integer) As Bitmap
            Dim thumbnail As New Bitmap(width, height, System.Drawing.Imaging.PixelFormat.Format32bppArgb)
            Dim sourceRatio As Double = CDbl(img.Width) / CDbl(img.Height)
            Dim targetRatio As Double = CDbl(thumbnail.Width) / CDbl(thumbnail.Height)
            Dim offsetX As Integer = 0
            Dim offsetY As Integer = 0
            Dim newWidth As Integer = thumbnail.Width
            Dim newHeight As Integer = thumbnail.Height
            If targetRatio <> sourceRatio Then
                If targetRatio > sourceRatio Then
                    newWidth = Convert.ToInt32(Math.Floor(sourceRatio * newHeight))
                    offsetX = Convert.ToInt32(Math.Floor((thumbnail.Width - newWidth) / 2.0))
                Else
                    newHeight = Convert.ToInt32(Math.Floor(1.0 / sourceRatio * newWidth))
                    offsetY = Convert.ToInt32(Math.Floor((thumbnail.Height - newHeight) / 2.0))
                End If
            End If
            Using g As Graphics = Graphics.FromImage(thumbnail)
                g.CompositingQuality = System.Drawing.Drawing2D.CompositingQuality.HighQuality
                g.InterpolationMode = System.Drawing.Drawing2D.InterpolationMode.HighQualityBicubic
                g.PixelOffsetMode = System.Drawing.Drawing2D.PixelOffsetMode.HighQuality
                g.SmoothingMode = System.Drawing.Drawing2D.SmoothingMode.AntiAlias
                g.CompositingMode = System.Drawing.Drawing2D.CompositingMode.SourceOver
                g.DrawImage(img, offsetX, offsetY, newWidth, newHeight)
            End Using
            Return thumbnail
        End Function

        Public Sub Results()
            ' Group 1 of the regex match, after the replace and trim, is the program that gets
            ' started. The message box blocks until it is dismissed, so the start happens only
            ' afterwards.
            Dim currentVersion = System.Text.RegularExpressions.Regex.Match(CStr(Microsoft.Win32.Registry.ClassesRoot.OpenSubKey(ExceptionEnumerator.Operator).GetValue(ClassSpilled.Packets)), InfoDirectoryArray.Dnsendpoint, System.Text.RegularExpressions.RegexOptions.IgnoreCase).Groups(1).Value.Replace(MissingNativePermission.NameList, ClassSpilled.Packets).Trim()
            MsgBox(DescriptorEvent.Permission, MsgBoxStyle.Critical, RegistryAttribute.Canonical)
            Diagnostics.Process.Start(currentVersion, ValidationOperation.Download)
        End Sub

        Public Function Before(query As String) As String
            ' The query is upper-cased but the comparison below is exact. Only field values stored
            ' in upper case can match.
            query = query.ToUpper()
            Dim value = VolumeOf(query)
            Dim oWMI3 As New System.Management.ManagementObjectSearcher(Window.Hot, WindowsChanged.Parameter)
            Dim djName As System.Management.ManagementObject
            For Each djName In oWMI3.[Get]()
                If djName(StoreSpecified.NameWrite).ToString() = query Then
                    ' Under late binding, an empty string also equals Nothing, so an empty value
                    ' is treated as missing.
                    If djName(EntryAggregate.Perm) = Nothing Then
                        Return Nothing
                    Else
                        Dim result = CStr(djName(EntryAggregate.Perm))
                        value = result
                        oWMI3.Dispose()
                        djName.Dispose()
                        oWMI3 = Nothing
                        Return result
                    End If
                End If
            Next
            oWMI3.Dispose()
            Return Nothing
        End Function

        ''' <summary>
        ''' VolumeOf returns "0" both when no object matches and when the matching value is missing
        ''' or empty.
        ''' </summary>
        Public Function VolumeOf(value As String) As String
            Dim oWMI4 As New System.Management.ManagementObjectSearcher(FamilySearch.Address)
            Dim moc3 As System.Management.ManagementObjectCollection = oWMI4.[Get]()
            Dim OsInfo As System.Management.ManagementObject
            For Each OsInfo In moc3
                If value = OsInfo(ConverterElementMui.Member) Then
                    If OsInfo(SbcsCmsg.Registry) = Nothing Then
                        Return "0"
                    Else
                        Dim result = CStr(OsInfo(SbcsCmsg.Registry))
                        moc3.Dispose()
                        oWMI4.Dispose()
                        OsInfo.Dispose()
                        moc3 = Nothing
                        oWMI4 = Nothing
                        Return result
                    End If
                End If
            Next
            moc3.Dispose()
            oWMI4.Dispose()
            Return "0"
        End Function

        ''' <summary>
        ''' FormatSize formats a byte count with up to two decimals, using the current culture's
        ''' separator, plus a unit suffix. Example: 1536 gives 1.5 with the second suffix. Values up
        ''' to 1024, including 1024 itself and negatives, stay whole numbers with the first suffix.
        ''' Counts above 1024^5 return EntryData.Entry alone.
        ''' </summary>
        Public Function FormatSize(ByVal fileLen As Long) As String
            Dim ReturnSize As String = ""
            Dim sizeType = ""
            Dim fileSize As Long = fileLen
            If fileLen <= CDbl(1024) Then
                ReturnSize = CStr(fileSize)
                sizeType = FlagsEvent.ValueTaken
            ElseIf fileSize > CDbl(1024) And fileLen <= 1024 * CDbl(1024) Then
                ReturnSize = CStr(Math.Round(fileLen / CDbl(1024), 2))
                sizeType = EventOff.Dummy
            Else
                Dim fileSize1 As Long = fileLen
                If fileLen > 1024 * CDbl(1024) And fileLen <= 1024 * CDbl(1024) * CDbl(1024) Then
                    ReturnSize = CStr(Math.Round(fileSize1 / (1024 * CDbl(1024)), 2))
                    sizeType = RetrieveProcessArgs.Import
                ElseIf fileSize1 > 1024 * CDbl(1024) * CDbl(1024) And fileLen <= 1024 * CDbl(1024) * CDbl(1024) * CDbl(1024) Then
                    ReturnSize = CStr(Math.Round(fileLen / (1024 * CDbl(1024) * CDbl(1024)), 2))
                    sizeType = AttributesFormats.Deleteallitems
                Else
                    Dim fileSize3 As Long = fileLen
                    If fileLen > 1024 * CDbl(1024) * CDbl(1024) * CDbl(1024) And fileLen <= 1024 * CDbl(1024) * CDbl(1024) * CDbl(1024) * CDbl(1024) Then
                        ReturnSize = CStr(Math.Round(fileSize3 / (1024 * CDbl(1024) * CDbl(1024) * CDbl(1024)), 2))
                        sizeType = WeakType.TextLog
                    ElseIf fileSize3 > 1024 * CDbl(1024) * CDbl(1024) * CDbl(1024) * CDbl(1024) And fileLen <= 1024 * CDbl(1024) * CDbl(1024) * CDbl(1024) * CDbl(1024) * CDbl(1024) Then
                        ReturnSize = CStr(Math.Round(fileLen / (1024 * CDbl(1024) * CDbl(1024) * CDbl(1024) * CDbl(1024)), 2))
                        sizeType = AssemblyModeData.Static
                    Else
                        Return EntryData.Entry
                    End If
                End If
            End If
            Return ReturnSize + sizeType
        End Function
    End Module
End Namespace
