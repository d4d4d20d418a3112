''' <summary>
''' Sets the risk of the row selected in Form1's main grid, from the list of risks or typed anew.
''' </summary>
Public Class FormRiesgos

    Private Sub FormRiesgos_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.RiesgosTableAdapter.Fill(Me.RentaPRLDataSet.Riesgos)
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        Form1.Enabled = True
        Me.Close()
    End Sub

    Private Sub Button6_Click(sender As System.Object, e As System.EventArgs) Handles Button6.Click
        If Me.RiesgosComboBox.SelectedValue Is Nothing Then
            MsgBox("Debe seleccionar un riesgo para poder borrarlo")
        Else
            Me.RiesgosTableAdapter.BorrarRiesgo(Me.RiesgosComboBox.SelectedValue)
            Me.RiesgosTableAdapter.Fill(Me.RentaPRLDataSet.Riesgos)
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If Me.RiesgosComboBox.Text = "" Then
            MsgBox("Debe seleccionar o redactar un riesgo/condición de trabajo antes de añadirlo")
        Else
            ' A risk with the same text is inserted only once; the new one comes last, so MoveLast
            ' makes its Id the SelectedValue saved below.
            If Me.RiesgosTableAdapter.AveriguarSiExisteRiesgo(Me.RiesgosComboBox.Text) = 0 Then
                Me.RiesgosTableAdapter.InsertRiesgo(Me.RiesgosComboBox.Text)
                Me.RiesgosTableAdapter.Fill(Me.RentaPRLDataSet.Riesgos)
                Me.RiesgosBindingSource.MoveLast()
                Application.DoEvents()
            End If
            Form1.PrincipalTableAdapter.ActualizarRiesgo(Me.RiesgosComboBox.Text, Me.RiesgosComboBox.SelectedValue, Form1.datag_principal1.CurrentRow.Cells(0).Value)
            Form1.PrincipalTableAdapter.Fill(Form1.RentaPRLDataSet.principal)
            rentabilidad()
            Form1.Enabled = True
            Me.Close()
        End If
    End Sub
End Class
