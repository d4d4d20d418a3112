''' <summary>
''' Five small dialogs each change one field of the row currently selected in Form1's expense grid.
''' Button1 checks the text box, then writes through Form1.GastosTableAdapter update queries keyed
''' by the ID in column 0 of the current row, refills RentaPRLDataSet.Gastos, calls rentabilidad(),
''' re-enables Form1 and closes; on a failed check it shows a message and stays open. Button2 only
''' re-enables Form1 and closes. FormHorasPersona and FormCosteHora also recompute the total cost as
''' hours per person × hourly cost × people, then reselect the edited row after the reload.
''' </summary>
Public Class FormGrupo

    ''' <summary>
    ''' Nothing is written on this path; Form1 is re-enabled before Close so the main window is
    ''' usable again once the dialog goes.
    ''' </summary>
    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        'Esconder form
        Form1.Enabled = True
        Me.Close()

    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ' Only the empty string is rejected; any other text, spaces included, is stored as the
        ' group.
        If TextBoxGrupo.Text = "" Then
            MsgBox("Debe introducir un grupo")
            '------------------------------------------------NO CERRAR FORM
        Else
            ' The ID comes from the grid's current row at click time, so the update applies to
            ' whichever row is current when Ok is pressed.
            Form1.GastosTableAdapter.ActualizarGrupo(TextBoxGrupo.Text, Form1.DataGridView1Gastos.CurrentRow.Cells(0).Value)
            ' The data is reloaded before rentabilidad() so the figures use the new group.
            Form1.GastosTableAdapter.Fill(Form1.RentaPRLDataSet.Gastos)
            rentabilidad()
            'Esconder form
            Form1.Enabled = True
            Me.Close()
        End If
    End Sub
End Class

Public Class FormHorasPersona

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        'Esconder form
        Form1.Enabled = True
        Me.Close()
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ' Empty or non-numeric input shows a message and leaves the dialog open.
        If TextBoxHorasPersona.Text = "" Or Not IsNumeric(TextBoxHorasPersona.Text) Then
            MsgBox("Debe introducir un número")
            '------------------------------------------------NO CERRAR FORM
        Else
            '/---------------------------------------------------------------------------------
            'Declaración variables
            Dim CurrentID As Integer
            ' Decimal keeps fractional hours and costs exact through the multiplication below.
            Dim personas, Costehora, Costetotal As Decimal
            Dim horaspersona As Decimal
            '---------------------------------------------------------------------------------
            'Selección ID
            CurrentID = Form1.DataGridView1Gastos.CurrentRow.Cells(0).Value
            '---------------------------------------------------------------------------------
            'personas implicadas
            personas = 0
            ' Column 6 is read as the number of people; DBNull is checked first because converting
            ' it to Decimal would throw.
            If Not IsDBNull(Form1.DataGridView1Gastos.CurrentRow.Cells(6).Value) Then
                personas = Form1.DataGridView1Gastos.CurrentRow.Cells(6).Value
            End If

            'coste hora
            horaspersona = TextBoxHorasPersona.Text
            Costehora = 0
            ' Column 10 is read as the hourly cost, with the same null guard.
            If Not IsDBNull(Form1.DataGridView1Gastos.CurrentRow.Cells(10).Value) Then
                Costehora = Form1.DataGridView1Gastos.CurrentRow.Cells(10).Value
            End If
            ' Null cells count as zero, so a missing number of people or hourly cost gives a total
            ' of 0. Example: 10 hours × 25 × 2 people = 500.
            Costetotal = horaspersona * Costehora * personas
            ' The ID was read before Fill, so both updates hit the row selected when Ok was
            ' pressed.
            Form1.GastosTableAdapter.ActualizarHorasPersona(TextBoxHorasPersona.Text, CurrentID)
            ' The total is built from the freshly typed hours rather than the value still shown in
            ' the grid, so it agrees with what ActualizarHorasPersona just stored.
            Form1.GastosTableAdapter.ActualizarCosteTotal(Costetotal, CurrentID)
            '---------------------------------------------------------------------------------
            Form1.GastosTableAdapter.Fill(Form1.RentaPRLDataSet.Gastos)
            ' Fill rebinds the grid, so the edited row is found again by the ID in column 0 and
            ' selected; only the first match is used.
            For Each row As DataGridViewRow In Form1.DataGridView1Gastos.Rows
                If CurrentID = row.Cells(0).Value Then
                    ' Setting Selected only highlights the row; it does not move CurrentRow.
                    Form1.DataGridView1Gastos.Rows(row.Index).Selected = True
                    Exit For
                End If
            Next
            ' rentabilidad() is called only after Fill, so the Gastos table already holds the new
            ' hours and total when it runs.
            rentabilidad()
            '---------------------------------------------------------------------------------
            'Esconder form
            Form1.Enabled = True
            Me.Close()
        End If

    End Sub
