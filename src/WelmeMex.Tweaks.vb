' Adds Windows Explorer and TCP/IP tweaks to the main form by reading and writing registry values,
' plus link labels, an embedded browser page and a system information panel. Each tweak button
' first gates on the build number from OS_Check, then writes under HKEY_CLASSES_ROOT,
' HKEY_LOCAL_MACHINE or HKEY_CURRENT_USER and asks the user to reboot or log off. The network
' section runs as a load, reconcile and apply cycle. Load_Network_Settings fills the controls from
' the Tcpip parameters, the scaling and timestamping handlers record in TextBox_Net_Toggle which
' of the pair changed last, Network_Default_Check makes the pair consistent, and
' Network_Settings_Apply turns the controls into registry writes or deletions. Most registry
' failures are caught and dropped without a message.
Imports Microsoft.Win32
Imports System.IO
Imports System.Environment

Partial Public Class WelmeMex
    Inherits System.Windows.Forms.Form

#Region "Tweaks Menu Things"
    ''' <summary>
    ''' Adds a "Command Prompt Here" verb to the Explorer context menu for folders and drives by
    ''' building Directory\Shell\DosHere and Drive\Shell\DosHere, each with a command subkey. The
    ''' three steps are separate Try blocks, so a failure in one still lets the later ones run.
    ''' Within a step, the first failing call skips the rest of that step, and nothing is reported
    ''' to the user.
    ''' </summary>
    Private Sub Button_PromptAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_PromptAdd.Click
        ' Check OS Version
        Dim OSver As Integer : OSver = OS_Check()
        ' Accepts only builds 2600 through 3790 (XP through Server 2003, per the tooltip in
        ' SetupToolTips_OS); the other tweaks below allow builds up to 6000.
        If OSver < 2600 Or OSver > 3790 Then Message_Wrong_OS() : Exit Sub

        Dim CMD_Path, Reg_Value As String
        Dim MySystemRoot As String : MySystemRoot = Environ$("SystemRoot")
        CMD_Path = MySystemRoot + "\System32\cmd.exe"
        ' Each doubled quote in the literal yields one quote, so with SystemRoot C:\WINDOWS the
        ' value becomes C:\WINDOWS\System32\cmd.exe /k cd ""%1"". Explorer substitutes the clicked
        ' folder or drive for %1, and /k keeps the console open after the cd runs.
        Reg_Value = CMD_Path + " /k cd """"%1"""""

        ' Step 1, create subkey
        Dim Reg_Key As RegistryKey
        ' OpenSubKey returns Nothing when the parent key is missing, so the next call throws and
        ' the empty Catch swallows it. CreateSubKey opens the key if it already exists, so
        ' repeated clicks do not fail at this step.
        Try : Reg_Key = Registry.ClassesRoot.OpenSubKey("Directory\Shell", True)
            Reg_Key.CreateSubKey("DosHere") : Reg_Key.Close()
            Reg_Key = Registry.ClassesRoot.OpenSubKey("Drive\Shell", True)
            Reg_Key.CreateSubKey("DosHere") : Reg_Key.Close()
        Catch ex As Exception
        End Try

        ' Step 2, create command key
        Try : Reg_Key = Registry.ClassesRoot.OpenSubKey("Directory\Shell\DosHere", True)
            Reg_Key.CreateSubKey("command") : Reg_Key.Close()
            Reg_Key = Registry.ClassesRoot.OpenSubKey("Drive\Shell\DosHere", True)
            Reg_Key.CreateSubKey("command") : Reg_Key.Close()
        Catch ex As Exception
        End Try

        ' Step 3, set the keys
        Try : Reg_Key = Registry.ClassesRoot.OpenSubKey("Directory\Shell\DosHere", True)
            ' The empty value name sets the key's default value, which Explorer shows as the menu
            ' text; the command subkey's default value holds the command line built above.
            Reg_Key.SetValue("", "Command Prompt Here", RegistryValueKind.String)
            Reg_Key.Close()
            Reg_Key = Registry.ClassesRoot.OpenSubKey("Drive\Shell\DosHere", True)
            Reg_Key.SetValue("", "Command Prompt Here", RegistryValueKind.String)
            Reg_Key.Close()
            Reg_Key = Registry.ClassesRoot.OpenSubKey("Directory\Shell\DosHere\command", True)
            Reg_Key.SetValue("", Reg_Value, RegistryValueKind.String) : Reg_Key.Close()

            Reg_Key = Registry.ClassesRoot.OpenSubKey("Drive\Shell\DosHere\command", True)
            Reg_Key.SetValue("", Reg_Value, RegistryValueKind.String) : Reg_Key.Close()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Removes both verb trees in one Try, so if the first delete throws, the second is not
    ''' attempted.
    ''' </summary>
    Private Sub Button_PromptRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_PromptRemove.Click
        ' Check OS Version
        Dim OSver As Integer : OSver = OS_Check()
        If OSver < 2600 Or OSver > 3790 Then Message_Wrong_OS() : Exit Sub

        Try
            Registry.ClassesRoot.DeleteSubKeyTree("Directory\Shell\DosHere")
            Registry.ClassesRoot.DeleteSubKeyTree("Drive\Shell\DosHere")
        Catch ex As Exception
            ' Any exception lands here, including the one DeleteSubKeyTree raises for a key that
            ' is not present.
            Message_Access_Denied()
        End Try
    End Sub
#End Region

#Region "Internet, Network Print Contents"
    ''' <summary>
    ''' Builds one balloon tooltip shared by four link labels; a new ToolTip is created on each
    ''' call, unlike the Static one in SetupToolTips_OS.
    ''' </summary>
    Private Sub SetupToolTips_Links()
        Dim toolTip1 As New ToolTip()
        toolTip1.IsBalloon = True
        ' An AutoPopDelay of 32767 ms keeps the balloon up for about 33 seconds, and an
        ' InitialDelay of 1 ms shows it almost at once on hover.
        toolTip1.AutoPopDelay = 32767
        toolTip1.InitialDelay = 1
        toolTip1.SetToolTip(Link_L_CCCleaner, "CCleaner is a freeware system optimization and privacy tool.")
        toolTip1.SetToolTip(Link_L_LanreRio, "Visit my site!")
        toolTip1.SetToolTip(Link_L_Mozilla, "Mozilla, home of Firefox!")
        toolTip1.SetToolTip(Link_L_Sysinternals, "Home of awesome tools for Windows.")
    End Sub

    Private Sub Link_L_LanreRio_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Link_L_LanreRio.LinkClicked
        Try : System.Diagnostics.Process.Start("http://www.tweaksite.example/")
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Link_L_Mozilla_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Link_L_Mozilla.LinkClicked
        Try : System.Diagnostics.Process.Start("http://www.mozilla.com/")
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Link_L_PowerToys_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        Try : System.Diagnostics.Process.Start("http://www.microsoft.com/windowsxp/downloads/powertoys/xppowertoys.mspx")
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Link_L_CCCleaner_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Link_L_CCCleaner.LinkClicked
        Try : System.Diagnostics.Process.Start("http://www.ccleaner.com/")
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Link_L_Sysinternals_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Link_L_Sysinternals.LinkClicked
        Try : System.Diagnostics.Process.Start("http://www.sysinternals.com/")
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Swaps the link group for the embedded browser and tracks progress in Label_Net_Status, which
    ''' the Navigated and DocumentCompleted handlers below advance to "Loading..." and then "Done.".
    ''' </summary>
    Private Sub Button_Internet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Internet.Click
        GroupBox_Internet.Visible = False
        WebBrowser_Links.Visible = True
        Label_Net_Status.Text = "Trying to connect..."
        WebBrowser_Links.Navigate("http://www.tweaksite.example/?page_id=337&nomenu=2")
    End Sub

    Private Sub WebBrowser_Links_Loading(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserNavigatedEventArgs) Handles WebBrowser_Links.Navigated
        Label_Net_Status.Text = "Loading..."
    End Sub

    Private Sub WebBrowser_Links_Loaded(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles WebBrowser_Links.DocumentCompleted
        Label_Net_Status.Text = "Done."
    End Sub
#End Region

#Region "Network Tweaks"
    ''' <summary>
    ''' TextBox_Net_Toggle records which of the two linked combos the user touched last: 1 for
    ''' scaling, 2 for timestamping and 0 right after loading. Network_Default_Check reads it.
    ''' </summary>
    Private Sub ComboBox_Scaling_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_Scaling.SelectedIndexChanged
        TextBox_Net_Toggle.Text = "1"
    End Sub

    Private Sub ComboBox_TimeStamping_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_TimeStamping.SelectedIndexChanged
        TextBox_Net_Toggle.Text = "2"
    End Sub

    ''' <summary>
    ''' Filters keystrokes for the three numeric TCP boxes; marking a key Handled stops the TextBox
    ''' from inserting it.
    ''' </summary>
    Private Sub TCPKeyCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_TTL.KeyPress, TextBox_ACKs.KeyPress, TextBox_TCPReceive.KeyPress
        'Handle numbers 0-9 and the ascii 8 character for backspace
        Select Case Asc(e.KeyChar)
            ' ASCII 48 to 57 are the digits 0 to 9, and 8 is backspace; these fall through an
            ' empty case and are typed normally.
            Case 48 To 57, 8
            Case Else
                e.Handled = True
        End Select
    End Sub

    ''' <summary>
    ''' Fills the network controls from the Tcpip Parameters key, opened read-only. Each value is
    ''' read in its own Try, so a failure on one leaves the others loading. If the key cannot be
    ''' opened it is Nothing, every read throws and is dropped, and the controls keep their previous
    ''' contents.
    ''' </summary>
    Private Sub Load_Network_Settings()
        Dim Reg_Key_TCP_Settings As RegistryKey
        Reg_Key_TCP_Settings = Registry.LocalMachine.OpenSubKey("SYSTEM\CurrentControlSet\Services\Tcpip\Parameters")

        ' TCP Receive Window Size
        Try
            Dim RxWinReg As String
            ' GetValue returns Nothing for a missing value, so the box ends up empty, which
            ' Network_Settings_Apply later treats as "use the default".
            RxWinReg = Reg_Key_TCP_Settings.GetValue("TcpWindowSize")
            TextBox_TCPReceive.Text = RxWinReg
        Catch ex As Exception
        End Try
        ' Default: Tcp1323Opts = ( Not Listed ) Or If Missing, Default is on
        ' Tcp1323Opts = 3 - On
        ' Tcp1323Opts = 0 - Off
        ' Window Scaling and TimeStamping
        Try
            Dim RxWinScaleReg As String
            RxWinScaleReg = Reg_Key_TCP_Settings.GetValue("Tcp1323Opts")
            ' Tcp1323Opts packs two flags: 1 is window scaling and 2 is timestamping, so 3 turns
            ' both on. For example, a stored 2 shows Scaling "No" and TimeStamping "Yes". Each
            ' match jumps past the default line. A missing value equals none of "0" to "3", so
            ' both combos show "Default".
            If RxWinScaleReg = "0" Then ComboBox_Scaling.Text = "No" : ComboBox_TimeStamping.Text = "No" : GoTo SkipTCP323
            If RxWinScaleReg = "1" Then ComboBox_Scaling.Text = "Yes" : ComboBox_TimeStamping.Text = "No" : GoTo SkipTCP323
            If RxWinScaleReg = "2" Then ComboBox_Scaling.Text = "No" : ComboBox_TimeStamping.Text = "Yes" : GoTo SkipTCP323
            If RxWinScaleReg = "3" Then ComboBox_Scaling.Text = "Yes" : ComboBox_TimeStamping.Text = "Yes" : GoTo SkipTCP323
            ' Load Default Settings
            ComboBox_Scaling.Text = "Default" : ComboBox_TimeStamping.Text = "Default"
SkipTCP323:
        Catch ex As Exception
        End Try

        ' SACK (Selective Acknowledgments) - On by Default in XP
        ' If Value 1 = On Else 0 = Off
        Try
            Dim SACKreg As String
            SACKreg = Reg_Key_TCP_Settings.GetValue("SackOpts")
            ' Same pattern as above: "1" and "0" map to Yes and No, and anything else, including a
            ' missing value, shows "Default".
            If SACKreg = "1" Then ComboBox_SACKs.Text = "Yes" : GoTo SkipSACK
            If SACKreg = "0" Then ComboBox_SACKs.Text = "No" : GoTo SkipSACK
            ' Default Setting
            ComboBox_SACKs.Text = "Default" : GoTo SkipSACK
SkipSACK:
        Catch ex As Exception
        End Try

        ' Path MTU Discovery
        Try
            Dim PathMTUreg As String
            PathMTUreg = Reg_Key_TCP_Settings.GetValue("EnablePMTUDiscovery")
            If PathMTUreg = "1" Then ComboBox_PathMTU.Text = "Yes" : GoTo SkipPathMTU
            If PathMTUreg = "0" Then ComboBox_PathMTU.Text = "No" : GoTo SkipPathMTU
            ' Default Setting
            ComboBox_PathMTU.Text = "Default" : GoTo SkipPathMTU
SkipPathMTU:
        Catch ex As Exception
        End Try

        ' Black Hole Detection
        Try
            Dim BlckHolereg As String
            BlckHolereg = Reg_Key_TCP_Settings.GetValue("EnablePMTUBHDetect")
            If BlckHolereg = "1" Then ComboBox_BlackHole.Text = "Yes" : GoTo SkipBlackHole
            If BlckHolereg = "0" Then ComboBox_BlackHole.Text = "No" : GoTo SkipBlackHole
            ' Default Setting
            ComboBox_BlackHole.Text = "Default" : GoTo SkipBlackHole
SkipBlackHole:
        Catch ex As Exception
        End Try

        ' ACKs - Default is 2 (See line 70 in 'winsock.h' & declared in 'tcpinc.h')
        Try
            Dim TCPreg As String
            ' A missing TcpMaxDupAcks leaves the box empty, which Network_Settings_Apply later
            ' turns into a deletion.
            TCPreg = Reg_Key_TCP_Settings.GetValue("TcpMaxDupAcks")
            TextBox_ACKs.Text = TCPreg
        Catch ex As Exception
        End Try

        ' Default TTLs - Default is 128
        Try
            Dim TTLreg As String
            TTLreg = Reg_Key_TCP_Settings.GetValue("DefaultTTL")
            TextBox_TTL.Text = TTLreg
        Catch ex As Exception
        End Try
        ' The null-conditional Close copes with a key that failed to open.
        Reg_Key_TCP_Settings?.Close()
        ' Setting the combo texts above can raise SelectedIndexChanged and set the toggle to 1 or
        ' 2, so it is cleared last to show that no user change is pending.
        TextBox_Net_Toggle.Text = "0"
    End Sub

    ''' <summary>
    ''' Tcp1323Opts stores scaling and timestamping in one value, so the pair must end up either
    ''' both "Default" (value deleted) or both Yes/No (a number 0 to 3). The combo changed last, as
    ''' named by TextBox_Net_Toggle, wins. If it is "Default", the other follows it; otherwise a
    ''' "Default" partner becomes "No". For example, toggle 1 with Scaling "Yes" and TimeStamping
    ''' "Default" gives TimeStamping "No", and Apply then writes 1.
    ''' </summary>
    Private Sub Network_Default_Check()
        If TextBox_Net_Toggle.Text = "1" Then
            ' Scaling Change
            If ComboBox_Scaling.Text = "Default" Then ComboBox_TimeStamping.Text = "Default"
            If ComboBox_Scaling.Text = "Yes" And ComboBox_TimeStamping.Text = "Default" Then ComboBox_TimeStamping.Text = "No"
            If ComboBox_Scaling.Text = "No" And ComboBox_TimeStamping.Text = "Default" Then ComboBox_TimeStamping.Text = "No"
        End If
        If TextBox_Net_Toggle.Text = "2" Then
            'TimeStamping Change
            If ComboBox_TimeStamping.Text = "Default" Then ComboBox_Scaling.Text = "Default"
            If ComboBox_TimeStamping.Text = "Yes" And ComboBox_Scaling.Text = "Default" Then ComboBox_Scaling.Text = "No"
            If ComboBox_TimeStamping.Text = "No" And ComboBox_Scaling.Text = "Default" Then ComboBox_Scaling.Text = "No"
        End If
    End Sub

    ''' <summary>
    ''' Converts each control into either a number string for the registry or the "!Empty!"
    ''' sentinel. It then writes the numbers and deletes the values marked with the sentinel. The
    ''' read-only handle opened first is closed before the key is reopened for writing.
    ''' </summary>
    Private Sub Network_Settings_Apply()
        ' Reminder: values "!Empty!" directs program to delete the key in that value, reseting it to default value.
        Dim Scaling, TimeStamping, SACK, PathMTU, BlackHole, ACKs, TTL, RxWin As String
        Dim Reg_Key_TCP_Settings As RegistryKey
        Reg_Key_TCP_Settings = Registry.LocalMachine.OpenSubKey("SYSTEM\CurrentControlSet\Services\Tcpip\Parameters")
        ' Convert values to correct system values, veriy value entered is proper, etc. 
        ' Receive Windows must be n*1460 and last value changed is least significant. 
        ' Default is 5840. (40*1460)
        RxWin = TextBox_TCPReceive.Text
        ' This is a string comparison, so an empty box or "0" sorts below "1" and is turned into
        ' the sentinel and cleared on screen.
        If RxWin < "1" Then RxWin = "!Empty!" : TextBox_TCPReceive.Text = ""
        ' Window Scaling and TimeStamping
        Scaling = ComboBox_Scaling.Text
        TimeStamping = ComboBox_TimeStamping.Text
        ' Mirrors the bit layout read in Load_Network_Settings: Yes/Yes gives 3, No/Yes 2, Yes/No
        ' 1 and No/No 0. Any pair involving "Default" falls through to the sentinel, which is why
        ' the Apply button runs Network_Default_Check first.
        If Scaling = "Yes" And TimeStamping = "Yes" Then Scaling = "3" : GoTo SkipTCP323
        If Scaling = "No" And TimeStamping = "Yes" Then Scaling = "2" : GoTo SkipTCP323
        If Scaling = "Yes" And TimeStamping = "No" Then Scaling = "1" : GoTo SkipTCP323
        If Scaling = "No" And TimeStamping = "No" Then Scaling = "0" : GoTo SkipTCP323
        Scaling = "!Empty!" 'use else case
SkipTCP323:
        ' SACK (Selective Acknowledgments) - Default is On
        SACK = ComboBox_SACKs.Text
        If SACK = "Yes" Then SACK = "1" : GoTo SkipSACK
        If SACK = "No" Then SACK = "0" : GoTo SkipSACK
        SACK = "!Empty!"
SkipSACK:
        ' Path MTU Discovery
        PathMTU = ComboBox_PathMTU.Text
        If PathMTU = "Yes" Then PathMTU = "1" : GoTo SkipPathMTU
        If PathMTU = "No" Then PathMTU = "0" : GoTo SkipPathMTU
        PathMTU = "!Empty!"
SkipPathMTU:
        ' Black Hole Detection
        BlackHole = ComboBox_BlackHole.Text
        If BlackHole = "Yes" Then BlackHole = "1" : GoTo SkipBlackHole
        If BlackHole = "No" Then BlackHole = "0" : GoTo SkipBlackHole
        BlackHole = "!Empty!"
SkipBlackHole:
        ' ACKs - Default is 2 (See line 70 in 'winsock.h' & declared in 'tcpinc.h')
        ' This is actually interesting, as it also impacts Dial-up
        ACKs = TextBox_ACKs.Text
        ' Same string comparison as for the receive window: an empty box or "0" means delete
        ' TcpMaxDupAcks.
        If ACKs < "1" Then ACKs = "!Empty!" : TextBox_ACKs.Text = ""
        ' Default TTLs - Default is 128
        TTL = TextBox_TTL.Text
        If TTL < "1" Then TTL = "!Empty!" : TextBox_TTL.Text = ""

        ' Write to Registry
        Reg_Key_TCP_Settings.Close()
        Try
            ' Reopened writable; a refusal to open or to write any value below lands in the outer
            ' Catch with the access-denied message.
            Reg_Key_TCP_Settings = Registry.LocalMachine.OpenSubKey("SYSTEM\CurrentControlSet\Services\Tcpip\Parameters", True)
            ' The window size has its own Try, so a value that cannot be stored as a DWord, or a
            ' failed write, skips only TcpWindowSize while the other values are still written.
            ' DeleteValue with False does not throw when the value is already absent.
            Try : If RxWin = "!Empty!" Then Reg_Key_TCP_Settings.DeleteValue("TcpWindowSize", False) : GoTo SkipTcpWindowSize
                Reg_Key_TCP_Settings.SetValue("TcpWindowSize", RxWin, RegistryValueKind.DWord)
            Catch ex As Exception
            End Try
SkipTcpWindowSize:
            ' SetValue with RegistryValueKind.DWord converts the string, such as "3", to a 32-bit
            ' integer before storing it.
            If Scaling = "!Empty!" Then Reg_Key_TCP_Settings.DeleteValue("Tcp1323Opts", False) Else Reg_Key_TCP_Settings.SetValue("Tcp1323Opts", Scaling, RegistryValueKind.DWord)
            If SACK = "!Empty!" Then Reg_Key_TCP_Settings.DeleteValue("SackOpts", False) Else Reg_Key_TCP_Settings.SetValue("SackOpts", SACK, RegistryValueKind.DWord)
            If PathMTU = "!Empty!" Then Reg_Key_TCP_Settings.DeleteValue("EnablePMTUDiscovery", False) Else Reg_Key_TCP_Settings.SetValue("EnablePMTUDiscovery", PathMTU, RegistryValueKind.DWord)
            If BlackHole = "!Empty!" Then Reg_Key_TCP_Settings.DeleteValue("EnablePMTUBHDetect", False) Else Reg_Key_TCP_Settings.SetValue("EnablePMTUBHDetect", BlackHole, RegistryValueKind.DWord)
            If ACKs = "!Empty!" Then Reg_Key_TCP_Settings.DeleteValue("TcpMaxDupAcks", False) Else Reg_Key_TCP_Settings.SetValue("TcpMaxDupAcks", ACKs, RegistryValueKind.DWord)
            If TTL = "!Empty!" Then Reg_Key_TCP_Settings.DeleteValue("DefaultTTL", False) Else Reg_Key_TCP_Settings.SetValue("DefaultTTL", TTL, RegistryValueKind.DWord)
            Reg_Key_TCP_Settings.Close()
            ' Reached only when every write after the window size succeeded, since any exception
            ' jumps to the Catch first.
            Message_Reboot_Required()
        Catch ex As Exception
            Message_Access_Denied()
        End Try
    End Sub

    ''' <summary>
    ''' Only changes the controls. A following call to Network_Settings_Apply turns the blanks and
    ''' "Default" entries into deletions of the matching registry values.
    ''' </summary>
    Private Sub Network_Settings_Reset()
        ' Sets values in menu to defaults, information provided by 
        ' Windows Internals, Fourth Edition, Page 620, Figure 14-43: TCP/IP Registry Values
        TextBox_TCPReceive.Text = "" : ComboBox_Scaling.Text = "Default" : ComboBox_TimeStamping.Text = "Default"
        ComboBox_SACKs.Text = "Default" : ComboBox_PathMTU.Text = "Default" : ComboBox_BlackHole.Text = "Default"
        TextBox_ACKs.Text = "" : TextBox_TTL.Text = ""
    End Sub

    ''' <summary>
    ''' Network_Default_Check runs before Apply so that a half-"Default" scaling/timestamping pair
    ''' is reconciled rather than collapsed into a deletion of Tcp1323Opts.
    ''' </summary>
    Private Sub Button_Network_Apply_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Network_Apply.Click
        ' Check OS Version
        Dim OSver As Integer : OSver = OS_Check()
        ' Allows builds 2600 through 6000, a wider range than the command prompt tweak.
        If OSver < 2600 Or OSver > 6000 Then Message_Wrong_OS() : Exit Sub

        Try : Network_Default_Check()
        Catch ex As Exception
        End Try
        Try : Network_Settings_Apply()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Resets the controls, writes the deletions, then reloads so the form shows what the registry
    ''' now holds. These catches only see errors that escape the called methods' own handling.
    ''' </summary>
    Private Sub Button_Network_Reset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Network_Reset.Click
        ' Check OS Version
        Dim OSver As Integer : OSver = OS_Check()
        If OSver < 2600 Or OSver > 6000 Then Message_Wrong_OS() : Exit Sub

        Try : Network_Settings_Reset()
        Catch ex As Exception
            MessageBox.Show("Unable to Reset Settings!")
        End Try
        Try : Network_Settings_Apply()
        Catch ex As Exception
            MessageBox.Show("Unable to Apply Settings!")
        End Try
        ' Reloading also clears TextBox_Net_Toggle back to 0.
        Load_Network_Settings()
    End Sub

    Private Sub LinkLabel_DSL_Reports_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel_DSL_Reports.LinkClicked
        System.Diagnostics.Process.Start("http://www.dslreports.com/faq/tweaks")
    End Sub
#End Region

#Region "Recent Documents Tweaks"
    ''' <summary>
    ''' Sets NoRecentDocsMenu to 1 for the current user under the Explorer policies key, creating
    ''' that key first if needed. Failures in either step are dropped, and the log-off message is
    ''' shown in every case.
    ''' </summary>
    Private Sub Button_DocOff_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_DocOff.Click
        ' Check OS Version
        Dim OSver As Integer : OSver = OS_Check()
        If OSver < 2600 Or OSver > 6000 Then Message_Wrong_OS() : Exit Sub

        ' Turn Documents List off
        Dim Reg_Key_Doc_Settings As RegistryKey
        Reg_Key_Doc_Settings = Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Policies", True)
        ' Creates key if currently undefined
        Try
            ' CreateSubKey opens an existing key instead of failing. If Policies itself failed to
            ' open, the Nothing reference throws here and is caught.
            Reg_Key_Doc_Settings.CreateSubKey("Explorer") : Reg_Key_Doc_Settings.Close()
        Catch ex As Exception
        End Try

        ' Sets Key
        Reg_Key_Doc_Settings = Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Policies\Explorer", True)
        Try
            Reg_Key_Doc_Settings.SetValue("NoRecentDocsMenu", "1", RegistryValueKind.DWord)
            Reg_Key_Doc_Settings.Close()
        Catch ex As Exception
        End Try

        Message_LogOff_Required()
    End Sub

    ''' <summary>
    ''' Same as Button_DocOff_Click but writes 0; the Explorer key is created first so the SetValue
    ''' has a key to write into.
    ''' </summary>
    Private Sub Button_DocOn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_DocOn.Click
        ' Check OS Version
        Dim OSver As Integer : OSver = OS_Check()
        If OSver < 2600 Or OSver > 6000 Then Message_Wrong_OS() : Exit Sub

        ' Turns Documents List on
        Dim Reg_Key_Doc_Settings As RegistryKey
        Reg_Key_Doc_Settings = Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Policies", True)
        ' Create Key if currently on (don't want error) 
        Try
            Reg_Key_Doc_Settings.CreateSubKey("Explorer") : Reg_Key_Doc_Settings.Close()
        Catch ex As Exception
        End Try

        Reg_Key_Doc_Settings = Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Policies\Explorer", True)
        Try
            Reg_Key_Doc_Settings.SetValue("NoRecentDocsMenu", "0", RegistryValueKind.DWord)
            Reg_Key_Doc_Settings.Close()
        Catch ex As Exception
        End Try
        Message_LogOff_Required()
    End Sub
