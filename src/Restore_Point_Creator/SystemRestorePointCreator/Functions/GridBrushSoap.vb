' Shows an error dialog holding the given message, stack trace and exception type, then ends the
' process after the modal dialog returns.
Imports System.Reflection
Namespace Restore_Point_Creator.SystemRestorePointCreator.Functions
Public Module GridBrushSoap

    Sub Show(ByVal message As String, ByVal stackTrace As String, ByVal exceptionType As Type)
        Dim errorDialog As New StringHandler()

        With errorDialog
            .Text = My.Surrogate.SystemScopes
            .lblHeader.Text = My.Surrogate.SystemScopes
            .StackTrace = stackTrace
            .Message = message
            ' exceptionType must not be Nothing, because ToString is called on it.
            .ExceptionType = exceptionType.ToString()
            .ShowDialog()
        End With
        ' This line runs only if ShowDialog returns without the dialog's own FormClosing handler
        ' having already killed the process.
        Process.GetCurrentProcess().Kill()
    End Sub
End Module
End Namespace
