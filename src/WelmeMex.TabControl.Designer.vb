Partial Class WelmeMex
    Inherits System.Windows.Forms.Form

    Private WithEvents TabControl_Pages As System.Windows.Forms.TabControl

End Class
