''' <summary>
''' Sets who is responsible for the row selected in Form1's main grid.
''' </summary>
Public Class FormResponsable

    ''' <summary>
    ''' Loads the Responsable list of this form's own data set; Button6 takes the Id to delete from
    ''' the combo box's SelectedValue.
    ''' </summary>
    Private Sub FormResponsable_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.ResponsableTableAdapter.Fill(Me.RentaPRLDataSet.Responsable)
    End Sub

    ''' <summary>
    ''' Cancelling saves nothing; Form1 is re-enabled just as on saving.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Form1.Enabled = True
        Me.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If ResponsableComboBox.Text = "" Then
            MsgBox("Debe introducir un responsable")
        Else
            ' A responsible with the same text is added to the list only once.
            If ResponsableTableAdapter.AveriguarSiExisteResponsable(ResponsableComboBox.Text) = 0 Then
                ResponsableTableAdapter.InsertarResponsable(ResponsableComboBox.Text)
            End If
            ' The row keeps the name as text, not as an Id, so deleting that name from the list
            ' later leaves the row as it is.
            Form1.PrincipalTableAdapter.ActualizarResponsable(ResponsableComboBox.Text, Form1.datag_principal1.CurrentRow.Cells(0).Value)
            ' The main table is refilled first, so Form1's grid shows the new name before
            ' rentabilidad runs.
            Form1.PrincipalTableAdapter.Fill(Form1.RentaPRLDataSet.principal)
            rentabilidad()
            Form1.Enabled = True
            Me.Close()
        End If
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        If ResponsableComboBox.SelectedValue Is Nothing Then
            MsgBox("Debe seleccionar un responsable para poder borrarlo")
        Else
            ResponsableTableAdapter.BorrarResponsable(ResponsableComboBox.SelectedValue)
            ' Reloaded so the combo box no longer offers the deleted name.
            ResponsableTableAdapter.Fill(Me.RentaPRLDataSet.Responsable)
        End If
    End Sub
End Class
