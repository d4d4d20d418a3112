''' <summary>
''' Lets the user pick a risk level for the row selected in Form1's principal grid and writes it
''' through Form1's table adapter. It then refills that table and calls rentabilidad before
''' re-enabling Form1.
''' </summary>
Public Class FormNivelDeRiesgo

    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click

    End Sub

    Private Sub NivelDeRiesgoBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs)
        Me.Validate()
        Me.NivelDeRiesgoBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.RentaPRLDataSet)

    End Sub

    Private Sub FormNivelDeRiesgo_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.NivelDeRiesgoTableAdapter.Fill(Me.RentaPRLDataSet.NivelDeRiesgo)

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Form1.Enabled = True
        Me.Close()

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        If Nivel_de_RiesgoComboBox.Text = "" Then
            MsgBox("Debe introducir un nivel de riesgo")

        Else
            ' Passes the combo's selected value and its displayed text, plus the first cell of
            ' Form1's current grid row.
            Form1.PrincipalTableAdapter.ActualizarNivelRiesgo(Nivel_de_RiesgoComboBox.SelectedValue, Nivel_de_RiesgoComboBox.Text, Form1.datag_principal1.CurrentRow.Cells(0).Value)
            ' The refill makes Form1's principal table show the update before rentabilidad runs.
            Form1.PrincipalTableAdapter.Fill(Form1.RentaPRLDataSet.principal)
            rentabilidad()
            Form1.Enabled = True
            Me.Close()

        End If

    End Sub

End Class
