' Applies per-user Explorer, window-arrangement, mouse-hover and personalization settings by
' writing or deleting values under HKEY_CURRENT_USER, with one button handler per action on the
' form. Each settings handler first asks LanreRio_Functions.OS_Check for a number, and when that
' number falls outside the range the handler accepts, it shows WelmeMex's wrong-OS message and
' changes nothing. The registry work sits in a Try whose catch turns any failure into the failure
' message, including a key that OpenSubKey cannot find. On success a handler shows the success
' message plus either a log-off notice or a note to reopen the Personalization window. The
' handlers share no fields; each one opens, changes and closes its own keys.
Imports Microsoft.Win32

Partial Public Class LanreRio_Pages
    Inherits System.Windows.Forms.Form

#Region " Folders (Vista/7 FULL) Events "
    ''' <summary>
    ''' Opens a web page through the system's default handler; any error from starting it is
    ''' swallowed, so a failed start simply does nothing.
    ''' </summary>
    Private Sub LinkLabel_FoldersVista_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel_FoldersVista.LinkClicked
        Try
            System.Diagnostics.Process.Start("http://tweaks.example/?page_id=480")
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Clears all saved folder-view state, rebuilds an empty AllFolders branch, and then turns
    ''' full-row selection off by storing FullRowSelect as 0.
    ''' </summary>
    Private Sub Button_FullRow_Disable_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim osint As Integer = LanreRio_Functions.OS_Check
        ' Proceeds only when the number lies between 6000 and 7601 inclusive: for example, 7600
        ' passes, while 5999 or 7602 gets the wrong-OS message.
        If osint < 6000 Or osint > 7601 Then
            WelmeMex.Message_Wrong_OS()
        Else
            Try
                Dim regkey As RegistryKey

                ' DeleteSubKeyTree throws when the key is absent, so each group has its own Try
                ' and a missing group does not stop the later ones. Within a group, though, a
                ' missing first key skips the deletes after it.
                Try
                    Registry.CurrentUser.DeleteSubKeyTree("Software\Microsoft\Windows\ShellNoRoam\Bags")
                    Registry.CurrentUser.DeleteSubKeyTree("Software\Microsoft\Windows\ShellNoRoam\BagMRU")
                Catch ex As Exception
                End Try
                Try
                    Registry.CurrentUser.DeleteSubKeyTree("Software\Microsoft\Windows\Shell\Bags")
                    Registry.CurrentUser.DeleteSubKeyTree("Software\Microsoft\Windows\Shell\BagMRU")
                Catch ex As Exception
                End Try
                ' This group covers both the Shell and ShellNoRoam trees under Local Settings, in
                ' that order, so a missing Shell\Bags key also leaves the ShellNoRoam keys in
                ' place.
                Try
                    Registry.CurrentUser.DeleteSubKeyTree("Software\Classes\Local Settings\Software\Microsoft\Windows\Shell\Bags")
                    Registry.CurrentUser.DeleteSubKeyTree("Software\Classes\Local Settings\Software\Microsoft\Windows\Shell\BagMRU")
                    Registry.CurrentUser.DeleteSubKeyTree("Software\Classes\Local Settings\Software\Microsoft\Windows\ShellNoRoam\Bags")
                    Registry.CurrentUser.DeleteSubKeyTree("Software\Classes\Local Settings\Software\Microsoft\Windows\ShellNoRoam\BagMRU")
                Catch ex As Exception
                End Try
                Try
                    Registry.CurrentUser.DeleteSubKeyTree("Software\Microsoft\Windows\CurrentVersion\Explorer\Streams\Defaults")
                    ' OpenSubKey returns Nothing when Streams is missing, and DeleteValue with one
                    ' argument throws when Settings is absent; both cases end in the empty catch,
                    ' leaving the rest of the handler unaffected.
                    Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer\Streams", True).DeleteValue("Settings")
                Catch ex As Exception
                End Try

                ' Recreates Bags\AllFolders\Shell one level at a time, since the third group may
                ' have deleted Bags. CreateSubKey opens a key that already exists, so this also
                ' works when that delete was skipped. If the parent Shell key is missing,
                ' OpenSubKey yields Nothing and the outer catch reports failure after the
                ' deletions have already happened.
                regkey = Registry.CurrentUser.OpenSubKey("Software\Classes\Local Settings\Software\Microsoft\Windows\Shell", True)
                regkey.CreateSubKey("Bags", RegistryKeyPermissionCheck.Default).Close()
                regkey.Close()
                regkey = Registry.CurrentUser.OpenSubKey("Software\Classes\Local Settings\Software\Microsoft\Windows\Shell\Bags", True)
                regkey.CreateSubKey("AllFolders", RegistryKeyPermissionCheck.Default).Close()
                regkey.Close()
                regkey = Registry.CurrentUser.OpenSubKey("Software\Classes\Local Settings\Software\Microsoft\Windows\Shell\Bags\AllFolders", True)
                regkey.CreateSubKey("Shell", RegistryKeyPermissionCheck.Default).Close()
                regkey.Close()

                ' FullRowSelect is written as a DWORD 0; the Enable handler removes the value
                ' rather than writing 1.
                regkey = Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced", True)
                regkey.SetValue("FullRowSelect", 0, RegistryValueKind.DWord)
                regkey.Close()

                ' Both messages appear only when every step above succeeded; a failure partway
                ' through leaves the earlier deletions in place and shows the failure message
                ' instead.
                WelmeMex.Message_Status_Success()
                WelmeMex.Message_LogOff_Required()
            Catch ex As Exception
                WelmeMex.Message_Status_Fail()
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Performs the same reset as the Disable handler, step for step, so any change to the list of
    ''' deleted or recreated keys must be made in both handlers to keep them matching.
    ''' </summary>
    Private Sub Button_FullRow_Enable_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim osint As Integer = LanreRio_Functions.OS_Check
        If osint < 6000 Or osint > 7601 Then
            WelmeMex.Message_Wrong_OS()
        Else
            Try
                Dim regkey As RegistryKey

                Try
                    Registry.CurrentUser.DeleteSubKeyTree("Software\Microsoft\Windows\ShellNoRoam\Bags")
                    Registry.CurrentUser.DeleteSubKeyTree("Software\Microsoft\Windows\ShellNoRoam\BagMRU")
                Catch ex As Exception
                End Try
                Try
                    Registry.CurrentUser.DeleteSubKeyTree("Software\Microsoft\Windows\Shell\Bags")
                    Registry.CurrentUser.DeleteSubKeyTree("Software\Microsoft\Windows\Shell\BagMRU")
                Catch ex As Exception
                End Try
                Try
                    Registry.CurrentUser.DeleteSubKeyTree("Software\Classes\Local Settings\Software\Microsoft\Windows\Shell\Bags")
                    Registry.CurrentUser.DeleteSubKeyTree("Software\Classes\Local Settings\Software\Microsoft\Windows\Shell\BagMRU")
                    Registry.CurrentUser.DeleteSubKeyTree("Software\Classes\Local Settings\Software\Microsoft\Windows\ShellNoRoam\Bags")
                    Registry.CurrentUser.DeleteSubKeyTree("Software\Classes\Local Settings\Software\Microsoft\Windows\ShellNoRoam\BagMRU")
                Catch ex As Exception
                End Try
                Try
                    Registry.CurrentUser.DeleteSubKeyTree("Software\Microsoft\Windows\CurrentVersion\Explorer\Streams\Defaults")
                    Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer\Streams", True).DeleteValue("Settings")
                Catch ex As Exception
                End Try

                regkey = Registry.CurrentUser.OpenSubKey("Software\Classes\Local Settings\Software\Microsoft\Windows\Shell", True)
                regkey.CreateSubKey("Bags", RegistryKeyPermissionCheck.Default).Close()
                regkey.Close()
                regkey = Registry.CurrentUser.OpenSubKey("Software\Classes\Local Settings\Software\Microsoft\Windows\Shell\Bags", True)
                regkey.CreateSubKey("AllFolders", RegistryKeyPermissionCheck.Default).Close()
                regkey.Close()
                regkey = Registry.CurrentUser.OpenSubKey("Software\Classes\Local Settings\Software\Microsoft\Windows\Shell\Bags\AllFolders", True)
                regkey.CreateSubKey("Shell", RegistryKeyPermissionCheck.Default).Close()
                regkey.Close()

                regkey = Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced", True)
                ' Passing False makes an absent FullRowSelect no error, so enabling twice in a row
                ' still reports success.
                regkey.DeleteValue("FullRowSelect", False)
                regkey.Close()

                WelmeMex.Message_Status_Success()
                WelmeMex.Message_LogOff_Required()
            Catch ex As Exception
                WelmeMex.Message_Status_Fail()
            End Try
        End If
    End Sub
