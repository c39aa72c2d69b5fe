''' <summary>
''' Exercises the typed ComprasDataSet: adding full and minimal purchases, refusing duplicate Ids
''' and missing required values, lookup by Id, typed reads and emptying of optional fields, row
''' events, and round trips through XML files, XmlSerializer, BinaryFormatter, Clone and Copy.
''' AddCompra and NewMinimalCompra build the two kinds of row. FilledDataSet puts one of each into a
''' fresh set, and AssertFilled checks any reloaded or copied set against the same two Ids.
''' OptionalColumns drives both the emptiness check on minimal rows and the reflection test over
''' IsXxxNull and SetXxxNull, so an optional column is only covered once it is listed there.
''' </summary>
Public Class ComprasDataSetTests

    ''' <summary>
    ''' Each name is used both as a column name and as the Xxx in the generated IsXxxNull,
    ''' SetXxxNull and property names. These 14 names plus the seven values set by NewMinimalCompra
    ''' match the 21 arguments of AddComprasRow.
    ''' </summary>
    Private Shared ReadOnly OptionalColumns As String() = {
        "LCN", "NumeroComprobante", "FechaVencimiento", "Concepto", "ImporteNeto", "ImporteIVA", "Observaciones",
        "BultoId", "OperadorAltaId", "SucursalAltaId", "FechaAlta", "FechaModificacion", "OperadorModificacionId",
        "SucursalModificacionId"}

    ''' <summary>
    ''' The arguments are positional. The assertion in the first test shows where the non-Guid ones
    ''' land: for example TipoComprobanteId 1, PuntoVenta 3, EstadoCompraId 2, SucursalAltaId 5 and
    ''' SucursalModificacionId 6. Every Guid except id is random, so tests never compare them.
    ''' </summary>
    Private Shared Function AddCompra(ds As ComprasDataSet, id As Guid) As ComprasDataSet.ComprasRow
        Return ds.Compras.AddComprasRow(id, "LCN-1", 1, Guid.NewGuid(), "A", 3, "00001234", New Date(2026, 3, 1),
            New Date(2026, 3, 31), "Insumos", 1000D, 210D, "Urgente", Guid.NewGuid(), 2, Guid.NewGuid(), 5,
            New Date(2026, 3, 2), New Date(2026, 3, 4), Guid.NewGuid(), 6)
    End Function

    ' A purchase with only its required values: every optional field stays empty.
    Private Shared Function NewMinimalCompra(ds As ComprasDataSet, id As Guid) As ComprasDataSet.ComprasRow
        ' The row is returned without being added, so a caller can still change it first, for
        ' example empty a required column before adding it.
        Dim row = ds.Compras.NewComprasRow()
        row.Id = id
        row.TipoComprobanteId = 11
        row.ProveedorId = Guid.NewGuid()
        row.LetraComprobante = "B"
        row.PuntoVenta = 12
        row.FechaComprobante = New Date(2026, 4, 10)
        row.EstadoCompraId = 13
        Return row
    End Function

    ''' <summary>
    ''' The full purchase is added first, so it is row 0; the BinaryFormatter test reads it back
    ''' through Compras(0).
    ''' </summary>
    Private Shared Function FilledDataSet(fullId As Guid, minimalId As Guid) As ComprasDataSet
        Dim ds As New ComprasDataSet()
        AddCompra(ds, fullId)
        ds.Compras.AddComprasRow(NewMinimalCompra(ds, minimalId))
        Return ds
    End Function

    ' Checks that a copy holds both purchases of FilledDataSet, typed, with the minimal one's optional fields empty.
    Private Shared Sub AssertFilled(ds As ComprasDataSet, fullId As Guid, minimalId As Guid)
        ' Exactly two rows must arrive, so a copy that duplicated or dropped a purchase fails
        ' here.
        Assert.Equal(2, ds.Compras.Count)
        Dim full = ds.Compras.FindById(fullId)
        Assert.Equal("00001234", full.NumeroComprobante)
        Assert.Equal(New Date(2026, 3, 31), full.FechaVencimiento)
        Assert.Equal(210D, full.ImporteIVA)
        Assert.Equal(6, full.SucursalModificacionId)
        Dim minimal = ds.Compras.FindById(minimalId)
        Assert.Equal("B", minimal.LetraComprobante)
        Assert.Equal(13, minimal.EstadoCompraId)
        ' IsNull by column name checks the raw field without going through the typed property,
        ' which would throw on an empty field.
        For Each name In OptionalColumns
            Assert.True(minimal.IsNull(name), name)
        Next
    End Sub

    <Fact>
    Public Sub RecordsPurchasesWithAllValuesOrATypedRow()
        Dim ds As New ComprasDataSet()
        Assert.Equal(0, ds.Compras.Count)
        Dim full = AddCompra(ds, Guid.NewGuid())
        ' Putting expected and actual values into two arrays checks all 15 non-Guid fields in one
        ' assertion.
        Assert.Equal(New Object() {"LCN-1", 1, "A", 3, "00001234", New Date(2026, 3, 1), "Insumos", 1000D, 210D, "Urgente", 2, 5,
                                   New Date(2026, 3, 2), New Date(2026, 3, 4), 6},
                     New Object() {full.LCN, full.TipoComprobanteId, full.LetraComprobante, full.PuntoVenta, full.NumeroComprobante,
                                   full.FechaComprobante, full.Concepto, full.ImporteNeto, full.ImporteIVA, full.Observaciones,
                                   full.EstadoCompraId, full.SucursalAltaId, full.FechaAlta, full.FechaModificacion,
                                   full.SucursalModificacionId})
        Dim minimal = NewMinimalCompra(ds, Guid.NewGuid())
        ds.Compras.AddComprasRow(minimal)
        Assert.Equal(2, ds.Compras.Count)
        ' Assert.Same shows that the very instance passed in is appended at the end, not a copy of
        ' it.
        Assert.Same(minimal, ds.Compras(1))
        Assert.Equal(12, minimal.PuntoVenta)
    End Sub

    <Fact>
    Public Sub RefusesASecondPurchaseWithTheSameId()
        Dim ds As New ComprasDataSet()
        Dim id = Guid.NewGuid()
        AddCompra(ds, id)
        ' A repeated Id is refused by both overloads, and the count afterwards shows that a
        ' refused add leaves no row behind.
        Assert.Throws(Of ConstraintException)(Sub() AddCompra(ds, id))
        Assert.Throws(Of ConstraintException)(Sub() ds.Compras.AddComprasRow(NewMinimalCompra(ds, id)))
        Assert.Equal(1, ds.Compras.Count)
    End Sub

    <Theory>
    <InlineData("Id")>
    <InlineData("TipoComprobanteId")>
    <InlineData("ProveedorId")>
    <InlineData("LetraComprobante")>
    <InlineData("PuntoVenta")>
    <InlineData("FechaComprobante")>
    <InlineData("EstadoCompraId")>
    Public Sub RefusesAPurchaseWithoutARequiredValue(column As String)
        Dim ds As New ComprasDataSet()
        Dim row = NewMinimalCompra(ds, Guid.NewGuid())
        ' The name indexer stores DBNull directly. It does not throw on the detached row, because
        ' the check only happens when the row is added.
        row(column) = DBNull.Value
        Assert.Throws(Of NoNullAllowedException)(Sub() ds.Compras.AddComprasRow(row))
        Assert.Equal(0, ds.Compras.Count)
    End Sub

    <Fact>
    Public Sub FindsAPurchaseByItsId()
        Dim ds As New ComprasDataSet()
        Dim id = Guid.NewGuid()
        ' A first row with another Id acts as a decoy, so FindById must pick the matching row
        ' rather than the only one.
        AddCompra(ds, Guid.NewGuid())
        Dim row = AddCompra(ds, id)
        Assert.Same(row, ds.Compras.FindById(id))
        ' An unknown Id yields Nothing rather than an exception.
        Assert.Null(ds.Compras.FindById(Guid.NewGuid()))
    End Sub

    <Fact>
    Public Sub ReadsChangesAndEmptiesFieldsThroughTypedProperties()
        Dim ds As New ComprasDataSet()
        Dim row = AddCompra(ds, Guid.NewGuid())
        row.Concepto = "Fletes"
        row.ImporteNeto = 1500.5D
        Assert.Equal("Fletes", row.Concepto)
        Assert.Equal(1500.5D, row.ImporteNeto)
        Assert.False(row.IsConceptoNull())
        ' Once emptied, the getter throws StrongTypingException instead of returning Nothing or an
        ' empty string.
        row.SetConceptoNull()
        Assert.True(row.IsConceptoNull())
        Dim e = Assert.Throws(Of StrongTypingException)(Function() row.Concepto)
        Assert.Equal("The value for column 'Concepto' in table 'Compras' is DBNull.", e.Message)
    End Sub

    ' Every optional field, whatever its type, is emptied by its SetXxxNull, tested by its IsXxxNull,
    ' and refuses to be read while empty.
    <Fact>
    Public Sub EveryOptionalFieldCanBeEmptiedAndRefusesToBeRead()
        Dim ds As New ComprasDataSet()
        Dim row = AddCompra(ds, Guid.NewGuid())
        ' Reflection lets a single loop cover optional fields of every type through the names in
        ' OptionalColumns.
        Dim rowType = GetType(ComprasDataSet.ComprasRow)
        For Each name In OptionalColumns
            Assert.False(CBool(rowType.GetMethod("Is" & name & "Null").Invoke(row, Nothing)), name)
            rowType.GetMethod("Set" & name & "Null").Invoke(row, Nothing)
            Assert.True(CBool(rowType.GetMethod("Is" & name & "Null").Invoke(row, Nothing)), name)
            ' PropertyInfo.GetValue wraps the getter's exception in a TargetInvocationException,
            ' so the StrongTypingException is checked as its InnerException.
            Dim e = Assert.Throws(Of TargetInvocationException)(Function() rowType.GetProperty(name).GetValue(row, Nothing))
            Assert.IsType(Of StrongTypingException)(e.InnerException)
            ' Only the part of the message naming the column and table is checked, since that is
            ' what varies per field.
            Assert.Contains("'" & name & "' in table 'Compras'", e.InnerException.Message)
        Next
    End Sub

    <Fact>
    Public Sub ListsAndRemovesPurchases()
        Dim ds As New ComprasDataSet()
        Dim firstId = Guid.NewGuid()
        Dim first = AddCompra(ds, firstId)
        Dim second = AddCompra(ds, Guid.NewGuid())
        Assert.Equal(2, ds.Compras.Count)
        Assert.Same(second, ds.Compras(1))
        Dim seen As New List(Of ComprasDataSet.ComprasRow)
        For Each row As ComprasDataSet.ComprasRow In ds.Compras
            seen.Add(row)
        Next
        ' Enumerating the table yields the rows in insertion order, the same order as the indexer.
        Assert.Equal({first, second}, seen)
        ' After removal the second row moves to index 0, and FindById no longer finds the first
        ' one.
        ds.Compras.RemoveComprasRow(first)
        Assert.Equal(1, ds.Compras.Count)
        Assert.Same(second, ds.Compras(0))
        Assert.Null(ds.Compras.FindById(firstId))
    End Sub

    <Fact>
    Public Sub TellsOfAddedChangedAndDeletedPurchases()
        Dim ds As New ComprasDataSet()
        Dim seen As New List(Of String)
        Dim rows As New List(Of ComprasDataSet.ComprasRow)
        ' The record function tags each handler with its event kind, so one shared list captures
        ' the order across all four events.
        Dim record = Function(kind As String) New ComprasDataSet.ComprasRowChangeEventHandler(
            Sub(sender, e)
                seen.Add(kind & " " & e.Action.ToString())
                rows.Add(e.Row)
            End Sub)
        AddHandler ds.Compras.ComprasRowChanging, record("Changing")
        AddHandler ds.Compras.ComprasRowChanged, record("Changed")
        AddHandler ds.Compras.ComprasRowDeleting, record("Deleting")
        AddHandler ds.Compras.ComprasRowDeleted, record("Deleted")
        ' Adding raises the Changing and Changed pair with Add, setting Concepto raises the pair
        ' with Change, and Delete raises Deleting and Deleted with Delete.
        Dim row = AddCompra(ds, Guid.NewGuid())
        row.Concepto = "Otro"
        row.Delete()
        Assert.Equal({"Changing Add", "Changed Add", "Changing Change", "Changed Change", "Deleting Delete", "Deleted Delete"}, seen)
        ' Every event carries the same row instance, the deleted one included.
        Assert.All(rows, Sub(r) Assert.Same(row, r))
    End Sub

    <Fact>
    Public Sub SavesAndLoadsXmlWithItsSchema()
        Dim fullId = Guid.NewGuid(), minimalId = Guid.NewGuid()
        Dim writer As New StringWriter()
        ' The XML goes through an in-memory string with its schema and is read back into a fresh
        ' typed set.
        FilledDataSet(fullId, minimalId).WriteXml(writer, XmlWriteMode.WriteSchema)
        Dim loaded As New ComprasDataSet()
        loaded.ReadXml(New StringReader(writer.ToString()))
        AssertFilled(loaded, fullId, minimalId)
    End Sub

    <Theory>
    <InlineData(SchemaSerializationMode.IncludeSchema)>
    <InlineData(SchemaSerializationMode.ExcludeSchema)>
    Public Sub RoundTripsThroughXmlSerializer(mode As SchemaSerializationMode)
        Dim fullId = Guid.NewGuid(), minimalId = Guid.NewGuid()
        Dim ds = FilledDataSet(fullId, minimalId)
        ' The theory runs both with the schema included and with it excluded, and each mode must
        ' load the same two purchases.
        ds.SchemaSerializationMode = mode
        Dim serializer As New XmlSerializer(GetType(ComprasDataSet))
        Dim writer As New StringWriter()
        serializer.Serialize(writer, ds)
        Dim loaded = CType(serializer.Deserialize(New StringReader(writer.ToString())), ComprasDataSet)
        AssertFilled(loaded, fullId, minimalId)
        ' The typed Compras property must point at the table held in Tables, not at a separate
        ' instance left over from construction.
        Assert.Same(loaded.Tables("Compras"), loaded.Compras)
    End Sub

    <Fact>
    Public Sub AddsItsSchemaToASchemaSetOnce()
        Dim xs As New XmlSchemaSet()
        ' The call adds the set's schema to xs and returns a type whose particle is a sequence.
        Dim type = ComprasDataSet.GetTypedDataSetSchema(xs)
        Assert.Equal(1, xs.Count)
        Assert.IsType(Of XmlSchemaSequence)(type.Particle)
        ' A second call with the same set finds the schema already there and adds nothing.
        Assert.NotNull(ComprasDataSet.GetTypedDataSetSchema(xs))
        Assert.Equal(1, xs.Count)
        Assert.True(xs.Contains("http://tempuri.org/ComprasDataSet.xsd"))

        ' The table schema reuses the set's schema already in xs, so the count stays one.
        Dim tableType = ComprasDataSet.ComprasDataTable.GetTypedTableSchema(xs)
        Assert.Equal(1, xs.Count)
        ' The fixed values of the namespace and tableTypeName attributes tie the table type to the
        ' set's schema.
        Dim attributes = tableType.Attributes.Cast(Of XmlSchemaAttribute)().ToDictionary(Function(a) a.Name, Function(a) a.FixedValue)
        Assert.Equal("http://tempuri.org/ComprasDataSet.xsd", attributes("namespace"))
        Assert.Equal("ComprasDataTable", attributes("tableTypeName"))

        Dim other As New XmlSchemaSet()
        ' On an empty set, the table schema call adds exactly one schema of its own.
        ComprasDataSet.ComprasDataTable.GetTypedTableSchema(other)
        Assert.Equal(1, other.Count)
    End Sub

    <Theory>
    <InlineData(SerializationFormat.Xml, SchemaSerializationMode.IncludeSchema)>
    <InlineData(SerializationFormat.Xml, SchemaSerializationMode.ExcludeSchema)>
    <InlineData(SerializationFormat.Binary, SchemaSerializationMode.IncludeSchema)>
    Public Sub RoundTripsThroughBinaryFormatter(format As SerializationFormat, mode As SchemaSerializationMode)
        Dim fullId = Guid.NewGuid(), minimalId = Guid.NewGuid()
        Dim ds = FilledDataSet(fullId, minimalId)
        ds.RemotingFormat = format
        ds.SchemaSerializationMode = mode
        Dim stream As New MemoryStream()
        Dim formatter As New BinaryFormatter()
        formatter.Serialize(stream, ds)
        ' The stream is rewound so that Deserialize reads from the start rather than from the end
        ' left by Serialize.
        stream.Position = 0
        Dim loaded = CType(formatter.Deserialize(stream), ComprasDataSet)
        AssertFilled(loaded, fullId, minimalId)
        Assert.Same(loaded.Tables("Compras"), loaded.Compras)
        ' The change is made through FindById and read back through Compras(0), so both paths must
        ' reach the same row, and the full purchase must still be first.
        loaded.Compras.FindById(fullId).Concepto = "Cambiado"
        Assert.Equal("Cambiado", loaded.Compras(0).Concepto)
    End Sub

    <Fact>
    Public Sub ClonesTheStructureAndCopiesTheRows()
        Dim fullId = Guid.NewGuid(), minimalId = Guid.NewGuid()
        Dim ds = FilledDataSet(fullId, minimalId)

        ' Clone copies the structure without the rows, so fullId is free to be added again and
        ' typed lookups still work.
        Dim emptySet = CType(ds.Clone(), ComprasDataSet)
        Assert.Equal(0, emptySet.Compras.Count)
        Assert.Same(emptySet.Tables("Compras"), emptySet.Compras)
        AddCompra(emptySet, fullId)
        Assert.Equal("00001234", emptySet.Compras.FindById(fullId).NumeroComprobante)

        Dim emptyTable = CType(ds.Compras.Clone(), ComprasDataSet.ComprasDataTable)
        Assert.Equal(0, emptyTable.Count)
        ' Nothing passed for the text fields is stored as empty, as IsConceptoNull confirms below.
        Dim row = emptyTable.AddComprasRow(fullId, Nothing, 1, Guid.NewGuid(), "C", 1, Nothing, Date.Today, Date.Today,
            Nothing, 0D, 0D, Nothing, Guid.Empty, 1, Guid.Empty, 0, Date.Today, Date.Today, Guid.Empty, 0)
        Assert.Same(row, emptyTable.FindById(fullId))
        Assert.True(row.IsConceptoNull())

        ' Unlike Clone, Copy carries the rows, so the copy must pass the same checks as the
        ' original.
        AssertFilled(CType(ds.Copy(), ComprasDataSet), fullId, minimalId)
    End Sub
End Class
