Partial Class SaldosHorarios
End Class
