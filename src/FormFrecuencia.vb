Public Class FormFrecuencia

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Form1.Enabled = True
        Me.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If FrecuenciaComboBox.Text = "" Then
            MsgBox("Debe introducir una Frecuencia")
        Else
            'meto la Frecuencia en la tabla de Frecuencias
            ' A count of zero means the frequency is new, so it is added to the list.
            If FrecuenciaTableAdapter.AveriguarSiExisteFrecuencia(FrecuenciaComboBox.Text) = 0 Then
                FrecuenciaTableAdapter.InsertarFrecuencia(FrecuenciaComboBox.Text)
            End If

            ' This updates the frequency in the row currently selected in Form1's grid, keyed by
            ' that row's first cell.
            Form1.PrincipalTableAdapter.ActualizarFrecuencia(FrecuenciaComboBox.Text, Form1.datag_principal1.CurrentRow.Cells(0).Value)
            Form1.PrincipalTableAdapter.Fill(Form1.RentaPRLDataSet.principal)
            'actualizo la retabilidad
            rentabilidad()
            Form1.Enabled = True
            Me.Close()
        End If
    End Sub

    Private Sub FormFrecuencia_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Text is not cleared here, so the combo opens showing whichever frequency the list
        ' selects first.
        Me.FrecuenciaTableAdapter.Fill(Me.RentaPRLDataSet.Frecuencia)
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        If FrecuenciaComboBox.SelectedValue Is Nothing Then
            MsgBox("Debe seleccionar una frecuencia para poder borrarla")
        Else
            FrecuenciaTableAdapter.BorrarFrecuencia(FrecuenciaComboBox.SelectedValue)
            ' The list is refilled after the delete so the combo no longer offers the removed
            ' frequency.
            FrecuenciaTableAdapter.Fill(Me.RentaPRLDataSet.Frecuencia)
        End If
    End Sub
End Class
