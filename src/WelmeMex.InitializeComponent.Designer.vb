Partial Class WelmeMex
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(WelmeMex))
        Me.Label_Disclaimer = New System.Windows.Forms.Label
        Me.LabelLineV = New System.Windows.Forms.Label
        Me.LabelLineH = New System.Windows.Forms.Label
        Me.GroupBox_About_Sites = New System.Windows.Forms.GroupBox
        Me.Link_Programming = New System.Windows.Forms.LinkLabel
        Me.Link_LanreRio = New System.Windows.Forms.LinkLabel
        Me.Link_Forum = New System.Windows.Forms.LinkLabel
        Me.Group_About = New System.Windows.Forms.GroupBox
        Me.LinkLabel_About_Icon = New System.Windows.Forms.LinkLabel
        Me.PictureBox_Vista = New System.Windows.Forms.PictureBox
        Me.Label_About_Icon1 = New System.Windows.Forms.Label
        Me.PictureBox_Donate = New System.Windows.Forms.PictureBox
        Me.Label_Name = New System.Windows.Forms.Label
        Me.Label_Copyright = New System.Windows.Forms.Label
        Me.Label_About = New System.Windows.Forms.Label
        Me.Label_Version = New System.Windows.Forms.Label
        Me.Button_Folder_Reset = New System.Windows.Forms.Button
        Me.Button_Folder_ReadShell = New System.Windows.Forms.Button
        Me.Button_Folder_ReadShellNoRoam = New System.Windows.Forms.Button
        Me.Text_Folder_Display = New System.Windows.Forms.TextBox
        Me.ComboBox_Views = New System.Windows.Forms.ComboBox
        Me.Link_Folder = New System.Windows.Forms.LinkLabel
        Me.LabelFolders = New System.Windows.Forms.Label
        Me.Button_Folder_Apply = New System.Windows.Forms.Button
        Me.Label_Video = New System.Windows.Forms.Label
        Me.Label_CPanel = New System.Windows.Forms.Label
        Me.GroupBoxCP = New System.Windows.Forms.GroupBox
        Me.PicUsers = New System.Windows.Forms.PictureBox
        Me.LabelCP = New System.Windows.Forms.Label
        Me.Button_CP_Remove = New System.Windows.Forms.Button
        Me.Button_CP_Add = New System.Windows.Forms.Button
        Me.GroupBox_ATI = New System.Windows.Forms.GroupBox
        Me.PictureBox_Right_ATI = New System.Windows.Forms.PictureBox
        Me.Button_ATI_Remove = New System.Windows.Forms.Button
        Me.Label_ATI = New System.Windows.Forms.Label
        Me.Button_ATI_Restore = New System.Windows.Forms.Button
        Me.GroupBox_SendTo = New System.Windows.Forms.GroupBox
        Me.PictureBox_Right_SendTo = New System.Windows.Forms.PictureBox
        Me.Label_SendTo = New System.Windows.Forms.Label
        Me.Button_SendTo_Remove = New System.Windows.Forms.Button
        Me.Button_SendTo_Restore = New System.Windows.Forms.Button
        Me.Label_RightClick = New System.Windows.Forms.Label
        Me.GroupBoxZip = New System.Windows.Forms.GroupBox
        Me.LinkLabel_Zip_Describe = New System.Windows.Forms.LinkLabel
        Me.PictureBox_Zip = New System.Windows.Forms.PictureBox
        Me.Button_ZipRemove = New System.Windows.Forms.Button
        Me.Link_Zip_7zip = New System.Windows.Forms.LinkLabel
        Me.Link_Zip_IZArc = New System.Windows.Forms.LinkLabel
        Me.Label_Zip = New System.Windows.Forms.Label
        Me.Button_ZipAdd = New System.Windows.Forms.Button
        Me.Label_Folders1 = New System.Windows.Forms.Label
        Me.Label_OE_Tab = New System.Windows.Forms.Label
        Me.GroupBox_OE = New System.Windows.Forms.GroupBox
        Me.PictureBox_WindowsMail = New System.Windows.Forms.PictureBox
        Me.PictureBox_OE = New System.Windows.Forms.PictureBox
        Me.Button_OE_Splash_Enable = New System.Windows.Forms.Button
        Me.Button_OE_Splash_Disable = New System.Windows.Forms.Button
        Me.Label_OE = New System.Windows.Forms.Label
        Me.GroupBox_Network_Info = New System.Windows.Forms.GroupBox
        Me.Label_Network_Info = New System.Windows.Forms.Label
        Me.Label_Network = New System.Windows.Forms.Label
        Me.GroupBox_Network = New System.Windows.Forms.GroupBox
        Me.TextBox_Net_Toggle = New System.Windows.Forms.TextBox
        Me.LinkLabel_DSL_Reports = New System.Windows.Forms.LinkLabel
        Me.Button_Network_Reset = New System.Windows.Forms.Button
        Me.Button_Network_Apply = New System.Windows.Forms.Button
        Me.TextBox_TTL = New System.Windows.Forms.TextBox
        Me.TextBox_ACKs = New System.Windows.Forms.TextBox
        Me.ComboBox_BlackHole = New System.Windows.Forms.ComboBox
        Me.ComboBox_PathMTU = New System.Windows.Forms.ComboBox
        Me.Label_TCP_TTL = New System.Windows.Forms.Label
        Me.Label_TCP_Duplicate = New System.Windows.Forms.Label
        Me.Label_TCP_Black = New System.Windows.Forms.Label
        Me.Label_TCP_MTU = New System.Windows.Forms.Label
        Me.ComboBox_SACKs = New System.Windows.Forms.ComboBox
        Me.Label_TCP_ACKs = New System.Windows.Forms.Label
        Me.ComboBox_TimeStamping = New System.Windows.Forms.ComboBox
        Me.Label_TCP_Stamping = New System.Windows.Forms.Label
        Me.ComboBox_Scaling = New System.Windows.Forms.ComboBox
        Me.Label_TCP_Scaling = New System.Windows.Forms.Label
        Me.TextBox_TCPReceive = New System.Windows.Forms.TextBox
        Me.Label_TCP_Receive = New System.Windows.Forms.Label
        Me.Label_Settings = New System.Windows.Forms.Label
        Me.GroupBoxSettings = New System.Windows.Forms.GroupBox
        Me.Label_OS_Support = New System.Windows.Forms.Label
        Me.Label_OS_Supported = New System.Windows.Forms.Label
        Me.Label_OS_Title = New System.Windows.Forms.Label
        Me.Label_OS_Ver = New System.Windows.Forms.Label
        Me.Label_WorkingDir = New System.Windows.Forms.Label
        Me.Label_UserName = New System.Windows.Forms.Label
        Me.Label_WinHome = New System.Windows.Forms.Label
        Me.Label_WinOrg = New System.Windows.Forms.Label
        Me.Label_WinOwner = New System.Windows.Forms.Label
        Me.Label_WinBuild = New System.Windows.Forms.Label
        Me.Label_WinVer = New System.Windows.Forms.Label
        Me.GroupBox_Internet = New System.Windows.Forms.GroupBox
        Me.Button_Internet = New System.Windows.Forms.Button
        Me.Label_Internet = New System.Windows.Forms.Label
        Me.Label_Net_Status = New System.Windows.Forms.Label
        Me.WebBrowser_Links = New System.Windows.Forms.WebBrowser
        Me.Label_Links = New System.Windows.Forms.Label
        Me.GroupBox_Links = New System.Windows.Forms.GroupBox
        Me.Link_L_Sysinternals = New System.Windows.Forms.LinkLabel
        Me.Link_L_Mozilla = New System.Windows.Forms.LinkLabel
        Me.Label_Links_Info = New System.Windows.Forms.Label
        Me.Link_L_LanreRio = New System.Windows.Forms.LinkLabel
        Me.Link_L_CCCleaner = New System.Windows.Forms.LinkLabel
        Me.TreeView_Common = New System.Windows.Forms.TreeView
        Me.GroupBox_Page_About = New System.Windows.Forms.GroupBox
        Me.GroupBox_Debug = New System.Windows.Forms.GroupBox
        Me.Button_DebugXP = New System.Windows.Forms.Button
        Me.Button_DebugVista = New System.Windows.Forms.Button
        Me.Button_Debug2K3 = New System.Windows.Forms.Button
        Me.Label_LanreRio_Title = New System.Windows.Forms.Label
        Me.GroupBox_Page_RightC = New System.Windows.Forms.GroupBox
        Me.GroupBox_RecycleBinSearch = New System.Windows.Forms.GroupBox
        Me.PictureBox_Trash = New System.Windows.Forms.PictureBox
        Me.Button_RecycleDelete = New System.Windows.Forms.Button
        Me.Button_RecycleSearch = New System.Windows.Forms.Button
        Me.Label_RecycleBinSearch = New System.Windows.Forms.Label
        Me.GroupBox_Page_Folders = New System.Windows.Forms.GroupBox
        Me.GroupBox_Shortcut = New System.Windows.Forms.GroupBox
        Me.Button_Shortcut_Restore = New System.Windows.Forms.Button
        Me.Button_Shortcut_Remove = New System.Windows.Forms.Button
        Me.Label_Shortcut = New System.Windows.Forms.Label
        Me.Label_Folders2 = New System.Windows.Forms.Label
        Me.GroupBox_Folders = New System.Windows.Forms.GroupBox
        Me.Label_FolderVerify = New System.Windows.Forms.Label
        Me.GroupBox_Page_Media = New System.Windows.Forms.GroupBox
        Me.GroupBox_VideoScan = New System.Windows.Forms.GroupBox
        Me.TextBox_VideoOutput = New System.Windows.Forms.TextBox
        Me.Label_Video1 = New System.Windows.Forms.Label
        Me.Button_VideoDefault = New System.Windows.Forms.Button
        Me.Button_VideoNew = New System.Windows.Forms.Button
        Me.GroupBox_WMP = New System.Windows.Forms.GroupBox
        Me.Label_WMPDisable3 = New System.Windows.Forms.Label
        Me.Label_WMPDisable2 = New System.Windows.Forms.Label
        Me.Button_WMP_Enable = New System.Windows.Forms.Button
        Me.Button_WMP_Disable = New System.Windows.Forms.Button
        Me.Label_WMPDisable1 = New System.Windows.Forms.Label
        Me.GroupBox_Page_ControlP = New System.Windows.Forms.GroupBox
        Me.GroupBox_NetworkConnections = New System.Windows.Forms.GroupBox
        Me.Button_NetworkC_Remove = New System.Windows.Forms.Button
        Me.Button_NetworkC_Add = New System.Windows.Forms.Button
        Me.Label_NetworkConnections = New System.Windows.Forms.Label
        Me.GroupBox_Page_Misc = New System.Windows.Forms.GroupBox
        Me.GroupBox_Ownership = New System.Windows.Forms.GroupBox
        Me.PictureBox_Ownership = New System.Windows.Forms.PictureBox
        Me.Label_Vista_Ownership = New System.Windows.Forms.Label
        Me.Button_OwnershipRemove = New System.Windows.Forms.Button
        Me.Button_OwnershipAdd = New System.Windows.Forms.Button
        Me.GroupBox_Page_Mail = New System.Windows.Forms.GroupBox
        Me.GroupBox_Page_Network = New System.Windows.Forms.GroupBox
        Me.GroupBox_Page_Settings = New System.Windows.Forms.GroupBox
        Me.GroupBox_Page_Links = New System.Windows.Forms.GroupBox
        Me.TabControl_Pages = New System.Windows.Forms.TabControl
        Me.TabAbout = New System.Windows.Forms.TabPage
        Me.TabVistaUAC = New System.Windows.Forms.TabPage
        Me.GroupBox_Page_Vista = New System.Windows.Forms.GroupBox
        Me.Label_VistaMisc = New System.Windows.Forms.Label
        Me.GroupBox_Vista = New System.Windows.Forms.GroupBox
        Me.GroupBox_UAC_Display = New System.Windows.Forms.GroupBox
        Me.Button_UAC_DisplayOn = New System.Windows.Forms.Button
        Me.Button_UAC_DisplayOff = New System.Windows.Forms.Button
        Me.Label_UAC_Display = New System.Windows.Forms.Label
        Me.GroupBox_UAC_System = New System.Windows.Forms.GroupBox
        Me.Button_UAC_Disable = New System.Windows.Forms.Button
        Me.Button_UAC_Enable = New System.Windows.Forms.Button
        Me.Label_Vista_UAC_System = New System.Windows.Forms.Label
        Me.GroupBox_UAC_Users = New System.Windows.Forms.GroupBox
        Me.Button_UAC_UserDisable = New System.Windows.Forms.Button
        Me.Button_UAC_UserEnable = New System.Windows.Forms.Button
        Me.Label_Vista_UAC_Users = New System.Windows.Forms.Label
        Me.GroupBox_UAC_Admin = New System.Windows.Forms.GroupBox
        Me.Label_Vista_UAC_Admin = New System.Windows.Forms.Label
        Me.Button_UAC_AdminDisable = New System.Windows.Forms.Button
        Me.Button_UAC_AdminEnable = New System.Windows.Forms.Button
        Me.PictureBox_UAC = New System.Windows.Forms.PictureBox
        Me.Label_Vista_UAC = New System.Windows.Forms.Label
        Me.TabDriversX64 = New System.Windows.Forms.TabPage
        Me.GroupBox_Page_VistaX64 = New System.Windows.Forms.GroupBox
        Me.Label_VistaX64 = New System.Windows.Forms.Label
        Me.GroupBox_x64_Drivers = New System.Windows.Forms.GroupBox
        Me.LinkLabel_VistaX64 = New System.Windows.Forms.LinkLabel
        Me.Label_VistaX64_Info = New System.Windows.Forms.Label
        Me.Label_VistaX64_Note = New System.Windows.Forms.Label
        Me.Label_VistaUnsigned = New System.Windows.Forms.Label
        Me.Button_UnsignedDeny = New System.Windows.Forms.Button
        Me.Button_UnsignedAllow = New System.Windows.Forms.Button
        Me.TabControlPanel = New System.Windows.Forms.TabPage
        Me.TabControlPanel2 = New System.Windows.Forms.TabPage
        Me.GroupBox_Page_ControlP2 = New System.Windows.Forms.GroupBox
        Me.GroupBoxASP = New System.Windows.Forms.GroupBox
        Me.Button_ASP_Hide = New System.Windows.Forms.Button
        Me.LabelDotNet = New System.Windows.Forms.Label
        Me.LabelASP = New System.Windows.Forms.Label
        Me.Button_ASP_Show = New System.Windows.Forms.Button
        Me.GroupBox_TweakUI = New System.Windows.Forms.GroupBox
        Me.LinkLabel_PowerToys = New System.Windows.Forms.LinkLabel
        Me.PictureBox_TweakUI = New System.Windows.Forms.PictureBox
        Me.Label_Control_TweakUI = New System.Windows.Forms.Label
        Me.Button_TweakUI_Remove = New System.Windows.Forms.Button
        Me.Button_TweakUI_Add = New System.Windows.Forms.Button
        Me.Label_CPanel2 = New System.Windows.Forms.Label
        Me.TabMediaPlayer = New System.Windows.Forms.TabPage
        Me.TabRightC1 = New System.Windows.Forms.TabPage
        Me.TabRightC2 = New System.Windows.Forms.TabPage
        Me.GroupBox_Page_RightC2 = New System.Windows.Forms.GroupBox
        Me.Label_RightClick2 = New System.Windows.Forms.Label
        Me.GroupBox_RightClickCommand = New System.Windows.Forms.GroupBox
        Me.PictureBox_CommandPrompt = New System.Windows.Forms.PictureBox
        Me.Label_CommandPrompt = New System.Windows.Forms.Label
        Me.Button_PromptRemove = New System.Windows.Forms.Button
        Me.Button_PromptAdd = New System.Windows.Forms.Button
        Me.TabFolders1 = New System.Windows.Forms.TabPage
        Me.TabFolders2 = New System.Windows.Forms.TabPage
        Me.TabFolders3 = New System.Windows.Forms.TabPage
        Me.GroupBox_Page_VistaMisc = New System.Windows.Forms.GroupBox
        Me.GroupBox_VistaFolders = New System.Windows.Forms.GroupBox
        Me.LinkLabel_FoldersVista = New System.Windows.Forms.LinkLabel
        Me.Button_VistaFolder_Default = New System.Windows.Forms.Button
        Me.Button_VistaFolder_Fix = New System.Windows.Forms.Button
        Me.Label_VistaFoldersBox = New System.Windows.Forms.Label
        Me.Label_Folders3 = New System.Windows.Forms.Label
        Me.TabExtensions = New System.Windows.Forms.TabPage
        Me.GroupBox_Page_Extensions = New System.Windows.Forms.GroupBox
        Me.Label_Extensions = New System.Windows.Forms.Label
        Me.GroupBox_Extensions = New System.Windows.Forms.GroupBox
        Me.LinkLabel_Ext_Page = New System.Windows.Forms.LinkLabel
        Me.Label_Ext_More = New System.Windows.Forms.Label
        Me.Label_Ext_Info = New System.Windows.Forms.Label
        Me.TextBox_Ext_Status = New System.Windows.Forms.TextBox
        Me.Button_Ext_ReadKeys = New System.Windows.Forms.Button
        Me.Button_Ext_RemoveExtension = New System.Windows.Forms.Button
        Me.ComboBox_Ext_List = New System.Windows.Forms.ComboBox
        Me.TabSearch = New System.Windows.Forms.TabPage
        Me.GroupBox_Page_Search = New System.Windows.Forms.GroupBox
        Me.GroupBox_SearchIE = New System.Windows.Forms.GroupBox
        Me.PictureBox_SearchIE = New System.Windows.Forms.PictureBox
        Me.LabelIE_Search = New System.Windows.Forms.Label
        Me.Button_SearchIE_New = New System.Windows.Forms.Button
        Me.Button_SearchIE_Classic = New System.Windows.Forms.Button
        Me.Label_Search_Tab = New System.Windows.Forms.Label
        Me.GroupBox_Search_Explorer = New System.Windows.Forms.GroupBox
        Me.PictureBox_Search = New System.Windows.Forms.PictureBox
        Me.Label_Search = New System.Windows.Forms.Label
        Me.Button_Search_New = New System.Windows.Forms.Button
        Me.Button_Search_Classic = New System.Windows.Forms.Button
        Me.TabStartMenu = New System.Windows.Forms.TabPage
        Me.GroupBox_Page_StartMenu = New System.Windows.Forms.GroupBox
        Me.GroupBox_MenuDelay = New System.Windows.Forms.GroupBox
        Me.Label_Delay = New System.Windows.Forms.Label
        Me.Button_DelayApply = New System.Windows.Forms.Button
        Me.ComboBox_Delay = New System.Windows.Forms.ComboBox
        Me.GroupBox_Documents = New System.Windows.Forms.GroupBox
        Me.PictureBox_StartMenu = New System.Windows.Forms.PictureBox
        Me.Label_Documents = New System.Windows.Forms.Label
        Me.Button_DocOn = New System.Windows.Forms.Button
        Me.Button_DocOff = New System.Windows.Forms.Button
        Me.Label_StartMenu = New System.Windows.Forms.Label
        Me.TabIE = New System.Windows.Forms.TabPage
        Me.GroupBox_Page_IE = New System.Windows.Forms.GroupBox
        Me.GroupBox_IE7_Search = New System.Windows.Forms.GroupBox
        Me.Button_IE7_SearchReplace = New System.Windows.Forms.Button
        Me.Button_IE_SearchRemove = New System.Windows.Forms.Button
        Me.Label_IE7_Search = New System.Windows.Forms.Label
        Me.GroupBox_IE7 = New System.Windows.Forms.GroupBox
        Me.Button_IE7_Top = New System.Windows.Forms.Button
        Me.Button_IE7_Reset = New System.Windows.Forms.Button
        Me.PictureBoxIE7 = New System.Windows.Forms.PictureBox
        Me.PictureBox_IETop = New System.Windows.Forms.PictureBox
        Me.Label_IE7_Info = New System.Windows.Forms.Label
        Me.Label_IE7_Top = New System.Windows.Forms.Label
        Me.TabMail = New System.Windows.Forms.TabPage
        Me.TabNetwork = New System.Windows.Forms.TabPage
        Me.Tab2003 = New System.Windows.Forms.TabPage
        Me.GroupBox_Page_2003 = New System.Windows.Forms.GroupBox
        Me.GroupBox_Shutdown = New System.Windows.Forms.GroupBox
        Me.PictureBox_Shutdown = New System.Windows.Forms.PictureBox
        Me.Label_Shutdown = New System.Windows.Forms.Label
        Me.Button_Shutdown_Remove = New System.Windows.Forms.Button
        Me.Button_Shutdown_Restore = New System.Windows.Forms.Button
        Me.Label_2003 = New System.Windows.Forms.Label
        Me.TabMoreTools = New System.Windows.Forms.TabPage
        Me.GroupBox_Page_MoreTools = New System.Windows.Forms.GroupBox
        Me.GroupBox_MT_Info = New System.Windows.Forms.GroupBox
        Me.Label_MT_Info = New System.Windows.Forms.Label
        Me.Label_MT_Admin = New System.Windows.Forms.Label
        Me.GroupBox_MT_GPE = New System.Windows.Forms.GroupBox
        Me.Label_MT_GPE = New System.Windows.Forms.Label
        Me.Button_MT_GPE = New System.Windows.Forms.Button
        Me.GroupBox_MT_IE = New System.Windows.Forms.GroupBox
        Me.Label_MT_IE = New System.Windows.Forms.Label
        Me.Button_MT_IE = New System.Windows.Forms.Button
        Me.GroupBox_MT_MSConfig = New System.Windows.Forms.GroupBox
        Me.Label_MT_MSConfig = New System.Windows.Forms.Label
        Me.Button_MT_MSConfig = New System.Windows.Forms.Button
        Me.GroupBox_MT_PerformanceOptions = New System.Windows.Forms.GroupBox
        Me.Label_MT_PerformanceOptions = New System.Windows.Forms.Label
        Me.Button_MT_SystemPerformance = New System.Windows.Forms.Button
        Me.GroupBox_MT_Sound = New System.Windows.Forms.GroupBox
        Me.Label_MT_Sound = New System.Windows.Forms.Label
        Me.Button_MT_Sound = New System.Windows.Forms.Button
        Me.TabSystem = New System.Windows.Forms.TabPage
        Me.TabLinks = New System.Windows.Forms.TabPage
        Me._Panel_Pages = New System.Windows.Forms.Panel
        Me.GroupBox_About_Sites.SuspendLayout()
        Me.Group_About.SuspendLayout()
        CType(Me.PictureBox_Vista, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_Donate, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxCP.SuspendLayout()
        CType(Me.PicUsers, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox_ATI.SuspendLayout()
        CType(Me.PictureBox_Right_ATI, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox_SendTo.SuspendLayout()
        CType(Me.PictureBox_Right_SendTo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxZip.SuspendLayout()
        CType(Me.PictureBox_Zip, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox_OE.SuspendLayout()
        CType(Me.PictureBox_WindowsMail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_OE, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox_Network_Info.SuspendLayout()
        Me.GroupBox_Network.SuspendLayout()
        Me.GroupBoxSettings.SuspendLayout()
        Me.GroupBox_Internet.SuspendLayout()
        Me.GroupBox_Links.SuspendLayout()
        Me.GroupBox_Page_About.SuspendLayout()
        Me.GroupBox_Debug.SuspendLayout()
        Me.GroupBox_Page_RightC.SuspendLayout()
        Me.GroupBox_RecycleBinSearch.SuspendLayout()
        CType(Me.PictureBox_Trash, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox_Page_Folders.SuspendLayout()
        Me.GroupBox_Shortcut.SuspendLayout()
        Me.GroupBox_Folders.SuspendLayout()
        Me.GroupBox_Page_Media.SuspendLayout()
        Me.GroupBox_VideoScan.SuspendLayout()
        Me.GroupBox_WMP.SuspendLayout()
        Me.GroupBox_Page_ControlP.SuspendLayout()
        Me.GroupBox_NetworkConnections.SuspendLayout()
        Me.GroupBox_Page_Misc.SuspendLayout()
        Me.GroupBox_Ownership.SuspendLayout()
        CType(Me.PictureBox_Ownership, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox_Page_Mail.SuspendLayout()
        Me.GroupBox_Page_Network.SuspendLayout()
        Me.GroupBox_Page_Settings.SuspendLayout()
        Me.GroupBox_Page_Links.SuspendLayout()
        Me.TabControl_Pages.SuspendLayout()
        Me.TabAbout.SuspendLayout()
        Me.TabVistaUAC.SuspendLayout()
        Me.GroupBox_Page_Vista.SuspendLayout()
        Me.GroupBox_Vista.SuspendLayout()
        Me.GroupBox_UAC_Display.SuspendLayout()
        Me.GroupBox_UAC_System.SuspendLayout()
        Me.GroupBox_UAC_Users.SuspendLayout()
        Me.GroupBox_UAC_Admin.SuspendLayout()
        CType(Me.PictureBox_UAC, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabDriversX64.SuspendLayout()
        Me.GroupBox_Page_VistaX64.SuspendLayout()
        Me.GroupBox_x64_Drivers.SuspendLayout()
        Me.TabControlPanel.SuspendLayout()
        Me.TabControlPanel2.SuspendLayout()
        Me.GroupBox_Page_ControlP2.SuspendLayout()
        Me.GroupBoxASP.SuspendLayout()
        Me.GroupBox_TweakUI.SuspendLayout()
        CType(Me.PictureBox_TweakUI, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabMediaPlayer.SuspendLayout()
        Me.TabRightC1.SuspendLayout()
        Me.TabRightC2.SuspendLayout()
        Me.GroupBox_Page_RightC2.SuspendLayout()
        Me.GroupBox_RightClickCommand.SuspendLayout()
        CType(Me.PictureBox_CommandPrompt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabFolders1.SuspendLayout()
        Me.TabFolders2.SuspendLayout()
        Me.TabFolders3.SuspendLayout()
        Me.GroupBox_Page_VistaMisc.SuspendLayout()
        Me.GroupBox_VistaFolders.SuspendLayout()
        Me.TabExtensions.SuspendLayout()
        Me.GroupBox_Page_Extensions.SuspendLayout()
        Me.GroupBox_Extensions.SuspendLayout()
        Me.TabSearch.SuspendLayout()
        Me.GroupBox_Page_Search.SuspendLayout()
        Me.GroupBox_SearchIE.SuspendLayout()
        CType(Me.PictureBox_SearchIE, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox_Search_Explorer.SuspendLayout()
        CType(Me.PictureBox_Search, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabStartMenu.SuspendLayout()
        Me.GroupBox_Page_StartMenu.SuspendLayout()
        Me.GroupBox_MenuDelay.SuspendLayout()
        Me.GroupBox_Documents.SuspendLayout()
        CType(Me.PictureBox_StartMenu, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabIE.SuspendLayout()
        Me.GroupBox_Page_IE.SuspendLayout()
        Me.GroupBox_IE7_Search.SuspendLayout()
        Me.GroupBox_IE7.SuspendLayout()
        CType(Me.PictureBoxIE7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_IETop, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabMail.SuspendLayout()
        Me.TabNetwork.SuspendLayout()
        Me.Tab2003.SuspendLayout()
        Me.GroupBox_Page_2003.SuspendLayout()
        Me.GroupBox_Shutdown.SuspendLayout()
        CType(Me.PictureBox_Shutdown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabMoreTools.SuspendLayout()
        Me.GroupBox_Page_MoreTools.SuspendLayout()
        Me.GroupBox_MT_Info.SuspendLayout()
        Me.GroupBox_MT_GPE.SuspendLayout()
        Me.GroupBox_MT_IE.SuspendLayout()
        Me.GroupBox_MT_MSConfig.SuspendLayout()
        Me.GroupBox_MT_PerformanceOptions.SuspendLayout()
        Me.GroupBox_MT_Sound.SuspendLayout()
        Me.TabSystem.SuspendLayout()
        Me.TabLinks.SuspendLayout()
        Me._Panel_Pages.SuspendLayout()
        Me.SuspendLayout()
        'Label_Disclaimer
        Me.Label_Disclaimer.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Disclaimer.Location = New System.Drawing.Point(6, 115)
        Me.Label_Disclaimer.Name = "Label_Disclaimer"
        Me.Label_Disclaimer.Size = New System.Drawing.Size(345, 61)
        Me.Label_Disclaimer.TabIndex = 19
        Me.Label_Disclaimer.Text = "This software is provided ""as-is"" and without warranty." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "You are running this" & _
            " program at your own risk." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "If you do not accept the terms of" & _
            " use, you should not use this program."
        'LabelLineV
        Me.LabelLineV.BackColor = System.Drawing.Color.Black
        Me.LabelLineV.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelLineV.ForeColor = System.Drawing.Color.Black
        Me.LabelLineV.Location = New System.Drawing.Point(43, 17)
        Me.LabelLineV.Name = "LabelLineV"
        Me.LabelLineV.Size = New System.Drawing.Size(2, 75)
        Me.LabelLineV.TabIndex = 18
        Me.LabelLineV.Text = "LabelLineV"
        'LabelLineH
        Me.LabelLineH.BackColor = System.Drawing.Color.Black
        Me.LabelLineH.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelLineH.ForeColor = System.Drawing.Color.Black
        Me.LabelLineH.Location = New System.Drawing.Point(8, 68)
        Me.LabelLineH.Name = "LabelLineH"
        Me.LabelLineH.Size = New System.Drawing.Size(310, 2)
        Me.LabelLineH.TabIndex = 17
        Me.LabelLineH.Text = "LineH"
        'GroupBox_About_Sites
        Me.GroupBox_About_Sites.Controls.Add(Me.Link_Programming)
        Me.GroupBox_About_Sites.Controls.Add(Me.Link_LanreRio)
        Me.GroupBox_About_Sites.Controls.Add(Me.Link_Forum)
        Me.GroupBox_About_Sites.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox_About_Sites.Location = New System.Drawing.Point(6, 332)
        Me.GroupBox_About_Sites.Name = "GroupBox_About_Sites"
        Me.GroupBox_About_Sites.Size = New System.Drawing.Size(351, 58)
        Me.GroupBox_About_Sites.TabIndex = 11
        Me.GroupBox_About_Sites.TabStop = False
        Me.GroupBox_About_Sites.Text = "My Site Links:"
        'Link_Programming
        Me.Link_Programming.AutoSize = True
        Me.Link_Programming.Location = New System.Drawing.Point(254, 26)
        Me.Link_Programming.Name = "Link_Programming"
        Me.Link_Programming.Size = New System.Drawing.Size(91, 13)
        Me.Link_Programming.TabIndex = 7
        Me.Link_Programming.TabStop = True
        Me.Link_Programming.Text = "LanreRio Programming"
        Me.Link_Programming.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Link_LanreRio
        Me.Link_LanreRio.AutoSize = True
        Me.Link_LanreRio.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Link_LanreRio.Location = New System.Drawing.Point(6, 26)
        Me.Link_LanreRio.Name = "Link_LanreRio"
        Me.Link_LanreRio.Size = New System.Drawing.Size(116, 13)
        Me.Link_LanreRio.TabIndex = 6
        Me.Link_LanreRio.TabStop = True
        Me.Link_LanreRio.Text = "Sample Tweaks Site"
        Me.Link_LanreRio.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Link_Forum
        Me.Link_Forum.AutoSize = True
        Me.Link_Forum.Location = New System.Drawing.Point(138, 26)
        Me.Link_Forum.Name = "Link_Forum"
        Me.Link_Forum.Size = New System.Drawing.Size(100, 13)
        Me.Link_Forum.TabIndex = 5
        Me.Link_Forum.TabStop = True
        Me.Link_Forum.Text = "LanreRio Support Forum"
        Me.Link_Forum.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Group_About
        Me.Group_About.Controls.Add(Me.LinkLabel_About_Icon)
        Me.Group_About.Controls.Add(Me.PictureBox_Vista)
        Me.Group_About.Controls.Add(Me.Label_About_Icon1)
        Me.Group_About.Controls.Add(Me.PictureBox_Donate)
        Me.Group_About.Controls.Add(Me.Label_Name)
        Me.Group_About.Controls.Add(Me.Label_Copyright)
        Me.Group_About.Controls.Add(Me.Label_About)
        Me.Group_About.Controls.Add(Me.Label_Version)
        Me.Group_About.Location = New System.Drawing.Point(6, 179)
        Me.Group_About.Name = "Group_About"
        Me.Group_About.Size = New System.Drawing.Size(351, 147)
        Me.Group_About.TabIndex = 8
        Me.Group_About.TabStop = False
        Me.Group_About.Text = "About This Program:"
        'LinkLabel_About_Icon
        Me.LinkLabel_About_Icon.AutoSize = True
        Me.LinkLabel_About_Icon.Location = New System.Drawing.Point(175, 129)
        Me.LinkLabel_About_Icon.Name = "LinkLabel_About_Icon"
        Me.LinkLabel_About_Icon.Size = New System.Drawing.Size(104, 13)
        Me.LinkLabel_About_Icon.TabIndex = 25
        Me.LinkLabel_About_Icon.TabStop = True
        Me.LinkLabel_About_Icon.Text = "www.icon-artist.example"
        'PictureBox_Vista
        Me.PictureBox_Vista.Image = CType(resources.GetObject("PictureBox_Vista.Image"), System.Drawing.Image)
        Me.PictureBox_Vista.Location = New System.Drawing.Point(282, 77)
        Me.PictureBox_Vista.Name = "PictureBox_Vista"
        Me.PictureBox_Vista.Size = New System.Drawing.Size(64, 64)
        Me.PictureBox_Vista.TabIndex = 26
        Me.PictureBox_Vista.TabStop = False
        'Label_About_Icon1
        Me.Label_About_Icon1.AutoSize = True
        Me.Label_About_Icon1.Location = New System.Drawing.Point(6, 129)
        Me.Label_About_Icon1.Name = "Label_About_Icon1"
        Me.Label_About_Icon1.Size = New System.Drawing.Size(175, 13)
        Me.Label_About_Icon1.TabIndex = 24
        Me.Label_About_Icon1.Text = "Icon(s) used with permission from :"
        'PictureBox_Donate
        Me.PictureBox_Donate.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox_Donate.Image = CType(resources.GetObject("PictureBox_Donate.Image"), System.Drawing.Image)
        Me.PictureBox_Donate.Location = New System.Drawing.Point(282, 20)
        Me.PictureBox_Donate.Name = "PictureBox_Donate"
        Me.PictureBox_Donate.Size = New System.Drawing.Size(65, 35)
        Me.PictureBox_Donate.TabIndex = 23
        Me.PictureBox_Donate.TabStop = False
        'Label_Name
        Me.Label_Name.AutoSize = True
        Me.Label_Name.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Name.Location = New System.Drawing.Point(6, 78)
        Me.Label_Name.Name = "Label_Name"
        Me.Label_Name.Size = New System.Drawing.Size(85, 13)
        Me.Label_Name.TabIndex = 22
        Me.Label_Name.Text = "Alex Sample"
        'Label_Copyright
        Me.Label_Copyright.AutoSize = True
        Me.Label_Copyright.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Copyright.Location = New System.Drawing.Point(6, 65)
        Me.Label_Copyright.Name = "Label_Copyright"
        Me.Label_Copyright.Size = New System.Drawing.Size(122, 13)
        Me.Label_Copyright.TabIndex = 21
        Me.Label_Copyright.Text = "Copyright © 2003-2007"
        'Label_About
        Me.Label_About.AutoSize = True
        Me.Label_About.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_About.Location = New System.Drawing.Point(6, 17)
        Me.Label_About.Name = "Label_About"
        Me.Label_About.Size = New System.Drawing.Size(202, 13)
        Me.Label_About.TabIndex = 20
        Me.Label_About.Text = "Another tweaking program for Windows!"
        'Label_Version
        Me.Label_Version.AutoSize = True
        Me.Label_Version.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Version.Location = New System.Drawing.Point(6, 30)
        Me.Label_Version.Name = "Label_Version"
        Me.Label_Version.Size = New System.Drawing.Size(49, 13)
        Me.Label_Version.TabIndex = 15
        Me.Label_Version.Text = "Version: "
        'Button_Folder_Reset
        Me.Button_Folder_Reset.Location = New System.Drawing.Point(265, 136)
        Me.Button_Folder_Reset.Name = "Button_Folder_Reset"
        Me.Button_Folder_Reset.Size = New System.Drawing.Size(80, 25)
        Me.Button_Folder_Reset.TabIndex = 4
        Me.Button_Folder_Reset.Text = "Reset Views"
        'Button_Folder_ReadShell
        Me.Button_Folder_ReadShell.Location = New System.Drawing.Point(97, 187)
        Me.Button_Folder_ReadShell.Name = "Button_Folder_ReadShell"
        Me.Button_Folder_ReadShell.Size = New System.Drawing.Size(85, 25)
        Me.Button_Folder_ReadShell.TabIndex = 9
        Me.Button_Folder_ReadShell.Text = "Shell"
        Me.Button_Folder_ReadShell.UseVisualStyleBackColor = True
        Me.Button_Folder_ReadShell.Visible = False
        'Button_Folder_ReadShellNoRoam
        Me.Button_Folder_ReadShellNoRoam.Location = New System.Drawing.Point(6, 187)
        Me.Button_Folder_ReadShellNoRoam.Name = "Button_Folder_ReadShellNoRoam"
        Me.Button_Folder_ReadShellNoRoam.Size = New System.Drawing.Size(85, 25)
        Me.Button_Folder_ReadShellNoRoam.TabIndex = 10
        Me.Button_Folder_ReadShellNoRoam.Text = "ShellNoRoam"
        Me.Button_Folder_ReadShellNoRoam.UseVisualStyleBackColor = True
        Me.Button_Folder_ReadShellNoRoam.Visible = False
        'Text_Folder_Display
        Me.Text_Folder_Display.BackColor = System.Drawing.SystemColors.Control
        Me.Text_Folder_Display.Location = New System.Drawing.Point(188, 190)
        Me.Text_Folder_Display.Name = "Text_Folder_Display"
        Me.Text_Folder_Display.ReadOnly = True
        Me.Text_Folder_Display.Size = New System.Drawing.Size(157, 21)
        Me.Text_Folder_Display.TabIndex = 7
        Me.Text_Folder_Display.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'ComboBox_Views
        Me.ComboBox_Views.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Views.Items.AddRange(New Object() {"400 (Original XP Default)", "2,000", "5,000 (XPSP2 / Vista Default)", "10,000", "25,000", "50,000 (eXtreme!)"})
        Me.ComboBox_Views.Location = New System.Drawing.Point(7, 139)
        Me.ComboBox_Views.Name = "ComboBox_Views"
        Me.ComboBox_Views.Size = New System.Drawing.Size(166, 21)
        Me.ComboBox_Views.TabIndex = 13
        'Link_Folder
        Me.Link_Folder.AutoSize = True
        Me.Link_Folder.Location = New System.Drawing.Point(223, 170)
        Me.Link_Folder.Name = "Link_Folder"
        Me.Link_Folder.Size = New System.Drawing.Size(122, 13)
        Me.Link_Folder.TabIndex = 1
        Me.Link_Folder.TabStop = True
        Me.Link_Folder.Text = "Click here for more info."
        'LabelFolders
        Me.LabelFolders.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelFolders.Location = New System.Drawing.Point(6, 17)
        Me.LabelFolders.Name = "LabelFolders"
        Me.LabelFolders.Size = New System.Drawing.Size(339, 116)
        Me.LabelFolders.TabIndex = 11
        Me.LabelFolders.Text = resources.GetString("LabelFolders.Text")
        'Button_Folder_Apply
        Me.Button_Folder_Apply.Location = New System.Drawing.Point(179, 136)
        Me.Button_Folder_Apply.Name = "Button_Folder_Apply"
        Me.Button_Folder_Apply.Size = New System.Drawing.Size(80, 25)
        Me.Button_Folder_Apply.TabIndex = 5
        Me.Button_Folder_Apply.Text = "Apply"
        'Label_Video
        Me.Label_Video.AutoSize = True
        Me.Label_Video.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Video.Location = New System.Drawing.Point(60, 17)
        Me.Label_Video.Name = "Label_Video"
        Me.Label_Video.Size = New System.Drawing.Size(241, 32)
        Me.Label_Video.TabIndex = 13
        Me.Label_Video.Text = "You must have Administrator rights" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "in order for these to" & _
            " work!"
        Me.Label_Video.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label_CPanel
        Me.Label_CPanel.AutoSize = True
        Me.Label_CPanel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_CPanel.Location = New System.Drawing.Point(60, 17)
        Me.Label_CPanel.Name = "Label_CPanel"
        Me.Label_CPanel.Size = New System.Drawing.Size(241, 32)
        Me.Label_CPanel.TabIndex = 10
        Me.Label_CPanel.Text = "You must have Administrator rights" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "in order for these to" & _
            " work!"
        Me.Label_CPanel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'GroupBoxCP
        Me.GroupBoxCP.Controls.Add(Me.PicUsers)
        Me.GroupBoxCP.Controls.Add(Me.LabelCP)
        Me.GroupBoxCP.Controls.Add(Me.Button_CP_Remove)
        Me.GroupBoxCP.Controls.Add(Me.Button_CP_Add)
        Me.GroupBoxCP.Location = New System.Drawing.Point(6, 52)
        Me.GroupBoxCP.Name = "GroupBoxCP"
        Me.GroupBoxCP.Size = New System.Drawing.Size(351, 116)
        Me.GroupBoxCP.TabIndex = 9
        Me.GroupBoxCP.TabStop = False
        Me.GroupBoxCP.Text = "User Accounts"
        'PicUsers
        Me.PicUsers.Image = CType(resources.GetObject("PicUsers.Image"), System.Drawing.Image)
        Me.PicUsers.Location = New System.Drawing.Point(295, 60)
        Me.PicUsers.Name = "PicUsers"
        Me.PicUsers.Size = New System.Drawing.Size(50, 50)
        Me.PicUsers.TabIndex = 7
        Me.PicUsers.TabStop = False
        'LabelCP
        Me.LabelCP.Location = New System.Drawing.Point(6, 17)
        Me.LabelCP.Name = "LabelCP"
        Me.LabelCP.Size = New System.Drawing.Size(339, 65)
        Me.LabelCP.TabIndex = 8
        Me.LabelCP.Text = "This adds the Windows 2000 style User Accounts icon to Control Panel." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This" & _
            " doesn't do much if your computer is joined to a domain, as the default User Acc" & _
            "ount icon will open the classic interface."
        'Button_CP_Remove
        Me.Button_CP_Remove.Location = New System.Drawing.Point(112, 85)
        Me.Button_CP_Remove.Name = "Button_CP_Remove"
        Me.Button_CP_Remove.Size = New System.Drawing.Size(100, 25)
        Me.Button_CP_Remove.TabIndex = 2
        Me.Button_CP_Remove.Text = "Default / Remove"
        Me.Button_CP_Remove.UseVisualStyleBackColor = True
        'Button_CP_Add
        Me.Button_CP_Add.Location = New System.Drawing.Point(6, 85)
        Me.Button_CP_Add.Name = "Button_CP_Add"
        Me.Button_CP_Add.Size = New System.Drawing.Size(100, 25)
        Me.Button_CP_Add.TabIndex = 1
        Me.Button_CP_Add.Text = "Add Icon"
        Me.Button_CP_Add.UseVisualStyleBackColor = True
        'GroupBox_ATI
        Me.GroupBox_ATI.Controls.Add(Me.PictureBox_Right_ATI)
        Me.GroupBox_ATI.Controls.Add(Me.Button_ATI_Remove)
        Me.GroupBox_ATI.Controls.Add(Me.Label_ATI)
        Me.GroupBox_ATI.Controls.Add(Me.Button_ATI_Restore)
        Me.GroupBox_ATI.Location = New System.Drawing.Point(6, 157)
        Me.GroupBox_ATI.Name = "GroupBox_ATI"
        Me.GroupBox_ATI.Size = New System.Drawing.Size(351, 119)
        Me.GroupBox_ATI.TabIndex = 26
        Me.GroupBox_ATI.TabStop = False
        Me.GroupBox_ATI.Text = "ATI Catalyst Control Center"
        'PictureBox_Right_ATI
        Me.PictureBox_Right_ATI.Image = CType(resources.GetObject("PictureBox_Right_ATI.Image"), System.Drawing.Image)
        Me.PictureBox_Right_ATI.Location = New System.Drawing.Point(256, 53)
        Me.PictureBox_Right_ATI.Name = "PictureBox_Right_ATI"
        Me.PictureBox_Right_ATI.Size = New System.Drawing.Size(68, 61)
        Me.PictureBox_Right_ATI.TabIndex = 19
        Me.PictureBox_Right_ATI.TabStop = False
        'Button_ATI_Remove
        Me.Button_ATI_Remove.Location = New System.Drawing.Point(31, 88)
        Me.Button_ATI_Remove.Name = "Button_ATI_Remove"
        Me.Button_ATI_Remove.Size = New System.Drawing.Size(100, 25)
        Me.Button_ATI_Remove.TabIndex = 17
        Me.Button_ATI_Remove.Text = "Remove It!"
        'Label_ATI
        Me.Label_ATI.Location = New System.Drawing.Point(6, 17)
        Me.Label_ATI.Name = "Label_ATI"
        Me.Label_ATI.Size = New System.Drawing.Size(339, 50)
        Me.Label_ATI.TabIndex = 11
        Me.Label_ATI.Text = "This will disable/enable the ATI CCC on the Desktop right-click menu. This only sh" & _
            "ows up if you have an ATI based video card with the CCC-based drivers installed."
        'Button_ATI_Restore
        Me.Button_ATI_Restore.Location = New System.Drawing.Point(137, 88)
        Me.Button_ATI_Restore.Name = "Button_ATI_Restore"
        Me.Button_ATI_Restore.Size = New System.Drawing.Size(100, 25)
        Me.Button_ATI_Restore.TabIndex = 18
        Me.Button_ATI_Restore.Text = "Put it Back"
        'GroupBox_SendTo
        Me.GroupBox_SendTo.Controls.Add(Me.PictureBox_Right_SendTo)
        Me.GroupBox_SendTo.Controls.Add(Me.Label_SendTo)
        Me.GroupBox_SendTo.Controls.Add(Me.Button_SendTo_Remove)
        Me.GroupBox_SendTo.Controls.Add(Me.Button_SendTo_Restore)
        Me.GroupBox_SendTo.Location = New System.Drawing.Point(6, 52)
        Me.GroupBox_SendTo.Name = "GroupBox_SendTo"
        Me.GroupBox_SendTo.Size = New System.Drawing.Size(351, 100)
        Me.GroupBox_SendTo.TabIndex = 25
        Me.GroupBox_SendTo.TabStop = False
        Me.GroupBox_SendTo.Text = "SendTo"
        'PictureBox_Right_SendTo
        Me.PictureBox_Right_SendTo.Image = CType(resources.GetObject("PictureBox_Right_SendTo.Image"), System.Drawing.Image)
        Me.PictureBox_Right_SendTo.Location = New System.Drawing.Point(256, 51)
        Me.PictureBox_Right_SendTo.Name = "PictureBox_Right_SendTo"
        Me.PictureBox_Right_SendTo.Size = New System.Drawing.Size(89, 43)
        Me.PictureBox_Right_SendTo.TabIndex = 28
        Me.PictureBox_Right_SendTo.TabStop = False
        'Label_SendTo
        Me.Label_SendTo.Location = New System.Drawing.Point(6, 17)
        Me.Label_SendTo.Name = "Label_SendTo"
        Me.Label_SendTo.Size = New System.Drawing.Size(339, 35)
        Me.Label_SendTo.TabIndex = 23
        Me.Label_SendTo.Text = "This will disable/enable the ""SendTo"" context menu when you right-click a file or " & _
            "directory."
        'Button_SendTo_Remove
        Me.Button_SendTo_Remove.Location = New System.Drawing.Point(31, 69)
        Me.Button_SendTo_Remove.Name = "Button_SendTo_Remove"
        Me.Button_SendTo_Remove.Size = New System.Drawing.Size(100, 25)
        Me.Button_SendTo_Remove.TabIndex = 26
        Me.Button_SendTo_Remove.Text = "Remove It!"
        'Button_SendTo_Restore
        Me.Button_SendTo_Restore.Location = New System.Drawing.Point(137, 69)
        Me.Button_SendTo_Restore.Name = "Button_SendTo_Restore"
        Me.Button_SendTo_Restore.Size = New System.Drawing.Size(100, 25)
        Me.Button_SendTo_Restore.TabIndex = 27
        Me.Button_SendTo_Restore.Text = "Default / Enable"
        'Label_RightClick
        Me.Label_RightClick.AutoSize = True
        Me.Label_RightClick.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_RightClick.Location = New System.Drawing.Point(60, 17)
        Me.Label_RightClick.Name = "Label_RightClick"
        Me.Label_RightClick.Size = New System.Drawing.Size(241, 32)
        Me.Label_RightClick.TabIndex = 23
        Me.Label_RightClick.Text = "You must have Administrator rights" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "in order for these to" & _
            " work!"
        Me.Label_RightClick.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'GroupBoxZip
        Me.GroupBoxZip.Controls.Add(Me.LinkLabel_Zip_Describe)
        Me.GroupBoxZip.Controls.Add(Me.PictureBox_Zip)
        Me.GroupBoxZip.Controls.Add(Me.Button_ZipRemove)
        Me.GroupBoxZip.Controls.Add(Me.Link_Zip_7zip)
        Me.GroupBoxZip.Controls.Add(Me.Link_Zip_IZArc)
        Me.GroupBoxZip.Controls.Add(Me.Label_Zip)
        Me.GroupBoxZip.Controls.Add(Me.Button_ZipAdd)
        Me.GroupBoxZip.Location = New System.Drawing.Point(6, 52)
        Me.GroupBoxZip.Name = "GroupBoxZip"
        Me.GroupBoxZip.Size = New System.Drawing.Size(351, 116)
        Me.GroupBoxZip.TabIndex = 12
        Me.GroupBoxZip.TabStop = False
        Me.GroupBoxZip.Text = "Zip and Cab Folders"
        'LinkLabel_Zip_Describe
        Me.LinkLabel_Zip_Describe.AutoSize = True
        Me.LinkLabel_Zip_Describe.Location = New System.Drawing.Point(6, 67)
        Me.LinkLabel_Zip_Describe.Name = "LinkLabel_Zip_Describe"
        Me.LinkLabel_Zip_Describe.Size = New System.Drawing.Size(82, 13)
        Me.LinkLabel_Zip_Describe.TabIndex = 11
        Me.LinkLabel_Zip_Describe.TabStop = True
        Me.LinkLabel_Zip_Describe.Text = "What This Does"
        'PictureBox_Zip
        Me.PictureBox_Zip.Image = CType(resources.GetObject("PictureBox_Zip.Image"), System.Drawing.Image)
        Me.PictureBox_Zip.Location = New System.Drawing.Point(313, 48)
        Me.PictureBox_Zip.Name = "PictureBox_Zip"
        Me.PictureBox_Zip.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox_Zip.TabIndex = 7
        Me.PictureBox_Zip.TabStop = False
        'Button_ZipRemove
        Me.Button_ZipRemove.Location = New System.Drawing.Point(24, 86)
        Me.Button_ZipRemove.Name = "Button_ZipRemove"
        Me.Button_ZipRemove.Size = New System.Drawing.Size(100, 24)
        Me.Button_ZipRemove.TabIndex = 1
        Me.Button_ZipRemove.Text = "Disable"
        Me.Button_ZipRemove.UseVisualStyleBackColor = True
        'Link_Zip_7zip
        Me.Link_Zip_7zip.AutoSize = True
        Me.Link_Zip_7zip.Location = New System.Drawing.Point(245, 96)
        Me.Link_Zip_7zip.Name = "Link_Zip_7zip"
        Me.Link_Zip_7zip.Size = New System.Drawing.Size(79, 13)
        Me.Link_Zip_7zip.TabIndex = 10
        Me.Link_Zip_7zip.TabStop = True
        Me.Link_Zip_7zip.Text = "www.7-Zip.org"
        'Link_Zip_IZArc
        Me.Link_Zip_IZArc.AutoSize = True
        Me.Link_Zip_IZArc.Location = New System.Drawing.Point(245, 83)
        Me.Link_Zip_IZArc.Name = "Link_Zip_IZArc"
        Me.Link_Zip_IZArc.Size = New System.Drawing.Size(81, 13)
        Me.Link_Zip_IZArc.TabIndex = 9
        Me.Link_Zip_IZArc.TabStop = True
        Me.Link_Zip_IZArc.Text = "www.IZArc.org"
        'Label_Zip
        Me.Label_Zip.Location = New System.Drawing.Point(6, 17)
        Me.Label_Zip.Name = "Label_Zip"
        Me.Label_Zip.Size = New System.Drawing.Size(339, 64)
        Me.Label_Zip.TabIndex = 8
        Me.Label_Zip.Text = "This will disable or re-enable the ZipFolder and CabFolder shell extensions. This " & _
            "is if you don't want Zip/Cab files listed as Folders in Explorer."
        'Button_ZipAdd
        Me.Button_ZipAdd.Location = New System.Drawing.Point(129, 86)
        Me.Button_ZipAdd.Name = "Button_ZipAdd"
        Me.Button_ZipAdd.Size = New System.Drawing.Size(100, 24)
        Me.Button_ZipAdd.TabIndex = 2
        Me.Button_ZipAdd.Text = "Default / Enable"
        Me.Button_ZipAdd.UseVisualStyleBackColor = True
        'Label_Folders1
        Me.Label_Folders1.AutoSize = True
        Me.Label_Folders1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Folders1.Location = New System.Drawing.Point(60, 17)
        Me.Label_Folders1.Name = "Label_Folders1"
        Me.Label_Folders1.Size = New System.Drawing.Size(241, 32)
        Me.Label_Folders1.TabIndex = 11
        Me.Label_Folders1.Text = "You must have Administrator rights" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "in order for these to" & _
            " work!"
        Me.Label_Folders1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label_OE_Tab
        Me.Label_OE_Tab.AutoSize = True
        Me.Label_OE_Tab.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_OE_Tab.Location = New System.Drawing.Point(75, 17)
        Me.Label_OE_Tab.Name = "Label_OE_Tab"
        Me.Label_OE_Tab.Size = New System.Drawing.Size(217, 32)
        Me.Label_OE_Tab.TabIndex = 1
        Me.Label_OE_Tab.Text = "This is for the user account that" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "is logged in right now."
        Me.Label_OE_Tab.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'GroupBox_OE
        Me.GroupBox_OE.Controls.Add(Me.PictureBox_WindowsMail)
        Me.GroupBox_OE.Controls.Add(Me.PictureBox_OE)
        Me.GroupBox_OE.Controls.Add(Me.Button_OE_Splash_Enable)
        Me.GroupBox_OE.Controls.Add(Me.Button_OE_Splash_Disable)
        Me.GroupBox_OE.Controls.Add(Me.Label_OE)
        Me.GroupBox_OE.Location = New System.Drawing.Point(6, 52)
        Me.GroupBox_OE.Name = "GroupBox_OE"
        Me.GroupBox_OE.Size = New System.Drawing.Size(351, 189)
        Me.GroupBox_OE.TabIndex = 0
        Me.GroupBox_OE.TabStop = False
        Me.GroupBox_OE.Text = "OE / WM Splash Screen"
        'PictureBox_WindowsMail
        Me.PictureBox_WindowsMail.Image = CType(resources.GetObject("PictureBox_WindowsMail.Image"), System.Drawing.Image)
        Me.PictureBox_WindowsMail.Location = New System.Drawing.Point(36, 108)
        Me.PictureBox_WindowsMail.Name = "PictureBox_WindowsMail"
        Me.PictureBox_WindowsMail.Size = New System.Drawing.Size(150, 50)
        Me.PictureBox_WindowsMail.TabIndex = 7
        Me.PictureBox_WindowsMail.TabStop = False
        'PictureBox_OE
        Me.PictureBox_OE.Image = CType(resources.GetObject("PictureBox_OE.Image"), System.Drawing.Image)
        Me.PictureBox_OE.Location = New System.Drawing.Point(13, 68)
        Me.PictureBox_OE.Name = "PictureBox_OE"
        Me.PictureBox_OE.Size = New System.Drawing.Size(148, 90)
        Me.PictureBox_OE.TabIndex = 8
        Me.PictureBox_OE.TabStop = False
        'Button_OE_Splash_Enable
        Me.Button_OE_Splash_Enable.Location = New System.Drawing.Point(196, 133)
        Me.Button_OE_Splash_Enable.Name = "Button_OE_Splash_Enable"
        Me.Button_OE_Splash_Enable.Size = New System.Drawing.Size(120, 25)
        Me.Button_OE_Splash_Enable.TabIndex = 2
        Me.Button_OE_Splash_Enable.Text = "Default / Enable"
        Me.Button_OE_Splash_Enable.UseVisualStyleBackColor = True
        'Button_OE_Splash_Disable
        Me.Button_OE_Splash_Disable.Location = New System.Drawing.Point(196, 104)
        Me.Button_OE_Splash_Disable.Name = "Button_OE_Splash_Disable"
        Me.Button_OE_Splash_Disable.Size = New System.Drawing.Size(120, 24)
        Me.Button_OE_Splash_Disable.TabIndex = 1
        Me.Button_OE_Splash_Disable.Text = "Disable Splash"
        Me.Button_OE_Splash_Disable.UseVisualStyleBackColor = True
        'Label_OE
        Me.Label_OE.Location = New System.Drawing.Point(6, 17)
        Me.Label_OE.Name = "Label_OE"
        Me.Label_OE.Size = New System.Drawing.Size(339, 48)
        Me.Label_OE.TabIndex = 0
        Me.Label_OE.Text = "When you open Outlook Express or Windows Mail, a brief splash screen is shown. Wi" & _
            "th this, you can disable the splash screen for the main identity."
        'GroupBox_Network_Info
        Me.GroupBox_Network_Info.Controls.Add(Me.Label_Network_Info)
        Me.GroupBox_Network_Info.Location = New System.Drawing.Point(6, 212)
        Me.GroupBox_Network_Info.Name = "GroupBox_Network_Info"
        Me.GroupBox_Network_Info.Size = New System.Drawing.Size(351, 178)
        Me.GroupBox_Network_Info.TabIndex = 51
        Me.GroupBox_Network_Info.TabStop = False
        Me.GroupBox_Network_Info.Text = "Info"
        'Label_Network_Info
        Me.Label_Network_Info.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Label_Network_Info.Location = New System.Drawing.Point(6, 17)
        Me.Label_Network_Info.Name = "Label_Network_Info"
        Me.Label_Network_Info.Size = New System.Drawing.Size(339, 157)
        Me.Label_Network_Info.TabIndex = 0
        Me.Label_Network_Info.Text = resources.GetString("Label_Network_Info.Text")
        'Label_Network
        Me.Label_Network.AutoSize = True
        Me.Label_Network.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Network.Location = New System.Drawing.Point(60, 17)

        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
    End Sub

End Class
