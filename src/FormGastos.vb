''' <summary>
''' A form for recording one expense against the company selected on Form1, either as persons ×
''' hours × hourly cost or as a flat cost, depending on CheckBox1. Button1 checks the fields, stores
''' the expense with NuevoGasto, and reloads Form1's Gastos table. It also adds a new concept or
''' group to its lookup table and reloads that table. Button6 and Button3 delete the selected
''' concept or group by key and reload its table. Every path that closes the form sets Form1.Enabled
''' back to True first.
''' </summary>
Public Class FormGastos


    ''' <summary>
    ''' Validate commits pending control edits and EndEdit pushes the current row into the dataset;
    ''' UpdateAll sees that row only after both steps, then writes all pending table changes to the
    ''' database.
    ''' </summary>
    Private Sub GastosBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Validate()
        Me.GastosBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.RentaPRLDataSet)

    End Sub

    Private Sub FormGastos_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Loads the two lookup tables and the expense table into the dataset this form shares with
        ' its table adapters.
        Me.GrupoDeCosteTableAdapter.Fill(Me.RentaPRLDataSet.GrupoDeCoste)
        Me.GastosDisponiblesTableAdapter.Fill(Me.RentaPRLDataSet.GastosDisponibles)
        Me.GastosTableAdapter.Fill(Me.RentaPRLDataSet.Gastos)
    End Sub

    ''' <summary>
    ''' Closes without saving anything.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Form1.Enabled = True
        Me.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' All three start at zero, so the flat-cost path stores 0 persons and 0 hours.
        Dim coste_total, coste_hora As Decimal
        Dim horas_persona As Decimal

        ' An empty concept or group is treated as none chosen; a typed one is added to its list below.
        If (GastoComboBox.Text = "") Or (GrupoCombo.Text = "") Then
            MsgBox("Debe introducir como mínimo el concepto del gasto y el grupo al que pertenece")
        Else
            Dim personas_implicadas As Integer = 0

            horas_persona = 0
            coste_hora = 0
            coste_total = 0

            ' Per-person mode: all three fields must be numeric before anything is stored.
            If CheckBox1.Checked = True Then
                If (IsNumeric(Personas_implicadasTextBox.Text) = False) Or (IsNumeric(Horas_PersonaTextBox.Text) = False) Or (IsNumeric(Coste_HoraTextBox.Text) = False) Then
                    MsgBox("Debe utilizar valores numéricos en los campos.")
                Else

                    If IsDBNull(Personas_implicadasTextBox.Text) = False Then
                        ' The text is converted implicitly under the current culture; a fractional
                        ' person count is rounded to a whole number when stored in the Integer.
                        personas_implicadas = Personas_implicadasTextBox.Text
                    End If

                    If IsDBNull(Horas_PersonaTextBox.Text) = False Then
                        horas_persona = Horas_PersonaTextBox.Text
                    End If

                    If IsDBNull(Coste_HoraTextBox.Text) = False Then
                        coste_hora = Coste_HoraTextBox.Text
                    End If

                    ' For example, 3 persons × 2.5 hours × 20 per hour gives 150.
                    coste_total = horas_persona * coste_hora * personas_implicadas

                    ' The company comes from Form1's EmpresaCombo, so a company must be selected
                    ' there; Form1's Gastos table is then refilled so it includes the new row.
                    Me.GastosTableAdapter.NuevoGasto(Form1.EmpresaCombo.SelectedValue, Me.GastoComboBox.Text, personas_implicadas, horas_persona, coste_hora, coste_total, GrupoCombo.Text)
                    Form1.GastosTableAdapter.Fill(Form1.RentaPRLDataSet.Gastos)

                    ' A result of 0 means the typed concept is not yet in GastosDisponibles. It is
                    ' inserted and the table reloaded, and the binding moves to the last row.
                    If GastosDisponiblesTableAdapter.AveriguarSiExisteGasto(GastoComboBox.Text) = 0 Then

                        Me.GastosDisponiblesTableAdapter.InsertarGasto(Me.GastoComboBox.Text)
                        Me.GastosDisponiblesTableAdapter.Fill(Me.RentaPRLDataSet.GastosDisponibles)
                        Me.GastosDisponiblesBindingSource.MoveLast()
                        Application.DoEvents()
                    End If

                    'Comprobamos si el grupo existe y si no lo insertamos en la base de datos

                    If GrupoDeCosteTableAdapter.AveriguarSiExisteGrupo(GrupoCombo.Text) = 0 Then

                        Me.GrupoDeCosteTableAdapter.InsertarGrupo(Me.GrupoCombo.Text)
                        Me.GrupoDeCosteTableAdapter.Fill(Me.RentaPRLDataSet.GrupoDeCoste)
                        Me.GrupoDeCosteBindingSource.MoveLast()
                        Application.DoEvents()
                    End If

                    ' The form is closed before rentabilidad runs, and grupodecoste runs after
                    ' that.
                    Form1.Enabled = True
                    Me.Close()
                    rentabilidad()
                End If
            Else
                ' Flat-cost mode checks only the hourly cost field.
                If IsNumeric(Coste_HoraTextBox.Text) = False Then
                    MsgBox("Debe utilizar valores numéricos en los campos.")
                Else

                    If IsDBNull(Coste_HoraTextBox.Text) = False Then
                        coste_hora = Coste_HoraTextBox.Text
                    End If

                    ' The entered cost is the whole total, so entering 200 stores 200.
                    coste_total = coste_hora

                    Me.GastosTableAdapter.NuevoGasto(Form1.EmpresaCombo.SelectedValue, Me.GastoComboBox.Text, personas_implicadas, horas_persona, coste_hora, coste_total, GrupoCombo.Text)
                    Form1.GastosTableAdapter.Fill(Form1.RentaPRLDataSet.Gastos)

                    If GastosDisponiblesTableAdapter.AveriguarSiExisteGasto(GastoComboBox.Text) = 0 Then

                        Me.GastosDisponiblesTableAdapter.InsertarGasto(Me.GastoComboBox.Text)
                        Me.GastosDisponiblesTableAdapter.Fill(Me.RentaPRLDataSet.GastosDisponibles)
                        Me.GastosDisponiblesBindingSource.MoveLast()
                        Application.DoEvents()
                    End If

                    'Comprobamos si el grupo existe y si no lo insertamos en la base de datos
                    If GrupoDeCosteTableAdapter.AveriguarSiExisteGrupo(GrupoCombo.Text) = 0 Then

                        Me.GrupoDeCosteTableAdapter.InsertarGrupo(Me.GrupoCombo.Text)
                        Me.GrupoDeCosteTableAdapter.Fill(Me.RentaPRLDataSet.GrupoDeCoste)
                        Me.GrupoDeCosteBindingSource.MoveLast()
                        Application.DoEvents()
                    End If

                    Form1.Enabled = True
                    Me.Close()
                    rentabilidad()


                End If

            End If
            ' Runs after either branch, also when a numeric check failed and nothing was stored.
            grupodecoste()

        End If

    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ' SelectedValue is Nothing when no list item is selected, for example when the text was
        ' typed in rather than picked.
        If GastoComboBox.SelectedValue Is Nothing Then
            MsgBox("Debe seleccionar un concepto para poder borrarlo")
        Else
            GastosDisponiblesTableAdapter.BorrarGasto(GastoComboBox.SelectedValue)
            ' Reloading refreshes the list of concepts after the delete.
            GastosDisponiblesTableAdapter.Fill(RentaPRLDataSet.GastosDisponibles)

        End If


    End Sub

    ''' <summary>
    ''' The person and hours fields are editable only in per-person mode; Button1 ignores them
    ''' otherwise.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked = True Then
            Personas_implicadasTextBox.Enabled = True
            Personas_implicadasLabel.Enabled = True
            Horas_PersonaLabel.Enabled = True
            Horas_PersonaTextBox.Enabled = True
        Else
            Personas_implicadasTextBox.Enabled = False
            Personas_implicadasLabel.Enabled = False
            Horas_PersonaLabel.Enabled = False
            Horas_PersonaTextBox.Enabled = False
        End If
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Same rule as deleting a concept: a group must be picked from the list, because deletion
        ' goes by its key.
        If GrupoCombo.SelectedValue Is Nothing Then
            MsgBox("Debe seleccionar un Grupo de Coste para poder borrarlo")
        Else
            GrupoDeCosteTableAdapter.BorrarGrupo(GrupoCombo.SelectedValue)
            GrupoDeCosteTableAdapter.Fill(RentaPRLDataSet.GrupoDeCoste)

        End If
    End Sub


End Class
