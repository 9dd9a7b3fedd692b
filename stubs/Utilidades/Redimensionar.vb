''' <summary>
''' Stand-in for Redimensionar of the maker's Utilidades library, which can't be had here. It fits a
''' form designed for one size to another by scaling it and its controls.
''' </summary>
Public Class Redimensionar

    Public Sub ObtenerDimensiones(ByRef ancho As Double, ByRef alto As Double)
        ancho = Screen.PrimaryScreen.Bounds.Width
        alto = Screen.PrimaryScreen.Bounds.Height
    End Sub

    ''' <summary>
    ''' Scales the form and each control's position and size by anchoNuevo / anchoActual and
    ''' altoNuevo / altoActual; with cambiarLetra the fonts scale by the smaller ratio.
    ''' </summary>
    Public Sub CambiarTamaño(formulario As Form, anchoActual As Double, altoActual As Double,
                             anchoNuevo As Double, altoNuevo As Double, cambiarLetra As Boolean)
        Dim rx As Double = anchoNuevo / anchoActual
        Dim ry As Double = altoNuevo / altoActual
        formulario.Size = New Size(CInt(formulario.Width * rx), CInt(formulario.Height * ry))
        Escalar(formulario, rx, ry, cambiarLetra)
    End Sub

    Private Sub Escalar(contenedor As Control, rx As Double, ry As Double, cambiarLetra As Boolean)
        For Each c As Control In contenedor.Controls
            c.SetBounds(CInt(c.Left * rx), CInt(c.Top * ry), CInt(c.Width * rx), CInt(c.Height * ry))
            ' Only controls without children: a container's font would pass on to them twice.
            If cambiarLetra AndAlso c.Controls.Count = 0 Then
                c.Font = New Font(c.Font.FontFamily, CSng(c.Font.Size * Math.Min(rx, ry)), c.Font.Style, c.Font.Unit)
            End If
            Escalar(c, rx, ry, cambiarLetra)
        Next
    End Sub
End Class
