''' <summary>
''' Checks a typed data set with one table keyed by a Guid `Id`, and runs each fact against a new
''' instance so no state is shared. Two helpers build rows: one fills every column through the
''' positional add method; the other sets only `Id` and `AlumnoId` and leaves the rest null. Several
''' facts use one row of each kind to show that values and nulls are kept through lookups, events,
''' XML and binary serialization, cloning and change tracking. The last fact checks the key, null
''' and typed-access rules the table enforces.
''' </summary>
Public Class VentaConvenioDataSetTests

    ''' <summary>
    ''' Passes ten values in column order, which matches the ten columns the clone test expects; the
    ''' Guids other than `id` are random, so only `id` and `alumnoId` are known to callers.
    ''' </summary>
    Private Shared Function AddFullRow(table As VentaConvenioDataSet.VentaConvenioDataTable, id As Guid, alumnoId As Integer) As VentaConvenioDataSet.VentaConvenioRow
        Return table.AddVentaConvenioRow(id, Guid.NewGuid(), alumnoId, 3, #2026-01-02 10:30:00#, 1, Guid.NewGuid(), #2026-01-03#, 2, Guid.NewGuid())
    End Function

    ''' <summary>
    ''' Builds a row that is detached at first, so only `Id` and `AlumnoId` hold values and every
    ''' other column stays null until the add puts it in the table.
    ''' </summary>
    Private Shared Function AddSparseRow(table As VentaConvenioDataSet.VentaConvenioDataTable, id As Guid, alumnoId As Integer) As VentaConvenioDataSet.VentaConvenioRow
        Dim row = table.NewVentaConvenioRow()
        row.Id = id
        row.AlumnoId = alumnoId
        table.AddVentaConvenioRow(row)
        Return row
    End Function

    <Fact>
    Public Sub KeepsRecordsWithTypedAccess()
        Dim table = New VentaConvenioDataSet().VentaConvenio
        Dim firstId = Guid.NewGuid()
        AddFullRow(table, firstId, 7)
        Dim second = AddSparseRow(table, Guid.NewGuid(), 8)

        Assert.Equal(2, table.Count)
        ' The indexer returns the same row instance, and rows keep the order in which they were
        ' added.
        Assert.Same(second, table(1))
        Dim alumnos As New List(Of Integer)
        For Each row As VentaConvenioDataSet.VentaConvenioRow In table
            alumnos.Add(row.AlumnoId)
        Next
        Assert.Equal({7, 8}, alumnos)

        ' Looks up by the `Id` key; after the row is removed, the same call returns Nothing.
        Dim found = table.FindById(firstId)
        found.ConvenioId = 5
        Assert.Equal(5, table.FindById(firstId).ConvenioId)
        Assert.False(found.IsConvenioIdNull())
        ' Stores a database null rather than a number, so the null check flips from False to True.
        found.SetConvenioIdNull()
        Assert.True(found.IsConvenioIdNull())

        table.RemoveVentaConvenioRow(found)
        Assert.Null(table.FindById(firstId))
        Assert.Equal(1, table.Count)
    End Sub

    <Fact>
    Public Sub RaisesTypedRowEvents()
        Dim table = New VentaConvenioDataSet().VentaConvenio
        Dim seen As New List(Of String)
        AddHandler table.VentaConvenioRowChanging, Sub(sender, e) seen.Add($"Changing {e.Action} {e.Row.AlumnoId}")
        AddHandler table.VentaConvenioRowChanged, Sub(sender, e) seen.Add($"Changed {e.Action} {e.Row.AlumnoId}")
        AddHandler table.VentaConvenioRowDeleting, Sub(sender, e) seen.Add($"Deleting {e.Action} {e.Row.AlumnoId}")
        ' Logs the row state instead of `AlumnoId`: the row was added and never accepted, so
        ' `Delete` removes it completely and leaves it Detached.
        AddHandler table.VentaConvenioRowDeleted, Sub(sender, e) seen.Add($"Deleted {e.Action} {e.Row.RowState}")

        Dim row = AddSparseRow(table, Guid.NewGuid(), 1)
        row.AlumnoId = 2
        row.Delete()

        ' Each action raises its Changing event before its Changed event, and the change entries
        ' already show the new value 2.
        Assert.Equal({"Changing Add 1", "Changed Add 1", "Changing Change 2", "Changed Change 2",
                      "Deleting Delete 2", "Deleted Delete Detached"}, seen)
    End Sub

    <Fact>
    Public Sub SavesAndLoadsAsXml()
        Dim data As New VentaConvenioDataSet()
        Dim fullId = Guid.NewGuid(), sparseId = Guid.NewGuid()
        Dim full = AddFullRow(data.VentaConvenio, fullId, 7)
        AddSparseRow(data.VentaConvenio, sparseId, 8)
        Dim buffer As New MemoryStream()
        ' Writing the schema into the stream lets `ReadXml` restore the column types, which the
        ' `IsType` checks confirm as Guid, Integer and Date.
        data.WriteXml(buffer, XmlWriteMode.WriteSchema)
        ' Rewinds the stream, or the read would start at its end.
        buffer.Position = 0

        Dim loaded As New VentaConvenioDataSet()
        loaded.ReadXml(buffer)

        Assert.Equal(2, loaded.VentaConvenio.Count)
        Dim back = loaded.VentaConvenio.FindById(fullId)
        Assert.IsType(Of Guid)(back(loaded.VentaConvenio.VentaIdColumn))
        Assert.IsType(Of Integer)(back(loaded.VentaConvenio.AlumnoIdColumn))
        Assert.IsType(Of Date)(back(loaded.VentaConvenio.FechaAltaColumn))
        Assert.Equal(full.VentaId, back.VentaId)
        Assert.Equal(7, back.AlumnoId)
        Assert.Equal(full.FechaAlta, back.FechaAlta)
        Dim sparse = loaded.VentaConvenio.FindById(sparseId)
        ' Columns the sparse row never set come back as null rather than as empty values.
        Assert.True(sparse.IsVentaIdNull())
        Assert.True(sparse.IsFechaAltaNull())
    End Sub

    <Fact>
    Public Sub SerializesThroughXmlSerializer()
        Dim data As New VentaConvenioDataSet()
        Dim id = Guid.NewGuid()
        AddFullRow(data.VentaConvenio, id, 7)
        Dim serializer As New XmlSerializer(GetType(VentaConvenioDataSet))
        Dim buffer As New MemoryStream()
        serializer.Serialize(buffer, data)
        buffer.Position = 0

        Dim back = Assert.IsType(Of VentaConvenioDataSet)(serializer.Deserialize(buffer))
        Assert.Equal(7, back.VentaConvenio.FindById(id).AlumnoId)

        Dim schemas As New XmlSchemaSet()
        ' Calling this twice on the same set still leaves one schema, so adding the same schema
        ' again does not duplicate it.
        VentaConvenioDataSet.GetTypedDataSetSchema(schemas)
        VentaConvenioDataSet.GetTypedDataSetSchema(schemas)
        Assert.Equal(1, schemas.Count)
    End Sub

    <Fact>
    Public Sub SerializesThroughBinaryFormatter()
        Dim data As New VentaConvenioDataSet()
        Dim id = Guid.NewGuid()
        AddFullRow(data.VentaConvenio, id, 7)
        Dim formatter As New BinaryFormatter()
        Dim buffer As New MemoryStream()
        formatter.Serialize(buffer, data)
        buffer.Position = 0

        Dim back = Assert.IsType(Of VentaConvenioDataSet)(formatter.Deserialize(buffer))
        Assert.Equal(7, back.VentaConvenio.FindById(id).AlumnoId)
    End Sub

    <Fact>
    Public Sub CopiesStayTyped()
        Dim data As New VentaConvenioDataSet()
        Dim firstId = Guid.NewGuid(), secondId = Guid.NewGuid()
        AddFullRow(data.VentaConvenio, firstId, 7)
        AddSparseRow(data.VentaConvenio, secondId, 8)

        ' `Clone` copies the structure with no rows, while `Copy` also brings the rows.
        Dim clone = Assert.IsType(Of VentaConvenioDataSet)(data.Clone())
        Assert.Equal(0, clone.VentaConvenio.Count)
        Assert.Equal(10, clone.VentaConvenio.Columns.Count)
        Dim copy = Assert.IsType(Of VentaConvenioDataSet)(data.Copy())
        Assert.Equal(7, copy.VentaConvenio.FindById(firstId).AlumnoId)

        ' Accepting first marks both rows unchanged, so `GetChanges` returns only the row edited
        ' afterwards.
        data.AcceptChanges()
        data.VentaConvenio.FindById(secondId).ConvenioId = 9
        Dim changes = Assert.IsType(Of VentaConvenioDataSet)(data.GetChanges())
        Assert.Equal(1, changes.VentaConvenio.Count)
        Assert.Equal(9, changes.VentaConvenio.FindById(secondId).ConvenioId)
    End Sub

    <Fact>
    Public Sub EnforcesTableRules()
        Dim table = New VentaConvenioDataSet().VentaConvenio
        Dim id = Guid.NewGuid()
        AddFullRow(table, id, 7)
        ' A second row with the same `Id` breaks uniqueness even though `AlumnoId` differs, which
        ' shows the key is `Id`.
        Assert.Throws(Of ConstraintException)(Sub() AddFullRow(table, id, 8))

        Dim withoutAlumno = table.NewVentaConvenioRow()
        withoutAlumno.Id = Guid.NewGuid()
        ' `AlumnoId` does not allow null, so a row that sets only `Id` is refused when added.
        Assert.Throws(Of NoNullAllowedException)(Sub() table.AddVentaConvenioRow(withoutAlumno))

        Dim sparse = AddSparseRow(table, Guid.NewGuid(), 9)
        ' Reading a null column through its typed property throws instead of returning a default;
        ' a Function lambda is used because the property read is an expression.
        Assert.Throws(Of StrongTypingException)(Function() sparse.FechaAlta)
    End Sub
End Class
