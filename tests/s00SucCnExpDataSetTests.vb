''' <summary>
''' Exercises the typed dataset s00SucCnExpDataSet and its single table. The checks cover the schema
''' and composite key, typed rows and events, lookup, removal and constraint failures, cloning and
''' copying, and serialization round trips. Most tests start from Sample, which holds one row in
''' each of the Unchanged, Modified and Added states. Round-trip tests can therefore compare the row
''' states they get back against SampleStates, in table order.
''' </summary>
Public Class s00SucCnExpDataSetTests

    ''' <summary>
    ''' Base value for every sample key; Day and Day.AddDays(1) give two distinct Fecha values, so
    ''' the same CodSuc can appear under either half of the composite key.
    ''' </summary>
    Private Shared ReadOnly Day As New Date(2026, 3, 5)

    ''' <summary>
    ''' Expected RowState of each Sample row in table order; the edited row stays second because
    ''' changing Fecha does not move it in the collection.
    ''' </summary>
    Private Shared ReadOnly SampleStates As DataRowState() = {DataRowState.Unchanged, DataRowState.Modified, DataRowState.Added}

    ' Shared sample: rows (1, Day) Unchanged, (2, Day + 1) Modified and (3, Day) Added.
    Private Shared Function Sample() As s00SucCnExpDataSet
        Dim ds As New s00SucCnExpDataSet()
        ds.s00SucCnExp.Adds00SucCnExpRow(1, Day)
        ds.s00SucCnExp.Adds00SucCnExpRow(2, Day)
        ' AcceptChanges marks the first two rows Unchanged, so the edit below makes the second row
        ' Modified instead of Added, and the row added afterwards stays Added.
        ds.AcceptChanges()
        ' Index 1 is the row with CodSuc 2; its key becomes (2, Day + 1), which the find,
        ' duplicate and round-trip tests rely on.
        ds.s00SucCnExp(1).Fecha = Day.AddDays(1)
        ds.s00SucCnExp.Adds00SucCnExpRow(3, Day)
        Return ds
    End Function

    <Fact>
    Public Sub CreatesDataSetWithTableColumnsAndKey()
        Dim ds As New s00SucCnExpDataSet()
        Dim t = ds.s00SucCnExp
        ' The typed property must return the very instance registered under that name in Tables.
        Assert.Same(t, ds.Tables("s00SucCnExp"))
        Assert.Equal("s00SucCnExpDataSet", ds.DataSetName)
        Assert.Equal("http://tempuri.org/s00SucCnExpDataSet.xsd", ds.Namespace)
        Assert.Equal(GetType(Integer), t.CodSucColumn.DataType)
        Assert.Equal("Cod Suc", t.CodSucColumn.Caption)
        Assert.False(t.CodSucColumn.AllowDBNull)
        Assert.Equal(GetType(Date), t.FechaColumn.DataType)
        Assert.False(t.FechaColumn.AllowDBNull)
        ' The key constraint is fetched by its name; IsPrimaryKey shows the composite key is the
        ' primary key rather than only a unique constraint.
        Assert.True(CType(t.Constraints("s00SucCnExpDataSetKey1"), UniqueConstraint).IsPrimaryKey)
        ' Key order is CodSuc then Fecha, the same order FindByCodSucFecha takes its arguments.
        Assert.Equal({t.CodSucColumn, t.FechaColumn}, t.PrimaryKey)
    End Sub

    <Fact>
    Public Sub AddsRowsAndReadsThemTyped()
        Dim t = New s00SucCnExpDataSet().s00SucCnExp
        Dim first = t.Adds00SucCnExpRow(1, Day)
        ' News00SucCnExpRow only creates a detached row with the table schema; it is not counted
        ' until it is passed to Adds00SucCnExpRow below.
        Dim second = t.News00SucCnExpRow()
        second.CodSuc = 2
        second.Fecha = Day.AddDays(1)
        t.Adds00SucCnExpRow(second)
        Assert.Equal(2, t.Count)
        Assert.Same(first, t(0))
        Assert.Equal(2, t(1).CodSuc)
        Assert.Equal(Day.AddDays(1), t(1).Fecha)
        Dim seen As New List(Of String)
        For Each row As s00SucCnExpDataSet.s00SucCnExpRow In t
            seen.Add(row.CodSuc & "/" & row.Fecha.Day)
        Next
        ' Enumeration follows insertion order; each entry joins CodSuc with the day of month of
        ' Fecha, so the second day is one more than the first.
        Assert.Equal({"1/5", "2/6"}, seen)
    End Sub

    <Fact>
    Public Sub FindsRowByKeyAndNothingForUnknownPair()
        Dim t = Sample().s00SucCnExp
        ' Only the full pair matches: (2, Day + 1) finds the edited row, while (2, Day), its key
        ' before the edit, and the unknown CodSuc 4 both return Nothing.
        Assert.Same(t(1), t.FindByCodSucFecha(2, Day.AddDays(1)))
        Assert.Null(t.FindByCodSucFecha(2, Day))
        Assert.Null(t.FindByCodSucFecha(4, Day))
    End Sub

    <Fact>
    Public Sub RemovesRow()
        Dim t = Sample().s00SucCnExp
        t.Removes00SucCnExpRow(t.FindByCodSucFecha(1, Day))
        ' The row leaves the collection rather than being marked Deleted, so Count drops from 3 to
        ' 2 and the later rows shift down, leaving CodSuc 2 at index 0.
        Assert.Equal(2, t.Count)
        Assert.Null(t.FindByCodSucFecha(1, Day))
        Assert.Equal(2, t(0).CodSuc)
    End Sub

    <Fact>
    Public Sub RaisesTypedRowEvents()
        Dim t = New s00SucCnExpDataSet().s00SucCnExp
        Dim log As New List(Of String)
        Dim rows As New List(Of s00SucCnExpDataSet.s00SucCnExpRow)
        ' Each handler tags its entry with the event name and keeps the typed row, so the log
        ' records the order in which the events fire.
        Dim record = Function(name As String) New s00SucCnExpDataSet.s00SucCnExpRowChangeEventHandler(
            Sub(sender, e)
                log.Add(name & " " & e.Action.ToString())
                rows.Add(e.Row)
            End Sub)
        AddHandler t.s00SucCnExpRowChanging, record("Changing")
        AddHandler t.s00SucCnExpRowChanged, record("Changed")
        AddHandler t.s00SucCnExpRowDeleting, record("Deleting")
        AddHandler t.s00SucCnExpRowDeleted, record("Deleted")
        Dim row = t.Adds00SucCnExpRow(1, Day)
        row.CodSuc = 2
        row.Delete()
        ' Adding, editing CodSuc and deleting each raise a before event and an after event, in
        ' that order.
        Assert.Equal({"Changing Add", "Changed Add", "Changing Change", "Changed Change", "Deleting Delete", "Deleted Delete"}, log)
        ' Every typed event argument must carry the same row instance that was added.
        Assert.All(rows, Sub(r) Assert.Same(row, r))
    End Sub

    <Fact>
    Public Sub RefusesDuplicateKeyAndMissingValues()
        Dim t = Sample().s00SucCnExp
        ' (2, Day + 1) already exists after the Sample edit, so adding it again violates the
        ' primary key.
        Assert.Throws(Of ConstraintException)(Sub() t.Adds00SucCnExpRow(2, Day.AddDays(1)))
        Dim noFecha = t.News00SucCnExpRow()
        noFecha.CodSuc = 4
        ' Fecha was never set and the column disallows null, so the add fails; the next case does
        ' the same with CodSuc.
        Assert.Throws(Of NoNullAllowedException)(Sub() t.Adds00SucCnExpRow(noFecha))
        Dim noCodSuc = t.News00SucCnExpRow()
        noCodSuc.Fecha = Day
        Assert.Throws(Of NoNullAllowedException)(Sub() t.Adds00SucCnExpRow(noCodSuc))
        ' None of the three failed adds left a row behind.
        Assert.Equal(3, t.Count)
    End Sub

    <Fact>
    Public Sub ClonesAndCopiesDataSetAndTable()
        Dim ds = Sample()
        ' Clone keeps the schema but no rows, and must still yield the typed class, whose typed
        ' properties point at its own table and columns.
        Dim cln = Assert.IsType(Of s00SucCnExpDataSet)(ds.Clone())
        Assert.Equal(0, cln.s00SucCnExp.Count)
        Assert.Same(cln.Tables("s00SucCnExp"), cln.s00SucCnExp)
        Assert.Same(cln.s00SucCnExp.Columns("CodSuc"), cln.s00SucCnExp.CodSucColumn)
        Assert.Same(cln.s00SucCnExp.Columns("Fecha"), cln.s00SucCnExp.FechaColumn)
        ' Adding through the clone shows its key and typed find method work on fresh rows.
        cln.s00SucCnExp.Adds00SucCnExpRow(4, Day)
        Assert.NotNull(cln.s00SucCnExp.FindByCodSucFecha(4, Day))
        ' Copy keeps all three rows along with the schema.
        Dim cp = Assert.IsType(Of s00SucCnExpDataSet)(ds.Copy())
        Assert.Equal(3, cp.s00SucCnExp.Count)
        Assert.NotNull(cp.s00SucCnExp.FindByCodSucFecha(2, Day.AddDays(1)))
        ' Table-level Clone and Copy must also return the typed table class, not a plain
        ' DataTable.
        Dim tableClone = Assert.IsType(Of s00SucCnExpDataSet.s00SucCnExpDataTable)(ds.s00SucCnExp.Clone())
        tableClone.Adds00SucCnExpRow(4, Day)
        Assert.Equal(4, tableClone.FindByCodSucFecha(4, Day).CodSuc)
        Dim tableCopy = Assert.IsType(Of s00SucCnExpDataSet.s00SucCnExpDataTable)(ds.s00SucCnExp.Copy())
        Assert.Equal(3, tableCopy.Count)
        Assert.NotNull(tableCopy.FindByCodSucFecha(2, Day.AddDays(1)))
    End Sub

    <Fact>
    Public Sub WritesAndReadsXml()
        Dim ds = Sample()
        Dim xml As New StringWriter()
        ' WriteSchema embeds the schema in the text, while GetXml gives data only; both must read
        ' back into a fresh typed dataset, whose own schema serves the data-only case.
        ds.WriteXml(xml, XmlWriteMode.WriteSchema)
        For Each content In {xml.ToString(), ds.GetXml()}
            Dim back As New s00SucCnExpDataSet()
            back.ReadXml(New StringReader(content))
            Assert.Equal(3, back.s00SucCnExp.Count)
            Assert.Equal(2, back.s00SucCnExp.FindByCodSucFecha(2, Day.AddDays(1)).CodSuc)
        Next
    End Sub

    <Fact>
    Public Sub XmlSerializerRoundTripsDataSetInBothModesAndTable()
        Dim serializer As New XmlSerializer(GetType(s00SucCnExpDataSet))
        ' Both modes must restore the typed class and each row's state, including the Modified and
        ' Added rows, not only the values.
        For Each mode In {SchemaSerializationMode.IncludeSchema, SchemaSerializationMode.ExcludeSchema}
            Dim ds = Sample()
            ds.SchemaSerializationMode = mode
            Dim xml As New StringWriter()
            serializer.Serialize(xml, ds)
            Dim back = Assert.IsType(Of s00SucCnExpDataSet)(serializer.Deserialize(New StringReader(xml.ToString())))
            Assert.Equal(SampleStates, back.s00SucCnExp.Rows.Cast(Of DataRow).Select(Function(r) r.RowState))
            Assert.Equal(2, back.s00SucCnExp.FindByCodSucFecha(2, Day.AddDays(1)).CodSuc)
        Next
        ' A typed table standing alone, outside any dataset, must also round-trip through a
        ' serializer built for its own type.
        Dim table As New s00SucCnExpDataSet.s00SucCnExpDataTable()
        table.Adds00SucCnExpRow(1, Day)
        Dim tableSerializer As New XmlSerializer(GetType(s00SucCnExpDataSet.s00SucCnExpDataTable))
        Dim tableXml As New StringWriter()
        tableSerializer.Serialize(tableXml, table)
        Dim tableBack = Assert.IsType(Of s00SucCnExpDataSet.s00SucCnExpDataTable)(tableSerializer.Deserialize(New StringReader(tableXml.ToString())))
        Assert.Equal(1, tableBack.FindByCodSucFecha(1, Day).CodSuc)
    End Sub

    <Fact>
    Public Sub TypedSchemasAreAddedOnce()
        Dim schemas As New XmlSchemaSet()
        s00SucCnExpDataSet.GetTypedDataSetSchema(schemas)
        ' Repeating the call and asking for the table schema with the same set must still leave
        ' only one schema under the dataset's namespace.
        s00SucCnExpDataSet.GetTypedDataSetSchema(schemas)
        s00SucCnExpDataSet.s00SucCnExpDataTable.GetTypedTableSchema(schemas)
        Assert.Equal(1, schemas.Schemas("http://tempuri.org/s00SucCnExpDataSet.xsd").Count)
    End Sub

    <Fact>
    Public Sub BinaryFormatterRoundTripsDataSetInBothModesAndTable()
        Dim formatter As New BinaryFormatter()
        For Each mode In {SchemaSerializationMode.IncludeSchema, SchemaSerializationMode.ExcludeSchema}
            Dim ds = Sample()
            ds.SchemaSerializationMode = mode
            Dim stream As New MemoryStream()
            formatter.Serialize(stream, ds)
            ' Serialize leaves the position at the end of the stream, so it is rewound before
            ' reading back.
            stream.Position = 0
            Dim back = Assert.IsType(Of s00SucCnExpDataSet)(formatter.Deserialize(stream))
            Assert.Equal(SampleStates, back.s00SucCnExp.Rows.Cast(Of DataRow).Select(Function(r) r.RowState))
            Assert.Equal(2, back.s00SucCnExp.FindByCodSucFecha(2, Day.AddDays(1)).CodSuc)
        Next
        Dim tableStream As New MemoryStream()
        ' The table is serialized on its own, though it still belongs to its Sample dataset; all
        ' three rows must come back.
        formatter.Serialize(tableStream, Sample().s00SucCnExp)
        tableStream.Position = 0
        Dim tableBack = Assert.IsType(Of s00SucCnExpDataSet.s00SucCnExpDataTable)(formatter.Deserialize(tableStream))
        Assert.Equal(3, tableBack.Count)
        Assert.Equal(2, tableBack.FindByCodSucFecha(2, Day.AddDays(1)).CodSuc)
    End Sub

    <Fact>
    Public Sub RemovingTableClearsTypedProperty()
        Dim ds As New s00SucCnExpDataSet()
        ' Once the table is removed from Tables, the typed property must stop returning the
        ' removed instance.
        ds.Tables.Remove(ds.s00SucCnExp)
        Assert.Null(ds.s00SucCnExp)
    End Sub
End Class
