''' <summary>
''' Fills a DatosCalendario with the TipoDia, Jornada and Horario catalogues and two day rows for
''' one worker, and hands it to the inherited back-end tests through Lleno. Its own tests rebuild
''' that data each time and check that catalogue rows are found by their codes, that day rows
''' pointing at missing codes or lacking a date or worker are refused without being kept, and that
''' an empty column reads as null while its typed getter throws.
''' </summary>
Public Class DatosCalendarioTests
    Inherits ComoLoLlevaElBackEnd(Of DatosCalendario)

    Private Shared ReadOnly Trabajador As New Guid("6d1e0b7a-93c2-4f58-8a0e-5c2d9e4b7f12")

    Protected Overrides Function Lleno() As DatosCalendario
        Dim ds As New DatosCalendario()
        ds.TipoDia.AddTipoDiaRow(1, "Laborable", &HFFFFFF, 0)
        ds.TipoDia.AddTipoDiaRow(2, "Festivo", &HFF0000, 0)
        ds.Jornada.AddJornadaRow(10, "Completa", &HFF00, 0)
        ds.Horario.AddHorarioRow(100, "Mañana", &HFF, 0)
        ' The codes 10, 100 and 1 match catalogue rows added above; the refusal test changes only
        ' 1 to 3 or 10 to 11.
        ds.Identificativos.AddIdentificativosRow(Guid.NewGuid(), "2026-12-15", 10, 8D, Trabajador, 100, 0, 1)
        ' Built from NewIdentificativosRow with only date, worker and day type set, so
        ' HorasJornada stays null for the null-column test.
        Dim festivo = ds.Identificativos.NewIdentificativosRow()
        festivo.IdFecha = "2026-12-25"
        festivo.IDA3Trabajador = Trabajador
        festivo.CodigoTipoDia = 2
        ds.Identificativos.AddIdentificativosRow(festivo)
        Return ds
    End Function

    <Fact>
    Public Sub CataloguesAreFoundByTheirCodes()
        Dim ds = Lleno()
        Assert.Equal("Festivo", ds.TipoDia.FindByCodigoTipoDia(2).Descripcion)
        Assert.Equal("Completa", ds.Jornada.FindByCodigoJornada(10).Descripcion)
        Assert.Equal("Mañana", ds.Horario.FindByCodigoHorario(100).Descripcion)
        Assert.Null(ds.TipoDia.FindByCodigoTipoDia(3))
        Dim dia = ds.Identificativos(0)
        ' Compared as strings to fit mixed types into one array; 8D prints as "8".
        Assert.Equal({"2026-12-15", "8", "100"}, {dia.IdFecha, dia.HorasJornada.ToString(), dia.CodigoHorario.ToString()})
    End Sub

    <Fact>
    Public Sub ADayWithAnUnknownCodeOrWithoutItsDateOrWorkerIsRefused()
        Dim ds = Lleno()
        ' 3 is no TipoDia code, since only 1 and 2 were added, so the row is refused as a broken
        ' reference.
        Assert.Throws(Of InvalidConstraintException)(Sub() ds.Identificativos.AddIdentificativosRow(Guid.NewGuid(), "2026-12-16", 10, 8D, Trabajador, 100, 0, 3))
        Assert.Throws(Of InvalidConstraintException)(Sub() ds.Identificativos.AddIdentificativosRow(Guid.NewGuid(), "2026-12-16", 11, 8D, Trabajador, 100, 0, 1))
        Dim sinFecha = ds.Identificativos.NewIdentificativosRow()
        sinFecha.IDA3Trabajador = Trabajador
        Assert.Throws(Of NoNullAllowedException)(Sub() ds.Identificativos.AddIdentificativosRow(sinFecha))
        Dim sinTrabajador = ds.Identificativos.NewIdentificativosRow()
        sinTrabajador.IdFecha = "2026-12-16"
        Assert.Throws(Of NoNullAllowedException)(Sub() ds.Identificativos.AddIdentificativosRow(sinTrabajador))
        Assert.Equal(2, ds.Identificativos.Count)
    End Sub

    <Fact>
    Public Sub AnEmptyOptionalColumnIsNullAndItsTypedGetterThrows()
        Dim festivo = Lleno().Identificativos(1)
        Assert.True(festivo.IsHorasJornadaNull())
        Assert.Throws(Of StrongTypingException)(Function() festivo.HorasJornada)
        Assert.False(festivo.IsCodigoTipoDiaNull())
        festivo.SetCodigoTipoDiaNull()
        Assert.True(festivo.IsCodigoTipoDiaNull())
    End Sub
End Class
