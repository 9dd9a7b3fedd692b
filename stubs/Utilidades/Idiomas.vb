''' <summary>
''' Stand-in for Idiomas of the maker's Utilidades library, which can't be had here. The product reads
''' its translations from its database, which is not here either, so TraducirFormulario leaves the
''' form's texts as they are.
''' </summary>
Public Class Idiomas

    Public Sub TraducirFormulario(usuario As String, formulario As Form)
    End Sub
End Class
