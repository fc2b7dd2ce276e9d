''' <summary>
''' Checks the typed budget data set and its table: schema, key lookup, null handling of optional
''' columns, row events, cloning and copying, and round trips through XML, serializers and
''' BinaryFormatter. Most tests build rows with AddBudget, which fills every column with fresh keys.
''' They verify copies with AssertSameBudget, which finds the original row by key in the other table
''' and compares all values. Each test builds its own data set, so no state is shared between tests.
''' </summary>
Public Class PresupuestosDataSetTests

    ''' <summary>
    ''' Holds every column except Id. The null test turns each name into Is…Null, Set…Null and
    ''' property calls by name, so an entry must match the typed member names exactly.
    ''' </summary>
    Private Shared ReadOnly OptionalColumns As String() = {"Fecha", "Concepto", "LCN", "ClienteId", "Descuento", "Total", "VentaId",
        "FechaAlta", "SucursalAltaId", "OperadorAltaId", "FechaModificacion", "OperadorModificacionId", "SucursalModificacionId"}

    ''' <summary>
    ''' A new Guid for Id on each call keeps keys unique across calls. Only concepto and total vary.
    ''' SucursalAltaId is 1 and SucursalModificacionId is 2, so a read of the wrong column shows up.
    ''' </summary>
    Private Shared Function AddBudget(table As PresupuestosDataTable, concepto As String, total As Decimal) As PresupuestosRow
        Return table.AddPresupuestosRow(Guid.NewGuid(), New Date(2026, 12, 1), concepto, "LCN-1", Guid.NewGuid(), 5D, total,
            Guid.NewGuid(), New Date(2026, 12, 2), 1, Guid.NewGuid(), New Date(2026, 12, 3), Guid.NewGuid(), 2)
    End Function

    ''' <summary>
    ''' The lookup goes by key rather than by position, so it works on clones, copies and
    ''' deserialized tables. ItemArray compares every column at once, and Concepto also checks a
    ''' typed property read on the copy.
    ''' </summary>
    Private Shared Sub AssertSameBudget(expected As PresupuestosRow, copy As PresupuestosDataTable)
        Dim found = copy.FindById(expected.Id)
        Assert.Equal(expected.ItemArray, found.ItemArray)
        Assert.Equal(expected.Concepto, found.Concepto)
    End Sub

    <Fact>
    Public Sub Schema_HoldsTypedColumnsCaptionsAndKey()
        Dim ds As New PresupuestosDataSet()
        Dim table = ds.Presupuestos
        ' The typed property and a lookup by name in Tables must give the same object.
        Assert.Same(table, ds.Tables("Presupuestos"))
        ' Joins names and CLR types in column order, so a reordered, renamed or retyped column
        ' fails this one assert.
        Assert.Equal("Id:Guid Fecha:DateTime Concepto:String LCN:String ClienteId:Guid Descuento:Decimal Total:Decimal " &
            "VentaId:Guid FechaAlta:DateTime SucursalAltaId:Int32 OperadorAltaId:Guid FechaModificacion:DateTime " &
            "OperadorModificacionId:Guid SucursalModificacionId:Int32",
            String.Join(" ", table.Columns.Cast(Of DataColumn)().Select(Function(c) c.ColumnName & ":" & c.DataType.Name)))
        ' Lists only columns whose caption differs from the name: the eight compound names, split
        ' into words by spaces.
        Assert.Equal("Cliente Id|Venta Id|Fecha Alta|Sucursal Alta Id|Operador Alta Id|Fecha Modificacion|Operador Modificacion Id|Sucursal Modificacion Id",
            String.Join("|", table.Columns.Cast(Of DataColumn)().Where(Function(c) c.Caption <> c.ColumnName).Select(Function(c) c.Caption)))
        Assert.False(table.IdColumn.AllowDBNull)
        Assert.True(table.IdColumn.Unique)
        ' Id is the sole primary-key column, which FindById relies on.
        Assert.Equal(New DataColumn() {table.IdColumn}, table.PrimaryKey)

        ' Once the table is removed, the typed property gives Nothing.
        ds.Tables.Remove(table)
        Assert.Null(ds.Presupuestos)
    End Sub

    <Fact>
    Public Sub Record_BothOverloadsReadBackThroughTypedMembers()
        Dim table = New PresupuestosDataSet().Presupuestos
        Dim first = AddBudget(table, "Antena", 120.5D)
        Dim second = table.NewPresupuestosRow()
        second.Id = Guid.NewGuid()
        second.Concepto = "Cableado"
        second.Total = 80D
        second.SucursalAltaId = 3
        table.AddPresupuestosRow(second)

        Assert.Equal(2, table.Count)
        Assert.Same(first, table(0))
        Assert.Equal("LCN-1", table(0).LCN)
        Assert.Equal(New Date(2026, 12, 3), table(0).FechaModificacion)
        Assert.Equal(2, table(0).SucursalModificacionId)
        Assert.Equal(3, table(1).SucursalAltaId)
        Dim concepts As New List(Of String)
        ' Enumeration follows insertion order. Decimal concatenation drops trailing zeros only as
        ' the value holds them: 120.5D gives "120.5" and 80D gives "80".
        For Each row As PresupuestosRow In table
            concepts.Add(row.Concepto & "=" & row.Total)
        Next
        Assert.Equal({"Antena=120.5", "Cableado=80"}, concepts)
    End Sub

    <Fact>
    Public Sub FindById_FindsRowAndIdIsRequiredAndUnique()
        Dim table = New PresupuestosDataSet().Presupuestos
        Dim row = AddBudget(table, "Antena", 10D)
        Assert.Same(row, table.FindById(row.Id))
        ' An unknown key gives Nothing rather than an exception.
        Assert.Null(table.FindById(Guid.NewGuid()))

        Dim twin = table.NewPresupuestosRow()
        twin.Id = row.Id
        ' A duplicate key raises ConstraintException, and a fresh row with no Id raises
        ' NoNullAllowedException. The count of 1 shows that neither failed add left a row behind.
        Assert.Throws(Of ConstraintException)(Sub() table.AddPresupuestosRow(twin))
        Assert.Throws(Of NoNullAllowedException)(Sub() table.AddPresupuestosRow(table.NewPresupuestosRow()))
        Assert.Equal(1, table.Count)
    End Sub

    <Fact>
    Public Sub OptionalFields_SetNullEachOwnColumnAndReadingNullRaises()
        Dim row = AddBudget(New PresupuestosDataSet().Presupuestos, "Antena", 10D)
        For Each name In OptionalColumns
            ' The loop goes in list order. Finding column N still non-null here shows that no
            ' earlier Set…Null call touched it.
            Assert.False(CBool(CallByName(row, "Is" & name & "Null", CallType.Method)), name)
            CallByName(row, "Set" & name & "Null", CallType.Method)
            Assert.True(CBool(CallByName(row, "Is" & name & "Null", CallType.Method)), name)
            ' Reading a null column through its typed property throws StrongTypingException, and
            ' the message names both the column and the table.
            Dim ex = Assert.Throws(Of StrongTypingException)(Function() CallByName(row, name, CallType.Get))
            Assert.Equal("The value for column '" & name & "' in table 'Presupuestos' is DBNull.", ex.Message)
        Next
        ' Clearing every optional column leaves the key intact.
        Assert.NotEqual(Guid.Empty, row.Id)
    End Sub

    <Fact>
    Public Sub ChangeAndRemove_RaiseTypedEvents()
        Dim table = New PresupuestosDataSet().Presupuestos
        Dim log As New List(Of String)
        Dim rows As New List(Of PresupuestosRow)
        ' Logs each event name with its action and keeps the row passed in, so the order and the
        ' target can be checked afterwards.
        Dim record = Sub(name As String, e As PresupuestosRowChangeEvent)
                         log.Add(name & " " & e.Action.ToString())
                         rows.Add(e.Row)
                     End Sub
        AddHandler table.PresupuestosRowChanging, Sub(s, e) record("Changing", e)
        AddHandler table.PresupuestosRowChanged, Sub(s, e) record("Changed", e)
        AddHandler table.PresupuestosRowDeleting, Sub(s, e) record("Deleting", e)
        AddHandler table.PresupuestosRowDeleted, Sub(s, e) record("Deleted", e)

        Dim row = AddBudget(table, "Antena", 10D)
        row.Total = 12D
        row.Delete()
        ' The add, the property assignment and the delete each raise a before/after pair. The row
        ' was never accepted, so Delete removes it outright and the count drops to 0.
        Assert.Equal({"Changing Add", "Changed Add", "Changing Change", "Changed Change", "Deleting Delete", "Deleted Delete"}, log)
        Assert.All(rows, Sub(r) Assert.Same(row, r))
        Assert.Equal(0, table.Count)

        Dim kept = AddBudget(table, "Cableado", 8D)
        Dim removed = AddBudget(table, "Antena", 9D)
        ' RemovePresupuestosRow takes the row out of the table entirely, so its state becomes
        ' Detached rather than Deleted.
        table.RemovePresupuestosRow(removed)
        Assert.Same(kept, table.Rows.Cast(Of PresupuestosRow)().Single())
        Assert.Equal(DataRowState.Detached, removed.RowState)
    End Sub

    <Fact>
    Public Sub CloneAndCopy_GiveTypedSchemaWithAndWithoutRows()
        Dim ds As New PresupuestosDataSet()
        Dim row = AddBudget(ds.Presupuestos, "Antena", 10D)

        ' Clone gives a new typed data set with its own empty table. Adding a row through
        ' AddBudget shows that the typed schema came along.
        Dim emptyDs = Assert.IsType(Of PresupuestosDataSet)(ds.Clone())
        Assert.NotSame(ds.Presupuestos, emptyDs.Presupuestos)
        Assert.Equal(0, emptyDs.Presupuestos.Count)
        Assert.Equal("Cableado", AddBudget(emptyDs.Presupuestos, "Cableado", 8D).Concepto)
        Dim emptyTable = Assert.IsType(Of PresupuestosDataTable)(ds.Presupuestos.Clone())
        Assert.Equal(0, emptyTable.Count)
        Assert.Equal(10D, AddBudget(emptyTable, "Cableado", 10D).Total)

        ' Copy carries the rows as well as the schema, at both data set and table level.
        AssertSameBudget(row, Assert.IsType(Of PresupuestosDataSet)(ds.Copy()).Presupuestos)
        AssertSameBudget(row, Assert.IsType(Of PresupuestosDataTable)(ds.Presupuestos.Copy()))
    End Sub

    <Fact>
    Public Sub Xml_WriteAndReadWithAndWithoutSchema()
        Dim ds As New PresupuestosDataSet()
        Dim row = AddBudget(ds.Presupuestos, "Antena", 10D)
        Assert.Contains("<Concepto>Antena</Concepto>", ds.GetXml())

        ' Both modes read into a fresh typed data set, which already defines the table, so the row
        ' comes back even when the schema is left out.
        For Each mode In {XmlWriteMode.WriteSchema, XmlWriteMode.IgnoreSchema}
            Dim stream As New MemoryStream()
            ds.WriteXml(stream, mode)
            ' The stream must be rewound after writing, or ReadXml starts at the end and reads
            ' nothing.
            stream.Position = 0
            Dim copy As New PresupuestosDataSet()
            copy.ReadXml(stream)
            AssertSameBudget(row, copy.Presupuestos)
        Next
    End Sub

    ''' <summary>
    ''' Serializes to a string and reads it back, using a serializer built for the runtime type.
    ''' </summary>
    Private Shared Function ThroughXmlSerializer(value As Object) As Object
        Dim serializer As New XmlSerializer(value.GetType())
        Dim text As New StringWriter()
        serializer.Serialize(text, value)
        Return serializer.Deserialize(New StringReader(text.ToString()))
    End Function

    Private Shared Function ThroughDataContract(value As Object) As Object
        Dim serializer As New DataContractSerializer(value.GetType())
        Dim stream As New MemoryStream()
        serializer.WriteObject(stream, value)
        stream.Position = 0
        Return serializer.ReadObject(stream)
    End Function

    <Fact>
    Public Sub Xml_SerializersRoundTripDataSetAndTypedTable()
        Dim ds As New PresupuestosDataSet()
        Dim row = AddBudget(ds.Presupuestos, "Antena", 10D)
        Dim table As New PresupuestosDataTable()
        Dim tableRow = AddBudget(table, "Cableado", 8D)

        AssertSameBudget(row, Assert.IsType(Of PresupuestosDataSet)(ThroughXmlSerializer(ds)).Presupuestos)
        AssertSameBudget(row, Assert.IsType(Of PresupuestosDataSet)(ThroughDataContract(ds)).Presupuestos)
        ' With the schema excluded from the payload, the row must still come back through
        ' XmlSerializer.
        ds.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.ExcludeSchema
        AssertSameBudget(row, Assert.IsType(Of PresupuestosDataSet)(ThroughXmlSerializer(ds)).Presupuestos)
        AssertSameBudget(tableRow, Assert.IsType(Of PresupuestosDataTable)(ThroughXmlSerializer(table)))
        AssertSameBudget(tableRow, Assert.IsType(Of PresupuestosDataTable)(ThroughDataContract(table)))
    End Sub

    <Fact>
    Public Sub TypedSchemas_AddTheDataSetSchemaOnceWhicheverComesFirst()
        ' Both schema methods add the same data set schema to the set. Whichever runs first adds
        ' it, and the second leaves the count at 1.
        Dim dataSetFirst As New XmlSchemaSet()
        Dim dataSetType = PresupuestosDataSet.GetTypedDataSetSchema(dataSetFirst)
        Assert.Equal(1, dataSetFirst.Count)
        PresupuestosDataTable.GetTypedTableSchema(dataSetFirst)
        Assert.Equal(1, dataSetFirst.Count)
        Dim tableFirst As New XmlSchemaSet()
        Dim tableType = PresupuestosDataTable.GetTypedTableSchema(tableFirst)
        Assert.Equal(1, tableFirst.Count)
        PresupuestosDataSet.GetTypedDataSetSchema(tableFirst)
        Assert.Equal(1, tableFirst.Count)

        Assert.True(tableFirst.Contains("http://tempuri.org/PresupuestosDataSet.xsd"))
        ' The table type carries a fixed tableTypeName attribute naming the typed table class. The
        ' data set type's first sequence item is a wildcard in the data set's own namespace.
        Assert.Equal("PresupuestosDataTable", tableType.Attributes.Cast(Of XmlSchemaAttribute)().Single(Function(a) a.Name = "tableTypeName").FixedValue)
        Assert.Equal("http://tempuri.org/PresupuestosDataSet.xsd", CType(CType(dataSetType.Particle, XmlSchemaSequence).Items(0), XmlSchemaAny).Namespace)
    End Sub

    ''' <summary>
    ''' Runs once for each of three remoting-format and schema-mode pairs.
    ''' </summary>
    <Theory>
    <InlineData(SerializationFormat.Binary, Global.System.Data.SchemaSerializationMode.IncludeSchema)>
    <InlineData(SerializationFormat.Xml, Global.System.Data.SchemaSerializationMode.IncludeSchema)>
    <InlineData(SerializationFormat.Xml, Global.System.Data.SchemaSerializationMode.ExcludeSchema)>
    Public Sub BinaryFormatter_RoundTripsThroughEachConstructorBranch(format As SerializationFormat, mode As Global.System.Data.SchemaSerializationMode)
        Dim ds As New PresupuestosDataSet()
        ds.RemotingFormat = format
        ds.SchemaSerializationMode = mode
        Dim row = AddBudget(ds.Presupuestos, "Antena", 10D)
        Dim formatter As New BinaryFormatter()
        Dim stream As New MemoryStream()
        formatter.Serialize(stream, ds)
        ' The stream is rewound so that Deserialize reads from the start.
        stream.Position = 0

        Dim copy = Assert.IsType(Of PresupuestosDataSet)(formatter.Deserialize(stream))
        AssertSameBudget(row, copy.Presupuestos)
        ' After deserialization, removing the table by name still makes the typed property return
        ' Nothing.
        copy.Tables.Remove("Presupuestos")
        Assert.Null(copy.Presupuestos)
    End Sub
End Class
