''' <summary>
''' An employee reduced to its numeric code, stored as ObjetoPanel.Valor.
''' </summary>
Public Class clsEmpleados
    Public Property Codigo As Long
End Class
