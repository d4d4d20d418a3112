''' <summary>
''' Records how many people are involved in the expense row selected in Form1's DataGridView1Gastos
''' and recomputes that expense's total cost. The accept handler reads the row's id, hours per
''' person and cost per hour from grid cells 0, 8 and 10, and multiplies them by the entered count.
''' It writes the count and total through Form1's GastosTableAdapter, refills the Gastos table,
''' reselects the same row by id and then calls rentabilidad. Both buttons re-enable Form1 and close
''' the dialog.
''' </summary>
Public Class FormPersonasImplicadas

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        Form1.Enabled = True
        Me.Close()
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        If TextBoxPersonasImplicadas.Text = "" Or IsNumeric(TextBoxPersonasImplicadas.Text) = False Then
            MsgBox("Debe introducir un número")
        Else

            Dim id As Integer
            id = Form1.DataGridView1Gastos.CurrentRow.Cells(0).Value
            Dim personas As Integer
            personas = TextBoxPersonasImplicadas.Text
            Dim horaspersona As Decimal
            Dim costehora As Decimal
            Dim total As Decimal

            ' Empty database cells count as zero, so a row missing hours or hourly cost gets a
            ' total of 0.
            horaspersona = 0
            If IsDBNull(Form1.DataGridView1Gastos.CurrentRow.Cells(8).Value) = False Then
                horaspersona = Form1.DataGridView1Gastos.CurrentRow.Cells(8).Value
            End If
            costehora = 0
            If IsDBNull(Form1.DataGridView1Gastos.CurrentRow.Cells(10).Value) = False Then
                costehora = Form1.DataGridView1Gastos.CurrentRow.Cells(10).Value
            End If

            ' For example, 2 hours per person at 15 per hour with 3 people gives 2 * 15 * 3 = 90.
            total = horaspersona * costehora * personas
            Form1.GastosTableAdapter.ActualizarPersonasImplicadas(TextBoxPersonasImplicadas.Text, id)
            Form1.GastosTableAdapter.ActualizarCosteTotal(total, id)
            ' Refilling rebuilds the grid rows, so the current selection must be restored
            ' afterwards by matching the saved id.
            Form1.GastosTableAdapter.Fill(Form1.RentaPRLDataSet.Gastos)

            ' Stops at the first row whose first cell equals the saved id, selecting only that
            ' row.
            For Each row As DataGridViewRow In Form1.DataGridView1Gastos.Rows
                If id = row.Cells(0).Value Then
                    Form1.DataGridView1Gastos.Rows(row.Index).Selected = True
                    Exit For
                End If
            Next

            ' Runs after the refill, so rentabilidad works with the updated count and total.
            rentabilidad()

            Form1.Enabled = True


            Me.Close()
        End If
    End Sub
End Class
