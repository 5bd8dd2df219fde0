Public Partial Class WelmeMex
    Inherits System.Windows.Forms.Form

    Public Sub New()
        Me.InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso Not components Is Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Public WithEvents LabelLineV As System.Windows.Forms.Label
    Public WithEvents LabelLineH As System.Windows.Forms.Label

End Class
