''' <summary>
''' Exercises the typed TiposMovimientosCajasDataSet: generated negative keys, constraint errors,
''' lookup and enumeration, typed field accessors and their null handling, and row events. It also
''' covers round trips through XML, XmlSerializer, schema export, BinaryFormatter and cloning. Most
''' tests build their rows through NuevoDataSet, whose index-derived values let each assertion
''' predict every field. The shared dates and guids are arbitrary constants that are only compared
''' with themselves.
''' </summary>
Public Class TiposMovimientosCajasDataSetTests

    Private Shared ReadOnly Alta As New Date(2026, 1, 2, 3, 4, 5)
    Private Shared ReadOnly Modificacion As New Date(2026, 6, 7, 8, 9, 10)
    Private Shared ReadOnly Operador As New Guid("5f0b7c1e-3a2d-4e8f-9b6a-1c2d3e4f5a6b")
    Private Shared ReadOnly Modificador As New Guid("0a1b2c3d-4e5f-4a6b-8c7d-9e0f1a2b3c4d")

    ''' <summary>
    ''' Builds a set with one row per name and fills the optional fields from the row index i, so
    ''' each row differs. For i = 1 the row gets Abreviatura "A1", TipoMovimiento 11, CodTipoAnt 21,
    ''' SucursalAltaId 31 and SucursalModificacionId 41. No Id is passed, so rows take the generated
    ''' keys -1, -2 and so on, in order.
    ''' </summary>
    Private Shared Function NuevoDataSet(ParamArray nombres() As String) As TiposMovimientosCajasDataSet
        Dim ds As New TiposMovimientosCajasDataSet
        For i = 0 To nombres.Length - 1
            ds.TiposMovimientosCajas.AddTiposMovimientosCajasRow(nombres(i), "A" & i, 10 + i, 20 + i, Alta, Operador, 30 + i, Modificacion, Modificador, 40 + i)
        Next
        Return ds
    End Function

    ''' <summary>
    ''' Serializes to an in-memory stream and deserializes a fresh object, so a test sees only what
    ''' the formatter carried.
    ''' </summary>
    Private Shared Function PorFormateador(Of T)(objeto As T) As T
        Dim flujo As New MemoryStream
        Dim formateador As New BinaryFormatter
        formateador.Serialize(flujo, objeto)
        ' Serialize leaves the stream at its end; without rewinding, Deserialize would find
        ' nothing to read.
        flujo.Position = 0
        Return CType(formateador.Deserialize(flujo), T)
    End Function

    ''' <summary>
    ''' The same round trip through a string with XmlSerializer, which exercises the types'
    ''' XML-serializer path instead of the binary one.
    ''' </summary>
    Private Shared Function PorXmlSerializer(Of T)(objeto As T) As T
        Dim serializador As New XmlSerializer(GetType(T))
        Dim texto As New StringWriter
        serializador.Serialize(texto, objeto)
        Return CType(serializador.Deserialize(New StringReader(texto.ToString())), T)
    End Function

    <Fact>
    Public Sub AddsRowsWithNegativeIdsAndRefusesBadRows()
        Dim tabla = New TiposMovimientosCajasDataSet().TiposMovimientosCajas
        Dim venta = tabla.AddTiposMovimientosCajasRow("Venta", "V", 1, 2, Alta, Operador, 3, Modificacion, Modificador, 4)
        Dim retiro = tabla.NewTiposMovimientosCajasRow()
        retiro.Nombre = "Retiro"
        tabla.AddTiposMovimientosCajasRow(retiro)
        ' Keys count down from -1 in the order rows are added, whether a row comes from the value
        ' overload or from NewTiposMovimientosCajasRow.
        Assert.Equal(-1, venta.Id)
        Assert.Equal(-2, retiro.Id)

        ' Nombre rejects Nothing, and reusing key -1 breaks Id uniqueness. Neither failed add
        ' leaves a row behind, so the count stays at 2.
        Assert.Throws(Of NoNullAllowedException)(Sub() tabla.AddTiposMovimientosCajasRow(Nothing, "X", 1, 2, Alta, Operador, 3, Modificacion, Modificador, 4))
        Dim repetida = tabla.NewTiposMovimientosCajasRow()
        repetida.Nombre = "Otra"
        repetida.Id = -1
        Assert.Throws(Of ConstraintException)(Sub() tabla.AddTiposMovimientosCajasRow(repetida))
        Assert.Equal(2, tabla.Count)
    End Sub

    <Fact>
    Public Sub FindsAndListsRows()
        Dim tabla = NuevoDataSet("Venta", "Retiro").TiposMovimientosCajas
        Assert.Equal("Retiro", tabla.FindById(-2).Nombre)
        ' An unknown key returns Nothing instead of throwing.
        Assert.Null(tabla.FindById(7))
        Assert.Equal(2, tabla.Count)
        ' Indexing and enumeration both follow insertion order.
        Assert.Equal("Venta", tabla(0).Nombre)
        Dim nombres As New List(Of String)
        For Each fila As TiposMovimientosCajasDataSet.TiposMovimientosCajasRow In tabla
            nombres.Add(fila.Nombre)
        Next
        Assert.Equal({"Venta", "Retiro"}, nombres)
    End Sub

    <Fact>
    Public Sub TypedFieldsReadBackTheirOwnColumn()
        Dim fila = NuevoDataSet("Caja", "Venta").TiposMovimientosCajas(1)
        ' This is row 1 of NuevoDataSet, so every index-derived value uses i = 1. Comparing all
        ' eleven properties at once ties each typed property to its own column.
        Assert.Equal({-2, "Venta", "A1", 11, 21, Alta, Operador, 31, Modificacion, Modificador, 41},
                     {fila.Id, fila.Nombre, fila.Abreviatura, fila.TipoMovimiento, fila.CodTipoAnt, fila.FechaAlta,
                      fila.OperadorAltaId, fila.SucursalAltaId, fila.FechaModificacion, fila.OperadorModificacionId, fila.SucursalModificacionId})
        ' Values written through the typed setters must show up in the same column when it is read
        ' by name.
        fila.SucursalModificacionId = 99
        fila.OperadorAltaId = Modificador
        Assert.Equal(99, fila("SucursalModificacionId"))
        Assert.Equal(Modificador, fila("OperadorAltaId"))
    End Sub

    ''' <summary>
    ''' Checks one nullable column. It is not null at first and is null after the setter, and then
    ''' the typed getter throws a StrongTypingException whose message quotes the column name.
    ''' </summary>
    Private Shared Sub AssertNulo(columna As String, poner As Action, esNulo As Func(Of Boolean), leer As Func(Of Object))
        Assert.False(esNulo())
        poner()
        Assert.True(esNulo())
        Assert.Contains("'" & columna & "'", Assert.Throws(Of StrongTypingException)(Function() leer()).Message)
    End Sub

    <Fact>
    Public Sub NullOptionalFieldsThrowNamingTheColumn()
        Dim fila = NuevoDataSet("Venta").TiposMovimientosCajas(0)
        ' Each call nulls a different column on the same row. A check reads only its own column,
        ' so earlier nulls do not disturb later checks.
        AssertNulo("Abreviatura", AddressOf fila.SetAbreviaturaNull, AddressOf fila.IsAbreviaturaNull, Function() fila.Abreviatura)
        AssertNulo("TipoMovimiento", AddressOf fila.SetTipoMovimientoNull, AddressOf fila.IsTipoMovimientoNull, Function() fila.TipoMovimiento)
        AssertNulo("CodTipoAnt", AddressOf fila.SetCodTipoAntNull, AddressOf fila.IsCodTipoAntNull, Function() fila.CodTipoAnt)
        AssertNulo("FechaAlta", AddressOf fila.SetFechaAltaNull, AddressOf fila.IsFechaAltaNull, Function() fila.FechaAlta)
        AssertNulo("OperadorAltaId", AddressOf fila.SetOperadorAltaIdNull, AddressOf fila.IsOperadorAltaIdNull, Function() fila.OperadorAltaId)
        AssertNulo("SucursalAltaId", AddressOf fila.SetSucursalAltaIdNull, AddressOf fila.IsSucursalAltaIdNull, Function() fila.SucursalAltaId)
        AssertNulo("FechaModificacion", AddressOf fila.SetFechaModificacionNull, AddressOf fila.IsFechaModificacionNull, Function() fila.FechaModificacion)
        AssertNulo("OperadorModificacionId", AddressOf fila.SetOperadorModificacionIdNull, AddressOf fila.IsOperadorModificacionIdNull, Function() fila.OperadorModificacionId)
        AssertNulo("SucursalModificacionId", AddressOf fila.SetSucursalModificacionIdNull, AddressOf fila.IsSucursalModificacionIdNull, Function() fila.SucursalModificacionId)
    End Sub

    <Fact>
    Public Sub RemovedRowIsNoLongerFound()
        Dim ds = NuevoDataSet("Venta", "Retiro")
        ' Committing first means the removed row was Unchanged. After removal it cannot be found,
        ' and the remaining row shifts to index 0.
        ds.AcceptChanges()
        Dim tabla = ds.TiposMovimientosCajas
        tabla.RemoveTiposMovimientosCajasRow(tabla.FindById(-1))
        Assert.Null(tabla.FindById(-1))
        Assert.Equal("Retiro", tabla(0).Nombre)
    End Sub

    <Fact>
    Public Sub RaisesTypedRowEvents()
        Dim tabla = New TiposMovimientosCajasDataSet().TiposMovimientosCajas
        Dim vistos As New List(Of String)
        Dim filas As New List(Of TiposMovimientosCajasDataSet.TiposMovimientosCajasRow)
        ' Makes one handler per event that records the event name, the action and the row, and
        ' asserts that the sender is the table itself.
        Dim anotar = Function(evento As String) New TiposMovimientosCajasDataSet.TiposMovimientosCajasRowChangeEventHandler(
            Sub(sender, e)
                Assert.Same(tabla, sender)
                vistos.Add(evento & " " & e.Action.ToString())
                filas.Add(e.Row)
            End Sub)
        AddHandler tabla.TiposMovimientosCajasRowChanging, anotar("Changing")
        AddHandler tabla.TiposMovimientosCajasRowChanged, anotar("Changed")
        AddHandler tabla.TiposMovimientosCajasRowDeleting, anotar("Deleting")
        AddHandler tabla.TiposMovimientosCajasRowDeleted, anotar("Deleted")

        Dim venta = tabla.AddTiposMovimientosCajasRow("Venta", "V", 1, 2, Alta, Operador, 3, Modificacion, Modificador, 4)
        venta.Nombre = "Ventas"
        venta.Delete()
        ' Adding, editing and deleting each raise a before/after pair in this order, all for the
        ' same row.
        Assert.Equal({"Changing Add", "Changed Add", "Changing Change", "Changed Change", "Deleting Delete", "Deleted Delete"}, vistos)
        Assert.All(filas, Sub(fila) Assert.Same(venta, fila))

        Dim retiro = tabla.AddTiposMovimientosCajasRow("Retiro", "R", 1, 2, Alta, Operador, 3, Modificacion, Modificador, 4)
        ' After the commit, removing the row deletes it and then commits the deletion, so a Commit
        ' pair follows the Delete pair.
        tabla.AcceptChanges()
        vistos.Clear()
        filas.Clear()
        tabla.RemoveTiposMovimientosCajasRow(retiro)
        Assert.Equal({"Deleting Delete", "Deleted Delete", "Changing Commit", "Changed Commit"}, vistos)
        Assert.All(filas, Sub(fila) Assert.Same(retiro, fila))
    End Sub

    <Fact>
    Public Sub XmlRoundTripsKeepRowsAndValues()
        Dim ds = NuevoDataSet("Venta", "Retiro")
        Dim xml As New StringWriter
        ' The XML carries the schema with the data. Reading it into a fresh typed set must restore
        ' the string, date, guid and integer fields of row -2.
        ds.WriteXml(xml, XmlWriteMode.WriteSchema)
        Dim leido As New TiposMovimientosCajasDataSet
        leido.ReadXml(New StringReader(xml.ToString()))
        Dim fila = leido.TiposMovimientosCajas.FindById(-2)
        Assert.Equal({"Retiro", Alta, Modificador, 41}, {fila.Nombre, fila.FechaAlta, fila.OperadorModificacionId, fila.SucursalModificacionId})

        ' XmlSerializer must rebuild the rows whether the set's schema is included in its output
        ' or left out.
        For Each modo In {SchemaSerializationMode.IncludeSchema, SchemaSerializationMode.ExcludeSchema}
            ds.SchemaSerializationMode = modo
            Dim copia = PorXmlSerializer(ds)
            Assert.Equal(Operador, copia.TiposMovimientosCajas.FindById(-2).OperadorAltaId)
        Next

        ' A typed table standing alone, outside any data set, must also survive XmlSerializer.
        Dim tabla As New TiposMovimientosCajasDataSet.TiposMovimientosCajasDataTable
        tabla.AddTiposMovimientosCajasRow("Venta", "V", 1, 2, Alta, Operador, 3, Modificacion, Modificador, 4)
        Dim tablaCopia = PorXmlSerializer(tabla)
        Assert.Equal("Venta", tablaCopia.FindById(-1).Nombre)
    End Sub

    <Fact>
    Public Sub SchemaExporterTakesTheTypedSchema()
        Dim schemas As New XmlSchemas
        ' Collects the schemas the XML serializer would generate for the typed set and the typed
        ' table. The assertions then look in them for the table, a column and a fixed value that
        ' names the table type.
        Dim exportador As New XmlSchemaExporter(schemas)
        Dim importador As New XmlReflectionImporter
        exportador.ExportTypeMapping(importador.ImportTypeMapping(GetType(TiposMovimientosCajasDataSet)))
        exportador.ExportTypeMapping(importador.ImportTypeMapping(GetType(TiposMovimientosCajasDataSet.TiposMovimientosCajasDataTable)))
        ' Compiles all collected schemas together before they are written out as text.
        schemas.Compile(Nothing, True)
        Dim escrito As New StringWriter
        For Each esquema As XmlSchema In schemas
            esquema.Write(escrito)
        Next
        Assert.Contains("name=""TiposMovimientosCajas""", escrito.ToString())
        Assert.Contains("name=""OperadorModificacionId""", escrito.ToString())
        Assert.Contains("fixed=""TiposMovimientosCajasDataTable""", escrito.ToString())
    End Sub

    <Fact>
    Public Sub BinaryFormatterKeepsTheTypedTable()
        ' Each schema mode gets a fresh set, so the binary round trip must keep the row count and
        ' the modification date in both modes.
        For Each modo In {SchemaSerializationMode.IncludeSchema, SchemaSerializationMode.ExcludeSchema}
            Dim ds = NuevoDataSet("Venta", "Retiro")
            ds.SchemaSerializationMode = modo
            Dim copia = PorFormateador(ds)
            Assert.Equal(2, copia.TiposMovimientosCajas.Count)
            Assert.Equal(Modificacion, copia.TiposMovimientosCajas.FindById(-2).FechaModificacion)
        Next
    End Sub

    <Fact>
    Public Sub BinaryRemotingFormatKeepsTheTypedTable()
        ' Turns on the AppContext switch named for the binary DataSet format before the set is
        ' given RemotingFormat Binary and serialized.
        AppContext.SetSwitch("Switch.System.Data.AllowUnsafeSerializationFormatBinary", True)
        Dim ds = NuevoDataSet("Venta", "Retiro")
        ds.RemotingFormat = SerializationFormat.Binary
        Dim copia = PorFormateador(ds)
        Assert.Equal("Retiro", copia.TiposMovimientosCajas.FindById(-2).Nombre)
    End Sub

    <Fact>
    Public Sub CopiesKeepTheTypedShape()
        Dim ds = NuevoDataSet("Venta")
        ' The clone must keep the schema mode and bind its typed table and column properties to
        ' its own objects. A table cloned on its own must do the same.
        ds.SchemaSerializationMode = SchemaSerializationMode.ExcludeSchema
        Dim clon = CType(ds.Clone(), TiposMovimientosCajasDataSet)
        Assert.Equal(SchemaSerializationMode.ExcludeSchema, clon.SchemaSerializationMode)
        Assert.Same(clon.Tables("TiposMovimientosCajas"), clon.TiposMovimientosCajas)
        Assert.Same(clon.TiposMovimientosCajas.Columns("Nombre"), clon.TiposMovimientosCajas.NombreColumn)
        Dim tablaClon = CType(ds.TiposMovimientosCajas.Clone(), TiposMovimientosCajasDataSet.TiposMovimientosCajasDataTable)
        Assert.Same(tablaClon.Columns("SucursalAltaId"), tablaClon.SucursalAltaIdColumn)

        ' Copy brings the data along. GetChanges after AcceptChanges returns only the row added
        ' since, still as the typed set.
        Dim copia = CType(ds.Copy(), TiposMovimientosCajasDataSet)
        Assert.Equal("Venta", copia.TiposMovimientosCajas(0).Nombre)
        ds.AcceptChanges()
        ds.TiposMovimientosCajas.AddTiposMovimientosCajasRow("Retiro", "R", 1, 2, Alta, Operador, 3, Modificacion, Modificador, 4)
        Dim cambios = CType(ds.GetChanges(), TiposMovimientosCajasDataSet)
        Assert.Equal(1, cambios.TiposMovimientosCajas.Count)
        Assert.Equal("Retiro", cambios.TiposMovimientosCajas(0).Nombre)
    End Sub
End Class
