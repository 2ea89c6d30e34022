' Stand-in for the maker's control library Syvotia.ToggleButton, which can't be had here.
' Form1 only declares a field of this type and calls none of its members, so the type is all it holds.
Namespace Global.Syvotia.ToggleButton

    Public Class ToggleButton
        Inherits Control

    End Class
End Namespace
