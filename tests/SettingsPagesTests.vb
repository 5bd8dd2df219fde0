''' <summary>
''' Checks the pages for search, start menu, Internet Explorer, mail, TCP/IP, Server 2003, more
''' tools and system settings. Each test uses a fresh form from Start and clicks made with Click on
''' the UI thread of OnDesk. Build 2600, 3790 or 6000 picks which registry location or program path
''' a button uses. The extra argument x opens the debug view, so pages missing from a build's tree
''' can still be selected. Results are read back with GetValue, where Nothing means the value is
''' absent.
''' </summary>
Public Class SettingsPagesTests

    ''' <summary>
    ''' Key holding the TCP/IP parameters, shared by the test that seeds, applies and resets them.
    ''' </summary>
    Const Tcpip = "HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Services\Tcpip\Parameters"

    <Fact>
    Sub ExplorerSearchIsMadeClassicAndPutBackOnXp()
        OnDesk(Sub()
                   Dim form = Start("2600")
                   Dim cabinetState = "HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\CabinetState"
                   Click(form, "NdSearch", form.Button_Search_Classic)
                   ' On the XP build, Classic writes the string "no", and New deletes the value
                   ' rather than writing another.
                   Assert.Equal("no", GetValue(cabinetState, "Use Search Asst"))
                   Click(form, "NdSearch", form.Button_Search_New)
                   Assert.Null(GetValue(cabinetState, "Use Search Asst"))
                   ' NdSearch is not in the Vista tree, so the debug argument is needed for the
                   ' node to exist; the click then raises just the version-check box.
                   form = Start("6000", "x")
                   Assert.Equal({"Windows Version Check"}, Click(form, "NdSearch", form.Button_Search_Classic))
               End Sub)
    End Sub

    <Fact>
    Sub InternetExplorer6SearchIsMadeClassicAndPutBack()
        OnDesk(Sub()
                   ' Build 3790 takes the Internet Explorer 6 branch, which writes under Internet
                   ' Explorer\Main instead of CabinetState.
                   Dim form = Start("3790")
                   Dim main = "HKEY_CURRENT_USER\Software\Microsoft\Internet Explorer\Main"
                   Click(form, "NdSearch", form.Button_SearchIE_Classic)
                   Assert.Equal("no", GetValue(main, "Use Search Asst"))
                   Click(form, "NdSearch", form.Button_SearchIE_New)
                   Assert.Null(GetValue(main, "Use Search Asst"))
               End Sub)
    End Sub

    <Fact>
    Sub RecentDocumentsAreTurnedOffAndOn()
        OnDesk(Sub()
                   Dim form = Start("6000")
                   Dim policies = "HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Policies\Explorer"
                   Assert.Equal({"Log Off Recommended!"}, Click(form, "NdStartMenu", form.Button_DocOff))
                   Assert.Equal(1, GetValue(policies, "NoRecentDocsMenu"))
                   Click(form, "NdStartMenu", form.Button_DocOn)
                   ' Turning the menu back on writes 0 rather than deleting the value.
                   Assert.Equal(0, GetValue(policies, "NoRecentDocsMenu"))
               End Sub)
    End Sub

    <Fact>
    Sub MenuDelayIsSetForEachChoice()
        OnDesk(Sub()
                   Dim form = Start("6000")
                   ' The delay list opens on its default entry before any choice is made.
                   Assert.Equal("400ms - Default", form.ComboBox_Delay.Text)
                   Dim delays = {"0", "400", "1000", "5000"}
                   For i = 0 To delays.Length - 1
                       ' Each combo index maps to the string at the same position in delays; for
                       ' example, index 2 writes "1000". The value is compared as a string, not a
                       ' number.
                       form.ComboBox_Delay.SelectedIndex = i
                       Assert.Equal({"Log Off Recommended!"}, Click(form, "NdStartMenu", form.Button_DelayApply))
                       Assert.Equal(delays(i), GetValue("HKEY_CURRENT_USER\Control Panel\Desktop", "MenuShowDelay"))
                   Next
               End Sub)
    End Sub

    <Fact>
    Sub InternetExplorer7MenuBarGoesOnTopAndBack()
        OnDesk(Sub()
                   Dim form = Start("6000")
                   Dim webBrowser = "HKEY_CURRENT_USER\Software\Microsoft\Internet Explorer\Toolbar\WebBrowser"
                   Click(form, "NdIE", form.Button_IE7_Top)
                   ' Boxes still holds what the last Click gathered, so an empty list means that
                   ' click raised no box.
                   Assert.Empty(Boxes)
                   Assert.Equal(1, GetValue(webBrowser, "ITBar7Position"))
                   Click(form, "NdIE", form.Button_IE7_Reset)
                   Assert.Equal(0, GetValue(webBrowser, "ITBar7Position"))
               End Sub)
    End Sub

    <Fact>
    Sub InternetExplorer7SearchBoxIsRemovedAndPutBack()
        OnDesk(Sub()
                   Dim form = Start("6000")
                   Dim restrictions = "HKEY_CURRENT_USER\Software\Policies\Microsoft\Internet Explorer\Infodelivery\Restrictions"
                   Click(form, "NdIE", form.Button_IE_SearchRemove)
                   Assert.Equal(1, GetValue(restrictions, "NoSearchBox"))
                   Click(form, "NdIE", form.Button_IE7_SearchReplace)
                   Assert.Equal(0, GetValue(restrictions, "NoSearchBox"))
                   Assert.Empty(Boxes)
               End Sub)
    End Sub

    <Fact>
    Sub MailSplashIsTurnedOffAndOnForWindowsMailAndOutlookExpress()
        OnDesk(Sub()
                   Dim form = Start("6000")
                   Dim windowsMail = "HKEY_CURRENT_USER\Software\Microsoft\Windows Mail"
                   ' On build 6000 the splash setting goes under the Windows Mail key.
                   Click(form, "NdMail", form.Button_OE_Splash_Disable)
                   Assert.Equal(1, GetValue(windowsMail, "NoSplash"))
                   Click(form, "NdMail", form.Button_OE_Splash_Enable)
                   Assert.Equal(0, GetValue(windowsMail, "NoSplash"))
                   form = Start("2600")
                   ' On build 2600 the key is built from the current Default User ID, so the test
                   ' follows whatever identity the registry names.
                   Dim outlookExpress = "HKEY_CURRENT_USER\Identities\" & GetValue("HKEY_CURRENT_USER\Identities", "Default User ID") & "\Software\Microsoft\Outlook Express\5.0"
                   Click(form, "NdMail", form.Button_OE_Splash_Disable)
                   Assert.Equal(1, GetValue(outlookExpress, "NoSplash"))
                   Click(form, "NdMail", form.Button_OE_Splash_Enable)
                   Assert.Equal(0, GetValue(outlookExpress, "NoSplash"))
                   Assert.Empty(Boxes)
                   ' The identity is saved before being overwritten so that Finally can restore
                   ' it.
                   Dim identity = GetValue("HKEY_CURRENT_USER\Identities", "Default User ID")
                   Registry.SetValue("HKEY_CURRENT_USER\Identities", "Default User ID", "{none}")
                   ' With an identity that has no key, each click is expected to raise exactly one
                   ' box; its caption is not checked.
                   Assert.Single(Click(form, "NdMail", form.Button_OE_Splash_Disable))
                   Assert.Single(Click(form, "NdMail", form.Button_OE_Splash_Enable))
                   ' The whole Identities tree is removed to show the Vista branch does without
                   ' it: both clicks raise no box and still write NoSplash.
                   Registry.CurrentUser.DeleteSubKeyTree("Identities")
                   Try
                       form = Start("6000")
                       Assert.Empty(Click(form, "NdMail", form.Button_OE_Splash_Disable))
                       Assert.Equal(1, GetValue(windowsMail, "NoSplash"))
                       Assert.Empty(Click(form, "NdMail", form.Button_OE_Splash_Enable))
                       Assert.Equal(0, GetValue(windowsMail, "NoSplash"))
                   Finally
                       ' CreateSubKey on CurrentUser takes a path without the hive name, so the
                       ' prefix is cut off; this recreates the Outlook Express key, without its
                       ' values, for later tests.
                       Registry.CurrentUser.CreateSubKey(outlookExpress.Substring("HKEY_CURRENT_USER\".Length)).Close()
                       Registry.SetValue("HKEY_CURRENT_USER\Identities", "Default User ID", identity)
                   End Try
               End Sub)
    End Sub

    <Fact>
    Sub TcpIpSettingsAreLoadedAppliedAndReset()
        OnDesk(Sub()
                   ' Both values are seeded before Start so the page loads from them: Tcp1323Opts
                   ' 2 shows as scaling No and timestamping Yes, and TTL 64 fills the text box.
                   Registry.SetValue(Tcpip, "Tcp1323Opts", 2)
                   Registry.SetValue(Tcpip, "DefaultTTL", 64)
                   Dim form = Start("2600")
                   Assert.Equal("No", form.ComboBox_Scaling.Text)
                   Assert.Equal("Yes", form.ComboBox_TimeStamping.Text)
                   Assert.Equal("64", form.TextBox_TTL.Text)
                   ' The network page is brought up first, as a user would reach it, before the
                   ' fields are changed.
                   form.TreeView_Common.SelectedNode = form.TreeView_Common.Nodes("NdNetwork")
                   form.ComboBox_TimeStamping.SelectedIndex = 0
                   form.ComboBox_Scaling.SelectedIndex = 2
                   form.ComboBox_SACKs.SelectedIndex = 1
                   form.TextBox_TCPReceive.Text = "256960"
                   ' A blank TTL makes Apply delete DefaultTTL instead of writing a number.
                   form.TextBox_TTL.Text = ""
                   Assert.Equal({"Reboot Required!"}, Click(form, "NdNetwork", form.Button_Network_Apply))
                   ' Timestamping index 0 with scaling index 2 gives Tcp1323Opts 1, SACKs index 1
                   ' gives SackOpts 0, and the window size is stored as a number.
                   Assert.Equal(1, GetValue(Tcpip, "Tcp1323Opts"))
                   Assert.Equal(0, GetValue(Tcpip, "SackOpts"))
                   Assert.Equal(256960, GetValue(Tcpip, "TcpWindowSize"))
                   Assert.Null(GetValue(Tcpip, "DefaultTTL"))
                   ' Reset deletes the values rather than writing defaults, and sets the scaling
                   ' list back to Default.
                   Click(form, "NdNetwork", form.Button_Network_Reset)
                   Assert.Null(GetValue(Tcpip, "Tcp1323Opts"))
                   Assert.Null(GetValue(Tcpip, "TcpWindowSize"))
                   Assert.Equal("Default", form.ComboBox_Scaling.Text)
               End Sub)
    End Sub

    <Fact>
    Sub TcpIpFieldsTakeDigitsOnly()
        OnDesk(Sub()
                   Dim form = Start("2600")
                   ' OnKeyPress is protected, so it is called by reflection; it raises the
                   ' KeyPress handlers attached to the text box.
                   Dim press = GetType(Control).GetMethod("OnKeyPress", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                   For Each key In {"7"c, ChrW(8), "a"c, "-"c}
                       Dim e As New KeyPressEventArgs(key)
                       press.Invoke(form.TextBox_ACKs, {e})
                       ' Digits and backspace (ChrW(8)) pass: "7" and backspace leave Handled
                       ' False, while "a" and "-" are expected to be marked handled, so they never
                       ' reach the text.
                       Assert.Equal(Not Char.IsDigit(key) AndAlso key <> ChrW(8), e.Handled)
                   Next
               End Sub)
    End Sub

    <Fact>
    Sub ShutdownEventTrackerIsRemovedAndRestoredOnServer2003()
        OnDesk(Sub()
                   ' Build 3790 is needed for the Nd2003 page to be in the tree.
                   Dim form = Start("3790")
                   Dim reliability = "HKEY_LOCAL_MACHINE\Software\Policies\Microsoft\Windows NT\Reliability"
                   Click(form, "Nd2003", form.Button_Shutdown_Remove)
                   ' Remove writes 0 and Restore deletes the policy value, both without raising a
                   ' box.
                   Assert.Equal(0, GetValue(reliability, "ShutdownReasonOn"))
                   Click(form, "Nd2003", form.Button_Shutdown_Restore)
                   Assert.Null(GetValue(reliability, "ShutdownReasonOn"))
                   Assert.Empty(Boxes)
               End Sub)
    End Sub

    <Fact>
    Sub MoreToolsStartTheirWindowsPrograms()
        OnDesk(Sub()
                   Dim systemRoot = Environment.GetEnvironmentVariable("SystemRoot")
                   Dim form = Start("6000")
                   Click(form, "NdMoreTools", form.Button_MT_MSConfig)
                   ' The path is matched with forward slashes as written; each StandIn call waits
                   ' up to about ten seconds for its program's line.
                   Assert.True(StandIn(systemRoot & "/System32/msconfig.exe"))
                   Click(form, "NdMoreTools", form.Button_MT_SystemPerformance)
                   Assert.True(StandIn("SystemPropertiesPerformance.exe"))
                   Click(form, "NdMoreTools", form.Button_MT_IE)
                   Assert.True(StandIn("inetcpl.cpl"))
                   Click(form, "NdMoreTools", form.Button_MT_Sound)
                   Assert.True(StandIn("mmsys.cpl"))
                   Click(form, "NdMoreTools", form.Button_MT_GPE)
                   Assert.True(StandIn("gpedit.msc"))
                   ' A new form on build 2600 takes the XP branch of the same button, which starts
                   ' msconfig from its PCHealth folder instead of System32.
                   form = Start("2600")
                   Click(form, "NdMoreTools", form.Button_MT_MSConfig)
                   Assert.True(StandIn(systemRoot & "/PCHealth/HelpCtr/Binaries/msconfig.exe"))
               End Sub)
    End Sub

    <Fact>
    Sub SystemSettingsShowTheWindowsOfTheRegistryAndAboutTheVersion()
        OnDesk(Sub()
                   Dim form = Start("6000")
                   ' Each label joins a fixed prefix to a value; the build label shows 6000, the
                   ' number Start wrote into CurrentBuildNumber.
                   Assert.Equal("Windows Version: Windows Vista (TM) Ultimate", form.Label_WinVer.Text)
                   Assert.Equal("Windows Build: 6000", form.Label_WinBuild.Text)
                   Assert.Equal("Registered Owner: Stand-in Owner", form.Label_WinOwner.Text)
                   Assert.Equal("Registered Organization: Stand-in Organization", form.Label_WinOrg.Text)
                   ' The version label comes from the program assembly's version, so it is
                   ' compared with that rather than with fixed text.
                   Assert.Equal("Version: " & GetType(WelmeMex).Assembly.GetName().Version.ToString(), form.Label_Version.Text)
               End Sub)
    End Sub

End Class
