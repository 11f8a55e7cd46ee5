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
                popup.Window = Me
                popup.DriveLabel = New Label() With {.AutoSize = True, .Location = New System.Drawing.Point(10, top), .Text = String.Format(UsageDrive.Marker, drive.Name, drive.VolumeLabel)}
                popup.TotalLabel = New Label() With {.AutoSize = True, .Location = New System.Drawing.Point(10, top + 18), .Text = String.Format(UsageTotal.Whole, Functions.FormatSize(drive.TotalSize))}
                popup.FreeLabel = New Label() With {.AutoSize = True, .Location = New System.Drawing.Point(150, top + 18), .Text = String.Format(UsageFree.Vacant, Functions.FormatSize(drive.TotalFreeSpace))}
                popup.UsedLabel = New Label() With {.AutoSize = True, .Location = New System.Drawing.Point(290, top + 18), .Text = String.Format(UsageTaken.Occupied, Functions.FormatSize(used))}
                popup.ShadowLabel = New Label() With {.AutoSize = True, .Location = New System.Drawing.Point(10, top + 36), .Text = String.Format(UsageShadow.Reserve, Functions.FormatSize(space.UsedSpace), Functions.FormatSize(space.MaxSpace))}
                popup.ManageLink = New LinkLabel() With {.AutoSize = True, .Location = New System.Drawing.Point(290, top + 36), .Text = UsageManage.Adjuster}
                popup.DriveBar = New Tom.SmoothProgressBar() With {.Location = New System.Drawing.Point(430, top), .Size = New System.Drawing.Size(150, 16), .Value = CInt(used * 100 \ drive.TotalSize)}
                popup.ShadowBar = New Tom.SmoothProgressBar() With {.Location = New System.Drawing.Point(430, top + 36), .Size = New System.Drawing.Size(150, 16)}
                ' No shadow storage has no maximum, and its bar stays empty.
                If space.MaxSpace <> 0 Then
                    popup.ShadowBar.Value = CInt(space.UsedSpace * 100 \ space.MaxSpace)
                End If
                Dim tool As New Tool(Nothing)
                tool.Drive = drive
                tool.Row = popup
                tool.AddDriveLabel()
                tool.AddTotalLabel()
                tool.AddFreeLabel()
                tool.AddUsedLabel()
                tool.AddShadowLabel()
                tool.AddManageLink()
                tool.AddDriveBar()
                tool.AddShadowBar()
                AddHandler popup.ManageLink.LinkClicked, AddressOf tool.ManageClicked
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
