Imports Microsoft.Win32

Partial Public Class LanreRio_Pages
    Inherits System.Windows.Forms.Form


#Region "Vista32/64/Both OS Allow/Deny Unsigned Drivers"

    'Unsigned Drivers - Allow
    Private Sub Button_UnsignedAllow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_UnsignedAllow.Click

        'Test for Proper OS
        Dim OS_Choice As Integer = LanreRio_Functions.OS_Check()

        'Bail Out if Wrong OS
        If OS_Choice <> 6000 Then
            ' Only an OS_Check result of exactly 6000 is accepted here. The UAC handlers below
            ' also accept 6001 and 6002. On any other value nothing is changed.
            My.Forms.WelmeMex.Message_Wrong_OS()

        Else
            'Begin Try Statement
            Try

                ' Shell returns once bcdedit has started and does not wait for it to finish. The
                ' success and reboot messages therefore mean only that the process launched. If
                ' bcdedit itself rejects the command, nothing here notices. The Catch only sees a
                ' failure to start it.
                Shell("bcdedit -set loadoptions DDISABLE_INTEGRITY_CHECKS", AppWinStyle.MinimizedFocus)

                'Report Successful Operation
                My.Forms.WelmeMex.Message_Status_Success()
                ' The reboot notice follows the success message because boot options set through
                ' bcdedit apply only at the next start.
                My.Forms.WelmeMex.Message_Reboot_Required()

            Catch ex As Exception          'Notify Human
                'Report Unsuccessful Operation
                My.Forms.WelmeMex.Message_Status_Fail()

            End Try

        End If
    End Sub

    'Unsigned Drivers - Deny
    Private Sub Button_UnsignedDeny_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_UnsignedDeny.Click

        'Test for Proper OS
        Dim OS_Choice As Integer = LanreRio_Functions.OS_Check()

        'Bail Out if Wrong OS
        If OS_Choice <> 6000 Then
            ' This uses the same single-value check as the Allow handler, so both directions are
            ' offered on the same systems.
            My.Forms.WelmeMex.Message_Wrong_OS()

        Else
            'Begin Try Statement
            Try
                ' If loadoptions was never set, bcdedit reports an error in its own window.
                ' Because Shell does not wait, success is still shown.
                Shell("bcdedit -deletevalue loadoptions", AppWinStyle.MinimizedFocus)

                'Report Successful Operation
                My.Forms.WelmeMex.Message_Status_Success()
                ' The reboot notice is needed here too, because removing the boot option also
                ' takes effect only after a restart.
                My.Forms.WelmeMex.Message_Reboot_Required()

            Catch ex As Exception          'Notify Human
                'Report Unsuccessful Operation
                My.Forms.WelmeMex.Message_Status_Fail()

            End Try

        End If
    End Sub

    'Vista-32/64 - Open Info
    Private Sub LinkLabel_VistaX64_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel_VistaX64.LinkClicked

        ' Errors from opening the link are swallowed, for example when no browser is associated,
        ' so a failed link click never shows a message or stops the form.
        Try
            System.Diagnostics.Process.Start("http://tweaks.example/?page_id=506")

        Catch ex As Exception

        End Try

    End Sub

#End Region


