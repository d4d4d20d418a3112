Public Class FormFormula

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Form1.Enabled = True
        Me.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If FormulaComboBox.Text = "" Then
            MsgBox("Debe introducir una fórmula")
        Else
            'meto la fórmula en la tabla de fórmulas
            ' A count of zero means the formula is new, so it is added to the list.
            If FormulasTableAdapter.AveriguarSiExisteFormula(FormulaComboBox.Text) = 0 Then
                FormulasTableAdapter.NuevaFormula(FormulaComboBox.Text)
            End If

            ' This updates the formula in the row currently selected in Form1's grid, keyed by
            ' that row's first cell.
            Form1.PrincipalTableAdapter.ActualizarFormula(FormulaComboBox.Text, Form1.datag_principal1.CurrentRow.Cells(0).Value)
            ' The table is refilled so Form1's grid shows the updated formula.
            Form1.PrincipalTableAdapter.Fill(Form1.RentaPRLDataSet.principal)

            'actualizo la retabilidad
            rentabilidad()
            Form1.Enabled = True
            Me.Close()
        End If
    End Sub

    Private Sub FormFormula_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.FormulasTableAdapter.Fill(Me.RentaPRLDataSet.Formulas)
        ' Text is bound to the list, so loading would show the first formula; clearing it makes
        ' the user pick or type one.
        FormulaComboBox.Text = ""
        ' Under Mono the first formula stays selected, and choosing it again would not set the text.
        FormulaComboBox.SelectedIndex = -1
    End Sub

    Private Sub FormulasBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Validate()
        Me.FormulasBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.RentaPRLDataSet)
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If FormulaComboBox.SelectedValue Is Nothing Then
            MsgBox("Debe seleccionar una fórmula para poder borrarla")
        Else
            FormulasTableAdapter.BorrarFormula(FormulaComboBox.SelectedValue)
            ' The list is refilled after the delete so the combo no longer offers the removed
            ' formula.
            FormulasTableAdapter.Fill(Me.RentaPRLDataSet.Formulas)
        End If
    End Sub
End Class
