''' <summary>
''' The program's start: lists the companies and opens, adds or modifies one.
''' </summary>
Public Class Inicio

    Private Sub Inicio_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.EmpresasTableAdapter.Fill(Me.RentaPRLDataSet.Empresas)
    End Sub

    ''' <summary>
    ''' The company dialogs re-enable this form when they close; the list is then reloaded so it
    ''' shows what they saved, keeping the company that was chosen.
    ''' </summary>
    Private Sub Inicio_EnabledChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.EnabledChanged
        If Me.Enabled Then
            Dim posicion As Integer = Me.EmpresasBindingSource.Position
            Me.EmpresasTableAdapter.Fill(Me.RentaPRLDataSet.Empresas)
            Me.EmpresasBindingSource.Position = posicion
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If NombreComboBox.SelectedValue Is Nothing Then
            MsgBox("Debe seleccionar una empresa")
        Else
            idEmpresa = NombreComboBox.SelectedValue
            Form1.Show()
            Me.Hide()
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Enabled = False
        FormNuevaEmpresa.Show()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If NombreComboBox.SelectedValue Is Nothing Then
            MsgBox("Debe seleccionar una empresa")
        Else
            Me.Enabled = False
            FormModificarEMpresa.Show()
        End If
    End Sub
End Class
