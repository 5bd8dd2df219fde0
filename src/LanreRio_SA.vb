''' <summary>
''' Clicking the link opens the site in the default browser and then hides this form, silently
''' ignoring any failure in either step.
''' </summary>
Public Class LanreRio_SA

    Private Sub LinkLabel_SA_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel_SA.LinkClicked
        Try
            System.Diagnostics.Process.Start("http://www.somethingawful.com/")
        Catch ex As Exception

        End Try
        ' This is a separate Try block, so the form still hides even when launching the browser
        ' throws.
        Try
            Me.Visible = False
        Catch ex As Exception

        End Try
    End Sub

    Private Sub LanreRio_SA_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
