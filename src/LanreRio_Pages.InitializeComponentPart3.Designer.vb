Partial Class LanreRio_Pages
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(LanreRio_Pages))
        Me.Button_ClearType_Enable.UseVisualStyleBackColor = True
        Me.Label_ClearType_Login.Location = New System.Drawing.Point(9, 21)
        Me.Label_ClearType_Login.Name = "Label_ClearType_Login"
        Me.Label_ClearType_Login.Size = New System.Drawing.Size(370, 36)
        Me.Label_ClearType_Login.TabIndex = 0
        Me.Label_ClearType_Login.Text = "By default, Windows XP and Server 2003 / 2003 R2 leave ClearType disabled on the" & _
            " Login screen."
        Me.GroupBox_SystemHibernation.Controls.Add(Me.PictureBox_Power)
        Me.GroupBox_SystemHibernation.Controls.Add(Me.Button_HibernationDisable)
        Me.GroupBox_SystemHibernation.Controls.Add(Me.Button_HibernationEnable)
        Me.GroupBox_SystemHibernation.Controls.Add(Me.Label_HibernationInfo)
        Me.GroupBox_SystemHibernation.Location = New System.Drawing.Point(6, 52)
        Me.GroupBox_SystemHibernation.Name = "GroupBox_SystemHibernation"
        Me.GroupBox_SystemHibernation.Size = New System.Drawing.Size(385, 105)
        Me.GroupBox_SystemHibernation.TabIndex = 60
        Me.GroupBox_SystemHibernation.TabStop = False
        Me.GroupBox_SystemHibernation.Text = "Hibernation"
        Me.PictureBox_Power.Image = CType(resources.GetObject("PictureBox_Power.Image"), System.Drawing.Image)
        Me.PictureBox_Power.Location = New System.Drawing.Point(331, 17)
        Me.PictureBox_Power.Name = "PictureBox_Power"
        Me.PictureBox_Power.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox_Power.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox_Power.TabIndex = 3
        Me.PictureBox_Power.TabStop = False
        Me.Button_HibernationDisable.Location = New System.Drawing.Point(115, 74)
        Me.Button_HibernationDisable.Name = "Button_HibernationDisable"
        Me.Button_HibernationDisable.Size = New System.Drawing.Size(100, 25)
        Me.Button_HibernationDisable.TabIndex = 2
        Me.Button_HibernationDisable.Text = "Disable"
        Me.Button_HibernationDisable.UseVisualStyleBackColor = True
        Me.Button_HibernationEnable.Location = New System.Drawing.Point(9, 74)
        Me.Button_HibernationEnable.Name = "Button_HibernationEnable"
        Me.Button_HibernationEnable.Size = New System.Drawing.Size(100, 25)
        Me.Button_HibernationEnable.TabIndex = 1
        Me.Button_HibernationEnable.Text = "Enable"
        Me.Button_HibernationEnable.UseVisualStyleBackColor = True
        Me.Label_HibernationInfo.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_HibernationInfo.Location = New System.Drawing.Point(6, 17)
        Me.Label_HibernationInfo.Name = "Label_HibernationInfo"
        Me.Label_HibernationInfo.Size = New System.Drawing.Size(319, 43)
        Me.Label_HibernationInfo.TabIndex = 0
        Me.Label_HibernationInfo.Text = "Windows may not have an easily apparent way of disabling or enabling hibernation" & _
            ". This can be used to quickly enable or disable hibernation."
        Me.GroupBox_UAC_Shares.Controls.Add(Me.Label_Info_Admin_Share)
        Me.GroupBox_UAC_Shares.Controls.Add(Me.Button_Share_Disable)
        Me.GroupBox_UAC_Shares.Controls.Add(Me.GroupBox_AutoLogin)
        Me.GroupBox_UAC_Shares.Controls.Add(Me.Button_UAC_Share_Enable)
        Me.GroupBox_UAC_Shares.Location = New System.Drawing.Point(6, 163)
        Me.GroupBox_UAC_Shares.Name = "GroupBox_UAC_Shares"
        Me.GroupBox_UAC_Shares.Size = New System.Drawing.Size(385, 82)
        Me.GroupBox_UAC_Shares.TabIndex = 59
        Me.GroupBox_UAC_Shares.TabStop = False
        Me.GroupBox_UAC_Shares.Text = "Admin Shares and UAC"
        Me.Label_Info_Admin_Share.Location = New System.Drawing.Point(6, 17)
        Me.Label_Info_Admin_Share.Name = "Label_Info_Admin_Share"
        Me.Label_Info_Admin_Share.Size = New System.Drawing.Size(370, 31)
        Me.Label_Info_Admin_Share.TabIndex = 2
        Me.Label_Info_Admin_Share.Text = "By default, Vista and Windows 7 keep admin shares (such as C$) disabled when UAC " & _
            "is enabled. This can enable those shares."
        Me.Button_Share_Disable.Location = New System.Drawing.Point(112, 51)
        Me.Button_Share_Disable.Name = "Button_Share_Disable"
        Me.Button_Share_Disable.Size = New System.Drawing.Size(100, 25)
        Me.Button_Share_Disable.TabIndex = 1
        Me.Button_Share_Disable.Text = "Default / Disable"
        Me.Button_Share_Disable.UseVisualStyleBackColor = True
        Me.GroupBox_AutoLogin.Controls.Add(Me.TextBox_Auto_User)
        Me.GroupBox_AutoLogin.Controls.Add(Me.Label_Auto_TextName)
        Me.GroupBox_AutoLogin.Controls.Add(Me.Label_WarnAutoLogin)
        Me.GroupBox_AutoLogin.Controls.Add(Me.Label_Auto_TextPass)
        Me.GroupBox_AutoLogin.Controls.Add(Me.Button_Auto_Save)
        Me.GroupBox_AutoLogin.Controls.Add(Me.CheckBox_Auto_Boxes)
        Me.GroupBox_AutoLogin.Controls.Add(Me.Label_AutoLoginInfo)
        Me.GroupBox_AutoLogin.Controls.Add(Me.Button_Auto_Clear)
        Me.GroupBox_AutoLogin.Controls.Add(Me.TextBox_Auto_Password)
        Me.GroupBox_AutoLogin.Location = New System.Drawing.Point(218, 51)
        Me.GroupBox_AutoLogin.Name = "GroupBox_AutoLogin"
        Me.GroupBox_AutoLogin.Size = New System.Drawing.Size(385, 139)
        Me.GroupBox_AutoLogin.TabIndex = 58
        Me.GroupBox_AutoLogin.TabStop = False
        Me.GroupBox_AutoLogin.Text = "Auto Logon"
        Me.TextBox_Auto_User.Location = New System.Drawing.Point(173, 84)
        Me.TextBox_Auto_User.Name = "TextBox_Auto_User"
        Me.TextBox_Auto_User.Size = New System.Drawing.Size(100, 21)
        Me.TextBox_Auto_User.TabIndex = 0
        Me.Label_Auto_TextName.AutoSize = True
        Me.Label_Auto_TextName.Location = New System.Drawing.Point(103, 87)
        Me.Label_Auto_TextName.Name = "Label_Auto_TextName"
        Me.Label_Auto_TextName.Size = New System.Drawing.Size(66, 13)
        Me.Label_Auto_TextName.TabIndex = 7
        Me.Label_Auto_TextName.Text = "Login Name:"
        Me.Label_WarnAutoLogin.AutoSize = True
        Me.Label_WarnAutoLogin.Font = New System.Drawing.Font("Tahoma", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_WarnAutoLogin.ForeColor = System.Drawing.Color.Red
        Me.Label_WarnAutoLogin.Location = New System.Drawing.Point(6, 71)
        Me.Label_WarnAutoLogin.Name = "Label_WarnAutoLogin"
        Me.Label_WarnAutoLogin.Size = New System.Drawing.Size(14, 19)
        Me.Label_WarnAutoLogin.TabIndex = 2
        Me.Label_WarnAutoLogin.Text = "!"
        Me.Label_Auto_TextPass.AutoSize = True
        Me.Label_Auto_TextPass.Location = New System.Drawing.Point(112, 114)
        Me.Label_Auto_TextPass.Name = "Label_Auto_TextPass"
        Me.Label_Auto_TextPass.Size = New System.Drawing.Size(57, 13)
        Me.Label_Auto_TextPass.TabIndex = 8
        Me.Label_Auto_TextPass.Text = "Password:"
        Me.Button_Auto_Save.Location = New System.Drawing.Point(6, 108)
        Me.Button_Auto_Save.Name = "Button_Auto_Save"
        Me.Button_Auto_Save.Size = New System.Drawing.Size(100, 25)
        Me.Button_Auto_Save.TabIndex = 3
        Me.Button_Auto_Save.Text = "Save User"
        Me.Button_Auto_Save.UseVisualStyleBackColor = True
        Me.CheckBox_Auto_Boxes.AutoSize = True
        Me.CheckBox_Auto_Boxes.Location = New System.Drawing.Point(26, 73)
        Me.CheckBox_Auto_Boxes.Name = "CheckBox_Auto_Boxes"
        Me.CheckBox_Auto_Boxes.Size = New System.Drawing.Size(260, 17)
        Me.CheckBox_Auto_Boxes.TabIndex = 6
        Me.CheckBox_Auto_Boxes.Text = "Click here if you wish to type in user information."
        Me.CheckBox_Auto_Boxes.UseVisualStyleBackColor = True
        Me.Label_AutoLoginInfo.Location = New System.Drawing.Point(6, 17)
        Me.Label_AutoLoginInfo.Name = "Label_AutoLoginInfo"
        Me.Label_AutoLoginInfo.Size = New System.Drawing.Size(373, 47)
        Me.Label_AutoLoginInfo.TabIndex = 5
        Me.Label_AutoLoginInfo.Text = resources.GetString("Label_AutoLoginInfo.Text")
        Me.Button_Auto_Clear.Location = New System.Drawing.Point(279, 108)
        Me.Button_Auto_Clear.Name = "Button_Auto_Clear"
        Me.Button_Auto_Clear.Size = New System.Drawing.Size(100, 25)
        Me.Button_Auto_Clear.TabIndex = 4
        Me.Button_Auto_Clear.Text = "Clear User"
        Me.Button_Auto_Clear.UseVisualStyleBackColor = True
        Me.TextBox_Auto_Password.Location = New System.Drawing.Point(173, 111)
        Me.TextBox_Auto_Password.Name = "TextBox_Auto_Password"
        Me.TextBox_Auto_Password.Size = New System.Drawing.Size(100, 21)
        Me.TextBox_Auto_Password.TabIndex = 1
        Me.Button_UAC_Share_Enable.Location = New System.Drawing.Point(6, 51)
        Me.Button_UAC_Share_Enable.Name = "Button_UAC_Share_Enable"
        Me.Button_UAC_Share_Enable.Size = New System.Drawing.Size(100, 25)
        Me.Button_UAC_Share_Enable.TabIndex = 0
        Me.Button_UAC_Share_Enable.Text = "Enable"
        Me.Button_UAC_Share_Enable.UseVisualStyleBackColor = True
        Me.Label_AdminMisc2.AutoSize = True
        Me.Label_AdminMisc2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_AdminMisc2.Location = New System.Drawing.Point(77, 17)
        Me.Label_AdminMisc2.Name = "Label_AdminMisc2"
        Me.Label_AdminMisc2.Size = New System.Drawing.Size(241, 32)
        Me.Label_AdminMisc2.TabIndex = 53
        Me.Label_AdminMisc2.Text = "You must have Administrator rights" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "in order f" & _
            "or these to work!"
        Me.Label_AdminMisc2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TabXPRDP.Controls.Add(Me.GroupBox_Page_XPRDP)
        Me.TabXPRDP.Location = New System.Drawing.Point(4, 22)
        Me.TabXPRDP.Name = "TabXPRDP"
        Me.TabXPRDP.Size = New System.Drawing.Size(406, 402)
        Me.TabXPRDP.TabIndex = 30
        Me.TabXPRDP.Text = "XP RDP"
        Me.TabXPRDP.UseVisualStyleBackColor = True
        Me.GroupBox_Page_XPRDP.Controls.Add(Me.GroupBox_XP_ColorDepth)
        Me.GroupBox_Page_XPRDP.Controls.Add(Me.GroupBox_XPRDP_ClearType)
        Me.GroupBox_Page_XPRDP.Controls.Add(Me.Label_XPRDP_Admin)
        Me.GroupBox_Page_XPRDP.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox_Page_XPRDP.Name = "GroupBox_Page_XPRDP"
        Me.GroupBox_Page_XPRDP.Size = New System.Drawing.Size(397, 396)
        Me.GroupBox_Page_XPRDP.TabIndex = 3
        Me.GroupBox_Page_XPRDP.TabStop = False
        Me.GroupBox_Page_XPRDP.Text = "Remote Desktop"
        Me.GroupBox_Page_XPRDP.Visible = False
        Me.GroupBox_XP_ColorDepth.Controls.Add(Me.Button_XPRDPColor_24)
        Me.GroupBox_XP_ColorDepth.Controls.Add(Me.Button_XPRDPColor_16)
        Me.GroupBox_XP_ColorDepth.Controls.Add(Me.Label_XP_ColorDepthInfo)
        Me.GroupBox_XP_ColorDepth.Location = New System.Drawing.Point(6, 52)
        Me.GroupBox_XP_ColorDepth.Name = "GroupBox_XP_ColorDepth"
        Me.GroupBox_XP_ColorDepth.Size = New System.Drawing.Size(385, 168)
        Me.GroupBox_XP_ColorDepth.TabIndex = 59
        Me.GroupBox_XP_ColorDepth.TabStop = False
        Me.GroupBox_XP_ColorDepth.Text = "Maximum Color Depth"
        Me.Button_XPRDPColor_24.Location = New System.Drawing.Point(6, 137)
        Me.Button_XPRDPColor_24.Name = "Button_XPRDPColor_24"
        Me.Button_XPRDPColor_24.Size = New System.Drawing.Size(100, 25)
        Me.Button_XPRDPColor_24.TabIndex = 2
        Me.Button_XPRDPColor_24.Text = "24-bit Color"
        Me.Button_XPRDPColor_24.UseVisualStyleBackColor = True
        Me.Button_XPRDPColor_16.Location = New System.Drawing.Point(112, 137)
        Me.Button_XPRDPColor_16.Name = "Button_XPRDPColor_16"
        Me.Button_XPRDPColor_16.Size = New System.Drawing.Size(100, 25)
        Me.Button_XPRDPColor_16.TabIndex = 1
        Me.Button_XPRDPColor_16.Text = "16-bit / Default"
        Me.Button_XPRDPColor_16.UseVisualStyleBackColor = True
        Me.Label_XP_ColorDepthInfo.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_XP_ColorDepthInfo.Location = New System.Drawing.Point(6, 17)
        Me.Label_XP_ColorDepthInfo.Name = "Label_XP_ColorDepthInfo"
        Me.Label_XP_ColorDepthInfo.Size = New System.Drawing.Size(373, 117)
        Me.Label_XP_ColorDepthInfo.TabIndex = 0
        Me.Label_XP_ColorDepthInfo.Text = resources.GetString("Label_XP_ColorDepthInfo.Text")
        Me.GroupBox_XPRDP_ClearType.Controls.Add(Me.Button_XPRDP_CToff)
        Me.GroupBox_XPRDP_ClearType.Controls.Add(Me.Button_XPRDP_CTon)
        Me.GroupBox_XPRDP_ClearType.Controls.Add(Me.Label_XP_ClearInfo)
        Me.GroupBox_XPRDP_ClearType.Location = New System.Drawing.Point(6, 226)
        Me.GroupBox_XPRDP_ClearType.Name = "GroupBox_XPRDP_ClearType"
        Me.GroupBox_XPRDP_ClearType.Size = New System.Drawing.Size(385, 164)
        Me.GroupBox_XPRDP_ClearType.TabIndex = 58
        Me.GroupBox_XPRDP_ClearType.TabStop = False
        Me.GroupBox_XPRDP_ClearType.Text = "ClearType / Font Smoothing"
        Me.Button_XPRDP_CToff.Location = New System.Drawing.Point(112, 133)
        Me.Button_XPRDP_CToff.Name = "Button_XPRDP_CToff"
        Me.Button_XPRDP_CToff.Size = New System.Drawing.Size(100, 25)
        Me.Button_XPRDP_CToff.TabIndex = 2
        Me.Button_XPRDP_CToff.Text = "Disable / Default"
        Me.Button_XPRDP_CToff.UseVisualStyleBackColor = True
        Me.Button_XPRDP_CTon.Location = New System.Drawing.Point(6, 133)
        Me.Button_XPRDP_CTon.Name = "Button_XPRDP_CTon"
        Me.Button_XPRDP_CTon.Size = New System.Drawing.Size(100, 25)
        Me.Button_XPRDP_CTon.TabIndex = 1
        Me.Button_XPRDP_CTon.Text = "Enable ClearType"
        Me.Button_XPRDP_CTon.UseVisualStyleBackColor = True
        Me.Label_XP_ClearInfo.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_XP_ClearInfo.Location = New System.Drawing.Point(6, 17)
        Me.Label_XP_ClearInfo.Name = "Label_XP_ClearInfo"
        Me.Label_XP_ClearInfo.Size = New System.Drawing.Size(373, 113)
        Me.Label_XP_ClearInfo.TabIndex = 0
        Me.Label_XP_ClearInfo.Text = resources.GetString("Label_XP_ClearInfo.Text")
        Me.Label_XPRDP_Admin.AutoSize = True
        Me.Label_XPRDP_Admin.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_XPRDP_Admin.Location = New System.Drawing.Point(77, 17)
        Me.Label_XPRDP_Admin.Name = "Label_XPRDP_Admin"
        Me.Label_XPRDP_Admin.Size = New System.Drawing.Size(241, 32)
        Me.Label_XPRDP_Admin.TabIndex = 53
        Me.Label_XPRDP_Admin.Text = "You must have Administrator rights" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "in order f" & _
            "or these to work!"
        Me.Label_XPRDP_Admin.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TabVista64.Controls.Add(Me.GroupBox_Page_Vista64_PreSP1)
        Me.TabVista64.Location = New System.Drawing.Point(4, 22)
        Me.TabVista64.Name = "TabVista64"
        Me.TabVista64.Size = New System.Drawing.Size(406, 402)
        Me.TabVista64.TabIndex = 24
        Me.TabVista64.Text = "Vista x64"
        Me.TabVista64.UseVisualStyleBackColor = True
        Me.GroupBox_Page_Vista64_PreSP1.Controls.Add(Me.GroupBox_x64_Drivers)
        Me.GroupBox_Page_Vista64_PreSP1.Controls.Add(Me.Label_Vista64_PreSP1)
        Me.GroupBox_Page_Vista64_PreSP1.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox_Page_Vista64_PreSP1.Name = "GroupBox_Page_Vista64_PreSP1"
        Me.GroupBox_Page_Vista64_PreSP1.Size = New System.Drawing.Size(397, 396)
        Me.GroupBox_Page_Vista64_PreSP1.TabIndex = 3
        Me.GroupBox_Page_Vista64_PreSP1.TabStop = False
        Me.GroupBox_Page_Vista64_PreSP1.Text = "Vista 64"
        Me.GroupBox_Page_Vista64_PreSP1.Visible = False
        Me.GroupBox_x64_Drivers.Controls.Add(Me.Button_UnsignedDeny)
        Me.GroupBox_x64_Drivers.Controls.Add(Me.Button_UnsignedAllow)
        Me.GroupBox_x64_Drivers.Controls.Add(Me.LinkLabel_VistaX64)
        Me.GroupBox_x64_Drivers.Controls.Add(Me.Label_VistaX64_Info)
        Me.GroupBox_x64_Drivers.Controls.Add(Me.Label_VistaX64_Note)
        Me.GroupBox_x64_Drivers.Controls.Add(Me.Label_VistaUnsigned)
        Me.GroupBox_x64_Drivers.Location = New System.Drawing.Point(6, 52)
        Me.GroupBox_x64_Drivers.Name = "GroupBox_x64_Drivers"
        Me.GroupBox_x64_Drivers.Size = New System.Drawing.Size(385, 232)
        Me.GroupBox_x64_Drivers.TabIndex = 56
        Me.GroupBox_x64_Drivers.TabStop = False
        Me.GroupBox_x64_Drivers.Text = "Unsigned Drivers"
        Me.Button_UnsignedDeny.Location = New System.Drawing.Point(188, 55)
        Me.Button_UnsignedDeny.Name = "Button_UnsignedDeny"
        Me.Button_UnsignedDeny.Size = New System.Drawing.Size(100, 25)
        Me.Button_UnsignedDeny.TabIndex = 1
        Me.Button_UnsignedDeny.Text = "Default / Deny"
        Me.Button_UnsignedDeny.UseVisualStyleBackColor = True
        Me.Button_UnsignedAllow.Location = New System.Drawing.Point(82, 55)
        Me.Button_UnsignedAllow.Name = "Button_UnsignedAllow"
        Me.Button_UnsignedAllow.Size = New System.Drawing.Size(100, 25)
        Me.Button_UnsignedAllow.TabIndex = 0
        Me.Button_UnsignedAllow.Text = "Allow"
        Me.Button_UnsignedAllow.UseVisualStyleBackColor = True
        Me.LinkLabel_VistaX64.AutoSize = True
        Me.LinkLabel_VistaX64.Location = New System.Drawing.Point(96, 198)
        Me.LinkLabel_VistaX64.Name = "LinkLabel_VistaX64"
        Me.LinkLabel_VistaX64.Size = New System.Drawing.Size(183, 13)
        Me.LinkLabel_VistaX64.TabIndex = 5
        Me.LinkLabel_VistaX64.TabStop = True
        Me.LinkLabel_VistaX64.Text = "August 2007 Windows Vista Updates"
        Me.Label_VistaX64_Info.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_VistaX64_Info.Location = New System.Drawing.Point(6, 93)
        Me.Label_VistaX64_Info.Name = "Label_VistaX64_Info"
        Me.Label_VistaX64_Info.Size = New System.Drawing.Size(373, 105)
        Me.Label_VistaX64_Info.TabIndex = 4
        Me.Label_VistaX64_Info.Text = resources.GetString("Label_VistaX64_Info.Text")
        Me.Label_VistaX64_Note.AutoSize = True
        Me.Label_VistaX64_Note.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_VistaX64_Note.Location = New System.Drawing.Point(6, 80)
        Me.Label_VistaX64_Note.Name = "Label_VistaX64_Note"
        Me.Label_VistaX64_Note.Size = New System.Drawing.Size(57, 13)
        Me.Label_VistaX64_Note.TabIndex = 3
        Me.Label_VistaX64_Note.Text = "NOTICE:"
        Me.Label_VistaUnsigned.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_VistaUnsigned.Location = New System.Drawing.Point(6, 17)
        Me.Label_VistaUnsigned.Name = "Label_VistaUnsigned"
        Me.Label_VistaUnsigned.Size = New System.Drawing.Size(373, 93)
        Me.Label_VistaUnsigned.TabIndex = 2
        Me.Label_VistaUnsigned.Text = "By default, 64-bit Vista blocks unsigned drivers. This will turn that off, allowi" & _
            "ng you to instal unsigned / custom drivers."
        Me.Label_Vista64_PreSP1.AutoSize = True
        Me.Label_Vista64_PreSP1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Vista64_PreSP1.Location = New System.Drawing.Point(77, 17)
        Me.Label_Vista64_PreSP1.Name = "Label_Vista64_PreSP1"
        Me.Label_Vista64_PreSP1.Size = New System.Drawing.Size(241, 32)
        Me.Label_Vista64_PreSP1.TabIndex = 53
        Me.Label_Vista64_PreSP1.Text = "You must have Administrator rights" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "in order f" & _
            "or these to work!"
        Me.Label_Vista64_PreSP1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TabIcons.Controls.Add(Me.GroupBox_Page_Icons)
        Me.TabIcons.Location = New System.Drawing.Point(4, 22)
        Me.TabIcons.Name = "TabIcons"
        Me.TabIcons.Size = New System.Drawing.Size(406, 402)
        Me.TabIcons.TabIndex = 29
        Me.TabIcons.Text = "Icons"
        Me.TabIcons.UseVisualStyleBackColor = True
        Me.GroupBox_Page_Icons.Controls.Add(Me.GroupBox_IconOverlay)
        Me.GroupBox_Page_Icons.Controls.Add(Me.Label_Icons_Page)
        Me.GroupBox_Page_Icons.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox_Page_Icons.Name = "GroupBox_Page_Icons"
        Me.GroupBox_Page_Icons.Size = New System.Drawing.Size(397, 396)
        Me.GroupBox_Page_Icons.TabIndex = 11
        Me.GroupBox_Page_Icons.TabStop = False
        Me.GroupBox_Page_Icons.Text = "Icon Appearance"
        Me.GroupBox_Page_Icons.Visible = False
        Me.GroupBox_IconOverlay.Controls.Add(Me.PictureBox_IconVista)
        Me.GroupBox_IconOverlay.Controls.Add(Me.PictureBox_IconXP)
        Me.GroupBox_IconOverlay.Controls.Add(Me.Button_Icon_XP)
        Me.GroupBox_IconOverlay.Controls.Add(Me.Button_Icon_Blank)
        Me.GroupBox_IconOverlay.Controls.Add(Me.Button_Icon_Default)
        Me.GroupBox_IconOverlay.Controls.Add(Me.Label_IconOverlay)
        Me.GroupBox_IconOverlay.Location = New System.Drawing.Point(6, 52)
        Me.GroupBox_IconOverlay.Name = "GroupBox_IconOverlay"
        Me.GroupBox_IconOverlay.Size = New System.Drawing.Size(385, 171)
        Me.GroupBox_IconOverlay.TabIndex = 12
        Me.GroupBox_IconOverlay.TabStop = False
        Me.GroupBox_IconOverlay.Text = "Shortcut Overlay"
        Me.PictureBox_IconVista.Image = CType(resources.GetObject("PictureBox_IconVista.Image"), System.Drawing.Image)
        Me.PictureBox_IconVista.Location = New System.Drawing.Point(236, 58)
        Me.PictureBox_IconVista.Name = "PictureBox_IconVista"
        Me.PictureBox_IconVista.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox_IconVista.TabIndex = 11
        Me.PictureBox_IconVista.TabStop = False
        Me.PictureBox_IconXP.Image = CType(resources.GetObject("PictureBox_IconXP.Image"), System.Drawing.Image)
        Me.PictureBox_IconXP.Location = New System.Drawing.Point(236, 120)
        Me.PictureBox_IconXP.Name = "PictureBox_IconXP"
        Me.PictureBox_IconXP.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox_IconXP.TabIndex = 12
        Me.PictureBox_IconXP.TabStop = False
        Me.Button_Icon_XP.Location = New System.Drawing.Point(74, 132)
        Me.Button_Icon_XP.Name = "Button_Icon_XP"
        Me.Button_Icon_XP.Size = New System.Drawing.Size(110, 25)
        Me.Button_Icon_XP.TabIndex = 10
        Me.Button_Icon_XP.Text = "XP Style Overlay"
        Me.Button_Icon_XP.UseVisualStyleBackColor = True
        Me.Button_Icon_Blank.Location = New System.Drawing.Point(74, 101)
        Me.Button_Icon_Blank.Name = "Button_Icon_Blank"
        Me.Button_Icon_Blank.Size = New System.Drawing.Size(110, 25)
        Me.Button_Icon_Blank.TabIndex = 9
        Me.Button_Icon_Blank.Text = "Blank Overlay"
        Me.Button_Icon_Blank.UseVisualStyleBackColor = True
        Me.Button_Icon_Default.Location = New System.Drawing.Point(74, 70)
        Me.Button_Icon_Default.Name = "Button_Icon_Default"
        Me.Button_Icon_Default.Size = New System.Drawing.Size(110, 25)
        Me.Button_Icon_Default.TabIndex = 1
        Me.Button_Icon_Default.Text = "Default Overlay"
        Me.Button_Icon_Default.UseVisualStyleBackColor = True
        Me.Label_IconOverlay.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_IconOverlay.Location = New System.Drawing.Point(6, 17)
        Me.Label_IconOverlay.Name = "Label_IconOverlay"
        Me.Label_IconOverlay.Size = New System.Drawing.Size(373, 73)
        Me.Label_IconOverlay.TabIndex = 8
        Me.Label_IconOverlay.Text = "This will let you toggle the arrow overlay on shortcut icons. Due to how Windows " & _
            "handles icons, you may need to restart your computer for this change to take eff" & _
            "ect."
        Me.Label_Icons_Page.AutoSize = True
        Me.Label_Icons_Page.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Icons_Page.Location = New System.Drawing.Point(77, 17)
        Me.Label_Icons_Page.Name = "Label_Icons_Page"
        Me.Label_Icons_Page.Size = New System.Drawing.Size(241, 32)
        Me.Label_Icons_Page.TabIndex = 11
        Me.Label_Icons_Page.Text = "You must have Administrator rights" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "in order f" & _
            "or these to work!"
        Me.Label_Icons_Page.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TabControlPanel1.Controls.Add(Me.GroupBox_Page_ControlP)
        Me.TabControlPanel1.Location = New System.Drawing.Point(4, 22)
        Me.TabControlPanel1.Name = "TabControlPanel1"
        Me.TabControlPanel1.Size = New System.Drawing.Size(406, 402)
        Me.TabControlPanel1.TabIndex = 8
        Me.TabControlPanel1.Text = "Control Panel"
        Me.TabControlPanel1.UseVisualStyleBackColor = True
        Me.GroupBox_Page_ControlP.Controls.Add(Me.LinkLabel_ControlPanel)
        Me.GroupBox_Page_ControlP.Controls.Add(Me.GroupBox_NetworkConnections)
        Me.GroupBox_Page_ControlP.Controls.Add(Me.Label_CPanel)
        Me.GroupBox_Page_ControlP.Controls.Add(Me.GroupBoxCP)
        Me.GroupBox_Page_ControlP.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox_Page_ControlP.Name = "GroupBox_Page_ControlP"
        Me.GroupBox_Page_ControlP.Size = New System.Drawing.Size(397, 396)
        Me.GroupBox_Page_ControlP.TabIndex = 8
        Me.GroupBox_Page_ControlP.TabStop = False
        Me.GroupBox_Page_ControlP.Text = "Control Panel"
        Me.GroupBox_Page_ControlP.Visible = False
        Me.LinkLabel_ControlPanel.AutoSize = True
        Me.LinkLabel_ControlPanel.Location = New System.Drawing.Point(6, 377)
        Me.LinkLabel_ControlPanel.Name = "LinkLabel_ControlPanel"
        Me.LinkLabel_ControlPanel.Size = New System.Drawing.Size(90, 13)
        Me.LinkLabel_ControlPanel.TabIndex = 12
        Me.LinkLabel_ControlPanel.TabStop = True
        Me.LinkLabel_ControlPanel.Text = "More Information"
        Me.GroupBox_NetworkConnections.Controls.Add(Me.PictureBox2)
        Me.GroupBox_NetworkConnections.Controls.Add(Me.Button_NetworkC_Add)
        Me.GroupBox_NetworkConnections.Controls.Add(Me.Button_NetworkC_Remove)
        Me.GroupBox_NetworkConnections.Controls.Add(Me.Label_NetworkConnections)
        Me.GroupBox_NetworkConnections.Location = New System.Drawing.Point(6, 174)
        Me.GroupBox_NetworkConnections.Name = "GroupBox_NetworkConnections"
        Me.GroupBox_NetworkConnections.Size = New System.Drawing.Size(385, 116)
        Me.GroupBox_NetworkConnections.TabIndex = 11
        Me.GroupBox_NetworkConnections.TabStop = False
        Me.GroupBox_NetworkConnections.Text = "Network Connections"
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(329, 59)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox2.TabIndex = 3
        Me.PictureBox2.TabStop = False
        Me.Button_NetworkC_Add.Location = New System.Drawing.Point(6, 84)
        Me.Button_NetworkC_Add.Name = "Button_NetworkC_Add"
        Me.Button_NetworkC_Add.Size = New System.Drawing.Size(110, 25)
        Me.Button_NetworkC_Add.TabIndex = 1
        Me.Button_NetworkC_Add.Text = "Add Icon"
        Me.Button_NetworkC_Add.UseVisualStyleBackColor = True
        Me.Button_NetworkC_Remove.Location = New System.Drawing.Point(122, 84)
        Me.Button_NetworkC_Remove.Name = "Button_NetworkC_Remove"
        Me.Button_NetworkC_Remove.Size = New System.Drawing.Size(110, 25)
        Me.Button_NetworkC_Remove.TabIndex = 2
        Me.Button_NetworkC_Remove.Text = "Default / Remove"
        Me.Button_NetworkC_Remove.UseVisualStyleBackColor = True
        Me.Label_NetworkConnections.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_NetworkConnections.Location = New System.Drawing.Point(6, 17)
        Me.Label_NetworkConnections.Name = "Label_NetworkConnections"
        Me.Label_NetworkConnections.Size = New System.Drawing.Size(373, 55)
        Me.Label_NetworkConnections.TabIndex = 0
        Me.Label_NetworkConnections.Text = "This will add the ""Network Connections"" item to the Control Panel, allowing for q" & _
            "uicker access to network connections."
        Me.Label_CPanel.AutoSize = True
        Me.Label_CPanel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_CPanel.Location = New System.Drawing.Point(77, 17)
        Me.Label_CPanel.Name = "Label_CPanel"
        Me.Label_CPanel.Size = New System.Drawing.Size(241, 32)
        Me.Label_CPanel.TabIndex = 10
        Me.Label_CPanel.Text = "You must have Administrator rights" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "in order f" & _
            "or these to work!"
        Me.Label_CPanel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.GroupBoxCP.Controls.Add(Me.Button_CP_Add)
        Me.GroupBoxCP.Controls.Add(Me.Button_CP_Remove)
        Me.GroupBoxCP.Controls.Add(Me.PicUsers)
        Me.GroupBoxCP.Controls.Add(Me.LabelCP)
        Me.GroupBoxCP.Location = New System.Drawing.Point(6, 52)
        Me.GroupBoxCP.Name = "GroupBoxCP"
        Me.GroupBoxCP.Size = New System.Drawing.Size(385, 116)
        Me.GroupBoxCP.TabIndex = 9
        Me.GroupBoxCP.TabStop = False
        Me.GroupBoxCP.Text = "User Accounts"
        Me.Button_CP_Add.Location = New System.Drawing.Point(6, 85)
        Me.Button_CP_Add.Name = "Button_CP_Add"
        Me.Button_CP_Add.Size = New System.Drawing.Size(110, 25)
        Me.Button_CP_Add.TabIndex = 1
        Me.Button_CP_Add.Text = "Add Icon"
        Me.Button_CP_Add.UseVisualStyleBackColor = True
        Me.Button_CP_Remove.Location = New System.Drawing.Point(122, 85)
        Me.Button_CP_Remove.Name = "Button_CP_Remove"
        Me.Button_CP_Remove.Size = New System.Drawing.Size(110, 25)
        Me.Button_CP_Remove.TabIndex = 2
        Me.Button_CP_Remove.Text = "Default / Remove"
        Me.Button_CP_Remove.UseVisualStyleBackColor = True
        Me.PicUsers.Image = CType(resources.GetObject("PicUsers.Image"), System.Drawing.Image)
        Me.PicUsers.Location = New System.Drawing.Point(329, 60)
        Me.PicUsers.Name = "PicUsers"
        Me.PicUsers.Size = New System.Drawing.Size(50, 50)
        Me.PicUsers.TabIndex = 9
        Me.PicUsers.TabStop = False
        Me.LabelCP.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelCP.Location = New System.Drawing.Point(6, 17)
        Me.LabelCP.Name = "LabelCP"
        Me.LabelCP.Size = New System.Drawing.Size(373, 65)
        Me.LabelCP.TabIndex = 8
        Me.LabelCP.Text = "This adds the Windows 2000 style User Accounts icon to Control Panel." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This doesn'" & _
            "t do much if your computer is joined to a domain, as the default User Account ic" & _
            "on will open the classic interface."
        Me.TabControlPanel2.Controls.Add(Me.GroupBox_Page_ControlP2)
        Me.TabControlPanel2.Location = New System.Drawing.Point(4, 22)
        Me.TabControlPanel2.Name = "TabControlPanel2"
        Me.TabControlPanel2.Size = New System.Drawing.Size(406, 402)
        Me.TabControlPanel2.TabIndex = 9
        Me.TabControlPanel2.Text = "Control Panel II"
        Me.TabControlPanel2.UseVisualStyleBackColor = True
        Me.GroupBox_Page_ControlP2.Controls.Add(Me.GroupBoxASP)
        Me.GroupBox_Page_ControlP2.Controls.Add(Me.GroupBox_TweakUI)
        Me.GroupBox_Page_ControlP2.Controls.Add(Me.Label_CPanel2)
        Me.GroupBox_Page_ControlP2.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox_Page_ControlP2.Name = "GroupBox_Page_ControlP2"
        Me.GroupBox_Page_ControlP2.Size = New System.Drawing.Size(397, 396)
        Me.GroupBox_Page_ControlP2.TabIndex = 1
        Me.GroupBox_Page_ControlP2.TabStop = False
        Me.GroupBox_Page_ControlP2.Text = "Control Panel II"
        Me.GroupBoxASP.Controls.Add(Me.Button_ASP_Show)
        Me.GroupBoxASP.Controls.Add(Me.Button_ASP_Hide)
        Me.GroupBoxASP.Controls.Add(Me.LabelDotNet)
        Me.GroupBoxASP.Controls.Add(Me.LabelASP)
        Me.GroupBoxASP.Location = New System.Drawing.Point(6, 159)
        Me.GroupBoxASP.Name = "GroupBoxASP"
        Me.GroupBoxASP.Size = New System.Drawing.Size(385, 111)
        Me.GroupBoxASP.TabIndex = 13
        Me.GroupBoxASP.TabStop = False
        Me.GroupBoxASP.Text = ".NET Framework 1.x"
        Me.Button_ASP_Show.Location = New System.Drawing.Point(124, 80)
        Me.Button_ASP_Show.Name = "Button_ASP_Show"
        Me.Button_ASP_Show.Size = New System.Drawing.Size(110, 25)
        Me.Button_ASP_Show.TabIndex = 6
        Me.Button_ASP_Show.Text = "Show ASPNET"
        Me.Button_ASP_Show.UseVisualStyleBackColor = True
        Me.Button_ASP_Hide.Location = New System.Drawing.Point(8, 80)
        Me.Button_ASP_Hide.Name = "Button_ASP_Hide"
        Me.Button_ASP_Hide.Size = New System.Drawing.Size(110, 25)
        Me.Button_ASP_Hide.TabIndex = 6
        Me.Button_ASP_Hide.Text = "Hide ASPNET"
        Me.Button_ASP_Hide.UseVisualStyleBackColor = True
        Me.LabelDotNet.AutoSize = True
        Me.LabelDotNet.Font = New System.Drawing.Font("Tahoma", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDotNet.Location = New System.Drawing.Point(301, 70)
        Me.LabelDotNet.Name = "LabelDotNet"
        Me.LabelDotNet.Size = New System.Drawing.Size(78, 33)
        Me.LabelDotNet.TabIndex = 8
        Me.LabelDotNet.Text = ".NET"
        Me.LabelASP.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelASP.Location = New System.Drawing.Point(6, 17)
        Me.LabelASP.Name = "LabelASP"
        Me.LabelASP.Size = New System.Drawing.Size(373, 53)
        Me.LabelASP.TabIndex = 7
        Me.LabelASP.Text = "Sometimes autologin no longer works after installing the 1.x .NET Framework under " & _
            "Windows XP because a hidden user called ASPNET is added. This hides ASPNET from " & _
            "the user list."
        Me.GroupBox_TweakUI.Controls.Add(Me.Button_TweakUI_Remove)
        Me.GroupBox_TweakUI.Controls.Add(Me.Button_TweakUI_Add)
        Me.GroupBox_TweakUI.Controls.Add(Me.Pic_TweakUI)
        Me.GroupBox_TweakUI.Controls.Add(Me.LinkLabel_PowerToys)
        Me.GroupBox_TweakUI.Controls.Add(Me.Label_Control_TweakUI)
        Me.GroupBox_TweakUI.Location = New System.Drawing.Point(6, 52)
        Me.GroupBox_TweakUI.Name = "GroupBox_TweakUI"
        Me.GroupBox_TweakUI.Size = New System.Drawing.Size(385, 101)
        Me.GroupBox_TweakUI.TabIndex = 12
        Me.GroupBox_TweakUI.TabStop = False
        Me.GroupBox_TweakUI.Text = "Tweak UI in Control Panel"
        Me.Button_TweakUI_Remove.Location = New System.Drawing.Point(124, 70)
        Me.Button_TweakUI_Remove.Name = "Button_TweakUI_Remove"
        Me.Button_TweakUI_Remove.Size = New System.Drawing.Size(110, 25)
        Me.Button_TweakUI_Remove.TabIndex = 6
        Me.Button_TweakUI_Remove.Text = "Remove Icon"
        Me.Button_TweakUI_Remove.UseVisualStyleBackColor = True
        Me.Button_TweakUI_Add.Location = New System.Drawing.Point(8, 70)
        Me.Button_TweakUI_Add.Name = "Button_TweakUI_Add"
        Me.Button_TweakUI_Add.Size = New System.Drawing.Size(110, 25)
        Me.Button_TweakUI_Add.TabIndex = 6
        Me.Button_TweakUI_Add.Text = "Add Icon"
        Me.Button_TweakUI_Add.UseVisualStyleBackColor = True
        Me.Pic_TweakUI.Image = CType(resources.GetObject("Pic_TweakUI.Image"), System.Drawing.Image)
        Me.Pic_TweakUI.Location = New System.Drawing.Point(329, 23)
        Me.Pic_TweakUI.Name = "Pic_TweakUI"
        Me.Pic_TweakUI.Size = New System.Drawing.Size(50, 50)
        Me.Pic_TweakUI.TabIndex = 10
        Me.Pic_TweakUI.TabStop = False
        Me.LinkLabel_PowerToys.AutoSize = True
        Me.LinkLabel_PowerToys.Location = New System.Drawing.Point(272, 76)
        Me.LinkLabel_PowerToys.Name = "LinkLabel_PowerToys"
        Me.LinkLabel_PowerToys.Size = New System.Drawing.Size(107, 13)
        Me.LinkLabel_PowerToys.TabIndex = 9
        Me.LinkLabel_PowerToys.TabStop = True
        Me.LinkLabel_PowerToys.Text = "Microsoft PowerToys"
        Me.Label_Control_TweakUI.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_Control_TweakUI.Location = New System.Drawing.Point(6, 17)
        Me.Label_Control_TweakUI.Name = "Label_Control_TweakUI"
        Me.Label_Control_TweakUI.Size = New System.Drawing.Size(317, 48)
        Me.Label_Control_TweakUI.TabIndex = 7
        Me.Label_Control_TweakUI.Text = "This adds Tweak UI to the Control Panel under Windows XP and Windows 2003." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "You must downl" & _
            "oad and install TweakUI first!"
        Me.Label_CPanel2.AutoSize = True
        Me.Label_CPanel2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_CPanel2.Location = New System.Drawing.Point(77, 17)
        Me.Label_CPanel2.Name = "Label_CPanel2"
        Me.Label_CPanel2.Size = New System.Drawing.Size(241, 32)
        Me.Label_CPanel2.TabIndex = 11
        Me.Label_CPanel2.Text = "You must have Administrator rights" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "in order f" & _
            "or these to work!"
        Me.Label_CPanel2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TabMediaPlayer.Controls.Add(Me.GroupBox_Page_Media)
        Me.TabMediaPlayer.Location = New System.Drawing.Point(4, 22)
        Me.TabMediaPlayer.Name = "TabMediaPlayer"
        Me.TabMediaPlayer.Size = New System.Drawing.Size(406, 402)
        Me.TabMediaPlayer.TabIndex = 12
        Me.TabMediaPlayer.Text = "Media Player"
        Me.TabMediaPlayer.UseVisualStyleBackColor = True
        Me.GroupBox_Page_Media.Controls.Add(Me.GroupBox_VideoScan)
        Me.GroupBox_Page_Media.Controls.Add(Me.GroupBox_WMP)
        Me.GroupBox_Page_Media.Controls.Add(Me.Label_Video)
        Me.GroupBox_Page_Media.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox_Page_Media.Name = "GroupBox_Page_Media"
        Me.GroupBox_Page_Media.Size = New System.Drawing.Size(397, 396)
        Me.GroupBox_Page_Media.TabIndex = 7
        Me.GroupBox_Page_Media.TabStop = False
        Me.GroupBox_Page_Media.Text = "Windows Media Player"
        Me.GroupBox_Page_Media.Visible = False
        Me.GroupBox_VideoScan.Controls.Add(Me.TextBox_VideoOutput)
        Me.GroupBox_VideoScan.Controls.Add(Me.Button_VideoDefault)
        Me.GroupBox_VideoScan.Controls.Add(Me.Button_VideoNew)
        Me.GroupBox_VideoScan.Controls.Add(Me.Label_Video1)
        Me.GroupBox_VideoScan.Location = New System.Drawing.Point(6, 230)
        Me.GroupBox_VideoScan.Name = "GroupBox_VideoScan"
        Me.GroupBox_VideoScan.Size = New System.Drawing.Size(385, 160)
        Me.GroupBox_VideoScan.TabIndex = 16
        Me.GroupBox_VideoScan.TabStop = False
        Me.GroupBox_VideoScan.Text = "Video Scanning"
        Me.TextBox_VideoOutput.Location = New System.Drawing.Point(221, 132)
        Me.TextBox_VideoOutput.Name = "TextBox_VideoOutput"
        Me.TextBox_VideoOutput.ReadOnly = True
        Me.TextBox_VideoOutput.Size = New System.Drawing.Size(158, 21)
        Me.TextBox_VideoOutput.TabIndex = 15
        Me.Button_VideoDefault.Location = New System.Drawing.Point(115, 129)
        Me.Button_VideoDefault.Name = "Button_VideoDefault"
        Me.Button_VideoDefault.Size = New System.Drawing.Size(100, 25)
        Me.Button_VideoDefault.TabIndex = 4
        Me.Button_VideoDefault.Text = "Restore Default"
        Me.Button_VideoNew.Location = New System.Drawing.Point(9, 129)
        Me.Button_VideoNew.Name = "Button_VideoNew"
        Me.Button_VideoNew.Size = New System.Drawing.Size(100, 25)
        Me.Button_VideoNew.TabIndex = 3
        Me.Button_VideoNew.Text = "Disable Scanning"
        Me.Label_Video1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_Video1.Location = New System.Drawing.Point(6, 17)
        Me.Label_Video1.Name = "Label_Video1"
        Me.Label_Video1.Size = New System.Drawing.Size(373, 108)
        Me.Label_Video1.TabIndex = 11
        Me.Label_Video1.Text = resources.GetString("Label_Video1.Text")
        Me.GroupBox_WMP.Controls.Add(Me.Button_WMP_Enable)
        Me.GroupBox_WMP.Controls.Add(Me.Button_WMP_Disable)
        Me.GroupBox_WMP.Controls.Add(Me.Label_Warn02)
        Me.GroupBox_WMP.Controls.Add(Me.Label_WMPDisable3)
        Me.GroupBox_WMP.Controls.Add(Me.Label_WMPDisable2)
        Me.GroupBox_WMP.Controls.Add(Me.Label_WMPDisable1)
        Me.GroupBox_WMP.Location = New System.Drawing.Point(6, 52)
        Me.GroupBox_WMP.Name = "GroupBox_WMP"
        Me.GroupBox_WMP.Size = New System.Drawing.Size(385, 172)
        Me.GroupBox_WMP.TabIndex = 15
        Me.GroupBox_WMP.TabStop = False
        Me.GroupBox_WMP.Text = "Right Click Menu"
        Me.Button_WMP_Enable.Location = New System.Drawing.Point(218, 141)
        Me.Button_WMP_Enable.Name = "Button_WMP_Enable"
        Me.Button_WMP_Enable.Size = New System.Drawing.Size(110, 25)
        Me.Button_WMP_Enable.TabIndex = 2
        Me.Button_WMP_Enable.Text = "Default / Enable"
        Me.Button_WMP_Enable.UseVisualStyleBackColor = True
        Me.Button_WMP_Disable.Location = New System.Drawing.Point(47, 141)
        Me.Button_WMP_Disable.Name = "Button_WMP_Disable"
        Me.Button_WMP_Disable.Size = New System.Drawing.Size(110, 25)
        Me.Button_WMP_Disable.TabIndex = 1
        Me.Button_WMP_Disable.Text = "WMP Disable"
        Me.Button_WMP_Disable.UseVisualStyleBackColor = True
        Me.Label_Warn02.AutoSize = True
        Me.Label_Warn02.Font = New System.Drawing.Font("Tahoma", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label_Warn02.ForeColor = System.Drawing.Color.Red
        Me.Label_Warn02.Location = New System.Drawing.Point(163, 142)
        Me.Label_Warn02.Name = "Label_Warn02"
        Me.Label_Warn02.Size = New System.Drawing.Size(14, 19)
        Me.Label_Warn02.TabIndex = 17
        Me.Label_Warn02.Text = "!"
        Me.Label_WMPDisable3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_WMPDisable3.Location = New System.Drawing.Point(6, 89)
        Me.Label_WMPDisable3.Name = "Label_WMPDisable3"
        Me.Label_WMPDisable3.Size = New System.Drawing.Size(373, 36)
        Me.Label_WMPDisable3.TabIndex = 4
        Me.Label_WMPDisable3.Text = "If media files no longer open with their associated program (such as WMP), just p" & _
            "ush the WMP Enable button to set things back to default."
        Me.Label_WMPDisable2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_WMPDisable2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_WMPDisable2.Location = New System.Drawing.Point(6, 52)
        Me.Label_WMPDisable2.Name = "Label_WMPDisable2"
        Me.Label_WMPDisable2.Size = New System.Drawing.Size(373, 37)
        Me.Label_WMPDisable2.TabIndex = 3
        Me.Label_WMPDisable2.Text = "Note: Changing this will cause Windows Media Player to no longer be associated wi" & _
            "th media files."
        Me.Label_WMPDisable1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_WMPDisable1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_WMPDisable1.Location = New System.Drawing.Point(6, 17)
        Me.Label_WMPDisable1.Name = "Label_WMPDisable1"
        Me.Label_WMPDisable1.Size = New System.Drawing.Size(373, 35)
        Me.Label_WMPDisable1.TabIndex = 0
        Me.Label_WMPDisable1.Text = "This will disable or re-enable Windows Media Player context menus when you right " & _
            "click on media files."
        Me.Label_Video.AutoSize = True
        Me.Label_Video.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Video.Location = New System.Drawing.Point(77, 17)
        Me.Label_Video.Name = "Label_Video"
        Me.Label_Video.Size = New System.Drawing.Size(241, 32)
        Me.Label_Video.TabIndex = 13
        Me.Label_Video.Text = "You must have Administrator rights" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "in order f" & _
            "or these to work!"
        Me.Label_Video.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TabRightClick1.Controls.Add(Me.GroupBox_Page_RightC)
        Me.TabRightClick1.Location = New System.Drawing.Point(4, 22)
        Me.TabRightClick1.Name = "TabRightClick1"
    End Sub
End Class
