Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Every test rewrites gPanelEmpleados and gUsarcodigoEmpresa, which each frmAviso reads, which is
''' why the assembly runs its tests one at a time rather than in parallel.
''' </summary>
Public Class frmAvisoTests

    ''' <summary>Sets the globals as the start does and shows the notice.</summary>
    Private Function MostrarAviso(tipo As Integer, codigoEmpresa As String, ParamArray empleados() As String) As frmAviso
        gUsarcodigoEmpresa = codigoEmpresa
        ' A new list keeps employees added by an earlier test from reaching this notice.
        gPanelEmpleados = New List(Of ObjetoPanel)
        ' Codes follow position from 1: for "Ana", "Luis", Ana gets 1 and Luis 2, as
        ' ConfirmacionEmpleado_DevuelveElEmpleadoPulsado expects.
        For i As Integer = 0 To empleados.Length - 1
            gPanelEmpleados.Add(New ObjetoPanel With {.Texto = empleados(i), .Valor = New clsEmpleados With {.Codigo = i + 1}})
        Next
        Dim aviso As New frmAviso(tipo, "Aviso", "Leche", 5, 2, New Point(0, 0), New Size(832, 476))
        aviso.Show()
        ' Lets queued messages run so the form is settled before the test presses anything.
        Application.DoEvents()
        Return aviso
    End Function

    ''' <summary>Hands a key to the focused control as the message loop does: dialog keys first,
    ''' then the control, whose form previews it.</summary>
    Private Sub Pulsar(aviso As frmAviso, tecla As Keys)
        Dim control As Control = aviso.ActiveControl
        ' &H100 is WM_KEYDOWN, with the key code carried in wParam.
        Dim m As Message = Message.Create(control.Handle, &H100, New IntPtr(tecla), IntPtr.Zero)
        ' PreProcessMessage returns True when a dialog key or the form's preview handled the key;
        ' only otherwise does the control's protected WndProc, reached by reflection, receive it.
        If Not control.PreProcessMessage(m) Then
            GetType(Control).GetMethod("WndProc", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(control, New Object() {m})
        End If
    End Sub

    <Fact>
    Public Sub AvisoProducto_AceptarYCancelar()
        Dim aviso As frmAviso = MostrarAviso(0, "")
        Assert.Equal(New Point(0, 0), aviso.Location)
        aviso.cmdAceptar.PerformClick()
        Assert.Equal(DialogResult.OK, aviso.DialogResult)

        aviso = MostrarAviso(0, "")
        aviso.cmdCancelar.PerformClick()
        Assert.Equal(DialogResult.Cancel, aviso.DialogResult)
        ' Cancelling before any employee is picked leaves codempleado at 0.
        Assert.Equal(0L, aviso.codempleado)
    End Sub

    <Fact>
    Public Sub AvisoProducto_EnterAceptaYEscapeCancela()
        Dim aviso As frmAviso = MostrarAviso(0, "")
        Pulsar(aviso, Keys.Enter)
        Assert.Equal(DialogResult.OK, aviso.DialogResult)

        aviso = MostrarAviso(0, "")
        Pulsar(aviso, Keys.Escape)
        Assert.Equal(DialogResult.Cancel, aviso.DialogResult)
    End Sub

    <Fact>
    Public Sub ConfirmacionEmpleado_DevuelveElEmpleadoPulsado()
        Dim aviso As frmAviso = MostrarAviso(2, "", "Ana", "Luis")
        aviso.cmdAceptar.PerformClick()
        ' With tipo 2, accepting first opens the employee frame and keeps the form open instead of
        ' closing.
        Assert.True(aviso.frEmpleado.Visible)
        Assert.True(aviso.Visible)

        ' The panel holds one button per employee, captioned with its Texto, so the test finds
        ' Luis by caption.
        aviso.panelEmpleados.Controls.Cast(Of Button)().Single(Function(b) b.Text = "Luis").PerformClick()
        Assert.Equal(DialogResult.OK, aviso.DialogResult)
        Assert.Equal(2L, aviso.codempleado)

        ' A later notice over the same global list of employees leaves the closed one alone.
        Dim siguiente As New frmAviso(2, "Aviso", "Leche", 5, 2, New Point(0, 0), New Size(832, 476))
        siguiente.Show()
        siguiente.cmdAceptar.PerformClick()
        siguiente.panelEmpleados.Controls.Cast(Of Button)().Single(Function(b) b.Text = "Ana").PerformClick()
        Assert.Equal(1L, siguiente.codempleado)
        Assert.Equal(2L, aviso.codempleado)
    End Sub

    <Fact>
    Public Sub UnidadesCajaInventario_SegunTipoYEmpresa()
        ' Each case is (tipo, company code, whether txt_UdCI and Label1 show): tipo 2 and 3 show
        ' them with no company code, tipo 0 shows them for the listed codes but not for "70".
        Dim casos = {(0, "", False), (1, "", False), (2, "", True), (3, "", True),
                     (0, "7", True), (0, "10", True), (0, "120", True), (0, "EMPRESA03", True), (0, "70", False)}
        For Each caso In casos
            Dim aviso As frmAviso = MostrarAviso(caso.Item1, caso.Item2)
            Assert.True(caso.Item3 = aviso.txt_UdCI.Visible, $"tipo {caso.Item1}, empresa '{caso.Item2}'")
            Assert.Equal(caso.Item3, aviso.Label1.Visible)
            aviso.Close()
        Next
    End Sub
End Class
