Imports Microsoft.Win32

Partial Public Class LanreRio_Pages
    Inherits System.Windows.Forms.Form




#Region "Windows 2000 Classic Control Panel Applet"



    'Windows 2000 Classic Control Panel - Open Info
    Private Sub LinkLabel_ControlPanel_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel_ControlPanel.LinkClicked

        ' Errors are swallowed here, the same way as the other info links.
        Try
            System.Diagnostics.Process.Start("http://tweaks.example/?page_id=537")

        Catch ex As Exception

        End Try

    End Sub

#End Region






#Region "Windows Vista32/64 UAC - Dimmed Desktop"

    'Vista32/64 UAC - Dimmed Desktop - OFF
    Private Sub Button_UAC_DisplayOff_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_UAC_DisplayOff.Click

        'Test for Proper OS
        Dim OS_Choice As Integer = LanreRio_Functions.OS_Check()

        'Bail Out if Wrong OS
        If OS_Choice <> 6000 And _
        OS_Choice <> 6001 And _
        OS_Choice <> 6002 Then
            ' Three inequalities joined by And accept only 6000, 6001 and 6002. This is the same
            ' set as the less-than and greater-than form used further down.
            My.Forms.WelmeMex.Message_Wrong_OS()

        Else
            'Begin Try Statement
            Try

                Dim key As RegistryKey = Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Policies\System", True)
                ' The string "0" becomes DWORD 0. On and Off differ only in this value, 0 versus
                ' 1.
                key.SetValue("PromptOnSecureDesktop", "0", Microsoft.Win32.RegistryValueKind.DWord)

                'Close Open Keys
                key.Close()

                'Report Successful Operation
                My.Forms.WelmeMex.Message_Status_Success()

            Catch ex As Exception          'Notify Human
                'Report Unsuccessful Operation
                My.Forms.WelmeMex.Message_Status_Fail()

            End Try
        End If
    End Sub

    'Vista32/64 UAC - Dimmed Desktop - ON
    Private Sub Button_UAC_DisplayOn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_UAC_DisplayOn.Click

        'Test for Proper OS
        Dim OS_Choice As Integer = LanreRio_Functions.OS_Check()

        'Bail Out if Wrong OS
        If OS_Choice <> 6000 And _
        OS_Choice <> 6001 And _
        OS_Choice <> 6002 Then
            My.Forms.WelmeMex.Message_Wrong_OS()

        Else
            'Begin Try Statement
            Try

                ' The same key and value as Off, here set to 1.
                Dim key As RegistryKey = Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Policies\System", True)
                key.SetValue("PromptOnSecureDesktop", "1", Microsoft.Win32.RegistryValueKind.DWord)

                'Close Open Keys
                key.Close()

                'Report Successful Operation
                My.Forms.WelmeMex.Message_Status_Success()

            Catch ex As Exception          'Notify Human
                'Report Unsuccessful Operation
                My.Forms.WelmeMex.Message_Status_Fail()

            End Try
        End If
    End Sub


#End Region


