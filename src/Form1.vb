''' <summary>
''' Shows one company's prevention records, history, costs and positions from a dataset, and opens
''' an editor form for each clickable grid column, disabling itself while that form is open. The
''' grids follow the company through relation BindingSources, so the company table is loaded before
''' the company is selected and the relations are bound. Deletes go through the table adapters, then
''' refill the changed table and call rentabilidad to recompute. Choosing another company starts
''' Timer1, whose tick recomputes once.
''' </summary>
Public Class Form1

    Public Sub New()
        InitializeComponent()
        ' Button4_Click has no Handles clause, so this is its only hookup; adding Handles as well
        ' would run it twice per click.
        AddHandler Button4.Click, AddressOf Button4_Click
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The child tables are filled before Empresas, so they already have rows when the company
        ' position is set and the relations are rebound.
        Me.GastosTableAdapter.Fill(Me.RentaPRLDataSet.Gastos)
        Me.PuestosTableAdapter.Fill(Me.RentaPRLDataSet.puestos)
        Me.HistoricoTableAdapter.Fill(Me.RentaPRLDataSet.Historico)
        Me.PrincipalTableAdapter.Fill(Me.RentaPRLDataSet.principal)
        Me.EmpresasTableAdapter.Fill(Me.RentaPRLDataSet.Empresas)
        ' Find looks up the row whose idempresa column equals idEmpresa, and the relation sources
        ' below follow that position.
        EmpresasBindingSource.Position = EmpresasBindingSource.Find("idempresa", idEmpresa)
        ' Under Mono a relation's BindingSource loses its DataMember while the form initializes and
        ' follows its parent only once it is set again, after the companies are loaded.
        EmpresasprincipalBindingSource.DataMember = "Empresas_principal"
        EmpresasGastosBindingSource.DataMember = "Empresas_Gastos"
        PuestosBindingSource.DataMember = "Empresas_puestos"
        ' The grids map their columns when they bind, so they bind again to the company's rows.
        For Each grid In {datag_principal1, datag_principal2, DataGridView1Gastos}
            Dim source = grid.DataSource
            grid.DataSource = Nothing
            grid.DataSource = source
        Next
        ' Under Mono the combo does not follow a position that is already the current one (the
        ' first company), so it is set to the company too.
        EmpresaCombo.SelectedValue = idEmpresa
    End Sub

    Private Sub btn_AñadirEmpresa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_AñadirEmpresa.Click
        ' Returns to Inicio before closing this form; Button1 below does the same.
        My.Forms.Inicio.Show()
        Me.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        My.Forms.Inicio.Show()
        Me.Close()
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        ' Show is not modal, so disabling this form keeps the user off the grids while
        ' FormNuevoPuesto is open; nothing here enables it again.
        Me.Enabled = False
        FormNuevoPuesto.Show()
    End Sub

    Private Sub datag_principal1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles datag_principal1.CellContentClick
        ' Fixed column indexes pick the editor, for example a click in column 21 opens
        ' FormFormula, so reordering the grid's columns changes which form opens.
        If e.ColumnIndex = 21 Then
            Me.Enabled = False
            FormFormula.Show()
        ElseIf e.ColumnIndex = 19 Then
            Me.Enabled = False
            FormIndicador.Show()
        ElseIf e.ColumnIndex = 23 Then
            Me.Enabled = False
            FormFrecuencia.Show()
        ElseIf e.ColumnIndex = 25 Then
            Me.Enabled = False
            FormResponsable.Show()
        ElseIf e.ColumnIndex = 15 Then
            Me.Enabled = False
            FormCoste.Show()
        ElseIf e.ColumnIndex = 27 Then
            Me.Enabled = False
            FormFecha.Show()
        ElseIf e.ColumnIndex = 7 Then
            Me.Enabled = False
            FormRiesgos.Show()
        ElseIf e.ColumnIndex = 13 Then
            Me.Enabled = False
            FormMedidasPreventivas.Show()
        ElseIf e.ColumnIndex = 10 Then
            Me.Enabled = False
            FormNivelDeRiesgo.Show()
        End If

        Dim resultado As DialogResult
        ' The second-to-last column deletes. Cell 0 holds the principal id: its Historico rows are
        ' removed first, then the principal row. Principal is refilled so the grid drops the row,
        ' and rentabilidad recomputes.
        If e.ColumnIndex = datag_principal1.Columns.Count - 2 Then
            resultado = MessageBox.Show("¿Está seguro de que desea borrar la fila seleccionada? Esta operación es irreversible", "¡Atención!",
                                        MessageBoxButtons.YesNo)
            If resultado = Windows.Forms.DialogResult.Yes Then
                Me.HistoricoTableAdapter.BorrarSegunIdPrincipal(datag_principal1.CurrentRow.Cells(0).Value)
                Me.PrincipalTableAdapter.BorrarDePrincipal(datag_principal1.CurrentRow.Cells(0).Value)
                Me.PrincipalTableAdapter.Fill(Me.RentaPRLDataSet.principal)
                rentabilidad()
            End If
        End If
        'INFORME
        If e.ColumnIndex = datag_principal1.Columns.Count - 1 Then
            If IsDBNull(datag_principal2.CurrentRow.Cells(3).Value) Then
                MsgBox("Para ver el informe es necesario introducir un indicador")
            Else
                Me.Enabled = False
                FormInforme.Show()
            End If
        End If
    End Sub

    ''' <summary>
    ''' INFORME opens the report of the selected row as a click on its Informe column does.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' A company without rows has no indicator to report.
        If datag_principal1.CurrentRow Is Nothing Then
            MsgBox("Para ver el informe es necesario introducir un indicador")
        Else
            ' This builds the same event a click on the last column would raise. With 30 columns
            ' it passes index 29, so the report branch runs.
            datag_principal1_CellContentClick(datag_principal1, New DataGridViewCellEventArgs(datag_principal1.Columns.Count - 1, datag_principal1.CurrentCellAddress.Y))
        End If
    End Sub

    Private Sub datag_principal2_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles datag_principal2.CellContentClick
        If e.ColumnIndex = datag_principal2.Columns.Count - 1 Then
            Try
            Catch ex As Exception
            End Try
        End If

        ' The second-to-last column enters a value. It needs an indicator and no Historico entry
        ' dated today for the principal id in cell 0 of datag_principal1's current row.
        If e.ColumnIndex = datag_principal2.Columns.Count - 2 Then
            If IsDBNull(datag_principal2.CurrentRow.Cells(3).Value) Then
                MsgBox("Para introducir valoraciones es necesario añadir un indicador")
            Else
                If HistoricoTableAdapter.AveriguarSiExisteDatoHoy(Today(), datag_principal1.CurrentRow.Cells(0).Value) Then
                    MsgBox("Ya existe un dato para esta fecha")
                Else
                    Me.Enabled = False
                    FormIntroducirValor.Show()
                End If
            End If
        End If
    End Sub

    Private Sub btn_filtrarAño_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_filtrarAño.Click
        rentabilidad()
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        Me.Enabled = False
        FormGastos.Show()

    End Sub

    Private Sub DataGridView1Gastos_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1Gastos.CellContentClick
        ' The cost grid also maps fixed column indexes to editors, for example column 11 opens
        ' FormCosteHora.
        If e.ColumnIndex = 5 Then
            Me.Enabled = False
            FormConcepto.Show()
        ElseIf e.ColumnIndex = 3 Then
            Me.Enabled = False
            FormGrupo.Show()
        ElseIf e.ColumnIndex = 7 Then
            Me.Enabled = False
            FormPersonasImplicadas.Show()
        ElseIf e.ColumnIndex = 9 Then
            Me.Enabled = False
            FormHorasPersona.Show()
        ElseIf e.ColumnIndex = 11 Then
            Me.Enabled = False
            FormCosteHora.Show()
        ElseIf e.ColumnIndex = 13 Then
            Me.Enabled = False
            FormCosteTotal.Show()
        End If
        ' The last column deletes the cost whose id is in cell 0, then refills Gastos and
        ' recomputes.
        If e.ColumnIndex = DataGridView1Gastos.Columns.Count - 1 Then
            Dim resultado As DialogResult
            resultado = MessageBox.Show("¿Está seguro de que desea borrar la fila seleccionada? Esta operación es irreversible", "¡Atención!",
                                        MessageBoxButtons.YesNo)
            If resultado = Windows.Forms.DialogResult.Yes Then
                Me.GastosTableAdapter.BorrarPorId(DataGridView1Gastos.CurrentRow.Cells(0).Value)
                Me.GastosTableAdapter.Fill(Me.RentaPRLDataSet.Gastos)
                rentabilidad()
            End If
        End If

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Stopping first makes the timer a one-shot delay: Start does nothing while the timer is
        ' already running, so several combo changes within one interval cause a single recompute.
        Timer1.Stop()
        rentabilidad()
    End Sub

    Private Sub EmpresaCombo_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles EmpresaCombo.SelectedValueChanged
        ' Copies the selected company's display text into TextBoxEmpresa; the recompute waits for
        ' Timer1.
        TextBoxEmpresa.Text = EmpresaCombo.Text
        Timer1.Start()
    End Sub

    Private Sub DataGridView1Gastos_CellClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1Gastos.CellClick
        ' Any click in the cost grid, not only on content, runs grupodecoste.
        grupodecoste()
    End Sub

End Class
