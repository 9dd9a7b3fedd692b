''' <summary>
''' Stand-in for ObjetoPanel of the maker's PanelTactil library, which can't be had here: one item
''' that a PanelTactil shows as a button.
''' </summary>
Public Class ObjetoPanel
    Public Property Valor As Object
    Public Property MostrarImagen As Boolean
    Public Property Texto As String

    Public Event ClickBoton(sender As Object, fila As ObjetoPanel)

    Friend Sub Pulsar(sender As Object)
        RaiseEvent ClickBoton(sender, Me)
    End Sub
End Class
