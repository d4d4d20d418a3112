''' <summary>
''' Charts how one indicator's history evolves for the row selected in Form1's datag_principal1,
''' reading ids from fixed cell positions of that row. Most handlers follow the same path: clear the
''' filter on HistoricoBindingSource, filter again by indicator, company and idPuesto (optionally
''' within a date range), order by fecha, clear the "Evolución" series and call hacerchart. Button5
''' inserts a new dated value and Button4 overwrites the selected history row, each refilling
''' Historico first so the redraw sees the change. Every handler re-reads Form1's current row, so
''' the ids follow whatever row is selected there at that moment.
''' </summary>
Public Class FormInforme

    Private Sub FormInforme_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' All four tables are filled before any filter is applied, so the BindingSource has rows
        ' to filter when hacerchart runs.
        Me.HistoricoTableAdapter.Fill(Me.RentaPRLDataSet.Historico)
        Me.IndicadoresTableAdapter.Fill(Me.RentaPRLDataSet.Indicadores)
        Me.PuestosTableAdapter.Fill(Me.RentaPRLDataSet.puestos)
        Me.EmpresasTableAdapter.Fill(Me.RentaPRLDataSet.Empresas)

        Me.HistoricoBindingSource.RemoveFilter()

        ' Cell 17 supplies the indicator name and cell 2 the company name for the caption, while
        ' the ids used for filtering come from other cells.
        Label1.Text = "Evolución del indicador '" & Form1.datag_principal1.CurrentRow.Cells(17).Value & "' en la empresa '" & Form1.datag_principal1.CurrentRow.Cells(2).Value & "'"

        ' Cell 16 gives idindicador, cell 1 idempresa and cell 3 idPuesto, the same triple every
        ' handler filters on, each quoted as text in the expression.
        Me.HistoricoBindingSource.Filter = "idindicador='" & Form1.datag_principal1.CurrentRow.Cells(16).Value & "' And idempresa='" & Form1.datag_principal1.CurrentRow.Cells(1).Value & "' And idPuesto='" & Form1.datag_principal1.CurrentRow.Cells(3).Value & "'"

        ' Ascending fecha order plus MoveFirst leaves the oldest row current before hacerchart
        ' reads the view.
        Me.HistoricoBindingSource.Sort = "fecha ASC"
        Me.HistoricoBindingSource.MoveFirst()


        Call hacerchart()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Call rentabilidad()
        ' Re-enables Form1 so the main window accepts input again once this form closes.
        Form1.Enabled = True
        Me.Close()

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        Me.HistoricoBindingSource.RemoveFilter()

        ' Both bounds are strict, so a row whose fecha equals either picker's value, time
        ' included, is left out of the range.
        Me.HistoricoBindingSource.Filter = "fecha>'" & DateTimePicker1.Value & "' And fecha<'" & DateTimePicker2.Value & "' And idindicador='" & Form1.datag_principal1.CurrentRow.Cells(16).Value & "'And idempresa='" & Form1.datag_principal1.CurrentRow.Cells(1).Value & "' And idPuesto='" & Form1.datag_principal1.CurrentRow.Cells(3).Value & "'"

        ' Points are cleared before hacerchart so the redraw begins from an empty series.
        Chart1.Series("Evolución").Points.Clear()

        Me.HistoricoBindingSource.Sort = "fecha ASC"
        Me.HistoricoBindingSource.MoveFirst()

        Call hacerchart()

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        ' RemoveFilter clears only the filter, so the fecha sort set earlier stays in effect here.
        Me.HistoricoBindingSource.RemoveFilter()

        Me.HistoricoBindingSource.Filter = "idindicador='" & Form1.datag_principal1.CurrentRow.Cells(16).Value & "' And idempresa='" & Form1.datag_principal1.CurrentRow.Cells(1).Value & "' And idPuesto='" & Form1.datag_principal1.CurrentRow.Cells(3).Value & "'"
        Chart1.Series("Evolución").Points.Clear()
        Call hacerchart()

    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click

        Dim idMedida As Integer
        Dim idNivelRiesgo As Integer
        Dim idRiesgo As Integer
        ' Empty text is rejected first, then non-numeric text, so only numeric input reaches
        ' InsertarValor.
        If ValorTextBox.Text = "" Then
            MsgBox("Debe introducir un valor")
        Else
            If Not IsNumeric(ValorTextBox.Text) Then
                MsgBox("Debe introducir un valor numérico")
            Else

                ' A result of 0 means no entry exists for this date with the ids in cells 16 and
                ' 0; anything else shows the duplicate message. Value.Date drops the time, so two
                ' values picked on the same day at different hours still clash.
                If HistoricoTableAdapter.AveriguarSiExisteDatoPorFecha(FechaDateTimePicker.Value.Date, Form1.datag_principal1.CurrentRow.Cells(16).Value, Form1.datag_principal1.CurrentRow.Cells(0).Value) = 0 Then
                    ' DBNull in cells 11, 5 and 8 is stored as 0, because an Integer variable
                    ' cannot hold DBNull.
                    If IsDBNull(Form1.datag_principal1.CurrentRow.Cells(11).Value) Then
                        idMedida = 0
                    Else
                        idMedida = Form1.datag_principal1.CurrentRow.Cells(11).Value
                    End If

                    If IsDBNull(Form1.datag_principal1.CurrentRow.Cells(5).Value) Then
                        idRiesgo = 0
                    Else
                        idRiesgo = Form1.datag_principal1.CurrentRow.Cells(5).Value
                    End If

                    If IsDBNull(Form1.datag_principal1.CurrentRow.Cells(8).Value) Then
                        idNivelRiesgo = 0
                    Else
                        idNivelRiesgo = Form1.datag_principal1.CurrentRow.Cells(8).Value
                    End If

                    Me.HistoricoTableAdapter.InsertarValor(Form1.datag_principal1.CurrentRow.Cells(0).Value, ValorTextBox.Text, FechaDateTimePicker.Value.Date, Form1.datag_principal1.CurrentRow.Cells(1).Value, idMedida, Form1.datag_principal1.CurrentRow.Cells(3).Value, idRiesgo, Form1.datag_principal1.CurrentRow.Cells(16).Value, idNivelRiesgo)
                    ' Refilling reloads Historico so the new row is in the table the BindingSource
                    ' views, and DoEvents lets pending messages run before the filter is rebuilt.
                    Me.HistoricoTableAdapter.Fill(Me.RentaPRLDataSet.Historico)
                    Application.DoEvents()

                    Me.HistoricoBindingSource.RemoveFilter()

                    Me.HistoricoBindingSource.Filter = "idindicador='" & Form1.datag_principal1.CurrentRow.Cells(16).Value & "' And idempresa='" & Form1.datag_principal1.CurrentRow.Cells(1).Value & "' And idPuesto='" & Form1.datag_principal1.CurrentRow.Cells(3).Value & "'"

                    Me.HistoricoBindingSource.Sort = "fecha ASC"
                    Me.HistoricoBindingSource.MoveFirst()

                    Chart1.Series("Evolución").Points.Clear()

                    Call hacerchart()
                Else
                    MsgBox("Ya existe un valor para esta fecha")
                End If

            End If

        End If
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click

        If valortxtbox.Text = "" Then
            MsgBox("Debe introducir un valor")
        Else
            If Not IsNumeric(valortxtbox.Text) Then
                MsgBox("Debe introducir un valor numérico")
            Else
                ' Cell 3 of the selected HistóricoDataGridView row picks which record CorregirDato
                ' overwrites with the typed value.
                Me.HistoricoTableAdapter.CorregirDato(valortxtbox.Text, HistóricoDataGridView.CurrentRow.Cells(3).Value)
                Me.HistoricoTableAdapter.Fill(Me.RentaPRLDataSet.Historico)
                Application.DoEvents()

                Me.HistoricoBindingSource.RemoveFilter()

                ' No Sort is set here; the fecha order applied earlier persists because
                ' RemoveFilter leaves it untouched.
                Me.HistoricoBindingSource.Filter = "idindicador='" & Form1.datag_principal1.CurrentRow.Cells(16).Value & "' And idempresa='" & Form1.datag_principal1.CurrentRow.Cells(1).Value & "' And idPuesto='" & Form1.datag_principal1.CurrentRow.Cells(3).Value & "'"

                Me.HistoricoBindingSource.MoveFirst()

                Chart1.Series("Evolución").Points.Clear()

                Call hacerchart()
            End If
        End If

    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click

    End Sub
End Class
