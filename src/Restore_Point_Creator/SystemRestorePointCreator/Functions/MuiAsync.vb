' Dialog that sets how many restore points to keep. Load reads the current count from a key under
' HKEY_LOCAL_MACHINE. OK validates the text as a Short, writes it back, and updates the shared
' Template settings and the main window's menu item. Cancel unchecks that menu item instead.
Imports System.Windows.Forms
Imports Microsoft.Win32

Namespace Restore_Point_Creator.SystemRestorePointCreator.Functions
Partial Public Class MuiAsync

    ''' <summary>
    ''' The caller must set this before the user presses OK or Cancel, because both handlers
    ''' dereference it.
    ''' </summary>
    Public MainWindow As MibControlHandler

    Sub Save(ByVal sender As Object, ByVal e As EventArgs) Handles btnOK.Click
        ' Input that Short.Parse below refuses writes nothing and leaves the dialog open.
        If Short.TryParse(txtMaxNumber.Text.Trim, Nothing) Then
            ' The key is opened writable under HKEY_LOCAL_MACHINE. If the key is absent,
            ' OpenSubKey returns Nothing and the SetValue calls throw.
            Using settings As RegistryKey = Registry.LocalMachine.OpenSubKey(My.ChannelAsync.Lresult, True)
                ' The trimmed text is stored as a string, so " 12 " is saved as "12".
                settings.SetValue(My.SchemesDeflate.Msocbvcr, txtMaxNumber.Text.Trim, RegistryValueKind.String)
                settings.SetValue(ControlAggregation.Cell, IdentityInfo.Calg, RegistryValueKind.String)
            End Using
            Template.KeepCountEnabled = True
            ' This cannot throw, because TryParse accepted the same trimmed text. Values outside
            ' -32768..32767 (such as 40000) never reach here, but "-5" does.
            Template.KeepCount = Short.Parse(txtMaxNumber.Text.Trim)
            ' The menu caption is built as prefix, count, then suffix.
            MainWindow.KeepXAmountOfRestorePointsToolStripMenuItem.Text = My.NameKorean.Version & txtMaxNumber.Text.Trim & ContextsHandler.Millis
            Me.Close()
        End If
    End Sub

    Sub MaxNumberKeyUp(ByVal sender As Object, ByVal e As KeyEventArgs) Handles txtMaxNumber.KeyUp
        If e.KeyCode = Keys.Enter Then
            ' Enter goes through Save, so it gets the same validation as clicking OK.
            btnOK.PerformClick()
        End If
    End Sub

    Sub Cancel(ByVal sender As Object, ByVal e As EventArgs) Handles btnCancel.Click
        ' Backing out leaves the keep-count option shown as unchecked.
        MainWindow.KeepXAmountOfRestorePointsToolStripMenuItem.Checked = False
        Me.Close()
    End Sub

    Sub Loaded(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Using settings As RegistryKey = Registry.LocalMachine.OpenSubKey(My.ChannelAsync.Lresult, False)
            ' The key is opened read-only. A missing value yields Nothing, which leaves the box
            ' empty.
            txtMaxNumber.Text = CStr(settings.GetValue(My.SchemesDeflate.Msocbvcr, Nothing))
        End Using
    End Sub

End Class
End Namespace
