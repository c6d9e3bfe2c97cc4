' Stand-in for UtilidadesNet, the maker's utility library, which can't be had here.
' frmPrincipal only declares fields of these classes and calls none of their members, so they have none.
Namespace UtilidadesNet
    Public Class ConexionNet
    End Class

    Public Class ComprobacionesNet
    End Class

    Public Class RedimensionarNet
    End Class

    Public Class ColorearNet
    End Class

    Public Class IdiomasNet
    End Class
End Namespace
