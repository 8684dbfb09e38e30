''' <summary>
''' Builds a typed subscriptions dataset with two rows, looks the first one up by its Id key and
''' prints each of its fields, then clears its Hasta field and removes the second row before writing
''' what remains to the console as XML. The add call takes its values in column order: Id,
''' ClienteId, RevistaId, Desde, Hasta, then the creation date, operator and branch, then the
''' modification date, operator and branch.
''' </summary>
Module Program
    Sub Main()
        Dim ds As New ClientesSuscripcionesDataSet()
        Dim suscripciones = ds.ClientesSuscripciones
        Dim ahora = New Date(2026, 12, 15)
        Dim primera = suscripciones.AddClientesSuscripcionesRow(Guid.NewGuid(), Guid.NewGuid(), 7, ahora, ahora.AddYears(1), ahora, Guid.NewGuid(), 1, ahora, Guid.NewGuid(), 1)
        Dim segunda = suscripciones.AddClientesSuscripcionesRow(Guid.NewGuid(), Guid.NewGuid(), 9, ahora, ahora.AddMonths(6), ahora, Guid.NewGuid(), 2, ahora, Guid.NewGuid(), 2)

        Dim hallada = suscripciones.FindById(primera.Id)
        Console.WriteLine("Id: {0}", hallada.Id)
        Console.WriteLine("Cliente: {0}", hallada.ClienteId)
        Console.WriteLine("Revista: {0}", hallada.RevistaId)
        Console.WriteLine("Desde {0:yyyy-MM-dd} hasta {1:yyyy-MM-dd}", hallada.Desde, hallada.Hasta)
        Console.WriteLine("Alta: {0:yyyy-MM-dd}, operador {1}, sucursal {2}", hallada.FechaAlta, hallada.OperadorAltaId, hallada.SucursalAltaId)
        Console.WriteLine("Modificacion: {0:yyyy-MM-dd}, operador {1}, sucursal {2}", hallada.FechaModificacion, hallada.OperadorModificacionId, hallada.SucursalModificacionId)

        ' Hasta now holds DBNull, so reading hallada.Hasta after this would throw
        ' StrongTypingException, and WriteXml leaves the Hasta element out of that row.
        hallada.SetHastaNull()
        ' Only the first row is left, so the XML below lists a single subscription.
        suscripciones.RemoveClientesSuscripcionesRow(segunda)
        ds.WriteXml(Console.Out)
        Console.WriteLine()
    End Sub
End Module
