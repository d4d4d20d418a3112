''' <summary>
''' Sets the cost of the preventive measure of the row selected in Form1's main grid.
''' </summary>
Public Class FormCoste

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        Form1.Enabled = True
        Me.Close()
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        If TextBoxCoste.Text = "" Or Not IsNumeric(TextBoxCoste.Text) Then
            MsgBox("Debe introducir el coste de la medida en cifra")
        Else
            ' rentabilidad subtracts this cost (column 14 of the main grid) from the row's yearly result.
            Form1.PrincipalTableAdapter.ActualizarCoste(TextBoxCoste.Text, Form1.datag_principal1.CurrentRow.Cells(0).Value)
            Form1.PrincipalTableAdapter.Fill(Form1.RentaPRLDataSet.principal)
            rentabilidad()
            Form1.Enabled = True
            Me.Close()
        End If
    End Sub
End Class
