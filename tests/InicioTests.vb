''' <summary>
''' Tests for the start form Inicio and for opening a company from it. They seed a fresh database,
''' show Inicio, and check its company list and the message given when no company is chosen. Opening
''' a company hides Inicio and fills Form1 with only that company's rows, and Form1's back button
''' returns to Inicio.
''' </summary>
Public Class InicioTests
    Inherits FormTest

    <Fact>
    Public Sub StartListsTheCompanies()
        Dim empresas As New EmpresasTableAdapter()
        empresas.InsertarNuevaEmpresa("Alfa", "A1", "Obras", "Centro", "Bilbao")
        empresas.InsertarNuevaEmpresa("Beta", "B2", "Pesca", "Puerto", "Vigo")

        Forms.Inicio.Show()

        Dim nombres = Forms.Inicio.NombreComboBox.Items.Cast(Of DataRowView)().Select(Function(r) r("Nombre")).ToList()
        Assert.Equal({"Alfa", "Beta"}, nombres)
    End Sub
End Class

Public Class AbrirEmpresaTests
    Inherits FormTest

    <Fact>
    Public Sub OpeningACompanyShowsItsRowsInForm1()
        NuevaEmpresa("Alfa", "Peón")
        Dim beta = NuevaEmpresa("Beta", "Soldador", "Gruista")

        Dim form1 = Abrir(beta)

        Assert.False(Forms.Inicio.Visible)
        Assert.True(form1.Visible)
        ' idEmpresa, read here without a qualifier, holds the Id of the opened company.
        Assert.Equal(beta, idEmpresa)
        Dim filas = form1.datag_principal1.Rows.Cast(Of DataGridViewRow)()
        Assert.Equal({"Soldador", "Gruista"}, filas.Select(Function(f) f.Cells(4).Value))
        ' Cell 1 of each main row holds its company's Id.
        Assert.Equal({beta, beta}, filas.Select(Function(f) f.Cells(1).Value))
    End Sub

    <Fact>
    Public Sub OpeningOrModifyingWithoutACompanyAsksForOne()
        Forms.Inicio.Show()

        Assert.Equal({"Debe seleccionar una empresa"}, Messages(Sub() Forms.Inicio.Button1.PerformClick()))
        Assert.Equal({"Debe seleccionar una empresa"}, Messages(Sub() Forms.Inicio.Button3.PerformClick()))
        Assert.True(Forms.Inicio.Visible And Forms.Inicio.Enabled)
    End Sub

    <Fact>
    Public Sub Form1ShowsItsRightPartWhole()
        ' Nuevo Gasto, the cost group's total and Resultado lie at the right of Panel3, which cuts off what lies beyond it.
        Dim form1 = Abrir(NuevaEmpresa("Alfa", "Peón"))

        For Each control As Control In {form1.Button8, form1.GroupBox5, form1.ResultadoTxtBox}
            ' The control's bounds go to screen coordinates through its own parent and then into
            ' Panel3's client coordinates, so they can be compared with Panel3's visible area.
            Dim bounds = form1.Panel3.RectangleToClient(control.Parent.RectangleToScreen(control.Bounds))
            Assert.True(form1.Panel3.ClientRectangle.Contains(bounds), control.Name)
        Next
    End Sub

    <Fact>
    Public Sub BackButtonReturnsToInicio()
        Dim form1 = Abrir(NuevaEmpresa("Alfa", "Peón"))

        form1.Button1.PerformClick()

        Assert.True(Forms.Inicio.Visible)
        ' The back button disposes Form1 instead of hiding it.
        Assert.True(form1.IsDisposed)
    End Sub
End Class
