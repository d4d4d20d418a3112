''' <summary>
''' Edits one company record chosen on the Inicio form and saves it to the database. Closing by
''' either button re-enables Inicio.
''' </summary>
Public Class FormModificarEMpresa

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If NombreTextBox.Text = "" Or NIFTextBox.Text = "" Or DirecciónTextBox.Text = "" Or LocalidadTextBox.Text = "" Then
            MsgBox("Debe rellenar todos los campos")
        Else

            ' Validate and EndEdit push pending control edits into the dataset row before
            ' UpdateAll writes the changed rows back.
            Validate()
            EmpresasBindingSource.EndEdit()
            TableAdapterManager.UpdateAll(RentaPRLDataSet)
            Inicio.Enabled = True
            Me.Close()
        End If

    End Sub

    Private Sub FormModificarEMpresa_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.EmpresasTableAdapter.Fill(Me.RentaPRLDataSet.Empresas)
        ' Find looks up the row whose idempresa equals the value selected in Inicio's combo, so
        ' the form opens on that company.
        Me.EmpresasBindingSource.Position = Me.EmpresasBindingSource.Find("idempresa", Inicio.NombreComboBox.SelectedValue)
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Inicio.Enabled = True
        Me.Close()

    End Sub

End Class
