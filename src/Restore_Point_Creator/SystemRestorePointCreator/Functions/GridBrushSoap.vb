Imports System.Reflection
Namespace Restore_Point_Creator.SystemRestorePointCreator.Functions
Public Module GridBrushSoap

    ''' <summary>
    ''' Shows the error dialog modally, then kills the process, so this method never returns
    ''' normally.
    ''' </summary>
    Sub Executable(ByVal fore As String, ByVal move As String, ByVal [public] As Type)
        Dim errorDialog As New StringHandler()

        With errorDialog
            .Text = My.Surrogate.SystemScopes
            .lblHeader.Text = My.Surrogate.SystemScopes
            Dim errorString As String = move
            .Encrypted = errorString
            .Label = fore
            .Name = [public].ToString()
            .ShowDialog()
        End With
        Process.GetCurrentProcess().Kill()
    End Sub
End Module
End Namespace
