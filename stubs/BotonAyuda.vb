' Stand-in for BotonAyuda, the maker's help button control library, which can't be had here.
' frmPrincipal places it on the screen and calls none of its own members: a plain Button.
Namespace BotonAyuda
    Public Class BotonAyuda
        Inherits System.Windows.Forms.Button
    End Class
End Namespace
