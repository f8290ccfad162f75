'Ejemplo: guarda dos registros de importacion en FILE.xml, los vuelve a leer y los muestra.
Module Program

    ''' <summary>
    ''' Returns 2 unless exactly one argument, the XML file path, is given; it returns 0 after the
    ''' rows are written, read back and printed.
    ''' </summary>
    Function Main(ByVal args() As String) As Integer
        If args.Length <> 1 Then
            Console.Error.WriteLine("usage: dotnet run --project example -- FILE.xml")
            Return 2
        End If

        Dim ds As New RegistrosImportacionesDataSet()
        Dim tabla = ds.RegistrosImportaciones
        Dim id As Guid = Guid.NewGuid()
        ' The typed overload takes every column in order: Id, SucursalImportacion_Id, FechaDesde,
        ' FechaHasta, FechaGeneracion, Sucursal_Id, Operador_id and PC.
        tabla.AddRegistrosImportacionesRow(id, 1, New Date(2026, 11, 1), New Date(2026, 11, 30), New Date(2026, 12, 1, 8, 0, 0), 12, Guid.NewGuid(), "CAJA-01")
        ' This row is filled field by field and leaves Sucursal_Id and PC unset, so after the
        ' reload those two columns print as "-".
        Dim incompleto = tabla.NewRegistrosImportacionesRow()
        incompleto.Id = Guid.NewGuid()
        incompleto.SucursalImportacion_Id = 2
        incompleto.FechaDesde = New Date(2026, 12, 1)
        incompleto.FechaHasta = New Date(2026, 12, 14)
        incompleto.FechaGeneracion = New Date(2026, 12, 15, 8, 0, 0)
        incompleto.Operador_id = Guid.NewGuid()
        tabla.AddRegistrosImportacionesRow(incompleto)
        ' Looks up the first row by its Id, so this prints "CAJA-01".
        Console.WriteLine("FindById: " & tabla.FindById(id).PC)

        ' WriteSchema puts the column definitions in the file next to the data.
        ds.WriteXml(args(0), XmlWriteMode.WriteSchema)
        Dim cargado As New RegistrosImportacionesDataSet()
        cargado.ReadXml(args(0))
        For Each r As RegistrosImportacionesDataSet.RegistrosImportacionesRow In cargado.RegistrosImportaciones
            ' Each nullable column is tested with its Is...Null method before it is read, because
            ' reading a null column through its typed property throws.
            Console.WriteLine("Id={0} SucursalImportacion_Id={1} FechaDesde={2} FechaHasta={3} FechaGeneracion={4} Sucursal_Id={5} Operador_id={6} PC={7}", r.Id,
                If(r.IsSucursalImportacion_IdNull(), "-", CStr(r.SucursalImportacion_Id)),
                If(r.IsFechaDesdeNull(), "-", r.FechaDesde.ToString("yyyy-MM-dd")),
                If(r.IsFechaHastaNull(), "-", r.FechaHasta.ToString("yyyy-MM-dd")),
                If(r.IsFechaGeneracionNull(), "-", r.FechaGeneracion.ToString("yyyy-MM-dd HH:mm")),
                If(r.IsSucursal_IdNull(), "-", CStr(r.Sucursal_Id)),
                If(r.IsOperador_idNull(), "-", r.Operador_id.ToString()),
                If(r.IsPCNull(), "-", r.PC))
        Next
        Return 0
    End Function
End Module
