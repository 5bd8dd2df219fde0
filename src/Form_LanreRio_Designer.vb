Partial Class Form_LanreRio
	Inherits System.Windows.Forms.Form

End Class
