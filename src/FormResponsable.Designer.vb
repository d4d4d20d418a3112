<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormResponsable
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
        Me.components = New System.ComponentModel.Container
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button6 = New System.Windows.Forms.Button
        Me.ResponsableComboBox = New System.Windows.Forms.ComboBox
        Me.ResponsableBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RentaPRLDataSet = New RentabilidadPRL.rentaPRLDataSet
        Me.Label2 = New System.Windows.Forms.Label
        Me.ResponsableTableAdapter = New RentabilidadPRL.rentaPRLDataSetTableAdapters.ResponsableTableAdapter
        CType(Me.ResponsableBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RentaPRLDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(210, 64)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(61, 23)
        Me.Button2.TabIndex = 12
        Me.Button2.Text = "Cancelar"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(277, 64)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(65, 23)
        Me.Button1.TabIndex = 11
        Me.Button1.Text = "Ok"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.Transparent
        Me.Button6.Image = My.Resources.Resources.eraseicon
        Me.Button6.Location = New System.Drawing.Point(348, 37)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(22, 22)
        Me.Button6.TabIndex = 114
        Me.Button6.UseVisualStyleBackColor = False
        '
        'ResponsableComboBox
        '
        Me.ResponsableComboBox.DataSource = Me.ResponsableBindingSource
        Me.ResponsableComboBox.DisplayMember = "Responsable"
        Me.ResponsableComboBox.FormattingEnabled = True
        Me.ResponsableComboBox.Location = New System.Drawing.Point(67, 37)
        Me.ResponsableComboBox.Name = "ResponsableComboBox"
        Me.ResponsableComboBox.Size = New System.Drawing.Size(275, 21)
        Me.ResponsableComboBox.TabIndex = 113
        Me.ResponsableComboBox.ValueMember = "Id"
        '
        'ResponsableBindingSource
        '
        Me.ResponsableBindingSource.DataMember = "Responsable"
        Me.ResponsableBindingSource.DataSource = Me.RentaPRLDataSet
        '
        'RentaPRLDataSet
        '
        Me.RentaPRLDataSet.DataSetName = "rentaPRLDataSet"
        Me.RentaPRLDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label2.Location = New System.Drawing.Point(64, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(221, 13)
        Me.Label2.TabIndex = 112
        Me.Label2.Text = "Introduzca o seleccione el responsable"
        '
        'ResponsableTableAdapter
        '
        Me.ResponsableTableAdapter.ClearBeforeFill = True
        '
        'FormResponsable
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(464, 102)
        Me.ControlBox = False
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.ResponsableComboBox)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Name = "FormResponsable"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Responsable"
        Me.TopMost = True
        CType(Me.ResponsableBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RentaPRLDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents ResponsableComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents RentaPRLDataSet As RentabilidadPRL.rentaPRLDataSet
    Friend WithEvents ResponsableBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ResponsableTableAdapter As RentabilidadPRL.rentaPRLDataSetTableAdapters.ResponsableTableAdapter
End Class
