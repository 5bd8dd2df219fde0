Partial Public Class LanreRio_Pages
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(LanreRio_Pages))
        Me.Label_IE7_Top.Text = "This is for the user account that" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "is logged in right now."
        Me.Label_IE7_Top.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Tab_Search
        '
        Me.Tab_Search.Controls.Add(Me.GroupBox_Page_Search)
        Me.Tab_Search.Location = New System.Drawing.Point(4, 22)
        Me.Tab_Search.Name = "Tab_Search"
        Me.Tab_Search.Size = New System.Drawing.Size(406, 402)
        Me.Tab_Search.TabIndex = 18
        Me.Tab_Search.Text = "Search"
        Me.Tab_Search.UseVisualStyleBackColor = True
        '
        'GroupBox_Page_Search
        '
        Me.GroupBox_Page_Search.Controls.Add(Me.GroupBox_SearchIE)
        Me.GroupBox_Page_Search.Controls.Add(Me.Label_Search_Tab)
        Me.GroupBox_Page_Search.Controls.Add(Me.GroupBox_Search_Explorer)
        Me.GroupBox_Page_Search.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox_Page_Search.Name = "GroupBox_Page_Search"
        Me.GroupBox_Page_Search.Size = New System.Drawing.Size(397, 396)
        Me.GroupBox_Page_Search.TabIndex = 12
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
        Me.GroupBox_SearchIE.Size = New System.Drawing.Size(385, 167)
        Me.GroupBox_SearchIE.TabIndex = 28
        Me.GroupBox_SearchIE.TabStop = False
        Me.GroupBox_SearchIE.Text = "Internet Explorer 6"
        '
        'PictureBox_SearchIE
        '
        Me.PictureBox_SearchIE.Image = CType(resources.GetObject("PictureBox_SearchIE.Image"), System.Drawing.Image)
        Me.PictureBox_SearchIE.Location = New System.Drawing.Point(302, 100)
        Me.PictureBox_SearchIE.Name = "PictureBox_SearchIE"
        Me.PictureBox_SearchIE.Size = New System.Drawing.Size(44, 47)
        Me.PictureBox_SearchIE.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox_SearchIE.TabIndex = 8
        Me.PictureBox_SearchIE.TabStop = False
        '
        'LabelIE_Search
        '
        Me.LabelIE_Search.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelIE_Search.Location = New System.Drawing.Point(6, 17)
        Me.LabelIE_Search.Name = "LabelIE_Search"
        Me.LabelIE_Search.Size = New System.Drawing.Size(373, 71)
        Me.LabelIE_Search.TabIndex = 7
        Me.LabelIE_Search.Text = resources.GetString("LabelIE_Search.Text")
        '
        'Button_SearchIE_New
        '
        Me.Button_SearchIE_New.Location = New System.Drawing.Point(186, 122)
        Me.Button_SearchIE_New.Name = "Button_SearchIE_New"
        Me.Button_SearchIE_New.Size = New System.Drawing.Size(110, 25)
        Me.Button_SearchIE_New.TabIndex = 6
        Me.Button_SearchIE_New.Text = "Default Search"
        Me.Button_SearchIE_New.UseVisualStyleBackColor = True
        '
        'Button_SearchIE_Classic
        '
        Me.Button_SearchIE_Classic.Location = New System.Drawing.Point(67, 122)
        Me.Button_SearchIE_Classic.Name = "Button_SearchIE_Classic"
        Me.Button_SearchIE_Classic.Size = New System.Drawing.Size(110, 25)
        Me.Button_SearchIE_Classic.TabIndex = 6
        Me.Button_SearchIE_Classic.Text = "Classic Search"
        Me.Button_SearchIE_Classic.UseVisualStyleBackColor = True
        '
        'Label_Search_Tab
        '
        Me.Label_Search_Tab.AutoSize = True
        Me.Label_Search_Tab.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Search_Tab.Location = New System.Drawing.Point(92, 17)
        Me.Label_Search_Tab.Name = "Label_Search_Tab"
        Me.Label_Search_Tab.Size = New System.Drawing.Size(217, 32)
        Me.Label_Search_Tab.TabIndex = 29
        Me.Label_Search_Tab.Text = "This is for the user account that" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "is logged in right now."
        Me.Label_Search_Tab.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox_Search_Explorer
        '
        Me.GroupBox_Search_Explorer.Controls.Add(Me.PictureBox_Search)
        Me.GroupBox_Search_Explorer.Controls.Add(Me.Button_Search_Classic)
        Me.GroupBox_Search_Explorer.Controls.Add(Me.Label_Search)
        Me.GroupBox_Search_Explorer.Controls.Add(Me.Button_Search_New)
        Me.GroupBox_Search_Explorer.Location = New System.Drawing.Point(6, 52)
        Me.GroupBox_Search_Explorer.Name = "GroupBox_Search_Explorer"
        Me.GroupBox_Search_Explorer.Size = New System.Drawing.Size(385, 165)
        Me.GroupBox_Search_Explorer.TabIndex = 27
        Me.GroupBox_Search_Explorer.TabStop = False
        Me.GroupBox_Search_Explorer.Text = "Explorer"
        '
        'PictureBox_Search
        '
        Me.PictureBox_Search.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox_Search.Image = CType(resources.GetObject("PictureBox_Search.Image"), System.Drawing.Image)
        Me.PictureBox_Search.Location = New System.Drawing.Point(302, 90)
        Me.PictureBox_Search.Name = "PictureBox_Search"
        Me.PictureBox_Search.Size = New System.Drawing.Size(58, 68)
        Me.PictureBox_Search.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox_Search.TabIndex = 8
        Me.PictureBox_Search.TabStop = False
        '
        'Button_Search_Classic
        '
        Me.Button_Search_Classic.Location = New System.Drawing.Point(67, 123)
        Me.Button_Search_Classic.Name = "Button_Search_Classic"
        Me.Button_Search_Classic.Size = New System.Drawing.Size(110, 25)
        Me.Button_Search_Classic.TabIndex = 6
        Me.Button_Search_Classic.Text = "Classic Search"
        Me.Button_Search_Classic.UseVisualStyleBackColor = True
        '
        'Label_Search
        '
        Me.Label_Search.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_Search.Location = New System.Drawing.Point(6, 17)
        Me.Label_Search.Name = "Label_Search"
        Me.Label_Search.Size = New System.Drawing.Size(373, 84)
        Me.Label_Search.TabIndex = 7
        Me.Label_Search.Text = resources.GetString("Label_Search.Text")
        '
        'Button_Search_New
        '
        Me.Button_Search_New.Location = New System.Drawing.Point(186, 123)
        Me.Button_Search_New.Name = "Button_Search_New"
        Me.Button_Search_New.Size = New System.Drawing.Size(110, 25)
        Me.Button_Search_New.TabIndex = 6
        Me.Button_Search_New.Text = "Default Search"
        Me.Button_Search_New.UseVisualStyleBackColor = True
        '
        'Tab_Start_Menu
        '
        Me.Tab_Start_Menu.Controls.Add(Me.GroupBox_Page_StartMenu)
        Me.Tab_Start_Menu.Location = New System.Drawing.Point(4, 22)
        Me.Tab_Start_Menu.Name = "Tab_Start_Menu"
        Me.Tab_Start_Menu.Size = New System.Drawing.Size(406, 402)
        Me.Tab_Start_Menu.TabIndex = 22
        Me.Tab_Start_Menu.Text = "Start Menu"
        Me.Tab_Start_Menu.UseVisualStyleBackColor = True
        '
        'GroupBox_Page_StartMenu
        '
        Me.GroupBox_Page_StartMenu.Controls.Add(Me.GroupBox_MenuDelay)
        Me.GroupBox_Page_StartMenu.Controls.Add(Me.GroupBox_Documents)
        Me.GroupBox_Page_StartMenu.Controls.Add(Me.Label_StartMenu)
        Me.GroupBox_Page_StartMenu.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox_Page_StartMenu.Name = "GroupBox_Page_StartMenu"
        Me.GroupBox_Page_StartMenu.Size = New System.Drawing.Size(397, 396)
        Me.GroupBox_Page_StartMenu.TabIndex = 1
        Me.GroupBox_Page_StartMenu.TabStop = False
        Me.GroupBox_Page_StartMenu.Text = "Start Menu"
        '
        'GroupBox_MenuDelay
        '
        Me.GroupBox_MenuDelay.Controls.Add(Me.TextBox_Menu)
        Me.GroupBox_MenuDelay.Controls.Add(Me.Label_MenuDelay)
        Me.GroupBox_MenuDelay.Controls.Add(Me.ComboBox_Delay)
        Me.GroupBox_MenuDelay.Controls.Add(Me.Button_DelayApply)
        Me.GroupBox_MenuDelay.Controls.Add(Me.Label_Delay)
        Me.GroupBox_MenuDelay.Location = New System.Drawing.Point(6, 203)
        Me.GroupBox_MenuDelay.Name = "GroupBox_MenuDelay"
        Me.GroupBox_MenuDelay.Size = New System.Drawing.Size(385, 108)
        Me.GroupBox_MenuDelay.TabIndex = 19
        Me.GroupBox_MenuDelay.TabStop = False
        Me.GroupBox_MenuDelay.Text = "Menu Delay"
        '
        'TextBox_Menu
        '
        Me.TextBox_Menu.Enabled = False
        Me.TextBox_Menu.Location = New System.Drawing.Point(316, 80)
        Me.TextBox_Menu.Name = "TextBox_Menu"
        Me.TextBox_Menu.Size = New System.Drawing.Size(61, 21)
        Me.TextBox_Menu.TabIndex = 4
        '
        'Label_MenuDelay
        '
        Me.Label_MenuDelay.AutoSize = True
        Me.Label_MenuDelay.Location = New System.Drawing.Point(225, 83)
        Me.Label_MenuDelay.Name = "Label_MenuDelay"
        Me.Label_MenuDelay.Size = New System.Drawing.Size(85, 13)
        Me.Label_MenuDelay.TabIndex = 5
        Me.Label_MenuDelay.Text = "Current Setting:"
        '
        'ComboBox_Delay
        '
        Me.ComboBox_Delay.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Delay.Items.AddRange(New Object() {"0ms - No Delay", "50ms", "100ms", "200ms", "400ms - Default", "500ms", "750ms", "1000ms - 1 Second", "5000ms - 5 Seconds"})
        Me.ComboBox_Delay.Location = New System.Drawing.Point(72, 80)
        Me.ComboBox_Delay.Name = "ComboBox_Delay"
        Me.ComboBox_Delay.Size = New System.Drawing.Size(147, 21)
        Me.ComboBox_Delay.TabIndex = 0
        '
        'Button_DelayApply
        '
        Me.Button_DelayApply.Location = New System.Drawing.Point(6, 77)
        Me.Button_DelayApply.Name = "Button_DelayApply"
        Me.Button_DelayApply.Size = New System.Drawing.Size(60, 25)
        Me.Button_DelayApply.TabIndex = 1
        Me.Button_DelayApply.Text = "Apply"
        Me.Button_DelayApply.UseVisualStyleBackColor = True
        '
        'Label_Delay
        '
        Me.Label_Delay.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_Delay.Location = New System.Drawing.Point(6, 17)
        Me.Label_Delay.Name = "Label_Delay"
        Me.Label_Delay.Size = New System.Drawing.Size(373, 53)
        Me.Label_Delay.TabIndex = 3
        Me.Label_Delay.Text = "This adjust the menu delay for items such as the Start Menu." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "The lower the numbe" & _
            "r, the quicker menus and sub-menus appear."
        '
        'GroupBox_Documents
        '
        Me.GroupBox_Documents.Controls.Add(Me.Button_DocOff)
        Me.GroupBox_Documents.Controls.Add(Me.Button_DocOn)
        Me.GroupBox_Documents.Controls.Add(Me.PictureBox_StartMenu)
        Me.GroupBox_Documents.Controls.Add(Me.Label_Documents)
        Me.GroupBox_Documents.Location = New System.Drawing.Point(6, 52)
        Me.GroupBox_Documents.Name = "GroupBox_Documents"
        Me.GroupBox_Documents.Size = New System.Drawing.Size(385, 146)
        Me.GroupBox_Documents.TabIndex = 18
        Me.GroupBox_Documents.TabStop = False
        Me.GroupBox_Documents.Text = "Documents"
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
        'Button_DocOn
        '
        Me.Button_DocOn.Location = New System.Drawing.Point(165, 115)
        Me.Button_DocOn.Name = "Button_DocOn"
        Me.Button_DocOn.Size = New System.Drawing.Size(120, 25)
        Me.Button_DocOn.TabIndex = 1
        Me.Button_DocOn.Text = "Default / Put it Back!"
        Me.Button_DocOn.UseVisualStyleBackColor = True
        '
        'PictureBox_StartMenu
        '
        Me.PictureBox_StartMenu.Image = CType(resources.GetObject("PictureBox_StartMenu.Image"), System.Drawing.Image)
        Me.PictureBox_StartMenu.Location = New System.Drawing.Point(316, 90)
        Me.PictureBox_StartMenu.Name = "PictureBox_StartMenu"
        Me.PictureBox_StartMenu.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox_StartMenu.TabIndex = 3
        Me.PictureBox_StartMenu.TabStop = False
        '
        'Label_Documents
        '
        Me.Label_Documents.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_Documents.Location = New System.Drawing.Point(6, 17)
        Me.Label_Documents.Name = "Label_Documents"
        Me.Label_Documents.Size = New System.Drawing.Size(373, 80)
        Me.Label_Documents.TabIndex = 2
        Me.Label_Documents.Text = "This can disable or re-enable the Documents folder on the Classic Start Menu." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "You may need to log " & _
            "off and then back on so that Explorer can be re-loaded for the change to take eff" & _
            "ect."
        '
        'Label_StartMenu
        '
        Me.Label_StartMenu.AutoSize = True
        Me.Label_StartMenu.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_StartMenu.Location = New System.Drawing.Point(92, 17)
        Me.Label_StartMenu.Name = "Label_StartMenu"
        Me.Label_StartMenu.Size = New System.Drawing.Size(217, 32)
        Me.Label_StartMenu.TabIndex = 17
        Me.Label_StartMenu.Text = "This is for the user account that" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "is logged in right now."
        Me.Label_StartMenu.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Tab_Extensions
        '
        Me.Tab_Extensions.Controls.Add(Me.GroupBox_Page_Extensions)
        Me.Tab_Extensions.Location = New System.Drawing.Point(4, 22)
        Me.Tab_Extensions.Name = "Tab_Extensions"
        Me.Tab_Extensions.Size = New System.Drawing.Size(406, 402)
        Me.Tab_Extensions.TabIndex = 2
        Me.Tab_Extensions.Text = "File Extensions"
        Me.Tab_Extensions.UseVisualStyleBackColor = True
        '
        'GroupBox_Page_Extensions
        '
        Me.GroupBox_Page_Extensions.Controls.Add(Me.Label_FileExtensions)
        Me.GroupBox_Page_Extensions.Controls.Add(Me.GroupBox_Extensions)
        Me.GroupBox_Page_Extensions.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox_Page_Extensions.Name = "GroupBox_Page_Extensions"
        Me.GroupBox_Page_Extensions.Size = New System.Drawing.Size(397, 396)
        Me.GroupBox_Page_Extensions.TabIndex = 1
        Me.GroupBox_Page_Extensions.TabStop = False
        Me.GroupBox_Page_Extensions.Text = "File Associations"
        '
        'Label_FileExtensions
        '
        Me.Label_FileExtensions.AutoSize = True
        Me.Label_FileExtensions.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_FileExtensions.Location = New System.Drawing.Point(92, 17)
        Me.Label_FileExtensions.Name = "Label_FileExtensions"
        Me.Label_FileExtensions.Size = New System.Drawing.Size(217, 32)
        Me.Label_FileExtensions.TabIndex = 30
        Me.Label_FileExtensions.Text = "This is for the user account that" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "is logged in right now."
        Me.Label_FileExtensions.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox_Extensions
        '
        Me.GroupBox_Extensions.Controls.Add(Me.GroupBox_Extension_Container)
        Me.GroupBox_Extensions.Controls.Add(Me.ComboBox_Ext_List)
        Me.GroupBox_Extensions.Controls.Add(Me.Label_Ext_Info)
        Me.GroupBox_Extensions.Location = New System.Drawing.Point(6, 52)
        Me.GroupBox_Extensions.Name = "GroupBox_Extensions"
        Me.GroupBox_Extensions.Size = New System.Drawing.Size(385, 338)
        Me.GroupBox_Extensions.TabIndex = 12
        Me.GroupBox_Extensions.TabStop = False
        Me.GroupBox_Extensions.Text = "Remove Extension"
        '
        'GroupBox_Extension_Container
        '
        Me.GroupBox_Extension_Container.Controls.Add(Me.LinkLabel_DefaultProgram_Link)
        Me.GroupBox_Extension_Container.Controls.Add(Me.ListBox_Extensions)
        Me.GroupBox_Extension_Container.Controls.Add(Me.TextBox_Ext_Status)
        Me.GroupBox_Extension_Container.Controls.Add(Me.Button_Ext_RemoveExtension)
        Me.GroupBox_Extension_Container.Controls.Add(Me.Label_Ext_More)
        Me.GroupBox_Extension_Container.Controls.Add(Me.Button_Ext_ReadKeys)
        Me.GroupBox_Extension_Container.Controls.Add(Me.LinkLabel_Ext_Page)
        Me.GroupBox_Extension_Container.Location = New System.Drawing.Point(6, 131)
        Me.GroupBox_Extension_Container.Name = "GroupBox_Extension_Container"
        Me.GroupBox_Extension_Container.Size = New System.Drawing.Size(373, 201)
        Me.GroupBox_Extension_Container.TabIndex = 15
        Me.GroupBox_Extension_Container.TabStop = False
        '
        'LinkLabel_DefaultProgram_Link
        '
        Me.LinkLabel_DefaultProgram_Link.AutoSize = True
        Me.LinkLabel_DefaultProgram_Link.Location = New System.Drawing.Point(34, 176)
        Me.LinkLabel_DefaultProgram_Link.Name = "LinkLabel_DefaultProgram_Link"
        Me.LinkLabel_DefaultProgram_Link.Size = New System.Drawing.Size(197, 13)
        Me.LinkLabel_DefaultProgram_Link.TabIndex = 15
        Me.LinkLabel_DefaultProgram_Link.TabStop = True
        Me.LinkLabel_DefaultProgram_Link.Text = "Click Here for a Default Programs Editor"
        '
        'ListBox_Extensions
        '
        Me.ListBox_Extensions.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListBox_Extensions.FormattingEnabled = True
        Me.ListBox_Extensions.Location = New System.Drawing.Point(203, 40)
        Me.ListBox_Extensions.Name = "ListBox_Extensions"
        Me.ListBox_Extensions.Size = New System.Drawing.Size(139, 121)
        Me.ListBox_Extensions.TabIndex = 14
        '
        'TextBox_Ext_Status
        '
        Me.TextBox_Ext_Status.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox_Ext_Status.Enabled = False
        Me.TextBox_Ext_Status.Location = New System.Drawing.Point(34, 20)
        Me.TextBox_Ext_Status.Name = "TextBox_Ext_Status"
        Me.TextBox_Ext_Status.Size = New System.Drawing.Size(293, 14)
        Me.TextBox_Ext_Status.TabIndex = 10
        Me.TextBox_Ext_Status.TabStop = False
        Me.TextBox_Ext_Status.Text = "Click on Read Extensions to begin!"
        '
        'Button_Ext_RemoveExtension
        '
        Me.Button_Ext_RemoveExtension.Location = New System.Drawing.Point(34, 71)
        Me.Button_Ext_RemoveExtension.Name = "Button_Ext_RemoveExtension"
        Me.Button_Ext_RemoveExtension.Size = New System.Drawing.Size(110, 25)
        Me.Button_Ext_RemoveExtension.TabIndex = 8
        Me.Button_Ext_RemoveExtension.Text = "Remove Extension"
        Me.Button_Ext_RemoveExtension.UseVisualStyleBackColor = True
        '
        'Label_Ext_More
        '
        Me.Label_Ext_More.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_Ext_More.Location = New System.Drawing.Point(34, 99)
        Me.Label_Ext_More.Name = "Label_Ext_More"
        Me.Label_Ext_More.Size = New System.Drawing.Size(160, 50)
        Me.Label_Ext_More.TabIndex = 12
        Me.Label_Ext_More.Text = "More information along with a stand alone version of tool is available from my we" & _
            "bsite."
        '
        'Button_Ext_ReadKeys
        '
        Me.Button_Ext_ReadKeys.Location = New System.Drawing.Point(34, 40)
        Me.Button_Ext_ReadKeys.Name = "Button_Ext_ReadKeys"
        Me.Button_Ext_ReadKeys.Size = New System.Drawing.Size(110, 25)
        Me.Button_Ext_ReadKeys.TabIndex = 9
        Me.Button_Ext_ReadKeys.Text = "Read Extensions"
        Me.Button_Ext_ReadKeys.UseVisualStyleBackColor = True
        '
        'LinkLabel_Ext_Page
        '
        Me.LinkLabel_Ext_Page.AutoSize = True
        Me.LinkLabel_Ext_Page.Location = New System.Drawing.Point(34, 149)
        Me.LinkLabel_Ext_Page.Name = "LinkLabel_Ext_Page"
        Me.LinkLabel_Ext_Page.Size = New System.Drawing.Size(124, 13)
        Me.LinkLabel_Ext_Page.TabIndex = 13
        Me.LinkLabel_Ext_Page.TabStop = True
        Me.LinkLabel_Ext_Page.Text = "Click here for that page."
        '
        'ComboBox_Ext_List
        '
        Me.ComboBox_Ext_List.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Ext_List.FormattingEnabled = True
        Me.ComboBox_Ext_List.IntegralHeight = False
        Me.ComboBox_Ext_List.Location = New System.Drawing.Point(241, 107)
        Me.ComboBox_Ext_List.MaxDropDownItems = 15
        Me.ComboBox_Ext_List.Name = "ComboBox_Ext_List"
        Me.ComboBox_Ext_List.Size = New System.Drawing.Size(107, 21)
        Me.ComboBox_Ext_List.TabIndex = 7
        Me.ComboBox_Ext_List.Visible = False
        '
        'Label_Ext_Info
        '
        Me.Label_Ext_Info.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_Ext_Info.Location = New System.Drawing.Point(6, 17)
        Me.Label_Ext_Info.Name = "Label_Ext_Info"
        Me.Label_Ext_Info.Size = New System.Drawing.Size(373, 111)
        Me.Label_Ext_Info.TabIndex = 11
        Me.Label_Ext_Info.Text = resources.GetString("Label_Ext_Info.Text")
        '
        'TabMail
        '
        Me.TabMail.Controls.Add(Me.GroupBox_Page_Mail)
        Me.TabMail.Location = New System.Drawing.Point(4, 22)
        Me.TabMail.Name = "TabMail"
        Me.TabMail.Size = New System.Drawing.Size(406, 402)
        Me.TabMail.TabIndex = 15
        Me.TabMail.Text = "Windows Mail"
        Me.TabMail.UseVisualStyleBackColor = True
        '
        'GroupBox_Page_Mail
        '
        Me.GroupBox_Page_Mail.Controls.Add(Me.Label_OE_Tab)
        Me.GroupBox_Page_Mail.Controls.Add(Me.GroupBox_OE)
        Me.GroupBox_Page_Mail.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox_Page_Mail.Name = "GroupBox_Page_Mail"
        Me.GroupBox_Page_Mail.Size = New System.Drawing.Size(397, 396)
        Me.GroupBox_Page_Mail.TabIndex = 12
        Me.GroupBox_Page_Mail.TabStop = False
        Me.GroupBox_Page_Mail.Text = "Outlook Express / Windows Mail"
        Me.GroupBox_Page_Mail.Visible = False
        '
        'Label_OE_Tab
        '
        Me.Label_OE_Tab.AutoSize = True
        Me.Label_OE_Tab.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_OE_Tab.Location = New System.Drawing.Point(92, 17)
        Me.Label_OE_Tab.Name = "Label_OE_Tab"
        Me.Label_OE_Tab.Size = New System.Drawing.Size(217, 32)
        Me.Label_OE_Tab.TabIndex = 1
        Me.Label_OE_Tab.Text = "This is for the user account that" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "is logged in right now."
        Me.Label_OE_Tab.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox_OE
        '
        Me.GroupBox_OE.Controls.Add(Me.Label_OE_NotFound)
        Me.GroupBox_OE.Controls.Add(Me.PictureBox_WindowsMail)
        Me.GroupBox_OE.Controls.Add(Me.PictureBox_OE)
        Me.GroupBox_OE.Controls.Add(Me.Button_OE_Splash_Enable)
        Me.GroupBox_OE.Controls.Add(Me.Button_OE_Splash_Disable)
        Me.GroupBox_OE.Controls.Add(Me.Label_OE)
        Me.GroupBox_OE.Location = New System.Drawing.Point(6, 52)
        Me.GroupBox_OE.Name = "GroupBox_OE"
        Me.GroupBox_OE.Size = New System.Drawing.Size(385, 189)
        Me.GroupBox_OE.TabIndex = 0
        Me.GroupBox_OE.TabStop = False
        Me.GroupBox_OE.Text = "OE / WM Splash Screen"
        '
        'Label_OE_NotFound
        '
        Me.Label_OE_NotFound.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_OE_NotFound.Location = New System.Drawing.Point(207, 57)
        Me.Label_OE_NotFound.Name = "Label_OE_NotFound"
        Me.Label_OE_NotFound.Size = New System.Drawing.Size(172, 42)
        Me.Label_OE_NotFound.TabIndex = 9
        Me.Label_OE_NotFound.Text = "Outlook Express / Windows Mail Indentity Not Found!"
        Me.Label_OE_NotFound.Visible = False
        '
        'PictureBox_WindowsMail
        '
        Me.PictureBox_WindowsMail.Image = CType(resources.GetObject("PictureBox_WindowsMail.Image"), System.Drawing.Image)
        Me.PictureBox_WindowsMail.Location = New System.Drawing.Point(37, 108)
        Me.PictureBox_WindowsMail.Name = "PictureBox_WindowsMail"
        Me.PictureBox_WindowsMail.Size = New System.Drawing.Size(150, 50)
        Me.PictureBox_WindowsMail.TabIndex = 7
        Me.PictureBox_WindowsMail.TabStop = False
        '
        'PictureBox_OE
        '
        Me.PictureBox_OE.Image = CType(resources.GetObject("PictureBox_OE.Image"), System.Drawing.Image)
        Me.PictureBox_OE.Location = New System.Drawing.Point(26, 68)
        Me.PictureBox_OE.Name = "PictureBox_OE"
        Me.PictureBox_OE.Size = New System.Drawing.Size(148, 90)
        Me.PictureBox_OE.TabIndex = 8
        Me.PictureBox_OE.TabStop = False
        '
        'Button_OE_Splash_Enable
        '
        Me.Button_OE_Splash_Enable.Location = New System.Drawing.Point(220, 133)
        Me.Button_OE_Splash_Enable.Name = "Button_OE_Splash_Enable"
        Me.Button_OE_Splash_Enable.Size = New System.Drawing.Size(120, 25)
        Me.Button_OE_Splash_Enable.TabIndex = 2
        Me.Button_OE_Splash_Enable.Text = "Default / Enable"
        Me.Button_OE_Splash_Enable.UseVisualStyleBackColor = True
        '
        'Button_OE_Splash_Disable
        '
        Me.Button_OE_Splash_Disable.Location = New System.Drawing.Point(220, 102)
        Me.Button_OE_Splash_Disable.Name = "Button_OE_Splash_Disable"
        Me.Button_OE_Splash_Disable.Size = New System.Drawing.Size(120, 25)
        Me.Button_OE_Splash_Disable.TabIndex = 1
        Me.Button_OE_Splash_Disable.Text = "Disable Splash"
        Me.Button_OE_Splash_Disable.UseVisualStyleBackColor = True
        '
        'Label_OE
        '
        Me.Label_OE.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_OE.Location = New System.Drawing.Point(6, 17)
        Me.Label_OE.Name = "Label_OE"
        Me.Label_OE.Size = New System.Drawing.Size(373, 48)
        Me.Label_OE.TabIndex = 0
        Me.Label_OE.Text = "When you open Outlook Express or Windows Mail, a brief splash screen is shown. Wi" & _
            "th this, you can disable the splash screen for the main identity."
        '
        'TabTools
        '
        Me.TabTools.Controls.Add(Me.GroupBox_Page_MoreTools)
        Me.TabTools.Location = New System.Drawing.Point(4, 22)
        Me.TabTools.Name = "TabTools"
        Me.TabTools.Size = New System.Drawing.Size(406, 402)
        Me.TabTools.TabIndex = 5
        Me.TabTools.Text = "More Tools"
        Me.TabTools.UseVisualStyleBackColor = True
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
        Me.GroupBox_Page_MoreTools.Size = New System.Drawing.Size(397, 396)
        Me.GroupBox_Page_MoreTools.TabIndex = 1
        Me.GroupBox_Page_MoreTools.TabStop = False
        Me.GroupBox_Page_MoreTools.Text = "More Tools"
        '
        'GroupBox_MT_Info
        '
        Me.GroupBox_MT_Info.Controls.Add(Me.Label_MT_Info)
        Me.GroupBox_MT_Info.Location = New System.Drawing.Point(6, 52)
        Me.GroupBox_MT_Info.Name = "GroupBox_MT_Info"
        Me.GroupBox_MT_Info.Size = New System.Drawing.Size(385, 33)
        Me.GroupBox_MT_Info.TabIndex = 29
        Me.GroupBox_MT_Info.TabStop = False
        '
        'Label_MT_Info
        '
        Me.Label_MT_Info.Location = New System.Drawing.Point(6, 12)
        Me.Label_MT_Info.Name = "Label_MT_Info"
        Me.Label_MT_Info.Size = New System.Drawing.Size(373, 14)
        Me.Label_MT_Info.TabIndex = 0
        Me.Label_MT_Info.Text = "These are programs and tools that are already on your computer."
        '
        'Label_MT_Admin
        '
        Me.Label_MT_Admin.AutoSize = True
        Me.Label_MT_Admin.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_MT_Admin.Location = New System.Drawing.Point(77, 17)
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
        Me.GroupBox_MT_GPE.Location = New System.Drawing.Point(6, 337)
        Me.GroupBox_MT_GPE.Name = "GroupBox_MT_GPE"
        Me.GroupBox_MT_GPE.Size = New System.Drawing.Size(385, 53)
        Me.GroupBox_MT_GPE.TabIndex = 9
        Me.GroupBox_MT_GPE.TabStop = False
        Me.GroupBox_MT_GPE.Text = "Group Policy Object Editor"
        Me.GroupBox_MT_GPE.Visible = False
        '
        'Label_MT_GPE
        '
        Me.Label_MT_GPE.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_MT_GPE.Location = New System.Drawing.Point(137, 17)
        Me.Label_MT_GPE.Name = "Label_MT_GPE"
        Me.Label_MT_GPE.Size = New System.Drawing.Size(242, 33)
        Me.Label_MT_GPE.TabIndex = 5
        Me.Label_MT_GPE.Text = "Change advanced settings." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(This doesn't work on ""Home"" versions.)"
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
        Me.GroupBox_MT_IE.Size = New System.Drawing.Size(385, 55)
        Me.GroupBox_MT_IE.TabIndex = 8
        Me.GroupBox_MT_IE.TabStop = False
        Me.GroupBox_MT_IE.Text = "Internet Options"
        '
        'Label_MT_IE
        '
        Me.Label_MT_IE.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_MT_IE.Location = New System.Drawing.Point(137, 17)
        Me.Label_MT_IE.Name = "Label_MT_IE"
        Me.Label_MT_IE.Size = New System.Drawing.Size(242, 35)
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
        Me.GroupBox_MT_MSConfig.Size = New System.Drawing.Size(385, 55)
        Me.GroupBox_MT_MSConfig.TabIndex = 7
        Me.GroupBox_MT_MSConfig.TabStop = False
        Me.GroupBox_MT_MSConfig.Text = "System Configuration"
        '
        'Label_MT_MSConfig
        '
        Me.Label_MT_MSConfig.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_MT_MSConfig.Location = New System.Drawing.Point(137, 17)
        Me.Label_MT_MSConfig.Name = "Label_MT_MSConfig"
        Me.Label_MT_MSConfig.Size = New System.Drawing.Size(242, 35)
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
        Me.GroupBox_MT_PerformanceOptions.Location = New System.Drawing.Point(6, 217)
        Me.GroupBox_MT_PerformanceOptions.Name = "GroupBox_MT_PerformanceOptions"
        Me.GroupBox_MT_PerformanceOptions.Size = New System.Drawing.Size(385, 54)
        Me.GroupBox_MT_PerformanceOptions.TabIndex = 6
        Me.GroupBox_MT_PerformanceOptions.TabStop = False
        Me.GroupBox_MT_PerformanceOptions.Text = "Windows Performance Options"
        '
        'Label_MT_PerformanceOptions
        '
        Me.Label_MT_PerformanceOptions.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_MT_PerformanceOptions.Location = New System.Drawing.Point(137, 17)
        Me.Label_MT_PerformanceOptions.Name = "Label_MT_PerformanceOptions"
        Me.Label_MT_PerformanceOptions.Size = New System.Drawing.Size(242, 34)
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
        Me.GroupBox_MT_Sound.Location = New System.Drawing.Point(6, 277)
        Me.GroupBox_MT_Sound.Name = "GroupBox_MT_Sound"
        Me.GroupBox_MT_Sound.Size = New System.Drawing.Size(385, 54)
        Me.GroupBox_MT_Sound.TabIndex = 5
        Me.GroupBox_MT_Sound.TabStop = False
        Me.GroupBox_MT_Sound.Text = "Access Sound Controls"
        '
        'Label_MT_Sound
        '
        Me.Label_MT_Sound.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_MT_Sound.Location = New System.Drawing.Point(137, 17)
        Me.Label_MT_Sound.Name = "Label_MT_Sound"
        Me.Label_MT_Sound.Size = New System.Drawing.Size(242, 34)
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
        'TabTCP
        '
        Me.TabTCP.Controls.Add(Me.GroupBox_Page_Network)
        Me.TabTCP.Location = New System.Drawing.Point(4, 22)
        Me.TabTCP.Name = "TabTCP"
        Me.TabTCP.Size = New System.Drawing.Size(406, 402)
        Me.TabTCP.TabIndex = 17
        Me.TabTCP.Text = "TCP/IP Settings"
        Me.TabTCP.UseVisualStyleBackColor = True
        '
        'GroupBox_Page_Network
        '
        Me.GroupBox_Page_Network.Controls.Add(Me.GroupBox_Network_Info)
        Me.GroupBox_Page_Network.Controls.Add(Me.Label_Network)
        Me.GroupBox_Page_Network.Controls.Add(Me.GroupBox_Network)
        Me.GroupBox_Page_Network.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox_Page_Network.Name = "GroupBox_Page_Network"
        Me.GroupBox_Page_Network.Size = New System.Drawing.Size(397, 396)
        Me.GroupBox_Page_Network.TabIndex = 13
        Me.GroupBox_Page_Network.TabStop = False
        Me.GroupBox_Page_Network.Text = "Network"
        Me.GroupBox_Page_Network.Visible = False
        '
        'GroupBox_Network_Info
        '
        Me.GroupBox_Network_Info.Controls.Add(Me.Label_Network_Info)
        Me.GroupBox_Network_Info.Location = New System.Drawing.Point(6, 212)
        Me.GroupBox_Network_Info.Name = "GroupBox_Network_Info"
        Me.GroupBox_Network_Info.Size = New System.Drawing.Size(385, 178)
        Me.GroupBox_Network_Info.TabIndex = 51
        Me.GroupBox_Network_Info.TabStop = False
        Me.GroupBox_Network_Info.Text = "Info"
        '
        'Label_Network_Info
        '
        Me.Label_Network_Info.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_Network_Info.Location = New System.Drawing.Point(6, 17)
        Me.Label_Network_Info.Name = "Label_Network_Info"
        Me.Label_Network_Info.Size = New System.Drawing.Size(373, 157)
        Me.Label_Network_Info.TabIndex = 0
        Me.Label_Network_Info.Text = resources.GetString("Label_Network_Info.Text")
        '
        'Label_Network
        '
        Me.Label_Network.AutoSize = True
        Me.Label_Network.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Network.Location = New System.Drawing.Point(77, 17)
        Me.Label_Network.Name = "Label_Network"
        Me.Label_Network.Size = New System.Drawing.Size(241, 32)
        Me.Label_Network.TabIndex = 51
        Me.Label_Network.Text = "You must have Administrator rights" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "in order for these to work!"
        Me.Label_Network.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox_Network
        '
        Me.GroupBox_Network.Controls.Add(Me.Label_Warn06)
        Me.GroupBox_Network.Controls.Add(Me.LinkLabel_DSL_Reports)
        Me.GroupBox_Network.Controls.Add(Me.LinkLabel_SpeedGuide)
        Me.GroupBox_Network.Controls.Add(Me.TextBox_Net_Toggle)
        Me.GroupBox_Network.Controls.Add(Me.Button_Network_Reset)
        Me.GroupBox_Network.Controls.Add(Me.Button_Network_Apply)
        Me.GroupBox_Network.Controls.Add(Me.TextBox_TTL)
        Me.GroupBox_Network.Controls.Add(Me.TextBox_ACKs)
        Me.GroupBox_Network.Controls.Add(Me.ComboBox_BlackHole)
        Me.GroupBox_Network.Controls.Add(Me.ComboBox_PathMTU)
        Me.GroupBox_Network.Controls.Add(Me.Label_TCP_TTL)
        Me.GroupBox_Network.Controls.Add(Me.Label_TCP_Duplicate)
        Me.GroupBox_Network.Controls.Add(Me.Label_TCP_Black)
        Me.GroupBox_Network.Controls.Add(Me.Label_TCP_MTU)
        Me.GroupBox_Network.Controls.Add(Me.ComboBox_SACKs)
        Me.GroupBox_Network.Controls.Add(Me.Label_TCP_ACKs)
        Me.GroupBox_Network.Controls.Add(Me.ComboBox_TimeStamping)
        Me.GroupBox_Network.Controls.Add(Me.Label_TCP_Stamping)
        Me.GroupBox_Network.Controls.Add(Me.ComboBox_Scaling)
        Me.GroupBox_Network.Controls.Add(Me.Label_TCP_Scaling)
        Me.GroupBox_Network.Controls.Add(Me.TextBox_TCPReceive)
        Me.GroupBox_Network.Controls.Add(Me.Label_TCP_Receive)
        Me.GroupBox_Network.Location = New System.Drawing.Point(6, 52)
        Me.GroupBox_Network.Name = "GroupBox_Network"
        Me.GroupBox_Network.Size = New System.Drawing.Size(385, 154)
        Me.GroupBox_Network.TabIndex = 30
        Me.GroupBox_Network.TabStop = False
        Me.GroupBox_Network.Text = "Dr. TCP Clone"
        '
        'Label_Warn06
        '
        Me.Label_Warn06.AutoSize = True
        Me.Label_Warn06.Font = New System.Drawing.Font("Tahoma", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label_Warn06.ForeColor = System.Drawing.Color.Red
        Me.Label_Warn06.Location = New System.Drawing.Point(111, 125)
        Me.Label_Warn06.Name = "Label_Warn06"
        Me.Label_Warn06.Size = New System.Drawing.Size(14, 19)
        Me.Label_Warn06.TabIndex = 55
        Me.Label_Warn06.Text = "!"
        '
        'LinkLabel_DSL_Reports
        '
        Me.LinkLabel_DSL_Reports.AutoSize = True
        Me.LinkLabel_DSL_Reports.Location = New System.Drawing.Point(250, 136)
        Me.LinkLabel_DSL_Reports.Name = "LinkLabel_DSL_Reports"
        Me.LinkLabel_DSL_Reports.Size = New System.Drawing.Size(124, 13)
        Me.LinkLabel_DSL_Reports.TabIndex = 52
        Me.LinkLabel_DSL_Reports.TabStop = True
        Me.LinkLabel_DSL_Reports.Text = "DSL Reports Tweak FAQ"
        '
        'LinkLabel_SpeedGuide
        '
        Me.LinkLabel_SpeedGuide.AutoSize = True
        Me.LinkLabel_SpeedGuide.Location = New System.Drawing.Point(250, 123)
        Me.LinkLabel_SpeedGuide.Name = "LinkLabel_SpeedGuide"
        Me.LinkLabel_SpeedGuide.Size = New System.Drawing.Size(107, 13)
        Me.LinkLabel_SpeedGuide.TabIndex = 54
        Me.LinkLabel_SpeedGuide.TabStop = True
        Me.LinkLabel_SpeedGuide.Text = "SpeedGuide.net Tool"
        '
        'TextBox_Net_Toggle
        '
        Me.TextBox_Net_Toggle.Enabled = False
        Me.TextBox_Net_Toggle.Location = New System.Drawing.Point(319, 127)
        Me.TextBox_Net_Toggle.Name = "TextBox_Net_Toggle"
        Me.TextBox_Net_Toggle.Size = New System.Drawing.Size(55, 21)
        Me.TextBox_Net_Toggle.TabIndex = 53
        Me.TextBox_Net_Toggle.Visible = False
        '
        'Button_Network_Reset
        '
        Me.Button_Network_Reset.Location = New System.Drawing.Point(144, 124)
        Me.Button_Network_Reset.Name = "Button_Network_Reset"
        Me.Button_Network_Reset.Size = New System.Drawing.Size(100, 25)
        Me.Button_Network_Reset.TabIndex = 29
        Me.Button_Network_Reset.Text = "Reset to Defaults"
        Me.Button_Network_Reset.UseVisualStyleBackColor = True
        '
        'Button_Network_Apply
        '
        Me.Button_Network_Apply.Location = New System.Drawing.Point(5, 124)
        Me.Button_Network_Apply.Name = "Button_Network_Apply"
        Me.Button_Network_Apply.Size = New System.Drawing.Size(100, 25)
        Me.Button_Network_Apply.TabIndex = 28
        Me.Button_Network_Apply.Text = "Apply Settings"
        Me.Button_Network_Apply.UseVisualStyleBackColor = True
        '
        'TextBox_TTL
        '
        Me.TextBox_TTL.Location = New System.Drawing.Point(314, 95)
        Me.TextBox_TTL.Name = "TextBox_TTL"
        Me.TextBox_TTL.Size = New System.Drawing.Size(60, 21)
        Me.TextBox_TTL.TabIndex = 27
        '
        'TextBox_ACKs
        '
        Me.TextBox_ACKs.Location = New System.Drawing.Point(314, 68)
        Me.TextBox_ACKs.Name = "TextBox_ACKs"
        Me.TextBox_ACKs.Size = New System.Drawing.Size(60, 21)
        Me.TextBox_ACKs.TabIndex = 26
        '
        'ComboBox_BlackHole
        '
        Me.ComboBox_BlackHole.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_BlackHole.FormattingEnabled = True
        Me.ComboBox_BlackHole.Items.AddRange(New Object() {"Default", "No", "Yes"})
        Me.ComboBox_BlackHole.Location = New System.Drawing.Point(314, 41)
        Me.ComboBox_BlackHole.Name = "ComboBox_BlackHole"
        Me.ComboBox_BlackHole.Size = New System.Drawing.Size(65, 21)
        Me.ComboBox_BlackHole.TabIndex = 25
        '
        'ComboBox_PathMTU
        '
        Me.ComboBox_PathMTU.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_PathMTU.FormattingEnabled = True
        Me.ComboBox_PathMTU.Items.AddRange(New Object() {"Default", "No", "Yes"})
        Me.ComboBox_PathMTU.Location = New System.Drawing.Point(314, 14)
        Me.ComboBox_PathMTU.Name = "ComboBox_PathMTU"
        Me.ComboBox_PathMTU.Size = New System.Drawing.Size(65, 21)
        Me.ComboBox_PathMTU.TabIndex = 24
        '
        'Label_TCP_TTL
        '
        Me.Label_TCP_TTL.AutoSize = True
        Me.Label_TCP_TTL.Location = New System.Drawing.Point(200, 98)
        Me.Label_TCP_TTL.Name = "Label_TCP_TTL"
        Me.Label_TCP_TTL.Size = New System.Drawing.Size(96, 13)
        Me.Label_TCP_TTL.TabIndex = 23
        Me.Label_TCP_TTL.Text = "Time to Live (TTL):"
        '
        'Label_TCP_Duplicate
        '
        Me.Label_TCP_Duplicate.AutoSize = True
        Me.Label_TCP_Duplicate.Location = New System.Drawing.Point(200, 71)
        Me.Label_TCP_Duplicate.Name = "Label_TCP_Duplicate"
        Me.Label_TCP_Duplicate.Size = New System.Drawing.Size(110, 13)
        Me.Label_TCP_Duplicate.TabIndex = 22
        Me.Label_TCP_Duplicate.Text = "Max. Duplicate ACKs:"
        '
        'Label_TCP_Black
        '
        Me.Label_TCP_Black.AutoSize = True
        Me.Label_TCP_Black.Location = New System.Drawing.Point(200, 44)
        Me.Label_TCP_Black.Name = "Label_TCP_Black"
        Me.Label_TCP_Black.Size = New System.Drawing.Size(108, 13)
        Me.Label_TCP_Black.TabIndex = 21
        Me.Label_TCP_Black.Text = "Black Hole Detection:"
        '
        'Label_TCP_MTU
        '
        Me.Label_TCP_MTU.AutoSize = True
        Me.Label_TCP_MTU.Location = New System.Drawing.Point(200, 17)
        Me.Label_TCP_MTU.Name = "Label_TCP_MTU"
        Me.Label_TCP_MTU.Size = New System.Drawing.Size(107, 13)
        Me.Label_TCP_MTU.TabIndex = 20
        Me.Label_TCP_MTU.Text = "Path MTU Discovery:"
        '
        'ComboBox_SACKs
        '
        Me.ComboBox_SACKs.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_SACKs.FormattingEnabled = True
        Me.ComboBox_SACKs.Items.AddRange(New Object() {"Default", "No", "Yes"})
        Me.ComboBox_SACKs.Location = New System.Drawing.Point(124, 95)
        Me.ComboBox_SACKs.Name = "ComboBox_SACKs"
        Me.ComboBox_SACKs.Size = New System.Drawing.Size(65, 21)
        Me.ComboBox_SACKs.TabIndex = 8
        '
        'Label_TCP_ACKs
        '
        Me.Label_TCP_ACKs.AutoSize = True
        Me.Label_TCP_ACKs.Location = New System.Drawing.Point(4, 98)
        Me.Label_TCP_ACKs.Name = "Label_TCP_ACKs"
        Me.Label_TCP_ACKs.Size = New System.Drawing.Size(82, 13)
        Me.Label_TCP_ACKs.TabIndex = 7
        Me.Label_TCP_ACKs.Text = "Selective ACKs:"
        '
        'ComboBox_TimeStamping
        '
        Me.ComboBox_TimeStamping.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_TimeStamping.FormattingEnabled = True
    End Sub
End Class
