' Shows a modal inventory warning that the user must acknowledge in two steps. The constructor
' builds the form and applies the shared coloring, resizing and translation. On load, a second
' panel is laid over the first, and a timer makes the attention label blink. The first press of
' Button1 reveals the first panel and stops the blinking, and a second press closes with OK.
' cmd_Salir closes with Cancel at any point.
Imports Utilidades.RutinasComunes
Imports Utilidades.Colorear
Imports Utilidades.Idiomas
Imports Utilidades.Redimensionar

Imports System.Data.OleDb

Public Class frmAvisoInventario

    Dim ANCHOFORMULARIO As Double
    Dim ALTOFORMULARIO As Double


    Public Sub New()

        lanzarPrincipal()


    End Sub

    Sub lanzarPrincipal()

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        colorear = New Utilidades.Colorear(usuario_conexion, CONEXION_STRING, PROYECTO_CONEXION_STRING, System.Reflection.Assembly.GetExecutingAssembly.GetName.Name & "" & Me.GetType.ToString)
        colorear.ColorearFormulario(Me)

        redimensionar.ObtenerDimensiones(ANCHOFORMULARIO, ALTOFORMULARIO)
        redimensionar.CambiarTamaño(Me, Me.Width, Me.Height, ANCHOFORMULARIO, ALTOFORMULARIO, True)


        ' Stores the size left after CambiarTamaño, replacing whatever ObtenerDimensiones placed
        ' in these fields.
        Me.ANCHOFORMULARIO = Me.Width
        Me.ALTOFORMULARIO = Me.Height

        Call CORRECCION_IDIOMA()

    End Sub

    Private Sub CORRECCION_IDIOMA()

        ' Translation runs only when the current language is not Español.
        If Idioma_Actual <> "Español" Then
            Idioma = New Utilidades.Idiomas
            Idioma.TraducirFormulario(usuario_conexion, Me)
        End If

    End Sub


    Private Sub cmd_Salir_Click(sender As Object, e As EventArgs) Handles cmd_Salir.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' frAviso2 stays visible only until the first press, so this test tells which step of the
        ' acknowledgement is running.
        If frAviso2.Visible = True Then
            frAviso1.Visible = True
            frAviso2.Visible = False
            tmrAtencion.Enabled = False
        Else
            tmrAtencion.Enabled = False
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
            Me.Close()
        End If
    End Sub

    Private Sub frmAvisoInventario_Load(sender As Object, e As EventArgs) Handles Me.Load
        'Ponemos el segundo panel encima del primero, en la misma posición.
        Me.frAviso2.Location = Me.frAviso1.Location
        Me.frAviso2.Visible = True

        Me.lblAtencion.ForeColor = Color.Red
        ColorearControles(Me.Frame4)
        Me.tmrAtencion.Enabled = True

    End Sub

    Private Sub tmrAtencion_Tick(sender As Object, e As EventArgs) Handles tmrAtencion.Tick
        ' Alternates on each tick between red and the theme text color; if that color is itself
        ' red, the label simply stays red.
        If Me.lblAtencion.ForeColor = Color.Red Then
            Me.lblAtencion.ForeColor = colorear.Obtenercolorletra()
        Else
            Me.lblAtencion.ForeColor = Color.Red
        End If

    End Sub
End Class
