''' <summary>
''' Lets the user choose, type or delete an indicator (a name with a unit cost) for the current row
''' of Form1's main grid, and saves that choice back to the row. On load, an empty cell 17 means the
''' row has no indicator yet, so the controls stay editable. Otherwise the form moves to the Id in
''' cell 16 and locks the controls. The accept button may negate the cost and insert a new indicator
''' first. It then updates the row and reloads the grid. Both exit buttons re-enable Form1 before
''' closing.
''' </summary>
Public Class FormIndicador

    Private Sub Button2_Click_1(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        Form1.Enabled = True
        Me.Close()
    End Sub
    'Borrar datos
    Private Sub Button6_Click(sender As System.Object, e As System.EventArgs) Handles Button6.Click
        ' SelectedValue is Nothing when nothing is selected, for example after load sets
        ' SelectedIndex to -1.
        If IndicadoresComboBox.SelectedValue Is Nothing Then
            MsgBox("Debe seleccionar un indicador para poder borrarlo")
        Else
            Me.IndicadoresTableAdapter.BorrarIndicador(IndicadoresComboBox.SelectedValue)
            ' Refilling removes the deleted indicator from the combo's list.
            Me.IndicadoresTableAdapter.Fill(Me.RentaPRLDataSet.Indicadores)
        End If
    End Sub

    Private Sub FormIndicador_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.IndicadoresTableAdapter.Fill(Me.RentaPRLDataSet.Indicadores)

        'Al cargar este formulario debemos desactivar el combo si está añadiendo en lugar de modificando
        'Si no hay introducido ningún indicador, activa el combo para que se pueda introducir indicador
        'si hay uno, posiciona el combo.

        If String.IsNullOrWhiteSpace(Form1.datag_principal1.CurrentRow.Cells(17).Value.ToString) Then
            IndicadoresComboBox.Enabled = True
            CheckBox1.Enabled = True
            Button6.Enabled = True
            IndicadoresComboBox.Text = ""
            ' Under Mono the first indicator stays selected, and choosing it would not set the text.
            IndicadoresComboBox.SelectedIndex = -1
            TextBoxCoste.Text = ""
        Else
            IndicadoresBindingSource.Position = IndicadoresBindingSource.Find("Id", Form1.datag_principal1.CurrentRow.Cells(16).Value)
            ' A negative stored cost means the checkbox was ticked when saving, because Button1
            ' negates the cost in that case.
            If Form1.datag_principal1.CurrentRow.Cells(18).Value < 0 Then
                CheckBox1.Checked = True
            End If
            IndicadoresComboBox.Enabled = False
            CheckBox1.Enabled = False
            Button6.Enabled = False
        End If

    End Sub


    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Dim coste As Double
        If IndicadoresComboBox.Text = "" Then
            MsgBox("Debe seleccionar o redactar un riesgo/condición de trabajo antes de añadirlo")
            Exit Sub
        ElseIf TextBoxCoste.Text = "" Or IsNumeric(TextBoxCoste.Text) = False Then
            MsgBox("Debe añadir el coste unitario para este indicador en cifra")
            Exit Sub
        End If
        coste = TextBoxCoste.Text
        If CheckBox1.Checked = True Then
            ' For example, a cost of 12.5 is saved as -12.5.
            coste = coste * -1
        End If
        ' A new name is inserted first. Refill and MoveLast move the binding to the last row, and
        ' DoEvents lets pending UI messages run before SelectedValue is read below.
        If IndicadoresTableAdapter.AveriguarSiExisteIndicador(IndicadoresComboBox.Text) = 0 Then
            IndicadoresTableAdapter.InsertIndicador(IndicadoresComboBox.Text, coste)
            Me.IndicadoresTableAdapter.Fill(Me.RentaPRLDataSet.Indicadores)
            IndicadoresBindingSource.MoveLast()
            System.Windows.Forms.Application.DoEvents()
        End If

        ' The row whose key is in cell 0 gets the name, the Id and the signed cost.
        Form1.PrincipalTableAdapter.ActualizarIndicador(IndicadoresComboBox.Text, IndicadoresComboBox.SelectedValue, coste, Form1.datag_principal1.CurrentRow.Cells(0).Value)
        Form1.PrincipalTableAdapter.Fill(Form1.RentaPRLDataSet.principal)

        rentabilidad()
        Form1.Enabled = True
        Me.Close()
    End Sub

End Class
