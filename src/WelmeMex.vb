' Main window of a Windows tweaking tool: it hosts one page group box per category inside
' _Panel_Pages and shows the page whose tree node is selected. At load it reads the Windows build
' number from the registry, labels the OS, and prunes tree nodes and controls that do not apply to
' that build. A first command-line character of X skips the pruning and shows debug controls
' instead. Each tweak button re-reads the build, refuses unsupported builds, then writes or
' deletes registry values or runs bcdedit, and reports through the shared Message_* dialog
' helpers.
Imports System.Diagnostics
Imports Microsoft.Win32
Imports VB = Microsoft.VisualBasic

Partial Public Class WelmeMex
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Startup sequence: label the OS, dock every page into the panel, select the first tree node,
    ''' prune by OS, then fill labels, tooltips and default combo text. The pages must be in the
    ''' panel before the first selection, because selecting a node makes the handler move and show
    ''' its page.
    ''' </summary>
    Private Sub WelmeMex_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Batches the many Controls.Add and visibility changes so the form does not re-layout
        ' after each one; it is paired with ResumeLayout further down.
        Me.SuspendLayout()

        'Get the OS
        OS_Version()

        '------------------------------------------------------------------------------------------------------
        'Add the next button's max width and height: 390 x 395
        '------------------------------------------------------------------------------------------------------

        _Panel_Pages.Controls.Add(GroupBox_Page_About) 'Added 10-04-06
        ' Each page is parked in _Panel_Pages and hidden. It only becomes visible when
        ' TreeView_Common_AfterSelect handles the node that maps to it.
        GroupBox_Page_About.Visible = False

        _Panel_Pages.Controls.Add(GroupBox_Page_VistaX64) 'Added 1.3.1 07-19-07
        ' This page starts hidden like the others, but Change_View_Vista makes it visible again on
        ' an AMD64 system.
        GroupBox_Page_VistaX64.Visible = False

        _Panel_Pages.Controls.Add(GroupBox_Page_StartMenu)
        GroupBox_Page_StartMenu.Visible = False

        _Panel_Pages.Controls.Add(GroupBox_Page_Folders)
        GroupBox_Page_Folders.Visible = False

        _Panel_Pages.Controls.Add(GroupBox_Page_Media)
        GroupBox_Page_Media.Visible = False

        _Panel_Pages.Controls.Add(GroupBox_Page_ControlP)
        GroupBox_Page_ControlP.Visible = False

        _Panel_Pages.Controls.Add(GroupBox_Page_ControlP2) 'Added 1.0.1 06-28-06
        GroupBox_Page_ControlP2.Visible = False

        _Panel_Pages.Controls.Add(GroupBox_Page_RightC)
        GroupBox_Page_RightC.Visible = False

        _Panel_Pages.Controls.Add(GroupBox_Page_RightC2)
        GroupBox_Page_RightC2.Visible = False

        _Panel_Pages.Controls.Add(GroupBox_Page_Misc)
        GroupBox_Page_Misc.Visible = False

        _Panel_Pages.Controls.Add(GroupBox_Page_Extensions)
        GroupBox_Page_Extensions.Visible = False

        _Panel_Pages.Controls.Add(GroupBox_Page_Search)
        GroupBox_Page_Search.Visible = False

        _Panel_Pages.Controls.Add(GroupBox_Page_Mail)
        GroupBox_Page_Mail.Visible = False

        _Panel_Pages.Controls.Add(GroupBox_Page_Network)
        GroupBox_Page_Network.Visible = False

        _Panel_Pages.Controls.Add(GroupBox_Page_2003) 'Added 1.0.1 06-28-06
        GroupBox_Page_2003.Visible = False

        _Panel_Pages.Controls.Add(GroupBox_Page_Vista)
        GroupBox_Page_Vista.Visible = False

        _Panel_Pages.Controls.Add(GroupBox_Page_VistaMisc) 'Added 0.4.1 04-04-06
        GroupBox_Page_VistaMisc.Visible = False

        _Panel_Pages.Controls.Add(GroupBox_Page_MoreTools)
        GroupBox_Page_MoreTools.Visible = False

        _Panel_Pages.Controls.Add(GroupBox_Page_Settings)
        GroupBox_Page_Settings.Visible = False

        _Panel_Pages.Controls.Add(GroupBox_Page_Links)
        GroupBox_Page_Links.Visible = False

        _Panel_Pages.Controls.Add(GroupBox_Page_IE)
        GroupBox_Page_IE.Visible = False

        '------------------------------------------------------------------------------------------------------

        'Now put the focus on the treeview and select the first item.
        TreeView_Common.Select()
        ' Assigning SelectedNode raises AfterSelect, which highlights node 0, appends the marker
        ' and shows its page. This happens before Setup_OS_Specific removes nodes, so node 0 is
        ' taken from the full tree.
        TreeView_Common.SelectedNode = TreeView_Common.Nodes(0)

        'Check the settings
        CheckSettings()

        'Setup Command Line and the View
        Setup_OS_Specific()

        ' False resumes layout logic without forcing an immediate layout pass; the pending changes
        ' are laid out on the next layout event.
        Me.ResumeLayout(False)

        ' Forces a normal window state, then raises and activates the form so it opens in front
        ' even if another window had focus.
        WindowState = FormWindowState.Normal

        BringToFront()
        Activate()

        Show_Version()

        Setup_About_ToolTips()
        SetupToolTips_Links()
        SetupToolTips_OS()

        'Setup the delay.
        Load_Network_Settings()
        ' Only sets the text shown in the combo box, as a default label; it does not select a list
        ' item by index.
        ComboBox_Views.Text = "5,000 (XPSP2 / Vista Default)"
        '------------------------------------------------------------------------
        'Setup the combobox in time delay.
        ComboBox_Delay.Text = "400ms - Default"

        'Load OE Identity settings.
        Load_OE_Identity()

        'Check for ATI in XPSP2 64 bit
        ATI_Check()

        ' Second run of the same OS-specific setup. RemoveByKey skips a key that is no longer in
        ' the collection, so repeated node removal changes nothing further, and the Vista path
        ' reads the architecture value again.
        Setup_OS_Specific()

    End Sub 'End of Form Load

    'Allow the system menu to close the program
    Protected Overrides Sub WndProc(ByRef m As System.Windows.Forms.Message)
        ' &H112 is WM_SYSCOMMAND and &HF060 is SC_CLOSE, so the close command from the system menu
        ' or title bar ends the whole application through Application.Exit instead of only closing
        ' this form. And evaluates both tests, with no short-circuit.
        If m.Msg = &H112 And m.WParam.ToInt32 = &HF060 Then
            Application.Exit()
            Exit Sub
        End If
        ' All other messages go to the base form; any exception thrown while handling one is
        ' discarded, so the message loop keeps running.
        Try
            MyBase.WndProc(m)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Chooses how the form is trimmed for the running OS. The command-line letter is checked
    ''' first: with X, none of the Change_View_* methods run and the hidden debug controls are
    ''' shown; otherwise the build number picks one view.
    ''' </summary>
    Private Sub Setup_OS_Specific()

        Dim strCommand As String = Get_Command_Line()
        ' OS_Check returns an Integer through an untyped function, so strVersion holds its text
        ' form, e.g. "2600". The comparisons below convert it back to a number. A build other than
        ' 2600, 3790 or 6000, including 0 after a failed read, leaves the tree untouched.
        Dim strVersion As String = OS_Check()

        'Not sure how to make a switch case for this without a lot of coding
        'So I'll just use an if-then.
        If UCase(strCommand) <> "X" Then

            'Windows XP (5.2600)
            If strVersion = 2600 Then
                Change_View_XP()

                'Windows 2003 (5.3790)
            ElseIf strVersion = 3790 Then
                Change_View_2K3()

                'Windows Vista (6.0)
            ElseIf strVersion = 6000 Then
                Change_View_Vista()

            End If

        Else

            ' Debug mode: shows the debug group, whose buttons can apply any OS view by hand, and
            ' the folder read and verify controls.
            GroupBox_Debug.Visible = True
            Button_Folder_ReadShellNoRoam.Visible = True
            Button_Folder_ReadShell.Visible = True
            Label_FolderVerify.Visible = True

        End If

    End Sub

    ''' <summary>
    ''' Returns the first character of the last command-line argument, or an empty string when there
    ''' are none. For example, arguments "-a" and "xyz" give "x", which the upper-case test in
    ''' Setup_OS_Specific treats as debug mode.
    ''' </summary>
    Function Get_Command_Line()

        Dim strCommand = ""

        For Each strCMD As String In My.Application.CommandLineArgs
            ' Indexing a String with (0) yields its first Char. Each loop pass overwrites the
            ' result, so only the final argument counts.
            strCommand = strCMD(0).ToString
        Next

        Return strCommand

    End Function

    ''' <summary>
    ''' Reads CurrentBuildNumber under the Windows NT CurrentVersion key and returns it as an
    ''' Integer. It returns 0 if the key or value cannot be read or converted. Every caller re-reads
    ''' the registry; nothing is cached.
    ''' </summary>
    Function OS_Check()

        'This is to get the current OS version

        Dim OS_Current_Build_Number As Integer = 0

        Try

            Dim oCurrentVersion As RegistryKey
            oCurrentVersion = Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows NT\CurrentVersion")
            ' The registry value is a string such as "2600", which VB converts implicitly to
            ' Integer. A missing key makes oCurrentVersion Nothing, so the next call throws and
            ' lands in the Catch.
            OS_Current_Build_Number = oCurrentVersion.GetValue("CurrentBuildNumber")
            oCurrentVersion.Close()

        Catch ex As Exception

            'I should probably throw something here, if the Current Build Number can't be read.
            MessageBox.Show("Unable to read the Windows NT Build Number!", "LanreRio Tweaker", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

            ' Close only starts closing the form; execution continues and 0 is returned. Callers
            ' such as OS_Name then map 0 to the unsupported label.
            Me.Close()

        End Try

        Return OS_Current_Build_Number

    End Function

    ''' <summary>
    ''' Maps the build number to a display name. Only 2600, 3790 and 6000 have names; 0 and every
    ''' other build, including later Vista service-pack builds, give "Unknown / Not Supported".
    ''' </summary>
    Function OS_Name()

        Dim OS_Version_Check As Integer = OS_Check()
        Dim OS_Version_Name As String

        OS_Version_Name = "Unknown / Not Supported"

        Select Case OS_Version_Check

            Case Is = 0
                OS_Version_Name = "Unknown / Not Supported"

            Case Is = 2600
                OS_Version_Name = "Windows XP"

            Case Is = 3790
                OS_Version_Name = "Windows Server 2003"

            Case Is = 6000
                OS_Version_Name = "Windows Vista"

            Case Else
                OS_Version_Name = "Unknown / Not Supported"

        End Select

        Return OS_Version_Name

    End Function

    ''' <summary>
    ''' Fills the OS name and build labels and rejects unsupported builds. The build is read twice,
    ''' once directly and once inside OS_Name.
    ''' </summary>
    Private Sub OS_Version()

        Dim OS_Version_Check As Integer = OS_Check()
        Dim OS_Version_Name As String = OS_Name()

        'Change the label to the OS Name.
        Label_OS_Ver.Text = OS_Version_Name

        'Change the label to the OS Version Number.
        Label_OS_Support.Text = "  " & OS_Version_Check & "  "

        ' The three supported builds fall through with no action; only the Case Else path warns
        ' and closes.
        Select Case OS_Version_Check

            Case Is = 2600
                'Windows XP

            Case Is = 3790
                'Windows Server 2003

            Case Is = 6000
                'Windows Vista


            Case Else
                'Unknown or Unsupported OS
                MessageBox.Show("This version of Windows is not supported!", "LanreRio Tweaker", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

                ' Closing from inside Load does not stop WelmeMex_Load; the rest of its setup
                ' still runs on the closing form.
                Me.Close()

        End Select

    End Sub

    ''' <summary>
    ''' XP view: removes the nodes for the x64, Server 2003, third folder and UAC pages, and hides
    ''' controls that belong to later Windows versions.
    ''' </summary>
    Private Sub Change_View_XP()

        TreeView_Common.Nodes.RemoveByKey("NdVistaX64")
        TreeView_Common.Nodes.RemoveByKey("Nd2003")
        TreeView_Common.Nodes.RemoveByKey("NdFolders3")
        TreeView_Common.Nodes.RemoveByKey("NdVistaUAC")

        GroupBox_MT_PerformanceOptions.Visible = False

        GroupBox_RecycleBinSearch.Visible = False
        GroupBox_Ownership.Visible = False
        PictureBox_WindowsMail.Visible = False
        GroupBox_NetworkConnections.Visible = False

    End Sub

    ''' <summary>
    ''' Server 2003 view: same as the XP view, except that the 2003 node is kept and the Network
    ''' Connections group is hidden along with the ASPNET account group, which only applies to XP.
    ''' </summary>
    Private Sub Change_View_2K3()

        TreeView_Common.Nodes.RemoveByKey("NdVistaX64")
        TreeView_Common.Nodes.RemoveByKey("NdFolders3")
        TreeView_Common.Nodes.RemoveByKey("NdVistaUAC")

        GroupBox_MT_PerformanceOptions.Visible = False

        GroupBox_RecycleBinSearch.Visible = False
        GroupBox_Ownership.Visible = False
        PictureBox_WindowsMail.Visible = False

        GroupBoxASP.Visible = False

        GroupBox_NetworkConnections.Visible = False

    End Sub

    ''' <summary>
    ''' Vista view: keeps the x64 page only on an AMD64 system, and removes the pages and controls
    ''' that apply only to XP or Server 2003.
    ''' </summary>
    Private Sub Change_View_Vista()

        'This checks for AMD64 before building the Tweaks
        Dim oVista_ARCH As RegistryKey
        Dim Vista_ARCH As String
        ' OpenSubKey returns Nothing when the key is absent. The GetValue call inside the Try then
        ' throws, the error is swallowed, and Vista_ARCH stays "NO".
        oVista_ARCH = Registry.LocalMachine.OpenSubKey("SYSTEM\CurrentControlSet\Control\Session Manager\Environment")
        Vista_ARCH = "NO"

        Try

            ' A missing value yields Nothing, which is not equal to "AMD64". In every failure case
            ' the x64 node is therefore removed.
            Vista_ARCH = oVista_ARCH.GetValue("PROCESSOR_ARCHITECTURE")
            oVista_ARCH.Close()

        Catch ex As Exception

        End Try

        ' For example, PROCESSOR_ARCHITECTURE "AMD64" keeps the NdVistaX64 node and makes its page
        ' visible, while "x86" removes the node.
        If Vista_ARCH = "AMD64" Then

            GroupBox_Page_VistaX64.Visible = True

        Else

            TreeView_Common.Nodes.RemoveByKey("NdVistaX64")

        End If

        TreeView_Common.Nodes.RemoveByKey("Nd2003")
        TreeView_Common.Nodes.RemoveByKey("NdSearch")
        TreeView_Common.Nodes.RemoveByKey("NdRightClick2")
        TreeView_Common.Nodes.RemoveByKey("NdNetwork")

        GroupBox_VideoScan.Visible = False
        PictureBox_OE.Visible = False

        TreeView_Common.Nodes.RemoveByKey("NdControlPanel2")

    End Sub

    ''' <summary>
    ''' Shared dialog helpers used by the tweak buttons. Each shows a fixed OK-only message and
    ''' returns the DialogResult as an untyped value that callers ignore.
    ''' </summary>
    Function Message_Wrong_OS()
        Return MessageBox.Show("This isn't for your version of Windows!", "Windows Version Check", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Function

    Function Message_Access_Denied()
        Return MessageBox.Show("Unable to complete the action! You may need Administrator access.", "Access Denied", MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Function

    Function Message_Reboot_Required()
        Return MessageBox.Show("You must REBOOT your computer for the change(s) to take effect!", "Reboot Required!", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Function

    Function Message_LogOff_Required()
        Return MessageBox.Show("You may need to LOG OFF and back on for the change(s) to take effect!", "Log Off Recommended!", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Function

    Function Message_Status_Success()
        Return MessageBox.Show("The change was made successfully!", "Success!", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Function

    Function Message_Status_Fail()
        Return MessageBox.Show("The change could not be made!", "Failed!", MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Function

    ''' <summary>
    ''' Uses only the existence of the context-menu handler key; the key's contents are not read.
    ''' </summary>
    Private Sub ATI_Check()
        'Show the ATI group only where the CCC desktop right-click handler is registered.
        GroupBox_ATI.Visible = Not Registry.ClassesRoot.OpenSubKey("Directory\Background\shellex\ContextMenuHandlers\ACE") Is Nothing
    End Sub

    ''' <summary>
    ''' Debug-only buttons (made visible by the X command-line mode) that apply an OS view by hand.
    ''' Applying a second view removes more nodes, and removed nodes stay gone until restart.
    ''' </summary>
    Private Sub Button_DebugXP_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_DebugXP.Click
        Change_View_XP()
    End Sub

    Private Sub Button_Debug2K3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_Debug2K3.Click
        Change_View_2K3()
    End Sub

    Private Sub Button_DebugVista_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_DebugVista.Click
        Change_View_Vista()
    End Sub

    ''' <summary>
    ''' Switches the visible page for the chosen tree node. It highlights the new node and marks it
    ''' with " »", restores the colours and text of the previous node, then moves the matching page
    ''' to the panel origin and brings it to the front.
    ''' </summary>
    Private Sub TreeView_Common_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeView_Common.AfterSelect

        e.Node.ForeColor = SystemColors.HighlightText
        e.Node.BackColor = SystemColors.Highlight

        Dim nValueX As Integer
        Dim nValueY As Integer

        ' LastClickedNode is Nothing on the first selection, which happens during load, so there
        ' is nothing to restore yet.
        If Not (LastClickedNode Is Nothing) Then
            With LastClickedNode
                .ForeColor = SystemColors.WindowText
                .BackColor = SystemColors.Window
                ' Replace removes every " »" in the old node's text, so a node never accumulates
                ' markers over repeated selections.
                .Text = Replace(.Text, " »", "")
            End With
        End If

        ' You must remember the new last clicked node
        LastClickedNode = e.Node
        'Mark it!
        LastClickedNode.Text = LastClickedNode.Text & " »"

        nValueX = 0
        nValueY = 0

        'This just converts the treeview node to a string.
        Dim ButtonClick As String = e.Node.Name


        ' The node's Name (its key), not its display text, picks the page, so the appended marker
        ' does not affect the match. A name that is not listed shows nothing new.
        Select Case ButtonClick


            Case "NdAbout"
                ' Every page is placed at (0,0). Pages shown earlier are not hidden again; the
                ' page brought to the front covers them.
                GroupBox_Page_About.Location = New Point(nValueX, nValueY)
                GroupBox_Page_About.BringToFront()
                GroupBox_Page_About.Visible = True


            Case "NdVistaUAC"
                GroupBox_Page_Vista.Location = New Point(nValueX, nValueY)
                GroupBox_Page_Vista.BringToFront()
                GroupBox_Page_Vista.Visible = True

            Case "NdVistaX64"
                GroupBox_Page_VistaX64.Location = New Point(nValueX, nValueY)
                GroupBox_Page_VistaX64.BringToFront()
                GroupBox_Page_VistaX64.Visible = True

            Case "NdControlPanel"
                GroupBox_Page_ControlP.Location = New Point(nValueX, nValueY)
                GroupBox_Page_ControlP.BringToFront()
                GroupBox_Page_ControlP.Visible = True

            Case "NdControlPanel2"
                GroupBox_Page_ControlP2.Location = New Point(nValueX, nValueY)
                GroupBox_Page_ControlP2.BringToFront()
                GroupBox_Page_ControlP2.Visible = True

            Case "NdMediaPlayer"
                GroupBox_Page_Media.Location = New Point(nValueX, nValueY)
                GroupBox_Page_Media.BringToFront()
                GroupBox_Page_Media.Visible = True

            Case "NdRightClick1"
                GroupBox_Page_RightC.Location = New Point(nValueX, nValueY)
                GroupBox_Page_RightC.BringToFront()
                GroupBox_Page_RightC.Visible = True

            Case "NdRightClick2"
                GroupBox_Page_RightC2.Location = New Point(nValueX, nValueY)
                GroupBox_Page_RightC2.BringToFront()
                GroupBox_Page_RightC2.Visible = True

            Case "NdFolders1"
                GroupBox_Page_Misc.Location = New Point(nValueX, nValueY)
                GroupBox_Page_Misc.BringToFront()
                GroupBox_Page_Misc.Visible = True

            Case "NdFolders2"
                GroupBox_Page_Folders.Location = New Point(nValueX, nValueY)
                GroupBox_Page_Folders.BringToFront()
                GroupBox_Page_Folders.Visible = True

            Case "NdFolders3"
                GroupBox_Page_VistaMisc.Location = New Point(nValueX, nValueY)
                GroupBox_Page_VistaMisc.BringToFront()
                GroupBox_Page_VistaMisc.Visible = True

            Case "NdExtensions"
                GroupBox_Page_Extensions.Location = New Point(nValueX, nValueY)
                GroupBox_Page_Extensions.BringToFront()
                GroupBox_Page_Extensions.Visible = True

            Case "NdSearch"
                GroupBox_Page_Search.Location = New Point(nValueX, nValueY)
                GroupBox_Page_Search.BringToFront()
                GroupBox_Page_Search.Visible = True

            ' Case Is = "NdStartMenu" matches the same way as a plain Case "NdStartMenu".
            Case Is = "NdStartMenu"
                GroupBox_Page_StartMenu.Location = New Point(nValueX, nValueY)
                GroupBox_Page_StartMenu.BringToFront()
                GroupBox_Page_StartMenu.Visible = True

            Case "NdIE" 'Changed to NdIE 0.6.0 02/12/2007
                GroupBox_Page_IE.Location = New Point(nValueX, nValueY)
                GroupBox_Page_IE.BringToFront()
                GroupBox_Page_IE.Visible = True

            Case "NdMail" 'Moved to NdMail 0.6.0 02/12/2007
                GroupBox_Page_Mail.Location = New Point(nValueX, nValueY)
                GroupBox_Page_Mail.BringToFront()
                GroupBox_Page_Mail.Visible = True

            Case "Nd2003"
                GroupBox_Page_2003.Location = New Point(nValueX, nValueY)
                GroupBox_Page_2003.BringToFront()
                GroupBox_Page_2003.Visible = True

            Case "NdNetwork"
                GroupBox_Page_Network.Location = New Point(nValueX, nValueY)
                GroupBox_Page_Network.BringToFront()
                GroupBox_Page_Network.Visible = True

            Case "NdMoreTools"
                GroupBox_Page_MoreTools.Location = New Point(nValueX, nValueY)
                GroupBox_Page_MoreTools.BringToFront()
                GroupBox_Page_MoreTools.Visible = True

            Case "NdSystem"
                GroupBox_Page_Settings.Location = New Point(nValueX, nValueY)
                GroupBox_Page_Settings.BringToFront()
                GroupBox_Page_Settings.Visible = True

            Case "NdLinks"
                GroupBox_Page_Links.Location = New Point(nValueX, nValueY)
                GroupBox_Page_Links.BringToFront()
                GroupBox_Page_Links.Visible = True

        End Select

    End Sub

    Private Sub Show_Version()

        ' Builds the label from the assembly version's four parts, joined as
        ' Major.Minor.Build.Revision.
        Label_Version.Text = "Version: " & _
               My.Application.Info.Version.Major & "." & _
               My.Application.Info.Version.Minor & "." & _
               My.Application.Info.Version.Build & "." & _
               My.Application.Info.Version.Revision

    End Sub

    ''' <summary>
    ''' Balloon tooltips for the About page links. InitialDelay waits 1000 ms before showing a tip,
    ''' and AutoPopDelay keeps it up for 32767 ms, about 32.8 seconds.
    ''' </summary>
    Private Sub Setup_About_ToolTips()
        Dim SetupAbout As New ToolTip()
        SetupAbout.IsBalloon = True
        SetupAbout.AutoPopDelay = 32767
        SetupAbout.InitialDelay = 1000

        SetupAbout.SetToolTip(PictureBox_Donate, "Click here to donate to me through PayPal!")
        SetupAbout.SetToolTip(Link_LanreRio, "Visit my web site!")
        SetupAbout.SetToolTip(Link_Forum, "Visit my web forum!")
        SetupAbout.SetToolTip(Link_Programming, "My programming page.")

    End Sub

    ''' <summary>
    ''' Each link handler opens its address with Process.Start, which uses the default browser for
    ''' the URL. Any failure to launch is swallowed silently.
    ''' </summary>
    Private Sub Link_LanreRio_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Link_LanreRio.LinkClicked

        Try
            System.Diagnostics.Process.Start("http://author-site.example/")
        Catch ex As Exception
        End Try

    End Sub

    Private Sub Link_Forum_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Link_Forum.LinkClicked

        Try
            System.Diagnostics.Process.Start("http://author-site.example/forum/")
        Catch ex As Exception
        End Try

    End Sub

    Private Sub Link_Programming_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Link_Programming.LinkClicked

        Try
            System.Diagnostics.Process.Start("http://author-site.example/?page_id=281")
        Catch ex As Exception
        End Try

    End Sub

    Private Sub PictureBox_Donate_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox_Donate.Click

        'Actually works though...Thanks PayPal.
        Try
            ' The same launch pattern as the link handlers: Process.Start with a URL, and any
            ' exception discarded.
            System.Diagnostics.Process.Start("https://www.paypal.com/cgi-bin/webscr?cmd=_xclick&business=donations%40author-site%2eexample&no_shipping=2&no_note=1&tax=0&currency_code=USD&lc=US&bn=PP%2dDonationsBF&charset=UTF%2d8")
        Catch ex As Exception
        End Try

    End Sub

    Private Sub LinkLabel_About_Icon_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel_About_Icon.LinkClicked

        Try
            System.Diagnostics.Process.Start("http://www.icon-artist.example/")
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Sets PromptOnSecureDesktop to 0, so UAC prompts appear on the normal desktop. Only build
    ''' 6000 gets through the Select; any other build shows the wrong-OS message.
    ''' </summary>
    Private Sub Button_UAC_DisplayOff_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_UAC_DisplayOff.Click

        Dim OS_Choice As Integer = OS_Check()

        Select Case OS_Choice

            Case Is = 6000

                Try

                    ' Opening HKLM for writing needs administrator rights. Depending on the
                    ' failure, OpenSubKey throws or returns Nothing; either way the next line's
                    ' exception is caught and reported as access denied.
                    Dim key As RegistryKey = Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Policies\System", True)
                    ' SetValue with RegistryValueKind.DWord converts the string "0" to the number
                    ' 0 before storing it.
                    key.SetValue("PromptOnSecureDesktop", "0", RegistryValueKind.DWord)
                    key.Close()

                Catch ex As Exception

                    ' No success message follows a successful write in this handler; the user is
                    ' only told when it fails.
                    Message_Access_Denied()

                End Try

            Case Else

                Message_Wrong_OS()

        End Select

    End Sub

    ''' <summary>
    ''' Reverses DisplayOff by writing 1, which returns UAC prompts to the secure desktop. Same
    ''' build 6000 check and access-denied handling.
    ''' </summary>
    Private Sub Button_UAC_DisplayOn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_UAC_DisplayOn.Click

        Dim OS_Choice As Integer = OS_Check()

        Select Case OS_Choice

            Case Is = 6000

                Try


                    Dim key As RegistryKey = Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Policies\System", True)
                    key.SetValue("PromptOnSecureDesktop", "1", RegistryValueKind.DWord)
                    key.Close()

                Catch ex As Exception

                    Message_Access_Denied()

                End Try

            Case Else

                Message_Wrong_OS()

        End Select

    End Sub

    ''' <summary>
    ''' Sets ConsentPromptBehaviorAdmin to 0, which elevates administrators without prompting. The
    ''' path is spelled with "Software", which the registry treats the same as "SOFTWARE" because
    ''' key names are case-insensitive.
    ''' </summary>
    Private Sub Button_UAC_AdminDisable_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_UAC_AdminDisable.Click

        Dim OS_Choice As Integer = OS_Check()

        Select Case OS_Choice

            Case Is = 6000

                Try


                    Dim key As RegistryKey = Registry.LocalMachine.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Policies\System", True)
                    key.SetValue("ConsentPromptBehaviorAdmin", "0", RegistryValueKind.DWord)
                    key.Close()

                Catch ex As Exception

                    Message_Access_Denied()

                End Try

            Case Else

                Message_Wrong_OS()

        End Select

    End Sub

    ''' <summary>
    ''' Restores ConsentPromptBehaviorAdmin to 2, the consent prompt for administrators.
    ''' </summary>
    Private Sub Button_UAC_AdminEnable_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_UAC_AdminEnable.Click

        Dim OS_Choice As Integer = OS_Check()

        Select Case OS_Choice

            Case Is = 6000

                Try


                    Dim key As RegistryKey = Registry.LocalMachine.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Policies\System", True)
                    key.SetValue("ConsentPromptBehaviorAdmin", "2", RegistryValueKind.DWord)
                    key.Close()

                Catch ex As Exception

                    Message_Access_Denied()

                End Try

            Case Else

                Message_Wrong_OS()

        End Select

    End Sub

    ''' <summary>
    ''' Sets ConsentPromptBehaviorUser to 0, under which elevation requests from standard users are
    ''' denied automatically instead of prompting.
    ''' </summary>
    Private Sub Button_UAC_UserDisable_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_UAC_UserDisable.Click

        Dim OS_Choice As Integer = OS_Check()

        Select Case OS_Choice

            Case Is = 6000

                Try


                    Dim key As RegistryKey = Registry.LocalMachine.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Policies\System", True)
                    key.SetValue("ConsentPromptBehaviorUser", "0", RegistryValueKind.DWord)
                    key.Close()

                Catch ex As Exception

                    Message_Access_Denied()

                End Try

            Case Else

                Message_Wrong_OS()

        End Select

    End Sub

    ''' <summary>
    ''' Restores ConsentPromptBehaviorUser to 1, which prompts standard users for credentials.
    ''' </summary>
    Private Sub Button_UAC_UserEnable_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_UAC_UserEnable.Click

        Dim OS_Choice As Integer = OS_Check()

        Select Case OS_Choice

            Case Is = 6000

                Try


                    Dim key As RegistryKey = Registry.LocalMachine.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Policies\System", True)
                    key.SetValue("ConsentPromptBehaviorUser", "1", RegistryValueKind.DWord)
                    key.Close()

                Catch ex As Exception

                    Message_Access_Denied()

                End Try

            Case Else

                Message_Wrong_OS()

        End Select

    End Sub

    ''' <summary>
    ''' Turns UAC off by writing EnableLUA = 0. The reboot notice is shown only after the write and
    ''' Close both succeed.
    ''' </summary>
    Private Sub Button_UAC_Disable_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_UAC_Disable.Click

        Dim OS_Choice As Integer = OS_Check()

        Select Case OS_Choice

            Case Is = 6000

                Try


                    Dim key As RegistryKey = Registry.LocalMachine.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Policies\System", True)
                    key.SetValue("EnableLUA", "0", RegistryValueKind.DWord)
                    key.Close()
                    ' This is the only handler in this group that tells the user a reboot is
                    ' needed.
                    Message_Reboot_Required()

                Catch ex As Exception

                    Message_Access_Denied()

                End Try

            Case Else

                Message_Wrong_OS()

        End Select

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

                ' Builds from 6000 through 6002 reach this point; any other value shows the
                ' wrong-OS message. The build comes from LanreRio_Functions.OS_Check, and the
                ' dialogs go through the My.Forms default instance of WelmeMex.
                Dim key As RegistryKey = Registry.LocalMachine.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Policies\System", True)
                key.SetValue("EnableLUA", "1", Microsoft.Win32.RegistryValueKind.DWord)

                'Close Open Keys
                key.Close()

                'Report Successful Operation
                My.Forms.WelmeMex.Message_Status_Success()
                ' The success message is shown first, then the reboot notice; the EnableLUA change
                ' is read only at boot.
                My.Forms.WelmeMex.Message_Reboot_Required()

            Catch ex As Exception          'Notify Human
                'Report Unsuccessful Operation
                My.Forms.WelmeMex.Message_Status_Fail()

            End Try
        End If
    End Sub

