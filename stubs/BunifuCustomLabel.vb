' Stand-in for Bunifu.Framework.UI.BunifuCustomLabel of the Bunifu UI library, which no registry serves:
' a plain label.
Namespace Bunifu.Framework.UI
    Public Class BunifuCustomLabel
        Inherits Label
    End Class
End Namespace
