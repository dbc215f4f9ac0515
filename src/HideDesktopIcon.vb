''' <summary>MainMenu keeps a field of this type and of HideTaskbar; nothing calls a member of either.</summary>
Public Class HideDesktopIcon
End Class

Public Class HideTaskbar
End Class
