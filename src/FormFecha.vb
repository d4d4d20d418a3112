''' <summary>
''' Sets the contract date of the row selected in Form1's main grid, which the report chart marks.
''' </summary>
Public Class FormFecha

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        Form1.Enabled = True
        Me.Close()
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Form1.PrincipalTableAdapter.ActualizarFecha(DateTimePicker1.Value.Date, Form1.datag_principal1.CurrentRow.Cells(0).Value)
        Form1.PrincipalTableAdapter.Fill(Form1.RentaPRLDataSet.principal)
        rentabilidad()
        Form1.Enabled = True
        Me.Close()
    End Sub
End Class
