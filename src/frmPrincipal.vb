' Declares the state of a Windows Forms main form and nothing else. It holds helper objects from
' UtilidadesNet, two OLE DB connections, a set of general numeric, string, flag and color fields,
' a shared slot holding a form instance, and the designer's WithEvents controls (buttons, labels,
' text boxes and panels). No code in this file reads or assigns any of these fields.
Imports System.Math
Imports System.Data.OleDb
Imports UtilidadesNet

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frmPrincipal
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "
    ''' <summary>
    ''' Fields declared with Dim at class level are Private in Visual Basic, so only code inside
    ''' frmPrincipal can reach them. Until they are assigned, the helper objects here are Nothing.
    ''' </summary>
    Dim conexion As ConexionNet
    Dim txtActual As TextBox
    Dim comprobaciones As ComprobacionesNet
    ''' <summary>
    ''' The value-type fields from here on start at their defaults: 0 for Integer, Long and Double,
    ''' and False for Boolean. The String fields start as Nothing rather than an empty string.
    ''' </summary>
    Dim entero1 As Integer
    Dim cadena1 As String
    Dim largo1 As Long
    Dim cadena2 As String
    Dim bandera1 As Boolean
    Dim bandera2 As Boolean
    Dim doble1 As Double
    Dim bandera3 As Boolean
    Dim bandera4 As Boolean
    Dim bandera5 As Boolean
    ''' <summary>
    ''' Like txtActual, this holds only a reference to a TextBox. Assigning it neither copies the
    ''' control nor changes which control has focus.
    ''' </summary>
    Dim txtAnterior As TextBox
    Dim doble2 As Double
    Dim cadena3 As String
    Dim bandera6 As Boolean
    Dim bandera7 As Boolean
    ''' <summary>
    ''' OleDbConnection keeps a native handle until Close or Dispose is called on it. Declaring
    ''' these two fields neither opens nor frees a connection.
    ''' </summary>
    Dim conexionOleDb1 As OleDbConnection
    Dim conexionOleDb2 As OleDbConnection
    Dim redimensionar As RedimensionarNet
    Dim colorear As ColorearNet
    Dim cadena4 As String
    Dim cadena5 As String
    Dim doble3 As Double
    Dim doble4 As Double
    Dim cadena6 As String
    Dim cadena7 As String
    Dim cadena8 As String
    Dim cadena9 As String
    Dim bandera8 As Boolean
    Dim idiomas As IdiomasNet
    ''' <summary>
    ''' Color is a structure, so both fields start as Color.Empty until assigned.
    ''' </summary>
    Dim color1 As System.Drawing.Color
    Dim color2 As System.Drawing.Color
    ''' <summary>
    ''' Shared means a single slot for the whole application rather than one per form object. It
    ''' starts as Nothing.
    ''' </summary>
    Shared instancia As frmPrincipal

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses attach to these controls. Assigning a new control to one of
    ''' these fields moves those handlers onto the new control.
    ''' </summary>
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button20 As System.Windows.Forms.Button
    Friend WithEvents Button21 As System.Windows.Forms.Button
    Friend WithEvents Button22 As System.Windows.Forms.Button
    Friend WithEvents Button34 As System.Windows.Forms.Button
    Friend WithEvents Button35 As System.Windows.Forms.Button
    Friend WithEvents Button36 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button37 As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtNumMonedas As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lbl_valorAux As System.Windows.Forms.Label
    Friend WithEvents txtValorAux As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents txt_total As System.Windows.Forms.TextBox
    Friend WithEvents lblTipo_Aux As System.Windows.Forms.Label
    Friend WithEvents txtTipo_Aux As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PanelCajaSigDia As System.Windows.Forms.Panel
    Friend WithEvents btnAceptarCaja As System.Windows.Forms.Button
    Friend WithEvents txtCaja As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Button50 As System.Windows.Forms.Button
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Button49 As System.Windows.Forms.Button
#End Region

End Class
