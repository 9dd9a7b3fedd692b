''' <summary>
''' The program's globals, shared by its forms.
''' </summary>
Public Module modGlobales
    Public gColores As Colorear
    ' The colours of frmAviso's designer; the bars, which it shows none of, are black.
    Public gColorFondo As Color = Color.FromArgb(5, 62, 109)
    Public gColorBarras As Color = Color.Black
    Public gColorBotones As Color = Color.FromArgb(187, 183, 183)
    Public gSeparador As String = ""
    Public gCambiarTamaño As New Redimensionar
    ''' <summary>The employees that frmAviso offers; each Valor holds a clsEmpleados.</summary>
    Public gPanelEmpleados As New List(Of ObjetoPanel)
    Public gUsarImagenEmpleados As Boolean
    Public gUsarcodigoEmpresa As String = ""
End Module
