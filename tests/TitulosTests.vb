''' <summary>
''' Tests the TITULOSFALTA3DataSet typed set and its TITULOSFALTA3 table under xUnit: adding rows,
''' null handling, removal, row events, and round trips through XML files, XmlSerializer,
''' BinaryFormatter, Clone and Copy. Each test builds a fresh set or table, so no state is shared
''' between tests. Most of them fill one row through AddFullTitle and check chosen columns
''' afterwards.
''' </summary>
Public Class TitulosTests
    ' One title with a different value in every column, so that a swapped column or type shows.
    Private Shared Function AddFullTitle(table As TITULOSFALTA3DataSet.TITULOSFALTA3DataTable) As TITULOSFALTA3DataSet.TITULOSFALTA3Row
        ' The arguments follow AddTITULOSFALTA3Row's column order, and the CByte and CShort
        ' conversions match those columns' types. The first test reads this same list back.
        Return table.AddTITULOSFALTA3Row("T001", "Rayuela", "Julio Cortazar", 11, "Sudamericana", 12, "Distribuidora Sur", 13, "Novela", 14,
            24.5F, 15.75F, "9788437604572", "7790001", New Date(2024, 3, 1), "978-84-376", 15, 16, 17, CByte(18), 19,
            New Date(1963, 6, 28), 20, 21, 22, "Tomo", 736, CByte(23), "Bolsillo", CShort(24), New Date(2024, 11, 20),
            New Date(2024, 3, 2), CByte(25), "ANA", New Date(2024, 3, 3), CByte(26), CShort(27))
    End Function

    <Fact>
    Public Sub AddedTitlesKeepEveryValueAndAreListed()
        Dim titulos As New TITULOSFALTA3DataSet
        Dim table = titulos.TITULOSFALTA3
        Dim r = AddFullTitle(table)
        ' Equal on Object arrays compares the boxed values, and a boxed Integer 18 is not equal to
        ' a boxed Byte 18. This check therefore also pins each property's type, not just its
        ' value.
        Assert.Equal(New Object() {"T001", "Rayuela", "Julio Cortazar", 11, "Sudamericana", 12, "Distribuidora Sur", 13, "Novela", 14,
            24.5F, 15.75F, "9788437604572", "7790001", New Date(2024, 3, 1), "978-84-376", 15, 16, 17, CByte(18), 19,
            New Date(1963, 6, 28), 20, 21, 22, "Tomo", 736, CByte(23), "Bolsillo", CShort(24), New Date(2024, 11, 20),
            New Date(2024, 3, 2), CByte(25), "ANA", New Date(2024, 3, 3), CByte(26), CShort(27)},
            New Object() {r.Cod, r.Titulo, r.Autor, r.nEditorial, r.rEditorial, r.nProv, r.rProv, r.nTema, r.rTema, r.CodSub,
            r.PrcVta1, r.PrcComp, r.ISBN, r.CodBarra, r.FAlta, r.ISBNg, r.ModoStock, r.nTipoArt, r.nAdicional, r.dePeso, r.nPaisOrigen,
            r.FEdicion, r.nEstado, r.Idioma, r.nParte, r.rParte, r.Paginas, r.Encuad, r.Comentario, r.StkMin, r.FUltVta,
            r.FeGr, r.SucGr, r.OpeGr, r.Fingreso, r.nControl, r.nUbi})

        ' Only the columns set below get values; all the others stay null.
        Dim second = table.NewTITULOSFALTA3Row
        second.Cod = "T002"
        second.Titulo = "Cantar de mio Cid"
        second.PrcVta1 = 12.9F
        table.AddTITULOSFALTA3Row(second)

        Assert.Equal(2, table.Count)
        ' The indexer returns the very row object that was added, in insertion order.
        Assert.Same(second, table(1))
        Dim cods As New List(Of String)
        For Each fila As TITULOSFALTA3DataSet.TITULOSFALTA3Row In table
            cods.Add(fila.Cod)
        Next
        Assert.Equal({"T001", "T002"}, cods)
    End Sub

    <Fact>
    Public Sub NullFieldsAreReportedAndSet()
        Dim table = New TITULOSFALTA3DataSet().TITULOSFALTA3
        Dim sinAutor = table.NewTITULOSFALTA3Row
        sinAutor.Cod = "T002"
        table.AddTITULOSFALTA3Row(sinAutor)
        Assert.True(sinAutor.IsAutorNull)
        ' Reading a null column through its typed property throws StrongTypingException naming the
        ' column, so callers must test IsAutorNull first.
        Dim e = Assert.Throws(Of StrongTypingException)(Function() sinAutor.Autor)
        Assert.Contains("'Autor'", e.Message)

        Dim r = AddFullTitle(table)
        Assert.False(r.IsPrcVta1Null)
        r.SetPrcVta1Null()
        Assert.True(r.IsPrcVta1Null)
    End Sub

    <Fact>
    Public Sub RemovedTitleLeavesTheTable()
        Dim table = New TITULOSFALTA3DataSet().TITULOSFALTA3
        Dim r = AddFullTitle(table)
        table.RemoveTITULOSFALTA3Row(r)
        Assert.Equal(0, table.Count)
    End Sub

    <Fact>
    Public Sub RowEventsCarryTheTypedRowAndAction()
        Dim table = New TITULOSFALTA3DataSet().TITULOSFALTA3
        Dim heard As New List(Of (String, DataRowAction, TITULOSFALTA3DataSet.TITULOSFALTA3Row))
        ' Each handler logs the event, its action and the typed e.Row. The assertion can then
        ' check the firing order and that every event hands back the same row object.
        AddHandler table.TITULOSFALTA3RowChanging, Sub(s, e) heard.Add(("Changing", e.Action, e.Row))
        AddHandler table.TITULOSFALTA3RowChanged, Sub(s, e) heard.Add(("Changed", e.Action, e.Row))
        AddHandler table.TITULOSFALTA3RowDeleting, Sub(s, e) heard.Add(("Deleting", e.Action, e.Row))
        AddHandler table.TITULOSFALTA3RowDeleted, Sub(s, e) heard.Add(("Deleted", e.Action, e.Row))

        Dim r = AddFullTitle(table)
        r.Titulo = "Rayuela (bolsillo)"
        r.Delete()

        ' Adding fires Changing then Changed with Add, assigning Titulo fires both with Change,
        ' and Delete fires Deleting then Deleted with Delete, giving six entries.
        Assert.Equal({("Changing", DataRowAction.Add, r), ("Changed", DataRowAction.Add, r),
            ("Changing", DataRowAction.Change, r), ("Changed", DataRowAction.Change, r),
            ("Deleting", DataRowAction.Delete, r), ("Deleted", DataRowAction.Delete, r)}, heard)
    End Sub

    <Fact>
    Public Sub XmlFileBringsTheTypedValuesBack()
        Dim titulos As New TITULOSFALTA3DataSet
        AddFullTitle(titulos.TITULOSFALTA3)
        ' GetTempFileName already creates the file, and the Finally block deletes it even when an
        ' assertion fails.
        Dim path = IO.Path.GetTempFileName()
        Try
            ' The schema written with the data lets ReadXml restore typed values. The assertions
            ' sample a string, a Date, a Single and a Byte column.
            titulos.WriteXml(path, XmlWriteMode.WriteSchema)
            Dim leidos As New TITULOSFALTA3DataSet
            leidos.ReadXml(path)
            Dim r = leidos.TITULOSFALTA3(0)
            Assert.Equal("Rayuela", r.Titulo)
            Assert.Equal(New Date(2024, 3, 1), r.FAlta)
            Assert.Equal(24.5F, r.PrcVta1)
            Assert.Equal(CByte(18), r.dePeso)
        Finally
            IO.File.Delete(path)
        End Try
    End Sub

    ''' <summary>
    ''' Serializes the value to an in-memory string and deserializes it from a reader over that
    ''' string, returning a new object of the same type.
    ''' </summary>
    Private Shared Function ThroughXmlSerializer(Of T)(value As T) As T
        Dim serializer As New Xml.Serialization.XmlSerializer(GetType(T))
        Dim writer As New IO.StringWriter
        serializer.Serialize(writer, value)
        Return CType(serializer.Deserialize(New IO.StringReader(writer.ToString)), T)
    End Function

    <Fact>
    Public Sub XmlSerializerCarriesSetAndTableWithTheirSchema()
        Dim titulos As New TITULOSFALTA3DataSet
        AddFullTitle(titulos.TITULOSFALTA3)
        Assert.Equal("Rayuela", ThroughXmlSerializer(titulos).TITULOSFALTA3(0).Titulo)
        ' With ExcludeSchema the serialized form leaves the schema out, and the typed set is still
        ' expected to come back with its rows.
        titulos.SchemaSerializationMode = SchemaSerializationMode.ExcludeSchema
        Assert.Equal("Rayuela", ThroughXmlSerializer(titulos).TITULOSFALTA3(0).Titulo)

        Dim table As New TITULOSFALTA3DataSet.TITULOSFALTA3DataTable
        AddFullTitle(table)
        Assert.Equal(New Date(1963, 6, 28), ThroughXmlSerializer(table)(0).FEdicion)

        Dim schemas As New Xml.Schema.XmlSchemaSet
        ' Calling GetTypedDataSetSchema twice into one XmlSchemaSet must leave a single schema,
        ' and GetTypedTableSchema must reuse it rather than add another.
        TITULOSFALTA3DataSet.GetTypedDataSetSchema(schemas)
        TITULOSFALTA3DataSet.GetTypedDataSetSchema(schemas)
        Assert.Equal(1, schemas.Count)
        Dim tableType = TITULOSFALTA3DataSet.TITULOSFALTA3DataTable.GetTypedTableSchema(schemas)
        Assert.Equal(1, schemas.Count)
        ' The table's schema type carries a tableTypeName attribute fixed to the typed table's
        ' class name.
        Assert.Contains(tableType.Attributes.Cast(Of Xml.Schema.XmlSchemaAttribute),
            Function(a) a.Name = "tableTypeName" AndAlso a.FixedValue = "TITULOSFALTA3DataTable")
    End Sub

    <Theory>
    <InlineData(SchemaSerializationMode.IncludeSchema)>
    <InlineData(SchemaSerializationMode.ExcludeSchema)>
    Public Sub BinaryFormatterRoundTripKeepsRows(mode As SchemaSerializationMode)
        Dim titulos As New TITULOSFALTA3DataSet
        titulos.SchemaSerializationMode = mode
        AddFullTitle(titulos.TITULOSFALTA3)
#Disable Warning SYSLIB0011
        Dim formatter As New Runtime.Serialization.Formatters.Binary.BinaryFormatter
        Dim stream As New IO.MemoryStream
        formatter.Serialize(stream, titulos)
        ' Rewinding is needed because Serialize leaves the position at the end of the written
        ' data.
        stream.Position = 0
        Dim copia = CType(formatter.Deserialize(stream), TITULOSFALTA3DataSet)
#Enable Warning SYSLIB0011
        Assert.Equal(1, copia.TITULOSFALTA3.Count)
        Assert.Equal(CShort(27), copia.TITULOSFALTA3(0).nUbi)
    End Sub

    <Fact>
    Public Sub CloneAndCopyStayTypedAndRemovingTheTableClearsIt()
        Dim titulos As New TITULOSFALTA3DataSet
        AddFullTitle(titulos.TITULOSFALTA3)
        titulos.SchemaSerializationMode = SchemaSerializationMode.ExcludeSchema

        ' Clone keeps the typed class, the table and SchemaSerializationMode but no rows, while
        ' Copy also carries the rows.
        Dim clon = Assert.IsType(Of TITULOSFALTA3DataSet)(titulos.Clone)
        Assert.Equal(SchemaSerializationMode.ExcludeSchema, clon.SchemaSerializationMode)
        Assert.NotNull(clon.TITULOSFALTA3)
        Assert.Equal(0, clon.TITULOSFALTA3.Count)
        Assert.Equal("Rayuela", CType(titulos.Copy, TITULOSFALTA3DataSet).TITULOSFALTA3(0).Titulo)
        Assert.IsType(Of TITULOSFALTA3DataSet.TITULOSFALTA3DataTable)(titulos.TITULOSFALTA3.Copy)

        ' Removing the table through the untyped Tables collection also sets the typed
        ' TITULOSFALTA3 property to Nothing.
        titulos.Tables.Remove("TITULOSFALTA3")
        Assert.Null(titulos.TITULOSFALTA3)
    End Sub
End Class
