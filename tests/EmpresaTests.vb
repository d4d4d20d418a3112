''' <summary>
''' Tests for creating a company from Inicio, modifying the selected one, and working with a
''' company's rows in Form1. Each test seeds a fresh database with NuevaEmpresa, opens forms through
''' the shared Forms instances, and clicks buttons with PerformClick. Messages catches the text of
''' each message box a click raises. The checks then read Inicio's and Form1's datasets and grids.
''' </summary>
Public Class EmpresaTests
    Inherits FormTest

    <Fact>
    Public Sub NewCompanyIsAddedOnceAndChosenInInicio()
        NuevaEmpresa("Alfa")
        Forms.Inicio.Show()
        Forms.Inicio.Button2.PerformClick()
        Dim dialogo = Forms.FormNuevaEmpresa

        ' With the name box still empty, the name check is the first to refuse the click.
        Assert.Equal({"Debe rellenar el campo de nombre de la empresa"}, Messages(Sub() dialogo.Button1.PerformClick()))
        dialogo.NombreTextBox.Text = "Alfa"
        ' "Alfa" was already inserted by NuevaEmpresa, so the duplicate check refuses it before
        ' anything is saved.
        Assert.Equal({"Esta empresa ya está registrada"}, Messages(Sub() dialogo.Button1.PerformClick()))
        dialogo.NombreTextBox.Text = "Beta"
        dialogo.CIFTextBox.Text = "B-1"
        dialogo.Button1.PerformClick()

        ' A valid company closes and disposes the dialog, re-enables Inicio and selects the new
        ' name in its combo.
        Assert.True(dialogo.IsDisposed)
        Assert.True(Forms.Inicio.Enabled)
        Assert.Equal("Beta", Forms.Inicio.NombreComboBox.Text)
        ' Alfa and Beta make two rows, with Beta second at index 1, and the CIF typed in the
        ' dialog is stored with it.
        Assert.Equal(2, Forms.Inicio.RentaPRLDataSet.Empresas.Rows.Count)
        Assert.Equal("B-1", Forms.Inicio.RentaPRLDataSet.Empresas.Rows(1)("CIF"))
    End Sub

    <Fact>
    Public Sub ModifyingACompanySavesItsFieldsAndRefusesEmptyOnes()
        NuevaEmpresa("Alfa")
        Dim beta = NuevaEmpresa("Beta")
        Forms.Inicio.Show()
        Forms.Inicio.NombreComboBox.SelectedValue = beta
        Forms.Inicio.Button3.PerformClick()
        Dim dialogo = Forms.FormModificarEMpresa

        Assert.Equal({"Debe rellenar todos los campos"}, Messages(Sub() dialogo.Button1.PerformClick()))
        dialogo.NombreTextBox.Text = "Beta SL"
        dialogo.NIFTextBox.Text = "B-2"
        dialogo.DirecciónTextBox.Text = "Pesca"
        dialogo.LocalidadTextBox.Text = "Puerto"
        ' Leaving each box, as a user does, writes it to the company.
        For Each caja In {dialogo.NombreTextBox, dialogo.NIFTextBox, dialogo.DirecciónTextBox, dialogo.LocalidadTextBox}
            caja.DataBindings(0).WriteValue()
        Next
        ' Every box is filled and written, so this click passes the empty-field check that refused
        ' the first one.
        dialogo.Button1.PerformClick()

        Dim fila = Forms.Inicio.RentaPRLDataSet.Empresas.Select("IdEmpresa = " & beta)(0)
        ' The dialog's Dirección box is stored in the "Acticidad" column and its Localidad box in
        ' "Centro de Trabajo".
        Assert.Equal({"Beta SL", "B-2", "Pesca", "Puerto"}, {fila("Nombre"), fila("CIF"), fila("Acticidad"), fila("Centro de Trabajo")})
        Assert.Equal("Beta SL", Forms.Inicio.NombreComboBox.Text)
    End Sub

    <Fact>
    Public Sub ChangingTheCompanyInForm1ShowsItsRows()
        Dim alfa = NuevaEmpresa("Alfa", "Peón")
        Dim beta = NuevaEmpresa("Beta", "Soldador", "Gruista")
        Dim form1 = Abrir(alfa)

        form1.EmpresaCombo.SelectedValue = beta
        ' Settle runs the work Form1 queues on the company change before the grid is read.
        Settle()

        Assert.Equal("Beta", form1.TextBoxEmpresa.Text)
        ' Cell 4 of a main row holds the position name, so only Beta's two positions remain.
        Assert.Equal({"Soldador", "Gruista"}, form1.datag_principal1.Rows.Cast(Of DataGridViewRow)().Select(Function(f) f.Cells(4).Value))
    End Sub

    <Fact>
    Public Sub NewPositionAddsItsMainRow()
        Dim form1 = Abrir(NuevaEmpresa("Alfa", "Peón", "Soldador"))
        ' Beta exists as well, yet the new position still goes to Alfa, the company open in Form1.
        NuevaEmpresa("Beta")

        form1.Button7.PerformClick()
        Dim dialogo = Forms.FormNuevoPuesto
        dialogo.PuestoComboBox1.Text = "Gruista"
        dialogo.Button1.PerformClick()

        Assert.True(form1.Enabled)
        Dim filas = form1.datag_principal1.Rows.Cast(Of DataGridViewRow)()
        Assert.Equal({"Peón", "Soldador", "Gruista"}, filas.Select(Function(f) f.Cells(4).Value))
        Dim puesto = dialogo.RentaPRLDataSet.puestos.Select("Puesto = 'Gruista'")(0)
        ' Cell 3 of the new main row holds the Id of the position the dialog stored in puestos.
        Assert.Equal(puesto("Id"), filas.Last().Cells(3).Value)
    End Sub
End Class
