<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormNivelDeRiesgo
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.RentaPRLDataSet = New RentabilidadPRL.rentaPRLDataSet()
        Me.NivelDeRiesgoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.NivelDeRiesgoTableAdapter = New RentabilidadPRL.rentaPRLDataSetTableAdapters.NivelDeRiesgoTableAdapter()
        Me.TableAdapterManager = New RentabilidadPRL.rentaPRLDataSetTableAdapters.TableAdapterManager()
        Me.Nivel_de_RiesgoComboBox = New System.Windows.Forms.ComboBox()
        CType(Me.RentaPRLDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NivelDeRiesgoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(173, 13)
        Me.Label1.TabIndex = 17
        Me.Label1.Text = "Introduzca el nivel de Riesgo"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(140, 63)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(61, 23)
        Me.Button2.TabIndex = 16
        Me.Button2.Text = "Cancelar"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(207, 63)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(65, 23)
        Me.Button1.TabIndex = 15
        Me.Button1.Text = "Ok"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'RentaPRLDataSet
        '
        Me.RentaPRLDataSet.DataSetName = "rentaPRLDataSet"
        Me.RentaPRLDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'NivelDeRiesgoBindingSource
        '
        Me.NivelDeRiesgoBindingSource.DataMember = "NivelDeRiesgo"
        Me.NivelDeRiesgoBindingSource.DataSource = Me.RentaPRLDataSet
        '
        'NivelDeRiesgoTableAdapter
        '
        Me.NivelDeRiesgoTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.EmpresasTableAdapter = Nothing
        Me.TableAdapterManager.HistoricoTableAdapter = Nothing
        Me.TableAdapterManager.IndicadoresTableAdapter = Nothing
        Me.TableAdapterManager.MedidasPRLTableAdapter = Nothing
        Me.TableAdapterManager.NivelDeRiesgoTableAdapter = Me.NivelDeRiesgoTableAdapter
        Me.TableAdapterManager.principalTableAdapter = Nothing
        Me.TableAdapterManager.puestosTableAdapter = Nothing
        Me.TableAdapterManager.RiesgosTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = RentabilidadPRL.rentaPRLDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'Nivel_de_RiesgoComboBox
        '
        Me.Nivel_de_RiesgoComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NivelDeRiesgoBindingSource, "Nivel de Riesgo", True))
        Me.Nivel_de_RiesgoComboBox.DataSource = Me.NivelDeRiesgoBindingSource
        Me.Nivel_de_RiesgoComboBox.DisplayMember = "Nivel de Riesgo"
        Me.Nivel_de_RiesgoComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Nivel_de_RiesgoComboBox.FormattingEnabled = True
        Me.Nivel_de_RiesgoComboBox.Location = New System.Drawing.Point(15, 36)
        Me.Nivel_de_RiesgoComboBox.Name = "Nivel_de_RiesgoComboBox"
        Me.Nivel_de_RiesgoComboBox.Size = New System.Drawing.Size(257, 21)
        Me.Nivel_de_RiesgoComboBox.TabIndex = 19
        Me.Nivel_de_RiesgoComboBox.ValueMember = "Id"
        '
        'FormNivelDeRiesgo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(284, 107)
        Me.ControlBox = False
        Me.Controls.Add(Me.Nivel_de_RiesgoComboBox)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Name = "FormNivelDeRiesgo"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Nivel de Riesgo"
        CType(Me.RentaPRLDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NivelDeRiesgoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents RentaPRLDataSet As RentabilidadPRL.rentaPRLDataSet
    Friend WithEvents NivelDeRiesgoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents NivelDeRiesgoTableAdapter As RentabilidadPRL.rentaPRLDataSetTableAdapters.NivelDeRiesgoTableAdapter
    Friend WithEvents TableAdapterManager As RentabilidadPRL.rentaPRLDataSetTableAdapters.TableAdapterManager
    Friend WithEvents Nivel_de_RiesgoComboBox As System.Windows.Forms.ComboBox
End Class
