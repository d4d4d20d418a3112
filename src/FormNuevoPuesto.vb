''' <summary>
''' Adds a new job position for a company chosen from a list that opens on the company selected in
''' Form1's EmpresaCombo. Load fills the puestos and Empresas tables. On accept, the position is
''' inserted, the puestos table is refilled and the binding is moved to its last row. That row's id
''' and name then go, with the company, into a new principal record in Form1's data set. After that
''' rentabilidad runs, and both accept and cancel re-enable Form1 before closing.
''' </summary>
Public Class FormNuevoPuesto

    Private Sub FormNuevoPuesto_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Set again for Mono, as in Form1_Load, while the lists are still empty.
        EmpresaspuestosBindingSource.DataMember = "Empresas_puestos"
        PuestosTableAdapter.Fill(RentaPRLDataSet.puestos)
        PuestosTableAdapter.Fill(RentaPRLDataSet.puestos)
        EmpresasTableAdapter.Fill(RentaPRLDataSet.Empresas)
        PuestosTableAdapter.Fill(RentaPRLDataSet.puestos)


        ' Locates the row whose idempresa equals Form1's selected company and makes it current, so
        ' the company list opens on the same company as the main form.
        EmpresasBindingSource.Position = EmpresasBindingSource.Find("idempresa", Form1.EmpresaCombo.SelectedValue)
        PuestoComboBox1.Text = ""
        PuestoComboBox1.Focus()

    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        ' Cancel re-enables Form1 without saving, the same as the end of the save path.
        Form1.Enabled = True

        Me.Close()
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        If (NombreComboBox.Text = "") Then
            MsgBox("Debe seleccionar una empresa para añadir un puesto")
        ElseIf PuestoComboBox1.Text = "" Then
            MsgBox("Debe rellenar el nombre del puesto")
        Else

            ' The new position is keyed by the chosen company's id, not its display text.
            PuestosTableAdapter.InsertNuevoPuesto(NombreComboBox.SelectedValue, PuestoComboBox1.Text)
            PuestosTableAdapter.Fill(RentaPRLDataSet.puestos)

            ' The last row of the company's position list is taken as the one just inserted, so
            ' PuestoComboBox1 now shows it.
            EmpresaspuestosBindingSource.MoveLast()

            ' Processes pending window messages before PuestoComboBox1.SelectedValue is read, so
            ' the combo reflects the move to the last row.
            Application.DoEvents()

            Form1.PrincipalTableAdapter.InsertRegistroEnPrincipal(NombreComboBox.SelectedValue, NombreComboBox.Text, PuestoComboBox1.SelectedValue, PuestoComboBox1.Text)
            ' Refilling Form1's principal table makes the new record appear there before
            ' rentabilidad runs.
            Form1.PrincipalTableAdapter.Fill(Form1.RentaPRLDataSet.principal)

            Call rentabilidad()

            Form1.Enabled = True

            Me.Close()

        End If


    End Sub
End Class
