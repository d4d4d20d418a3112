''' <summary>The indicator report of a main row, and the values added to its history.</summary>
Public Class InformeTests
    Inherits FormTest

    Private form1 As Form1
    ''' <summary>
    ''' The three dates are inserted out of order, so the report must sort them.
    ''' </summary>
    Private ReadOnly enero As New Date(2026, 1, 15), febrero As New Date(2026, 2, 10), marzo As New Date(2026, 3, 1)

    Public Sub New()
        NuevaEmpresa("Alfa", "Peón", "Gruista")
        ' Gives main row 2 (Gruista) the indicator 'Bajas', which the report title names.
        Call New principalTableAdapter().ActualizarIndicador("Bajas", 1, 10, 2)
        ' Row 2's values are inserted March, January, February, so the plotted order cannot come
        ' from insertion.
        Valor(2, 7, marzo)
        Valor(2, 3, enero)
        Valor(2, 5, febrero)
        ' Another row's value of another indicator, and of the same indicator, which the report leaves out.
        Call New HistoricoTableAdapter().InsertarValor(1, 100, febrero, 1, 0, 1, 0, 2, 0)
        Valor(1, 9, febrero)
        NuevaEmpresa("Beta")
        ' Alfa is the first company and gets Id 1; Beta, which has no rows, is used to check a
        ' company without an indicator.
        form1 = Abrir(1)
    End Sub

    Private Function Puntos() As IEnumerable(Of Object)
        ' Each chart point's X value is an OLE Automation date turned back into a Date; Key
        ' properties make the anonymous objects compare by value in Assert.Equal.
        Return Forms.FormInforme.Chart1.Series("Evolución").Points.Select(Function(p) New With {Key .Fecha = Date.FromOADate(p.XValue), Key .Valor = p.YValues(0)})
    End Function

    <Fact>
    Public Sub ReportPlotsTheRowsHistoryInDateOrder()
        Call New principalTableAdapter().ActualizarFecha(febrero, 2)
        ' Refilling the dataset makes Form1 see the contract date set directly in the database,
        ' which the report marks as a strip line.
        form1.PrincipalTableAdapter.Fill(form1.RentaPRLDataSet.principal)
        ' Column 29 of grid row 1 opens the report for main row 2 and disables Form1 while it is
        ' open.
        Pulsar(form1.datag_principal1, 1, 29)

        Assert.False(form1.Enabled)
        Assert.Equal({febrero.ToOADate()}, Forms.FormInforme.Chart1.ChartAreas(0).AxisX.StripLines.Select(Function(l) l.IntervalOffset))
        ' Only row 2's indicator-1 values appear, in date order; row 1's value and the value of
        ' indicator 2 are left out.
        Assert.Equal({New With {Key .Fecha = enero, Key .Valor = 3.0}, New With {Key .Fecha = febrero, Key .Valor = 5.0}, New With {Key .Fecha = marzo, Key .Valor = 7.0}}, Puntos())
        Assert.Equal("Evolución del indicador 'Bajas' en la empresa 'Alfa'", Forms.FormInforme.Label1.Text)
    End Sub

    <Fact>
    Public Sub InformeButtonOpensTheReportOfTheSelectedRowOnlyWhenItHasAnIndicator()
        form1.EmpresaCombo.SelectedValue = 2
        Settle()
        Assert.Equal({"Para ver el informe es necesario introducir un indicador"}, Messages(Sub() form1.Button4.PerformClick()))
        Assert.Empty(Application.OpenForms.OfType(Of FormInforme)())
        Assert.True(form1.Enabled)
        form1.EmpresaCombo.SelectedValue = 1
        Settle()

        ' Row 0 (Peón) has no indicator, so the button refuses it just as it refused Beta's empty
        ' grid.
        form1.datag_principal1.CurrentCell = form1.datag_principal1.Rows(0).Cells(4)
        Assert.Equal({"Para ver el informe es necesario introducir un indicador"}, Messages(Sub() form1.Button4.PerformClick()))
        Assert.Empty(Application.OpenForms.OfType(Of FormInforme)())

        form1.datag_principal1.CurrentCell = form1.datag_principal1.Rows(1).Cells(4)
        form1.Button4.PerformClick()

        Assert.True(Forms.FormInforme.Visible)
        Assert.Equal(3, Puntos().Count())
    End Sub

    <Fact>
    Public Sub AddingAValueByDateOncePerDate()
        Pulsar(form1.datag_principal1, 1, 29)
        Dim informe = Forms.FormInforme
        informe.FechaDateTimePicker.Value = New Date(2026, 4, 5)
        informe.ValorTextBox.Text = "9"
        informe.Button5.PerformClick()

        ' The three seeded values plus the new one make four history rows, and the new one is
        ' plotted last.
        Assert.Equal(4, informe.HistóricoDataGridView.Rows.Count)
        Assert.Equal(9.0, Puntos().Last().Valor)
        ' A second value on the same date is refused.
        Assert.Equal({"Ya existe un valor para esta fecha"}, Messages(Sub() informe.Button5.PerformClick()))
        informe.ValorTextBox.Text = "nueve"
        Assert.Equal({"Debe introducir un valor numérico"}, Messages(Sub() informe.Button5.PerformClick()))
    End Sub

    <Fact>
    Public Sub CorrectingTheSelectedValue()
        Pulsar(form1.datag_principal1, 1, 29)
        Dim informe = Forms.FormInforme
        ' Row 1 of the history grid holds February's 5, as the corrected series 3, 6, 7 shows.
        informe.HistóricoDataGridView.CurrentCell = informe.HistóricoDataGridView.Rows(1).Cells(0)
        informe.valortxtbox.Text = "6"
        informe.Button4.PerformClick()

        Assert.Equal({3.0, 6.0, 7.0}, informe.RentaPRLDataSet.Historico.Select("IdPrincipal = 2", "Fecha").Select(Function(r) r("Valor")))
        Assert.Equal({3.0, 6.0, 7.0}, Puntos().Select(Function(p) p.Valor))
    End Sub

    <Fact>
    Public Sub FilteringByDatesAndShowingAllAgain()
        Pulsar(form1.datag_principal1, 1, 29)
        Dim informe = Forms.FormInforme
        informe.DateTimePicker1.Value = New Date(2026, 2, 1)
        informe.DateTimePicker2.Value = New Date(2026, 4, 1)
        ' The range from February 1 to April 1 keeps only the February and March points.
        informe.Button3.PerformClick()

        Assert.Equal({febrero, marzo}, Puntos().Select(Function(p) p.Fecha))

        informe.Button2.PerformClick()
        ' After Button2 shows every point again, they are sorted before comparing, so only the set
        ' of dates is checked.
        Assert.Equal(New Object() {enero, febrero, marzo}, Puntos().Select(Function(p) p.Fecha).OrderBy(Function(f) f))
    End Sub

    <Fact>
    Public Sub ClosingTheReportReturnsToForm1()
        Pulsar(form1.datag_principal1, 1, 29)
        Forms.FormInforme.Button1.PerformClick()

        Assert.True(form1.Enabled)
        Assert.Empty(Application.OpenForms.OfType(Of FormInforme)())
    End Sub

    <Fact>
    Public Sub TodaysValueIsAddedOnceADay()
        ' The add-value button is the second-to-last column of datag_principal2.
        Dim añadir = form1.datag_principal2.Columns.Count - 2
        Pulsar(form1.datag_principal2, 1, añadir)
        Forms.FormIntroducirValor.TextBoxValor.Text = "4"
        Forms.FormIntroducirValor.Button1.PerformClick()

        ' DataTable.Select needs date literals between # signs in month/day/year order.
        Dim hoy = form1.RentaPRLDataSet.Historico.Select("IdPrincipal = 2 And Fecha = #" & Today.ToString("MM/dd/yyyy") & "#")
        Assert.Equal({4.0}, hoy.Select(Function(r) r("Valor")))
        ' The new value takes indicator 1 from the row.
        Assert.Equal(1, hoy(0)("IdIndicador"))
        Assert.Equal({"Ya existe un dato para esta fecha"}, Messages(Sub() Pulsar(form1.datag_principal2, 1, añadir)))
        ' Row 0 has no indicator, so no value can be added to it.
        Assert.Equal({"Para introducir valoraciones es necesario añadir un indicador"}, Messages(Sub() Pulsar(form1.datag_principal2, 0, añadir)))
    End Sub
End Class
