''' <summary>
''' Fills a DatosTrabajador for two workers across Identificativos, Laborales, Domicilio, Imputacion
''' and Periodos and runs the inherited back-end tests on it. Its own tests find each worker's rows
''' by key, with Imputacion keyed by the worker and node pair, and expect a second Laborales row for
''' a worker, a repeated pair or a missing required value to be refused. They also check null
''' optional columns, that row events hand over typed rows, and that one table's schema exports into
''' an XmlSchemaSet without duplicating the DataSet's schema.
''' </summary>
Public Class DatosTrabajadorTests
    Inherits ComoLoLlevaElBackEnd(Of DatosTrabajador)

    Private Shared ReadOnly TrabajadoraAna As New Guid("11111111-2222-4333-8444-555555555555")
    Private Shared ReadOnly TrabajadorLuis As New Guid("66666666-7777-4888-9999-aaaaaaaaaaaa")
    Private Shared ReadOnly NodoTaller As New Guid("0a0b0c0d-0e0f-4a1b-8c2d-3e4f5a6b7c8d")
    ''' <summary>
    ''' The office node is given to both workers, so Imputacion ends with three rows and lookups
    ''' must use both parts of the key.
    ''' </summary>
    Private Shared ReadOnly NodoOficina As New Guid("1b2c3d4e-5f60-4718-a293-a4b5c6d7e8f9")

    Protected Overrides Function Lleno() As DatosTrabajador
        Dim ds As New DatosTrabajador()
        ds.Identificativos.AddIdentificativosRow(TrabajadoraAna, "T0001", "EMP01", "MAD", "12345678Z", "Ana García López", 1, "NIF", "Física", "García", "López", "Mujer", "Soltera", "1985-04-12", "Española", "Madrid", New Byte() {1, 2, 3}, 2, "Empleado")
        ' Several arguments are Nothing here; the null-column test expects SegundoApellido to be
        ' one of them.
        ds.Identificativos.AddIdentificativosRow(TrabajadorLuis, "T0002", "EMP01", "BCN", "87654321X", "Luis Pérez", 1, "NIF", "Física", "Pérez", Nothing, "Hombre", Nothing, "1990-09-30", "Española", "Barcelona", Nothing, 2, "Empleado")
        ds.Laborales.AddLaboralesRow(TrabajadoraAna, "2015-01-07", Nothing, Guid.NewGuid(), "OP-12", "Oficial de primera", Guid.NewGuid(), 3, "Oficial", Guid.NewGuid(), "CV-METAL", "Convenio del metal")
        ds.Laborales.AddLaboralesRow(TrabajadorLuis, "2020-03-02", "2026-06-30", Guid.NewGuid(), "ADM-1", "Administrativo", Guid.NewGuid(), 5, "Auxiliar", Guid.NewGuid(), "CV-OFI", "Convenio de oficinas")
        ds.Domicilio.AddDomicilioRow(TrabajadoraAna, "C/", "Mayor", "10", "A", "3", "B", "Madrid", "Madrid", "28013", "910000000", Nothing, Nothing, Nothing, Nothing, "ana@example.org", Nothing)
        ds.Domicilio.AddDomicilioRow(TrabajadorLuis, "Av.", "Diagonal", "200", Nothing, "1", "2", "Barcelona", "Barcelona", "08018", "930000000", "12", Nothing, Nothing, Nothing, Nothing, Nothing)
        ds.Imputacion.AddImputacionRow(NodoTaller, "TAL", "Taller", "N1", "N2", Nothing, Nothing, Nothing, 60D, "Directa", TrabajadoraAna)
        ds.Imputacion.AddImputacionRow(NodoOficina, "OFI", "Oficina", "N1", "N3", Nothing, Nothing, Nothing, 40D, "Indirecta", TrabajadoraAna)
        ' The same node as the row above but for the other worker is accepted, since the key is
        ' the worker and node pair; the refusal test repeats a whole pair instead.
        ds.Imputacion.AddImputacionRow(NodoOficina, "OFI", "Oficina", "N1", "N3", Nothing, Nothing, Nothing, 100D, "Indirecta", TrabajadorLuis)
        ds.Periodos.AddPeriodosRow(TrabajadoraAna, "MAD", "2015-01-07", Nothing)
        ' Only the second worker's period has an end, so the first one's FinPeriodo stays null.
        ds.Periodos.AddPeriodosRow(TrabajadorLuis, "BCN", "2020-03-02", "2026-06-30")
        Return ds
    End Function

    <Fact>
    Public Sub AWorkersRecordIsFoundAgainInEveryTable()
        Dim ds = Lleno()
        Assert.Equal("Ana García López", ds.Identificativos.FindByIDA3Trabajador(TrabajadoraAna).NombreTrabajador)
        ' Bytes are widened to Integer so the sequence compares equal to the Integer array
        ' literal.
        Assert.Equal({1, 2, 3}, ds.Identificativos.FindByIDA3Trabajador(TrabajadoraAna).Fotografia.Select(Function(b) CInt(b)))
        Assert.Equal("Administrativo", ds.Laborales.FindByIDA3Trabajador(TrabajadorLuis).DescripcionPuestoTrabajo)
        Assert.Equal(CShort(3), ds.Laborales.FindByIDA3Trabajador(TrabajadoraAna).CodigoCategoria)
        Assert.Equal("ana@example.org", ds.Domicilio.FindByIDA3Trabajador(TrabajadoraAna).Email1)
        Dim taller = ds.Imputacion.FindByIDA3TrabajadorIDA3NodoImputacion(TrabajadoraAna, NodoTaller)
        ' Tuples compare all three fields in one assertion.
        Assert.Equal((NodoTaller, 60D, TrabajadoraAna), (taller.IDA3NodoImputacion, taller.Porcentaje, taller.IDA3Trabajador))
        Assert.Equal(100D, ds.Imputacion.FindByIDA3TrabajadorIDA3NodoImputacion(TrabajadorLuis, NodoOficina).Porcentaje)
        ' The worker and the node each exist, but not as a pair, so no row is found.
        Assert.Null(ds.Imputacion.FindByIDA3TrabajadorIDA3NodoImputacion(TrabajadorLuis, NodoTaller))
        ' Periodos enumerates in the order the rows were added.
        Assert.Equal({"2015-01-07", "2020-03-02"}, ds.Periodos.Select(Function(p) p.InicioPeriodo))
        Assert.Equal(TrabajadorLuis, ds.Periodos(1).IDA3Trabajador)
    End Sub

    <Fact>
    Public Sub ARepeatedKeyOrAMissingRequiredValueIsRefused()
        Dim ds = Lleno()
        ' A second Laborales row for a worker who already has one is refused as a repeated key.
        Assert.Throws(Of ConstraintException)(Sub() ds.Laborales.AddLaboralesRow(TrabajadoraAna, "2026-01-01", Nothing, Guid.NewGuid(), Nothing, Nothing, Guid.NewGuid(), 1, Nothing, Guid.NewGuid(), Nothing, Nothing))
        Assert.Throws(Of ConstraintException)(Sub() ds.Imputacion.AddImputacionRow(NodoTaller, "TAL", "Taller", Nothing, Nothing, Nothing, Nothing, Nothing, 10D, Nothing, TrabajadoraAna))
        Dim sinInicio = ds.Periodos.NewPeriodosRow()
        sinInicio.IDA3Trabajador = TrabajadoraAna
        Assert.Throws(Of NoNullAllowedException)(Sub() ds.Periodos.AddPeriodosRow(sinInicio))
        Dim sinPorcentaje = ds.Imputacion.NewImputacionRow()
        sinPorcentaje.IDA3Trabajador = TrabajadorLuis
        sinPorcentaje.IDA3NodoImputacion = NodoTaller
        Assert.Throws(Of NoNullAllowedException)(Sub() ds.Imputacion.AddImputacionRow(sinPorcentaje))
        ' The counts follow Tables order, with Imputacion fourth holding three rows, and match
        ' what Lleno added, so no refused row stayed.
        Assert.Equal({2, 2, 2, 3, 2}, ds.Tables.Cast(Of DataTable)().Select(Function(t) t.Rows.Count))
    End Sub

    <Fact>
    Public Sub AnEmptyOptionalColumnIsNullAndItsTypedGetterThrows()
        Dim ds = Lleno()
        Dim luis = ds.Identificativos.FindByIDA3Trabajador(TrabajadorLuis)
        Assert.True(luis.IsSegundoApellidoNull())
        Assert.Throws(Of StrongTypingException)(Function() luis.SegundoApellido)
        Dim domicilio = ds.Domicilio.FindByIDA3Trabajador(TrabajadorLuis)
        Assert.True(domicilio.IsEmail2Null())
        Assert.Throws(Of StrongTypingException)(Function() domicilio.Email2)
        Dim taller = ds.Imputacion.FindByIDA3TrabajadorIDA3NodoImputacion(TrabajadoraAna, NodoTaller)
        Assert.True(taller.IsCodigoNodoNivel3Null())
        Assert.Throws(Of StrongTypingException)(Function() taller.CodigoNodoNivel3)
        Dim periodo = ds.Periodos(0)
        Assert.True(periodo.IsFinPeriodoNull())
        Assert.Throws(Of StrongTypingException)(Function() periodo.FinPeriodo)
        ' Nulling a column of a row already in the table is not refused; only the typed getter
        ' throws afterwards.
        periodo.SetIDA3TrabajadorNull()
        Assert.Throws(Of StrongTypingException)(Function() periodo.IDA3Trabajador)
    End Sub

    <Fact>
    Public Sub TypedHandlersGetTheTypedRow()
        Dim ds = Lleno()
        Dim cambiadas As New List(Of DatosTrabajador.ImputacionRow)
        Dim borradas As New List(Of DatosTrabajador.PeriodosRow)
        ' Handlers are attached after Lleno, so the adds done there are not recorded and each list
        ' holds only the rows touched below.
        AddHandler ds.Imputacion.ImputacionRowChanged, Sub(s, e) cambiadas.Add(e.Row)
        AddHandler ds.Periodos.PeriodosRowDeleted, Sub(s, e) borradas.Add(e.Row)
        Dim oficina = ds.Imputacion.FindByIDA3TrabajadorIDA3NodoImputacion(TrabajadoraAna, NodoOficina)
        oficina.Porcentaje = 45D
        Dim periodo = ds.Periodos(1)
        ' The row was only added, never accepted, so Delete removes it from the table, and the
        ' handler still receives it as a typed row.
        periodo.Delete()
        Assert.Equal({oficina}, cambiadas)
        Assert.Equal({periodo}, borradas)
    End Sub

    <Fact>
    Public Sub ATablesSchemaIsExportedThroughGetTypedTableSchema()
        Dim esquemas As New Xml.Schema.XmlSchemaSet()
        ' The shared method adds the DataSet's schema to the set and returns the table's complex
        ' type, whose tableTypeName attribute names the typed table class.
        Dim tipo = DatosTrabajador.PeriodosDataTable.GetTypedTableSchema(esquemas)
        Assert.Equal("PeriodosDataTable", tipo.Attributes.OfType(Of Xml.Schema.XmlSchemaAttribute)().Single(Function(a) a.Name = "tableTypeName").FixedValue)
        Dim esquema = esquemas.Schemas("http://tempuri.org/DatosTrabajador.xsd").Cast(Of Xml.Schema.XmlSchema)().Single()
        Dim texto As New IO.StringWriter()
        esquema.Write(texto)
        Assert.Contains("<xs:element name=""Periodos"">", texto.ToString())
        DatosTrabajador.ImputacionDataTable.GetTypedTableSchema(esquemas)
        ' A second call with the same set, for another table, leaves a single schema under that
        ' namespace rather than adding it again.
        Assert.Single(esquemas.Schemas("http://tempuri.org/DatosTrabajador.xsd"))
    End Sub
End Class
