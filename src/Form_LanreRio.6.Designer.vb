Partial Class WelmeMex
	Inherits System.Windows.Forms.Form

End Class
