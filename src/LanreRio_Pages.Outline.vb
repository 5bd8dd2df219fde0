Partial Public Class LanreRio_Pages
    Inherits System.Windows.Forms.Form

#Region "System"
#Region "Windows XP"
#Region "Remote Desktop Protocol"

#End Region
#End Region

#Region "Windows 7"

#Region "Theme"
#End Region

#Region "Security (1) "
#Region "AutoRun"
#End Region
#End Region

#Region "Windows 7 "

#Region "Windows 7 Shared WALLPAPERS  "
#Region "Windows 7 Shared Wallpapers - TWEAK/OPTION"
#End Region
#End Region

#Region "Themes"
#Region "Advanced/Important Notice: if U get Win7 ... no more themes "
#End Region
#End Region

#Region "Logon  "
#End Region

#Region "Settings  "
#Region "Windows 7 Libraries in Special Folders Shell "
#End Region

#End Region

#Region "Safety "

#End Region
#End Region


#Region "AutoRun Extras - Information Label (1 page to set)- Advanced Label "
#End Region

#Region "Admin UAC + Settings in Logon AutoRun "
#End Region

#Region "?/Others - Go on"

#Region "Windows Passwords "

#End Region

#End Region
#End Region
#End Region

End Class
