''' <summary>
''' Makes WallpaperForm a Form, adding no members in this declaration.
''' </summary>
Public Class WallpaperForm
    Inherits Form

End Class
