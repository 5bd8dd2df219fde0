Partial Class LanreRio_Pages
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(LanreRio_Pages))
        '
        'ComboBox_TimeStamping
        '
        Me.ComboBox_TimeStamping.Items.AddRange(New Object() {"Default", "No", "Yes"})
        Me.ComboBox_TimeStamping.Location = New System.Drawing.Point(124, 68)
        Me.ComboBox_TimeStamping.Name = "ComboBox_TimeStamping"
        Me.ComboBox_TimeStamping.Size = New System.Drawing.Size(65, 21)
        Me.ComboBox_TimeStamping.TabIndex = 6
        '
        'Label_TCP_Stamping
        '
        Me.Label_TCP_Stamping.AutoSize = True
        Me.Label_TCP_Stamping.Location = New System.Drawing.Point(4, 71)
        Me.Label_TCP_Stamping.Name = "Label_TCP_Stamping"
        Me.Label_TCP_Stamping.Size = New System.Drawing.Size(80, 13)
        Me.Label_TCP_Stamping.TabIndex = 5
        Me.Label_TCP_Stamping.Text = "Time Stamping:"
        '
        'ComboBox_Scaling
        '
        Me.ComboBox_Scaling.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Scaling.FormattingEnabled = True
        Me.ComboBox_Scaling.Items.AddRange(New Object() {"Default", "No", "Yes"})
        Me.ComboBox_Scaling.Location = New System.Drawing.Point(124, 41)
        Me.ComboBox_Scaling.Name = "ComboBox_Scaling"
        Me.ComboBox_Scaling.Size = New System.Drawing.Size(65, 21)
        Me.ComboBox_Scaling.TabIndex = 4
        '
        'Label_TCP_Scaling
        '
        Me.Label_TCP_Scaling.AutoSize = True
        Me.Label_TCP_Scaling.Location = New System.Drawing.Point(4, 44)
        Me.Label_TCP_Scaling.Name = "Label_TCP_Scaling"
        Me.Label_TCP_Scaling.Size = New System.Drawing.Size(85, 13)
        Me.Label_TCP_Scaling.TabIndex = 3
        Me.Label_TCP_Scaling.Text = "Window Scaling:"
        '
        'TextBox_TCPReceive
        '
        Me.TextBox_TCPReceive.Location = New System.Drawing.Point(124, 14)
        Me.TextBox_TCPReceive.Name = "TextBox_TCPReceive"
        Me.TextBox_TCPReceive.Size = New System.Drawing.Size(60, 21)
        Me.TextBox_TCPReceive.TabIndex = 2
        '
        'Label_TCP_Receive
        '
        Me.Label_TCP_Receive.AutoSize = True
        Me.Label_TCP_Receive.Location = New System.Drawing.Point(6, 17)
        Me.Label_TCP_Receive.Name = "Label_TCP_Receive"
        Me.Label_TCP_Receive.Size = New System.Drawing.Size(112, 13)
        Me.Label_TCP_Receive.TabIndex = 1
        Me.Label_TCP_Receive.Text = "TCP Receive Window:"
        '
        'TabLinks
        '
        Me.TabLinks.Controls.Add(Me.GroupBox_Page_Links)
        Me.TabLinks.Location = New System.Drawing.Point(4, 22)
        Me.TabLinks.Name = "TabLinks"
        Me.TabLinks.Size = New System.Drawing.Size(406, 402)
        Me.TabLinks.TabIndex = 4
        Me.TabLinks.Text = "Links"
        Me.TabLinks.UseVisualStyleBackColor = True
        '
        'GroupBox_Page_Links
        '
        Me.GroupBox_Page_Links.Controls.Add(Me.GroupBox_Internet)
        Me.GroupBox_Page_Links.Controls.Add(Me.Label_Links)
        Me.GroupBox_Page_Links.Controls.Add(Me.GroupBox_Links)
        Me.GroupBox_Page_Links.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox_Page_Links.Name = "GroupBox_Page_Links"
        Me.GroupBox_Page_Links.Size = New System.Drawing.Size(397, 396)
        Me.GroupBox_Page_Links.TabIndex = 16
        Me.GroupBox_Page_Links.TabStop = False
        Me.GroupBox_Page_Links.Text = "Links"
        Me.GroupBox_Page_Links.Visible = False
        '
        'GroupBox_Internet
        '
        Me.GroupBox_Internet.Controls.Add(Me.PictureBox4)
        Me.GroupBox_Internet.Controls.Add(Me.Label_LinkWeb)
        Me.GroupBox_Internet.Controls.Add(Me.Button_Internet)
        Me.GroupBox_Internet.Location = New System.Drawing.Point(6, 214)
        Me.GroupBox_Internet.Name = "GroupBox_Internet"
        Me.GroupBox_Internet.Size = New System.Drawing.Size(385, 176)
        Me.GroupBox_Internet.TabIndex = 16
        Me.GroupBox_Internet.TabStop = False
        Me.GroupBox_Internet.Text = "Check for Update"
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(331, 122)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox4.TabIndex = 19
        Me.PictureBox4.TabStop = False
        '
        'Label_LinkWeb
        '
        Me.Label_LinkWeb.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_LinkWeb.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_LinkWeb.Location = New System.Drawing.Point(6, 32)
        Me.Label_LinkWeb.Name = "Label_LinkWeb"
        Me.Label_LinkWeb.Size = New System.Drawing.Size(368, 46)
        Me.Label_LinkWeb.TabIndex = 18
        Me.Label_LinkWeb.Text = "The button below will open your web browser and go to the LanreRio Tweaker update page."
        '
        'Button_Internet
        '
        Me.Button_Internet.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Button_Internet.Location = New System.Drawing.Point(7, 122)
        Me.Button_Internet.Name = "Button_Internet"
        Me.Button_Internet.Size = New System.Drawing.Size(242, 35)
        Me.Button_Internet.TabIndex = 15
        Me.Button_Internet.Text = "Click HERE to check for an update!"
        Me.Button_Internet.UseVisualStyleBackColor = True
        '
        'Label_Links
        '
        Me.Label_Links.AutoSize = True
        Me.Label_Links.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Links.Location = New System.Drawing.Point(130, 17)
        Me.Label_Links.Name = "Label_Links"
        Me.Label_Links.Size = New System.Drawing.Size(125, 16)
        Me.Label_Links.TabIndex = 11
        Me.Label_Links.Text = "Links and Updates"
        Me.Label_Links.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox_Links
        '
        Me.GroupBox_Links.Controls.Add(Me.Label_Hidden)
        Me.GroupBox_Links.Controls.Add(Me.Link_L_Defraggler)
        Me.GroupBox_Links.Controls.Add(Me.Link_L_Sysinternals)
        Me.GroupBox_Links.Controls.Add(Me.Link_L_Mozilla)
        Me.GroupBox_Links.Controls.Add(Me.Label_Links_Info)
        Me.GroupBox_Links.Controls.Add(Me.Link_L_LanreRio)
        Me.GroupBox_Links.Controls.Add(Me.Link_L_CCleaner)
        Me.GroupBox_Links.Location = New System.Drawing.Point(6, 52)
        Me.GroupBox_Links.Name = "GroupBox_Links"
        Me.GroupBox_Links.Size = New System.Drawing.Size(385, 156)
        Me.GroupBox_Links.TabIndex = 3
        Me.GroupBox_Links.TabStop = False
        Me.GroupBox_Links.Text = "Links"
        '
        'Label_Hidden
        '
        Me.Label_Hidden.Location = New System.Drawing.Point(151, 66)
        Me.Label_Hidden.Name = "Label_Hidden"
        Me.Label_Hidden.Size = New System.Drawing.Size(100, 13)
        Me.Label_Hidden.TabIndex = 9
        Me.Label_Hidden.Text = "...   (hidden)   ..."
        '
        'Link_L_Defraggler
        '
        Me.Link_L_Defraggler.AutoSize = True
        Me.Link_L_Defraggler.Location = New System.Drawing.Point(6, 53)
        Me.Link_L_Defraggler.Name = "Link_L_Defraggler"
        Me.Link_L_Defraggler.Size = New System.Drawing.Size(58, 13)
        Me.Link_L_Defraggler.TabIndex = 8
        Me.Link_L_Defraggler.TabStop = True
        Me.Link_L_Defraggler.Text = "Defraggler"
        '
        'Link_L_Sysinternals
        '
        Me.Link_L_Sysinternals.AutoSize = True
        Me.Link_L_Sysinternals.Location = New System.Drawing.Point(151, 17)
        Me.Link_L_Sysinternals.Name = "Link_L_Sysinternals"
        Me.Link_L_Sysinternals.Size = New System.Drawing.Size(65, 13)
        Me.Link_L_Sysinternals.TabIndex = 7
        Me.Link_L_Sysinternals.TabStop = True
        Me.Link_L_Sysinternals.Text = "Sysinternals"
        '
        'Link_L_Mozilla
        '
        Me.Link_L_Mozilla.AutoSize = True
        Me.Link_L_Mozilla.Location = New System.Drawing.Point(6, 17)
        Me.Link_L_Mozilla.Name = "Link_L_Mozilla"
        Me.Link_L_Mozilla.Size = New System.Drawing.Size(75, 13)
        Me.Link_L_Mozilla.TabIndex = 6
        Me.Link_L_Mozilla.TabStop = True
        Me.Link_L_Mozilla.Text = "Mozilla Firefox"
        '
        'Label_Links_Info
        '
        Me.Label_Links_Info.AutoSize = True
        Me.Label_Links_Info.Location = New System.Drawing.Point(6, 129)
        Me.Label_Links_Info.Name = "Label_Links_Info"
        Me.Label_Links_Info.Size = New System.Drawing.Size(317, 13)
        Me.Label_Links_Info.TabIndex = 5
        Me.Label_Links_Info.Text = "Clicking any of these links will attempt to load your web browser."
        '
        'Link_L_LanreRio
        '
        Me.Link_L_LanreRio.AutoSize = True
        Me.Link_L_LanreRio.Location = New System.Drawing.Point(151, 53)
        Me.Link_L_LanreRio.Name = "Link_L_LanreRio"
        Me.Link_L_LanreRio.Size = New System.Drawing.Size(100, 13)
        Me.Link_L_LanreRio.TabIndex = 0
        Me.Link_L_LanreRio.TabStop = True
        Me.Link_L_LanreRio.Text = "Northwind Labs"
        '
        'Link_L_CCleaner
        '
        Me.Link_L_CCleaner.AutoSize = True
        Me.Link_L_CCleaner.Location = New System.Drawing.Point(6, 35)
        Me.Link_L_CCleaner.Name = "Link_L_CCleaner"
        Me.Link_L_CCleaner.Size = New System.Drawing.Size(51, 13)
        Me.Link_L_CCleaner.TabIndex = 2
        Me.Link_L_CCleaner.TabStop = True
        Me.Link_L_CCleaner.Text = "CCleaner"
        '
        'TabLinksWeb
        '
        Me.TabLinksWeb.Controls.Add(Me.GroupBox_WebLinks1)
        Me.TabLinksWeb.Location = New System.Drawing.Point(4, 22)
        Me.TabLinksWeb.Name = "TabLinksWeb"
        Me.TabLinksWeb.Size = New System.Drawing.Size(406, 402)
        Me.TabLinksWeb.TabIndex = 26
        Me.TabLinksWeb.Text = "LinksWeb"
        Me.TabLinksWeb.UseVisualStyleBackColor = True
        '
        'GroupBox_WebLinks1
        '
        Me.GroupBox_WebLinks1.Controls.Add(Me.GroupBox_WebLinks2)
        Me.GroupBox_WebLinks1.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox_WebLinks1.Name = "GroupBox_WebLinks1"
        Me.GroupBox_WebLinks1.Size = New System.Drawing.Size(397, 396)
        Me.GroupBox_WebLinks1.TabIndex = 0
        Me.GroupBox_WebLinks1.TabStop = False
        Me.GroupBox_WebLinks1.Text = "Web Links"
        '
        'GroupBox_WebLinks2
        '
        Me.GroupBox_WebLinks2.Controls.Add(Me.Label_Internet)
        Me.GroupBox_WebLinks2.Controls.Add(Me.WebBrowser_Links)
        Me.GroupBox_WebLinks2.Location = New System.Drawing.Point(6, 17)
        Me.GroupBox_WebLinks2.Name = "GroupBox_WebLinks2"
        Me.GroupBox_WebLinks2.Size = New System.Drawing.Size(385, 373)
        Me.GroupBox_WebLinks2.TabIndex = 14
        Me.GroupBox_WebLinks2.TabStop = False
        Me.GroupBox_WebLinks2.Text = "Web"
        '
        'Label_Internet
        '
        Me.Label_Internet.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_Internet.Location = New System.Drawing.Point(11, 17)
        Me.Label_Internet.Name = "Label_Internet"
        Me.Label_Internet.Size = New System.Drawing.Size(368, 139)
        Me.Label_Internet.TabIndex = 17
        Me.Label_Internet.Text = resources.GetString("Label_Internet.Text")
        '
        'WebBrowser_Links
        '
        Me.WebBrowser_Links.AllowWebBrowserDrop = False
        Me.WebBrowser_Links.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.WebBrowser_Links.IsWebBrowserContextMenuEnabled = False
        Me.WebBrowser_Links.Location = New System.Drawing.Point(9, 184)
        Me.WebBrowser_Links.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser_Links.Name = "WebBrowser_Links"
        Me.WebBrowser_Links.ScriptErrorsSuppressed = True
        Me.WebBrowser_Links.ScrollBarsEnabled = False
        Me.WebBrowser_Links.Size = New System.Drawing.Size(370, 183)
        Me.WebBrowser_Links.TabIndex = 13
        Me.WebBrowser_Links.Visible = False
        Me.WebBrowser_Links.WebBrowserShortcutsEnabled = False
        '
        'LanreRio_Pages
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(438, 449)
        Me.Controls.Add(Me.TabControl1)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "LanreRio_Pages"
        Me.Text = "LanreRio_Pages"
        Me.TabControl1.ResumeLayout(False)
        Me.TabAbout.ResumeLayout(False)
        Me.GroupBox_Page_About.ResumeLayout(False)
        Me.GroupBox_Page_About.PerformLayout()
        Me.Group_About.ResumeLayout(False)
        Me.Group_About.PerformLayout()
        CType(Me.PictureBox_Vista, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_Donate, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox_About_Sites.ResumeLayout(False)
        Me.GroupBox_About_Sites.PerformLayout()
        Me.TabInfo.ResumeLayout(False)
        Me.GroupBox_Page_Settings.ResumeLayout(False)
        Me.GroupBox_Page_Settings.PerformLayout()
        Me.GroupBox_Warning.ResumeLayout(False)
        Me.GroupBox_Warning.PerformLayout()
        Me.GroupBoxSettings.ResumeLayout(False)
        Me.GroupBoxSettings.PerformLayout()
        Me.TabVistaUAC.ResumeLayout(False)
        Me.GroupBox_Page_Vista.ResumeLayout(False)
        Me.GroupBox_Page_Vista.PerformLayout()
        Me.GroupBox_Vista.ResumeLayout(False)
        Me.GroupBox_Vista.PerformLayout()
        Me.GroupBox_UAC_Display.ResumeLayout(False)
        Me.GroupBox_UAC_System.ResumeLayout(False)
        Me.GroupBox_UAC_System.PerformLayout()
        Me.GroupBox_UAC_Users.ResumeLayout(False)
        Me.GroupBox_UAC_Admin.ResumeLayout(False)
        CType(Me.PictureBox_VistaUAC, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabWin7UAC.ResumeLayout(False)
        Me.GroupBox_Page_Win7UAC.ResumeLayout(False)
        Me.GroupBox_Page_Win7UAC.PerformLayout()
        Me.GroupBox_Win7UAC_Group.ResumeLayout(False)
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox_Win7Logon.ResumeLayout(False)
        Me.GroupBox_Win7Logon.PerformLayout()
        CType(Me.PictureBox_Win7Logon, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox_Win7_UAC_Info.ResumeLayout(False)
        CType(Me.PictureBox_Win7UACFlag, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabVistaSP1.ResumeLayout(False)
        Me.GroupBox_Page_VistaSP1.ResumeLayout(False)
        Me.GroupBox_Page_VistaSP1.PerformLayout()
        Me.GroupBox_SP1_Search.ResumeLayout(False)
        Me.GroupBox_NetThrot.ResumeLayout(False)
        Me.GroupBox_NetThrot.PerformLayout()
        Me.TabServer.ResumeLayout(False)
        Me.GroupBox_Page_2003.ResumeLayout(False)
        Me.GroupBox_Page_2003.PerformLayout()
        Me.GroupBox_Shutdown.ResumeLayout(False)
        CType(Me.PictureBox_Shutdown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabSystemMisc.ResumeLayout(False)
        Me.GroupBox_Page_SystemMisc.ResumeLayout(False)
        Me.GroupBox_Page_SystemMisc.PerformLayout()
        Me.GroupBox_AU_Minor.ResumeLayout(False)
        Me.GroupBox_WU.ResumeLayout(False)
        Me.GroupBox_WU.PerformLayout()
        CType(Me.PictureBox_WindowsUpdates, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabSystemMisc2.ResumeLayout(False)
        Me.GroupBox_Page_SystemMisc2.ResumeLayout(False)
        Me.GroupBox_Page_SystemMisc2.PerformLayout()
        Me.GroupBox_ClearType_Login.ResumeLayout(False)
        Me.GroupBox_SystemHibernation.ResumeLayout(False)
        Me.GroupBox_SystemHibernation.PerformLayout()
        CType(Me.PictureBox_Power, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox_UAC_Shares.ResumeLayout(False)
        Me.GroupBox_AutoLogin.ResumeLayout(False)
        Me.GroupBox_AutoLogin.PerformLayout()
        Me.TabXPRDP.ResumeLayout(False)
        Me.GroupBox_Page_XPRDP.ResumeLayout(False)
        Me.GroupBox_Page_XPRDP.PerformLayout()
        Me.GroupBox_XP_ColorDepth.ResumeLayout(False)
        Me.GroupBox_XPRDP_ClearType.ResumeLayout(False)
        Me.TabVista64.ResumeLayout(False)
        Me.GroupBox_Page_Vista64_PreSP1.ResumeLayout(False)
        Me.GroupBox_Page_Vista64_PreSP1.PerformLayout()
        Me.GroupBox_x64_Drivers.ResumeLayout(False)
        Me.GroupBox_x64_Drivers.PerformLayout()
        Me.TabIcons.ResumeLayout(False)
        Me.GroupBox_Page_Icons.ResumeLayout(False)
        Me.GroupBox_Page_Icons.PerformLayout()
        Me.GroupBox_IconOverlay.ResumeLayout(False)
        CType(Me.PictureBox_IconVista, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_IconXP, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControlPanel1.ResumeLayout(False)
        Me.GroupBox_Page_ControlP.ResumeLayout(False)
        Me.GroupBox_Page_ControlP.PerformLayout()
        Me.GroupBox_NetworkConnections.ResumeLayout(False)
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxCP.ResumeLayout(False)
        CType(Me.PicUsers, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControlPanel2.ResumeLayout(False)
        Me.GroupBox_Page_ControlP2.ResumeLayout(False)
        Me.GroupBox_Page_ControlP2.PerformLayout()
        Me.GroupBoxASP.ResumeLayout(False)
        Me.GroupBoxASP.PerformLayout()
        Me.GroupBox_TweakUI.ResumeLayout(False)
        Me.GroupBox_TweakUI.PerformLayout()
        CType(Me.Pic_TweakUI, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabMediaPlayer.ResumeLayout(False)
        Me.GroupBox_Page_Media.ResumeLayout(False)
        Me.GroupBox_Page_Media.PerformLayout()
        Me.GroupBox_VideoScan.ResumeLayout(False)
        Me.GroupBox_VideoScan.PerformLayout()
        Me.GroupBox_WMP.ResumeLayout(False)
        Me.GroupBox_WMP.PerformLayout()
        Me.TabRightClick1.ResumeLayout(False)
        Me.GroupBox_Page_RightC.ResumeLayout(False)
        Me.GroupBox_Page_RightC.PerformLayout()
        Me.GroupBox_FileOperations.ResumeLayout(False)
        Me.GroupBox_FileOperations.PerformLayout()
        Me.GroupBox_FilesMore.ResumeLayout(False)
        Me.GroupBox_FilesMore.PerformLayout()
        Me.GroupBox_SendTo.ResumeLayout(False)
        CType(Me.PictureBox_Right_SendTo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabRightClick2.ResumeLayout(False)
        Me.GroupBox_Page_RightC2.ResumeLayout(False)
        Me.GroupBox_Page_RightC2.PerformLayout()
        Me.GroupBox_ATI.ResumeLayout(False)
        CType(Me.PictureBox_Right_ATI, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox_RecycleBinSearch.ResumeLayout(False)
        CType(Me.PictureBox_Trash, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox_RightClickCommand.ResumeLayout(False)
        CType(Me.PictureBox_CommandPrompt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabSecurity1.ResumeLayout(False)
        Me.GroupBox_Page_Security1.ResumeLayout(False)
        Me.GroupBox_Page_Security1.PerformLayout()
        Me.GroupBox_Security_AutoRun.ResumeLayout(False)
        Me.GroupBox_Security_AutoRun.PerformLayout()
        Me.TabFilesFolders1.ResumeLayout(False)
        Me.GroupBox_Page_FFolders1.ResumeLayout(False)
        Me.GroupBox_Page_FFolders1.PerformLayout()
        Me.GroupBox_Ownership.ResumeLayout(False)
        Me.GroupBox_Ownership.PerformLayout()
        CType(Me.PictureBox_Ownership, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxZip.ResumeLayout(False)
        Me.GroupBoxZip.PerformLayout()
        CType(Me.PictureBox_Zip, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabFilesFolders2.ResumeLayout(False)
        Me.GroupBox_Page_FFolders2.ResumeLayout(False)
        Me.GroupBox_Page_FFolders2.PerformLayout()
        Me.GroupBox_Shortcut.ResumeLayout(False)
        Me.GroupBox_Folders.ResumeLayout(False)
        Me.GroupBox_Folders.PerformLayout()
        Me.TabFilesFolders3.ResumeLayout(False)
        Me.GroupBox_Page_FFolders3.ResumeLayout(False)
        Me.GroupBox_Page_FFolders3.PerformLayout()
        Me.GroupBox_VistaFolders.ResumeLayout(False)
        Me.GroupBox_VistaFolders.PerformLayout()
        CType(Me.PictureBox_Folders, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabFilesFolders4.ResumeLayout(False)
        Me.GroupBox_Page_FFolders4.ResumeLayout(False)
        Me.GroupBox_Page_FFolders4.PerformLayout()
        Me.GroupBox_FullrowSelect.ResumeLayout(False)
        Me.TabWin7Aero.ResumeLayout(False)
        Me.GroupBox_Page_Win7Aero.ResumeLayout(False)
        Me.GroupBox_Page_Win7Aero.PerformLayout()
        Me.GroupBox_Win7Aero.ResumeLayout(False)
        Me.TabWin7Aero2.ResumeLayout(False)
        Me.GroupBox_Page_Win7Aero2.ResumeLayout(False)
        Me.GroupBox_Page_Win7Aero2.PerformLayout()
        Me.GroupBox_Win7_Libraries.ResumeLayout(False)
        CType(Me.PictureBox_Libraries, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox_MouseHoverDelay.ResumeLayout(False)
        Me.GroupBox_MouseHoverDelay.PerformLayout()
        Me.TabWin7Themes.ResumeLayout(False)
        Me.GroupBox_Page_Win7Themes.ResumeLayout(False)
        Me.GroupBox_Page_Win7Themes.PerformLayout()
        Me.GroupBox_Win7_Wallpapers.ResumeLayout(False)
        Me.GroupBox_Win7Theme_Info.ResumeLayout(False)
        Me.GroupBox_Win7Theme_Info.PerformLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabInterface1.ResumeLayout(False)
        Me.GroupBox_Page_DesktopXP.ResumeLayout(False)
        Me.GroupBox_Page_DesktopXP.PerformLayout()
        Me.GroupBox_AutoRun.ResumeLayout(False)
        Me.GroupBox_Balloons.ResumeLayout(False)
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox_DiskSpace.ResumeLayout(False)
        Me.Tab_IEMisc.ResumeLayout(False)
        Me.GroupBox_Page_IEMisc.ResumeLayout(False)
        Me.GroupBox_Page_IEMisc.PerformLayout()
        Me.GroupBox_IEMisc_Connections.ResumeLayout(False)
        Me.GroupBox_IEMisc_Connections.PerformLayout()
        Me.Tab_InternetExplorer7.ResumeLayout(False)
        Me.GroupBox_Page_IE.ResumeLayout(False)
        Me.GroupBox_Page_IE.PerformLayout()
        Me.GroupBox_IE7_Search.ResumeLayout(False)
        Me.GroupBox_IE7.ResumeLayout(False)
        CType(Me.PictureBoxIE7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_IETop, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tab_Search.ResumeLayout(False)
        Me.GroupBox_Page_Search.ResumeLayout(False)
        Me.GroupBox_Page_Search.PerformLayout()
        Me.GroupBox_SearchIE.ResumeLayout(False)
        Me.GroupBox_SearchIE.PerformLayout()
        CType(Me.PictureBox_SearchIE, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox_Search_Explorer.ResumeLayout(False)
        Me.GroupBox_Search_Explorer.PerformLayout()
        CType(Me.PictureBox_Search, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tab_Start_Menu.ResumeLayout(False)
        Me.GroupBox_Page_StartMenu.ResumeLayout(False)
        Me.GroupBox_Page_StartMenu.PerformLayout()
        Me.GroupBox_MenuDelay.ResumeLayout(False)
        Me.GroupBox_MenuDelay.PerformLayout()
        Me.GroupBox_Documents.ResumeLayout(False)
        CType(Me.PictureBox_StartMenu, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tab_Extensions.ResumeLayout(False)
        Me.GroupBox_Page_Extensions.ResumeLayout(False)
        Me.GroupBox_Page_Extensions.PerformLayout()
        Me.GroupBox_Extensions.ResumeLayout(False)
        Me.GroupBox_Extension_Container.ResumeLayout(False)
        Me.GroupBox_Extension_Container.PerformLayout()
        Me.TabMail.ResumeLayout(False)
        Me.GroupBox_Page_Mail.ResumeLayout(False)
        Me.GroupBox_Page_Mail.PerformLayout()
        Me.GroupBox_OE.ResumeLayout(False)
        CType(Me.PictureBox_WindowsMail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_OE, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabTools.ResumeLayout(False)
        Me.GroupBox_Page_MoreTools.ResumeLayout(False)
        Me.GroupBox_Page_MoreTools.PerformLayout()
        Me.GroupBox_MT_Info.ResumeLayout(False)
        Me.GroupBox_MT_GPE.ResumeLayout(False)
        Me.GroupBox_MT_IE.ResumeLayout(False)
        Me.GroupBox_MT_MSConfig.ResumeLayout(False)
        Me.GroupBox_MT_PerformanceOptions.ResumeLayout(False)
        Me.GroupBox_MT_Sound.ResumeLayout(False)
        Me.TabTCP.ResumeLayout(False)
        Me.GroupBox_Page_Network.ResumeLayout(False)
        Me.GroupBox_Page_Network.PerformLayout()
        Me.GroupBox_Network_Info.ResumeLayout(False)
        Me.GroupBox_Network.ResumeLayout(False)
        Me.GroupBox_Network.PerformLayout()
        Me.TabLinks.ResumeLayout(False)
        Me.GroupBox_Page_Links.ResumeLayout(False)
        Me.GroupBox_Page_Links.PerformLayout()
        Me.GroupBox_Internet.ResumeLayout(False)
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox_Links.ResumeLayout(False)
        Me.GroupBox_Links.PerformLayout()
        Me.TabLinksWeb.ResumeLayout(False)
        Me.GroupBox_WebLinks1.ResumeLayout(False)
        Me.GroupBox_WebLinks2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
