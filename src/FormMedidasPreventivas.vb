''' <summary>
''' Maintains the MedidasPRL list of preventive measures and assigns one to the principal row
''' selected in Form1. Loading fills the list behind MedidasComboBox, and deleting removes the
''' selected measure and refills it. Adding inserts the typed text only when no measure with that
''' text exists, then stores the measure on the current principal row, refills principal and calls
''' rentabilidad. Both closing buttons re-enable Form1.
''' </summary>
Public Class FormMedidasPreventivas

    Private Sub FormMedidasPreventivas_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.MedidasPRLTableAdapter.Fill(Me.RentaPRLDataSet.MedidasPRL)

    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        Form1.Enabled = True
        Me.Close()
    End Sub

    Private Sub Button6_Click(sender As System.Object, e As System.EventArgs) Handles Button6.Click
        ' With no item selected there is no id to delete, so nothing is removed.
        If Me.MedidasComboBox.SelectedValue Is Nothing Then
            MsgBox("Debe seleccionar una medida preventiva para poder borrarla")
        Else
            Me.MedidasPRLTableAdapter.BorrarMedida(Me.MedidasComboBox.SelectedValue)
            Me.MedidasPRLTableAdapter.Fill(Me.RentaPRLDataSet.MedidasPRL)
        End If

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If Me.MedidasComboBox.Text = "" Then
            MsgBox("Debe seleccionar o redactar un riesgo/condición de trabajo antes de añadirlo")
        Else
            ' A count of 0 means the text is new. After the refill, MoveLast selects the last row,
            ' and DoEvents lets the combo update before SelectedValue is read below.
            If Me.MedidasPRLTableAdapter.AveriguarSiExisteMedida(Me.MedidasComboBox.Text) = 0 Then
                Me.MedidasPRLTableAdapter.InsertMedida(Me.MedidasComboBox.Text)
                Me.MedidasPRLTableAdapter.Fill(Me.RentaPRLDataSet.MedidasPRL)
                Me.MedidasPRLBindingSource.MoveLast()
                Application.DoEvents()
            End If
            ' The combo's text and SelectedValue are written to the principal row whose id is in
            ' cell 0 of Form1's current row. An existing measure skips the insert and keeps its
            ' current selection.
            Form1.PrincipalTableAdapter.ActualizarMedida(Me.MedidasComboBox.Text, Me.MedidasComboBox.SelectedValue, Form1.datag_principal1.CurrentRow.Cells(0).Value)
            Form1.PrincipalTableAdapter.Fill(Form1.RentaPRLDataSet.principal)
            rentabilidad()
            Form1.Enabled = True
            Me.Close()
        End If
    End Sub
End Class
