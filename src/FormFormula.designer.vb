<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormFormula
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
        Me.Label1 = New System.Windows.Forms.Label
        Me.RentaPRLDataSet = New RentabilidadPRL.rentaPRLDataSet
        Me.FormulasTableAdapter = New RentabilidadPRL.rentaPRLDataSetTableAdapters.FormulasTableAdapter
        Me.FormulaComboBox = New System.Windows.Forms.ComboBox
        Me.FormulasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Button6 = New System.Windows.Forms.Button
        Me.TableAdapterManager = New RentabilidadPRL.rentaPRLDataSetTableAdapters.TableAdapterManager
        Me.Button3 = New System.Windows.Forms.Button
        CType(Me.RentaPRLDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FormulasBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(219, 66)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(61, 23)
        Me.Button2.TabIndex = 4
        Me.Button2.Text = "Cancelar"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(286, 66)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(65, 23)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "Ok"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label1.Location = New System.Drawing.Point(82, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(266, 13)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Seleccione o introduzca la fórmula de cálculo"
        '
        'RentaPRLDataSet
        '
        Me.RentaPRLDataSet.DataSetName = "rentaPRLDataSet"
        Me.RentaPRLDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'FormulasTableAdapter
        '
        Me.FormulasTableAdapter.ClearBeforeFill = True
        '
        'FormulaComboBox
        '
        Me.FormulaComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FormulasBindingSource, "Formula", True))
        Me.FormulaComboBox.DataSource = Me.FormulasBindingSource
        Me.FormulaComboBox.DisplayMember = "Formula"
        Me.FormulaComboBox.FormattingEnabled = True
        Me.FormulaComboBox.Location = New System.Drawing.Point(85, 38)
        Me.FormulaComboBox.Name = "FormulaComboBox"
        Me.FormulaComboBox.Size = New System.Drawing.Size(266, 21)
        Me.FormulaComboBox.TabIndex = 7
        Me.FormulaComboBox.ValueMember = "Id"
        '
        'FormulasBindingSource
        '
        Me.FormulasBindingSource.DataMember = "Formulas"
        Me.FormulasBindingSource.DataSource = Me.RentaPRLDataSet
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.Transparent
        Me.Button6.Image = My.Resources.Resources.eraseicon
        Me.Button6.Location = New System.Drawing.Point(357, 38)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(22, 22)
        Me.Button6.TabIndex = 109
        Me.Button6.UseVisualStyleBackColor = False
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.Connection = Nothing
        Me.TableAdapterManager.EmpresasTableAdapter = Nothing
        Me.TableAdapterManager.FormulasTableAdapter = Nothing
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
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.Transparent
        Me.Button3.Image = My.Resources.Resources.eraseicon
        Me.Button3.Location = New System.Drawing.Point(357, 36)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(22, 22)
        Me.Button3.TabIndex = 110
        Me.Button3.UseVisualStyleBackColor = False
        '
        'FormFormula
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(464, 102)
        Me.ControlBox = False
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.FormulaComboBox)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Name = "FormFormula"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Fórmula de cálculo"
        Me.TopMost = True
        CType(Me.RentaPRLDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FormulasBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents RentaPRLDataSet As RentabilidadPRL.rentaPRLDataSet
    Friend WithEvents FormulasBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents FormulasTableAdapter As RentabilidadPRL.rentaPRLDataSetTableAdapters.FormulasTableAdapter
    Friend WithEvents TableAdapterManager As RentabilidadPRL.rentaPRLDataSetTableAdapters.TableAdapterManager
    Friend WithEvents FormulaComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
End Class
