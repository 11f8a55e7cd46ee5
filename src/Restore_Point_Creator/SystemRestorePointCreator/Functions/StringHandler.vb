' Error report form. The caller sets Message, StackTrace and ExceptionType, then shows it. Load
' plays the system error sound, assembles a plain-text report into the textbox, and sets the
' window icon from an embedded bitmap. A timer blinks the header, and closing the form by any
' route kills the process.
Imports System.Drawing
Imports System.Text

Namespace Restore_Point_Creator.SystemRestorePointCreator.Functions
Public Class StringHandler

    ''' <summary>
    ''' These three fields are read only in Load, so they must be assigned before the form is shown.
    ''' </summary>
    Public Message As String
    Public StackTrace As String
    Public ExceptionType As String

    ''' <summary>
    ''' Kill ends the process immediately, skipping normal application shutdown.
    ''' </summary>
    Sub EndProgram(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles Me.FormClosing
        Process.GetCurrentProcess().Kill()
    End Sub

    Sub Loaded(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        System.Media.SystemSounds.Hand.Play()
        Dim report As New StringBuilder()

        With report
            .AppendLine(My.PerformanceExpressionMore.UriHttpsys & Me.Message)
            .AppendLine(FinalizerSoap.Copy & Me.ExceptionType)
            .AppendLine()
            .Append(Args.Children)
            ' StackTrace must be set before Load. Splitting on CR alone leaves each following line
            ' starting with LF, which Trim removes.
            For Each line As String In Me.StackTrace.Split(vbCr)
                .AppendLine(line.Trim)
            Next
        End With

        ' The final Trim drops the newline left by the last AppendLine.
        txtStackTrace.Text = report.ToString().Trim
        ' New Bitmap copies the resource image. If the resource is missing, the cast yields
        ' Nothing and the constructor throws.
        Dim pictureBitmap As Bitmap = New Bitmap(CType(My.DataMetadata.ResourceManager().GetObject(OperationGeneratedEvent.SizeLength, My.DataMetadata.Culture), Bitmap))
        Dim ico As Icon = System.Drawing.Icon.FromHandle(pictureBitmap.GetHicon())
        Me.Icon = ico
        pictureBitmap.Dispose()
        ico.Dispose()
    End Sub

    ''' <summary>
    ''' Each tick flips the header's visibility, so it blinks at the timer's interval.
    ''' </summary>
    Sub Blink(ByVal sender As Object, ByVal e As EventArgs) Handles Timer1.Tick
        If lblHeader.Visible = True Then
            lblHeader.Visible = False
        Else
            lblHeader.Visible = True
        End If
    End Sub

    Sub OpenLink(ByVal sender As Object, ByVal e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' Opens the configured target through the shell.
        Process.Start(My.AssemblyVisible.AuthorityArgs)
    End Sub

End Class
End Namespace
