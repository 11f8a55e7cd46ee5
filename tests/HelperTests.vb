Imports Microsoft.Win32

''' <summary>
''' The rules of the helpers that the program rests on.
''' </summary>
Public Class HelperTests

    <Fact>
    Public Sub FormatSizeScalesByTiersOf1024()
        Assert.Equal("1024" & My.IdentityInternal.Prov, Functions.FormatSize(1024))
        Assert.Equal(CStr(1.5) & StreamingCellHandler.Access, Functions.FormatSize(1536))
        Assert.Equal(CStr(2.25) & My.MaxEntryBind.Cxiconspacing, Functions.FormatSize(2415919104L))
        Assert.Equal(My.PermissionFinderResult.Box, Functions.FormatSize(Long.MaxValue))
    End Sub

    <Fact>
    Public Sub CopyRegistryKeyCopiesValuesWithTheirKindsAndNestedSubkeys()
        Dim root As RegistryKey = Registry.CurrentUser.CreateSubKey("CopyRegistryKeyTest")
        Try
            Dim source As RegistryKey = root.CreateSubKey("Source")
            source.SetValue("Name", "text", RegistryValueKind.String)
            source.SetValue("Number", 42, RegistryValueKind.DWord)
            source.SetValue("Lines", New String() {"a", "b"}, RegistryValueKind.MultiString)
            source.CreateSubKey("Inner").CreateSubKey("Deeper").SetValue("Bytes", New Byte() {1, 2}, RegistryValueKind.Binary)
            Dim target As RegistryKey = root.CreateSubKey("Target")
            Functions.CopyRegistryKey(source, target)
            Assert.Equal("text", target.GetValue("Name"))
            Assert.Equal(RegistryValueKind.DWord, target.GetValueKind("Number"))
            Assert.Equal(42, target.GetValue("Number"))
            Assert.Equal(New String() {"a", "b"}, target.GetValue("Lines"))
            Dim deeper As RegistryKey = target.OpenSubKey("Inner").OpenSubKey("Deeper")
            Assert.Equal(RegistryValueKind.Binary, deeper.GetValueKind("Bytes"))
            Assert.Equal(New Byte() {1, 2}, deeper.GetValue("Bytes"))
        Finally
            Registry.CurrentUser.DeleteSubKeyTree("CopyRegistryKeyTest")
        End Try
    End Sub

    <Fact>
    Public Sub ResizeImageFitsAndCentresWideAndTallImages()
        Using wide As New Bitmap(400, 200), tall As New Bitmap(200, 400)
            Using g As Graphics = Graphics.FromImage(wide)
                g.Clear(Color.Red)
            End Using
            Using g As Graphics = Graphics.FromImage(tall)
                g.Clear(Color.Red)
            End Using
            ' 400x200 into 100x100 is 100x50 from y 25; 200x400 is 50x100 from x 25.
            Dim fitted As Bitmap = Functions.ResizeImage(wide, 100, 100)
            Assert.Equal(0, fitted.GetPixel(50, 20).A)
            Assert.Equal(Color.Red.ToArgb(), fitted.GetPixel(50, 30).ToArgb())
            Assert.Equal(Color.Red.ToArgb(), fitted.GetPixel(50, 70).ToArgb())
            Assert.Equal(0, fitted.GetPixel(50, 80).A)
            fitted = Functions.ResizeImage(tall, 100, 100)
            Assert.Equal(0, fitted.GetPixel(20, 50).A)
            Assert.Equal(Color.Red.ToArgb(), fitted.GetPixel(30, 50).ToArgb())
            Assert.Equal(Color.Red.ToArgb(), fitted.GetPixel(70, 50).ToArgb())
            Assert.Equal(0, fitted.GetPixel(80, 50).A)
        End Using
    End Sub

    Private Shared Function Order(ByVal comparer As IComparer, ByVal ParamArray cells As String()) As String()
        Dim rows As New List(Of ListViewItem)
        For Each cell As String In cells
            ' An empty cell stands for a row with no second column at all.
            rows.Add(If(cell = "", New ListViewItem("row"), New ListViewItem(New String() {"row", cell})))
        Next
        rows.Sort(AddressOf comparer.Compare)
        Return rows.Select(Function(row) If(row.SubItems.Count > 1, row.SubItems(1).Text, "")).ToArray()
    End Function

    Private Shared Sub AssertOrders(ByVal up As IComparer, ByVal down As IComparer)
        Assert.Equal(New String() {"9", "10", "100"}, Order(up, "100", "9", "10"))
        Assert.Equal(New String() {"100", "10", "9"}, Order(down, "9", "100", "10"))
        Assert.Equal(New String() {"2019-12-31", "2020-01-02"}, Order(up, "2020-01-02", "2019-12-31"))
        Assert.Equal(New String() {"2020-01-02", "2019-12-31"}, Order(down, "2019-12-31", "2020-01-02"))
        Assert.Equal(New String() {"", "apple", "pear"}, Order(up, "pear", "", "apple"))
        Assert.Equal(New String() {"pear", "apple", ""}, Order(down, "apple", "", "pear"))
    End Sub

    <Fact>
    Public Sub ListViewComparerOrdersNumbersDatesAndTextBothWays()
        AssertOrders(New Restore_Point_Creator.SystemRestorePointCreator.ListViewComparer(1, SortOrder.Ascending),
                     New Restore_Point_Creator.SystemRestorePointCreator.ListViewComparer(1, SortOrder.Descending))
    End Sub

    <Fact>
    Public Sub StripInternalOrdersNumbersDatesAndTextBothWays()
        ' Any order but Ascending sorts descending.
        AssertOrders(New My.StripInternal(1, SortOrder.Ascending), New My.StripInternal(1, SortOrder.None))
    End Sub

    <Fact>
    Public Sub UnixTimestampCountsSecondsFrom1970()
        Assert.Equal(946684800UL, Restore_Point_Creator.DateExtensions.toUNIXTimestamp(New Date(2000, 1, 1)))
    End Sub

    <Fact>
    Public Sub KillProcessEndsTheProcessAndReturnsOnceItHasExited()
        Dim child As Process = Process.Start(New ProcessStartInfo("sleep", "30") With {.UseShellExecute = False})
        Functions.KillProcess(child.Id)
        Assert.True(child.WaitForExit(5000))
        ' What a retry meets when the process exits after the query still listed it.
        Functions.KillProcess(child.Id)
    End Sub
End Class
