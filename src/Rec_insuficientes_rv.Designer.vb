<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Rec_insuficientes_rv
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Rec_insuficientes_rv))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.PrintForm1 = New Microsoft.VisualBasic.PowerPacks.Printing.PrintForm(Me.components)
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.pen_rv = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.f_cal = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.tasa_sub = New System.Windows.Forms.Label
        Me.sin_nombre = New System.Windows.Forms.Label
        Me.tab_bio = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.AÑOS_C = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.TP = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.MOD_P = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.TS = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.SF_CI = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.SA_CI = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.monto_rv = New System.Windows.Forms.Label
        Me.regresar = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.GroupBox1.SuspendLayout()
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
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label2.Location = New System.Drawing.Point(21, 79)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(466, 32)
        Me.Label2.TabIndex = 82
        Me.Label2.Text = "El saldo mínimo de la Cuenta Indivial para contratar la pensión se de determina de" & _
            " acuerdo con la composición familiar definida y lo siguiente:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(30, 458)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(422, 13)
        Me.Label1.TabIndex = 85
        Me.Label1.Text = "Importe de la pensión que se obtendría al cubir el saldo mínimo en la Cuenta Indi" & _
            "vidual :"
        '
        'pen_rv
        '
        Me.pen_rv.BackColor = System.Drawing.Color.Transparent
        Me.pen_rv.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pen_rv.Cursor = System.Windows.Forms.Cursors.Default
        Me.pen_rv.ForeColor = System.Drawing.SystemColors.ControlText
        Me.pen_rv.Location = New System.Drawing.Point(34, 485)
        Me.pen_rv.Name = "pen_rv"
        Me.pen_rv.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.pen_rv.Size = New System.Drawing.Size(102, 21)
        Me.pen_rv.TabIndex = 86
        Me.pen_rv.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.White
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(9, 22)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(624, 28)
        Me.Label4.TabIndex = 93
        Me.Label4.Text = "Recursos insuficientes de la Cuenta Individual para contratar una pensión."
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'f_cal
        '
        Me.f_cal.BackColor = System.Drawing.Color.White
        Me.f_cal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.f_cal.Cursor = System.Windows.Forms.Cursors.Default
        Me.f_cal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.f_cal.ForeColor = System.Drawing.Color.Black
        Me.f_cal.Location = New System.Drawing.Point(446, 137)
        Me.f_cal.Name = "f_cal"
        Me.f_cal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.f_cal.Size = New System.Drawing.Size(76, 19)
        Me.f_cal.TabIndex = 95
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.White
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label3.Location = New System.Drawing.Point(334, 133)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(106, 19)
        Me.Label3.TabIndex = 94
        Me.Label3.Text = "Fecha de Cálculo"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.tasa_sub)
        Me.GroupBox1.Controls.Add(Me.sin_nombre)
        Me.GroupBox1.Controls.Add(Me.tab_bio)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.AÑOS_C)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.TP)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.MOD_P)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.TS)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Location = New System.Drawing.Point(24, 126)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(257, 148)
        Me.GroupBox1.TabIndex = 96
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Supuestos:"
        '
        'tasa_sub
        '
        Me.tasa_sub.BackColor = System.Drawing.Color.White
        Me.tasa_sub.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tasa_sub.Cursor = System.Windows.Forms.Cursors.Default
        Me.tasa_sub.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tasa_sub.ForeColor = System.Drawing.Color.Black
        Me.tasa_sub.Location = New System.Drawing.Point(140, 118)
        Me.tasa_sub.Name = "tasa_sub"
        Me.tasa_sub.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tasa_sub.Size = New System.Drawing.Size(111, 19)
        Me.tasa_sub.TabIndex = 101
        '
        'sin_nombre
        '
        Me.sin_nombre.BackColor = System.Drawing.Color.White
        Me.sin_nombre.Cursor = System.Windows.Forms.Cursors.Default
        Me.sin_nombre.ForeColor = System.Drawing.SystemColors.ControlText
        Me.sin_nombre.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.sin_nombre.Location = New System.Drawing.Point(6, 118)
        Me.sin_nombre.Name = "sin_nombre"
        Me.sin_nombre.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.sin_nombre.Size = New System.Drawing.Size(106, 15)
        Me.sin_nombre.TabIndex = 100
        Me.sin_nombre.Text = "Tasa subasta"
        Me.sin_nombre.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'tab_bio
        '
        Me.tab_bio.BackColor = System.Drawing.Color.White
        Me.tab_bio.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tab_bio.Cursor = System.Windows.Forms.Cursors.Default
        Me.tab_bio.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tab_bio.ForeColor = System.Drawing.Color.Black
        Me.tab_bio.Location = New System.Drawing.Point(140, 103)
        Me.tab_bio.Name = "tab_bio"
        Me.tab_bio.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tab_bio.Size = New System.Drawing.Size(111, 19)
        Me.tab_bio.TabIndex = 99
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.White
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label8.Location = New System.Drawing.Point(6, 103)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(106, 15)
        Me.Label8.TabIndex = 98
        Me.Label8.Text = "Tablas Biométricas"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'AÑOS_C
        '
        Me.AÑOS_C.BackColor = System.Drawing.Color.White
        Me.AÑOS_C.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AÑOS_C.Cursor = System.Windows.Forms.Cursors.Default
        Me.AÑOS_C.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AÑOS_C.ForeColor = System.Drawing.Color.Black
        Me.AÑOS_C.Location = New System.Drawing.Point(140, 83)
        Me.AÑOS_C.Name = "AÑOS_C"
        Me.AÑOS_C.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.AÑOS_C.Size = New System.Drawing.Size(111, 19)
        Me.AÑOS_C.TabIndex = 97
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.White
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label11.Location = New System.Drawing.Point(7, 88)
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
        Me.TP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TP.ForeColor = System.Drawing.Color.Black
        Me.TP.Location = New System.Drawing.Point(140, 49)
        Me.TP.Name = "TP"
        Me.TP.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TP.Size = New System.Drawing.Size(111, 19)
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
        'MOD_P
        '
        Me.MOD_P.BackColor = System.Drawing.Color.White
        Me.MOD_P.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MOD_P.Cursor = System.Windows.Forms.Cursors.Default
        Me.MOD_P.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MOD_P.ForeColor = System.Drawing.Color.Black
        Me.MOD_P.Location = New System.Drawing.Point(140, 68)
        Me.MOD_P.Name = "MOD_P"
        Me.MOD_P.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MOD_P.Size = New System.Drawing.Size(111, 19)
        Me.MOD_P.TabIndex = 93
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.White
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label7.Location = New System.Drawing.Point(6, 73)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(127, 15)
        Me.Label7.TabIndex = 92
        Me.Label7.Text = "Modalidad de pensión"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'TS
        '
        Me.TS.BackColor = System.Drawing.Color.White
        Me.TS.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TS.Cursor = System.Windows.Forms.Cursors.Default
        Me.TS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TS.ForeColor = System.Drawing.Color.Black
        Me.TS.Location = New System.Drawing.Point(140, 30)
        Me.TS.Name = "TS"
        Me.TS.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TS.Size = New System.Drawing.Size(111, 19)
        Me.TS.TabIndex = 89
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.White
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label5.Location = New System.Drawing.Point(6, 30)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(106, 15)
        Me.Label5.TabIndex = 89
        Me.Label5.Text = "Tipo de Seguro"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.White
        Me.GroupBox3.Controls.Add(Me.SF_CI)
        Me.GroupBox3.Controls.Add(Me.Label24)
        Me.GroupBox3.Controls.Add(Me.SA_CI)
        Me.GroupBox3.Controls.Add(Me.Label13)
        Me.GroupBox3.Controls.Add(Me.Label16)
        Me.GroupBox3.Controls.Add(Me.monto_rv)
        Me.GroupBox3.Location = New System.Drawing.Point(24, 280)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(587, 130)
        Me.GroupBox3.TabIndex = 100
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Saldo necesario de la Cuenta Indiviual para contratar una pensión"
        '
        'SF_CI
        '
        Me.SF_CI.BackColor = System.Drawing.Color.White
        Me.SF_CI.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SF_CI.Cursor = System.Windows.Forms.Cursors.Default
        Me.SF_CI.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SF_CI.ForeColor = System.Drawing.Color.Black
        Me.SF_CI.Location = New System.Drawing.Point(439, 92)
        Me.SF_CI.Name = "SF_CI"
        Me.SF_CI.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SF_CI.Size = New System.Drawing.Size(84, 19)
        Me.SF_CI.TabIndex = 98
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.White
        Me.Label24.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label24.ImageAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.Label24.Location = New System.Drawing.Point(14, 92)
        Me.Label24.Name = "Label24"
        Me.Label24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label24.Size = New System.Drawing.Size(247, 13)
        Me.Label24.TabIndex = 97
        Me.Label24.Text = "Saldo faltante de la Cuenta Individual para pensión"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'SA_CI
        '
        Me.SA_CI.BackColor = System.Drawing.Color.White
        Me.SA_CI.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SA_CI.Cursor = System.Windows.Forms.Cursors.Default
        Me.SA_CI.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SA_CI.ForeColor = System.Drawing.Color.Black
        Me.SA_CI.Location = New System.Drawing.Point(439, 66)
        Me.SA_CI.Name = "SA_CI"
        Me.SA_CI.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SA_CI.Size = New System.Drawing.Size(84, 19)
        Me.SA_CI.TabIndex = 94
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.White
        Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.ImageAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.Label13.Location = New System.Drawing.Point(14, 67)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label13.Size = New System.Drawing.Size(177, 13)
        Me.Label13.TabIndex = 93
        Me.Label13.Text = "Saldo actual de la Cuenta Individual"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.White
        Me.Label16.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label16.ImageAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.Label16.Location = New System.Drawing.Point(14, 45)
        Me.Label16.Name = "Label16"
        Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label16.Size = New System.Drawing.Size(341, 13)
        Me.Label16.TabIndex = 92
        Me.Label16.Text = "Saldo de la Cuenta Indivual para cubrir el costo del Monto Constitutivo:"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'monto_rv
        '
        Me.monto_rv.BackColor = System.Drawing.Color.White
        Me.monto_rv.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.monto_rv.Cursor = System.Windows.Forms.Cursors.Default
        Me.monto_rv.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.monto_rv.ForeColor = System.Drawing.Color.Black
        Me.monto_rv.Location = New System.Drawing.Point(439, 44)
        Me.monto_rv.Name = "monto_rv"
        Me.monto_rv.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.monto_rv.Size = New System.Drawing.Size(84, 19)
        Me.monto_rv.TabIndex = 89
        '
        'regresar
        '
        Me.regresar.BackColor = System.Drawing.SystemColors.Control
        Me.regresar.Location = New System.Drawing.Point(491, 500)
        Me.regresar.Name = "regresar"
        Me.regresar.Size = New System.Drawing.Size(120, 29)
        Me.regresar.TabIndex = 119
        Me.regresar.Text = "Regresar"
        Me.regresar.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.SystemColors.Control
        Me.Button1.Location = New System.Drawing.Point(337, 500)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(120, 29)
        Me.Button1.TabIndex = 120
        Me.Button1.Text = "Imprimir"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Rec_insuficientes_rv
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(664, 541)
        Me.ControlBox = False
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.regresar)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.f_cal)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.pen_rv)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Location = New System.Drawing.Point(4, 30)
        Me.Name = "Rec_insuficientes_rv"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Recursos necesarios de la CI para la pensión"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public ToolTip1 As System.Windows.Forms.ToolTip
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents pen_rv As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents f_cal As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Public WithEvents AÑOS_C As System.Windows.Forms.Label
    Public WithEvents Label11 As System.Windows.Forms.Label
    Public WithEvents TP As System.Windows.Forms.Label
    Public WithEvents Label9 As System.Windows.Forms.Label
    Public WithEvents MOD_P As System.Windows.Forms.Label
    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents TS As System.Windows.Forms.Label
    Public WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Public WithEvents SF_CI As System.Windows.Forms.Label
    Public WithEvents Label24 As System.Windows.Forms.Label
    Public WithEvents SA_CI As System.Windows.Forms.Label
    Public WithEvents Label13 As System.Windows.Forms.Label
    Public WithEvents Label16 As System.Windows.Forms.Label
    Public WithEvents monto_rv As System.Windows.Forms.Label
    Public WithEvents tasa_sub As System.Windows.Forms.Label
    Public WithEvents sin_nombre As System.Windows.Forms.Label
    Public WithEvents tab_bio As System.Windows.Forms.Label
    Public WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents regresar As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents PrintForm1 As Microsoft.VisualBasic.PowerPacks.Printing.PrintForm
End Class
