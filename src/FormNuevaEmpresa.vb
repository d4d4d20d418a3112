''' <summary>
''' Registers a new company. On confirm it rejects an empty or already stored name, inserts the
''' record, then reloads the Inicio form's company table and moves its binding to the last row. Both
''' exit paths re-enable Inicio before closing.
''' </summary>
Public Class FormNuevaEmpresa
    Private Sub FormNuevaEmpresa_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.EmpresasTableAdapter.Fill(Me.RentaPRLDataSet.Empresas)

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Inicio.Enabled = True
        Me.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If Me.NombreTextBox.Text = "" Then
            MsgBox("Debe rellenar el campo de nombre de la empresa")
        Else
            ' Duplicates are checked by name only; the other fields are inserted as typed, even if
            ' empty.
            If Me.EmpresasTableAdapter.AveriguarSiExiste(Me.NombreTextBox.Text) Is Nothing Then
                ' no hay esa empresa 
                ' entonces insertamos
                Me.EmpresasTableAdapter.InsertarNuevaEmpresa(Me.NombreTextBox.Text, Me.CIFTextBox.Text, Me.ActividadTextBox.Text, Me.CentroTextBox.Text, Me.PoblacionTextbox.Text)
                ' Refill so Inicio shows the new row; MoveLast selects whichever row ends up last.
                Inicio.EmpresasTableAdapter.Fill(Inicio.RentaPRLDataSet.Empresas)
                Inicio.EmpresasBindingSource.MoveLast()
                Inicio.Enabled = True
                Me.Close()
            Else
                ' está ya registrada
                MsgBox("Esta empresa ya está registrada")
            End If

        End If


    End Sub
End Class
