<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Datosgen
#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub
    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Public ToolTip1 As System.Windows.Forms.ToolTip
    Public WithEvents tasasub As System.Windows.Forms.TextBox
    Public WithEvents estatutarias As System.Windows.Forms.RadioButton
    Public WithEvents capital As System.Windows.Forms.RadioButton
    Public WithEvents tabla As System.Windows.Forms.GroupBox
    Public WithEvents Image2 As System.Windows.Forms.PictureBox
    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents Image1 As System.Windows.Forms.PictureBox
    Public WithEvents Frame3 As System.Windows.Forms.GroupBox
    Public WithEvents Resultados As System.Windows.Forms.Button
    Public WithEvents excedente As System.Windows.Forms.TextBox
    Public WithEvents aportaciones As System.Windows.Forms.TextBox
    Public WithEvents FOVISSSTE As System.Windows.Forms.TextBox
    Public WithEvents sar92 As System.Windows.Forms.TextBox
    Public WithEvents cuenta_individual As System.Windows.Forms.TextBox
    Public WithEvents Labelexcedente As System.Windows.Forms.Label
    Public WithEvents Labelaportaciones As System.Windows.Forms.Label
    Public WithEvents Labelfovisste As System.Windows.Forms.Label
    Public WithEvents Labelsar As System.Windows.Forms.Label
    Public WithEvents labelci As System.Windows.Forms.Label
    Public WithEvents cantidades As System.Windows.Forms.GroupBox
    Public WithEvents beneficiarios As System.Windows.Forms.Button
    Public WithEvents Salir As System.Windows.Forms.Button
    Public WithEvents añoscotizados As System.Windows.Forms.TextBox
    Public WithEvents Femenino As System.Windows.Forms.RadioButton
    Public WithEvents Masculino As System.Windows.Forms.RadioButton
    Public WithEvents sexo As System.Windows.Forms.GroupBox
    Public WithEvents fnactitular As System.Windows.Forms.TextBox
    Public WithEvents Proceso As System.Windows.Forms.TextBox
    Public WithEvents foferta As System.Windows.Forms.TextBox
    Public WithEvents inipag As System.Windows.Forms.TextBox
    Public WithEvents sol As System.Windows.Forms.TextBox
    Public WithEvents fid As System.Windows.Forms.TextBox
    Public WithEvents label As System.Windows.Forms.Label
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents Frame2 As System.Windows.Forms.GroupBox
    Public WithEvents Pensionado_con_ascendientes As System.Windows.Forms.RadioButton
    Public WithEvents Pensionado_con_hijos As System.Windows.Forms.RadioButton
    Public WithEvents Pensionado_con_conyuge As System.Windows.Forms.RadioButton
    Public WithEvents Pensionado_con_conyuge_e_hijos As System.Windows.Forms.RadioButton
    Public WithEvents Pensionado_solo As System.Windows.Forms.RadioButton
    Public WithEvents comfamilar As System.Windows.Forms.GroupBox
    Public WithEvents Vejez As System.Windows.Forms.RadioButton
    Public WithEvents Cesantía As System.Windows.Forms.RadioButton
    Public WithEvents Retiro As System.Windows.Forms.RadioButton
    Public WithEvents Frame1 As System.Windows.Forms.GroupBox
    Public WithEvents Tasa As System.Windows.Forms.Label
    Public WithEvents label6 As System.Windows.Forms.Label
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Datosgen))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.tasasub = New System.Windows.Forms.TextBox
        Me.tabla = New System.Windows.Forms.GroupBox
        Me.estatutarias = New System.Windows.Forms.RadioButton
        Me.capital = New System.Windows.Forms.RadioButton
        Me.Frame3 = New System.Windows.Forms.GroupBox
        Me.Image2 = New System.Windows.Forms.PictureBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Image1 = New System.Windows.Forms.PictureBox
        Me.Resultados = New System.Windows.Forms.Button
        Me.cantidades = New System.Windows.Forms.GroupBox
        Me.excedente = New System.Windows.Forms.TextBox
        Me.aportaciones = New System.Windows.Forms.TextBox
        Me.FOVISSSTE = New System.Windows.Forms.TextBox
        Me.sar92 = New System.Windows.Forms.TextBox
        Me.cuenta_individual = New System.Windows.Forms.TextBox
        Me.Labelexcedente = New System.Windows.Forms.Label
        Me.Labelaportaciones = New System.Windows.Forms.Label
        Me.Labelfovisste = New System.Windows.Forms.Label
        Me.Labelsar = New System.Windows.Forms.Label
        Me.labelci = New System.Windows.Forms.Label
        Me.beneficiarios = New System.Windows.Forms.Button
        Me.Salir = New System.Windows.Forms.Button
        Me.añoscotizados = New System.Windows.Forms.TextBox
        Me.sexo = New System.Windows.Forms.GroupBox
        Me.Femenino = New System.Windows.Forms.RadioButton
        Me.Masculino = New System.Windows.Forms.RadioButton
        Me.Frame2 = New System.Windows.Forms.GroupBox
        Me.fnactitular = New System.Windows.Forms.TextBox
        Me.Proceso = New System.Windows.Forms.TextBox
        Me.foferta = New System.Windows.Forms.TextBox
        Me.inipag = New System.Windows.Forms.TextBox
        Me.sol = New System.Windows.Forms.TextBox
        Me.fid = New System.Windows.Forms.TextBox
        Me.label = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.comfamilar = New System.Windows.Forms.GroupBox
        Me.Pensionado_con_ascendientes = New System.Windows.Forms.RadioButton
        Me.Pensionado_con_hijos = New System.Windows.Forms.RadioButton
        Me.Pensionado_con_conyuge = New System.Windows.Forms.RadioButton
        Me.Pensionado_con_conyuge_e_hijos = New System.Windows.Forms.RadioButton
        Me.Pensionado_solo = New System.Windows.Forms.RadioButton
        Me.Frame1 = New System.Windows.Forms.GroupBox
        Me.Vejez = New System.Windows.Forms.RadioButton
        Me.Cesantía = New System.Windows.Forms.RadioButton
        Me.Retiro = New System.Windows.Forms.RadioButton
        Me.Tasa = New System.Windows.Forms.Label
        Me.label6 = New System.Windows.Forms.Label
        Me.Mortalidad = New System.Windows.Forms.GroupBox
        Me.Incapacitado = New System.Windows.Forms.RadioButton
        Me.Invalido = New System.Windows.Forms.RadioButton
        Me.Activo = New System.Windows.Forms.RadioButton
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.RP = New System.Windows.Forms.RadioButton
        Me.RV = New System.Windows.Forms.RadioButton
        Me.Label9 = New System.Windows.Forms.Label
        Me.tasa_rp = New System.Windows.Forms.TextBox
        Me.DataGrid_ben = New System.Windows.Forms.DataGridView
        Me.Parentesco = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.F_nac = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.sexo_ben = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.fid_ben = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.inv_ben = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.comp_fam = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.F_val = New System.Windows.Forms.TextBox
        Me.fofert_rva = New System.Windows.Forms.CheckBox
        Me.tsa_sub_dec = New System.Windows.Forms.CheckBox
        Me.tabla.SuspendLayout()
        Me.Frame3.SuspendLayout()
        CType(Me.Image2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Image1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cantidades.SuspendLayout()
        Me.sexo.SuspendLayout()
        Me.Frame2.SuspendLayout()
        Me.comfamilar.SuspendLayout()
        Me.Frame1.SuspendLayout()
        Me.Mortalidad.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.DataGrid_ben, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'tasasub
        '
        Me.tasasub.AcceptsReturn = True
        Me.tasasub.BackColor = System.Drawing.SystemColors.Window
        Me.tasasub.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tasasub.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tasasub.Location = New System.Drawing.Point(443, 266)
        Me.tasasub.MaxLength = 5
        Me.tasasub.Name = "tasasub"
        Me.tasasub.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tasasub.Size = New System.Drawing.Size(33, 20)
        Me.tasasub.TabIndex = 6
        Me.tasasub.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tabla
        '
        Me.tabla.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.tabla.Controls.Add(Me.estatutarias)
        Me.tabla.Controls.Add(Me.capital)
        Me.tabla.ForeColor = System.Drawing.SystemColors.ControlText
        Me.tabla.Location = New System.Drawing.Point(499, 104)
        Me.tabla.Name = "tabla"
        Me.tabla.Padding = New System.Windows.Forms.Padding(0)
        Me.tabla.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tabla.Size = New System.Drawing.Size(97, 81)
        Me.tabla.TabIndex = 3
        Me.tabla.TabStop = False
        Me.tabla.Text = "Tabla"
        '
        'estatutarias
        '
        Me.estatutarias.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.estatutarias.Cursor = System.Windows.Forms.Cursors.Default
        Me.estatutarias.ForeColor = System.Drawing.SystemColors.ControlText
        Me.estatutarias.Location = New System.Drawing.Point(8, 48)
        Me.estatutarias.Name = "estatutarias"
        Me.estatutarias.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.estatutarias.Size = New System.Drawing.Size(86, 25)
        Me.estatutarias.TabIndex = 1
        Me.estatutarias.TabStop = True
        Me.estatutarias.Text = "Estatutarias"
        Me.estatutarias.UseVisualStyleBackColor = False
        '
        'capital
        '
        Me.capital.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.capital.Checked = True
        Me.capital.Cursor = System.Windows.Forms.Cursors.Default
        Me.capital.ForeColor = System.Drawing.SystemColors.ControlText
        Me.capital.Location = New System.Drawing.Point(8, 16)
        Me.capital.Name = "capital"
        Me.capital.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.capital.Size = New System.Drawing.Size(81, 18)
        Me.capital.TabIndex = 0
        Me.capital.TabStop = True
        Me.capital.Text = "Capital"
        Me.capital.UseVisualStyleBackColor = False
        '
        'Frame3
        '
        Me.Frame3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Frame3.Controls.Add(Me.Image2)
        Me.Frame3.Controls.Add(Me.Label7)
        Me.Frame3.Controls.Add(Me.Image1)
        Me.Frame3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame3.Location = New System.Drawing.Point(16, 0)
        Me.Frame3.Name = "Frame3"
        Me.Frame3.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame3.Size = New System.Drawing.Size(628, 90)
        Me.Frame3.TabIndex = 42
        Me.Frame3.TabStop = False
        '
        'Image2
        '
        Me.Image2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image2.Image = CType(resources.GetObject("Image2.Image"), System.Drawing.Image)
        Me.Image2.Location = New System.Drawing.Point(550, 8)
        Me.Image2.Name = "Image2"
        Me.Image2.Size = New System.Drawing.Size(78, 80)
        Me.Image2.TabIndex = 0
        Me.Image2.TabStop = False
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(66, 8)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(478, 80)
        Me.Label7.TabIndex = 43
        Me.Label7.Text = resources.GetString("Label7.Text")
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Image1
        '
        Me.Image1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image1.Image = CType(resources.GetObject("Image1.Image"), System.Drawing.Image)
        Me.Image1.Location = New System.Drawing.Point(0, 8)
        Me.Image1.Name = "Image1"
        Me.Image1.Size = New System.Drawing.Size(69, 78)
        Me.Image1.TabIndex = 45
        Me.Image1.TabStop = False
        '
        'Resultados
        '
        Me.Resultados.BackColor = System.Drawing.SystemColors.Control
        Me.Resultados.Cursor = System.Windows.Forms.Cursors.Default
        Me.Resultados.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Resultados.Location = New System.Drawing.Point(550, 491)
        Me.Resultados.Name = "Resultados"
        Me.Resultados.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Resultados.Size = New System.Drawing.Size(105, 33)
        Me.Resultados.TabIndex = 12
        Me.Resultados.Text = "Resultados"
        Me.Resultados.UseVisualStyleBackColor = False
        '
        'cantidades
        '
        Me.cantidades.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.cantidades.Controls.Add(Me.excedente)
        Me.cantidades.Controls.Add(Me.aportaciones)
        Me.cantidades.Controls.Add(Me.FOVISSSTE)
        Me.cantidades.Controls.Add(Me.sar92)
        Me.cantidades.Controls.Add(Me.cuenta_individual)
        Me.cantidades.Controls.Add(Me.Labelexcedente)
        Me.cantidades.Controls.Add(Me.Labelaportaciones)
        Me.cantidades.Controls.Add(Me.Labelfovisste)
        Me.cantidades.Controls.Add(Me.Labelsar)
        Me.cantidades.Controls.Add(Me.labelci)
        Me.cantidades.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cantidades.Location = New System.Drawing.Point(12, 591)
        Me.cantidades.Name = "cantidades"
        Me.cantidades.Padding = New System.Windows.Forms.Padding(0)
        Me.cantidades.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cantidades.Size = New System.Drawing.Size(425, 128)
        Me.cantidades.TabIndex = 10
        Me.cantidades.TabStop = False
        Me.cantidades.Text = "Cantidades para el cálculo"
        '
        'excedente
        '
        Me.excedente.AcceptsReturn = True
        Me.excedente.BackColor = System.Drawing.SystemColors.Window
        Me.excedente.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.excedente.ForeColor = System.Drawing.SystemColors.WindowText
        Me.excedente.Location = New System.Drawing.Point(384, 24)
        Me.excedente.MaxLength = 3
        Me.excedente.Name = "excedente"
        Me.excedente.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.excedente.Size = New System.Drawing.Size(33, 20)
        Me.excedente.TabIndex = 5
        '
        'aportaciones
        '
        Me.aportaciones.AcceptsReturn = True
        Me.aportaciones.BackColor = System.Drawing.SystemColors.Window
        Me.aportaciones.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aportaciones.ForeColor = System.Drawing.SystemColors.WindowText
        Me.aportaciones.Location = New System.Drawing.Point(144, 96)
        Me.aportaciones.MaxLength = 13
        Me.aportaciones.Name = "aportaciones"
        Me.aportaciones.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aportaciones.Size = New System.Drawing.Size(81, 20)
        Me.aportaciones.TabIndex = 4
        Me.aportaciones.Text = "0.00"
        '
        'FOVISSSTE
        '
        Me.FOVISSSTE.AcceptsReturn = True
        Me.FOVISSSTE.BackColor = System.Drawing.SystemColors.Window
        Me.FOVISSSTE.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.FOVISSSTE.ForeColor = System.Drawing.SystemColors.WindowText
        Me.FOVISSSTE.Location = New System.Drawing.Point(144, 72)
        Me.FOVISSSTE.MaxLength = 13
        Me.FOVISSSTE.Name = "FOVISSSTE"
        Me.FOVISSSTE.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FOVISSSTE.Size = New System.Drawing.Size(81, 20)
        Me.FOVISSSTE.TabIndex = 3
        Me.FOVISSSTE.Text = "0.00"
        '
        'sar92
        '
        Me.sar92.AcceptsReturn = True
        Me.sar92.BackColor = System.Drawing.SystemColors.Window
        Me.sar92.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.sar92.ForeColor = System.Drawing.SystemColors.WindowText
        Me.sar92.Location = New System.Drawing.Point(144, 48)
        Me.sar92.MaxLength = 13
        Me.sar92.Name = "sar92"
        Me.sar92.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.sar92.Size = New System.Drawing.Size(81, 20)
        Me.sar92.TabIndex = 2
        Me.sar92.Text = "0.00"
        '
        'cuenta_individual
        '
        Me.cuenta_individual.AcceptsReturn = True
        Me.cuenta_individual.BackColor = System.Drawing.SystemColors.Window
        Me.cuenta_individual.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.cuenta_individual.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cuenta_individual.Location = New System.Drawing.Point(144, 24)
        Me.cuenta_individual.MaxLength = 13
        Me.cuenta_individual.Name = "cuenta_individual"
        Me.cuenta_individual.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cuenta_individual.Size = New System.Drawing.Size(81, 20)
        Me.cuenta_individual.TabIndex = 1
        Me.cuenta_individual.Text = "0.00"
        '
        'Labelexcedente
        '
        Me.Labelexcedente.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Labelexcedente.Cursor = System.Windows.Forms.Cursors.Default
        Me.Labelexcedente.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Labelexcedente.Location = New System.Drawing.Point(248, 24)
        Me.Labelexcedente.Name = "Labelexcedente"
        Me.Labelexcedente.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Labelexcedente.Size = New System.Drawing.Size(129, 25)
        Me.Labelexcedente.TabIndex = 0
        Me.Labelexcedente.Text = "% del excedente a utilizar"
        '
        'Labelaportaciones
        '
        Me.Labelaportaciones.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Labelaportaciones.Cursor = System.Windows.Forms.Cursors.Default
        Me.Labelaportaciones.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Labelaportaciones.Location = New System.Drawing.Point(8, 96)
        Me.Labelaportaciones.Name = "Labelaportaciones"
        Me.Labelaportaciones.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Labelaportaciones.Size = New System.Drawing.Size(121, 25)
        Me.Labelaportaciones.TabIndex = 3
        Me.Labelaportaciones.Text = "Aportaciones Voluntarias:"
        '
        'Labelfovisste
        '
        Me.Labelfovisste.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Labelfovisste.Cursor = System.Windows.Forms.Cursors.Default
        Me.Labelfovisste.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Labelfovisste.Location = New System.Drawing.Point(8, 72)
        Me.Labelfovisste.Name = "Labelfovisste"
        Me.Labelfovisste.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Labelfovisste.Size = New System.Drawing.Size(121, 25)
        Me.Labelfovisste.TabIndex = 2
        Me.Labelfovisste.Text = "Saldo FOVISSSTE 92:"
        '
        'Labelsar
        '
        Me.Labelsar.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Labelsar.Cursor = System.Windows.Forms.Cursors.Default
        Me.Labelsar.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Labelsar.Location = New System.Drawing.Point(8, 48)
        Me.Labelsar.Name = "Labelsar"
        Me.Labelsar.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Labelsar.Size = New System.Drawing.Size(121, 25)
        Me.Labelsar.TabIndex = 1
        Me.Labelsar.Text = "Saldo SAR 92:"
        '
        'labelci
        '
        Me.labelci.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.labelci.Cursor = System.Windows.Forms.Cursors.Default
        Me.labelci.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labelci.Location = New System.Drawing.Point(8, 24)
        Me.labelci.Name = "labelci"
        Me.labelci.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labelci.Size = New System.Drawing.Size(121, 25)
        Me.labelci.TabIndex = 0
        Me.labelci.Text = "Cuenta Individual:"
        '
        'beneficiarios
        '
        Me.beneficiarios.BackColor = System.Drawing.SystemColors.Control
        Me.beneficiarios.Cursor = System.Windows.Forms.Cursors.Default
        Me.beneficiarios.ForeColor = System.Drawing.SystemColors.ControlText
        Me.beneficiarios.Location = New System.Drawing.Point(550, 410)
        Me.beneficiarios.Name = "beneficiarios"
        Me.beneficiarios.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.beneficiarios.Size = New System.Drawing.Size(105, 34)
        Me.beneficiarios.TabIndex = 11
        Me.beneficiarios.Text = "Beneficiarios"
        Me.beneficiarios.UseVisualStyleBackColor = False
        '
        'Salir
        '
        Me.Salir.BackColor = System.Drawing.SystemColors.Control
        Me.Salir.Cursor = System.Windows.Forms.Cursors.Default
        Me.Salir.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Salir.Location = New System.Drawing.Point(550, 530)
        Me.Salir.Name = "Salir"
        Me.Salir.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Salir.Size = New System.Drawing.Size(105, 34)
        Me.Salir.TabIndex = 13
        Me.Salir.Text = "Salir"
        Me.Salir.UseVisualStyleBackColor = False
        '
        'añoscotizados
        '
        Me.añoscotizados.AcceptsReturn = True
        Me.añoscotizados.BackColor = System.Drawing.SystemColors.Window
        Me.añoscotizados.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.añoscotizados.ForeColor = System.Drawing.SystemColors.WindowText
        Me.añoscotizados.Location = New System.Drawing.Point(611, 263)
        Me.añoscotizados.MaxLength = 2
        Me.añoscotizados.Name = "añoscotizados"
        Me.añoscotizados.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.añoscotizados.Size = New System.Drawing.Size(33, 20)
        Me.añoscotizados.TabIndex = 7
        '
        'sexo
        '
        Me.sexo.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.sexo.Controls.Add(Me.Femenino)
        Me.sexo.Controls.Add(Me.Masculino)
        Me.sexo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.sexo.Location = New System.Drawing.Point(560, 299)
        Me.sexo.Name = "sexo"
        Me.sexo.Padding = New System.Windows.Forms.Padding(0)
        Me.sexo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.sexo.Size = New System.Drawing.Size(84, 86)
        Me.sexo.TabIndex = 9
        Me.sexo.TabStop = False
        Me.sexo.Text = "Sexo"
        '
        'Femenino
        '
        Me.Femenino.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Femenino.Cursor = System.Windows.Forms.Cursors.Default
        Me.Femenino.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Femenino.Location = New System.Drawing.Point(8, 48)
        Me.Femenino.Name = "Femenino"
        Me.Femenino.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Femenino.Size = New System.Drawing.Size(73, 25)
        Me.Femenino.TabIndex = 1
        Me.Femenino.TabStop = True
        Me.Femenino.Text = "Femenino"
        Me.Femenino.UseVisualStyleBackColor = False
        '
        'Masculino
        '
        Me.Masculino.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Masculino.Checked = True
        Me.Masculino.Cursor = System.Windows.Forms.Cursors.Default
        Me.Masculino.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Masculino.Location = New System.Drawing.Point(8, 24)
        Me.Masculino.Name = "Masculino"
        Me.Masculino.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Masculino.Size = New System.Drawing.Size(73, 17)
        Me.Masculino.TabIndex = 0
        Me.Masculino.TabStop = True
        Me.Masculino.Text = "Masculino"
        Me.Masculino.UseVisualStyleBackColor = False
        '
        'Frame2
        '
        Me.Frame2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Frame2.Controls.Add(Me.fnactitular)
        Me.Frame2.Controls.Add(Me.Proceso)
        Me.Frame2.Controls.Add(Me.foferta)
        Me.Frame2.Controls.Add(Me.inipag)
        Me.Frame2.Controls.Add(Me.sol)
        Me.Frame2.Controls.Add(Me.fid)
        Me.Frame2.Controls.Add(Me.label)
        Me.Frame2.Controls.Add(Me.Label5)
        Me.Frame2.Controls.Add(Me.Label4)
        Me.Frame2.Controls.Add(Me.Label3)
        Me.Frame2.Controls.Add(Me.Label2)
        Me.Frame2.Controls.Add(Me.Label1)
        Me.Frame2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame2.Location = New System.Drawing.Point(16, 299)
        Me.Frame2.Name = "Frame2"
        Me.Frame2.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame2.Size = New System.Drawing.Size(528, 86)
        Me.Frame2.TabIndex = 8
        Me.Frame2.TabStop = False
        Me.Frame2.Text = "Fechas para el calculo"
        '
        'fnactitular
        '
        Me.fnactitular.AcceptsReturn = True
        Me.fnactitular.BackColor = System.Drawing.SystemColors.Window
        Me.fnactitular.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.fnactitular.ForeColor = System.Drawing.SystemColors.WindowText
        Me.fnactitular.Location = New System.Drawing.Point(415, 47)
        Me.fnactitular.MaxLength = 10
        Me.fnactitular.Name = "fnactitular"
        Me.fnactitular.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fnactitular.Size = New System.Drawing.Size(67, 20)
        Me.fnactitular.TabIndex = 5
        '
        'Proceso
        '
        Me.Proceso.AcceptsReturn = True
        Me.Proceso.BackColor = System.Drawing.SystemColors.Window
        Me.Proceso.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Proceso.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Proceso.Location = New System.Drawing.Point(211, 47)
        Me.Proceso.MaxLength = 10
        Me.Proceso.Name = "Proceso"
        Me.Proceso.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Proceso.Size = New System.Drawing.Size(67, 20)
        Me.Proceso.TabIndex = 4
        '
        'foferta
        '
        Me.foferta.AcceptsReturn = True
        Me.foferta.BackColor = System.Drawing.SystemColors.Window
        Me.foferta.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.foferta.ForeColor = System.Drawing.SystemColors.WindowText
        Me.foferta.Location = New System.Drawing.Point(63, 48)
        Me.foferta.MaxLength = 10
        Me.foferta.Name = "foferta"
        Me.foferta.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.foferta.Size = New System.Drawing.Size(67, 20)
        Me.foferta.TabIndex = 3
        '
        'inipag
        '
        Me.inipag.AcceptsReturn = True
        Me.inipag.BackColor = System.Drawing.SystemColors.Window
        Me.inipag.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.inipag.ForeColor = System.Drawing.SystemColors.WindowText
        Me.inipag.Location = New System.Drawing.Point(303, 13)
        Me.inipag.MaxLength = 10
        Me.inipag.Name = "inipag"
        Me.inipag.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.inipag.Size = New System.Drawing.Size(67, 20)
        Me.inipag.TabIndex = 1
        '
        'sol
        '
        Me.sol.AcceptsReturn = True
        Me.sol.BackColor = System.Drawing.SystemColors.Window
        Me.sol.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.sol.ForeColor = System.Drawing.SystemColors.WindowText
        Me.sol.Location = New System.Drawing.Point(445, 13)
        Me.sol.MaxLength = 10
        Me.sol.Name = "sol"
        Me.sol.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.sol.Size = New System.Drawing.Size(67, 20)
        Me.sol.TabIndex = 2
        '
        'fid
        '
        Me.fid.AcceptsReturn = True
        Me.fid.BackColor = System.Drawing.SystemColors.Window
        Me.fid.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.fid.ForeColor = System.Drawing.SystemColors.WindowText
        Me.fid.Location = New System.Drawing.Point(120, 16)
        Me.fid.MaxLength = 10
        Me.fid.Name = "fid"
        Me.fid.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fid.Size = New System.Drawing.Size(67, 20)
        Me.fid.TabIndex = 0
        '
        'label
        '
        Me.label.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.label.Cursor = System.Windows.Forms.Cursors.Default
        Me.label.ForeColor = System.Drawing.SystemColors.ControlText
        Me.label.Location = New System.Drawing.Point(300, 50)
        Me.label.Name = "label"
        Me.label.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.label.Size = New System.Drawing.Size(121, 17)
        Me.label.TabIndex = 25
        Me.label.Text = "Naciminiento Titular:"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(164, 50)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(81, 17)
        Me.Label5.TabIndex = 20
        Me.Label5.Text = "Proceso:"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(8, 50)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(73, 17)
        Me.Label4.TabIndex = 18
        Me.Label4.Text = "Oferta:"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(208, 19)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(89, 17)
        Me.Label3.TabIndex = 16
        Me.Label3.Text = "Inicio de pago:"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(394, 19)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(65, 25)
        Me.Label2.TabIndex = 14
        Me.Label2.Text = "Solcitud:"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(8, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(105, 25)
        Me.Label1.TabIndex = 11
        Me.Label1.Text = "Inicio del derecho:"
        '
        'comfamilar
        '
        Me.comfamilar.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.comfamilar.Controls.Add(Me.Pensionado_con_ascendientes)
        Me.comfamilar.Controls.Add(Me.Pensionado_con_hijos)
        Me.comfamilar.Controls.Add(Me.Pensionado_con_conyuge)
        Me.comfamilar.Controls.Add(Me.Pensionado_con_conyuge_e_hijos)
        Me.comfamilar.Controls.Add(Me.Pensionado_solo)
        Me.comfamilar.ForeColor = System.Drawing.SystemColors.ControlText
        Me.comfamilar.Location = New System.Drawing.Point(171, 96)
        Me.comfamilar.Name = "comfamilar"
        Me.comfamilar.Padding = New System.Windows.Forms.Padding(0)
        Me.comfamilar.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.comfamilar.Size = New System.Drawing.Size(218, 157)
        Me.comfamilar.TabIndex = 1
        Me.comfamilar.TabStop = False
        Me.comfamilar.Text = "Composición Familiar"
        '
        'Pensionado_con_ascendientes
        '
        Me.Pensionado_con_ascendientes.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Pensionado_con_ascendientes.Cursor = System.Windows.Forms.Cursors.Default
        Me.Pensionado_con_ascendientes.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Pensionado_con_ascendientes.Location = New System.Drawing.Point(8, 96)
        Me.Pensionado_con_ascendientes.Name = "Pensionado_con_ascendientes"
        Me.Pensionado_con_ascendientes.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Pensionado_con_ascendientes.Size = New System.Drawing.Size(177, 17)
        Me.Pensionado_con_ascendientes.TabIndex = 3
        Me.Pensionado_con_ascendientes.TabStop = True
        Me.Pensionado_con_ascendientes.Text = "Pensionado con ascendientes"
        Me.Pensionado_con_ascendientes.UseVisualStyleBackColor = False
        '
        'Pensionado_con_hijos
        '
        Me.Pensionado_con_hijos.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Pensionado_con_hijos.Cursor = System.Windows.Forms.Cursors.Default
        Me.Pensionado_con_hijos.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Pensionado_con_hijos.Location = New System.Drawing.Point(8, 72)
        Me.Pensionado_con_hijos.Name = "Pensionado_con_hijos"
        Me.Pensionado_con_hijos.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Pensionado_con_hijos.Size = New System.Drawing.Size(177, 17)
        Me.Pensionado_con_hijos.TabIndex = 2
        Me.Pensionado_con_hijos.TabStop = True
        Me.Pensionado_con_hijos.Text = "Pensionado con hijos"
        Me.Pensionado_con_hijos.UseVisualStyleBackColor = False
        '
        'Pensionado_con_conyuge
        '
        Me.Pensionado_con_conyuge.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Pensionado_con_conyuge.Cursor = System.Windows.Forms.Cursors.Default
        Me.Pensionado_con_conyuge.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Pensionado_con_conyuge.Location = New System.Drawing.Point(8, 48)
        Me.Pensionado_con_conyuge.Name = "Pensionado_con_conyuge"
        Me.Pensionado_con_conyuge.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Pensionado_con_conyuge.Size = New System.Drawing.Size(177, 17)
        Me.Pensionado_con_conyuge.TabIndex = 1
        Me.Pensionado_con_conyuge.TabStop = True
        Me.Pensionado_con_conyuge.Text = "Pensionado con conyuge"
        Me.Pensionado_con_conyuge.UseVisualStyleBackColor = False
        '
        'Pensionado_con_conyuge_e_hijos
        '
        Me.Pensionado_con_conyuge_e_hijos.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Pensionado_con_conyuge_e_hijos.Cursor = System.Windows.Forms.Cursors.Default
        Me.Pensionado_con_conyuge_e_hijos.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Pensionado_con_conyuge_e_hijos.Location = New System.Drawing.Point(8, 24)
        Me.Pensionado_con_conyuge_e_hijos.Name = "Pensionado_con_conyuge_e_hijos"
        Me.Pensionado_con_conyuge_e_hijos.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Pensionado_con_conyuge_e_hijos.Size = New System.Drawing.Size(190, 18)
        Me.Pensionado_con_conyuge_e_hijos.TabIndex = 0
        Me.Pensionado_con_conyuge_e_hijos.TabStop = True
        Me.Pensionado_con_conyuge_e_hijos.Text = "Pensionado con conyuge e hijos"
        Me.Pensionado_con_conyuge_e_hijos.UseVisualStyleBackColor = False
        '
        'Pensionado_solo
        '
        Me.Pensionado_solo.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Pensionado_solo.Checked = True
        Me.Pensionado_solo.Cursor = System.Windows.Forms.Cursors.Default
        Me.Pensionado_solo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Pensionado_solo.Location = New System.Drawing.Point(8, 120)
        Me.Pensionado_solo.Name = "Pensionado_solo"
        Me.Pensionado_solo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Pensionado_solo.Size = New System.Drawing.Size(177, 21)
        Me.Pensionado_solo.TabIndex = 4
        Me.Pensionado_solo.TabStop = True
        Me.Pensionado_solo.Text = "Pensionado solo"
        Me.Pensionado_solo.UseVisualStyleBackColor = False
        '
        'Frame1
        '
        Me.Frame1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Frame1.Controls.Add(Me.Vejez)
        Me.Frame1.Controls.Add(Me.Cesantía)
        Me.Frame1.Controls.Add(Me.Retiro)
        Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame1.Location = New System.Drawing.Point(16, 96)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Size = New System.Drawing.Size(137, 157)
        Me.Frame1.TabIndex = 0
        Me.Frame1.TabStop = False
        Me.Frame1.Text = "Tipo de seguro"
        '
        'Vejez
        '
        Me.Vejez.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Vejez.Cursor = System.Windows.Forms.Cursors.Default
        Me.Vejez.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Vejez.Location = New System.Drawing.Point(16, 104)
        Me.Vejez.Name = "Vejez"
        Me.Vejez.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Vejez.Size = New System.Drawing.Size(73, 25)
        Me.Vejez.TabIndex = 2
        Me.Vejez.Text = "Vejez"
        Me.Vejez.UseVisualStyleBackColor = False
        '
        'Cesantía
        '
        Me.Cesantía.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Cesantía.Cursor = System.Windows.Forms.Cursors.Default
        Me.Cesantía.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Cesantía.Location = New System.Drawing.Point(16, 72)
        Me.Cesantía.Name = "Cesantía"
        Me.Cesantía.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Cesantía.Size = New System.Drawing.Size(81, 17)
        Me.Cesantía.TabIndex = 1
        Me.Cesantía.TabStop = True
        Me.Cesantía.Text = "Cesantía"
        Me.Cesantía.UseVisualStyleBackColor = False
        '
        'Retiro
        '
        Me.Retiro.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Retiro.Checked = True
        Me.Retiro.Cursor = System.Windows.Forms.Cursors.Default
        Me.Retiro.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Retiro.Location = New System.Drawing.Point(16, 33)
        Me.Retiro.Name = "Retiro"
        Me.Retiro.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Retiro.Size = New System.Drawing.Size(73, 17)
        Me.Retiro.TabIndex = 0
        Me.Retiro.TabStop = True
        Me.Retiro.Text = "Retiro"
        Me.Retiro.UseVisualStyleBackColor = False
        '
        'Tasa
        '
        Me.Tasa.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Tasa.Cursor = System.Windows.Forms.Cursors.Default
        Me.Tasa.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Tasa.Location = New System.Drawing.Point(348, 269)
        Me.Tasa.Name = "Tasa"
        Me.Tasa.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Tasa.Size = New System.Drawing.Size(89, 20)
        Me.Tasa.TabIndex = 48
        Me.Tasa.Text = "Tasa de subasta"
        '
        'label6
        '
        Me.label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.label6.Location = New System.Drawing.Point(520, 269)
        Me.label6.Name = "label6"
        Me.label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.label6.Size = New System.Drawing.Size(85, 14)
        Me.label6.TabIndex = 27
        Me.label6.Text = "Años cotizados:"
        '
        'Mortalidad
        '
        Me.Mortalidad.Controls.Add(Me.Incapacitado)
        Me.Mortalidad.Controls.Add(Me.Invalido)
        Me.Mortalidad.Controls.Add(Me.Activo)
        Me.Mortalidad.Location = New System.Drawing.Point(399, 200)
        Me.Mortalidad.Name = "Mortalidad"
        Me.Mortalidad.Size = New System.Drawing.Size(245, 53)
        Me.Mortalidad.TabIndex = 4
        Me.Mortalidad.TabStop = False
        Me.Mortalidad.Text = "Mortalidad"
        '
        'Incapacitado
        '
        Me.Incapacitado.AutoSize = True
        Me.Incapacitado.Location = New System.Drawing.Point(142, 19)
        Me.Incapacitado.Name = "Incapacitado"
        Me.Incapacitado.Size = New System.Drawing.Size(87, 17)
        Me.Incapacitado.TabIndex = 2
        Me.Incapacitado.TabStop = True
        Me.Incapacitado.Text = "Incapacitado"
        Me.Incapacitado.UseVisualStyleBackColor = True
        '
        'Invalido
        '
        Me.Invalido.AutoSize = True
        Me.Invalido.Location = New System.Drawing.Point(74, 19)
        Me.Invalido.Name = "Invalido"
        Me.Invalido.Size = New System.Drawing.Size(62, 17)
        Me.Invalido.TabIndex = 1
        Me.Invalido.Text = "Invalido"
        Me.Invalido.UseVisualStyleBackColor = True
        '
        'Activo
        '
        Me.Activo.AutoSize = True
        Me.Activo.Checked = True
        Me.Activo.Location = New System.Drawing.Point(13, 19)
        Me.Activo.Name = "Activo"
        Me.Activo.Size = New System.Drawing.Size(55, 17)
        Me.Activo.TabIndex = 0
        Me.Activo.TabStop = True
        Me.Activo.Text = "Activo"
        Me.Activo.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.GroupBox1.Controls.Add(Me.RP)
        Me.GroupBox1.Controls.Add(Me.RV)
        Me.GroupBox1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox1.Location = New System.Drawing.Point(399, 104)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(0)
        Me.GroupBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox1.Size = New System.Drawing.Size(86, 81)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Modalidad"
        '
        'RP
        '
        Me.RP.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RP.Cursor = System.Windows.Forms.Cursors.Default
        Me.RP.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RP.Location = New System.Drawing.Point(8, 48)
        Me.RP.Name = "RP"
        Me.RP.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RP.Size = New System.Drawing.Size(60, 25)
        Me.RP.TabIndex = 1
        Me.RP.TabStop = True
        Me.RP.Text = "RP"
        Me.RP.UseVisualStyleBackColor = False
        '
        'RV
        '
        Me.RV.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RV.Checked = True
        Me.RV.Cursor = System.Windows.Forms.Cursors.Default
        Me.RV.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RV.Location = New System.Drawing.Point(8, 24)
        Me.RV.Name = "RV"
        Me.RV.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RV.Size = New System.Drawing.Size(60, 18)
        Me.RV.TabIndex = 0
        Me.RV.TabStop = True
        Me.RV.Text = "RV"
        Me.RV.UseVisualStyleBackColor = False
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(133, 263)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(173, 33)
        Me.Label9.TabIndex = 51
        Me.Label9.Text = "Tasa de referencia para URV en el caso de Retiro Programado"
        '
        'tasa_rp
        '
        Me.tasa_rp.AcceptsReturn = True
        Me.tasa_rp.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.tasa_rp.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tasa_rp.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tasa_rp.Location = New System.Drawing.Point(312, 266)
        Me.tasa_rp.MaxLength = 4
        Me.tasa_rp.Name = "tasa_rp"
        Me.tasa_rp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tasa_rp.Size = New System.Drawing.Size(33, 20)
        Me.tasa_rp.TabIndex = 5
        '
        'DataGrid_ben
        '
        Me.DataGrid_ben.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGrid_ben.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Parentesco, Me.F_nac, Me.sexo_ben, Me.fid_ben, Me.inv_ben, Me.comp_fam})
        Me.DataGrid_ben.Location = New System.Drawing.Point(11, 19)
        Me.DataGrid_ben.Name = "DataGrid_ben"
        Me.DataGrid_ben.Size = New System.Drawing.Size(509, 154)
        Me.DataGrid_ben.TabIndex = 52
        '
        'Parentesco
        '
        Me.Parentesco.HeaderText = "Parentesco"
        Me.Parentesco.Name = "Parentesco"
        Me.Parentesco.ReadOnly = True
        '
        'F_nac
        '
        Me.F_nac.HeaderText = "Fecha de nacimiento"
        Me.F_nac.Name = "F_nac"
        Me.F_nac.ReadOnly = True
        '
        'sexo_ben
        '
        Me.sexo_ben.HeaderText = "Sexo"
        Me.sexo_ben.Name = "sexo_ben"
        Me.sexo_ben.ReadOnly = True
        '
        'fid_ben
        '
        Me.fid_ben.HeaderText = "Fecha de inicio de derecho"
        Me.fid_ben.Name = "fid_ben"
        Me.fid_ben.ReadOnly = True
        '
        'inv_ben
        '
        Me.inv_ben.HeaderText = "Invalido"
        Me.inv_ben.Name = "inv_ben"
        Me.inv_ben.ReadOnly = True
        '
        'comp_fam
        '
        Me.comp_fam.HeaderText = "cf"
        Me.comp_fam.Name = "comp_fam"
        Me.comp_fam.Visible = False
        Me.comp_fam.Width = 10
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.DataGrid_ben)
        Me.GroupBox2.Location = New System.Drawing.Point(16, 391)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(528, 180)
        Me.GroupBox2.TabIndex = 53
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Beneficiarios"
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.GroupBox3.Controls.Add(Me.F_val)
        Me.GroupBox3.Controls.Add(Me.fofert_rva)
        Me.GroupBox3.Controls.Add(Me.tsa_sub_dec)
        Me.GroupBox3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox3.Location = New System.Drawing.Point(446, 591)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(0)
        Me.GroupBox3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox3.Size = New System.Drawing.Size(209, 128)
        Me.GroupBox3.TabIndex = 54
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Cálculos especiales"
        '
        'F_val
        '
        Me.F_val.AcceptsReturn = True
        Me.F_val.BackColor = System.Drawing.SystemColors.Window
        Me.F_val.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.F_val.Enabled = False
        Me.F_val.ForeColor = System.Drawing.SystemColors.WindowText
        Me.F_val.Location = New System.Drawing.Point(15, 54)
        Me.F_val.MaxLength = 10
        Me.F_val.Name = "F_val"
        Me.F_val.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.F_val.Size = New System.Drawing.Size(67, 20)
        Me.F_val.TabIndex = 26
        '
        'fofert_rva
        '
        Me.fofert_rva.Location = New System.Drawing.Point(15, 16)
        Me.fofert_rva.Name = "fofert_rva"
        Me.fofert_rva.Size = New System.Drawing.Size(167, 31)
        Me.fofert_rva.TabIndex = 55
        Me.fofert_rva.Text = "Fecha de valuación para reserva"
        Me.fofert_rva.UseVisualStyleBackColor = True
        '
        'tsa_sub_dec
        '
        Me.tsa_sub_dec.Location = New System.Drawing.Point(15, 80)
        Me.tsa_sub_dec.Name = "tsa_sub_dec"
        Me.tsa_sub_dec.Size = New System.Drawing.Size(191, 36)
        Me.tsa_sub_dec.TabIndex = 56
        Me.tsa_sub_dec.Text = "Tasa de subasta con más de 2 decimales"
        Me.tsa_sub_dec.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.tsa_sub_dec.UseVisualStyleBackColor = True
        '
        'Datosgen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(664, 731)
        Me.ControlBox = False
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.tasa_rp)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Mortalidad)
        Me.Controls.Add(Me.tasasub)
        Me.Controls.Add(Me.tabla)
        Me.Controls.Add(Me.Frame3)
        Me.Controls.Add(Me.Resultados)
        Me.Controls.Add(Me.cantidades)
        Me.Controls.Add(Me.beneficiarios)
        Me.Controls.Add(Me.Salir)
        Me.Controls.Add(Me.añoscotizados)
        Me.Controls.Add(Me.sexo)
        Me.Controls.Add(Me.Frame2)
        Me.Controls.Add(Me.comfamilar)
        Me.Controls.Add(Me.Frame1)
        Me.Controls.Add(Me.Tasa)
        Me.Controls.Add(Me.label6)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Location = New System.Drawing.Point(4, 30)
        Me.Name = "Datosgen"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.tabla.ResumeLayout(False)
        Me.Frame3.ResumeLayout(False)
        CType(Me.Image2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Image1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cantidades.ResumeLayout(False)
        Me.cantidades.PerformLayout()
        Me.sexo.ResumeLayout(False)
        Me.Frame2.ResumeLayout(False)
        Me.Frame2.PerformLayout()
        Me.comfamilar.ResumeLayout(False)
        Me.Frame1.ResumeLayout(False)
        Me.Mortalidad.ResumeLayout(False)
        Me.Mortalidad.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.DataGrid_ben, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Mortalidad As System.Windows.Forms.GroupBox
    Friend WithEvents Incapacitado As System.Windows.Forms.RadioButton
    Friend WithEvents Invalido As System.Windows.Forms.RadioButton
    Friend WithEvents Activo As System.Windows.Forms.RadioButton
    Public WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Public WithEvents RP As System.Windows.Forms.RadioButton
    Public WithEvents RV As System.Windows.Forms.RadioButton
    Public WithEvents Label9 As System.Windows.Forms.Label
    Public WithEvents tasa_rp As System.Windows.Forms.TextBox
    Friend WithEvents DataGrid_ben As System.Windows.Forms.DataGridView
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Parentesco As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents F_nac As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents sexo_ben As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents fid_ben As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents inv_ben As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents comp_fam As System.Windows.Forms.DataGridViewTextBoxColumn
    Public WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents fofert_rva As System.Windows.Forms.CheckBox
    Friend WithEvents tsa_sub_dec As System.Windows.Forms.CheckBox
    Public WithEvents F_val As System.Windows.Forms.TextBox
#End Region
End Class
