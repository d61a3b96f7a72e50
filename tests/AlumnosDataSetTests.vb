Imports System.Data
Imports System.IO
Imports System.Runtime.Serialization.Formatters.Binary
Imports System.Xml.Schema
Imports System.Xml.Serialization
Imports telmevik.Data
Imports Xunit

Public Class AlumnosDataSetTests

    ''' <summary>
    ''' A fixed value, not Date.Today, so the tests can compare FechaAlta exactly and know the
    ''' second row's modification date is Alta plus one day.
    ''' </summary>
    Private Shared ReadOnly Alta As New Date(2026, 3, 1)

    ' Two students: one with every field, one with only the required ones.
    Private Shared Function Sample() As AlumnosDataSet
        Dim ds As New AlumnosDataSet()
        ' The thirteen arguments fill every column except Id, which the table assigns itself.
        ds.Alumnos.AddAlumnosRow(Guid.NewGuid(), "20-11111111-1", 1, "Ana Pérez", "Calle 1", "111", "Colegio Norte",
                                 Alta, Guid.NewGuid(), 3, Alta.AddDays(1), Guid.NewGuid(), 4)
        ' This row gets Id -2, which AssertSameRows and other tests look up directly.
        ds.Alumnos.AddAlumnosRow(Required(ds.Alumnos, "Juan Gómez"))
        Return ds
    End Function

    ''' <summary>
    ''' Builds a detached row with only the five required columns set. Callers still have to add it,
    ''' so tests can blank one column first and watch the add fail.
    ''' </summary>
    Private Shared Function Required(table As AlumnosDataSet.AlumnosDataTable, nombre As String) As AlumnosDataSet.AlumnosRow
        Dim row = table.NewAlumnosRow()
        row.AlumnoCuit = "20-22222222-2"
        row.ntipoDoc = 2
        row.AlumnoNomyApe = nombre
        row.AlumnoDomicilo = "Calle 2"
        row.AlumnoTelefono = "222"
        Return row
    End Function

    ''' <summary>
    ''' Takes Object so the results of Copy and Deserialize can be passed in directly. IsType fails
    ''' the test unless the result is still the typed set.
    ''' </summary>
    Private Shared Sub AssertSameRows(expected As AlumnosDataSet, actual As Object)
        Dim ds = Assert.IsType(Of AlumnosDataSet)(actual)
        Assert.Equal(expected.Alumnos.Count, ds.Alumnos.Count)
        For i = 0 To expected.Alumnos.Count - 1
            ' Comparing ItemArray position by position checks the Id, every value and every DBNull
            ' in row order.
            Assert.Equal(expected.Alumnos(i).ItemArray, ds.Alumnos(i).ItemArray)
        Next
        ' Checks that the primary key was rebuilt, since FindById needs it, and that the empty
        ' AlumnoColegio came back as null rather than as text.
        Assert.Equal("Juan Gómez", ds.Alumnos.FindById(-2).AlumnoNomyApe)
        Assert.True(ds.Alumnos.FindById(-2).IsAlumnoColegioNull())
    End Sub

    <Fact>
    Public Sub Create_GivesTheTypedAlumnosTable()
        Dim ds As New AlumnosDataSet()
        Assert.Equal("AlumnosDataSet", ds.DataSetName)
        Assert.Equal("http://tempuri.org/AlumnosDataSet.xsd", ds.Namespace)
        Assert.Same(ds.Tables("Alumnos"), ds.Alumnos)
        Assert.Equal(14, ds.Alumnos.Columns.Count)
        ' Id is the only key column.
        Assert.Equal({ds.Alumnos.IdColumn}, ds.Alumnos.PrimaryKey)
    End Sub

    <Fact>
    Public Sub Add_NumbersIdsDownwardFromMinusOne()
        Dim ds = Sample()
        Dim third = Required(ds.Alumnos, "Luz Díaz")
        ds.Alumnos.AddAlumnosRow(third)
        ' Worked trace: Sample adds Ana as -1 and Juan as -2, so the third row gets -3.
        Assert.Equal({-1, -2, -3}, {ds.Alumnos(0).Id, ds.Alumnos(1).Id, third.Id})
        Assert.Equal("Colegio Norte", ds.Alumnos(0).AlumnoColegio)
    End Sub

    <Theory>
    <InlineData("AlumnoCuit")>
    <InlineData("ntipoDoc")>
    <InlineData("AlumnoNomyApe")>
    <InlineData("AlumnoDomicilo")>
    <InlineData("AlumnoTelefono")>
    Public Sub Add_RefusesARowMissingARequiredField(column As String)
        Dim ds = Sample()
        Dim row = Required(ds.Alumnos, "Sin Dato")
        ' The untyped string indexer lets one test body blank each required column in turn.
        row(column) = DBNull.Value
        Assert.Throws(Of NoNullAllowedException)(Sub() ds.Alumnos.AddAlumnosRow(row))
        ' The failed add leaves only Sample's two rows, so nothing was half-added.
        Assert.Equal(2, ds.Alumnos.Count)
    End Sub

    <Fact>
    Public Sub FindById_GivesTheRowOrNothing()
        Dim ds = Sample()
        Assert.Same(ds.Alumnos(1), ds.Alumnos.FindById(-2))
        ' Every Id here is negative, so 7 matches no row and FindById gives Nothing instead of
        ' throwing.
        Assert.Null(ds.Alumnos.FindById(7))
    End Sub

    <Fact>
    Public Sub TypedFields_ReadWriteAndNullPairs()
        Dim ds = Sample()
        Dim full = ds.Alumnos(0)
        full.AlumnoTelefono = "999"
        full.SucursalAltaId = 8
        Assert.Equal("999", full.AlumnoTelefono)
        Assert.Equal(8, full.SucursalAltaId)
        Assert.Equal(Alta, full.FechaAlta)

        ' sets and tests are parallel arrays, and index i in both refers to the same column. Their
        ' order must stay matched, or the loop checks one column's Is method after setting another
        ' column to null.
        Dim sets As Action() = {AddressOf full.SetClienteIdNull, AddressOf full.SetAlumnoColegioNull, AddressOf full.SetFechaAltaNull,
            AddressOf full.SetOperadorAltaIdNull, AddressOf full.SetSucursalAltaIdNull, AddressOf full.SetFechaModificacionNull,
            AddressOf full.SetOperadorModificacionIdNull, AddressOf full.SetSucursalModificacionIdNull}
        Dim tests As Func(Of Boolean)() = {AddressOf full.IsClienteIdNull, AddressOf full.IsAlumnoColegioNull, AddressOf full.IsFechaAltaNull,
            AddressOf full.IsOperadorAltaIdNull, AddressOf full.IsSucursalAltaIdNull, AddressOf full.IsFechaModificacionNull,
            AddressOf full.IsOperadorModificacionIdNull, AddressOf full.IsSucursalModificacionIdNull}
        For i = 0 To sets.Length - 1
            ' Every optional column starts filled on the first row, so each Is method must first
            ' report false.
            Assert.False(tests(i)())
            sets(i)()
            Assert.True(tests(i)())
        Next
    End Sub

    <Fact>
    Public Sub TypedFields_EmptyOptionalThrowsAndIdIsReadOnly()
        Dim row = Sample().Alumnos(1)
        ' A typed getter on a DBNull cell throws instead of returning Nothing, so callers must
        ' check IsAlumnoColegioNull first. The exact message is part of what is tested.
        Dim e = Assert.Throws(Of StrongTypingException)(Function() row.AlumnoColegio)
        Assert.Equal("The value for column 'AlumnoColegio' in table 'Alumnos' is DBNull.", e.Message)
        Assert.Throws(Of StrongTypingException)(Function() row.FechaAlta)
        ' Id rejects writes, and the row keeps the value the table assigned.
        Assert.Throws(Of ReadOnlyException)(Sub() row.Id = 5)
        Assert.Equal(-2, row.Id)
    End Sub

    <Fact>
    Public Sub Remove_DropsTheRow()
        Dim ds = Sample()
        ds.Alumnos.RemoveAlumnosRow(ds.Alumnos.FindById(-1))
        Assert.Equal(1, ds.Alumnos.Count)
        Assert.Null(ds.Alumnos.FindById(-1))
    End Sub

    <Fact>
    Public Sub RowEvents_CarryTheTypedRowAndAction()
        Dim ds = Sample()
        Dim seen As New List(Of String)
        Dim rows As New List(Of AlumnosDataSet.AlumnosRow)
        ' log builds a separate handler for each event name, so each entry records which event
        ' fired together with e.Action.
        Dim log = Function(name As String) New AlumnosDataSet.AlumnosRowChangeEventHandler(
            Sub(sender, e)
                seen.Add(name & " " & e.Action.ToString())
                rows.Add(e.Row)
            End Sub)
        AddHandler ds.Alumnos.AlumnosRowChanging, log("Changing")
        AddHandler ds.Alumnos.AlumnosRowChanged, log("Changed")
        AddHandler ds.Alumnos.AlumnosRowDeleting, log("Deleting")
        AddHandler ds.Alumnos.AlumnosRowDeleted, log("Deleted")

        Dim row = Required(ds.Alumnos, "Luz Díaz")
        ds.Alumnos.AddAlumnosRow(row)
        row.AlumnoTelefono = "333"
        ds.Alumnos.RemoveAlumnosRow(row)

        ' Add, change and remove each raise their "before" event ahead of their "after" event, in
        ' that strict order.
        Assert.Equal({"Changing Add", "Changed Add", "Changing Change", "Changed Change", "Deleting Delete", "Deleted Delete"}, seen)
        ' Every event hands over the same row object that was added, already typed, with no cast.
        Assert.All(rows, Sub(r) Assert.Same(row, r))
    End Sub

    <Fact>
    Public Sub Walk_ByCountItemAndForEach()
        Dim ds = Sample()
        Dim names As New List(Of String)
        ' Enumeration gives the rows in the order they were added, which the names assertion
        ' depends on.
        For Each row As AlumnosDataSet.AlumnosRow In ds.Alumnos
            names.Add(row.AlumnoNomyApe)
        Next
        Assert.Equal(2, ds.Alumnos.Count)
        Assert.Equal({"Ana Pérez", "Juan Gómez"}, names)
        Assert.Equal("Juan Gómez", ds.Alumnos(1).AlumnoNomyApe)
    End Sub

    <Fact>
    Public Sub Copies_StayTyped()
        Dim ds = Sample()
        ' Clone copies only the schema, so it has no rows. Copy also brings the rows, and both
        ' stay typed.
        Dim clone = Assert.IsType(Of AlumnosDataSet)(ds.Clone())
        Assert.Equal(0, clone.Alumnos.Count)
        AssertSameRows(ds, ds.Copy())
        Dim tableClone = Assert.IsType(Of AlumnosDataSet.AlumnosDataTable)(ds.Alumnos.Clone())
        Assert.Equal(0, tableClone.Count)
        ' The table-level Copy keeps the primary key, so FindById works on it.
        Dim tableCopy = Assert.IsType(Of AlumnosDataSet.AlumnosDataTable)(ds.Alumnos.Copy())
        Assert.Equal("Ana Pérez", tableCopy.FindById(-1).AlumnoNomyApe)
    End Sub

    <Fact>
    Public Sub Xml_WriteThenReadGivesTheSameRows()
        Dim ds = Sample()
        Dim buffer As New StringWriter()
        ' WriteSchema writes the schema ahead of the rows in the same text.
        ds.WriteXml(buffer, XmlWriteMode.WriteSchema)
        Dim loaded As New AlumnosDataSet()
        ' Reading into a new typed set shows the Ids and nulls are restored from the XML alone.
        loaded.ReadXml(New StringReader(buffer.ToString()))
        AssertSameRows(ds, loaded)
    End Sub

    <Theory>
    <InlineData(SchemaSerializationMode.IncludeSchema)>
    <InlineData(SchemaSerializationMode.ExcludeSchema)>
    Public Sub XmlSerializer_RoundTrip(mode As SchemaSerializationMode)
        Dim ds = Sample()
        ' Both modes must round-trip. ExcludeSchema leaves out the schema, so the typed class has
        ' to supply it when reading.
        ds.SchemaSerializationMode = mode
        Dim serializer As New XmlSerializer(GetType(AlumnosDataSet))
        Dim buffer As New StringWriter()
        serializer.Serialize(buffer, ds)
        AssertSameRows(ds, serializer.Deserialize(New StringReader(buffer.ToString())))
    End Sub

    <Fact>
    Public Sub Schema_IsAddedOnce()
        Dim xs As New XmlSchemaSet()
        ' Each method is called twice to check it does not add the same namespace again. Both add
        ' the same single schema, so the set ends up holding one.
        AlumnosDataSet.GetTypedDataSetSchema(xs)
        AlumnosDataSet.GetTypedDataSetSchema(xs)
        AlumnosDataSet.AlumnosDataTable.GetTypedTableSchema(xs)
        AlumnosDataSet.AlumnosDataTable.GetTypedTableSchema(xs)
        Assert.Equal(1, xs.Count)
        Assert.True(xs.Contains("http://tempuri.org/AlumnosDataSet.xsd"))
    End Sub

    <Theory>
    <InlineData(SchemaSerializationMode.IncludeSchema)>
    <InlineData(SchemaSerializationMode.ExcludeSchema)>
    Public Sub BinaryFormatter_RoundTrip(mode As SchemaSerializationMode)
        Dim ds = Sample()
        ds.SchemaSerializationMode = mode
        Dim formatter As New BinaryFormatter()
        Dim stream As New MemoryStream()
        formatter.Serialize(stream, ds)
        ' The stream is rewound because Serialize leaves its position at the end, and Deserialize
        ' reads from the current position.
        stream.Position = 0
        AssertSameRows(ds, formatter.Deserialize(stream))
    End Sub

    <Fact>
    Public Sub RemovingTheTable_LeavesAlumnosNothing()
        Dim ds = Sample()
        ds.Tables.Remove("Alumnos")
        ' The typed property follows the Tables collection, so it gives Nothing once the table has
        ' been removed.
        Assert.Null(ds.Alumnos)
    End Sub
End Class
