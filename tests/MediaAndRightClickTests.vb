''' <summary>
''' Drives the media player and right-click pages of the main form on the single UI thread that
''' OnDesk provides. Each test clicks buttons through Click and then checks one of three things: the
''' captions of the message boxes raised, the registry values left behind, or the regsvr32 command
''' lines recorded in the StandIn log. Every test starts a fresh form with Start on a chosen build,
''' so the build number decides which branch a button takes.
''' </summary>
Public Class MediaAndRightClickTests

    <Fact>
    Sub MediaPlayerMenusAreUnregisteredAndRegisteredAgain()
        OnDesk(Sub()
                   Dim form = Start("6000")
                   ' Click clears Boxes just before the click, so the array holds only this
                   ' button's boxes, and exactly one log-off prompt is expected.
                   Assert.Equal({"Log Off Recommended!"}, Click(form, "NdMediaPlayer", form.Button_WMP_Disable))
                   ' StandIn polls the log up to 100 times at 100 ms, so the unregister line has
                   ' about ten seconds to appear; it names the DLL by its full System32 path.
                   Assert.True(StandIn("regsvr32 /u /s " & Environment.GetEnvironmentVariable("SystemRoot") & "\System32\wmpshell.dll"))
                   Assert.Equal({"Log Off Recommended!"}, Click(form, "NdMediaPlayer", form.Button_WMP_Enable))
                   ' Registering again names the DLL bare, without the System32 path.
                   Assert.True(StandIn("regsvr32 /s wmpshell.dll"))
               End Sub)
    End Sub

    <Fact>
    Sub VideoScanningIsDisabledAndRestoredOnXpAndReported()
        OnDesk(Sub()
                   Dim form = Start("2600")
                   ' Build 2600 takes the XP branch; the box captions are not checked here, only
                   ' the log and the output text.
                   Click(form, "NdMediaPlayer", form.Button_VideoNew)
                   Assert.True(StandIn("regsvr32 /u /s " & Environment.GetEnvironmentVariable("SystemRoot") & "\System32\shmedia.dll"))
                   Assert.Equal("Video scanning disabled.", form.TextBox_VideoOutput.Text)
                   Click(form, "NdMediaPlayer", form.Button_VideoDefault)
                   Assert.True(StandIn("regsvr32 /s shmedia.dll"))
                   Assert.Equal("Video scanning restored.", form.TextBox_VideoOutput.Text)
               End Sub)
    End Sub

    <Fact>
    Sub VideoScanningOnVistaIsRefused()
        OnDesk(Sub()
                   ' The extra argument x starts the debug view; on build 6000 the button is
                   ' refused with a version-check box and the output text is left empty.
                   Dim form = Start("6000", "x")
                   Assert.Equal({"Windows Version Check"}, Click(form, "NdMediaPlayer", form.Button_VideoNew))
                   Assert.Equal("", form.TextBox_VideoOutput.Text)
               End Sub)
    End Sub

    <Fact>
    Sub SendToMenuIsTurnedOffAndOn()
        OnDesk(Sub()
                   Dim form = Start("6000")
                   Dim sendTo = "HKEY_CLASSES_ROOT\AllFilesystemObjects\shellex\ContextMenuHandlers\Send To"
                   Assert.Equal({"Log Off Recommended!"}, Click(form, "NdRightClick1", form.Button_SendTo_Remove))
                   ' GetValue gives Nothing for a missing value, so getting a string back shows
                   ' the handler's default value was blanked while its key stayed.
                   Assert.Equal("", GetValue(sendTo, ""))
                   Click(form, "NdRightClick1", form.Button_SendTo_Restore)
                   Assert.Equal("{7BA4C740-9E81-11CF-99D3-00AA004AE837}", GetValue(sendTo, ""))
               End Sub)
    End Sub

    <Fact>
    Sub AtiMenuIsTurnedOffKeepingItsKeyAndPutBack()
        OnDesk(Sub()
                   Dim ace = "HKEY_CLASSES_ROOT\Directory\Background\shellex\ContextMenuHandlers\ACE"
                   ' The ACE key is created here because the ATI group depends on it; Finally
                   ' deletes the whole key so later tests start without it.
                   Registry.SetValue(ace, "", "{5E2121EE-0300-11D4-8D3B-444553540000}")
                   Try
                       Dim form = Start("2600")
                       Click(form, "NdRightClick1", form.Button_ATI_Remove)
                       Assert.Equal("", GetValue(ace, ""))
                       ' A second Start reloads the form, so the group's visibility is judged
                       ' again with the blanked value still in its key.
                       form = Start("2600")
                       form.TreeView_Common.SelectedNode = form.TreeView_Common.Nodes("NdRightClick1")
                       Assert.True(form.GroupBox_ATI.Visible)
                       Click(form, "NdRightClick1", form.Button_ATI_Restore)
                       Assert.Equal("{5E2121EE-0300-11D4-8D3B-444553540000}", GetValue(ace, ""))
                   Finally
                       Registry.ClassesRoot.DeleteSubKeyTree("Directory\Background\shellex\ContextMenuHandlers\ACE")
                   End Try
               End Sub)
    End Sub

    <Fact>
    Sub RecycleBinOffersSearchForDeleteAndBack()
        OnDesk(Sub()
                   Dim form = Start("6000")
                   Dim shellFolder = "HKEY_CLASSES_ROOT\CLSID\{645FF040-5081-101B-9F08-00AA002F954E}\ShellFolder"
                   Click(form, "NdRightClick1", form.Button_RecycleSearch)
                   ' Search and Delete write two different Attributes values into the same
                   ' ShellFolder key; the numbers are compared exactly as written.
                   Assert.Equal(&H40000100, GetValue(shellFolder, "Attributes"))
                   Click(form, "NdRightClick1", form.Button_RecycleDelete)
                   Assert.Equal(&H20000160, GetValue(shellFolder, "Attributes"))
               End Sub)
    End Sub

End Class
