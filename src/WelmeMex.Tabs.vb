' Handles the buttons of several option tabs on the main form, each of which reads or writes one
' registry setting under the current user or local machine hive, or launches a system tool. Most
' handlers first call OS_Check and compare the number it returns against fixed bounds, calling
' Message_Wrong_OS instead of touching the registry when it falls outside them. Registry writes
' open a key writable, set or delete one value and close it, and paired handlers write opposite
' values or remove the value. Intermediate keys are made with CreateSubKey before the target key
' is reopened, so the order of those steps matters. Failures are caught per step and either shown
' in a message box or ignored.
Imports Microsoft.Win32

Partial Public Class WelmeMex
    Inherits System.Windows.Forms.Form

#Region "Declarations Extensions"
#End Region

#Region "Extensions Tab"
    ''' <summary>
    ''' Fills ComboBox_Ext_List with the names of the direct subkeys of RegKeyLocation under the
    ''' current user hive and reports progress in TextBox_Ext_Status; the return value is always
    ''' Nothing, so the call is useful only for its effect on the controls.
    ''' </summary>
    Private Function GetMyStrings(ByVal RegKeyLocation As String) As String
        Dim countArray() As String
        Dim countOne As Integer
        ' Clearing first means a repeated call replaces the list instead of appending the same
        ' names again.
        ComboBox_Ext_List.Items.Clear()
        TextBox_Ext_Status.Text = "Reading extensions... "

        ' Opened without the writable flag, so this path only reads; the key is closed as soon as
        ' the names are copied into countArray, before the loop touches the form.
        Dim findReg As RegistryKey = Registry.CurrentUser.OpenSubKey(RegKeyLocation)
        countArray = findReg.GetSubKeyNames()
        findReg.Close()
        ' Example: three subkeys give countArray.Length 3 and indexes 0 through 2; a key with no
        ' subkeys gives length 0, the body never runs, and the list is shown empty.
        For countOne = 0 To countArray.Length - 1
            ' DoEvents lets the form repaint and handle messages between items so a long list does
            ' not freeze the window; it also means other handlers can run while the list is only
            ' partly filled.
            Application.DoEvents()
            ComboBox_Ext_List.Items.AddRange(New Object() {countArray(countOne)})
        Next

        ComboBox_Ext_List.Visible = True
        TextBox_Ext_Status.Text = "Done reading extensions."
        Return Nothing
    End Function

    Private Sub LinkLabel_Ext_Page_LinkClicked(ByVal sender As Object, _
                                               ByVal e As LinkLabelLinkClickedEventArgs) _
                                               Handles LinkLabel_Ext_Page.LinkClicked
        Try
            ' Starting the address through the shell opens it with the default handler; any
            ' failure is swallowed, so the click then does nothing visible.
            System.Diagnostics.Process.Start("http://tweaks.example/?page_id=492")
        Catch ex As Exception
            'do nothing
        End Try
    End Sub
#End Region

#Region "Classic Search Tab"
    Private Sub Button_Search_Classic_Click(ByVal sender As System.Object, _
                                            ByVal e As System.EventArgs) _
                                            Handles Button_Search_Classic.Click
        ' OS_Check is called on every click rather than cached, and the handler writes only when
        ' the value is from 2600 through 3790 inclusive.
        Dim OS_Ver As Integer = OS_Check()
        ' Or evaluates both comparisons, which is harmless for two integer tests; e.g. 2600 and
        ' 3790 pass, while 2599 and 3791 go to Message_Wrong_OS.
        If OS_Ver < 2600 Or OS_Ver > 3790 Then
            Message_Wrong_OS()
        Else
            Try
                Dim regkey As RegistryKey
                regkey = Registry.CurrentUser.OpenSubKey _
                    ("Software\Microsoft\Windows\CurrentVersion\Explorer\CabinetState", True)
                ' The value is stored as the text "no", not a number; Button_Search_New_Click
                ' undoes it by removing the value entirely.
                regkey.SetValue("Use Search Asst", "no", RegistryValueKind.String)
                regkey.Close()
            Catch ex As Exception
                ' Any failure ends here, including a missing key, where OpenSubKey yields Nothing
                ' and the SetValue call throws.
                MessageBox.Show("Unable to Set Classic Search!")
            End Try
        End If
    End Sub

    Private Sub Button_Search_New_Click(ByVal sender As System.Object, _
                                        ByVal e As System.EventArgs) _
                                        Handles Button_Search_New.Click
        Dim OS_Ver As Integer = OS_Check()
        If OS_Ver < 2600 Or OS_Ver > 3790 Then
            Message_Wrong_OS()
        Else
            Try
                Dim regkey As RegistryKey
                regkey = Registry.CurrentUser.OpenSubKey _
                    ("Software\Microsoft\Windows\CurrentVersion\Explorer" & _
                            "\CabinetState", True)
                ' Passing False means a missing value raises no error, so restoring twice, or
                ' before classic search was ever set, is silent.
                regkey.DeleteValue("Use Search Asst", False)
                regkey.Close()
            Catch ex As Exception
                MessageBox.Show("Unable to Restore the original Search!")
            End Try
        End If
    End Sub
#End Region

#Region "Classic Search IE Tab"
    ''' <summary>
    ''' Same steps as Button_Search_Classic_Click, applied to the Main key under the browser's
    ''' settings instead of the CabinetState key.
    ''' </summary>
    Private Sub Button_SearchIE_Classic_Click(ByVal sender As System.Object, _
                                              ByVal e As System.EventArgs) _
                                              Handles Button_SearchIE_Classic.Click
        Dim OS_Ver As Integer = OS_Check()
        If OS_Ver < 2600 Or OS_Ver > 3790 Then
            Message_Wrong_OS()
        Else
            Try
                Dim regkey As RegistryKey
                regkey = Registry.CurrentUser.OpenSubKey _
                    ("Software\Microsoft\Internet Explorer\Main", True)
                regkey.SetValue("Use Search Asst", "no", RegistryValueKind.String)
                regkey.Close()
            Catch ex As Exception
                MessageBox.Show("Unable to Set Classic Search in IE!")
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Mirrors Button_Search_New_Click on the Main key; the same False flag lets it run when the
    ''' value was never set.
    ''' </summary>
    Private Sub Button_SearchIE_New_Click(ByVal sender As System.Object, _
                                          ByVal e As System.EventArgs) _
                                          Handles Button_SearchIE_New.Click
        Dim OS_Ver As Integer = OS_Check()
        If OS_Ver < 2600 Or OS_Ver > 3790 Then
            Message_Wrong_OS()
        Else
            Try
                Dim regkey As RegistryKey
                regkey = Registry.CurrentUser.OpenSubKey _
                    ("Software\Microsoft\Internet Explorer\Main", True)
                regkey.DeleteValue("Use Search Asst", False)
                regkey.Close()
            Catch ex As Exception
                MessageBox.Show("Unable to Restore the original Search in IE!")
            End Try
        End If
    End Sub
#End Region

#Region "Shutdown Tab"
    Private Sub Button_Shutdown_Remove_Click(ByVal sender As System.Object, _
                                             ByVal e As System.EventArgs) _
                                             Handles Button_Shutdown_Remove.Click
        Dim OS_Ver As Integer = OS_Check()
        ' Acts only when OS_Check returns exactly 3790; every other value goes to
        ' Message_Wrong_OS.
        If OS_Ver = 3790 Then
            Dim regkey As RegistryKey
            ' This first block only checks that the Policies key opens writable and closes it
            ' again; on failure it shows a message, but the later steps still run.
            Try
                regkey = Registry.LocalMachine.OpenSubKey _
                    ("Software\Policies\Microsoft", True)
                regkey?.Close()
            Catch ex As Exception
                MessageBox.Show("Couldn't open base registry key!")
            End Try
            ' Each of the next three steps reopens its parent in its own Try, so a failure shows
            ' the message for that step only and execution moves on to the next one.
            Try
                regkey = Registry.LocalMachine.OpenSubKey _
                     ("Software\Policies\Microsoft", True)
                ' CreateSubKey opens the key when it already exists, so pressing the button again
                ' leaves a single Windows NT key; the returned handle is closed at once because
                ' only the key's existence matters here.
                regkey.CreateSubKey("Windows NT").Close()
                regkey.Close()
            Catch ex As Exception
                MessageBox.Show("Couldn't create 'Windows NT' key!")
            End Try
            Try
                regkey = Registry.LocalMachine.OpenSubKey _
                    ("Software\Policies\Microsoft\Windows NT", True)
                regkey.CreateSubKey("Reliability").Close()
                regkey.Close()
            Catch ex As Exception
                MessageBox.Show("Couldn't create 'Reliability' key!")
            End Try
            Try
                regkey = Registry.LocalMachine.OpenSubKey _
                    ("Software\Policies\Microsoft\Windows NT\Reliability", True)
                ' With DWord as the kind, the string "0" is converted and stored as the number 0.
                regkey.SetValue("ShutdownReasonOn", "0", RegistryValueKind.DWord)
                regkey.Close()
            Catch ex As Exception
                MessageBox.Show("Couldn't set 'ShutdownReasonOn' key!")
            End Try
        Else
            Message_Wrong_OS()
        End If
    End Sub

    Private Sub Button_Shutdown_Restore_Click(ByVal sender As System.Object, _
                                              ByVal e As System.EventArgs) _
                                              Handles Button_Shutdown_Restore.Click
        Dim OS_Ver As Integer = OS_Check()
        If OS_Ver = 3790 Then
            Dim regkey As RegistryKey
            Try
                regkey = Registry.LocalMachine.OpenSubKey _
                    ("Software\Policies\Microsoft\Windows NT\Reliability", True)
                ' DeleteValue without a second argument throws when the value is absent; that
                ' error, like a missing key, is ignored here.
                regkey.DeleteValue("ShutdownReasonOn")
            Catch ex As Exception
                'Do Nothing
            Finally
                ' The null-conditional close covers the cases where OpenSubKey returned Nothing or
                ' threw before regkey was assigned.
                regkey?.Close()
            End Try
        Else
            Message_Wrong_OS()
        End If
    End Sub
#End Region

#Region "Misc Tab"
    Private Sub Button_MT_MSConfig_Click(ByVal sender As System.Object, _
                                         ByVal e As System.EventArgs) _
                                         Handles Button_MT_MSConfig.Click
        Dim OS_Ver As Integer = OS_Check()
        Dim AppFilePath As String
        ' 6000 selects the System32 copy; every other value, including ones the other tabs reject,
        ' uses the path under PCHealth, and Message_Wrong_OS is never shown here.
        If OS_Ver = 6000 Then
            AppFilePath = Environ("SystemRoot") & "\System32\msconfig.exe"
            Try
                Process.Start(AppFilePath)
            Catch ex As Exception
                'do nothing
            End Try
        Else
            AppFilePath = Environ("SystemRoot") & "\PCHealth\HelpCtr\Binaries\msconfig.exe"
            Try
                Process.Start(AppFilePath)
            Catch ex As Exception
                'do nothing
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Unlike the MSConfig handler, this and the following launch handlers skip OS_Check and try
    ''' the same path on every system, ignoring any failure.
    ''' </summary>
    Private Sub Button_MT_SystemPerformance_Click(ByVal sender As System.Object, _
                                                  ByVal e As System.EventArgs) _
                                                  Handles Button_MT_SystemPerformance.Click
        Dim AppFilePath As String
        AppFilePath = Environ("SystemRoot") & "\System32\SystemPropertiesPerformance.exe"
        Try
            Process.Start(AppFilePath)
        Catch ex As Exception
            'do nothing
        End Try
    End Sub

    Private Sub Button_MT_IE_Click(ByVal sender As System.Object, _
                                   ByVal e As System.EventArgs) _
                                   Handles Button_MT_IE.Click
        Dim AppFilePath As String
        ' Process.Start on a control panel file, or below on a console file, goes through the
        ' shell, which picks the program registered for that file type.
        AppFilePath = Environ("SystemRoot") & "\System32\inetcpl.cpl"
        Try
            Process.Start(AppFilePath)
        Catch ex As Exception
            'do nothing
        End Try
    End Sub

    Private Sub Button_MT_Sound_Click(ByVal sender As System.Object, _
                                    ByVal e As System.EventArgs) _
                                    Handles Button_MT_Sound.Click
        Dim AppFilePath As String
        AppFilePath = Environ("SystemRoot") & "\System32\mmsys.cpl"
        Try
            Process.Start(AppFilePath)
        Catch ex As Exception
            'do nothing
        End Try
    End Sub

    Private Sub Button_MT_GPE_Click(ByVal sender As System.Object, _
                                    ByVal e As System.EventArgs) _
                                    Handles Button_MT_GPE.Click
        Dim AppFilePath As String
        AppFilePath = Environ("SystemRoot") & "\System32\gpedit.msc"
        Try
            Process.Start(AppFilePath)
        Catch ex As Exception
            'do nothing
        End Try
    End Sub
#End Region

#Region "OE Splash Tab"
    ''' <summary>
    ''' Opens the Identities key read-only and reads Default User ID into a local; the message
    ''' appears only when the read throws, e.g. when the key is missing and regkey_Identities is
    ''' Nothing.
    ''' </summary>
    Private Sub Load_OE_Identity()
        Dim regkey_Identities As RegistryKey
        regkey_Identities = Registry.CurrentUser.OpenSubKey("Identities")
        Try
            Dim default_identity As String = regkey_Identities.GetValue("Default User ID")
        Catch ex As Exception
            MessageBox.Show("Unable to find default OE Identity!")
        End Try
    End Sub

    Private Sub Button_OE_Splash_Disable_Click(ByVal sender As System.Object, _
                                               ByVal e As System.EventArgs) _
                                               Handles Button_OE_Splash_Disable.Click
        ' Accepts OS_Check values from 2600 through 6000 inclusive, a wider range than the search
        ' handlers, and picks the key to write from that value.
        Dim OS_Ver As Integer = OS_Check()
        If OS_Ver < 2600 Or OS_Ver > 6000 Then
            Message_Wrong_OS()
        Else
            Dim regkey As RegistryKey
            Dim regkey_Identities As RegistryKey
            Dim default_identity As String
            Dim default_regkey As String
            regkey_Identities = Registry.CurrentUser.OpenSubKey("Identities")
            ' For 6000 the key is a fixed path, and the identity read on the next line is not part
            ' of it.
            If OS_Ver = 6000 Then
                default_identity = regkey_Identities?.GetValue("Default User ID")
                default_regkey = "Software\Microsoft\Windows Mail"
            Else
                ' The null-conditional read means a missing Identities key gives Nothing rather
                ' than an exception.
                default_identity = regkey_Identities?.GetValue("Default User ID")
                ' Example: an identity value of {ABC} gives Identities\{ABC}\ followed by the
                ' fixed remainder; a Nothing identity concatenates as an empty piece, giving
                ' Identities\\ followed by the same remainder.
                default_regkey = "Identities\" & default_identity & _
                    "\Software\Microsoft\Outlook Express\5.0"
            End If
            regkey_Identities?.Close()
            ' OpenSubKey sits outside the Try; when the built path does not exist it returns
            ' Nothing, and the SetValue below throws into the Catch, which shows the message.
            regkey = Registry.CurrentUser.OpenSubKey(default_regkey, True)
            Try
                ' "1" is stored as DWORD 1; Button_OE_Splash_Enable_Click writes 0 to the same
                ' value rather than deleting it.
                regkey.SetValue("NoSplash", "1", RegistryValueKind.DWord)
                regkey.Close()
            Catch ex As Exception
                MessageBox.Show("Unable to Disable Splash!")
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Key selection is identical to Button_OE_Splash_Disable_Click and only the stored number
    ''' differs, so any change to the path logic has to be made in both handlers.
    ''' </summary>
    Private Sub Button_OE_Splash_Enable_Click(ByVal sender As System.Object, _
                                              ByVal e As System.EventArgs) _
                                              Handles Button_OE_Splash_Enable.Click
        Dim OS_Ver As Integer = OS_Check()
        If OS_Ver < 2600 Or OS_Ver > 6000 Then
            Message_Wrong_OS()
        Else
            Dim regkey As RegistryKey
            Dim regkey_Identities As RegistryKey
            Dim default_identity As String
            Dim default_regkey As String
            regkey_Identities = Registry.CurrentUser.OpenSubKey("Identities")
            If OS_Ver = 6000 Then
                default_identity = regkey_Identities?.GetValue("Default User ID")
                default_regkey = "Software\Microsoft\Windows Mail"
            Else
                default_identity = regkey_Identities?.GetValue("Default User ID")
                default_regkey = "Identities\" & default_identity & _
                    "\Software\Microsoft\Outlook Express\5.0"
            End If
            regkey_Identities?.Close()
            regkey = Registry.CurrentUser.OpenSubKey(default_regkey, True)
            Try
                regkey.SetValue("NoSplash", "0", RegistryValueKind.DWord)
                regkey.Close()
            Catch ex As Exception
                MessageBox.Show("Unable to Re-Enable Splash")
            End Try
        End If
    End Sub
