''' <summary>The expenses of a company: Form1's second tab and its dialogs.</summary>
Public Class GastosTests
    Inherits FormTest

    ''' <summary>
    ''' Each test starts from the Form1 that the constructor opens on the expenses tab.
    ''' </summary>
    Private form1 As Form1

    Public Sub New()
        NuevaEmpresa("Alfa", "Peón")
        NuevaEmpresa("Beta")
        Dim gastos As New GastosTableAdapter()
        ' Company 1, 2 people × 3 hours × 20 per hour gives the total of 120; the second expense
        ' has no people and a total of 30, so the constructor's expenses sum to 150.
        gastos.NuevoGasto(1, "Formación", 2, 3, 20, 120, "Personal")
        gastos.NuevoGasto(1, "Guantes", 0, 0, 30, 30, "Personal")
        ' Alfa is the first company in the fresh database, so Id 1 opens it.
        form1 = Abrir(1)
        form1.TabControl1.SelectedTab = form1.TabPage2
    End Sub

    Private Function Gasto(id As Integer) As DataRow
        ' The constructor's expenses have Ids 1 and 2, so an expense added by a test is read as
        ' Gasto(3).
        Return form1.RentaPRLDataSet.Gastos.Select("Id = " & id)(0)
    End Function

    <Fact>
    Public Sub NewExpenseWithPeopleAddsItsConceptAndGroupToTheLists()
        form1.Button8.PerformClick()
        Dim dialogo = Forms.FormGastos
        Assert.Equal({"Debe introducir como mínimo el concepto del gasto y el grupo al que pertenece"}, Messages(Sub() dialogo.Button1.PerformClick()))
        dialogo.GastoComboBox.Text = "Reconocimiento médico"
        dialogo.GrupoCombo.Text = "Salud"
        dialogo.CheckBox1.Checked = True
        dialogo.Personas_implicadasTextBox.Text = "2"
        dialogo.Horas_PersonaTextBox.Text = "3"
        dialogo.Coste_HoraTextBox.Text = "x"
        ' With people ticked, the three numeric boxes are parsed, and the text "x" is refused.
        Assert.Equal({"Debe utilizar valores numéricos en los campos."}, Messages(Sub() dialogo.Button1.PerformClick()))
        dialogo.Coste_HoraTextBox.Text = "20"
        dialogo.Button1.PerformClick()

        Dim nuevo = Gasto(3)
        ' The total is people × hours × cost per hour: 2 × 3 × 20 = 120.
        Assert.Equal({"Reconocimiento médico", "Salud", 2, 3D, 20D, 120D}, {nuevo("Concepto"), nuevo("Grupo de coste"), nuevo("Personas implicadas"), nuevo("Horas/Persona"), nuevo("Coste/Hora"), nuevo("Coste Total")})
        ' A typed concept and group that are new are added once to their lists.
        Assert.Equal(1, New GastosDisponiblesTableAdapter().AveriguarSiExisteGasto("Reconocimiento médico"))
        Assert.Equal(1, New GrupoDeCosteTableAdapter().AveriguarSiExisteGrupo("Salud"))
        Assert.True(form1.Enabled)
        ' The expenses box shows the sum of all rows in currency format: 120 + 30 + 120 = 270.
        Assert.Equal(Format(270D, "Currency"), form1.GastosTxtBox.Text)
    End Sub

    <Fact>
    Public Sub NewExpenseWithoutPeopleTakesTheCostAsItsTotal()
        ' Nothing is typed in the concept or group boxes, yet the saved row carries these entries,
        ' so the dialog's lists start on them.
        Call New GastosDisponiblesTableAdapter().InsertarGasto("Extintores")
        Call New GrupoDeCosteTableAdapter().InsertarGrupo("Material")
        form1.Button8.PerformClick()
        Forms.FormGastos.Coste_HoraTextBox.Text = "75"
        Forms.FormGastos.Button1.PerformClick()

        Dim nuevo = Gasto(3)
        ' Without people ticked, the cost of 75 is saved as the total as well, and people is 0.
        Assert.Equal({"Extintores", "Material", 0, 75D, 75D}, {nuevo("Concepto"), nuevo("Grupo de coste"), nuevo("Personas implicadas"), nuevo("Coste/Hora"), nuevo("Coste Total")})
        Assert.Equal(1, New GastosDisponiblesTableAdapter().AveriguarSiExisteGasto("Extintores"))
        ' After the dialog closes, Form1 is still on company 1 and the new row is the third one in
        ' the grid.
        Assert.Equal(1, form1.EmpresaCombo.SelectedValue)
        Assert.Equal("Extintores", form1.DataGridView1Gastos.Rows(2).Cells(4).Value)
    End Sub

    <Fact>
    Public Sub DeletingAConceptAndAGroupFromTheLists()
        Call New GastosDisponiblesTableAdapter().InsertarGasto("Extintores")
        Call New GrupoDeCosteTableAdapter().InsertarGrupo("Material")
        form1.Button8.PerformClick()
        ' Button6 deletes the selected concept and Button3 the selected group, each being the only
        ' entry in its list.
        Forms.FormGastos.Button6.PerformClick()
        Forms.FormGastos.Button3.PerformClick()

        Assert.Equal(0, New GastosDisponiblesTableAdapter().AveriguarSiExisteGasto("Extintores"))
        Assert.Equal(0, New GrupoDeCosteTableAdapter().AveriguarSiExisteGrupo("Material"))
        ' Both lists are now empty, so each button asks for a selection, in click order.
        Assert.Equal({"Debe seleccionar un concepto para poder borrarlo", "Debe seleccionar un Grupo de Coste para poder borrarlo"},
                     Messages(Sub()
                                  Forms.FormGastos.Button6.PerformClick()
                                  Forms.FormGastos.Button3.PerformClick()
                              End Sub))
    End Sub

    <Fact>
    Public Sub GroupAndConceptAreSavedAndEmptyOnesRefused()
        ' Column 3 of the Guantes row (Id 2) opens the group dialog; column 5 opens the concept
        ' dialog.
        Pulsar(form1.DataGridView1Gastos, 1, 3)
        Assert.Equal({"Debe introducir un grupo"}, Messages(Sub() Forms.FormGrupo.Button1.PerformClick()))
        Forms.FormGrupo.TextBoxGrupo.Text = "EPI"
        Forms.FormGrupo.Button1.PerformClick()
        Pulsar(form1.DataGridView1Gastos, 1, 5)
        Assert.Equal({"Debe introducir un concepto"}, Messages(Sub() Forms.FormConcepto.Button1.PerformClick()))
        Forms.FormConcepto.TextBoxConcepto.Text = "Guantes de nitrilo"
        Forms.FormConcepto.Button1.PerformClick()

        Assert.Equal({"EPI", "Guantes de nitrilo"}, {Gasto(2)("Grupo de coste"), Gasto(2)("Concepto")})
        Assert.True(form1.Enabled)
    End Sub

    <Fact>
    Public Sub PeopleRecomputeTheTotal()
        ' Column 7 edits people on the Formación row: 4 × 3 × 20 = 240.
        Pulsar(form1.DataGridView1Gastos, 0, 7)
        Forms.FormPersonasImplicadas.TextBoxPersonasImplicadas.Text = "4"
        Forms.FormPersonasImplicadas.Button1.PerformClick()

        Assert.Equal({4, 240D}, {Gasto(1)("Personas implicadas"), Gasto(1)("Coste Total")})
    End Sub

    <Fact>
    Public Sub HoursPerPersonRecomputeTheTotal()
        ' Column 9 edits hours: 2 × 10 × 20 = 400, and row 0 is selected again after the grid
        ' reloads.
        Pulsar(form1.DataGridView1Gastos, 0, 9)
        Forms.FormHorasPersona.TextBoxHorasPersona.Text = "10"
        Forms.FormHorasPersona.Button1.PerformClick()

        Assert.Equal({10D, 400D}, {Gasto(1)("Horas/Persona"), Gasto(1)("Coste Total")})
        Assert.True(form1.DataGridView1Gastos.Rows(0).Selected)
    End Sub

    <Fact>
    Public Sub CostPerHourRecomputesTheTotalAndRefusesText()
        Pulsar(form1.DataGridView1Gastos, 0, 11)
        Dim dialogo = Forms.FormCosteHora
        dialogo.TextBoxCosteHora.Text = "caro"
        ' Text in the cost-per-hour box is refused with a message and nothing is saved.
        Assert.Equal({"Debe introducir un número"}, Messages(Sub() dialogo.Button1.PerformClick()))
        dialogo.TextBoxCosteHora.Text = "30"
        dialogo.Button1.PerformClick()

        ' 2 × 3 × 30 = 180, and the sum becomes 180 + 30 = 210.
        Assert.Equal({30D, 180D}, {Gasto(1)("Coste/Hora"), Gasto(1)("Coste Total")})
        Assert.Equal(Format(210D, "Currency"), form1.GastosTxtBox.Text)
    End Sub

    <Fact>
    Public Sub CostPerHourCountsEmptyPeopleAsNone()
        Using conexion As New Mono.Data.Sqlite.SqliteConnection(TableAdapterBase.ConnectionString)
            conexion.Open()
            ' Raw SQL leaves people and total null; the brackets are needed because the column
            ' name contains a slash.
            Call New Mono.Data.Sqlite.SqliteCommand("INSERT INTO Gastos (IdEmpresa, Concepto, [Horas/Persona]) VALUES (1, 'Charla', 2)", conexion).ExecuteNonQuery()
        End Using
        ' The refill shows the inserted row in the grid at index 2, where column 11 is then
        ' clicked.
        form1.GastosTableAdapter.Fill(form1.RentaPRLDataSet.Gastos)
        Pulsar(form1.DataGridView1Gastos, 2, 11)
        Forms.FormCosteHora.TextBoxCosteHora.Text = "15"
        Forms.FormCosteHora.Button1.PerformClick()

        ' Null people counts as 0, so the total is 0 × 2 × 15 = 0.
        Assert.Equal({15D, 0D}, {Gasto(3)("Coste/Hora"), Gasto(3)("Coste Total")})
    End Sub

    <Fact>
    Public Sub TotalCostIsSavedAndTextRefused()
        Pulsar(form1.DataGridView1Gastos, 1, 13)
        Forms.FormCosteTotal.TextBoxCosteTotal.Text = "mucho"
        Assert.Equal({"Debe introducir un número"}, Messages(Sub() Forms.FormCosteTotal.Button1.PerformClick()))
        ' The total dialog stores the typed number as it stands, with no product; the sum becomes
        ' 120 + 99.5 = 219.5.
        Forms.FormCosteTotal.TextBoxCosteTotal.Text = "99.5"
        Forms.FormCosteTotal.Button1.PerformClick()

        Assert.Equal(99.5D, Gasto(2)("Coste Total"))
        Assert.Equal(Format(219.5D, "Currency"), form1.GastosTxtBox.Text)
    End Sub

    <Fact>
    Public Sub DeletingAnExpense()
        ' Column 14 deletes the expense after a confirmation, which Answering accepts with Yes.
        Answering(DialogResult.Yes, Sub() Pulsar(form1.DataGridView1Gastos, 0, 14))

        Assert.Equal({"Guantes"}, form1.DataGridView1Gastos.Rows.Cast(Of DataGridViewRow)().Select(Function(f) f.Cells(4).Value))
    End Sub

    <Fact>
    Public Sub ClickingAnExpenseShowsItsGroupsTotal()
        form1.DataGridView1Gastos.CurrentCell = form1.DataGridView1Gastos.Rows(1).Cells(4)
        ' OnCellClick is invoked through reflection, unlike Pulsar's content click, to raise the
        ' plain cell-click event.
        form1.DataGridView1Gastos.GetType().GetMethod("OnCellClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(form1.DataGridView1Gastos, {New DataGridViewCellEventArgs(4, 1)})

        ' Both expenses belong to 'Personal', so the group total is 120 + 30 = 150, and the label
        ' quotes the group name.
        Assert.Equal("150", form1.SumaGC.Text)
        Assert.Contains("'Personal'", form1.Label5.Text)
    End Sub
End Class
