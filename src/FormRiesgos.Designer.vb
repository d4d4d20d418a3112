<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormRiesgos
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Dim RiesgoLabel As System.Windows.Forms.Label
        Me.RiesgosComboBox = New System.Windows.Forms.ComboBox()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.RentaPRLDataSet = New RentabilidadPRL.rentaPRLDataSet()
        Me.RiesgosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RiesgosTableAdapter = New RentabilidadPRL.rentaPRLDataSetTableAdapters.RiesgosTableAdapter()
        RiesgoLabel = New System.Windows.Forms.Label()
        CType(Me.RentaPRLDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RiesgosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(263, 72)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 101
        Me.Button2.Text = "Cancelar"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(344, 72)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 100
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
        Me.Label1.Size = New System.Drawing.Size(346, 13)
        Me.Label1.TabIndex = 99
        Me.Label1.Text = "Seleccione o redacte un riesgo/condición de trabajo para el puesto"
        '
        'RiesgoLabel
        '
        RiesgoLabel.AutoSize = True
        RiesgoLabel.Location = New System.Drawing.Point(12, 45)
        RiesgoLabel.Name = "RiesgoLabel"
        RiesgoLabel.Size = New System.Drawing.Size(95, 13)
        RiesgoLabel.TabIndex = 97
        RiesgoLabel.Text = "Riesgo"
        '
        'RiesgosComboBox
        '
        Me.RiesgosComboBox.DataSource = Me.RiesgosBindingSource
        Me.RiesgosComboBox.DisplayMember = "Riesgo"
        Me.RiesgosComboBox.FormattingEnabled = True
        Me.RiesgosComboBox.Location = New System.Drawing.Point(113, 42)
        Me.RiesgosComboBox.Name = "RiesgosComboBox"
        Me.RiesgosComboBox.Size = New System.Drawing.Size(306, 21)
        Me.RiesgosComboBox.TabIndex = 98
        Me.RiesgosComboBox.ValueMember = "Id"
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.Transparent
        Me.Button6.Image = My.Resources.Resources.eraseicon
        Me.Button6.Location = New System.Drawing.Point(425, 42)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(22, 22)
        Me.Button6.TabIndex = 102
        Me.Button6.UseVisualStyleBackColor = False
        '
        'RentaPRLDataSet
        '
        Me.RentaPRLDataSet.DataSetName = "rentaPRLDataSet"
        Me.RentaPRLDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'RiesgosBindingSource
        '
        Me.RiesgosBindingSource.DataMember = "Riesgos"
        Me.RiesgosBindingSource.DataSource = Me.RentaPRLDataSet
        '
        'RiesgosTableAdapter
        '
        Me.RiesgosTableAdapter.ClearBeforeFill = True
        '
        'FormRiesgos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(466, 117)
        Me.ControlBox = False
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(RiesgoLabel)
        Me.Controls.Add(Me.RiesgosComboBox)
        Me.Name = "FormRiesgos"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Riesgos"
        Me.TopMost = True
        CType(Me.RentaPRLDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RiesgosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents RiesgosComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents RentaPRLDataSet As RentabilidadPRL.rentaPRLDataSet
    Friend WithEvents RiesgosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RiesgosTableAdapter As RentabilidadPRL.rentaPRLDataSetTableAdapters.RiesgosTableAdapter
End Class
