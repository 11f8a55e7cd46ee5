Namespace My
Public Class ViewCollection
    Public MainWindow As MibControlHandler
    Public Sub New()
        InitializeComponent()
    End Sub
    Public Sub Loaded(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' If the key is absent, OpenSubKey returns Nothing and this line throws. A missing value
        ' leaves the text box empty.
        txtMaxNumber.Text = CStr(Microsoft.Win32.Registry.LocalMachine.OpenSubKey(CryptMutablesFlags.Managed, False).GetValue(ObjectSetReader.MsocbvcrEvent, Nothing))
    End Sub
    Public Sub Save(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' IsNumeric also accepts decimals and large numbers. Short.Parse below needs a whole
        ' number from -32768 to 32767.
        If IsNumeric(txtMaxNumber.Text.Trim()) Then
            ' Writing under LocalMachine needs write access to that key, so it fails for a user
            ' without it.
            Microsoft.Win32.Registry.LocalMachine.OpenSubKey(CryptMutablesFlags.Managed, True).SetValue(ObjectSetReader.MsocbvcrEvent, txtMaxNumber.Text.Trim(), Microsoft.Win32.RegistryValueKind.String)
            Microsoft.Win32.Registry.LocalMachine.OpenSubKey(CryptMutablesFlags.Managed, True).SetValue(SmuggledEndingTest.Expect, Printdlg.Record, Microsoft.Win32.RegistryValueKind.String)
            LongEvent.KeepCountEnabled = True
            With Me
                ' Setting KeepCount here makes the next Try keep this many points.
                LongEvent.KeepCount = Short.Parse(.txtMaxNumber.Text.Trim())
                .MainWindow.KeepXAmountOfRestorePointsToolStripMenuItem.Text = PerfAttributeXml.Keyid & txtMaxNumber.Text.Trim() & AttributeCallback.Setup
                .Close()
            End With
        End If
    End Sub
    Public Sub MaxNumberKeyUp(ByVal sender As Object, ByVal e As KeyEventArgs) Handles txtMaxNumber.KeyUp
        If e.KeyCode = Keys.Enter Then btnOK.PerformClick()
    End Sub
    Public Sub Cancel(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        With Me
            ' Cancel unticks the menu item and leaves the stored count unchanged.
            .MainWindow.KeepXAmountOfRestorePointsToolStripMenuItem.Checked = False
            .Close()
        End With
    End Sub
End Class
End Namespace
