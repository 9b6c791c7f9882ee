''' <summary>
''' xUnit tests that exercise the typed detail set: its schema, key and null constraints, lookup,
''' null flags, row events, cloning, and three serialization routes. Each test builds its own
''' fixture through SetWithTwoLines, so no test shares state with another. Lines flattens rows into
''' comparable strings, which lets round-trip tests compare contents instead of object identity.
''' FormatterRoundTrip pushes any value through a BinaryFormatter in memory.
''' </summary>
Public Class AuditoriasDetalleDataSetTests

    ''' <summary>
    ''' The first row is added by values with price 12.5. The second comes from
    ''' NewAuditoriasDetalleRow and never has PrecioVenta assigned, so that field stays DBNull.
    ''' </summary>
    Private Shared Function SetWithTwoLines() As AuditoriasDetalleDataSet
        Dim ds As New AuditoriasDetalleDataSet()
        ds.AuditoriasDetalle.AddAuditoriasDetalleRow(Guid.NewGuid(), Guid.NewGuid(), Guid.NewGuid(), 3, 12.5D)
        Dim withoutPrice = ds.AuditoriasDetalle.NewAuditoriasDetalleRow()
        withoutPrice.ID = Guid.NewGuid()
        ' Reusing row 0's Auditoria_Id puts both lines under the same audit, which
        ' AddsLinesByValuesAndByTypedRow checks.
        withoutPrice.Auditoria_Id = ds.AuditoriasDetalle(0).Auditoria_Id
        withoutPrice.Titulo_Id = Guid.NewGuid()
        withoutPrice.Cantidad = 1
        ds.AuditoriasDetalle.AddAuditoriasDetalleRow(withoutPrice)
        Return ds
    End Function

    ''' <summary>
    ''' Each row becomes its ItemArray joined by "|" in column order. Two tables therefore compare
    ''' equal only when their rows hold the same values in the same order, and a DBNull price shows
    ''' up as an empty field.
    ''' </summary>
    Private Shared Function Lines(ds As AuditoriasDetalleDataSet) As String()
        Return ds.AuditoriasDetalle.Cast(Of DataRow)().Select(Function(r) String.Join("|", r.ItemArray)).ToArray()
    End Function

    Private Shared Function FormatterRoundTrip(Of T)(value As T) As T
        Dim formatter As New BinaryFormatter()
        Dim stream As New MemoryStream()
        formatter.Serialize(stream, value)
        ' The stream must be rewound before Deserialize, because reading would otherwise start
        ' after the data just written.
        stream.Position = 0
        Return CType(formatter.Deserialize(stream), T)
    End Function

    <Fact>
    Public Sub NewSetHoldsTheTypedTable()
        Dim table = New AuditoriasDetalleDataSet().AuditoriasDetalle
        Dim columns = table.Columns.Cast(Of DataColumn)()
        ' The assertions compare sequences, so column order is checked as well as names and types.
        Assert.Equal({"ID", "Auditoria_Id", "Titulo_Id", "Cantidad", "PrecioVenta"}, columns.Select(Function(c) c.ColumnName))
        Assert.Equal({GetType(Guid), GetType(Guid), GetType(Guid), GetType(Integer), GetType(Decimal)}, columns.Select(Function(c) c.DataType))
        Assert.Equal({"ID", "Auditoria Id", "Titulo Id", "Cantidad", "Precio Venta"}, columns.Select(Function(c) c.Caption))
        ' ID alone forms the primary key, and both FindByID and the duplicate-ID
        ' ConstraintException below rely on it.
        Assert.Equal({table.IDColumn}, table.PrimaryKey)
    End Sub

    <Fact>
    Public Sub AddsLinesByValuesAndByTypedRow()
        Dim table = SetWithTwoLines().AuditoriasDetalle
        Assert.Equal(2, table.Count)
        Assert.Equal(12.5D, table(0).PrecioVenta)
        Assert.Equal(1, table(1).Cantidad)
        Assert.Equal(table(0).Auditoria_Id, table(1).Auditoria_Id)
    End Sub

    <Fact>
    Public Sub RefusesRepeatedIdAndMissingAuditoriaOrTitulo()
        Dim table = New AuditoriasDetalleDataSet().AuditoriasDetalle
        Dim id = table.AddAuditoriasDetalleRow(Guid.NewGuid(), Guid.NewGuid(), Guid.NewGuid(), 1, 1D).ID
        Assert.Throws(Of ConstraintException)(Sub() table.AddAuditoriasDetalleRow(id, Guid.NewGuid(), Guid.NewGuid(), 2, 2D))
        Dim noAuditoria = table.NewAuditoriasDetalleRow()
        noAuditoria.ID = Guid.NewGuid()
        noAuditoria.Titulo_Id = Guid.NewGuid()
        ' Cantidad and PrecioVenta are unset here too, and the null-flag test shows those may be
        ' DBNull. The refusal therefore comes from the missing Auditoria_Id.
        Assert.Throws(Of NoNullAllowedException)(Sub() table.AddAuditoriasDetalleRow(noAuditoria))
        Dim noTitulo = table.NewAuditoriasDetalleRow()
        noTitulo.ID = Guid.NewGuid()
        noTitulo.Auditoria_Id = Guid.NewGuid()
        Assert.Throws(Of NoNullAllowedException)(Sub() table.AddAuditoriasDetalleRow(noTitulo))
        ' None of the three refused adds leaves a row behind.
        Assert.Equal(1, table.Count)
    End Sub

    <Fact>
    Public Sub FindsAndListsLines()
        Dim table = SetWithTwoLines().AuditoriasDetalle
        ' FindByID returns the stored row instance itself. An unknown Guid yields Nothing instead
        ' of throwing.
        Assert.Same(table(1), table.FindByID(table(1).ID))
        Assert.Null(table.FindByID(Guid.NewGuid()))
        Dim listed As New List(Of AuditoriasDetalleDataSet.AuditoriasDetalleRow)
        ' Enumerating the table yields its rows in insertion order.
        For Each row As AuditoriasDetalleDataSet.AuditoriasDetalleRow In table
            listed.Add(row)
        Next
        Assert.Equal({table(0), table(1)}, listed)
    End Sub

    <Fact>
    Public Sub NullQuantityAndPriceAreFlaggedAndCannotBeRead()
        Dim row = SetWithTwoLines().AuditoriasDetalle(0)
        ' Fixture row 0 was added with both values, so neither flag is set yet.
        Assert.False(row.IsCantidadNull() OrElse row.IsPrecioVentaNull())
        row.SetCantidadNull()
        row.SetPrecioVentaNull()
        Assert.True(row.IsCantidadNull() AndAlso row.IsPrecioVentaNull())
        ' Reading a DBNull column through its typed property throws StrongTypingException, so
        ' callers must test IsCantidadNull or IsPrecioVentaNull first, as Program does.
        Assert.Equal("The value for column 'Cantidad' in table 'AuditoriasDetalle' is DBNull.",
                     Assert.Throws(Of StrongTypingException)(Function() row.Cantidad).Message)
        Assert.Equal("The value for column 'PrecioVenta' in table 'AuditoriasDetalle' is DBNull.",
                     Assert.Throws(Of StrongTypingException)(Function() row.PrecioVenta).Message)
    End Sub

    <Fact>
    Public Sub RemovesLine()
        Dim table = SetWithTwoLines().AuditoriasDetalle
        Dim id = table(0).ID
        ' RemoveAuditoriasDetalleRow takes the row out of the table completely, so the count drops
        ' and the key can no longer be found.
        table.RemoveAuditoriasDetalleRow(table(0))
        Assert.Equal(1, table.Count)
        Assert.Null(table.FindByID(id))
    End Sub

    <Fact>
    Public Sub RaisesTypedRowEvents()
        Dim table = New AuditoriasDetalleDataSet().AuditoriasDetalle
        Dim seen As New List(Of String)
        Dim rows As New List(Of AuditoriasDetalleDataSet.AuditoriasDetalleRow)
        AddHandler table.AuditoriasDetalleRowChanging, Sub(sender, e) seen.Add("Changing " & e.Action.ToString())
        AddHandler table.AuditoriasDetalleRowChanged, Sub(sender, e) seen.Add("Changed " & e.Action.ToString())
        AddHandler table.AuditoriasDetalleRowDeleting, Sub(sender, e) seen.Add("Deleting " & e.Action.ToString())
        AddHandler table.AuditoriasDetalleRowDeleted, Sub(sender, e) rows.Add(e.Row)
        Dim line = table.AddAuditoriasDetalleRow(Guid.NewGuid(), Guid.NewGuid(), Guid.NewGuid(), 1, 1D)
        table.RemoveAuditoriasDetalleRow(line)
        ' Adding raises Changing then Changed with action Add, while removing raises Deleting with
        ' action Delete. The Deleted handler records into rows instead, which is why only three
        ' strings appear.
        Assert.Equal({"Changing Add", "Changed Add", "Deleting Delete"}, seen)
        ' The Deleted event hands back the same row object that was removed.
        Assert.Equal({line}, rows)
    End Sub

    <Fact>
    Public Sub CloneAndCopyGiveTheTypedClassesBack()
        Dim ds = SetWithTwoLines()
        ' The mode is set before cloning so the test can show that both Clone and Copy carry it
        ' over.
        ds.SchemaSerializationMode = SchemaSerializationMode.ExcludeSchema
        Dim clone = Assert.IsType(Of AuditoriasDetalleDataSet)(ds.Clone())
        ' Clone copies structure only, so the clone has no rows.
        Assert.Equal(0, clone.AuditoriasDetalle.Count)
        Assert.Equal(SchemaSerializationMode.ExcludeSchema, clone.SchemaSerializationMode)
        Dim copy = Assert.IsType(Of AuditoriasDetalleDataSet)(ds.Copy())
        Assert.Equal(Lines(ds), Lines(copy))
        Assert.Equal(SchemaSerializationMode.ExcludeSchema, copy.SchemaSerializationMode)
        ' Table-level Clone and Copy also return the typed table, with its primary key and, for
        ' Copy, its rows.
        Dim tableClone = Assert.IsType(Of AuditoriasDetalleDataSet.AuditoriasDetalleDataTable)(ds.AuditoriasDetalle.Clone())
        Assert.Equal({tableClone.IDColumn}, tableClone.PrimaryKey)
        Dim tableCopy = Assert.IsType(Of AuditoriasDetalleDataSet.AuditoriasDetalleDataTable)(ds.AuditoriasDetalle.Copy())
        Assert.Equal(ds.AuditoriasDetalle(1).ID, tableCopy(1).ID)
        ds.Tables.Remove(ds.AuditoriasDetalle)
        ' Once the table is removed from Tables, the typed property returns Nothing.
        Assert.Null(ds.AuditoriasDetalle)
    End Sub

    <Fact>
    Public Sub WriteXmlAndReadXmlRoundTrip()
        Dim ds = SetWithTwoLines()
        Dim xml As New StringWriter()
        ds.WriteXml(xml)
        Dim read As New AuditoriasDetalleDataSet()
        ' The target is a fresh typed set, so its columns already exist when ReadXml fills them.
        read.ReadXml(New StringReader(xml.ToString()))
        Assert.Equal(Lines(ds), Lines(read))
    End Sub

    <Theory>
    <InlineData(SchemaSerializationMode.IncludeSchema)>
    <InlineData(SchemaSerializationMode.ExcludeSchema)>
    Public Sub XmlSerializerRoundTrip(mode As SchemaSerializationMode)
        Dim ds = SetWithTwoLines()
        ' Both schema modes must give back the same rows through XmlSerializer.
        ds.SchemaSerializationMode = mode
        Dim serializer As New XmlSerializer(GetType(AuditoriasDetalleDataSet))
        Dim xml As New StringWriter()
        serializer.Serialize(xml, ds)
        Dim read = CType(serializer.Deserialize(New StringReader(xml.ToString())), AuditoriasDetalleDataSet)
        Assert.Equal(Lines(ds), Lines(read))
    End Sub

    <Theory>
    <InlineData(SerializationFormat.Xml)>
    <InlineData(SerializationFormat.Binary)>
    Public Sub BinaryFormatterRoundTrip(format As SerializationFormat)
        Dim ds = SetWithTwoLines()
        ' Each remoting format is tried for the whole set and again for the table on its own.
        ds.RemotingFormat = format
        Assert.Equal(Lines(ds), Lines(FormatterRoundTrip(ds)))
        Dim table = FormatterRoundTrip(ds.AuditoriasDetalle)
        Assert.Equal(ds.AuditoriasDetalle(1).ID, table(1).ID)
    End Sub

    <Fact>
    Public Sub SchemaProvidersAddTheSetSchemaOnce()
        Dim schemas As New XmlSchemaSet()
        ' The returned type's sequence holds a single xs:any pointing at the set's namespace,
        ' while the set schema itself goes into the shared XmlSchemaSet.
        Dim setType = AuditoriasDetalleDataSet.GetTypedDataSetSchema(schemas)
        Dim any = CType(CType(setType.Particle, XmlSchemaSequence).Items(0), XmlSchemaAny)
        Assert.Equal("http://tempuri.org/AuditoriasDetalleDataSet.xsd", any.Namespace)
        Dim tableType = AuditoriasDetalleDataSet.AuditoriasDetalleDataTable.GetTypedTableSchema(schemas)
        ' The table type carries fixed namespace and tableTypeName attributes that tie it back to
        ' the set schema.
        Assert.Equal({"namespace http://tempuri.org/AuditoriasDetalleDataSet.xsd", "tableTypeName AuditoriasDetalleDataTable"},
                     tableType.Attributes.Cast(Of XmlSchemaAttribute)().Select(Function(a) a.Name & " " & a.FixedValue))
        ' After both providers and this repeat call, the set still holds one schema, so neither
        ' provider adds the set schema twice.
        AuditoriasDetalleDataSet.GetTypedDataSetSchema(schemas)
        Assert.Equal(1, schemas.Count)
    End Sub
End Class