#End Region

#Region "Menu Delay Tweak"
    ''' <summary>
    ''' Maps the chosen list entry to milliseconds and stores it as MenuShowDelay under Control
    ''' Panel\Desktop.
    ''' </summary>
    Private Sub Button_DelayApply_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_DelayApply.Click
        ' Check OS Version
        Dim OSver As Integer : OSver = OS_Check()
        If OSver < 2600 Or OSver > 6000 Then Message_Wrong_OS() : Exit Sub

        Dim DelayChoice, DelayValue As String : DelayChoice = ComboBox_Delay.Text
        Select Case DelayChoice
            ' DelayValue is a String, so each number is converted to its text; for example, 400
            ' becomes "400".
            Case "0ms - No Delay" : DelayValue = 0
            Case "400ms - Default" : DelayValue = 400
            Case "1000ms - 1 Second" : DelayValue = 1000
            Case "5000ms - 5 Seconds" : DelayValue = 5000
            ' Any text not in the list falls back to 400 after the warning, and the write below
            ' still happens.
            Case Else : DelayValue = 400 : MessageBox.Show("Error in Menu Delay list amount!")
        End Select
        Dim Reg_Key_Delay_Value As RegistryKey
        Reg_Key_Delay_Value = Registry.CurrentUser.OpenSubKey("Control Panel\Desktop", True)
        Try
            ' Written as RegistryValueKind.String, so the number is stored as text rather than as
            ' a DWord.
            Reg_Key_Delay_Value.SetValue("MenuShowDelay", DelayValue, RegistryValueKind.String)
            Reg_Key_Delay_Value.Close()
        Catch ex As Exception
        End Try

        Message_LogOff_Required()
    End Sub
