''' <summary>
''' Reflects over frmPrincipal's declared non-public instance properties, checking that each is
''' created, that the Control ones sit within the form, and that the digit and CE buttons are
''' parented by PanelTeclado.
''' </summary>
Public Class frmPrincipalTest
    <Fact>
    Public Sub InitializeComponentCreaYColocaCadaControlDeclarado()
        Using form As New frmPrincipal()
            Dim controles = GetType(frmPrincipal).GetProperties(BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.DeclaredOnly).ToDictionary(Function(p) p.Name, Function(p) p.GetValue(form))
            For Each control In controles
                Assert.True(control.Value IsNot Nothing, control.Key & " no se crea")
                If TypeOf control.Value Is Control Then Assert.True(form.Contains(control.Value), control.Key & " no está en el formulario")
            Next
            For Each tecla In {"bt_0", "bt_1", "bt_2", "bt_3", "bt_4", "bt_5", "bt_6", "bt_7", "bt_8", "bt_9", "bt_ce"}
                Assert.Same(controles("PanelTeclado"), controles(tecla).Parent)
            Next
        End Using
    End Sub
End Class
