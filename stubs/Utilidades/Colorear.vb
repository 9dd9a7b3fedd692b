''' <summary>
''' Stand-in for Colorear of the maker's Utilidades library, which can't be had here. It keeps one
''' colour scheme and applies it to a form and the controls inside it.
''' </summary>
Public Class Colorear
    ' The default scheme: the colours of frmAvisoInventario's designer.
    Private colorFondo As Color = Color.FromArgb(64, 64, 64)
    Private colorBarras As Color = SystemColors.ControlText
    Private colorBotones As Color = Color.FromArgb(224, 224, 224)
    Private colorLetra As Color = Color.WhiteSmoke

    Public Sub New(fondo As Color, barras As Color, botones As Color, clave As String)
        colorFondo = fondo
        colorBarras = barras
        colorBotones = botones
    End Sub

    ''' <summary>
    ''' The product reads the scheme saved under clave from its database; there is no database here,
    ''' so the default scheme stays.
    ''' </summary>
    Public Sub New(usuario As String, conexion As String, proyectoConexion As String, clave As String)
    End Sub

    Public Sub ColorearFormulario(formulario As Form)
        formulario.BackColor = colorFondo
        ColorearControles(formulario)
    End Sub

    Friend Sub ColorearControles(contenedor As Control)
        For Each c As Control In contenedor.Controls
            If TypeOf c Is Panel Then c.BackColor = colorFondo
            If TypeOf c Is Button Then c.BackColor = colorBotones
            If TypeOf c Is Label Then c.ForeColor = colorLetra
            ColorearControles(c)
        Next
    End Sub

    Public Function ObtenerColor_Barras() As Color
        Return colorBarras
    End Function

    Public Function Obtenercolorletra() As Color
        Return colorLetra
    End Function
End Class