#End Region

#Region "Windows 7 - Windows Arrangement Events"
    ''' <summary>
    ''' Turns off dragging a maximized window to restore it, while keeping window arrangement
    ''' active.
    ''' </summary>
    Private Sub Button_Win7_Disable_Max_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Win7_Disable_Max.Click
        Dim osint As Integer = LanreRio_Functions.OS_Check
        ' The And condition lets only exactly 7600 or 7601 through; 6000 or 7602 gets the wrong-OS
        ' message.
        If osint <> 7600 And osint <> 7601 Then
            WelmeMex.Message_Wrong_OS()
        Else
            Try
                Dim regkey As RegistryKey
                regkey = Registry.CurrentUser.OpenSubKey("Control Panel\Desktop", True)
                ' Both values are stored as REG_SZ, so the integers reach the registry as the
                ' strings "0" and "1".
                regkey.SetValue("DragFromMaximize", 0, RegistryValueKind.String)
                regkey.SetValue("WindowArrangementActive", 1, RegistryValueKind.String)
                regkey.Close()
                WelmeMex.Message_Status_Success()
                WelmeMex.Message_LogOff_Required()
            Catch ex As Exception
                WelmeMex.Message_Status_Fail()
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Sets only WindowArrangementActive to "0"; DragFromMaximize keeps whatever value it already
    ''' had.
    ''' </summary>
    Private Sub Button_Win7_Disable_All_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Win7_Disable_All.Click
        Dim osint As Integer = LanreRio_Functions.OS_Check
        If osint <> 7600 And osint <> 7601 Then
            WelmeMex.Message_Wrong_OS()
        Else
            Try
                Dim regkey As RegistryKey
                regkey = Registry.CurrentUser.OpenSubKey("Control Panel\Desktop", True)
                regkey.SetValue("WindowArrangementActive", 0, RegistryValueKind.String)
                regkey.Close()
                WelmeMex.Message_Status_Success()
                WelmeMex.Message_LogOff_Required()
            Catch ex As Exception
                WelmeMex.Message_Status_Fail()
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Sets both values back to "1", which undoes either of the two Disable handlers above.
    ''' </summary>
    Private Sub Button_Win7_Enable_All_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Win7_Enable_All.Click
        Dim osint As Integer = LanreRio_Functions.OS_Check
        If osint <> 7600 And osint <> 7601 Then
            WelmeMex.Message_Wrong_OS()
        Else
            Try
                Dim regkey As RegistryKey
                regkey = Registry.CurrentUser.OpenSubKey("Control Panel\Desktop", True)
                ' WindowArrangementActive is written first; if that write throws, DragFromMaximize
                ' stays unchanged and the failure message appears.
                regkey.SetValue("WindowArrangementActive", 1, RegistryValueKind.String)
                regkey.SetValue("DragFromMaximize", 1, RegistryValueKind.String)
                regkey.Close()
                WelmeMex.Message_Status_Success()
                WelmeMex.Message_LogOff_Required()
            Catch ex As Exception
                WelmeMex.Message_Status_Fail()
            End Try
        End If
    End Sub
#End Region


#Region "Mouse Hover + Numeric up/down event"
    ''' <summary>
    ''' Maps the chosen combo-box entry to a delay in milliseconds, stores it as MouseHoverTime, and
    ''' then reads the stored value back into the text box.
    ''' </summary>
    Private Sub Button_MouseHover_Apply_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_MouseHover_Apply.Click
        Dim osint As Integer = LanreRio_Functions.OS_Check

        ' Any number of 7600 or above is accepted, unlike the arrangement handlers, which require
        ' an exact match.
        If osint < 7600 Then
            WelmeMex.Message_Wrong_OS()
        Else
            Try
                Dim regvalue As String = Nothing
                Dim comboValue As String = Nothing
                comboValue = ComboBox_MouseHover.Text

                ' Matching uses the exact display text, so an entry not listed, or text typed into
                ' the box, falls through to Case Else. Because regvalue is a String, each integer
                ' becomes its decimal text; for example, 50 is stored as "50".
                Select Case comboValue
                    Case Is = ("0ms - No Delay")
                        regvalue = 0
                    Case Is = ("50ms")
                        regvalue = 50
                    Case Is = ("100ms")
                        regvalue = 100
                    Case Is = ("200ms")
                        regvalue = 200
                    Case Is = ("400ms - Default")
                        regvalue = 400
                    Case Is = ("500ms")
                        regvalue = 500
                    Case Is = ("750ms")
                        regvalue = 750
                    Case Is = ("1000ms - 1 Second")
                        regvalue = 1000
                    Case Is = ("5000ms - 5 Seconds")
                        regvalue = 5000
                    ' The message is shown but the code still continues, so an unknown entry
                    ' stores the 400 default and is reported as a success.
                    Case Else
                        regvalue = 400
                        MessageBox.Show("Error in Mouse Hover Delay list amount!")
                End Select

                Dim regkey As RegistryKey
                regkey = Registry.CurrentUser.OpenSubKey("Control Panel\Mouse", True)
                ' MouseHoverTime is written as REG_SZ, matching the string type of regvalue.
                regkey.SetValue("MouseHoverTime", regvalue, RegistryValueKind.String)
                regkey.Close()

                WelmeMex.Message_Status_Success()
                WelmeMex.Message_LogOff_Required()
            Catch ex As Exception
                WelmeMex.Message_Status_Fail()
            End Try
        End If

        ' The read-back runs whether or not the write happened, including after a wrong-OS
        ' refusal, so the text box shows what is currently stored. If the Mouse key is missing,
        ' the empty catch leaves the text box unchanged.
        Try
            Dim regkey As RegistryKey
            regkey = Registry.CurrentUser.OpenSubKey("Control Panel\Mouse")
            Dim regvalue As String = regkey.GetValue("MouseHoverTime")
            TextBox_MouseHover_Value.Text = regvalue
            regkey.Close()
        Catch ex As Exception

        End Try
    End Sub
#End Region

#Region "Windows 7 - Themes Button Events"
    ''' <summary>
    ''' Registers five theme files under InstalledThemes\MCT, one for each regional folder under the
    ''' Windows directory; each is a value named by its full path, with empty data.
    ''' </summary>
    Private Sub Button_Win7Theme_Enable_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Win7Theme_Enable.Click
        Dim osint As Integer = LanreRio_Functions.OS_Check

        If osint < 7600 Then
            WelmeMex.Message_Wrong_OS()
        Else
            Try
                Dim regkey As RegistryKey
                Dim regdir As String = Nothing
                ' Environ reads the WinDir variable, which is the prefix for every path below; the
                ' Disable handler builds the same names, so the two handlers must keep these paths
                ' identical.
                regdir = Environ("WinDir")

                ' If this key does not exist, OpenSubKey returns Nothing, the first SetValue
                ' throws, and the catch shows the failure message.
                regkey = Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Themes\InstalledThemes\MCT", True)

                regkey.SetValue(regdir & "\Globalization\MCT\MCT-AU\Theme\AU.theme", "", RegistryValueKind.String)
                regkey.SetValue(regdir & "\Globalization\MCT\MCT-CA\Theme\CA.theme", "", RegistryValueKind.String)
                regkey.SetValue(regdir & "\Globalization\MCT\MCT-GB\Theme\GB.theme", "", RegistryValueKind.String)
                regkey.SetValue(regdir & "\Globalization\MCT\MCT-US\Theme\US.theme", "", RegistryValueKind.String)
                regkey.SetValue(regdir & "\Globalization\MCT\MCT-ZA\Theme\ZA.theme", "", RegistryValueKind.String)

                regkey.Close()

                WelmeMex.Message_Status_Success()
                ' A fixed note about reopening the Personalization window replaces the log-off
                ' notice used by the other handlers.
                MessageBox.Show("You need to close and re-open the Personalization window to see the changes!")
            Catch ex As Exception
                WelmeMex.Message_Status_Fail()
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Removes four of the five theme entries added by the Enable handler, keeping the one whose
    ''' region matches the label text.
    ''' </summary>
    Private Sub Button_Win7Theme_Disable_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Win7Theme_Disable.Click
        ' The label text is read before the OS check and chooses the entry that survives: for
        ' "en-GB", the AU, CA, US and ZA entries are deleted and GB is kept.
        Dim localstring As String = Label_Local_Info.Text

        Dim osint As Integer = LanreRio_Functions.OS_Check

        If osint < 7600 Then
            WelmeMex.Message_Wrong_OS()
        Else
            Try
                Dim regkey As RegistryKey
                Dim regdir As String = Nothing
                regdir = Environ("WinDir")

                regkey = Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Themes\InstalledThemes\MCT", True)

                ' The comparison is exact and case-sensitive under the default Option Compare
                ' Binary, so the label must hold one of these five codes for any value to be
                ' removed.
                Select Case localstring
                    Case Is = ("en-US")
                        ' With throwOnMissingValue False a value that is already absent is no
                        ' error, so disabling twice still deletes the rest.
                        regkey.DeleteValue(regdir & "\Globalization\MCT\MCT-AU\Theme\AU.theme", False)
                        regkey.DeleteValue(regdir & "\Globalization\MCT\MCT-CA\Theme\CA.theme", False)
                        regkey.DeleteValue(regdir & "\Globalization\MCT\MCT-GB\Theme\GB.theme", False)
                        regkey.DeleteValue(regdir & "\Globalization\MCT\MCT-ZA\Theme\ZA.theme", False)
                    Case Is = ("en-AU")
                        regkey.DeleteValue(regdir & "\Globalization\MCT\MCT-US\Theme\US.theme", False)
                        regkey.DeleteValue(regdir & "\Globalization\MCT\MCT-CA\Theme\CA.theme", False)
                        regkey.DeleteValue(regdir & "\Globalization\MCT\MCT-GB\Theme\GB.theme", False)
                        regkey.DeleteValue(regdir & "\Globalization\MCT\MCT-ZA\Theme\ZA.theme", False)
                    Case Is = ("en-CA")
                        regkey.DeleteValue(regdir & "\Globalization\MCT\MCT-AU\Theme\AU.theme", False)
                        regkey.DeleteValue(regdir & "\Globalization\MCT\MCT-US\Theme\US.theme", False)
                        regkey.DeleteValue(regdir & "\Globalization\MCT\MCT-GB\Theme\GB.theme", False)
                        regkey.DeleteValue(regdir & "\Globalization\MCT\MCT-ZA\Theme\ZA.theme", False)
                    Case Is = ("en-GB")
                        regkey.DeleteValue(regdir & "\Globalization\MCT\MCT-AU\Theme\AU.theme", False)
                        regkey.DeleteValue(regdir & "\Globalization\MCT\MCT-CA\Theme\CA.theme", False)
                        regkey.DeleteValue(regdir & "\Globalization\MCT\MCT-US\Theme\US.theme", False)
                        regkey.DeleteValue(regdir & "\Globalization\MCT\MCT-ZA\Theme\ZA.theme", False)
                    Case Is = ("en-ZA")
                        regkey.DeleteValue(regdir & "\Globalization\MCT\MCT-AU\Theme\AU.theme", False)
                        regkey.DeleteValue(regdir & "\Globalization\MCT\MCT-CA\Theme\CA.theme", False)
                        regkey.DeleteValue(regdir & "\Globalization\MCT\MCT-GB\Theme\GB.theme", False)
                        regkey.DeleteValue(regdir & "\Globalization\MCT\MCT-US\Theme\US.theme", False)
                End Select

                regkey.Close()

                WelmeMex.Message_Status_Success()
                MessageBox.Show("You need to close and re-open the Personalization window to see the changes!")
            Catch ex As Exception
                WelmeMex.Message_Status_Fail()
            End Try
        End If
    End Sub
#End Region

#Region "Windows 7 - Wallpaper Button Events"
    ''' <summary>
    ''' Adds the five regional wallpaper folders to MergeFolders under the known Windows Wallpapers
    ''' folder; each is a value named by its full path under the Windows directory, with empty data.
    ''' </summary>
    Private Sub Button_Win7Wallpaper_Enable_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Win7Wallpaper_Enable.Click
        Dim osint As Integer = LanreRio_Functions.OS_Check

        If osint < 7600 Then
            WelmeMex.Message_Wrong_OS()
        Else
            Try
                Dim regkey As RegistryKey
                Dim regdir As String = Nothing
                regdir = Environ("WinDir")

                ' This deep key must already exist: OpenSubKey does not create it, so a missing
                ' key sends the first SetValue into the catch and the failure message appears.
                regkey = Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer\Wallpapers\KnownFolders\0\Windows Wallpapers\MergeFolders", True)

                regkey.SetValue(regdir & "\Globalization\MCT\MCT-AU\Wallpaper", "", RegistryValueKind.String)
                regkey.SetValue(regdir & "\Globalization\MCT\MCT-CA\Wallpaper", "", RegistryValueKind.String)
                regkey.SetValue(regdir & "\Globalization\MCT\MCT-GB\Wallpaper", "", RegistryValueKind.String)
                regkey.SetValue(regdir & "\Globalization\MCT\MCT-US\Wallpaper", "", RegistryValueKind.String)
                regkey.SetValue(regdir & "\Globalization\MCT\MCT-ZA\Wallpaper", "", RegistryValueKind.String)

                regkey.Close()

                WelmeMex.Message_Status_Success()
                MessageBox.Show("You need to close and re-open the Personalization window to see the changes!")
            Catch ex As Exception
                WelmeMex.Message_Status_Fail()
            End Try
        End If
    End Sub
#End Region

End Class
