''' <summary>
''' Builds a TITULOSFALTA3DataSet holding one title with every column filled and one with only four
''' columns set. It prints each row's code, title and author, then writes the set with its schema to
''' the file named by the first argument. It reads that file into a new set and reports how many
''' rows came back.
''' </summary>
Module Program
    Sub Main(args As String())
        Dim titulos As New TITULOSFALTA3DataSet
        titulos.TITULOSFALTA3.AddTITULOSFALTA3Row("T001", "Rayuela", "Julio Cortazar", 12, "Sudamericana", 3, "Distribuidora Sur", 7, "Novela", 1,
            24.5F, 15.75F, "9788437604572", "9788437604572", New Date(2024, 3, 1), "978-84-376-0457-2", 1, 2, 0, 1, 32,
            New Date(1963, 6, 28), 1, 1, 0, "", 736, 2, "Primera edicion de bolsillo", CShort(2), New Date(2024, 11, 20),
            New Date(2024, 3, 1), 4, "ANA", New Date(2024, 3, 2), 0, CShort(15))

        Dim titulo As TITULOSFALTA3DataSet.TITULOSFALTA3Row = titulos.TITULOSFALTA3.NewTITULOSFALTA3Row
        titulo.Cod = "T002"
        titulo.Titulo = "Cantar de mio Cid"
        titulo.PrcVta1 = 12.9F
        titulo.FAlta = New Date(2024, 5, 10)
        titulos.TITULOSFALTA3.AddTITULOSFALTA3Row(titulo)

        For Each fila As TITULOSFALTA3DataSet.TITULOSFALTA3Row In titulos.TITULOSFALTA3
            ' Unset columns hold null, and their typed properties throw when read, so IsAutorNull
            ' is checked first.
            Dim autor As String = If(fila.IsAutorNull, "(sin autor)", fila.Autor)
            Console.WriteLine("{0}  {1}  {2}", fila.Cod, fila.Titulo, autor)
        Next

        ' WriteSchema stores the schema next to the data, so ReadXml can restore the typed columns
        ' in the new set.
        titulos.WriteXml(args(0), Data.XmlWriteMode.WriteSchema)
        Dim leidos As New TITULOSFALTA3DataSet
        leidos.ReadXml(args(0))
        Console.WriteLine("{0} titles read back from {1}", leidos.TITULOSFALTA3.Count, args(0))
    End Sub
End Module
