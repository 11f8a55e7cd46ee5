Namespace Restore_Point_Creator.SystemRestorePointCreator.Functions
''' <summary>
''' The please-wait window. Its task closes it once it has set Finished.
''' </summary>
Public Class ComparerControlStage

    Public Finished As Boolean

    Sub Hold(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles Me.FormClosing
        If Not Finished Then
            e.Cancel = True
        End If
    End Sub

End Class
End Namespace
