<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle37 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle38 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle39 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle40 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle41 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle42 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle43 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle44 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle45 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle46 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle47 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle48 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle49 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle50 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle51 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle52 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle53 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle54 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle55 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle56 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle57 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle58 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.TextBoxEmpresa = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.PRLTxtBox = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.ResultadoTxtBox = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.GastosTxtBox = New System.Windows.Forms.TextBox()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.datag_principal1 = New System.Windows.Forms.DataGridView()
        Me.IdDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IdEmpresaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EmpresaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IdPuestoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PuestoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IdRiesgoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RiesgoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AddRiesgo = New System.Windows.Forms.DataGridViewImageColumn()
        Me.IdNivelRiesgo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NivelRiesgo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AddNivel = New System.Windows.Forms.DataGridViewImageColumn()
        Me.IdMedidaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MedidaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AddMedida = New System.Windows.Forms.DataGridViewImageColumn()
        Me.Coste = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AddCoste = New System.Windows.Forms.DataGridViewImageColumn()
        Me.IdIndicadorDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IndicadorDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CosteUnitario = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AddIndicador = New System.Windows.Forms.DataGridViewImageColumn()
        Me.Formula = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AddFormula = New System.Windows.Forms.DataGridViewImageColumn()
        Me.Frecuencia = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AddFrecuencia = New System.Windows.Forms.DataGridViewImageColumn()
        Me.Responsable = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AddResponsable = New System.Windows.Forms.DataGridViewImageColumn()
        Me.Fecha = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AddFecha = New System.Windows.Forms.DataGridViewImageColumn()
        Me.borrar = New System.Windows.Forms.DataGridViewImageColumn()
        Me.Informe = New System.Windows.Forms.DataGridViewImageColumn()
        Me.EmpresasprincipalBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.EmpresasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RentaPRLDataSet = New RentabilidadPRL.rentaPRLDataSet()
        Me.datag_principal2 = New System.Windows.Forms.DataGridView()
        Me.PuestoDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RiesgoDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MedidaDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Indicador = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Ene = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Feb = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Mar = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Abr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.May = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Jun = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Jul = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Ago = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Sep = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Oct = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Nov = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Dic = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Ctotal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CosteIndicadorTotal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Resultado = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Id = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.Más = New System.Windows.Forms.DataGridViewImageColumn()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.SumaGC = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.DataGridView1Gastos = New System.Windows.Forms.DataGridView()
        Me.EmpresasGastosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Button8 = New System.Windows.Forms.Button()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.IdEmpresaLabel2 = New System.Windows.Forms.Label()
        Me.IdLabel1 = New System.Windows.Forms.Label()
        Me.IdDepartamentoLabel2 = New System.Windows.Forms.Label()
        Me.IdPuestoLabel2 = New System.Windows.Forms.Label()
        Me.IdTrabajadorLabel2 = New System.Windows.Forms.Label()
        Me.IdTareaLabel3 = New System.Windows.Forms.Label()
        Me.Indicador_deLabel1 = New System.Windows.Forms.Label()
        Me.IdIndicadorLabel2 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.btn_filtrarAño = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.EmpresaCombo = New System.Windows.Forms.ComboBox()
        Me.btn_AñadirEmpresa = New System.Windows.Forms.Button()
        Me.EmpresasTableAdapter = New RentabilidadPRL.rentaPRLDataSetTableAdapters.EmpresasTableAdapter()
        Me.PrincipalTableAdapter = New RentabilidadPRL.rentaPRLDataSetTableAdapters.principalTableAdapter()
        Me.HistoricoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.HistoricoTableAdapter = New RentabilidadPRL.rentaPRLDataSetTableAdapters.HistoricoTableAdapter()
        Me.TableAdapterManager = New RentabilidadPRL.rentaPRLDataSetTableAdapters.TableAdapterManager()
        Me.PuestosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PuestosTableAdapter = New RentabilidadPRL.rentaPRLDataSetTableAdapters.puestosTableAdapter()
        Me.GastosTableAdapter = New RentabilidadPRL.rentaPRLDataSetTableAdapters.GastosTableAdapter()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.IdDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IdEmpresaDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IdDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IdEmpresaDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GrupoDeCosteDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.ConceptoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.PersonasImplicadasDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.HorasPersonaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.CosteHoraDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.CosteTotalDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column7 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.Column8 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.datag_principal1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmpresasprincipalBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmpresasBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RentaPRLDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.datag_principal2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        CType(Me.DataGridView1Gastos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmpresasGastosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.HistoricoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PuestosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 3
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1051.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Panel3, 1, 1)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 3
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 611.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(1180, 667)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Silver
        Me.Panel3.Controls.Add(Me.Panel1)
        Me.Panel3.Controls.Add(Me.GroupBox3)
        Me.Panel3.Controls.Add(Me.TabControl1)
        Me.Panel3.Controls.Add(Me.GroupBox4)
        Me.Panel3.Controls.Add(Me.IdEmpresaLabel2)
        Me.Panel3.Controls.Add(Me.IdLabel1)
        Me.Panel3.Controls.Add(Me.IdDepartamentoLabel2)
        Me.Panel3.Controls.Add(Me.IdPuestoLabel2)
        Me.Panel3.Controls.Add(Me.IdTrabajadorLabel2)
        Me.Panel3.Controls.Add(Me.IdTareaLabel3)
        Me.Panel3.Controls.Add(Me.Indicador_deLabel1)
        Me.Panel3.Controls.Add(Me.IdIndicadorLabel2)
        Me.Panel3.Controls.Add(Me.GroupBox2)
        Me.Panel3.Controls.Add(Me.GroupBox1)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel3.Location = New System.Drawing.Point(67, 31)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1045, 605)
        Me.Panel3.TabIndex = 2
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.Panel1.Controls.Add(Me.PictureBox2)
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1045, 100)
        Me.Panel1.TabIndex = 0
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.Resources.DRARAVEL2
        Me.PictureBox2.Location = New System.Drawing.Point(886, 6)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(145, 90)
        Me.PictureBox2.TabIndex = 12
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.logocaeb1
        Me.PictureBox1.Location = New System.Drawing.Point(748, 3)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(132, 93)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 10
        Me.PictureBox1.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Calibri", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(220, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(519, 58)
        Me.Label1.TabIndex = 11
        Me.Label1.Text = "Rentabilidad de la prevención de riesgos laborales " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "y optimización de cost" & _
    "es"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Transparent
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button1.Image = My.Resources.Resources.exit3
        Me.Button1.Location = New System.Drawing.Point(7, 6)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(46, 46)
        Me.Button1.TabIndex = 58
        Me.Button1.UseVisualStyleBackColor = False
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.Gainsboro
        Me.GroupBox3.Controls.Add(Me.TextBoxEmpresa)
        Me.GroupBox3.Controls.Add(Me.Label4)
        Me.GroupBox3.Controls.Add(Me.PRLTxtBox)
        Me.GroupBox3.Controls.Add(Me.Label17)
        Me.GroupBox3.Controls.Add(Me.ResultadoTxtBox)
        Me.GroupBox3.Controls.Add(Me.Label3)
        Me.GroupBox3.Controls.Add(Me.Label7)
        Me.GroupBox3.Controls.Add(Me.GastosTxtBox)
        Me.GroupBox3.Location = New System.Drawing.Point(444, 103)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(596, 52)
        Me.GroupBox3.TabIndex = 90
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Resultados Generales"
        '
        'TextBoxEmpresa
        '
        Me.TextBoxEmpresa.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxEmpresa.Location = New System.Drawing.Point(53, 26)
        Me.TextBoxEmpresa.Name = "TextBoxEmpresa"
        Me.TextBoxEmpresa.ReadOnly = True
        Me.TextBoxEmpresa.Size = New System.Drawing.Size(128, 20)
        Me.TextBoxEmpresa.TabIndex = 103
        Me.TextBoxEmpresa.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(5, 30)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(42, 12)
        Me.Label4.TabIndex = 104
        Me.Label4.Text = "Empresa"
        '
        'PRLTxtBox
        '
        Me.PRLTxtBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PRLTxtBox.Location = New System.Drawing.Point(232, 26)
        Me.PRLTxtBox.Name = "PRLTxtBox"
        Me.PRLTxtBox.ReadOnly = True
        Me.PRLTxtBox.Size = New System.Drawing.Size(63, 20)
        Me.PRLTxtBox.TabIndex = 101
        Me.PRLTxtBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(187, 30)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(44, 12)
        Me.Label17.TabIndex = 102
        Me.Label17.Text = "Ingresos:"
        '
        'ResultadoTxtBox
        '
        Me.ResultadoTxtBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResultadoTxtBox.Location = New System.Drawing.Point(509, 26)
        Me.ResultadoTxtBox.Name = "ResultadoTxtBox"
        Me.ResultadoTxtBox.ReadOnly = True
        Me.ResultadoTxtBox.Size = New System.Drawing.Size(79, 20)
        Me.ResultadoTxtBox.TabIndex = 97
        Me.ResultadoTxtBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(459, 30)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(50, 12)
        Me.Label3.TabIndex = 98
        Me.Label3.Text = "Resultado:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(301, 30)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(67, 12)
        Me.Label7.TabIndex = 100
        Me.Label7.Text = "Coste No PRL:"
        '
        'GastosTxtBox
        '
        Me.GastosTxtBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GastosTxtBox.Location = New System.Drawing.Point(370, 26)
        Me.GastosTxtBox.Name = "GastosTxtBox"
        Me.GastosTxtBox.ReadOnly = True
        Me.GastosTxtBox.Size = New System.Drawing.Size(88, 20)
        Me.GastosTxtBox.TabIndex = 99
        Me.GastosTxtBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(1, 159)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1045, 446)
        Me.TabControl1.TabIndex = 96
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Panel2)
        Me.TabPage1.Controls.Add(Me.datag_principal1)
        Me.TabPage1.Controls.Add(Me.datag_principal2)
        Me.TabPage1.Location = New System.Drawing.Point(4, 21)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1037, 421)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Ingresos y Gestión PRL"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel2.Controls.Add(Me.PictureBox3)
        Me.Panel2.Controls.Add(Me.PictureBox5)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.Label16)
        Me.Panel2.Controls.Add(Me.Label15)
        Me.Panel2.Controls.Add(Me.Label14)
        Me.Panel2.Controls.Add(Me.Label13)
        Me.Panel2.Controls.Add(Me.Label12)
        Me.Panel2.Controls.Add(Me.Label11)
        Me.Panel2.Controls.Add(Me.Label10)
        Me.Panel2.Controls.Add(Me.Label9)
        Me.Panel2.Controls.Add(Me.Button7)
        Me.Panel2.Controls.Add(Me.Label8)
        Me.Panel2.Location = New System.Drawing.Point(4, 3)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1028, 28)
        Me.Panel2.TabIndex = 95
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = My.Resources.Resources.ayuda2
        Me.PictureBox3.Location = New System.Drawing.Point(660, 8)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(14, 14)
        Me.PictureBox3.TabIndex = 103
        Me.PictureBox3.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox3, "Descripción de cómo se van a contabilizar o calcular los indicadores.")
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = My.Resources.Resources.ayuda2
        Me.PictureBox5.Location = New System.Drawing.Point(558, 8)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(14, 14)
        Me.PictureBox5.TabIndex = 96
        Me.PictureBox5.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox5, "Elemento que ligado a la medida preventiva facilita el cálculo de la rentabilidad")
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(191, 8)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(96, 13)
        Me.Label2.TabIndex = 102
        Me.Label2.Text = "Nivel de Riesgo    |"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(887, 8)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(79, 13)
        Me.Label16.TabIndex = 101
        Me.Label16.Text = "Fecha apli.      |"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(391, 8)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(96, 13)
        Me.Label15.TabIndex = 100
        Me.Label15.Text = "Coste Medida P.   |"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(800, 8)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(86, 13)
        Me.Label14.TabIndex = 99
        Me.Label14.Text = "Responsable     |"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(703, 8)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(83, 13)
        Me.Label13.TabIndex = 98
        Me.Label13.Text = "Frecuencia       |"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(586, 8)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(99, 13)
        Me.Label12.TabIndex = 97
        Me.Label12.Text = "Desc. Cálculo        |"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(502, 8)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(83, 13)
        Me.Label11.TabIndex = 96
        Me.Label11.Text = "Indicador          |"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(299, 8)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(87, 13)
        Me.Label10.TabIndex = 95
        Me.Label10.Text = "Medida Prev.     |"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(79, 8)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(107, 13)
        Me.Label9.TabIndex = 94
        Me.Label9.Text = "|           Riesgo          |"
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.Transparent
        Me.Button7.Image = My.Resources.Resources.add3
        Me.Button7.Location = New System.Drawing.Point(46, 3)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(22, 22)
        Me.Button7.TabIndex = 93
        Me.Button7.UseVisualStyleBackColor = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(6, 8)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(40, 13)
        Me.Label8.TabIndex = 92
        Me.Label8.Text = "Puesto"
        '
        'datag_principal1
        '
        Me.datag_principal1.AllowUserToAddRows = False
        Me.datag_principal1.AllowUserToDeleteRows = False
        Me.datag_principal1.AllowUserToResizeColumns = False
        Me.datag_principal1.AllowUserToResizeRows = False
        Me.datag_principal1.AutoGenerateColumns = False
        Me.datag_principal1.BackgroundColor = System.Drawing.SystemColors.Control
        Me.datag_principal1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.datag_principal1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.datag_principal1.ColumnHeadersVisible = False
        Me.datag_principal1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IdDataGridViewTextBoxColumn, Me.IdEmpresaDataGridViewTextBoxColumn, Me.EmpresaDataGridViewTextBoxColumn, Me.IdPuestoDataGridViewTextBoxColumn, Me.PuestoDataGridViewTextBoxColumn, Me.IdRiesgoDataGridViewTextBoxColumn, Me.RiesgoDataGridViewTextBoxColumn, Me.AddRiesgo, Me.IdNivelRiesgo, Me.NivelRiesgo, Me.AddNivel, Me.IdMedidaDataGridViewTextBoxColumn, Me.MedidaDataGridViewTextBoxColumn, Me.AddMedida, Me.Coste, Me.AddCoste, Me.IdIndicadorDataGridViewTextBoxColumn, Me.IndicadorDataGridViewTextBoxColumn, Me.CosteUnitario, Me.AddIndicador, Me.Formula, Me.AddFormula, Me.Frecuencia, Me.AddFrecuencia, Me.Responsable, Me.AddResponsable, Me.Fecha, Me.AddFecha, Me.borrar, Me.Informe})
        Me.datag_principal1.DataSource = Me.EmpresasprincipalBindingSource
        Me.datag_principal1.GridColor = System.Drawing.Color.Gainsboro
        Me.datag_principal1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.datag_principal1.Location = New System.Drawing.Point(4, 34)
        Me.datag_principal1.Name = "datag_principal1"
        Me.datag_principal1.ReadOnly = True
        Me.datag_principal1.RowHeadersVisible = False
        Me.datag_principal1.Size = New System.Drawing.Size(1028, 150)
        Me.datag_principal1.TabIndex = 0
        '
        'IdDataGridViewTextBoxColumn
        '
        Me.IdDataGridViewTextBoxColumn.DataPropertyName = "Id"
        Me.IdDataGridViewTextBoxColumn.HeaderText = "Id"
        Me.IdDataGridViewTextBoxColumn.Name = "IdDataGridViewTextBoxColumn"
        Me.IdDataGridViewTextBoxColumn.ReadOnly = True
        Me.IdDataGridViewTextBoxColumn.Visible = False
        '
        'IdEmpresaDataGridViewTextBoxColumn
        '
        Me.IdEmpresaDataGridViewTextBoxColumn.DataPropertyName = "IdEmpresa"
        Me.IdEmpresaDataGridViewTextBoxColumn.HeaderText = "IdEmpresa"
        Me.IdEmpresaDataGridViewTextBoxColumn.Name = "IdEmpresaDataGridViewTextBoxColumn"
        Me.IdEmpresaDataGridViewTextBoxColumn.ReadOnly = True
        Me.IdEmpresaDataGridViewTextBoxColumn.Visible = False
        '
        'EmpresaDataGridViewTextBoxColumn
        '
        Me.EmpresaDataGridViewTextBoxColumn.DataPropertyName = "Empresa"
        Me.EmpresaDataGridViewTextBoxColumn.HeaderText = "Empresa"
        Me.EmpresaDataGridViewTextBoxColumn.Name = "EmpresaDataGridViewTextBoxColumn"
        Me.EmpresaDataGridViewTextBoxColumn.ReadOnly = True
        Me.EmpresaDataGridViewTextBoxColumn.Visible = False
        Me.EmpresaDataGridViewTextBoxColumn.Width = 80
        '
        'IdPuestoDataGridViewTextBoxColumn
        '
        Me.IdPuestoDataGridViewTextBoxColumn.DataPropertyName = "IdPuesto"
        Me.IdPuestoDataGridViewTextBoxColumn.HeaderText = "IdPuesto"
        Me.IdPuestoDataGridViewTextBoxColumn.Name = "IdPuestoDataGridViewTextBoxColumn"
        Me.IdPuestoDataGridViewTextBoxColumn.ReadOnly = True
        Me.IdPuestoDataGridViewTextBoxColumn.Visible = False
        '
        'PuestoDataGridViewTextBoxColumn
        '
        Me.PuestoDataGridViewTextBoxColumn.DataPropertyName = "Puesto"
        Me.PuestoDataGridViewTextBoxColumn.HeaderText = "Puesto"
        Me.PuestoDataGridViewTextBoxColumn.Name = "PuestoDataGridViewTextBoxColumn"
        Me.PuestoDataGridViewTextBoxColumn.ReadOnly = True
        Me.PuestoDataGridViewTextBoxColumn.Width = 80
        '
        'IdRiesgoDataGridViewTextBoxColumn
        '
        Me.IdRiesgoDataGridViewTextBoxColumn.DataPropertyName = "IdRiesgo"
        Me.IdRiesgoDataGridViewTextBoxColumn.HeaderText = "IdRiesgo"
        Me.IdRiesgoDataGridViewTextBoxColumn.Name = "IdRiesgoDataGridViewTextBoxColumn"
        Me.IdRiesgoDataGridViewTextBoxColumn.ReadOnly = True
        Me.IdRiesgoDataGridViewTextBoxColumn.Visible = False
        '
        'RiesgoDataGridViewTextBoxColumn
        '
        Me.RiesgoDataGridViewTextBoxColumn.DataPropertyName = "Riesgo"
        Me.RiesgoDataGridViewTextBoxColumn.HeaderText = "Riesgo"
        Me.RiesgoDataGridViewTextBoxColumn.Name = "RiesgoDataGridViewTextBoxColumn"
        Me.RiesgoDataGridViewTextBoxColumn.ReadOnly = True
        Me.RiesgoDataGridViewTextBoxColumn.Width = 80
        '
        'AddRiesgo
        '
        Me.AddRiesgo.HeaderText = "Add Riesgo"
        Me.AddRiesgo.Image = My.Resources.Resources.add3
        Me.AddRiesgo.Name = "AddRiesgo"
        Me.AddRiesgo.ReadOnly = True
        Me.AddRiesgo.Width = 20
        '
        'IdNivelRiesgo
        '
        Me.IdNivelRiesgo.DataPropertyName = "IdNivelRiesgo"
        Me.IdNivelRiesgo.HeaderText = "IdNivelRiesgo"
        Me.IdNivelRiesgo.Name = "IdNivelRiesgo"
        Me.IdNivelRiesgo.ReadOnly = True
        Me.IdNivelRiesgo.Visible = False
        '
        'NivelRiesgo
        '
        Me.NivelRiesgo.DataPropertyName = "NivelRiesgo"
        Me.NivelRiesgo.HeaderText = "NivelRiesgo"
        Me.NivelRiesgo.Name = "NivelRiesgo"
        Me.NivelRiesgo.ReadOnly = True
        Me.NivelRiesgo.Width = 80
        '
        'AddNivel
        '
        Me.AddNivel.HeaderText = "AddNivel"
        Me.AddNivel.Image = My.Resources.Resources.add3
        Me.AddNivel.Name = "AddNivel"
        Me.AddNivel.ReadOnly = True
        Me.AddNivel.Width = 20
        '
        'IdMedidaDataGridViewTextBoxColumn
        '
        Me.IdMedidaDataGridViewTextBoxColumn.DataPropertyName = "IdMedida"
        Me.IdMedidaDataGridViewTextBoxColumn.HeaderText = "IdMedida"
        Me.IdMedidaDataGridViewTextBoxColumn.Name = "IdMedidaDataGridViewTextBoxColumn"
        Me.IdMedidaDataGridViewTextBoxColumn.ReadOnly = True
        Me.IdMedidaDataGridViewTextBoxColumn.Visible = False
        '
        'MedidaDataGridViewTextBoxColumn
        '
        Me.MedidaDataGridViewTextBoxColumn.DataPropertyName = "Medida"
        Me.MedidaDataGridViewTextBoxColumn.HeaderText = "Medida"
        Me.MedidaDataGridViewTextBoxColumn.Name = "MedidaDataGridViewTextBoxColumn"
        Me.MedidaDataGridViewTextBoxColumn.ReadOnly = True
        Me.MedidaDataGridViewTextBoxColumn.Width = 80
        '
        'AddMedida
        '
        Me.AddMedida.HeaderText = "Add Medida"
        Me.AddMedida.Image = My.Resources.Resources.add3
        Me.AddMedida.Name = "AddMedida"
        Me.AddMedida.ReadOnly = True
        Me.AddMedida.Width = 20
        '
        'Coste
        '
        Me.Coste.DataPropertyName = "Coste"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.Format = "C2"
        DataGridViewCellStyle2.NullValue = Nothing
        Me.Coste.DefaultCellStyle = DataGridViewCellStyle2
        Me.Coste.HeaderText = "Coste"
        Me.Coste.Name = "Coste"
        Me.Coste.ReadOnly = True
        Me.Coste.Width = 80
        '
        'AddCoste
        '
        Me.AddCoste.HeaderText = "Add Coste"
        Me.AddCoste.Image = My.Resources.Resources.add3
        Me.AddCoste.Name = "AddCoste"
        Me.AddCoste.ReadOnly = True
        Me.AddCoste.Width = 20
        '
        'IdIndicadorDataGridViewTextBoxColumn
        '
        Me.IdIndicadorDataGridViewTextBoxColumn.DataPropertyName = "IdIndicador"
        Me.IdIndicadorDataGridViewTextBoxColumn.HeaderText = "IdIndicador"
        Me.IdIndicadorDataGridViewTextBoxColumn.Name = "IdIndicadorDataGridViewTextBoxColumn"
        Me.IdIndicadorDataGridViewTextBoxColumn.ReadOnly = True
        Me.IdIndicadorDataGridViewTextBoxColumn.Visible = False
        '
        'IndicadorDataGridViewTextBoxColumn
        '
        Me.IndicadorDataGridViewTextBoxColumn.DataPropertyName = "Indicador"
        Me.IndicadorDataGridViewTextBoxColumn.HeaderText = "Indicador"
        Me.IndicadorDataGridViewTextBoxColumn.Name = "IndicadorDataGridViewTextBoxColumn"
        Me.IndicadorDataGridViewTextBoxColumn.ReadOnly = True
        Me.IndicadorDataGridViewTextBoxColumn.Width = 80
        '
        'CosteUnitario
        '
        Me.CosteUnitario.DataPropertyName = "CosteUnitario"
        Me.CosteUnitario.HeaderText = "CosteUnitario"
        Me.CosteUnitario.Name = "CosteUnitario"
        Me.CosteUnitario.ReadOnly = True
        Me.CosteUnitario.Visible = False
        Me.CosteUnitario.Width = 30
        '
        'AddIndicador
        '
        Me.AddIndicador.HeaderText = "Add Indicador"
        Me.AddIndicador.Image = My.Resources.Resources.add3
        Me.AddIndicador.Name = "AddIndicador"
        Me.AddIndicador.ReadOnly = True
        Me.AddIndicador.Width = 20
        '
        'Formula
        '
        Me.Formula.DataPropertyName = "Formula"
        Me.Formula.HeaderText = "Formula"
        Me.Formula.Name = "Formula"
        Me.Formula.ReadOnly = True
        Me.Formula.Width = 80
        '
        'AddFormula
        '
        Me.AddFormula.HeaderText = "Add Formula"
        Me.AddFormula.Image = My.Resources.Resources.add3
        Me.AddFormula.Name = "AddFormula"
        Me.AddFormula.ReadOnly = True
        Me.AddFormula.Width = 20
        '
        'Frecuencia
        '
        Me.Frecuencia.DataPropertyName = "Frecuencia"
        Me.Frecuencia.HeaderText = "Frecuencia"
        Me.Frecuencia.Name = "Frecuencia"
        Me.Frecuencia.ReadOnly = True
        Me.Frecuencia.Width = 80
        '
        'AddFrecuencia
        '
        Me.AddFrecuencia.HeaderText = "Add Frecuencia"
        Me.AddFrecuencia.Image = My.Resources.Resources.add3
        Me.AddFrecuencia.Name = "AddFrecuencia"
        Me.AddFrecuencia.ReadOnly = True
        Me.AddFrecuencia.Width = 20
        '
        'Responsable
        '
        Me.Responsable.DataPropertyName = "Responsable"
        Me.Responsable.HeaderText = "Responsable"
        Me.Responsable.Name = "Responsable"
        Me.Responsable.ReadOnly = True
        Me.Responsable.Width = 80
        '
        'AddResponsable
        '
        Me.AddResponsable.HeaderText = "Add Responsable"
        Me.AddResponsable.Image = My.Resources.Resources.add3
        Me.AddResponsable.Name = "AddResponsable"
        Me.AddResponsable.ReadOnly = True
        Me.AddResponsable.Width = 20
        '
        'Fecha
        '
        Me.Fecha.DataPropertyName = "Fecha"
        Me.Fecha.HeaderText = "Fecha"
        Me.Fecha.Name = "Fecha"
        Me.Fecha.ReadOnly = True
        Me.Fecha.Width = 60
        '
        'AddFecha
        '
        Me.AddFecha.HeaderText = "Add Fecha"
        Me.AddFecha.Image = My.Resources.Resources.add3
        Me.AddFecha.Name = "AddFecha"
        Me.AddFecha.ReadOnly = True
        Me.AddFecha.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.AddFecha.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.AddFecha.Width = 20
        '
        'borrar
        '
        Me.borrar.HeaderText = ""
        Me.borrar.Image = My.Resources.Resources.eraseicon
        Me.borrar.Name = "borrar"
        Me.borrar.ReadOnly = True
        Me.borrar.Width = 20
        '
        'Informe
        '
        Me.Informe.HeaderText = "Column8"
        Me.Informe.Image = My.Resources.Resources.bar_graphp
        Me.Informe.Name = "Informe"
        Me.Informe.ReadOnly = True
        Me.Informe.Width = 20
        '
        'EmpresasprincipalBindingSource
        '
        Me.EmpresasprincipalBindingSource.DataMember = "Empresas_principal"
        Me.EmpresasprincipalBindingSource.DataSource = Me.EmpresasBindingSource
        '
        'EmpresasBindingSource
        '
        Me.EmpresasBindingSource.DataMember = "Empresas"
        Me.EmpresasBindingSource.DataSource = Me.RentaPRLDataSet
        '
        'RentaPRLDataSet
        '
        Me.RentaPRLDataSet.DataSetName = "rentaPRLDataSet"
        Me.RentaPRLDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'datag_principal2
        '
        Me.datag_principal2.AllowUserToAddRows = False
        Me.datag_principal2.AllowUserToDeleteRows = False
        Me.datag_principal2.AllowUserToResizeColumns = False
        Me.datag_principal2.AllowUserToResizeRows = False
        Me.datag_principal2.AutoGenerateColumns = False
        Me.datag_principal2.BackgroundColor = System.Drawing.SystemColors.Control
        Me.datag_principal2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.datag_principal2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.datag_principal2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PuestoDataGridViewTextBoxColumn1, Me.RiesgoDataGridViewTextBoxColumn1, Me.MedidaDataGridViewTextBoxColumn1, Me.Indicador, Me.Ene, Me.Feb, Me.Mar, Me.Abr, Me.May, Me.Jun, Me.Jul, Me.Ago, Me.Sep, Me.Oct, Me.Nov, Me.Dic, Me.Ctotal, Me.CosteIndicadorTotal, Me.Resultado, Me.Id, Me.Column1, Me.Más})
        Me.datag_principal2.DataSource = Me.EmpresasprincipalBindingSource
        Me.datag_principal2.GridColor = System.Drawing.Color.Gainsboro
        Me.datag_principal2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.datag_principal2.Location = New System.Drawing.Point(4, 190)
        Me.datag_principal2.Name = "datag_principal2"
        Me.datag_principal2.ReadOnly = True
        Me.datag_principal2.RowHeadersVisible = False
        Me.datag_principal2.Size = New System.Drawing.Size(1027, 225)
        Me.datag_principal2.TabIndex = 1
        '
        'PuestoDataGridViewTextBoxColumn1
        '
        Me.PuestoDataGridViewTextBoxColumn1.DataPropertyName = "Puesto"
        Me.PuestoDataGridViewTextBoxColumn1.HeaderText = "Puesto"
        Me.PuestoDataGridViewTextBoxColumn1.Name = "PuestoDataGridViewTextBoxColumn1"
        Me.PuestoDataGridViewTextBoxColumn1.ReadOnly = True
        Me.PuestoDataGridViewTextBoxColumn1.Width = 70
        '
        'RiesgoDataGridViewTextBoxColumn1
        '
        Me.RiesgoDataGridViewTextBoxColumn1.DataPropertyName = "Riesgo"
        Me.RiesgoDataGridViewTextBoxColumn1.HeaderText = "Riesgo"
        Me.RiesgoDataGridViewTextBoxColumn1.Name = "RiesgoDataGridViewTextBoxColumn1"
        Me.RiesgoDataGridViewTextBoxColumn1.ReadOnly = True
        Me.RiesgoDataGridViewTextBoxColumn1.Width = 70
        '
        'MedidaDataGridViewTextBoxColumn1
        '
        Me.MedidaDataGridViewTextBoxColumn1.DataPropertyName = "Medida"
        Me.MedidaDataGridViewTextBoxColumn1.HeaderText = "Medida"
        Me.MedidaDataGridViewTextBoxColumn1.Name = "MedidaDataGridViewTextBoxColumn1"
        Me.MedidaDataGridViewTextBoxColumn1.ReadOnly = True
        Me.MedidaDataGridViewTextBoxColumn1.Width = 70
        '
        'Indicador
        '
        Me.Indicador.DataPropertyName = "Indicador"
        Me.Indicador.HeaderText = "Indicador"
        Me.Indicador.Name = "Indicador"
        Me.Indicador.ReadOnly = True
        Me.Indicador.Width = 70
        '
        'Ene
        '
        DataGridViewCellStyle37.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle37.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle37.Format = "N2"
        DataGridViewCellStyle37.NullValue = Nothing
        Me.Ene.DefaultCellStyle = DataGridViewCellStyle37
        Me.Ene.HeaderText = "Ene"
        Me.Ene.Name = "Ene"
        Me.Ene.ReadOnly = True
        Me.Ene.Width = 40
        '
        'Feb
        '
        DataGridViewCellStyle38.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle38.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Feb.DefaultCellStyle = DataGridViewCellStyle38
        Me.Feb.HeaderText = "Feb"
        Me.Feb.Name = "Feb"
        Me.Feb.ReadOnly = True
        Me.Feb.Width = 40
        '
        'Mar
        '
        DataGridViewCellStyle39.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle39.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Mar.DefaultCellStyle = DataGridViewCellStyle39
        Me.Mar.HeaderText = "Mar"
        Me.Mar.Name = "Mar"
        Me.Mar.ReadOnly = True
        Me.Mar.Width = 40
        '
        'Abr
        '
        DataGridViewCellStyle40.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle40.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Abr.DefaultCellStyle = DataGridViewCellStyle40
        Me.Abr.HeaderText = "Abr"
        Me.Abr.Name = "Abr"
        Me.Abr.ReadOnly = True
        Me.Abr.Width = 40
        '
        'May
        '
        DataGridViewCellStyle41.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle41.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.May.DefaultCellStyle = DataGridViewCellStyle41
        Me.May.HeaderText = "May"
        Me.May.Name = "May"
        Me.May.ReadOnly = True
        Me.May.Width = 40
        '
        'Jun
        '
        DataGridViewCellStyle42.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle42.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Jun.DefaultCellStyle = DataGridViewCellStyle42
        Me.Jun.HeaderText = "Jun"
        Me.Jun.Name = "Jun"
        Me.Jun.ReadOnly = True
        Me.Jun.Width = 40
        '
        'Jul
        '
        DataGridViewCellStyle43.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle43.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Jul.DefaultCellStyle = DataGridViewCellStyle43
        Me.Jul.HeaderText = "Jul"
        Me.Jul.Name = "Jul"
        Me.Jul.ReadOnly = True
        Me.Jul.Width = 40
        '
        'Ago
        '
        DataGridViewCellStyle44.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle44.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Ago.DefaultCellStyle = DataGridViewCellStyle44
        Me.Ago.HeaderText = "Ago"
        Me.Ago.Name = "Ago"
        Me.Ago.ReadOnly = True
        Me.Ago.Width = 40
        '
        'Sep
        '
        DataGridViewCellStyle45.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle45.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Sep.DefaultCellStyle = DataGridViewCellStyle45
        Me.Sep.HeaderText = "Sep"
        Me.Sep.Name = "Sep"
        Me.Sep.ReadOnly = True
        Me.Sep.Width = 40
        '
        'Oct
        '
        DataGridViewCellStyle46.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle46.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle46.Format = "N2"
        Me.Oct.DefaultCellStyle = DataGridViewCellStyle46
        Me.Oct.HeaderText = "Oct"
        Me.Oct.Name = "Oct"
        Me.Oct.ReadOnly = True
        Me.Oct.Width = 40
        '
        'Nov
        '
        DataGridViewCellStyle47.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle47.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle47.Format = "N2"
        Me.Nov.DefaultCellStyle = DataGridViewCellStyle47
        Me.Nov.HeaderText = "Nov"
        Me.Nov.Name = "Nov"
        Me.Nov.ReadOnly = True
        Me.Nov.Width = 40
        '
        'Dic
        '
        DataGridViewCellStyle48.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle48.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle48.Format = "N2"
        DataGridViewCellStyle48.NullValue = Nothing
        Me.Dic.DefaultCellStyle = DataGridViewCellStyle48
        Me.Dic.HeaderText = "Dic"
        Me.Dic.Name = "Dic"
        Me.Dic.ReadOnly = True
        Me.Dic.Width = 40
        '
        'Ctotal
        '
        Me.Ctotal.DataPropertyName = "Total"
        DataGridViewCellStyle49.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle49.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle49.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle49.Format = "C2"
        DataGridViewCellStyle49.NullValue = "—"
        Me.Ctotal.DefaultCellStyle = DataGridViewCellStyle49
        Me.Ctotal.HeaderText = "A. Medio"
        Me.Ctotal.Name = "Ctotal"
        Me.Ctotal.ReadOnly = True
        Me.Ctotal.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Ctotal.Visible = False
        Me.Ctotal.Width = 75
        '
        'CosteIndicadorTotal
        '
        Me.CosteIndicadorTotal.DataPropertyName = "CosteIndicadorTotal"
        DataGridViewCellStyle50.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle50.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle50.Format = "C2"
        DataGridViewCellStyle50.NullValue = Nothing
        Me.CosteIndicadorTotal.DefaultCellStyle = DataGridViewCellStyle50
        Me.CosteIndicadorTotal.HeaderText = "A. Total"
        Me.CosteIndicadorTotal.Name = "CosteIndicadorTotal"
        Me.CosteIndicadorTotal.ReadOnly = True
        Me.CosteIndicadorTotal.Width = 110
        '
        'Resultado
        '
        DataGridViewCellStyle51.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle51.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle51.Format = "C2"
        DataGridViewCellStyle51.NullValue = Nothing
        Me.Resultado.DefaultCellStyle = DataGridViewCellStyle51
        Me.Resultado.HeaderText = "Resultado"
        Me.Resultado.Name = "Resultado"
        Me.Resultado.ReadOnly = True
        Me.Resultado.Width = 110
        '
        'Id
        '
        Me.Id.DataPropertyName = "Id"
        Me.Id.HeaderText = "Id"
        Me.Id.Name = "Id"
        Me.Id.ReadOnly = True
        Me.Id.Visible = False
        '
        'Column1
        '
        Me.Column1.HeaderText = ""
        Me.Column1.Image = My.Resources.Resources.add3
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.ToolTipText = "Introduzca una valor para la fecha actual"
        Me.Column1.Width = 22
        '
        'Más
        '
        DataGridViewCellStyle52.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle52.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        DataGridViewCellStyle52.ForeColor = System.Drawing.Color.DimGray
        DataGridViewCellStyle52.NullValue = Nothing
        DataGridViewCellStyle52.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Más.DefaultCellStyle = DataGridViewCellStyle52
        Me.Más.HeaderText = ""
        Me.Más.Image = My.Resources.Resources.add2
        Me.Más.Name = "Más"
        Me.Más.ReadOnly = True
        Me.Más.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Más.ToolTipText = "Accede a la gestión individual del indicador"
        Me.Más.Visible = False
        Me.Más.Width = 22
        '
        'TabPage2
        '
        Me.TabPage2.AutoScroll = True
        Me.TabPage2.Controls.Add(Me.GroupBox5)
        Me.TabPage2.Controls.Add(Me.DataGridView1Gastos)
        Me.TabPage2.Controls.Add(Me.Button8)
        Me.TabPage2.Location = New System.Drawing.Point(4, 21)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(1037, 421)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Costes No PRL"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.SumaGC)
        Me.GroupBox5.Controls.Add(Me.Label5)
        Me.GroupBox5.Location = New System.Drawing.Point(923, 41)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(107, 91)
        Me.GroupBox5.TabIndex = 3
        Me.GroupBox5.TabStop = False
        '
        'SumaGC
        '
        Me.SumaGC.Location = New System.Drawing.Point(6, 62)
        Me.SumaGC.Name = "SumaGC"
        Me.SumaGC.Size = New System.Drawing.Size(94, 18)
        Me.SumaGC.TabIndex = 1
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(6, 14)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(82, 24)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "Coste total del " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "grupo de coste"
        '
        'DataGridView1Gastos
        '
        Me.DataGridView1Gastos.AllowUserToAddRows = False
        Me.DataGridView1Gastos.AllowUserToDeleteRows = False
        Me.DataGridView1Gastos.AllowUserToResizeColumns = False
        Me.DataGridView1Gastos.AllowUserToResizeRows = False
        Me.DataGridView1Gastos.AutoGenerateColumns = False
        Me.DataGridView1Gastos.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView1Gastos.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DataGridView1Gastos.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1Gastos.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IdDataGridViewTextBoxColumn2, Me.IdEmpresaDataGridViewTextBoxColumn2, Me.GrupoDeCosteDataGridViewTextBoxColumn, Me.Column2, Me.ConceptoDataGridViewTextBoxColumn, Me.Column6, Me.PersonasImplicadasDataGridViewTextBoxColumn, Me.Column3, Me.HorasPersonaDataGridViewTextBoxColumn, Me.Column4, Me.CosteHoraDataGridViewTextBoxColumn, Me.Column5, Me.CosteTotalDataGridViewTextBoxColumn, Me.Column7, Me.Column8})
        Me.DataGridView1Gastos.DataSource = Me.EmpresasGastosBindingSource
        Me.DataGridView1Gastos.Location = New System.Drawing.Point(6, 6)
        Me.DataGridView1Gastos.Name = "DataGridView1Gastos"
        Me.DataGridView1Gastos.ReadOnly = True
        Me.DataGridView1Gastos.RowHeadersVisible = False
        Me.DataGridView1Gastos.Size = New System.Drawing.Size(911, 412)
        Me.DataGridView1Gastos.TabIndex = 2
        '
        'EmpresasGastosBindingSource
        '
        Me.EmpresasGastosBindingSource.DataMember = "Empresas_Gastos"
        Me.EmpresasGastosBindingSource.DataSource = Me.EmpresasBindingSource
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(923, 6)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(107, 29)
        Me.Button8.TabIndex = 1
        Me.Button8.Text = "Nuevo Gasto"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.Gainsboro
        Me.GroupBox4.Controls.Add(Me.Button4)
        Me.GroupBox4.Location = New System.Drawing.Point(342, 103)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(96, 52)
        Me.GroupBox4.TabIndex = 89
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Generar Informe"
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(22, 25)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(60, 22)
        Me.Button4.TabIndex = 87
        Me.Button4.Text = "INFORME"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'IdEmpresaLabel2
        '
        Me.IdEmpresaLabel2.ForeColor = System.Drawing.Color.DarkGray
        Me.IdEmpresaLabel2.Location = New System.Drawing.Point(835, 567)
        Me.IdEmpresaLabel2.Name = "IdEmpresaLabel2"
        Me.IdEmpresaLabel2.Size = New System.Drawing.Size(1, 10)
        Me.IdEmpresaLabel2.TabIndex = 73
        Me.IdEmpresaLabel2.Text = "EmpresaID"
        '
        'IdLabel1
        '
        Me.IdLabel1.ForeColor = System.Drawing.Color.DarkGray
        Me.IdLabel1.Location = New System.Drawing.Point(950, 564)
        Me.IdLabel1.Name = "IdLabel1"
        Me.IdLabel1.Size = New System.Drawing.Size(1, 10)
        Me.IdLabel1.TabIndex = 2
        Me.IdLabel1.Text = "ppal ID"
        '
        'IdDepartamentoLabel2
        '
        Me.IdDepartamentoLabel2.ForeColor = System.Drawing.Color.DarkGray
        Me.IdDepartamentoLabel2.Location = New System.Drawing.Point(835, 580)
        Me.IdDepartamentoLabel2.Name = "IdDepartamentoLabel2"
        Me.IdDepartamentoLabel2.Size = New System.Drawing.Size(1, 10)
        Me.IdDepartamentoLabel2.TabIndex = 74
        Me.IdDepartamentoLabel2.Text = "DepID"
        '
        'IdPuestoLabel2
        '
        Me.IdPuestoLabel2.ForeColor = System.Drawing.Color.DarkGray
        Me.IdPuestoLabel2.Location = New System.Drawing.Point(835, 593)
        Me.IdPuestoLabel2.Name = "IdPuestoLabel2"
        Me.IdPuestoLabel2.Size = New System.Drawing.Size(1, 10)
        Me.IdPuestoLabel2.TabIndex = 75
        Me.IdPuestoLabel2.Text = "PuestoID"
        '
        'IdTrabajadorLabel2
        '
        Me.IdTrabajadorLabel2.ForeColor = System.Drawing.Color.DarkGray
        Me.IdTrabajadorLabel2.Location = New System.Drawing.Point(894, 567)
        Me.IdTrabajadorLabel2.Name = "IdTrabajadorLabel2"
        Me.IdTrabajadorLabel2.Size = New System.Drawing.Size(1, 10)
        Me.IdTrabajadorLabel2.TabIndex = 76
        Me.IdTrabajadorLabel2.Text = "TrabID"
        '
        'IdTareaLabel3
        '
        Me.IdTareaLabel3.ForeColor = System.Drawing.Color.DarkGray
        Me.IdTareaLabel3.Location = New System.Drawing.Point(894, 580)
        Me.IdTareaLabel3.Name = "IdTareaLabel3"
        Me.IdTareaLabel3.Size = New System.Drawing.Size(1, 10)
        Me.IdTareaLabel3.TabIndex = 77
        Me.IdTareaLabel3.Text = "TareaID"
        '
        'Indicador_deLabel1
        '
        Me.Indicador_deLabel1.ForeColor = System.Drawing.Color.DarkGray
        Me.Indicador_deLabel1.Location = New System.Drawing.Point(950, 589)
        Me.Indicador_deLabel1.Name = "Indicador_deLabel1"
        Me.Indicador_deLabel1.Size = New System.Drawing.Size(1, 10)
        Me.Indicador_deLabel1.TabIndex = 79
        Me.Indicador_deLabel1.Text = "indi de"
        '
        'IdIndicadorLabel2
        '
        Me.IdIndicadorLabel2.ForeColor = System.Drawing.Color.DarkGray
        Me.IdIndicadorLabel2.Location = New System.Drawing.Point(894, 593)
        Me.IdIndicadorLabel2.Name = "IdIndicadorLabel2"
        Me.IdIndicadorLabel2.Size = New System.Drawing.Size(1, 10)
        Me.IdIndicadorLabel2.TabIndex = 78
        Me.IdIndicadorLabel2.Text = "IndiID"
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Gainsboro
        Me.GroupBox2.Controls.Add(Me.DateTimePicker1)
        Me.GroupBox2.Controls.Add(Me.btn_filtrarAño)
        Me.GroupBox2.Location = New System.Drawing.Point(182, 103)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(154, 52)
        Me.GroupBox2.TabIndex = 86
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Selección año"
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.CalendarFont = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker1.CustomFormat = "yyyy"
        Me.DateTimePicker1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker1.Location = New System.Drawing.Point(15, 26)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.ShowUpDown = True
        Me.DateTimePicker1.Size = New System.Drawing.Size(70, 20)
        Me.DateTimePicker1.TabIndex = 86
        '
        'btn_filtrarAño
        '
        Me.btn_filtrarAño.Location = New System.Drawing.Point(91, 25)
        Me.btn_filtrarAño.Name = "btn_filtrarAño"
        Me.btn_filtrarAño.Size = New System.Drawing.Size(48, 23)
        Me.btn_filtrarAño.TabIndex = 87
        Me.btn_filtrarAño.Text = "Ver"
        Me.btn_filtrarAño.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Gainsboro
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.EmpresaCombo)
        Me.GroupBox1.Controls.Add(Me.btn_AñadirEmpresa)
        Me.GroupBox1.Location = New System.Drawing.Point(3, 103)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(173, 52)
        Me.GroupBox1.TabIndex = 59
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Filtrado"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(89, 11)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(42, 12)
        Me.Label6.TabIndex = 87
        Me.Label6.Text = "Empresa"
        '
        'EmpresaCombo
        '
        Me.EmpresaCombo.DataSource = Me.EmpresasBindingSource
        Me.EmpresaCombo.DisplayMember = "Nombre"
        Me.EmpresaCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.EmpresaCombo.FormattingEnabled = True
        Me.EmpresaCombo.Location = New System.Drawing.Point(6, 26)
        Me.EmpresaCombo.Name = "EmpresaCombo"
        Me.EmpresaCombo.Size = New System.Drawing.Size(134, 20)
        Me.EmpresaCombo.TabIndex = 86
        Me.EmpresaCombo.ValueMember = "IdEmpresa"
        '
        'btn_AñadirEmpresa
        '
        Me.btn_AñadirEmpresa.BackColor = System.Drawing.Color.Transparent
        Me.btn_AñadirEmpresa.Image = My.Resources.Resources.add3
        Me.btn_AñadirEmpresa.Location = New System.Drawing.Point(146, 25)
        Me.btn_AñadirEmpresa.Name = "btn_AñadirEmpresa"
        Me.btn_AñadirEmpresa.Size = New System.Drawing.Size(22, 22)
        Me.btn_AñadirEmpresa.TabIndex = 91
        Me.btn_AñadirEmpresa.UseVisualStyleBackColor = False
        '
        'EmpresasTableAdapter
        '
        Me.EmpresasTableAdapter.ClearBeforeFill = True
        '
        'PrincipalTableAdapter
        '
        Me.PrincipalTableAdapter.ClearBeforeFill = True
        '
        'HistoricoBindingSource
        '
        Me.HistoricoBindingSource.DataMember = "Historico"
        Me.HistoricoBindingSource.DataSource = Me.RentaPRLDataSet
        '
        'HistoricoTableAdapter
        '
        Me.HistoricoTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.EmpresasTableAdapter = Me.EmpresasTableAdapter
        Me.TableAdapterManager.FormulasTableAdapter = Nothing
        Me.TableAdapterManager.FrecuenciaTableAdapter = Nothing
        Me.TableAdapterManager.GastosDisponiblesTableAdapter = Nothing
        Me.TableAdapterManager.GastosTableAdapter = Nothing
        Me.TableAdapterManager.GrupoDeCosteTableAdapter = Nothing
        Me.TableAdapterManager.HistoricoTableAdapter = Me.HistoricoTableAdapter
        Me.TableAdapterManager.IndicadoresTableAdapter = Nothing
        Me.TableAdapterManager.MedidasPRLTableAdapter = Nothing
        Me.TableAdapterManager.NivelDeRiesgoTableAdapter = Nothing
        Me.TableAdapterManager.principalTableAdapter = Me.PrincipalTableAdapter
        Me.TableAdapterManager.puestosTableAdapter = Nothing
        Me.TableAdapterManager.ResponsableTableAdapter = Nothing
        Me.TableAdapterManager.RiesgosTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = RentabilidadPRL.rentaPRLDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'PuestosBindingSource
        '
        Me.PuestosBindingSource.DataMember = "Empresas_puestos"
        Me.PuestosBindingSource.DataSource = Me.EmpresasBindingSource
        '
        'PuestosTableAdapter
        '
        Me.PuestosTableAdapter.ClearBeforeFill = True
        '
        'GastosTableAdapter
        '
        Me.GastosTableAdapter.ClearBeforeFill = True
        '
        'Timer1
        '
        Me.Timer1.Interval = 10
        '
        'IdDataGridViewTextBoxColumn1
        '
        Me.IdDataGridViewTextBoxColumn1.DataPropertyName = "Id"
        Me.IdDataGridViewTextBoxColumn1.HeaderText = "Id"
        Me.IdDataGridViewTextBoxColumn1.Name = "IdDataGridViewTextBoxColumn1"
        Me.IdDataGridViewTextBoxColumn1.Visible = False
        Me.IdDataGridViewTextBoxColumn1.Width = 20
        '
        'IdEmpresaDataGridViewTextBoxColumn1
        '
        Me.IdEmpresaDataGridViewTextBoxColumn1.DataPropertyName = "IdEmpresa"
        Me.IdEmpresaDataGridViewTextBoxColumn1.HeaderText = "IdEmpresa"
        Me.IdEmpresaDataGridViewTextBoxColumn1.Name = "IdEmpresaDataGridViewTextBoxColumn1"
        Me.IdEmpresaDataGridViewTextBoxColumn1.Visible = False
        '
        'IdDataGridViewTextBoxColumn2
        '
        Me.IdDataGridViewTextBoxColumn2.DataPropertyName = "Id"
        Me.IdDataGridViewTextBoxColumn2.HeaderText = "id"
        Me.IdDataGridViewTextBoxColumn2.Name = "IdDataGridViewTextBoxColumn2"
        Me.IdDataGridViewTextBoxColumn2.ReadOnly = True
        Me.IdDataGridViewTextBoxColumn2.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.IdDataGridViewTextBoxColumn2.Visible = False
        '
        'IdEmpresaDataGridViewTextBoxColumn2
        '
        Me.IdEmpresaDataGridViewTextBoxColumn2.DataPropertyName = "IdEmpresa"
        Me.IdEmpresaDataGridViewTextBoxColumn2.HeaderText = "IdEmpresa"
        Me.IdEmpresaDataGridViewTextBoxColumn2.Name = "IdEmpresaDataGridViewTextBoxColumn2"
        Me.IdEmpresaDataGridViewTextBoxColumn2.ReadOnly = True
        Me.IdEmpresaDataGridViewTextBoxColumn2.Visible = False
        '
        'GrupoDeCosteDataGridViewTextBoxColumn
        '
        Me.GrupoDeCosteDataGridViewTextBoxColumn.DataPropertyName = "Grupo de coste"
        Me.GrupoDeCosteDataGridViewTextBoxColumn.HeaderText = "Grupo de coste"
        Me.GrupoDeCosteDataGridViewTextBoxColumn.Name = "GrupoDeCosteDataGridViewTextBoxColumn"
        Me.GrupoDeCosteDataGridViewTextBoxColumn.ReadOnly = True
        Me.GrupoDeCosteDataGridViewTextBoxColumn.Width = 160
        '
        'Column2
        '
        Me.Column2.HeaderText = ""
        Me.Column2.Image = My.Resources.Resources.add3
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        Me.Column2.Width = 20
        '
        'ConceptoDataGridViewTextBoxColumn
        '
        Me.ConceptoDataGridViewTextBoxColumn.DataPropertyName = "Concepto"
        Me.ConceptoDataGridViewTextBoxColumn.HeaderText = "Concepto"
        Me.ConceptoDataGridViewTextBoxColumn.Name = "ConceptoDataGridViewTextBoxColumn"
        Me.ConceptoDataGridViewTextBoxColumn.ReadOnly = True
        Me.ConceptoDataGridViewTextBoxColumn.Width = 180
        '
        'Column6
        '
        Me.Column6.HeaderText = ""
        Me.Column6.Image = My.Resources.Resources.add3
        Me.Column6.Name = "Column6"
        Me.Column6.ReadOnly = True
        Me.Column6.Width = 20
        '
        'PersonasImplicadasDataGridViewTextBoxColumn
        '
        Me.PersonasImplicadasDataGridViewTextBoxColumn.DataPropertyName = "Personas implicadas"
        DataGridViewCellStyle53.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.PersonasImplicadasDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle53
        Me.PersonasImplicadasDataGridViewTextBoxColumn.HeaderText = "Personas implicadas"
        Me.PersonasImplicadasDataGridViewTextBoxColumn.Name = "PersonasImplicadasDataGridViewTextBoxColumn"
        Me.PersonasImplicadasDataGridViewTextBoxColumn.ReadOnly = True
        '
        'Column3
        '
        Me.Column3.HeaderText = ""
        Me.Column3.Image = My.Resources.Resources.add3
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        Me.Column3.Width = 20
        '
        'HorasPersonaDataGridViewTextBoxColumn
        '
        Me.HorasPersonaDataGridViewTextBoxColumn.DataPropertyName = "Horas/Persona"
        DataGridViewCellStyle54.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.HorasPersonaDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle54
        Me.HorasPersonaDataGridViewTextBoxColumn.HeaderText = "Horas/Persona"
        Me.HorasPersonaDataGridViewTextBoxColumn.Name = "HorasPersonaDataGridViewTextBoxColumn"
        Me.HorasPersonaDataGridViewTextBoxColumn.ReadOnly = True
        '
        'Column4
        '
        Me.Column4.HeaderText = ""
        Me.Column4.Image = My.Resources.Resources.add3
        Me.Column4.Name = "Column4"
        Me.Column4.ReadOnly = True
        Me.Column4.Width = 20
        '
        'CosteHoraDataGridViewTextBoxColumn
        '
        Me.CosteHoraDataGridViewTextBoxColumn.DataPropertyName = "Coste/Hora"
        DataGridViewCellStyle55.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle55.Format = "C2"
        DataGridViewCellStyle55.NullValue = Nothing
        Me.CosteHoraDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle55
        Me.CosteHoraDataGridViewTextBoxColumn.HeaderText = "Coste/Hora"
        Me.CosteHoraDataGridViewTextBoxColumn.Name = "CosteHoraDataGridViewTextBoxColumn"
        Me.CosteHoraDataGridViewTextBoxColumn.ReadOnly = True
        '
        'Column5
        '
        Me.Column5.HeaderText = ""
        Me.Column5.Image = My.Resources.Resources.add3
        Me.Column5.Name = "Column5"
        Me.Column5.ReadOnly = True
        Me.Column5.Width = 20
        '
        'CosteTotalDataGridViewTextBoxColumn
        '
        Me.CosteTotalDataGridViewTextBoxColumn.DataPropertyName = "Coste Total"
        DataGridViewCellStyle56.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle56.Format = "C2"
        DataGridViewCellStyle56.NullValue = Nothing
        Me.CosteTotalDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle56
        Me.CosteTotalDataGridViewTextBoxColumn.HeaderText = "Coste Total"
        Me.CosteTotalDataGridViewTextBoxColumn.Name = "CosteTotalDataGridViewTextBoxColumn"
        Me.CosteTotalDataGridViewTextBoxColumn.ReadOnly = True
        '
        'Column7
        '
        Me.Column7.HeaderText = ""
        Me.Column7.Image = My.Resources.Resources.add3
        Me.Column7.Name = "Column7"
        Me.Column7.ReadOnly = True
        Me.Column7.Width = 20
        '
        'Column8
        '
        Me.Column8.HeaderText = ""
        Me.Column8.Image = My.Resources.Resources.eraseicon
        Me.Column8.Name = "Column8"
        Me.Column8.ReadOnly = True
        Me.Column8.Width = 20
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        ' No scaling: under Mono, scaling by font widens the controls past Panel3's fixed column.
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1180, 667)
        Me.ControlBox = False
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Name = "Form1"
        Me.Text = "PRL Rentabilidad"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.datag_principal1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmpresasprincipalBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmpresasBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RentaPRLDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.datag_principal2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.DataGridView1Gastos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmpresasGastosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.HistoricoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PuestosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents IdEmpresaLabel2 As System.Windows.Forms.Label
    Friend WithEvents IdLabel1 As System.Windows.Forms.Label
    Friend WithEvents IdDepartamentoLabel2 As System.Windows.Forms.Label
    Friend WithEvents IdPuestoLabel2 As System.Windows.Forms.Label
    Friend WithEvents IdTrabajadorLabel2 As System.Windows.Forms.Label
    Friend WithEvents IdTareaLabel3 As System.Windows.Forms.Label
    Friend WithEvents Indicador_deLabel1 As System.Windows.Forms.Label
    Friend WithEvents IdIndicadorLabel2 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents btn_filtrarAño As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents EmpresaCombo As System.Windows.Forms.ComboBox
    Friend WithEvents datag_principal2 As System.Windows.Forms.DataGridView
    Friend WithEvents datag_principal1 As System.Windows.Forms.DataGridView
    Friend WithEvents RentaPRLDataSet As RentabilidadPRL.rentaPRLDataSet
    Friend WithEvents EmpresasBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents EmpresasTableAdapter As RentabilidadPRL.rentaPRLDataSetTableAdapters.EmpresasTableAdapter
    Friend WithEvents btn_AñadirEmpresa As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents PrincipalTableAdapter As RentabilidadPRL.rentaPRLDataSetTableAdapters.principalTableAdapter
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents HistoricoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents HistoricoTableAdapter As RentabilidadPRL.rentaPRLDataSetTableAdapters.HistoricoTableAdapter
    Friend WithEvents TableAdapterManager As RentabilidadPRL.rentaPRLDataSetTableAdapters.TableAdapterManager
    Friend WithEvents PuestosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PuestosTableAdapter As RentabilidadPRL.rentaPRLDataSetTableAdapters.puestosTableAdapter
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents PRLTxtBox As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents GastosTxtBox As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ResultadoTxtBox As System.Windows.Forms.TextBox
    Friend WithEvents EmpresasprincipalBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataGridView1Gastos As System.Windows.Forms.DataGridView
    Friend WithEvents EmpresasGastosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GastosTableAdapter As RentabilidadPRL.rentaPRLDataSetTableAdapters.GastosTableAdapter
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents IdDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IdEmpresaDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EmpresaDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IdPuestoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PuestoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IdRiesgoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RiesgoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AddRiesgo As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents IdNivelRiesgo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NivelRiesgo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AddNivel As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents IdMedidaDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MedidaDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AddMedida As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents Coste As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AddCoste As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents IdIndicadorDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IndicadorDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CosteUnitario As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AddIndicador As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents Formula As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AddFormula As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents Frecuencia As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AddFrecuencia As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents Responsable As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AddResponsable As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents Fecha As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AddFecha As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents borrar As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents Informe As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBoxEmpresa As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents IdDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IdEmpresaDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PuestoDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RiesgoDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MedidaDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Indicador As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Ene As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Feb As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Mar As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Abr As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents May As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Jun As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Jul As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Ago As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Sep As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Oct As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Nov As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Dic As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Ctotal As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CosteIndicadorTotal As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Resultado As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Id As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents Más As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents SumaGC As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents IdDataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IdEmpresaDataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GrupoDeCosteDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents ConceptoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column6 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents PersonasImplicadasDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents HorasPersonaDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents CosteHoraDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents CosteTotalDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column7 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents Column8 As System.Windows.Forms.DataGridViewImageColumn

End Class
