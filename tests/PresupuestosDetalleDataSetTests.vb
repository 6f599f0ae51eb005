''' <summary>
''' Exercises the typed PresupuestosDetalleDataSet with xUnit: adding lines by values or through
''' NewPresupuestosDetalleRow, the unique and non-null rules on Id, PresupuestoId and TituloId,
''' nullable optional columns, typed row events, cloning, and round trips through an XML file,
''' XmlSerializer and BinaryFormatter. Most tests start from a fresh dataset and fill it with
''' AddLine, and later assertions rely on its fixed values such as Cantidad 3 and Precio 12.5.
''' AssertSameLines compares tables index by index through ItemArray, so each round trip must keep
''' row order as well as values. Each serializer helper writes to a MemoryStream, rewinds it and
''' reads the value back.
''' </summary>
Public Class PresupuestosDetalleDataSetTests

    ''' <summary>
    ''' Shared fixed timestamp, so that equality and round-trip assertions compare against a known
    ''' value rather than Date.Now; AddLine stores it as FechaAlta and one day later as
    ''' FechaModificacion.
    ''' </summary>
    Private Shared ReadOnly Alta As New Date(2026, 3, 1, 10, 30, 0)

    ''' <summary>
    ''' Gives every Guid column a fresh Guid, so repeated calls get distinct Ids. The other values
    ''' are fixed (Cantidad 3, Precio 12.5, SucursalAltaId 7, SucursalModificacionId 8), which
    ''' ClonesTheSchema and RoundTripsATableThroughBinaryFormatter check.
    ''' </summary>
    Private Shared Function AddLine(table As PresupuestosDetalleDataSet.PresupuestosDetalleDataTable) As PresupuestosDetalleDataSet.PresupuestosDetalleRow
        Return table.AddPresupuestosDetalleRow(Guid.NewGuid(), Guid.NewGuid(), Guid.NewGuid(), 3, 12.5D, Alta, 7, Guid.NewGuid(), Alta.AddDays(1), Guid.NewGuid(), 8)
    End Function

    ''' <summary>
    ''' The count is checked first so the index loop cannot run past the end of actual. ItemArray
    ''' holds every column value, including DBNull, so a null set on one side must also be present
    ''' on the other.
    ''' </summary>
    Private Shared Sub AssertSameLines(expected As PresupuestosDetalleDataSet.PresupuestosDetalleDataTable, actual As PresupuestosDetalleDataSet.PresupuestosDetalleDataTable)
        Assert.Equal(expected.Count, actual.Count)
        For i As Integer = 0 To expected.Count - 1
            Assert.Equal(expected(i).ItemArray, actual(i).ItemArray)
        Next
    End Sub

    <Fact>
    Public Sub AddsLinesWithValuesAndNewRow()
        Dim ds As New PresupuestosDetalleDataSet()
        Dim id As Guid = Guid.NewGuid()
        Dim presupuestoId As Guid = Guid.NewGuid()
        Dim tituloId As Guid = Guid.NewGuid()
        Dim operadorAlta As Guid = Guid.NewGuid()
        Dim operadorModificacion As Guid = Guid.NewGuid()
        Dim added = ds.PresupuestosDetalle.AddPresupuestosDetalleRow(id, presupuestoId, tituloId, 4, 9.75D, Alta, 2, operadorAlta, Alta.AddHours(1), operadorModificacion, 5)

        ' NewPresupuestosDetalleRow only creates a detached row, and the count does not include it
        ' until it is passed to AddPresupuestosDetalleRow. Precio and the later columns are left
        ' unset here, and the table still accepts the row.
        Dim row = ds.PresupuestosDetalle.NewPresupuestosDetalleRow()
        row.Id = Guid.NewGuid()
        row.PresupuestoId = presupuestoId
        row.TituloId = Guid.NewGuid()
        row.Cantidad = 1
        ds.PresupuestosDetalle.AddPresupuestosDetalleRow(row)

        Assert.Equal(2, ds.PresupuestosDetalle.Count)
        Dim first = ds.PresupuestosDetalle(0)
        ' Assert.Same shows that the value overload returns the very row object held by the table.
        Assert.Same(added, first)
        Assert.Equal(id, first.Id)
        Assert.Equal(presupuestoId, first.PresupuestoId)
        Assert.Equal(tituloId, first.TituloId)
        Assert.Equal(4, first.Cantidad)
        Assert.Equal(9.75D, first.Precio)
        Assert.Equal(Alta, first.FechaAlta)
        Assert.Equal(2, first.SucursalAltaId)
        Assert.Equal(operadorAlta, first.OperadorAltaId)
        Assert.Equal(Alta.AddHours(1), first.FechaModificacion)
        Assert.Equal(operadorModificacion, first.OperadorModificacionId)
        Assert.Equal(5, first.SucursalModificacionId)
        Assert.Same(row, ds.PresupuestosDetalle(1))

        ' For Each over the table yields typed rows in insertion order, checked against the two
        ' rows added above.
        Dim seen As New List(Of PresupuestosDetalleDataSet.PresupuestosDetalleRow)
        For Each line As PresupuestosDetalleDataSet.PresupuestosDetalleRow In ds.PresupuestosDetalle
            seen.Add(line)
        Next
        Assert.Equal({added, row}, seen)
    End Sub

    <Fact>
    Public Sub RejectsASecondLineWithTheSameId()
        Dim ds As New PresupuestosDetalleDataSet()
        ' Only Id is duplicated, while PresupuestoId and TituloId are fresh, so the
        ' ConstraintException comes from the uniqueness rule on Id. The count of 1 shows that the
        ' rejected row was not kept.
        Dim first = AddLine(ds.PresupuestosDetalle)
        Dim row = ds.PresupuestosDetalle.NewPresupuestosDetalleRow()
        row.Id = first.Id
        row.PresupuestoId = Guid.NewGuid()
        row.TituloId = Guid.NewGuid()
        Assert.Throws(Of ConstraintException)(Sub() ds.PresupuestosDetalle.AddPresupuestosDetalleRow(row))
        Assert.Equal(1, ds.PresupuestosDetalle.Count)
    End Sub

    <Theory>
    <InlineData("Id")>
    <InlineData("PresupuestoId")>
    <InlineData("TituloId")>
    Public Sub RejectsALineWithoutARequiredColumn(column As String)
        Dim ds As New PresupuestosDetalleDataSet()
        Dim row = ds.PresupuestosDetalle.NewPresupuestosDetalleRow()
        ' Fills every required column except the one under test, so the NoNullAllowedException can
        ' only come from that column. For "TituloId", Id and PresupuestoId get Guids and TituloId
        ' stays null.
        For Each required As String In {"Id", "PresupuestoId", "TituloId"}
            If required <> column Then row(required) = Guid.NewGuid()
        Next
        Assert.Throws(Of NoNullAllowedException)(Sub() ds.PresupuestosDetalle.AddPresupuestosDetalleRow(row))
    End Sub

    <Fact>
    Public Sub FindsALineById()
        Dim ds As New PresupuestosDetalleDataSet()
        AddLine(ds.PresupuestosDetalle)
        Dim line = AddLine(ds.PresupuestosDetalle)
        Assert.Same(line, ds.PresupuestosDetalle.FindById(line.Id))
        ' An Id that is not in the table gives Nothing rather than an exception.
        Assert.Null(ds.PresupuestosDetalle.FindById(Guid.NewGuid()))
    End Sub

    <Theory>
    <InlineData("Cantidad")>
    <InlineData("Precio")>
    <InlineData("FechaAlta")>
    <InlineData("SucursalAltaId")>
    <InlineData("OperadorAltaId")>
    <InlineData("FechaModificacion")>
    <InlineData("OperadorModificacionId")>
    <InlineData("SucursalModificacionId")>
    Public Sub OptionalFieldsCanBeNull(column As String)
        Dim ds As New PresupuestosDetalleDataSet()
        Dim line = AddLine(ds.PresupuestosDetalle)
        ' CallByName builds the IsXNull, SetXNull and property names from the column string at run
        ' time, so one theory covers all eight optional columns.
        Assert.False(CallByName(line, "Is" & column & "Null", CallType.Method))
        CallByName(line, "Set" & column & "Null", CallType.Method)
        Assert.True(CallByName(line, "Is" & column & "Null", CallType.Method))
        Assert.True(line.IsNull(column))
        ' Reading the typed property of a null column throws StrongTypingException, and its
        ' message names the column in single quotes, for example 'Precio'.
        Dim e = Assert.Throws(Of StrongTypingException)(Sub() CallByName(line, column, CallType.Get))
        Assert.Contains("'" & column & "'", e.Message)
    End Sub

    <Fact>
    Public Sub RaisesChangingAndChangedWithTheTypedRow()
        Dim ds As New PresupuestosDetalleDataSet()
        Dim heard As New List(Of String)
        Dim rows As New List(Of PresupuestosDetalleDataSet.PresupuestosDetalleRow)
        ' e.Row is typed, so each handler can record the same PresupuestosDetalleRow instance that
        ' AddLine returned.
        AddHandler ds.PresupuestosDetalle.PresupuestosDetalleRowChanging, Sub(sender, e)
                                                                              heard.Add("Changing " & e.Action.ToString())
                                                                              rows.Add(e.Row)
                                                                          End Sub
        AddHandler ds.PresupuestosDetalle.PresupuestosDetalleRowChanged, Sub(sender, e)
                                                                             heard.Add("Changed " & e.Action.ToString())
                                                                             rows.Add(e.Row)
                                                                         End Sub
        Dim line = AddLine(ds.PresupuestosDetalle)
        line.Cantidad = 10
        ' Adding raises Changing then Changed with Add. Setting Cantidad raises the pair again
        ' with Change, giving four entries in that order.
        Assert.Equal({"Changing Add", "Changed Add", "Changing Change", "Changed Change"}, heard)
        Assert.All(rows, Sub(r) Assert.Same(line, r))
    End Sub

    <Fact>
    Public Sub RemovesALineAndRaisesDeletingAndDeleted()
        Dim ds As New PresupuestosDetalleDataSet()
        Dim kept = AddLine(ds.PresupuestosDetalle)
        Dim line = AddLine(ds.PresupuestosDetalle)
        Dim heard As New List(Of String)
        AddHandler ds.PresupuestosDetalle.PresupuestosDetalleRowDeleting, Sub(sender, e)
                                                                              ' The handlers assert inside the event, so a wrong
                                                                              ' row fails the test as soon as that event fires.
                                                                              Assert.Same(line, e.Row)
                                                                              heard.Add("Deleting " & e.Action.ToString())
                                                                          End Sub
        AddHandler ds.PresupuestosDetalle.PresupuestosDetalleRowDeleted, Sub(sender, e)
                                                                             Assert.Same(line, e.Row)
                                                                             heard.Add("Deleted " & e.Action.ToString())
                                                                         End Sub
        Dim id As Guid = line.Id
        ' Raises Deleting then Deleted, both with action Delete, and the kept row then sits at
        ' index 0.
        ds.PresupuestosDetalle.RemovePresupuestosDetalleRow(line)
        Assert.Equal({"Deleting Delete", "Deleted Delete"}, heard)
        Assert.Null(ds.PresupuestosDetalle.FindById(id))
        Assert.Same(kept, ds.PresupuestosDetalle(0))
        Assert.Equal(1, ds.PresupuestosDetalle.Count)
    End Sub

    <Fact>
    Public Sub ClonesTheSchema()
        Dim ds As New PresupuestosDetalleDataSet()
        ' ExcludeSchema is set before cloning to show that Clone carries the mode over to the
        ' copy.
        ds.SchemaSerializationMode = SchemaSerializationMode.ExcludeSchema
        AddLine(ds.PresupuestosDetalle)

        ' Clone returns the typed class with columns but no rows, and its PresupuestosDetalle
        ' property is the same object as the entry in its Tables collection.
        Dim copy = Assert.IsType(Of PresupuestosDetalleDataSet)(ds.Clone())
        Assert.Equal(SchemaSerializationMode.ExcludeSchema, copy.SchemaSerializationMode)
        Assert.Same(copy.Tables("PresupuestosDetalle"), copy.PresupuestosDetalle)
        Assert.Equal(0, copy.PresupuestosDetalle.Count)
        Dim line = AddLine(copy.PresupuestosDetalle)
        Assert.Equal(3, line.Cantidad)

        ' Cloning the table on its own also yields the typed table, empty but with its columns, as
        ' Precio coming back as 12.5 shows.
        Dim table = Assert.IsType(Of PresupuestosDetalleDataSet.PresupuestosDetalleDataTable)(ds.PresupuestosDetalle.Clone())
        Assert.Equal(0, table.Count)
        Assert.Equal(12.5D, AddLine(table).Precio)

        ' After the table is removed from Tables, the typed property returns Nothing, so it
        ' follows the collection.
        ds.Tables.Remove(ds.PresupuestosDetalle)
        Assert.Null(ds.PresupuestosDetalle)
    End Sub

    <Fact>
    Public Sub RoundTripsThroughAnXmlFile()
        Dim ds As New PresupuestosDetalleDataSet()
        Dim line = AddLine(ds.PresupuestosDetalle)
        ' Nulling Precio on the second line makes the round trip cover a null value, which
        ' IsPrecioNull checks at index 1.
        AddLine(ds.PresupuestosDetalle).SetPrecioNull()
        Dim path As String = IO.Path.GetTempFileName()
        Try
            ' WriteSchema embeds the schema in the file, and ReadXml then loads it into a fresh
            ' typed dataset.
            ds.WriteXml(path, XmlWriteMode.WriteSchema)
            Dim read As New PresupuestosDetalleDataSet()
            read.ReadXml(path)
            AssertSameLines(ds.PresupuestosDetalle, read.PresupuestosDetalle)
            Assert.True(read.PresupuestosDetalle(1).IsPrecioNull())
            Assert.Equal(line.ItemArray, read.PresupuestosDetalle.FindById(line.Id).ItemArray)
        Finally
            ' Runs even when an assertion fails, so the temp file is always deleted.
            File.Delete(path)
        End Try
    End Sub

    <Theory>
    <InlineData(SchemaSerializationMode.IncludeSchema)>
    <InlineData(SchemaSerializationMode.ExcludeSchema)>
    Public Sub RoundTripsThroughXmlSerializer(mode As SchemaSerializationMode)
        ' Runs once per schema mode. In both modes the copy must keep row order and the nulled
        ' Cantidad, and FindById must work on it, which shows that the Id lookup is rebuilt.
        Dim ds As New PresupuestosDetalleDataSet()
        ds.SchemaSerializationMode = mode
        Dim line = AddLine(ds.PresupuestosDetalle)
        AddLine(ds.PresupuestosDetalle).SetCantidadNull()
        Dim copy = CType(XmlRoundTrip(ds), PresupuestosDetalleDataSet)
        AssertSameLines(ds.PresupuestosDetalle, copy.PresupuestosDetalle)
        Assert.Same(copy.PresupuestosDetalle(0), copy.PresupuestosDetalle.FindById(line.Id))
    End Sub

    <Fact>
    Public Sub RoundTripsAStandaloneTableThroughXmlSerializer()
        Dim table As New PresupuestosDetalleDataSet.PresupuestosDetalleDataTable()
        AddLine(table)
        Dim copy = CType(XmlRoundTrip(table), PresupuestosDetalleDataSet.PresupuestosDetalleDataTable)
        AssertSameLines(table, copy)
    End Sub

    Private Shared Function XmlRoundTrip(value As Object) As Object
        ' The serializer is built from the runtime type, so the dataset and the standalone table
        ' share this helper. Position is reset to 0 before reading because Serialize leaves the
        ' stream at its end.
        Dim serializer As New XmlSerializer(value.GetType())
        Using stream As New MemoryStream()
            serializer.Serialize(stream, value)
            stream.Position = 0
            Return serializer.Deserialize(stream)
        End Using
    End Function

    <Fact>
    Public Sub PublishesTheSchemaOnce()
        Dim xs As New XmlSchemaSet()
        ' Calling GetTypedDataSetSchema twice on the same set, then GetTypedTableSchema, leaves
        ' one schema in the set, so repeated calls add no duplicates.
        PresupuestosDetalleDataSet.GetTypedDataSetSchema(xs)
        PresupuestosDetalleDataSet.GetTypedDataSetSchema(xs)
        Dim type = PresupuestosDetalleDataSet.PresupuestosDetalleDataTable.GetTypedTableSchema(xs)
        Assert.Equal(1, xs.Count)
        Assert.True(xs.Contains("http://tempuri.org/PresupuestosDetalleDataSet.xsd"))
        ' The returned type carries fixed attributes naming the schema namespace and the table
        ' type name, keyed here by attribute name.
        Dim attributes = type.Attributes.Cast(Of XmlSchemaAttribute)().ToDictionary(Function(a) a.Name, Function(a) a.FixedValue)
        Assert.Equal("http://tempuri.org/PresupuestosDetalleDataSet.xsd", attributes("namespace"))
        Assert.Equal("PresupuestosDetalleDataTable", attributes("tableTypeName"))
    End Sub

#Disable Warning SYSLIB0011
    ''' <summary>
    ''' Follows the same write, rewind and read pattern as XmlRoundTrip, using BinaryFormatter.
    ''' </summary>
    Private Shared Function BinaryRoundTrip(value As Object) As Object
        Dim formatter As New BinaryFormatter()
        Using stream As New MemoryStream()
            formatter.Serialize(stream, value)
            stream.Position = 0
            Return formatter.Deserialize(stream)
        End Using
    End Function
