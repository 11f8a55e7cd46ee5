Imports System.Drawing
Imports System.Text

Namespace Restore_Point_Creator.SystemRestorePointCreator.Functions
Public Class StringHandler

    Public Label As String
    Public Encrypted As String
    Public Name As String

    Sub Translate(ByVal [sub] As Object, ByVal length As FormClosingEventArgs) Handles Me.FormClosing
        ' Closing the dialog kills the process at once, so nothing queued to run after the dialog
        ' closes will execute.
        Process.GetCurrentProcess().Kill()
    End Sub

    Sub Flow(ByVal paint As Object, ByVal value As EventArgs) Handles MyBase.Load
        System.Media.SystemSounds.Hand.Play()
        Dim stack As New StringBuilder()

        With stack
            .AppendLine(My.PerformanceExpressionMore.UriHttpsys & Me.Label)
            .AppendLine(FinalizerSoap.Copy & Me.Name)
            .AppendLine()
            .Append(Args.Children)
            ' Encrypted must be set before Load. Splitting on CR alone leaves each following line
            ' starting with LF, which Trim removes.
            For Each line As String In Me.Encrypted.Split(vbCr)
                .AppendLine(line.Trim)
            Next
        End With

        txtStackTrace.Text = stack.ToString().Trim
        Dim pictureBitmap As Bitmap = New Bitmap(CType(My.DataMetadata.Get().GetObject(OperationGeneratedEvent.SizeLength, My.DataMetadata.Changed), Bitmap))
        Dim ico As Icon = System.Drawing.Icon.FromHandle(pictureBitmap.GetHicon())
        Me.Icon = ico
        pictureBitmap.Dispose()
        ico.Dispose()
    End Sub

    ''' <summary>
    ''' Each call flips the header's visibility, so repeated calls make it blink.
    ''' </summary>
    Sub [Exit](ByVal state As Object, ByVal stack As EventArgs) Handles Timer1.Tick
        If lblHeader.Visible = True Then
            lblHeader.Visible = False
        Else
            lblHeader.Visible = True
        End If
    End Sub

    Sub Create(ByVal path As Object, ByVal callback As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Process.Start(My.AssemblyVisible.AuthorityArgs)
    End Sub

End Class
End Namespace
