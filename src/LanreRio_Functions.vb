' Helper routines that read Windows settings from the registry and adapt the tweaker's shared
' interface to the running system. OS_Check, Locale_Check and Check_Product report the build
' number, UI culture and whether the product is a server edition, and Change_View_Vista calls
' OS_Check itself. Each Change_View_ routine prunes tree nodes from WelmeMex.TreeView_Common and
' hides or moves controls on LanreRio_Pages for one Windows family. The Check_ routines copy a
' registry value into a read-only text box and select the matching combo box entry.
' Hide_Auto_Logon and Show_Auto_Logon toggle one shared set of controls.
Imports System
Imports Microsoft
Imports Microsoft.Win32
Imports System.Math
Imports System.Drawing
Imports System.Windows.Forms


''' <summary>
''' A form whose public functions change controls on other forms referenced by name. Most functions
''' have no As clause and no Return, so they return Nothing and matter only for their side effects.
''' </summary>
Public Class LanreRio_Functions

    Private Sub LanreRio_Functions_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub


    Private Sub Label_Functions_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Functions.Click

    End Sub

    ''' <summary>
    ''' Returns the CurrentBuildNumber value as an Integer, converted implicitly from the registry
    ''' string. Any build from 7100 to 7600 is reported as 7600: "7137" gives 7600, while "7601" and
    ''' "6002" are returned unchanged.
    ''' </summary>
    Public Function OS_Check()
        Dim Build_Number As Integer = 0
        Dim Windows_NT_Key As Microsoft.Win32.RegistryKey
        Try
            Windows_NT_Key = Registry.LocalMachine.OpenSubKey("Software\Microsoft\Windows NT\CurrentVersion")
            Build_Number = Windows_NT_Key.GetValue("CurrentBuildNumber")
            Windows_NT_Key.Close()

        Catch ex As Exception
            MessageBox.Show("Unable to read the Windows NT Build Number!", "LanreRio Tweaker", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Me.Close()

        End Try

        ' The value is read again so the range mapping and the Return happen here. If this read
        ' also fails, the catch is silent and the final Return gives 0, or whatever the first
        ' block stored.
        Try

            Windows_NT_Key = Registry.LocalMachine.OpenSubKey("Software\Microsoft\Windows NT\CurrentVersion")
            Build_Number = Windows_NT_Key.GetValue("CurrentBuildNumber")
            Windows_NT_Key.Close()
            ' Collapses the 7100–7600 range onto 7600, so a caller comparing against 7600 treats
            ' any build in that range the same way.
            If Build_Number >= 7100 And Build_Number <= 7600 Then
                Build_Number = 7600

            End If

            Return Build_Number
        Catch ex As Exception


        End Try
        Return Build_Number
    End Function
    ''' <summary>
    ''' Returns the installed UI culture's name, for example "en-US", taken from the OS installation
    ''' rather than the current thread. Any exception falls back to "en-US".
    ''' </summary>
    Public Function Locale_Check()
        Dim language As String = Nothing
        Try

            language = System.Globalization.CultureInfo.InstalledUICulture.ToString

        Catch ex As Exception
            language = "en-US"
        End Try
        Return language

    End Function
    ''' <summary>
    ''' Returns "Server" when ProductName contains "2008" or "2003", and Nothing otherwise. If the
    ''' key or value is missing, Contains is called on Nothing and throws; the exception is
    ''' swallowed, so the result is also Nothing.
    ''' </summary>
    Public Function Check_Product()
        Dim Vista_Version As String = Nothing
        Dim Product_Key As Microsoft.Win32.RegistryKey

        Try
            Dim Vista_Version_Check As String = Nothing
            Product_Key = Registry.LocalMachine.OpenSubKey("Software\Microsoft\Windows NT\CurrentVersion")
            Vista_Version_Check = Product_Key.GetValue("ProductName")
            Product_Key.Close()
            If Vista_Version_Check.Contains("2008") Or Vista_Version_Check.Contains("2003") Or Vista_Version_Check.Contains("2008 R2") Then
                Vista_Version = "Server"

            Else
            End If
        Catch ex As Exception

        End Try
        Return Vista_Version

    End Function

    '//////////////// - - - / Change View / - - - \\\\\\\\\\\\\\\\
    Public Function Change_View_XP()
        ' Missing keys are ignored by RemoveByKey, so each Change_View_ routine can remove a node
        ' that another routine or an earlier call already took out.
        WelmeMex.TreeView_Common.Nodes.RemoveByKey("NdFolders4")
        WelmeMex.TreeView_Common.Nodes.RemoveByKey("NdVista64")
        WelmeMex.TreeView_Common.Nodes.RemoveByKey("NdVistaSP1")
        WelmeMex.TreeView_Common.Nodes.RemoveByKey("Nd2003")
        WelmeMex.TreeView_Common.Nodes.RemoveByKey("NdFolders3")
        WelmeMex.TreeView_Common.Nodes.RemoveByKey("NdVistaUAC")
        WelmeMex.TreeView_Common.Nodes.RemoveByKey("NdWin7UAC")
        WelmeMex.TreeView_Common.Nodes.RemoveByKey("NdWin7Aero")
        WelmeMex.TreeView_Common.Nodes.RemoveByKey("NdWin7Aero2")
        WelmeMex.TreeView_Common.Nodes.RemoveByKey("NdWin7Themes")
        ' The ClearType login box is moved to a fixed point so the layout stays compact once the
        ' XP-irrelevant boxes around it are hidden.
        LanreRio_Pages.GroupBox_ClearType_Login.Location = New System.Drawing.Point(6, 163)
        LanreRio_Pages.GroupBox_AutoLogin.Visible = False
        LanreRio_Pages.GroupBox_MT_PerformanceOptions.Visible = False
        LanreRio_Pages.GroupBox_MT_Sound.Visible = False
        LanreRio_Pages.GroupBox_RecycleBinSearch.Visible = False
        LanreRio_Pages.GroupBox_Ownership.Visible = False
        LanreRio_Pages.PictureBox_WindowsMail.Visible = False
        LanreRio_Pages.GroupBox_NetworkConnections.Visible = False
        LanreRio_Pages.GroupBox_FilesMore.Visible = False
        LanreRio_Pages.Button_Icon_XP.Visible = False
        LanreRio_Pages.PictureBox_IconXP.Visible = False

        LanreRio_Pages.GroupBox_UAC_Shares.Visible = False

    End Function
    ''' <summary>
    ''' The Server 2003 layout follows the XP one and additionally hides the XP RDP ClearType box
    ''' and GroupBoxASP.
    ''' </summary>
    Public Function Change_View_2K3()
        WelmeMex.TreeView_Common.Nodes.RemoveByKey("NdFolders4")
        WelmeMex.TreeView_Common.Nodes.RemoveByKey("NdVista64")
        WelmeMex.TreeView_Common.Nodes.RemoveByKey("NdVistaSP1")
        LanreRio_Pages.GroupBox_XPRDP_ClearType.Visible = False
        LanreRio_Pages.GroupBox_AutoLogin.Visible = False
        LanreRio_Pages.GroupBox_ClearType_Login.Location = New System.Drawing.Point(6, 163)
        WelmeMex.TreeView_Common.Nodes.RemoveByKey("NdFolders3")
        WelmeMex.TreeView_Common.Nodes.RemoveByKey("NdVistaUAC")
        WelmeMex.TreeView_Common.Nodes.RemoveByKey("NdWin7UAC")
        WelmeMex.TreeView_Common.Nodes.RemoveByKey("NdWin7Aero")
        WelmeMex.TreeView_Common.Nodes.RemoveByKey("NdWin7Aero2")
        WelmeMex.TreeView_Common.Nodes.RemoveByKey("NdWin7Themes")
        LanreRio_Pages.GroupBox_MT_PerformanceOptions.Visible = False
        LanreRio_Pages.GroupBox_MT_Sound.Visible = False
        LanreRio_Pages.GroupBox_RecycleBinSearch.Visible = False
        LanreRio_Pages.GroupBox_Ownership.Visible = False
        LanreRio_Pages.PictureBox_WindowsMail.Visible = False
        LanreRio_Pages.GroupBoxASP.Visible = False
        LanreRio_Pages.GroupBox_NetworkConnections.Visible = False
        LanreRio_Pages.GroupBox_FilesMore.Visible = False
        LanreRio_Pages.Button_Icon_XP.Visible = False
        LanreRio_Pages.PictureBox_IconXP.Visible = False

        LanreRio_Pages.GroupBox_UAC_Shares.Visible = False


    End Function
    ''' <summary>
    ''' Adapts the interface for Vista. The 64-bit node survives only when the environment reports
    ''' AMD64 and OS_Check returns a build below 6001.
    ''' </summary>
    Public Function Change_View_Vista()

        Dim Win_NT_Key As Microsoft.Win32.RegistryKey
        ' The key is opened outside the Try. If it is Nothing, GetValue throws inside the Try,
        ' Computer_View keeps "NO", and the 64-bit node is removed.
        Win_NT_Key = Registry.LocalMachine.OpenSubKey("System\CurrentControlSet\Control\Session Manager\Environment")
        Dim Computer_View As String = "NO"
        Try
            Computer_View = Win_NT_Key.GetValue("PROCESSOR_ARCHITECTURE")
            Win_NT_Key.Close()

        Catch ex As Exception

        End Try

        ' Any architecture string other than "AMD64", including the "NO" fallback or "x86",
        ' removes the Vista 64 node.
        If Computer_View <> "AMD64" Then
            WelmeMex.TreeView_Common.Nodes.RemoveByKey("NdVista64")
        Else

        End If
        Dim Build_Number As Integer

        ' OS_Check reads CurrentVersion again and may show its warning and close the functions
        ' form if the registry cannot be read.
        Build_Number = OS_Check()

        If Build_Number <> 6001 Or Build_Number <> 6002 Then
            WelmeMex.TreeView_Common.Nodes.RemoveByKey("NdVistaSP1")
        End If
        ' NdVistaSP1 is removed here whatever the build number.
        WelmeMex.TreeView_Common.Nodes.RemoveByKey("NdVistaSP1")
        ' Example: on an AMD64 system with build 6000, NdVista64 is kept. With 6001 or 6002 it is
        ' removed here, even on AMD64.
        If Build_Number >= 6001 Then
            WelmeMex.TreeView_Common.Nodes.RemoveByKey("NdVista64")
        End If
        WelmeMex.TreeView_Common.Nodes.RemoveByKey("Nd2003")

        WelmeMex.TreeView_Common.Nodes.RemoveByKey("NdWin7UAC")

        WelmeMex.TreeView_Common.Nodes.RemoveByKey("NdSearch")
        WelmeMex.TreeView_Common.Nodes.RemoveByKey("NdXPRDP")
        LanreRio_Pages.GroupBox_ClearType_Login.Visible = False
        LanreRio_Pages.GroupBox_RightClickCommand.Visible = False
        LanreRio_Pages.GroupBox_AutoLogin.Visible = False
        WelmeMex.TreeView_Common.Nodes.RemoveByKey("NdNetwork")
        WelmeMex.TreeView_Common.Nodes.RemoveByKey("NdWin7Aero")
        WelmeMex.TreeView_Common.Nodes.RemoveByKey("NdWin7Aero2")
        WelmeMex.TreeView_Common.Nodes.RemoveByKey("NdWin7Themes")
        LanreRio_Pages.GroupBox_VideoScan.Visible = False
        LanreRio_Pages.PictureBox_OE.Visible = False
        WelmeMex.TreeView_Common.Nodes.RemoveByKey("NdControlPanel2")

        ' The recycle bin search box takes over the position of the right-click command box hidden
        ' above, filling the gap it leaves.
        LanreRio_Pages.GroupBox_RecycleBinSearch.Location = LanreRio_Pages.GroupBox_RightClickCommand.Location

    End Function
    ''' <summary>
    ''' Server 2008 layout, a Vista-like set with further media, mail, folder and network pages
    ''' removed.
    ''' </summary>
    Public Function Change_View_2008()
        WelmeMex.TreeView_Common.Nodes.RemoveByKey("NdVista64")
        WelmeMex.TreeView_Common.Nodes.RemoveByKey("NdVistaSP1")
        WelmeMex.TreeView_Common.Nodes.RemoveByKey("NdWin7UAC")
        LanreRio_Pages.GroupBox_NetThrot.Visible = False
        LanreRio_Pages.GroupBox_AutoLogin.Visible = False
        LanreRio_Pages.GroupBox_ClearType_Login.Visible = False
        LanreRio_Pages.GroupBox_MT_Sound.Visible = False
        WelmeMex.TreeView_Common.Nodes.RemoveByKey("NdMediaPlayer")
        WelmeMex.TreeView_Common.Nodes.RemoveByKey("NdSystemMisc2")
        WelmeMex.TreeView_Common.Nodes.RemoveByKey("NdSearch")
        WelmeMex.TreeView_Common.Nodes.RemoveByKey("NdXPRDP")
        LanreRio_Pages.GroupBox_RightClickCommand.Visible = False
        WelmeMex.TreeView_Common.Nodes.RemoveByKey("NdNetwork")
        WelmeMex.TreeView_Common.Nodes.RemoveByKey("NdWin7Aero")
        WelmeMex.TreeView_Common.Nodes.RemoveByKey("NdWin7Aero2")
        WelmeMex.TreeView_Common.Nodes.RemoveByKey("NdWin7Themes")
        LanreRio_Pages.GroupBox_Folders.Visible = False
        LanreRio_Pages.GroupBox_VideoScan.Visible = False
        LanreRio_Pages.PictureBox_OE.Visible = False
        WelmeMex.TreeView_Common.Nodes.RemoveByKey("NdControlPanel2")
        ' The same gap-filling move as in the Vista layout: the recycle bin box is placed where
        ' the hidden right-click box was.
        LanreRio_Pages.GroupBox_RecycleBinSearch.Location = LanreRio_Pages.GroupBox_RightClickCommand.Location
        WelmeMex.TreeView_Common.Nodes.RemoveByKey("NdMail")
        LanreRio_Pages.GroupBox_UAC_Shares.Visible = False

    End Function
    ''' <summary>
    ''' Windows 7 layout. It removes Vista-only and XP-era nodes but keeps the Win7 UAC, Aero and
    ''' themes nodes.
    ''' </summary>
    Public Function Change_View_Win7()
        WelmeMex.TreeView_Common.Nodes.RemoveByKey("NdFolders4")
        WelmeMex.TreeView_Common.Nodes.RemoveByKey("NdVistaSP1")
        WelmeMex.TreeView_Common.Nodes.RemoveByKey("NdVistaUAC")
        WelmeMex.TreeView_Common.Nodes.RemoveByKey("NdVista64")
        WelmeMex.TreeView_Common.Nodes.RemoveByKey("Nd2003")

        WelmeMex.TreeView_Common.Nodes.RemoveByKey("NdSearch")
        WelmeMex.TreeView_Common.Nodes.RemoveByKey("NdXPRDP")
        WelmeMex.TreeView_Common.Nodes.RemoveByKey("NdNetwork")
        LanreRio_Pages.GroupBox_VideoScan.Visible = False
        WelmeMex.TreeView_Common.Nodes.RemoveByKey("NdMail")
        WelmeMex.TreeView_Common.Nodes.RemoveByKey("NdStartMenu")
        WelmeMex.TreeView_Common.Nodes.RemoveByKey("NdInterface1")
        LanreRio_Pages.GroupBox_AutoLogin.Visible = False
        LanreRio_Pages.GroupBox_ClearType_Login.Visible = False
        LanreRio_Pages.GroupBoxZip.Visible = False
        ' GroupBoxZip is hidden just above, and Ownership is moved to its location so no empty
        ' slot remains.
        LanreRio_Pages.GroupBox_Ownership.Location = LanreRio_Pages.GroupBoxZip.Location
        LanreRio_Pages.GroupBox_RightClickCommand.Visible = False
        LanreRio_Pages.GroupBox_RecycleBinSearch.Visible = False
        LanreRio_Pages.GroupBox_Folders.Visible = False
        LanreRio_Pages.GroupBox_FilesMore.Visible = False
        WelmeMex.TreeView_Common.Nodes.RemoveByKey("NdMediaPlayer")
        WelmeMex.TreeView_Common.Nodes.RemoveByKey("NdControlPanel")
        WelmeMex.TreeView_Common.Nodes.RemoveByKey("NdControlPanel2")
        ' Libraries is moved into the first folders page. Its Location is then given in that group
        ' box's coordinates, (6, 274) from its top-left corner.
        LanreRio_Pages.GroupBox_Win7_Libraries.Parent = LanreRio_Pages.GroupBox_Page_FFolders1
        LanreRio_Pages.GroupBox_Win7_Libraries.Location = New System.Drawing.Point(6, 274)


    End Function
    ''' <summary>
    ''' Server 2008 R2 layout. It is the Windows 7 set plus the removal of NdSystemMisc2,
    ''' NdWin7Themes and the sound and UAC shares boxes, while keeping Nd2003 and the Win7 UAC and
    ''' Aero nodes.
    ''' </summary>
    Public Function Change_View_2008R2()
        WelmeMex.TreeView_Common.Nodes.RemoveByKey("NdFolders4")
        WelmeMex.TreeView_Common.Nodes.RemoveByKey("NdVistaSP1")
        WelmeMex.TreeView_Common.Nodes.RemoveByKey("NdVistaUAC")
        WelmeMex.TreeView_Common.Nodes.RemoveByKey("NdSystemMisc2")
        WelmeMex.TreeView_Common.Nodes.RemoveByKey("NdVista64")


        WelmeMex.TreeView_Common.Nodes.RemoveByKey("NdSearch")
        WelmeMex.TreeView_Common.Nodes.RemoveByKey("NdXPRDP")
        WelmeMex.TreeView_Common.Nodes.RemoveByKey("NdNetwork")
        LanreRio_Pages.GroupBox_MT_Sound.Visible = False
        LanreRio_Pages.GroupBox_VideoScan.Visible = False
        WelmeMex.TreeView_Common.Nodes.RemoveByKey("NdMail")
        WelmeMex.TreeView_Common.Nodes.RemoveByKey("NdStartMenu")
        WelmeMex.TreeView_Common.Nodes.RemoveByKey("NdInterface1")
        LanreRio_Pages.GroupBox_AutoLogin.Visible = False
        LanreRio_Pages.GroupBox_ClearType_Login.Visible = False
        LanreRio_Pages.GroupBoxZip.Visible = False
        ' Same replacement as in the Windows 7 layout: Ownership fills the slot of the hidden Zip
        ' box.
        LanreRio_Pages.GroupBox_Ownership.Location = LanreRio_Pages.GroupBoxZip.Location
        LanreRio_Pages.GroupBox_RightClickCommand.Visible = False
        LanreRio_Pages.GroupBox_RecycleBinSearch.Visible = False
        LanreRio_Pages.GroupBox_Folders.Visible = False
        LanreRio_Pages.GroupBox_FilesMore.Visible = False
        WelmeMex.TreeView_Common.Nodes.RemoveByKey("NdMediaPlayer")
        WelmeMex.TreeView_Common.Nodes.RemoveByKey("NdWin7Themes")
        WelmeMex.TreeView_Common.Nodes.RemoveByKey("NdControlPanel")
        WelmeMex.TreeView_Common.Nodes.RemoveByKey("NdControlPanel2")
        LanreRio_Pages.GroupBox_Win7_Libraries.Parent = LanreRio_Pages.GroupBox_Page_FFolders1
        LanreRio_Pages.GroupBox_Win7_Libraries.Location = New System.Drawing.Point(6, 274)
        LanreRio_Pages.GroupBox_UAC_Shares.Visible = False


    End Function
    ''' <summary>
    ''' Windows 8 layout. It starts from the Windows 7 set and also drops the icons, Win7
    ''' Aero/themes, security and IE nodes, plus the Win7 logon and minor update boxes.
    ''' </summary>
    Public Function Change_View_Win8()
        WelmeMex.TreeView_Common.Nodes.RemoveByKey("NdFolders4")
        WelmeMex.TreeView_Common.Nodes.RemoveByKey("NdIcons")
        WelmeMex.TreeView_Common.Nodes.RemoveByKey("NdVistaSP1")
        WelmeMex.TreeView_Common.Nodes.RemoveByKey("NdVistaUAC")
        LanreRio_Pages.GroupBox_UAC_Shares.Visible = False
        LanreRio_Pages.GroupBox_Win7Logon.Visible = False
        LanreRio_Pages.GroupBox_AU_Minor.Visible = False
        ' Hibernation is moved onto the system misc page, presumably because NdSystemMisc2 is
        ' removed below, and placed at (6, 229) within that page.
        LanreRio_Pages.GroupBox_SystemHibernation.Parent = LanreRio_Pages.GroupBox_Page_SystemMisc
        LanreRio_Pages.GroupBox_SystemHibernation.Location = New System.Drawing.Point(6, 229)
        WelmeMex.TreeView_Common.Nodes.RemoveByKey("NdSystemMisc2")
        WelmeMex.TreeView_Common.Nodes.RemoveByKey("NdWin7Aero")
        WelmeMex.TreeView_Common.Nodes.RemoveByKey("NdWin7Aero2")
        WelmeMex.TreeView_Common.Nodes.RemoveByKey("NdWin7Themes")
        WelmeMex.TreeView_Common.Nodes.RemoveByKey("NdSecurity1")
        WelmeMex.TreeView_Common.Nodes.RemoveByKey("NdVista64")
        WelmeMex.TreeView_Common.Nodes.RemoveByKey("Nd2003")
        WelmeMex.TreeView_Common.Nodes.RemoveByKey("NdSearch")
        WelmeMex.TreeView_Common.Nodes.RemoveByKey("NdXPRDP")
        WelmeMex.TreeView_Common.Nodes.RemoveByKey("NdNetwork")
        LanreRio_Pages.GroupBox_VideoScan.Visible = False
        WelmeMex.TreeView_Common.Nodes.RemoveByKey("NdMail")
        WelmeMex.TreeView_Common.Nodes.RemoveByKey("NdStartMenu")
        WelmeMex.TreeView_Common.Nodes.RemoveByKey("NdInterface1")
        LanreRio_Pages.GroupBox_AutoLogin.Visible = False
        LanreRio_Pages.GroupBox_ClearType_Login.Visible = False
        LanreRio_Pages.GroupBoxZip.Visible = False
        LanreRio_Pages.GroupBox_Ownership.Location = LanreRio_Pages.GroupBoxZip.Location
        LanreRio_Pages.GroupBox_RightClickCommand.Visible = False
        LanreRio_Pages.GroupBox_RecycleBinSearch.Visible = False
        LanreRio_Pages.GroupBox_Folders.Visible = False
        LanreRio_Pages.GroupBox_FilesMore.Visible = False
        WelmeMex.TreeView_Common.Nodes.RemoveByKey("NdMediaPlayer")
        WelmeMex.TreeView_Common.Nodes.RemoveByKey("NdControlPanel")
        WelmeMex.TreeView_Common.Nodes.RemoveByKey("NdControlPanel2")
        WelmeMex.TreeView_Common.Nodes.RemoveByKey("NdIE")
        LanreRio_Pages.GroupBox_Win7_Libraries.Parent = LanreRio_Pages.GroupBox_Page_FFolders1
        LanreRio_Pages.GroupBox_Win7_Libraries.Location = New System.Drawing.Point(6, 274)

    End Function
    ''' <summary>
    ''' Shows NetworkThrottlingIndex in TextBox_NetThrot and selects the matching percentage in
    ''' ComboBox_SP1_NetThrot. The registry value is converted implicitly to a String, so a stored
    ''' 30 becomes "30".
    ''' </summary>
    Public Function Check_VistaSP1_Net_Throt()

        Dim System_Key As Microsoft.Win32.RegistryKey
        Dim Value_Read As String = Nothing
        Try
            System_Key = Registry.LocalMachine.OpenSubKey("Software\Microsoft\Windows NT\CurrentVersion\Multimedia\SystemProfile")
            Value_Read = System_Key.GetValue("NetworkThrottlingIndex")
            ' If the key is missing, the Close call fails, the catch is silent, and the text box
            ' keeps its previous text.
            System_Key.Close()
            LanreRio_Pages.TextBox_NetThrot.Text = Value_Read
        Catch ex As Exception
        End Try
        ' Only the exact strings "10" through "90" in steps of ten map to a label. Anything else,
        ' including a missing value (Nothing), selects the 10% default entry, so the text box can
        ' show a value that the combo does not.
        If Value_Read = "10" Then
            LanreRio_Pages.ComboBox_SP1_NetThrot.Text = "10% (Vista Default)"
        ElseIf Value_Read = "20" Then
            LanreRio_Pages.ComboBox_SP1_NetThrot.Text = "20%"
        ElseIf Value_Read = "30" Then
            LanreRio_Pages.ComboBox_SP1_NetThrot.Text = "30%"
        ElseIf Value_Read = "40" Then
            LanreRio_Pages.ComboBox_SP1_NetThrot.Text = "40%"
        ElseIf Value_Read = "50" Then
            LanreRio_Pages.ComboBox_SP1_NetThrot.Text = "50%"
        ElseIf Value_Read = "60" Then
            LanreRio_Pages.ComboBox_SP1_NetThrot.Text = "60%"
        ElseIf Value_Read = "70" Then
            LanreRio_Pages.ComboBox_SP1_NetThrot.Text = "70%"
        ElseIf Value_Read = "80" Then
            LanreRio_Pages.ComboBox_SP1_NetThrot.Text = "80%"
        ElseIf Value_Read = "90" Then
            LanreRio_Pages.ComboBox_SP1_NetThrot.Text = "90%"
        Else
            LanreRio_Pages.ComboBox_SP1_NetThrot.Text = "10% (Vista Default)"
        End If
    End Function
    ''' <summary>
    ''' Shows MaxConnectionsPer1_0Server from the user's Internet Settings in TextBox_IECurrent and
    ''' selects "Default", "10", "15" or "25" in ComboBox_IE_Connections.
    ''' </summary>
    Public Function Check_IE_Connections()

        Dim IE_MaxConnections_Key As Microsoft.Win32.RegistryKey

        Dim IE_MaxConnections_Value As String = Nothing
        Try
            IE_MaxConnections_Key = Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Internet Settings")

            ' The inner Try guarantees the text box gets "Default" when the value cannot be read.
            ' If the key itself is Nothing, GetValue fails here, and the later Close fails in the
            ' outer Try, which is silent.
            Try
                ' Retrieving the value of Key
                IE_MaxConnections_Value = CStr(IE_MaxConnections_Key.GetValue("MaxConnectionsPer1_0Server"))
                ' A missing value gives Nothing, and VB string comparison treats Nothing as "",
                ' which sorts below " ". An absent or empty setting is therefore shown as
                ' "Default".
                If IE_MaxConnections_Value < " " Then
                    LanreRio_Pages.TextBox_IECurrent.Text = "Default"
                Else
                    LanreRio_Pages.TextBox_IECurrent.Text = IE_MaxConnections_Value
                End If

            Catch ex As Exception
                LanreRio_Pages.TextBox_IECurrent.Text = "Default"

            End Try
            ' Closing the Instance of Registry Key
            IE_MaxConnections_Key.Close()

        Catch ex As Exception
        End Try
        ' Example: a stored "20" is copied into the text box but matches no branch, so the combo
        ' shows "Default". A stored "15" selects "15".
        If IE_MaxConnections_Value < " " Then
            LanreRio_Pages.ComboBox_IE_Connections.Text = "Default"
        ElseIf IE_MaxConnections_Value = "10" Then
            LanreRio_Pages.ComboBox_IE_Connections.Text = "10"
        ElseIf IE_MaxConnections_Value = "15" Then
            LanreRio_Pages.ComboBox_IE_Connections.Text = "15"
        ElseIf IE_MaxConnections_Value = "25" Then
            LanreRio_Pages.ComboBox_IE_Connections.Text = "25"
        Else
            LanreRio_Pages.ComboBox_IE_Connections.Text = "Default"
        End If

    End Function
    ''' <summary>
    ''' Shows MenuShowDelay from Control Panel\Desktop in TextBox_Menu and selects the matching
    ''' delay label in ComboBox_Delay.
    ''' </summary>
    Public Function Check_StartMenu_Delay()

        Dim System_Key As Microsoft.Win32.RegistryKey
        Dim Value_Read As String = Nothing
        Try
            System_Key = Registry.CurrentUser.OpenSubKey("Control Panel\Desktop")
            Value_Read = System_Key.GetValue("MenuShowDelay")
            System_Key.Close()
            LanreRio_Pages.TextBox_Menu.Text = Value_Read
        Catch ex As Exception
        End Try
        ' Only the listed millisecond strings map to a label. Any other value, for example "300",
        ' or a missing one, selects "400ms - Default" while the text box still shows the raw
        ' value.
        If Value_Read = "0" Then
            LanreRio_Pages.ComboBox_Delay.Text = "0ms - No Delay"
        ElseIf Value_Read = "50" Then
            LanreRio_Pages.ComboBox_Delay.Text = "50ms"
        ElseIf Value_Read = "100" Then
            LanreRio_Pages.ComboBox_Delay.Text = "100ms"
        ElseIf Value_Read = "200" Then
            LanreRio_Pages.ComboBox_Delay.Text = "200ms"
        ElseIf Value_Read = "500" Then
            LanreRio_Pages.ComboBox_Delay.Text = "500ms"
        ElseIf Value_Read = "750" Then
            LanreRio_Pages.ComboBox_Delay.Text = "750ms"
        ElseIf Value_Read = "1000" Then
            LanreRio_Pages.ComboBox_Delay.Text = "1000ms - 1 Second"
        ElseIf Value_Read = "5000" Then
            LanreRio_Pages.ComboBox_Delay.Text = "5000ms - 5 Seconds"

        Else
            LanreRio_Pages.ComboBox_Delay.Text = "400ms - Default"
        End If
    End Function
    ''' <summary>
    ''' The same pattern as Check_StartMenu_Delay, applied to MouseHoverTime under Control
    ''' Panel\Mouse and shown in the mouse hover text box and combo.
    ''' </summary>
    Public Function Check_MouseHover_Delay()

        Dim System_Key As Microsoft.Win32.RegistryKey
        Dim Value_Read As String = Nothing
        Try
            System_Key = Registry.CurrentUser.OpenSubKey("Control Panel\Mouse")
            Value_Read = System_Key.GetValue("MouseHoverTime")
            System_Key.Close()
            LanreRio_Pages.TextBox_MouseHover_Value.Text = Value_Read
        Catch ex As Exception
        End Try
        ' Unlisted or missing values fall to "400ms - Default", just as for the menu delay; for
        ' example "250" selects that entry.
        If Value_Read = "0" Then
            LanreRio_Pages.ComboBox_MouseHover.Text = "0ms - No Delay"
        ElseIf Value_Read = "50" Then
            LanreRio_Pages.ComboBox_MouseHover.Text = "50ms"
        ElseIf Value_Read = "100" Then
            LanreRio_Pages.ComboBox_MouseHover.Text = "100ms"
        ElseIf Value_Read = "200" Then
            LanreRio_Pages.ComboBox_MouseHover.Text = "200ms"
        ElseIf Value_Read = "500" Then
            LanreRio_Pages.ComboBox_MouseHover.Text = "500ms"
        ElseIf Value_Read = "750" Then
            LanreRio_Pages.ComboBox_MouseHover.Text = "750ms"
        ElseIf Value_Read = "1000" Then
            LanreRio_Pages.ComboBox_MouseHover.Text = "1000ms - 1 Second"
        ElseIf Value_Read = "5000" Then
            LanreRio_Pages.ComboBox_MouseHover.Text = "5000ms - 5 Seconds"

        Else
            LanreRio_Pages.ComboBox_MouseHover.Text = "400ms - Default"
        End If
    End Function
    ''' <summary>
    ''' Hides the five auto logon input controls. Show_Auto_Logon restores exactly the same set, so
    ''' a control added to one routine must be added to the other.
    ''' </summary>
    Public Function Hide_Auto_Logon()

        LanreRio_Pages.Button_Auto_Save.Visible = False
        LanreRio_Pages.Label_Auto_TextName.Visible = False
        LanreRio_Pages.TextBox_Auto_User.Visible = False
        LanreRio_Pages.Label_Auto_TextPass.Visible = False
        LanreRio_Pages.TextBox_Auto_Password.Visible = False

    End Function
    ''' <summary>
    ''' Makes visible the same five controls that Hide_Auto_Logon hides, leaving their text
    ''' untouched.
    ''' </summary>
    Public Function Show_Auto_Logon()

        LanreRio_Pages.Button_Auto_Save.Visible = True
        LanreRio_Pages.Label_Auto_TextName.Visible = True
        LanreRio_Pages.TextBox_Auto_User.Visible = True
        LanreRio_Pages.Label_Auto_TextPass.Visible = True
        LanreRio_Pages.TextBox_Auto_Password.Visible = True

    End Function


End Class
