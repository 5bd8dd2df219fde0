Partial Class LanreRio_Pages
    Inherits System.Windows.Forms.Form

    Public WithEvents LabelLineH As System.Windows.Forms.Label
    Public WithEvents LabelLineV As System.Windows.Forms.Label
End Class
