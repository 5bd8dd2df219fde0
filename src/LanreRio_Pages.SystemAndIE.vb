' Click handlers on a Windows Forms page that switch per-user shell and Internet Explorer settings
' by writing or deleting values under HKEY_CURRENT_USER. Every handler first passes
' LanreRio_Functions.OS_Check() through CInt and tests the number against a range, and a result
' outside it only reaches WelmeMex.Message_Wrong_OS with nothing written. Inside the range, a Try
' opens the key writable, changes one or more values, closes the key and reports through WelmeMex,
' sometimes adding a log-off, reboot or other notice. An exception in that Try becomes
' WelmeMex.Message_Status_Fail. The handlers share no fields and touch only the registry and the
' controls Label_Local_Info, ComboBox_Delay and TextBox_Menu.
Partial Public Class LanreRio_Pages
    Inherits System.Windows.Forms.Form

    Private Sub Button_Win7Wallpaper_Disable_Click(sender As Object, e As EventArgs) Handles Button_Win7Wallpaper_Disable.Click
        ' The label text picks which folder entries are removed. It is read before the OS check
        ' and compared exactly, so only the five listed culture names match.
        Dim localstring As String = Label_Local_Info.Text
        Select Case CInt(LanreRio_Functions.OS_Check())
            ' Only numbers below 7600 are rejected here, and this handler has no upper bound,
            ' unlike the others.
            Case < 7600
                WelmeMex.Message_Wrong_OS()
            Case Else
                Try
                    Dim tKey As Microsoft.Win32.RegistryKey
                    Dim envWinDir As String = Nothing
                    ' The value names deleted below are full folder paths built from this
                    ' variable. For example, the MCT-AU entry's name is this value followed by
                    ' \Globalization\MCT\MCT-AU\Wallpaper.
                    envWinDir = Environ("WinDir")
                    ' OpenSubKey returns Nothing when the key is missing. The first DeleteValue
                    ' then throws, and the Catch shows the fail message.
                    tKey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer\Wallpapers\KnownFolders\0\Windows Wallpapers\MergeFolders", True)

                    ' Each case deletes the entries for the other four cultures and keeps its own.
                    ' For example, "en-GB" removes AU, CA, US and ZA and leaves MCT-GB. A label
                    ' text matching no case deletes nothing but still shows the success message.
                    Select Case localstring
                        Case "en-US"
                            ' With throwOnMissingValue False a folder entry that is already absent
                            ' is no error, so the remaining deletes still run.
                            tKey.DeleteValue(envWinDir & "\Globalization\MCT\MCT-AU\Wallpaper", False)
                            tKey.DeleteValue(envWinDir & "\Globalization\MCT\MCT-CA\Wallpaper", False)
                            tKey.DeleteValue(envWinDir & "\Globalization\MCT\MCT-GB\Wallpaper", False)
                            tKey.DeleteValue(envWinDir & "\Globalization\MCT\MCT-ZA\Wallpaper", False)
                        Case "en-AU"
                            tKey.DeleteValue(envWinDir & "\Globalization\MCT\MCT-US\Wallpaper", False)
                            tKey.DeleteValue(envWinDir & "\Globalization\MCT\MCT-CA\Wallpaper", False)
                            tKey.DeleteValue(envWinDir & "\Globalization\MCT\MCT-GB\Wallpaper", False)
                            tKey.DeleteValue(envWinDir & "\Globalization\MCT\MCT-ZA\Wallpaper", False)
                        Case "en-CA"
                            tKey.DeleteValue(envWinDir & "\Globalization\MCT\MCT-AU\Wallpaper", False)
                            tKey.DeleteValue(envWinDir & "\Globalization\MCT\MCT-US\Wallpaper", False)
                            tKey.DeleteValue(envWinDir & "\Globalization\MCT\MCT-GB\Wallpaper", False)
                            tKey.DeleteValue(envWinDir & "\Globalization\MCT\MCT-ZA\Wallpaper", False)
                        Case "en-GB"
                            tKey.DeleteValue(envWinDir & "\Globalization\MCT\MCT-AU\Wallpaper", False)
                            tKey.DeleteValue(envWinDir & "\Globalization\MCT\MCT-CA\Wallpaper", False)
                            tKey.DeleteValue(envWinDir & "\Globalization\MCT\MCT-US\Wallpaper", False)
                            tKey.DeleteValue(envWinDir & "\Globalization\MCT\MCT-ZA\Wallpaper", False)
                        Case "en-ZA"
                            tKey.DeleteValue(envWinDir & "\Globalization\MCT\MCT-AU\Wallpaper", False)
                            tKey.DeleteValue(envWinDir & "\Globalization\MCT\MCT-CA\Wallpaper", False)
                            tKey.DeleteValue(envWinDir & "\Globalization\MCT\MCT-GB\Wallpaper", False)
                            tKey.DeleteValue(envWinDir & "\Globalization\MCT\MCT-US\Wallpaper", False)
                    End Select
                    ' Close is reached only when every delete before it succeeded.
                    tKey.Close()
                    WelmeMex.Message_Status_Success()
                    ' This extra notice is shown only after the success message, never on failure.
                    MessageBox.Show("You need to close and re-open the Personalization window to see the changes!")
                Catch ex As Exception
                    WelmeMex.Message_Status_Fail()
                End Try
        End Select
    End Sub
    Private Sub Button_BalloonDisable_Click(sender As Object, e As EventArgs) Handles Button_BalloonDisable.Click
        ' A comma-separated Case matches if either test holds, so only results from 2600 through
        ' 6002 inclusive reach Case Else. For example, 6002 passes and 6003 is rejected.
        Select Case CInt(LanreRio_Functions.OS_Check())
            Case < 2600, > 6002
                WelmeMex.Message_Wrong_OS()
            Case Else
                Try
                    Dim tKey As Microsoft.Win32.RegistryKey
                    tKey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced", True)
                    ' With RegistryValueKind.DWord, SetValue converts the string "0" to the
                    ' integer 0, so a DWORD is stored rather than text.
                    tKey.SetValue("EnableBalloonTips", "0", Microsoft.Win32.RegistryValueKind.DWord)
                    tKey.Close()

                    WelmeMex.Message_Status_Success()
                    WelmeMex.Message_LogOff_Required()
                Catch ex As Exception
                    WelmeMex.Message_Status_Fail()
                End Try
        End Select
    End Sub
    Private Sub Button_BalloonEnable_Click(sender As Object, e As EventArgs) Handles Button_BalloonEnable.Click
        Select Case CInt(LanreRio_Functions.OS_Check())
            Case < 2600, > 6002
                WelmeMex.Message_Wrong_OS()
            Case Else
                Try
                    Dim tKey As Microsoft.Win32.RegistryKey
                    tKey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced", True)
                    ' The one-argument DeleteValue throws when the value is absent. Enabling when
                    ' the value was never set therefore ends in the fail message, not success.
                    tKey.DeleteValue("EnableBalloonTips")
                    tKey.Close()

                    WelmeMex.Message_Status_Success()
                    WelmeMex.Message_LogOff_Required()
                Catch ex As Exception
                    WelmeMex.Message_Status_Fail()
                End Try
        End Select
    End Sub
    Private Sub Button_DiskSpaceDisable_Click(sender As Object, e As EventArgs) Handles Button_DiskSpaceDisable.Click
        Select Case CInt(LanreRio_Functions.OS_Check())
            Case < 2600, > 6002
                WelmeMex.Message_Wrong_OS()
            Case Else

                Try
                    ' The parent key is created before its Explorer child so the writable
                    ' OpenSubKey below finds an existing key. CreateSubKey opens the key if it
                    ' already exists, and the returned handle is closed at once.
                    Microsoft.Win32.Registry.CurrentUser.CreateSubKey("Software\Microsoft\Windows\CurrentVersion\Policies").Close()
                Catch ex As Exception
                End Try
                ' Each creation has its own empty Catch, so a failure here is silent. The
                ' OpenSubKey below then returns Nothing, SetValue throws, and the fail message
                ' appears there.
                Try
                    Microsoft.Win32.Registry.CurrentUser.CreateSubKey("Software\Microsoft\Windows\CurrentVersion\Policies\Explorer").Close()
                Catch ex As Exception
                End Try
                Try
                    Dim tKey As Microsoft.Win32.RegistryKey
                    tKey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Policies\Explorer", True)
                    ' The string "1" becomes DWORD 1 because of the DWord kind.
                    tKey.SetValue("NoLowDiskSpaceChecks", "1", Microsoft.Win32.RegistryValueKind.DWord)
                    tKey.Close()

                    WelmeMex.Message_Status_Success()
                Catch ex As Exception
                    WelmeMex.Message_Status_Fail()
                End Try
        End Select
    End Sub
    Private Sub Button_DiskSpaceEnable_Click(sender As Object, e As EventArgs) Handles Button_DiskSpaceEnable.Click
        Select Case CInt(LanreRio_Functions.OS_Check())
            Case < 2600, > 6002
                WelmeMex.Message_Wrong_OS()
            Case Else
                Try
                    Dim tKey As Microsoft.Win32.RegistryKey
                    tKey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Policies\Explorer", True)
                    ' This path deletes the value rather than writing 0, so it also throws, and
                    ' shows the fail message, when the value is already missing.
                    tKey.DeleteValue("NoLowDiskSpaceChecks")
                    tKey.Close()

                    WelmeMex.Message_Status_Success()
                Catch ex As Exception
                    WelmeMex.Message_Status_Fail()
                End Try
        End Select
    End Sub
    Private Sub Button_AutoRunDisable_Click(sender As Object, e As EventArgs) Handles Button_AutoRunDisable.Click
        Select Case CInt(LanreRio_Functions.OS_Check())
            Case < 2600, > 6002
                WelmeMex.Message_Wrong_OS()
            Case Else

                ' The keys are created in the same parent-then-child order, with ignored errors,
                ' as in the disk-space handler.
                Try
                    Microsoft.Win32.Registry.CurrentUser.CreateSubKey("Software\Microsoft\Windows\CurrentVersion\Policies").Close()
                Catch ex As Exception
                End Try
                Try
                    Microsoft.Win32.Registry.CurrentUser.CreateSubKey("Software\Microsoft\Windows\CurrentVersion\Policies\Explorer").Close()
                Catch ex As Exception
                End Try
                Try
                    Dim tKey As Microsoft.Win32.RegistryKey
                    tKey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Policies\Explorer", True)
                    ' The string "255" is converted to DWORD 255 (0xFF).
                    tKey.SetValue("NoDriveTypeAutoRun", "255", Microsoft.Win32.RegistryValueKind.DWord)
                    tKey.Close()

                    WelmeMex.Message_Status_Success()
                    WelmeMex.Message_LogOff_Required()
                Catch ex As Exception
                    WelmeMex.Message_Status_Fail()
                End Try
        End Select
    End Sub
    Private Sub Button_AutoRunEnable_Click(sender As Object, e As EventArgs) Handles Button_AutoRunEnable.Click
        Select Case CInt(LanreRio_Functions.OS_Check())
            Case < 2600, > 6002
                WelmeMex.Message_Wrong_OS()
            Case Else
                Try
                    Dim tKey As Microsoft.Win32.RegistryKey
                    tKey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Policies\Explorer", True)
                    ' Like the other delete handlers, this throws if the value is absent. It
                    ' reports with the reboot notice rather than the log-off notice used when
                    ' disabling.
                    tKey.DeleteValue("NoDriveTypeAutoRun")
                    tKey.Close()
                    WelmeMex.Message_Status_Success()
                    WelmeMex.Message_Reboot_Required()
                Catch ex As Exception
                    WelmeMex.Message_Status_Fail()
                End Try
        End Select
    End Sub
    Private Sub Button_DocOff_Click(sender As Object, e As EventArgs) Handles Button_DocOff.Click
        Select Case CInt(LanreRio_Functions.OS_Check())
            Case < 2600, > 6002
                WelmeMex.Message_Wrong_OS()
            Case Else
                Try
                    Dim tKey As Microsoft.Win32.RegistryKey
                    ' Unlike the handlers that create Policies themselves, this one needs the
                    ' Policies key to exist. If it is missing, OpenSubKey returns Nothing and
                    ' CreateSubKey throws into the Catch.
                    tKey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Policies", True)
                    tKey.CreateSubKey("Explorer")
                    tKey.Close()
                    ' The key is reopened by full path, writable, so SetValue has a handle to the
                    ' Explorer key itself.
                    tKey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Policies\Explorer", True)
                    tKey.SetValue("NoRecentDocsMenu", "1", Microsoft.Win32.RegistryValueKind.DWord)
                    tKey.Close()
                    WelmeMex.Message_Status_Success()
                    WelmeMex.Message_LogOff_Required()
                Catch ex As Exception
                    WelmeMex.Message_Status_Fail()
                End Try
        End Select
    End Sub
    Private Sub Button_DocOn_Click(sender As Object, e As EventArgs) Handles Button_DocOn.Click
        Select Case CInt(LanreRio_Functions.OS_Check())
            Case < 2600, > 6002
                WelmeMex.Message_Wrong_OS()
            Case Else
                Try
                    Dim tKey As Microsoft.Win32.RegistryKey
                    tKey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Policies", True)
                    tKey.CreateSubKey("Explorer")
                    tKey.Close()
                    tKey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Policies\Explorer", True)
                    ' This handler writes 0 instead of deleting the value, so it succeeds whether
                    ' or not the value was present before.
                    tKey.SetValue("NoRecentDocsMenu", "0", Microsoft.Win32.RegistryValueKind.DWord)
                    tKey.Close()
                    WelmeMex.Message_Status_Success()
                    WelmeMex.Message_LogOff_Required()
                Catch ex As Exception
                    WelmeMex.Message_Status_Fail()
                End Try
        End Select
    End Sub
    Private Sub Button_DelayApply_Click(sender As Object, e As EventArgs) Handles Button_DelayApply.Click
        Select Case CInt(LanreRio_Functions.OS_Check())
            Case < 2600, > 6002
                WelmeMex.Message_Wrong_OS()
            Case Else
                Try
                    ' The combo box text must equal one of the labels below exactly. Any other
                    ' text, including typed input, falls to Case Else.
                    Dim tMenuDelayAmount As String = ComboBox_Delay.Text
                    Dim tMenuDelayValue As String
                    ' tMenuDelayValue is a String, so each number assigned below is converted
                    ' implicitly. For example, "750ms" yields the string "750".
                    Select Case tMenuDelayAmount
                        Case "0ms - No Delay"
                            tMenuDelayValue = 0
                        Case "50ms"
                            tMenuDelayValue = 50
                        Case "100ms"
                            tMenuDelayValue = 100
                        Case "200ms"
                            tMenuDelayValue = 200
                        Case "400ms - Default"
                            tMenuDelayValue = 400
                        Case "500ms"
                            tMenuDelayValue = 500
                        Case "750ms"
                            tMenuDelayValue = 750
                        Case "1000ms - 1 Second"
                            tMenuDelayValue = 1000
                        Case "5000ms - 5 Seconds"
                            tMenuDelayValue = 5000
                        Case Else
                            ' Unknown text still continues with 400 after the message, so the
                            ' write and the success message below go ahead.
                            tMenuDelayValue = 400
                            MessageBox.Show("Error in Menu Delay list amount!")
                    End Select

                    Dim tKey As Microsoft.Win32.RegistryKey
                    tKey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("Control Panel\Desktop", True)
                    ' The delay is stored as REG_SZ text, not as a DWORD, unlike the other values
                    ' in this page.
                    tKey.SetValue("MenuShowDelay", tMenuDelayValue, Microsoft.Win32.RegistryValueKind.String)
                    tKey.Close()
                    WelmeMex.Message_Status_Success()
                    WelmeMex.Message_LogOff_Required()
                Catch ex As Exception
                    WelmeMex.Message_Status_Fail()
                End Try
        End Select
        ' This read-back runs after the whole Select, so it runs even after the wrong-OS message
        ' or a failed write. TextBox_Menu shows whatever value is currently stored, not the value
        ' just chosen.
        Try
            ' The key is opened read-only because it is only read. Any error here, such as a
            ' missing key giving Nothing, is swallowed by the empty Catch.
            Dim tKey As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("Control Panel\Desktop")
            ' GetValue returns Object, and the value is converted implicitly to String. A missing
            ' value gives Nothing.
            Dim tMenuDelayValue As String = tKey.GetValue("MenuShowDelay")
            TextBox_Menu.Text = tMenuDelayValue
            tKey.Close()
        Catch uaex As Exception
        End Try
    End Sub
    Private Sub Button_IE7_Top_Click(sender As Object, e As EventArgs) Handles Button_IE7_Top.Click
        Select Case CInt(LanreRio_Functions.OS_Check())
            ' The Internet Explorer handlers accept a wider range, 2600 through 7601 inclusive.
            Case < 2600, > 7601
                WelmeMex.Message_Wrong_OS()
            Case Else
                Try
                    Dim tKey As Microsoft.Win32.RegistryKey
                    tKey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Internet Explorer\", True)
                    ' Toolbar is created before Toolbar\WebBrowser, and each returned handle is
                    ' closed at once. The full path then exists for the writable OpenSubKey below.
                    tKey.CreateSubKey("Toolbar").Close()
                    tKey.CreateSubKey("Toolbar\WebBrowser").Close()
                    tKey.Close()
                    tKey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Internet Explorer\Toolbar\WebBrowser", True)
                    ' DWORD 1 is written here, and the reset handler writes 0 to the same value.
                    tKey.SetValue("ITBar7Position", "1", Microsoft.Win32.RegistryValueKind.DWord)
                    tKey.Close()
                    WelmeMex.Message_Status_Success()
                Catch ex As Exception
                    WelmeMex.Message_Status_Fail()
                End Try
        End Select
    End Sub
    Private Sub Button_IE7_Reset_Click(sender As Object, e As EventArgs) Handles Button_IE7_Reset.Click
        Select Case CInt(LanreRio_Functions.OS_Check())
            Case < 2600, > 7601
                WelmeMex.Message_Wrong_OS()
            Case Else
                Try
                    Dim tKey As Microsoft.Win32.RegistryKey
                    tKey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Internet Explorer\", True)
                    tKey.CreateSubKey("Toolbar").Close()
                    tKey.CreateSubKey("Toolbar\WebBrowser").Close()
                    tKey.Close()
                    tKey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Internet Explorer\Toolbar\WebBrowser", True)
                    ' The reset writes 0 instead of deleting, so it never fails because the value
                    ' is absent.
                    tKey.SetValue("ITBar7Position", "0", Microsoft.Win32.RegistryValueKind.DWord)
                    tKey.Close()
                    WelmeMex.Message_Status_Success()
                Catch ex As Exception
                    WelmeMex.Message_Status_Fail()
                End Try
        End Select
    End Sub
    Private Sub Button_IE_SearchRemove_Click(sender As Object, e As EventArgs) Handles Button_IE_SearchRemove.Click
        Select Case CInt(LanreRio_Functions.OS_Check())
            Case < 2600, > 7601
                WelmeMex.Message_Wrong_OS()
            Case Else
                Try
                    Dim tKey As Microsoft.Win32.RegistryKey
                    ' If Software\Policies\Microsoft does not exist, OpenSubKey returns Nothing
                    ' and the first CreateSubKey throws into the fail message.
                    tKey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("Software\Policies\Microsoft", True)
                    ' The three CreateSubKey calls build the path one level at a time. The
                    ' Restrictions key then exists before it is reopened by full path below.
                    ' Default permission checking makes the new key inherit its parent's check
                    ' mode.
                    tKey.CreateSubKey("Internet Explorer", Microsoft.Win32.RegistryKeyPermissionCheck.Default)
                    tKey.CreateSubKey("Internet Explorer\Infodelivery")
                    tKey.CreateSubKey("Internet Explorer\Infodelivery\Restrictions")
                    tKey.Close()
                    tKey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("Software\Policies\Microsoft\Internet Explorer\Infodelivery\Restrictions", True)
                    ' The string "1" is stored as DWORD 1 under the Restrictions key.
                    tKey.SetValue("NoSearchBox", "1", Microsoft.Win32.RegistryValueKind.DWord)
                    tKey.Close()
                    WelmeMex.Message_Status_Success()
                Catch ex As Exception
                    WelmeMex.Message_Status_Fail()
                End Try
        End Select
    End Sub
    Private Sub Button_IE7_SearchReplace_Click(sender As Object, e As EventArgs) Handles Button_IE7_SearchReplace.Click
        Select Case CInt(LanreRio_Functions.OS_Check())
            Case < 2600, > 7601
                WelmeMex.Message_Wrong_OS()
            Case Else
                Try
                    Dim tKey As Microsoft.Win32.RegistryKey
                    tKey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("Software\Policies\Microsoft", True)
                    tKey.CreateSubKey("Internet Explorer")
                    tKey.CreateSubKey("Internet Explorer\Infodelivery")
                    tKey.CreateSubKey("Internet Explorer\Infodelivery\Restrictions")
                    tKey.Close()
                    tKey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("Software\Policies\Microsoft\Internet Explorer\Infodelivery\Restrictions", True)
                    ' The restore writes 0 to NoSearchBox rather than deleting it, so the value
                    ' stays present after a restore.
                    tKey.SetValue("NoSearchBox", "0", Microsoft.Win32.RegistryValueKind.DWord)
                    tKey.Close()
                    WelmeMex.Message_Status_Success()
                Catch ex As Exception
                    WelmeMex.Message_Status_Fail()
                End Try
        End Select
    End Sub

End Class
