' Shows a positioned, resized warning with a title, a product name and two quantities, and returns
' OK or Cancel. For tipo 1 to 3, accepting does not close the form; it reveals the employee frame,
' and picking an employee stores that employee's code in codempleado and closes with OK. Load
' attaches click handlers to the shared global employee panels and FormClosed removes them, so the
' two must stay paired.
Imports PanelTactil

Public Class frmAviso
    Private tipo As Integer
    Public codempleado As Long = 0
    Friend WithEvents objPanel_Empleado As New ObjetoPanel
    Public Sub New(tipo As Integer, titulo As String, nomproducto As String, cantidad As Double, cantidadCI As Double, posicion As Point, tamaño As Size)

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
        lblTitulo.Text = titulo
        lblNombre.Text = nomproducto


        ' The Double values are implicitly converted with the current culture, so 2.5 may display
        ' as "2,5".
        text_Unidades.Text = cantidad
        txt_UdCI.Text = cantidadCI

        'cargamos colores guardados:
        gColores = New Colorear(gColorFondo, gColorBarras, gColorBotones,
                                Reflection.Assembly.GetExecutingAssembly.GetName.Name & gSeparador & Me.GetType.ToString)

        gColores.ColorearFormulario(Me)
        'cambiamos el tamaño del formulario:
        gCambiarTamaño.CambiarTamaño(Me, Me.Width, Me.Height, tamaño.Width, tamaño.Height, True)
        ' Manual start position is needed, or Windows would ignore the Top and Left set from
        ' posicion.
        Me.StartPosition = FormStartPosition.Manual
        Me.Top = posicion.Y
        Me.Left = posicion.X

        Me.tipo = tipo
    End Sub

    Private Sub frmAviso_KeyDown(sender As Object, e As KeyEventArgs)
        ' Only Enter and Escape pass through; with KeyPreview on, every other key is suppressed,
        ' so the text boxes receive no typed characters.
        e.SuppressKeyPress = False
        Select Case e.KeyValue
            Case Keys.Enter
                cmdAceptar_Click(cmdAceptar, EventArgs.Empty)
            Case Keys.Escape
                cmdCancelar_Click(cmdCancelar, EventArgs.Empty)
            Case Else
                e.SuppressKeyPress = True
        End Select
    End Sub

    Private Sub cmdAceptar_Click(sender As Object, e As EventArgs) Handles cmdAceptar.Click
        ' For tipo 1, 2 or 3 the form stays open and only Panel_Clickbtn can close it with OK;
        ' e.g. tipo 2 shows the frame at (328, 12).
        If tipo = 1 Or tipo = 2 Or tipo = 3 Then
            frEmpleado.Top = 12
            frEmpleado.Left = 328
            frEmpleado.Visible = True
            Exit Sub
        End If
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub

    Private Sub cmdCancelar_Click(sender As Object, e As EventArgs) Handles cmdCancelar.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub frmAviso_Load(sender As Object, e As EventArgs) Handles Me.Load
        Me.KeyPreview = True
        AddHandler Me.KeyDown, AddressOf frmAviso_KeyDown

        Me.BackColor = gColores.ObtenerColor_Barras

        ' Panel1 is 6 pixels smaller than the form, leaving a bar-coloured strip on the right and
        ' bottom edges.
        Me.Panel1.Height = Me.Height - 6
        Me.Panel1.Width = Me.Width - 6
        Me.Panel1.Top = 0
        Me.Panel1.Left = 0

        cargarListaEmpleados()

        If tipo = 2 Or tipo = 3 Then
            Label1.Visible = True
            txt_UdCI.Visible = True
        End If

        ' "7" and "10" must match exactly, while the other codes match anywhere inside
        ' gUsarcodigoEmpresa.
        If gUsarcodigoEmpresa = "7" Or gUsarcodigoEmpresa = "10" Or gUsarcodigoEmpresa.Contains("12") Or
            gUsarcodigoEmpresa.Contains("EMPRESA01") Or gUsarcodigoEmpresa.Contains("EMPRESA02") Or
            gUsarcodigoEmpresa.Contains("EMPRESA03") Or gUsarcodigoEmpresa.Contains("EMPRESA04") Or
            gUsarcodigoEmpresa.Contains("EMPRESA05") Or gUsarcodigoEmpresa.Contains("EMPRESA06") Or
            gUsarcodigoEmpresa.Contains("EMPRESA07") Or gUsarcodigoEmpresa.Contains("EMPRESA08") Then
            Label1.Visible = True
            txt_UdCI.Visible = True
        End If
    End Sub

    Private Sub cargarListaEmpleados()
        For Each fila As ObjetoPanel In gPanelEmpleados
            ' This changes the shared panel objects, so the setting persists after the form
            ' closes.
            fila.MostrarImagen = gUsarImagenEmpleados
            AddHandler fila.ClickBoton, AddressOf Panel_Clickbtn
        Next
        panelEmpleados.MostrarLista(gPanelEmpleados)
    End Sub

    Private Sub frmAviso_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        ' The employee list is global and outlives this form: take back the handlers that Load added.
        For Each fila As ObjetoPanel In gPanelEmpleados
            RemoveHandler fila.ClickBoton, AddressOf Panel_Clickbtn
        Next
    End Sub


    Private Sub Panel_Clickbtn(sender As Object, fila As ObjetoPanel)
        Dim E As clsEmpleados = fila.Valor
        ' codempleado stays 0 if the dialog closes without an employee being picked.
        codempleado = E.Codigo
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub
End Class