#End Region

#Region "Get OS Version"
    ''' <summary>
    ''' The Static local keeps one ToolTip across calls, so repeated clicks on the label reconfigure
    ''' the same instance instead of creating another each time.
    ''' </summary>
    Private Sub SetupToolTips_OS()
        Static toolTip1 As New ToolTip()
        toolTip1.IsBalloon = True
        toolTip1.AutoPopDelay = 32767
        toolTip1.InitialDelay = 1
        ' This text is the key to the build numbers tested by the OS checks in this file.
        toolTip1.SetToolTip(Label_OS_Support, "Build Level 2600: Windows XP" + vbNewLine + "Build Level 3790: Windows Server 2003" + vbNewLine + "Build Level 6000: Windows Vista")
    End Sub

    Private Sub Label_OS_Support_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_OS_Support.Click
        SetupToolTips_OS()
    End Sub
#End Region

#Region "About & Settings Panel Stuff"
    ''' <summary>
    ''' Ensures the per-user data folder exists under the AppData environment path;
    ''' Directory.CreateDirectory does nothing if the folder is already there.
    ''' </summary>
    Private Sub CheckReadWrite()
        ' Directory Check and Creation
        Dim AppData As String : AppData = Environ$("AppData")
        Directory.CreateDirectory(Path.Combine(AppData, "LanreRio Soft"))
    End Sub

    ''' <summary>
    ''' Fills the about-panel labels from the Windows NT CurrentVersion key and from environment
    ''' variables. All reads and writes share one Try, so if the key cannot be opened, no label is
    ''' updated. A single missing value only leaves its label showing the prefix, since
    ''' concatenating Nothing adds no text.
    ''' </summary>
    Private Sub CheckSettings()
        Try
            Dim WinVer, WinBuild, WinOwner, WinOrg, AppData, UserName As String
            ' Read OS Build Version
            Dim Reg_Key_WinInfo As RegistryKey
            Reg_Key_WinInfo = Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows NT\CurrentVersion")
            WinVer = Reg_Key_WinInfo.GetValue("ProductName")
            WinBuild = Reg_Key_WinInfo.GetValue("CurrentBuildNumber")
            WinOwner = Reg_Key_WinInfo.GetValue("RegisteredOwner")
            WinOrg = Reg_Key_WinInfo.GetValue("RegisteredOrganization")
            Reg_Key_WinInfo.Close()
            AppData = Environ$("AppData")
            UserName = Environ$("UserName")

            ' Write back to Form
            Label_WinVer.Text = "Windows Version: " + WinVer
            Label_WinBuild.Text = "Windows Build: " + WinBuild
            Label_WinOwner.Text = "Registered Owner: " + WinOwner
            Label_WinOrg.Text = "Registered Organization: " + WinOrg
            Label_UserName.Text = "Current User: " + UserName
            Label_WinHome.Text = "Home Directory (AppData): " + vbLf + AppData
            ' This label is fixed text and is not built from the path that CheckReadWrite creates.
            Label_WorkingDir.Text = "Working Directory: " + vbLf + "AppData\LanreRio Soft"

        Catch ex As Exception
        End Try
    End Sub
#End Region

End Class
