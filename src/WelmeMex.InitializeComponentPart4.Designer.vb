Option Strict On
Option Explicit On


Partial Public Class WelmeMex
    Inherits System.Windows.Forms.Form


#Region "Window Class"

    <Global.System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(WelmeMex))
        Me.GroupBox_MenuDelay.Location = New System.Drawing.Point(6, 203)
        Me.GroupBox_MenuDelay.Name = "GroupBox_MenuDelay"
        Me.GroupBox_MenuDelay.Size = New System.Drawing.Size(351, 107)
        Me.GroupBox_MenuDelay.TabIndex = 19
        Me.GroupBox_MenuDelay.TabStop = False
        Me.GroupBox_MenuDelay.Text = "Menu Delay"
        '
        'Label_Delay
        '
        Me.Label_Delay.Location = New System.Drawing.Point(6, 17)
        Me.Label_Delay.Name = "Label_Delay"
        Me.Label_Delay.Size = New System.Drawing.Size(339, 57)
        Me.Label_Delay.TabIndex = 3
        Me.Label_Delay.Text = "This adjust the menu delay for items such as the Start Menu." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "The lower the number, th" & _
            "e quicker menus and sub-menus appear."
        '
        'Button_DelayApply
        '
        Me.Button_DelayApply.Location = New System.Drawing.Point(46, 77)
        Me.Button_DelayApply.Name = "Button_DelayApply"
        Me.Button_DelayApply.Size = New System.Drawing.Size(75, 24)
        Me.Button_DelayApply.TabIndex = 1
        Me.Button_DelayApply.Text = "Apply"
        Me.Button_DelayApply.UseVisualStyleBackColor = True
        '
        'ComboBox_Delay
        '
        Me.ComboBox_Delay.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Delay.Items.AddRange(New Object() {"0ms - No Delay", "400ms - Default", "1000ms - 1 Second", "5000ms - 5 Seconds"})
        Me.ComboBox_Delay.Location = New System.Drawing.Point(127, 77)
        Me.ComboBox_Delay.Name = "ComboBox_Delay"
        Me.ComboBox_Delay.Size = New System.Drawing.Size(158, 21)
        Me.ComboBox_Delay.TabIndex = 0
        '
        'GroupBox_Documents
        '
        Me.GroupBox_Documents.Controls.Add(Me.PictureBox_StartMenu)
        Me.GroupBox_Documents.Controls.Add(Me.Label_Documents)
        Me.GroupBox_Documents.Controls.Add(Me.Button_DocOn)
        Me.GroupBox_Documents.Controls.Add(Me.Button_DocOff)
        Me.GroupBox_Documents.Location = New System.Drawing.Point(6, 52)
        Me.GroupBox_Documents.Name = "GroupBox_Documents"
        Me.GroupBox_Documents.Size = New System.Drawing.Size(351, 146)
        Me.GroupBox_Documents.TabIndex = 18
        Me.GroupBox_Documents.TabStop = False
        Me.GroupBox_Documents.Text = "Documents"
        '
        'PictureBox_StartMenu
        '
        Me.PictureBox_StartMenu.Image = CType(resources.GetObject("PictureBox_StartMenu.Image"), System.Drawing.Image)
        Me.PictureBox_StartMenu.Location = New System.Drawing.Point(291, 90)
        Me.PictureBox_StartMenu.Name = "PictureBox_StartMenu"
        Me.PictureBox_StartMenu.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox_StartMenu.TabIndex = 3
        Me.PictureBox_StartMenu.TabStop = False
        '
        'Label_Documents
        '
        Me.Label_Documents.Location = New System.Drawing.Point(6, 17)
        Me.Label_Documents.Name = "Label_Documents"
        Me.Label_Documents.Size = New System.Drawing.Size(339, 80)
        Me.Label_Documents.TabIndex = 2
        Me.Label_Documents.Text = "This can disable or re-enable the Documents folder on the Classic Start Menu." & _
            Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "You may need to log off and" & _
            " then back on so that Explorer can be re-loaded for the change to take effect."
        '
        'Button_DocOn
        '
        Me.Button_DocOn.Location = New System.Drawing.Point(165, 115)
        Me.Button_DocOn.Name = "Button_DocOn"
        Me.Button_DocOn.Size = New System.Drawing.Size(120, 25)
        Me.Button_DocOn.TabIndex = 1
        Me.Button_DocOn.Text = "Default / Put it Back!"
        Me.Button_DocOn.UseVisualStyleBackColor = True
        '
        'Button_DocOff
        '
        Me.Button_DocOff.Location = New System.Drawing.Point(39, 115)
        Me.Button_DocOff.Name = "Button_DocOff"
        Me.Button_DocOff.Size = New System.Drawing.Size(120, 25)
        Me.Button_DocOff.TabIndex = 0
        Me.Button_DocOff.Text = "Remove It!"
        Me.Button_DocOff.UseVisualStyleBackColor = True
        '
        'Label_StartMenu
        '
        Me.Label_StartMenu.AutoSize = True
        Me.Label_StartMenu.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_StartMenu.Location = New System.Drawing.Point(75, 17)
        Me.Label_StartMenu.Name = "Label_StartMenu"
        Me.Label_StartMenu.Size = New System.Drawing.Size(217, 32)
        Me.Label_StartMenu.TabIndex = 17
        Me.Label_StartMenu.Text = "This is for the user account that" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "is logged in right now."
        Me.Label_StartMenu.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabIE
        '
        Me.TabIE.Controls.Add(Me.GroupBox_Page_IE)
        Me.TabIE.Location = New System.Drawing.Point(4, 22)
        Me.TabIE.Name = "TabIE"
        Me.TabIE.Size = New System.Drawing.Size(353, 402)
        Me.TabIE.TabIndex = 12
        Me.TabIE.Text = "Internet Explorer"
        Me.TabIE.UseVisualStyleBackColor = True
        '
        'GroupBox_Page_IE
        '
        Me.GroupBox_Page_IE.Controls.Add(Me.GroupBox_IE7_Search)
        Me.GroupBox_Page_IE.Controls.Add(Me.GroupBox_IE7)
        Me.GroupBox_Page_IE.Controls.Add(Me.Label_IE7_Top)
        Me.GroupBox_Page_IE.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox_Page_IE.Name = "GroupBox_Page_IE"
        Me.GroupBox_Page_IE.Size = New System.Drawing.Size(363, 396)
        Me.GroupBox_Page_IE.TabIndex = 0
        Me.GroupBox_Page_IE.TabStop = False
        Me.GroupBox_Page_IE.Text = "Internet Explorer 7"
        '
        'GroupBox_IE7_Search
        '
        Me.GroupBox_IE7_Search.Controls.Add(Me.Button_IE7_SearchReplace)
        Me.GroupBox_IE7_Search.Controls.Add(Me.Button_IE_SearchRemove)
        Me.GroupBox_IE7_Search.Controls.Add(Me.Label_IE7_Search)
        Me.GroupBox_IE7_Search.Location = New System.Drawing.Point(6, 289)
        Me.GroupBox_IE7_Search.Name = "GroupBox_IE7_Search"
        Me.GroupBox_IE7_Search.Size = New System.Drawing.Size(351, 101)
        Me.GroupBox_IE7_Search.TabIndex = 7
        Me.GroupBox_IE7_Search.TabStop = False
        Me.GroupBox_IE7_Search.Text = "Search Box"
        '
        'Button_IE7_SearchReplace
        '
        Me.Button_IE7_SearchReplace.Location = New System.Drawing.Point(174, 70)
        Me.Button_IE7_SearchReplace.Name = "Button_IE7_SearchReplace"
        Me.Button_IE7_SearchReplace.Size = New System.Drawing.Size(120, 25)
        Me.Button_IE7_SearchReplace.TabIndex = 2
        Me.Button_IE7_SearchReplace.Text = "Default / Put it Back!"
        Me.Button_IE7_SearchReplace.UseVisualStyleBackColor = True
        '
        'Button_IE_SearchRemove
        '
        Me.Button_IE_SearchRemove.Location = New System.Drawing.Point(29, 70)
        Me.Button_IE_SearchRemove.Name = "Button_IE_SearchRemove"
        Me.Button_IE_SearchRemove.Size = New System.Drawing.Size(120, 25)
        Me.Button_IE_SearchRemove.TabIndex = 1
        Me.Button_IE_SearchRemove.Text = "Remove it!"
        Me.Button_IE_SearchRemove.UseVisualStyleBackColor = True
        '
        'Label_IE7_Search
        '
        Me.Label_IE7_Search.Location = New System.Drawing.Point(6, 17)
        Me.Label_IE7_Search.Name = "Label_IE7_Search"
        Me.Label_IE7_Search.Size = New System.Drawing.Size(339, 46)
        Me.Label_IE7_Search.TabIndex = 0
        Me.Label_IE7_Search.Text = "This can remove or replace the Search box in Internet Explorer 7."
        '
        'GroupBox_IE7
        '
        Me.GroupBox_IE7.Controls.Add(Me.Button_IE7_Top)
        Me.GroupBox_IE7.Controls.Add(Me.Button_IE7_Reset)
        Me.GroupBox_IE7.Controls.Add(Me.PictureBoxIE7)
        Me.GroupBox_IE7.Controls.Add(Me.PictureBox_IETop)
        Me.GroupBox_IE7.Controls.Add(Me.Label_IE7_Info)
        Me.GroupBox_IE7.Location = New System.Drawing.Point(6, 52)
        Me.GroupBox_IE7.Name = "GroupBox_IE7"
        Me.GroupBox_IE7.Size = New System.Drawing.Size(351, 231)
        Me.GroupBox_IE7.TabIndex = 6
        Me.GroupBox_IE7.TabStop = False
        Me.GroupBox_IE7.Text = "File Menu"
        '
        'Button_IE7_Top
        '
        Me.Button_IE7_Top.Location = New System.Drawing.Point(29, 200)
        Me.Button_IE7_Top.Name = "Button_IE7_Top"
        Me.Button_IE7_Top.Size = New System.Drawing.Size(120, 25)
        Me.Button_IE7_Top.TabIndex = 3
        Me.Button_IE7_Top.Text = "Put on Top"
        Me.Button_IE7_Top.UseVisualStyleBackColor = True
        '
        'Button_IE7_Reset
        '
        Me.Button_IE7_Reset.Location = New System.Drawing.Point(174, 200)
        Me.Button_IE7_Reset.Name = "Button_IE7_Reset"
        Me.Button_IE7_Reset.Size = New System.Drawing.Size(120, 25)
        Me.Button_IE7_Reset.TabIndex = 4
        Me.Button_IE7_Reset.Text = "Default / Bottom"
        Me.Button_IE7_Reset.UseVisualStyleBackColor = True
        '
        'PictureBoxIE7
        '
        Me.PictureBoxIE7.Image = CType(resources.GetObject("PictureBoxIE7.Image"), System.Drawing.Image)
        Me.PictureBoxIE7.Location = New System.Drawing.Point(49, 20)
        Me.PictureBoxIE7.Name = "PictureBoxIE7"
        Me.PictureBoxIE7.Size = New System.Drawing.Size(48, 48)
        Me.PictureBoxIE7.TabIndex = 0
        Me.PictureBoxIE7.TabStop = False
        '
        'PictureBox_IETop
        '
        Me.PictureBox_IETop.Image = CType(resources.GetObject("PictureBox_IETop.Image"), System.Drawing.Image)
        Me.PictureBox_IETop.Location = New System.Drawing.Point(139, 19)
        Me.PictureBox_IETop.Name = "PictureBox_IETop"
        Me.PictureBox_IETop.Size = New System.Drawing.Size(162, 55)
        Me.PictureBox_IETop.TabIndex = 1
        Me.PictureBox_IETop.TabStop = False
        '
        'Label_IE7_Info
        '
        Me.Label_IE7_Info.Location = New System.Drawing.Point(6, 92)
        Me.Label_IE7_Info.Name = "Label_IE7_Info"
        Me.Label_IE7_Info.Size = New System.Drawing.Size(339, 104)
        Me.Label_IE7_Info.TabIndex = 2
        Me.Label_IE7_Info.Text = resources.GetString("Label_IE7_Info.Text")
        '
        'Label_IE7_Top
        '
        Me.Label_IE7_Top.AutoSize = True
        Me.Label_IE7_Top.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_IE7_Top.Location = New System.Drawing.Point(75, 17)
        Me.Label_IE7_Top.Name = "Label_IE7_Top"
        Me.Label_IE7_Top.Size = New System.Drawing.Size(217, 32)
        Me.Label_IE7_Top.TabIndex = 5
        Me.Label_IE7_Top.Text = "This is for the user account that" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "is logged in right now."
        Me.Label_IE7_Top.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabMail
        '
        Me.TabMail.Controls.Add(Me.GroupBox_Page_Mail)
        Me.TabMail.Location = New System.Drawing.Point(4, 22)
        Me.TabMail.Name = "TabMail"
        Me.TabMail.Size = New System.Drawing.Size(353, 402)
        Me.TabMail.TabIndex = 7
        Me.TabMail.Text = "Windows Mail"
        Me.TabMail.UseVisualStyleBackColor = True
        '
        'TabNetwork
        '
        Me.TabNetwork.Controls.Add(Me.GroupBox_Page_Network)
        Me.TabNetwork.Location = New System.Drawing.Point(4, 22)
        Me.TabNetwork.Name = "TabNetwork"
        Me.TabNetwork.Size = New System.Drawing.Size(353, 402)
        Me.TabNetwork.TabIndex = 9
        Me.TabNetwork.Text = "TCP/IP Settings"
        Me.TabNetwork.UseVisualStyleBackColor = True
        '
        'Tab2003
        '
        Me.Tab2003.Controls.Add(Me.GroupBox_Page_2003)
        Me.Tab2003.Location = New System.Drawing.Point(4, 22)
        Me.Tab2003.Name = "Tab2003"
        Me.Tab2003.Size = New System.Drawing.Size(353, 402)
        Me.Tab2003.TabIndex = 16
        Me.Tab2003.Text = "Windows 2003"
        Me.Tab2003.UseVisualStyleBackColor = True
        '
        'GroupBox_Page_2003
        '
        Me.GroupBox_Page_2003.Controls.Add(Me.GroupBox_Shutdown)
        Me.GroupBox_Page_2003.Controls.Add(Me.Label_2003)
        Me.GroupBox_Page_2003.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox_Page_2003.Name = "GroupBox_Page_2003"
        Me.GroupBox_Page_2003.Size = New System.Drawing.Size(363, 396)
        Me.GroupBox_Page_2003.TabIndex = 14
        Me.GroupBox_Page_2003.TabStop = False
        Me.GroupBox_Page_2003.Text = "Windows 2003"
        Me.GroupBox_Page_2003.Visible = False
        '
        'GroupBox_Shutdown
        '
        Me.GroupBox_Shutdown.Controls.Add(Me.PictureBox_Shutdown)
        Me.GroupBox_Shutdown.Controls.Add(Me.Label_Shutdown)
        Me.GroupBox_Shutdown.Controls.Add(Me.Button_Shutdown_Remove)
        Me.GroupBox_Shutdown.Controls.Add(Me.Button_Shutdown_Restore)
        Me.GroupBox_Shutdown.Location = New System.Drawing.Point(6, 52)
        Me.GroupBox_Shutdown.Name = "GroupBox_Shutdown"
        Me.GroupBox_Shutdown.Size = New System.Drawing.Size(351, 157)
        Me.GroupBox_Shutdown.TabIndex = 26
        Me.GroupBox_Shutdown.TabStop = False
        Me.GroupBox_Shutdown.Text = "Shutdown Prompt"
        '
        'PictureBox_Shutdown
        '
        Me.PictureBox_Shutdown.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox_Shutdown.Image = CType(resources.GetObject("PictureBox_Shutdown.Image"), System.Drawing.Image)
        Me.PictureBox_Shutdown.Location = New System.Drawing.Point(151, 69)
        Me.PictureBox_Shutdown.Name = "PictureBox_Shutdown"
        Me.PictureBox_Shutdown.Size = New System.Drawing.Size(138, 67)
        Me.PictureBox_Shutdown.TabIndex = 28
        Me.PictureBox_Shutdown.TabStop = False
        '
        'Label_Shutdown
        '
        Me.Label_Shutdown.Location = New System.Drawing.Point(6, 17)
        Me.Label_Shutdown.Name = "Label_Shutdown"
        Me.Label_Shutdown.Size = New System.Drawing.Size(339, 40)
        Me.Label_Shutdown.TabIndex = 23
        Me.Label_Shutdown.Text = "This will disable/enable the dialog box that prompts you for the reason that you " & _
            "wish to shut down or restart Windows Server 2003."
        '
        'Button_Shutdown_Remove
        '
        Me.Button_Shutdown_Remove.Location = New System.Drawing.Point(45, 80)
        Me.Button_Shutdown_Remove.Name = "Button_Shutdown_Remove"
        Me.Button_Shutdown_Remove.Size = New System.Drawing.Size(100, 25)
        Me.Button_Shutdown_Remove.TabIndex = 26
        Me.Button_Shutdown_Remove.Text = "Remove It!"
        '
        'Button_Shutdown_Restore
        '
        Me.Button_Shutdown_Restore.Location = New System.Drawing.Point(45, 111)
        Me.Button_Shutdown_Restore.Name = "Button_Shutdown_Restore"
        Me.Button_Shutdown_Restore.Size = New System.Drawing.Size(100, 25)
        Me.Button_Shutdown_Restore.TabIndex = 27
        Me.Button_Shutdown_Restore.Text = "Put it Back"
        '
        'Label_2003
        '
        Me.Label_2003.AutoSize = True
        Me.Label_2003.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_2003.Location = New System.Drawing.Point(60, 17)
        Me.Label_2003.Name = "Label_2003"
        Me.Label_2003.Size = New System.Drawing.Size(241, 32)
        Me.Label_2003.TabIndex = 27
        Me.Label_2003.Text = "You must have Administrator rights" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "in order for these to work!"
        Me.Label_2003.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabMoreTools
        '
        Me.TabMoreTools.Controls.Add(Me.GroupBox_Page_MoreTools)
        Me.TabMoreTools.Location = New System.Drawing.Point(4, 22)
        Me.TabMoreTools.Name = "TabMoreTools"
        Me.TabMoreTools.Size = New System.Drawing.Size(353, 402)
        Me.TabMoreTools.TabIndex = 21
        Me.TabMoreTools.Text = "More Tools"
        Me.TabMoreTools.UseVisualStyleBackColor = True
        '
        'GroupBox_Page_MoreTools
        '
        Me.GroupBox_Page_MoreTools.Controls.Add(Me.GroupBox_MT_Info)
        Me.GroupBox_Page_MoreTools.Controls.Add(Me.Label_MT_Admin)
        Me.GroupBox_Page_MoreTools.Controls.Add(Me.GroupBox_MT_GPE)
        Me.GroupBox_Page_MoreTools.Controls.Add(Me.GroupBox_MT_IE)
        Me.GroupBox_Page_MoreTools.Controls.Add(Me.GroupBox_MT_MSConfig)
        Me.GroupBox_Page_MoreTools.Controls.Add(Me.GroupBox_MT_PerformanceOptions)
        Me.GroupBox_Page_MoreTools.Controls.Add(Me.GroupBox_MT_Sound)
        Me.GroupBox_Page_MoreTools.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox_Page_MoreTools.Name = "GroupBox_Page_MoreTools"
        Me.GroupBox_Page_MoreTools.Size = New System.Drawing.Size(363, 396)
        Me.GroupBox_Page_MoreTools.TabIndex = 0
        Me.GroupBox_Page_MoreTools.TabStop = False
        Me.GroupBox_Page_MoreTools.Text = "More Tools"
        '
        'GroupBox_MT_Info
        '
        Me.GroupBox_MT_Info.Controls.Add(Me.Label_MT_Info)
        Me.GroupBox_MT_Info.Location = New System.Drawing.Point(6, 52)
        Me.GroupBox_MT_Info.Name = "GroupBox_MT_Info"
        Me.GroupBox_MT_Info.Size = New System.Drawing.Size(351, 33)
        Me.GroupBox_MT_Info.TabIndex = 29
        Me.GroupBox_MT_Info.TabStop = False
        '
        'Label_MT_Info
        '
        Me.Label_MT_Info.Location = New System.Drawing.Point(6, 12)
        Me.Label_MT_Info.Name = "Label_MT_Info"
        Me.Label_MT_Info.Size = New System.Drawing.Size(339, 14)
        Me.Label_MT_Info.TabIndex = 0
        Me.Label_MT_Info.Text = "These are programs and tools that are already on your computer."
        '
        'Label_MT_Admin
        '
        Me.Label_MT_Admin.AutoSize = True
        Me.Label_MT_Admin.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_MT_Admin.Location = New System.Drawing.Point(60, 17)
        Me.Label_MT_Admin.Name = "Label_MT_Admin"
        Me.Label_MT_Admin.Size = New System.Drawing.Size(241, 32)
        Me.Label_MT_Admin.TabIndex = 28
        Me.Label_MT_Admin.Text = "You must have Administrator rights" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "in order for these to work!"
        Me.Label_MT_Admin.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox_MT_GPE
        '
        Me.GroupBox_MT_GPE.Controls.Add(Me.Label_MT_GPE)
        Me.GroupBox_MT_GPE.Controls.Add(Me.Button_MT_GPE)
        Me.GroupBox_MT_GPE.Location = New System.Drawing.Point(6, 217)
        Me.GroupBox_MT_GPE.Name = "GroupBox_MT_GPE"
        Me.GroupBox_MT_GPE.Size = New System.Drawing.Size(351, 53)
        Me.GroupBox_MT_GPE.TabIndex = 9
        Me.GroupBox_MT_GPE.TabStop = False
        Me.GroupBox_MT_GPE.Text = "Group Policy Object Editor"
        '
        'Label_MT_GPE
        '
        Me.Label_MT_GPE.Location = New System.Drawing.Point(137, 17)
        Me.Label_MT_GPE.Name = "Label_MT_GPE"
        Me.Label_MT_GPE.Size = New System.Drawing.Size(208, 33)
        Me.Label_MT_GPE.TabIndex = 5
        Me.Label_MT_GPE.Text = "Change advanced settings." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(This doesn't work on XP Home)"
        '
        'Button_MT_GPE
        '
        Me.Button_MT_GPE.Location = New System.Drawing.Point(6, 20)
        Me.Button_MT_GPE.Name = "Button_MT_GPE"
        Me.Button_MT_GPE.Size = New System.Drawing.Size(125, 25)
        Me.Button_MT_GPE.TabIndex = 4
        Me.Button_MT_GPE.Text = "Group Policy Editor"
        Me.Button_MT_GPE.UseVisualStyleBackColor = True
        '
        'GroupBox_MT_IE
        '
        Me.GroupBox_MT_IE.Controls.Add(Me.Label_MT_IE)
        Me.GroupBox_MT_IE.Controls.Add(Me.Button_MT_IE)
        Me.GroupBox_MT_IE.Location = New System.Drawing.Point(6, 96)
        Me.GroupBox_MT_IE.Name = "GroupBox_MT_IE"
        Me.GroupBox_MT_IE.Size = New System.Drawing.Size(351, 55)
        Me.GroupBox_MT_IE.TabIndex = 8
        Me.GroupBox_MT_IE.TabStop = False
        Me.GroupBox_MT_IE.Text = "Internet Options"
        '
        'Label_MT_IE
        '
        Me.Label_MT_IE.Location = New System.Drawing.Point(137, 17)
        Me.Label_MT_IE.Name = "Label_MT_IE"
        Me.Label_MT_IE.Size = New System.Drawing.Size(208, 35)
        Me.Label_MT_IE.TabIndex = 3
        Me.Label_MT_IE.Text = "Change Internet Explorer settings."
        '
        'Button_MT_IE
        '
        Me.Button_MT_IE.Location = New System.Drawing.Point(6, 19)
        Me.Button_MT_IE.Name = "Button_MT_IE"
        Me.Button_MT_IE.Size = New System.Drawing.Size(125, 25)
        Me.Button_MT_IE.TabIndex = 2
        Me.Button_MT_IE.Text = "IE Settings"
        Me.Button_MT_IE.UseVisualStyleBackColor = True
        '
        'GroupBox_MT_MSConfig
        '
        Me.GroupBox_MT_MSConfig.Controls.Add(Me.Label_MT_MSConfig)
        Me.GroupBox_MT_MSConfig.Controls.Add(Me.Button_MT_MSConfig)
        Me.GroupBox_MT_MSConfig.Location = New System.Drawing.Point(6, 156)
        Me.GroupBox_MT_MSConfig.Name = "GroupBox_MT_MSConfig"
        Me.GroupBox_MT_MSConfig.Size = New System.Drawing.Size(351, 55)
        Me.GroupBox_MT_MSConfig.TabIndex = 7
        Me.GroupBox_MT_MSConfig.TabStop = False
        Me.GroupBox_MT_MSConfig.Text = "System Configuration"
        '
        'Label_MT_MSConfig
        '
        Me.Label_MT_MSConfig.Location = New System.Drawing.Point(137, 17)
        Me.Label_MT_MSConfig.Name = "Label_MT_MSConfig"
        Me.Label_MT_MSConfig.Size = New System.Drawing.Size(208, 35)
        Me.Label_MT_MSConfig.TabIndex = 1
        Me.Label_MT_MSConfig.Text = "Disable startup items and services."
        '
        'Button_MT_MSConfig
        '
        Me.Button_MT_MSConfig.Location = New System.Drawing.Point(6, 20)
        Me.Button_MT_MSConfig.Name = "Button_MT_MSConfig"
        Me.Button_MT_MSConfig.Size = New System.Drawing.Size(125, 25)
        Me.Button_MT_MSConfig.TabIndex = 0
        Me.Button_MT_MSConfig.Text = "MSConfig"
        Me.Button_MT_MSConfig.UseVisualStyleBackColor = True
        '
        'GroupBox_MT_PerformanceOptions
        '
        Me.GroupBox_MT_PerformanceOptions.Controls.Add(Me.Label_MT_PerformanceOptions)
        Me.GroupBox_MT_PerformanceOptions.Controls.Add(Me.Button_MT_SystemPerformance)
        Me.GroupBox_MT_PerformanceOptions.Location = New System.Drawing.Point(6, 336)
        Me.GroupBox_MT_PerformanceOptions.Name = "GroupBox_MT_PerformanceOptions"
        Me.GroupBox_MT_PerformanceOptions.Size = New System.Drawing.Size(351, 54)
        Me.GroupBox_MT_PerformanceOptions.TabIndex = 6
        Me.GroupBox_MT_PerformanceOptions.TabStop = False
        Me.GroupBox_MT_PerformanceOptions.Text = "Windows Performance Options"
        '
        'Label_MT_PerformanceOptions
        '
        Me.Label_MT_PerformanceOptions.Location = New System.Drawing.Point(137, 17)
        Me.Label_MT_PerformanceOptions.Name = "Label_MT_PerformanceOptions"
        Me.Label_MT_PerformanceOptions.Size = New System.Drawing.Size(208, 34)
        Me.Label_MT_PerformanceOptions.TabIndex = 2
        Me.Label_MT_PerformanceOptions.Text = "Disable window animation and other tweaks."
        '
        'Button_MT_SystemPerformance
        '
        Me.Button_MT_SystemPerformance.Location = New System.Drawing.Point(6, 20)
        Me.Button_MT_SystemPerformance.Name = "Button_MT_SystemPerformance"
        Me.Button_MT_SystemPerformance.Size = New System.Drawing.Size(125, 25)
        Me.Button_MT_SystemPerformance.TabIndex = 1
        Me.Button_MT_SystemPerformance.Text = "Performance Options"
        Me.Button_MT_SystemPerformance.UseVisualStyleBackColor = True
        '
        'GroupBox_MT_Sound
        '
        Me.GroupBox_MT_Sound.Controls.Add(Me.Label_MT_Sound)
        Me.GroupBox_MT_Sound.Controls.Add(Me.Button_MT_Sound)
        Me.GroupBox_MT_Sound.Location = New System.Drawing.Point(6, 276)
        Me.GroupBox_MT_Sound.Name = "GroupBox_MT_Sound"
        Me.GroupBox_MT_Sound.Size = New System.Drawing.Size(351, 54)
        Me.GroupBox_MT_Sound.TabIndex = 5
        Me.GroupBox_MT_Sound.TabStop = False
        Me.GroupBox_MT_Sound.Text = "Access Sound Controls"
        '
        'Label_MT_Sound
        '
        Me.Label_MT_Sound.Location = New System.Drawing.Point(137, 17)
        Me.Label_MT_Sound.Name = "Label_MT_Sound"
        Me.Label_MT_Sound.Size = New System.Drawing.Size(208, 34)
        Me.Label_MT_Sound.TabIndex = 4
        Me.Label_MT_Sound.Text = "Double-click on ""Speakers"" and then click on ""Levels"" to adjust volume."
        '
        'Button_MT_Sound
        '
        Me.Button_MT_Sound.Location = New System.Drawing.Point(6, 20)
        Me.Button_MT_Sound.Name = "Button_MT_Sound"
        Me.Button_MT_Sound.Size = New System.Drawing.Size(125, 25)
        Me.Button_MT_Sound.TabIndex = 3
        Me.Button_MT_Sound.Text = "Sound Mixer"
        Me.Button_MT_Sound.UseVisualStyleBackColor = True
        '
        'TabSystem
        '
        Me.TabSystem.Controls.Add(Me.GroupBox_Page_Settings)
        Me.TabSystem.Location = New System.Drawing.Point(4, 22)
        Me.TabSystem.Name = "TabSystem"
        Me.TabSystem.Size = New System.Drawing.Size(353, 402)
        Me.TabSystem.TabIndex = 10
        Me.TabSystem.Text = "System Info"
        Me.TabSystem.UseVisualStyleBackColor = True
        '
        'TabLinks
        '
        Me.TabLinks.Controls.Add(Me.GroupBox_Page_Links)
        Me.TabLinks.Location = New System.Drawing.Point(4, 22)
        Me.TabLinks.Name = "TabLinks"
        Me.TabLinks.Size = New System.Drawing.Size(353, 402)
        Me.TabLinks.TabIndex = 11
        Me.TabLinks.Text = "Links"
        Me.TabLinks.UseVisualStyleBackColor = True
        '
        '_Panel_Pages
        '
        Me._Panel_Pages.Controls.Add(Me.TabControl_Pages)
        Me._Panel_Pages.Location = New System.Drawing.Point(139, 5)
        Me._Panel_Pages.Name = "_Panel_Pages"
        Me._Panel_Pages.Size = New System.Drawing.Size(364, 395)
        Me._Panel_Pages.TabIndex = 17
        '
        'WelmeMex
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 14)
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(506, 403)
        Me.Controls.Add(Me._Panel_Pages)
        Me.Controls.Add(Me.TreeView_Common)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "WelmeMex"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "LanreRio Tweaker"
        Me.WindowState = System.Windows.Forms.FormWindowState.Minimized
        Me.GroupBox_About_Sites.ResumeLayout(False)
        Me.GroupBox_About_Sites.PerformLayout()
        Me.Group_About.ResumeLayout(False)
        Me.Group_About.PerformLayout()
        CType(Me.PictureBox_Vista, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_Donate, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxCP.ResumeLayout(False)
        CType(Me.PicUsers, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox_ATI.ResumeLayout(False)
        CType(Me.PictureBox_Right_ATI, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox_SendTo.ResumeLayout(False)
        CType(Me.PictureBox_Right_SendTo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxZip.ResumeLayout(False)
        Me.GroupBoxZip.PerformLayout()
        CType(Me.PictureBox_Zip, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox_OE.ResumeLayout(False)
        CType(Me.PictureBox_WindowsMail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_OE, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox_Network_Info.ResumeLayout(False)
        Me.GroupBox_Network.ResumeLayout(False)
        Me.GroupBox_Network.PerformLayout()
        Me.GroupBoxSettings.ResumeLayout(False)
        Me.GroupBoxSettings.PerformLayout()
        Me.GroupBox_Internet.ResumeLayout(False)
        Me.GroupBox_Internet.PerformLayout()
        Me.GroupBox_Links.ResumeLayout(False)
        Me.GroupBox_Links.PerformLayout()
        Me.GroupBox_Page_About.ResumeLayout(False)
        Me.GroupBox_Page_About.PerformLayout()
        Me.GroupBox_Debug.ResumeLayout(False)
        Me.GroupBox_Page_RightC.ResumeLayout(False)
        Me.GroupBox_Page_RightC.PerformLayout()
        Me.GroupBox_RecycleBinSearch.ResumeLayout(False)
        CType(Me.PictureBox_Trash, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox_Page_Folders.ResumeLayout(False)
        Me.GroupBox_Page_Folders.PerformLayout()
        Me.GroupBox_Shortcut.ResumeLayout(False)
        Me.GroupBox_Folders.ResumeLayout(False)
        Me.GroupBox_Folders.PerformLayout()
        Me.GroupBox_Page_Media.ResumeLayout(False)
        Me.GroupBox_Page_Media.PerformLayout()
        Me.GroupBox_VideoScan.ResumeLayout(False)
        Me.GroupBox_VideoScan.PerformLayout()
        Me.GroupBox_WMP.ResumeLayout(False)
        Me.GroupBox_Page_ControlP.ResumeLayout(False)
        Me.GroupBox_Page_ControlP.PerformLayout()
        Me.GroupBox_NetworkConnections.ResumeLayout(False)
        Me.GroupBox_Page_Misc.ResumeLayout(False)
        Me.GroupBox_Page_Misc.PerformLayout()
        Me.GroupBox_Ownership.ResumeLayout(False)
        CType(Me.PictureBox_Ownership, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox_Page_Mail.ResumeLayout(False)
        Me.GroupBox_Page_Mail.PerformLayout()
        Me.GroupBox_Page_Network.ResumeLayout(False)
        Me.GroupBox_Page_Network.PerformLayout()
        Me.GroupBox_Page_Settings.ResumeLayout(False)
        Me.GroupBox_Page_Settings.PerformLayout()
        Me.GroupBox_Page_Links.ResumeLayout(False)
        Me.GroupBox_Page_Links.PerformLayout()
        Me.TabControl_Pages.ResumeLayout(False)
        Me.TabAbout.ResumeLayout(False)
        Me.TabVistaUAC.ResumeLayout(False)
        Me.GroupBox_Page_Vista.ResumeLayout(False)
        Me.GroupBox_Page_Vista.PerformLayout()
        Me.GroupBox_Vista.ResumeLayout(False)
        Me.GroupBox_UAC_Display.ResumeLayout(False)
        Me.GroupBox_UAC_System.ResumeLayout(False)
        Me.GroupBox_UAC_Users.ResumeLayout(False)
        Me.GroupBox_UAC_Admin.ResumeLayout(False)
        CType(Me.PictureBox_UAC, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabDriversX64.ResumeLayout(False)
        Me.GroupBox_Page_VistaX64.ResumeLayout(False)
        Me.GroupBox_Page_VistaX64.PerformLayout()
        Me.GroupBox_x64_Drivers.ResumeLayout(False)
        Me.GroupBox_x64_Drivers.PerformLayout()
        Me.TabControlPanel.ResumeLayout(False)
        Me.TabControlPanel2.ResumeLayout(False)
        Me.GroupBox_Page_ControlP2.ResumeLayout(False)
        Me.GroupBox_Page_ControlP2.PerformLayout()
        Me.GroupBoxASP.ResumeLayout(False)
        Me.GroupBoxASP.PerformLayout()
        Me.GroupBox_TweakUI.ResumeLayout(False)
        Me.GroupBox_TweakUI.PerformLayout()
        CType(Me.PictureBox_TweakUI, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabMediaPlayer.ResumeLayout(False)
        Me.TabRightC1.ResumeLayout(False)
        Me.TabRightC2.ResumeLayout(False)
        Me.GroupBox_Page_RightC2.ResumeLayout(False)
        Me.GroupBox_Page_RightC2.PerformLayout()
        Me.GroupBox_RightClickCommand.ResumeLayout(False)
        CType(Me.PictureBox_CommandPrompt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabFolders1.ResumeLayout(False)
        Me.TabFolders2.ResumeLayout(False)
        Me.TabFolders3.ResumeLayout(False)
        Me.GroupBox_Page_VistaMisc.ResumeLayout(False)
        Me.GroupBox_Page_VistaMisc.PerformLayout()
        Me.GroupBox_VistaFolders.ResumeLayout(False)
        Me.GroupBox_VistaFolders.PerformLayout()
        Me.TabExtensions.ResumeLayout(False)
        Me.GroupBox_Page_Extensions.ResumeLayout(False)
        Me.GroupBox_Page_Extensions.PerformLayout()
        Me.GroupBox_Extensions.ResumeLayout(False)
        Me.GroupBox_Extensions.PerformLayout()
        Me.TabSearch.ResumeLayout(False)
        Me.GroupBox_Page_Search.ResumeLayout(False)
        Me.GroupBox_Page_Search.PerformLayout()
        Me.GroupBox_SearchIE.ResumeLayout(False)
        CType(Me.PictureBox_SearchIE, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox_Search_Explorer.ResumeLayout(False)
        CType(Me.PictureBox_Search, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabStartMenu.ResumeLayout(False)
        Me.GroupBox_Page_StartMenu.ResumeLayout(False)
        Me.GroupBox_Page_StartMenu.PerformLayout()
        Me.GroupBox_MenuDelay.ResumeLayout(False)
        Me.GroupBox_Documents.ResumeLayout(False)
        CType(Me.PictureBox_StartMenu, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabIE.ResumeLayout(False)
        Me.GroupBox_Page_IE.ResumeLayout(False)
        Me.GroupBox_Page_IE.PerformLayout()
        Me.GroupBox_IE7_Search.ResumeLayout(False)
        Me.GroupBox_IE7.ResumeLayout(False)
        CType(Me.PictureBoxIE7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_IETop, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabMail.ResumeLayout(False)
        Me.TabNetwork.ResumeLayout(False)
        Me.Tab2003.ResumeLayout(False)
        Me.GroupBox_Page_2003.ResumeLayout(False)
        Me.GroupBox_Page_2003.PerformLayout()
        Me.GroupBox_Shutdown.ResumeLayout(False)
        CType(Me.PictureBox_Shutdown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabMoreTools.ResumeLayout(False)
        Me.GroupBox_Page_MoreTools.ResumeLayout(False)
        Me.GroupBox_Page_MoreTools.PerformLayout()
        Me.GroupBox_MT_Info.ResumeLayout(False)
        Me.GroupBox_MT_GPE.ResumeLayout(False)
        Me.GroupBox_MT_IE.ResumeLayout(False)
        Me.GroupBox_MT_MSConfig.ResumeLayout(False)
        Me.GroupBox_MT_PerformanceOptions.ResumeLayout(False)
        Me.GroupBox_MT_Sound.ResumeLayout(False)
        Me.TabSystem.ResumeLayout(False)
        Me.TabLinks.ResumeLayout(False)
        Me._Panel_Pages.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
