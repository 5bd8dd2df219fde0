Imports Microsoft.Win32
Imports System.Security
Imports System.Security.Principal
Imports System.Resources
Imports System.Runtime.ConstrainedExecution
Imports System.IO
Imports System.Security.Permissions
Imports System.Text
Imports System.Security.AccessControl
Imports System.Runtime.InteropServices
Imports System.Reflection.Assembly
 
Partial Public Class LanreRio_Pages
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(LanreRio_Pages))
        Me.GroupBox_Warning.Controls.Add(Me.Label_Tweak_Warning)
        Me.GroupBox_Warning.Controls.Add(Me.Label_Warn_Info1)
        Me.GroupBox_Warning.Location = New System.Drawing.Point(6, 52)
        Me.GroupBox_Warning.Name = "GroupBox_Warning"
        Me.GroupBox_Warning.Size = New System.Drawing.Size(385, 131)
        Me.GroupBox_Warning.TabIndex = 2
        Me.GroupBox_Warning.TabStop = False
        Me.GroupBox_Warning.Text = "Tweak Warning"
        '
        'Label_Tweak_Warning
        '
        Me.Label_Tweak_Warning.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.Label_Tweak_Warning.Location = New System.Drawing.Point(26, 22)
        Me.Label_Tweak_Warning.Name = "Label_Tweak_Warning"
        Me.Label_Tweak_Warning.Size = New System.Drawing.Size(353, 106)
        Me.Label_Tweak_Warning.TabIndex = 18
        Me.Label_Tweak_Warning.Text = resources.GetString("Label_Tweak_Warning.Text")
        '
        'Label_Warn_Info1
        '
        Me.Label_Warn_Info1.AutoSize = True
        Me.Label_Warn_Info1.Font = New System.Drawing.Font("Tahoma", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label_Warn_Info1.ForeColor = System.Drawing.Color.Red
        Me.Label_Warn_Info1.Location = New System.Drawing.Point(6, 22)
        Me.Label_Warn_Info1.Name = "Label_Warn_Info1"
        Me.Label_Warn_Info1.Size = New System.Drawing.Size(14, 19)
        Me.Label_Warn_Info1.TabIndex = 17
        Me.Label_Warn_Info1.Text = "!"
        '
        'GroupBoxSettings
        '
        Me.GroupBoxSettings.Controls.Add(Me.Label_Local_Info)
        Me.GroupBoxSettings.Controls.Add(Me.Label_Info_Locale)
        Me.GroupBoxSettings.Controls.Add(Me.Label_OS_Support)
        Me.GroupBoxSettings.Controls.Add(Me.Label_OS_Supported)
        Me.GroupBoxSettings.Controls.Add(Me.Label_OS_Title)
        Me.GroupBoxSettings.Controls.Add(Me.Label_OS_Ver)
        Me.GroupBoxSettings.Controls.Add(Me.Label_WorkingDir)
        Me.GroupBoxSettings.Controls.Add(Me.Label_UserName)
        Me.GroupBoxSettings.Controls.Add(Me.Label_WinHome)
        Me.GroupBoxSettings.Controls.Add(Me.Label_WinOrg)
        Me.GroupBoxSettings.Controls.Add(Me.Label_WinOwner)
        Me.GroupBoxSettings.Controls.Add(Me.Label_WinBuild)
        Me.GroupBoxSettings.Controls.Add(Me.Label_WinVer)
        Me.GroupBoxSettings.Location = New System.Drawing.Point(6, 189)
        Me.GroupBoxSettings.Name = "GroupBoxSettings"
        Me.GroupBoxSettings.Size = New System.Drawing.Size(385, 201)
        Me.GroupBoxSettings.TabIndex = 0
        Me.GroupBoxSettings.TabStop = False
        Me.GroupBoxSettings.Text = "System Settings"
        '
        'Label_Local_Info
        '
        Me.Label_Local_Info.AutoSize = True
        Me.Label_Local_Info.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Local_Info.Location = New System.Drawing.Point(95, 182)
        Me.Label_Local_Info.Name = "Label_Local_Info"
        Me.Label_Local_Info.Size = New System.Drawing.Size(101, 13)
        Me.Label_Local_Info.TabIndex = 14
        Me.Label_Local_Info.Text = "(Detected Local)"
        '
        'Label_Info_Locale
        '
        Me.Label_Info_Locale.AutoSize = True
        Me.Label_Info_Locale.Location = New System.Drawing.Point(6, 182)
        Me.Label_Info_Locale.Name = "Label_Info_Locale"
        Me.Label_Info_Locale.Size = New System.Drawing.Size(88, 13)
        Me.Label_Info_Locale.TabIndex = 13
        Me.Label_Info_Locale.Text = "Detected Locale:"
        '
        'Label_OS_Support
        '
        Me.Label_OS_Support.AutoSize = True
        Me.Label_OS_Support.Font = New System.Drawing.Font("Tahoma", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_OS_Support.Location = New System.Drawing.Point(95, 169)
        Me.Label_OS_Support.Name = "Label_OS_Support"
        Me.Label_OS_Support.Size = New System.Drawing.Size(95, 13)
        Me.Label_OS_Support.TabIndex = 12
        Me.Label_OS_Support.Text = "(Support Level)"
        '
        'Label_OS_Supported
        '
        Me.Label_OS_Supported.AutoSize = True
        Me.Label_OS_Supported.Location = New System.Drawing.Point(6, 169)
        Me.Label_OS_Supported.Name = "Label_OS_Supported"
        Me.Label_OS_Supported.Size = New System.Drawing.Size(82, 13)
        Me.Label_OS_Supported.TabIndex = 11
        Me.Label_OS_Supported.Text = "Windows Build: "
        '
        'Label_OS_Title
        '
        Me.Label_OS_Title.AutoSize = True
        Me.Label_OS_Title.Location = New System.Drawing.Point(6, 156)
        Me.Label_OS_Title.Name = "Label_OS_Title"
        Me.Label_OS_Title.Size = New System.Drawing.Size(75, 13)
        Me.Label_OS_Title.TabIndex = 10
        Me.Label_OS_Title.Text = "Detected OS: "
        '
        'Label_OS_Ver
        '
        Me.Label_OS_Ver.AutoSize = True
        Me.Label_OS_Ver.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_OS_Ver.Location = New System.Drawing.Point(95, 156)
        Me.Label_OS_Ver.Name = "Label_OS_Ver"
        Me.Label_OS_Ver.Size = New System.Drawing.Size(132, 13)
        Me.Label_OS_Ver.TabIndex = 9
        Me.Label_OS_Ver.Text = "(Detected OS Version)"
        '
        'Label_WorkingDir
        '
        Me.Label_WorkingDir.AutoSize = True
        Me.Label_WorkingDir.Location = New System.Drawing.Point(6, 82)
        Me.Label_WorkingDir.Name = "Label_WorkingDir"
        Me.Label_WorkingDir.Size = New System.Drawing.Size(101, 13)
        Me.Label_WorkingDir.TabIndex = 7
        Me.Label_WorkingDir.Text = "Windows Directory:"
        '
        'Label_UserName
        '
        Me.Label_UserName.AutoSize = True
        Me.Label_UserName.Location = New System.Drawing.Point(6, 69)
        Me.Label_UserName.Name = "Label_UserName"
        Me.Label_UserName.Size = New System.Drawing.Size(73, 13)
        Me.Label_UserName.TabIndex = 6
        Me.Label_UserName.Text = "Current User:"
        '
        'Label_WinHome
        '
        Me.Label_WinHome.Location = New System.Drawing.Point(6, 95)
        Me.Label_WinHome.Name = "Label_WinHome"
        Me.Label_WinHome.Size = New System.Drawing.Size(373, 30)
        Me.Label_WinHome.TabIndex = 5
        Me.Label_WinHome.Text = "Home Directory:"
        '
        'Label_WinOrg
        '
        Me.Label_WinOrg.AutoSize = True
        Me.Label_WinOrg.Location = New System.Drawing.Point(6, 56)
        Me.Label_WinOrg.Name = "Label_WinOrg"
        Me.Label_WinOrg.Size = New System.Drawing.Size(130, 13)
        Me.Label_WinOrg.TabIndex = 4
        Me.Label_WinOrg.Text = "Registered Organization: "
        '
        'Label_WinOwner
        '
        Me.Label_WinOwner.AutoSize = True
        Me.Label_WinOwner.Location = New System.Drawing.Point(6, 43)
        Me.Label_WinOwner.Name = "Label_WinOwner"
        Me.Label_WinOwner.Size = New System.Drawing.Size(101, 13)
        Me.Label_WinOwner.TabIndex = 3
        Me.Label_WinOwner.Text = "Registered Owner: "
        '
        'Label_WinBuild
        '
        Me.Label_WinBuild.AutoSize = True
        Me.Label_WinBuild.Location = New System.Drawing.Point(6, 30)
        Me.Label_WinBuild.Name = "Label_WinBuild"
        Me.Label_WinBuild.Size = New System.Drawing.Size(82, 13)
        Me.Label_WinBuild.TabIndex = 2
        Me.Label_WinBuild.Text = "Windows Build: "
        '
        'Label_WinVer
        '
        Me.Label_WinVer.AutoSize = True
        Me.Label_WinVer.Location = New System.Drawing.Point(6, 17)
        Me.Label_WinVer.Name = "Label_WinVer"
        Me.Label_WinVer.Size = New System.Drawing.Size(95, 13)
        Me.Label_WinVer.TabIndex = 1
        Me.Label_WinVer.Text = "Windows Version: "
        '
        'Label_Settings
        '
        Me.Label_Settings.AutoSize = True
        Me.Label_Settings.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Settings.Location = New System.Drawing.Point(97, 17)
        Me.Label_Settings.Name = "Label_Settings"
        Me.Label_Settings.Size = New System.Drawing.Size(199, 32)
        Me.Label_Settings.TabIndex = 1
        Me.Label_Settings.Text = "This displays information," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "but doesn't change anything."
        Me.Label_Settings.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabVistaUAC
        '
        Me.TabVistaUAC.Controls.Add(Me.GroupBox_Page_Vista)
        Me.TabVistaUAC.Location = New System.Drawing.Point(4, 22)
        Me.TabVistaUAC.Name = "TabVistaUAC"
        Me.TabVistaUAC.Size = New System.Drawing.Size(406, 402)
        Me.TabVistaUAC.TabIndex = 10
        Me.TabVistaUAC.Text = "Vista UAC"
        Me.TabVistaUAC.UseVisualStyleBackColor = True
        '
        'GroupBox_Page_Vista
        '
        Me.GroupBox_Page_Vista.Controls.Add(Me.Label_VistaMisc)
        Me.GroupBox_Page_Vista.Controls.Add(Me.GroupBox_Vista)
        Me.GroupBox_Page_Vista.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox_Page_Vista.Name = "GroupBox_Page_Vista"
        Me.GroupBox_Page_Vista.Size = New System.Drawing.Size(397, 396)
        Me.GroupBox_Page_Vista.TabIndex = 30
        Me.GroupBox_Page_Vista.TabStop = False
        Me.GroupBox_Page_Vista.Text = "Windows User Account Control"
        '
        'Label_VistaMisc
        '
        Me.Label_VistaMisc.AutoSize = True
        Me.Label_VistaMisc.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_VistaMisc.Location = New System.Drawing.Point(77, 17)
        Me.Label_VistaMisc.Name = "Label_VistaMisc"
        Me.Label_VistaMisc.Size = New System.Drawing.Size(241, 32)
        Me.Label_VistaMisc.TabIndex = 52
        Me.Label_VistaMisc.Text = "You must have Administrator rights" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "in order for these to work!"
        Me.Label_VistaMisc.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox_Vista
        '
        Me.GroupBox_Vista.Controls.Add(Me.LinkLabel_UAC_Info)
        Me.GroupBox_Vista.Controls.Add(Me.GroupBox_UAC_Display)
        Me.GroupBox_Vista.Controls.Add(Me.GroupBox_UAC_System)
        Me.GroupBox_Vista.Controls.Add(Me.GroupBox_UAC_Users)
        Me.GroupBox_Vista.Controls.Add(Me.GroupBox_UAC_Admin)
        Me.GroupBox_Vista.Controls.Add(Me.PictureBox_VistaUAC)
        Me.GroupBox_Vista.Controls.Add(Me.Label_Vista_UAC)
        Me.GroupBox_Vista.Location = New System.Drawing.Point(6, 52)
        Me.GroupBox_Vista.Name = "GroupBox_Vista"
        Me.GroupBox_Vista.Size = New System.Drawing.Size(385, 338)
        Me.GroupBox_Vista.TabIndex = 28
        Me.GroupBox_Vista.TabStop = False
        Me.GroupBox_Vista.Text = "User Account Control"
        '
        'LinkLabel_UAC_Info
        '
        Me.LinkLabel_UAC_Info.AutoSize = True
        Me.LinkLabel_UAC_Info.Location = New System.Drawing.Point(289, 74)
        Me.LinkLabel_UAC_Info.Name = "LinkLabel_UAC_Info"
        Me.LinkLabel_UAC_Info.Size = New System.Drawing.Size(90, 13)
        Me.LinkLabel_UAC_Info.TabIndex = 20
        Me.LinkLabel_UAC_Info.TabStop = True
        Me.LinkLabel_UAC_Info.Text = "More Information"
        '
        'GroupBox_UAC_Display
        '
        Me.GroupBox_UAC_Display.Controls.Add(Me.Button_UAC_DisplayOff)
        Me.GroupBox_UAC_Display.Controls.Add(Me.Button_UAC_DisplayOn)
        Me.GroupBox_UAC_Display.Controls.Add(Me.Label_UAC_Display)
        Me.GroupBox_UAC_Display.Location = New System.Drawing.Point(197, 90)
        Me.GroupBox_UAC_Display.Name = "GroupBox_UAC_Display"
        Me.GroupBox_UAC_Display.Size = New System.Drawing.Size(182, 120)
        Me.GroupBox_UAC_Display.TabIndex = 19
        Me.GroupBox_UAC_Display.TabStop = False
        Me.GroupBox_UAC_Display.Text = "Display"
        '
        'Button_UAC_DisplayOff
        '
        Me.Button_UAC_DisplayOff.Location = New System.Drawing.Point(35, 58)
        Me.Button_UAC_DisplayOff.Name = "Button_UAC_DisplayOff"
        Me.Button_UAC_DisplayOff.Size = New System.Drawing.Size(110, 25)
        Me.Button_UAC_DisplayOff.TabIndex = 1
        Me.Button_UAC_DisplayOff.Text = "Disable Black"
        Me.Button_UAC_DisplayOff.UseVisualStyleBackColor = True
        '
        'Button_UAC_DisplayOn
        '
        Me.Button_UAC_DisplayOn.Location = New System.Drawing.Point(35, 89)
        Me.Button_UAC_DisplayOn.Name = "Button_UAC_DisplayOn"
        Me.Button_UAC_DisplayOn.Size = New System.Drawing.Size(110, 25)
        Me.Button_UAC_DisplayOn.TabIndex = 2
        Me.Button_UAC_DisplayOn.Text = "Default / Enable"
        Me.Button_UAC_DisplayOn.UseVisualStyleBackColor = True
        '
        'Label_UAC_Display
        '
        Me.Label_UAC_Display.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.Label_UAC_Display.Location = New System.Drawing.Point(6, 17)
        Me.Label_UAC_Display.Name = "Label_UAC_Display"
        Me.Label_UAC_Display.Size = New System.Drawing.Size(170, 42)
        Me.Label_UAC_Display.TabIndex = 0
        Me.Label_UAC_Display.Text = "Disable the Secure Desktop (black screen during UAC prompts)."
        '
        'GroupBox_UAC_System
        '
        Me.GroupBox_UAC_System.Controls.Add(Me.Label_Warn01)
        Me.GroupBox_UAC_System.Controls.Add(Me.Button_UAC_Disable)
        Me.GroupBox_UAC_System.Controls.Add(Me.Button_UAC_Enable)
        Me.GroupBox_UAC_System.Controls.Add(Me.Label_Vista_UAC_System)
        Me.GroupBox_UAC_System.Location = New System.Drawing.Point(197, 212)
        Me.GroupBox_UAC_System.Name = "GroupBox_UAC_System"
        Me.GroupBox_UAC_System.Size = New System.Drawing.Size(182, 120)
        Me.GroupBox_UAC_System.TabIndex = 18
        Me.GroupBox_UAC_System.TabStop = False
        Me.GroupBox_UAC_System.Text = "System"
        '
        'Label_Warn01
        '
        Me.Label_Warn01.AutoSize = True
        Me.Label_Warn01.Font = New System.Drawing.Font("Tahoma", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label_Warn01.ForeColor = System.Drawing.Color.Red
        Me.Label_Warn01.Location = New System.Drawing.Point(151, 59)
        Me.Label_Warn01.Name = "Label_Warn01"
        Me.Label_Warn01.Size = New System.Drawing.Size(14, 19)
        Me.Label_Warn01.TabIndex = 16
        Me.Label_Warn01.Text = "!"
        '
        'Button_UAC_Disable
        '
        Me.Button_UAC_Disable.Location = New System.Drawing.Point(35, 58)
        Me.Button_UAC_Disable.Name = "Button_UAC_Disable"
        Me.Button_UAC_Disable.Size = New System.Drawing.Size(110, 25)
        Me.Button_UAC_Disable.TabIndex = 6
        Me.Button_UAC_Disable.Text = "Disable UAC"
        Me.Button_UAC_Disable.UseVisualStyleBackColor = True
        '
        'Button_UAC_Enable
        '
        Me.Button_UAC_Enable.Location = New System.Drawing.Point(35, 89)
        Me.Button_UAC_Enable.Name = "Button_UAC_Enable"
        Me.Button_UAC_Enable.Size = New System.Drawing.Size(110, 25)
        Me.Button_UAC_Enable.TabIndex = 6
        Me.Button_UAC_Enable.Text = "Default / Enable"
        Me.Button_UAC_Enable.UseVisualStyleBackColor = True
        '
        'Label_Vista_UAC_System
        '
        Me.Label_Vista_UAC_System.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.Label_Vista_UAC_System.Location = New System.Drawing.Point(6, 17)
        Me.Label_Vista_UAC_System.Name = "Label_Vista_UAC_System"
        Me.Label_Vista_UAC_System.Size = New System.Drawing.Size(170, 42)
        Me.Label_Vista_UAC_System.TabIndex = 15
        Me.Label_Vista_UAC_System.Text = "This will completely Disable UAC for the entire system."
        '
        'GroupBox_UAC_Users
        '
        Me.GroupBox_UAC_Users.Controls.Add(Me.Button_UAC_UserDisable)
        Me.GroupBox_UAC_Users.Controls.Add(Me.Button_UAC_UserEnable)
        Me.GroupBox_UAC_Users.Controls.Add(Me.Label_Vista_UAC_Users)
        Me.GroupBox_UAC_Users.Location = New System.Drawing.Point(6, 212)
        Me.GroupBox_UAC_Users.Name = "GroupBox_UAC_Users"
        Me.GroupBox_UAC_Users.Size = New System.Drawing.Size(182, 120)
        Me.GroupBox_UAC_Users.TabIndex = 17
        Me.GroupBox_UAC_Users.TabStop = False
        Me.GroupBox_UAC_Users.Text = "Users"
        '
        'Button_UAC_UserDisable
        '
        Me.Button_UAC_UserDisable.Location = New System.Drawing.Point(35, 58)
        Me.Button_UAC_UserDisable.Name = "Button_UAC_UserDisable"
        Me.Button_UAC_UserDisable.Size = New System.Drawing.Size(110, 25)
        Me.Button_UAC_UserDisable.TabIndex = 11
        Me.Button_UAC_UserDisable.Text = "Disable for Users"
        Me.Button_UAC_UserDisable.UseVisualStyleBackColor = True
        '
        'Button_UAC_UserEnable
        '
        Me.Button_UAC_UserEnable.Location = New System.Drawing.Point(35, 89)
        Me.Button_UAC_UserEnable.Name = "Button_UAC_UserEnable"
        Me.Button_UAC_UserEnable.Size = New System.Drawing.Size(110, 25)
        Me.Button_UAC_UserEnable.TabIndex = 12
        Me.Button_UAC_UserEnable.Text = "Default / Enable"
        Me.Button_UAC_UserEnable.UseVisualStyleBackColor = True
        '
        'Label_Vista_UAC_Users
        '
        Me.Label_Vista_UAC_Users.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.Label_Vista_UAC_Users.Location = New System.Drawing.Point(6, 17)
        Me.Label_Vista_UAC_Users.Name = "Label_Vista_UAC_Users"
        Me.Label_Vista_UAC_Users.Size = New System.Drawing.Size(170, 42)
        Me.Label_Vista_UAC_Users.TabIndex = 14
        Me.Label_Vista_UAC_Users.Text = "Disable or Enable the UAC prompt for normal user accounts."
        '
        'GroupBox_UAC_Admin
        '
        Me.GroupBox_UAC_Admin.Controls.Add(Me.Button_UAC_AdminDisable)
        Me.GroupBox_UAC_Admin.Controls.Add(Me.Label_Vista_UAC_Admin)
        Me.GroupBox_UAC_Admin.Controls.Add(Me.Button_UAC_AdminEnable)
        Me.GroupBox_UAC_Admin.Location = New System.Drawing.Point(6, 90)
        Me.GroupBox_UAC_Admin.Name = "GroupBox_UAC_Admin"
        Me.GroupBox_UAC_Admin.Size = New System.Drawing.Size(182, 120)
        Me.GroupBox_UAC_Admin.TabIndex = 16
        Me.GroupBox_UAC_Admin.TabStop = False
        Me.GroupBox_UAC_Admin.Text = "Administrator"
        '
        'Button_UAC_AdminDisable
        '
        Me.Button_UAC_AdminDisable.Location = New System.Drawing.Point(35, 58)
        Me.Button_UAC_AdminDisable.Name = "Button_UAC_AdminDisable"
        Me.Button_UAC_AdminDisable.Size = New System.Drawing.Size(110, 25)
        Me.Button_UAC_AdminDisable.TabIndex = 9
        Me.Button_UAC_AdminDisable.Text = "Disable for Admin"
        Me.Button_UAC_AdminDisable.UseVisualStyleBackColor = True
        '
        'Label_Vista_UAC_Admin
        '
        Me.Label_Vista_UAC_Admin.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.Label_Vista_UAC_Admin.Location = New System.Drawing.Point(6, 17)
        Me.Label_Vista_UAC_Admin.Name = "Label_Vista_UAC_Admin"
        Me.Label_Vista_UAC_Admin.Size = New System.Drawing.Size(170, 42)
        Me.Label_Vista_UAC_Admin.TabIndex = 13
        Me.Label_Vista_UAC_Admin.Text = "Disable or Enable the UAC prompt for Administrator accounts."
        '
        'Button_UAC_AdminEnable
        '
        Me.Button_UAC_AdminEnable.Location = New System.Drawing.Point(35, 89)
        Me.Button_UAC_AdminEnable.Name = "Button_UAC_AdminEnable"
        Me.Button_UAC_AdminEnable.Size = New System.Drawing.Size(110, 25)
        Me.Button_UAC_AdminEnable.TabIndex = 10
        Me.Button_UAC_AdminEnable.Text = "Default / Enable"
        Me.Button_UAC_AdminEnable.UseVisualStyleBackColor = True
        '
        'PictureBox_VistaUAC
        '
        Me.PictureBox_VistaUAC.Image = CType(resources.GetObject("PictureBox_VistaUAC.Image"), System.Drawing.Image)
        Me.PictureBox_VistaUAC.Location = New System.Drawing.Point(329, 17)
        Me.PictureBox_VistaUAC.Name = "PictureBox_VistaUAC"
        Me.PictureBox_VistaUAC.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox_VistaUAC.TabIndex = 8
        Me.PictureBox_VistaUAC.TabStop = False
        '
        'Label_Vista_UAC
        '
        Me.Label_Vista_UAC.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.Label_Vista_UAC.Location = New System.Drawing.Point(6, 17)
        Me.Label_Vista_UAC.Name = "Label_Vista_UAC"
        Me.Label_Vista_UAC.Size = New System.Drawing.Size(317, 70)
        Me.Label_Vista_UAC.TabIndex = 7
        Me.Label_Vista_UAC.Text = resources.GetString("Label_Vista_UAC.Text")
        '
        'TabWin7UAC
        '
        Me.TabWin7UAC.Controls.Add(Me.GroupBox_Page_Win7UAC)
        Me.TabWin7UAC.Location = New System.Drawing.Point(4, 22)
        Me.TabWin7UAC.Name = "TabWin7UAC"
        Me.TabWin7UAC.Size = New System.Drawing.Size(406, 402)
        Me.TabWin7UAC.TabIndex = 25
        Me.TabWin7UAC.Text = "Win 7 UAC"
        Me.TabWin7UAC.UseVisualStyleBackColor = True
        '
        'GroupBox_Page_Win7UAC
        '
        Me.GroupBox_Page_Win7UAC.Controls.Add(Me.Label_Win7UAC_Admin)
        Me.GroupBox_Page_Win7UAC.Controls.Add(Me.GroupBox_Win7UAC_Group)
        Me.GroupBox_Page_Win7UAC.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox_Page_Win7UAC.Name = "GroupBox_Page_Win7UAC"
        Me.GroupBox_Page_Win7UAC.Size = New System.Drawing.Size(397, 396)
        Me.GroupBox_Page_Win7UAC.TabIndex = 31
        Me.GroupBox_Page_Win7UAC.TabStop = False
        Me.GroupBox_Page_Win7UAC.Text = "Windows UAC && Logon"
        '
        'Label_Win7UAC_Admin
        '
        Me.Label_Win7UAC_Admin.AutoSize = True
        Me.Label_Win7UAC_Admin.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Win7UAC_Admin.Location = New System.Drawing.Point(77, 17)
        Me.Label_Win7UAC_Admin.Name = "Label_Win7UAC_Admin"
        Me.Label_Win7UAC_Admin.Size = New System.Drawing.Size(241, 32)
        Me.Label_Win7UAC_Admin.TabIndex = 52
        Me.Label_Win7UAC_Admin.Text = "You must have Administrator rights" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "in order for these to work!"
        Me.Label_Win7UAC_Admin.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox_Win7UAC_Group
        '
        Me.GroupBox_Win7UAC_Group.Controls.Add(Me.PictureBox7)
        Me.GroupBox_Win7UAC_Group.Controls.Add(Me.Label_Win7UAC_Info)
        Me.GroupBox_Win7UAC_Group.Controls.Add(Me.GroupBox_Win7Logon)
        Me.GroupBox_Win7UAC_Group.Controls.Add(Me.GroupBox_Win7_UAC_Info)
        Me.GroupBox_Win7UAC_Group.Location = New System.Drawing.Point(6, 52)
        Me.GroupBox_Win7UAC_Group.Name = "GroupBox_Win7UAC_Group"
        Me.GroupBox_Win7UAC_Group.Size = New System.Drawing.Size(385, 338)
        Me.GroupBox_Win7UAC_Group.TabIndex = 28
        Me.GroupBox_Win7UAC_Group.TabStop = False
        Me.GroupBox_Win7UAC_Group.Text = "User Account Control"
        '
        'PictureBox7
        '
        Me.PictureBox7.Image = CType(resources.GetObject("PictureBox7.Image"), System.Drawing.Image)
        Me.PictureBox7.Location = New System.Drawing.Point(329, 17)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox7.TabIndex = 64
        Me.PictureBox7.TabStop = False
        '
        'Label_Win7UAC_Info
        '
        Me.Label_Win7UAC_Info.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.Label_Win7UAC_Info.Location = New System.Drawing.Point(6, 17)
        Me.Label_Win7UAC_Info.Name = "Label_Win7UAC_Info"
        Me.Label_Win7UAC_Info.Size = New System.Drawing.Size(317, 75)
        Me.Label_Win7UAC_Info.TabIndex = 63
        Me.Label_Win7UAC_Info.Text = resources.GetString("Label_Win7UAC_Info.Text")
        '
        'GroupBox_Win7Logon
        '
        Me.GroupBox_Win7Logon.Controls.Add(Me.LinkLabel_Win7LogonChanger)
        Me.GroupBox_Win7Logon.Controls.Add(Me.PictureBox_Win7Logon)
        Me.GroupBox_Win7Logon.Controls.Add(Me.Label_Win7Logon_Info)
        Me.GroupBox_Win7Logon.Location = New System.Drawing.Point(6, 211)
        Me.GroupBox_Win7Logon.Name = "GroupBox_Win7Logon"
        Me.GroupBox_Win7Logon.Size = New System.Drawing.Size(373, 121)
        Me.GroupBox_Win7Logon.TabIndex = 62
        Me.GroupBox_Win7Logon.TabStop = False
        Me.GroupBox_Win7Logon.Text = "Logon Screen"
        '
        'LinkLabel_Win7LogonChanger
        '
        Me.LinkLabel_Win7LogonChanger.AutoSize = True
        Me.LinkLabel_Win7LogonChanger.Location = New System.Drawing.Point(156, 102)
        Me.LinkLabel_Win7LogonChanger.Name = "LinkLabel_Win7LogonChanger"
        Me.LinkLabel_Win7LogonChanger.Size = New System.Drawing.Size(211, 13)
        Me.LinkLabel_Win7LogonChanger.TabIndex = 0
        Me.LinkLabel_Win7LogonChanger.TabStop = True
        Me.LinkLabel_Win7LogonChanger.Text = "http://tweaks.com/software/tweakslogon/"
        '
        'PictureBox_Win7Logon
        '
        Me.PictureBox_Win7Logon.Image = CType(resources.GetObject("PictureBox_Win7Logon.Image"), System.Drawing.Image)
        Me.PictureBox_Win7Logon.Location = New System.Drawing.Point(9, 20)
        Me.PictureBox_Win7Logon.Name = "PictureBox_Win7Logon"
        Me.PictureBox_Win7Logon.Size = New System.Drawing.Size(95, 70)
        Me.PictureBox_Win7Logon.TabIndex = 2
        Me.PictureBox_Win7Logon.TabStop = False
        '
        'Label_Win7Logon_Info
        '
        Me.Label_Win7Logon_Info.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.Label_Win7Logon_Info.Location = New System.Drawing.Point(110, 17)
        Me.Label_Win7Logon_Info.Name = "Label_Win7Logon_Info"
        Me.Label_Win7Logon_Info.Size = New System.Drawing.Size(257, 85)
        Me.Label_Win7Logon_Info.TabIndex = 1
        Me.Label_Win7Logon_Info.Text = resources.GetString("Label_Win7Logon_Info.Text")
        '
        'GroupBox_Win7_UAC_Info
        '
        Me.GroupBox_Win7_UAC_Info.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.GroupBox_Win7_UAC_Info.Controls.Add(Me.PictureBox_Win7UACFlag)
        Me.GroupBox_Win7_UAC_Info.Controls.Add(Me.Button_Win7_UAC)
        Me.GroupBox_Win7_UAC_Info.Controls.Add(Me.Label_Win7_UAC_Info)
        Me.GroupBox_Win7_UAC_Info.Location = New System.Drawing.Point(6, 95)
        Me.GroupBox_Win7_UAC_Info.Name = "GroupBox_Win7_UAC_Info"
        Me.GroupBox_Win7_UAC_Info.Size = New System.Drawing.Size(373, 110)
        Me.GroupBox_Win7_UAC_Info.TabIndex = 22
        Me.GroupBox_Win7_UAC_Info.TabStop = False
        Me.GroupBox_Win7_UAC_Info.Text = "Window 7/8 && 2008 R2/2012 UAC"
        '
        'PictureBox_Win7UACFlag
        '
        Me.PictureBox_Win7UACFlag.Image = CType(resources.GetObject("PictureBox_Win7UACFlag.Image"), System.Drawing.Image)
        Me.PictureBox_Win7UACFlag.Location = New System.Drawing.Point(68, 52)
        Me.PictureBox_Win7UACFlag.Name = "PictureBox_Win7UACFlag"
        Me.PictureBox_Win7UACFlag.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox_Win7UACFlag.TabIndex = 2
        Me.PictureBox_Win7UACFlag.TabStop = False
        '
        'Button_Win7_UAC
        '
        Me.Button_Win7_UAC.Location = New System.Drawing.Point(165, 59)
        Me.Button_Win7_UAC.Name = "Button_Win7_UAC"
        Me.Button_Win7_UAC.Size = New System.Drawing.Size(141, 45)
        Me.Button_Win7_UAC.TabIndex = 1
        Me.Button_Win7_UAC.Text = "Launch UAC Control!"
        Me.Button_Win7_UAC.UseVisualStyleBackColor = True
        '
        'Label_Win7_UAC_Info
        '
        Me.Label_Win7_UAC_Info.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.Label_Win7_UAC_Info.Location = New System.Drawing.Point(6, 17)
        Me.Label_Win7_UAC_Info.Name = "Label_Win7_UAC_Info"
        Me.Label_Win7_UAC_Info.Size = New System.Drawing.Size(361, 39)
        Me.Label_Win7_UAC_Info.TabIndex = 0
        Me.Label_Win7_UAC_Info.Text = "Windows 7, 8, Server 2008 R2 and 2012 have UAC controls similar to how LanreRio Tweake" & _
            "r provided it under Vista!"
        '
        'TabVistaSP1
        '
        Me.TabVistaSP1.Controls.Add(Me.GroupBox_Page_VistaSP1)
        Me.TabVistaSP1.Location = New System.Drawing.Point(4, 22)
        Me.TabVistaSP1.Name = "TabVistaSP1"
        Me.TabVistaSP1.Size = New System.Drawing.Size(406, 402)
        Me.TabVistaSP1.TabIndex = 11
        Me.TabVistaSP1.Text = "Vista SP1"
        Me.TabVistaSP1.UseVisualStyleBackColor = True
        '
        'GroupBox_Page_VistaSP1
        '
        Me.GroupBox_Page_VistaSP1.Controls.Add(Me.GroupBox_SP1_Search)
        Me.GroupBox_Page_VistaSP1.Controls.Add(Me.GroupBox_NetThrot)
        Me.GroupBox_Page_VistaSP1.Controls.Add(Me.Label_VistaSP1Info)
        Me.GroupBox_Page_VistaSP1.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox_Page_VistaSP1.Name = "GroupBox_Page_VistaSP1"
        Me.GroupBox_Page_VistaSP1.Size = New System.Drawing.Size(397, 396)
        Me.GroupBox_Page_VistaSP1.TabIndex = 8
        Me.GroupBox_Page_VistaSP1.TabStop = False
        Me.GroupBox_Page_VistaSP1.Text = "Windows Vista SP1 and Server 2008"
        Me.GroupBox_Page_VistaSP1.Visible = False
        '
        'GroupBox_SP1_Search
        '
        Me.GroupBox_SP1_Search.Controls.Add(Me.Button_SP1_SearchOff)
        Me.GroupBox_SP1_Search.Controls.Add(Me.Button_SP1_SearchOn)
        Me.GroupBox_SP1_Search.Controls.Add(Me.Label_SP1Search)
        Me.GroupBox_SP1_Search.Location = New System.Drawing.Point(6, 52)
        Me.GroupBox_SP1_Search.Name = "GroupBox_SP1_Search"
        Me.GroupBox_SP1_Search.Size = New System.Drawing.Size(385, 156)
        Me.GroupBox_SP1_Search.TabIndex = 16
        Me.GroupBox_SP1_Search.TabStop = False
        Me.GroupBox_SP1_Search.Text = "Search"
        '
        'Button_SP1_SearchOff
        '
        Me.Button_SP1_SearchOff.Location = New System.Drawing.Point(191, 125)
        Me.Button_SP1_SearchOff.Name = "Button_SP1_SearchOff"
        Me.Button_SP1_SearchOff.Size = New System.Drawing.Size(115, 25)
        Me.Button_SP1_SearchOff.TabIndex = 2
        Me.Button_SP1_SearchOff.Text = "Disable / Default"
        Me.Button_SP1_SearchOff.UseVisualStyleBackColor = True
        '
        'Button_SP1_SearchOn
        '
        Me.Button_SP1_SearchOn.Location = New System.Drawing.Point(70, 125)
        Me.Button_SP1_SearchOn.Name = "Button_SP1_SearchOn"
        Me.Button_SP1_SearchOn.Size = New System.Drawing.Size(115, 25)
        Me.Button_SP1_SearchOn.TabIndex = 1
        Me.Button_SP1_SearchOn.Text = "Enable Search"
        Me.Button_SP1_SearchOn.UseVisualStyleBackColor = True
        '
        'Label_SP1Search
        '
        Me.Label_SP1Search.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.Label_SP1Search.Location = New System.Drawing.Point(6, 17)
        Me.Label_SP1Search.Name = "Label_SP1Search"
        Me.Label_SP1Search.Size = New System.Drawing.Size(373, 105)
        Me.Label_SP1Search.TabIndex = 0
        Me.Label_SP1Search.Text = resources.GetString("Label_SP1Search.Text")
        '
        'GroupBox_NetThrot
        '
        Me.GroupBox_NetThrot.Controls.Add(Me.Label_NetThrot_Current)
        Me.GroupBox_NetThrot.Controls.Add(Me.TextBox_NetThrot)
        Me.GroupBox_NetThrot.Controls.Add(Me.Button_NetThrot_Apply)
        Me.GroupBox_NetThrot.Controls.Add(Me.ComboBox_SP1_NetThrot)
        Me.GroupBox_NetThrot.Controls.Add(Me.Label_WarnThrot)
        Me.GroupBox_NetThrot.Controls.Add(Me.Label_NetThrot)
        Me.GroupBox_NetThrot.Location = New System.Drawing.Point(6, 214)
        Me.GroupBox_NetThrot.Name = "GroupBox_NetThrot"
        Me.GroupBox_NetThrot.Size = New System.Drawing.Size(385, 176)
        Me.GroupBox_NetThrot.TabIndex = 15
        Me.GroupBox_NetThrot.TabStop = False
        Me.GroupBox_NetThrot.Text = "Network Throttle"
        '
        'Label_NetThrot_Current
        '
        Me.Label_NetThrot_Current.AutoSize = True
        Me.Label_NetThrot_Current.Location = New System.Drawing.Point(251, 152)
        Me.Label_NetThrot_Current.Name = "Label_NetThrot_Current"
        Me.Label_NetThrot_Current.Size = New System.Drawing.Size(85, 13)
        Me.Label_NetThrot_Current.TabIndex = 21
        Me.Label_NetThrot_Current.Text = "Current Setting:"
        '
        'TextBox_NetThrot
        '
        Me.TextBox_NetThrot.Enabled = False
        Me.TextBox_NetThrot.Location = New System.Drawing.Point(342, 149)
        Me.TextBox_NetThrot.Name = "TextBox_NetThrot"
        Me.TextBox_NetThrot.Size = New System.Drawing.Size(37, 21)
        Me.TextBox_NetThrot.TabIndex = 20
        '
        'Button_NetThrot_Apply
        '
        Me.Button_NetThrot_Apply.Location = New System.Drawing.Point(6, 145)
        Me.Button_NetThrot_Apply.Name = "Button_NetThrot_Apply"
        Me.Button_NetThrot_Apply.Size = New System.Drawing.Size(60, 25)
        Me.Button_NetThrot_Apply.TabIndex = 19
        Me.Button_NetThrot_Apply.Text = "Apply"
        Me.Button_NetThrot_Apply.UseVisualStyleBackColor = True
        '
        'ComboBox_SP1_NetThrot
        '
        Me.ComboBox_SP1_NetThrot.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_SP1_NetThrot.Items.AddRange(New Object() {"10% (Vista Default)", "20%", "30%", "40%", "50%", "60%", "70%", "80%", "90%"})
        Me.ComboBox_SP1_NetThrot.Location = New System.Drawing.Point(72, 148)
        Me.ComboBox_SP1_NetThrot.Name = "ComboBox_SP1_NetThrot"
        Me.ComboBox_SP1_NetThrot.Size = New System.Drawing.Size(126, 21)
        Me.ComboBox_SP1_NetThrot.TabIndex = 18
        '
        'Label_WarnThrot
        '
        Me.Label_WarnThrot.AutoSize = True
        Me.Label_WarnThrot.Font = New System.Drawing.Font("Tahoma", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label_WarnThrot.ForeColor = System.Drawing.Color.Red
        Me.Label_WarnThrot.Location = New System.Drawing.Point(204, 146)
        Me.Label_WarnThrot.Name = "Label_WarnThrot"
        Me.Label_WarnThrot.Size = New System.Drawing.Size(14, 19)
        Me.Label_WarnThrot.TabIndex = 17
        Me.Label_WarnThrot.Text = "!"
        '
        'Label_NetThrot
        '
        Me.Label_NetThrot.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.Label_NetThrot.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_NetThrot.Location = New System.Drawing.Point(6, 17)
        Me.Label_NetThrot.Name = "Label_NetThrot"
        Me.Label_NetThrot.Size = New System.Drawing.Size(373, 117)
        Me.Label_NetThrot.TabIndex = 0
        Me.Label_NetThrot.Text = resources.GetString("Label_NetThrot.Text")
        '
        'Label_VistaSP1Info
        '
        Me.Label_VistaSP1Info.AutoSize = True
        Me.Label_VistaSP1Info.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_VistaSP1Info.Location = New System.Drawing.Point(77, 17)
        Me.Label_VistaSP1Info.Name = "Label_VistaSP1Info"
        Me.Label_VistaSP1Info.Size = New System.Drawing.Size(241, 32)
        Me.Label_VistaSP1Info.TabIndex = 13
        Me.Label_VistaSP1Info.Text = "You must have Administrator rights" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "in order for these to work!"
        Me.Label_VistaSP1Info.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabServer
        '
        Me.TabServer.Controls.Add(Me.GroupBox_Page_2003)
        Me.TabServer.Location = New System.Drawing.Point(4, 22)
        Me.TabServer.Name = "TabServer"
        Me.TabServer.Size = New System.Drawing.Size(406, 402)
        Me.TabServer.TabIndex = 14
        Me.TabServer.Text = "Windows Server"
        Me.TabServer.UseVisualStyleBackColor = True
        '
        'GroupBox_Page_2003
        '
        Me.GroupBox_Page_2003.Controls.Add(Me.GroupBox_Shutdown)
        Me.GroupBox_Page_2003.Controls.Add(Me.Label_Server)
        Me.GroupBox_Page_2003.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox_Page_2003.Name = "GroupBox_Page_2003"
        Me.GroupBox_Page_2003.Size = New System.Drawing.Size(397, 396)
        Me.GroupBox_Page_2003.TabIndex = 15
        Me.GroupBox_Page_2003.TabStop = False
        Me.GroupBox_Page_2003.Text = "Windows Server 2003 / 2003 R2 and 2008 / 2008 R2"
        Me.GroupBox_Page_2003.Visible = False
        '
        'GroupBox_Shutdown
        '
        Me.GroupBox_Shutdown.Controls.Add(Me.Button_Shutdown_Restore)
        Me.GroupBox_Shutdown.Controls.Add(Me.Button_Shutdown_Remove)
        Me.GroupBox_Shutdown.Controls.Add(Me.PictureBox_Shutdown)
        Me.GroupBox_Shutdown.Controls.Add(Me.Label_Shutdown)
        Me.GroupBox_Shutdown.Location = New System.Drawing.Point(6, 52)
        Me.GroupBox_Shutdown.Name = "GroupBox_Shutdown"
        Me.GroupBox_Shutdown.Size = New System.Drawing.Size(385, 157)
        Me.GroupBox_Shutdown.TabIndex = 26
        Me.GroupBox_Shutdown.TabStop = False
        Me.GroupBox_Shutdown.Text = "Shutdown Prompt"
        '
        'Button_Shutdown_Restore
        '
        Me.Button_Shutdown_Restore.Location = New System.Drawing.Point(59, 111)
        Me.Button_Shutdown_Restore.Name = "Button_Shutdown_Restore"
        Me.Button_Shutdown_Restore.Size = New System.Drawing.Size(110, 25)
        Me.Button_Shutdown_Restore.TabIndex = 27
        Me.Button_Shutdown_Restore.Text = "Put it Back"
        '
        'Button_Shutdown_Remove
        '
        Me.Button_Shutdown_Remove.Location = New System.Drawing.Point(59, 80)
        Me.Button_Shutdown_Remove.Name = "Button_Shutdown_Remove"
        Me.Button_Shutdown_Remove.Size = New System.Drawing.Size(110, 25)
        Me.Button_Shutdown_Remove.TabIndex = 26
        Me.Button_Shutdown_Remove.Text = "Remove It!"
        '
        'PictureBox_Shutdown
        '
        Me.PictureBox_Shutdown.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox_Shutdown.Image = CType(resources.GetObject("PictureBox_Shutdown.Image"), System.Drawing.Image)
        Me.PictureBox_Shutdown.Location = New System.Drawing.Point(175, 69)
        Me.PictureBox_Shutdown.Name = "PictureBox_Shutdown"
        Me.PictureBox_Shutdown.Size = New System.Drawing.Size(138, 67)
        Me.PictureBox_Shutdown.TabIndex = 28
        Me.PictureBox_Shutdown.TabStop = False
        '
        'Label_Shutdown
        '
        Me.Label_Shutdown.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.Label_Shutdown.Location = New System.Drawing.Point(6, 17)
        Me.Label_Shutdown.Name = "Label_Shutdown"
        Me.Label_Shutdown.Size = New System.Drawing.Size(373, 60)
        Me.Label_Shutdown.TabIndex = 23
        Me.Label_Shutdown.Text = "This will disable/enable the dialog box that prompts you for the reason that you w" & _
            "ish to shut down or restart Windows Server 2003, Server 2003 R2, Server 2008, an" & _
            "d Server 2008 R2."
        '
        'Label_Server
        '
        Me.Label_Server.AutoSize = True
        Me.Label_Server.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Server.Location = New System.Drawing.Point(77, 17)
        Me.Label_Server.Name = "Label_Server"
        Me.Label_Server.Size = New System.Drawing.Size(241, 32)
        Me.Label_Server.TabIndex = 27
        Me.Label_Server.Text = "You must have Administrator rights" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "in order for these to work!"
        Me.Label_Server.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabSystemMisc
        '
        Me.TabSystemMisc.Controls.Add(Me.GroupBox_Page_SystemMisc)
        Me.TabSystemMisc.Location = New System.Drawing.Point(4, 22)
        Me.TabSystemMisc.Name = "TabSystemMisc"
        Me.TabSystemMisc.Size = New System.Drawing.Size(406, 402)
        Me.TabSystemMisc.TabIndex = 7
        Me.TabSystemMisc.Text = "System Misc"
        Me.TabSystemMisc.UseVisualStyleBackColor = True
        '
        'GroupBox_Page_SystemMisc
        '
        Me.GroupBox_Page_SystemMisc.Controls.Add(Me.GroupBox_AU_Minor)
        Me.GroupBox_Page_SystemMisc.Controls.Add(Me.GroupBox_WU)
        Me.GroupBox_Page_SystemMisc.Controls.Add(Me.Label_AdminMisc1)
        Me.GroupBox_Page_SystemMisc.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox_Page_SystemMisc.Name = "GroupBox_Page_SystemMisc"
        Me.GroupBox_Page_SystemMisc.Size = New System.Drawing.Size(397, 396)
        Me.GroupBox_Page_SystemMisc.TabIndex = 2
        Me.GroupBox_Page_SystemMisc.TabStop = False
        Me.GroupBox_Page_SystemMisc.Text = "System Misc"
        Me.GroupBox_Page_SystemMisc.Visible = False
        '
        'GroupBox_AU_Minor
        '
        Me.GroupBox_AU_Minor.Controls.Add(Me.Label_AU_Minor_Info)
        Me.GroupBox_AU_Minor.Controls.Add(Me.Button_AU_Minor_Disable)
        Me.GroupBox_AU_Minor.Controls.Add(Me.Button_AU_Minor_Enable)
        Me.GroupBox_AU_Minor.Location = New System.Drawing.Point(6, 229)
        Me.GroupBox_AU_Minor.Name = "GroupBox_AU_Minor"
        Me.GroupBox_AU_Minor.Size = New System.Drawing.Size(385, 122)
        Me.GroupBox_AU_Minor.TabIndex = 60
        Me.GroupBox_AU_Minor.TabStop = False
        Me.GroupBox_AU_Minor.Text = "Install Minor Updates"
        '
        'Label_AU_Minor_Info
        '
        Me.Label_AU_Minor_Info.Location = New System.Drawing.Point(6, 17)
        Me.Label_AU_Minor_Info.Name = "Label_AU_Minor_Info"
        Me.Label_AU_Minor_Info.Size = New System.Drawing.Size(373, 60)
        Me.Label_AU_Minor_Info.TabIndex = 2
        Me.Label_AU_Minor_Info.Text = "If you have Automatic Updates configured to automatically download but *not* inst" & _
            "all system updates, you can tell Windows to immediately install the minor update" & _
            "s that don't require a reboot."
        '
        'Button_AU_Minor_Disable
        '
        Me.Button_AU_Minor_Disable.Location = New System.Drawing.Point(115, 80)
        Me.Button_AU_Minor_Disable.Name = "Button_AU_Minor_Disable"
        Me.Button_AU_Minor_Disable.Size = New System.Drawing.Size(100, 25)
        Me.Button_AU_Minor_Disable.TabIndex = 1
        Me.Button_AU_Minor_Disable.Text = "Disable / Default"
        Me.Button_AU_Minor_Disable.UseVisualStyleBackColor = True
        '
        'Button_AU_Minor_Enable
        '
        Me.Button_AU_Minor_Enable.Location = New System.Drawing.Point(6, 80)
        Me.Button_AU_Minor_Enable.Name = "Button_AU_Minor_Enable"
        Me.Button_AU_Minor_Enable.Size = New System.Drawing.Size(100, 25)
        Me.Button_AU_Minor_Enable.TabIndex = 0
        Me.Button_AU_Minor_Enable.Text = "Enable"
        Me.Button_AU_Minor_Enable.UseVisualStyleBackColor = True
        '
        'GroupBox_WU
        '
        Me.GroupBox_WU.Controls.Add(Me.PictureBox_WindowsUpdates)
        Me.GroupBox_WU.Controls.Add(Me.Button_WAU_Disable)
        Me.GroupBox_WU.Controls.Add(Me.Button_WAU_Enable)
        Me.GroupBox_WU.Controls.Add(Me.Label_WAU)
        Me.GroupBox_WU.Location = New System.Drawing.Point(6, 52)
        Me.GroupBox_WU.Name = "GroupBox_WU"
        Me.GroupBox_WU.Size = New System.Drawing.Size(385, 171)
        Me.GroupBox_WU.TabIndex = 59
        Me.GroupBox_WU.TabStop = False
        Me.GroupBox_WU.Text = "Automatic Updates"
        '
        'PictureBox_WindowsUpdates
        '
        Me.PictureBox_WindowsUpdates.Image = CType(resources.GetObject("PictureBox_WindowsUpdates.Image"), System.Drawing.Image)
        Me.PictureBox_WindowsUpdates.Location = New System.Drawing.Point(331, 17)
        Me.PictureBox_WindowsUpdates.Name = "PictureBox_WindowsUpdates"
        Me.PictureBox_WindowsUpdates.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox_WindowsUpdates.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox_WindowsUpdates.TabIndex = 3
        Me.PictureBox_WindowsUpdates.TabStop = False
        '
        'Button_WAU_Disable
        '
        Me.Button_WAU_Disable.Location = New System.Drawing.Point(6, 140)
        Me.Button_WAU_Disable.Name = "Button_WAU_Disable"
        Me.Button_WAU_Disable.Size = New System.Drawing.Size(100, 25)
        Me.Button_WAU_Disable.TabIndex = 2
        Me.Button_WAU_Disable.Text = "Disable"
        Me.Button_WAU_Disable.UseVisualStyleBackColor = True
        '
        'Button_WAU_Enable
        '
        Me.Button_WAU_Enable.Location = New System.Drawing.Point(115, 140)
        Me.Button_WAU_Enable.Name = "Button_WAU_Enable"
        Me.Button_WAU_Enable.Size = New System.Drawing.Size(100, 25)
        Me.Button_WAU_Enable.TabIndex = 1
        Me.Button_WAU_Enable.Text = "Enable / Default"
        Me.Button_WAU_Enable.UseVisualStyleBackColor = True
        '
        'Label_WAU
        '
        Me.Label_WAU.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.Label_WAU.Location = New System.Drawing.Point(6, 17)
        Me.Label_WAU.Name = "Label_WAU"
        Me.Label_WAU.Size = New System.Drawing.Size(319, 80)
        Me.Label_WAU.TabIndex = 0
        Me.Label_WAU.Text = resources.GetString("Label_WAU.Text")
        '
        'Label_AdminMisc1
        '
        Me.Label_AdminMisc1.AutoSize = True
        Me.Label_AdminMisc1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_AdminMisc1.Location = New System.Drawing.Point(77, 17)
        Me.Label_AdminMisc1.Name = "Label_AdminMisc1"
        Me.Label_AdminMisc1.Size = New System.Drawing.Size(241, 32)
        Me.Label_AdminMisc1.TabIndex = 53
        Me.Label_AdminMisc1.Text = "You must have Administrator rights" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "in order for these to work!"
        Me.Label_AdminMisc1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabSystemMisc2
        '
        Me.TabSystemMisc2.Controls.Add(Me.GroupBox_Page_SystemMisc2)
        Me.TabSystemMisc2.Location = New System.Drawing.Point(4, 22)
        Me.TabSystemMisc2.Name = "TabSystemMisc2"
        Me.TabSystemMisc2.Size = New System.Drawing.Size(406, 402)
        Me.TabSystemMisc2.TabIndex = 33
        Me.TabSystemMisc2.Text = "System Misc II"
        Me.TabSystemMisc2.UseVisualStyleBackColor = True
        '
        'GroupBox_Page_SystemMisc2
        '
        Me.GroupBox_Page_SystemMisc2.Controls.Add(Me.GroupBox_ClearType_Login)
        Me.GroupBox_Page_SystemMisc2.Controls.Add(Me.GroupBox_SystemHibernation)
        Me.GroupBox_Page_SystemMisc2.Controls.Add(Me.GroupBox_UAC_Shares)
        Me.GroupBox_Page_SystemMisc2.Controls.Add(Me.Label_AdminMisc2)
        Me.GroupBox_Page_SystemMisc2.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox_Page_SystemMisc2.Name = "GroupBox_Page_SystemMisc2"
        Me.GroupBox_Page_SystemMisc2.Size = New System.Drawing.Size(397, 396)
        Me.GroupBox_Page_SystemMisc2.TabIndex = 3
        Me.GroupBox_Page_SystemMisc2.TabStop = False
        Me.GroupBox_Page_SystemMisc2.Text = "System Misc II"
        Me.GroupBox_Page_SystemMisc2.Visible = False
        '
        'GroupBox_ClearType_Login
        '
        Me.GroupBox_ClearType_Login.Controls.Add(Me.Button_ClearType_Disable)
        Me.GroupBox_ClearType_Login.Controls.Add(Me.Button_ClearType_Enable)
        Me.GroupBox_ClearType_Login.Controls.Add(Me.Label_ClearType_Login)
        Me.GroupBox_ClearType_Login.Location = New System.Drawing.Point(6, 247)
        Me.GroupBox_ClearType_Login.Name = "GroupBox_ClearType_Login"
        Me.GroupBox_ClearType_Login.Size = New System.Drawing.Size(385, 90)
        Me.GroupBox_ClearType_Login.TabIndex = 61
        Me.GroupBox_ClearType_Login.TabStop = False
        Me.GroupBox_ClearType_Login.Text = "ClearType on Login Screen"
        '
        'Button_ClearType_Disable
        '
        Me.Button_ClearType_Disable.Location = New System.Drawing.Point(115, 59)
        Me.Button_ClearType_Disable.Name = "Button_ClearType_Disable"
        Me.Button_ClearType_Disable.Size = New System.Drawing.Size(100, 25)
        Me.Button_ClearType_Disable.TabIndex = 3
        Me.Button_ClearType_Disable.Text = "Default / Disable"
        Me.Button_ClearType_Disable.UseVisualStyleBackColor = True
        '
        'Button_ClearType_Enable
        '
        Me.Button_ClearType_Enable.Location = New System.Drawing.Point(12, 59)
        Me.Button_ClearType_Enable.Name = "Button_ClearType_Enable"
        Me.Button_ClearType_Enable.Size = New System.Drawing.Size(100, 25)
        Me.Button_ClearType_Enable.TabIndex = 2
        Me.Button_ClearType_Enable.Text = "Enable"
    End Sub
End Class
