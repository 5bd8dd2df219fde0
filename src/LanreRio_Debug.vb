''' <summary>
''' Gives each debug button one call on another form: five buttons switch the view through the
''' matching Change_View method on LanreRio_Functions, and one shows GroupBox_Internet on
''' LanreRio_Pages.
''' </summary>
Public Class LanreRio_Debug


    ''' <summary>
    ''' Goes through the default form instance in My.Forms, which Visual Basic creates on first
    ''' access, so LanreRio_Functions need not be open first.
    ''' </summary>
    Private Sub Button_DebugXP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_DebugXP.Click
        My.Forms.LanreRio_Functions.Change_View_XP()
    End Sub

    Private Sub Button_Debug2K3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Debug2K3.Click
        My.Forms.LanreRio_Functions.Change_View_2K3()
    End Sub

    Private Sub Button_DebugVista_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_DebugVista.Click
        My.Forms.LanreRio_Functions.Change_View_Vista()
    End Sub

    Private Sub Button_Debug2008_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Debug2008.Click
        My.Forms.LanreRio_Functions.Change_View_2008()
    End Sub

    Private Sub Button_DebugWin7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_DebugWin7.Click
        My.Forms.LanreRio_Functions.Change_View_Win7()
    End Sub

    ''' <summary>
    ''' Only sets Visible to True, and nothing in this form hides GroupBox_Internet again.
    ''' </summary>
    Private Sub Button_DebugWeb_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_DebugWeb.Click
        My.Forms.LanreRio_Pages.GroupBox_Internet.Visible = True
    End Sub
End Class
