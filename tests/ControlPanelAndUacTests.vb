Imports System.IO

Public Class ControlPanelAndUacTests

    ''' <summary>
    ''' Registry key shared by the UAC tests; its EnableLUA dword is read back after each click to
    ''' see what the button wrote.
    ''' </summary>
    Const Policies = "HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Windows\CurrentVersion\Policies\System"

    <Fact>
    Sub UacTurnsOffAndBackOn()
        OnDesk(Sub()
                   Dim form = Start("6000")
                   ' Disabling reports only "Reboot Required!", while enabling reports "Success!"
                   ' and then "Reboot Required!"; Assert.Equal compares the arrays element by
                   ' element, so both length and order must match.
                   Assert.Equal({"Reboot Required!"}, Click(form, "NdVistaUAC", form.Button_UAC_Disable))
                   ' The value is checked straight after Click returns, so the registry write must
                   ' be finished by then.
                   Assert.Equal(0, GetValue(Policies, "EnableLUA"))
                   Assert.Equal({"Success!", "Reboot Required!"}, Click(form, "NdVistaUAC", form.Button_UAC_Enable))
                   Assert.Equal(1, GetValue(Policies, "EnableLUA"))
               End Sub)
    End Sub

    <Fact>
    Sub UacOnAnotherWindowsIsRefused()
        OnDesk(Sub()
                   ' Start gets "2600" here instead of "6000", and the UAC button then reports
                   ' only the version check message, with no registry assertion following.
                   Dim form = Start("2600", "x")
                   Assert.Equal({"Windows Version Check"}, Click(form, "NdVistaUAC", form.Button_UAC_Enable))
               End Sub)
    End Sub

    <Fact>
    Sub UnsignedDriversAreAllowedAndDeniedThroughBcdedit()
        OnDesk(Sub()
                   Dim form = Start("6000", "x")
                   Assert.Equal({"Success!", "Reboot Required!"}, Click(form, "NdVistaX64", form.Button_UnsignedAllow))
                   ' Allow and Deny report the same messages, so only this check on the exact
                   ' bcdedit text tells the two apart.
                   Assert.True(StandIn("bcdedit -set loadoptions DDISABLE_INTEGRITY_CHECKS"))
                   Assert.Equal({"Success!", "Reboot Required!"}, Click(form, "NdVistaX64", form.Button_UnsignedDeny))
                   Assert.True(StandIn("bcdedit -deletevalue loadoptions"))
               End Sub)
    End Sub

    <Fact>
    Sub ClassicUserAccountsAreAddedToControlPanelAndRemoved()
        OnDesk(Sub()
                   Dim form = Start("6000")
                   ' The same GUID names both the CLSID key and the Control Panel NameSpace
                   ' subkey, and removal must clear both of them.
                   Dim clsid = "HKEY_CLASSES_ROOT\CLSID\{98641F47-8C25-4936-BEE4-C2CE1298969D}"
                   Dim nameSpaceKey = "SOFTWARE\Microsoft\Windows\CurrentVersion\Explorer\ControlPanel\NameSpace\{98641F47-8C25-4936-BEE4-C2CE1298969D}"
                   Assert.Equal({"Success!"}, Click(form, "NdControlPanel", form.Button_CP_Add))
                   ' An empty value name reads the key's default value.
                   Assert.Equal("User Accounts (Classic)", GetValue(clsid, ""))
                   Assert.Equal("Control Userpasswords2", GetValue(clsid & "\Shell\Open\command", ""))
                   Assert.NotNull(Registry.LocalMachine.OpenSubKey(nameSpaceKey))
                   Assert.Equal({"Success!"}, Click(form, "NdControlPanel", form.Button_CP_Remove))
                   Assert.Null(Registry.ClassesRoot.OpenSubKey("CLSID\{98641F47-8C25-4936-BEE4-C2CE1298969D}"))
                   Assert.Null(Registry.LocalMachine.OpenSubKey(nameSpaceKey))
                   ' Once both keys are gone, a second remove reports "Failed!" rather than
                   ' "Success!".
                   Assert.Equal({"Failed!"}, Click(form, "NdControlPanel", form.Button_CP_Remove))
               End Sub)
    End Sub

    <Fact>
    Sub NetworkConnectionsAreHiddenFromControlPanelAndShownAgain()
        OnDesk(Sub()
                   Dim form = Start("6000")
                   Dim dontLoad = "HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Windows\CurrentVersion\Control Panel\don't load"
                   Assert.Equal({"Success!"}, Click(form, "NdControlPanel", form.Button_NetworkC_Remove))
                   ' Hiding stores ncpa.cpl as an empty string under "don't load". Showing deletes
                   ' that value, so GetValue returns Nothing, and a second show reports "Failed!".
                   Assert.Equal("", GetValue(dontLoad, "ncpa.cpl"))
                   Assert.Equal({"Success!"}, Click(form, "NdControlPanel", form.Button_NetworkC_Add))
                   Assert.Null(GetValue(dontLoad, "ncpa.cpl"))
                   Assert.Equal({"Failed!"}, Click(form, "NdControlPanel", form.Button_NetworkC_Add))
               End Sub)
    End Sub

    <Fact>
    Sub TweakUIIsAddedOnlyWhereItIsInstalled()
        OnDesk(Sub()
                   ' SystemRoot is saved here, and the Finally block restores it even when an
                   ' assertion throws.
                   Dim systemRoot = Environment.GetEnvironmentVariable("SystemRoot")
                   ' The parent of the new System32 folder is a fresh random temp folder, which
                   ' becomes SystemRoot for this test. Whether TweakUI.exe exists therefore
                   ' depends only on the write below.
                   Dim windows = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName(), "System32")).Parent.FullName
                   Environment.SetEnvironmentVariable("SystemRoot", windows)
                   Try
                       Dim form = Start("2600")
                       Assert.Equal({"TweakUI Not Found!"}, Click(form, "NdControlPanel2", form.Button_TweakUI_Add))
                       Assert.Null(Registry.ClassesRoot.OpenSubKey("CLSID\{D14ED2E1-C75B-443c-BD7C-FC03B2F08C17}"))
                       ' An empty file is enough for the next add to succeed.
                       File.WriteAllText(Path.Combine(windows, "System32", "TweakUI.exe"), "")
                       Assert.Equal({"Success!"}, Click(form, "NdControlPanel2", form.Button_TweakUI_Add))
                       ' The icon path is built from the overridden SystemRoot. For example, a
                       ' root of C:\Temp\ab.cd gives C:\Temp\ab.cd\System32\TweakUI.exe,0, where
                       ' ",0" is the icon index.
                       Assert.Equal(windows & "\System32\TweakUI.exe,0", GetValue("HKEY_CLASSES_ROOT\CLSID\{D14ED2E1-C75B-443c-BD7C-FC03B2F08C17}\DefaultIcon", ""))
                       Assert.Equal({"Success!"}, Click(form, "NdControlPanel2", form.Button_TweakUI_Remove))
                       Assert.Null(Registry.ClassesRoot.OpenSubKey("CLSID\{D14ED2E1-C75B-443c-BD7C-FC03B2F08C17}"))
                   Finally
                       Environment.SetEnvironmentVariable("SystemRoot", systemRoot)
                   End Try
               End Sub)
    End Sub

    <Fact>
    Sub AspNetAccountIsHiddenAndShownOnXp()
        OnDesk(Sub()
                   Dim form = Start("2600")
                   Dim userList = "HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Windows NT\CurrentVersion\Winlogon\SpecialAccounts\UserList"
                   Assert.Equal({"Success!"}, Click(form, "NdControlPanel2", form.Button_ASP_Hide))
                   ' Hiding writes ASPNET = 0, and showing writes 1 instead of deleting the value.
                   Assert.Equal(0, GetValue(userList, "ASPNET"))
                   Assert.Equal({"Success!"}, Click(form, "NdControlPanel2", form.Button_ASP_Show))
                   Assert.Equal(1, GetValue(userList, "ASPNET"))
               End Sub)
    End Sub

    <Fact>
    Sub UacPictureOpensVista3DWhoseAuroraRunsWinsat()
        OnDesk(Sub()
                   Dim form = Start("6000")
                   Click(form, "NdVistaUAC", form.PictureBox_UAC)
                   ' Single throws unless exactly one Vista3D form is open after the picture
                   ' click.
                   Dim vista3D = Application.OpenForms.OfType(Of LanreRio_Vista3D).Single()
                   Assert.True(vista3D.Visible)
                   Dim enabledWhileRunning As New List(Of Boolean)
                   ' This is a Windows Forms timer, so it ticks only while messages are pumped.
                   ' Samples therefore appear only if the Aurora click handler pumps messages
                   ' while winsat runs, which NotEmpty requires.
                   Dim watch As New Timer With {.Interval = 100}
                   ' Each tick records whether either 3D button was enabled. DoesNotContain(True)
                   ' then means both buttons stayed disabled at every sample.
                   AddHandler watch.Tick, Sub() enabledWhileRunning.Add(vista3D.Button_3D_Aurora.Enabled Or vista3D.Button_3D_Bubbles.Enabled)
                   watch.Start()
                   vista3D.Button_3D_Aurora.PerformClick()
                   watch.Stop()
                   Assert.True(StandIn("winsat.exe  aurora"))
                   Assert.NotEmpty(enabledWhileRunning)
                   Assert.DoesNotContain(True, enabledWhileRunning)
                   ' Once the run is over, the Aurora button is enabled again.
                   Assert.True(vista3D.Button_3D_Aurora.Enabled)
                   ' The form is closed so that it no longer stays in Application.OpenForms.
                   vista3D.Close()
               End Sub)
    End Sub

End Class
