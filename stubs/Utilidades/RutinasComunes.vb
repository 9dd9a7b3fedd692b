''' <summary>
''' Stand-in for RutinasComunes of the maker's Utilidades library, which can't be had here: the
''' connection settings, language and shared helpers that the product's forms use.
''' </summary>
Public Module RutinasComunes
    Public usuario_conexion As String = ""
    Public CONEXION_STRING As String = ""
    Public PROYECTO_CONEXION_STRING As String = ""
    Public colorear As Colorear
    Public redimensionar As New Redimensionar
    Public Idioma As Idiomas
    Public Idioma_Actual As String = "Español"

    ''' <summary>
    ''' Colours the controls inside the container with colorear's scheme.
    ''' </summary>
    Public Sub ColorearControles(contenedor As Control)
        colorear.ColorearControles(contenedor)
    End Sub
End Module
