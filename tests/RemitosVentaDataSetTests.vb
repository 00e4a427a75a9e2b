''' <summary>
''' Tests the typed RemitosVenta dataset: its schema, adding and refusing rows, lookup by key, null
''' handling, removal, row events, clone and copy, and XML and binary serialization. ValuesOf gives
''' the full row that the tests compare against, and AddFull and AddRequired add a fully filled row
''' and a row with only the required columns. TwoRemitos builds a dataset holding one row of each
''' kind. AssertTwoRemitos checks any dataset that should still hold those two rows after a copy or
''' a round trip, so every such path is checked the same way.
''' </summary>
Public Class RemitosVentaDataSetTests

    Private Shared ReadOnly IdOne As Guid = G(1)
    Private Shared ReadOnly IdTwo As Guid = G(2)

    ''' <summary>
    ''' The Guid's first field is n and every other byte is zero, so different n give different,
    ''' repeatable keys, e.g. G(1) differs from G(2).
    ''' </summary>
    Private Shared Function G(ByVal n As Integer) As Guid
        Return New Guid(n, 0, 0, New Byte(7) {})
    End Function

    ' A value for every column, in the table's column order, no two alike.
    Private Shared Function ValuesOf(ByVal id As Guid) As Object()
        ' The element types also act as the expected column DataTypes in the schema test, so
        ' changing a literal's type, such as 1000.5D to a Double, breaks that test.
        Return New Object() {id, "R-0001-00000001", G(10), 91, G(11), 1, "0001-00000001", "Mercaderia",
            New Date(2026, 12, 1), New Date(2026, 12, 31), New Date(2026, 12, 2), 1000.5D, 210.11D, "Entrega",
            2, New Date(2026, 12, 1, 9, 0, 0), 3, G(12), New Date(2026, 12, 3, 10, 0, 0), 4, G(13)}
    End Function

    Private Shared Function AddFull(ByVal table As RemitosVentaDataSet.RemitosVentaDataTable, ByVal id As Guid) As RemitosVentaDataSet.RemitosVentaRow
        Dim v = ValuesOf(id)
        ' The row returned is the one the table built, so its ItemArray can be compared with
        ' ValuesOf directly.
        Return table.AddRemitosVentaRow(v(0), v(1), v(2), v(3), v(4), v(5), v(6), v(7), v(8), v(9), v(10),
            v(11), v(12), v(13), v(14), v(15), v(16), v(17), v(18), v(19), v(20))
    End Function

    Private Shared Function AddRequired(ByVal table As RemitosVentaDataSet.RemitosVentaDataTable, ByVal id As Guid) As RemitosVentaDataSet.RemitosVentaRow
        ' Only the four columns that refuse DBNull are set; every other column stays null, which
        ' AssertTwoRemitos checks through IsImporteNetoNull.
        Dim row = table.NewRemitosVentaRow()
        row.Id = id
        row.LCN = "R-0001-00000002"
        row.PuntoVenta = 2
        row.FechaComprobante = New Date(2026, 12, 14)
        table.AddRemitosVentaRow(row)
        Return row
    End Function

    ''' <summary>
    ''' One filled row and one mostly null row, so each round trip carries both values and DBNull.
    ''' </summary>
    Private Shared Function TwoRemitos() As RemitosVentaDataSet
        Dim ds As New RemitosVentaDataSet()
        AddFull(ds.RemitosVenta, IdOne)
        AddRequired(ds.RemitosVenta, IdTwo)
        Return ds
    End Function

    Private Shared Sub AssertTwoRemitos(ByVal ds As RemitosVentaDataSet)
        ' After a copy or deserialization, the typed property must point at the same table the
        ' Tables collection holds.
        Assert.Same(ds.Tables("RemitosVenta"), ds.RemitosVenta)
        Assert.Equal(2, ds.RemitosVenta.Count)
        ' Comparing the whole ItemArray checks every column's value and type at once.
        Assert.Equal(ValuesOf(IdOne), ds.RemitosVenta.FindById(IdOne).ItemArray)
        Dim required = ds.RemitosVenta.FindById(IdTwo)
        Assert.Equal("R-0001-00000002", required.LCN)
        Assert.True(required.IsImporteNetoNull())
    End Sub

    ' Serializer is an XmlSerializer or a BinaryFormatter: both have Serialize(Stream, Object) and Deserialize(Stream).
    Private Shared Function RoundTrip(ByVal serializer As Object, ByVal value As Object) As Object
        Using stream As New MemoryStream()
            serializer.Serialize(stream, value)
            ' Serialize leaves the stream at its end, so without rewinding, Deserialize would
            ' start reading past the written data.
            stream.Position = 0
            Return serializer.Deserialize(stream)
        End Using
    End Function

    <Fact>
    Public Sub SchemaHoldsTheTypedTableWithItsKeyAndRequiredColumns()
        Dim ds As New RemitosVentaDataSet()
        Dim table = ds.RemitosVenta
        Assert.Same(ds.Tables("RemitosVenta"), table)
        Dim columns = table.Columns.Cast(Of DataColumn)()
        Assert.Equal({"Id", "LCN", "VentaId", "TipoComprobante", "ClienteId", "PuntoVenta", "NumeroComprobante",
            "Concepto", "FechaComprobante", "FechaVencimiento", "FechaEmision", "ImporteNeto", "ImporteIVA",
            "Observaciones", "EstadoId", "FechaAlta", "SucursalAltaId", "OperadorAltaId", "FechaModificacion",
            "SucursalModificacionId", "OperadorModificacionId"}, columns.Select(Function(c) c.ColumnName))
        ' The column types must match ValuesOf element by element: Guid, String, Integer, Date and
        ' Decimal in column order.
        Assert.Equal(ValuesOf(IdOne).Select(Function(v) v.GetType()), columns.Select(Function(c) c.DataType))
        Assert.Equal({table.IdColumn}, table.PrimaryKey)
        Assert.Equal({"Id", "LCN", "PuntoVenta", "FechaComprobante"},
            columns.Where(Function(c) Not c.AllowDBNull).Select(Function(c) c.ColumnName))
        ' Once the table is removed, the typed property no longer returns it.
        ds.Tables.Remove(table)
        Assert.Null(ds.RemitosVenta)
    End Sub

    <Fact>
    Public Sub AddsARemitoWithAllValuesOrThroughANewRow()
        Dim table = New RemitosVentaDataSet().RemitosVenta
        Dim full = AddFull(table, IdOne)
        Assert.Equal(ValuesOf(IdOne), full.ItemArray)
        Dim required = AddRequired(table, IdTwo)
        Assert.Equal(2, table.Count)
        ' No AcceptChanges is called, so the new row stays Added.
        Assert.Equal(DataRowState.Added, required.RowState)
        Assert.Equal(2, required.PuntoVenta)
    End Sub

    <Fact>
    Public Sub RefusesARemitoWithoutLCNOrWithARepeatedId()
        Dim table = New RemitosVentaDataSet().RemitosVenta
        Dim withoutLCN = table.NewRemitosVentaRow()
        withoutLCN.Id = IdOne
        withoutLCN.PuntoVenta = 1
        withoutLCN.FechaComprobante = New Date(2026, 12, 14)
        ' LCN was never set, so the add fails on the null check before the key is looked at.
        Assert.Throws(Of NoNullAllowedException)(Sub() table.AddRemitosVentaRow(withoutLCN))
        AddFull(table, IdTwo)
        ' A repeated Id breaks the primary key; neither refused row is kept, so the count stays 1.
        Assert.Throws(Of ConstraintException)(Sub() AddRequired(table, IdTwo))
        Assert.Equal(1, table.Count)
    End Sub

    <Fact>
    Public Sub FindsCountsAndListsRemitos()
        Dim table = New RemitosVentaDataSet().RemitosVenta
        Dim one = AddFull(table, IdOne)
        Dim two = AddRequired(table, IdTwo)
        Assert.Same(two, table.FindById(IdTwo))
        ' A missing key gives Nothing rather than an exception.
        Assert.Null(table.FindById(G(99)))
        Assert.Equal(2, table.Count)
        ' The indexer and enumeration follow insertion order.
        Assert.Same(one, table(0))
        Dim listed As New List(Of RemitosVentaDataSet.RemitosVentaRow)
        For Each row As RemitosVentaDataSet.RemitosVentaRow In table
            listed.Add(row)
        Next
        Assert.Equal({one, two}, listed)
    End Sub

    <Fact>
    Public Sub OptionalFieldsCanBeEmptiedAndAnEmptyOneCannotBeRead()
        Dim table = New RemitosVentaDataSet().RemitosVenta
        Dim row = AddFull(table, IdOne)
        Dim rowType = row.GetType()
        For Each column As DataColumn In table.Columns
            If Not column.AllowDBNull Then Continue For
            ' Every nullable column must have Is<Name>Null, Set<Name>Null and a property that
            ' throws once the column is null; reflection wraps that throw in
            ' TargetInvocationException, hence the InnerException checks.
            Dim isNull = rowType.GetMethod("Is" & column.ColumnName & "Null")
            Assert.False(CBool(isNull.Invoke(row, Nothing)))
            rowType.GetMethod("Set" & column.ColumnName & "Null").Invoke(row, Nothing)
            Assert.True(row.IsNull(column))
            Assert.True(CBool(isNull.Invoke(row, Nothing)))
            Dim e = Assert.Throws(Of Reflection.TargetInvocationException)(Function() rowType.GetProperty(column.ColumnName).GetValue(row))
            Assert.IsType(Of StrongTypingException)(e.InnerException)
            Assert.Contains("'" & column.ColumnName & "'", e.InnerException.Message)
        Next
        ' Read directly, the property throws the StrongTypingException unwrapped, and assigning a
        ' value clears the null.
        Assert.Throws(Of StrongTypingException)(Function() row.ImporteNeto)
        row.ImporteNeto = 5D
        Assert.False(row.IsImporteNetoNull())
        Assert.Equal(5D, row.ImporteNeto)
    End Sub

    <Fact>
    Public Sub RemovesARemito()
        Dim table = New RemitosVentaDataSet().RemitosVenta
        Dim one = AddFull(table, IdOne)
        Dim two = AddRequired(table, IdTwo)
        table.RemoveRemitosVentaRow(one)
        Assert.Equal(1, table.Count)
        Assert.Null(table.FindById(IdOne))
        Assert.Same(two, table(0))
        ' Removing detaches the row rather than marking it Deleted, so it leaves the table and the
        ' key index at once.
        Assert.Equal(DataRowState.Detached, one.RowState)
    End Sub

    <Fact>
    Public Sub RowEventsCarryTheTypedRowAndTheAction()
        Dim table = New RemitosVentaDataSet().RemitosVenta
        Dim seen As New List(Of String)
        Dim rows As New List(Of RemitosVentaDataSet.RemitosVentaRow)
        Dim record = Sub(name As String, sender As Object, e As RemitosVentaDataSet.RemitosVentaRowChangeEvent)
                         Assert.Same(table, sender)
                         seen.Add(name & " " & e.Action.ToString())
                         rows.Add(e.Row)
                     End Sub
        ' Each typed handler forwards to record with its name, so the list keeps the order in
        ' which the events fired.
        AddHandler table.RemitosVentaRowChanging, Sub(s, e) record("Changing", s, e)
        AddHandler table.RemitosVentaRowChanged, Sub(s, e) record("Changed", s, e)
        AddHandler table.RemitosVentaRowDeleting, Sub(s, e) record("Deleting", s, e)
        AddHandler table.RemitosVentaRowDeleted, Sub(s, e) record("Deleted", s, e)
        Dim row = AddRequired(table, IdOne)
        row.Delete()
        ' Adding raises Changing then Changed with Add, and Delete raises Deleting then Deleted
        ' with Delete, each carrying the same typed row.
        Assert.Equal({"Changing Add", "Changed Add", "Deleting Delete", "Deleted Delete"}, seen)
        Assert.All(rows, Sub(r) Assert.Same(row, r))
    End Sub

    <Fact>
    Public Sub CloneIsTypedAndEmptyAndCopyKeepsTheRows()
        Dim ds = TwoRemitos()
        ' The mode is set before cloning to check that Clone carries it over while dropping the
        ' rows.
        ds.SchemaSerializationMode = SchemaSerializationMode.ExcludeSchema
        Dim clone = Assert.IsType(Of RemitosVentaDataSet)(ds.Clone())
        Assert.Same(clone.Tables("RemitosVenta"), clone.RemitosVenta)
        Assert.Equal(0, clone.RemitosVenta.Count)
        Assert.Equal(SchemaSerializationMode.ExcludeSchema, clone.SchemaSerializationMode)
        ' A cloned table is still typed and keyed, so FindById works on rows added to it.
        Dim tableClone = Assert.IsType(Of RemitosVentaDataSet.RemitosVentaDataTable)(ds.RemitosVenta.Clone())
        Assert.Equal(0, tableClone.Count)
        AddFull(tableClone, IdOne)
        Assert.Equal(ValuesOf(IdOne), tableClone.FindById(IdOne).ItemArray)
        ' Copy, unlike Clone, keeps the rows.
        AssertTwoRemitos(Assert.IsType(Of RemitosVentaDataSet)(ds.Copy()))
    End Sub

    <Fact>
    Public Sub WritesXmlWithItsSchemaAndReadsItBack()
        Dim xml As New StringWriter()
        ' The schema travels in the XML, so a plain typed dataset can read it back.
        TwoRemitos().WriteXml(xml, XmlWriteMode.WriteSchema)
        Dim read As New RemitosVentaDataSet()
        read.ReadXml(New StringReader(xml.ToString()))
        AssertTwoRemitos(read)
    End Sub

    <Fact>
    Public Sub XmlSerializerRoundTripsTheDataSetAndAStandaloneTable()
        ' Both schema modes must round-trip through XmlSerializer to the same two rows.
        For Each mode In {SchemaSerializationMode.IncludeSchema, SchemaSerializationMode.ExcludeSchema}
            Dim ds = TwoRemitos()
            ds.SchemaSerializationMode = mode
            AssertTwoRemitos(RoundTrip(New XmlSerializer(GetType(RemitosVentaDataSet)), ds))
        Next
        Dim table As New RemitosVentaDataSet.RemitosVentaDataTable()
        AddFull(table, IdOne)
        ' A table outside any dataset round-trips as well.
        Dim read As RemitosVentaDataSet.RemitosVentaDataTable = RoundTrip(New XmlSerializer(table.GetType()), table)
        Assert.Equal(ValuesOf(IdOne), read.FindById(IdOne).ItemArray)
    End Sub

    <Fact>
    Public Sub TypedSchemasGoIntoASchemaSetOnce()
        Dim schemas As New XmlSchemaSet()
        ' However many times the dataset and table schemas are requested, the set ends up holding
        ' only one schema.
        RemitosVentaDataSet.GetTypedDataSetSchema(schemas)
        RemitosVentaDataSet.GetTypedDataSetSchema(schemas)
        RemitosVentaDataSet.RemitosVentaDataTable.GetTypedTableSchema(schemas)
        Assert.Equal(1, schemas.Count)
    End Sub

    <Fact>
    Public Sub BinaryFormatterRoundTripsTheDataSetInEachSchemaMode()
        For Each mode In {SchemaSerializationMode.IncludeSchema, SchemaSerializationMode.ExcludeSchema}
            Dim ds = TwoRemitos()
            ds.SchemaSerializationMode = mode
            AssertTwoRemitos(Assert.IsType(Of RemitosVentaDataSet)(RoundTrip(New BinaryFormatter(), ds)))
        Next
        Dim binary = TwoRemitos()
        ' Binary remoting format is a third case besides the two schema modes.
        binary.RemotingFormat = SerializationFormat.Binary
        AssertTwoRemitos(Assert.IsType(Of RemitosVentaDataSet)(RoundTrip(New BinaryFormatter(), binary)))
    End Sub
End Class
