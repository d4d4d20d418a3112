''' <summary>The dialogs that the columns of Form1's main grid open for the selected row.</summary>
Public Class PrincipalTests
    Inherits FormTest

    ''' <summary>
    ''' The constructor's Form1 has two main rows: Peón with Id 1 at grid row 0, and Gruista with Id
    ''' 2 at grid row 1.
    ''' </summary>
    Private form1 As Form1

    Public Sub New()
        form1 = Abrir(NuevaEmpresa("Alfa", "Peón", "Gruista"))
    End Sub

    ''' <summary>The saved value of the second row, as Form1 shows it after the dialog closed.</summary>
    Private Function Guardado(columna As String) As Object
        ' Id 2 is Gruista's row, grid row 1, which most tests edit.
        Return form1.RentaPRLDataSet.principal.Select("Id = 2")(0)(columna)
    End Function

    <Fact>
    Public Sub RiskIsSavedAndAddedToTheListOnce()
        Pulsar(form1.datag_principal1, 1, 7)
        Dim dialogo = Forms.FormRiesgos
        ' A column dialog disables Form1 until it closes.
        Assert.False(form1.Enabled)
        dialogo.RiesgosComboBox.Text = "Caídas"
        dialogo.Button1.PerformClick()
        Pulsar(form1.datag_principal1, 0, 7)
        ' The same risk typed for the other row is not added a second time, and both rows link the
        ' same IdRiesgo.
        Forms.FormRiesgos.RiesgosComboBox.Text = "Caídas"
        Forms.FormRiesgos.Button1.PerformClick()

        Assert.True(form1.Enabled)
        Assert.Equal("Caídas", Guardado("Riesgo"))
        Assert.Equal(1, New RiesgosTableAdapter().AveriguarSiExisteRiesgo("Caídas"))
        Assert.Equal(Guardado("IdRiesgo"), form1.RentaPRLDataSet.principal.Select("Id = 1")(0)("IdRiesgo"))
    End Sub

    <Fact>
    Public Sub RiskDialogDeletesTheChosenRiskAndAsksForOne()
        Call New RiesgosTableAdapter().InsertRiesgo("Ruido")
        Pulsar(form1.datag_principal1, 1, 7)
        Dim dialogo = Forms.FormRiesgos

        ' Ruido is the only risk, so the combo starts on it and Button6 deletes it.
        dialogo.Button6.PerformClick()

        Assert.Equal(0, New RiesgosTableAdapter().AveriguarSiExisteRiesgo("Ruido"))
        ' With the list now empty, a second delete asks for a selection.
        Assert.Equal({"Debe seleccionar un riesgo para poder borrarlo"}, Messages(Sub() dialogo.Button6.PerformClick()))
        dialogo.RiesgosComboBox.Text = ""
        Assert.Equal({"Debe seleccionar o redactar un riesgo/condición de trabajo antes de añadirlo"}, Messages(Sub() dialogo.Button1.PerformClick()))
        ' Refused input leaves the dialog open.
        Assert.False(dialogo.IsDisposed)
    End Sub

    <Fact>
    Public Sub RiskLevelIsSaved()
        Pulsar(form1.datag_principal1, 1, 10)
        ' The third level, index 2, is saved with both its name "Moderado" and its Id 3.
        Forms.FormNivelDeRiesgo.Nivel_de_RiesgoComboBox.SelectedIndex = 2
        Forms.FormNivelDeRiesgo.Button1.PerformClick()

        Assert.Equal("Moderado", Guardado("NivelRiesgo"))
        Assert.Equal(3, Guardado("IdNivelRiesgo"))
    End Sub

    <Fact>
    Public Sub PreventiveMeasureIsSavedAndAddedToTheListOnce()
        Call New MedidasPRLTableAdapter().InsertMedida("Barandillas")
        Pulsar(form1.datag_principal1, 1, 13)
        Forms.FormMedidasPreventivas.MedidasComboBox.Text = ""
        ' The measure dialog uses the same message text as the risk dialog.
        Assert.Equal({"Debe seleccionar o redactar un riesgo/condición de trabajo antes de añadirlo"}, Messages(Sub() Forms.FormMedidasPreventivas.Button1.PerformClick()))
        Forms.FormMedidasPreventivas.MedidasComboBox.Text = "Arnés"
        Forms.FormMedidasPreventivas.Button1.PerformClick()

        Assert.Equal("Arnés", Guardado("Medida"))
        ' Barandillas took Id 1, so the new measure Arnés is saved with Id 2.
        Assert.Equal(2, Guardado("IdMedida"))
        Assert.Equal(1, New MedidasPRLTableAdapter().AveriguarSiExisteMedida("Arnés"))
    End Sub

    <Fact>
    Public Sub MeasureCostIsSavedAndANonNumericOneRefused()
        Pulsar(form1.datag_principal1, 1, 15)
        Dim dialogo = Forms.FormCoste
        dialogo.TextBoxCoste.Text = "mucho"
        Assert.Equal({"Debe introducir el coste de la medida en cifra"}, Messages(Sub() dialogo.Button1.PerformClick()))
        Assert.False(dialogo.IsDisposed)

        dialogo.TextBoxCoste.Text = "250.5"
        dialogo.Button1.PerformClick()

        Assert.Equal(250.5D, Guardado("Coste"))
        ' The saved cost appears in cell 14, to the left of the clicked column 15.
        Assert.Equal(250.5D, form1.datag_principal1.Rows(1).Cells(14).Value)
    End Sub

    <Fact>
    Public Sub TickedIndicatorIsSavedWithANegativeUnitCost()
        Pulsar(form1.datag_principal1, 1, 19)
        Dim dialogo = Forms.FormIndicador
        dialogo.TextBoxCoste.Text = "120"
        ' A cost with no indicator name is refused with the same message as the risk dialog.
        Assert.Equal({"Debe seleccionar o redactar un riesgo/condición de trabajo antes de añadirlo"}, Messages(Sub() dialogo.Button1.PerformClick()))
        dialogo.IndicadoresComboBox.Text = "Bajas"
        dialogo.TextBoxCoste.Text = "120"
        dialogo.CheckBox1.Checked = True
        dialogo.Button1.PerformClick()

        Assert.Equal("Bajas", Guardado("Indicador"))
        ' With CheckBox1 ticked, the cost of 120 is saved as -120.
        Assert.Equal(-120.0, Guardado("CosteUnitario"))
        Assert.Equal(1, New IndicadoresTableAdapter().AveriguarSiExisteIndicador("Bajas"))
        Assert.Equal(1, Guardado("IdIndicador"))

        ' Choosing the indicator from the list for the other row links the same one.
        Pulsar(form1.datag_principal1, 0, 19)
        ' Index 0 is Bajas, the only indicator so far, so row 1 links the same IdIndicador.
        Forms.FormIndicador.IndicadoresComboBox.SelectedIndex = 0
        Forms.FormIndicador.TextBoxCoste.Text = "120"
        Forms.FormIndicador.Button1.PerformClick()
        Dim otra = form1.RentaPRLDataSet.principal.Select("Id = 1")(0)
        Assert.Equal({"Bajas", 1}, {otra("Indicador"), otra("IdIndicador")})
    End Sub

    <Fact>
    Public Sub FormulaIsSavedAddedOnceAndDeleted()
        Pulsar(form1.datag_principal1, 1, 21)
        Forms.FormFormula.FormulaComboBox.Text = "Días de baja x coste"
        Forms.FormFormula.Button1.PerformClick()
        Pulsar(form1.datag_principal1, 0, 21)
        Dim dialogo = Forms.FormFormula
        ' No formula is selected yet, so Button3 asks for one instead of deleting.
        Assert.Equal({"Debe seleccionar una fórmula para poder borrarla"}, Messages(Sub() dialogo.Button3.PerformClick()))
        dialogo.FormulaComboBox.SelectedIndex = 0
        ' Choosing the saved formula from the list stores it without a message, and the list still
        ' holds it once.
        Assert.Empty(Messages(Sub() dialogo.Button1.PerformClick()))

        Assert.Equal("Días de baja x coste", Guardado("Formula"))
        Assert.Equal("Días de baja x coste", form1.RentaPRLDataSet.principal.Select("Id = 1")(0)("Formula"))
        Assert.Equal(1, New FormulasTableAdapter().AveriguarSiExisteFormula("Días de baja x coste"))

        Pulsar(form1.datag_principal1, 0, 21)
        Forms.FormFormula.FormulaComboBox.SelectedIndex = 0
        ' Button3 deletes the selected formula from the list.
        Forms.FormFormula.Button3.PerformClick()
        Assert.Equal(0, New FormulasTableAdapter().AveriguarSiExisteFormula("Días de baja x coste"))
    End Sub

    <Fact>
    Public Sub FrequencyIsSaved()
        Pulsar(form1.datag_principal1, 1, 23)
        ' The empty frequency list makes Button6 ask for a selection.
        Assert.Equal({"Debe seleccionar una frecuencia para poder borrarla"}, Messages(Sub() Forms.FormFrecuencia.Button6.PerformClick()))
        Forms.FormFrecuencia.FrecuenciaComboBox.Text = "Mensual"
        Forms.FormFrecuencia.Button1.PerformClick()

        Assert.Equal("Mensual", Guardado("Frecuencia"))
        Assert.Equal(1, New FrecuenciaTableAdapter().AveriguarSiExisteFrecuencia("Mensual"))
    End Sub

    <Fact>
    Public Sub ResponsibleIsSavedAddedOnceAndDeleted()
        ' Rows 1 and then 0 receive the same text, which the list stores only once.
        For fila = 1 To 0 Step -1
            Pulsar(form1.datag_principal1, fila, 25)
            Forms.FormResponsable.ResponsableComboBox.Text = "Técnico PRL"
            Forms.FormResponsable.Button1.PerformClick()
        Next
        Assert.Equal("Técnico PRL", Guardado("Responsable"))
        Assert.Equal(1, New ResponsableTableAdapter().AveriguarSiExisteResponsable("Técnico PRL"))

        Pulsar(form1.datag_principal1, 0, 25)
        Dim dialogo = Forms.FormResponsable
        ' Empty text is refused.
        Assert.Equal({"Debe introducir un responsable"}, Messages(Sub()
                                                                      dialogo.ResponsableComboBox.Text = ""
                                                                      dialogo.Button1.PerformClick()
                                                                  End Sub))
        dialogo.ResponsableComboBox.SelectedIndex = 0
        ' Button6 deletes the selected responsible person from the list.
        dialogo.Button6.PerformClick()
        Assert.Equal(0, New ResponsableTableAdapter().AveriguarSiExisteResponsable("Técnico PRL"))
    End Sub

    <Fact>
    Public Sub ContractDateIsSaved()
        Pulsar(form1.datag_principal1, 1, 27)
        Forms.FormFecha.DateTimePicker1.Value = New Date(2026, 3, 2, 15, 30, 0)
        Forms.FormFecha.Button1.PerformClick()

        ' Only the date part of the picker is saved; 15:30 is dropped.
        Assert.Equal(New Date(2026, 3, 2), Guardado("Fecha"))
        Assert.Equal(New Date(2026, 3, 2), form1.datag_principal1.Rows(1).Cells(26).Value)
    End Sub

    <Fact>
    Public Sub CancelLeavesTheRowAsItWas()
        Pulsar(form1.datag_principal1, 1, 15)
        Forms.FormCoste.TextBoxCoste.Text = "300"
        ' Button2 cancels, so the typed 300 is never saved and Coste stays null.
        Forms.FormCoste.Button2.PerformClick()

        Assert.True(form1.Enabled)
        Assert.Equal(DBNull.Value, Guardado("Coste"))
    End Sub

    <Fact>
    Public Sub DeletingARowRemovesItAndItsHistory()
        Valor(2, 5, Today)
        ' Column 28 deletes the row after a confirmation, which Answering accepts with Yes.
        Answering(DialogResult.Yes, Sub() Pulsar(form1.datag_principal1, 1, 28))

        Assert.Equal({"Peón"}, form1.datag_principal1.Rows.Cast(Of DataGridViewRow)().Select(Function(f) f.Cells(4).Value))
        ' The only history value belonged to the deleted row, so none remains.
        Assert.Equal(0, form1.RentaPRLDataSet.Historico.Rows.Count)
    End Sub
End Class
