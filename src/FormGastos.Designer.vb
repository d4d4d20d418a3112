<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormGastos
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
        Dim ConceptoLabel As System.Windows.Forms.Label
        Dim Coste_HoraLabel As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Me.RentaPRLDataSet = New RentabilidadPRL.rentaPRLDataSet()
        Me.GastosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GastosTableAdapter = New RentabilidadPRL.rentaPRLDataSetTableAdapters.GastosTableAdapter()
        Me.TableAdapterManager = New RentabilidadPRL.rentaPRLDataSetTableAdapters.TableAdapterManager()
        Me.Personas_implicadasTextBox = New System.Windows.Forms.TextBox()
        Me.Horas_PersonaTextBox = New System.Windows.Forms.TextBox()
        Me.Coste_HoraTextBox = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.GastosDisponiblesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GastosDisponiblesTableAdapter = New RentabilidadPRL.rentaPRLDataSetTableAdapters.GastosDisponiblesTableAdapter()
        Me.GastoComboBox = New System.Windows.Forms.ComboBox()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Personas_implicadasLabel = New System.Windows.Forms.Label()
        Me.Horas_PersonaLabel = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.GrupoCombo = New System.Windows.Forms.ComboBox()
        Me.GrupoDeCosteBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GrupoDeCosteTableAdapter = New RentabilidadPRL.rentaPRLDataSetTableAdapters.GrupoDeCosteTableAdapter()
        ConceptoLabel = New System.Windows.Forms.Label()
        Coste_HoraLabel = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        CType(Me.RentaPRLDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GastosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GastosDisponiblesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GrupoDeCosteBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ConceptoLabel
        '
        ConceptoLabel.AutoSize = True
        ConceptoLabel.Location = New System.Drawing.Point(12, 73)
        ConceptoLabel.Name = "ConceptoLabel"
        ConceptoLabel.Size = New System.Drawing.Size(153, 13)
        ConceptoLabel.TabIndex = 5
        ConceptoLabel.Text = "Añada o seleccione Concepto:"
        '
        'Coste_HoraLabel
        '
        Coste_HoraLabel.AutoSize = True
        Coste_HoraLabel.Location = New System.Drawing.Point(12, 151)
        Coste_HoraLabel.Name = "Coste_HoraLabel"
        Coste_HoraLabel.Size = New System.Drawing.Size(131, 13)
        Coste_HoraLabel.TabIndex = 11
        Coste_HoraLabel.Text = "Coste/Hora o Coste Total:"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Location = New System.Drawing.Point(12, 40)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(181, 13)
        Label2.TabIndex = 113
        Label2.Text = "Añada o seleccione Grupo de Coste:"
        '
        'RentaPRLDataSet
        '
        Me.RentaPRLDataSet.DataSetName = "rentaPRLDataSet"
        Me.RentaPRLDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GastosBindingSource
        '
        Me.GastosBindingSource.DataMember = "Gastos"
        Me.GastosBindingSource.DataSource = Me.RentaPRLDataSet
        '
        'GastosTableAdapter
        '
        Me.GastosTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.EmpresasTableAdapter = Nothing
        Me.TableAdapterManager.FormulasTableAdapter = Nothing
        Me.TableAdapterManager.FrecuenciaTableAdapter = Nothing
        Me.TableAdapterManager.GastosDisponiblesTableAdapter = Nothing
        Me.TableAdapterManager.GastosTableAdapter = Me.GastosTableAdapter
        Me.TableAdapterManager.GrupoDeCosteTableAdapter = Nothing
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
        'Personas_implicadasTextBox
        '
        Me.Personas_implicadasTextBox.Enabled = False
        Me.Personas_implicadasTextBox.Location = New System.Drawing.Point(335, 96)
        Me.Personas_implicadasTextBox.Name = "Personas_implicadasTextBox"
        Me.Personas_implicadasTextBox.Size = New System.Drawing.Size(240, 20)
        Me.Personas_implicadasTextBox.TabIndex = 8
        '
        'Horas_PersonaTextBox
        '
        Me.Horas_PersonaTextBox.Enabled = False
        Me.Horas_PersonaTextBox.Location = New System.Drawing.Point(199, 122)
        Me.Horas_PersonaTextBox.Name = "Horas_PersonaTextBox"
        Me.Horas_PersonaTextBox.Size = New System.Drawing.Size(376, 20)
        Me.Horas_PersonaTextBox.TabIndex = 10
        '
        'Coste_HoraTextBox
        '
        Me.Coste_HoraTextBox.Location = New System.Drawing.Point(199, 148)
        Me.Coste_HoraTextBox.Name = "Coste_HoraTextBox"
        Me.Coste_HoraTextBox.Size = New System.Drawing.Size(376, 20)
        Me.Coste_HoraTextBox.TabIndex = 12
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(178, 13)
        Me.Label1.TabIndex = 17
        Me.Label1.Text = "Introduzca los datos del gasto"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(443, 178)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(61, 23)
        Me.Button2.TabIndex = 16
        Me.Button2.Text = "Cancelar"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(510, 178)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(65, 23)
        Me.Button1.TabIndex = 15
        Me.Button1.Text = "Ok"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'GastosDisponiblesBindingSource
        '
        Me.GastosDisponiblesBindingSource.DataMember = "GastosDisponibles"
        Me.GastosDisponiblesBindingSource.DataSource = Me.RentaPRLDataSet
        '
        'GastosDisponiblesTableAdapter
        '
        Me.GastosDisponiblesTableAdapter.ClearBeforeFill = True
        '
        'GastoComboBox
        '
        Me.GastoComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GastosDisponiblesBindingSource, "Gasto", True))
        Me.GastoComboBox.DataSource = Me.GastosDisponiblesBindingSource
        Me.GastoComboBox.DisplayMember = "Gasto"
        Me.GastoComboBox.FormattingEnabled = True
        Me.GastoComboBox.Location = New System.Drawing.Point(199, 69)
        Me.GastoComboBox.Name = "GastoComboBox"
        Me.GastoComboBox.Size = New System.Drawing.Size(376, 21)
        Me.GastoComboBox.TabIndex = 18
        Me.GastoComboBox.ValueMember = "Id"
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.Transparent
        Me.Button6.Image = Global.RentabilidadPRL.My.Resources.Resources.eraseicon
        Me.Button6.Location = New System.Drawing.Point(581, 68)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(22, 22)
        Me.Button6.TabIndex = 109
        Me.Button6.UseVisualStyleBackColor = False
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(13, 98)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(155, 17)
        Me.CheckBox1.TabIndex = 110
        Me.CheckBox1.Text = "¿Hay personas implicadas?"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Personas_implicadasLabel
        '
        Me.Personas_implicadasLabel.AutoSize = True
        Me.Personas_implicadasLabel.Location = New System.Drawing.Point(194, 99)
        Me.Personas_implicadasLabel.Name = "Personas_implicadasLabel"
        Me.Personas_implicadasLabel.Size = New System.Drawing.Size(135, 13)
        Me.Personas_implicadasLabel.TabIndex = 111
        Me.Personas_implicadasLabel.Text = "Nº de personas implicadas:"
        '
        'Horas_PersonaLabel
        '
        Me.Horas_PersonaLabel.AutoSize = True
        Me.Horas_PersonaLabel.Location = New System.Drawing.Point(12, 125)
        Me.Horas_PersonaLabel.Name = "Horas_PersonaLabel"
        Me.Horas_PersonaLabel.Size = New System.Drawing.Size(109, 13)
        Me.Horas_PersonaLabel.TabIndex = 112
        Me.Horas_PersonaLabel.Text = "Nº de Horas/Persona"
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.Transparent
        Me.Button3.Image = Global.RentabilidadPRL.My.Resources.Resources.eraseicon
        Me.Button3.Location = New System.Drawing.Point(581, 35)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(22, 22)
        Me.Button3.TabIndex = 115
        Me.Button3.UseVisualStyleBackColor = False
        '
        'GrupoCombo
        '
        Me.GrupoCombo.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GrupoDeCosteBindingSource, "Grupo", True))
        Me.GrupoCombo.DataSource = Me.GrupoDeCosteBindingSource
        Me.GrupoCombo.DisplayMember = "Grupo"
        Me.GrupoCombo.FormattingEnabled = True
        Me.GrupoCombo.Location = New System.Drawing.Point(199, 36)
        Me.GrupoCombo.Name = "GrupoCombo"
        Me.GrupoCombo.Size = New System.Drawing.Size(376, 21)
        Me.GrupoCombo.TabIndex = 114
        Me.GrupoCombo.ValueMember = "Id"
        '
        'GrupoDeCosteBindingSource
        '
        Me.GrupoDeCosteBindingSource.DataMember = "GrupoDeCoste"
        Me.GrupoDeCosteBindingSource.DataSource = Me.RentaPRLDataSet
        '
        'GrupoDeCosteTableAdapter
        '
        Me.GrupoDeCosteTableAdapter.ClearBeforeFill = True
        '
        'FormGastos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(609, 212)
        Me.ControlBox = False
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.GrupoCombo)
        Me.Controls.Add(Label2)
        Me.Controls.Add(Me.Horas_PersonaLabel)
        Me.Controls.Add(Me.Personas_implicadasLabel)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.GastoComboBox)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(ConceptoLabel)
        Me.Controls.Add(Me.Personas_implicadasTextBox)
        Me.Controls.Add(Me.Horas_PersonaTextBox)
        Me.Controls.Add(Coste_HoraLabel)
        Me.Controls.Add(Me.Coste_HoraTextBox)
        Me.Name = "FormGastos"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Nuevo gasto"
        CType(Me.RentaPRLDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GastosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GastosDisponiblesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GrupoDeCosteBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents RentaPRLDataSet As RentabilidadPRL.rentaPRLDataSet
    Friend WithEvents GastosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GastosTableAdapter As RentabilidadPRL.rentaPRLDataSetTableAdapters.GastosTableAdapter
    Friend WithEvents TableAdapterManager As RentabilidadPRL.rentaPRLDataSetTableAdapters.TableAdapterManager
    Friend WithEvents Personas_implicadasTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Horas_PersonaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Coste_HoraTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents GastosDisponiblesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GastosDisponiblesTableAdapter As RentabilidadPRL.rentaPRLDataSetTableAdapters.GastosDisponiblesTableAdapter
    Friend WithEvents GastoComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Personas_implicadasLabel As System.Windows.Forms.Label
    Friend WithEvents Horas_PersonaLabel As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents GrupoCombo As System.Windows.Forms.ComboBox
    Friend WithEvents GrupoDeCosteBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GrupoDeCosteTableAdapter As RentabilidadPRL.rentaPRLDataSetTableAdapters.GrupoDeCosteTableAdapter
End Class
