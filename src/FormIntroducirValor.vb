Public Class FormIntroducirValor


    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Form1.Enabled = True
        Me.Close()
    End Sub


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If TextBoxValor.Text = "" Or IsNumeric(TextBoxValor.Text) = False Then
            MsgBox("Debe introducir un valor numérico")
        Else
            Dim ValorTrabajo As Decimal
            ' The typed text is converted implicitly to Decimal and multiplied by cell 18, so
            ' typing 3 with cell 18 at 25.5 gives 76.5.
            ValorTrabajo = TextBoxValor.Text * Form1.datag_principal1.CurrentRow.Cells(18).Value
            Dim ValorPrevencionario As Integer
            Dim SumaValores As Decimal
            Dim ValorPRLPrevencionario As Decimal = 0
            ' An empty cell 17 counts as zero in the sum.
            If IsDBNull(Form1.datag_principal2.CurrentRow.Cells(17).Value) Then
            Else
                ValorPRLPrevencionario = Form1.datag_principal2.CurrentRow.Cells(17).Value
            End If
            SumaValores = ValorTrabajo + ValorPRLPrevencionario

            Dim MedidaInicial, ValorTutor, ValorSupuesto As Integer

            ' Empty cells 11, 5, 16 and 8 are stored as zero. CInt rounds halves to the even
            ' integer, so 2.5 is stored as 2.
            If IsDBNull(Form1.datag_principal1.CurrentRow.Cells(11).Value) Then
                ValorPrevencionario = 0
            Else
                ValorPrevencionario = CInt(Form1.datag_principal1.CurrentRow.Cells(11).Value)
            End If

            If IsDBNull(Form1.datag_principal1.CurrentRow.Cells(5).Value) Then
                MedidaInicial = 0
            Else
                MedidaInicial = CInt(Form1.datag_principal1.CurrentRow.Cells(5).Value)

            End If

            If IsDBNull(Form1.datag_principal1.CurrentRow.Cells(16).Value) Then
                ValorTutor = 0
            Else
                ValorTutor = CInt(Form1.datag_principal1.CurrentRow.Cells(16).Value)
            End If

            If IsDBNull(Form1.datag_principal1.CurrentRow.Cells(8).Value) Then
                ValorSupuesto = 0
            Else
                ValorSupuesto = CInt(Form1.datag_principal1.CurrentRow.Cells(8).Value)
            End If

            Form1.HistoricoTableAdapter.InsertarValor(Form1.datag_principal2.CurrentRow.Cells(19).Value, TextBoxValor.Text, Date.Today, Form1.datag_principal1.CurrentRow.Cells(1).Value, _
                                                      ValorPrevencionario, Form1.datag_principal1.CurrentRow.Cells(3).Value, MedidaInicial, ValorTutor, ValorSupuesto)

            ' Both tables are reloaded from the database so the grids show the new history row
            ' before rentabilidad runs.
            Form1.PrincipalTableAdapter.Fill(Form1.RentaPRLDataSet.principal)
            Form1.HistoricoTableAdapter.Fill(Form1.RentaPRLDataSet.Historico)
            ' Cancel and Ok both set Form1.Enabled back to True.
            Form1.Enabled = True
            Me.Close()
            rentabilidad()

        End If
    End Sub

End Class