End Class

Public Class FormConcepto

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        Form1.Enabled = True
        Me.Close()
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ' As in FormGrupo, only empty text is rejected.
        If TextBoxConcepto.Text = "" Then
            MsgBox("Debe introducir un concepto")
        Else
            ' Only the concept changes here, so no cost is recomputed.
            Form1.GastosTableAdapter.ActualizarConcepto(TextBoxConcepto.Text, Form1.DataGridView1Gastos.CurrentRow.Cells(0).Value)
            Form1.GastosTableAdapter.Fill(Form1.RentaPRLDataSet.Gastos)
            rentabilidad()
            Form1.Enabled = True
            Me.Close()
        End If
    End Sub
End Class

Public Class FormCosteHora

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        Form1.Enabled = True
        Me.Close()
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        If TextBoxCosteHora.Text = "" Or Not IsNumeric(TextBoxCosteHora.Text) Then
            MsgBox("Debe introducir un número")
        Else
            Dim CurrentID As Integer = Form1.DataGridView1Gastos.CurrentRow.Cells(0).Value
            ' Uninitialised Decimals start at 0, so when a guard below skips, that factor stays 0
            ' and the stored total becomes 0.
            Dim personas, horaspersona As Decimal
            ' Null cells count as zero, as in FormHorasPersona.
            If Not IsDBNull(Form1.DataGridView1Gastos.CurrentRow.Cells(6).Value) Then
                personas = Form1.DataGridView1Gastos.CurrentRow.Cells(6).Value
            End If
            ' Column 8 is read as hours per person.
            If Not IsDBNull(Form1.DataGridView1Gastos.CurrentRow.Cells(8).Value) Then
                horaspersona = Form1.DataGridView1Gastos.CurrentRow.Cells(8).Value
            End If
            ' IsNumeric passed above, so this implicit conversion of the text to Decimal is
            ' expected to succeed.
            Dim Costehora As Decimal = TextBoxCosteHora.Text
            Form1.GastosTableAdapter.ActualizarCosteHora(Costehora, CurrentID)
            ' Same formula as FormHorasPersona, with the new hourly cost; example: 3 people × 8
            ' hours × 20 = 480.
            Form1.GastosTableAdapter.ActualizarCosteTotal(personas * horaspersona * Costehora, CurrentID)
            Form1.GastosTableAdapter.Fill(Form1.RentaPRLDataSet.Gastos)
            ' The reload rebinds the grid, so the edited row is found again by its ID and
            ' selected.
            For Each row As DataGridViewRow In Form1.DataGridView1Gastos.Rows
                If CurrentID = row.Cells(0).Value Then
                    Form1.DataGridView1Gastos.Rows(row.Index).Selected = True
                    Exit For
                End If
            Next
            rentabilidad()
            Form1.Enabled = True
            Me.Close()
        End If
    End Sub
End Class

Public Class FormCosteTotal

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        Form1.Enabled = True
        Me.Close()
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        If TextBoxCosteTotal.Text = "" Or Not IsNumeric(TextBoxCosteTotal.Text) Then
            MsgBox("Debe introducir un número")
        Else
            ' The typed value is stored as the total directly, without recomputation; a later edit
            ' in FormHorasPersona or FormCosteHora replaces it with the product of the three
            ' factors.
            Form1.GastosTableAdapter.ActualizarCosteTotal(TextBoxCosteTotal.Text, Form1.DataGridView1Gastos.CurrentRow.Cells(0).Value)
            Form1.GastosTableAdapter.Fill(Form1.RentaPRLDataSet.Gastos)
            rentabilidad()
            Form1.Enabled = True
            Me.Close()
        End If
    End Sub
End Class
