''' <summary>
''' Computes and shows per-client profitability for the year set in Form1's DateTimePicker1, working
''' on the default instances of Form1, FormInforme and FormWait. rentabilidad refills the Historico
''' and principal tables, then for each row of datag_principal2 sums Historico valor by month and by
''' year, filtered on the IdPrincipal in column 19. It turns those sums into costs with the factor
''' in column 18 of the datag_principal1 row at the same index, colours the results and writes PRL,
''' expense and net totals to Form1's text boxes. rentabilidadreducida does the same for the current
''' row only, using monthly means, while hacerchart and grupodecoste fill FormInforme's chart and
''' the expense-group total.
''' </summary>
Module Module1
    ''' <summary>
    ''' Module-level field, so any form can read or set it through Module1.
    ''' </summary>
    Public idEmpresa As Integer
    ''' <summary>
    ''' Plots FormInforme.HistóricoDataGridView as an area chart: column 1 of each row gives the X
    ''' date and column 0 the Y value, converted to Integer on assignment. Points are appended to
    ''' whatever the series already holds.
    ''' </summary>
    Public Sub hacerchart()
        For rowIndex As Integer = 0 To FormInforme.HistóricoDataGridView.Rows.Count - 1
            Dim fecha As Date
            Dim valor As Integer
            fecha = FormInforme.HistóricoDataGridView.Rows(rowIndex).Cells(1).Value
            valor =
            FormInforme.HistóricoDataGridView.Rows(rowIndex).Cells(0).Value
            FormInforme.Chart1.Series("Evolución").Points.AddXY((fecha), valor)
        Next
        FormInforme.Chart1.Series("Evolución").ChartType =
        DataVisualization.Charting.SeriesChartType.Area
        FormInforme.Chart1.ChartAreas("Default").Area3DStyle.Enable3D = False
        Try
            ' Marks the date in column 26 of Form1's selected main row with a red vertical line,
            ' placed at IntervalOffset as an OLE Automation date number. With no current row or a
            ' cell that is not a date, the Catch leaves the chart without a line.
            Dim fechadcontrato As Date = Form1.datag_principal1.CurrentRow.Cells(26).Value
            Dim serv As New DataVisualization.Charting.StripLine()
            serv.BorderColor = Drawing.Color.Red
            serv.IntervalOffset = fechadcontrato.ToOADate
            FormInforme.Chart1.ChartAreas(0).AxisX.StripLines.Add(serv)
        Catch
        End Try
        FormInforme.Chart1.ChartAreas("Default").Area3DStyle.Enable3D = False

        ' Alpha 200 of 255 keeps the area fill partly transparent.
        FormInforme.Chart1.Series("Evolución").Color = Color.FromArgb(200, 88, 188, 154)

    End Sub
    ''' <summary>
    ''' Recomputes every client row; the two Fill calls run first so that Compute works on freshly
    ''' loaded data.
    ''' </summary>
    Public Sub rentabilidad()
        Form1.HistoricoTableAdapter.Fill(Form1.RentaPRLDataSet.Historico)
        Form1.PrincipalTableAdapter.Fill(Form1.RentaPRLDataSet.principal)
        FormWait.Show()
        'calculo rentabilidad (cuadro 2)
        FormWait.Label1.Text = "Calculando medias mensuales"
        ' DoEvents lets the wait window repaint its new label before the long loops keep the UI
        ' thread busy.
        Application.DoEvents()
        Dim mesinicial As Integer = 1
        For r As Integer = 0 To Form1.datag_principal2.Rows.Count - 1
            For mesinicial = 1 To 12
                ' Filters one month, from the 1st of month m up to but not including the 1st of
                ' month m+1; DateSerial rolls month 13 over, so December's range ends on 1 January
                ' of the next year. String.Format gets no placeholders, so the concatenated text
                ' is used as it stands.
                Form1.HistoricoBindingSource.Filter =
                String.Format("Fecha >= '" & DateSerial(Form1.DateTimePicker1.Value.Year, mesinicial, 1) & "' And Fecha < '" & DateSerial(Form1.DateTimePicker1.Value.Year, mesinicial + 1, 1) & "' And IdPrincipal= '" & Form1.datag_principal2.Rows(r).Cells(19).Value & "'")
                Try
                    ' Month m lands in column m+3, so January fills column 4 and December column
                    ' 15. Compute applies the filter string to the whole Historico table; a month
                    ' with no entries yields DBNull, CDbl throws and the cell keeps its previous
                    ' value.
                    Form1.datag_principal2.Rows(r).Cells(mesinicial + 3).Value =
                    CDbl(Form1.RentaPRLDataSet.Historico.Compute("sum(valor)", Form1.HistoricoBindingSource.Filter))
                Catch
                End Try
                ' Clears the filter so HistoricoBindingSource shows all rows again before the next
                ' month or client.
                Form1.HistoricoBindingSource.RemoveFilter()
            Next
        Next

        FormWait.Label1.Text = "Calculando costes medios y totales"
        Application.DoEvents()
        ' For each client row, the year filter runs from 1 January to 31 December inclusive and
        ' again matches the IdPrincipal in column 19.
        For x = 0 To Form1.datag_principal2.Rows.Count - 1
            'COSTE MENSUAL
            Form1.HistoricoBindingSource.Filter =
            String.Format("Fecha >= '" & DateSerial(Form1.DateTimePicker1.Value.Year, 1, 1) & "' And Fecha <= '" & DateSerial(Form1.DateTimePicker1.Value.Year, 12, 31) & "' And IdPrincipal= '" & Form1.datag_principal2.Rows(x).Cells(19).Value & "'")
            Dim costemensual As Double
            Dim numerovalores As Double
            Dim sumadelaño As Double
            Dim costeanual As Double
            Try
                ' numerovalores counts the entries. If the client has no entries that
                ' year, the sum is DBNull and the Catch leaves columns 16 and 17 unchanged.
                sumadelaño = Form1.RentaPRLDataSet.Historico.Compute("sum(valor)", Form1.HistoricoBindingSource.Filter)
                numerovalores = Form1.RentaPRLDataSet.Historico.Compute("count(valor)", Form1.HistoricoBindingSource.Filter)
                ' Example: entries summing 1200 over 12 records with a factor of 1.5 give
                ' costeanual 1800 in column 17 and costemensual 1200 / 12 * 1.5 = 150 in column
                ' 16. The factor comes from the same row index in datag_principal1, so both grids
                ' must list clients in the same order.
                costeanual = sumadelaño * Form1.datag_principal1.Rows(x).Cells(18).Value
                If costeanual <> 0 Then
                    Form1.datag_principal2.Rows(x).Cells(17).Value = costeanual
                Else
                    Form1.datag_principal2.Rows(x).Cells(17).Value = 0
                End If
                costemensual = (sumadelaño / numerovalores) * Form1.datag_principal1.Rows(x).Cells(18).Value
                If costemensual <> 0 Then
                    Form1.datag_principal2.Rows(x).Cells(16).Value = costemensual
                Else
                    Form1.datag_principal2.Rows(x).Cells(16).Value = 0
                End If
            Catch ex As Exception
            End Try

            Try
                Dim cost As Double
                ' Column 18 becomes the annual cost minus column 14 of the matching main row; if
                ' the cells cannot be subtracted, the Catch leaves column 18 as it was.
                cost = Form1.datag_principal2.Rows(x).Cells(17).Value - Form1.datag_principal1.Rows(x).Cells(14).Value
                Form1.datag_principal2.Rows(x).Cells(18).Value = cost
            Catch ex As Exception
            End Try
        Next
        ' Colours column 18 green when positive and pink when zero or negative; rows with DBNull
        ' in column 17 or 18 keep their current colour.
        For colorIndex1 As Integer = 0 To Form1.datag_principal2.Rows.Count - 1
            If IsDBNull(Form1.datag_principal2.Rows(colorIndex1).Cells(17).Value) Then
                Continue For
            ElseIf IsDBNull(Form1.datag_principal2.Rows(colorIndex1).Cells(18).Value) Then
                Continue For

            Else
                If Form1.datag_principal2.Rows(colorIndex1).Cells(18).Value > 0 Then
                    Form1.datag_principal2.Rows(colorIndex1).Cells(18).Style.BackColor = Color.LightGreen
                Else
                    Form1.datag_principal2.Rows(colorIndex1).Cells(18).Style.BackColor = Color.LightPink
                End If
            End If
        Next
        ' Colours column 3 of datag_principal2 by the sign of the factor in column 18 of
        ' datag_principal1, pairing rows by index over datag_principal2's row count.
        For colorIndex2 As Integer = 0 To Form1.datag_principal2.Rows.Count - 1
            If IsDBNull(Form1.datag_principal1.Rows(colorIndex2).Cells(18).Value) Then
                Continue For
            Else
                If Form1.datag_principal1.Rows(colorIndex2).Cells(18).Value > 0 Then
                    Form1.datag_principal2.Rows(colorIndex2).Cells(3).Style.BackColor = Color.LightGreen
                Else
                    Form1.datag_principal2.Rows(colorIndex2).Cells(3).Style.BackColor = Color.LightPink
                End If
            End If

        Next

        FormWait.Label1.Text = "Calculando costes totales PRL"
        Application.DoEvents()

        ' This sum has no Try, so column 18 of every row must hold a number that converts to
        ' Decimal.
        Dim sumacosteano As Decimal = 0
        For cont As Integer = 0 To Form1.datag_principal2.Rows.Count - 1
            sumacosteano = Form1.datag_principal2.Rows(cont).Cells(18).Value + sumacosteano
        Next
        Form1.PRLTxtBox.Text = sumacosteano

        ' The numeric text is rewritten in the current culture's currency format.
        Form1.PRLTxtBox.Text = (Format((Form1.PRLTxtBox.Text), "Currency"))
        FormWait.Label1.Text = "Calculando gastos totales"
        Application.DoEvents()
        Dim costegastos As Decimal = 0
        For cont2 As Integer = 0 To Form1.DataGridView1Gastos.Rows.Count - 1
            costegastos = Form1.DataGridView1Gastos.Rows(cont2).Cells(12).Value + costegastos
        Next
        Form1.GastosTxtBox.Text = costegastos
        Form1.GastosTxtBox.Text = (Format((Form1.GastosTxtBox.Text), "Currency"))
        ' The net result is PRL total minus expenses, for example 5000 - 3200 = 1800, which is
        ' coloured green; zero also counts as green.
        Dim res As Decimal = (sumacosteano - costegastos)
        Form1.ResultadoTxtBox.Text = res
        Form1.ResultadoTxtBox.Text = (Format((Form1.ResultadoTxtBox.Text), "Currency"))
        If (Form1.ResultadoTxtBox.Text) >= 0 Then
            Form1.ResultadoTxtBox.BackColor = Color.LightGreen
        Else
            Form1.ResultadoTxtBox.BackColor = Color.LightPink
        End If
        FormWait.Close()
    End Sub
    ''' <summary>
    ''' Single-client variant: it works only on the current rows of datag_principal2 and
    ''' datag_principal1, stores monthly means instead of sums and does not write column 17.
    ''' </summary>
    Public Sub rentabilidadreducida()
        'ESTE PROCEDIMIENTO PERMITE CALCULAR LA RENTABILIDAD PERO EQUITATIVAMENTE LOS COSTES MES A MES INDEPENDIENTEMENTE
        'DE LA PERMANENCIA EN LA EMPRESA
        Form1.HistoricoTableAdapter.Fill(Form1.RentaPRLDataSet.Historico)
        Form1.PrincipalTableAdapter.Fill(Form1.RentaPRLDataSet.principal)
        FormWait.Show()

        'calculo rentabilidad (cuadro 2)
        FormWait.Label1.Text = "Calculando medias mensuales"
        Application.DoEvents()
        Dim mesinicial As Integer = 1

        For mesinicial = 1 To 12

            Form1.HistoricoBindingSource.Filter =
            String.Format("Fecha >= '" & DateSerial(Form1.DateTimePicker1.Value.Year, mesinicial, 1) & "' And Fecha < '" & DateSerial(Form1.DateTimePicker1.Value.Year, mesinicial + 1, 1) & "' And IdPrincipal= '" & Form1.datag_principal2.CurrentRow.Cells(19).Value & "'")
            Try
                ' Each month's cell gets that month's mean valor, sum divided by count, so 300
                ' over 3 entries gives 100. With no entries the sum is DBNull, the conversion
                ' throws and the cell keeps its previous value.
                Form1.datag_principal2.CurrentRow.Cells(mesinicial + 3).Value =
                (CDbl(Form1.RentaPRLDataSet.Historico.Compute("sum(valor)", Form1.HistoricoBindingSource.Filter)) / CDbl(Form1.RentaPRLDataSet.Historico.Compute("count(valor)", Form1.HistoricoBindingSource.Filter)))
            Catch
            End Try
            Form1.HistoricoBindingSource.RemoveFilter()
        Next

        FormWait.Label1.Text = "Calculando costes medios y totales"
        Application.DoEvents()
        'COSTE MENSUAL
        Form1.HistoricoBindingSource.Filter =
        String.Format("Fecha >= '" & DateSerial(Form1.DateTimePicker1.Value.Year, 1, 1) & "' And Fecha <= '" & DateSerial(Form1.DateTimePicker1.Value.Year, 12, 31) & "' And IdPrincipal= '" & Form1.datag_principal2.CurrentRow.Cells(19).Value & "'")
        Dim costemensual As Double
        Dim numerovalores As Double
        Dim sumadelaño As Double
        Try
            sumadelaño = Form1.RentaPRLDataSet.Historico.Compute("sum(valor)", Form1.HistoricoBindingSource.Filter)
            numerovalores = Form1.RentaPRLDataSet.Historico.Compute("count(valor)", Form1.HistoricoBindingSource.Filter)
            ' Monthly cost is the year's mean value times the current main row's factor in column
            ' 18; no annual cost is stored here.
            costemensual = ((sumadelaño / numerovalores) * Form1.datag_principal1.CurrentRow.Cells(18).Value)


            If costemensual <> 0 Then
                Form1.datag_principal2.CurrentRow.Cells(16).Value = costemensual
            Else
                Form1.datag_principal2.CurrentRow.Cells(16).Value = 0
            End If
        Catch ex As Exception
        End Try

        Try
            Dim cost As Double
            ' Unlike rentabilidad, column 18 here is the monthly cost in column 16 minus column
            ' 14, not the annual cost minus it.
            cost = Form1.datag_principal2.CurrentRow.Cells(16).Value - Form1.datag_principal1.CurrentRow.Cells(14).Value
            Form1.datag_principal2.CurrentRow.Cells(18).Value = cost
        Catch ex As Exception
        End Try
        ' Colouring and totals still cover all rows, so the PRL total also includes other clients'
        ' column 18 values from earlier runs.
        For colorIndex1 As Integer = 0 To Form1.datag_principal2.Rows.Count - 1
            If IsDBNull(Form1.datag_principal2.Rows(colorIndex1).Cells(17).Value) Then
                Continue For
            ElseIf IsDBNull(Form1.datag_principal2.Rows(colorIndex1).Cells(18).Value) Then
                Continue For

            Else
                If Form1.datag_principal2.Rows(colorIndex1).Cells(18).Value > 0 Then
                    Form1.datag_principal2.Rows(colorIndex1).Cells(18).Style.BackColor = Color.LightGreen
                Else
                    Form1.datag_principal2.Rows(colorIndex1).Cells(18).Style.BackColor = Color.LightPink
                End If
            End If
        Next
        For colorIndex2 As Integer = 0 To Form1.datag_principal2.Rows.Count - 1
            If IsDBNull(Form1.datag_principal1.Rows(colorIndex2).Cells(18).Value) Then
                Continue For
            Else
                If Form1.datag_principal1.Rows(colorIndex2).Cells(18).Value > 0 Then
                    Form1.datag_principal2.Rows(colorIndex2).Cells(3).Style.BackColor = Color.LightGreen
                Else
                    Form1.datag_principal2.Rows(colorIndex2).Cells(3).Style.BackColor = Color.LightPink
                End If
            End If

        Next

        FormWait.Label1.Text = "Calculando costes totales PRL"
        Application.DoEvents()

        Dim sumacosteano As Decimal = 0
        For cont As Integer = 0 To Form1.datag_principal2.Rows.Count - 1
            sumacosteano = Form1.datag_principal2.Rows(cont).Cells(18).Value + sumacosteano
        Next
        Form1.PRLTxtBox.Text = sumacosteano

        Form1.PRLTxtBox.Text = (Format((Form1.PRLTxtBox.Text), "Currency"))
        FormWait.Label1.Text = "Calculando gastos totales"
        Application.DoEvents()
        Dim costegastos As Decimal = 0
        For cont2 As Integer = 0 To Form1.DataGridView1Gastos.Rows.Count - 1
            ' Column 12 of the expenses grid is Coste Total, as in rentabilidad.
            costegastos = Form1.DataGridView1Gastos.Rows(cont2).Cells(12).Value + costegastos
        Next
        Form1.GastosTxtBox.Text = costegastos
        Form1.GastosTxtBox.Text = (Format((Form1.GastosTxtBox.Text), "Currency"))
        Dim res As Decimal = (sumacosteano - costegastos)
        Form1.ResultadoTxtBox.Text = res
        Form1.ResultadoTxtBox.Text = (Format((Form1.ResultadoTxtBox.Text), "Currency"))
        If (Form1.ResultadoTxtBox.Text) >= 0 Then
            Form1.ResultadoTxtBox.BackColor = Color.LightGreen
        Else
            Form1.ResultadoTxtBox.BackColor = Color.LightPink
        End If
        FormWait.Close()
    End Sub
    ''' <summary>
    ''' Shows in SumaGC the total that SumaDeCosteTotalPorGrupo returns for the group in column 2 of
    ''' the selected expense row, and puts that group's name, quoted, on the third line of Label5.
    ''' With no selected row, the Catch leaves both controls unchanged.
    ''' </summary>
    Public Sub grupodecoste()

        Try
            Form1.SumaGC.Text = (Form1.GastosTableAdapter.SumaDeCosteTotalPorGrupo(Form1.DataGridView1Gastos.CurrentRow.Cells(2).Value))
            Form1.Label5.Text = ("Coste total" & vbCrLf & "del grupo de coste " & vbCrLf & "'" & Form1.DataGridView1Gastos.CurrentRow.Cells(2).Value & "'")

        Catch
        End Try

    End Sub
End Module
