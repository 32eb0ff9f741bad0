Imports System.Data
Imports System.IO
Imports System.Runtime.Serialization.Formatters.Binary
Imports System.Xml.Schema
Imports System.Xml.Serialization
Imports telmevik.Data
Imports telmevik.Data.TransferenciasDetalleDataSet
Imports Xunit

''' <summary>
''' Every test builds its own dataset or table, so no rows or event handlers are shared between
''' tests.
''' </summary>
Public Class TransferenciasDetalleDataSetTests

    ''' <summary>
    ''' These are the eleven columns besides the three keys; the null-handling test builds member
    ''' names from them by reflection, so each entry must match a row property exactly.
    ''' </summary>
    Private Shared ReadOnly OptionalColumns As String() = {"CntPr", "CntCn", "CntVn", "PrcVta", "CntAud", "FechaAlta", "SucursalAltaId",
        "OperadorAltaId", "FechaModificacion", "SucursalModificacionId", "OperadorModificacionId"}

    ' One line with a distinct value in every column, so that a value in the wrong column shows.
    Private Shared Function AddFull(t As TransferenciasDetalleDataTable) As TransferenciasDetalleRow
        ' Every call uses fresh Guids for the keys, so two calls on one table never collide on Id.
        Return t.AddTransferenciasDetalleRow(Guid.NewGuid(), Guid.NewGuid(), Guid.NewGuid(), 12, 10, 2, 149.5F, 9,
            New Date(2026, 3, 1, 8, 30, 0), 1, Guid.NewGuid(), New Date(2026, 3, 2, 17, 45, 0), 3, Guid.NewGuid())
    End Function

    ''' <summary>
    ''' Only the three keys that the table refuses to leave null are set, so every optional column
    ''' stays null; the returned row is the instance now held by the table.
    ''' </summary>
    Private Shared Function AddRequired(t As TransferenciasDetalleDataTable) As TransferenciasDetalleRow
        Dim r As TransferenciasDetalleRow = t.NewTransferenciasDetalleRow()
        r.Id = Guid.NewGuid()
        r.TransferenciaId = Guid.NewGuid()
        r.TituloId = Guid.NewGuid()
        t.AddTransferenciasDetalleRow(r)
        Return r
    End Function

    ' Compares every column of the lines, by Id; a null must stay null.
    Private Shared Sub AssertSameLines(expected As TransferenciasDetalleDataTable, actual As TransferenciasDetalleDataTable)
        ' Checking the count first makes an extra line in actual fail, and the lookup by Id makes
        ' the order of the lines irrelevant; ItemArray compares every column, and a DBNull matches
        ' only a DBNull.
        Assert.Equal(expected.Count, actual.Count)
        For Each e As TransferenciasDetalleRow In expected
            Dim a As TransferenciasDetalleRow = actual.FindById(e.Id)
            Assert.NotNull(a)
            Assert.Equal(e.ItemArray, a.ItemArray)
        Next
    End Sub

    <Fact>
    Public Sub HoldsLinesAddedBothWaysWithTheirTypedValues()
        Dim ds As New TransferenciasDetalleDataSet()
        Dim t As TransferenciasDetalleDataTable = ds.TransferenciasDetalle
        ' The typed property and the lookup by table name return the same instance, so code that
        ' uses either one sees the same rows.
        Assert.Same(ds.Tables("TransferenciasDetalle"), t)
        Dim ids As Guid() = {Guid.NewGuid(), Guid.NewGuid(), Guid.NewGuid(), Guid.NewGuid(), Guid.NewGuid()}
        Dim full As TransferenciasDetalleRow = t.AddTransferenciasDetalleRow(ids(0), ids(1), ids(2), 12, 10, 2, 149.5F, 9,
            New Date(2026, 3, 1), 1, ids(3), New Date(2026, 3, 2), 3, ids(4))
        Dim required As TransferenciasDetalleRow = AddRequired(t)

        Assert.Equal(2, t.Count)
        ' The indexer and the enumeration both keep insertion order: the full line first, then the
        ' required one.
        Assert.Same(full, t(0))
        Assert.Same(required, t(1))
        Dim seen As New List(Of TransferenciasDetalleRow)
        For Each line As TransferenciasDetalleRow In t
            seen.Add(line)
        Next
        Assert.Equal({full, required}, seen)
        Dim r As TransferenciasDetalleRow = t(0)
        Assert.Equal({ids(0), ids(1), ids(2), ids(3), ids(4)}, {r.Id, r.TransferenciaId, r.TituloId, r.OperadorAltaId, r.OperadorModificacionId})
        ' CntPr, CntCn and CntAud come back as Short and CntVn as Byte, so the expected literals
        ' are typed to match those columns.
        Assert.Equal({12S, 10S, 9S}, {r.CntPr, r.CntCn, r.CntAud})
        Assert.Equal(CByte(2), r.CntVn)
        Assert.Equal(149.5F, r.PrcVta)
        Assert.Equal({New Date(2026, 3, 1), New Date(2026, 3, 2)}, {r.FechaAlta, r.FechaModificacion})
        Assert.Equal({1, 3}, {r.SucursalAltaId, r.SucursalModificacionId})
    End Sub

    <Fact>
    Public Sub RefusesARepeatedIdAndALineWithoutItsKeys()
        Dim t As TransferenciasDetalleDataTable = New TransferenciasDetalleDataSet().TransferenciasDetalle
        Dim first As TransferenciasDetalleRow = AddFull(t)
        Dim twin As TransferenciasDetalleRow = t.NewTransferenciasDetalleRow()
        twin.Id = first.Id
        twin.TransferenciaId = Guid.NewGuid()
        twin.TituloId = Guid.NewGuid()
        ' The twin has a fresh TransferenciaId and TituloId, so the repeated Id alone causes the
        ' ConstraintException.
        Assert.Throws(Of ConstraintException)(Sub() t.AddTransferenciasDetalleRow(twin))

        ' Each pass leaves out exactly one key, and each of the three must be refused; the count
        ' of 1 afterwards shows that no refused row was kept.
        For Each missing As String In {"Id", "TransferenciaId", "TituloId"}
            Dim r As TransferenciasDetalleRow = t.NewTransferenciasDetalleRow()
            For Each key As String In {"Id", "TransferenciaId", "TituloId"}
                If key <> missing Then r(key) = Guid.NewGuid()
            Next
            Assert.Throws(Of NoNullAllowedException)(Sub() t.AddTransferenciasDetalleRow(r))
        Next
        Assert.Equal(1, t.Count)
    End Sub

    <Fact>
    Public Sub FindsALineById()
        Dim t As TransferenciasDetalleDataTable = New TransferenciasDetalleDataSet().TransferenciasDetalle
        AddFull(t)
        Dim wanted As TransferenciasDetalleRow = AddRequired(t)
        Assert.Same(wanted, t.FindById(wanted.Id))
        ' An unknown Id gives Nothing rather than an exception.
        Assert.Null(t.FindById(Guid.NewGuid()))
    End Sub

    <Fact>
    Public Sub OptionalFieldsAreNullUntilSetAndSayWhichColumnIsNull()
        Dim t As TransferenciasDetalleDataTable = New TransferenciasDetalleDataSet().TransferenciasDetalle
        Dim full As TransferenciasDetalleRow = AddFull(t)
        Dim r As TransferenciasDetalleRow = AddRequired(t)
        For Each column As String In OptionalColumns
            ' Member names come from the column name, so for "CntPr" the calls are IsCntPrNull,
            ' the CntPr getter and, below, SetCntPrNull.
            Assert.True(CBool(CallByName(r, "Is" & column & "Null", CallType.Method)), column)
            Dim e As StrongTypingException = Assert.Throws(Of StrongTypingException)(Function() CallByName(r, column, CallType.Get))
            ' The exception message names the null column in quotes, which tells a caller which
            ' column was read.
            Assert.Contains("'" & column & "'", e.Message)

            ' The value is copied from full before full's own column is cleared at the end of this
            ' pass; in the other order, full(column) would already be DBNull.
            CallByName(r, column, CallType.Let, full(column))
            Assert.False(CBool(CallByName(r, "Is" & column & "Null", CallType.Method)), column)
            Assert.Equal(full(column), CallByName(r, column, CallType.Get))

            ' The typed SetXNull is checked through the untyped IsNull(column), so both views
            ' agree on the same column.
            CallByName(full, "Set" & column & "Null", CallType.Method)
            Assert.True(full.IsNull(column), column)
        Next
    End Sub

    <Fact>
    Public Sub RemovesLinesAndRaisesTypedEvents()
        Dim t As TransferenciasDetalleDataTable = New TransferenciasDetalleDataSet().TransferenciasDetalle
        Dim seen As New List(Of String)
        Dim rows As New List(Of TransferenciasDetalleRow)
        ' The factory returns a handler tagged with the event name, so one lambda serves all four
        ' events; each handler also checks that the sender is this table.
        Dim record = Function(name As String) New TransferenciasDetalleRowChangeEventHandler(
            Sub(sender, e)
                Assert.Same(t, sender)
                seen.Add(name & ":" & e.Action.ToString())
                rows.Add(e.Row)
            End Sub)
        AddHandler t.TransferenciasDetalleRowChanging, record("Changing")
        AddHandler t.TransferenciasDetalleRowChanged, record("Changed")
        AddHandler t.TransferenciasDetalleRowDeleting, record("Deleting")
        AddHandler t.TransferenciasDetalleRowDeleted, record("Deleted")

        Dim r As TransferenciasDetalleRow = AddFull(t)
        r.CntAud = 7
        r.Delete()
        ' Adding raises Changing and Changed with Action Add, setting CntAud raises them with
        ' Change, and Delete raises Deleting and Deleted; all six carry the same row.
        Assert.Equal({"Changing:Add", "Changed:Add", "Changing:Change", "Changed:Change", "Deleting:Delete", "Deleted:Delete"}, seen)
        Assert.All(rows, Sub(x) Assert.Same(r, x))

        ' The handlers stay attached from here on; r was deleted while still Added, so it no
        ' longer counts, and the count of 1 below covers only kept.
        Dim kept As TransferenciasDetalleRow = AddRequired(t)
        Dim removed As TransferenciasDetalleRow = AddFull(t)
        Dim removedId As Guid = removed.Id
        t.RemoveTransferenciasDetalleRow(removed)
        Assert.Equal(1, t.Count)
        Assert.Null(t.FindById(removedId))
        Assert.Same(kept, t(0))
    End Sub

    <Fact>
    Public Sub CopiesStayTyped()
        Dim ds As New TransferenciasDetalleDataSet()
        AddFull(ds.TransferenciasDetalle)

        ' Clone returns the typed class with the schema but no rows; the two counts of 1 show that
        ' rows added to the clone do not reach ds, and the line in ds is not copied.
        Dim clone As TransferenciasDetalleDataSet = Assert.IsType(Of TransferenciasDetalleDataSet)(ds.Clone())
        Assert.Same(clone.Tables("TransferenciasDetalle"), clone.TransferenciasDetalle)
        AddRequired(clone.TransferenciasDetalle)
        Assert.Equal(1, clone.TransferenciasDetalle.Count)
        Assert.Equal(1, ds.TransferenciasDetalle.Count)

        ' The cloned table keeps the primary key, so FindById works, and its optional columns
        ' still start out null.
        Dim tableClone As TransferenciasDetalleDataTable = Assert.IsType(Of TransferenciasDetalleDataTable)(ds.TransferenciasDetalle.Clone())
        Dim added As TransferenciasDetalleRow = AddRequired(tableClone)
        Assert.Same(added, tableClone.FindById(added.Id))
        Assert.True(added.IsCntPrNull())
        Assert.Equal(1, ds.TransferenciasDetalle.Count)

        AssertSameLines(ds.TransferenciasDetalle, Assert.IsType(Of TransferenciasDetalleDataSet)(ds.Copy()).TransferenciasDetalle)
        ' No AcceptChanges has run, so every line is still Added and GetChanges returns all of
        ' them.
        AssertSameLines(ds.TransferenciasDetalle, Assert.IsType(Of TransferenciasDetalleDataSet)(ds.GetChanges()).TransferenciasDetalle)
    End Sub

    <Fact>
    Public Sub WritesAndReadsAnXmlFileWithItsSchema()
        Dim ds As New TransferenciasDetalleDataSet()
        AddFull(ds.TransferenciasDetalle)
        AddRequired(ds.TransferenciasDetalle)
        ' GetTempFileName creates the file, and the Finally block deletes it even when an
        ' assertion fails.
        Dim file As String = Path.GetTempFileName()
        Try
            ds.WriteXml(file, XmlWriteMode.WriteSchema)
            Dim back As New TransferenciasDetalleDataSet()
            back.ReadXml(file)
            AssertSameLines(ds.TransferenciasDetalle, back.TransferenciasDetalle)
        Finally
            IO.File.Delete(file)
        End Try
    End Sub

    ''' <summary>
    ''' Serializes value to an in-memory string with the XmlSerializer for T, then reads a new
    ''' instance back from that text, so the result is a separate object with the same contents.
    ''' </summary>
    Private Shared Function XmlRoundTrip(Of T)(value As T) As T
        Dim serializer As New XmlSerializer(GetType(T))
        Using writer As New StringWriter()
            serializer.Serialize(writer, value)
            Using reader As New StringReader(writer.ToString())
                Return CType(serializer.Deserialize(reader), T)
            End Using
        End Using
    End Function

    <Fact>
    Public Sub SerializesAsAWebServiceDoes()
        Dim ds As New TransferenciasDetalleDataSet()
        AddFull(ds.TransferenciasDetalle)
        AddRequired(ds.TransferenciasDetalle)
        AssertSameLines(ds.TransferenciasDetalle, XmlRoundTrip(ds).TransferenciasDetalle)
        Dim table As New TransferenciasDetalleDataTable()
        AddFull(table)
        AddRequired(table)
        ' A table outside any dataset must also come back with all of its lines and nulls.
        AssertSameLines(table, XmlRoundTrip(table))

        Dim schemas As New XmlSchemaSet()
        ' Repeated calls, plus the table's own schema method, still leave one schema in the set,
        ' keyed by the dataset's namespace, so adding the schema again creates no duplicate.
        TransferenciasDetalleDataSet.GetTypedDataSetSchema(schemas)
        TransferenciasDetalleDataSet.GetTypedDataSetSchema(schemas)
        TransferenciasDetalleDataTable.GetTypedTableSchema(schemas)
        Assert.Equal(1, schemas.Count)
        Assert.True(schemas.Contains(ds.Namespace))
    End Sub

    <Theory>
    <InlineData(Data.SchemaSerializationMode.IncludeSchema)>
    <InlineData(Data.SchemaSerializationMode.ExcludeSchema)>
    Public Sub SurvivesRuntimeSerialization(mode As Data.SchemaSerializationMode)
        Dim ds As New TransferenciasDetalleDataSet()
        ' The theory runs once with the schema included in the serialized data and once with it
        ' left out; the lines must survive either way.
        ds.SchemaSerializationMode = mode
        AddFull(ds.TransferenciasDetalle)
        AddRequired(ds.TransferenciasDetalle)
        Dim back As Object
        Using stream As New MemoryStream()
#Disable Warning SYSLIB0011
            Dim formatter As New BinaryFormatter()
            formatter.Serialize(stream, ds)
            ' The stream is rewound after writing; otherwise Deserialize would start reading at
            ' its end.
            stream.Position = 0
            back = formatter.Deserialize(stream)
#Enable Warning SYSLIB0011
        End Using
        ' The object read back must be the typed dataset class, not a plain DataSet, before its
        ' lines are compared.
        AssertSameLines(ds.TransferenciasDetalle, Assert.IsType(Of TransferenciasDetalleDataSet)(back).TransferenciasDetalle)
    End Sub
End Class
