''' <summary>
''' Stand-in for the maker's touch-panel control, which can't be had here. It shows a list of
''' ObjetoPanel a page at a time, as NumFilasPanelInterno x NumColumnasPanelInterno buttons captioned
''' with their Texto; pressing one raises that item's ClickBoton, and arrows page through the list.
''' </summary>
Public Class PanelTactil
    Inherits UserControl

    Public Property ColorActivado As Boolean
    Public Property ColorVisible As Boolean
    Public Property MovimientoActivado As Boolean
    Public Property MovimientoVisible As Boolean
    Public Property ColorFondoPanel As Color
    Public Property FlechaIzqVisible As Boolean
    Public Property FlechaDerVisible As Boolean
    Public Property NumFilasPanelInterno As Integer = 1
    Public Property NumColumnasPanelInterno As Integer = 1

    Private lista As New List(Of ObjetoPanel)
    Private pagina As Integer

    Public Sub MostrarLista(lista As List(Of ObjetoPanel))
        Me.lista = lista
        pagina = 0
        MostrarPagina()
    End Sub

    Private Sub MostrarPagina()
        Do While Controls.Count > 0
            Controls(0).Dispose()
        Loop
        BackColor = ColorFondoPanel
        Dim porPagina As Integer = NumFilasPanelInterno * NumColumnasPanelInterno
        ' With more items than fit, the last row holds the arrows.
        Dim conFlechas As Boolean = lista.Count > porPagina
        Dim ancho As Integer = Width \ NumColumnasPanelInterno
        Dim alto As Integer = Height \ (NumFilasPanelInterno + If(conFlechas, 1, 0))
        For i As Integer = 0 To Math.Min(porPagina, lista.Count - pagina * porPagina) - 1
            Dim fila As ObjetoPanel = lista(pagina * porPagina + i)
            Dim boton As New Button With {.Text = fila.Texto,
                .Bounds = New Rectangle((i Mod NumColumnasPanelInterno) * ancho, (i \ NumColumnasPanelInterno) * alto, ancho, alto)}
            AddHandler boton.Click, Sub(sender, e) fila.Pulsar(sender)
            Controls.Add(boton)
        Next
        If conFlechas Then
            AgregarFlecha("<", 0, alto, FlechaIzqVisible AndAlso pagina > 0, -1)
            AgregarFlecha(">", Width \ 2, alto, FlechaDerVisible AndAlso (pagina + 1) * porPagina < lista.Count, 1)
        End If
    End Sub

    Private Sub AgregarFlecha(texto As String, izquierda As Integer, alto As Integer, visible As Boolean, paso As Integer)
        Dim flecha As New Button With {.Text = texto, .Visible = visible,
            .Bounds = New Rectangle(izquierda, NumFilasPanelInterno * alto, Width \ 2, alto)}
        AddHandler flecha.Click, Sub()
                                     pagina += paso
                                     MostrarPagina()
                                 End Sub
        Controls.Add(flecha)
    End Sub
End Class
