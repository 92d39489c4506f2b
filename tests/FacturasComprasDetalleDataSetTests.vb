''' <summary>
''' xUnit tests for the typed dataset. They add, read, list and remove rows, and check that Id must
''' be unique and the invoice and title references must be non-null. They also cover the null
''' accessors of optional columns, the typed row events, round trips through WriteXml, XmlSerializer
''' and BinaryFormatter, schema registration, Clone and Copy. The shared helpers build rows on one
''' invoice id and compare datasets row by row through FindById, so row order in the copy does not
''' matter.
''' </summary>
Public Class FacturasComprasDetalleDataSetTests

    ''' <summary>
    ''' Shared ReadOnly, so it is created once per test class load and every helper-built row
    ''' belongs to this same invoice.
    ''' </summary>
    Private Shared ReadOnly Factura As Guid = Guid.NewGuid()

    ''' <summary>
    ''' The caller supplies the Id so a test can pass an existing one to provoke the duplicate-key
    ''' error. TituloId and both operator ids are fresh Guids, and the other columns take fixed
    ''' values.
    ''' </summary>
    Private Shared Function AddLine(table As FacturasComprasDetalleDataSet.FacturasComprasDetalleDataTable, id As Guid) As FacturasComprasDetalleDataSet.FacturasComprasDetalleRow
        Return table.AddFacturasComprasDetalleRow(id, Factura, Guid.NewGuid(), 3, 2, 10.5D, 21D, New Date(2026, 3, 1), 1, Guid.NewGuid(), New Date(2026, 3, 2), 2, Guid.NewGuid())
    End Function

    Private Shared Function TwoLines() As FacturasComprasDetalleDataSet
        Dim ds As New FacturasComprasDetalleDataSet()
        AddLine(ds.FacturasComprasDetalle, Guid.NewGuid())
        ' The second row's PrecioCompra is changed after it is added, so round trips must carry an
        ' edited value and not only the values passed to the add call.
        AddLine(ds.FacturasComprasDetalle, Guid.NewGuid()).PrecioCompra = 4.25D
        Return ds
    End Function

    ''' <summary>
    ''' Rows are matched by Id and not by position, and ItemArray compares every column value in
    ''' column order, nulls included.
    ''' </summary>
    Private Shared Sub AssertSameLines(expected As FacturasComprasDetalleDataSet, actual As FacturasComprasDetalleDataSet)
        Assert.Equal(expected.FacturasComprasDetalle.Count, actual.FacturasComprasDetalle.Count)
        For Each line As FacturasComprasDetalleDataSet.FacturasComprasDetalleRow In expected.FacturasComprasDetalle
            Dim found = actual.FacturasComprasDetalle.FindById(line.Id)
            Assert.NotNull(found)
            Assert.Equal(line.ItemArray, found.ItemArray)
        Next
    End Sub

    <Fact>
    Public Sub Lines_AreAddedReadBackListedAndRemoved()
        Dim table = New FacturasComprasDetalleDataSet().FacturasComprasDetalle
        Dim id = Guid.NewGuid(), titulo = Guid.NewGuid(), operador = Guid.NewGuid(), otro = Guid.NewGuid()
        ' Each argument lands in the property listed in the same position at the assertion below,
        ' which pins the parameter order of AddFacturasComprasDetalleRow.
        Dim first = table.AddFacturasComprasDetalleRow(id, Factura, titulo, 3, 2, 10.5D, 21D, New Date(2026, 3, 1), 7, operador, New Date(2026, 3, 2), 8, otro)
        ' NewFacturasComprasDetalleRow gives a detached row with the table's columns. Only four
        ' are set here, and the rest stay null until the row is added through the row overload.
        Dim second = table.NewFacturasComprasDetalleRow()
        second.Id = Guid.NewGuid()
        second.FacturaCompraId = Factura
        second.TituloId = titulo
        second.CntPr = 5
        table.AddFacturasComprasDetalleRow(second)

        Assert.Equal(New Object() {id, Factura, titulo, 3, 2, 10.5D, 21D, New Date(2026, 3, 1), 7, operador, New Date(2026, 3, 2), 8, otro},
                     New Object() {first.Id, first.FacturaCompraId, first.TituloId, first.CntPr, first.CntCn, first.PrecioCompra, first.PrecioVenta,
                                   first.FechaAlta, first.SucursalAltaId, first.OperadorAltaId, first.FechaModificacion, first.SucursalModificacionId, first.OperadorModificacionId})
        Assert.Equal(5, second.CntPr)
        Assert.Equal(2, table.Count)
        ' The indexer returns rows in the order they were added.
        Assert.Same(first, table(0))
        Assert.Same(second, table(1))
        Dim listed As New List(Of Object)
        For Each line In table
            listed.Add(line)
        Next
        Assert.Equal(New Object() {first, second}, listed)

        ' Removing the first row shifts the second one to index 0.
        table.RemoveFacturasComprasDetalleRow(first)
        Assert.Equal(1, table.Count)
        Assert.Same(second, table(0))
    End Sub

    <Fact>
    Public Sub FindById_FindsLines_AndKeysRefuseDuplicatesAndMissingReferences()
        Dim table = TwoLines().FacturasComprasDetalle
        Dim line = table(1)
        Assert.Same(line, table.FindById(line.Id))
        Assert.Null(table.FindById(Guid.NewGuid()))

        ' Reusing an existing Id throws ConstraintException, so Id acts as the table's unique key.
        Assert.Throws(Of ConstraintException)(Sub() AddLine(table, line.Id))
        Dim sinFactura = table.NewFacturasComprasDetalleRow()
        sinFactura.Id = Guid.NewGuid()
        sinFactura.TituloId = Guid.NewGuid()
        ' FacturaCompraId is never set, so adding the row fails on that non-null column.
        Assert.Throws(Of NoNullAllowedException)(Sub() table.AddFacturasComprasDetalleRow(sinFactura))
        Dim sinTitulo = table.NewFacturasComprasDetalleRow()
        sinTitulo.Id = Guid.NewGuid()
        sinTitulo.FacturaCompraId = Factura
        Assert.Throws(Of NoNullAllowedException)(Sub() table.AddFacturasComprasDetalleRow(sinTitulo))
        ' Neither failed add changed the table, so it still holds the original two rows.
        Assert.Equal(2, table.Count)
    End Sub

    <Fact>
    Public Sub OptionalFields_ReportNull_RefuseToBeRead_AndCanBeCleared()
        Dim table = New FacturasComprasDetalleDataSet().FacturasComprasDetalle
        Dim line = table.NewFacturasComprasDetalleRow()
        line.Id = Guid.NewGuid()
        line.FacturaCompraId = Factura
        line.TituloId = Guid.NewGuid()
        table.AddFacturasComprasDetalleRow(line)

        Assert.True(line.IsCntPrNull())
        ' Reading an optional column that is null through its typed property throws
        ' StrongTypingException, and the message names the column. CObj makes the lambda return a
        ' value so the getter runs inside Assert.Throws.
        Dim ex = Assert.Throws(Of StrongTypingException)(Function() CObj(line.PrecioCompra))
        Assert.Contains("'PrecioCompra'", ex.Message)
        line.PrecioVenta = 9.99D
        Assert.False(line.IsPrecioVentaNull())
        ' SetPrecioVentaNull puts the column back to null, undoing the assignment above.
        line.SetPrecioVentaNull()
        Assert.True(line.IsPrecioVentaNull())
    End Sub

    <Fact>
    Public Sub ChangeEvents_FireWithTheTypedRowOnAddAndDelete()
        Dim table = New FacturasComprasDetalleDataSet().FacturasComprasDetalle
        ' Each handler records the event name, the typed row and the action, so the list keeps the
        ' exact order in which the events fired.
        Dim seen As New List(Of Tuple(Of String, FacturasComprasDetalleDataSet.FacturasComprasDetalleRow, DataRowAction))
        AddHandler table.FacturasComprasDetalleRowChanging, Sub(s, e) seen.Add(Tuple.Create("Changing", e.Row, e.Action))
        AddHandler table.FacturasComprasDetalleRowChanged, Sub(s, e) seen.Add(Tuple.Create("Changed", e.Row, e.Action))
        AddHandler table.FacturasComprasDetalleRowDeleting, Sub(s, e) seen.Add(Tuple.Create("Deleting", e.Row, e.Action))
        AddHandler table.FacturasComprasDetalleRowDeleted, Sub(s, e) seen.Add(Tuple.Create("Deleted", e.Row, e.Action))

        Dim line = AddLine(table, Guid.NewGuid())
        line.Delete()

        ' Adding fires Changing then Changed with action Add. Deleting fires Deleting then Deleted
        ' with action Delete. Every event carries the same typed row instance.
        Assert.Equal({Tuple.Create("Changing", line, DataRowAction.Add), Tuple.Create("Changed", line, DataRowAction.Add),
                      Tuple.Create("Deleting", line, DataRowAction.Delete), Tuple.Create("Deleted", line, DataRowAction.Delete)}, seen)
    End Sub

    <Fact>
    Public Sub Xml_WriteXmlAndXmlSerializerGiveTheLinesBack()
        Dim ds = TwoLines()
        Dim text As New StringWriter()
        ' WriteSchema puts the schema inline in the text before the rows, and a fresh typed
        ' dataset reads it back.
        ds.WriteXml(text, XmlWriteMode.WriteSchema)
        Dim read As New FacturasComprasDetalleDataSet()
        read.ReadXml(New StringReader(text.ToString()))
        AssertSameLines(ds, read)

        Dim serializer As New XmlSerializer(GetType(FacturasComprasDetalleDataSet))
        ' With ExcludeSchema the serialized form carries no schema, so the typed class must
        ' rebuild its own table on deserialization.
        For Each mode In {SchemaSerializationMode.IncludeSchema, SchemaSerializationMode.ExcludeSchema}
            ds.SchemaSerializationMode = mode
            Dim buffer As New StringWriter()
            serializer.Serialize(buffer, ds)
            AssertSameLines(ds, CType(serializer.Deserialize(New StringReader(buffer.ToString())), FacturasComprasDetalleDataSet))
        Next
    End Sub

    <Fact>
    Public Sub BinaryFormatter_GivesBackTheTypedDataSetInEachRemotingFormat()
        ' The loop covers three pairs of remoting format and schema mode, each on a freshly built
        ' dataset.
        Dim settings = {(SerializationFormat.Xml, SchemaSerializationMode.IncludeSchema),
                       (SerializationFormat.Xml, SchemaSerializationMode.ExcludeSchema),
                       (SerializationFormat.Binary, SchemaSerializationMode.IncludeSchema)}
        For Each setting In settings
            Dim ds = TwoLines()
            ds.RemotingFormat = setting.Item1
            ds.SchemaSerializationMode = setting.Item2
            Dim formatter As New BinaryFormatter()
            Dim stream As New MemoryStream()
            formatter.Serialize(stream, ds)
            ' The stream is rewound so Deserialize reads from the start of what Serialize wrote.
            stream.Position = 0
            AssertSameLines(ds, Assert.IsType(Of FacturasComprasDetalleDataSet)(formatter.Deserialize(stream)))
        Next
    End Sub

    <Fact>
    Public Sub TypedSchema_IsAddedToTheSetOnce()
        Dim schemas As New XmlSchemaSet()
        Assert.NotNull(FacturasComprasDetalleDataSet.GetTypedDataSetSchema(schemas))
        ' The first call adds exactly one schema to the set.
        Assert.Equal(1, schemas.Count)
        Assert.NotNull(FacturasComprasDetalleDataSet.GetTypedDataSetSchema(schemas))
        Dim tableType = FacturasComprasDetalleDataSet.FacturasComprasDetalleDataTable.GetTypedTableSchema(schemas)
        ' A repeated dataset call and the table-level call both leave the set at one schema.
        Assert.Equal(1, schemas.Count)
        ' The returned table type carries a fixed tableTypeName attribute naming the typed table
        ' class.
        Assert.Contains(tableType.Attributes.Cast(Of XmlSchemaAttribute)(),
                        Function(a) a.Name = "tableTypeName" AndAlso a.FixedValue = "FacturasComprasDetalleDataTable")
    End Sub

    <Fact>
    Public Sub CloneAndCopy_KeepTheTypedTable_AndRemovingItClearsTheProperty()
        Dim ds = TwoLines()
        ds.SchemaSerializationMode = SchemaSerializationMode.ExcludeSchema
        ' Clone gives back the typed class with its typed property bound to the cloned table, but
        ' with no rows. It keeps the schema serialization mode set just before.
        Dim clone = Assert.IsType(Of FacturasComprasDetalleDataSet)(ds.Clone())
        Assert.Same(clone.Tables("FacturasComprasDetalle"), clone.FacturasComprasDetalle)
        Assert.Equal(0, clone.FacturasComprasDetalle.Count)
        Assert.Equal(SchemaSerializationMode.ExcludeSchema, clone.SchemaSerializationMode)
        ' Copy, unlike Clone, brings the rows along, and they compare equal by Id.
        AssertSameLines(ds, Assert.IsType(Of FacturasComprasDetalleDataSet)(ds.Copy()))

        ' Removing the table from Tables also clears the typed property, which then returns
        ' Nothing.
        ds.Tables.Remove(ds.FacturasComprasDetalle)
        Assert.Null(ds.FacturasComprasDetalle)
    End Sub
End Class
