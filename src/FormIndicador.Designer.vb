<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormIndicador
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
        Dim RiesgoLabel As System.Windows.Forms.Label
        Dim RiesgoLabel1 As System.Windows.Forms.Label
        Dim RiesgoLabel2 As System.Windows.Forms.Label
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.IndicadoresComboBox = New System.Windows.Forms.ComboBox()
        Me.IndicadoresBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RentaPRLDataSet = New RentabilidadPRL.rentaPRLDataSet()
        Me.IndicadoresTableAdapter = New RentabilidadPRL.rentaPRLDataSetTableAdapters.IndicadoresTableAdapter()
        Me.TextBoxCoste = New System.Windows.Forms.TextBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Label4 = New System.Windows.Forms.Label()
        RiesgoLabel = New System.Windows.Forms.Label()
        RiesgoLabel1 = New System.Windows.Forms.Label()
        RiesgoLabel2 = New System.Windows.Forms.Label()
        CType(Me.IndicadoresBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RentaPRLDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RiesgoLabel
        '
        RiesgoLabel.AutoSize = True
        RiesgoLabel.Location = New System.Drawing.Point(12, 45)
        RiesgoLabel.Name = "RiesgoLabel"
        RiesgoLabel.Size = New System.Drawing.Size(51, 13)
        RiesgoLabel.TabIndex = 103
        RiesgoLabel.Text = "Indicador"
        '
        'RiesgoLabel1
        '
        RiesgoLabel1.AutoSize = True
        RiesgoLabel1.Location = New System.Drawing.Point(12, 111)
        RiesgoLabel1.Name = "Label2"
        RiesgoLabel1.Size = New System.Drawing.Size(71, 13)
        RiesgoLabel1.TabIndex = 110
        RiesgoLabel1.Text = "Coste unitario"
        '
        'RiesgoLabel2
        '
        RiesgoLabel2.AutoSize = True
        RiesgoLabel2.Location = New System.Drawing.Point(217, 111)
        RiesgoLabel2.Name = "Label3"
        RiesgoLabel2.Size = New System.Drawing.Size(13, 13)
        RiesgoLabel2.TabIndex = 111
        RiesgoLabel2.Text = "€"
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.Transparent
        Me.Button6.Image = My.Resources.Resources.eraseicon
        Me.Button6.Location = New System.Drawing.Point(425, 42)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(22, 22)
        Me.Button6.TabIndex = 108
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(263, 106)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 107
        Me.Button2.Text = "Cancelar"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(344, 106)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 106
        Me.Button1.Text = "Aceptar"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(202, 13)
        Me.Label1.TabIndex = 105
        Me.Label1.Text = "Seleccione o redacte un indicador"
        '
        'IndicadoresComboBox
        '
        Me.IndicadoresComboBox.DataSource = Me.IndicadoresBindingSource
        Me.IndicadoresComboBox.DisplayMember = "Indicador"
        Me.IndicadoresComboBox.FormattingEnabled = True
        Me.IndicadoresComboBox.Location = New System.Drawing.Point(113, 42)
        Me.IndicadoresComboBox.Name = "IndicadoresComboBox"
        Me.IndicadoresComboBox.Size = New System.Drawing.Size(306, 21)
        Me.IndicadoresComboBox.TabIndex = 104
        Me.IndicadoresComboBox.ValueMember = "Id"
        '
        'IndicadoresBindingSource
        '
        Me.IndicadoresBindingSource.DataMember = "Indicadores"
        Me.IndicadoresBindingSource.DataSource = Me.RentaPRLDataSet
        '
        'RentaPRLDataSet
        '
        Me.RentaPRLDataSet.DataSetName = "rentaPRLDataSet"
        Me.RentaPRLDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'IndicadoresTableAdapter
        '
        Me.IndicadoresTableAdapter.ClearBeforeFill = True
        '
        'TextBoxCoste
        '
        Me.TextBoxCoste.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IndicadoresBindingSource, "costeunitario", True))
        Me.TextBoxCoste.Location = New System.Drawing.Point(114, 107)
        Me.TextBoxCoste.Name = "TextBoxCoste"
        Me.TextBoxCoste.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxCoste.TabIndex = 109
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(139, 79)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox1.TabIndex = 113
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 79)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(121, 13)
        Me.Label4.TabIndex = 114
        Me.Label4.Text = "¿Es indicador negativo?"
        '
        'FormIndicador
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(464, 162)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(RiesgoLabel2)
        Me.Controls.Add(RiesgoLabel1)
        Me.Controls.Add(Me.TextBoxCoste)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(RiesgoLabel)
        Me.Controls.Add(Me.IndicadoresComboBox)
        Me.Name = "FormIndicador"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Indicador"
        Me.TopMost = True
        CType(Me.IndicadoresBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RentaPRLDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents IndicadoresComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents RentaPRLDataSet As RentabilidadPRL.rentaPRLDataSet
    Friend WithEvents IndicadoresBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents IndicadoresTableAdapter As RentabilidadPRL.rentaPRLDataSetTableAdapters.IndicadoresTableAdapter
    Friend WithEvents TextBoxCoste As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
End Class
