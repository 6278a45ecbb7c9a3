<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Resumen_rp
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
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Resumen_rp))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.PrintForm1 = New Microsoft.VisualBasic.PowerPacks.Printing.PrintForm(Me.components)
        Me.monto = New System.Windows.Forms.Label
        Me.f_cal = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.AÑOS_C = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.TP = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.mod_p = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.TS = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.PEN_AFORE = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.PEN = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.SCI = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.REM_CI = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.EXC_CI = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.M_AFORE = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.MC = New System.Windows.Forms.Label
        Me.CI = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.regresar = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'PrintForm1
        '
        Me.PrintForm1.DocumentName = "document"
        Me.PrintForm1.Form = Me
        Me.PrintForm1.PrintAction = System.Drawing.Printing.PrintAction.PrintToPreview
        Me.PrintForm1.PrinterSettings = CType(resources.GetObject("PrintForm1.PrinterSettings"), System.Drawing.Printing.PrinterSettings)
        Me.PrintForm1.PrintFileName = Nothing
        '
        'monto
        '
        Me.monto.BackColor = System.Drawing.Color.White
        Me.monto.Cursor = System.Windows.Forms.Cursors.Default
        Me.monto.ForeColor = System.Drawing.SystemColors.ControlText
        Me.monto.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.monto.Location = New System.Drawing.Point(36, 65)
        Me.monto.Name = "monto"
        Me.monto.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.monto.Size = New System.Drawing.Size(106, 19)
        Me.monto.TabIndex = 75
        Me.monto.Text = "Fecha de Cálculo"
        Me.monto.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'f_cal
        '
        Me.f_cal.BackColor = System.Drawing.Color.White
        Me.f_cal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.f_cal.Cursor = System.Windows.Forms.Cursors.Default
        Me.f_cal.ForeColor = System.Drawing.SystemColors.ControlText
        Me.f_cal.Location = New System.Drawing.Point(148, 65)
        Me.f_cal.Name = "f_cal"
        Me.f_cal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.f_cal.Size = New System.Drawing.Size(76, 19)
        Me.f_cal.TabIndex = 87
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.AÑOS_C)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.TP)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.mod_p)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.TS)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Location = New System.Drawing.Point(21, 111)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(273, 134)
        Me.GroupBox1.TabIndex = 88
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Datos Generales"
        '
        'AÑOS_C
        '
        Me.AÑOS_C.BackColor = System.Drawing.Color.White
        Me.AÑOS_C.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AÑOS_C.Cursor = System.Windows.Forms.Cursors.Default
        Me.AÑOS_C.ForeColor = System.Drawing.SystemColors.ControlText
        Me.AÑOS_C.Location = New System.Drawing.Point(139, 87)
        Me.AÑOS_C.Name = "AÑOS_C"
        Me.AÑOS_C.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.AÑOS_C.Size = New System.Drawing.Size(115, 19)
        Me.AÑOS_C.TabIndex = 97
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.White
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label11.Location = New System.Drawing.Point(7, 91)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.Size = New System.Drawing.Size(127, 15)
        Me.Label11.TabIndex = 96
        Me.Label11.Text = "Años cotizados"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'TP
        '
        Me.TP.BackColor = System.Drawing.Color.White
        Me.TP.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TP.Cursor = System.Windows.Forms.Cursors.Default
        Me.TP.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TP.Location = New System.Drawing.Point(140, 49)
        Me.TP.Name = "TP"
        Me.TP.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TP.Size = New System.Drawing.Size(114, 19)
        Me.TP.TabIndex = 95
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.White
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label9.Location = New System.Drawing.Point(6, 49)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(106, 15)
        Me.Label9.TabIndex = 94
        Me.Label9.Text = "Tipo de Pensión"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'mod_p
        '
        Me.mod_p.BackColor = System.Drawing.Color.White
        Me.mod_p.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.mod_p.Cursor = System.Windows.Forms.Cursors.Default
        Me.mod_p.ForeColor = System.Drawing.SystemColors.ControlText
        Me.mod_p.Location = New System.Drawing.Point(140, 68)
        Me.mod_p.Name = "mod_p"
        Me.mod_p.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.mod_p.Size = New System.Drawing.Size(114, 19)
        Me.mod_p.TabIndex = 91
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.White
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label5.Location = New System.Drawing.Point(7, 70)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(111, 13)
        Me.Label5.TabIndex = 90
        Me.Label5.Text = "Modalidad de pensión"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'TS
        '
        Me.TS.BackColor = System.Drawing.Color.White
        Me.TS.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TS.Cursor = System.Windows.Forms.Cursors.Default
        Me.TS.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TS.Location = New System.Drawing.Point(140, 30)
        Me.TS.Name = "TS"
        Me.TS.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TS.Size = New System.Drawing.Size(114, 19)
        Me.TS.TabIndex = 89
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.White
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label2.Location = New System.Drawing.Point(6, 30)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(106, 15)
        Me.Label2.TabIndex = 89
        Me.Label2.Text = "Tipo de Seguro"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.PEN_AFORE)
        Me.GroupBox2.Controls.Add(Me.Label19)
        Me.GroupBox2.Controls.Add(Me.PEN)
        Me.GroupBox2.Controls.Add(Me.Label21)
        Me.GroupBox2.Location = New System.Drawing.Point(317, 111)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(309, 134)
        Me.GroupBox2.TabIndex = 98
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Importes de pago"
        '
        'PEN_AFORE
        '
        Me.PEN_AFORE.BackColor = System.Drawing.Color.White
        Me.PEN_AFORE.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PEN_AFORE.Cursor = System.Windows.Forms.Cursors.Default
        Me.PEN_AFORE.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PEN_AFORE.Location = New System.Drawing.Point(227, 98)
        Me.PEN_AFORE.Name = "PEN_AFORE"
        Me.PEN_AFORE.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PEN_AFORE.Size = New System.Drawing.Size(76, 19)
        Me.PEN_AFORE.TabIndex = 91
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.White
        Me.Label19.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label19.ImageAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.Label19.Location = New System.Drawing.Point(6, 83)
        Me.Label19.Name = "Label19"
        Me.Label19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label19.Size = New System.Drawing.Size(210, 34)
        Me.Label19.TabIndex = 90
        Me.Label19.Text = "Pensión a la fecha de cálculo a pagar por la AFORE"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'PEN
        '
        Me.PEN.BackColor = System.Drawing.Color.White
        Me.PEN.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PEN.Cursor = System.Windows.Forms.Cursors.Default
        Me.PEN.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PEN.Location = New System.Drawing.Point(227, 45)
        Me.PEN.Name = "PEN"
        Me.PEN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PEN.Size = New System.Drawing.Size(76, 19)
        Me.PEN.TabIndex = 89
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.White
        Me.Label21.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label21.ImageAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.Label21.Location = New System.Drawing.Point(6, 16)
        Me.Label21.Name = "Label21"
        Me.Label21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label21.Size = New System.Drawing.Size(210, 53)
        Me.Label21.TabIndex = 89
        Me.Label21.Text = "Pensión a la fecha de cálculo a pagar a la sobrevivencia por la Aseguradora en ca" & _
            "so de ocurrir el fallecimiento del titular de la pensión"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.SCI)
        Me.GroupBox3.Controls.Add(Me.Label1)
        Me.GroupBox3.Controls.Add(Me.REM_CI)
        Me.GroupBox3.Controls.Add(Me.Label24)
        Me.GroupBox3.Controls.Add(Me.EXC_CI)
        Me.GroupBox3.Controls.Add(Me.Label22)
        Me.GroupBox3.Controls.Add(Me.M_AFORE)
        Me.GroupBox3.Controls.Add(Me.Label13)
        Me.GroupBox3.Controls.Add(Me.Label16)
        Me.GroupBox3.Controls.Add(Me.MC)
        Me.GroupBox3.Controls.Add(Me.CI)
        Me.GroupBox3.Controls.Add(Me.Label15)
        Me.GroupBox3.Location = New System.Drawing.Point(21, 283)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(605, 182)
        Me.GroupBox3.TabIndex = 99
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Excedente y costo de la pensión "
        '
        'SCI
        '
        Me.SCI.BackColor = System.Drawing.Color.White
        Me.SCI.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SCI.Cursor = System.Windows.Forms.Cursors.Default
        Me.SCI.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SCI.Location = New System.Drawing.Point(515, 115)
        Me.SCI.Name = "SCI"
        Me.SCI.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SCI.Size = New System.Drawing.Size(84, 19)
        Me.SCI.TabIndex = 100
        Me.SCI.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.Label1.Location = New System.Drawing.Point(7, 84)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(114, 13)
        Me.Label1.TabIndex = 99
        Me.Label1.Text = "Monto para la AFORE:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'REM_CI
        '
        Me.REM_CI.BackColor = System.Drawing.Color.White
        Me.REM_CI.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.REM_CI.Cursor = System.Windows.Forms.Cursors.Default
        Me.REM_CI.ForeColor = System.Drawing.SystemColors.ControlText
        Me.REM_CI.Location = New System.Drawing.Point(515, 146)
        Me.REM_CI.Name = "REM_CI"
        Me.REM_CI.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.REM_CI.Size = New System.Drawing.Size(84, 19)
        Me.REM_CI.TabIndex = 98
        Me.REM_CI.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.White
        Me.Label24.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label24.ImageAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.Label24.Location = New System.Drawing.Point(6, 152)
        Me.Label24.Name = "Label24"
        Me.Label24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label24.Size = New System.Drawing.Size(219, 13)
        Me.Label24.TabIndex = 97
        Me.Label24.Text = "Total a retirar de la Cuenta Individual"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'EXC_CI
        '
        Me.EXC_CI.BackColor = System.Drawing.Color.White
        Me.EXC_CI.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EXC_CI.Cursor = System.Windows.Forms.Cursors.Default
        Me.EXC_CI.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EXC_CI.Location = New System.Drawing.Point(515, 96)
        Me.EXC_CI.Name = "EXC_CI"
        Me.EXC_CI.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EXC_CI.Size = New System.Drawing.Size(84, 19)
        Me.EXC_CI.TabIndex = 96
        Me.EXC_CI.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.White
        Me.Label22.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label22.ImageAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.Label22.Location = New System.Drawing.Point(7, 119)
        Me.Label22.Name = "Label22"
        Me.Label22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label22.Size = New System.Drawing.Size(412, 13)
        Me.Label22.TabIndex = 95
        Me.Label22.Text = "Saldo de la Cuenta Individual que no se considera para fondear el Monto Constituti" & _
            "vo:"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'M_AFORE
        '
        Me.M_AFORE.BackColor = System.Drawing.Color.White
        Me.M_AFORE.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.M_AFORE.Cursor = System.Windows.Forms.Cursors.Default
        Me.M_AFORE.ForeColor = System.Drawing.SystemColors.ControlText
        Me.M_AFORE.Location = New System.Drawing.Point(515, 77)
        Me.M_AFORE.Name = "M_AFORE"
        Me.M_AFORE.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.M_AFORE.Size = New System.Drawing.Size(84, 19)
        Me.M_AFORE.TabIndex = 94
        Me.M_AFORE.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.White
        Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.ImageAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.Label13.Location = New System.Drawing.Point(7, 100)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label13.Size = New System.Drawing.Size(172, 13)
        Me.Label13.TabIndex = 93
        Me.Label13.Text = "Excedente de la Cuenta Individual:"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.White
        Me.Label16.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label16.ImageAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.Label16.Location = New System.Drawing.Point(6, 43)
        Me.Label16.Name = "Label16"
        Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label16.Size = New System.Drawing.Size(489, 15)
        Me.Label16.TabIndex = 92
        Me.Label16.Text = "Saldo de la Cuenta Individual para cubrir el costo del Monto Constitutivo del Seg" & _
            "uro de Sobrevivencia:"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'MC
        '
        Me.MC.BackColor = System.Drawing.Color.White
        Me.MC.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MC.Cursor = System.Windows.Forms.Cursors.Default
        Me.MC.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MC.Location = New System.Drawing.Point(515, 58)
        Me.MC.Name = "MC"
        Me.MC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MC.Size = New System.Drawing.Size(84, 19)
        Me.MC.TabIndex = 91
        Me.MC.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'CI
        '
        Me.CI.BackColor = System.Drawing.Color.White
        Me.CI.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CI.Cursor = System.Windows.Forms.Cursors.Default
        Me.CI.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CI.Location = New System.Drawing.Point(515, 39)
        Me.CI.Name = "CI"
        Me.CI.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CI.Size = New System.Drawing.Size(84, 19)
        Me.CI.TabIndex = 89
        Me.CI.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.White
        Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label15.ImageAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.Label15.Location = New System.Drawing.Point(6, 64)
        Me.Label15.Name = "Label15"
        Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label15.Size = New System.Drawing.Size(238, 13)
        Me.Label15.TabIndex = 89
        Me.Label15.Text = "Monto Constitutivo del Seguro de Sobrevivencia:"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'regresar
        '
        Me.regresar.BackColor = System.Drawing.SystemColors.Control
        Me.regresar.Location = New System.Drawing.Point(506, 490)
        Me.regresar.Name = "regresar"
        Me.regresar.Size = New System.Drawing.Size(120, 29)
        Me.regresar.TabIndex = 118
        Me.regresar.Text = "Regresar"
        Me.regresar.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.SystemColors.Control
        Me.Button1.Location = New System.Drawing.Point(352, 490)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(120, 29)
        Me.Button1.TabIndex = 119
        Me.Button1.Text = "Imprimir"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Resumen_rp
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(664, 541)
        Me.ControlBox = False
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.regresar)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.f_cal)
        Me.Controls.Add(Me.monto)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Location = New System.Drawing.Point(4, 30)
        Me.Name = "Resumen_rp"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Resumen calculo Retiro Programado"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Public WithEvents monto As System.Windows.Forms.Label
    Public WithEvents f_cal As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Public WithEvents mod_p As System.Windows.Forms.Label
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents TS As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents TP As System.Windows.Forms.Label
    Public WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Public WithEvents PEN_AFORE As System.Windows.Forms.Label
    Public WithEvents Label19 As System.Windows.Forms.Label
    Public WithEvents PEN As System.Windows.Forms.Label
    Public WithEvents Label21 As System.Windows.Forms.Label
    Public WithEvents AÑOS_C As System.Windows.Forms.Label
    Public WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Public WithEvents Label16 As System.Windows.Forms.Label
    Public WithEvents MC As System.Windows.Forms.Label
    Public WithEvents CI As System.Windows.Forms.Label
    Public WithEvents Label15 As System.Windows.Forms.Label
    Public WithEvents EXC_CI As System.Windows.Forms.Label
    Public WithEvents Label22 As System.Windows.Forms.Label
    Public WithEvents M_AFORE As System.Windows.Forms.Label
    Public WithEvents Label13 As System.Windows.Forms.Label
    Public WithEvents REM_CI As System.Windows.Forms.Label
    Public WithEvents Label24 As System.Windows.Forms.Label
    Public WithEvents SCI As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents regresar As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents PrintForm1 As Microsoft.VisualBasic.PowerPacks.Printing.PrintForm
#End Region
End Class