#Region "Vista32/64/Both OS Allow/Deny Unsigned Drivers"

    'Unsigned Drivers - Allow
    Private Sub Button_UnsignedAllow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_UnsignedAllow.Click

        'Test for Proper OS
        Dim OS_Choice As Integer = LanreRio_Functions.OS_Check()

        'Bail Out if Wrong OS
        If OS_Choice <> 6000 Then
            My.Forms.WelmeMex.Message_Wrong_OS()

        Else
            'Begin Try Statement
            Try

                ' Only build 6000 passes the check above. Shell starts bcdedit without waiting for
                ' it to finish, so the Try catches only a failure to launch the process; the
                ' success and reboot messages appear whatever bcdedit itself reports.
                Shell("bcdedit -set loadoptions DDISABLE_INTEGRITY_CHECKS", AppWinStyle.MinimizedFocus)

                'Report Successful Operation
                My.Forms.WelmeMex.Message_Status_Success()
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
            My.Forms.WelmeMex.Message_Wrong_OS()

        Else
            'Begin Try Statement
            Try
                ' Deletes the loadoptions entry written by the Allow button. As with Allow,
                ' success is reported once the process is launched.
                Shell("bcdedit -deletevalue loadoptions", AppWinStyle.MinimizedFocus)

                'Report Successful Operation
                My.Forms.WelmeMex.Message_Status_Success()
                My.Forms.WelmeMex.Message_Reboot_Required()

            Catch ex As Exception          'Notify Human
                'Report Unsuccessful Operation
                My.Forms.WelmeMex.Message_Status_Fail()

            End Try

        End If
    End Sub

    'Vista-32/64 - Open Info
    Private Sub LinkLabel_VistaX64_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel_VistaX64.LinkClicked

        Try
            ' Opens the info page in the default browser; a launch failure is ignored.
            System.Diagnostics.Process.Start("http://tweaks.example/?page_id=506")

        Catch ex As Exception

        End Try

    End Sub

