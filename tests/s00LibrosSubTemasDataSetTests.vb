''' <summary>
''' These xUnit tests check the typed data set. They cover column names, types and order, row adding
''' and indexing, and the null setters and checks that make reads throw a StrongTypingException
''' naming the column. They also check typed events on add and remove, and that Clone and Copy
''' return typed classes, with Clone keeping the serialization mode but no rows. Filled builds a
''' two-row set in a given schema mode, the second row carrying a time of day. AssertFilled checks
''' those rows after XmlSerializer, BinaryFormatter and file round trips. Repeated schema
''' registration must leave only one schema.
''' </summary>
Public Class s00LibrosSubTemasDataSetTests

    Private Shared ReadOnly Modes As SchemaSerializationMode() = {SchemaSerializationMode.IncludeSchema, SchemaSerializationMode.ExcludeSchema}

    Private Shared Function Filled(mode As SchemaSerializationMode) As s00LibrosSubTemasDataSet
        Dim ds As New s00LibrosSubTemasDataSet()
        ds.SchemaSerializationMode = mode
        ds.s00LibrosSubTemas.Adds00LibrosSubTemasRow(1, 10, "Álgebra", #1/2/2026#, 3, "ana")
        ds.s00LibrosSubTemas.Adds00LibrosSubTemasRow(2, 20, "Geometría", #3/4/2026 10:30#, 5, "luis")
        Return ds
    End Function

    Private Shared Sub AssertFilled(ds As s00LibrosSubTemasDataSet)
        Dim table = ds.s00LibrosSubTemas
        Assert.NotNull(table)
        Assert.NotNull(table.CodSubColumn)
        Assert.Equal(2, table.Count)
        Dim row = table(1)
        Assert.Equal((2, CShort(20), "Geometría", #3/4/2026 10:30#, CByte(5), "luis"), (row.CodSub, row.nTema, row.cDescrip, row.FeGr, row.SucGr, row.OpeGr))
        Assert.Equal("Álgebra", table(0).cDescrip)
    End Sub

    <Fact>
    Public Sub J1_Create_HoldsTheTypedTableWithItsColumns()
        Dim table = New s00LibrosSubTemasDataSet().s00LibrosSubTemas
        Dim columns = table.Columns.Cast(Of DataColumn)().ToArray()
        Assert.Equal({"CodSub", "nTema", "cDescrip", "FeGr", "SucGr", "OpeGr"}, columns.Select(Function(c) c.ColumnName))
        Assert.Equal({GetType(Integer), GetType(Short), GetType(String), GetType(Date), GetType(Byte), GetType(String)}, columns.Select(Function(c) c.DataType))
        Assert.Equal({table.CodSubColumn, table.nTemaColumn, table.cDescripColumn, table.FeGrColumn, table.SucGrColumn, table.OpeGrColumn}, columns)
    End Sub

    <Fact>
    Public Sub J2_AddAndReadRows()
        Dim table = Filled(SchemaSerializationMode.IncludeSchema).s00LibrosSubTemas
        Dim row = table.News00LibrosSubTemasRow()
        row.CodSub = 3
        row.nTema = 30
        row.cDescrip = "Cálculo"
        row.FeGr = #5/6/2026#
        row.SucGr = 7
        row.OpeGr = "eva"
        table.Adds00LibrosSubTemasRow(row)
        Assert.Equal(3, table.Count)
        Assert.Same(row, table(2))
        Assert.Equal((3, CShort(30), "Cálculo", #5/6/2026#, CByte(7), "eva"), (row.CodSub, row.nTema, row.cDescrip, row.FeGr, row.SucGr, row.OpeGr))
        Dim first = table(0)
        Assert.Equal((1, CShort(10), "Álgebra", #1/2/2026#, CByte(3), "ana"), (first.CodSub, first.nTema, first.cDescrip, first.FeGr, first.SucGr, first.OpeGr))
        Dim codes As New List(Of Integer)
        For Each subTema As s00LibrosSubTemasDataSet.s00LibrosSubTemasRow In table
            codes.Add(subTema.CodSub)
        Next
        Assert.Equal({1, 2, 3}, codes)
    End Sub

    <Fact>
    Public Sub J3_NullColumns_ThrowStrongTypingExceptionNamingTheColumn()
        Dim row = Filled(SchemaSerializationMode.IncludeSchema).s00LibrosSubTemas(0)
        Dim columns = {
            ("CodSub", New Action(AddressOf row.SetCodSubNull), New Func(Of Boolean)(AddressOf row.IsCodSubNull), New Func(Of Object)(Function() row.CodSub)),
            ("nTema", New Action(AddressOf row.SetnTemaNull), New Func(Of Boolean)(AddressOf row.IsnTemaNull), New Func(Of Object)(Function() row.nTema)),
            ("cDescrip", New Action(AddressOf row.SetcDescripNull), New Func(Of Boolean)(AddressOf row.IscDescripNull), New Func(Of Object)(Function() row.cDescrip)),
            ("FeGr", New Action(AddressOf row.SetFeGrNull), New Func(Of Boolean)(AddressOf row.IsFeGrNull), New Func(Of Object)(Function() row.FeGr)),
            ("SucGr", New Action(AddressOf row.SetSucGrNull), New Func(Of Boolean)(AddressOf row.IsSucGrNull), New Func(Of Object)(Function() row.SucGr)),
            ("OpeGr", New Action(AddressOf row.SetOpeGrNull), New Func(Of Boolean)(AddressOf row.IsOpeGrNull), New Func(Of Object)(Function() row.OpeGr))}
        For Each column In columns
            Assert.False(column.Item3())
            column.Item2()
            Assert.True(column.Item3())
            Dim ex = Assert.Throws(Of StrongTypingException)(column.Item4)
            Assert.Contains("'" & column.Item1 & "'", ex.Message)
        Next
    End Sub

    <Fact>
    Public Sub J4_RemoveRows_RaisesTypedRowEvents()
        Dim table = New s00LibrosSubTemasDataSet().s00LibrosSubTemas
        Dim seen As New List(Of (String, s00LibrosSubTemasDataSet.s00LibrosSubTemasRow, DataRowAction))
        AddHandler table.s00LibrosSubTemasRowChanging, Sub(s, e) seen.Add(("Changing", e.Row, e.Action))
        AddHandler table.s00LibrosSubTemasRowChanged, Sub(s, e) seen.Add(("Changed", e.Row, e.Action))
        AddHandler table.s00LibrosSubTemasRowDeleting, Sub(s, e) seen.Add(("Deleting", e.Row, e.Action))
        AddHandler table.s00LibrosSubTemasRowDeleted, Sub(s, e) seen.Add(("Deleted", e.Row, e.Action))
        Dim row = table.Adds00LibrosSubTemasRow(1, 10, "Álgebra", #1/2/2026#, 3, "ana")
        table.Removes00LibrosSubTemasRow(row)
        Assert.Equal(0, table.Count)
        Assert.Equal({("Changing", row, DataRowAction.Add), ("Changed", row, DataRowAction.Add),
                      ("Deleting", row, DataRowAction.Delete), ("Deleted", row, DataRowAction.Delete)}, seen)
    End Sub

    <Fact>
    Public Sub J5_CloneAndCopy_GiveTheTypedClasses()
        Dim ds = Filled(SchemaSerializationMode.ExcludeSchema)
        Dim clone = Assert.IsType(Of s00LibrosSubTemasDataSet)(ds.Clone())
        Assert.NotNull(clone.s00LibrosSubTemas.CodSubColumn)
        Assert.Equal(0, clone.s00LibrosSubTemas.Count)
        Assert.Equal(SchemaSerializationMode.ExcludeSchema, clone.SchemaSerializationMode)
        AssertFilled(Assert.IsType(Of s00LibrosSubTemasDataSet)(ds.Copy()))
        Dim tableClone = Assert.IsType(Of s00LibrosSubTemasDataSet.s00LibrosSubTemasDataTable)(ds.s00LibrosSubTemas.Clone())
        Assert.NotNull(tableClone.CodSubColumn)
        Assert.Equal(0, tableClone.Count)
        Dim tableCopy = Assert.IsType(Of s00LibrosSubTemasDataSet.s00LibrosSubTemasDataTable)(ds.s00LibrosSubTemas.Copy())
        Assert.Equal("Geometría", tableCopy(1).cDescrip)
    End Sub

    <Fact>
    Public Sub J6_Xml_KeepsRowsAndAddsTheSchemaOnce()
        Dim serializer As New XmlSerializer(GetType(s00LibrosSubTemasDataSet))
        For Each mode In Modes
            Dim writer As New StringWriter()
            serializer.Serialize(writer, Filled(mode))
            AssertFilled(serializer.Deserialize(New StringReader(writer.ToString())))
        Next

        Dim path = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString() & ".xml")
        Try
            Filled(SchemaSerializationMode.IncludeSchema).WriteXml(path)
            Dim back As New s00LibrosSubTemasDataSet()
            back.ReadXml(path)
            AssertFilled(back)
        Finally
            File.Delete(path)
        End Try

        Dim schemas As New XmlSchemaSet()
        s00LibrosSubTemasDataSet.GetTypedDataSetSchema(schemas)
        s00LibrosSubTemasDataSet.s00LibrosSubTemasDataTable.GetTypedTableSchema(schemas)
        s00LibrosSubTemasDataSet.GetTypedDataSetSchema(schemas)
        Assert.Equal(1, schemas.Count)
        Assert.True(schemas.Contains("http://tempuri.org/s00LibrosSubTemasDataSet.xsd"))
    End Sub

    <Fact>
    Public Sub J7_BinaryFormatter_RoundTripsTheTypedDataSet()
        Dim formatter As New BinaryFormatter()
        For Each mode In Modes
            Dim stream As New MemoryStream()
            formatter.Serialize(stream, Filled(mode))
            stream.Position = 0
            AssertFilled(formatter.Deserialize(stream))
        Next
    End Sub
End Class
