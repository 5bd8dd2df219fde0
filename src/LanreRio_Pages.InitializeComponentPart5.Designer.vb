Partial Class LanreRio_Pages
    Inherits System.Windows.Forms.Form
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(LanreRio_Pages))
        '
        'GroupBox_VistaFolders
        '
        Me.GroupBox_VistaFolders.TabIndex = 19
        Me.GroupBox_VistaFolders.TabStop = False
        Me.GroupBox_VistaFolders.Text = "Apply to Folders Fix"
        '
        'PictureBox_Folders
        '
        Me.PictureBox_Folders.Image = CType(resources.GetObject("PictureBox_Folders.Image"), System.Drawing.Image)
        Me.PictureBox_Folders.Location = New System.Drawing.Point(331, 259)
        Me.PictureBox_Folders.Name = "PictureBox_Folders"
        Me.PictureBox_Folders.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox_Folders.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox_Folders.TabIndex = 18
        Me.PictureBox_Folders.TabStop = False
        '
        'Label_Warn05
        '
        Me.Label_Warn05.AutoSize = True
        Me.Label_Warn05.Font = New System.Drawing.Font("Tahoma", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label_Warn05.ForeColor = System.Drawing.Color.Red
        Me.Label_Warn05.Location = New System.Drawing.Point(122, 283)
        Me.Label_Warn05.Name = "Label_Warn05"
        Me.Label_Warn05.Size = New System.Drawing.Size(14, 19)
        Me.Label_Warn05.TabIndex = 17
        Me.Label_Warn05.Text = "!"
        '
        'LinkLabel_FoldersVista
        '
        Me.LinkLabel_FoldersVista.AutoSize = True
        Me.LinkLabel_FoldersVista.Location = New System.Drawing.Point(6, 319)
        Me.LinkLabel_FoldersVista.Name = "LinkLabel_FoldersVista"
        Me.LinkLabel_FoldersVista.Size = New System.Drawing.Size(116, 13)
        Me.LinkLabel_FoldersVista.TabIndex = 12
        Me.LinkLabel_FoldersVista.TabStop = True
        Me.LinkLabel_FoldersVista.Text = "More Information Here"
        '
        'Button_VistaFolder_Default
        '
        Me.Button_VistaFolder_Default.Location = New System.Drawing.Point(172, 282)
        Me.Button_VistaFolder_Default.Name = "Button_VistaFolder_Default"
        Me.Button_VistaFolder_Default.Size = New System.Drawing.Size(110, 25)
        Me.Button_VistaFolder_Default.TabIndex = 4
        Me.Button_VistaFolder_Default.Text = "Default Setting"
        '
        'Button_VistaFolder_Fix
        '
        Me.Button_VistaFolder_Fix.Location = New System.Drawing.Point(6, 282)
        Me.Button_VistaFolder_Fix.Name = "Button_VistaFolder_Fix"
        Me.Button_VistaFolder_Fix.Size = New System.Drawing.Size(110, 25)
        Me.Button_VistaFolder_Fix.TabIndex = 5
        Me.Button_VistaFolder_Fix.Text = "Make Views Stick"
        '
        'Label_VistaFoldersBox
        '
        Me.Label_VistaFoldersBox.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_VistaFoldersBox.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_VistaFoldersBox.Location = New System.Drawing.Point(6, 17)
        Me.Label_VistaFoldersBox.Name = "Label_VistaFoldersBox"
        Me.Label_VistaFoldersBox.Size = New System.Drawing.Size(373, 255)
        Me.Label_VistaFoldersBox.TabIndex = 11
        Me.Label_VistaFoldersBox.Text = resources.GetString("Label_VistaFoldersBox.Text")
        '
        'Label_Folders3
        '
        Me.Label_Folders3.AutoSize = True
        Me.Label_Folders3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Folders3.Location = New System.Drawing.Point(92, 17)
        Me.Label_Folders3.Name = "Label_Folders3"
        Me.Label_Folders3.Size = New System.Drawing.Size(217, 32)
        Me.Label_Folders3.TabIndex = 16
        Me.Label_Folders3.Text = "This is for the user account that" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "is logged in right now."
        Me.Label_Folders3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabFilesFolders4
        '
        Me.TabFilesFolders4.Controls.Add(Me.GroupBox_Page_FFolders4)
        Me.TabFilesFolders4.Location = New System.Drawing.Point(4, 22)
        Me.TabFilesFolders4.Name = "TabFilesFolders4"
        Me.TabFilesFolders4.Size = New System.Drawing.Size(406, 402)
        Me.TabFilesFolders4.TabIndex = 34
        Me.TabFilesFolders4.Text = "Files & Folders IV"
        Me.TabFilesFolders4.UseVisualStyleBackColor = True
        '
        'GroupBox_Page_FFolders4
        '
        Me.GroupBox_Page_FFolders4.Controls.Add(Me.GroupBox_FullrowSelect)
        Me.GroupBox_Page_FFolders4.Controls.Add(Me.Label_Folders4)
        Me.GroupBox_Page_FFolders4.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox_Page_FFolders4.Name = "GroupBox_Page_FFolders4"
        Me.GroupBox_Page_FFolders4.Size = New System.Drawing.Size(397, 396)
        Me.GroupBox_Page_FFolders4.TabIndex = 8
        Me.GroupBox_Page_FFolders4.TabStop = False
        Me.GroupBox_Page_FFolders4.Text = "Files and Folders IV"
        Me.GroupBox_Page_FFolders4.Visible = False
        '
        'GroupBox_FullrowSelect
        '
        Me.GroupBox_FullrowSelect.Controls.Add(Me.Button_FullRow_Enable)
        Me.GroupBox_FullrowSelect.Controls.Add(Me.Button_FullRow_Disable)
        Me.GroupBox_FullrowSelect.Controls.Add(Me.Label_FullRowSelectInfo)
        Me.GroupBox_FullrowSelect.Location = New System.Drawing.Point(6, 52)
        Me.GroupBox_FullrowSelect.Name = "GroupBox_FullrowSelect"
        Me.GroupBox_FullrowSelect.Size = New System.Drawing.Size(385, 338)
        Me.GroupBox_FullrowSelect.TabIndex = 19
        Me.GroupBox_FullrowSelect.TabStop = False
        Me.GroupBox_FullrowSelect.Text = "Full-Row Select"
        '
        'Button_FullRow_Enable
        '
        Me.Button_FullRow_Enable.Location = New System.Drawing.Point(172, 282)
        Me.Button_FullRow_Enable.Name = "Button_FullRow_Enable"
        Me.Button_FullRow_Enable.Size = New System.Drawing.Size(110, 25)
        Me.Button_FullRow_Enable.TabIndex = 4
        Me.Button_FullRow_Enable.Text = "Default / Enable"
        '
        'Button_FullRow_Disable
        '
        Me.Button_FullRow_Disable.Location = New System.Drawing.Point(6, 282)
        Me.Button_FullRow_Disable.Name = "Button_FullRow_Disable"
        Me.Button_FullRow_Disable.Size = New System.Drawing.Size(110, 25)
        Me.Button_FullRow_Disable.TabIndex = 5
        Me.Button_FullRow_Disable.Text = "Disable"
        '
        'Label_FullRowSelectInfo
        '
        Me.Label_FullRowSelectInfo.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_FullRowSelectInfo.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_FullRowSelectInfo.Location = New System.Drawing.Point(6, 17)
        Me.Label_FullRowSelectInfo.Name = "Label_FullRowSelectInfo"
        Me.Label_FullRowSelectInfo.Size = New System.Drawing.Size(373, 163)
        Me.Label_FullRowSelectInfo.TabIndex = 11
        Me.Label_FullRowSelectInfo.Text = resources.GetString("Label_FullRowSelectInfo.Text")
        '
        'Label_Folders4
        '
        Me.Label_Folders4.AutoSize = True
        Me.Label_Folders4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Folders4.Location = New System.Drawing.Point(92, 17)
        Me.Label_Folders4.Name = "Label_Folders4"
        Me.Label_Folders4.Size = New System.Drawing.Size(217, 32)
        Me.Label_Folders4.TabIndex = 16
        Me.Label_Folders4.Text = "This is for the user account that" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "is logged in right now."
        Me.Label_Folders4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabWin7Aero
        '
        Me.TabWin7Aero.Controls.Add(Me.GroupBox_Page_Win7Aero)
        Me.TabWin7Aero.Location = New System.Drawing.Point(4, 22)
        Me.TabWin7Aero.Name = "TabWin7Aero"
        Me.TabWin7Aero.Size = New System.Drawing.Size(406, 402)
        Me.TabWin7Aero.TabIndex = 27
        Me.TabWin7Aero.Text = "Win7Aero"
        Me.TabWin7Aero.UseVisualStyleBackColor = True
        '
        'GroupBox_Page_Win7Aero
        '
        Me.GroupBox_Page_Win7Aero.Controls.Add(Me.GroupBox_Win7Aero)
        Me.GroupBox_Page_Win7Aero.Controls.Add(Me.Label_Win7AeroUser)
        Me.GroupBox_Page_Win7Aero.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox_Page_Win7Aero.Name = "GroupBox_Page_Win7Aero"
        Me.GroupBox_Page_Win7Aero.Size = New System.Drawing.Size(397, 396)
        Me.GroupBox_Page_Win7Aero.TabIndex = 8
        Me.GroupBox_Page_Win7Aero.TabStop = False
        Me.GroupBox_Page_Win7Aero.Text = "Windows Interface"
        Me.GroupBox_Page_Win7Aero.Visible = False
        '
        'GroupBox_Win7Aero
        '
        Me.GroupBox_Win7Aero.Controls.Add(Me.Button_Win7_Enable_All)
        Me.GroupBox_Win7Aero.Controls.Add(Me.Button_Win7_Disable_All)
        Me.GroupBox_Win7Aero.Controls.Add(Me.Button_Win7_Disable_Max)
        Me.GroupBox_Win7Aero.Controls.Add(Me.Label_Win7Aero_Info)
        Me.GroupBox_Win7Aero.Location = New System.Drawing.Point(6, 52)
        Me.GroupBox_Win7Aero.Name = "GroupBox_Win7Aero"
        Me.GroupBox_Win7Aero.Size = New System.Drawing.Size(385, 338)
        Me.GroupBox_Win7Aero.TabIndex = 19
        Me.GroupBox_Win7Aero.TabStop = False
        Me.GroupBox_Win7Aero.Text = "Windows Interface Adjustments"
        '
        'Button_Win7_Enable_All
        '
        Me.Button_Win7_Enable_All.Location = New System.Drawing.Point(37, 291)
        Me.Button_Win7_Enable_All.Name = "Button_Win7_Enable_All"
        Me.Button_Win7_Enable_All.Size = New System.Drawing.Size(300, 25)
        Me.Button_Win7_Enable_All.TabIndex = 20
        Me.Button_Win7_Enable_All.Text = "Enable All Window Arrangement Features (Default)"
        Me.Button_Win7_Enable_All.UseVisualStyleBackColor = True
        '
        'Button_Win7_Disable_All
        '
        Me.Button_Win7_Disable_All.Location = New System.Drawing.Point(37, 260)
        Me.Button_Win7_Disable_All.Name = "Button_Win7_Disable_All"
        Me.Button_Win7_Disable_All.Size = New System.Drawing.Size(300, 25)
        Me.Button_Win7_Disable_All.TabIndex = 19
        Me.Button_Win7_Disable_All.Text = "Disable All Window Arrangement Features"
        Me.Button_Win7_Disable_All.UseVisualStyleBackColor = True
        '
        'Button_Win7_Disable_Max
        '
        Me.Button_Win7_Disable_Max.Location = New System.Drawing.Point(37, 229)
        Me.Button_Win7_Disable_Max.Name = "Button_Win7_Disable_Max"
        Me.Button_Win7_Disable_Max.Size = New System.Drawing.Size(300, 25)
        Me.Button_Win7_Disable_Max.TabIndex = 18
        Me.Button_Win7_Disable_Max.Text = "Disable just ""Drag to Maximize"""
        Me.Button_Win7_Disable_Max.UseVisualStyleBackColor = True
        '
        'Label_Win7Aero_Info
        '
        Me.Label_Win7Aero_Info.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_Win7Aero_Info.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Win7Aero_Info.Location = New System.Drawing.Point(6, 17)
        Me.Label_Win7Aero_Info.Name = "Label_Win7Aero_Info"
        Me.Label_Win7Aero_Info.Size = New System.Drawing.Size(373, 190)
        Me.Label_Win7Aero_Info.TabIndex = 11
        Me.Label_Win7Aero_Info.Text = resources.GetString("Label_Win7Aero_Info.Text")
        '
        'Label_Win7AeroUser
        '
        Me.Label_Win7AeroUser.AutoSize = True
        Me.Label_Win7AeroUser.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Win7AeroUser.Location = New System.Drawing.Point(92, 17)
        Me.Label_Win7AeroUser.Name = "Label_Win7AeroUser"
        Me.Label_Win7AeroUser.Size = New System.Drawing.Size(217, 32)
        Me.Label_Win7AeroUser.TabIndex = 16
        Me.Label_Win7AeroUser.Text = "This is for the user account that" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "is logged in right now."
        Me.Label_Win7AeroUser.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabWin7Aero2
        '
        Me.TabWin7Aero2.Controls.Add(Me.GroupBox_Page_Win7Aero2)
        Me.TabWin7Aero2.Location = New System.Drawing.Point(4, 22)
        Me.TabWin7Aero2.Name = "TabWin7Aero2"
        Me.TabWin7Aero2.Size = New System.Drawing.Size(406, 402)
        Me.TabWin7Aero2.TabIndex = 28
        Me.TabWin7Aero2.Text = "Win7Aero II"
        Me.TabWin7Aero2.UseVisualStyleBackColor = True
        '
        'GroupBox_Page_Win7Aero2
        '
        Me.GroupBox_Page_Win7Aero2.Controls.Add(Me.GroupBox_Win7_Libraries)
        Me.GroupBox_Page_Win7Aero2.Controls.Add(Me.Label_Win7AeroUser2)
        Me.GroupBox_Page_Win7Aero2.Controls.Add(Me.GroupBox_MouseHoverDelay)
        Me.GroupBox_Page_Win7Aero2.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox_Page_Win7Aero2.Name = "GroupBox_Page_Win7Aero2"
        Me.GroupBox_Page_Win7Aero2.Size = New System.Drawing.Size(397, 396)
        Me.GroupBox_Page_Win7Aero2.TabIndex = 2
        Me.GroupBox_Page_Win7Aero2.TabStop = False
        Me.GroupBox_Page_Win7Aero2.Text = "Windows Interface II"
        Me.GroupBox_Page_Win7Aero2.Visible = False
        '
        'GroupBox_Win7_Libraries
        '
        Me.GroupBox_Win7_Libraries.Controls.Add(Me.Button_Win7_Libraries_Enable)
        Me.GroupBox_Win7_Libraries.Controls.Add(Me.Button_Win7_Libraries_Disable)
        Me.GroupBox_Win7_Libraries.Controls.Add(Me.Label_Libraries_Info)
        Me.GroupBox_Win7_Libraries.Controls.Add(Me.PictureBox_Libraries)
        Me.GroupBox_Win7_Libraries.Location = New System.Drawing.Point(6, 163)
        Me.GroupBox_Win7_Libraries.Name = "GroupBox_Win7_Libraries"
        Me.GroupBox_Win7_Libraries.Size = New System.Drawing.Size(385, 116)
        Me.GroupBox_Win7_Libraries.TabIndex = 61
        Me.GroupBox_Win7_Libraries.TabStop = False
        Me.GroupBox_Win7_Libraries.Text = "Libraries"
        '
        'Button_Win7_Libraries_Enable
        '
        Me.Button_Win7_Libraries_Enable.Location = New System.Drawing.Point(228, 75)
        Me.Button_Win7_Libraries_Enable.Name = "Button_Win7_Libraries_Enable"
        Me.Button_Win7_Libraries_Enable.Size = New System.Drawing.Size(100, 25)
        Me.Button_Win7_Libraries_Enable.TabIndex = 3
        Me.Button_Win7_Libraries_Enable.Text = "Enable / Default"
        Me.Button_Win7_Libraries_Enable.UseVisualStyleBackColor = True
        '
        'Button_Win7_Libraries_Disable
        '
        Me.Button_Win7_Libraries_Disable.Location = New System.Drawing.Point(122, 75)
        Me.Button_Win7_Libraries_Disable.Name = "Button_Win7_Libraries_Disable"
        Me.Button_Win7_Libraries_Disable.Size = New System.Drawing.Size(100, 25)
        Me.Button_Win7_Libraries_Disable.TabIndex = 2
        Me.Button_Win7_Libraries_Disable.Text = "Disable / Hide"
        Me.Button_Win7_Libraries_Disable.UseVisualStyleBackColor = True
        '
        'Label_Libraries_Info
        '
        Me.Label_Libraries_Info.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_Libraries_Info.Location = New System.Drawing.Point(90, 20)
        Me.Label_Libraries_Info.Name = "Label_Libraries_Info"
        Me.Label_Libraries_Info.Size = New System.Drawing.Size(289, 52)
        Me.Label_Libraries_Info.TabIndex = 1
        Me.Label_Libraries_Info.Text = "This can hide the Libraries virtual folders on the left side of Explorer windows." & _
            ""
        '
        'PictureBox_Libraries
        '
        Me.PictureBox_Libraries.Image = CType(resources.GetObject("PictureBox_Libraries.Image"), System.Drawing.Image)
        Me.PictureBox_Libraries.Location = New System.Drawing.Point(9, 20)
        Me.PictureBox_Libraries.Name = "PictureBox_Libraries"
        Me.PictureBox_Libraries.Size = New System.Drawing.Size(75, 80)
        Me.PictureBox_Libraries.TabIndex = 0
        Me.PictureBox_Libraries.TabStop = False
        '
        'Label_Win7AeroUser2
        '
        Me.Label_Win7AeroUser2.AutoSize = True
        Me.Label_Win7AeroUser2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Win7AeroUser2.Location = New System.Drawing.Point(92, 17)
        Me.Label_Win7AeroUser2.Name = "Label_Win7AeroUser2"
        Me.Label_Win7AeroUser2.Size = New System.Drawing.Size(217, 32)
        Me.Label_Win7AeroUser2.TabIndex = 60
        Me.Label_Win7AeroUser2.Text = "This is for the user account that" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "is logged in right now."
        Me.Label_Win7AeroUser2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox_MouseHoverDelay
        '
        Me.GroupBox_MouseHoverDelay.Controls.Add(Me.TextBox_MouseHover_Value)
        Me.GroupBox_MouseHoverDelay.Controls.Add(Me.Label_MouseHover)
        Me.GroupBox_MouseHoverDelay.Controls.Add(Me.ComboBox_MouseHover)
        Me.GroupBox_MouseHoverDelay.Controls.Add(Me.Button_MouseHover_Apply)
        Me.GroupBox_MouseHoverDelay.Controls.Add(Me.Label_MouseHoverDelay_Text)
        Me.GroupBox_MouseHoverDelay.Location = New System.Drawing.Point(6, 52)
        Me.GroupBox_MouseHoverDelay.Name = "GroupBox_MouseHoverDelay"
        Me.GroupBox_MouseHoverDelay.Size = New System.Drawing.Size(385, 105)
        Me.GroupBox_MouseHoverDelay.TabIndex = 58
        Me.GroupBox_MouseHoverDelay.TabStop = False
        Me.GroupBox_MouseHoverDelay.Text = "Mouse Hover Delay"
        '
        'TextBox_MouseHover_Value
        '
        Me.TextBox_MouseHover_Value.Enabled = False
        Me.TextBox_MouseHover_Value.Location = New System.Drawing.Point(316, 67)
        Me.TextBox_MouseHover_Value.Name = "TextBox_MouseHover_Value"
        Me.TextBox_MouseHover_Value.Size = New System.Drawing.Size(61, 21)
        Me.TextBox_MouseHover_Value.TabIndex = 8
        '
        'Label_MouseHover
        '
        Me.Label_MouseHover.AutoSize = True
        Me.Label_MouseHover.Location = New System.Drawing.Point(225, 70)
        Me.Label_MouseHover.Name = "Label_MouseHover"
        Me.Label_MouseHover.Size = New System.Drawing.Size(85, 13)
        Me.Label_MouseHover.TabIndex = 9
        Me.Label_MouseHover.Text = "Current Setting:"
        '
        'ComboBox_MouseHover
        '
        Me.ComboBox_MouseHover.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_MouseHover.Items.AddRange(New Object() {"0ms - No Delay", "50ms", "100ms", "200ms", "400ms - Default", "500ms", "750ms", "1000ms - 1 Second", "5000ms - 5 Seconds"})
        Me.ComboBox_MouseHover.Location = New System.Drawing.Point(72, 67)
        Me.ComboBox_MouseHover.Name = "ComboBox_MouseHover"
        Me.ComboBox_MouseHover.Size = New System.Drawing.Size(147, 21)
        Me.ComboBox_MouseHover.TabIndex = 6
        '
        'Button_MouseHover_Apply
        '
        Me.Button_MouseHover_Apply.Location = New System.Drawing.Point(6, 64)
        Me.Button_MouseHover_Apply.Name = "Button_MouseHover_Apply"
        Me.Button_MouseHover_Apply.Size = New System.Drawing.Size(60, 25)
        Me.Button_MouseHover_Apply.TabIndex = 7
        Me.Button_MouseHover_Apply.Text = "Apply"
        Me.Button_MouseHover_Apply.UseVisualStyleBackColor = True
        '
        'Label_MouseHoverDelay_Text
        '
        Me.Label_MouseHoverDelay_Text.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_MouseHoverDelay_Text.Location = New System.Drawing.Point(6, 17)
        Me.Label_MouseHoverDelay_Text.Name = "Label_MouseHoverDelay_Text"
        Me.Label_MouseHoverDelay_Text.Size = New System.Drawing.Size(373, 53)
        Me.Label_MouseHoverDelay_Text.TabIndex = 0
        Me.Label_MouseHoverDelay_Text.Text = "This controls the mouse hover timeout. This is useful if you want to adjust how f" & _
            "ast Aero Peek kicks in."
        '
        'TabWin7Themes
        '
        Me.TabWin7Themes.Controls.Add(Me.GroupBox_Page_Win7Themes)
        Me.TabWin7Themes.Location = New System.Drawing.Point(4, 22)
        Me.TabWin7Themes.Name = "TabWin7Themes"
        Me.TabWin7Themes.Size = New System.Drawing.Size(406, 402)
        Me.TabWin7Themes.TabIndex = 31
        Me.TabWin7Themes.Text = "Win7Themes"
        Me.TabWin7Themes.UseVisualStyleBackColor = True
        '
        'GroupBox_Page_Win7Themes
        '
        Me.GroupBox_Page_Win7Themes.Controls.Add(Me.Label_Win7Themes)
        Me.GroupBox_Page_Win7Themes.Controls.Add(Me.GroupBox_Win7_Wallpapers)
        Me.GroupBox_Page_Win7Themes.Controls.Add(Me.GroupBox_Win7Theme_Info)
        Me.GroupBox_Page_Win7Themes.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox_Page_Win7Themes.Name = "GroupBox_Page_Win7Themes"
        Me.GroupBox_Page_Win7Themes.Size = New System.Drawing.Size(397, 396)
        Me.GroupBox_Page_Win7Themes.TabIndex = 3
        Me.GroupBox_Page_Win7Themes.TabStop = False
        Me.GroupBox_Page_Win7Themes.Text = "Windows 7 Themes"
        Me.GroupBox_Page_Win7Themes.Visible = False
        '
        'Label_Win7Themes
        '
        Me.Label_Win7Themes.AutoSize = True
        Me.Label_Win7Themes.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Win7Themes.Location = New System.Drawing.Point(92, 17)
        Me.Label_Win7Themes.Name = "Label_Win7Themes"
        Me.Label_Win7Themes.Size = New System.Drawing.Size(217, 32)
        Me.Label_Win7Themes.TabIndex = 60
        Me.Label_Win7Themes.Text = "This is for the user account that" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "is logged in right now."
        Me.Label_Win7Themes.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox_Win7_Wallpapers
        '
        Me.GroupBox_Win7_Wallpapers.Controls.Add(Me.Button_Win7Wallpaper_Disable)
        Me.GroupBox_Win7_Wallpapers.Controls.Add(Me.Button_Win7Wallpaper_Enable)
        Me.GroupBox_Win7_Wallpapers.Controls.Add(Me.Label_Win7WallpaperInfo)
        Me.GroupBox_Win7_Wallpapers.Location = New System.Drawing.Point(6, 274)
        Me.GroupBox_Win7_Wallpapers.Name = "GroupBox_Win7_Wallpapers"
        Me.GroupBox_Win7_Wallpapers.Size = New System.Drawing.Size(385, 116)
        Me.GroupBox_Win7_Wallpapers.TabIndex = 58
        Me.GroupBox_Win7_Wallpapers.TabStop = False
        Me.GroupBox_Win7_Wallpapers.Text = "Regional Windows 7 Wallpapers"
        '
        'Button_Win7Wallpaper_Disable
        '
        Me.Button_Win7Wallpaper_Disable.Location = New System.Drawing.Point(115, 81)
        Me.Button_Win7Wallpaper_Disable.Name = "Button_Win7Wallpaper_Disable"
        Me.Button_Win7Wallpaper_Disable.Size = New System.Drawing.Size(100, 25)
        Me.Button_Win7Wallpaper_Disable.TabIndex = 2
        Me.Button_Win7Wallpaper_Disable.Text = "Disable / Default"
        Me.Button_Win7Wallpaper_Disable.UseVisualStyleBackColor = True
        '
        'Button_Win7Wallpaper_Enable
        '
        Me.Button_Win7Wallpaper_Enable.Location = New System.Drawing.Point(9, 81)
        Me.Button_Win7Wallpaper_Enable.Name = "Button_Win7Wallpaper_Enable"
        Me.Button_Win7Wallpaper_Enable.Size = New System.Drawing.Size(100, 25)
        Me.Button_Win7Wallpaper_Enable.TabIndex = 1
        Me.Button_Win7Wallpaper_Enable.Text = "Enable"
        Me.Button_Win7Wallpaper_Enable.UseVisualStyleBackColor = True
        '
        'Label_Win7WallpaperInfo
        '
        Me.Label_Win7WallpaperInfo.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_Win7WallpaperInfo.Location = New System.Drawing.Point(6, 17)
        Me.Label_Win7WallpaperInfo.Name = "Label_Win7WallpaperInfo"
        Me.Label_Win7WallpaperInfo.Size = New System.Drawing.Size(373, 61)
        Me.Label_Win7WallpaperInfo.TabIndex = 0
        Me.Label_Win7WallpaperInfo.Text = "Windows 7 includes extra wallpapers with the regional themes. This can enable the" & _
            " individual selection of those wallpapers in the Personalization window."
        '
        'GroupBox_Win7Theme_Info
        '
        Me.GroupBox_Win7Theme_Info.Controls.Add(Me.Label_LocaleThemes)
        Me.GroupBox_Win7Theme_Info.Controls.Add(Me.Label_Local_Detected)
        Me.GroupBox_Win7Theme_Info.Controls.Add(Me.Label_Win7Theme_Info2)
        Me.GroupBox_Win7Theme_Info.Controls.Add(Me.PictureBox6)
        Me.GroupBox_Win7Theme_Info.Controls.Add(Me.Button_Win7Theme_Disable)
        Me.GroupBox_Win7Theme_Info.Controls.Add(Me.Button_Win7Theme_Enable)
        Me.GroupBox_Win7Theme_Info.Controls.Add(Me.Label_Win7Theme_Info1)
        Me.GroupBox_Win7Theme_Info.Location = New System.Drawing.Point(6, 52)
        Me.GroupBox_Win7Theme_Info.Name = "GroupBox_Win7Theme_Info"
        Me.GroupBox_Win7Theme_Info.Size = New System.Drawing.Size(385, 216)
        Me.GroupBox_Win7Theme_Info.TabIndex = 58
        Me.GroupBox_Win7Theme_Info.TabStop = False
        Me.GroupBox_Win7Theme_Info.Text = "Regional Windows 7 Themes"
        '
        'Label_LocaleThemes
        '
        Me.Label_LocaleThemes.AutoSize = True
        Me.Label_LocaleThemes.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_LocaleThemes.Location = New System.Drawing.Point(315, 191)
        Me.Label_LocaleThemes.Name = "Label_LocaleThemes"
        Me.Label_LocaleThemes.Size = New System.Drawing.Size(26, 13)
        Me.Label_LocaleThemes.TabIndex = 8
        Me.Label_LocaleThemes.Text = "(...)"
        '
        'Label_Local_Detected
        '
        Me.Label_Local_Detected.AutoSize = True
        Me.Label_Local_Detected.Location = New System.Drawing.Point(221, 191)
        Me.Label_Local_Detected.Name = "Label_Local_Detected"
        Me.Label_Local_Detected.Size = New System.Drawing.Size(88, 13)
        Me.Label_Local_Detected.TabIndex = 7
        Me.Label_Local_Detected.Text = "Detected Locale:"
        '
        'Label_Win7Theme_Info2
        '
        Me.Label_Win7Theme_Info2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_Win7Theme_Info2.Location = New System.Drawing.Point(6, 105)
        Me.Label_Win7Theme_Info2.Name = "Label_Win7Theme_Info2"
        Me.Label_Win7Theme_Info2.Size = New System.Drawing.Size(276, 77)
        Me.Label_Win7Theme_Info2.TabIndex = 6
        Me.Label_Win7Theme_Info2.Text = resources.GetString("Label_Win7Theme_Info2.Text")
        '
        'PictureBox6
        '
        Me.PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), System.Drawing.Image)
        Me.PictureBox6.Location = New System.Drawing.Point(288, 105)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(80, 65)
        Me.PictureBox6.TabIndex = 5
        Me.PictureBox6.TabStop = False
        '
        'Button_Win7Theme_Disable
        '
        Me.Button_Win7Theme_Disable.Location = New System.Drawing.Point(115, 185)
        Me.Button_Win7Theme_Disable.Name = "Button_Win7Theme_Disable"
        Me.Button_Win7Theme_Disable.Size = New System.Drawing.Size(100, 25)
        Me.Button_Win7Theme_Disable.TabIndex = 2
        Me.Button_Win7Theme_Disable.Text = "Disable / Default"
        Me.Button_Win7Theme_Disable.UseVisualStyleBackColor = True
        '
        'Button_Win7Theme_Enable
        '
        Me.Button_Win7Theme_Enable.Location = New System.Drawing.Point(9, 185)
        Me.Button_Win7Theme_Enable.Name = "Button_Win7Theme_Enable"
        Me.Button_Win7Theme_Enable.Size = New System.Drawing.Size(100, 25)
        Me.Button_Win7Theme_Enable.TabIndex = 1
        Me.Button_Win7Theme_Enable.Text = "Enable"
        Me.Button_Win7Theme_Enable.UseVisualStyleBackColor = True
        '
        'Label_Win7Theme_Info1
        '
        Me.Label_Win7Theme_Info1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_Win7Theme_Info1.Location = New System.Drawing.Point(6, 17)
        Me.Label_Win7Theme_Info1.Name = "Label_Win7Theme_Info1"
        Me.Label_Win7Theme_Info1.Size = New System.Drawing.Size(373, 85)
        Me.Label_Win7Theme_Info1.TabIndex = 0
        Me.Label_Win7Theme_Info1.Text = resources.GetString("Label_Win7Theme_Info1.Text")
        '
        'TabInterface1
        '
        Me.TabInterface1.Controls.Add(Me.GroupBox_Page_DesktopXP)
        Me.TabInterface1.Location = New System.Drawing.Point(4, 22)
        Me.TabInterface1.Name = "TabInterface1"
        Me.TabInterface1.Size = New System.Drawing.Size(406, 402)
        Me.TabInterface1.TabIndex = 6
        Me.TabInterface1.Text = "User Experience"
        Me.TabInterface1.UseVisualStyleBackColor = True
        '
        'GroupBox_Page_DesktopXP
        '
        Me.GroupBox_Page_DesktopXP.Controls.Add(Me.Label_DesktopXP)
        Me.GroupBox_Page_DesktopXP.Controls.Add(Me.GroupBox_AutoRun)
        Me.GroupBox_Page_DesktopXP.Controls.Add(Me.GroupBox_Balloons)
        Me.GroupBox_Page_DesktopXP.Controls.Add(Me.GroupBox_DiskSpace)
        Me.GroupBox_Page_DesktopXP.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox_Page_DesktopXP.Name = "GroupBox_Page_DesktopXP"
        Me.GroupBox_Page_DesktopXP.Size = New System.Drawing.Size(397, 396)
        Me.GroupBox_Page_DesktopXP.TabIndex = 1
        Me.GroupBox_Page_DesktopXP.TabStop = False
        Me.GroupBox_Page_DesktopXP.Text = "User Experience"
        Me.GroupBox_Page_DesktopXP.Visible = False
        '
        'Label_DesktopXP
        '
        Me.Label_DesktopXP.AutoSize = True
        Me.Label_DesktopXP.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_DesktopXP.Location = New System.Drawing.Point(92, 17)
        Me.Label_DesktopXP.Name = "Label_DesktopXP"
        Me.Label_DesktopXP.Size = New System.Drawing.Size(217, 32)
        Me.Label_DesktopXP.TabIndex = 60
        Me.Label_DesktopXP.Text = "This is for the user account that" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "is logged in right now."
        Me.Label_DesktopXP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox_AutoRun
        '
        Me.GroupBox_AutoRun.Controls.Add(Me.Button_AutoRunDisable)
        Me.GroupBox_AutoRun.Controls.Add(Me.Button_AutoRunEnable)
        Me.GroupBox_AutoRun.Controls.Add(Me.LabelAutoPlayInfo)
        Me.GroupBox_AutoRun.Location = New System.Drawing.Point(6, 274)
        Me.GroupBox_AutoRun.Name = "GroupBox_AutoRun"
        Me.GroupBox_AutoRun.Size = New System.Drawing.Size(385, 116)
        Me.GroupBox_AutoRun.TabIndex = 59
        Me.GroupBox_AutoRun.TabStop = False
        Me.GroupBox_AutoRun.Text = "AutoPlay / AutoRun"
        Me.GroupBox_AutoRun.Visible = False
        '
        'Button_AutoRunDisable
        '
        Me.Button_AutoRunDisable.Location = New System.Drawing.Point(82, 80)
        Me.Button_AutoRunDisable.Name = "Button_AutoRunDisable"
        Me.Button_AutoRunDisable.Size = New System.Drawing.Size(100, 25)
        Me.Button_AutoRunDisable.TabIndex = 2
        Me.Button_AutoRunDisable.Text = "Disable"
        Me.Button_AutoRunDisable.UseVisualStyleBackColor = True
        '
        'Button_AutoRunEnable
        '
        Me.Button_AutoRunEnable.Location = New System.Drawing.Point(188, 80)
        Me.Button_AutoRunEnable.Name = "Button_AutoRunEnable"
        Me.Button_AutoRunEnable.Size = New System.Drawing.Size(100, 25)
        Me.Button_AutoRunEnable.TabIndex = 1
        Me.Button_AutoRunEnable.Text = "Enable / Default"
        Me.Button_AutoRunEnable.UseVisualStyleBackColor = True
        '
        'LabelAutoPlayInfo
        '
        Me.LabelAutoPlayInfo.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelAutoPlayInfo.Location = New System.Drawing.Point(6, 17)
        Me.LabelAutoPlayInfo.Name = "LabelAutoPlayInfo"
        Me.LabelAutoPlayInfo.Size = New System.Drawing.Size(373, 45)
        Me.LabelAutoPlayInfo.TabIndex = 0
        Me.LabelAutoPlayInfo.Text = resources.GetString("LabelAutoPlayInfo.Text")
        '
        'GroupBox_Balloons
        '
        Me.GroupBox_Balloons.Controls.Add(Me.Button_BalloonEnable)
        Me.GroupBox_Balloons.Controls.Add(Me.PictureBox3)
        Me.GroupBox_Balloons.Controls.Add(Me.Button_BalloonDisable)
        Me.GroupBox_Balloons.Controls.Add(Me.Label_Balloons)
        Me.GroupBox_Balloons.Location = New System.Drawing.Point(6, 163)
        Me.GroupBox_Balloons.Name = "GroupBox_Balloons"
        Me.GroupBox_Balloons.Size = New System.Drawing.Size(385, 105)
        Me.GroupBox_Balloons.TabIndex = 58
        Me.GroupBox_Balloons.TabStop = False
        Me.GroupBox_Balloons.Text = "Notification Balloons"
        '
        'Button_BalloonEnable
        '
        Me.Button_BalloonEnable.Location = New System.Drawing.Point(188, 69)
        Me.Button_BalloonEnable.Name = "Button_BalloonEnable"
        Me.Button_BalloonEnable.Size = New System.Drawing.Size(100, 25)
        Me.Button_BalloonEnable.TabIndex = 1
        Me.Button_BalloonEnable.Text = "Enable / Default"
        Me.Button_BalloonEnable.UseVisualStyleBackColor = True
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(308, 60)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(71, 34)
        Me.PictureBox3.TabIndex = 3
        Me.PictureBox3.TabStop = False
        '
        'Button_BalloonDisable
        '
        Me.Button_BalloonDisable.Location = New System.Drawing.Point(82, 69)
        Me.Button_BalloonDisable.Name = "Button_BalloonDisable"
        Me.Button_BalloonDisable.Size = New System.Drawing.Size(100, 25)
        Me.Button_BalloonDisable.TabIndex = 2
        Me.Button_BalloonDisable.Text = "Disable"
        Me.Button_BalloonDisable.UseVisualStyleBackColor = True
        '
        'Label_Balloons
        '
        Me.Label_Balloons.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_Balloons.Location = New System.Drawing.Point(6, 17)
        Me.Label_Balloons.Name = "Label_Balloons"
        Me.Label_Balloons.Size = New System.Drawing.Size(373, 45)
        Me.Label_Balloons.TabIndex = 0
        Me.Label_Balloons.Text = "This can disable or re-enable the Notification Balloons that appear above the Sys" & _
            "tem Tray."
        '
        'GroupBox_DiskSpace
        '
        Me.GroupBox_DiskSpace.Controls.Add(Me.Button_DiskSpaceDisable)
        Me.GroupBox_DiskSpace.Controls.Add(Me.Button_DiskSpaceEnable)
        Me.GroupBox_DiskSpace.Controls.Add(Me.Label_DiskSpace)
        Me.GroupBox_DiskSpace.Location = New System.Drawing.Point(6, 52)
        Me.GroupBox_DiskSpace.Name = "GroupBox_DiskSpace"
        Me.GroupBox_DiskSpace.Size = New System.Drawing.Size(385, 105)
        Me.GroupBox_DiskSpace.TabIndex = 57
        Me.GroupBox_DiskSpace.TabStop = False
        Me.GroupBox_DiskSpace.Text = "Low Disk Space Notification"
        '
        'Button_DiskSpaceDisable
        '
        Me.Button_DiskSpaceDisable.Location = New System.Drawing.Point(82, 69)
        Me.Button_DiskSpaceDisable.Name = "Button_DiskSpaceDisable"
        Me.Button_DiskSpaceDisable.Size = New System.Drawing.Size(100, 25)
        Me.Button_DiskSpaceDisable.TabIndex = 2
        Me.Button_DiskSpaceDisable.Text = "Disable"
        Me.Button_DiskSpaceDisable.UseVisualStyleBackColor = True
        '
        'Button_DiskSpaceEnable
        '
        Me.Button_DiskSpaceEnable.Location = New System.Drawing.Point(188, 69)
        Me.Button_DiskSpaceEnable.Name = "Button_DiskSpaceEnable"
        Me.Button_DiskSpaceEnable.Size = New System.Drawing.Size(100, 25)
        Me.Button_DiskSpaceEnable.TabIndex = 1
        Me.Button_DiskSpaceEnable.Text = "Enable / Default"
        Me.Button_DiskSpaceEnable.UseVisualStyleBackColor = True
        '
        'Label_DiskSpace
        '
        Me.Label_DiskSpace.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_DiskSpace.Location = New System.Drawing.Point(6, 17)
        Me.Label_DiskSpace.Name = "Label_DiskSpace"
        Me.Label_DiskSpace.Size = New System.Drawing.Size(373, 45)
        Me.Label_DiskSpace.TabIndex = 0
        Me.Label_DiskSpace.Text = "This can disable just the Low Disk Space notification you may receive when a disk" & _
            " is getting full."
        '
        'Tab_IEMisc
        '
        Me.Tab_IEMisc.Controls.Add(Me.GroupBox_Page_IEMisc)
        Me.Tab_IEMisc.Location = New System.Drawing.Point(4, 22)
        Me.Tab_IEMisc.Name = "Tab_IEMisc"
        Me.Tab_IEMisc.Padding = New System.Windows.Forms.Padding(3)
        Me.Tab_IEMisc.Size = New System.Drawing.Size(406, 402)
        Me.Tab_IEMisc.TabIndex = 1
        Me.Tab_IEMisc.Text = "IE Misc"
        Me.Tab_IEMisc.UseVisualStyleBackColor = True
        '
        'GroupBox_Page_IEMisc
        '
        Me.GroupBox_Page_IEMisc.Controls.Add(Me.Label_Extensions)
        Me.GroupBox_Page_IEMisc.Controls.Add(Me.GroupBox_IEMisc_Connections)
        Me.GroupBox_Page_IEMisc.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox_Page_IEMisc.Name = "GroupBox_Page_IEMisc"
        Me.GroupBox_Page_IEMisc.Size = New System.Drawing.Size(397, 396)
        Me.GroupBox_Page_IEMisc.TabIndex = 1
        Me.GroupBox_Page_IEMisc.TabStop = False
        Me.GroupBox_Page_IEMisc.Text = "Internet Explorer"
        Me.GroupBox_Page_IEMisc.Visible = False
        '
        'Label_Extensions
        '
        Me.Label_Extensions.AutoSize = True
        Me.Label_Extensions.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Extensions.Location = New System.Drawing.Point(92, 17)
        Me.Label_Extensions.Name = "Label_Extensions"
        Me.Label_Extensions.Size = New System.Drawing.Size(217, 32)
        Me.Label_Extensions.TabIndex = 55
        Me.Label_Extensions.Text = "This is for the user account that" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "is logged in right now."
        Me.Label_Extensions.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox_IEMisc_Connections
        '
        Me.GroupBox_IEMisc_Connections.Controls.Add(Me.Button_IEMisc_Apply)
        Me.GroupBox_IEMisc_Connections.Controls.Add(Me.ComboBox_IE_Connections)
        Me.GroupBox_IEMisc_Connections.Controls.Add(Me.Label_IECurrent)
        Me.GroupBox_IEMisc_Connections.Controls.Add(Me.TextBox_IECurrent)
        Me.GroupBox_IEMisc_Connections.Controls.Add(Me.LinkLabel_IEConnections)
        Me.GroupBox_IEMisc_Connections.Controls.Add(Me.Label1)
        Me.GroupBox_IEMisc_Connections.Controls.Add(Me.Label_Hibernation)
        Me.GroupBox_IEMisc_Connections.Location = New System.Drawing.Point(6, 52)
        Me.GroupBox_IEMisc_Connections.Name = "GroupBox_IEMisc_Connections"
        Me.GroupBox_IEMisc_Connections.Size = New System.Drawing.Size(385, 245)
        Me.GroupBox_IEMisc_Connections.TabIndex = 54
        Me.GroupBox_IEMisc_Connections.TabStop = False
        Me.GroupBox_IEMisc_Connections.Text = "Max Connections"
        '
        'Button_IEMisc_Apply
        '
        Me.Button_IEMisc_Apply.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button_IEMisc_Apply.Location = New System.Drawing.Point(22, 143)
        Me.Button_IEMisc_Apply.Name = "Button_IEMisc_Apply"
        Me.Button_IEMisc_Apply.Size = New System.Drawing.Size(75, 25)
        Me.Button_IEMisc_Apply.TabIndex = 4
        Me.Button_IEMisc_Apply.Text = "Apply"
        Me.Button_IEMisc_Apply.UseVisualStyleBackColor = True
        '
        'ComboBox_IE_Connections
        '
        Me.ComboBox_IE_Connections.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBox_IE_Connections.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_IE_Connections.Items.AddRange(New Object() {"Default", "10", "15", "25"})
        Me.ComboBox_IE_Connections.Location = New System.Drawing.Point(103, 146)
        Me.ComboBox_IE_Connections.Name = "ComboBox_IE_Connections"
        Me.ComboBox_IE_Connections.Size = New System.Drawing.Size(79, 21)
        Me.ComboBox_IE_Connections.TabIndex = 3
        '
        'Label_IECurrent
        '
        Me.Label_IECurrent.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_IECurrent.AutoSize = True
        Me.Label_IECurrent.Location = New System.Drawing.Point(214, 149)
        Me.Label_IECurrent.Name = "Label_IECurrent"
        Me.Label_IECurrent.Size = New System.Drawing.Size(85, 13)
        Me.Label_IECurrent.TabIndex = 7
        Me.Label_IECurrent.Text = "Current Setting:"
        '
        'TextBox_IECurrent
        '
        Me.TextBox_IECurrent.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox_IECurrent.Enabled = False
        Me.TextBox_IECurrent.Location = New System.Drawing.Point(305, 146)
        Me.TextBox_IECurrent.Name = "TextBox_IECurrent"
        Me.TextBox_IECurrent.Size = New System.Drawing.Size(61, 21)
        Me.TextBox_IECurrent.TabIndex = 6
        '
        'LinkLabel_IEConnections
        '
        Me.LinkLabel_IEConnections.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LinkLabel_IEConnections.AutoSize = True
        Me.LinkLabel_IEConnections.Location = New System.Drawing.Point(6, 213)
        Me.LinkLabel_IEConnections.Name = "LinkLabel_IEConnections"
        Me.LinkLabel_IEConnections.Size = New System.Drawing.Size(157, 13)
        Me.LinkLabel_IEConnections.TabIndex = 9
        Me.LinkLabel_IEConnections.TabStop = True
        Me.LinkLabel_IEConnections.Text = "Click Here for More Information"
        '
        'Label1
        '
        Me.Label1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.Location = New System.Drawing.Point(6, 171)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(373, 42)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "Please Note: Changing the maximum number of connections breaks the HTTP standard " & _
            "and may cause extra load on servers; use at your own risk! "
        '
        'Label_Hibernation
        '
        Me.Label_Hibernation.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_Hibernation.Location = New System.Drawing.Point(6, 17)
        Me.Label_Hibernation.Name = "Label_Hibernation"
        Me.Label_Hibernation.Size = New System.Drawing.Size(373, 123)
        Me.Label_Hibernation.TabIndex = 0
        Me.Label_Hibernation.Text = resources.GetString("Label_Hibernation.Text")
        '
        'Tab_InternetExplorer7
        '
        Me.Tab_InternetExplorer7.Controls.Add(Me.GroupBox_Page_IE)
        Me.Tab_InternetExplorer7.Location = New System.Drawing.Point(4, 22)
        Me.Tab_InternetExplorer7.Name = "Tab_InternetExplorer7"
        Me.Tab_InternetExplorer7.Size = New System.Drawing.Size(406, 402)
        Me.Tab_InternetExplorer7.TabIndex = 23
        Me.Tab_InternetExplorer7.Text = "Internet Explorer 7+"
        Me.Tab_InternetExplorer7.UseVisualStyleBackColor = True
        '
        'GroupBox_Page_IE
        '
        Me.GroupBox_Page_IE.Controls.Add(Me.GroupBox_IE7_Search)
        Me.GroupBox_Page_IE.Controls.Add(Me.GroupBox_IE7)
        Me.GroupBox_Page_IE.Controls.Add(Me.Label_IE7_Top)
        Me.GroupBox_Page_IE.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox_Page_IE.Name = "GroupBox_Page_IE"
        Me.GroupBox_Page_IE.Size = New System.Drawing.Size(397, 396)
        Me.GroupBox_Page_IE.TabIndex = 1
        Me.GroupBox_Page_IE.TabStop = False
        Me.GroupBox_Page_IE.Text = "Internet Explorer 7 and 8"
        '
        'GroupBox_IE7_Search
        '
        Me.GroupBox_IE7_Search.Controls.Add(Me.Button_IE7_SearchReplace)
        Me.GroupBox_IE7_Search.Controls.Add(Me.Button_IE_SearchRemove)
        Me.GroupBox_IE7_Search.Controls.Add(Me.Label_IE7_Search)
        Me.GroupBox_IE7_Search.Location = New System.Drawing.Point(6, 289)
        Me.GroupBox_IE7_Search.Name = "GroupBox_IE7_Search"
        Me.GroupBox_IE7_Search.Size = New System.Drawing.Size(385, 101)
        Me.GroupBox_IE7_Search.TabIndex = 7
        Me.GroupBox_IE7_Search.TabStop = False
        Me.GroupBox_IE7_Search.Text = "Search Box"
        '
        'Button_IE7_SearchReplace
        '
        Me.Button_IE7_SearchReplace.Location = New System.Drawing.Point(198, 70)
        Me.Button_IE7_SearchReplace.Name = "Button_IE7_SearchReplace"
        Me.Button_IE7_SearchReplace.Size = New System.Drawing.Size(120, 25)
        Me.Button_IE7_SearchReplace.TabIndex = 2
        Me.Button_IE7_SearchReplace.Text = "Default / Put it Back!"
        Me.Button_IE7_SearchReplace.UseVisualStyleBackColor = True
        '
        'Button_IE_SearchRemove
        '
        Me.Button_IE_SearchRemove.Location = New System.Drawing.Point(66, 70)
        Me.Button_IE_SearchRemove.Name = "Button_IE_SearchRemove"
        Me.Button_IE_SearchRemove.Size = New System.Drawing.Size(120, 25)
        Me.Button_IE_SearchRemove.TabIndex = 1
        Me.Button_IE_SearchRemove.Text = "Remove it!"
        Me.Button_IE_SearchRemove.UseVisualStyleBackColor = True
        '
        'Label_IE7_Search
        '
        Me.Label_IE7_Search.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_IE7_Search.Location = New System.Drawing.Point(6, 17)
        Me.Label_IE7_Search.Name = "Label_IE7_Search"
        Me.Label_IE7_Search.Size = New System.Drawing.Size(373, 46)
        Me.Label_IE7_Search.TabIndex = 0
        Me.Label_IE7_Search.Text = "This can remove or replace the Search box in Internet Explorer 7 or 8."
        '
        'GroupBox_IE7
        '
        Me.GroupBox_IE7.Controls.Add(Me.Button_IE7_Reset)
        Me.GroupBox_IE7.Controls.Add(Me.Button_IE7_Top)
        Me.GroupBox_IE7.Controls.Add(Me.PictureBoxIE7)
        Me.GroupBox_IE7.Controls.Add(Me.PictureBox_IETop)
        Me.GroupBox_IE7.Controls.Add(Me.Label_IE7_Info)
        Me.GroupBox_IE7.Location = New System.Drawing.Point(6, 52)
        Me.GroupBox_IE7.Name = "GroupBox_IE7"
        Me.GroupBox_IE7.Size = New System.Drawing.Size(385, 231)
        Me.GroupBox_IE7.TabIndex = 6
        Me.GroupBox_IE7.TabStop = False
        Me.GroupBox_IE7.Text = "File Menu"
        '
        'Button_IE7_Reset
        '
        Me.Button_IE7_Reset.Location = New System.Drawing.Point(198, 200)
        Me.Button_IE7_Reset.Name = "Button_IE7_Reset"
        Me.Button_IE7_Reset.Size = New System.Drawing.Size(120, 25)
        Me.Button_IE7_Reset.TabIndex = 4
        Me.Button_IE7_Reset.Text = "Default / Bottom"
        Me.Button_IE7_Reset.UseVisualStyleBackColor = True
        '
        'Button_IE7_Top
        '
        Me.Button_IE7_Top.Location = New System.Drawing.Point(66, 200)
        Me.Button_IE7_Top.Name = "Button_IE7_Top"
        Me.Button_IE7_Top.Size = New System.Drawing.Size(120, 25)
        Me.Button_IE7_Top.TabIndex = 3
        Me.Button_IE7_Top.Text = "Put on Top"
        Me.Button_IE7_Top.UseVisualStyleBackColor = True
        '
        'PictureBoxIE7
        '
        Me.PictureBoxIE7.Image = CType(resources.GetObject("PictureBoxIE7.Image"), System.Drawing.Image)
        Me.PictureBoxIE7.Location = New System.Drawing.Point(73, 20)
        Me.PictureBoxIE7.Name = "PictureBoxIE7"
        Me.PictureBoxIE7.Size = New System.Drawing.Size(48, 48)
        Me.PictureBoxIE7.TabIndex = 0
        Me.PictureBoxIE7.TabStop = False
        '
        'PictureBox_IETop
        '
        Me.PictureBox_IETop.Image = CType(resources.GetObject("PictureBox_IETop.Image"), System.Drawing.Image)
        Me.PictureBox_IETop.Location = New System.Drawing.Point(163, 19)
        Me.PictureBox_IETop.Name = "PictureBox_IETop"
        Me.PictureBox_IETop.Size = New System.Drawing.Size(162, 55)
        Me.PictureBox_IETop.TabIndex = 1
        Me.PictureBox_IETop.TabStop = False
        '
        'Label_IE7_Info
        '
        Me.Label_IE7_Info.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_IE7_Info.Location = New System.Drawing.Point(6, 92)
        Me.Label_IE7_Info.Name = "Label_IE7_Info"
        Me.Label_IE7_Info.Size = New System.Drawing.Size(373, 105)
        Me.Label_IE7_Info.TabIndex = 2
        Me.Label_IE7_Info.Text = resources.GetString("Label_IE7_Info.Text")
        '
        'Label_IE7_Top
        '
        Me.Label_IE7_Top.AutoSize = True
        Me.Label_IE7_Top.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_IE7_Top.Location = New System.Drawing.Point(92, 17)
        Me.Label_IE7_Top.Name = "Label_IE7_Top"
        Me.Label_IE7_Top.Size = New System.Drawing.Size(217, 32)
        Me.Label_IE7_Top.TabIndex = 5
    End Sub
End Class