#End Region

    'Windows 2000 Classic Control Panel - Add
    Private Sub Button_CP_Add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_CP_Add.Click

        'Test for Proper OS
        Dim OS_Choice As Integer = LanreRio_Functions.OS_Check()

        'Bail Out if Wrong OS
        If OS_Choice < 2600 Or OS_Choice > 6002 Then
            My.Forms.WelmeMex.Message_Wrong_OS()

        Else
            'Begin Try Statement
            Try

                'Classes Root
                Registry.ClassesRoot.CreateSubKey("CLSID\{98641F47-8C25-4936-BEE4-C2CE1298969D}")
                ' Builds 2600 through 6002 reach this point. CreateSubKey makes the CLSID key if
                ' it is absent and does nothing if it already exists, so a second Add overwrites
                ' the same values instead of failing.
                Dim UserAccounts_Key As RegistryKey = Registry.ClassesRoot.OpenSubKey("CLSID\{98641F47-8C25-4936-BEE4-C2CE1298969D}", True)
                UserAccounts_Key.SetValue("", "User Accounts (Classic)")
                UserAccounts_Key.SetValue("InfoTip", "Starts the Windows 2000 style User Accounts dialog.")

                Registry.ClassesRoot.CreateSubKey("CLSID\{98641F47-8C25-4936-BEE4-C2CE1298969D}\DefaultIcon")
                Dim UserAccounts_Icon_Key As RegistryKey = Registry.ClassesRoot.OpenSubKey("CLSID\{98641F47-8C25-4936-BEE4-C2CE1298969D}\DefaultIcon", True)
                UserAccounts_Icon_Key.SetValue("", "%SystemRoot%\\\\System32\\\\shell32.dll,111")

                Registry.ClassesRoot.CreateSubKey("CLSID\{98641F47-8C25-4936-BEE4-C2CE1298969D}\Shell")
                Registry.ClassesRoot.CreateSubKey("CLSID\{98641F47-8C25-4936-BEE4-C2CE1298969D}\Shell\Open")
                Registry.ClassesRoot.CreateSubKey("CLSID\{98641F47-8C25-4936-BEE4-C2CE1298969D}\Shell\Open\command")
                Dim UserAccounts_Command_Key As RegistryKey = Registry.ClassesRoot.OpenSubKey("CLSID\{98641F47-8C25-4936-BEE4-C2CE1298969D}\Shell\Open\command", True)
                ' The open command for this CLSID runs "Control Userpasswords2".
                UserAccounts_Command_Key.SetValue("", "Control Userpasswords2")

                'Local Machine
                Registry.LocalMachine.CreateSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Explorer\ControlPanel\NameSpace\{98641F47-8C25-4936-BEE4-C2CE1298969D}")
                ' Listing the CLSID under the Control Panel NameSpace key is what makes the entry
                ' appear in Control Panel; the CLSID key alone only defines it.
                Dim UserAccounts_NameSpace_Key As RegistryKey = Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Explorer\ControlPanel\NameSpace\{98641F47-8C25-4936-BEE4-C2CE1298969D}", True)
                UserAccounts_NameSpace_Key.SetValue("", "Add the Windows 2000 style User Accounts to Control Panel")

                'Close Open Keys
                UserAccounts_Key.Close()
                ' If any step above throws, the keys opened before it are left unclosed and the
                ' failure message is shown. Changes already written stay in place.
                UserAccounts_Icon_Key.Close()
                UserAccounts_NameSpace_Key.Close()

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
            ' Builds outside 2600–6002 stop here. DeleteSubKeyTree throws when its key is absent,
            ' so a Remove before any Add, or a second Remove, shows the failure message. If the
            ' CLSID deletion throws, the NameSpace key is not touched.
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

