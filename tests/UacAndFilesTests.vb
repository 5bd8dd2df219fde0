''' <summary>
''' Checks the UAC, right-click and folder pages. Each test starts a form with Start, clicks through
''' Click on the UI thread of OnDesk, and reads back registry values, key existence or the regsvr32
''' lines recorded for StandIn. Disable and enable pairs run in one test, so the second click also
''' shows that the first one's change is undone. Policies and Explorer hold two key paths that
''' several tests share.
''' </summary>
Public Class UacAndFilesTests

    ''' <summary>
    ''' Machine-wide policy key for the three UAC switches.
    ''' </summary>
    Const Policies = "HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Windows\CurrentVersion\Policies\System"
    ''' <summary>
    ''' Per-user Explorer key; the folder and shortcut tests read values here and in its Streams
    ''' subkey.
    ''' </summary>
    Const Explorer = "HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer"

    <Fact>
    Sub UacSecureDesktopPromptIsTurnedOffAndOn()
        OnDesk(Sub()
                   Dim form = Start("6000")
                   ' The secure-desktop switch raises no box, unlike the log-off prompts on other
                   ' pages.
                   Assert.Empty(Click(form, "NdVistaUAC", form.Button_UAC_DisplayOff))
                   Assert.Equal(0, GetValue(Policies, "PromptOnSecureDesktop"))
                   Click(form, "NdVistaUAC", form.Button_UAC_DisplayOn)
                   Assert.Equal(1, GetValue(Policies, "PromptOnSecureDesktop"))
               End Sub)
    End Sub

    <Fact>
    Sub UacAdministratorPromptIsTurnedOffAndOn()
        OnDesk(Sub()
                   Dim form = Start("6000")
                   Click(form, "NdVistaUAC", form.Button_UAC_AdminDisable)
                   Assert.Equal(0, GetValue(Policies, "ConsentPromptBehaviorAdmin"))
                   Click(form, "NdVistaUAC", form.Button_UAC_AdminEnable)
                   ' Enabling writes 2 for administrators but 1 for users, so off and on are not
                   ' simply 0 and 1 here.
                   Assert.Equal(2, GetValue(Policies, "ConsentPromptBehaviorAdmin"))
               End Sub)
    End Sub

    <Fact>
    Sub UacUserPromptIsTurnedOffAndOn()
        OnDesk(Sub()
                   Dim form = Start("6000")
                   Click(form, "NdVistaUAC", form.Button_UAC_UserDisable)
                   Assert.Equal(0, GetValue(Policies, "ConsentPromptBehaviorUser"))
                   Click(form, "NdVistaUAC", form.Button_UAC_UserEnable)
                   Assert.Equal(1, GetValue(Policies, "ConsentPromptBehaviorUser"))
               End Sub)
    End Sub

    <Fact>
    Sub CommandPromptHereIsAddedAndRemovedOnXpOnly()
        OnDesk(Sub()
                   Dim form = Start("2600")
                   ' NdRightClick2 is in the XP tree, and build 2600 takes the branch that adds
                   ' the menu.
                   Click(form, "NdRightClick2", form.Button_PromptAdd)
                   Assert.Equal("Command Prompt Here", GetValue("HKEY_CLASSES_ROOT\Drive\Shell\DosHere", ""))
                   ' Each doubled quote pair in the literal is one quote character, so in the
                   ' expected text %1 sits between two quote marks on each side.
                   Assert.Equal(Environment.GetEnvironmentVariable("SystemRoot") & "\System32\cmd.exe /k cd """"%1""""", GetValue("HKEY_CLASSES_ROOT\Directory\Shell\DosHere\command", ""))
                   Click(form, "NdRightClick2", form.Button_PromptRemove)
                   ' OpenSubKey gives Nothing for a missing key, so these check that Remove
                   ' deletes the keys, not just their values.
                   Assert.Null(Registry.ClassesRoot.OpenSubKey("Directory\Shell\DosHere"))
                   Assert.Null(Registry.ClassesRoot.OpenSubKey("Drive\Shell\DosHere"))
                   ' The debug argument puts NdRightClick2 into the Vista form's tree, so the
                   ' click can reach the version check.
                   form = Start("6000", "x")
                   Assert.Equal({"Windows Version Check"}, Click(form, "NdRightClick2", form.Button_PromptAdd))
               End Sub)
    End Sub

    <Fact>
    Sub ZipAndCabFoldersAreDisabledAndEnabled()
        OnDesk(Sub()
                   Dim form = Start("6000")
                   Dim zip = "HKEY_CLASSES_ROOT\CLSID\{E88DCCE0-B7B3-11d1-A9F0-00AA0060FA31}\ShellFolder"
                   Dim cab = "HKEY_CLASSES_ROOT\CLSID\{0CD7A5C0-9F37-11CE-AE65-08002B2E1262}\ShellFolder"
                   ' Removing writes 0 to both ShellFolder Attributes values and asks for a
                   ' reboot.
                   Assert.Equal({"Reboot Required!"}, Click(form, "NdFolders1", form.Button_ZipRemove))
                   Assert.Equal(0, GetValue(zip, "Attributes"))
                   Assert.Equal(0, GetValue(cab, "Attributes"))
                   ' Unregistering names both DLLs by their full System32 path, while registering
                   ' later uses the bare names.
                   Assert.True(StandIn("regsvr32 /u /s " & Environment.GetEnvironmentVariable("SystemRoot") & "\System32\zipfldr.dll"))
                   Assert.True(StandIn("regsvr32 /u /s " & Environment.GetEnvironmentVariable("SystemRoot") & "\System32\cabview.dll"))
                   Assert.Empty(Click(form, "NdFolders1", form.Button_ZipAdd))
                   ' Adding raises no box and writes these exact Attributes values, which differ
                   ' for zip and cab.
                   Assert.Equal(536871328, GetValue(zip, "Attributes"))
                   Assert.Equal(1744830880, GetValue(cab, "Attributes"))
                   Assert.True(StandIn("regsvr32 /s zipfldr.dll"))
                   Assert.True(StandIn("regsvr32 /s cabview.dll"))
               End Sub)
    End Sub

    <Fact>
    Sub TakeOwnershipIsAddedAndRemoved()
        OnDesk(Sub()
                   Dim form = Start("6000")
                   Click(form, "NdFolders1", form.Button_OwnershipAdd)
                   ' The asterisk is a literal subkey name under HKEY_CLASSES_ROOT, the one that
                   ' applies to all file types.
                   Assert.Equal("Take Ownership", GetValue("HKEY_CLASSES_ROOT\*\shell\runas", ""))
                   ' The expected command chains takeown and icacls with &&, so icacls runs only
                   ' when takeown succeeds.
                   Assert.Equal("cmd.exe /c takeown /f ""%1"" /r /d y && icacls ""%1"" /grant administrators:F /t", GetValue("HKEY_CLASSES_ROOT\Directory\shell\runas\command", ""))
                   Click(form, "NdFolders1", form.Button_OwnershipRemove)
                   Assert.Null(Registry.ClassesRoot.OpenSubKey("*\shell\runas"))
                   Assert.Null(Registry.ClassesRoot.OpenSubKey("Directory\shell\runas"))
               End Sub)
    End Sub

    <Fact>
    Sub FolderViewsAreAppliedForEachChoiceAndReset()
        OnDesk(Sub()
                   Dim form = Start("6000")
                   Dim views = {400, 2000, 5000, 10000, 25000, 50000}
                   For i = 0 To views.Length - 1
                       ' Each index writes the number at the same position to both Shell and
                       ' ShellNoRoam; for example, index 3 writes 10000.
                       form.ComboBox_Views.SelectedIndex = i
                       Click(form, "NdFolders2", form.Button_Folder_Apply)
                       Assert.Equal(views(i), GetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\Shell", "BagMRU Size"))
                       Assert.Equal(views(i), GetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\ShellNoRoam", "BagMRU Size"))
                   Next
                   ' FormatNumber uses the current culture's grouping, so the text is built the
                   ' same way rather than written out; it reports the last choice.
                   Assert.Equal(FormatNumber(50000, 0) & " views applied.", form.Text_Folder_Display.Text)
                   ' These keys are created first so that Reset has something to delete and the
                   ' checks below prove it removed them.
                   Registry.CurrentUser.CreateSubKey("Software\Microsoft\Windows\Shell\Bags\1").Close()
                   Registry.CurrentUser.CreateSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer\Streams\Defaults").Close()
                   Click(form, "NdFolders2", form.Button_Folder_Reset)
                   Assert.Null(Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\Shell\Bags"))
                   Assert.Null(Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer\Streams\Defaults"))
                   ' Reset also removes the Settings value under Streams.
                   Assert.Null(GetValue(Explorer & "\Streams", "Settings"))
                   Assert.Equal("Folder Views Reset.", form.Text_Folder_Display.Text)
               End Sub)
    End Sub

    <Fact>
    Sub DebugViewReadsTheFolderViewsOfShellAndShellNoRoam()
        OnDesk(Sub()
                   Dim form = Start("6000", "x")
                   ' The values are set after the form has started, so the read buttons look at
                   ' the registry when clicked.
                   Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\Shell", "BagMRU Size", 10000)
                   ' DeleteValue with False does not throw when the value is already missing.
                   Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\ShellNoRoam", True).DeleteValue("BagMRU Size", False)
                   Click(form, "NdFolders2", form.Button_Folder_ReadShell)
                   ' The Shell read reports its number as network views, while the missing
                   ' ShellNoRoam value gives "Value not set.".
                   Assert.Equal("Set for " & FormatNumber(10000, 0) & " network views.", form.Text_Folder_Display.Text)
                   Click(form, "NdFolders2", form.Button_Folder_ReadShellNoRoam)
                   Assert.Equal("Value not set.", form.Text_Folder_Display.Text)
               End Sub)
    End Sub

    <Fact>
    Sub ShortcutTextIsRemovedAndRestored()
        OnDesk(Sub()
                   Dim form = Start("6000")
                   Assert.Equal({"Log Off Recommended!"}, Click(form, "NdFolders2", form.Button_Shortcut_Remove))
                   ' The link value is binary; Remove writes four zero bytes and Restore writes 30
                   ' in the first byte.
                   Assert.Equal(New Byte() {0, 0, 0, 0}, GetValue(Explorer, "link"))
                   Click(form, "NdFolders2", form.Button_Shortcut_Restore)
                   Assert.Equal(New Byte() {30, 0, 0, 0}, GetValue(Explorer, "link"))
               End Sub)
    End Sub

    <Fact>
    Sub VistaFolderViewsAreFixedAndPutBack()
        OnDesk(Sub()
                   Dim form = Start("6000")
                   Dim bags = "Software\Classes\Local Settings\Software\Microsoft\Windows\Shell\Bags"
                   Click(form, "NdFolders3", form.Button_VistaFolder_Fix)
                   ' Boxes was cleared by this Click, so the fix raised no box.
                   Assert.Empty(Boxes)
                   Assert.Equal("NotSpecified", GetValue("HKEY_CURRENT_USER\" & bags & "\AllFolders\Shell", "FolderType"))
                   Click(form, "NdFolders3", form.Button_VistaFolder_Default)
                   ' Default deletes the whole Bags key under Local Settings, not only the
                   ' FolderType value.
                   Assert.Null(Registry.CurrentUser.OpenSubKey(bags))
               End Sub)
    End Sub

    <Fact>
    Sub ExtensionsAreReadAndTheChosenOneRemoved()
        OnDesk(Sub()
                   Dim form = Start("6000")
                   Click(form, "NdExtensions", form.Button_Ext_RemoveExtension)
                   ' With no extension chosen, Remove only writes this status message.
                   Assert.Equal("You need to choose an extension first.", form.TextBox_Ext_Status.Text)
                   Click(form, "NdExtensions", form.Button_Ext_ReadKeys)
                   ' The list is sorted before comparing, so the test does not depend on the order
                   ' in which the keys are read.
                   Assert.Equal({".jpg", ".mp3", ".txt"}, form.ComboBox_Ext_List.Items.Cast(Of String).OrderBy(Function(x) x).ToArray())
                   ' The choice is made by setting the list's text, as typing it would.
                   form.ComboBox_Ext_List.Text = ".jpg"
                   Click(form, "NdExtensions", form.Button_Ext_RemoveExtension)
                   ' Removal deletes the extension's key under FileExts and drops the extension
                   ' from the list.
                   Assert.Null(Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer\FileExts\.jpg"))
                   Assert.Equal({".mp3", ".txt"}, form.ComboBox_Ext_List.Items.Cast(Of String).OrderBy(Function(x) x).ToArray())
                   Assert.Equal("Done reading extensions.", form.TextBox_Ext_Status.Text)
               End Sub)
    End Sub

End Class
