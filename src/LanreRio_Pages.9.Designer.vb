Partial Class LanreRio_Pages
    Inherits System.Windows.Forms.Form

End Class
