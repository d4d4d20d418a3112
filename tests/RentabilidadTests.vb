''' <summary>The yearly profitability table of Form1, and its totals.</summary>
Public Class RentabilidadTests
    Inherits FormTest

    <Fact>
    Public Sub YearTableSumsTheMonthsAndWeighsThemAgainstCostsAndExpenses()
        NuevaEmpresa("Alfa", "Peón")
        Dim principal As New principalTableAdapter()
        principal.ActualizarIndicador("Bajas", 1, 10, 1)
        principal.ActualizarCoste(100, 1)
        Dim año = Today.Year
        ' The two January values must add up to 5, and the March value stays on its own as 4.
        Valor(1, 3, New Date(año, 1, 15))
        Valor(1, 2, New Date(año, 1, 20))
        Valor(1, 4, New Date(año, 3, 1))
        ' This value from the previous year must stay out of every total for the current year.
        Valor(1, 50, New Date(año - 1, 3, 1))
        Call New GastosTableAdapter().NuevoGasto(1, "Formación", 0, 0, 50, 50, "Personal")
        Dim form1 = Abrir(1)

        form1.btn_filtrarAño.PerformClick()

        Dim fila = form1.datag_principal2.Rows(0)
        Assert.Equal({5.0, 4.0}, {fila.Cells(4).Value, fila.Cells(6).Value})
        ' The expected -10 matches 90 less the cost of 100 set above, so that cell turns pink as a
        ' loss.
        Assert.Equal({30.0, 90.0, -10.0}, {fila.Cells(16).Value, fila.Cells(17).Value, fila.Cells(18).Value})
        Assert.Equal(Color.LightPink, fila.Cells(18).Style.BackColor)
        Assert.Equal(Color.LightGreen, fila.Cells(3).Style.BackColor)
        ' The expected result of -60 is the -10 minus the 50 in expenses.
        Assert.Equal({Format(-10D, "Currency"), Format(50D, "Currency"), Format(-60D, "Currency")}, {form1.PRLTxtBox.Text, form1.GastosTxtBox.Text, form1.ResultadoTxtBox.Text})
        Assert.Equal(Color.LightPink, form1.ResultadoTxtBox.BackColor)
        ' No FormWait may stay open once the filter has finished.
        Assert.Empty(Application.OpenForms.OfType(Of FormWait)())
    End Sub

    <Fact>
    Public Sub ReducedCalculationAveragesTheSelectedRowsMonths()
        NuevaEmpresa("Alfa", "Peón")
        Dim principal As New principalTableAdapter()
        principal.ActualizarIndicador("Bajas", 1, 10, 1)
        principal.ActualizarCoste(10, 1)
        Valor(1, 3, New Date(Today.Year, 1, 15))
        Valor(1, 5, New Date(Today.Year, 1, 20))
        Call New GastosTableAdapter().NuevoGasto(1, "Formación", 2, 1, 5, 10, "Personal")
        Dim form1 = Abrir(1)

        ' Here the two January values, 3 and 5, are averaged to 4 rather than summed to 8.
        rentabilidadreducida()

        Dim fila = form1.datag_principal2.Rows(0)
        ' The 30 expected is the 40 less the cost of 10.
        Assert.Equal({4.0, 40.0, 30.0}, {fila.Cells(4).Value, fila.Cells(16).Value, fila.Cells(18).Value})
        Assert.Equal(Format(10D, "Currency"), form1.GastosTxtBox.Text)
        Assert.Equal(Color.LightGreen, form1.ResultadoTxtBox.BackColor)
    End Sub
End Class
