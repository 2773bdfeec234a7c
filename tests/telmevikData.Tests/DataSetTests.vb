''' <summary>
''' Checks the typed instalment dataset against its column layout, its unique Id key and its
''' required VentaId and Cuota columns. It also covers adding, finding, listing and removing rows,
''' the null accessors of every optional column, the typed row events, Clone and Copy, and round
''' trips through XML, XmlSerializer, DataContractSerializer and BinaryFormatter. AddCuota fills all
''' 17 columns of a row for the shared Venta, and AssertSameCuotas compares two datasets key by key.
''' Each test builds its own dataset, so the tests share only the fixed Venta value.
''' </summary>
Public Class DataSetTests

    ''' <summary>
    ''' Fixed value, so every row added through AddCuota belongs to the same sale.
    ''' </summary>
    Private Shared ReadOnly Venta As Guid = New Guid("11111111-1111-1111-1111-111111111111")

    ''' <summary>
    ''' Arguments follow the column order. Importe is 1000.5 times cuota, so cuota 3 gives 3001.5.
    ''' The due date moves forward one month per instalment, and Pagado is always 250.25. Id,
    ''' ClienteId and both operator ids are fresh guids on each call, so rows never collide on the
    ''' key.
    ''' </summary>
    Private Shared Function AddCuota(ByVal ds As ClientesCuentasCorrienteDataSet, ByVal cuota As Byte) As ClientesCuentasCorrienteDataSet.ClientesCuentasCorrienteRow
        Return ds.ClientesCuentasCorriente.AddClientesCuentasCorrienteRow(Guid.NewGuid, Venta, Guid.NewGuid, cuota, #2026-01-10#, #2026-02-10#.AddMonths(cuota - 1), #2026-01-20#, 1000.5F * cuota, 250.25F, #2026-01-11#, "cuota " & cuota, #2026-01-12#, 7, Guid.NewGuid, #2026-01-13#, 8, Guid.NewGuid)
    End Function

    <Fact>
    Public Sub NewDataSetHasTypedTableAndItsRules()
        Dim ds As New ClientesCuentasCorrienteDataSet()
        Dim table = ds.ClientesCuentasCorriente
        Assert.Same(ds.Tables("ClientesCuentasCorriente"), table)
        ' 17 matches the 17 arguments of AddClientesCuentasCorrienteRow.
        Assert.Equal(17, table.Columns.Count)
        Assert.Equal(GetType(Guid), table.IdColumn.DataType)
        Assert.Equal(GetType(Byte), table.CuotaColumn.DataType)
        Assert.Equal(GetType(Single), table.ImporteColumn.DataType)
        Assert.Equal(GetType(Integer), table.SucursalAltaIdColumn.DataType)
        Assert.Equal(GetType(Date), table.FechaVencimientoColumn.DataType)

        Dim row = AddCuota(ds, 1)
        ' twin copies row's Id but has a different Cuota. The ConstraintException shows that Id
        ' alone must be unique.
        Dim twin = table.NewClientesCuentasCorrienteRow()
        twin.Id = row.Id
        twin.VentaId = Venta
        twin.Cuota = 2
        Assert.Throws(Of ConstraintException)(Sub() table.AddClientesCuentasCorrienteRow(twin))

        ' noVenta leaves VentaId unset and noCuota leaves Cuota unset. Both adds fail, so both
        ' columns are required even though most others accept null.
        Dim noVenta = table.NewClientesCuentasCorrienteRow()
        noVenta.Id = Guid.NewGuid
        noVenta.Cuota = 1
        Assert.Throws(Of NoNullAllowedException)(Sub() table.AddClientesCuentasCorrienteRow(noVenta))
        Dim noCuota = table.NewClientesCuentasCorrienteRow()
        noCuota.Id = Guid.NewGuid
        noCuota.VentaId = Venta
        Assert.Throws(Of NoNullAllowedException)(Sub() table.AddClientesCuentasCorrienteRow(noCuota))
        ' The failed adds left nothing behind, and only the row from AddCuota remains.
        Assert.Equal(1, table.Count)
    End Sub

    <Fact>
    Public Sub AddPutsEachValueInItsColumn()
        Dim ds As New ClientesCuentasCorrienteDataSet()
        Dim ids = Enumerable.Range(0, 5).Select(Function(i) Guid.NewGuid).ToArray
        Dim row = ds.ClientesCuentasCorriente.AddClientesCuentasCorrienteRow(ids(0), ids(1), ids(2), 3, #2026-01-01#, #2026-02-02#, #2026-03-03#, 1500.5F, 500.25F, #2026-04-04#, "obs", #2026-05-05#, 11, ids(3), #2026-06-06#, 12, ids(4))
        ' ItemArray comes back in argument order. Cuota is stored as Byte, so the expected value
        ' must be CByte(3): an Integer 3 would not equal it.
        Assert.Equal(New Object() {ids(0), ids(1), ids(2), CByte(3), #2026-01-01#, #2026-02-02#, #2026-03-03#, 1500.5F, 500.25F, #2026-04-04#, "obs", #2026-05-05#, 11, ids(3), #2026-06-06#, 12, ids(4)}, row.ItemArray)
        Assert.Equal(ids(2), row.ClienteId)
        Assert.Equal(CByte(3), row.Cuota)
        Assert.Equal(#2026-02-02#, row.FechaVencimiento)
        Assert.Equal(500.25F, row.Pagado)
        Assert.Equal(#2026-04-04#, row.FechaGeneracion)
        Assert.Equal(11, row.SucursalAltaId)
        Assert.Equal(ids(4), row.OperadorModificacionId)

        ' Setting only Id, VentaId, Cuota and Importe is enough for the row to be accepted. The
        ' new row goes to the end at index 1 with state Added.
        Dim built = ds.ClientesCuentasCorriente.NewClientesCuentasCorrienteRow()
        built.Id = Guid.NewGuid
        built.VentaId = ids(1)
        built.Cuota = 4
        built.Importe = 99.5F
        ds.ClientesCuentasCorriente.AddClientesCuentasCorrienteRow(built)
        Assert.Equal(2, ds.ClientesCuentasCorriente.Count)
        Assert.Same(built, ds.ClientesCuentasCorriente(1))
        Assert.Equal(DataRowState.Added, built.RowState)
    End Sub

    <Fact>
    Public Sub FindAndListTypedRows()
        Dim ds As New ClientesCuentasCorrienteDataSet()
        Dim rows = {AddCuota(ds, 1), AddCuota(ds, 2), AddCuota(ds, 3)}
        Assert.Same(rows(1), ds.ClientesCuentasCorriente.FindById(rows(1).Id))
        ' An unknown key returns Nothing rather than throwing.
        Assert.Null(ds.ClientesCuentasCorriente.FindById(Guid.NewGuid))
        Assert.Equal(3, ds.ClientesCuentasCorriente.Count)
        ' Item takes a position, and positions follow insertion order, as the enumeration below
        ' also shows.
        Assert.Same(rows(2), ds.ClientesCuentasCorriente.Item(2))
        Dim cuotas As New List(Of Byte)
        For Each row As ClientesCuentasCorrienteDataSet.ClientesCuentasCorrienteRow In ds.ClientesCuentasCorriente
            cuotas.Add(row.Cuota)
        Next
        Assert.Equal(New Byte() {1, 2, 3}, cuotas)
    End Sub

    <Fact>
    Public Sub TypedPropertiesAndNullsOfEachOptionalColumn()
        Dim ds As New ClientesCuentasCorrienteDataSet()
        Dim row = AddCuota(ds, 1)
        row.Pagado = 1000.5F
        row.FechaUltimoPago = #2026-03-01#
        row.Observaciones = "pagada"
        row.SucursalModificacionId = 3
        ' The typed setters write to the same columns that the string indexer reads.
        Assert.Equal(1000.5F, row("Pagado"))
        Assert.Equal(#2026-03-01#, row("FechaUltimoPago"))
        Assert.Equal("pagada", row.Observaciones)
        Assert.Equal(3, row("SucursalModificacionId"))

        ' These are the 14 columns other than Id, VentaId and Cuota. Each one has an Is...Null and
        ' a Set...Null method and a property under its own name, which CallByName relies on.
        Dim optionals = {"ClienteId", "Fecha", "FechaVencimiento", "FechaUltimoPago", "Importe", "Pagado", "FechaGeneracion", "Observaciones", "FechaAlta", "SucursalAltaId", "OperadorAltaId", "FechaModificacion", "SucursalModificacionId", "OperadorModificacionId"}
        For Each name In optionals
            Assert.False(CallByName(row, "Is" & name & "Null", CallType.Method), name)
            CallByName(row, "Set" & name & "Null", CallType.Method)
            Assert.True(row.IsNull(name), name)
            Assert.True(CallByName(row, "Is" & name & "Null", CallType.Method), name)
            ' Reading a null column through its typed property raises StrongTypingException, and
            ' the message quotes the column name.
            Dim e = Assert.Throws(Of StrongTypingException)(Sub() CallByName(row, name, CallType.Get))
            Assert.Contains("'" & name & "'", e.Message)
        Next
        ' Exactly the 14 optional values are now DBNull, and the three required ones are
        ' untouched.
        Assert.Equal(optionals.Length, row.ItemArray.Count(Function(v) v Is DBNull.Value))
    End Sub

    <Fact>
    Public Sub RemoveTakesTheRowOut()
        Dim ds As New ClientesCuentasCorrienteDataSet()
        Dim first = AddCuota(ds, 1)
        Dim second = AddCuota(ds, 2)
        Dim firstId = first.Id
        ' Removing detaches the row instead of marking it Deleted. The count drops at once, the
        ' key no longer matches, and the remaining row moves to index 0.
        ds.ClientesCuentasCorriente.RemoveClientesCuentasCorrienteRow(first)
        Assert.Equal(1, ds.ClientesCuentasCorriente.Count)
        Assert.Null(ds.ClientesCuentasCorriente.FindById(firstId))
        Assert.Same(second, ds.ClientesCuentasCorriente(0))
        Assert.Equal(DataRowState.Detached, first.RowState)
    End Sub

    <Fact>
    Public Sub TypedRowEventsCarryRowAndAction()
        Dim ds As New ClientesCuentasCorrienteDataSet()
        Dim table = ds.ClientesCuentasCorriente
        Dim seen As New List(Of String)
        Dim rows As New List(Of ClientesCuentasCorrienteDataSet.ClientesCuentasCorrienteRow)
        ' record builds a handler tagged with kind. Each handler also checks that the sender is
        ' the typed table itself.
        Dim record = Function(kind As String) New ClientesCuentasCorrienteDataSet.ClientesCuentasCorrienteRowChangeEventHandler(
            Sub(sender, e)
                Assert.Same(table, sender)
                seen.Add(kind & " " & e.Action.ToString)
                rows.Add(e.Row)
            End Sub)
        AddHandler table.ClientesCuentasCorrienteRowChanging, record("Changing")
        AddHandler table.ClientesCuentasCorrienteRowChanged, record("Changed")
        AddHandler table.ClientesCuentasCorrienteRowDeleting, record("Deleting")
        AddHandler table.ClientesCuentasCorrienteRowDeleted, record("Deleted")

        Dim row = AddCuota(ds, 1)
        row.Pagado = 10
        row.Delete()
        ' Adding raises the Changing/Changed pair with Add, setting Pagado raises the pair with
        ' Change, and Delete raises Deleting/Deleted. All six events carry the same typed row.
        Assert.Equal({"Changing Add", "Changed Add", "Changing Change", "Changed Change", "Deleting Delete", "Deleted Delete"}, seen)
        Assert.All(rows, Sub(r) Assert.Same(row, r))
    End Sub

    <Fact>
    Public Sub CloneCopyAndSchemaChanged()
        Dim ds As New ClientesCuentasCorrienteDataSet()
        Dim row = AddCuota(ds, 1)

        ' Clone keeps the typed class and rebinds the typed table and column properties to the new
        ' objects, but copies no rows.
        Dim clone = Assert.IsType(Of ClientesCuentasCorrienteDataSet)(ds.Clone())
        Assert.NotNull(clone.ClientesCuentasCorriente)
        Assert.Same(clone.Tables(0), clone.ClientesCuentasCorriente)
        Assert.Equal(0, clone.ClientesCuentasCorriente.Count)
        Assert.Same(clone.ClientesCuentasCorriente.Columns("Importe"), clone.ClientesCuentasCorriente.ImporteColumn)

        Dim tableClone = Assert.IsType(Of ClientesCuentasCorrienteDataSet.ClientesCuentasCorrienteDataTable)(ds.ClientesCuentasCorriente.Clone())
        Assert.Equal(0, tableClone.Count)
        Assert.Same(tableClone.Columns("Cuota"), tableClone.CuotaColumn)

        ' Copy also carries the rows, found here by the original Id, and still rebinds the typed
        ' columns.
        Dim copy = Assert.IsType(Of ClientesCuentasCorrienteDataSet)(ds.Copy())
        Dim copied = Assert.IsType(Of ClientesCuentasCorrienteDataSet.ClientesCuentasCorrienteRow)(copy.ClientesCuentasCorriente.FindById(row.Id))
        Assert.Equal(row.Importe, copied.Importe)
        Assert.Same(copy.ClientesCuentasCorriente.Columns("Importe"), copy.ClientesCuentasCorriente.ImporteColumn)

        ' Removing the table from Tables also clears the typed property, so the dataset tracks
        ' changes to its table collection.
        ds.Tables.Remove(ds.ClientesCuentasCorriente)
        Assert.Null(ds.ClientesCuentasCorriente)
    End Sub

    ''' <summary>
    ''' Rows are matched by Id rather than by position. Comparing ItemArray checks all 17 values,
    ''' including DBNull ones.
    ''' </summary>
    Private Shared Sub AssertSameCuotas(ByVal expected As ClientesCuentasCorrienteDataSet, ByVal actual As ClientesCuentasCorrienteDataSet)
        Assert.Equal(expected.ClientesCuentasCorriente.Count, actual.ClientesCuentasCorriente.Count)
        For Each row As ClientesCuentasCorrienteDataSet.ClientesCuentasCorrienteRow In expected.ClientesCuentasCorriente
            Dim back = actual.ClientesCuentasCorriente.FindById(row.Id)
            Assert.IsType(Of ClientesCuentasCorrienteDataSet.ClientesCuentasCorrienteRow)(back)
            Assert.Equal(row.ItemArray, back.ItemArray)
        Next
    End Sub

    <Fact>
    Public Sub XmlRoundTripsAndSchemaExport()
        Dim ds As New ClientesCuentasCorrienteDataSet()
        AddCuota(ds, 1)
        ' The second row has a null Observaciones, to check that nulls survive each round trip.
        AddCuota(ds, 2).SetObservacionesNull()

        Dim text As New StringWriter()
        ' WriteSchema lets ReadXml into a fresh typed dataset restore values with their column
        ' types.
        ds.WriteXml(text, XmlWriteMode.WriteSchema)
        Dim read As New ClientesCuentasCorrienteDataSet()
        read.ReadXml(New StringReader(text.ToString))
        AssertSameCuotas(ds, read)

        ' Under IncludeSchema the XmlSerializer output contains the table's schema element, and
        ' under ExcludeSchema it does not. The rows round-trip in both modes.
        For Each mode In {SchemaSerializationMode.IncludeSchema, SchemaSerializationMode.ExcludeSchema}
            ds.SchemaSerializationMode = mode
            Dim serializer As New XmlSerializer(GetType(ClientesCuentasCorrienteDataSet))
            Dim xml As New StringWriter()
            serializer.Serialize(xml, ds)
            Assert.Equal(mode = SchemaSerializationMode.IncludeSchema, xml.ToString.Contains("name=""ClientesCuentasCorriente"""))
            AssertSameCuotas(ds, serializer.Deserialize(New StringReader(xml.ToString)))

            ' DataContractSerializer also has to round-trip the rows in both modes.
            Dim contract As New DataContractSerializer(GetType(ClientesCuentasCorrienteDataSet))
            Dim stream As New MemoryStream()
            contract.WriteObject(stream, ds)
            stream.Position = 0
            AssertSameCuotas(ds, contract.ReadObject(stream))
        Next

        ' GetTypedDataSetSchema adds a schema under the dataset's namespace. A second call and the
        ' table schema call add nothing new, so the count stays at 1.
        Dim set1 As New XmlSchemaSet()
        Assert.NotNull(ClientesCuentasCorrienteDataSet.GetTypedDataSetSchema(set1))
        Assert.True(set1.Contains(ds.Namespace))
        ClientesCuentasCorrienteDataSet.GetTypedDataSetSchema(set1)
        Dim tableType = ClientesCuentasCorrienteDataSet.ClientesCuentasCorrienteDataTable.GetTypedTableSchema(set1)
        Assert.Equal(1, set1.Count)
        ' The table's schema type carries a fixed tableTypeName attribute naming the typed table
        ' class.
        Assert.Contains(tableType.Attributes.Cast(Of XmlSchemaAttribute), Function(a) a.Name = "tableTypeName" AndAlso a.FixedValue = "ClientesCuentasCorrienteDataTable")

        ' Exporting the dataset as a data contract must yield a schema in the dataset's namespace.
        Dim exporter As New XsdDataContractExporter()
        exporter.Export(GetType(ClientesCuentasCorrienteDataSet))
        Assert.True(exporter.Schemas.Contains(ds.Namespace))
    End Sub

    <Fact>
    Public Sub BinaryFormatterRoundTrips()
        ' The BinaryFormatter round trip is run under both schema modes. After deserializing, the
        ' typed table and column properties must point at the restored objects.
        For Each mode In {SchemaSerializationMode.IncludeSchema, SchemaSerializationMode.ExcludeSchema}
            Dim ds As New ClientesCuentasCorrienteDataSet()
            ds.SchemaSerializationMode = mode
            AddCuota(ds, 1)
            AddCuota(ds, 2)
            Dim formatter As New Global.System.Runtime.Serialization.Formatters.Binary.BinaryFormatter()
            Dim stream As New MemoryStream()
            formatter.Serialize(stream, ds)
            stream.Position = 0
            Dim back = Assert.IsType(Of ClientesCuentasCorrienteDataSet)(formatter.Deserialize(stream))
            Assert.Same(back.Tables("ClientesCuentasCorriente"), back.ClientesCuentasCorriente)
            Assert.Same(back.ClientesCuentasCorriente.Columns("Pagado"), back.ClientesCuentasCorriente.PagadoColumn)
            AssertSameCuotas(ds, back)
        Next
    End Sub
End Class
