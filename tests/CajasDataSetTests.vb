''' <summary>
''' xUnit tests for the typed CajasDataSet covering typed adds and accessors, key lookup and
''' removal, null and primary-key constraints, and typed row events. They also cover round trips
''' through an XML file, XmlSerializer, BinaryFormatter, Clone and Copy. TwoCajas and
''' NewRequiredCaja build each test's own fixture, so tests share no state beyond the fixed Day.
''' AssertSameCajas compares sets row by row, and ThroughBinaryFormatter serializes an object to
''' memory and back.
''' </summary>
Public Class CajasDataSetTests

    ''' <summary>
    ''' A fixed value instead of Date.Today keeps every date column identical between the original
    ''' and the round-tripped sets.
    ''' </summary>
    Private Shared ReadOnly Day As New Date(2026, 12, 1)

    ' A set with one caja holding all 18 values and one holding only the required ones.
    Private Shared Function TwoCajas() As CajasDataSet
        Dim ds As New CajasDataSet()
        ' The 18 arguments follow column order, as the accessor list in
        ' RecordsCajasAndReadsThemBack confirms.
        ds.Cajas.AddCajasRow(Guid.NewGuid(), 1, Guid.NewGuid(), Day, Day.AddHours(8), 100, 50, 20, 130, 10, 5, "PC1", Day, Guid.NewGuid(), 3, Day.AddDays(1), Guid.NewGuid(), 4)
        ' This row leaves Saldo and every other optional column as DBNull, which the null and
        ' round-trip tests rely on.
        ds.Cajas.AddCajasRow(NewRequiredCaja(ds, 2))
        Return ds
    End Function

    ' A detached caja with only the required columns set.
    Private Shared Function NewRequiredCaja(ds As CajasDataSet, sucursalId As Integer) As CajasDataSet.CajasRow
        ' The row is detached, so callers can still change it before AddCajasRow runs the table's
        ' constraint checks.
        Dim row = ds.Cajas.NewCajasRow()
        row.Id = Guid.NewGuid()
        row.SucursalId = sucursalId
        row.Fecha = Day
        Return row
    End Function

    Private Shared Sub AssertSameCajas(expected As CajasDataSet, actual As CajasDataSet)
        ' Confirms that the typed Cajas property points at the very table stored under "Cajas",
        ' not at a stale table left behind by deserialization.
        Assert.Same(actual.Tables("Cajas"), actual.Cajas)
        Assert.Equal(expected.Cajas.Count, actual.Cajas.Count)
        For i = 0 To expected.Cajas.Count - 1
            ' ItemArray includes DBNull entries, so null optional columns must survive too; rows
            ' are matched by position, so order must be kept.
            Assert.Equal(expected.Cajas(i).ItemArray, actual.Cajas(i).ItemArray)
        Next
    End Sub

    Private Shared Function ThroughBinaryFormatter(value As Object) As Object
        Dim formatter As New Runtime.Serialization.Formatters.Binary.BinaryFormatter()
        Using stream As New MemoryStream()
            formatter.Serialize(stream, value)
            ' Serialize leaves the stream at its end, so without rewinding Deserialize would find
            ' nothing to read.
            stream.Position = 0
            Return formatter.Deserialize(stream)
        End Using
    End Function

    <Fact>
    Public Sub RecordsCajasAndReadsThemBack()
        ' The amounts are Single literals because Assert.Equal on object arrays compares boxed
        ' values, and a boxed Integer 100 would not equal Single 100. FechaAlta differs from Fecha
        ' by a minute, so swapped accessors would be caught.
        Dim values As Object() = {Guid.NewGuid(), 1, Guid.NewGuid(), Day, Day.AddHours(8), 100.0F, 50.0F, 20.0F, 130.0F, 10.0F, 5.0F, "PC1", Day.AddMinutes(1), Guid.NewGuid(), 3, Day.AddDays(1), Guid.NewGuid(), 4}
        Dim ds As New CajasDataSet()
        Dim r = ds.Cajas.AddCajasRow(values(0), values(1), values(2), values(3), values(4), values(5), values(6), values(7), values(8), values(9), values(10), values(11), values(12), values(13), values(14), values(15), values(16), values(17))
        Assert.Equal(values, New Object() {r.Id, r.SucursalId, r.OperadorId, r.Fecha, r.FCierre, r.Inicio, r.Ingresos, r.Egresos, r.Saldo, r.Cheques, r.Bonos, r.PcAlta, r.FechaAlta, r.OperadorAltaId, r.SucursalAltaId, r.FechaModificacion, r.OperadorModificacionId, r.SucursalModificacionId})

        Dim row = NewRequiredCaja(ds, 2)
        row.Saldo = 7
        ds.Cajas.AddCajasRow(row)
        Assert.Equal(2, ds.Cajas.Count)
        ' AddCajasRow appends the same instance rather than a copy.
        Assert.Same(row, ds.Cajas(1))
        Dim saldos As New List(Of Single)
        ' Enumeration follows insertion order, giving 130 from the full caja and then 7.
        For Each caja As CajasDataSet.CajasRow In ds.Cajas
            saldos.Add(caja.Saldo)
        Next
        Assert.Equal({130.0F, 7.0F}, saldos)
    End Sub

    <Fact>
    Public Sub FindsAndRemovesById()
        Dim ds = TwoCajas()
        Dim row = ds.Cajas(1)
        Dim id = row.Id
        Assert.Same(row, ds.Cajas.FindById(id))
        ' An unknown key yields Nothing rather than an exception.
        Assert.Null(ds.Cajas.FindById(Guid.NewGuid()))
        ' RemoveCajasRow takes the row out of the table, so both Count and FindById reflect its
        ' absence at once.
        ds.Cajas.RemoveCajasRow(row)
        Assert.Equal(1, ds.Cajas.Count)
        Assert.Null(ds.Cajas.FindById(id))
    End Sub

    <Fact>
    Public Sub EnforcesNullAndKeyRules()
        Dim ds = TwoCajas()
        Dim bare = ds.Cajas(1)
        Assert.True(bare.IsSaldoNull())
        ' Reading a null typed column throws, and the message names the column.
        Dim ex = Assert.Throws(Of StrongTypingException)(Function() bare.Saldo)
        Assert.Contains("'Saldo'", ex.Message)
        Dim full = ds.Cajas(0)
        Assert.False(full.IsSaldoNull())
        full.SetSaldoNull()
        Assert.True(full.IsSaldoNull())

        ' Each iteration uses a fresh row and nulls one required column. The lambda wraps both the
        ' assignment and the add, so the test does not depend on which of the two throws.
        For Each required In {"Id", "SucursalId", "Fecha"}
            Dim row = NewRequiredCaja(ds, 5)
            Assert.Throws(Of NoNullAllowedException)(
                Sub()
                    row(required) = DBNull.Value
                    ds.Cajas.AddCajasRow(row)
                End Sub)
        Next
        ' Every column is valid except the Id copied from an existing row, so the duplicate key is
        ' the only possible cause of the ConstraintException.
        Dim twin = NewRequiredCaja(ds, 5)
        twin.Id = full.Id
        Assert.Throws(Of ConstraintException)(Sub() ds.Cajas.AddCajasRow(twin))
    End Sub

    <Fact>
    Public Sub RaisesTypedRowEvents()
        Dim ds = TwoCajas()
        Dim row = ds.Cajas(0)
        Dim seen As New List(Of String)
        ' Each handler records the event name, the action, and whether e.Row is the same instance,
        ' so the final list also checks their order.
        Dim record = Function(name As String) New CajasDataSet.CajasRowChangeEventHandler(Sub(sender, e) seen.Add($"{name} {e.Action} {e.Row Is row}"))
        AddHandler ds.Cajas.CajasRowChanging, record("Changing")
        AddHandler ds.Cajas.CajasRowChanged, record("Changed")
        AddHandler ds.Cajas.CajasRowDeleting, record("Deleting")
        AddHandler ds.Cajas.CajasRowDeleted, record("Deleted")
        ' A column assignment raises Changing then Changed with Action Change; Delete then raises
        ' Deleting and Deleted with Action Delete.
        row.Saldo = 1
        row.Delete()
        Assert.Equal({"Changing Change True", "Changed Change True", "Deleting Delete True", "Deleted Delete True"}, seen)
    End Sub

    <Fact>
    Public Sub RoundTripsThroughXmlFile()
        Dim ds = TwoCajas()
        Dim file = Path.GetTempFileName()
        Try
            ' Embedding the schema lets ReadXml restore column types into the new set.
            ds.WriteXml(file, XmlWriteMode.WriteSchema)
            Dim read As New CajasDataSet()
            read.ReadXml(file)
            AssertSameCajas(ds, read)
        Finally
            ' Runs even when an assertion fails, because GetTempFileName has already created the
            ' file.
            IO.File.Delete(file)
        End Try
    End Sub

    <Theory>
    <InlineData(SchemaSerializationMode.IncludeSchema)>
    <InlineData(SchemaSerializationMode.ExcludeSchema)>
    Public Sub RoundTripsThroughXmlSerializer(mode As SchemaSerializationMode)
        Dim ds = TwoCajas()
        ' With ExcludeSchema, the reading side depends on the typed class's own built-in schema.
        ds.SchemaSerializationMode = mode
        Dim serializer As New Xml.Serialization.XmlSerializer(GetType(CajasDataSet))
        Dim text As New StringWriter()
        serializer.Serialize(text, ds)
        AssertSameCajas(ds, CType(serializer.Deserialize(New StringReader(text.ToString())), CajasDataSet))
    End Sub

    <Fact>
    Public Sub AddsTypedSchemaOnce()
        Dim schemas As New Xml.Schema.XmlSchemaSet()
        ' The second call finds the schema already present and adds nothing, so the count stays at
        ' 1.
        CajasDataSet.GetTypedDataSetSchema(schemas)
        CajasDataSet.GetTypedDataSetSchema(schemas)
        Assert.Equal(1, schemas.Count)
    End Sub

    <Theory>
    <InlineData(SchemaSerializationMode.IncludeSchema)>
    <InlineData(SchemaSerializationMode.ExcludeSchema)>
    Public Sub RoundTripsThroughBinaryFormatter(mode As SchemaSerializationMode)
        Dim ds = TwoCajas()
        ds.SchemaSerializationMode = mode
        AssertSameCajas(ds, CType(ThroughBinaryFormatter(ds), CajasDataSet))
    End Sub

    <Fact>
    Public Sub RoundTripsTableThroughBinaryFormatter()
        Dim ds = TwoCajas()
        ' The table is serialized on its own, without its set, and must come back as the typed
        ' table with row 1's null Saldo intact.
        Dim table = CType(ThroughBinaryFormatter(ds.Cajas), CajasDataSet.CajasDataTable)
        Assert.Equal(ds.Cajas(0).ItemArray, table(0).ItemArray)
        Assert.True(table(1).IsSaldoNull())
    End Sub

    <Fact>
    Public Sub CopiesKeepTypedTables()
        Dim ds = TwoCajas()
        ds.SchemaSerializationMode = SchemaSerializationMode.ExcludeSchema
        ' Clone copies the schema without rows and must keep the serialization mode. The typed
        ' column properties must point at the clone's own columns.
        Dim empty = CType(ds.Clone(), CajasDataSet)
        Assert.Equal(0, empty.Cajas.Count)
        Assert.Same(empty.Cajas.Columns("Saldo"), empty.Cajas.SaldoColumn)
        Assert.Equal(SchemaSerializationMode.ExcludeSchema, empty.SchemaSerializationMode)
        AssertSameCajas(ds, CType(ds.Copy(), CajasDataSet))
        ' A table-level Clone must likewise yield a typed table whose column fields are wired to
        ' its own columns.
        Dim table = CType(ds.Cajas.Clone(), CajasDataSet.CajasDataTable)
        Assert.Same(table.Columns("Saldo"), table.SaldoColumn)
    End Sub
End Class