#Region "Windows Vista32/64 UAC - Mode"

    'Vista32/64 UAC - Admin Mode - DISABLED
    Private Sub Button_UAC_AdminDisable_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_UAC_AdminDisable.Click

        'Test for Proper OS
        Dim OS_Choice As Integer = LanreRio_Functions.OS_Check()

        'Bail Out if Wrong OS
        If OS_Choice < 6000 Or OS_Choice > 6002 Then
            ' Every UAC mode handler accepts 6000 through 6002 inclusive.
            My.Forms.WelmeMex.Message_Wrong_OS()

        Else
            'Begin Try Statement
            Try

                Dim key As RegistryKey = Registry.LocalMachine.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Policies\System", True)
                ' The Disable and Enable pair writes 0 and 2 to this value. Keep them paired if
                ' either changes.
                key.SetValue("ConsentPromptBehaviorAdmin", "0", Microsoft.Win32.RegistryValueKind.DWord)

                'Close Open Keys
                key.Close()

                'Report Successful Operation
                My.Forms.WelmeMex.Message_Status_Success()

            Catch ex As Exception          'Notify Human
                'Report Unsuccessful Operation
                My.Forms.WelmeMex.Message_Status_Fail()

            End Try
        End If
    End Sub

    'Vista32/64 UAC - Admin Mode - ENABLED
    Private Sub Button_UAC_AdminEnable_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_UAC_AdminEnable.Click

        'Test for Proper OS
        Dim OS_Choice As Integer = LanreRio_Functions.OS_Check()

        'Bail Out if Wrong OS
        If OS_Choice < 6000 Or OS_Choice > 6002 Then
            My.Forms.WelmeMex.Message_Wrong_OS()

        Else
            'Begin Try Statement
            Try

                Dim key As RegistryKey = Registry.LocalMachine.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Policies\System", True)
                ' The string "2" is stored as DWORD 2.
                key.SetValue("ConsentPromptBehaviorAdmin", "2", Microsoft.Win32.RegistryValueKind.DWord)

                'Close Open Keys
                key.Close()

                'Report Successful Operation
                My.Forms.WelmeMex.Message_Status_Success()

            Catch ex As Exception          'Notify Human
                'Report Unsuccessful Operation
                My.Forms.WelmeMex.Message_Status_Fail()

            End Try
        End If
    End Sub

    'Vista32/64 UAC - User Mode - DISABLED
    Private Sub Button_UAC_UserDisable_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_UAC_UserDisable.Click

        'Test for Proper OS
        Dim OS_Choice As Integer = LanreRio_Functions.OS_Check()

        'Bail Out if Wrong OS
        If OS_Choice < 6000 Or OS_Choice > 6002 Then
            My.Forms.WelmeMex.Message_Wrong_OS()

        Else
            'Begin Try Statement
            Try

                Dim key As RegistryKey = Registry.LocalMachine.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Policies\System", True)
                ' The Disable and Enable pair writes 0 and 1 to this value.
                key.SetValue("ConsentPromptBehaviorUser", "0", Microsoft.Win32.RegistryValueKind.DWord)

                'Close Open Keys
                key.Close()

                'Report Successful Operation
                My.Forms.WelmeMex.Message_Status_Success()

            Catch ex As Exception          'Notify Human
                'Report Unsuccessful Operation
                My.Forms.WelmeMex.Message_Status_Fail()

            End Try
        End If
    End Sub

    'Vista32/64 UAC - User Mode - ENABLED
    Private Sub Button_UAC_UserEnable_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_UAC_UserEnable.Click

        'Test for Proper OS
        Dim OS_Choice As Integer = LanreRio_Functions.OS_Check()

        'Bail Out if Wrong OS
        If OS_Choice < 6000 Or OS_Choice > 6002 Then
            My.Forms.WelmeMex.Message_Wrong_OS()

        Else
            'Begin Try Statement
            Try

                Dim key As RegistryKey = Registry.LocalMachine.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Policies\System", True)
                key.SetValue("ConsentPromptBehaviorUser", "1", Microsoft.Win32.RegistryValueKind.DWord)

                'Close Open Keys
                key.Close()

                'Report Successful Operation
                My.Forms.WelmeMex.Message_Status_Success()

            Catch ex As Exception          'Notify Human
                'Report Unsuccessful Operation
                My.Forms.WelmeMex.Message_Status_Fail()

            End Try
        End If
    End Sub

    'Vista32/64 UAC - DISABLE
    Private Sub Button_UAC_Disable_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_UAC_Disable.Click

        'Test for Proper OS
        Dim OS_Choice As Integer = LanreRio_Functions.OS_Check()

        'Bail Out if Wrong OS
        If OS_Choice < 6000 Or OS_Choice > 6002 Then
            My.Forms.WelmeMex.Message_Wrong_OS()

        Else
            'Begin Try Statement
            Try

                ' Only the EnableLUA handlers show the reboot message. The prompt behavior values
                ' above are written without it.
                Dim key As RegistryKey = Registry.LocalMachine.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Policies\System", True)
                key.SetValue("EnableLUA", "0", Microsoft.Win32.RegistryValueKind.DWord)

                'Close Open Keys
                key.Close()

                'Report Successful Operation
                My.Forms.WelmeMex.Message_Status_Success()
                ' The reboot message is shown only after the write has succeeded.
                My.Forms.WelmeMex.Message_Reboot_Required()

            Catch ex As Exception          'Notify Human
                'Report Unsuccessful Operation
                My.Forms.WelmeMex.Message_Status_Fail()

            End Try
        End If
    End Sub


    'Vista32/64 UAC - Open Info
    Private Sub LinkLabel_UAC_Info_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel_UAC_Info.LinkClicked

        ' Errors are swallowed here, the same way as the other info links.
        Try
            System.Diagnostics.Process.Start("http://tweaks.example/?page_id=532")

        Catch ex As Exception

        End Try

    End Sub


#End Region


#Region "Vista32/64 UAC - Vista3D Tweaker"


    'Setup Tooltip in "LanreRio_Pages.ControlPanelAndUac.vb"
    Sub Setup_ToolTips_VistaUAC()

        'Test for Proper OS
        Dim OS_Choice As Integer = LanreRio_Functions.OS_Check()
        Dim Product_Type As String = LanreRio_Functions.Check_Product()

        ' This must match the click handler's condition. Otherwise the tooltip would offer an
        ' action that the click ignores.
        If (OS_Choice = 6000 Or OS_Choice = 6001 Or OS_Choice = 6002) And Product_Type <> "Server" Then
            Dim Vt32_UAC_Tooltip As New ToolTip
            Vt32_UAC_Tooltip.IsBalloon = True
            ' 32767 milliseconds is the largest value AutoPopDelay accepts, so the balloon stays
            ' up about 33 seconds.
            Vt32_UAC_Tooltip.AutoPopDelay = 32767
            ' A 1 millisecond delay shows the balloon almost as soon as the pointer arrives.
            Vt32_UAC_Tooltip.InitialDelay = 1
            Vt32_UAC_Tooltip.SetToolTip(Me.PictureBox_VistaUAC, "!!!")
        End If

    End Sub

#End Region


End Class
