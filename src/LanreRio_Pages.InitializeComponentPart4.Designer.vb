Partial Class LanreRio_Pages
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(LanreRio_Pages))
        Me.TabRightClick1.Size = New System.Drawing.Size(406, 402)
        Me.TabRightClick1.TabIndex = 13
        Me.TabRightClick1.Text = "Right Click"
        Me.TabRightClick1.UseVisualStyleBackColor = True
        '
        'GroupBox_Page_RightC
        '
        Me.GroupBox_Page_RightC.Controls.Add(Me.GroupBox_FileOperations)
        Me.GroupBox_Page_RightC.Controls.Add(Me.GroupBox_FilesMore)
        Me.GroupBox_Page_RightC.Controls.Add(Me.Label_RightClick)
        Me.GroupBox_Page_RightC.Controls.Add(Me.GroupBox_SendTo)
        Me.GroupBox_Page_RightC.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox_Page_RightC.Name = "GroupBox_Page_RightC"
        Me.GroupBox_Page_RightC.Size = New System.Drawing.Size(397, 396)
        Me.GroupBox_Page_RightC.TabIndex = 9
        Me.GroupBox_Page_RightC.TabStop = False
        Me.GroupBox_Page_RightC.Text = "Right Click"
        Me.GroupBox_Page_RightC.Visible = False
        '
        'GroupBox_FileOperations
        '
        Me.GroupBox_FileOperations.Controls.Add(Me.Label_MoveTo)
        Me.GroupBox_FileOperations.Controls.Add(Me.Label_CopyTo)
        Me.GroupBox_FileOperations.Controls.Add(Me.Label_FileOperations)
        Me.GroupBox_FileOperations.Controls.Add(Me.Button_MoveRemove)
        Me.GroupBox_FileOperations.Controls.Add(Me.Button_MoveAdd)
        Me.GroupBox_FileOperations.Controls.Add(Me.Button_CopyRemove)
        Me.GroupBox_FileOperations.Controls.Add(Me.Button_CopyAdd)
        Me.GroupBox_FileOperations.Location = New System.Drawing.Point(6, 144)
        Me.GroupBox_FileOperations.Name = "GroupBox_FileOperations"
        Me.GroupBox_FileOperations.Size = New System.Drawing.Size(385, 118)
        Me.GroupBox_FileOperations.TabIndex = 28
        Me.GroupBox_FileOperations.TabStop = False
        Me.GroupBox_FileOperations.Text = "Working With Files"
        '
        'Label_MoveTo
        '
        Me.Label_MoveTo.AutoSize = True
        Me.Label_MoveTo.Location = New System.Drawing.Point(248, 39)
        Me.Label_MoveTo.Name = "Label_MoveTo"
        Me.Label_MoveTo.Size = New System.Drawing.Size(89, 13)
        Me.Label_MoveTo.TabIndex = 6
        Me.Label_MoveTo.Text = """Move To Folder"""
        '
        'Label_CopyTo
        '
        Me.Label_CopyTo.AutoSize = True
        Me.Label_CopyTo.Location = New System.Drawing.Point(78, 39)
        Me.Label_CopyTo.Name = "Label_CopyTo"
        Me.Label_CopyTo.Size = New System.Drawing.Size(88, 13)
        Me.Label_CopyTo.TabIndex = 5
        Me.Label_CopyTo.Text = """Copy To Folder"""
        '
        'Label_FileOperations
        '
        Me.Label_FileOperations.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_FileOperations.Location = New System.Drawing.Point(6, 17)
        Me.Label_FileOperations.Name = "Label_FileOperations"
        Me.Label_FileOperations.Size = New System.Drawing.Size(373, 22)
        Me.Label_FileOperations.TabIndex = 4
        Me.Label_FileOperations.Text = "This can add extra features to your Right-Click menu:"
        '
        'Button_MoveRemove
        '
        Me.Button_MoveRemove.Location = New System.Drawing.Point(236, 86)
        Me.Button_MoveRemove.Name = "Button_MoveRemove"
        Me.Button_MoveRemove.Size = New System.Drawing.Size(110, 25)
        Me.Button_MoveRemove.TabIndex = 3
        Me.Button_MoveRemove.Text = "Default / Remove"
        Me.Button_MoveRemove.UseVisualStyleBackColor = True
        '
        'Button_MoveAdd
        '
        Me.Button_MoveAdd.Location = New System.Drawing.Point(236, 55)
        Me.Button_MoveAdd.Name = "Button_MoveAdd"
        Me.Button_MoveAdd.Size = New System.Drawing.Size(110, 25)
        Me.Button_MoveAdd.TabIndex = 2
        Me.Button_MoveAdd.Text = "Add Option"
        Me.Button_MoveAdd.UseVisualStyleBackColor = True
        '
        'Button_CopyRemove
        '
        Me.Button_CopyRemove.Location = New System.Drawing.Point(63, 86)
        Me.Button_CopyRemove.Name = "Button_CopyRemove"
        Me.Button_CopyRemove.Size = New System.Drawing.Size(110, 25)
        Me.Button_CopyRemove.TabIndex = 1
        Me.Button_CopyRemove.Text = "Default / Remove"
        Me.Button_CopyRemove.UseVisualStyleBackColor = True
        '
        'Button_CopyAdd
        '
        Me.Button_CopyAdd.Location = New System.Drawing.Point(63, 55)
        Me.Button_CopyAdd.Name = "Button_CopyAdd"
        Me.Button_CopyAdd.Size = New System.Drawing.Size(110, 25)
        Me.Button_CopyAdd.TabIndex = 0
        Me.Button_CopyAdd.Text = "Add Option"
        Me.Button_CopyAdd.UseVisualStyleBackColor = True
        '
        'GroupBox_FilesMore
        '
        Me.GroupBox_FilesMore.Controls.Add(Me.Label_MoreFiles)
        Me.GroupBox_FilesMore.Controls.Add(Me.Label_FMOF)
        Me.GroupBox_FilesMore.Controls.Add(Me.Label_FM_Previous)
        Me.GroupBox_FilesMore.Controls.Add(Me.Button_FMOF_On)
        Me.GroupBox_FilesMore.Controls.Add(Me.Button_FMOF_Off)
        Me.GroupBox_FilesMore.Controls.Add(Me.Button_FMPV_On)
        Me.GroupBox_FilesMore.Controls.Add(Me.Button_FMPV_Off)
        Me.GroupBox_FilesMore.Location = New System.Drawing.Point(6, 268)
        Me.GroupBox_FilesMore.Name = "GroupBox_FilesMore"
        Me.GroupBox_FilesMore.Size = New System.Drawing.Size(385, 122)
        Me.GroupBox_FilesMore.TabIndex = 27
        Me.GroupBox_FilesMore.TabStop = False
        Me.GroupBox_FilesMore.Text = "Working With Files and Folders"
        '
        'Label_MoreFiles
        '
        Me.Label_MoreFiles.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_MoreFiles.Location = New System.Drawing.Point(6, 17)
        Me.Label_MoreFiles.Name = "Label_MoreFiles"
        Me.Label_MoreFiles.Size = New System.Drawing.Size(373, 27)
        Me.Label_MoreFiles.TabIndex = 7
        Me.Label_MoreFiles.Text = "This can remove features from your Right-Click menu:"
        '
        'Label_FMOF
        '
        Me.Label_FMOF.AutoSize = True
        Me.Label_FMOF.Location = New System.Drawing.Point(227, 44)
        Me.Label_FMOF.Name = "Label_FMOF"
        Me.Label_FMOF.Size = New System.Drawing.Size(130, 13)
        Me.Label_FMOF.TabIndex = 6
        Me.Label_FMOF.Text = """Always Available Offline"""
        '
        'Label_FM_Previous
        '
        Me.Label_FM_Previous.AutoSize = True
        Me.Label_FM_Previous.Location = New System.Drawing.Point(48, 44)
        Me.Label_FM_Previous.Name = "Label_FM_Previous"
        Me.Label_FM_Previous.Size = New System.Drawing.Size(140, 13)
        Me.Label_FM_Previous.TabIndex = 5
        Me.Label_FM_Previous.Text = """Restore previous versions"""
        '
        'Button_FMOF_On
        '
        Me.Button_FMOF_On.Location = New System.Drawing.Point(236, 91)
        Me.Button_FMOF_On.Name = "Button_FMOF_On"
        Me.Button_FMOF_On.Size = New System.Drawing.Size(110, 25)
        Me.Button_FMOF_On.TabIndex = 3
        Me.Button_FMOF_On.Text = "Default / Enable"
        Me.Button_FMOF_On.UseVisualStyleBackColor = True
        '
        'Button_FMOF_Off
        '
        Me.Button_FMOF_Off.Location = New System.Drawing.Point(236, 60)
        Me.Button_FMOF_Off.Name = "Button_FMOF_Off"
        Me.Button_FMOF_Off.Size = New System.Drawing.Size(110, 25)
        Me.Button_FMOF_Off.TabIndex = 2
        Me.Button_FMOF_Off.Text = "Remove Option"
        Me.Button_FMOF_Off.UseVisualStyleBackColor = True
        '
        'Button_FMPV_On
        '
        Me.Button_FMPV_On.Location = New System.Drawing.Point(63, 91)
        Me.Button_FMPV_On.Name = "Button_FMPV_On"
        Me.Button_FMPV_On.Size = New System.Drawing.Size(110, 25)
        Me.Button_FMPV_On.TabIndex = 1
        Me.Button_FMPV_On.Text = "Default / Enable"
        Me.Button_FMPV_On.UseVisualStyleBackColor = True
        '
        'Button_FMPV_Off
        '
        Me.Button_FMPV_Off.Location = New System.Drawing.Point(63, 60)
        Me.Button_FMPV_Off.Name = "Button_FMPV_Off"
        Me.Button_FMPV_Off.Size = New System.Drawing.Size(110, 25)
        Me.Button_FMPV_Off.TabIndex = 0
        Me.Button_FMPV_Off.Text = "Remove Option"
        Me.Button_FMPV_Off.UseVisualStyleBackColor = True
        '
        'Label_RightClick
        '
        Me.Label_RightClick.AutoSize = True
        Me.Label_RightClick.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_RightClick.Location = New System.Drawing.Point(77, 17)
        Me.Label_RightClick.Name = "Label_RightClick"
        Me.Label_RightClick.Size = New System.Drawing.Size(241, 32)
        Me.Label_RightClick.TabIndex = 23
        Me.Label_RightClick.Text = "You must have Administrator rights" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "in order for these" & _
            " to work!"
        Me.Label_RightClick.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox_SendTo
        '
        Me.GroupBox_SendTo.Controls.Add(Me.Button_SendTo_Remove)
        Me.GroupBox_SendTo.Controls.Add(Me.Button_SendTo_Restore)
        Me.GroupBox_SendTo.Controls.Add(Me.PictureBox_Right_SendTo)
        Me.GroupBox_SendTo.Controls.Add(Me.Label_SendTo)
        Me.GroupBox_SendTo.Location = New System.Drawing.Point(6, 52)
        Me.GroupBox_SendTo.Name = "GroupBox_SendTo"
        Me.GroupBox_SendTo.Size = New System.Drawing.Size(385, 86)
        Me.GroupBox_SendTo.TabIndex = 25
        Me.GroupBox_SendTo.TabStop = False
        Me.GroupBox_SendTo.Text = "Send To"
        '
        'Button_SendTo_Remove
        '
        Me.Button_SendTo_Remove.Location = New System.Drawing.Point(24, 55)
        Me.Button_SendTo_Remove.Name = "Button_SendTo_Remove"
        Me.Button_SendTo_Remove.Size = New System.Drawing.Size(110, 25)
        Me.Button_SendTo_Remove.TabIndex = 26
        Me.Button_SendTo_Remove.Text = "Remove It!"
        '
        'Button_SendTo_Restore
        '
        Me.Button_SendTo_Restore.Location = New System.Drawing.Point(140, 55)
        Me.Button_SendTo_Restore.Name = "Button_SendTo_Restore"
        Me.Button_SendTo_Restore.Size = New System.Drawing.Size(110, 25)
        Me.Button_SendTo_Restore.TabIndex = 27
        Me.Button_SendTo_Restore.Text = "Default / Enable"
        '
        'PictureBox_Right_SendTo
        '
        Me.PictureBox_Right_SendTo.Image = CType(resources.GetObject("PictureBox_Right_SendTo.Image"), System.Drawing.Image)
        Me.PictureBox_Right_SendTo.Location = New System.Drawing.Point(290, 37)
        Me.PictureBox_Right_SendTo.Name = "PictureBox_Right_SendTo"
        Me.PictureBox_Right_SendTo.Size = New System.Drawing.Size(89, 43)
        Me.PictureBox_Right_SendTo.TabIndex = 28
        Me.PictureBox_Right_SendTo.TabStop = False
        '
        'Label_SendTo
        '
        Me.Label_SendTo.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_SendTo.Location = New System.Drawing.Point(6, 17)
        Me.Label_SendTo.Name = "Label_SendTo"
        Me.Label_SendTo.Size = New System.Drawing.Size(373, 35)
        Me.Label_SendTo.TabIndex = 23
        Me.Label_SendTo.Text = "This will disable/enable the ""Send To"" context menu when you right-click a file o" & _
            "r directory."
        '
        'TabRightClick2
        '
        Me.TabRightClick2.Controls.Add(Me.GroupBox_Page_RightC2)
        Me.TabRightClick2.Location = New System.Drawing.Point(4, 22)
        Me.TabRightClick2.Name = "TabRightClick2"
        Me.TabRightClick2.Size = New System.Drawing.Size(406, 402)
        Me.TabRightClick2.TabIndex = 19
        Me.TabRightClick2.Text = "Right Click II"
        Me.TabRightClick2.UseVisualStyleBackColor = True
        '
        'GroupBox_Page_RightC2
        '
        Me.GroupBox_Page_RightC2.Controls.Add(Me.GroupBox_ATI)
        Me.GroupBox_Page_RightC2.Controls.Add(Me.GroupBox_RecycleBinSearch)
        Me.GroupBox_Page_RightC2.Controls.Add(Me.Label_RightClick2)
        Me.GroupBox_Page_RightC2.Controls.Add(Me.GroupBox_RightClickCommand)
        Me.GroupBox_Page_RightC2.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox_Page_RightC2.Name = "GroupBox_Page_RightC2"
        Me.GroupBox_Page_RightC2.Size = New System.Drawing.Size(397, 396)
        Me.GroupBox_Page_RightC2.TabIndex = 1
        Me.GroupBox_Page_RightC2.TabStop = False
        Me.GroupBox_Page_RightC2.Text = "Right Click II"
        '
        'GroupBox_ATI
        '
        Me.GroupBox_ATI.Controls.Add(Me.Button_ATI_Remove)
        Me.GroupBox_ATI.Controls.Add(Me.Button_ATI_Restore)
        Me.GroupBox_ATI.Controls.Add(Me.PictureBox_Right_ATI)
        Me.GroupBox_ATI.Controls.Add(Me.Label_ATI)
        Me.GroupBox_ATI.Location = New System.Drawing.Point(6, 52)
        Me.GroupBox_ATI.Name = "GroupBox_ATI"
        Me.GroupBox_ATI.Size = New System.Drawing.Size(385, 113)
        Me.GroupBox_ATI.TabIndex = 29
        Me.GroupBox_ATI.TabStop = False
        Me.GroupBox_ATI.Text = "ATI Catalyst Control Center"
        '
        'Button_ATI_Remove
        '
        Me.Button_ATI_Remove.Location = New System.Drawing.Point(24, 82)
        Me.Button_ATI_Remove.Name = "Button_ATI_Remove"
        Me.Button_ATI_Remove.Size = New System.Drawing.Size(110, 25)
        Me.Button_ATI_Remove.TabIndex = 17
        Me.Button_ATI_Remove.Text = "Remove It!"
        '
        'Button_ATI_Restore
        '
        Me.Button_ATI_Restore.Location = New System.Drawing.Point(140, 82)
        Me.Button_ATI_Restore.Name = "Button_ATI_Restore"
        Me.Button_ATI_Restore.Size = New System.Drawing.Size(110, 25)
        Me.Button_ATI_Restore.TabIndex = 18
        Me.Button_ATI_Restore.Text = "Put it Back"
        '
        'PictureBox_Right_ATI
        '
        Me.PictureBox_Right_ATI.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox_Right_ATI.Image = CType(resources.GetObject("PictureBox_Right_ATI.Image"), System.Drawing.Image)
        Me.PictureBox_Right_ATI.Location = New System.Drawing.Point(316, 20)
        Me.PictureBox_Right_ATI.Name = "PictureBox_Right_ATI"
        Me.PictureBox_Right_ATI.Size = New System.Drawing.Size(63, 52)
        Me.PictureBox_Right_ATI.TabIndex = 19
        Me.PictureBox_Right_ATI.TabStop = False
        '
        'Label_ATI
        '
        Me.Label_ATI.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_ATI.Location = New System.Drawing.Point(6, 17)
        Me.Label_ATI.Name = "Label_ATI"
        Me.Label_ATI.Size = New System.Drawing.Size(304, 53)
        Me.Label_ATI.TabIndex = 11
        Me.Label_ATI.Text = "This will disable/enable the ATI CCC on the Desktop right-click menu. This only s" & _
            "hows up if you have an ATI based video card with the CCC-based drivers installed."
        '
        'GroupBox_RecycleBinSearch
        '
        Me.GroupBox_RecycleBinSearch.Controls.Add(Me.Button_RecycleDelete)
        Me.GroupBox_RecycleBinSearch.Controls.Add(Me.Button_RecycleClean)
        Me.GroupBox_RecycleBinSearch.Controls.Add(Me.Button_RecycleSearch)
        Me.GroupBox_RecycleBinSearch.Controls.Add(Me.PictureBox_Trash)
        Me.GroupBox_RecycleBinSearch.Controls.Add(Me.Label_RecycleBinSearch)
        Me.GroupBox_RecycleBinSearch.Location = New System.Drawing.Point(6, 283)
        Me.GroupBox_RecycleBinSearch.Name = "GroupBox_RecycleBinSearch"
        Me.GroupBox_RecycleBinSearch.Size = New System.Drawing.Size(385, 107)
        Me.GroupBox_RecycleBinSearch.TabIndex = 28
        Me.GroupBox_RecycleBinSearch.TabStop = False
        Me.GroupBox_RecycleBinSearch.Text = "Recycle Bin"
        '
        'Button_RecycleDelete
        '
        Me.Button_RecycleDelete.Location = New System.Drawing.Point(269, 76)
        Me.Button_RecycleDelete.Name = "Button_RecycleDelete"
        Me.Button_RecycleDelete.Size = New System.Drawing.Size(110, 25)
        Me.Button_RecycleDelete.TabIndex = 2
        Me.Button_RecycleDelete.Text = "Default / Delete"
        Me.Button_RecycleDelete.UseVisualStyleBackColor = True
        '
        'Button_RecycleClean
        '
        Me.Button_RecycleClean.Location = New System.Drawing.Point(140, 76)
        Me.Button_RecycleClean.Name = "Button_RecycleClean"
        Me.Button_RecycleClean.Size = New System.Drawing.Size(110, 25)
        Me.Button_RecycleClean.TabIndex = 4
        Me.Button_RecycleClean.Text = "Change (Cleanup)"
        Me.Button_RecycleClean.UseVisualStyleBackColor = True
        '
        'Button_RecycleSearch
        '
        Me.Button_RecycleSearch.Location = New System.Drawing.Point(24, 76)
        Me.Button_RecycleSearch.Name = "Button_RecycleSearch"
        Me.Button_RecycleSearch.Size = New System.Drawing.Size(110, 25)
        Me.Button_RecycleSearch.TabIndex = 1
        Me.Button_RecycleSearch.Text = "Change (Search)"
        Me.Button_RecycleSearch.UseVisualStyleBackColor = True
        '
        'PictureBox_Trash
        '
        Me.PictureBox_Trash.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox_Trash.Image = CType(resources.GetObject("PictureBox_Trash.Image"), System.Drawing.Image)
        Me.PictureBox_Trash.Location = New System.Drawing.Point(329, 20)
        Me.PictureBox_Trash.Name = "PictureBox_Trash"
        Me.PictureBox_Trash.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox_Trash.TabIndex = 3
        Me.PictureBox_Trash.TabStop = False
        '
        'Label_RecycleBinSearch
        '
        Me.Label_RecycleBinSearch.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_RecycleBinSearch.Location = New System.Drawing.Point(6, 17)
        Me.Label_RecycleBinSearch.Name = "Label_RecycleBinSearch"
        Me.Label_RecycleBinSearch.Size = New System.Drawing.Size(317, 48)
        Me.Label_RecycleBinSearch.TabIndex = 0
        Me.Label_RecycleBinSearch.Text = "This can change the command ""Delete"" on the Recycle Bin to something else, making" & _
            " it harder to accidently remove the Recycle Bin from the Desktop."
        '
        'Label_RightClick2
        '
        Me.Label_RightClick2.AutoSize = True
        Me.Label_RightClick2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_RightClick2.Location = New System.Drawing.Point(77, 17)
        Me.Label_RightClick2.Name = "Label_RightClick2"
        Me.Label_RightClick2.Size = New System.Drawing.Size(241, 32)
        Me.Label_RightClick2.TabIndex = 24
        Me.Label_RightClick2.Text = "You must have Administrator rights" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "in order for these" & _
            " to work!"
        Me.Label_RightClick2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox_RightClickCommand
        '
        Me.GroupBox_RightClickCommand.Controls.Add(Me.Button_PromptAdd)
        Me.GroupBox_RightClickCommand.Controls.Add(Me.Button_PromptRemove)
        Me.GroupBox_RightClickCommand.Controls.Add(Me.PictureBox_CommandPrompt)
        Me.GroupBox_RightClickCommand.Controls.Add(Me.Label_CommandPrompt)
        Me.GroupBox_RightClickCommand.Location = New System.Drawing.Point(6, 171)
        Me.GroupBox_RightClickCommand.Name = "GroupBox_RightClickCommand"
        Me.GroupBox_RightClickCommand.Size = New System.Drawing.Size(385, 106)
        Me.GroupBox_RightClickCommand.TabIndex = 19
        Me.GroupBox_RightClickCommand.TabStop = False
        Me.GroupBox_RightClickCommand.Text = "Command Prompt Here"
        '
        'Button_PromptAdd
        '
        Me.Button_PromptAdd.Location = New System.Drawing.Point(24, 75)
        Me.Button_PromptAdd.Name = "Button_PromptAdd"
        Me.Button_PromptAdd.Size = New System.Drawing.Size(110, 25)
        Me.Button_PromptAdd.TabIndex = 0
        Me.Button_PromptAdd.Text = "Add Feature"
        Me.Button_PromptAdd.UseVisualStyleBackColor = True
        '
        'Button_PromptRemove
        '
        Me.Button_PromptRemove.Location = New System.Drawing.Point(140, 75)
        Me.Button_PromptRemove.Name = "Button_PromptRemove"
        Me.Button_PromptRemove.Size = New System.Drawing.Size(110, 25)
        Me.Button_PromptRemove.TabIndex = 1
        Me.Button_PromptRemove.Text = "Default / Remove"
        Me.Button_PromptRemove.UseVisualStyleBackColor = True
        '
        'PictureBox_CommandPrompt
        '
        Me.PictureBox_CommandPrompt.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox_CommandPrompt.Image = CType(resources.GetObject("PictureBox_CommandPrompt.Image"), System.Drawing.Image)
        Me.PictureBox_CommandPrompt.Location = New System.Drawing.Point(261, 20)
        Me.PictureBox_CommandPrompt.Name = "PictureBox_CommandPrompt"
        Me.PictureBox_CommandPrompt.Size = New System.Drawing.Size(118, 47)
        Me.PictureBox_CommandPrompt.TabIndex = 3
        Me.PictureBox_CommandPrompt.TabStop = False
        '
        'Label_CommandPrompt
        '
        Me.Label_CommandPrompt.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_CommandPrompt.Location = New System.Drawing.Point(6, 17)
        Me.Label_CommandPrompt.Name = "Label_CommandPrompt"
        Me.Label_CommandPrompt.Size = New System.Drawing.Size(249, 50)
        Me.Label_CommandPrompt.TabIndex = 2
        Me.Label_CommandPrompt.Text = "This will add a feature to let you open a command prompt window on many folders j" & _
            "ust by Right Clicking on them."
        '
        'TabSecurity1
        '
        Me.TabSecurity1.Controls.Add(Me.GroupBox_Page_Security1)
        Me.TabSecurity1.Location = New System.Drawing.Point(4, 22)
        Me.TabSecurity1.Name = "TabSecurity1"
        Me.TabSecurity1.Size = New System.Drawing.Size(406, 402)
        Me.TabSecurity1.TabIndex = 32
        Me.TabSecurity1.Text = "Security"
        Me.TabSecurity1.UseVisualStyleBackColor = True
        '
        'GroupBox_Page_Security1
        '
        Me.GroupBox_Page_Security1.Controls.Add(Me.GroupBox_Security_AutoRun)
        Me.GroupBox_Page_Security1.Controls.Add(Me.Label_Admin_Security1)
        Me.GroupBox_Page_Security1.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox_Page_Security1.Name = "GroupBox_Page_Security1"
        Me.GroupBox_Page_Security1.Size = New System.Drawing.Size(397, 396)
        Me.GroupBox_Page_Security1.TabIndex = 11
        Me.GroupBox_Page_Security1.TabStop = False
        Me.GroupBox_Page_Security1.Text = "System Security"
        Me.GroupBox_Page_Security1.Visible = False
        '
        'GroupBox_Security_AutoRun
        '
        Me.GroupBox_Security_AutoRun.Controls.Add(Me.Label_CurrentUser)
        Me.GroupBox_Security_AutoRun.Controls.Add(Me.Button_SysAutoRun_Clear)
        Me.GroupBox_Security_AutoRun.Controls.Add(Me.Label_AutoRun_ExtraInfo)
        Me.GroupBox_Security_AutoRun.Controls.Add(Me.Button_SysAutoRun_Disable)
        Me.GroupBox_Security_AutoRun.Controls.Add(Me.Button_SysAutoRun_Enable)
        Me.GroupBox_Security_AutoRun.Controls.Add(Me.LinkLabel_AutoRun)
        Me.GroupBox_Security_AutoRun.Controls.Add(Me.Label_AutoRun_Info)
        Me.GroupBox_Security_AutoRun.Location = New System.Drawing.Point(6, 52)
        Me.GroupBox_Security_AutoRun.Name = "GroupBox_Security_AutoRun"
        Me.GroupBox_Security_AutoRun.Size = New System.Drawing.Size(385, 231)
        Me.GroupBox_Security_AutoRun.TabIndex = 12
        Me.GroupBox_Security_AutoRun.TabStop = False
        Me.GroupBox_Security_AutoRun.Text = "Disable AutoRun"
        '
        'Label_CurrentUser
        '
        Me.Label_CurrentUser.AutoSize = True
        Me.Label_CurrentUser.Location = New System.Drawing.Point(129, 206)
        Me.Label_CurrentUser.Name = "Label_CurrentUser"
        Me.Label_CurrentUser.Size = New System.Drawing.Size(216, 13)
        Me.Label_CurrentUser.TabIndex = 14
        Me.Label_CurrentUser.Text = "(This will apply to the *Current User* only.)"
        '
        'Button_SysAutoRun_Clear
        '
        Me.Button_SysAutoRun_Clear.Location = New System.Drawing.Point(13, 200)
        Me.Button_SysAutoRun_Clear.Name = "Button_SysAutoRun_Clear"
        Me.Button_SysAutoRun_Clear.Size = New System.Drawing.Size(110, 25)
        Me.Button_SysAutoRun_Clear.TabIndex = 13
        Me.Button_SysAutoRun_Clear.Text = "Clear Cache"
        Me.Button_SysAutoRun_Clear.UseVisualStyleBackColor = True
        '
        'Label_AutoRun_ExtraInfo
        '
        Me.Label_AutoRun_ExtraInfo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_AutoRun_ExtraInfo.Location = New System.Drawing.Point(10, 130)
        Me.Label_AutoRun_ExtraInfo.Name = "Label_AutoRun_ExtraInfo"
        Me.Label_AutoRun_ExtraInfo.Size = New System.Drawing.Size(369, 67)
        Me.Label_AutoRun_ExtraInfo.TabIndex = 12
        Me.Label_AutoRun_ExtraInfo.Text = resources.GetString("Label_AutoRun_ExtraInfo.Text")
        '
        'Button_SysAutoRun_Disable
        '
        Me.Button_SysAutoRun_Disable.Location = New System.Drawing.Point(13, 102)
        Me.Button_SysAutoRun_Disable.Name = "Button_SysAutoRun_Disable"
        Me.Button_SysAutoRun_Disable.Size = New System.Drawing.Size(110, 25)
        Me.Button_SysAutoRun_Disable.TabIndex = 1
        Me.Button_SysAutoRun_Disable.Text = "Disable"
        Me.Button_SysAutoRun_Disable.UseVisualStyleBackColor = True
        '
        'Button_SysAutoRun_Enable
        '
        Me.Button_SysAutoRun_Enable.Location = New System.Drawing.Point(129, 102)
        Me.Button_SysAutoRun_Enable.Name = "Button_SysAutoRun_Enable"
        Me.Button_SysAutoRun_Enable.Size = New System.Drawing.Size(110, 25)
        Me.Button_SysAutoRun_Enable.TabIndex = 2
        Me.Button_SysAutoRun_Enable.Text = "Default / Enable"
        Me.Button_SysAutoRun_Enable.UseVisualStyleBackColor = True
        '
        'LinkLabel_AutoRun
        '
        Me.LinkLabel_AutoRun.AutoSize = True
        Me.LinkLabel_AutoRun.Location = New System.Drawing.Point(255, 108)
        Me.LinkLabel_AutoRun.Name = "LinkLabel_AutoRun"
        Me.LinkLabel_AutoRun.Size = New System.Drawing.Size(90, 13)
        Me.LinkLabel_AutoRun.TabIndex = 11
        Me.LinkLabel_AutoRun.TabStop = True
        Me.LinkLabel_AutoRun.Text = "More Information"
        '
        'Label_AutoRun_Info
        '
        Me.Label_AutoRun_Info.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_AutoRun_Info.Location = New System.Drawing.Point(6, 17)
        Me.Label_AutoRun_Info.Name = "Label_AutoRun_Info"
        Me.Label_AutoRun_Info.Size = New System.Drawing.Size(373, 82)
        Me.Label_AutoRun_Info.TabIndex = 8
        Me.Label_AutoRun_Info.Text = resources.GetString("Label_AutoRun_Info.Text")
        '
        'Label_Admin_Security1
        '
        Me.Label_Admin_Security1.AutoSize = True
        Me.Label_Admin_Security1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Admin_Security1.Location = New System.Drawing.Point(77, 17)
        Me.Label_Admin_Security1.Name = "Label_Admin_Security1"
        Me.Label_Admin_Security1.Size = New System.Drawing.Size(241, 32)
        Me.Label_Admin_Security1.TabIndex = 11
        Me.Label_Admin_Security1.Text = "You must have Administrator rights" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "in order for these" & _
            " to work!"
        Me.Label_Admin_Security1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabFilesFolders1
        '
        Me.TabFilesFolders1.Controls.Add(Me.GroupBox_Page_FFolders1)
        Me.TabFilesFolders1.Location = New System.Drawing.Point(4, 22)
        Me.TabFilesFolders1.Name = "TabFilesFolders1"
        Me.TabFilesFolders1.Size = New System.Drawing.Size(406, 402)
        Me.TabFilesFolders1.TabIndex = 16
        Me.TabFilesFolders1.Text = "Files & Folders"
        Me.TabFilesFolders1.UseVisualStyleBackColor = True
        '
        'GroupBox_Page_FFolders1
        '
        Me.GroupBox_Page_FFolders1.Controls.Add(Me.GroupBox_Ownership)
        Me.GroupBox_Page_FFolders1.Controls.Add(Me.GroupBoxZip)
        Me.GroupBox_Page_FFolders1.Controls.Add(Me.Label_Folders1)
        Me.GroupBox_Page_FFolders1.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox_Page_FFolders1.Name = "GroupBox_Page_FFolders1"
        Me.GroupBox_Page_FFolders1.Size = New System.Drawing.Size(397, 396)
        Me.GroupBox_Page_FFolders1.TabIndex = 10
        Me.GroupBox_Page_FFolders1.TabStop = False
        Me.GroupBox_Page_FFolders1.Text = "Files and Folders"
        Me.GroupBox_Page_FFolders1.Visible = False
        '
        'GroupBox_Ownership
        '
        Me.GroupBox_Ownership.Controls.Add(Me.Button_OwnershipAdd)
        Me.GroupBox_Ownership.Controls.Add(Me.Button_OwnershipRemove)
        Me.GroupBox_Ownership.Controls.Add(Me.PictureBox_Ownership)
        Me.GroupBox_Ownership.Controls.Add(Me.Label_Warn04)
        Me.GroupBox_Ownership.Controls.Add(Me.Label_Vista_Ownership)
        Me.GroupBox_Ownership.Location = New System.Drawing.Point(6, 174)
        Me.GroupBox_Ownership.Name = "GroupBox_Ownership"
        Me.GroupBox_Ownership.Size = New System.Drawing.Size(385, 216)
        Me.GroupBox_Ownership.TabIndex = 19
        Me.GroupBox_Ownership.TabStop = False
        Me.GroupBox_Ownership.Text = "Take Ownership"
        '
        'Button_OwnershipAdd
        '
        Me.Button_OwnershipAdd.Location = New System.Drawing.Point(13, 185)
        Me.Button_OwnershipAdd.Name = "Button_OwnershipAdd"
        Me.Button_OwnershipAdd.Size = New System.Drawing.Size(110, 25)
        Me.Button_OwnershipAdd.TabIndex = 0
        Me.Button_OwnershipAdd.Text = "Add Option"
        Me.Button_OwnershipAdd.UseVisualStyleBackColor = True
        '
        'Button_OwnershipRemove
        '
        Me.Button_OwnershipRemove.Location = New System.Drawing.Point(167, 185)
        Me.Button_OwnershipRemove.Name = "Button_OwnershipRemove"
        Me.Button_OwnershipRemove.Size = New System.Drawing.Size(110, 25)
        Me.Button_OwnershipRemove.TabIndex = 1
        Me.Button_OwnershipRemove.Text = "Remove Option"
        Me.Button_OwnershipRemove.UseVisualStyleBackColor = True
        '
        'PictureBox_Ownership
        '
        Me.PictureBox_Ownership.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox_Ownership.Image = CType(resources.GetObject("PictureBox_Ownership.Image"), System.Drawing.Image)
        Me.PictureBox_Ownership.Location = New System.Drawing.Point(329, 160)
        Me.PictureBox_Ownership.Name = "PictureBox_Ownership"
        Me.PictureBox_Ownership.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox_Ownership.TabIndex = 3
        Me.PictureBox_Ownership.TabStop = False
        '
        'Label_Warn04
        '
        Me.Label_Warn04.AutoSize = True
        Me.Label_Warn04.Font = New System.Drawing.Font("Tahoma", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label_Warn04.ForeColor = System.Drawing.Color.Red
        Me.Label_Warn04.Location = New System.Drawing.Point(129, 186)
        Me.Label_Warn04.Name = "Label_Warn04"
        Me.Label_Warn04.Size = New System.Drawing.Size(14, 19)
        Me.Label_Warn04.TabIndex = 17
        Me.Label_Warn04.Text = "!"
        '
        'Label_Vista_Ownership
        '
        Me.Label_Vista_Ownership.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_Vista_Ownership.Location = New System.Drawing.Point(6, 17)
        Me.Label_Vista_Ownership.Name = "Label_Vista_Ownership"
        Me.Label_Vista_Ownership.Size = New System.Drawing.Size(373, 165)
        Me.Label_Vista_Ownership.TabIndex = 2
        Me.Label_Vista_Ownership.Text = resources.GetString("Label_Vista_Ownership.Text")
        '
        'GroupBoxZip
        '
        Me.GroupBoxZip.Controls.Add(Me.Button_ZipRemove)
        Me.GroupBoxZip.Controls.Add(Me.Button_ZipAdd)
        Me.GroupBoxZip.Controls.Add(Me.Link_Zip_7zip)
        Me.GroupBoxZip.Controls.Add(Me.Link_Zip_IZArc)
        Me.GroupBoxZip.Controls.Add(Me.PictureBox_Zip)
        Me.GroupBoxZip.Controls.Add(Me.Label_Warn03)
        Me.GroupBoxZip.Controls.Add(Me.LinkLabel_Zip_Describe)
        Me.GroupBoxZip.Controls.Add(Me.Label_Zip)
        Me.GroupBoxZip.Location = New System.Drawing.Point(6, 52)
        Me.GroupBoxZip.Name = "GroupBoxZip"
        Me.GroupBoxZip.Size = New System.Drawing.Size(385, 116)
        Me.GroupBoxZip.TabIndex = 12
        Me.GroupBoxZip.TabStop = False
        Me.GroupBoxZip.Text = "Zip and Cab Folders"
        '
        'Button_ZipRemove
        '
        Me.Button_ZipRemove.Location = New System.Drawing.Point(13, 85)
        Me.Button_ZipRemove.Name = "Button_ZipRemove"
        Me.Button_ZipRemove.Size = New System.Drawing.Size(110, 25)
        Me.Button_ZipRemove.TabIndex = 1
        Me.Button_ZipRemove.Text = "Disable"
        Me.Button_ZipRemove.UseVisualStyleBackColor = True
        '
        'Button_ZipAdd
        '
        Me.Button_ZipAdd.Location = New System.Drawing.Point(167, 85)
        Me.Button_ZipAdd.Name = "Button_ZipAdd"
        Me.Button_ZipAdd.Size = New System.Drawing.Size(110, 25)
        Me.Button_ZipAdd.TabIndex = 2
        Me.Button_ZipAdd.Text = "Default / Enable"
        Me.Button_ZipAdd.UseVisualStyleBackColor = True
        '
        'Link_Zip_7zip
        '
        Me.Link_Zip_7zip.AutoSize = True
        Me.Link_Zip_7zip.Location = New System.Drawing.Point(283, 96)
        Me.Link_Zip_7zip.Name = "Link_Zip_7zip"
        Me.Link_Zip_7zip.Size = New System.Drawing.Size(79, 13)
        Me.Link_Zip_7zip.TabIndex = 10
        Me.Link_Zip_7zip.TabStop = True
        Me.Link_Zip_7zip.Text = "www.7-Zip.org"
        '
        'Link_Zip_IZArc
        '
        Me.Link_Zip_IZArc.AutoSize = True
        Me.Link_Zip_IZArc.Location = New System.Drawing.Point(283, 83)
        Me.Link_Zip_IZArc.Name = "Link_Zip_IZArc"
        Me.Link_Zip_IZArc.Size = New System.Drawing.Size(81, 13)
        Me.Link_Zip_IZArc.TabIndex = 9
        Me.Link_Zip_IZArc.TabStop = True
        Me.Link_Zip_IZArc.Text = "www.IZArc.org"
        '
        'PictureBox_Zip
        '
        Me.PictureBox_Zip.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox_Zip.Image = CType(resources.GetObject("PictureBox_Zip.Image"), System.Drawing.Image)
        Me.PictureBox_Zip.Location = New System.Drawing.Point(347, 48)
        Me.PictureBox_Zip.Name = "PictureBox_Zip"
        Me.PictureBox_Zip.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox_Zip.TabIndex = 7
        Me.PictureBox_Zip.TabStop = False
        '
        'Label_Warn03
        '
        Me.Label_Warn03.AutoSize = True
        Me.Label_Warn03.Font = New System.Drawing.Font("Tahoma", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label_Warn03.ForeColor = System.Drawing.Color.Red
        Me.Label_Warn03.Location = New System.Drawing.Point(129, 86)
        Me.Label_Warn03.Name = "Label_Warn03"
        Me.Label_Warn03.Size = New System.Drawing.Size(14, 19)
        Me.Label_Warn03.TabIndex = 17
        Me.Label_Warn03.Text = "!"
        '
        'LinkLabel_Zip_Describe
        '
        Me.LinkLabel_Zip_Describe.AutoSize = True
        Me.LinkLabel_Zip_Describe.Location = New System.Drawing.Point(259, 54)
        Me.LinkLabel_Zip_Describe.Name = "LinkLabel_Zip_Describe"
        Me.LinkLabel_Zip_Describe.Size = New System.Drawing.Size(82, 13)
        Me.LinkLabel_Zip_Describe.TabIndex = 11
        Me.LinkLabel_Zip_Describe.TabStop = True
        Me.LinkLabel_Zip_Describe.Text = "What This Does"
        '
        'Label_Zip
        '
        Me.Label_Zip.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_Zip.Location = New System.Drawing.Point(6, 17)
        Me.Label_Zip.Name = "Label_Zip"
        Me.Label_Zip.Size = New System.Drawing.Size(373, 50)
        Me.Label_Zip.TabIndex = 8
        Me.Label_Zip.Text = "This will disable or re-enable the ZipFolder and CabFolder shell extensions. This" & _
            " is if you don't want Zip/Cab files listed as Folders in Explorer."
        '
        'Label_Folders1
        '
        Me.Label_Folders1.AutoSize = True
        Me.Label_Folders1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Folders1.Location = New System.Drawing.Point(77, 17)
        Me.Label_Folders1.Name = "Label_Folders1"
        Me.Label_Folders1.Size = New System.Drawing.Size(241, 32)
        Me.Label_Folders1.TabIndex = 11
        Me.Label_Folders1.Text = "You must have Administrator rights" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "in order for these" & _
            " to work!"
        Me.Label_Folders1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabFilesFolders2
        '
        Me.TabFilesFolders2.Controls.Add(Me.GroupBox_Page_FFolders2)
        Me.TabFilesFolders2.Location = New System.Drawing.Point(4, 22)
        Me.TabFilesFolders2.Name = "TabFilesFolders2"
        Me.TabFilesFolders2.Size = New System.Drawing.Size(406, 402)
        Me.TabFilesFolders2.TabIndex = 20
        Me.TabFilesFolders2.Text = "Files & Folders II"
        Me.TabFilesFolders2.UseVisualStyleBackColor = True
        '
        'GroupBox_Page_FFolders2
        '
        Me.GroupBox_Page_FFolders2.Controls.Add(Me.GroupBox_Shortcut)
        Me.GroupBox_Page_FFolders2.Controls.Add(Me.Label_Folders2)
        Me.GroupBox_Page_FFolders2.Controls.Add(Me.GroupBox_Folders)
        Me.GroupBox_Page_FFolders2.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox_Page_FFolders2.Name = "GroupBox_Page_FFolders2"
        Me.GroupBox_Page_FFolders2.Size = New System.Drawing.Size(397, 396)
        Me.GroupBox_Page_FFolders2.TabIndex = 6
        Me.GroupBox_Page_FFolders2.TabStop = False
        Me.GroupBox_Page_FFolders2.Text = "Files and Folders II"
        Me.GroupBox_Page_FFolders2.Visible = False
        '
        'GroupBox_Shortcut
        '
        Me.GroupBox_Shortcut.Controls.Add(Me.Button_Shortcut_Remove)
        Me.GroupBox_Shortcut.Controls.Add(Me.Button_Shortcut_Restore)
        Me.GroupBox_Shortcut.Controls.Add(Me.Label_Shortcut)
        Me.GroupBox_Shortcut.Location = New System.Drawing.Point(6, 52)
        Me.GroupBox_Shortcut.Name = "GroupBox_Shortcut"
        Me.GroupBox_Shortcut.Size = New System.Drawing.Size(385, 111)
        Me.GroupBox_Shortcut.TabIndex = 18
        Me.GroupBox_Shortcut.TabStop = False
        Me.GroupBox_Shortcut.Text = "Remove Shortcut Text"
        '
        'Button_Shortcut_Remove
        '
        Me.Button_Shortcut_Remove.Location = New System.Drawing.Point(67, 80)
        Me.Button_Shortcut_Remove.Name = "Button_Shortcut_Remove"
        Me.Button_Shortcut_Remove.Size = New System.Drawing.Size(110, 25)
        Me.Button_Shortcut_Remove.TabIndex = 1
        Me.Button_Shortcut_Remove.Text = "Remove It"
        Me.Button_Shortcut_Remove.UseVisualStyleBackColor = True
        '
        'Button_Shortcut_Restore
        '
        Me.Button_Shortcut_Restore.Location = New System.Drawing.Point(183, 80)
        Me.Button_Shortcut_Restore.Name = "Button_Shortcut_Restore"
        Me.Button_Shortcut_Restore.Size = New System.Drawing.Size(110, 25)
        Me.Button_Shortcut_Restore.TabIndex = 2
        Me.Button_Shortcut_Restore.Text = "Default / Restore"
        Me.Button_Shortcut_Restore.UseVisualStyleBackColor = True
        '
        'Label_Shortcut
        '
        Me.Label_Shortcut.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_Shortcut.Location = New System.Drawing.Point(6, 17)
        Me.Label_Shortcut.Name = "Label_Shortcut"
        Me.Label_Shortcut.Size = New System.Drawing.Size(373, 57)
        Me.Label_Shortcut.TabIndex = 0
        Me.Label_Shortcut.Text = resources.GetString("Label_Shortcut.Text")
        '
        'Label_Folders2
        '
        Me.Label_Folders2.AutoSize = True
        Me.Label_Folders2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Folders2.Location = New System.Drawing.Point(92, 17)
        Me.Label_Folders2.Name = "Label_Folders2"
        Me.Label_Folders2.Size = New System.Drawing.Size(217, 32)
        Me.Label_Folders2.TabIndex = 16
        Me.Label_Folders2.Text = "This is for the user account that" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "is logged in right now."
        Me.Label_Folders2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox_Folders
        '
        Me.GroupBox_Folders.Controls.Add(Me.Label_Views)
        Me.GroupBox_Folders.Controls.Add(Me.LabelFolders)
        Me.GroupBox_Folders.Controls.Add(Me.Button_Folder_Reset)
        Me.GroupBox_Folders.Controls.Add(Me.Button_Folder_Apply)
        Me.GroupBox_Folders.Controls.Add(Me.ComboBox_Views)
        Me.GroupBox_Folders.Controls.Add(Me.TextBox_Shell)
        Me.GroupBox_Folders.Controls.Add(Me.TextBox_ShellNoRoam)
        Me.GroupBox_Folders.Controls.Add(Me.Label_FolderVerify)
        Me.GroupBox_Folders.Controls.Add(Me.Text_Folder_Display)
        Me.GroupBox_Folders.Controls.Add(Me.Button_Folder_ReadShell)
        Me.GroupBox_Folders.Controls.Add(Me.Link_Folder)
        Me.GroupBox_Folders.Controls.Add(Me.Button_Folder_ReadShellNoRoam)
        Me.GroupBox_Folders.Location = New System.Drawing.Point(6, 169)
        Me.GroupBox_Folders.Name = "GroupBox_Folders"
        Me.GroupBox_Folders.Size = New System.Drawing.Size(385, 221)
        Me.GroupBox_Folders.TabIndex = 15
        Me.GroupBox_Folders.TabStop = False
        Me.GroupBox_Folders.Text = "Remember More Folder Views"
        '
        'Label_Views
        '
        Me.Label_Views.AutoSize = True
        Me.Label_Views.Location = New System.Drawing.Point(6, 132)
        Me.Label_Views.Name = "Label_Views"
        Me.Label_Views.Size = New System.Drawing.Size(71, 13)
        Me.Label_Views.TabIndex = 16
        Me.Label_Views.Text = "Folder Views:"
        '
        'LabelFolders
        '
        Me.LabelFolders.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelFolders.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelFolders.Location = New System.Drawing.Point(6, 17)
        Me.LabelFolders.Name = "LabelFolders"
        Me.LabelFolders.Size = New System.Drawing.Size(373, 122)
        Me.LabelFolders.TabIndex = 11
        Me.LabelFolders.Text = resources.GetString("LabelFolders.Text")
        '
        'Button_Folder_Reset
        '
        Me.Button_Folder_Reset.Location = New System.Drawing.Point(302, 145)
        Me.Button_Folder_Reset.Name = "Button_Folder_Reset"
        Me.Button_Folder_Reset.Size = New System.Drawing.Size(80, 25)
        Me.Button_Folder_Reset.TabIndex = 4
        Me.Button_Folder_Reset.Text = "Reset Views"
        '
        'Button_Folder_Apply
        '
        Me.Button_Folder_Apply.Location = New System.Drawing.Point(213, 145)
        Me.Button_Folder_Apply.Name = "Button_Folder_Apply"
        Me.Button_Folder_Apply.Size = New System.Drawing.Size(80, 25)
        Me.Button_Folder_Apply.TabIndex = 5
        Me.Button_Folder_Apply.Text = "Apply"
        '
        'ComboBox_Views
        '
        Me.ComboBox_Views.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Views.Items.AddRange(New Object() {"5,000 (XP SP2+)", "10,000", "20,000"})
        Me.ComboBox_Views.Location = New System.Drawing.Point(9, 148)
        Me.ComboBox_Views.Name = "ComboBox_Views"
        Me.ComboBox_Views.Size = New System.Drawing.Size(198, 21)
        Me.ComboBox_Views.TabIndex = 13
        '
        'TextBox_Shell
        '
        Me.TextBox_Shell.Location = New System.Drawing.Point(228, 118)
        Me.TextBox_Shell.Name = "TextBox_Shell"
        Me.TextBox_Shell.ReadOnly = True
        Me.TextBox_Shell.Size = New System.Drawing.Size(65, 21)
        Me.TextBox_Shell.TabIndex = 15
        Me.TextBox_Shell.Visible = False
        '
        'TextBox_ShellNoRoam
        '
        Me.TextBox_ShellNoRoam.Location = New System.Drawing.Point(314, 118)
        Me.TextBox_ShellNoRoam.Name = "TextBox_ShellNoRoam"
        Me.TextBox_ShellNoRoam.ReadOnly = True
        Me.TextBox_ShellNoRoam.Size = New System.Drawing.Size(65, 21)
        Me.TextBox_ShellNoRoam.TabIndex = 15
        Me.TextBox_ShellNoRoam.Visible = False
        '
        'Label_FolderVerify
        '
        Me.Label_FolderVerify.AutoSize = True
        Me.Label_FolderVerify.Location = New System.Drawing.Point(6, 173)
        Me.Label_FolderVerify.Name = "Label_FolderVerify"
        Me.Label_FolderVerify.Size = New System.Drawing.Size(159, 13)
        Me.Label_FolderVerify.TabIndex = 14
        Me.Label_FolderVerify.Text = "View Folder Settings (Registry):"
        Me.Label_FolderVerify.Visible = False
        '
        'Text_Folder_Display
        '
        Me.Text_Folder_Display.BackColor = System.Drawing.SystemColors.Control
        Me.Text_Folder_Display.Location = New System.Drawing.Point(182, 194)
        Me.Text_Folder_Display.Name = "Text_Folder_Display"
        Me.Text_Folder_Display.ReadOnly = True
        Me.Text_Folder_Display.Size = New System.Drawing.Size(197, 21)
        Me.Text_Folder_Display.TabIndex = 7
        Me.Text_Folder_Display.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button_Folder_ReadShell
        '
        Me.Button_Folder_ReadShell.Location = New System.Drawing.Point(98, 190)
        Me.Button_Folder_ReadShell.Name = "Button_Folder_ReadShell"
        Me.Button_Folder_ReadShell.Size = New System.Drawing.Size(75, 25)
        Me.Button_Folder_ReadShell.TabIndex = 9
        Me.Button_Folder_ReadShell.Text = "Shell"
        Me.Button_Folder_ReadShell.UseVisualStyleBackColor = True
        Me.Button_Folder_ReadShell.Visible = False
        '
        'Link_Folder
        '
        Me.Link_Folder.AutoSize = True
        Me.Link_Folder.Location = New System.Drawing.Point(241, 173)
        Me.Link_Folder.Name = "Link_Folder"
        Me.Link_Folder.Size = New System.Drawing.Size(122, 13)
        Me.Link_Folder.TabIndex = 1
        Me.Link_Folder.TabStop = True
        Me.Link_Folder.Text = "Click here for more info."
        '
        'Button_Folder_ReadShellNoRoam
        '
        Me.Button_Folder_ReadShellNoRoam.Location = New System.Drawing.Point(6, 190)
        Me.Button_Folder_ReadShellNoRoam.Name = "Button_Folder_ReadShellNoRoam"
        Me.Button_Folder_ReadShellNoRoam.Size = New System.Drawing.Size(80, 25)
        Me.Button_Folder_ReadShellNoRoam.TabIndex = 10
        Me.Button_Folder_ReadShellNoRoam.Text = "ShellNoRoam"
        Me.Button_Folder_ReadShellNoRoam.UseVisualStyleBackColor = True
        Me.Button_Folder_ReadShellNoRoam.Visible = False
        '
        'TabFilesFolders3
        '
        Me.TabFilesFolders3.Controls.Add(Me.GroupBox_Page_FFolders3)
        Me.TabFilesFolders3.Location = New System.Drawing.Point(4, 22)
        Me.TabFilesFolders3.Name = "TabFilesFolders3"
        Me.TabFilesFolders3.Size = New System.Drawing.Size(406, 402)
        Me.TabFilesFolders3.TabIndex = 21
        Me.TabFilesFolders3.Text = "Files & Folders III"
        Me.TabFilesFolders3.UseVisualStyleBackColor = True
        '
        'GroupBox_Page_FFolders3
        '
        Me.GroupBox_Page_FFolders3.Controls.Add(Me.GroupBox_VistaFolders)
        Me.GroupBox_Page_FFolders3.Controls.Add(Me.Label_Folders3)
        Me.GroupBox_Page_FFolders3.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox_Page_FFolders3.Name = "GroupBox_Page_FFolders3"
        Me.GroupBox_Page_FFolders3.Size = New System.Drawing.Size(397, 396)
        Me.GroupBox_Page_FFolders3.TabIndex = 7
        Me.GroupBox_Page_FFolders3.TabStop = False
        Me.GroupBox_Page_FFolders3.Text = "Files and Folders III"
        Me.GroupBox_Page_FFolders3.Visible = False
        '
        'GroupBox_VistaFolders
        '
        Me.GroupBox_VistaFolders.Controls.Add(Me.PictureBox_Folders)
        Me.GroupBox_VistaFolders.Controls.Add(Me.Label_Warn05)
        Me.GroupBox_VistaFolders.Controls.Add(Me.LinkLabel_FoldersVista)
        Me.GroupBox_VistaFolders.Controls.Add(Me.Button_VistaFolder_Default)
        Me.GroupBox_VistaFolders.Controls.Add(Me.Button_VistaFolder_Fix)
        Me.GroupBox_VistaFolders.Controls.Add(Me.Label_VistaFoldersBox)
        Me.GroupBox_VistaFolders.Location = New System.Drawing.Point(6, 52)
        Me.GroupBox_VistaFolders.Name = "GroupBox_VistaFolders"
        Me.GroupBox_VistaFolders.Size = New System.Drawing.Size(385, 338)
    End Sub
End Class
