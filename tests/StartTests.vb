''' <summary>
''' Checks what a fresh form shows at start: the top-level tree for each build, the refusal of an
''' unknown build, the debug view's full tree and the buttons that trim it, which page selecting a
''' node brings forward, and when the ATI group appears. Tree contents are compared through Nodes,
''' which lists the top-level node names in display order.
''' </summary>
Public Class StartTests

    ''' <summary>
    ''' Only top-level nodes are read, and order matters because the arrays are compared element by
    ''' element.
    ''' </summary>
    Private Shared Function Nodes(form As WelmeMex) As String()
        Return form.TreeView_Common.Nodes.Cast(Of TreeNode).Select(Function(n) n.Name).ToArray()
    End Function

    <Fact>
    Sub VistaShowsTheVistaTreeAndTheX64PageOnlyOnAmd64()
        OnDesk(Sub()
                   Dim form = Start("6000")
                   ' Start clears Boxes before showing the form, so this checks that a normal
                   ' Vista start raises no box.
                   Assert.Empty(Boxes)
                   Assert.Equal("Windows Vista", form.Label_OS_Ver.Text)
                   Assert.Equal({"NdAbout", "NdVistaUAC", "NdControlPanel", "NdMediaPlayer", "NdRightClick1", "NdFolders1", "NdFolders2", "NdFolders3", "NdExtensions", "NdStartMenu", "NdIE", "NdMail", "NdMoreTools", "NdSystem", "NdLinks"}, Nodes(form))
                   Dim environment = "HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\Session Manager\Environment"
                   ' The architecture is written to the machine Environment key before a second
                   ' Start, so the new form sees AMD64; Finally writes x86 back for the other
                   ' tests.
                   Registry.SetValue(environment, "PROCESSOR_ARCHITECTURE", "AMD64")
                   Try
                       Assert.Contains("NdVistaX64", Nodes(Start("6000")))
                   Finally
                       Registry.SetValue(environment, "PROCESSOR_ARCHITECTURE", "x86")
                   End Try
               End Sub)
    End Sub

    <Fact>
    Sub XpAndServer2003ShowTheirTrees()
        OnDesk(Sub()
                   Dim form = Start("2600")
                   Assert.Equal("Windows XP", form.Label_OS_Ver.Text)
                   ' The XP tree has 17 nodes, including NdSearch, NdNetwork and NdRightClick2,
                   ' which the Vista tree lacks.
                   Assert.Equal({"NdAbout", "NdControlPanel", "NdControlPanel2", "NdMediaPlayer", "NdRightClick1", "NdRightClick2", "NdFolders1", "NdFolders2", "NdExtensions", "NdSearch", "NdStartMenu", "NdIE", "NdMail", "NdNetwork", "NdMoreTools", "NdSystem", "NdLinks"}, Nodes(form))
                   form = Start("3790")
                   Assert.Contains("Nd2003", Nodes(form))
                   Assert.DoesNotContain("NdVistaUAC", Nodes(form))
                   form.TreeView_Common.SelectedNode = form.TreeView_Common.Nodes("NdControlPanel2")
                   ' On build 3790 the ASP group on the second control-panel page is expected to
                   ' be hidden.
                   Assert.False(form.GroupBoxASP.Visible)
               End Sub)
    End Sub

    <Fact>
    Sub UnknownBuildIsRefusedAndTheFormCloses()
        OnDesk(Sub()
                   Dim form = Start("7600")
                   ' Boxes was cleared by Start before the form showed, so this box was raised
                   ' while the form was starting; the form then ends up hidden.
                   Assert.Contains("LanreRio Tweaker", Boxes)
                   Assert.False(form.Visible)
               End Sub)
    End Sub

    <Fact>
    Sub DebugViewKeepsAllNodesAndItsButtonsTrimTheTree()
        OnDesk(Sub()
                   Dim form = Start("6000", "x")
                   ' With the argument x every page is listed: 21 nodes, more than either the XP
                   ' or the Vista tree.
                   Assert.Equal(21, form.TreeView_Common.Nodes.Count)
                   form.TreeView_Common.SelectedNode = form.TreeView_Common.Nodes("NdSystem")
                   Assert.True(form.GroupBox_Debug.Visible)
                   Click(form, "NdSystem", form.Button_DebugXP)
                   ' The XP button trims to 17 nodes, the XP tree's count; trimming changes the
                   ' tree, so each button gets a fresh debug form.
                   Assert.Equal(17, form.TreeView_Common.Nodes.Count)
                   form = Start("6000", "x")
                   Click(form, "NdSystem", form.Button_Debug2K3)
                   Assert.Equal(18, form.TreeView_Common.Nodes.Count)
                   form = Start("6000", "x")
                   Click(form, "NdSystem", form.Button_DebugVista)
                   ' The Vista button leaves 15 nodes, the Vista tree's count.
                   Assert.Equal(15, form.TreeView_Common.Nodes.Count)
               End Sub)
    End Sub

    <Fact>
    Sub SelectingANodeBringsItsPageToTheFront()
        OnDesk(Sub()
                   Dim form = Start("6000")
                   form.TreeView_Common.SelectedNode = form.TreeView_Common.Nodes("NdMail")
                   ' Index 0 of a control collection is the front of the z-order, so the selected
                   ' page must come first in the panel.
                   Assert.Same(form.GroupBox_Page_Mail, form._Panel_Pages.Controls(0))
                   form.TreeView_Common.SelectedNode = form.TreeView_Common.Nodes("NdSystem")
                   Assert.Same(form.GroupBox_Page_Settings, form._Panel_Pages.Controls(0))
                   Assert.Equal("OE / Windows Mail", form.TreeView_Common.Nodes("NdMail").Text)
                   Assert.Equal("System Settings »", form.TreeView_Common.Nodes("NdSystem").Text)
               End Sub)
    End Sub

    <Fact>
    Sub AtiGroupShowsOnlyWhereTheCatalystMenuHandlerIsRegistered()
        OnDesk(Sub()
                   Dim form = Start("6000")
                   form.TreeView_Common.SelectedNode = form.TreeView_Common.Nodes("NdRightClick1")
                   ' Without the ACE key the group stays hidden.
                   Assert.False(form.GroupBox_ATI.Visible)
                   Registry.ClassesRoot.CreateSubKey("Directory\Background\shellex\ContextMenuHandlers\ACE").Close()
                   Try
                       ' A fresh form is started after the key is created, and on that form the
                       ' group shows.
                       form = Start("6000")
                       form.TreeView_Common.SelectedNode = form.TreeView_Common.Nodes("NdRightClick1")
                       Assert.True(form.GroupBox_ATI.Visible)
                   Finally
                       Registry.ClassesRoot.DeleteSubKeyTree("Directory\Background\shellex\ContextMenuHandlers\ACE")
                   End Try
               End Sub)
    End Sub

End Class
