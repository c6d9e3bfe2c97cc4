Partial Class frmPrincipal
    Inherits System.Windows.Forms.Form

    Friend WithEvents tmrIdiomas As System.Windows.Forms.Timer
    Friend WithEvents Panel_conteo As System.Windows.Forms.Panel
    Friend WithEvents txt_cajainicial As System.Windows.Forms.TextBox
    Friend WithEvents txt_otrasformas As System.Windows.Forms.TextBox
    Friend WithEvents txt_totaltarjeta As System.Windows.Forms.TextBox
    Friend WithEvents txt_totalmonedas As System.Windows.Forms.TextBox
    Friend WithEvents bt_cerrarventas As System.Windows.Forms.Button
    Friend WithEvents txt_observaciones As System.Windows.Forms.TextBox
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents bt_salirconteo As System.Windows.Forms.Button
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents PanelTeclado As System.Windows.Forms.Panel
    Friend WithEvents Button23 As System.Windows.Forms.Button
    Friend WithEvents bt_8 As System.Windows.Forms.Button
    Friend WithEvents Button24 As System.Windows.Forms.Button
    Friend WithEvents bt_9 As System.Windows.Forms.Button
    Friend WithEvents Button25 As System.Windows.Forms.Button
    Friend WithEvents bt_6 As System.Windows.Forms.Button
    Friend WithEvents Button26 As System.Windows.Forms.Button
    Friend WithEvents bt_5 As System.Windows.Forms.Button
    Friend WithEvents Button27 As System.Windows.Forms.Button
    Friend WithEvents bt_4 As System.Windows.Forms.Button
    Friend WithEvents Button28 As System.Windows.Forms.Button
    Friend WithEvents bt_1 As System.Windows.Forms.Button
    Friend WithEvents Button29 As System.Windows.Forms.Button
    Friend WithEvents bt_2 As System.Windows.Forms.Button
    Friend WithEvents Button30 As System.Windows.Forms.Button
    Friend WithEvents bt_3 As System.Windows.Forms.Button
    Friend WithEvents Button31 As System.Windows.Forms.Button
    Friend WithEvents bt_7 As System.Windows.Forms.Button
    Friend WithEvents Button32 As System.Windows.Forms.Button
    Friend WithEvents bt_0 As System.Windows.Forms.Button
    Friend WithEvents Button33 As System.Windows.Forms.Button
    Friend WithEvents bt_ce As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button

    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.tmrIdiomas = New Timer(Me.components)
        Me.txt_cajainicial = New TextBox With {.Location = New Point(110, 33)}
        Me.txt_otrasformas = New TextBox With {.Location = New Point(110, 61)}
        Me.txt_totaltarjeta = New TextBox With {.Location = New Point(110, 89)}
        Me.txt_totalmonedas = New TextBox With {.Location = New Point(110, 117)}
        Me.bt_cerrarventas = New Button With {.Location = New Point(5, 173), .Size = New Size(100, 23), .Text = "Cerrar ventas"}
        Me.txt_observaciones = New TextBox With {.Location = New Point(110, 145)}
        Me.Label53 = New Label With {.Location = New Point(5, 33), .Text = "Label53"}
        Me.Label51 = New Label With {.Location = New Point(5, 61), .Text = "Label51"}
        Me.Label50 = New Label With {.Location = New Point(5, 89), .Text = "Label50"}
        Me.Label49 = New Label With {.Location = New Point(5, 117), .Text = "Label49"}
        Me.Label48 = New Label With {.Location = New Point(5, 145), .Text = "Label48"}
        Me.bt_salirconteo = New Button With {.Location = New Point(110, 173), .Text = "Salir"}
        Me.Label28 = New Label With {.Location = New Point(5, 5), .Text = "Label28"}
        Me.Panel_conteo = New Panel With {.Location = New Point(10, 70), .Size = New Size(215, 201)}
        Me.Panel_conteo.Controls.AddRange(New Control() {Me.txt_cajainicial, Me.txt_otrasformas, Me.txt_totaltarjeta, Me.txt_totalmonedas, Me.bt_cerrarventas, Me.txt_observaciones, Me.Label53, Me.Label51, Me.Label50, Me.Label49, Me.Label48, Me.bt_salirconteo, Me.Label28})
        Me.Button23 = New Button With {.Location = New Point(255, 5), .Text = "Button23"}
        Me.bt_8 = New Button With {.Location = New Point(85, 5), .Text = "8"}
        Me.Button24 = New Button With {.Location = New Point(335, 5), .Text = "Button24"}
        Me.bt_9 = New Button With {.Location = New Point(165, 5), .Text = "9"}
        Me.Button25 = New Button With {.Location = New Point(415, 5), .Text = "Button25"}
        Me.bt_6 = New Button With {.Location = New Point(165, 33), .Text = "6"}
        Me.Button26 = New Button With {.Location = New Point(495, 5), .Text = "Button26"}
        Me.bt_5 = New Button With {.Location = New Point(85, 33), .Text = "5"}
        Me.Button27 = New Button With {.Location = New Point(575, 5), .Text = "Button27"}
        Me.bt_4 = New Button With {.Location = New Point(5, 33), .Text = "4"}
        Me.Button28 = New Button With {.Location = New Point(255, 33), .Text = "Button28"}
        Me.bt_1 = New Button With {.Location = New Point(5, 61), .Text = "1"}
        Me.Button29 = New Button With {.Location = New Point(335, 33), .Text = "Button29"}
        Me.bt_2 = New Button With {.Location = New Point(85, 61), .Text = "2"}
        Me.Button30 = New Button With {.Location = New Point(415, 33), .Text = "Button30"}
        Me.bt_3 = New Button With {.Location = New Point(165, 61), .Text = "3"}
        Me.Button31 = New Button With {.Location = New Point(495, 33), .Text = "Button31"}
        Me.bt_7 = New Button With {.Location = New Point(5, 5), .Text = "7"}
        Me.Button32 = New Button With {.Location = New Point(575, 33), .Text = "Button32"}
        Me.bt_0 = New Button With {.Location = New Point(5, 89), .Text = "0"}
        Me.Button33 = New Button With {.Location = New Point(255, 61), .Text = "Button33"}
        Me.bt_ce = New Button With {.Location = New Point(85, 89), .Text = "CE"}
        Me.Button12 = New Button With {.Location = New Point(335, 61), .Text = "Button12"}
        Me.Button11 = New Button With {.Location = New Point(415, 61), .Text = "Button11"}
        Me.Button13 = New Button With {.Location = New Point(495, 61), .Text = "Button13"}
        Me.Button10 = New Button With {.Location = New Point(575, 61), .Text = "Button10"}
        Me.Button14 = New Button With {.Location = New Point(255, 89), .Text = "Button14"}
        Me.Button9 = New Button With {.Location = New Point(335, 89), .Text = "Button9"}
        Me.PanelTeclado = New Panel With {.Location = New Point(235, 70), .Size = New Size(655, 117)}
        Me.PanelTeclado.Controls.AddRange(New Control() {Me.Button23, Me.bt_8, Me.Button24, Me.bt_9, Me.Button25, Me.bt_6, Me.Button26, Me.bt_5, Me.Button27, Me.bt_4, Me.Button28, Me.bt_1, Me.Button29, Me.bt_2, Me.Button30, Me.bt_3, Me.Button31, Me.bt_7, Me.Button32, Me.bt_0, Me.Button33, Me.bt_ce, Me.Button12, Me.Button11, Me.Button13, Me.Button10, Me.Button14, Me.Button9})
        Me.Button3 = New Button With {.Location = New Point(5, 5), .Text = "Button3"}
        Me.Button4 = New Button With {.Location = New Point(110, 5), .Text = "Button4"}
        Me.Label2 = New Label With {.Location = New Point(215, 5), .Text = "Label2"}
        Me.Label3 = New Label With {.Location = New Point(5, 33), .Text = "Label3"}
        Me.txtNumMonedas = New TextBox With {.Location = New Point(110, 33)}
        Me.Label4 = New Label With {.Location = New Point(215, 33), .Text = "Label4"}
        Me.lbl_valorAux = New Label With {.Location = New Point(5, 61), .Text = "lbl_valorAux"}
        Me.txtValorAux = New TextBox With {.Location = New Point(110, 61)}
        Me.Label24 = New Label With {.Location = New Point(215, 61), .Text = "Label24"}
        Me.Panel2 = New Panel With {.Location = New Point(235, 197), .Size = New Size(320, 89)}
        Me.Panel2.Controls.AddRange(New Control() {Me.Button3, Me.Button4, Me.Label2, Me.Label3, Me.txtNumMonedas, Me.Label4, Me.lbl_valorAux, Me.txtValorAux, Me.Label24})
        Me.Label21 = New Label With {.Location = New Point(5, 5), .Text = "Label21"}
        Me.Label23 = New Label With {.Location = New Point(110, 5), .Text = "Label23"}
        Me.txt_total = New TextBox With {.Location = New Point(215, 5)}
        Me.lblTipo_Aux = New Label With {.Location = New Point(5, 33), .Text = "lblTipo_Aux"}
        Me.txtTipo_Aux = New TextBox With {.Location = New Point(110, 33)}
        Me.Label1 = New Label With {.Location = New Point(215, 33), .Text = "Label1"}
        Me.Panel1 = New Panel With {.Location = New Point(565, 197), .Size = New Size(320, 61)}
        Me.Panel1.Controls.AddRange(New Control() {Me.Label21, Me.Label23, Me.txt_total, Me.lblTipo_Aux, Me.txtTipo_Aux, Me.Label1})
        Me.btnAceptarCaja = New Button With {.Location = New Point(110, 33), .Text = "Aceptar"}
        Me.txtCaja = New TextBox With {.Location = New Point(110, 5)}
        Me.Label5 = New Label With {.Location = New Point(5, 5), .Text = "Label5"}
        Me.PanelCajaSigDia = New Panel With {.Location = New Point(10, 281), .Size = New Size(215, 61)}
        Me.PanelCajaSigDia.Controls.AddRange(New Control() {Me.btnAceptarCaja, Me.txtCaja, Me.Label5})
        Me.Panel3 = New Panel With {.Location = New Point(235, 296), .Size = New Size(320, 46)}
        Me.Panel4 = New Panel With {.Location = New Point(765, 268), .Size = New Size(120, 61)}
        Me.Label6 = New Label With {.Location = New Point(5, 5), .Text = "Label6"}
        Me.Button50 = New Button With {.Location = New Point(110, 5), .Text = "Button50"}
        Me.Label7 = New Label With {.Location = New Point(5, 33), .Text = "Label7"}
        Me.Button49 = New Button With {.Location = New Point(110, 33), .Text = "Button49"}
        Me.Panel5 = New Panel With {.Location = New Point(565, 268), .Size = New Size(190, 61)}
        Me.Panel5.Controls.AddRange(New Control() {Me.Label6, Me.Button50, Me.Label7, Me.Button49})
        Me.Button15 = New Button With {.Location = New Point(10, 10), .Text = "Button15"}
        Me.Button8 = New Button With {.Location = New Point(90, 10), .Text = "Button8"}
        Me.Button16 = New Button With {.Location = New Point(170, 10), .Text = "Button16"}
        Me.Button7 = New Button With {.Location = New Point(250, 10), .Text = "Button7"}
        Me.Button17 = New Button With {.Location = New Point(330, 10), .Text = "Button17"}
        Me.Button6 = New Button With {.Location = New Point(410, 10), .Text = "Button6"}
        Me.Button18 = New Button With {.Location = New Point(490, 10), .Text = "Button18"}
        Me.Button5 = New Button With {.Location = New Point(570, 10), .Text = "Button5"}
        Me.Button19 = New Button With {.Location = New Point(650, 10), .Text = "Button19"}
        Me.Button2 = New Button With {.Location = New Point(10, 38), .Text = "Button2"}
        Me.Button20 = New Button With {.Location = New Point(90, 38), .Text = "Button20"}
        Me.Button21 = New Button With {.Location = New Point(170, 38), .Text = "Button21"}
        Me.Button22 = New Button With {.Location = New Point(250, 38), .Text = "Button22"}
        Me.Button34 = New Button With {.Location = New Point(330, 38), .Text = "Button34"}
        Me.Button35 = New Button With {.Location = New Point(410, 38), .Text = "Button35"}
        Me.Button36 = New Button With {.Location = New Point(490, 38), .Text = "Button36"}
        Me.Button1 = New Button With {.Location = New Point(570, 38), .Text = "Button1"}
        Me.Button37 = New Button With {.Location = New Point(650, 38), .Text = "Button37"}
        Me.txtSuma = New TextBox With {.Location = New Point(115, 352)}
        Me.Button40 = New Button With {.Location = New Point(10, 380), .Text = "Button40"}
        Me.Button41 = New Button With {.Location = New Point(90, 380), .Text = "Button41"}
        Me.Button42 = New Button With {.Location = New Point(170, 380), .Text = "Button42"}
        Me.Button43 = New Button With {.Location = New Point(250, 380), .Text = "Button43"}
        Me.Button44 = New Button With {.Location = New Point(330, 380), .Text = "Button44"}
        Me.Button45 = New Button With {.Location = New Point(410, 380), .Text = "Button45"}
        Me.Button46 = New Button With {.Location = New Point(490, 380), .Text = "Button46"}
        Me.Button47 = New Button With {.Location = New Point(570, 380), .Text = "Button47"}
        Me.Button48 = New Button With {.Location = New Point(650, 380), .Text = "Button48"}
        Me.Button38 = New Button With {.Location = New Point(730, 380), .Text = "Button38"}
        Me.Button39 = New Button With {.Location = New Point(810, 380), .Text = "Button39"}
        Me.Button51 = New Button With {.Location = New Point(10, 408), .Text = "Button51"}
        Me.Button52 = New Button With {.Location = New Point(90, 408), .Text = "Button52"}
        Me.lblSuma = New Label With {.Location = New Point(10, 352), .Text = "Suma"}
        Me.lbltotalsuma = New Label With {.Location = New Point(430, 352), .Text = "lbltotalsuma"}
        Me.Label8 = New Label With {.Location = New Point(220, 352), .Text = "Label8"}
        Me.txtTotalFacturado = New TextBox With {.Location = New Point(325, 352)}
        Me.BotonAyuda1 = New BotonAyuda.BotonAyuda With {.Location = New Point(810, 352), .Text = "?"}
        Me.ClientSize = New Size(895, 441)
        Me.Controls.AddRange(New Control() {Me.Panel_conteo, Me.PanelTeclado, Me.Button15, Me.Button8, Me.Button16, Me.Button7, Me.Button17, Me.Button6, Me.Button18, Me.Button5, Me.Button19, Me.Button2, Me.Button20, Me.Button21, Me.Button22, Me.Button34, Me.Button35, Me.Button36, Me.Button1, Me.Button37, Me.Panel2, Me.Panel1, Me.PanelCajaSigDia, Me.Panel3, Me.Panel4, Me.Panel5, Me.txtSuma, Me.Button40, Me.Button41, Me.Button42, Me.Button43, Me.Button44, Me.Button45, Me.Button46, Me.Button47, Me.Button48, Me.Button38, Me.Button39, Me.Button51, Me.Button52, Me.lblSuma, Me.lbltotalsuma, Me.Label8, Me.txtTotalFacturado, Me.BotonAyuda1})
    End Sub
End Class
