<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormInforme
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ChartArea1 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim ValorLabel As System.Windows.Forms.Label
        Dim FechaLabel As System.Windows.Forms.Label
        Dim Series1 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.HistóricoDataGridView = New System.Windows.Forms.DataGridView()
        Me.ValorDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FechaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IdIndicador = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Id = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HistoricoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RentaPRLDataSet = New RentabilidadPRL.rentaPRLDataSet()
        Me.EmpresasTableAdapter = New RentabilidadPRL.rentaPRLDataSetTableAdapters.EmpresasTableAdapter()
        Me.PuestosTableAdapter = New RentabilidadPRL.rentaPRLDataSetTableAdapters.puestosTableAdapter()
        Me.EmpresasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.IndicadoresTableAdapter = New RentabilidadPRL.rentaPRLDataSetTableAdapters.IndicadoresTableAdapter()
        Me.HistoricoTableAdapter = New RentabilidadPRL.rentaPRLDataSetTableAdapters.HistoricoTableAdapter()
        Me.Chart1 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.valortxtbox = New System.Windows.Forms.TextBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.FechaDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.ValorTextBox = New System.Windows.Forms.TextBox()
        Me.TableAdapterManager = New RentabilidadPRL.rentaPRLDataSetTableAdapters.TableAdapterManager()
        Me.IndicadoresBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Button6 = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.PuestosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        ValorLabel = New System.Windows.Forms.Label()
        FechaLabel = New System.Windows.Forms.Label()
        Dim ValorLabel1 As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Me.GroupBox2.SuspendLayout()
        CType(Me.HistóricoDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HistoricoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RentaPRLDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmpresasBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.IndicadoresBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PuestosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ValorLabel
        '
        ValorLabel.AutoSize = True
        ValorLabel.Location = New System.Drawing.Point(3, 26)
        ValorLabel.Name = "Label7"
        ValorLabel.Size = New System.Drawing.Size(33, 13)
        ValorLabel.TabIndex = 0
        ValorLabel.Text = "valor:"
        '
        'FechaLabel
        '
        FechaLabel.AutoSize = True
        FechaLabel.Location = New System.Drawing.Point(77, 26)
        FechaLabel.Name = "FechaLabel"
        FechaLabel.Size = New System.Drawing.Size(37, 13)
        FechaLabel.TabIndex = 2
        FechaLabel.Text = "fecha:"
        '
        'ValorLabel1
        '
        ValorLabel1.AutoSize = True
        ValorLabel1.Location = New System.Drawing.Point(3, 26)
        ValorLabel1.Name = "ValorLabel"
        ValorLabel1.Size = New System.Drawing.Size(33, 13)
        ValorLabel1.TabIndex = 0
        ValorLabel1.Text = "valor:"
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.White
        Me.GroupBox2.Controls.Add(Me.Button2)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.DateTimePicker2)
        Me.GroupBox2.Controls.Add(Me.DateTimePicker1)
        Me.GroupBox2.Controls.Add(Me.Button3)
        Me.GroupBox2.Location = New System.Drawing.Point(428, 340)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(162, 173)
        Me.GroupBox2.TabIndex = 101
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Filtrado"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(105, 130)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(48, 23)
        Me.Button2.TabIndex = 92
        Me.Button2.Text = "Limpiar"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label4.Location = New System.Drawing.Point(24, 52)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(21, 13)
        Me.Label4.TabIndex = 91
        Me.Label4.Text = "Fin"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label3.Location = New System.Drawing.Point(13, 26)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(32, 13)
        Me.Label3.TabIndex = 90
        Me.Label3.Text = "Inicio"
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker2.Location = New System.Drawing.Point(55, 48)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(98, 20)
        Me.DateTimePicker2.TabIndex = 89
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker1.Location = New System.Drawing.Point(55, 22)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(98, 20)
        Me.DateTimePicker1.TabIndex = 88
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(105, 101)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(48, 23)
        Me.Button3.TabIndex = 87
        Me.Button3.Text = "Ver"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Maroon
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(56, 16)
        Me.Label1.TabIndex = 96
        Me.Label1.Text = "Label1"
        '
        'HistóricoDataGridView
        '
        Me.HistóricoDataGridView.AllowUserToAddRows = False
        Me.HistóricoDataGridView.AllowUserToDeleteRows = False
        Me.HistóricoDataGridView.AllowUserToResizeColumns = False
        Me.HistóricoDataGridView.AllowUserToResizeRows = False
        Me.HistóricoDataGridView.AutoGenerateColumns = False
        Me.HistóricoDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.HistóricoDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.HistóricoDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.HistóricoDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ValorDataGridViewTextBoxColumn, Me.FechaDataGridViewTextBoxColumn, Me.IdIndicador, Me.Id})
        Me.HistóricoDataGridView.DataSource = Me.HistoricoBindingSource
        Me.HistóricoDataGridView.Location = New System.Drawing.Point(14, 41)
        Me.HistóricoDataGridView.Name = "HistóricoDataGridView"
        Me.HistóricoDataGridView.ReadOnly = True
        Me.HistóricoDataGridView.RowHeadersVisible = False
        Me.HistóricoDataGridView.Size = New System.Drawing.Size(227, 425)
        Me.HistóricoDataGridView.TabIndex = 94
        '
        'ValorDataGridViewTextBoxColumn
        '
        Me.ValorDataGridViewTextBoxColumn.DataPropertyName = "valor"
        Me.ValorDataGridViewTextBoxColumn.HeaderText = "valor"
        Me.ValorDataGridViewTextBoxColumn.Name = "ValorDataGridViewTextBoxColumn"
        Me.ValorDataGridViewTextBoxColumn.ReadOnly = True
        '
        'FechaDataGridViewTextBoxColumn
        '
        Me.FechaDataGridViewTextBoxColumn.DataPropertyName = "fecha"
        Me.FechaDataGridViewTextBoxColumn.HeaderText = "fecha"
        Me.FechaDataGridViewTextBoxColumn.Name = "FechaDataGridViewTextBoxColumn"
        Me.FechaDataGridViewTextBoxColumn.ReadOnly = True
        '
        'IdIndicador
        '
        Me.IdIndicador.DataPropertyName = "IdIndicador"
        Me.IdIndicador.HeaderText = "IdIndicador"
        Me.IdIndicador.Name = "IdIndicador"
        Me.IdIndicador.ReadOnly = True
        Me.IdIndicador.Visible = False
        '
        'Id
        '
        Me.Id.DataPropertyName = "Id"
        Me.Id.HeaderText = "Id"
        Me.Id.Name = "Id"
        Me.Id.ReadOnly = True
        Me.Id.Visible = False
        '
        'HistoricoBindingSource
        '
        Me.HistoricoBindingSource.DataMember = "Historico"
        Me.HistoricoBindingSource.DataSource = Me.RentaPRLDataSet
        '
        'RentaPRLDataSet
        '
        Me.RentaPRLDataSet.DataSetName = "rentaPRLDataSet"
        Me.RentaPRLDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'EmpresasTableAdapter
        '
        Me.EmpresasTableAdapter.ClearBeforeFill = True
        '
        'PuestosTableAdapter
        '
        Me.PuestosTableAdapter.ClearBeforeFill = True
        '
        'EmpresasBindingSource
        '
        Me.EmpresasBindingSource.DataMember = "Empresas"
        Me.EmpresasBindingSource.DataSource = Me.RentaPRLDataSet
        '
        'IndicadoresTableAdapter
        '
        Me.IndicadoresTableAdapter.ClearBeforeFill = True
        '
        'HistoricoTableAdapter
        '
        Me.HistoricoTableAdapter.ClearBeforeFill = True
        '
        'Chart1
        '
        ChartArea1.AxisX.LineColor = System.Drawing.Color.Gray
        ChartArea1.AxisX.MajorGrid.LineColor = System.Drawing.Color.DarkGray
        ChartArea1.AxisX.MajorTickMark.LineColor = System.Drawing.Color.Gray
        ChartArea1.AxisX.MinorGrid.Enabled = True
        ChartArea1.AxisX.MinorGrid.LineColor = System.Drawing.Color.Gainsboro
        ChartArea1.AxisY.LineColor = System.Drawing.Color.Gray
        ChartArea1.AxisY.MajorGrid.LineColor = System.Drawing.Color.DarkGray
        ChartArea1.AxisY.MajorTickMark.LineColor = System.Drawing.Color.Gray
        ChartArea1.AxisY.MinorGrid.Enabled = True
        ChartArea1.AxisY.MinorGrid.LineColor = System.Drawing.Color.Gainsboro
        ChartArea1.Name = "Default"
        Me.Chart1.ChartAreas.Add(ChartArea1)
        Me.Chart1.Location = New System.Drawing.Point(247, 28)
        Me.Chart1.Name = "Chart1"
        Series1.ChartArea = "Default"
        Series1.Color = System.Drawing.Color.LightSalmon
        Series1.Name = "Evolución"
        Me.Chart1.Series.Add(Series1)
        Me.Chart1.Size = New System.Drawing.Size(577, 313)
        Me.Chart1.TabIndex = 106
        Me.Chart1.Text = "Chart2"
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Pink
        Me.Panel4.Controls.Add(Me.Button4)
        Me.Panel4.Controls.Add(Me.Label5)
        Me.Panel4.Controls.Add(ValorLabel)
        Me.Panel4.Controls.Add(Me.valortxtbox)
        Me.Panel4.Location = New System.Drawing.Point(596, 433)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(228, 80)
        Me.Panel4.TabIndex = 108
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(185, 41)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(38, 23)
        Me.Button4.TabIndex = 63
        Me.Button4.Text = "Ok"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.DimGray
        Me.Label5.Location = New System.Drawing.Point(3, 5)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(94, 15)
        Me.Label5.TabIndex = 62
        Me.Label5.Text = "Corregir valor"
        '
        'valortxtbox
        '
        Me.valortxtbox.Location = New System.Drawing.Point(6, 42)
        Me.valortxtbox.Name = "valortxtbox"
        Me.valortxtbox.Size = New System.Drawing.Size(174, 20)
        Me.valortxtbox.TabIndex = 1
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.LightCyan
        Me.Panel3.Controls.Add(Me.Button5)
        Me.Panel3.Controls.Add(Me.Label8)
        Me.Panel3.Controls.Add(FechaLabel)
        Me.Panel3.Controls.Add(Me.FechaDateTimePicker)
        Me.Panel3.Controls.Add(ValorLabel1)
        Me.Panel3.Controls.Add(Me.ValorTextBox)
        Me.Panel3.Location = New System.Drawing.Point(596, 347)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(228, 80)
        Me.Panel3.TabIndex = 107
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(185, 41)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(38, 23)
        Me.Button5.TabIndex = 63
        Me.Button5.Text = "Ok"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.DimGray
        Me.Label8.Location = New System.Drawing.Point(3, 5)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(83, 15)
        Me.Label8.TabIndex = 62
        Me.Label8.Text = "Añadir valor"
        '
        'FechaDateTimePicker
        '
        Me.FechaDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.FechaDateTimePicker.Location = New System.Drawing.Point(80, 42)
        Me.FechaDateTimePicker.Name = "FechaDateTimePicker"
        Me.FechaDateTimePicker.Size = New System.Drawing.Size(100, 20)
        Me.FechaDateTimePicker.TabIndex = 3
        '
        'ValorTextBox
        '
        Me.ValorTextBox.Location = New System.Drawing.Point(6, 42)
        Me.ValorTextBox.Name = "ValorTextBox"
        Me.ValorTextBox.Size = New System.Drawing.Size(67, 20)
        Me.ValorTextBox.TabIndex = 1
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.Connection = Nothing
        Me.TableAdapterManager.EmpresasTableAdapter = Nothing
        Me.TableAdapterManager.FormulasTableAdapter = Nothing
        Me.TableAdapterManager.FrecuenciaTableAdapter = Nothing
        Me.TableAdapterManager.GastosDisponiblesTableAdapter = Nothing
        Me.TableAdapterManager.GastosTableAdapter = Nothing
        Me.TableAdapterManager.HistoricoTableAdapter = Nothing
        Me.TableAdapterManager.IndicadoresTableAdapter = Nothing
        Me.TableAdapterManager.MedidasPRLTableAdapter = Nothing
        Me.TableAdapterManager.NivelDeRiesgoTableAdapter = Nothing
        Me.TableAdapterManager.principalTableAdapter = Nothing
        Me.TableAdapterManager.puestosTableAdapter = Nothing
        Me.TableAdapterManager.ResponsableTableAdapter = Nothing
        Me.TableAdapterManager.RiesgosTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = RentabilidadPRL.rentaPRLDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'IndicadoresBindingSource
        '
        Me.IndicadoresBindingSource.DataMember = "Indicadores"
        Me.IndicadoresBindingSource.DataSource = Me.RentaPRLDataSet
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.Transparent
        Me.Button6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button6.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button6.FlatAppearance.BorderSize = 0
        Me.Button6.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button6.Image = My.Resources.Resources.Document
        Me.Button6.Location = New System.Drawing.Point(64, 472)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(46, 46)
        Me.Button6.TabIndex = 109
        Me.Button6.UseVisualStyleBackColor = False
        '
        'PictureBox1
        '
        Me.PictureBox1.ErrorImage = Nothing
        Me.PictureBox1.ImageLocation = "900;900"
        Me.PictureBox1.Location = New System.Drawing.Point(799, 9)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(20, 13)
        Me.PictureBox1.TabIndex = 97
        Me.PictureBox1.TabStop = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Transparent
        Me.Button1.BackgroundImage = My.Resources.Resources.exit3
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button1.Location = New System.Drawing.Point(12, 472)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(46, 46)
        Me.Button1.TabIndex = 95
        Me.Button1.UseVisualStyleBackColor = False
        '
        'PuestosBindingSource
        '
        Me.PuestosBindingSource.DataMember = "Empresas_puestos"
        Me.PuestosBindingSource.DataSource = Me.EmpresasBindingSource
        '
        'FormInforme
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(834, 527)
        Me.ControlBox = False
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Chart1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.HistóricoDataGridView)
        Me.Name = "FormInforme"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Informe de indicador"
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.HistóricoDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HistoricoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RentaPRLDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmpresasBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.IndicadoresBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PuestosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents HistóricoDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents RentaPRLDataSet As RentabilidadPRL.rentaPRLDataSet
    Friend WithEvents EmpresasBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents EmpresasTableAdapter As RentabilidadPRL.rentaPRLDataSetTableAdapters.EmpresasTableAdapter
    Friend WithEvents TableAdapterManager As RentabilidadPRL.rentaPRLDataSetTableAdapters.TableAdapterManager
    Friend WithEvents PuestosTableAdapter As RentabilidadPRL.rentaPRLDataSetTableAdapters.puestosTableAdapter
    Friend WithEvents PuestosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents IndicadoresBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents IndicadoresTableAdapter As RentabilidadPRL.rentaPRLDataSetTableAdapters.IndicadoresTableAdapter
    Friend WithEvents HistoricoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents HistoricoTableAdapter As RentabilidadPRL.rentaPRLDataSetTableAdapters.HistoricoTableAdapter
    Friend WithEvents Chart1 As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents valortxtbox As System.Windows.Forms.TextBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents FechaDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents ValorTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ValorDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FechaDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IdIndicador As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Id As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Button6 As System.Windows.Forms.Button
End Class
