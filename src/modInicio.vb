''' <summary>
''' The start: shows the dialog that the arguments name and prints what it returns.
''' </summary>
Module modInicio

    Sub Main(args As String())
        ' Only "inventario" takes one optional extra argument, the language; any other verb or
        ' argument count falls through to the usage text.
        If args.Length >= 1 AndAlso args.Length <= 2 AndAlso args(0) = "inventario" Then
            If args.Length = 2 Then Idioma_Actual = args(1)
            Console.WriteLine(New frmAvisoInventario().ShowDialog().ToString())
        ElseIf args.Length >= 6 AndAlso args(0) = "aviso" Then
            ' The first six arguments are the verb and frmAviso's five values; after them may come
            ' a company code and then code=name pairs.
            Dim resto As List(Of String) = args.Skip(6).ToList()
            ' A company code is recognised only as the first extra argument without "=", so one
            ' containing "=" would be read as an employee.
            If resto.Count > 0 AndAlso Not resto(0).Contains("=") Then
                gUsarcodigoEmpresa = resto(0)
                resto.RemoveAt(0)
            End If
            For Each empleado As String In resto
                ' Splitting at most in two keeps later "=" in the name, e.g. "12=Ana=B" gives code
                ' 12 and name "Ana=B".
                Dim partes() As String = empleado.Split(New Char() {"="c}, 2)
                gPanelEmpleados.Add(New ObjetoPanel With {.Texto = partes(1),
                                    .Valor = New clsEmpleados With {.Codigo = CLng(partes(0))}})
            Next
            ' 832 x 476 is the size frmAviso is designed at.
            Dim aviso As New frmAviso(CInt(args(1)), args(2), args(3), CDbl(args(4)), CDbl(args(5)),
                                      New Point(0, 0), New Size(832, 476))
            ' Prints the dialog result and the chosen employee's code, e.g. "OK 2", or "Cancel 0"
            ' when cancelled.
            Console.WriteLine(aviso.ShowDialog().ToString() & " " & aviso.codempleado)
        Else
            Console.WriteLine("mono Stock.exe inventario [idioma]")
            Console.WriteLine("mono Stock.exe aviso tipo titulo producto cantidad cantidadCI [codigoEmpresa] [codigo=nombre ...]")
        End If
    End Sub
End Module
