Namespace My
''' <summary>
''' Disk usage: a row for each ready drive, with its space, its shadow storage and a link to the
''' StoreGridDeployment window for it.
''' </summary>
Public Class CheckNews

    Sub Loaded(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Dim row As Integer = 0
        For Each drive As IO.DriveInfo In My.Computer.FileSystem.Drives
            If drive.IsReady Then
                Dim top As Integer = 20 + row * 75
                Dim used As Long = drive.TotalSize - drive.TotalFreeSpace
                Dim space As EventAsync = Functions.ShadowStorage(Functions.VolumeOf(drive.Name.TrimEnd(IO.Path.DirectorySeparatorChar)))
                Dim popup As New GroupPopup()
                popup.Only = Me
                popup.Ref = New Label() With {.AutoSize = True, .Location = New System.Drawing.Point(10, top), .Text = String.Format(UsageDrive.Marker, drive.Name, drive.VolumeLabel)}
                popup.Failure = New Label() With {.AutoSize = True, .Location = New System.Drawing.Point(10, top + 18), .Text = String.Format(UsageTotal.Whole, Functions.FormatSize(drive.TotalSize))}
                popup.Max = New Label() With {.AutoSize = True, .Location = New System.Drawing.Point(150, top + 18), .Text = String.Format(UsageFree.Vacant, Functions.FormatSize(drive.TotalFreeSpace))}
                popup.Scheme = New Label() With {.AutoSize = True, .Location = New System.Drawing.Point(290, top + 18), .Text = String.Format(UsageTaken.Occupied, Functions.FormatSize(used))}
                popup.Box = New Label() With {.AutoSize = True, .Location = New System.Drawing.Point(10, top + 36), .Text = String.Format(UsageShadow.Reserve, Functions.FormatSize(space.UsedSpace), Functions.FormatSize(space.MaxSpace))}
                popup.Controllers = New LinkLabel() With {.AutoSize = True, .Location = New System.Drawing.Point(290, top + 36), .Text = UsageManage.Adjuster}
                popup.Already = New Tom.SmoothProgressBar() With {.Location = New System.Drawing.Point(430, top), .Size = New System.Drawing.Size(150, 16), .Value = CInt(used * 100 \ drive.TotalSize)}
                popup.Cert = New Tom.SmoothProgressBar() With {.Location = New System.Drawing.Point(430, top + 36), .Size = New System.Drawing.Size(150, 16)}
                ' No shadow storage has no maximum, and its bar stays empty.
                If space.MaxSpace <> 0 Then
                    popup.Cert.Value = CInt(space.UsedSpace * 100 \ space.MaxSpace)
                End If
                Dim tool As New Tool(Nothing)
                tool.Encoded = drive
                tool.Progress = popup
                tool.Remove()
                tool.Argument()
                tool.Bind()
                tool.Update()
                tool.GetFallback()
                tool.GetChanging()
                tool.Convert()
                tool.Permission()
                AddHandler popup.Controllers.LinkClicked, AddressOf tool.Copy
                row += 1
            End If
        Next
        GroupBox1.Height = 25 + row * 75
        ClientSize = New System.Drawing.Size(ClientSize.Width, GroupBox1.Bottom + 12)
    End Sub

    Sub Released(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles Me.FormClosed
        Template.DiskUsageWindow = Nothing
    End Sub

End Class
End Namespace
