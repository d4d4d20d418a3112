''' <summary>
''' Records a numeric value for the row selected in Form1 and also offers a cancel path. Saving
''' reads several ids from the current row of Form1's main grid, inserts a historical record dated
''' today and refills Form1's two tables. It then re-enables Form1, closes itself and calls
''' rentabilidad. Cancel only re-enables Form1 and closes.
''' </summary>
Public Class FormIntroducirValor


    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Form1.Enabled = True
        Me.Close()
    End Sub


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Empty text also fails IsNumeric, so any non-numeric entry only shows the message and
        ' nothing is stored.
        If TextBoxValor.Text = "" Or IsNumeric(TextBoxValor.Text) = False Then
            MsgBox("Debe introducir un valor numérico")
        Else
            Dim idMedida, idRiesgo, idIndicador, idNivelRiesgo As Integer

            ' A DBNull cell becomes 0 instead of reaching CInt; for example, an empty cell 11
            ' gives idMedida = 0.
            If IsDBNull(Form1.datag_principal1.CurrentRow.Cells(11).Value) Then
                idMedida = 0
            Else
                idMedida = CInt(Form1.datag_principal1.CurrentRow.Cells(11).Value)
            End If

            If IsDBNull(Form1.datag_principal1.CurrentRow.Cells(5).Value) Then
                idRiesgo = 0
            Else
                idRiesgo = CInt(Form1.datag_principal1.CurrentRow.Cells(5).Value)

            End If

            If IsDBNull(Form1.datag_principal1.CurrentRow.Cells(16).Value) Then
                idIndicador = 0
            Else
                idIndicador = CInt(Form1.datag_principal1.CurrentRow.Cells(16).Value)
            End If

            If IsDBNull(Form1.datag_principal1.CurrentRow.Cells(8).Value) Then
                idNivelRiesgo = 0
            Else
                idNivelRiesgo = CInt(Form1.datag_principal1.CurrentRow.Cells(8).Value)
            End If

            ' The value is passed as typed, with today's date; the first argument comes from
            ' datag_principal2's current row, the rest from datag_principal1.
            Form1.HistoricoTableAdapter.InsertarValor(Form1.datag_principal2.CurrentRow.Cells(19).Value, TextBoxValor.Text, Date.Today, Form1.datag_principal1.CurrentRow.Cells(1).Value, _
                                                      idMedida, Form1.datag_principal1.CurrentRow.Cells(3).Value, idRiesgo, idIndicador, idNivelRiesgo)

            ' Both tables are refilled after the insert so Form1's data includes the new record.
            Form1.PrincipalTableAdapter.Fill(Form1.RentaPRLDataSet.principal)
            Form1.HistoricoTableAdapter.Fill(Form1.RentaPRLDataSet.Historico)
            Form1.Enabled = True
            Me.Close()
            ' rentabilidad runs only after Form1 is re-enabled and this form has been closed.
            rentabilidad()

        End If
    End Sub

End Class
