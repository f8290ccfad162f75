''' <summary>
''' Unit tests for the typed import-record dataset: adding rows, finding them by Id, marking columns
''' null, row events, XML and binary round trips, and typed cloning and copying. Agregar and Lleno
''' build fixture rows from shared fixed dates. IgualesFilas compares a table before and after a
''' round trip, row by row and in position order. Each test creates its own dataset, so the
''' read-only dates are the only state the tests share.
''' </summary>
Public Class RegistrosImportacionesDataSetTests

    ''' <summary>
    ''' Every row from Agregar gets these dates. Generado has seconds, so comparing FechaGeneracion
    ''' after a round trip also checks that the time of day survives.
    ''' </summary>
    Private Shared ReadOnly Desde As New Date(2026, 1, 1)
    Private Shared ReadOnly Hasta As New Date(2026, 1, 31)
    Private Shared ReadOnly Generado As New Date(2026, 2, 1, 10, 30, 15)

    Private Shared Function Agregar(ByVal tabla As RegistrosImportacionesDataSet.RegistrosImportacionesDataTable, ByVal sucursal As Integer) As RegistrosImportacionesDataSet.RegistrosImportacionesRow
        ' Sucursal_Id and PC come from the sucursal argument; for example, 2 gives Sucursal_Id 102
        ' and PC "PC2". Id and Operador_id are new Guids on each call.
        Return tabla.AddRegistrosImportacionesRow(Guid.NewGuid(), sucursal, Desde, Hasta, Generado, sucursal + 100, Guid.NewGuid(), "PC" & sucursal)
    End Function

    'Un juego con dos registros: uno completo y otro con Sucursal_Id y PC vacios.
    Private Shared Function Lleno() As RegistrosImportacionesDataSet
        Dim ds As New RegistrosImportacionesDataSet()
        Agregar(ds.RegistrosImportaciones, 1)
        Dim vacia = Agregar(ds.RegistrosImportaciones, 2)
        ' The nulls are set after the row is already in the table, so the fixture carries both
        ' filled and null columns into each serializer.
        vacia.SetSucursal_IdNull()
        vacia.SetPCNull()
        Return ds
    End Function

    Private Shared Sub IgualesFilas(ByVal esperada As RegistrosImportacionesDataSet.RegistrosImportacionesDataTable, ByVal real As RegistrosImportacionesDataSet.RegistrosImportacionesDataTable)
        ' Rows are matched by position, so this relies on each round trip keeping row order.
        ' ItemArray compares every column, including the DBNull entries.
        Assert.Equal(esperada.Count, real.Count)
        For i As Integer = 0 To esperada.Count - 1
            Assert.Equal(esperada(i).ItemArray, real(i).ItemArray)
            Assert.Equal(esperada(i).Id, real(i).Id)
            Assert.Equal(esperada(i).FechaGeneracion, real(i).FechaGeneracion)
        Next
    End Sub

    ''' <summary>
    ''' Serializes the value to a string and reads it back with the same XmlSerializer. It is used
    ''' both on a whole dataset and on a single table.
    ''' </summary>
    Private Shared Function PorXmlSerializer(Of T)(ByVal valor As T) As T
        Dim serializador As New XmlSerializer(GetType(T))
        Dim escrito As New StringWriter()
        serializador.Serialize(escrito, valor)
        Return CType(serializador.Deserialize(New StringReader(escrito.ToString())), T)
    End Function

    <Fact>
    Public Sub GuardaRegistrosTipados()
        Dim tabla = New RegistrosImportacionesDataSet().RegistrosImportaciones
        Dim id As Guid = Guid.NewGuid(), operador As Guid = Guid.NewGuid()
        tabla.AddRegistrosImportacionesRow(id, 7, Desde, Hasta, Generado, 3, operador, "CAJA1")
        ' This row sets only Id, SucursalImportacion_Id and PC; the add still succeeds with the
        ' dates, Sucursal_Id and Operador_id left unset.
        Dim fila = tabla.NewRegistrosImportacionesRow()
        fila.Id = Guid.NewGuid()
        fila.SucursalImportacion_Id = 8
        fila.PC = "CAJA2"
        tabla.AddRegistrosImportacionesRow(fila)

        Assert.Equal(2, tabla.Count)
        Assert.Equal(id, tabla(0).Id)
        Assert.Equal(7, tabla(0).SucursalImportacion_Id)
        Assert.Equal(Hasta, tabla(0).FechaHasta)
        Assert.Equal(3, tabla(0).Sucursal_Id)
        Assert.Equal(operador, tabla(0).Operador_id)
        ' Adding an existing row object puts that same instance in the table, not a copy.
        Assert.Same(fila, tabla(1))
        Dim pcs As New List(Of String)
        ' Enumerating the table returns rows in the order they were added, as the expected list
        ' shows.
        For Each r As RegistrosImportacionesDataSet.RegistrosImportacionesRow In tabla
            pcs.Add(r.PC)
        Next
        Assert.Equal({"CAJA1", "CAJA2"}, pcs)
    End Sub

    <Fact>
    Public Sub BuscaPorIdYRechazaIdRepetidoOVacio()
        Dim tabla = New RegistrosImportacionesDataSet().RegistrosImportaciones
        Agregar(tabla, 1)
        Dim buscada = Agregar(tabla, 2)
        Agregar(tabla, 3)

        Assert.Same(buscada, tabla.FindById(buscada.Id))
        Assert.Null(tabla.FindById(Guid.NewGuid()))
        ' Adding a second row with an existing Id throws ConstraintException, and adding a row
        ' with no Id throws NoNullAllowedException. Neither failed add changes the count, which
        ' stays at 3.
        Assert.Throws(Of ConstraintException)(Sub() tabla.AddRegistrosImportacionesRow(buscada.Id, 9, Desde, Hasta, Generado, 9, Guid.NewGuid(), "X"))
        Assert.Throws(Of NoNullAllowedException)(Sub() tabla.AddRegistrosImportacionesRow(tabla.NewRegistrosImportacionesRow()))
        Assert.Equal(3, tabla.Count)
    End Sub

    <Fact>
    Public Sub MarcaCamposVacios()
        Dim fila = Agregar(New RegistrosImportacionesDataSet().RegistrosImportaciones, 1)
        Assert.False(fila.IsSucursal_IdNull())
        fila.SetSucursal_IdNull()
        fila.SetPCNull()

        Assert.True(fila.IsSucursal_IdNull())
        Assert.True(fila.IsPCNull())
        ' The exception for a null column names that column in quotes in its message.
        Assert.Contains("'Sucursal_Id'", Assert.Throws(Of StrongTypingException)(Function() fila.Sucursal_Id).Message)
        Assert.Contains("'PC'", Assert.Throws(Of StrongTypingException)(Function() fila.PC).Message)
    End Sub

    <Fact>
    Public Sub QuitaRegistrosYAvisaDeCambios()
        Dim tabla = New RegistrosImportacionesDataSet().RegistrosImportaciones
        Dim oidos As New List(Of String)
        Dim filas As New List(Of RegistrosImportacionesDataSet.RegistrosImportacionesRow)
        ' One factory builds all four handlers. Each handler records its label with the event's
        ' action, and also the row the event carried.
        Dim oir = Function(nombre As String) New RegistrosImportacionesDataSet.RegistrosImportacionesRowChangeEventHandler(
            Sub(s, e)
                oidos.Add(nombre & " " & e.Action.ToString())
                filas.Add(e.Row)
            End Sub)
        AddHandler tabla.RegistrosImportacionesRowChanging, oir("Changing")
        AddHandler tabla.RegistrosImportacionesRowChanged, oir("Changed")
        AddHandler tabla.RegistrosImportacionesRowDeleting, oir("Deleting")
        AddHandler tabla.RegistrosImportacionesRowDeleted, oir("Deleted")

        Dim fila = Agregar(tabla, 1)
        Dim id As Guid = fila.Id
        tabla.RemoveRegistrosImportacionesRow(fila)

        ' Adding raises Changing then Changed with Add, and removing raises Deleting then Deleted
        ' with Delete. Every event carries the same row, and after the remove FindById no longer
        ' finds it.
        Assert.Equal({"Changing Add", "Changed Add", "Deleting Delete", "Deleted Delete"}, oidos)
        Assert.All(filas, Sub(r) Assert.Same(fila, r))
        Assert.Equal(0, tabla.Count)
        Assert.Null(tabla.FindById(id))
    End Sub

    <Fact>
    Public Sub GuardaYCargaComoXml()
        Dim ds = Lleno()
        Dim flujo As New MemoryStream()
        ds.WriteXml(flujo, XmlWriteMode.WriteSchema)
        ' The stream is rewound here; otherwise ReadXml would start reading at the end of the
        ' written data.
        flujo.Position = 0
        Dim leido As New RegistrosImportacionesDataSet()
        leido.ReadXml(flujo)
        IgualesFilas(ds.RegistrosImportaciones, leido.RegistrosImportaciones)

        IgualesFilas(ds.RegistrosImportaciones, PorXmlSerializer(ds).RegistrosImportaciones)

        ' A table that belongs to no dataset must also survive XmlSerializer on its own.
        Dim sola As New RegistrosImportacionesDataSet.RegistrosImportacionesDataTable()
        Agregar(sola, 5)
        IgualesFilas(sola, PorXmlSerializer(sola))
    End Sub

    <Theory>
    <InlineData(SchemaSerializationMode.IncludeSchema)>
    <InlineData(SchemaSerializationMode.ExcludeSchema)>
    Public Sub SerializaEnBinario(ByVal modo As SchemaSerializationMode)
        Dim ds = Lleno()
        ' The theory runs once with IncludeSchema and once with ExcludeSchema, and both must
        ' restore the same rows through BinaryFormatter.
        ds.SchemaSerializationMode = modo
        Dim formato As New BinaryFormatter()
        Dim flujo As New MemoryStream()
        formato.Serialize(flujo, ds)
        flujo.Position = 0

        IgualesFilas(ds.RegistrosImportaciones, CType(formato.Deserialize(flujo), RegistrosImportacionesDataSet).RegistrosImportaciones)
    End Sub

    <Fact>
    Public Sub CopiaTipada()
        Dim ds = Lleno()
        ' Clone copies only the structure, so the clone starts with no rows. FindById still works
        ' on it, and adding to the clone leaves the original's two rows untouched.
        Dim clon = CType(ds.Clone(), RegistrosImportacionesDataSet)
        Assert.Equal(0, clon.RegistrosImportaciones.Count)
        Dim nueva = Agregar(clon.RegistrosImportaciones, 9)
        Assert.Same(nueva, clon.RegistrosImportaciones.FindById(nueva.Id))
        Assert.Equal(2, ds.RegistrosImportaciones.Count)

        ' Copy, unlike Clone, carries the rows across as well.
        IgualesFilas(ds.RegistrosImportaciones, CType(ds.Copy(), RegistrosImportacionesDataSet).RegistrosImportaciones)

        ' Cloning the table on its own returns the typed table class, with a working Id lookup.
        Dim tablaClon = Assert.IsType(Of RegistrosImportacionesDataSet.RegistrosImportacionesDataTable)(ds.RegistrosImportaciones.Clone())
        Dim otra = Agregar(tablaClon, 4)
        Assert.Same(otra, tablaClon.FindById(otra.Id))

        ' Once the table is removed from Tables, the typed property returns Nothing.
        ds.Tables.Remove(ds.RegistrosImportaciones)
        Assert.Null(ds.RegistrosImportaciones)
    End Sub
End Class