#End Region

#Region "IE7 Tab"
    Private Sub Button_IE7_Top_Click(ByVal sender As System.Object, _
                                     ByVal e As System.EventArgs) _
                                     Handles Button_IE7_Top.Click
        Dim OS_Ver As Integer = OS_Check()
        If OS_Ver < 2600 Or OS_Ver > 6000 Then
            Message_Wrong_OS()
        Else
            Dim regkey As RegistryKey
            ' Ensures Toolbar and then Toolbar\WebBrowser exist; CreateSubKey would also build the
            ' intermediate key from the two-level path alone, and both calls open existing keys
            ' without error.
            Try
                regkey = Registry.CurrentUser.OpenSubKey _
                        ("Software\Microsoft\Internet Explorer\", True)
                regkey.CreateSubKey("Toolbar").Close()
                regkey.CreateSubKey("Toolbar\WebBrowser").Close()
                regkey.Close()
            Catch ex As Exception
                MessageBox.Show("Unable to create and open WebBrowser key!")
            End Try

            ' The reopen comes after the creation step so the key exists; if creation failed, this
            ' returns Nothing and the SetValue below throws into the Catch.
            regkey = Registry.CurrentUser.OpenSubKey _
                    ("Software\Microsoft\Internet Explorer\Toolbar\WebBrowser", True)
            ' ITBar7Position is set to DWORD 1 here, and Button_IE7_Reset_Click writes 0 to the
            ' same value.
            Try
                'generate the dword registry key
                regkey.SetValue("ITBar7Position", "1", RegistryValueKind.DWord)
                regkey.Close()
            Catch ex As Exception
                MessageBox.Show("Unable to Change IE Menu position key!")
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Same two steps as Button_IE7_Top_Click with 0 as the value, so the value stays in the
    ''' registry afterwards rather than being removed.
    ''' </summary>
    Private Sub Button_IE7_Reset_Click(ByVal sender As System.Object, _
                                       ByVal e As System.EventArgs) _
                                       Handles Button_IE7_Reset.Click
        Dim OS_Ver As Integer = OS_Check()
        If OS_Ver < 2600 Or OS_Ver > 6000 Then
            Message_Wrong_OS()
        Else
            Dim regkey As RegistryKey
            Try
                regkey = Registry.CurrentUser.OpenSubKey _
                        ("Software\Microsoft\Internet Explorer\", True)
                regkey.CreateSubKey("Toolbar").Close()
                regkey.CreateSubKey("Toolbar\WebBrowser").Close()
                regkey.Close()
            Catch ex As Exception
                MessageBox.Show("Unable to create and open WebBrowser key!")
            End Try

            regkey = Registry.CurrentUser.OpenSubKey _
                    ("Software\Microsoft\Internet Explorer\Toolbar\WebBrowser", True)
            Try
                'generate the dword registry key
                regkey.SetValue("ITBar7Position", "0", RegistryValueKind.DWord)
                regkey.Close()
            Catch ex As Exception
                MessageBox.Show("Unable to Change IE Menu position key!")
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Builds the policy key chain under the current user hive and sets NoSearchBox to 1;
    ''' Button_IE7_SearchReplace_Click writes 0 back.
    ''' </summary>
    Private Sub Button_IE_SearchRemove_Click(ByVal sender As System.Object, _
                                          ByVal e As System.EventArgs) _
                                          Handles Button_IE_SearchRemove.Click
        Dim OS_Ver As Integer = OS_Check()
        If OS_Ver < 2600 Or OS_Ver > 6000 Then
            Message_Wrong_OS()
        Else
            Dim regkey As RegistryKey
            Try
                regkey = Registry.CurrentUser.OpenSubKey _
                    ("Software\Policies\Microsoft", True)
                ' Each CreateSubKey has its own Try so one failure does not stop the next; if the
                ' Policies key did not open, all three throw and are ignored, and regkey.Close
                ' below raises the error that reaches Message_Access_Denied.
                Try 'Ignore error if value exists
                    regkey.CreateSubKey("Internet Explorer", RegistryKeyPermissionCheck.Default)
                Catch ex As Exception
                    'Do Nothing
                End Try
                Try 'Ignore error if value exists
                    regkey.CreateSubKey("Internet Explorer\Infodelivery")
                Catch ex As Exception
                    'Do Nothing
                End Try
                Try 'Ignore error if value exists
                    regkey.CreateSubKey("Internet Explorer\Infodelivery\Restrictions")
                Catch ex As Exception
                    'Do Nothing
                End Try
                regkey.Close()
            Catch ex As Exception
                Message_Access_Denied()
            End Try

            ' Failures here are ignored, so when the value cannot be set the click shows nothing
            ' unless the creation step above already reported.
            Try
                regkey = Registry.CurrentUser.OpenSubKey _
                    ("Software\Policies\Microsoft\Internet Explorer\Infodelivery\Restrictions", True)
                regkey.SetValue("NoSearchBox", "1", RegistryValueKind.DWord)
                regkey.Close()
            Catch ex As Exception
                'Do Nothing
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Reverses Button_IE_SearchRemove_Click by writing 0, with the error handling swapped:
    ''' creation failures are silent, and only a failure to set the value calls
    ''' Message_Access_Denied.
    ''' </summary>
    Private Sub Button_IE7_SearchReplace_Click(ByVal sender As System.Object, _
                                       ByVal e As System.EventArgs) _
                                       Handles Button_IE7_SearchReplace.Click
        Dim OS_Ver As Integer = OS_Check()
        If OS_Ver < 2600 Or OS_Ver > 6000 Then
            Message_Wrong_OS()
        Else
            Dim regkey As RegistryKey
            Try
                regkey = Registry.CurrentUser.OpenSubKey _
                    ("Software\Policies\Microsoft", True)
                ' The three calls share one Try, so the first failure skips the remaining calls
                ' and the Close.
                regkey.CreateSubKey("Internet Explorer")
                regkey.CreateSubKey("Internet Explorer\Infodelivery")
                regkey.CreateSubKey("Internet Explorer\Infodelivery\Restrictions")
                regkey.Close()
            Catch ex As Exception
                'Do Nothing
            End Try
            Try
                regkey = Registry.CurrentUser.OpenSubKey _
                ("Software\Policies\Microsoft\Internet Explorer\Infodelivery\Restrictions", True)
                regkey.SetValue("NoSearchBox", "0", RegistryValueKind.DWord)
                regkey.Close()
            Catch ex As Exception
                Message_Access_Denied()
            End Try
        End If
    End Sub
#End Region

End Class