#Enable Warning SYSLIB0011

    <Theory>
    <InlineData(SchemaSerializationMode.IncludeSchema)>
    <InlineData(SchemaSerializationMode.ExcludeSchema)>
    Public Sub RoundTripsThroughBinaryFormatter(mode As SchemaSerializationMode)
        Dim ds As New PresupuestosDetalleDataSet()
        ds.SchemaSerializationMode = mode
        Dim line = AddLine(ds.PresupuestosDetalle)
        ' Nulling FechaAlta on the second line covers a null Date column through binary
        ' serialization.
        AddLine(ds.PresupuestosDetalle).SetFechaAltaNull()
        Dim copy = Assert.IsType(Of PresupuestosDetalleDataSet)(BinaryRoundTrip(ds))
        AssertSameLines(ds.PresupuestosDetalle, copy.PresupuestosDetalle)
        Assert.Same(copy.PresupuestosDetalle(0), copy.PresupuestosDetalle.FindById(line.Id))
    End Sub

    <Fact>
    Public Sub RoundTripsATableThroughBinaryFormatter()
        Dim ds As New PresupuestosDetalleDataSet()
        AddLine(ds.PresupuestosDetalle)
        ' The table is serialized on its own while it still belongs to a dataset, and it comes
        ' back as the typed table with AddLine's Cantidad of 3.
        Dim copy = Assert.IsType(Of PresupuestosDetalleDataSet.PresupuestosDetalleDataTable)(BinaryRoundTrip(ds.PresupuestosDetalle))
        AssertSameLines(ds.PresupuestosDetalle, copy)
        Assert.Equal(3, copy(0).Cantidad)
    End Sub
End Class