#Region "Windows 2000-XP Tweak UI & Win7 Network Connections"


    ''' <summary>
    ''' Shows the Network Connections applet again by deleting its ncpa.cpl value from the "don't
    ''' load" list.
    ''' </summary>
    Private Sub Button_NetworkC_Add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_NetworkC_Add.Click

        'Test for Proper OS
        Dim OS_Choice As Integer = LanreRio_Functions.OS_Check()

        'Bail Out if Wrong OS
        If OS_Choice < 6000 And OS_Choice <= 6002 Then
            ' Since both tests must hold, this reduces to OS_Choice < 6000. For example, 2600 is
            ' rejected while 6000, 6002 and any higher build continue.
            My.Forms.WelmeMex.Message_Wrong_OS()

        Else
            'Begin Try Statement
            Try

                Dim DontLoad_Key As RegistryKey = Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Control Panel\don't load", True)
                ' throwOnMissing True makes DeleteValue throw when ncpa.cpl is not listed, so
                ' adding an applet that is already shown ends in the failure message. A missing
                ' "don't load" key also fails, because OpenSubKey returns Nothing.
                DontLoad_Key.DeleteValue("ncpa.cpl", True)

                'Close Open Keys
                DontLoad_Key.Close()

                'Report Successful Operation
                My.Forms.WelmeMex.Message_Status_Success()

            Catch ex As Exception          'Notify Human
                'Report Unsuccessful Operation
                My.Forms.WelmeMex.Message_Status_Fail()

            End Try
        End If
    End Sub

    ''' <summary>
    ''' Hides the Network Connections applet by listing ncpa.cpl with an empty string under "don't
    ''' load". The build check is the same as in Add: only builds below 6000 are rejected.
    ''' </summary>
    Private Sub Button_NetworkC_Remove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_NetworkC_Remove.Click

        'Test for Proper OS
        Dim OS_Choice As Integer = LanreRio_Functions.OS_Check()

        'Bail Out if Wrong OS
        If OS_Choice < 6000 And OS_Choice <= 6002 Then
            My.Forms.WelmeMex.Message_Wrong_OS()

        Else
            'Begin Try Statement
            Try

                Dim DontLoad_Key As RegistryKey = Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Control Panel\don't load", True)
                ' Writing the value again when it already exists just overwrites it, so repeated
                ' removes keep reporting success.
                DontLoad_Key.SetValue("ncpa.cpl", "", Microsoft.Win32.RegistryValueKind.String)

                'Close Open Keys
                DontLoad_Key.Close()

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
            ' Only builds from 2600 through 3790 reach the Else branch.
            My.Forms.WelmeMex.Message_Wrong_OS()

        Else
            'Begin Try Statement
            Try

                Dim Sys_Root As String = Environ("SystemRoot")
                ' For example, SystemRoot "C:\Windows" gives "C:\Windows\System32\TweakUI.exe".
                ' The registry is changed only if that file exists.
                Dim TweakUI_Path As String = Sys_Root & "\System32\TweakUI.exe"

                If System.IO.File.Exists(TweakUI_Path) Then

                    'Classes Root
                    Dim TUI As RegistryKey = Registry.ClassesRoot.OpenSubKey("CLSID", True)
                    ' The class key is created through a writable handle to CLSID, then reopened
                    ' by full path to set its values and create its subkeys. Each handle is closed
                    ' before TUI is reassigned.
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
                    ' ",0" after the path selects the first icon resource in TweakUI.exe.
                    TUI.SetValue("", TweakUI_Path & ",0", Microsoft.Win32.RegistryValueKind.String)
                    TUI.Close()

                    TUI = Registry.ClassesRoot.OpenSubKey("CLSID\{D14ED2E1-C75B-443c-BD7C-FC03B2F08C17}\Shell\Open\command", True)
                    ' The open command is the bare file name, which is resolved at launch through
                    ' the normal executable search; the full path is only used for the icon.
                    TUI.SetValue("", "tweakui.exe", Microsoft.Win32.RegistryValueKind.String)
                    TUI.Close()

                    TUI = Registry.ClassesRoot.OpenSubKey("CLSID\{D14ED2E1-C75B-443c-BD7C-FC03B2F08C17}\ShellFolder", True)
                    ' The string "48" is stored as the DWORD 48, which is 0x30.
                    TUI.SetValue("Attributes", "48", Microsoft.Win32.RegistryValueKind.DWord)
                    TUI.Close()

                    'Local Machine
                    TUI = Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Explorer\ControlPanel\NameSpace", True)
                    ' As in the classic Control Panel entry, the NameSpace registration is what
                    ' makes the CLSID show up in Control Panel.
                    TUI.CreateSubKey("{D14ED2E1-C75B-443c-BD7C-FC03B2F08C17}")
                    TUI.Close()

                    TUI = Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Explorer\ControlPanel\NameSpace\{D14ED2E1-C75B-443c-BD7C-FC03B2F08C17}", True)
                    TUI.SetValue("", "Add Tweak UI to Control Panel", Microsoft.Win32.RegistryValueKind.String)
                    TUI.Close()

                    'Report Successful Operation
                    My.Forms.WelmeMex.Message_Status_Success()

                Else
                    ' When the executable is absent, nothing is written and no success or failure
                    ' message is shown, only this notice.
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
            ' Builds outside 2600–3790 stop here. As with the Control Panel removal, each
            ' DeleteSubKeyTree throws if its key is already gone, which ends in the failure
            ' message.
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

        Try
            ' Opens the download page in the default browser; a launch failure is ignored.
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
            ' Only build 2600 passes this check.
            My.Forms.WelmeMex.Message_Wrong_OS()

        Else
            'Begin Try Statement
            Try

                Dim UserList_Key As RegistryKey = Registry.LocalMachine.OpenSubKey("Software\Microsoft\Windows NT\CurrentVersion\Winlogon\SpecialAccounts\UserList", True)
                ' "00000000" is converted to the DWORD 0. A value of 0 for an account name under
                ' SpecialAccounts\UserList hides that account from the Welcome screen.
                UserList_Key.SetValue("ASPNET", "00000000", Microsoft.Win32.RegistryValueKind.DWord)

                'Close Open Keys
                UserList_Key.Close()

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
            ' Only build 2600 passes this check.
            My.Forms.WelmeMex.Message_Wrong_OS()

        Else
            'Begin Try Statement
            Try

                Dim UserList_Key As RegistryKey = Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows NT\CurrentVersion\Winlogon\SpecialAccounts\UserList", True)
                ' "00000001" is converted to the DWORD 1, which lists the account on the Welcome
                ' screen again. The key is opened with "SOFTWARE" here and "Software" in Hide;
                ' both resolve to the same key.
                UserList_Key.SetValue("ASPNET", "00000001", Microsoft.Win32.RegistryValueKind.DWord)

                'Close Open Keys
                UserList_Key.Close()

                'Report Successful Operation
                My.Forms.WelmeMex.Message_Status_Success()

            Catch ex As Exception          'Notify Human
                'Report Unsuccessful Operation
                My.Forms.WelmeMex.Message_Status_Fail()

            End Try
        End If
    End Sub

#End Region

    'Vista32/64 - Start Vista3D Tweaker
    Private Sub PictureBox_UAC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox_UAC.Click

        'Test for Proper OS
        Dim OS_Choice As Integer = LanreRio_Functions.OS_Check()
        ' Check_Product's result is compared only against the exact text "Server" below.
        Dim Product_Type As String = LanreRio_Functions.Check_Product()

        ' Opens the companion form for builds 6000–6002 when the product type is not "Server". Any
        ' other case does nothing and shows no message.
        If (OS_Choice = 6000 Or OS_Choice = 6001 Or OS_Choice = 6002) And Product_Type <> "Server" Then
            ' Makes the LanreRio_Vista3D default form instance visible and gives it focus.
            ' Clicking again just reactivates the same instance.
            LanreRio_Vista3D.Visible = True
            LanreRio_Vista3D.Activate()
        End If


    End Sub

End Class
