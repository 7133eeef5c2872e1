''' <summary>
''' xUnit tests that check the typed TransferenciasDataSet only through its public members. Each
''' test builds its own data set or table, mostly through Agregar, so no test depends on another.
''' Between them they cover the column set, the Id key and the required columns, lookup and removal
''' by Id, per-column null handling, typed row events, XML, XmlSerializer and BinaryFormatter round
''' trips, and Clone, Copy and table removal.
''' </summary>
Public Class TransferenciasDataSetTests

    ''' <summary>
    ''' Sets all 16 columns to non-null values, with a fresh Id and an LCN built from numero (2
    ''' gives "LCN2"), so that later ItemArray comparisons cover every column.
    ''' </summary>
    Private Shared Function Agregar(tabla As TransferenciasDataSet.TransferenciasDataTable, numero As Integer) As TransferenciasDataSet.TransferenciasRow
        Return tabla.AddTransferenciasRow(Guid.NewGuid(), 1, numero, "LCN" & numero, CByte(2), New Date(2026, 12, 1), "Envio", "Obs", New Date(2026, 12, 2), New Date(2026, 12, 3), New Date(2026, 12, 4), 4, Guid.NewGuid(), New Date(2026, 12, 5), 5, Guid.NewGuid())
    End Function

    <Fact>
    Public Sub RecordsTransfersUnderItsRules()
        Dim ds As New TransferenciasDataSet()
        Dim tabla = ds.Transferencias
        Assert.Same(tabla, ds.Tables("Transferencias"))
        ' Sixteen columns, matching the sixteen arguments of the full AddTransferenciasRow
        ' overload.
        Assert.Equal(16, tabla.Columns.Count)

        Dim operador As Guid = Guid.NewGuid()
        ' Passing Guid.Empty for OperadorModificacionId shows that an empty Guid is stored and
        ' read back as a value, not as null.
        Dim primera = tabla.AddTransferenciasRow(Guid.NewGuid(), 1, 10, "L-10", CByte(2), New Date(2026, 12, 1), "Envio", "Urgente", New Date(2026, 12, 2), New Date(2026, 12, 3), New Date(2026, 12, 4), 4, operador, New Date(2026, 12, 5), 5, Guid.Empty)
        Assert.Equal({1, 10, 2, 4, 5}, {primera.SucursalId, primera.Numero, primera.CodSucDest, primera.SucursalAltaId, primera.SucursalModificacionId})
        Assert.Equal({"L-10", "Envio", "Urgente"}, {primera.LCN, primera.Concepto, primera.Obs})
        ' Each date column gets a distinct day from 1 to 5, so any two swapped dates would change
        ' this sequence.
        Assert.Equal({1, 2, 3, 4, 5}, {primera.Fecha.Day, primera.FAnula.Day, primera.FRecibe.Day, primera.FechaAlta.Day, primera.FechaModificacion.Day})
        Assert.Equal({operador, Guid.Empty}, {primera.OperadorAltaId, primera.OperadorModificacionId})

        ' Only the three required columns are set; the other thirteen stay null and the add still
        ' succeeds.
        Dim segunda = tabla.NewTransferenciasRow()
        segunda.Id = Guid.NewGuid()
        segunda.SucursalId = 3
        segunda.Numero = 11
        tabla.AddTransferenciasRow(segunda)
        Assert.Equal(2, tabla.Count)
        ' The indexer and For Each both follow insertion order, so the rows read back as 10 and
        ' then 11.
        Assert.Same(segunda, tabla(1))
        Dim numeros As New List(Of Integer)
        For Each fila As TransferenciasDataSet.TransferenciasRow In tabla
            numeros.Add(fila.Numero)
        Next
        Assert.Equal({10, 11}, numeros)

        ' Only the Id repeats an existing row, so the ConstraintException comes from Id, and the
        ' count staying at 2 shows the rejected row was not kept.
        Dim repetida = tabla.NewTransferenciasRow()
        repetida.Id = primera.Id
        repetida.SucursalId = 1
        repetida.Numero = 12
        Assert.Throws(Of ConstraintException)(Sub() tabla.AddTransferenciasRow(repetida))
        Assert.Equal(2, tabla.Count)

        ' Each pass leaves exactly one of Id, SucursalId and Numero unset, so every one of them
        ' must reject null on its own.
        For Each requerida In {"Id", "SucursalId", "Numero"}
            Dim incompleta = tabla.NewTransferenciasRow()
            If requerida <> "Id" Then incompleta.Id = Guid.NewGuid()
            If requerida <> "SucursalId" Then incompleta.SucursalId = 1
            If requerida <> "Numero" Then incompleta.Numero = 13
            Assert.Throws(Of NoNullAllowedException)(Sub() tabla.AddTransferenciasRow(incompleta))
        Next
        Assert.Equal(2, tabla.Count)
    End Sub

    <Fact>
    Public Sub FindsAndRemovesById()
        Dim ds As New TransferenciasDataSet()
        Agregar(ds.Transferencias, 1)
        Dim buscada = Agregar(ds.Transferencias, 2)
        Assert.Same(buscada, ds.Transferencias.FindById(buscada.Id))
        ' An unknown Id gives Nothing rather than an exception.
        Assert.Null(ds.Transferencias.FindById(Guid.NewGuid()))
        ' The Id is copied first so the lookup after removal does not read the removed row.
        Dim id = buscada.Id
        ds.Transferencias.RemoveTransferenciasRow(buscada)
        Assert.Null(ds.Transferencias.FindById(id))
        Assert.Equal(1, ds.Transferencias.Count)
    End Sub

    <Fact>
    Public Sub OptionalFieldsAreNulledOneByOneAndNullReadsNameTheColumn()
        Dim fila = Agregar(New TransferenciasDataSet().Transferencias, 1)
        ' The thirteen nullable columns, which are every column except Id, SucursalId and Numero.
        Dim opcionales = {"LCN", "CodSucDest", "Fecha", "Concepto", "Obs", "FAnula", "FRecibe", "FechaAlta", "SucursalAltaId", "OperadorAltaId", "FechaModificacion", "SucursalModificacionId", "OperadorModificacionId"}
        For i = 0 To opcionales.Length - 1
            Dim nombre = opcionales(i)
            ' CallByName reaches the generated IsXNull and SetXNull members by name, so one loop
            ' tests every column.
            Assert.False(CallByName(fila, "Is" & nombre & "Null", CallType.Method))
            CallByName(fila, "Set" & nombre & "Null", CallType.Method)
            Assert.True(CallByName(fila, "Is" & nombre & "Null", CallType.Method))
            Assert.True(fila.IsNull(nombre))
            ' Nulls build up from pass to pass. On the third pass (Fecha) exactly 3 values are
            ' DBNull, which proves each SetXNull clears only its own column.
            Assert.Equal(i + 1, fila.ItemArray.Count(Function(v) v Is DBNull.Value))
            ' Reading a nulled typed property throws StrongTypingException, and its message names
            ' the column in single quotes.
            Dim ex = Assert.Throws(Of StrongTypingException)(Sub() CallByName(fila, nombre, CallType.Get))
            Assert.Contains("'" & nombre & "'", ex.Message)
        Next
    End Sub

    <Fact>
    Public Sub ChangesAndDeletesRaiseTypedRowEvents()
        Dim tabla = New TransferenciasDataSet().Transferencias
        Dim fila = Agregar(tabla, 1)
        Dim avisos As New List(Of String)
        ' Each handler records the action and whether the event carries the same row instance.
        AddHandler tabla.TransferenciasRowChanging, Sub(s, e) avisos.Add($"Changing {e.Action} {e.Row Is fila}")
        AddHandler tabla.TransferenciasRowChanged, Sub(s, e) avisos.Add($"Changed {e.Action} {e.Row Is fila}")
        AddHandler tabla.TransferenciasRowDeleting, Sub(s, e) avisos.Add($"Deleting {e.Action} {e.Row Is fila}")
        AddHandler tabla.TransferenciasRowDeleted, Sub(s, e) avisos.Add($"Deleted {e.Action} {e.Row Is fila}")
        ' One property assignment should give exactly one Changing and Changed pair, and Delete
        ' one Deleting and Deleted pair, in that order.
        fila.Obs = "Revisada"
        fila.Delete()
        Assert.Equal({"Changing Change True", "Changed Change True", "Deleting Delete True", "Deleted Delete True"}, avisos)
    End Sub

    <Fact>
    Public Sub XmlRoundTripsKeepTheRows()
        Dim ds As New TransferenciasDataSet()
        Dim fila = Agregar(ds.Transferencias, 1)
        Dim texto As New StringWriter()
        ' With WriteSchema the schema is written with the rows. Comparing whole ItemArrays checks
        ' all 16 values after ReadXml.
        ds.WriteXml(texto, XmlWriteMode.WriteSchema)
        Dim leido As New TransferenciasDataSet()
        leido.ReadXml(New StringReader(texto.ToString()))
        Assert.Equal(fila.ItemArray, leido.Transferencias.FindById(fila.Id).ItemArray)

        Dim serializador As New XmlSerializer(GetType(TransferenciasDataSet))
        texto = New StringWriter()
        serializador.Serialize(texto, ds)
        Dim recibido = CType(serializador.Deserialize(New StringReader(texto.ToString())), TransferenciasDataSet)
        Assert.Equal(fila.ItemArray, recibido.Transferencias.FindById(fila.Id).ItemArray)

        ' This table belongs to no data set, which checks that a standalone typed table also
        ' survives XmlSerializer and keeps FindById.
        Dim sola As New TransferenciasDataSet.TransferenciasDataTable()
        Dim suelta = Agregar(sola, 2)
        serializador = New XmlSerializer(GetType(TransferenciasDataSet.TransferenciasDataTable))
        texto = New StringWriter()
        serializador.Serialize(texto, sola)
        Dim tabla = CType(serializador.Deserialize(New StringReader(texto.ToString())), TransferenciasDataSet.TransferenciasDataTable)
        Assert.Equal(suelta.ItemArray, tabla.FindById(suelta.Id).ItemArray)

        Dim esquemas As New XmlSchemaSet()
        ' Two calls on the same set must leave one schema under the data set's namespace, so a
        ' repeated call adds no duplicate.
        TransferenciasDataSet.GetTypedDataSetSchema(esquemas)
        TransferenciasDataSet.GetTypedDataSetSchema(esquemas)
        Assert.Equal(1, esquemas.Schemas("http://tempuri.org/TransferenciasDataSet.xsd").Count)
    End Sub

    <Fact>
    Public Sub BinaryFormatterRoundTripsWithAndWithoutSchema()
        ' Each schema mode must give back a TransferenciasDataSet holding exactly the one row with
        ' equal values.
        For Each modo In {SchemaSerializationMode.IncludeSchema, SchemaSerializationMode.ExcludeSchema}
            Dim ds As New TransferenciasDataSet() With {.SchemaSerializationMode = modo}
            Dim fila = Agregar(ds.Transferencias, 1)
            Dim flujo As New MemoryStream()
            Dim formateador As New BinaryFormatter()
            formateador.Serialize(flujo, ds)
            ' The stream is rewound because Serialize leaves it positioned at the end.
            flujo.Position = 0
            Dim copia = Assert.IsType(Of TransferenciasDataSet)(formateador.Deserialize(flujo))
            Assert.Equal(1, copia.Transferencias.Count)
            Assert.Equal(fila.ItemArray, copia.Transferencias.FindById(fila.Id).ItemArray)
        Next
    End Sub

    <Fact>
    Public Sub ClonesCopiesAndSchemaChangesKeepTheTypedClasses()
        Dim ds As New TransferenciasDataSet()
        Dim fila = Agregar(ds.Transferencias, 1)

        ' Clone copies structure without rows, and the clone stays typed, so Agregar still works
        ' on it. The table's own Clone behaves the same way.
        Dim clon = Assert.IsType(Of TransferenciasDataSet)(ds.Clone())
        Assert.Equal(0, clon.Transferencias.Count)
        Assert.Equal(2, Agregar(clon.Transferencias, 2).Numero)
        Dim tabla = Assert.IsType(Of TransferenciasDataSet.TransferenciasDataTable)(ds.Transferencias.Clone())
        Assert.Equal(0, tabla.Count)
        Assert.Equal(3, Agregar(tabla, 3).Numero)

        ' Unlike Clone, Copy carries the rows as well.
        Dim copia = Assert.IsType(Of TransferenciasDataSet)(ds.Copy())
        Assert.Equal(fila.ItemArray, copia.Transferencias.FindById(fila.Id).ItemArray)

        ' Once the table is removed from Tables, the typed Transferencias property returns
        ' Nothing.
        ds.Tables.Remove(ds.Transferencias)
        Assert.Null(ds.Transferencias)
    End Sub
End Class