#Region "Windows 2000 Classic Control Panel Applet"

    'Windows 2000 Classic Control Panel - Add
    Private Sub Button_CP_Add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_CP_Add.Click

        'Test for Proper OS
        Dim OS_Choice As Integer = LanreRio_Functions.OS_Check()

        'Bail Out if Wrong OS
        If OS_Choice < 2600 Or OS_Choice > 6002 Then
            ' The accepted range is 2600 through 6002 inclusive. Add and Remove use the same range
            ' so anything added can later be removed.
            My.Forms.WelmeMex.Message_Wrong_OS()

        Else
            'Begin Try Statement
            Try

                'Classes Root
                Registry.ClassesRoot.CreateSubKey("CLSID\{98641F47-8C25-4936-BEE4-C2CE1298969D}")
                ' CreateSubKey opens the key if it already exists, so running Add again overwrites
                ' the values instead of failing. Its returned key is discarded and the key is
                ' reopened writable here.
                Dim XyC1a As RegistryKey = Registry.ClassesRoot.OpenSubKey("CLSID\{98641F47-8C25-4936-BEE4-C2CE1298969D}", True)
                XyC1a.SetValue("", "User Accounts (Classic)")
                XyC1a.SetValue("InfoTip", "Starts the Windows 2000 style User Accounts dialog.")

                ' The DefaultIcon key is created before it is opened, because OpenSubKey returns
                ' Nothing for a missing key. Using that Nothing would raise an exception and show
                ' the failure message.
                Registry.ClassesRoot.CreateSubKey("CLSID\{98641F47-8C25-4936-BEE4-C2CE1298969D}\DefaultIcon")
                Dim XyC1b As RegistryKey = Registry.ClassesRoot.OpenSubKey("CLSID\{98641F47-8C25-4936-BEE4-C2CE1298969D}\DefaultIcon", True)
                XyC1b.SetValue("", "%SystemRoot%\\\\System32\\\\shell32.dll,111")

                Registry.ClassesRoot.CreateSubKey("CLSID\{98641F47-8C25-4936-BEE4-C2CE1298969D}\Shell")
                ' Each level is created in turn, parent first, down to the command key.
                Registry.ClassesRoot.CreateSubKey("CLSID\{98641F47-8C25-4936-BEE4-C2CE1298969D}\Shell\Open")
                Registry.ClassesRoot.CreateSubKey("CLSID\{98641F47-8C25-4936-BEE4-C2CE1298969D}\Shell\Open\command")
                Dim XyC1c As RegistryKey = Registry.ClassesRoot.OpenSubKey("CLSID\{98641F47-8C25-4936-BEE4-C2CE1298969D}\Shell\Open\command", True)
                XyC1c.SetValue("", "Control Userpasswords2")

                'Local Machine
                Registry.LocalMachine.CreateSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Explorer\ControlPanel\NameSpace\{98641F47-8C25-4936-BEE4-C2CE1298969D}")
                ' The NameSpace entry under LocalMachine is what makes Control Panel list the
                ' CLSID defined above. Without it, the ClassesRoot keys alone show nothing.
                Dim XyC2 As RegistryKey = Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Explorer\ControlPanel\NameSpace\{98641F47-8C25-4936-BEE4-C2CE1298969D}", True)
                XyC2.SetValue("", "Add the Windows 2000 style User Accounts to Control Panel")

                'Close Open Keys
                XyC1a.Close()
                XyC1b.Close()
                XyC2.Close()

                'Report Successful Operation
                My.Forms.WelmeMex.Message_Status_Success()

            Catch ex As Exception          'Notify Human
                'Report Unsuccessful Operation
                My.Forms.WelmeMex.Message_Status_Fail()

            End Try

        End If
    End Sub

    'Windows 2000 Classic Control Panel - Remove
    Private Sub Button_CP_Remove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_CP_Remove.Click

        'Test for Proper OS
        Dim OS_Choice As Integer = LanreRio_Functions.OS_Check()

        'Bail Out if Wrong OS
        If OS_Choice < 2600 Or OS_Choice > 6002 Then
            ' DeleteSubKeyTree throws when the key is absent. Removing twice, or removing before
            ' adding, therefore reports failure. If the ClassesRoot delete throws, the
            ' LocalMachine entry is left in place.
            My.Forms.WelmeMex.Message_Wrong_OS()

        Else
            'Begin Try Statement
            Try

                'Classes Root
                Registry.ClassesRoot.DeleteSubKeyTree("CLSID\{98641F47-8C25-4936-BEE4-C2CE1298969D}")

                'Local Machine
                Registry.LocalMachine.DeleteSubKeyTree("SOFTWARE\Microsoft\Windows\CurrentVersion\Explorer\ControlPanel\NameSpace\{98641F47-8C25-4936-BEE4-C2CE1298969D}")

                'Report Successful Operation
                My.Forms.WelmeMex.Message_Status_Success()

            Catch ex As Exception          'Notify Human
                'Report Unsuccessful Operation
                My.Forms.WelmeMex.Message_Status_Fail()

            End Try
        End If
    End Sub

    'Windows 2000 Classic Control Panel - Open Info
    Private Sub LinkLabel_ControlPanel_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel_ControlPanel.LinkClicked

        ' Errors are swallowed here, the same way as the other info links.
        Try
            System.Diagnostics.Process.Start("http://tweaks.example/?page_id=537")

        Catch ex As Exception

        End Try

    End Sub

