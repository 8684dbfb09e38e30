Imports System.IO
Imports System.Runtime.Serialization.Formatters.Binary
Imports System.Xml.Schema
Imports System.Xml.Serialization
Imports Xunit

Public Class ClientesSuscripcionesDataSetTests
    ''' <summary>
    ''' A fixed date keeps every row built by Agregar predictable: Hasta is Alta plus one year and
    ''' FechaModificacion is Alta plus one day.
    ''' </summary>
    Private Shared ReadOnly Alta As New Date(2026, 1, 10)

    ''' <summary>
    ''' Adds a row with new Guids for Id, ClienteId and both operators, the given revista, creation
    ''' branch 3 and modification branch 4, and returns the typed row.
    ''' </summary>
    Private Shared Function Agregar(ds As ClientesSuscripcionesDataSet, revistaId As Integer) As ClientesSuscripcionesDataSet.ClientesSuscripcionesRow
        Return ds.ClientesSuscripciones.AddClientesSuscripcionesRow(Guid.NewGuid(), Guid.NewGuid(), revistaId, Alta, Alta.AddYears(1), Alta, Guid.NewGuid(), 3, Alta.AddDays(1), Guid.NewGuid(), 4)
    End Function

    ''' <summary>
    ''' Looks the row up by Id in another table and compares values element by element. This lets it
    ''' check copies, clones and deserialized datasets, where the row object itself differs.
    ''' </summary>
    Private Shared Sub AssertMismaFila(esperada As ClientesSuscripcionesDataSet.ClientesSuscripcionesRow, tabla As ClientesSuscripcionesDataSet.ClientesSuscripcionesDataTable)
        Dim fila = tabla.FindById(esperada.Id)
        Assert.NotNull(fila)
        Assert.Equal(esperada.ItemArray, fila.ItemArray)
    End Sub

    <Fact>
    Public Sub NuevoDataSetTieneLaTablaTipada()
        Dim tabla = New ClientesSuscripcionesDataSet().ClientesSuscripciones
        ' The expected types follow the column order, which is also the argument order of
        ' AddClientesSuscripcionesRow.
        Dim tipos = {GetType(Guid), GetType(Guid), GetType(Integer), GetType(Date), GetType(Date), GetType(Date), GetType(Guid), GetType(Integer), GetType(Date), GetType(Guid), GetType(Integer)}
        Assert.Equal("ClientesSuscripciones", tabla.TableName)
        Assert.Equal(tipos, tabla.Columns.Cast(Of DataColumn)().Select(Function(c) c.DataType).ToArray())
        ' Id is the only primary key column and is unique. ClienteId and RevistaId are required,
        ' while Desde may be null.
        Assert.Equal({tabla.IdColumn}, tabla.PrimaryKey)
        Assert.True(tabla.IdColumn.Unique)
        Assert.False(tabla.ClienteIdColumn.AllowDBNull)
        Assert.False(tabla.RevistaIdColumn.AllowDBNull)
        Assert.True(tabla.DesdeColumn.AllowDBNull)
    End Sub

    <Fact>
    Public Sub AgregaSuscripcionesYRechazaLasInvalidas()
        Dim ds As New ClientesSuscripcionesDataSet()
        Dim tabla = ds.ClientesSuscripciones
        Dim primera = Agregar(ds, 7)
        Assert.Equal(7, primera.RevistaId)
        Assert.Equal(Alta.AddYears(1), primera.Hasta)

        ' The new row is detached until it is added. Only Id, ClienteId and RevistaId are set, and
        ' the table accepts the other columns left as DBNull.
        Dim nueva = tabla.NewClientesSuscripcionesRow()
        nueva.Id = Guid.NewGuid()
        nueva.ClienteId = Guid.NewGuid()
        nueva.RevistaId = 9
        tabla.AddClientesSuscripcionesRow(nueva)
        Assert.Equal(2, tabla.Count)
        Assert.True(nueva.IsDesdeNull())

        ' Reusing primera's Id breaks the primary key, so adding the row throws
        ' ConstraintException.
        Dim repetida = tabla.NewClientesSuscripcionesRow()
        repetida.Id = primera.Id
        repetida.ClienteId = Guid.NewGuid()
        repetida.RevistaId = 1
        Assert.Throws(Of ConstraintException)(Sub() tabla.AddClientesSuscripcionesRow(repetida))

        ' ClienteId is never assigned, so adding fails with NoNullAllowedException. The count of 2
        ' afterwards shows that neither rejected row was kept.
        Dim sinCliente = tabla.NewClientesSuscripcionesRow()
        sinCliente.Id = Guid.NewGuid()
        sinCliente.RevistaId = 1
        Assert.Throws(Of NoNullAllowedException)(Sub() tabla.AddClientesSuscripcionesRow(sinCliente))
        Assert.Equal(2, tabla.Count)
    End Sub

    <Fact>
    Public Sub FindByIdDaLaFilaONada()
        Dim ds As New ClientesSuscripcionesDataSet()
        Agregar(ds, 1)
        Dim segunda = Agregar(ds, 2)
        ' FindById returns the same row instance that was added, and Nothing for an Id not in the
        ' table.
        Assert.Same(segunda, ds.ClientesSuscripciones.FindById(segunda.Id))
        Assert.Null(ds.ClientesSuscripciones.FindById(Guid.NewGuid()))
    End Sub

    <Fact>
    Public Sub CamposTipadosSeCambianYLosOpcionalesSeVacian()
        Dim fila = Agregar(New ClientesSuscripcionesDataSet(), 1)
        Dim cliente = Guid.NewGuid()
        fila.ClienteId = cliente
        fila.RevistaId = 5
        fila.SucursalModificacionId = 8
        Assert.Equal(cliente, fila.ClienteId)
        Assert.Equal(5, fila.RevistaId)
        Assert.Equal(8, fila.SucursalModificacionId)

        ' Members are called late-bound by names built from each column, such as "IsDesdeNull",
        ' "Desde" and "SetDesdeNull". Each column starts non-null, and its typed getter matches
        ' the untyped indexer. After Set...Null, the typed getter throws StrongTypingException
        ' with the column name in quotes.
        For Each campo In {"Desde", "Hasta", "FechaAlta", "OperadorAltaId", "SucursalAltaId", "FechaModificacion", "OperadorModificacionId", "SucursalModificacionId"}
            Assert.False(CallByName(fila, "Is" & campo & "Null", CallType.Method), campo)
            Assert.Equal(fila(campo), CallByName(fila, campo, CallType.Get))
            CallByName(fila, "Set" & campo & "Null", CallType.Method)
            Assert.True(CallByName(fila, "Is" & campo & "Null", CallType.Method), campo)
            Assert.True(fila.IsNull(campo), campo)
            Dim e = Assert.Throws(Of StrongTypingException)(Sub() CallByName(fila, campo, CallType.Get))
            Assert.Contains("'" & campo & "'", e.Message)
        Next
    End Sub

    <Fact>
    Public Sub RemoveQuitaLaSuscripcion()
        Dim ds As New ClientesSuscripcionesDataSet()
        Dim queda = Agregar(ds, 1)
        Dim sale = Agregar(ds, 2)
        Dim id = sale.Id
        ' Removing the second row leaves the first row at position 0.
        ds.ClientesSuscripciones.RemoveClientesSuscripcionesRow(sale)
        Assert.Equal(1, ds.ClientesSuscripciones.Count)
        Assert.Null(ds.ClientesSuscripciones.FindById(id))
        Assert.Same(queda, ds.ClientesSuscripciones(0))
    End Sub

    <Fact>
    Public Sub EventosTipadosDeCambio()
        Dim ds As New ClientesSuscripcionesDataSet()
        Dim tabla = ds.ClientesSuscripciones
        Dim vistos As New List(Of String)
        Dim filas As New List(Of ClientesSuscripcionesDataSet.ClientesSuscripcionesRow)
        ' Returns a handler tagged with the event name. Each call records the tag with the row
        ' action, and also the row the event carried.
        Dim anotar = Function(evento As String) New ClientesSuscripcionesDataSet.ClientesSuscripcionesRowChangeEventHandler(
            Sub(s, e)
                vistos.Add(evento & " " & e.Action.ToString())
                filas.Add(e.Row)
            End Sub)
        AddHandler tabla.ClientesSuscripcionesRowChanging, anotar("Changing")
        AddHandler tabla.ClientesSuscripcionesRowChanged, anotar("Changed")
        AddHandler tabla.ClientesSuscripcionesRowDeleting, anotar("Deleting")
        AddHandler tabla.ClientesSuscripcionesRowDeleted, anotar("Deleted")
        Dim fila = Agregar(ds, 1)
        fila.RevistaId = 2
        fila.Delete()
        ' Adding raises Changing then Changed with action Add, the field assignment raises the
        ' same pair with Change, and Delete raises Deleting then Deleted with Delete.
        Assert.Equal({"Changing Add", "Changed Add", "Changing Change", "Changed Change", "Deleting Delete", "Deleted Delete"}, vistos)
        Assert.All(filas, Sub(f) Assert.Same(fila, f))
    End Sub

    <Fact>
    Public Sub RecorreLaTabla()
        Dim ds As New ClientesSuscripcionesDataSet()
        Dim agregadas = {Agregar(ds, 1), Agregar(ds, 2), Agregar(ds, 3)}
        Dim tabla = ds.ClientesSuscripciones
        Assert.Equal(3, tabla.Count)
        ' Positional indexing and enumeration both follow insertion order.
        Assert.Same(agregadas(1), tabla(1))
        Dim recorridas As New List(Of ClientesSuscripcionesDataSet.ClientesSuscripcionesRow)
        For Each fila As ClientesSuscripcionesDataSet.ClientesSuscripcionesRow In tabla
            recorridas.Add(fila)
        Next
        Assert.Equal(agregadas, recorridas)
    End Sub

    <Fact>
    Public Sub CloneYCopyDanCopiasTipadas()
        Dim ds As New ClientesSuscripcionesDataSet()
        Dim fila = Agregar(ds, 1)

        ' Clone copies only the schema, yet the result is still the typed class. Its typed table
        ' property works, so Agregar can add rows to it.
        Dim clon = Assert.IsType(Of ClientesSuscripcionesDataSet)(ds.Clone())
        Assert.Equal(0, clon.ClientesSuscripciones.Count)
        Agregar(clon, 2)
        Assert.Equal(1, clon.ClientesSuscripciones.Count)

        ' Copy brings the data along into new table objects, so the row matches by Id and values
        ' but lives in a different table.
        Dim copia = Assert.IsType(Of ClientesSuscripcionesDataSet)(ds.Copy())
        AssertMismaFila(fila, copia.ClientesSuscripciones)
        Assert.NotSame(ds.ClientesSuscripciones, copia.ClientesSuscripciones)

        ' Clone and Copy on the table itself also return the typed table class. Its typed column
        ' properties point to the same column objects as its Columns collection.
        Dim tablaClon = Assert.IsType(Of ClientesSuscripcionesDataSet.ClientesSuscripcionesDataTable)(ds.ClientesSuscripciones.Clone())
        Assert.Equal(0, tablaClon.Count)
        Assert.Same(tablaClon.Columns("FechaAlta"), tablaClon.FechaAltaColumn)
        Dim tablaCopia = Assert.IsType(Of ClientesSuscripcionesDataSet.ClientesSuscripcionesDataTable)(ds.ClientesSuscripciones.Copy())
        AssertMismaFila(fila, tablaCopia)
        Assert.Equal(fila.Hasta, tablaCopia(0).Hasta)
    End Sub

    <Fact>
    Public Sub WriteXmlYReadXmlDevuelvenLasFilas()
        Dim ds As New ClientesSuscripcionesDataSet()
        Dim fila = Agregar(ds, 1)
        ' A null Hasta is written so the test can check that it reads back as null, not as a
        ' default date.
        fila.SetHastaNull()
        Dim xml As New StringWriter()
        ds.WriteXml(xml)
        Dim leido As New ClientesSuscripcionesDataSet()
        leido.ReadXml(New StringReader(xml.ToString()))
        AssertMismaFila(fila, leido.ClientesSuscripciones)
        Assert.True(leido.ClientesSuscripciones(0).IsHastaNull())
    End Sub

    <Theory>
    <InlineData(SchemaSerializationMode.IncludeSchema)>
    <InlineData(SchemaSerializationMode.ExcludeSchema)>
    Public Sub XmlSerializerDevuelveElDataSetTipado(modo As SchemaSerializationMode)
        ' The test runs under both schema modes. In each, the XmlSerializer round trip must yield
        ' the typed class, with its typed property pointing at the table held in Tables.
        Dim ds As New ClientesSuscripcionesDataSet With {.SchemaSerializationMode = modo}
        Dim fila = Agregar(ds, 1)
        Dim serializador As New XmlSerializer(GetType(ClientesSuscripcionesDataSet))
        Dim xml As New StringWriter()
        serializador.Serialize(xml, ds)
        Dim leido = CType(serializador.Deserialize(New StringReader(xml.ToString())), ClientesSuscripcionesDataSet)
        AssertMismaFila(fila, leido.ClientesSuscripciones)
        Assert.Same(leido.Tables("ClientesSuscripciones"), leido.ClientesSuscripciones)
    End Sub

    <Theory>
    <InlineData(SerializationFormat.Xml, SchemaSerializationMode.IncludeSchema)>
    <InlineData(SerializationFormat.Xml, SchemaSerializationMode.ExcludeSchema)>
    <InlineData(SerializationFormat.Binary, SchemaSerializationMode.IncludeSchema)>
    Public Sub BinaryFormatterDevuelveElDataSetTipado(formato As SerializationFormat, modo As SchemaSerializationMode)
        ' XML remoting format is tried with both schema modes, and binary only with IncludeSchema.
        ' The Desde check confirms that a date value survives the round trip.
        Dim ds As New ClientesSuscripcionesDataSet With {.RemotingFormat = formato, .SchemaSerializationMode = modo}
        Dim fila = Agregar(ds, 1)
        Dim datos As New MemoryStream()
        Dim formateador As New BinaryFormatter()
        formateador.Serialize(datos, ds)
        ' The stream must be rewound after writing, or Deserialize would start reading at its end.
        datos.Position = 0
        Dim leido = CType(formateador.Deserialize(datos), ClientesSuscripcionesDataSet)
        AssertMismaFila(fila, leido.ClientesSuscripciones)
        Assert.Equal(fila.Desde, leido.ClientesSuscripciones(0).Desde)
        Assert.Same(leido.Tables("ClientesSuscripciones"), leido.ClientesSuscripciones)
    End Sub

    <Fact>
    Public Sub EsquemasTipadosSeAgreganUnaVez()
        Dim esquemas As New XmlSchemaSet()
        ' GetTypedDataSetSchema is called twice on the same set, and the dataset's namespace must
        ' still hold only one schema. The dataset type wraps an xs:any in that namespace. The
        ' table type carries fixed tableTypeName and namespace attributes.
        Dim tipoDataSet = ClientesSuscripcionesDataSet.GetTypedDataSetSchema(esquemas)
        Dim tipoTabla = ClientesSuscripcionesDataSet.ClientesSuscripcionesDataTable.GetTypedTableSchema(esquemas)
        ClientesSuscripcionesDataSet.GetTypedDataSetSchema(esquemas)
        Assert.Equal(1, esquemas.Schemas("http://tempuri.org/ClientesSuscripcionesDataSet.xsd").Count)
        Assert.Equal("http://tempuri.org/ClientesSuscripcionesDataSet.xsd", CType(CType(tipoDataSet.Particle, XmlSchemaSequence).Items(0), XmlSchemaAny).Namespace)
        Dim nombres = tipoTabla.Attributes.Cast(Of XmlSchemaAttribute)().ToDictionary(Function(a) a.Name, Function(a) a.FixedValue)
        Assert.Equal("ClientesSuscripcionesDataTable", nombres("tableTypeName"))
        Assert.Equal("http://tempuri.org/ClientesSuscripcionesDataSet.xsd", nombres("namespace"))
    End Sub

    <Fact>
    Public Sub QuitarLaTablaDejaLaPropiedadEnNada()
        Dim ds As New ClientesSuscripcionesDataSet()
        ' Once the table is removed from Tables, the typed property returns Nothing instead of the
        ' removed table.
        ds.Tables.Remove("ClientesSuscripciones")
        Assert.Null(ds.ClientesSuscripciones)
    End Sub
End Class
