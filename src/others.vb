' A settings form whose button applies registry tweaks picked by three checkboxes, each checked
' box handled independently and in a fixed order (visual effects, connection limits, security
' service) while a progress bar steps toward 40. Hovering over the security checkbox shows the
' information form, and leaving it hides that form again.
Imports Microsoft.Win32


Public Class others
    
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If optimizebox.Checked = True Then
            ProgressBar1.Maximum = 40
            ProgressBar1.Minimum = 0
            ProgressBar1.Enabled = True
            ProgressBar1.Value = 10
            ProgressBar1.Value = 30
            ' An Int32 passed to SetValue with no kind is stored as a DWord, so VisualFXSetting
            ' becomes DWord 2.
            Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\VisualEffects", "VisualFXSetting", 2)
            ProgressBar1.Value = 40
        End If
        If increasemaxbox.Checked = True Then
            Dim RegisterKey As RegistryKey
            ' The key is opened read-only just to test whether it exists and is closed at once.
            RegisterKey = Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Internet Settings", False)
            If RegisterKey IsNot Nothing Then
                RegisterKey.Close()
                ProgressBar1.Value = 20
                ' SetValue opens the existing key for writing or creates it, and closes it again.
                Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Internet Settings", "MaxConnectionsPer1_0Server", 12, RegistryValueKind.DWord)
                Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Internet Settings", "MaxConnectionsPerServer", 12, RegistryValueKind.DWord)
                ProgressBar1.Value = 40
            Else
                ' Both branches write the same two values, since SetValue creates the key if it is
                ' missing.
                Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Internet Settings", "MaxConnectionsPer1_0Server", 12, RegistryValueKind.DWord)
                Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Internet Settings", "MaxConnectionsPerServer", 12, RegistryValueKind.DWord)
                ProgressBar1.Value = 40
            End If

        End If
        If enablesecuritybox.Checked = True Then
            ProgressBar1.Maximum = 40
            ProgressBar1.Minimum = 0
            ProgressBar1.Enabled = True
            ProgressBar1.Value = 10
            ProgressBar1.Value = 30
            ' This writes under HKEY_LOCAL_MACHINE, so it needs write access there; if SetValue
            ' throws, the bar stays at 30.
            Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\services\wscsvc", "Start", 2)
            ProgressBar1.Value = 40
        End If
    End Sub

    Private Sub enablesecuritybox_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles enablesecuritybox.MouseHover
        ' Label8 is made visible before showing and is not reset when the form is hidden.
        information.Label8.Visible = True
        information.Show()
    End Sub

    Private Sub enablesecuritybox_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles enablesecuritybox.MouseLeave
        information.Hide()
    End Sub

    Private Sub others_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
