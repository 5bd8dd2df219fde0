Partial Public Class WelmeMex
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(WelmeMex))
        Dim TreeNode1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("About")
        Dim TreeNode2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Vista UAC")
        Dim TreeNode3 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Vista x64")
        Dim TreeNode4 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Control Panel")
        Dim TreeNode5 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Control Panel II")
        Dim TreeNode6 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Media Player")
        Dim TreeNode7 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Right Click")
        Dim TreeNode8 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Right Click II")
        Dim TreeNode9 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Files & Folders")
        Dim TreeNode10 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Files & Folders II")
        Dim TreeNode11 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Files & Folders III")
        Dim TreeNode12 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("File Associations")
        Dim TreeNode13 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Search XP/2K3")
        Dim TreeNode14 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Start Menu")
        Dim TreeNode15 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Internet Explorer 7")
        Dim TreeNode16 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("OE / Windows Mail")
        Dim TreeNode17 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("TCP/IP Settings")
        Dim TreeNode18 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Windows 2003")
        Dim TreeNode19 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("More Tools")
        Dim TreeNode20 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("System Settings")
        Dim TreeNode21 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Links")
        Label_Network.Name = "Label_Network"
        Label_Network.Size = New System.Drawing.Size(241, 32)
        Label_Network.TabIndex = 51
        Label_Network.Text = "You must have Administrator rights" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "in order for these to work!"
        Label_Network.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        GroupBox_Network.Controls.Add(Me.TextBox_Net_Toggle)
        GroupBox_Network.Controls.Add(Me.LinkLabel_DSL_Reports)
        GroupBox_Network.Controls.Add(Me.Button_Network_Reset)
        GroupBox_Network.Controls.Add(Me.Button_Network_Apply)
        GroupBox_Network.Controls.Add(Me.TextBox_TTL)
        GroupBox_Network.Controls.Add(Me.TextBox_ACKs)
        GroupBox_Network.Controls.Add(Me.ComboBox_BlackHole)
        GroupBox_Network.Controls.Add(Me.ComboBox_PathMTU)
        GroupBox_Network.Controls.Add(Me.Label_TCP_TTL)
        GroupBox_Network.Controls.Add(Me.Label_TCP_Duplicate)
        GroupBox_Network.Controls.Add(Me.Label_TCP_Black)
        GroupBox_Network.Controls.Add(Me.Label_TCP_MTU)
        GroupBox_Network.Controls.Add(Me.ComboBox_SACKs)
        GroupBox_Network.Controls.Add(Me.Label_TCP_ACKs)
        GroupBox_Network.Controls.Add(Me.ComboBox_TimeStamping)
        GroupBox_Network.Controls.Add(Me.Label_TCP_Stamping)
        GroupBox_Network.Controls.Add(Me.ComboBox_Scaling)
        GroupBox_Network.Controls.Add(Me.Label_TCP_Scaling)
        GroupBox_Network.Controls.Add(Me.TextBox_TCPReceive)
        GroupBox_Network.Controls.Add(Me.Label_TCP_Receive)
        GroupBox_Network.Location = New System.Drawing.Point(6, 52)
        GroupBox_Network.Name = "GroupBox_Network"
        GroupBox_Network.Size = New System.Drawing.Size(351, 154)
        GroupBox_Network.TabIndex = 30
        GroupBox_Network.TabStop = False
        GroupBox_Network.Text = "Dr. TCP Clone"
        TextBox_Net_Toggle.Enabled = False
        TextBox_Net_Toggle.Location = New System.Drawing.Point(285, 128)
        TextBox_Net_Toggle.Name = "TextBox_Net_Toggle"
        TextBox_Net_Toggle.Size = New System.Drawing.Size(55, 21)
        TextBox_Net_Toggle.TabIndex = 53
        TextBox_Net_Toggle.Visible = False
        LinkLabel_DSL_Reports.AutoSize = True
        LinkLabel_DSL_Reports.Location = New System.Drawing.Point(221, 130)
        LinkLabel_DSL_Reports.Name = "LinkLabel_DSL_Reports"
        LinkLabel_DSL_Reports.Size = New System.Drawing.Size(124, 13)
        LinkLabel_DSL_Reports.TabIndex = 52
        LinkLabel_DSL_Reports.TabStop = True
        LinkLabel_DSL_Reports.Text = "DSL Reports Tweak FAQ"
        Button_Network_Reset.Location = New System.Drawing.Point(111, 124)
        Button_Network_Reset.Name = "Button_Network_Reset"
        Button_Network_Reset.Size = New System.Drawing.Size(100, 25)
        Button_Network_Reset.TabIndex = 29
        Button_Network_Reset.Text = "Reset to Defaults"
        Button_Network_Reset.UseVisualStyleBackColor = True
        Button_Network_Apply.Location = New System.Drawing.Point(5, 124)
        Button_Network_Apply.Name = "Button_Network_Apply"
        Button_Network_Apply.Size = New System.Drawing.Size(100, 25)
        Button_Network_Apply.TabIndex = 28
        Button_Network_Apply.Text = "Apply Settings"
        Button_Network_Apply.UseVisualStyleBackColor = True
        TextBox_TTL.Location = New System.Drawing.Point(285, 96)
        TextBox_TTL.Name = "TextBox_TTL"
        TextBox_TTL.Size = New System.Drawing.Size(55, 21)
        TextBox_TTL.TabIndex = 27
        TextBox_ACKs.Location = New System.Drawing.Point(285, 68)
        TextBox_ACKs.Name = "TextBox_ACKs"
        TextBox_ACKs.Size = New System.Drawing.Size(55, 21)
        TextBox_ACKs.TabIndex = 26
        ComboBox_BlackHole.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        ComboBox_BlackHole.FormattingEnabled = True
        ComboBox_BlackHole.Items.AddRange(New Object() {"Default", "No", "Yes"})
        ComboBox_BlackHole.Location = New System.Drawing.Point(285, 41)
        ComboBox_BlackHole.Name = "ComboBox_BlackHole"
        ComboBox_BlackHole.Size = New System.Drawing.Size(60, 21)
        ComboBox_BlackHole.TabIndex = 25
        ComboBox_PathMTU.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        ComboBox_PathMTU.FormattingEnabled = True
        ComboBox_PathMTU.Items.AddRange(New Object() {"Default", "No", "Yes"})
        ComboBox_PathMTU.Location = New System.Drawing.Point(285, 14)
        ComboBox_PathMTU.Name = "ComboBox_PathMTU"
        ComboBox_PathMTU.Size = New System.Drawing.Size(60, 21)
        ComboBox_PathMTU.TabIndex = 24
        Label_TCP_TTL.AutoSize = True
        Label_TCP_TTL.Location = New System.Drawing.Point(177, 98)
        Label_TCP_TTL.Name = "Label_TCP_TTL"
        Label_TCP_TTL.Size = New System.Drawing.Size(96, 13)
        Label_TCP_TTL.TabIndex = 23
        Label_TCP_TTL.Text = "Time to Live (TTL):"
        Label_TCP_Duplicate.AutoSize = True
        Label_TCP_Duplicate.Location = New System.Drawing.Point(177, 71)
        Label_TCP_Duplicate.Name = "Label_TCP_Duplicate"
        Label_TCP_Duplicate.Size = New System.Drawing.Size(110, 13)
        Label_TCP_Duplicate.TabIndex = 22
        Label_TCP_Duplicate.Text = "Max. Duplicate ACKs:"
        Label_TCP_Black.AutoSize = True
        Label_TCP_Black.Location = New System.Drawing.Point(177, 44)
        Label_TCP_Black.Name = "Label_TCP_Black"
        Label_TCP_Black.Size = New System.Drawing.Size(108, 13)
        Label_TCP_Black.TabIndex = 21
        Label_TCP_Black.Text = "Black Hole Detection:"
        Label_TCP_MTU.AutoSize = True
        Label_TCP_MTU.Location = New System.Drawing.Point(177, 17)
        Label_TCP_MTU.Name = "Label_TCP_MTU"
        Label_TCP_MTU.Size = New System.Drawing.Size(107, 13)
        Label_TCP_MTU.TabIndex = 20
        Label_TCP_MTU.Text = "Path MTU Discovery:"
        ComboBox_SACKs.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        ComboBox_SACKs.FormattingEnabled = True
        ComboBox_SACKs.Items.AddRange(New Object() {"Default", "No", "Yes"})
        ComboBox_SACKs.Location = New System.Drawing.Point(116, 95)
        ComboBox_SACKs.Name = "ComboBox_SACKs"
        ComboBox_SACKs.Size = New System.Drawing.Size(60, 21)
        ComboBox_SACKs.TabIndex = 8
        Label_TCP_ACKs.AutoSize = True
        Label_TCP_ACKs.Location = New System.Drawing.Point(4, 98)
        Label_TCP_ACKs.Name = "Label_TCP_ACKs"
        Label_TCP_ACKs.Size = New System.Drawing.Size(82, 13)
        Label_TCP_ACKs.TabIndex = 7
        Label_TCP_ACKs.Text = "Selective ACKs:"
        ComboBox_TimeStamping.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        ComboBox_TimeStamping.FormattingEnabled = True
        ComboBox_TimeStamping.Items.AddRange(New Object() {"Default", "No", "Yes"})
        ComboBox_TimeStamping.Location = New System.Drawing.Point(116, 68)
        ComboBox_TimeStamping.Name = "ComboBox_TimeStamping"
        ComboBox_TimeStamping.Size = New System.Drawing.Size(60, 21)
        ComboBox_TimeStamping.TabIndex = 6
        Label_TCP_Stamping.AutoSize = True
        Label_TCP_Stamping.Location = New System.Drawing.Point(4, 71)
        Label_TCP_Stamping.Name = "Label_TCP_Stamping"
        Label_TCP_Stamping.Size = New System.Drawing.Size(80, 13)
        Label_TCP_Stamping.TabIndex = 5
        Label_TCP_Stamping.Text = "Time Stamping:"
        ComboBox_Scaling.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        ComboBox_Scaling.FormattingEnabled = True
        ComboBox_Scaling.Items.AddRange(New Object() {"Default", "No", "Yes"})
        ComboBox_Scaling.Location = New System.Drawing.Point(116, 40)
        ComboBox_Scaling.Name = "ComboBox_Scaling"
        ComboBox_Scaling.Size = New System.Drawing.Size(60, 21)
        ComboBox_Scaling.TabIndex = 4
        Label_TCP_Scaling.AutoSize = True
        Label_TCP_Scaling.Location = New System.Drawing.Point(4, 44)
        Label_TCP_Scaling.Name = "Label_TCP_Scaling"
        Label_TCP_Scaling.Size = New System.Drawing.Size(85, 13)
        Label_TCP_Scaling.TabIndex = 3
        Label_TCP_Scaling.Text = "Window Scaling:"
        TextBox_TCPReceive.Location = New System.Drawing.Point(116, 14)
        TextBox_TCPReceive.Name = "TextBox_TCPReceive"
        TextBox_TCPReceive.Size = New System.Drawing.Size(55, 21)
        TextBox_TCPReceive.TabIndex = 2
        Label_TCP_Receive.AutoSize = True
        Label_TCP_Receive.Location = New System.Drawing.Point(6, 17)
        Label_TCP_Receive.Name = "Label_TCP_Receive"
        Label_TCP_Receive.Size = New System.Drawing.Size(112, 13)
        Label_TCP_Receive.TabIndex = 1
        Label_TCP_Receive.Text = "TCP Receive Window:"
        Label_Settings.AutoSize = True
        Label_Settings.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_Settings.Location = New System.Drawing.Point(80, 17)
        Label_Settings.Name = "Label_Settings"
        Label_Settings.Size = New System.Drawing.Size(199, 32)
        Label_Settings.TabIndex = 1
        Label_Settings.Text = "This displays information," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "but doesn't change anything."
        Label_Settings.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        GroupBoxSettings.Controls.Add(Label_OS_Support)
        GroupBoxSettings.Controls.Add(Label_OS_Supported)
        GroupBoxSettings.Controls.Add(Label_OS_Title)
        GroupBoxSettings.Controls.Add(Label_OS_Ver)
        GroupBoxSettings.Controls.Add(Label_WorkingDir)
        GroupBoxSettings.Controls.Add(Label_UserName)
        GroupBoxSettings.Controls.Add(Label_WinHome)
        GroupBoxSettings.Controls.Add(Label_WinOrg)
        GroupBoxSettings.Controls.Add(Label_WinOwner)
        GroupBoxSettings.Controls.Add(Label_WinBuild)
        GroupBoxSettings.Controls.Add(Label_WinVer)
        GroupBoxSettings.Location = New System.Drawing.Point(6, 52)
        GroupBoxSettings.Name = "GroupBoxSettings"
        GroupBoxSettings.Size = New System.Drawing.Size(351, 338)
        GroupBoxSettings.TabIndex = 0
        GroupBoxSettings.TabStop = False
        GroupBoxSettings.Text = "Settings"
        Label_OS_Support.AutoSize = True
        Label_OS_Support.Font = New System.Drawing.Font("Tahoma", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_OS_Support.Location = New System.Drawing.Point(92, 172)
        Label_OS_Support.Name = "Label_OS_Support"
        Label_OS_Support.Size = New System.Drawing.Size(95, 13)
        Label_OS_Support.TabIndex = 12
        Label_OS_Support.Text = "(Support Level)"
        Label_OS_Supported.AutoSize = True
        Label_OS_Supported.Location = New System.Drawing.Point(6, 172)
        Label_OS_Supported.Name = "Label_OS_Supported"
        Label_OS_Supported.Size = New System.Drawing.Size(82, 13)
        Label_OS_Supported.TabIndex = 11
        Label_OS_Supported.Text = "Windows Build: "
        Label_OS_Title.AutoSize = True
        Label_OS_Title.Location = New System.Drawing.Point(6, 160)
        Label_OS_Title.Name = "Label_OS_Title"
        Label_OS_Title.Size = New System.Drawing.Size(75, 13)
        Label_OS_Title.TabIndex = 10
        Label_OS_Title.Text = "Detected OS: "
        Label_OS_Ver.AutoSize = True
        Label_OS_Ver.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_OS_Ver.Location = New System.Drawing.Point(92, 160)
        Label_OS_Ver.Name = "Label_OS_Ver"
        Label_OS_Ver.Size = New System.Drawing.Size(132, 13)
        Label_OS_Ver.TabIndex = 9
        Label_OS_Ver.Text = "(Detected OS Version)"
        Label_WorkingDir.Location = New System.Drawing.Point(6, 121)
        Label_WorkingDir.Name = "Label_WorkingDir"
        Label_WorkingDir.Size = New System.Drawing.Size(285, 39)
        Label_WorkingDir.TabIndex = 7
        Label_WorkingDir.Text = "Working Directory:"
        Label_WorkingDir.Visible = False
        Label_UserName.AutoSize = True
        Label_UserName.Location = New System.Drawing.Point(6, 69)
        Label_UserName.Name = "Label_UserName"
        Label_UserName.Size = New System.Drawing.Size(73, 13)
        Label_UserName.TabIndex = 6
        Label_UserName.Text = "Current User:"
        Label_WinHome.Location = New System.Drawing.Point(6, 82)
        Label_WinHome.Name = "Label_WinHome"
        Label_WinHome.Size = New System.Drawing.Size(268, 39)
        Label_WinHome.TabIndex = 5
        Label_WinHome.Text = "Home Directory:"
        Label_WinOrg.AutoSize = True
        Label_WinOrg.Location = New System.Drawing.Point(6, 56)
        Label_WinOrg.Name = "Label_WinOrg"
        Label_WinOrg.Size = New System.Drawing.Size(130, 13)
        Label_WinOrg.TabIndex = 4
        Label_WinOrg.Text = "Registered Organization: "
        Label_WinOwner.AutoSize = True
        Label_WinOwner.Location = New System.Drawing.Point(6, 43)
        Label_WinOwner.Name = "Label_WinOwner"
        Label_WinOwner.Size = New System.Drawing.Size(101, 13)
        Label_WinOwner.TabIndex = 3
        Label_WinOwner.Text = "Registered Owner: "
        Label_WinBuild.AutoSize = True
        Label_WinBuild.Location = New System.Drawing.Point(6, 30)
        Label_WinBuild.Name = "Label_WinBuild"
        Label_WinBuild.Size = New System.Drawing.Size(82, 13)
        Label_WinBuild.TabIndex = 2
        Label_WinBuild.Text = "Windows Build: "
        Label_WinVer.AutoSize = True
        Label_WinVer.Location = New System.Drawing.Point(6, 17)
        Label_WinVer.Name = "Label_WinVer"
        Label_WinVer.Size = New System.Drawing.Size(95, 13)
        Label_WinVer.TabIndex = 1
        Label_WinVer.Text = "Windows Version: "
        GroupBox_Internet.Controls.Add(Me.Button_Internet)
        GroupBox_Internet.Controls.Add(Me.Label_Internet)
        GroupBox_Internet.Location = New System.Drawing.Point(6, 160)
        GroupBox_Internet.Name = "GroupBox_Internet"
        GroupBox_Internet.Size = New System.Drawing.Size(351, 230)
        GroupBox_Internet.TabIndex = 16
        GroupBox_Internet.TabStop = False
        GroupBox_Internet.Text = "Internet"
        Button_Internet.Location = New System.Drawing.Point(194, 165)
        Button_Internet.Name = "Button_Internet"
        Button_Internet.Size = New System.Drawing.Size(122, 34)
        Button_Internet.TabIndex = 15
        Button_Internet.Text = "Click HERE to load the web browser!"
        Button_Internet.UseVisualStyleBackColor = True
        Label_Internet.AutoSize = True
        Label_Internet.Location = New System.Drawing.Point(6, 17)
        Label_Internet.Name = "Label_Internet"
        Label_Internet.Size = New System.Drawing.Size(275, 117)
        Label_Internet.TabIndex = 16
        Label_Internet.Text = resources.GetString("Label_Internet.Text")
        Label_Net_Status.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label_Net_Status.Location = New System.Drawing.Point(6, 371)
        Label_Net_Status.Name = "Label_Net_Status"
        Label_Net_Status.Size = New System.Drawing.Size(351, 19)
        Label_Net_Status.TabIndex = 14
        WebBrowser_Links.Location = New System.Drawing.Point(6, 160)
        WebBrowser_Links.MinimumSize = New System.Drawing.Size(20, 20)
        WebBrowser_Links.Name = "WebBrowser_Links"
        WebBrowser_Links.Size = New System.Drawing.Size(351, 209)
        WebBrowser_Links.TabIndex = 12
        WebBrowser_Links.Visible = False
        Label_Links.AutoSize = True
        Label_Links.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_Links.Location = New System.Drawing.Point(75, 17)
        Label_Links.Name = "Label_Links"
        Label_Links.Size = New System.Drawing.Size(213, 16)
        Label_Links.TabIndex = 11
        Label_Links.Text = "These are links to various sites."
        Label_Links.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        GroupBox_Links.Controls.Add(Me.Link_L_Sysinternals)
        GroupBox_Links.Controls.Add(Me.Link_L_Mozilla)
        GroupBox_Links.Controls.Add(Me.Label_Links_Info)
        GroupBox_Links.Controls.Add(Me.Link_L_LanreRio)
        GroupBox_Links.Controls.Add(Me.Link_L_CCCleaner)
        GroupBox_Links.Location = New System.Drawing.Point(6, 52)
        GroupBox_Links.Name = "GroupBox_Links"
        GroupBox_Links.Size = New System.Drawing.Size(351, 102)
        GroupBox_Links.TabIndex = 3
        GroupBox_Links.TabStop = False
        GroupBox_Links.Text = "Links"
        Link_L_Sysinternals.AutoSize = True
        Link_L_Sysinternals.Location = New System.Drawing.Point(151, 17)
        Link_L_Sysinternals.Name = "Link_L_Sysinternals"
        Link_L_Sysinternals.Size = New System.Drawing.Size(65, 13)
        Link_L_Sysinternals.TabIndex = 7
        Link_L_Sysinternals.TabStop = True
        Link_L_Sysinternals.Text = "Sysinternals"
        Link_L_Mozilla.AutoSize = True
        Link_L_Mozilla.Location = New System.Drawing.Point(6, 17)
        Link_L_Mozilla.Name = "Link_L_Mozilla"
        Link_L_Mozilla.Size = New System.Drawing.Size(38, 13)
        Link_L_Mozilla.TabIndex = 6
        Link_L_Mozilla.TabStop = True
        Link_L_Mozilla.Text = "Mozilla"
        Label_Links_Info.AutoSize = True
        Label_Links_Info.Location = New System.Drawing.Point(6, 83)
        Label_Links_Info.Name = "Label_Links_Info"
        Label_Links_Info.Size = New System.Drawing.Size(317, 13)
        Label_Links_Info.TabIndex = 5
        Label_Links_Info.Text = "Clicking any of these links will attempt to load your web browser."
        Link_L_LanreRio.AutoSize = True
        Link_L_LanreRio.Location = New System.Drawing.Point(151, 43)
        Link_L_LanreRio.Name = "Link_L_LanreRio"
        Link_L_LanreRio.Size = New System.Drawing.Size(100, 13)
        Link_L_LanreRio.TabIndex = 0
        Link_L_LanreRio.TabStop = True
        Link_L_LanreRio.Text = "Northwind Tweaks"
        Link_L_CCCleaner.AutoSize = True
        Link_L_CCCleaner.Location = New System.Drawing.Point(6, 43)
        Link_L_CCCleaner.Name = "Link_L_CCCleaner"
        Link_L_CCCleaner.Size = New System.Drawing.Size(51, 13)
        Link_L_CCCleaner.TabIndex = 2
        Link_L_CCCleaner.TabStop = True
        Link_L_CCCleaner.Text = "CCleaner"
        TreeView_Common.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TreeView_Common.ForeColor = System.Drawing.SystemColors.WindowText
        TreeView_Common.FullRowSelect = True
        TreeView_Common.HotTracking = True
        TreeView_Common.Indent = 10
        TreeView_Common.ItemHeight = 19
        TreeView_Common.Location = New System.Drawing.Point(3, 5)
        TreeView_Common.Name = "TreeView_Common"
        TreeNode1.Name = "NdAbout"
        TreeNode1.Text = "About"
        TreeNode2.Name = "NdVistaUAC"
        TreeNode2.Text = "Vista UAC"
        TreeNode3.Name = "NdVistaX64"
        TreeNode3.Text = "Vista x64"
        TreeNode4.Name = "NdControlPanel"
        TreeNode4.Text = "Control Panel"
        TreeNode5.Name = "NdControlPanel2"
        TreeNode5.Text = "Control Panel II"
        TreeNode6.Name = "NdMediaPlayer"
        TreeNode6.Text = "Media Player"
        TreeNode7.Name = "NdRightClick1"
        TreeNode7.Text = "Right Click"
        TreeNode8.Name = "NdRightClick2"
        TreeNode8.Text = "Right Click II"
        TreeNode9.Name = "NdFolders1"
        TreeNode9.Text = "Files & Folders"
        TreeNode10.Name = "NdFolders2"
        TreeNode10.Text = "Files & Folders II"
        TreeNode11.Name = "NdFolders3"
        TreeNode11.Text = "Files & Folders III"
        TreeNode12.Name = "NdExtensions"
        TreeNode12.Text = "File Associations"
        TreeNode13.Name = "NdSearch"
        TreeNode13.Text = "Search XP/2K3"
        TreeNode14.Name = "NdStartMenu"
        TreeNode14.Text = "Start Menu"
        TreeNode15.Name = "NdIE"
        TreeNode15.Text = "Internet Explorer 7"
        TreeNode16.Name = "NdMail"
        TreeNode16.Text = "OE / Windows Mail"
        TreeNode17.Name = "NdNetwork"
        TreeNode17.Text = "TCP/IP Settings"
        TreeNode18.Name = "Nd2003"
        TreeNode18.Text = "Windows 2003"
        TreeNode19.Name = "NdMoreTools"
        TreeNode19.Text = "More Tools"
        TreeNode20.Name = "NdSystem"
        TreeNode20.Text = "System Settings"
        TreeNode21.Name = "NdLinks"
        TreeNode21.Text = "Links"
        TreeView_Common.Nodes.AddRange(New System.Windows.Forms.TreeNode() {TreeNode1, TreeNode2, TreeNode3, TreeNode4, TreeNode5, TreeNode6, TreeNode7, TreeNode8, TreeNode9, TreeNode10, TreeNode11, TreeNode12, TreeNode13, TreeNode14, TreeNode15, TreeNode16, TreeNode17, TreeNode18, TreeNode19, TreeNode20, TreeNode21})
        TreeView_Common.ShowLines = False
        TreeView_Common.Size = New System.Drawing.Size(130, 395)
        TreeView_Common.TabIndex = 1
        GroupBox_Page_About.Controls.Add(Me.GroupBox_Debug)
        GroupBox_Page_About.Controls.Add(Me.Label_LanreRio_Title)
        GroupBox_Page_About.Controls.Add(Me.LabelLineH)
        GroupBox_Page_About.Controls.Add(Me.GroupBox_About_Sites)
        GroupBox_Page_About.Controls.Add(Me.Label_Disclaimer)
        GroupBox_Page_About.Controls.Add(Me.Group_About)
        GroupBox_Page_About.Controls.Add(Me.LabelLineV)
        GroupBox_Page_About.Location = New System.Drawing.Point(3, 3)
        GroupBox_Page_About.Name = "GroupBox_Page_About"
        GroupBox_Page_About.Size = New System.Drawing.Size(363, 396)
        GroupBox_Page_About.TabIndex = 4
        GroupBox_Page_About.TabStop = False
        GroupBox_Page_About.Text = "About"
        GroupBox_Page_About.Visible = False
        GroupBox_Debug.BackColor = System.Drawing.Color.Gray
        GroupBox_Debug.Controls.Add(Me.Button_DebugXP)
        GroupBox_Debug.Controls.Add(Me.Button_DebugVista)
        GroupBox_Debug.Controls.Add(Me.Button_Debug2K3)
        GroupBox_Debug.ForeColor = System.Drawing.Color.White
        GroupBox_Debug.Location = New System.Drawing.Point(286, 17)
        GroupBox_Debug.Name = "GroupBox_Debug"
        GroupBox_Debug.Size = New System.Drawing.Size(71, 118)
        GroupBox_Debug.TabIndex = 22
        GroupBox_Debug.TabStop = False
        GroupBox_Debug.Text = "Debug"
        GroupBox_Debug.Visible = False
        Button_DebugXP.BackColor = System.Drawing.SystemColors.Control
        Button_DebugXP.ForeColor = System.Drawing.SystemColors.ControlText
        Button_DebugXP.Location = New System.Drawing.Point(6, 22)
        Button_DebugXP.Name = "Button_DebugXP"
        Button_DebugXP.Size = New System.Drawing.Size(60, 25)
        Button_DebugXP.TabIndex = 20
        Button_DebugXP.Text = "XP"
        Button_DebugXP.UseVisualStyleBackColor = False
        Button_DebugVista.BackColor = System.Drawing.SystemColors.Control
        Button_DebugVista.ForeColor = System.Drawing.SystemColors.ControlText
        Button_DebugVista.Location = New System.Drawing.Point(6, 84)
        Button_DebugVista.Name = "Button_DebugVista"
        Button_DebugVista.Size = New System.Drawing.Size(60, 25)
        Button_DebugVista.TabIndex = 19
        Button_DebugVista.Text = "Vista"
        Button_DebugVista.UseVisualStyleBackColor = False
        Button_Debug2K3.BackColor = System.Drawing.SystemColors.Control
        Button_Debug2K3.ForeColor = System.Drawing.SystemColors.ControlText
        Button_Debug2K3.Location = New System.Drawing.Point(6, 53)
        Button_Debug2K3.Name = "Button_Debug2K3"
        Button_Debug2K3.Size = New System.Drawing.Size(60, 25)
        Button_Debug2K3.TabIndex = 21
        Button_Debug2K3.Text = "2003"
        Button_Debug2K3.UseVisualStyleBackColor = False
        Label_LanreRio_Title.AutoSize = True
        Label_LanreRio_Title.Font = New System.Drawing.Font("Verdana", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_LanreRio_Title.Location = New System.Drawing.Point(64, 24)
        Label_LanreRio_Title.Name = "Label_LanreRio_Title"
        Label_LanreRio_Title.Size = New System.Drawing.Size(254, 38)
        Label_LanreRio_Title.TabIndex = 23
        Label_LanreRio_Title.Text = "LanreRio Tweaker"
        GroupBox_Page_RightC.Controls.Add(Me.GroupBox_RecycleBinSearch)
        GroupBox_Page_RightC.Controls.Add(Me.GroupBox_ATI)
        GroupBox_Page_RightC.Controls.Add(Me.Label_RightClick)
        GroupBox_Page_RightC.Controls.Add(Me.GroupBox_SendTo)
        GroupBox_Page_RightC.Location = New System.Drawing.Point(3, 3)
        GroupBox_Page_RightC.Name = "GroupBox_Page_RightC"
        GroupBox_Page_RightC.Size = New System.Drawing.Size(363, 396)
        GroupBox_Page_RightC.TabIndex = 8
        GroupBox_Page_RightC.TabStop = False
        GroupBox_Page_RightC.Text = "Right Click"
        GroupBox_Page_RightC.Visible = False
        GroupBox_RecycleBinSearch.Controls.Add(Me.PictureBox_Trash)
        GroupBox_RecycleBinSearch.Controls.Add(Me.Button_RecycleDelete)
        GroupBox_RecycleBinSearch.Controls.Add(Me.Button_RecycleSearch)
        GroupBox_RecycleBinSearch.Controls.Add(Me.Label_RecycleBinSearch)
        GroupBox_RecycleBinSearch.Location = New System.Drawing.Point(6, 281)
        GroupBox_RecycleBinSearch.Name = "GroupBox_RecycleBinSearch"
        GroupBox_RecycleBinSearch.Size = New System.Drawing.Size(351, 109)
        GroupBox_RecycleBinSearch.TabIndex = 27
        GroupBox_RecycleBinSearch.TabStop = False
        GroupBox_RecycleBinSearch.Text = "Recycle Bin"
        PictureBox_Trash.Image = CType(resources.GetObject("PictureBox_Trash.Image"), System.Drawing.Image)
        PictureBox_Trash.Location = New System.Drawing.Point(256, 54)
        PictureBox_Trash.Name = "PictureBox_Trash"
        PictureBox_Trash.Size = New System.Drawing.Size(50, 50)
        PictureBox_Trash.TabIndex = 3
        PictureBox_Trash.TabStop = False
        Button_RecycleDelete.Location = New System.Drawing.Point(137, 78)
        Button_RecycleDelete.Name = "Button_RecycleDelete"
        Button_RecycleDelete.Size = New System.Drawing.Size(100, 25)
        Button_RecycleDelete.TabIndex = 2
        Button_RecycleDelete.Text = "Default / Delete"
        Button_RecycleDelete.UseVisualStyleBackColor = True
        Button_RecycleSearch.Location = New System.Drawing.Point(31, 78)
        Button_RecycleSearch.Name = "Button_RecycleSearch"
        Button_RecycleSearch.Size = New System.Drawing.Size(100, 25)
        Button_RecycleSearch.TabIndex = 1
        Button_RecycleSearch.Text = "Change (Search)"
        Button_RecycleSearch.UseVisualStyleBackColor = True
        Label_RecycleBinSearch.Location = New System.Drawing.Point(6, 17)
        Label_RecycleBinSearch.Name = "Label_RecycleBinSearch"
        Label_RecycleBinSearch.Size = New System.Drawing.Size(339, 47)
        Label_RecycleBinSearch.TabIndex = 0
        Label_RecycleBinSearch.Text = "This changes the command ""Delete"" to ""Search..."" on the Recycle Bin, making it hard" & _
            "er to accidently remove the Recycle Bin from the Desktop."
        GroupBox_Page_Folders.Controls.Add(Me.GroupBox_Shortcut)
        GroupBox_Page_Folders.Controls.Add(Me.Label_Folders2)
        GroupBox_Page_Folders.Controls.Add(Me.GroupBox_Folders)
        GroupBox_Page_Folders.Location = New System.Drawing.Point(3, 3)
        GroupBox_Page_Folders.Name = "GroupBox_Page_Folders"
        GroupBox_Page_Folders.Size = New System.Drawing.Size(363, 396)
        GroupBox_Page_Folders.TabIndex = 5
        GroupBox_Page_Folders.TabStop = False
        GroupBox_Page_Folders.Text = "Files and Folders II"
        GroupBox_Page_Folders.Visible = False
        GroupBox_Shortcut.Controls.Add(Me.Button_Shortcut_Restore)
        GroupBox_Shortcut.Controls.Add(Me.Button_Shortcut_Remove)
        GroupBox_Shortcut.Controls.Add(Me.Label_Shortcut)
        GroupBox_Shortcut.Location = New System.Drawing.Point(6, 276)
        GroupBox_Shortcut.Name = "GroupBox_Shortcut"
        GroupBox_Shortcut.Size = New System.Drawing.Size(351, 114)
        GroupBox_Shortcut.TabIndex = 18
        GroupBox_Shortcut.TabStop = False
        GroupBox_Shortcut.Text = "Remove Shortcut Text"
        Button_Shortcut_Restore.Location = New System.Drawing.Point(183, 83)
        Button_Shortcut_Restore.Name = "Button_Shortcut_Restore"
        Button_Shortcut_Restore.Size = New System.Drawing.Size(110, 25)
        Button_Shortcut_Restore.TabIndex = 2
        Button_Shortcut_Restore.Text = "Default / Restore"
        Button_Shortcut_Restore.UseVisualStyleBackColor = True
        Button_Shortcut_Remove.Location = New System.Drawing.Point(67, 83)
        Button_Shortcut_Remove.Name = "Button_Shortcut_Remove"
        Button_Shortcut_Remove.Size = New System.Drawing.Size(110, 25)
        Button_Shortcut_Remove.TabIndex = 1
        Button_Shortcut_Remove.Text = "Remove It"
        Button_Shortcut_Remove.UseVisualStyleBackColor = True
        Label_Shortcut.Location = New System.Drawing.Point(6, 17)
        Label_Shortcut.Name = "Label_Shortcut"
        Label_Shortcut.Size = New System.Drawing.Size(339, 63)
        Label_Shortcut.TabIndex = 0
        Label_Shortcut.Text = resources.GetString("Label_Shortcut.Text")
        Label_Folders2.AutoSize = True
        Label_Folders2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_Folders2.Location = New System.Drawing.Point(75, 17)
        Label_Folders2.Name = "Label_Folders2"
        Label_Folders2.Size = New System.Drawing.Size(217, 32)
        Label_Folders2.TabIndex = 16
        Label_Folders2.Text = "This is for the user account that" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "is logged in right now."
        Label_Folders2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        GroupBox_Folders.Controls.Add(Me.Label_FolderVerify)
        GroupBox_Folders.Controls.Add(Me.Text_Folder_Display)
        GroupBox_Folders.Controls.Add(Me.Button_Folder_ReadShell)
        GroupBox_Folders.Controls.Add(Me.Link_Folder)
        GroupBox_Folders.Controls.Add(Me.Button_Folder_ReadShellNoRoam)
        GroupBox_Folders.Controls.Add(Me.ComboBox_Views)
        GroupBox_Folders.Controls.Add(Me.Button_Folder_Reset)
        GroupBox_Folders.Controls.Add(Me.Button_Folder_Apply)
        GroupBox_Folders.Controls.Add(Me.LabelFolders)
        GroupBox_Folders.Location = New System.Drawing.Point(6, 52)
        GroupBox_Folders.Name = "GroupBox_Folders"
        GroupBox_Folders.Size = New System.Drawing.Size(351, 218)
        GroupBox_Folders.TabIndex = 15
        GroupBox_Folders.TabStop = False
        GroupBox_Folders.Text = "Remember More Folder Views"
        Label_FolderVerify.AutoSize = True
        Label_FolderVerify.Location = New System.Drawing.Point(6, 170)
        Label_FolderVerify.Name = "Label_FolderVerify"
        Label_FolderVerify.Size = New System.Drawing.Size(114, 13)
        Label_FolderVerify.TabIndex = 14
        Label_FolderVerify.Text = "Verify Folder Settings:"
        Label_FolderVerify.Visible = False
        GroupBox_Page_Media.Controls.Add(Me.GroupBox_VideoScan)
        GroupBox_Page_Media.Controls.Add(Me.GroupBox_WMP)
        GroupBox_Page_Media.Controls.Add(Me.Label_Video)
        GroupBox_Page_Media.Location = New System.Drawing.Point(3, 3)
        GroupBox_Page_Media.Name = "GroupBox_Page_Media"
        GroupBox_Page_Media.Size = New System.Drawing.Size(363, 396)
        GroupBox_Page_Media.TabIndex = 6
        GroupBox_Page_Media.TabStop = False
        GroupBox_Page_Media.Text = "Windows Media Player"
        GroupBox_Page_Media.Visible = False
        GroupBox_VideoScan.Controls.Add(Me.TextBox_VideoOutput)
        GroupBox_VideoScan.Controls.Add(Me.Label_Video1)
        GroupBox_VideoScan.Controls.Add(Me.Button_VideoDefault)
        GroupBox_VideoScan.Controls.Add(Me.Button_VideoNew)
        GroupBox_VideoScan.Location = New System.Drawing.Point(6, 230)
        GroupBox_VideoScan.Name = "GroupBox_VideoScan"
        GroupBox_VideoScan.Size = New System.Drawing.Size(351, 160)
        GroupBox_VideoScan.TabIndex = 16
        GroupBox_VideoScan.TabStop = False
        GroupBox_VideoScan.Text = "Video Scanning"
        TextBox_VideoOutput.Location = New System.Drawing.Point(221, 132)
        TextBox_VideoOutput.Name = "TextBox_VideoOutput"
        TextBox_VideoOutput.ReadOnly = True
        TextBox_VideoOutput.Size = New System.Drawing.Size(124, 21)
        TextBox_VideoOutput.TabIndex = 15
        Label_Video1.Location = New System.Drawing.Point(6, 17)
        Label_Video1.Name = "Label_Video1"
        Label_Video1.Size = New System.Drawing.Size(339, 108)
        Label_Video1.TabIndex = 11
        Label_Video1.Text = resources.GetString("Label_Video1.Text")
        Button_VideoDefault.Location = New System.Drawing.Point(115, 129)
        Button_VideoDefault.Name = "Button_VideoDefault"
        Button_VideoDefault.Size = New System.Drawing.Size(100, 25)
        Button_VideoDefault.TabIndex = 4
        Button_VideoDefault.Text = "Restore Default"
        Button_VideoNew.Location = New System.Drawing.Point(9, 129)
        Button_VideoNew.Name = "Button_VideoNew"
        Button_VideoNew.Size = New System.Drawing.Size(100, 25)
        Button_VideoNew.TabIndex = 3
        Button_VideoNew.Text = "Disable Scanning"
        GroupBox_WMP.Controls.Add(Me.Label_WMPDisable3)
        GroupBox_WMP.Controls.Add(Me.Label_WMPDisable2)
        GroupBox_WMP.Controls.Add(Me.Button_WMP_Enable)
        GroupBox_WMP.Controls.Add(Me.Button_WMP_Disable)
        GroupBox_WMP.Controls.Add(Me.Label_WMPDisable1)
        GroupBox_WMP.Location = New System.Drawing.Point(6, 52)
        GroupBox_WMP.Name = "GroupBox_WMP"
        GroupBox_WMP.Size = New System.Drawing.Size(351, 172)
        GroupBox_WMP.TabIndex = 15
        GroupBox_WMP.TabStop = False
        GroupBox_WMP.Text = "Right Click Menu"
        Label_WMPDisable3.Location = New System.Drawing.Point(6, 89)
        Label_WMPDisable3.Name = "Label_WMPDisable3"
        Label_WMPDisable3.Size = New System.Drawing.Size(339, 36)
        Label_WMPDisable3.TabIndex = 4
        Label_WMPDisable3.Text = "If media files no longer open with their associated program (such as WMP), just p" & _
            "ush the WMP Enable button to set things back to default."
        Label_WMPDisable2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_WMPDisable2.Location = New System.Drawing.Point(6, 52)
        Label_WMPDisable2.Name = "Label_WMPDisable2"
        Label_WMPDisable2.Size = New System.Drawing.Size(339, 37)
        Label_WMPDisable2.TabIndex = 3
        Label_WMPDisable2.Text = "Note: Changing this will cause Windows Media Player to no longer be associated wit" & _
            "h media files."
        Button_WMP_Enable.Location = New System.Drawing.Point(115, 141)
        Button_WMP_Enable.Name = "Button_WMP_Enable"
        Button_WMP_Enable.Size = New System.Drawing.Size(100, 25)
        Button_WMP_Enable.TabIndex = 2
        Button_WMP_Enable.Text = "Default / Enable"
        Button_WMP_Enable.UseVisualStyleBackColor = True
        Button_WMP_Disable.Location = New System.Drawing.Point(9, 141)
        Button_WMP_Disable.Name = "Button_WMP_Disable"
        Button_WMP_Disable.Size = New System.Drawing.Size(100, 25)
        Button_WMP_Disable.TabIndex = 1
        Button_WMP_Disable.Text = "WMP Disable"
        Button_WMP_Disable.UseVisualStyleBackColor = True
        Label_WMPDisable1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_WMPDisable1.Location = New System.Drawing.Point(6, 17)
        Label_WMPDisable1.Name = "Label_WMPDisable1"
        Label_WMPDisable1.Size = New System.Drawing.Size(339, 35)
        Label_WMPDisable1.TabIndex = 0
        Label_WMPDisable1.Text = "This will disable or re-enable Windows Media Player context menus when you right " & _
            "click on media files."
        GroupBox_Page_ControlP.Controls.Add(Me.GroupBox_NetworkConnections)
        GroupBox_Page_ControlP.Controls.Add(Me.Label_CPanel)
        GroupBox_Page_ControlP.Controls.Add(Me.GroupBoxCP)
        GroupBox_Page_ControlP.Location = New System.Drawing.Point(3, 3)
        GroupBox_Page_ControlP.Name = "GroupBox_Page_ControlP"
        GroupBox_Page_ControlP.Size = New System.Drawing.Size(363, 396)
        GroupBox_Page_ControlP.TabIndex = 7
        GroupBox_Page_ControlP.TabStop = False
        GroupBox_Page_ControlP.Text = "Control Panel"
        GroupBox_Page_ControlP.Visible = False
        GroupBox_NetworkConnections.Controls.Add(Me.Button_NetworkC_Remove)
        GroupBox_NetworkConnections.Controls.Add(Me.Button_NetworkC_Add)
        GroupBox_NetworkConnections.Controls.Add(Me.Label_NetworkConnections)
        GroupBox_NetworkConnections.Location = New System.Drawing.Point(6, 174)
        GroupBox_NetworkConnections.Name = "GroupBox_NetworkConnections"
        GroupBox_NetworkConnections.Size = New System.Drawing.Size(351, 116)
        GroupBox_NetworkConnections.TabIndex = 11
        GroupBox_NetworkConnections.TabStop = False
        GroupBox_NetworkConnections.Text = "Network Connections"
        Button_NetworkC_Remove.Location = New System.Drawing.Point(112, 84)
        Button_NetworkC_Remove.Name = "Button_NetworkC_Remove"
        Button_NetworkC_Remove.Size = New System.Drawing.Size(100, 25)
        Button_NetworkC_Remove.TabIndex = 2
        Button_NetworkC_Remove.Text = "Default / Remove"
        Button_NetworkC_Remove.UseVisualStyleBackColor = True
        Button_NetworkC_Add.Location = New System.Drawing.Point(6, 84)
        Button_NetworkC_Add.Name = "Button_NetworkC_Add"
        Button_NetworkC_Add.Size = New System.Drawing.Size(100, 25)
        Button_NetworkC_Add.TabIndex = 1
        Button_NetworkC_Add.Text = "Add Icon"
        Button_NetworkC_Add.UseVisualStyleBackColor = True
        Label_NetworkConnections.Location = New System.Drawing.Point(6, 17)
        Label_NetworkConnections.Name = "Label_NetworkConnections"
        Label_NetworkConnections.Size = New System.Drawing.Size(339, 55)
        Label_NetworkConnections.TabIndex = 0
        Label_NetworkConnections.Text = "This will add the ""Network Connections"" item to the Control Panel, allowing for " & _
            "quicker access to network connections."
        GroupBox_Page_Misc.Controls.Add(Me.GroupBox_Ownership)
        GroupBox_Page_Misc.Controls.Add(Me.GroupBoxZip)
        GroupBox_Page_Misc.Controls.Add(Me.Label_Folders1)
        GroupBox_Page_Misc.Location = New System.Drawing.Point(3, 3)
        GroupBox_Page_Misc.Name = "GroupBox_Page_Misc"
        GroupBox_Page_Misc.Size = New System.Drawing.Size(363, 396)
        GroupBox_Page_Misc.TabIndex = 9
        GroupBox_Page_Misc.TabStop = False
        GroupBox_Page_Misc.Text = "Files and Folders"
        GroupBox_Page_Misc.Visible = False
        GroupBox_Ownership.Controls.Add(Me.PictureBox_Ownership)
        GroupBox_Ownership.Controls.Add(Me.Label_Vista_Ownership)
        GroupBox_Ownership.Controls.Add(Me.Button_OwnershipRemove)
        GroupBox_Ownership.Controls.Add(Me.Button_OwnershipAdd)
        GroupBox_Ownership.Location = New System.Drawing.Point(6, 174)
        GroupBox_Ownership.Name = "GroupBox_Ownership"
        GroupBox_Ownership.Size = New System.Drawing.Size(351, 216)
        GroupBox_Ownership.TabIndex = 19
        GroupBox_Ownership.TabStop = False
        GroupBox_Ownership.Text = "Take Ownership"
        PictureBox_Ownership.Image = CType(resources.GetObject("PictureBox_Ownership.Image"), System.Drawing.Image)
        PictureBox_Ownership.Location = New System.Drawing.Point(295, 160)
        PictureBox_Ownership.Name = "PictureBox_Ownership"
        PictureBox_Ownership.Size = New System.Drawing.Size(50, 50)
        PictureBox_Ownership.TabIndex = 3
        PictureBox_Ownership.TabStop = False
        Label_Vista_Ownership.Location = New System.Drawing.Point(6, 17)
        Label_Vista_Ownership.Name = "Label_Vista_Ownership"
        Label_Vista_Ownership.Size = New System.Drawing.Size(339, 165)
        Label_Vista_Ownership.TabIndex = 2
        Label_Vista_Ownership.Text = resources.GetString("Label_Vista_Ownership.Text")
        Button_OwnershipRemove.Location = New System.Drawing.Point(129, 185)
        Button_OwnershipRemove.Name = "Button_OwnershipRemove"
        Button_OwnershipRemove.Size = New System.Drawing.Size(100, 25)
        Button_OwnershipRemove.TabIndex = 1
        Button_OwnershipRemove.Text = "Remove Option"
        Button_OwnershipRemove.UseVisualStyleBackColor = True
        Button_OwnershipAdd.Location = New System.Drawing.Point(24, 185)
        Button_OwnershipAdd.Name = "Button_OwnershipAdd"
        Button_OwnershipAdd.Size = New System.Drawing.Size(100, 25)
        Button_OwnershipAdd.TabIndex = 0
        Button_OwnershipAdd.Text = "Add Option"
        Button_OwnershipAdd.UseVisualStyleBackColor = True
        GroupBox_Page_Mail.Controls.Add(Me.Label_OE_Tab)
        GroupBox_Page_Mail.Controls.Add(Me.GroupBox_OE)
        GroupBox_Page_Mail.Location = New System.Drawing.Point(3, 3)
        GroupBox_Page_Mail.Name = "GroupBox_Page_Mail"
        GroupBox_Page_Mail.Size = New System.Drawing.Size(363, 396)
        GroupBox_Page_Mail.TabIndex = 11
        GroupBox_Page_Mail.TabStop = False
        GroupBox_Page_Mail.Text = "Outlook Express / Windows Mail"
        GroupBox_Page_Mail.Visible = False
        GroupBox_Page_Network.Controls.Add(Me.GroupBox_Network_Info)
        GroupBox_Page_Network.Controls.Add(Me.Label_Network)
        GroupBox_Page_Network.Controls.Add(Me.GroupBox_Network)
        GroupBox_Page_Network.Location = New System.Drawing.Point(3, 3)
        GroupBox_Page_Network.Name = "GroupBox_Page_Network"
        GroupBox_Page_Network.Size = New System.Drawing.Size(363, 396)
        GroupBox_Page_Network.TabIndex = 12
        GroupBox_Page_Network.TabStop = False
        GroupBox_Page_Network.Text = "Network"
    End Sub

End Class
