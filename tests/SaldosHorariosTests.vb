''' <summary>
''' Fills a SaldosHorarios with two kinds in Identificativos and one value per kind in
''' DatosSaldosTrabajador, and runs the inherited back-end tests on it. Its own tests show that
''' renaming a kind's key carries over to its values and deleting a kind deletes them, and that a
''' value whose kind does not exist, a repeated kind key or a value without a date is refused.
''' </summary>
Public Class SaldosHorariosTests
    Inherits ComoLoLlevaElBackEnd(Of SaldosHorarios)

    Private Shared ReadOnly Trabajador As New Guid("0f5c3a52-4d3b-4a4e-9d61-2b7f3c1e8a01")

    Protected Overrides Function Lleno() As SaldosHorarios
        Dim ds As New SaldosHorarios()
        ds.Identificativos.AddIdentificativosRow("VAC", "Vacaciones", True, 0)
        ds.Identificativos.AddIdentificativosRow("HEX", "Horas extra", False, 0)
        ds.DatosSaldosTrabajador.AddDatosSaldosTrabajadorRow("VAC", Trabajador, "2026-12-01", "22", 0)
        ds.DatosSaldosTrabajador.AddDatosSaldosTrabajadorRow("HEX", Trabajador, "2026-12-01", "3.5", 0)
        Return ds
    End Function

    <Fact>
    Public Sub AKindsNewKeyAndDeletionCarryOverToItsValues()
        Dim ds = Lleno()
        Dim cambiadas As New List(Of SaldosHorarios.IdentificativosRow)
        AddHandler ds.Identificativos.IdentificativosRowChanged, Sub(s, e) cambiadas.Add(e.Row)
        Dim vacaciones = ds.Identificativos(0)

        ' Changing the parent key rewrites the matching value's IDA3SaldoHorario and raises one
        ' typed RowChanged for the kind.
        vacaciones.IDA3SaldoHorario = "VAC26"
        Assert.Equal({vacaciones}, cambiadas)
        Assert.Equal({"VAC26", "HEX"}, ds.DatosSaldosTrabajador.Cast(Of SaldosHorarios.DatosSaldosTrabajadorRow)().Select(Function(v) v.IDA3SaldoHorario))

        ' The kind and its value were only added, never accepted, so the deletion removes both
        ' rows from their tables instead of leaving them marked deleted.
        vacaciones.Delete()
        Assert.Equal({"HEX"}, ds.DatosSaldosTrabajador.Cast(Of SaldosHorarios.DatosSaldosTrabajadorRow)().Select(Function(v) v.IDA3SaldoHorario))
    End Sub

    <Fact>
    Public Sub AnOrphanValueASecondKindWithTheSameKeyAndAValueWithNoDateAreRefused()
        Dim ds = Lleno()
        ' XXX matches no kind, so the reference check refuses it.
        Assert.Throws(Of InvalidConstraintException)(Sub() ds.DatosSaldosTrabajador.AddDatosSaldosTrabajadorRow("XXX", Trabajador, "2026-12-01", "1", 0))
        Assert.Throws(Of ConstraintException)(Sub() ds.Identificativos.AddIdentificativosRow("VAC", "Otra", True, 0))
        Assert.Throws(Of NoNullAllowedException)(Sub() ds.DatosSaldosTrabajador.AddDatosSaldosTrabajadorRow("VAC", Trabajador, Nothing, "1", 0))
        Assert.Equal(2, ds.DatosSaldosTrabajador.Count)
    End Sub
End Class
