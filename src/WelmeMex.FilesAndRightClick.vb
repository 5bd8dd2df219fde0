' Event handlers for the main form that turn Explorer and shell features on or off by writing
' registry values under HKEY_CLASSES_ROOT and HKEY_CURRENT_USER, running regsvr32, and opening web
' pages. Most button handlers first get a build number from OS_Check and compare it with an
' allowed range; a build outside that range leads to Message_Wrong_OS and nothing is changed. Two
' shared helpers do the check-then-change-then-notify sequence: Run_REGSVR for regsvr32 commands
' and Set_Shell_Value for single values on existing HKCR keys. Registry errors either go to
' Message_Access_Denied or are silently swallowed, depending on the handler. The folder-view group
' writes, reads and deletes the BagMRU data under both the Shell and ShellNoRoam keys.
Option Strict Off
Option Explicit On

Imports System.Diagnostics
Imports Microsoft.Win32

Partial Public Class WelmeMex
    Inherits System.Windows.Forms.Form

    Private Sub Button_ZipRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_ZipRemove.Click
        ' *** DESCRIPTION ***
        ' Remove ZIP/Compressed Folders
        ' *** END DESCRIPTION ***

        Dim Operating_System_Integer As Integer = OS_Check()
                
        ' Both ends are inclusive, so 2600 and 6000 pass while 2599 or 6001 is refused. VB's Or
        ' evaluates both comparisons, which does no harm here.
        If (Operating_System_Integer < 2600 Or Operating_System_Integer > 6000) Then
            Message_Wrong_OS()
            Exit Sub
        End If

        Dim Windows_Folder As String = Environ("SystemRoot")
        Dim System_32 As String = Windows_Folder & "\System32\"

        ' /u unregisters the DLL and /s suppresses regsvr32's dialogs. Both commands use the full
        ' System32 path built above.
        Dim REGSVR_Zip_Uninstall As String = "regsvr32 /u /s " & System_32 & "zipfldr.dll"
        Dim REGSVR_CAB_Uninstall As String = "regsvr32 /u /s " & System_32 & "cabview.dll"

        Try
            Dim regKey As RegistryKey
            ' OpenSubKey does not create keys and returns Nothing when the key is absent. The
            ' SetValue call on the next line would then throw, and the Catch would show the
            ' access-denied message.
            regKey = Registry.ClassesRoot.OpenSubKey("CLSID\{E88DCCE0-B7B3-11d1-A9F0-00AA0060FA31}\ShellFolder", True)
            ' The string "0" is converted to the number 0 because the kind is DWord. If this first
            ' write throws, the remaining writes and both regsvr32 launches are skipped.
            regKey.SetValue("Attributes", "0", RegistryValueKind.DWord)
            regKey.Close()
            regKey = Registry.ClassesRoot.OpenSubKey("CLSID\{0CD7A5C0-9F37-11CE-AE65-08002B2E1262}\ShellFolder", True)
            regKey.SetValue("Attributes", "0", RegistryValueKind.DWord)
            regKey.Close()
            ' Shell starts regsvr32 and returns without waiting for it to finish. The reboot
            ' message therefore appears while the unregistration may still be running.
            Shell(REGSVR_Zip_Uninstall, AppWinStyle.MinimizedFocus)
            Shell(REGSVR_CAB_Uninstall, AppWinStyle.MinimizedFocus)
            Message_Reboot_Required()
        Catch ex As Exception
            Message_Access_Denied()
        End Try

    End Sub

    Private Sub Button_ZipAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_ZipAdd.Click
        ' *** DESCRIPTION ***
        ' Re-Enable ZIP/Compressed Folders
        ' *** END DESCRIPTION ***

        Dim Operating_System_Integer As Integer = OS_Check()

        If (Operating_System_Integer < 2600 Or Operating_System_Integer > 6000) Then
            Message_Wrong_OS()
            Exit Sub
        End If

        Try
            Dim regKey As RegistryKey
            regKey = Registry.ClassesRoot.OpenSubKey("CLSID\{E88DCCE0-B7B3-11d1-A9F0-00AA0060FA31}\ShellFolder", True)
            ' These decimal strings become DWORD numbers. Both are below Int32.MaxValue, so the
            ' conversion does not overflow.
            regKey.SetValue("Attributes", "536871328", RegistryValueKind.DWord)
            regKey.Close()
            regKey = Registry.ClassesRoot.OpenSubKey("CLSID\{0CD7A5C0-9F37-11CE-AE65-08002B2E1262}\ShellFolder", True)
            regKey.SetValue("Attributes", "1744830880", RegistryValueKind.DWord)
            regKey.Close()
            ' The register commands pass only the bare DLL name and leave regsvr32 to find the
            ' file, while the unregister commands give the full System32 path.
            Shell("regsvr32 /s zipfldr.dll", AppWinStyle.MinimizedFocus)
            Shell("regsvr32 /s cabview.dll", AppWinStyle.MinimizedFocus)
        Catch ex As Exception
            Message_Access_Denied()
        End Try
    End Sub

    Private Sub Button_WMP_Disable_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_WMP_Disable.Click
        ' *** DESCRIPTION ***
        ' Remove Windows Media Player's right-click menus
        ' *** END DESCRIPTION ***
        Run_REGSVR("regsvr32 /u /s " & Environ("SystemRoot") & "\System32\wmpshell.dll", 6000)
    End Sub
    Private Sub Button_WMP_Enable_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_WMP_Enable.Click
        ' Register counterpart of the handler above, with the same build range.
        Run_REGSVR("regsvr32 /s wmpshell.dll", 6000)
    End Sub
    Private Sub Button_VideoNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_VideoNew.Click
        ' *** DESCRIPTION ***
        ' Stop Explorer from scanning video files for their details
        ' *** END DESCRIPTION ***
        If Run_REGSVR("regsvr32 /u /s " & Environ("SystemRoot") & "\System32\shmedia.dll", 3790) Then TextBox_VideoOutput.Text = "Video scanning disabled."
    End Sub
    Private Sub Button_VideoDefault_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_VideoDefault.Click
        ' On a refused build or a launch failure, Run_REGSVR returns False and the text box keeps
        ' its old text.
        If Run_REGSVR("regsvr32 /s shmedia.dll", 3790) Then TextBox_VideoOutput.Text = "Video scanning restored."
    End Sub
    ''' <summary>
    ''' The caller supplies the whole command string, so this helper is used both to register and to
    ''' unregister. Only the upper bound of the build range varies; the lower bound is fixed at
    ''' 2600.
    ''' </summary>
    Private Function Run_REGSVR(ByVal REGSVR_Command As String, ByVal Last_Build As Integer) As Boolean
        ' *** DESCRIPTION ***
        ' (Un)registers a shell extension from XP up to Last_Build; True when regsvr32 was started
        ' *** END DESCRIPTION ***
        Dim Operating_System_Integer As Integer = OS_Check()
        ' With Last_Build set to 3790, build 3790 passes and 3791 gets the wrong-OS message and
        ' False.
        If (Operating_System_Integer < 2600 Or Operating_System_Integer > Last_Build) Then
            Message_Wrong_OS()
            Return False
        End If
        Try
            ' Shell returns as soon as the process starts. A True result therefore means regsvr32
            ' was launched, not that the registration succeeded.
            Shell(REGSVR_Command, AppWinStyle.MinimizedFocus)
            Message_LogOff_Required()
            Return True
        Catch ex As Exception
            Message_Access_Denied()
            Return False
        End Try
    End Function
    Private Sub Button_SendTo_Remove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_SendTo_Remove.Click
        ' *** DESCRIPTION ***
        ' An empty default value turns a right-click menu handler off; its CLSID turns it back on
        ' *** END DESCRIPTION ***
        Set_Shell_Value("AllFilesystemObjects\shellex\ContextMenuHandlers\Send To", "", "", 2600)
    End Sub
    Private Sub Button_SendTo_Restore_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_SendTo_Restore.Click
        ' The CLSID string is written as the key's default value, because Value_Name is empty.
        ' This replaces the empty string written by the Remove handler.
        Set_Shell_Value("AllFilesystemObjects\shellex\ContextMenuHandlers\Send To", "", "{7BA4C740-9E81-11CF-99D3-00AA004AE837}", 2600)
    End Sub
    Private Sub Button_ATI_Remove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_ATI_Remove.Click
        ' Same on/off pattern as the Send To pair, applied to a handler key under
        ' Directory\Background.
        Set_Shell_Value("Directory\Background\shellex\ContextMenuHandlers\ACE", "", "", 2600)
    End Sub
    Private Sub Button_ATI_Restore_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_ATI_Restore.Click
        Set_Shell_Value("Directory\Background\shellex\ContextMenuHandlers\ACE", "", "{5E2121EE-0300-11D4-8D3B-444553540000}", 2600)
    End Sub
    Private Sub Button_RecycleSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_RecycleSearch.Click
        ' *** DESCRIPTION ***
        ' Without "can delete" in its attributes the Recycle Bin offers "Search..." for "Delete"
        ' *** END DESCRIPTION ***
        Set_Shell_Value("CLSID\{645FF040-5081-101B-9F08-00AA002F954E}\ShellFolder", "Attributes", &H40000100, 6000)
    End Sub
    Private Sub Button_RecycleDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_RecycleDelete.Click
        ' Both Attributes values are Integer hex literals, so Set_Shell_Value stores them as
        ' REG_DWORD.
        Set_Shell_Value("CLSID\{645FF040-5081-101B-9F08-00AA002F954E}\ShellFolder", "Attributes", &H20000160, 6000)
    End Sub
    ''' <summary>
    ''' SetValue is called without a kind, so the stored type follows the runtime type of Value: a
    ''' String becomes REG_SZ and an Integer becomes REG_DWORD. An empty Value_Name targets the
    ''' key's default value.
    ''' </summary>
    Private Sub Set_Shell_Value(ByVal Key_Path As String, ByVal Value_Name As String, ByVal Value As Object, ByVal First_Build As Integer)
        ' *** DESCRIPTION ***
        ' Writes a value of an existing HKCR key, from First_Build up to Vista
        ' *** END DESCRIPTION ***
        Dim Operating_System_Integer As Integer = OS_Check()
        ' Here the lower bound varies and the upper bound is fixed at 6000, which is the reverse
        ' of Run_REGSVR.
        If (Operating_System_Integer < First_Build Or Operating_System_Integer > 6000) Then
            Message_Wrong_OS()
            Exit Sub
        End If
        Try
            ' A missing key yields Nothing, and the next line then throws. The Catch reports this
            ' as access denied, and no log-off message is shown.
            Dim regKey As RegistryKey = Registry.ClassesRoot.OpenSubKey(Key_Path, True)
            regKey.SetValue(Value_Name, Value)
            regKey.Close()
            Message_LogOff_Required()
        Catch ex As Exception
            Message_Access_Denied()
        End Try
    End Sub
    ''' <summary>
    ''' Process.Start hands the address to the system's default handler. Any failure is swallowed,
    ''' so a click that cannot open a browser does nothing visible.
    ''' </summary>
    Private Sub Link_Zip_IZArc_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Link_Zip_IZArc.LinkClicked
        ' *** DESCRIPTION ***
        ' Opens link in browser
        ' *** END DESCRIPTION ***
        Try
            System.Diagnostics.Process.Start("http://www.izarc.org/")
        Catch ex As Exception
        End Try
    End Sub 'Link_Zip_IZArc

    Private Sub Link_Zip_7zip_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Link_Zip_7zip.LinkClicked
        ' *** DESCRIPTION ***
        ' Opens link in browser
        ' *** END DESCRIPTION ***
        Try
            System.Diagnostics.Process.Start("http://www.7-zip.org/")
        Catch ex As Exception
        End Try
    End Sub 'Link_Zip_7zip

    Private Sub LinkLabel_Zip_Describe_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel_Zip_Describe.LinkClicked
        ' *** DESCRIPTION ***
        ' Opens link in browser
        ' *** END DESCRIPTION ***
        Try
            System.Diagnostics.Process.Start("http://www.annoyances.org/exec/show/article03-202/")
        Catch ex As Exception
        End Try
    End Sub 'LinkLabel_Zip_Describe

    Private Sub Button_OwnershipAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_OwnershipAdd.Click
        ' *** DESCRIPTION ***
        ' Add ownership options into the registry
        ' *** END DESCRIPTION ***

        Dim Operating_System_Integer As Integer = OS_Check()

        ' Only build 6000 exactly is accepted, unlike the range checks elsewhere in this file.
        If (Operating_System_Integer <> 6000) Then
            Message_Wrong_OS()
            Exit Sub
        End If

        Try

            Dim regKey As RegistryKey
            ' CreateSubKey opens runas if it exists or creates it if not, so running this twice
            ' does not fail. The returned key is closed at once and the subkey is reopened below
            ' for writing.
            regKey = Registry.ClassesRoot.OpenSubKey("*\shell", True)
            regKey.CreateSubKey("runas").Close()
            regKey.Close()

            regKey = Registry.ClassesRoot.OpenSubKey("*\shell\runas", True)
            ' The empty name sets the key's default value, which becomes the menu text.
            regKey.SetValue("", "Take Ownership", RegistryValueKind.String)
            regKey.SetValue("NoWorkingDirectory", "", RegistryValueKind.String)
            regKey.CreateSubKey("command").Close()
            regKey.Close()

            regKey = Registry.ClassesRoot.OpenSubKey("*\shell\runas\command", True)
            ' The doubled quotes in VB become single quotes around %1, which receives the selected
            ' file's path. Because of &&, icacls runs only if takeown succeeds.
            regKey.SetValue("", "cmd.exe /c takeown /f ""%1"" && icacls ""%1"" /grant administrators:F", RegistryValueKind.String)
            ' The same command is written under IsolatedCommand as well as the default value.
            regKey.SetValue("IsolatedCommand", "cmd.exe /c takeown /f ""%1"" && icacls ""%1"" /grant administrators:F", RegistryValueKind.String)
            regKey.Close()

        Catch ex As Exception
            Message_Access_Denied()
        End Try

        ' The folder entry is in its own Try, so a failure in the file block does not stop it. Its
        ' own failures are swallowed without any message.
        Try

            Dim regKey As RegistryKey
            regKey = Registry.ClassesRoot.OpenSubKey("Directory\shell", True)
            regKey.CreateSubKey("runas").Close()
            regKey.Close()

            regKey = Registry.ClassesRoot.OpenSubKey("Directory\shell\runas", True)
            regKey.SetValue("", "Take Ownership", RegistryValueKind.String)
            regKey.SetValue("NoWorkingDirectory", "", RegistryValueKind.String)
            regKey.CreateSubKey("command").Close()
            regKey.Close()

            regKey = Registry.ClassesRoot.OpenSubKey("Directory\shell\runas\command", True)
            ' Compared with the file command, /r /d y makes takeown recurse through the folder and
            ' answer its prompts, and /t makes icacls apply the grant through the whole tree.
            regKey.SetValue("", "cmd.exe /c takeown /f ""%1"" /r /d y && icacls ""%1"" /grant administrators:F /t", RegistryValueKind.String)
            regKey.SetValue("IsolatedCommand", "cmd.exe /c takeown /f ""%1"" /r /d y && icacls ""%1"" /grant administrators:F /t", RegistryValueKind.String)
            regKey.Close()

        Catch ex As Exception
        End Try

    End Sub

    Private Sub Button_OwnershipRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_OwnershipRemove.Click
        ' *** DESCRIPTION ***
        ' Remove ownership option from registry
        ' *** END DESCRIPTION ***

        Dim Operating_System_Integer As Integer = OS_Check()

        If (Operating_System_Integer <> 6000) Then
            Message_Wrong_OS()
            Exit Sub
        End If

        Try
            ' With throwOnMissingSubKey False an absent key is no error, so a missing file entry
            ' does not leave the directory entry in place.
            Registry.ClassesRoot.DeleteSubKeyTree("*\shell\runas", False)
            Registry.ClassesRoot.DeleteSubKeyTree("Directory\shell\runas", False)
        Catch ex As Exception
        End Try

    End Sub 'Button_OwnershipRemove_Click

    Private Sub Link_Folder_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Link_Folder.LinkClicked
        ' *** DESCRIPTION ***
        ' Opens link in browser
        ' *** END DESCRIPTION ***
        Try
            System.Diagnostics.Process.Start("http://support.microsoft.com/default.aspx?kbid=813711")
        Catch ex As Exception
        End Try
    End Sub 'Link_Folder

    Private Sub Button_Folder_Apply_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Folder_Apply.Click
        ' *** DESCRIPTION ***
        ' Sets folder views to desired number
        ' *** END DESCRIPTION ***

        Dim Operating_System_Integer As Integer = OS_Check()

        If (Operating_System_Integer < 2600 Or Operating_System_Integer > 6000) Then
            Message_Wrong_OS()
            Exit Sub
        End If

        ' The text shown in the combo box is matched, not its selected index, so the Case strings
        ' must match the list items exactly.
        Dim Proper_Value_String As String = ComboBox_Views.Text

        Dim Proper_Value As String
        ' For example, "10,000" selects 10000. The stored value is the digit string "10000",
        ' without the thousands separator.
        Select Case Proper_Value_String
            Case "400 (Original XP Default)"
                Proper_Value = 400
            Case "2,000"
                Proper_Value = 2000
            Case "5,000 (XPSP2 / Vista Default)"
                Proper_Value = 5000
            Case "10,000"
                Proper_Value = 10000
            Case "25,000"
                Proper_Value = 25000
            Case "50,000 (eXtreme!)"
                Proper_Value = 50000
            Case Else
                Proper_Value = 5000
        End Select
        ' Option Strict Off lets Proper_Value hold the number as a String of plain digits such
        ' as "25000", which SetValue parses into the DWORD. Combo text that matches no case,
        ' including typed text, falls back to 5000.

        Dim regSHELL As RegistryKey
        ' This key is opened outside any Try. If it is absent, OpenSubKey returns Nothing, and
        ' both the SetValue and the Close below throw into their empty Catch blocks.
        regSHELL = Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\Shell", True)
        Try
            ' The same BagMRU Size is written to both Shell and ShellNoRoam, each independently of
            ' whether the other write succeeds.
            regSHELL.SetValue("BagMRU Size", Proper_Value, RegistryValueKind.DWord)
        Catch ex As Exception
        End Try

        Try
            regSHELL.Close()
        Catch ex As Exception
        End Try

        Dim regSHELL_NoRoam As RegistryKey
        regSHELL_NoRoam = Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\ShellNoRoam", True)
        Try
            regSHELL_NoRoam.SetValue("BagMRU Size", Proper_Value, RegistryValueKind.DWord)
        Catch ex As Exception
        End Try
        Try
            regSHELL_NoRoam.Close()
        Catch ex As Exception
        End Try

        ' FormatNumber with 0 decimals adds grouping, so "25000" is shown as "25,000" in a locale
        ' that uses commas. The message appears even if both writes failed.
        Text_Folder_Display.Text = FormatNumber(Proper_Value, 0) & " views applied."
    End Sub 'Button_Folder_Apply

    Private Sub Button_Folder_Reset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Folder_Reset.Click
        ' *** DESCRIPTION ***
        ' Completely removes folder settings from the registry.
        ' *** END DESCRIPTION ***
        Dim Operating_System_Integer As Integer = OS_Check()

        If (Operating_System_Integer < 2600 Or Operating_System_Integer > 6000) Then
            Message_Wrong_OS()
            Exit Sub
        End If


        ' DeleteSubKeyTree with a single argument throws when the key is missing. Each delete has
        ' its own Try, so one missing key does not skip the others.
        Try
            Registry.CurrentUser.DeleteSubKeyTree("Software\Microsoft\Windows\ShellNoRoam\Bags")
        Catch ex As Exception
        End Try
        Try
            Registry.CurrentUser.DeleteSubKeyTree("Software\Microsoft\Windows\ShellNoRoam\BagMRU")
        Catch ex As Exception
        End Try
        Try
            Registry.CurrentUser.DeleteSubKeyTree("Software\Microsoft\Windows\Shell\Bags")
        Catch ex As Exception
        End Try
        Try
            Registry.CurrentUser.DeleteSubKeyTree("Software\Microsoft\Windows\Shell\BagMRU")
        Catch ex As Exception
        End Try

        ' The Local Settings copies and the Explorer Streams data are removed only on build 6000.
        ' Other accepted builds clear only the four keys above.
        If (Operating_System_Integer = 6000) Then
            Try
                Registry.CurrentUser.DeleteSubKeyTree("Software\Classes\Local Settings\Software\Microsoft\Windows\Shell\Bags")
            Catch ex As Exception
            End Try

            Try
                Registry.CurrentUser.DeleteSubKeyTree("Software\Classes\Local Settings\Software\Microsoft\Windows\Shell\BagMRU")
            Catch ex As Exception
            End Try

            Try
                Registry.CurrentUser.DeleteSubKeyTree("Software\Classes\Local Settings\Software\Microsoft\Windows\ShellNoRoam\Bags")
            Catch ex As Exception
            End Try

            Try
                Registry.CurrentUser.DeleteSubKeyTree("Software\Classes\Local Settings\Software\Microsoft\Windows\ShellNoRoam\BagMRU")
            Catch ex As Exception
            End Try

            Try
                Registry.CurrentUser.DeleteSubKeyTree("Software\Microsoft\Windows\CurrentVersion\Explorer\Streams\Defaults")
            Catch ex As Exception
            End Try

            Try
                ' If the Streams key is absent, OpenSubKey returns Nothing and the call throws.
                ' DeleteValue also throws if Settings is missing. Both cases are swallowed.
                Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer\Streams", True).DeleteValue("Settings")
            Catch ex As Exception
            End Try


        End If

        ' This text is set whether or not any of the deletes succeeded.
        Text_Folder_Display.Text = "Folder Views Reset."

    End Sub 'Button_Folder_Reset

    Private Sub Button_Folder_ReadShell_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Folder_ReadShell.Click
        ' *** DESCRIPTION ***
        ' Checks the number of logs set for folders to save.
        ' *** END DESCRIPTION ***
        Dim Operating_System_Integer As Integer = OS_Check()

        If (Operating_System_Integer < 2600 Or Operating_System_Integer > 6000) Then
            Message_Wrong_OS()
            Exit Sub
        End If

        Dim regSHELL As RegistryKey
        Dim strShellNum As String = ""
        ' The key is opened read-only, because the handler only reads it.
        regSHELL = Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\Shell", False)
        Try
            ' When the value is absent, GetValue returns the Integer 0, which is stored in the
            ' string as "0". If regSHELL is Nothing, the call throws and strShellNum stays empty.
            strShellNum = (regSHELL.GetValue("BagMRU Size", 0))
        Catch ex As Exception
        End Try

        Try
            regSHELL.Close()
        Catch ex As Exception
        End Try
        ' Example trace: an absent value gives "0" and "Value not set.", while a stored 5000 gives
        ' "Set for 5,000 network views." An empty string from a missing key is not "0", so
        ' FormatNumber throws and the Catch shows "Value couldn't be read."
        If (strShellNum = "0") Then
            Text_Folder_Display.Text = "Value not set."
        Else
            Try
                Text_Folder_Display.Text = "Set for " & FormatNumber(strShellNum, 0) & " network views."
            Catch ex As Exception
                Text_Folder_Display.Text = "Value couldn't be read."
            End Try
        End If
    End Sub 'Button_Folder_ReadShell

    Private Sub Button_Folder_ReadShellNoRoam_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Folder_ReadShellNoRoam.Click
        ' *** DESCRIPTION ***
        ' Checks the number of logs set for folders to save.
        ' *** END DESCRIPTION ***
        Dim Operating_System_Integer As Integer = OS_Check()

        If (Operating_System_Integer < 2600 Or Operating_System_Integer > 6000) Then
            Message_Wrong_OS()
            Exit Sub
        End If


        Dim regSHELL_NoRoam As RegistryKey
        Dim strShellNoRoam_Num As String = ""
        ' The one-argument OpenSubKey overload opens the key read-only. This handler otherwise
        ' follows the same path as the Shell reader above, but reads ShellNoRoam.
        regSHELL_NoRoam = Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\ShellNoRoam")
        Try
            strShellNoRoam_Num = (regSHELL_NoRoam.GetValue("BagMRU Size", 0))
        Catch ex As Exception
        End Try

        Try
            regSHELL_NoRoam.Close()
        Catch ex As Exception
        End Try
        If (strShellNoRoam_Num = "0") Then
            Text_Folder_Display.Text = "Value not set."
        Else
            Try
                Text_Folder_Display.Text = "Set for " & FormatNumber(strShellNoRoam_Num, 0) & " local views."
            Catch ex As Exception
                Text_Folder_Display.Text = "Value couldn't be read."
            End Try
        End If

    End Sub 'Button_Folder_ReadShellNoRoam

    Private Sub Button_Shortcut_Remove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Shortcut_Remove.Click
        ' *** DESCRIPTION ***
        ' Sets the link value blank in the registry, effectively removing it
        ' *** END DESCRIPTION ***

        Dim Operating_System_Integer As Integer = OS_Check()

        If (Operating_System_Integer < 2600 Or Operating_System_Integer > 6000) Then
            Message_Wrong_OS()
            Exit Sub
        End If

        Dim RegKey As RegistryKey
        Try
            RegKey = Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer", True)
            ' BitConverter.GetBytes(0) on an Integer gives four bytes, all zero, which are stored
            ' as REG_BINARY.
            RegKey.SetValue("link", BitConverter.GetBytes(0), RegistryValueKind.Binary)
            RegKey.Close()
            Message_LogOff_Required()
        Catch ex As Exception
            ' Failures here show their own text rather than the shared access-denied message, and
            ' no log-off notice appears.
            MessageBox.Show("Couldn't set Shortcut text!")
        End Try
    End Sub 'Button_Shortcut_Remove_Click

    Private Sub Button_Shortcut_Restore_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Shortcut_Restore.Click
        ' *** DESCRIPTION ***
        ' Sets the shortcut link text to the default 30 bytes
        ' *** END DESCRIPTION ***

        Dim Operating_System_Integer As Integer = OS_Check()

        If (Operating_System_Integer < 2600 Or Operating_System_Integer > 6000) Then
            Message_Wrong_OS()
            Exit Sub
        End If

        Dim RegKey As RegistryKey
        Try
            RegKey = Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer", True)
            ' GetBytes(30) gives four bytes; on a little-endian machine these are 30, 0, 0, 0.
            RegKey.SetValue("link", BitConverter.GetBytes(30), RegistryValueKind.Binary)
            RegKey.Close()
            Message_LogOff_Required()
        Catch ex As Exception
            MessageBox.Show("Couldn't set Shortcut text!")
        End Try
    End Sub 'Button_Shortcut_Restore_Click

    Private Sub Button_VistaFolder_Fix_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_VistaFolder_Fix.Click
        ' *** DESCRIPTION ***
        ' Fix's Windows Vista's folder browsing weirdness
        ' *** END DESCRIPTION ***
        Dim Operating_System_Integer As Integer = OS_Check()

        ' Like the ownership handlers, this one runs only on build 6000 exactly.
        If (Operating_System_Integer <> 6000) Then
            Message_Wrong_OS()
            Exit Sub
        End If

        ' The existing Bags and BagMRU trees are cleared first, each in a silent Try so a missing
        ' key is not an error.
        Try
            Registry.CurrentUser.DeleteSubKeyTree("Software\Classes\Local Settings\Software\Microsoft\Windows\Shell\Bags")
        Catch ex As Exception
        End Try
        Try
            Registry.CurrentUser.DeleteSubKeyTree("Software\Classes\Local Settings\Software\Microsoft\Windows\Shell\BagMRU")
        Catch ex As Exception
        End Try

        Dim regDefaults As RegistryKey

        Try
            ' The path Bags\AllFolders\Shell is rebuilt one level at a time, and each step opens
            ' the key made by the step before. If an earlier step fails, each later OpenSubKey
            ' returns Nothing and throws, so every later step shows its own message box.
            regDefaults = Registry.CurrentUser.OpenSubKey("Software\Classes\Local Settings\Software\Microsoft\Windows\Shell", True)
            regDefaults.CreateSubKey("Bags", Microsoft.Win32.RegistryKeyPermissionCheck.Default).Close()
            regDefaults.Close()
        Catch ex As Exception
            MessageBox.Show("Coulnd't create Bags!")
        End Try

        Try
            regDefaults = Registry.CurrentUser.OpenSubKey("Software\Classes\Local Settings\Software\Microsoft\Windows\Shell\Bags", True)
            regDefaults.CreateSubKey("AllFolders", Microsoft.Win32.RegistryKeyPermissionCheck.Default).Close()
            regDefaults.Close()
        Catch ex As Exception
            MessageBox.Show("Couldn't create AllFolders!")
        End Try

        Try
            regDefaults = Registry.CurrentUser.OpenSubKey("Software\Classes\Local Settings\Software\Microsoft\Windows\Shell\Bags\AllFolders", True)
            regDefaults.CreateSubKey("Shell", Microsoft.Win32.RegistryKeyPermissionCheck.Default).Close()
            regDefaults.Close()
        Catch ex As Exception
            MessageBox.Show("Couldn't create second Shell!")
        End Try

        Try
            regDefaults = Registry.CurrentUser.OpenSubKey("Software\Classes\Local Settings\Software\Microsoft\Windows\Shell\Bags\AllFolders\Shell", True)
            ' FolderType is stored as a REG_SZ on the deepest key created above.
            regDefaults.SetValue("FolderType", "NotSpecified", RegistryValueKind.String)
            regDefaults.Close()
        Catch ex As Exception
            MessageBox.Show("Couldn't create second Shell!")
        End Try

    End Sub 'Button_VistaFolder_Fix_Click

    Private Sub Button_VistaFolder_Default_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_VistaFolder_Default.Click
        ' *** DESCRIPTION ***
        ' Return Vista to it's default method of using Explorer.
        ' *** END DESCRIPTION ***
        Dim Operating_System_Integer As Integer = OS_Check()

        If (Operating_System_Integer <> 6000) Then
            Message_Wrong_OS()
            Exit Sub
        End If

        ' This does only the delete half of the Fix handler, without rebuilding the AllFolders
        ' tree, and it shows no message either way.
        Try
            Registry.CurrentUser.DeleteSubKeyTree("Software\Classes\Local Settings\Software\Microsoft\Windows\Shell\Bags")
        Catch ex As Exception
        End Try
        Try
            Registry.CurrentUser.DeleteSubKeyTree("Software\Classes\Local Settings\Software\Microsoft\Windows\Shell\BagMRU")
        Catch ex As Exception
        End Try

    End Sub

    Private Sub LinkLabel_FoldersVista_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel_FoldersVista.LinkClicked
        ' *** DESCRIPTION ***
        ' Opens link in browser
        ' *** END DESCRIPTION ***
        Try
            System.Diagnostics.Process.Start("http://www.tool-site.example/?page_id=480")
        Catch ex As Exception
        End Try
    End Sub


    Private Sub Button_Ext_ReadKeys_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Ext_ReadKeys.Click
        ' *** DESCRIPTION ***
        ' Call the FileExt subkey
        ' *** END DESCRIPTION ***
        Dim FileExt_KeyPath As String = "Software\Microsoft\Windows\CurrentVersion\Explorer\FileExts"
        ' GetMyStrings receives the same FileExts path that the removal handler deletes under
        ' HKEY_CURRENT_USER.
        GetMyStrings(FileExt_KeyPath)
    End Sub

    Private Sub Button_Ext_RemoveExtension_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Ext_RemoveExtension.Click
        ' *** DESCRIPTION ***
        ' Removes the custom ClassName from an extension
        ' *** END DESCRIPTION ***

        If Not ComboBox_Ext_List.Text = "" Then
            Try
                ' For example, a combo text of ".txt" gives the path FileExts\.txt. The text is
                ' used as typed and not checked against the list.
                Dim FileTypeKey As String = "Software\Microsoft\Windows\CurrentVersion\Explorer\FileExts\" & ComboBox_Ext_List.Text
                ' DeleteSubKey throws when the key is missing or has subkeys. Its error is
                ' swallowed, so the tree delete below runs either way.
                Try
                    'Remove the UserChoice Via delete subkey so its not recursive
                    Registry.CurrentUser.DeleteSubKey(FileTypeKey & "\UserChoice")
                Catch ex As Exception
                End Try
                Try
                    ' DeleteSubKeyTree removes the extension's key together with anything left
                    ' below it. It throws if the key is missing, and that error is swallowed here
                    ' as well.
                    Registry.CurrentUser.DeleteSubKeyTree(FileTypeKey)
                Catch ex As Exception
                End Try

                'Somewhat annoying to have to reload, but can remove/confuse user otherwise
                Dim SubKeyPath As String = "Software\Microsoft\Windows\CurrentVersion\Explorer\FileExts"
                GetMyStrings(SubKeyPath)
            Catch ex As Exception
                ' Both deletes swallow their own errors, so this message appears only when the
                ' reload call throws.
                TextBox_Ext_Status.Text = "Unable to delete key."
            End Try
        Else
            ' Empty combo text stops the handler before any registry path is built.
            TextBox_Ext_Status.Text = "You need to choose an extension first."
        End If
    End Sub

End Class
