''' <summary>
''' What a caller of the back end does: fills a DatosTrabajador for one worker, sends it through
''' XmlSerializer as a web service does, reads it back and shows what it holds.
''' </summary>
Module Programa

    Sub Main()
        ' One Guid keys the worker in every table, so the rows added below belong together and the
        ' lookups after the round trip can find them by it.
        Dim trabajador As New Guid("11111111-2222-4333-8444-555555555555")
        Dim datos As New DatosTrabajador()
        datos.Identificativos.AddIdentificativosRow(trabajador, "T0001", "EMP01", "MAD", "12345678Z", "Ana García López", 1, "NIF", "Física", "García", "López", "Mujer", "Soltera", "1985-04-12", "Española", "Madrid", Nothing, 2, "Empleado")
        datos.Laborales.AddLaboralesRow(trabajador, "2015-01-07", Nothing, Guid.NewGuid(), "OP-12", "Oficial de primera", Guid.NewGuid(), 3, "Oficial", Guid.NewGuid(), "CV-METAL", "Convenio del metal")
        datos.Domicilio.AddDomicilioRow(trabajador, "C/", "Mayor", "10", Nothing, "3", "B", "Madrid", "Madrid", "28013", "910000000", Nothing, Nothing, Nothing, Nothing, "ana@example.org", Nothing)
        ' Two imputation rows for the same worker get separate node Guids and percentages of 60
        ' and 40, which add up to 100; the loop at the end prints both.
        datos.Imputacion.AddImputacionRow(Guid.NewGuid(), "TAL", "Taller", "N1", "N2", Nothing, Nothing, Nothing, 60D, "Directa", trabajador)
        datos.Imputacion.AddImputacionRow(Guid.NewGuid(), "OFI", "Oficina", "N1", "N3", Nothing, Nothing, Nothing, 40D, "Indirecta", trabajador)
        datos.Periodos.AddPeriodosRow(trabajador, "MAD", "2015-01-07", Nothing)

        Dim serializador As New Xml.Serialization.XmlSerializer(GetType(DatosTrabajador))
        Dim mensaje As New IO.StringWriter()
        serializador.Serialize(mensaje, datos)
        ' Deserialize returns Object, so the result is cast back to DatosTrabajador; it reads the
        ' very text Serialize wrote into the StringWriter.
        Dim recibidos = CType(serializador.Deserialize(New IO.StringReader(mensaje.ToString())), DatosTrabajador)

        ' A Find that gets no row returns Nothing, so a worker lost in the round trip would end
        ' this line with a NullReferenceException rather than printing a name.
        Console.WriteLine("Trabajador: " & recibidos.Identificativos.FindByIDA3Trabajador(trabajador).NombreTrabajador)
        Console.WriteLine("Puesto: " & recibidos.Laborales.FindByIDA3Trabajador(trabajador).DescripcionPuestoTrabajo)
        For Each nodo In recibidos.Imputacion
            Console.WriteLine("Imputación: " & nodo.CodigoNodoImputacion & " " & nodo.DescripcionNodoImputacion & " " & nodo.Porcentaje & " %")
        Next
    End Sub
End Module
