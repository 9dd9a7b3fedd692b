''' <summary>
''' Checks frmAvisoInventario's two-step flow: shown, frAviso2 is visible and tmrAtencion runs, and
''' lblAtencion leaves red for the scheme's letter colour within three seconds; the first Button1
''' press swaps to frAviso1 and stops the timer without closing, the second accepts with OK, and
''' cmd_Salir cancels.
''' </summary>
Public Class frmAvisoInventarioTests

    <Fact>
    Public Sub AvisoInventario_AtencionParpadeaYAceptarEnDosPasos()
        Dim aviso As New frmAvisoInventario()
        aviso.Show()
        Assert.True(aviso.frAviso2.Visible)
        Assert.True(aviso.tmrAtencion.Enabled)
        Dim limite As Date = Now.AddSeconds(3)
        Do While aviso.lblAtencion.ForeColor = Color.Red AndAlso Now < limite
            Application.DoEvents()
        Loop
        Assert.Equal(RutinasComunes.colorear.Obtenercolorletra(), aviso.lblAtencion.ForeColor)

        aviso.Button1.PerformClick()
        Assert.True(aviso.frAviso1.Visible)
        Assert.False(aviso.frAviso2.Visible)
        Assert.False(aviso.tmrAtencion.Enabled)
        Assert.True(aviso.Visible)

        aviso.Button1.PerformClick()
        Assert.Equal(DialogResult.OK, aviso.DialogResult)

        aviso = New frmAvisoInventario()
        aviso.Show()
        aviso.cmd_Salir.PerformClick()
        Assert.Equal(DialogResult.Cancel, aviso.DialogResult)
    End Sub
End Class
