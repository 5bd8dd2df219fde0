Partial Public Class WelmeMex
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(WelmeMex))
        '
        'GroupBox_Page_Network
        '
        Me.GroupBox_Page_Network.Visible = False
        '
        'GroupBox_Page_Settings
        '
        Me.GroupBox_Page_Settings.Controls.Add(Me.GroupBoxSettings)
        Me.GroupBox_Page_Settings.Controls.Add(Me.Label_Settings)
        Me.GroupBox_Page_Settings.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox_Page_Settings.Name = "GroupBox_Page_Settings"
        Me.GroupBox_Page_Settings.Size = New System.Drawing.Size(363, 396)
        Me.GroupBox_Page_Settings.TabIndex = 14
        Me.GroupBox_Page_Settings.TabStop = False
        Me.GroupBox_Page_Settings.Text = "System Settings"
        Me.GroupBox_Page_Settings.Visible = False
        '
        'GroupBox_Page_Links
        '
        Me.GroupBox_Page_Links.Controls.Add(Me.GroupBox_Internet)
        Me.GroupBox_Page_Links.Controls.Add(Me.Label_Net_Status)
        Me.GroupBox_Page_Links.Controls.Add(Me.WebBrowser_Links)
        Me.GroupBox_Page_Links.Controls.Add(Me.Label_Links)
        Me.GroupBox_Page_Links.Controls.Add(Me.GroupBox_Links)
        Me.GroupBox_Page_Links.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox_Page_Links.Name = "GroupBox_Page_Links"
        Me.GroupBox_Page_Links.Size = New System.Drawing.Size(363, 396)
        Me.GroupBox_Page_Links.TabIndex = 15
        Me.GroupBox_Page_Links.TabStop = False
        Me.GroupBox_Page_Links.Text = "Links"
        Me.GroupBox_Page_Links.Visible = False
        '
        'TabControl_Pages
        '
        Me.TabControl_Pages.Controls.Add(Me.TabAbout)
        Me.TabControl_Pages.Controls.Add(Me.TabVistaUAC)
        Me.TabControl_Pages.Controls.Add(Me.TabDriversX64)
        Me.TabControl_Pages.Controls.Add(Me.TabControlPanel)
        Me.TabControl_Pages.Controls.Add(Me.TabControlPanel2)
        Me.TabControl_Pages.Controls.Add(Me.TabMediaPlayer)
        Me.TabControl_Pages.Controls.Add(Me.TabRightC1)
        Me.TabControl_Pages.Controls.Add(Me.TabRightC2)
        Me.TabControl_Pages.Controls.Add(Me.TabFolders1)
        Me.TabControl_Pages.Controls.Add(Me.TabFolders2)
        Me.TabControl_Pages.Controls.Add(Me.TabFolders3)
        Me.TabControl_Pages.Controls.Add(Me.TabExtensions)
        Me.TabControl_Pages.Controls.Add(Me.TabSearch)
        Me.TabControl_Pages.Controls.Add(Me.TabStartMenu)
        Me.TabControl_Pages.Controls.Add(Me.TabIE)
        Me.TabControl_Pages.Controls.Add(Me.TabMail)
        Me.TabControl_Pages.Controls.Add(Me.TabNetwork)
        Me.TabControl_Pages.Controls.Add(Me.Tab2003)
        Me.TabControl_Pages.Controls.Add(Me.TabMoreTools)
        Me.TabControl_Pages.Controls.Add(Me.TabSystem)
        Me.TabControl_Pages.Controls.Add(Me.TabLinks)
        Me.TabControl_Pages.Location = New System.Drawing.Point(3, 0)
        Me.TabControl_Pages.Name = "TabControl_Pages"
        Me.TabControl_Pages.SelectedIndex = 0
        Me.TabControl_Pages.Size = New System.Drawing.Size(361, 428)
        Me.TabControl_Pages.TabIndex = 16
        Me.TabControl_Pages.Visible = False
        '
        'TabAbout
        '
        Me.TabAbout.Controls.Add(Me.GroupBox_Page_About)
        Me.TabAbout.Location = New System.Drawing.Point(4, 22)
        Me.TabAbout.Name = "TabAbout"
        Me.TabAbout.Padding = New System.Windows.Forms.Padding(3)
        Me.TabAbout.Size = New System.Drawing.Size(353, 402)
        Me.TabAbout.TabIndex = 0
        Me.TabAbout.Text = "About"
        Me.TabAbout.UseVisualStyleBackColor = True
        '
        'TabVistaUAC
        '
        Me.TabVistaUAC.Controls.Add(Me.GroupBox_Page_Vista)
        Me.TabVistaUAC.Location = New System.Drawing.Point(4, 22)
        Me.TabVistaUAC.Name = "TabVistaUAC"
        Me.TabVistaUAC.Size = New System.Drawing.Size(353, 402)
        Me.TabVistaUAC.TabIndex = 13
        Me.TabVistaUAC.Text = "Vista UAC"
        Me.TabVistaUAC.UseVisualStyleBackColor = True
        '
        'GroupBox_Page_Vista
        '
        Me.GroupBox_Page_Vista.Controls.Add(Me.Label_VistaMisc)
        Me.GroupBox_Page_Vista.Controls.Add(Me.GroupBox_Vista)
        Me.GroupBox_Page_Vista.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox_Page_Vista.Name = "GroupBox_Page_Vista"
        Me.GroupBox_Page_Vista.Size = New System.Drawing.Size(363, 396)
        Me.GroupBox_Page_Vista.TabIndex = 29
        Me.GroupBox_Page_Vista.TabStop = False
        Me.GroupBox_Page_Vista.Text = "Windows Vista / UAC"
        '
        'Label_VistaMisc
        '
        Me.Label_VistaMisc.AutoSize = True
        Me.Label_VistaMisc.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_VistaMisc.Location = New System.Drawing.Point(60, 17)
        Me.Label_VistaMisc.Name = "Label_VistaMisc"
        Me.Label_VistaMisc.Size = New System.Drawing.Size(241, 32)
        Me.Label_VistaMisc.TabIndex = 52
        Me.Label_VistaMisc.Text = "You must have Administrator rights" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "in order for these to work!"
        Me.Label_VistaMisc.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox_Vista
        '
        Me.GroupBox_Vista.Controls.Add(Me.GroupBox_UAC_Display)
        Me.GroupBox_Vista.Controls.Add(Me.GroupBox_UAC_System)
        Me.GroupBox_Vista.Controls.Add(Me.GroupBox_UAC_Users)
        Me.GroupBox_Vista.Controls.Add(Me.GroupBox_UAC_Admin)
        Me.GroupBox_Vista.Controls.Add(Me.PictureBox_UAC)
        Me.GroupBox_Vista.Controls.Add(Me.Label_Vista_UAC)
        Me.GroupBox_Vista.Location = New System.Drawing.Point(6, 52)
        Me.GroupBox_Vista.Name = "GroupBox_Vista"
        Me.GroupBox_Vista.Size = New System.Drawing.Size(351, 338)
        Me.GroupBox_Vista.TabIndex = 28
        Me.GroupBox_Vista.TabStop = False
        Me.GroupBox_Vista.Text = "User Account Control"
        '
        'GroupBox_UAC_Display
        '
        Me.GroupBox_UAC_Display.Controls.Add(Me.Button_UAC_DisplayOn)
        Me.GroupBox_UAC_Display.Controls.Add(Me.Button_UAC_DisplayOff)
        Me.GroupBox_UAC_Display.Controls.Add(Me.Label_UAC_Display)
        Me.GroupBox_UAC_Display.Location = New System.Drawing.Point(180, 90)
        Me.GroupBox_UAC_Display.Name = "GroupBox_UAC_Display"
        Me.GroupBox_UAC_Display.Size = New System.Drawing.Size(165, 120)
        Me.GroupBox_UAC_Display.TabIndex = 19
        Me.GroupBox_UAC_Display.TabStop = False
        Me.GroupBox_UAC_Display.Text = "Display"
        '
        'Button_UAC_DisplayOn
        '
        Me.Button_UAC_DisplayOn.Location = New System.Drawing.Point(31, 89)
        Me.Button_UAC_DisplayOn.Name = "Button_UAC_DisplayOn"
        Me.Button_UAC_DisplayOn.Size = New System.Drawing.Size(100, 25)
        Me.Button_UAC_DisplayOn.TabIndex = 2
        Me.Button_UAC_DisplayOn.Text = "Default / Enable"
        Me.Button_UAC_DisplayOn.UseVisualStyleBackColor = True
        '
        'Button_UAC_DisplayOff
        '
        Me.Button_UAC_DisplayOff.Location = New System.Drawing.Point(31, 58)
        Me.Button_UAC_DisplayOff.Name = "Button_UAC_DisplayOff"
        Me.Button_UAC_DisplayOff.Size = New System.Drawing.Size(100, 25)
        Me.Button_UAC_DisplayOff.TabIndex = 1
        Me.Button_UAC_DisplayOff.Text = "Disable Black"
        Me.Button_UAC_DisplayOff.UseVisualStyleBackColor = True
        '
        'Label_UAC_Display
        '
        Me.Label_UAC_Display.Location = New System.Drawing.Point(6, 17)
        Me.Label_UAC_Display.Name = "Label_UAC_Display"
        Me.Label_UAC_Display.Size = New System.Drawing.Size(153, 38)
        Me.Label_UAC_Display.TabIndex = 0
        Me.Label_UAC_Display.Text = "Disable the annoying full screen ""blackness"" UAC prompt."
        '
        'GroupBox_UAC_System
        '
        Me.GroupBox_UAC_System.Controls.Add(Me.Button_UAC_Disable)
        Me.GroupBox_UAC_System.Controls.Add(Me.Button_UAC_Enable)
        Me.GroupBox_UAC_System.Controls.Add(Me.Label_Vista_UAC_System)
        Me.GroupBox_UAC_System.Location = New System.Drawing.Point(180, 212)
        Me.GroupBox_UAC_System.Name = "GroupBox_UAC_System"
        Me.GroupBox_UAC_System.Size = New System.Drawing.Size(165, 120)
        Me.GroupBox_UAC_System.TabIndex = 18
        Me.GroupBox_UAC_System.TabStop = False
        Me.GroupBox_UAC_System.Text = "System"
        '
        'Button_UAC_Disable
        '
        Me.Button_UAC_Disable.Location = New System.Drawing.Point(31, 58)
        Me.Button_UAC_Disable.Name = "Button_UAC_Disable"
        Me.Button_UAC_Disable.Size = New System.Drawing.Size(100, 25)
        Me.Button_UAC_Disable.TabIndex = 6
        Me.Button_UAC_Disable.Text = "Disable UAC"
        Me.Button_UAC_Disable.UseVisualStyleBackColor = True
        '
        'Button_UAC_Enable
        '
        Me.Button_UAC_Enable.Location = New System.Drawing.Point(31, 89)
        Me.Button_UAC_Enable.Name = "Button_UAC_Enable"
        Me.Button_UAC_Enable.Size = New System.Drawing.Size(100, 25)
        Me.Button_UAC_Enable.TabIndex = 6
        Me.Button_UAC_Enable.Text = "Default / Enable"
        Me.Button_UAC_Enable.UseVisualStyleBackColor = True
        '
        'Label_Vista_UAC_System
        '
        Me.Label_Vista_UAC_System.Location = New System.Drawing.Point(6, 17)
        Me.Label_Vista_UAC_System.Name = "Label_Vista_UAC_System"
        Me.Label_Vista_UAC_System.Size = New System.Drawing.Size(153, 38)
        Me.Label_Vista_UAC_System.TabIndex = 15
        Me.Label_Vista_UAC_System.Text = "This will Disable or Enable UAC for the entire system."
        '
        'GroupBox_UAC_Users
        '
        Me.GroupBox_UAC_Users.Controls.Add(Me.Button_UAC_UserDisable)
        Me.GroupBox_UAC_Users.Controls.Add(Me.Button_UAC_UserEnable)
        Me.GroupBox_UAC_Users.Controls.Add(Me.Label_Vista_UAC_Users)
        Me.GroupBox_UAC_Users.Location = New System.Drawing.Point(6, 212)
        Me.GroupBox_UAC_Users.Name = "GroupBox_UAC_Users"
        Me.GroupBox_UAC_Users.Size = New System.Drawing.Size(163, 120)
        Me.GroupBox_UAC_Users.TabIndex = 17
        Me.GroupBox_UAC_Users.TabStop = False
        Me.GroupBox_UAC_Users.Text = "Users"
        '
        'Button_UAC_UserDisable
        '
        Me.Button_UAC_UserDisable.Location = New System.Drawing.Point(31, 58)
        Me.Button_UAC_UserDisable.Name = "Button_UAC_UserDisable"
        Me.Button_UAC_UserDisable.Size = New System.Drawing.Size(100, 25)
        Me.Button_UAC_UserDisable.TabIndex = 11
        Me.Button_UAC_UserDisable.Text = "Disable for Users"
        Me.Button_UAC_UserDisable.UseVisualStyleBackColor = True
        '
        'Button_UAC_UserEnable
        '
        Me.Button_UAC_UserEnable.Location = New System.Drawing.Point(31, 89)
        Me.Button_UAC_UserEnable.Name = "Button_UAC_UserEnable"
        Me.Button_UAC_UserEnable.Size = New System.Drawing.Size(100, 25)
        Me.Button_UAC_UserEnable.TabIndex = 12
        Me.Button_UAC_UserEnable.Text = "Default / Enable"
        Me.Button_UAC_UserEnable.UseVisualStyleBackColor = True
        '
        'Label_Vista_UAC_Users
        '
        Me.Label_Vista_UAC_Users.Location = New System.Drawing.Point(6, 17)
        Me.Label_Vista_UAC_Users.Name = "Label_Vista_UAC_Users"
        Me.Label_Vista_UAC_Users.Size = New System.Drawing.Size(151, 38)
        Me.Label_Vista_UAC_Users.TabIndex = 14
        Me.Label_Vista_UAC_Users.Text = "Disable or Enable UAC for normal user accounts."
        '
        'GroupBox_UAC_Admin
        '
        Me.GroupBox_UAC_Admin.Controls.Add(Me.Label_Vista_UAC_Admin)
        Me.GroupBox_UAC_Admin.Controls.Add(Me.Button_UAC_AdminDisable)
        Me.GroupBox_UAC_Admin.Controls.Add(Me.Button_UAC_AdminEnable)
        Me.GroupBox_UAC_Admin.Location = New System.Drawing.Point(6, 90)
        Me.GroupBox_UAC_Admin.Name = "GroupBox_UAC_Admin"
        Me.GroupBox_UAC_Admin.Size = New System.Drawing.Size(165, 120)
        Me.GroupBox_UAC_Admin.TabIndex = 16
        Me.GroupBox_UAC_Admin.TabStop = False
        Me.GroupBox_UAC_Admin.Text = "Administrator"
        '
        'Label_Vista_UAC_Admin
        '
        Me.Label_Vista_UAC_Admin.Location = New System.Drawing.Point(6, 17)
        Me.Label_Vista_UAC_Admin.Name = "Label_Vista_UAC_Admin"
        Me.Label_Vista_UAC_Admin.Size = New System.Drawing.Size(153, 38)
        Me.Label_Vista_UAC_Admin.TabIndex = 13
        Me.Label_Vista_UAC_Admin.Text = "Disable or Enable UAC for Administrator accounts."
        '
        'Button_UAC_AdminDisable
        '
        Me.Button_UAC_AdminDisable.Location = New System.Drawing.Point(31, 58)
        Me.Button_UAC_AdminDisable.Name = "Button_UAC_AdminDisable"
        Me.Button_UAC_AdminDisable.Size = New System.Drawing.Size(100, 25)
        Me.Button_UAC_AdminDisable.TabIndex = 9
        Me.Button_UAC_AdminDisable.Text = "Disable for Admin"
        Me.Button_UAC_AdminDisable.UseVisualStyleBackColor = True
        '
        'Button_UAC_AdminEnable
        '
        Me.Button_UAC_AdminEnable.Location = New System.Drawing.Point(31, 89)
        Me.Button_UAC_AdminEnable.Name = "Button_UAC_AdminEnable"
        Me.Button_UAC_AdminEnable.Size = New System.Drawing.Size(100, 25)
        Me.Button_UAC_AdminEnable.TabIndex = 10
        Me.Button_UAC_AdminEnable.Text = "Default / Enable"
        Me.Button_UAC_AdminEnable.UseVisualStyleBackColor = True
        '
        'PictureBox_UAC
        '
        Me.PictureBox_UAC.Image = CType(resources.GetObject("PictureBox_UAC.Image"), System.Drawing.Image)
        Me.PictureBox_UAC.Location = New System.Drawing.Point(295, 20)
        Me.PictureBox_UAC.Name = "PictureBox_UAC"
        Me.PictureBox_UAC.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox_UAC.TabIndex = 8
        Me.PictureBox_UAC.TabStop = False
        '
        'Label_Vista_UAC
        '
        Me.Label_Vista_UAC.Location = New System.Drawing.Point(6, 17)
        Me.Label_Vista_UAC.Name = "Label_Vista_UAC"
        Me.Label_Vista_UAC.Size = New System.Drawing.Size(285, 70)
        Me.Label_Vista_UAC.TabIndex = 7
        Me.Label_Vista_UAC.Text = resources.GetString("Label_Vista_UAC.Text")
        '
        'TabDriversX64
        '
        Me.TabDriversX64.Controls.Add(Me.GroupBox_Page_VistaX64)
        Me.TabDriversX64.Location = New System.Drawing.Point(4, 22)
        Me.TabDriversX64.Name = "TabDriversX64"
        Me.TabDriversX64.Size = New System.Drawing.Size(353, 402)
        Me.TabDriversX64.TabIndex = 19
        Me.TabDriversX64.Text = "Vista x64"
        Me.TabDriversX64.UseVisualStyleBackColor = True
        '
        'GroupBox_Page_VistaX64
        '
        Me.GroupBox_Page_VistaX64.Controls.Add(Me.Label_VistaX64)
        Me.GroupBox_Page_VistaX64.Controls.Add(Me.GroupBox_x64_Drivers)
        Me.GroupBox_Page_VistaX64.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox_Page_VistaX64.Name = "GroupBox_Page_VistaX64"
        Me.GroupBox_Page_VistaX64.Size = New System.Drawing.Size(363, 396)
        Me.GroupBox_Page_VistaX64.TabIndex = 0
        Me.GroupBox_Page_VistaX64.TabStop = False
        Me.GroupBox_Page_VistaX64.Text = "Vista x64"
        Me.GroupBox_Page_VistaX64.Visible = False
        '
        'Label_VistaX64
        '
        Me.Label_VistaX64.AutoSize = True
        Me.Label_VistaX64.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_VistaX64.Location = New System.Drawing.Point(60, 17)
        Me.Label_VistaX64.Name = "Label_VistaX64"
        Me.Label_VistaX64.Size = New System.Drawing.Size(241, 32)
        Me.Label_VistaX64.TabIndex = 53
        Me.Label_VistaX64.Text = "You must have Administrator rights" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "in order for these to work!"
        Me.Label_VistaX64.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox_x64_Drivers
        '
        Me.GroupBox_x64_Drivers.Controls.Add(Me.LinkLabel_VistaX64)
        Me.GroupBox_x64_Drivers.Controls.Add(Me.Label_VistaX64_Info)
        Me.GroupBox_x64_Drivers.Controls.Add(Me.Label_VistaX64_Note)
        Me.GroupBox_x64_Drivers.Controls.Add(Me.Label_VistaUnsigned)
        Me.GroupBox_x64_Drivers.Controls.Add(Me.Button_UnsignedDeny)
        Me.GroupBox_x64_Drivers.Controls.Add(Me.Button_UnsignedAllow)
        Me.GroupBox_x64_Drivers.Location = New System.Drawing.Point(6, 52)
        Me.GroupBox_x64_Drivers.Name = "GroupBox_x64_Drivers"
        Me.GroupBox_x64_Drivers.Size = New System.Drawing.Size(351, 287)
        Me.GroupBox_x64_Drivers.TabIndex = 0
        Me.GroupBox_x64_Drivers.TabStop = False
        Me.GroupBox_x64_Drivers.Text = "Unsigned Drivers"
        '
        'LinkLabel_VistaX64
        '
        Me.LinkLabel_VistaX64.AutoSize = True
        Me.LinkLabel_VistaX64.Location = New System.Drawing.Point(6, 224)
        Me.LinkLabel_VistaX64.Name = "LinkLabel_VistaX64"
        Me.LinkLabel_VistaX64.Size = New System.Drawing.Size(183, 13)
        Me.LinkLabel_VistaX64.TabIndex = 5
        Me.LinkLabel_VistaX64.TabStop = True
        Me.LinkLabel_VistaX64.Text = "August 2007 Windows Vista Updates"
        '
        'Label_VistaX64_Info
        '
        Me.Label_VistaX64_Info.Location = New System.Drawing.Point(6, 138)
        Me.Label_VistaX64_Info.Name = "Label_VistaX64_Info"
        Me.Label_VistaX64_Info.Size = New System.Drawing.Size(339, 86)
        Me.Label_VistaX64_Info.TabIndex = 4
        Me.Label_VistaX64_Info.Text = "The August 2007 Windows Vista 64-bit update removed the ability to use unsigned " & _
            "drivers." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Please " & _
            "visit the following link for more information and links to the updates."
        '
        'Label_VistaX64_Note
        '
        Me.Label_VistaX64_Note.AutoSize = True
        Me.Label_VistaX64_Note.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_VistaX64_Note.Location = New System.Drawing.Point(6, 125)
        Me.Label_VistaX64_Note.Name = "Label_VistaX64_Note"
        Me.Label_VistaX64_Note.Size = New System.Drawing.Size(50, 13)
        Me.Label_VistaX64_Note.TabIndex = 3
        Me.Label_VistaX64_Note.Text = "NOTICE:"
        '
        'Label_VistaUnsigned
        '
        Me.Label_VistaUnsigned.Location = New System.Drawing.Point(6, 17)
        Me.Label_VistaUnsigned.Name = "Label_VistaUnsigned"
        Me.Label_VistaUnsigned.Size = New System.Drawing.Size(339, 48)
        Me.Label_VistaUnsigned.TabIndex = 2
        Me.Label_VistaUnsigned.Text = "By default, 64-bit Vista blocks unsigned drivers. This will turn that off, allowi" & _
            "ng you to instal unsigned / custom drivers."
        '
        'Button_UnsignedDeny
        '
        Me.Button_UnsignedDeny.Location = New System.Drawing.Point(174, 84)
        Me.Button_UnsignedDeny.Name = "Button_UnsignedDeny"
        Me.Button_UnsignedDeny.Size = New System.Drawing.Size(100, 25)
        Me.Button_UnsignedDeny.TabIndex = 1
        Me.Button_UnsignedDeny.Text = "Default / Deny"
        Me.Button_UnsignedDeny.UseVisualStyleBackColor = True
        '
        'Button_UnsignedAllow
        '
        Me.Button_UnsignedAllow.Location = New System.Drawing.Point(51, 84)
        Me.Button_UnsignedAllow.Name = "Button_UnsignedAllow"
        Me.Button_UnsignedAllow.Size = New System.Drawing.Size(100, 25)
        Me.Button_UnsignedAllow.TabIndex = 0
        Me.Button_UnsignedAllow.Text = "Allow"
        Me.Button_UnsignedAllow.UseVisualStyleBackColor = True
        '
        'TabControlPanel
        '
        Me.TabControlPanel.Controls.Add(Me.GroupBox_Page_ControlP)
        Me.TabControlPanel.Location = New System.Drawing.Point(4, 22)
        Me.TabControlPanel.Name = "TabControlPanel"
        Me.TabControlPanel.Size = New System.Drawing.Size(353, 402)
        Me.TabControlPanel.TabIndex = 3
        Me.TabControlPanel.Text = "Control Panel"
        Me.TabControlPanel.UseVisualStyleBackColor = True
        '
        'TabControlPanel2
        '
        Me.TabControlPanel2.Controls.Add(Me.GroupBox_Page_ControlP2)
        Me.TabControlPanel2.Location = New System.Drawing.Point(4, 22)
        Me.TabControlPanel2.Name = "TabControlPanel2"
        Me.TabControlPanel2.Size = New System.Drawing.Size(353, 402)
        Me.TabControlPanel2.TabIndex = 22
        Me.TabControlPanel2.Text = "Control Panel II"
        Me.TabControlPanel2.UseVisualStyleBackColor = True
        '
        'GroupBox_Page_ControlP2
        '
        Me.GroupBox_Page_ControlP2.Controls.Add(Me.GroupBoxASP)
        Me.GroupBox_Page_ControlP2.Controls.Add(Me.GroupBox_TweakUI)
        Me.GroupBox_Page_ControlP2.Controls.Add(Me.Label_CPanel2)
        Me.GroupBox_Page_ControlP2.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox_Page_ControlP2.Name = "GroupBox_Page_ControlP2"
        Me.GroupBox_Page_ControlP2.Size = New System.Drawing.Size(363, 396)
        Me.GroupBox_Page_ControlP2.TabIndex = 0
        Me.GroupBox_Page_ControlP2.TabStop = False
        Me.GroupBox_Page_ControlP2.Text = "Control Panel II"
        '
        'GroupBoxASP
        '
        Me.GroupBoxASP.Controls.Add(Me.Button_ASP_Hide)
        Me.GroupBoxASP.Controls.Add(Me.LabelDotNet)
        Me.GroupBoxASP.Controls.Add(Me.LabelASP)
        Me.GroupBoxASP.Controls.Add(Me.Button_ASP_Show)
        Me.GroupBoxASP.Location = New System.Drawing.Point(6, 159)
        Me.GroupBoxASP.Name = "GroupBoxASP"
        Me.GroupBoxASP.Size = New System.Drawing.Size(351, 111)
        Me.GroupBoxASP.TabIndex = 13
        Me.GroupBoxASP.TabStop = False
        Me.GroupBoxASP.Text = ".NET Framework 1.x"
        '
        'Button_ASP_Hide
        '
        Me.Button_ASP_Hide.Location = New System.Drawing.Point(8, 80)
        Me.Button_ASP_Hide.Name = "Button_ASP_Hide"
        Me.Button_ASP_Hide.Size = New System.Drawing.Size(100, 25)
        Me.Button_ASP_Hide.TabIndex = 6
        Me.Button_ASP_Hide.Text = "Hide ASPNET"
        Me.Button_ASP_Hide.UseVisualStyleBackColor = True
        '
        'LabelDotNet
        '
        Me.LabelDotNet.AutoSize = True
        Me.LabelDotNet.Font = New System.Drawing.Font("Tahoma", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDotNet.Location = New System.Drawing.Point(267, 70)
        Me.LabelDotNet.Name = "LabelDotNet"
        Me.LabelDotNet.Size = New System.Drawing.Size(78, 33)
        Me.LabelDotNet.TabIndex = 8
        Me.LabelDotNet.Text = ".NET"
        '
        'LabelASP
        '
        Me.LabelASP.Location = New System.Drawing.Point(6, 17)
        Me.LabelASP.Name = "LabelASP"
        Me.LabelASP.Size = New System.Drawing.Size(339, 53)
        Me.LabelASP.TabIndex = 7
        Me.LabelASP.Text = "Sometimes autologin no longer works after installing the 1.x .NET Framework unde" & _
            "r Windows XP because a hidden user called ASPNET is added. This hides ASPNET fro" & _
            "m the user list."
        '
        'Button_ASP_Show
        '
        Me.Button_ASP_Show.Location = New System.Drawing.Point(112, 80)
        Me.Button_ASP_Show.Name = "Button_ASP_Show"
        Me.Button_ASP_Show.Size = New System.Drawing.Size(100, 25)
        Me.Button_ASP_Show.TabIndex = 6
        Me.Button_ASP_Show.Text = "Show ASPNET"
        Me.Button_ASP_Show.UseVisualStyleBackColor = True
        '
        'GroupBox_TweakUI
        '
        Me.GroupBox_TweakUI.Controls.Add(Me.LinkLabel_PowerToys)
        Me.GroupBox_TweakUI.Controls.Add(Me.PictureBox_TweakUI)
        Me.GroupBox_TweakUI.Controls.Add(Me.Label_Control_TweakUI)
        Me.GroupBox_TweakUI.Controls.Add(Me.Button_TweakUI_Remove)
        Me.GroupBox_TweakUI.Controls.Add(Me.Button_TweakUI_Add)
        Me.GroupBox_TweakUI.Location = New System.Drawing.Point(6, 52)
        Me.GroupBox_TweakUI.Name = "GroupBox_TweakUI"
        Me.GroupBox_TweakUI.Size = New System.Drawing.Size(351, 101)
        Me.GroupBox_TweakUI.TabIndex = 12
        Me.GroupBox_TweakUI.TabStop = False
        Me.GroupBox_TweakUI.Text = "Tweak UI in Control Panel"
        '
        'LinkLabel_PowerToys
        '
        Me.LinkLabel_PowerToys.AutoSize = True
        Me.LinkLabel_PowerToys.Location = New System.Drawing.Point(238, 77)
        Me.LinkLabel_PowerToys.Name = "LinkLabel_PowerToys"
        Me.LinkLabel_PowerToys.Size = New System.Drawing.Size(107, 13)
        Me.LinkLabel_PowerToys.TabIndex = 9
        Me.LinkLabel_PowerToys.TabStop = True
        Me.LinkLabel_PowerToys.Text = "Microsoft PowerToys"
        '
        'PictureBox_TweakUI
        '
        Me.PictureBox_TweakUI.Image = CType(resources.GetObject("PictureBox_TweakUI.Image"), System.Drawing.Image)
        Me.PictureBox_TweakUI.Location = New System.Drawing.Point(295, 24)
        Me.PictureBox_TweakUI.Name = "PictureBox_TweakUI"
        Me.PictureBox_TweakUI.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox_TweakUI.TabIndex = 8
        Me.PictureBox_TweakUI.TabStop = False
        '
        'Label_Control_TweakUI
        '
        Me.Label_Control_TweakUI.Location = New System.Drawing.Point(6, 17)
        Me.Label_Control_TweakUI.Name = "Label_Control_TweakUI"
        Me.Label_Control_TweakUI.Size = New System.Drawing.Size(283, 48)
        Me.Label_Control_TweakUI.TabIndex = 7
        Me.Label_Control_TweakUI.Text = "This adds Tweak UI to the Control Panel under Windows XP and Windows 2003." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "You must download an" & _
            "d install TweakUI first!"
        '
        'Button_TweakUI_Remove
        '
        Me.Button_TweakUI_Remove.Location = New System.Drawing.Point(114, 71)
        Me.Button_TweakUI_Remove.Name = "Button_TweakUI_Remove"
        Me.Button_TweakUI_Remove.Size = New System.Drawing.Size(100, 24)
        Me.Button_TweakUI_Remove.TabIndex = 6
        Me.Button_TweakUI_Remove.Text = "Remove Icon"
        Me.Button_TweakUI_Remove.UseVisualStyleBackColor = True
        '
        'Button_TweakUI_Add
        '
        Me.Button_TweakUI_Add.Location = New System.Drawing.Point(8, 71)
        Me.Button_TweakUI_Add.Name = "Button_TweakUI_Add"
        Me.Button_TweakUI_Add.Size = New System.Drawing.Size(100, 24)
        Me.Button_TweakUI_Add.TabIndex = 6
        Me.Button_TweakUI_Add.Text = "Add Icon"
        Me.Button_TweakUI_Add.UseVisualStyleBackColor = True
        '
        'Label_CPanel2
        '
        Me.Label_CPanel2.AutoSize = True
        Me.Label_CPanel2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_CPanel2.Location = New System.Drawing.Point(60, 17)
        Me.Label_CPanel2.Name = "Label_CPanel2"
        Me.Label_CPanel2.Size = New System.Drawing.Size(241, 32)
        Me.Label_CPanel2.TabIndex = 11
        Me.Label_CPanel2.Text = "You must have Administrator rights" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "in order for these to work!"
        Me.Label_CPanel2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabMediaPlayer
        '
        Me.TabMediaPlayer.Controls.Add(Me.GroupBox_Page_Media)
        Me.TabMediaPlayer.Location = New System.Drawing.Point(4, 22)
        Me.TabMediaPlayer.Name = "TabMediaPlayer"
        Me.TabMediaPlayer.Size = New System.Drawing.Size(353, 402)
        Me.TabMediaPlayer.TabIndex = 2
        Me.TabMediaPlayer.Text = "Media Player"
        Me.TabMediaPlayer.UseVisualStyleBackColor = True
        '
        'TabRightC1
        '
        Me.TabRightC1.Controls.Add(Me.GroupBox_Page_RightC)
        Me.TabRightC1.Location = New System.Drawing.Point(4, 22)
        Me.TabRightC1.Name = "TabRightC1"
        Me.TabRightC1.Size = New System.Drawing.Size(353, 402)
        Me.TabRightC1.TabIndex = 4
        Me.TabRightC1.Text = "Right Click"
        Me.TabRightC1.UseVisualStyleBackColor = True
        '
        'TabRightC2
        '
        Me.TabRightC2.Controls.Add(Me.GroupBox_Page_RightC2)
        Me.TabRightC2.Location = New System.Drawing.Point(4, 22)
        Me.TabRightC2.Name = "TabRightC2"
        Me.TabRightC2.Size = New System.Drawing.Size(353, 402)
        Me.TabRightC2.TabIndex = 18
        Me.TabRightC2.Text = "Right Click II"
        Me.TabRightC2.UseVisualStyleBackColor = True
        '
        'GroupBox_Page_RightC2
        '
        Me.GroupBox_Page_RightC2.Controls.Add(Me.Label_RightClick2)
        Me.GroupBox_Page_RightC2.Controls.Add(Me.GroupBox_RightClickCommand)
        Me.GroupBox_Page_RightC2.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox_Page_RightC2.Name = "GroupBox_Page_RightC2"
        Me.GroupBox_Page_RightC2.Size = New System.Drawing.Size(363, 396)
        Me.GroupBox_Page_RightC2.TabIndex = 0
        Me.GroupBox_Page_RightC2.TabStop = False
        Me.GroupBox_Page_RightC2.Text = "Right Click II"
        '
        'Label_RightClick2
        '
        Me.Label_RightClick2.AutoSize = True
        Me.Label_RightClick2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_RightClick2.Location = New System.Drawing.Point(60, 17)
        Me.Label_RightClick2.Name = "Label_RightClick2"
        Me.Label_RightClick2.Size = New System.Drawing.Size(241, 32)
        Me.Label_RightClick2.TabIndex = 24
        Me.Label_RightClick2.Text = "You must have Administrator rights" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "in order for these to work!"
        Me.Label_RightClick2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox_RightClickCommand
        '
        Me.GroupBox_RightClickCommand.Controls.Add(Me.PictureBox_CommandPrompt)
        Me.GroupBox_RightClickCommand.Controls.Add(Me.Label_CommandPrompt)
        Me.GroupBox_RightClickCommand.Controls.Add(Me.Button_PromptRemove)
        Me.GroupBox_RightClickCommand.Controls.Add(Me.Button_PromptAdd)
        Me.GroupBox_RightClickCommand.Location = New System.Drawing.Point(6, 52)
        Me.GroupBox_RightClickCommand.Name = "GroupBox_RightClickCommand"
        Me.GroupBox_RightClickCommand.Size = New System.Drawing.Size(351, 114)
        Me.GroupBox_RightClickCommand.TabIndex = 19
        Me.GroupBox_RightClickCommand.TabStop = False
        Me.GroupBox_RightClickCommand.Text = "Command Prompt Here"
        '
        'PictureBox_CommandPrompt
        '
        Me.PictureBox_CommandPrompt.Image = CType(resources.GetObject("PictureBox_CommandPrompt.Image"), System.Drawing.Image)
        Me.PictureBox_CommandPrompt.Location = New System.Drawing.Point(239, 20)
        Me.PictureBox_CommandPrompt.Name = "PictureBox_CommandPrompt"
        Me.PictureBox_CommandPrompt.Size = New System.Drawing.Size(106, 47)
        Me.PictureBox_CommandPrompt.TabIndex = 3
        Me.PictureBox_CommandPrompt.TabStop = False
        '
        'Label_CommandPrompt
        '
        Me.Label_CommandPrompt.Location = New System.Drawing.Point(6, 17)
        Me.Label_CommandPrompt.Name = "Label_CommandPrompt"
        Me.Label_CommandPrompt.Size = New System.Drawing.Size(227, 62)
        Me.Label_CommandPrompt.TabIndex = 2
        Me.Label_CommandPrompt.Text = "This will add a feature to let you open a command prompt window on many folders " & _
            "just by Right Clicking on them."
        '
        'Button_PromptRemove
        '
        Me.Button_PromptRemove.Location = New System.Drawing.Point(171, 83)
        Me.Button_PromptRemove.Name = "Button_PromptRemove"
        Me.Button_PromptRemove.Size = New System.Drawing.Size(100, 25)
        Me.Button_PromptRemove.TabIndex = 1
        Me.Button_PromptRemove.Text = "Default / Remove"
        Me.Button_PromptRemove.UseVisualStyleBackColor = True
        '
        'Button_PromptAdd
        '
        Me.Button_PromptAdd.Location = New System.Drawing.Point(65, 83)
        Me.Button_PromptAdd.Name = "Button_PromptAdd"
        Me.Button_PromptAdd.Size = New System.Drawing.Size(100, 25)
        Me.Button_PromptAdd.TabIndex = 0
        Me.Button_PromptAdd.Text = "Add Feature"
        Me.Button_PromptAdd.UseVisualStyleBackColor = True
        '
        'TabFolders1
        '
        Me.TabFolders1.Controls.Add(Me.GroupBox_Page_Misc)
        Me.TabFolders1.Location = New System.Drawing.Point(4, 22)
        Me.TabFolders1.Name = "TabFolders1"
        Me.TabFolders1.Size = New System.Drawing.Size(353, 402)
        Me.TabFolders1.TabIndex = 5
        Me.TabFolders1.Text = "Files & Folders"
        Me.TabFolders1.UseVisualStyleBackColor = True
        '
        'TabFolders2
        '
        Me.TabFolders2.Controls.Add(Me.GroupBox_Page_Folders)
        Me.TabFolders2.Location = New System.Drawing.Point(4, 22)
        Me.TabFolders2.Name = "TabFolders2"
        Me.TabFolders2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabFolders2.Size = New System.Drawing.Size(353, 402)
        Me.TabFolders2.TabIndex = 1
        Me.TabFolders2.Text = "Files & Folders II"
        Me.TabFolders2.UseVisualStyleBackColor = True
        '
        'TabFolders3
        '
        Me.TabFolders3.Controls.Add(Me.GroupBox_Page_VistaMisc)
        Me.TabFolders3.Location = New System.Drawing.Point(4, 22)
        Me.TabFolders3.Name = "TabFolders3"
        Me.TabFolders3.Size = New System.Drawing.Size(353, 402)
        Me.TabFolders3.TabIndex = 14
        Me.TabFolders3.Text = "Files & Folders III"
        Me.TabFolders3.UseVisualStyleBackColor = True
        '
        'GroupBox_Page_VistaMisc
        '
        Me.GroupBox_Page_VistaMisc.Controls.Add(Me.GroupBox_VistaFolders)
        Me.GroupBox_Page_VistaMisc.Controls.Add(Me.Label_Folders3)
        Me.GroupBox_Page_VistaMisc.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox_Page_VistaMisc.Name = "GroupBox_Page_VistaMisc"
        Me.GroupBox_Page_VistaMisc.Size = New System.Drawing.Size(363, 396)
        Me.GroupBox_Page_VistaMisc.TabIndex = 6
        Me.GroupBox_Page_VistaMisc.TabStop = False
        Me.GroupBox_Page_VistaMisc.Text = "Files and Folders III"
        Me.GroupBox_Page_VistaMisc.Visible = False
        '
        'GroupBox_VistaFolders
        '
        Me.GroupBox_VistaFolders.Controls.Add(Me.LinkLabel_FoldersVista)
        Me.GroupBox_VistaFolders.Controls.Add(Me.Button_VistaFolder_Default)
        Me.GroupBox_VistaFolders.Controls.Add(Me.Button_VistaFolder_Fix)
        Me.GroupBox_VistaFolders.Controls.Add(Me.Label_VistaFoldersBox)
        Me.GroupBox_VistaFolders.Location = New System.Drawing.Point(6, 52)
        Me.GroupBox_VistaFolders.Name = "GroupBox_VistaFolders"
        Me.GroupBox_VistaFolders.Size = New System.Drawing.Size(351, 338)
        Me.GroupBox_VistaFolders.TabIndex = 19
        Me.GroupBox_VistaFolders.TabStop = False
        Me.GroupBox_VistaFolders.Text = "Apply to Folders Fix"
        '
        'LinkLabel_FoldersVista
        '
        Me.LinkLabel_FoldersVista.AutoSize = True
        Me.LinkLabel_FoldersVista.Location = New System.Drawing.Point(212, 250)
        Me.LinkLabel_FoldersVista.Name = "LinkLabel_FoldersVista"
        Me.LinkLabel_FoldersVista.Size = New System.Drawing.Size(116, 13)
        Me.LinkLabel_FoldersVista.TabIndex = 12
        Me.LinkLabel_FoldersVista.TabStop = True
        Me.LinkLabel_FoldersVista.Text = "More Information Here"
        '
        'Button_VistaFolder_Default
        '
        Me.Button_VistaFolder_Default.Location = New System.Drawing.Point(176, 280)
        Me.Button_VistaFolder_Default.Name = "Button_VistaFolder_Default"
        Me.Button_VistaFolder_Default.Size = New System.Drawing.Size(110, 25)
        Me.Button_VistaFolder_Default.TabIndex = 4
        Me.Button_VistaFolder_Default.Text = "Default Setting"
        '
        'Button_VistaFolder_Fix
        '
        Me.Button_VistaFolder_Fix.Location = New System.Drawing.Point(45, 280)
        Me.Button_VistaFolder_Fix.Name = "Button_VistaFolder_Fix"
        Me.Button_VistaFolder_Fix.Size = New System.Drawing.Size(110, 25)
        Me.Button_VistaFolder_Fix.TabIndex = 5
        Me.Button_VistaFolder_Fix.Text = "Make Views Stick"
        '
        'Label_VistaFoldersBox
        '
        Me.Label_VistaFoldersBox.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_VistaFoldersBox.Location = New System.Drawing.Point(6, 17)
        Me.Label_VistaFoldersBox.Name = "Label_VistaFoldersBox"
        Me.Label_VistaFoldersBox.Size = New System.Drawing.Size(339, 229)
        Me.Label_VistaFoldersBox.TabIndex = 11
        Me.Label_VistaFoldersBox.Text = resources.GetString("Label_VistaFoldersBox.Text")
        '
        'Label_Folders3
        '
        Me.Label_Folders3.AutoSize = True
        Me.Label_Folders3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Folders3.Location = New System.Drawing.Point(75, 17)
        Me.Label_Folders3.Name = "Label_Folders3"
        Me.Label_Folders3.Size = New System.Drawing.Size(217, 32)
        Me.Label_Folders3.TabIndex = 16
        Me.Label_Folders3.Text = "This is for the user account that" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "is logged in right now."
        Me.Label_Folders3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabExtensions
        '
        Me.TabExtensions.Controls.Add(Me.GroupBox_Page_Extensions)
        Me.TabExtensions.Location = New System.Drawing.Point(4, 22)
        Me.TabExtensions.Name = "TabExtensions"
        Me.TabExtensions.Size = New System.Drawing.Size(353, 402)
        Me.TabExtensions.TabIndex = 20
        Me.TabExtensions.Text = "File Extensions"
        Me.TabExtensions.UseVisualStyleBackColor = True
        '
        'GroupBox_Page_Extensions
        '
        Me.GroupBox_Page_Extensions.Controls.Add(Me.Label_Extensions)
        Me.GroupBox_Page_Extensions.Controls.Add(Me.GroupBox_Extensions)
        Me.GroupBox_Page_Extensions.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox_Page_Extensions.Name = "GroupBox_Page_Extensions"
        Me.GroupBox_Page_Extensions.Size = New System.Drawing.Size(363, 396)
        Me.GroupBox_Page_Extensions.TabIndex = 0
        Me.GroupBox_Page_Extensions.TabStop = False
        Me.GroupBox_Page_Extensions.Text = "File Associations"
        '
        'Label_Extensions
        '
        Me.Label_Extensions.AutoSize = True
        Me.Label_Extensions.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Extensions.Location = New System.Drawing.Point(75, 17)
        Me.Label_Extensions.Name = "Label_Extensions"
        Me.Label_Extensions.Size = New System.Drawing.Size(217, 32)
        Me.Label_Extensions.TabIndex = 30
        Me.Label_Extensions.Text = "This is for the user account that" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "is logged in right now."
        Me.Label_Extensions.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox_Extensions
        '
        Me.GroupBox_Extensions.Controls.Add(Me.LinkLabel_Ext_Page)
        Me.GroupBox_Extensions.Controls.Add(Me.Label_Ext_More)
        Me.GroupBox_Extensions.Controls.Add(Me.Label_Ext_Info)
        Me.GroupBox_Extensions.Controls.Add(Me.TextBox_Ext_Status)
        Me.GroupBox_Extensions.Controls.Add(Me.Button_Ext_ReadKeys)
        Me.GroupBox_Extensions.Controls.Add(Me.Button_Ext_RemoveExtension)
        Me.GroupBox_Extensions.Controls.Add(Me.ComboBox_Ext_List)
        Me.GroupBox_Extensions.Location = New System.Drawing.Point(6, 52)
        Me.GroupBox_Extensions.Name = "GroupBox_Extensions"
        Me.GroupBox_Extensions.Size = New System.Drawing.Size(351, 338)
        Me.GroupBox_Extensions.TabIndex = 12
        Me.GroupBox_Extensions.TabStop = False
        Me.GroupBox_Extensions.Text = "Remove Extension"
        '
        'LinkLabel_Ext_Page
        '
        Me.LinkLabel_Ext_Page.AutoSize = True
        Me.LinkLabel_Ext_Page.Location = New System.Drawing.Point(6, 260)
        Me.LinkLabel_Ext_Page.Name = "LinkLabel_Ext_Page"
        Me.LinkLabel_Ext_Page.Size = New System.Drawing.Size(124, 13)
        Me.LinkLabel_Ext_Page.TabIndex = 13
        Me.LinkLabel_Ext_Page.TabStop = True
        Me.LinkLabel_Ext_Page.Text = "Click here for that page."
        '
        'Label_Ext_More
        '
        Me.Label_Ext_More.Location = New System.Drawing.Point(6, 217)
        Me.Label_Ext_More.Name = "Label_Ext_More"
        Me.Label_Ext_More.Size = New System.Drawing.Size(339, 43)
        Me.Label_Ext_More.TabIndex = 12
        Me.Label_Ext_More.Text = "More information along with a stand alone version of tool is available from my we" & _
            "bsite."
        '
        'Label_Ext_Info
        '
        Me.Label_Ext_Info.Location = New System.Drawing.Point(6, 17)
        Me.Label_Ext_Info.Name = "Label_Ext_Info"
        Me.Label_Ext_Info.Size = New System.Drawing.Size(339, 129)
        Me.Label_Ext_Info.TabIndex = 11
        Me.Label_Ext_Info.Text = resources.GetString("Label_Ext_Info.Text")
        '
        'TextBox_Ext_Status
        '
        Me.TextBox_Ext_Status.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox_Ext_Status.Enabled = False
        Me.TextBox_Ext_Status.Location = New System.Drawing.Point(6, 184)
        Me.TextBox_Ext_Status.Name = "TextBox_Ext_Status"
        Me.TextBox_Ext_Status.Size = New System.Drawing.Size(293, 14)
        Me.TextBox_Ext_Status.TabIndex = 10
        Me.TextBox_Ext_Status.TabStop = False
        Me.TextBox_Ext_Status.Text = "Click on Read Extensions to begin!"
        '
        'Button_Ext_ReadKeys
        '
        Me.Button_Ext_ReadKeys.Location = New System.Drawing.Point(6, 148)
        Me.Button_Ext_ReadKeys.Name = "Button_Ext_ReadKeys"
        Me.Button_Ext_ReadKeys.Size = New System.Drawing.Size(110, 30)
        Me.Button_Ext_ReadKeys.TabIndex = 9
        Me.Button_Ext_ReadKeys.Text = "Read Extensions"
        Me.Button_Ext_ReadKeys.UseVisualStyleBackColor = True
        '
        'Button_Ext_RemoveExtension
        '
        Me.Button_Ext_RemoveExtension.Location = New System.Drawing.Point(235, 148)
        Me.Button_Ext_RemoveExtension.Name = "Button_Ext_RemoveExtension"
        Me.Button_Ext_RemoveExtension.Size = New System.Drawing.Size(110, 30)
        Me.Button_Ext_RemoveExtension.TabIndex = 8
        Me.Button_Ext_RemoveExtension.Text = "Remove Extension"
        Me.Button_Ext_RemoveExtension.UseVisualStyleBackColor = True
        '
        'ComboBox_Ext_List
        '
        Me.ComboBox_Ext_List.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Ext_List.FormattingEnabled = True
        Me.ComboBox_Ext_List.IntegralHeight = False
        Me.ComboBox_Ext_List.Location = New System.Drawing.Point(122, 154)
        Me.ComboBox_Ext_List.MaxDropDownItems = 15
        Me.ComboBox_Ext_List.Name = "ComboBox_Ext_List"
        Me.ComboBox_Ext_List.Size = New System.Drawing.Size(107, 21)
        Me.ComboBox_Ext_List.TabIndex = 7
        Me.ComboBox_Ext_List.Visible = False
        '
        'TabSearch
        '
        Me.TabSearch.Controls.Add(Me.GroupBox_Page_Search)
        Me.TabSearch.Location = New System.Drawing.Point(4, 22)
        Me.TabSearch.Name = "TabSearch"
        Me.TabSearch.Size = New System.Drawing.Size(353, 402)
        Me.TabSearch.TabIndex = 17
        Me.TabSearch.Text = "Search"
        Me.TabSearch.UseVisualStyleBackColor = True
        '
        'GroupBox_Page_Search
        '
        Me.GroupBox_Page_Search.Controls.Add(Me.GroupBox_SearchIE)
        Me.GroupBox_Page_Search.Controls.Add(Me.Label_Search_Tab)
        Me.GroupBox_Page_Search.Controls.Add(Me.GroupBox_Search_Explorer)
        Me.GroupBox_Page_Search.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox_Page_Search.Name = "GroupBox_Page_Search"
        Me.GroupBox_Page_Search.Size = New System.Drawing.Size(363, 396)
        Me.GroupBox_Page_Search.TabIndex = 11
        Me.GroupBox_Page_Search.TabStop = False
        Me.GroupBox_Page_Search.Text = "Search"
        Me.GroupBox_Page_Search.Visible = False
        '
        'GroupBox_SearchIE
        '
        Me.GroupBox_SearchIE.Controls.Add(Me.PictureBox_SearchIE)
        Me.GroupBox_SearchIE.Controls.Add(Me.LabelIE_Search)
        Me.GroupBox_SearchIE.Controls.Add(Me.Button_SearchIE_New)
        Me.GroupBox_SearchIE.Controls.Add(Me.Button_SearchIE_Classic)
        Me.GroupBox_SearchIE.Location = New System.Drawing.Point(6, 223)
        Me.GroupBox_SearchIE.Name = "GroupBox_SearchIE"
        Me.GroupBox_SearchIE.Size = New System.Drawing.Size(351, 167)
        Me.GroupBox_SearchIE.TabIndex = 28
        Me.GroupBox_SearchIE.TabStop = False
        Me.GroupBox_SearchIE.Text = "Internet Explorer 6"
        '
        'PictureBox_SearchIE
        '
        Me.PictureBox_SearchIE.Image = CType(resources.GetObject("PictureBox_SearchIE.Image"), System.Drawing.Image)
        Me.PictureBox_SearchIE.Location = New System.Drawing.Point(227, 105)
        Me.PictureBox_SearchIE.Name = "PictureBox_SearchIE"
        Me.PictureBox_SearchIE.Size = New System.Drawing.Size(45, 47)
        Me.PictureBox_SearchIE.TabIndex = 8
        Me.PictureBox_SearchIE.TabStop = False
        '
        'LabelIE_Search
        '
        Me.LabelIE_Search.Location = New System.Drawing.Point(6, 17)
        Me.LabelIE_Search.Name = "LabelIE_Search"
        Me.LabelIE_Search.Size = New System.Drawing.Size(339, 71)
        Me.LabelIE_Search.TabIndex = 7
        Me.LabelIE_Search.Text = resources.GetString("LabelIE_Search.Text")
        '
        'Button_SearchIE_New
        '
        Me.Button_SearchIE_New.Location = New System.Drawing.Point(67, 136)
        Me.Button_SearchIE_New.Name = "Button_SearchIE_New"
        Me.Button_SearchIE_New.Size = New System.Drawing.Size(100, 25)
        Me.Button_SearchIE_New.TabIndex = 6
        Me.Button_SearchIE_New.Text = "Default Search"
        Me.Button_SearchIE_New.UseVisualStyleBackColor = True
        '
        'Button_SearchIE_Classic
        '
        Me.Button_SearchIE_Classic.Location = New System.Drawing.Point(67, 105)
        Me.Button_SearchIE_Classic.Name = "Button_SearchIE_Classic"
        Me.Button_SearchIE_Classic.Size = New System.Drawing.Size(100, 25)
        Me.Button_SearchIE_Classic.TabIndex = 6
        Me.Button_SearchIE_Classic.Text = "Classic Search"
        Me.Button_SearchIE_Classic.UseVisualStyleBackColor = True
        '
        'Label_Search_Tab
        '
        Me.Label_Search_Tab.AutoSize = True
        Me.Label_Search_Tab.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Search_Tab.Location = New System.Drawing.Point(75, 17)
        Me.Label_Search_Tab.Name = "Label_Search_Tab"
        Me.Label_Search_Tab.Size = New System.Drawing.Size(217, 32)
        Me.Label_Search_Tab.TabIndex = 29
        Me.Label_Search_Tab.Text = "This is for the user account that" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "is logged in right now."
        Me.Label_Search_Tab.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox_Search_Explorer
        '
        Me.GroupBox_Search_Explorer.Controls.Add(Me.PictureBox_Search)
        Me.GroupBox_Search_Explorer.Controls.Add(Me.Label_Search)
        Me.GroupBox_Search_Explorer.Controls.Add(Me.Button_Search_New)
        Me.GroupBox_Search_Explorer.Controls.Add(Me.Button_Search_Classic)
        Me.GroupBox_Search_Explorer.Location = New System.Drawing.Point(6, 52)
        Me.GroupBox_Search_Explorer.Name = "GroupBox_Search_Explorer"
        Me.GroupBox_Search_Explorer.Size = New System.Drawing.Size(351, 165)
        Me.GroupBox_Search_Explorer.TabIndex = 27
        Me.GroupBox_Search_Explorer.TabStop = False
        Me.GroupBox_Search_Explorer.Text = "Explorer"
        '
        'PictureBox_Search
        '
        Me.PictureBox_Search.Image = CType(resources.GetObject("PictureBox_Search.Image"), System.Drawing.Image)
        Me.PictureBox_Search.Location = New System.Drawing.Point(227, 91)
        Me.PictureBox_Search.Name = "PictureBox_Search"
        Me.PictureBox_Search.Size = New System.Drawing.Size(58, 68)
        Me.PictureBox_Search.TabIndex = 8
        Me.PictureBox_Search.TabStop = False
        '
        'Label_Search
        '
        Me.Label_Search.Location = New System.Drawing.Point(6, 17)
        Me.Label_Search.Name = "Label_Search"
        Me.Label_Search.Size = New System.Drawing.Size(339, 60)
        Me.Label_Search.TabIndex = 7
        Me.Label_Search.Text = "This will disable the Search Assistant and enable the classic Windows 2000-style " & _
            "Search in Explorer under Windows XP and Windows 2003. This will not work in Wind" & _
            "ows Vista."
        '
        'Button_Search_New
        '
        Me.Button_Search_New.Location = New System.Drawing.Point(67, 134)
        Me.Button_Search_New.Name = "Button_Search_New"
        Me.Button_Search_New.Size = New System.Drawing.Size(100, 25)
        Me.Button_Search_New.TabIndex = 6
        Me.Button_Search_New.Text = "Default Search"
        Me.Button_Search_New.UseVisualStyleBackColor = True
        '
        'Button_Search_Classic
        '
        Me.Button_Search_Classic.Location = New System.Drawing.Point(67, 103)
        Me.Button_Search_Classic.Name = "Button_Search_Classic"
        Me.Button_Search_Classic.Size = New System.Drawing.Size(100, 25)
        Me.Button_Search_Classic.TabIndex = 6
        Me.Button_Search_Classic.Text = "Classic Search"
        Me.Button_Search_Classic.UseVisualStyleBackColor = True
        '
        'TabStartMenu
        '
        Me.TabStartMenu.Controls.Add(Me.GroupBox_Page_StartMenu)
        Me.TabStartMenu.Location = New System.Drawing.Point(4, 22)
        Me.TabStartMenu.Name = "TabStartMenu"
        Me.TabStartMenu.Size = New System.Drawing.Size(353, 402)
        Me.TabStartMenu.TabIndex = 15
        Me.TabStartMenu.Text = "StartMenu"
        Me.TabStartMenu.UseVisualStyleBackColor = True
        '
        'GroupBox_Page_StartMenu
        '
        Me.GroupBox_Page_StartMenu.Controls.Add(Me.GroupBox_MenuDelay)
        Me.GroupBox_Page_StartMenu.Controls.Add(Me.GroupBox_Documents)
        Me.GroupBox_Page_StartMenu.Controls.Add(Me.Label_StartMenu)
        Me.GroupBox_Page_StartMenu.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox_Page_StartMenu.Name = "GroupBox_Page_StartMenu"
        Me.GroupBox_Page_StartMenu.Size = New System.Drawing.Size(363, 396)
        Me.GroupBox_Page_StartMenu.TabIndex = 0
        Me.GroupBox_Page_StartMenu.TabStop = False
        Me.GroupBox_Page_StartMenu.Text = "Start Menu"
        '
        'GroupBox_MenuDelay
        '
        Me.GroupBox_MenuDelay.Controls.Add(Me.Label_Delay)
        Me.GroupBox_MenuDelay.Controls.Add(Me.Button_DelayApply)
        Me.GroupBox_MenuDelay.Controls.Add(Me.ComboBox_Delay)
    End Sub

#End Region

End Class