#End Region


#Region "Windows 2000-XP Tweak UI & Win7 Network Connections"


    Private Sub Button_NetworkC_Add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_NetworkC_Add.Click

        'Test for Proper OS
        Dim OS_Choice As Integer = LanreRio_Functions.OS_Check()

        'Bail Out if Wrong OS
        If OS_Choice < 6000 And OS_Choice <= 6002 Then
            My.Forms.WelmeMex.Message_Wrong_OS()

        Else
            'Begin Try Statement
            Try

                ' OpenSubKey returns Nothing when the "don't load" key does not exist. The call
                ' below then throws and the failure message is shown.
                Dim WinX As RegistryKey = Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Control Panel\don't load", True)
                ' Passing True makes DeleteValue throw when ncpa.cpl is not listed. Clicking Add
                ' when the entry is already absent reports failure. Add removes the entry and
                ' Remove writes it, so the button names describe the applet and not the value.
                WinX.DeleteValue("ncpa.cpl", True)

                'Close Open Keys
                WinX.Close()

                'Report Successful Operation
                My.Forms.WelmeMex.Message_Status_Success()

            Catch ex As Exception          'Notify Human
                'Report Unsuccessful Operation
                My.Forms.WelmeMex.Message_Status_Fail()

            End Try
        End If
    End Sub

    Private Sub Button_NetworkC_Remove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_NetworkC_Remove.Click

        'Test for Proper OS
        Dim OS_Choice As Integer = LanreRio_Functions.OS_Check()

        'Bail Out if Wrong OS
        If OS_Choice < 6000 And OS_Choice <= 6002 Then
            My.Forms.WelmeMex.Message_Wrong_OS()

        Else
            'Begin Try Statement
            Try

                Dim WinY As RegistryKey = Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Control Panel\don't load", True)
                ' Only the value name matters under "don't load", so the data is an empty string.
                ' Writing it again simply overwrites the existing value.
                WinY.SetValue("ncpa.cpl", "", Microsoft.Win32.RegistryValueKind.String)

                'Close Open Keys
                WinY.Close()

                'Report Successful Operation
                My.Forms.WelmeMex.Message_Status_Success()

            Catch ex As Exception          'Notify Human
                'Report Unsuccessful Operation
                My.Forms.WelmeMex.Message_Status_Fail()

            End Try
        End If
    End Sub

    'Windows 2000-XP Tweak UI - Add
    Private Sub Button_TweakUI_Add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_TweakUI_Add.Click

        'Test for Proper OS
        Dim OS_Choice As Integer = LanreRio_Functions.OS_Check()

        'Bail Out if Wrong OS
        If OS_Choice < 2600 Or OS_Choice > 3790 Then
            ' The accepted range is 2600 through 3790 inclusive. The Remove handler checks the
            ' same range.
            My.Forms.WelmeMex.Message_Wrong_OS()

        Else
            'Begin Try Statement
            Try

                ' If SystemRoot is unset, Environ returns an empty string and the path becomes
                ' "\System32\TweakUI.exe". The File.Exists check below then decides whether
                ' anything is written.
                Dim Sys_Root As String = Environ("SystemRoot")
                Dim TweakUI_Path As String = Sys_Root & "\System32\TweakUI.exe"

                ' Nothing is written to the registry unless the executable is present. This keeps
                ' Control Panel from getting an entry whose icon path points to a missing file.
                If System.IO.File.Exists(TweakUI_Path) Then

                    'Classes Root
                    Dim TUI As RegistryKey = Registry.ClassesRoot.OpenSubKey("CLSID", True)
                    ' The CLSID key is created from the opened parent and then closed. It is
                    ' reopened by full path below to get a writable handle.
                    TUI.CreateSubKey("{D14ED2E1-C75B-443c-BD7C-FC03B2F08C17}")
                    TUI.Close()

                    TUI = Registry.ClassesRoot.OpenSubKey("CLSID\{D14ED2E1-C75B-443c-BD7C-FC03B2F08C17}", True)
                    TUI.SetValue("", "Tweak UI", Microsoft.Win32.RegistryValueKind.String)
                    TUI.SetValue("InfoTip", "Starts the Tweak UI program to customize advanced options in Windows.", Microsoft.Win32.RegistryValueKind.String)
                    TUI.CreateSubKey("DefaultIcon")
                    TUI.CreateSubKey("ShellFolder")
                    TUI.CreateSubKey("Shell")
                    TUI.CreateSubKey("Shell\Open")
                    TUI.CreateSubKey("Shell\Open\Command")
                    TUI.Close()

                    TUI = Registry.ClassesRoot.OpenSubKey("CLSID\{D14ED2E1-C75B-443c-BD7C-FC03B2F08C17}\DefaultIcon", True)
                    ' With SystemRoot set to C:\Windows this stores
                    ' "C:\Windows\System32\TweakUI.exe,0", which means icon index 0 inside the
                    ' executable.
                    TUI.SetValue("", TweakUI_Path & ",0", Microsoft.Win32.RegistryValueKind.String)
                    TUI.Close()

                    TUI = Registry.ClassesRoot.OpenSubKey("CLSID\{D14ED2E1-C75B-443c-BD7C-FC03B2F08C17}\Shell\Open\command", True)
                    ' The open command names the program without a path, so launching depends on
                    ' tweakui.exe being found by name. Only the icon uses the full path.
                    TUI.SetValue("", "tweakui.exe", Microsoft.Win32.RegistryValueKind.String)
                    TUI.Close()

                    TUI = Registry.ClassesRoot.OpenSubKey("CLSID\{D14ED2E1-C75B-443c-BD7C-FC03B2F08C17}\ShellFolder", True)
                    ' With RegistryValueKind.DWord, the string "48" is converted to the number 48
                    ' before it is stored.
                    TUI.SetValue("Attributes", "48", Microsoft.Win32.RegistryValueKind.DWord)
                    TUI.Close()

                    'Local Machine
                    TUI = Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Explorer\ControlPanel\NameSpace", True)
                    ' As with the CLSID, the NameSpace entry is what lists the item in Control
                    ' Panel.
                    TUI.CreateSubKey("{D14ED2E1-C75B-443c-BD7C-FC03B2F08C17}")
                    TUI.Close()

                    TUI = Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Explorer\ControlPanel\NameSpace\{D14ED2E1-C75B-443c-BD7C-FC03B2F08C17}", True)
                    TUI.SetValue("", "Add Tweak UI to Control Panel", Microsoft.Win32.RegistryValueKind.String)
                    TUI.Close()

                    'Report Successful Operation
                    My.Forms.WelmeMex.Message_Status_Success()

                Else
                    ' vbLf adds the line breaks. This branch writes nothing, and it shows neither
                    ' the success nor the failure message.
                    MessageBox.Show("TweakUI.exe not found." & vbLf & vbLf & "Have you downloaded and installed it yet?", "TweakUI Not Found!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                End If

            Catch ex As Exception          'Notify Human
                'Report Unsuccessful Operation
                My.Forms.WelmeMex.Message_Status_Fail()

            End Try
        End If
    End Sub

    'Windows 2000-XP Tweak UI - Remove
    Private Sub Button_TweakUI_Remove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_TweakUI_Remove.Click

        'Test for Proper OS
        Dim OS_Choice As Integer = LanreRio_Functions.OS_Check()

        'Bail Out if Wrong OS
        If OS_Choice < 2600 Or OS_Choice > 3790 Then
            ' DeleteSubKeyTree throws if Tweak UI was never added, and that is reported as
            ' failure.
            My.Forms.WelmeMex.Message_Wrong_OS()

        Else
            'Begin Try Statement
            Try

                'Classes Root
                Registry.ClassesRoot.DeleteSubKeyTree("CLSID\{D14ED2E1-C75B-443c-BD7C-FC03B2F08C17}")

                'Local Machine
                Registry.LocalMachine.DeleteSubKeyTree("SOFTWARE\Microsoft\Windows\CurrentVersion\Explorer\ControlPanel\NameSpace\{D14ED2E1-C75B-443c-BD7C-FC03B2F08C17}")

                'Report Successful Operation
                My.Forms.WelmeMex.Message_Status_Success()

            Catch ex As Exception          'Notify Human
                'Report Unsuccessful Operation
                My.Forms.WelmeMex.Message_Status_Fail()

            End Try
        End If
    End Sub

    'Windows 2000-Vista - Open Info
    Private Sub LinkLabel_PowerToys_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel_PowerToys.LinkClicked

        ' Errors are swallowed here, the same way as the other info links.
        Try
            System.Diagnostics.Process.Start("http://www.microsoft.com/windowsxp/downloads/powertoys/xppowertoys.mspx")

        Catch ex As Exception

        End Try

    End Sub

#End Region


#Region "Windows XP Professional 32-bit Only - ASPNET Service Account - Show/Hide"

    'WindowsXP-32 Professional - Hide ASPNET Service Account
    Private Sub Button_ASP_Hide_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_ASP_Hide.Click

        'Test for Proper OS
        Dim OS_Choice As Integer = LanreRio_Functions.OS_Check()

        'Bail Out if Wrong OS
        If OS_Choice <> 2600 Then
            ' This handler runs only when OS_Check returns exactly 2600.
            My.Forms.WelmeMex.Message_Wrong_OS()

        Else
            'Begin Try Statement
            Try

                ' Registry key names are not case sensitive, so "Software" here and "SOFTWARE" in
                ' the Show handler open the same key. OpenSubKey returns Nothing if UserList is
                ' missing, and that ends in the failure message.
                Dim WinXP As RegistryKey = Registry.LocalMachine.OpenSubKey("Software\Microsoft\Windows NT\CurrentVersion\Winlogon\SpecialAccounts\UserList", True)
                ' The string "00000000" is stored as DWORD 0. Following the button names, 0 hides
                ' the account and 1 shows it.
                WinXP.SetValue("ASPNET", "00000000", Microsoft.Win32.RegistryValueKind.DWord)

                'Close Open Keys
                WinXP.Close()

                'Report Successful Operation
                My.Forms.WelmeMex.Message_Status_Success()

            Catch ex As Exception          'Notify Human
                'Report Unsuccessful Operation
                My.Forms.WelmeMex.Message_Status_Fail()

            End Try

        End If
    End Sub

    'WindowsXP-32 Professional - Show ASPNET Service Account
    Private Sub Button_ASP_Show_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_ASP_Show.Click

        'Test for Proper OS
        Dim OS_Choice As Integer = LanreRio_Functions.OS_Check()

        'Bail Out if Wrong OS
        If OS_Choice <> 2600 Then
            My.Forms.WelmeMex.Message_Wrong_OS()

        Else
            'Begin Try Statement
            Try

                Dim WinXP As RegistryKey = Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows NT\CurrentVersion\Winlogon\SpecialAccounts\UserList", True)
                ' "00000001" is stored as DWORD 1.
                WinXP.SetValue("ASPNET", "00000001", Microsoft.Win32.RegistryValueKind.DWord)

                'Close Open Keys
                WinXP.Close()

                'Report Successful Operation
                My.Forms.WelmeMex.Message_Status_Success()

            Catch ex As Exception          'Notify Human
                'Report Unsuccessful Operation
                My.Forms.WelmeMex.Message_Status_Fail()

            End Try
        End If
    End Sub

#End Region


#Region "Windows Vista32/64 UAC - Dimmed Desktop"

    'Vista32/64 UAC - Dimmed Desktop - OFF
    Private Sub Button_UAC_DisplayOff_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_UAC_DisplayOff.Click

        'Test for Proper OS
        Dim OS_Choice As Integer = LanreRio_Functions.OS_Check()

        'Bail Out if Wrong OS
        If OS_Choice <> 6000 And _
        OS_Choice <> 6001 And _
        OS_Choice <> 6002 Then
            ' Three inequalities joined by And accept only 6000, 6001 and 6002. This is the same
            ' set as the less-than and greater-than form used further down.
            My.Forms.WelmeMex.Message_Wrong_OS()

        Else
            'Begin Try Statement
            Try

                Dim Vt1 As RegistryKey = Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Policies\System", True)
                ' The string "0" becomes DWORD 0. On and Off differ only in this value, 0 versus
                ' 1.
                Vt1.SetValue("PromptOnSecureDesktop", "0", Microsoft.Win32.RegistryValueKind.DWord)

                'Close Open Keys
                Vt1.Close()

                'Report Successful Operation
                My.Forms.WelmeMex.Message_Status_Success()

            Catch ex As Exception          'Notify Human
                'Report Unsuccessful Operation
                My.Forms.WelmeMex.Message_Status_Fail()

            End Try
        End If
    End Sub

    'Vista32/64 UAC - Dimmed Desktop - ON
    Private Sub Button_UAC_DisplayOn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_UAC_DisplayOn.Click

        'Test for Proper OS
        Dim OS_Choice As Integer = LanreRio_Functions.OS_Check()

        'Bail Out if Wrong OS
        If OS_Choice <> 6000 And _
        OS_Choice <> 6001 And _
        OS_Choice <> 6002 Then
            My.Forms.WelmeMex.Message_Wrong_OS()

        Else
            'Begin Try Statement
            Try

                ' The same key and value as Off, here set to 1.
                Dim Vt1 As RegistryKey = Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Policies\System", True)
                Vt1.SetValue("PromptOnSecureDesktop", "1", Microsoft.Win32.RegistryValueKind.DWord)

                'Close Open Keys
                Vt1.Close()

                'Report Successful Operation
                My.Forms.WelmeMex.Message_Status_Success()

            Catch ex As Exception          'Notify Human
                'Report Unsuccessful Operation
                My.Forms.WelmeMex.Message_Status_Fail()

            End Try
        End If
    End Sub


#End Region


#Region "Windows Vista32/64 UAC - Mode"

    'Vista32/64 UAC - Admin Mode - DISABLED
    Private Sub Button_UAC_AdminDisable_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_UAC_AdminDisable.Click

        'Test for Proper OS
        Dim OS_Choice As Integer = LanreRio_Functions.OS_Check()

        'Bail Out if Wrong OS
        If OS_Choice < 6000 Or OS_Choice > 6002 Then
            ' Every UAC mode handler accepts 6000 through 6002 inclusive.
            My.Forms.WelmeMex.Message_Wrong_OS()

        Else
            'Begin Try Statement
            Try

                Dim Vt1 As RegistryKey = Registry.LocalMachine.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Policies\System", True)
                ' The Disable and Enable pair writes 0 and 2 to this value. Keep them paired if
                ' either changes.
                Vt1.SetValue("ConsentPromptBehaviorAdmin", "0", Microsoft.Win32.RegistryValueKind.DWord)

                'Close Open Keys
                Vt1.Close()

                'Report Successful Operation
                My.Forms.WelmeMex.Message_Status_Success()

            Catch ex As Exception          'Notify Human
                'Report Unsuccessful Operation
                My.Forms.WelmeMex.Message_Status_Fail()

            End Try
        End If
    End Sub

    'Vista32/64 UAC - Admin Mode - ENABLED
    Private Sub Button_UAC_AdminEnable_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_UAC_AdminEnable.Click

        'Test for Proper OS
        Dim OS_Choice As Integer = LanreRio_Functions.OS_Check()

        'Bail Out if Wrong OS
        If OS_Choice < 6000 Or OS_Choice > 6002 Then
            My.Forms.WelmeMex.Message_Wrong_OS()

        Else
            'Begin Try Statement
            Try

                Dim Vt1 As RegistryKey = Registry.LocalMachine.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Policies\System", True)
                ' The string "2" is stored as DWORD 2.
                Vt1.SetValue("ConsentPromptBehaviorAdmin", "2", Microsoft.Win32.RegistryValueKind.DWord)

                'Close Open Keys
                Vt1.Close()

                'Report Successful Operation
                My.Forms.WelmeMex.Message_Status_Success()

            Catch ex As Exception          'Notify Human
                'Report Unsuccessful Operation
                My.Forms.WelmeMex.Message_Status_Fail()

            End Try
        End If
    End Sub

    'Vista32/64 UAC - User Mode - DISABLED
    Private Sub Button_UAC_UserDisable_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_UAC_UserDisable.Click

        'Test for Proper OS
        Dim OS_Choice As Integer = LanreRio_Functions.OS_Check()

        'Bail Out if Wrong OS
        If OS_Choice < 6000 Or OS_Choice > 6002 Then
            My.Forms.WelmeMex.Message_Wrong_OS()

        Else
            'Begin Try Statement
            Try

                Dim Vt1 As RegistryKey = Registry.LocalMachine.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Policies\System", True)
                ' The Disable and Enable pair writes 0 and 1 to this value.
                Vt1.SetValue("ConsentPromptBehaviorUser", "0", Microsoft.Win32.RegistryValueKind.DWord)

                'Close Open Keys
                Vt1.Close()

                'Report Successful Operation
                My.Forms.WelmeMex.Message_Status_Success()

            Catch ex As Exception          'Notify Human
                'Report Unsuccessful Operation
                My.Forms.WelmeMex.Message_Status_Fail()

            End Try
        End If
    End Sub

    'Vista32/64 UAC - User Mode - ENABLED
    Private Sub Button_UAC_UserEnable_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_UAC_UserEnable.Click

        'Test for Proper OS
        Dim OS_Choice As Integer = LanreRio_Functions.OS_Check()

        'Bail Out if Wrong OS
        If OS_Choice < 6000 Or OS_Choice > 6002 Then
            My.Forms.WelmeMex.Message_Wrong_OS()

        Else
            'Begin Try Statement
            Try

                Dim Vt1 As RegistryKey = Registry.LocalMachine.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Policies\System", True)
                Vt1.SetValue("ConsentPromptBehaviorUser", "1", Microsoft.Win32.RegistryValueKind.DWord)

                'Close Open Keys
                Vt1.Close()

                'Report Successful Operation
                My.Forms.WelmeMex.Message_Status_Success()

            Catch ex As Exception          'Notify Human
                'Report Unsuccessful Operation
                My.Forms.WelmeMex.Message_Status_Fail()

            End Try
        End If
    End Sub

    'Vista32/64 UAC - DISABLE
    Private Sub Button_UAC_Disable_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_UAC_Disable.Click

        'Test for Proper OS
        Dim OS_Choice As Integer = LanreRio_Functions.OS_Check()

        'Bail Out if Wrong OS
        If OS_Choice < 6000 Or OS_Choice > 6002 Then
            My.Forms.WelmeMex.Message_Wrong_OS()

        Else
            'Begin Try Statement
            Try

                ' Only the EnableLUA handlers show the reboot message. The prompt behavior values
                ' above are written without it.
                Dim Vt1 As RegistryKey = Registry.LocalMachine.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Policies\System", True)
                Vt1.SetValue("EnableLUA", "0", Microsoft.Win32.RegistryValueKind.DWord)

                'Close Open Keys
                Vt1.Close()

                'Report Successful Operation
                My.Forms.WelmeMex.Message_Status_Success()
                ' The reboot message is shown only after the write has succeeded.
                My.Forms.WelmeMex.Message_Reboot_Required()

            Catch ex As Exception          'Notify Human
                'Report Unsuccessful Operation
                My.Forms.WelmeMex.Message_Status_Fail()

            End Try
        End If
    End Sub

    'Vista32/64 UAC - ENABLE
    Private Sub Button_UAC_Enable_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_UAC_Enable.Click

        'Test for Proper OS
        Dim OS_Choice As Integer = LanreRio_Functions.OS_Check()

        'Bail Out if Wrong OS
        If OS_Choice < 6000 Or OS_Choice > 6002 Then
            My.Forms.WelmeMex.Message_Wrong_OS()

        Else
            'Begin Try Statement
            Try

                Dim Vt1 As RegistryKey = Registry.LocalMachine.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Policies\System", True)
                Vt1.SetValue("EnableLUA", "1", Microsoft.Win32.RegistryValueKind.DWord)

                'Close Open Keys
                Vt1.Close()

                'Report Successful Operation
                My.Forms.WelmeMex.Message_Status_Success()
                My.Forms.WelmeMex.Message_Reboot_Required()

            Catch ex As Exception          'Notify Human
                'Report Unsuccessful Operation
                My.Forms.WelmeMex.Message_Status_Fail()

            End Try
        End If
    End Sub

    'Vista32/64 UAC - Open Info
    Private Sub LinkLabel_UAC_Info_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel_UAC_Info.LinkClicked

        ' Errors are swallowed here, the same way as the other info links.
        Try
            System.Diagnostics.Process.Start("http://tweaks.example/?page_id=532")

        Catch ex As Exception

        End Try

    End Sub


#End Region


#Region "Vista32/64 UAC - Vista3D Tweaker"

    'Vista32/64 - Start Vista3D Tweaker
    Private Sub PictureBox_UAC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox_VistaUAC.Click

        'Test for Proper OS
        Dim OS_Choice As Integer = LanreRio_Functions.OS_Check()
        ' Any product string other than exactly "Server" passes the check, including an empty one.
        Dim Product_Type As String = LanreRio_Functions.Check_Product()

        ' The same condition guards the tooltip setup below, so the tooltip appears only where a
        ' click has an effect.
        If (OS_Choice = 6000 Or OS_Choice = 6001 Or OS_Choice = 6002) And Product_Type <> "Server" Then
            LanreRio_Vista3D.Visible = True
            ' Activate brings the form to the front even if it was already visible.
            LanreRio_Vista3D.Activate()
        End If


    End Sub

    'Setup Tooltip in "LanreRio_Pages.vb"
    Sub Setup_ToolTips_VistaUAC()

        'Test for Proper OS
        Dim OS_Choice As Integer = LanreRio_Functions.OS_Check()
        Dim Product_Type As String = LanreRio_Functions.Check_Product()

        ' This must match the click handler's condition. Otherwise the tooltip would offer an
        ' action that the click ignores.
        If (OS_Choice = 6000 Or OS_Choice = 6001 Or OS_Choice = 6002) And Product_Type <> "Server" Then
            Dim Vt32_UAC_Tooltip As New ToolTip
            Vt32_UAC_Tooltip.IsBalloon = True
            ' 32767 milliseconds is the largest value AutoPopDelay accepts, so the balloon stays
            ' up about 33 seconds.
            Vt32_UAC_Tooltip.AutoPopDelay = 32767
            ' A 1 millisecond delay shows the balloon almost as soon as the pointer arrives.
            Vt32_UAC_Tooltip.InitialDelay = 1
            Vt32_UAC_Tooltip.SetToolTip(Me.PictureBox_VistaUAC, "!!!")
        End If

    End Sub

#End Region


End Class
