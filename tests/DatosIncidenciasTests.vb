''' <summary>
''' Fills a DatosIncidencias with one row in each of its six tables and runs the inherited back-end
''' tests on it. Its own tests read the rows back, including lookups by IDA3Incidencia in DatosERE
''' and by ClaveElemento in Eliminados, and expect missing required values and repeated keys to be
''' refused while each table keeps its one row. A last test starts from an empty DataSet to show
''' which columns may stay null.
''' </summary>
Public Class DatosIncidenciasTests
    Inherits ComoLoLlevaElBackEnd(Of DatosIncidencias)

    Private Shared ReadOnly Trabajador As New Guid("a4b8c2d6-1e3f-4a5b-8c7d-9e0f1a2b3c4d")
    Private Shared ReadOnly Empresa As New Guid("b5c9d3e7-2f40-4b6c-9d8e-0f1a2b3c4d5e")
    Private Shared ReadOnly Centro As New Guid("c6d0e4f8-3051-4c7d-ae9f-1a2b3c4d5e6f")
    ''' <summary>
    ''' Kept so the ERE row's key can be looked up and repeated in the refusal test.
    ''' </summary>
    Private Shared ReadOnly IncidenciaERE As New Guid("d7e1f509-4162-4d8e-bfa0-2b3c4d5e6f70")

    Protected Overrides Function Lleno() As DatosIncidencias
        Dim ds As New DatosIncidencias()
        ds.DatosAbsentismo.AddDatosAbsentismoRow("EMP|CEN|TRA|20261215", Guid.NewGuid(), 1, Empresa, Centro, Trabajador, "2026-12-15", "2026-12-15", 2, 30, 7, "Visita médica", 0)
        ds.DatosIncapacidadTemporal.AddDatosIncapacidadTemporalRow(Guid.NewGuid(), 2, 1, Trabajador, "2026-11-02", "2026-11-20", 75D, Guid.NewGuid(), 0)
        ds.DatosERE.AddDatosERERow(IncidenciaERE, Empresa, Centro, Trabajador, "2026-10-01", "2026-12-31", 50D, 1, "Reducción de jornada")
        ds.DatosConceptosVariables.AddDatosConceptosVariablesRow(120, Trabajador, "2026-12-01", 12.5D, 0)
        ds.Eliminados.AddEliminadosRow("ABS|EMP|CEN|TRA|20261201", "Ausencia anulada", 0)
        ds.DatosListaIncidencias.AddDatosListaIncidenciasRow(3, 1, "Enfermedad común")
        Return ds
    End Function

    <Fact>
    Public Sub IncidencesAreKeptAndFound()
        Dim ds = Lleno()
        Assert.Equal("Visita médica", ds.DatosAbsentismo(0).DescripcionPermiso)
        Assert.Equal(30S, ds.DatosAbsentismo(0).Minutos)
        Assert.Equal(75D, ds.DatosIncapacidadTemporal(0).Porcentaje)
        Assert.Equal("Reducción de jornada", ds.DatosERE.FindByIDA3Incidencia(IncidenciaERE).DescripcionERE)
        ' A fresh Guid matches no key, so Find returns Nothing instead of throwing.
        Assert.Null(ds.DatosERE.FindByIDA3Incidencia(Guid.NewGuid()))
        Assert.Equal(12.5D, ds.DatosConceptosVariables(0).Unidades)
        Assert.Equal("Ausencia anulada", ds.Eliminados.FindByClaveElemento("ABS|EMP|CEN|TRA|20261201").Descripcion)
        Assert.Equal("Enfermedad común", ds.DatosListaIncidencias(0).Descripcion)
    End Sub

    <Fact>
    Public Sub EmptyRequiredColumnsAndRepeatedKeysAreRefused()
        Dim ds = Lleno()
        Dim sinEmpresa = ds.DatosAbsentismo.NewDatosAbsentismoRow()
        sinEmpresa.TipoIncidencia = 1
        sinEmpresa.FechaInicio = "2026-12-16"
        Assert.Throws(Of NoNullAllowedException)(Sub() ds.DatosAbsentismo.AddDatosAbsentismoRow(sinEmpresa))
        Dim sinTrabajador = ds.DatosIncapacidadTemporal.NewDatosIncapacidadTemporalRow()
        sinTrabajador.TipoIncidencia = 2
        sinTrabajador.TipoContingencia = 1
        sinTrabajador.FechaInicio = "2026-12-16"
        Assert.Throws(Of NoNullAllowedException)(Sub() ds.DatosIncapacidadTemporal.AddDatosIncapacidadTemporalRow(sinTrabajador))
        ' A row with nothing set is refused here, while a blank row is accepted in
        ' DatosListaIncidencias in the last test.
        Assert.Throws(Of NoNullAllowedException)(Sub() ds.DatosConceptosVariables.AddDatosConceptosVariablesRow(ds.DatosConceptosVariables.NewDatosConceptosVariablesRow()))
        ' Nothing as the description is refused in Eliminados, unlike an empty Descripcion in
        ' DatosListaIncidencias.
        Assert.Throws(Of NoNullAllowedException)(Sub() ds.Eliminados.AddEliminadosRow("OTRA", Nothing, 0))
        ' Same IncidenciaERE as the row from Lleno with other values changed, so only the repeated
        ' key can cause the ConstraintException.
        Assert.Throws(Of ConstraintException)(Sub() ds.DatosERE.AddDatosERERow(IncidenciaERE, Empresa, Centro, Trabajador, "2026-10-01", "2026-12-31", 25D, 1, "Otra"))
        Assert.Throws(Of ConstraintException)(Sub() ds.Eliminados.AddEliminadosRow("ABS|EMP|CEN|TRA|20261201", "Otra", 0))
        ' Each of the six tables still has its one row from Lleno: none of the refused adds left a
        ' row behind.
        Assert.Equal({1, 1, 1, 1, 1, 1}, ds.Tables.Cast(Of DataTable)().Select(Function(t) t.Rows.Count))
    End Sub

    <Fact>
    Public Sub AnEmptyOptionalColumnIsNullAndItsTypedGetterThrows()
        ' Starts empty rather than from Lleno; with only the key set the ERE row is accepted, so
        ' Porcentaje and the other unset columns are optional.
        Dim ds As New DatosIncidencias()
        Dim ere = ds.DatosERE.NewDatosERERow()
        ere.IDA3Incidencia = IncidenciaERE
        ds.DatosERE.AddDatosERERow(ere)
        Assert.True(ere.IsPorcentajeNull())
        Assert.Throws(Of StrongTypingException)(Function() ere.Porcentaje)
        Dim lista = ds.DatosListaIncidencias.NewDatosListaIncidenciasRow()
        ds.DatosListaIncidencias.AddDatosListaIncidenciasRow(lista)
        Assert.True(lista.IsDescripcionNull())
        Assert.Throws(Of StrongTypingException)(Function() lista.Descripcion)
    End Sub
End Class
