<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Hijo5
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

    Private components As System.ComponentModel.IContainer
    Public ToolTip1 As System.Windows.Forms.ToolTip

    Public WithEvents no As System.Windows.Forms.RadioButton
    Public WithEvents Si As System.Windows.Forms.RadioButton
    Public WithEvents Invalido As System.Windows.Forms.GroupBox
    Public WithEvents fnac_hi5 As System.Windows.Forms.TextBox
    Public WithEvents fid_hi5 As System.Windows.Forms.TextBox
    Public WithEvents Masculino As System.Windows.Forms.RadioButton
    Public WithEvents Femenino As System.Windows.Forms.RadioButton
    Public WithEvents Frame1 As System.Windows.Forms.GroupBox
    Public WithEvents Command1 As System.Windows.Forms.Button
    Public WithEvents Command2 As System.Windows.Forms.Button
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Invalido = New System.Windows.Forms.GroupBox
        Me.no = New System.Windows.Forms.RadioButton
        Me.Si = New System.Windows.Forms.RadioButton
        Me.fnac_hi5 = New System.Windows.Forms.TextBox
        Me.fid_hi5 = New System.Windows.Forms.TextBox
        Me.Frame1 = New System.Windows.Forms.GroupBox
        Me.Masculino = New System.Windows.Forms.RadioButton
        Me.Femenino = New System.Windows.Forms.RadioButton
        Me.Command1 = New System.Windows.Forms.Button
        Me.Command2 = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Invalido.SuspendLayout()
        Me.Frame1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Invalido
        '
        Me.Invalido.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Invalido.Controls.Add(Me.no)
        Me.Invalido.Controls.Add(Me.Si)
        Me.Invalido.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Invalido.Location = New System.Drawing.Point(176, 96)
        Me.Invalido.Name = "Invalido"
        Me.Invalido.Padding = New System.Windows.Forms.Padding(0)
        Me.Invalido.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Invalido.Size = New System.Drawing.Size(113, 63)
        Me.Invalido.TabIndex = 10
        Me.Invalido.TabStop = False
        Me.Invalido.Text = "Inválido"
        '
        'no
        '
        Me.no.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.no.Checked = True
        Me.no.Cursor = System.Windows.Forms.Cursors.Default
        Me.no.ForeColor = System.Drawing.SystemColors.ControlText
        Me.no.Location = New System.Drawing.Point(16, 40)
        Me.no.Name = "no"
        Me.no.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.no.Size = New System.Drawing.Size(65, 20)
        Me.no.TabIndex = 12
        Me.no.TabStop = True
        Me.no.Text = "No"
        Me.no.UseVisualStyleBackColor = False
        '
        'Si
        '
        Me.Si.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Si.Cursor = System.Windows.Forms.Cursors.Default
        Me.Si.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Si.Location = New System.Drawing.Point(16, 16)
        Me.Si.Name = "Si"
        Me.Si.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Si.Size = New System.Drawing.Size(57, 17)
        Me.Si.TabIndex = 11
        Me.Si.Text = "Si"
        Me.Si.UseVisualStyleBackColor = False
        '
        'fnac_hi5
        '
        Me.fnac_hi5.AcceptsReturn = True
        Me.fnac_hi5.BackColor = System.Drawing.SystemColors.Window
        Me.fnac_hi5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.fnac_hi5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.fnac_hi5.Location = New System.Drawing.Point(32, 32)
        Me.fnac_hi5.MaxLength = 10
        Me.fnac_hi5.Name = "fnac_hi5"
        Me.fnac_hi5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fnac_hi5.Size = New System.Drawing.Size(67, 20)
        Me.fnac_hi5.TabIndex = 6
        '
        'fid_hi5
        '
        Me.fid_hi5.AcceptsReturn = True
        Me.fid_hi5.BackColor = System.Drawing.SystemColors.Window
        Me.fid_hi5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.fid_hi5.Enabled = False
        Me.fid_hi5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.fid_hi5.Location = New System.Drawing.Point(32, 96)
        Me.fid_hi5.MaxLength = 10
        Me.fid_hi5.Name = "fid_hi5"
        Me.fid_hi5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fid_hi5.Size = New System.Drawing.Size(67, 20)
        Me.fid_hi5.TabIndex = 5
        '
        'Frame1
        '
        Me.Frame1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Frame1.Controls.Add(Me.Masculino)
        Me.Frame1.Controls.Add(Me.Femenino)
        Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame1.Location = New System.Drawing.Point(176, 8)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Size = New System.Drawing.Size(113, 73)
        Me.Frame1.TabIndex = 2
        Me.Frame1.TabStop = False
        Me.Frame1.Text = "Sexo:"
        '
        'Masculino
        '
        Me.Masculino.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Masculino.Cursor = System.Windows.Forms.Cursors.Default
        Me.Masculino.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Masculino.Location = New System.Drawing.Point(16, 24)
        Me.Masculino.Name = "Masculino"
        Me.Masculino.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Masculino.Size = New System.Drawing.Size(81, 17)
        Me.Masculino.TabIndex = 4
        Me.Masculino.Text = "Masculino"
        Me.Masculino.UseVisualStyleBackColor = False
        '
        'Femenino
        '
        Me.Femenino.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Femenino.Checked = True
        Me.Femenino.Cursor = System.Windows.Forms.Cursors.Default
        Me.Femenino.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Femenino.Location = New System.Drawing.Point(16, 48)
        Me.Femenino.Name = "Femenino"
        Me.Femenino.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Femenino.Size = New System.Drawing.Size(73, 17)
        Me.Femenino.TabIndex = 3
        Me.Femenino.TabStop = True
        Me.Femenino.Text = "Femenino"
        Me.Femenino.UseVisualStyleBackColor = False
        '
        'Command1
        '
        Me.Command1.BackColor = System.Drawing.SystemColors.Control
        Me.Command1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command1.Location = New System.Drawing.Point(112, 167)
        Me.Command1.Name = "Command1"
        Me.Command1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command1.Size = New System.Drawing.Size(89, 34)
        Me.Command1.TabIndex = 1
        Me.Command1.Text = "Finalizar"
        Me.Command1.UseVisualStyleBackColor = False
        '
        'Command2
        '
        Me.Command2.BackColor = System.Drawing.SystemColors.Control
        Me.Command2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command2.Location = New System.Drawing.Point(208, 167)
        Me.Command2.Name = "Command2"
        Me.Command2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command2.Size = New System.Drawing.Size(89, 34)
        Me.Command2.TabIndex = 0
        Me.Command2.Text = "Cancelar"
        Me.Command2.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(24, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(105, 17)
        Me.Label1.TabIndex = 9
        Me.Label1.Text = "Parentesco: Hijo 5"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(24, 64)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(116, 25)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "Fecha de nacimiento"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(8, 128)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(146, 25)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Fecha de inicio de derechos:"
        '
        'Hijo5
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(312, 213)
        Me.ControlBox = False
        Me.Controls.Add(Me.Invalido)
        Me.Controls.Add(Me.fnac_hi5)
        Me.Controls.Add(Me.fid_hi5)
        Me.Controls.Add(Me.Frame1)
        Me.Controls.Add(Me.Command1)
        Me.Controls.Add(Me.Command2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label4)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Location = New System.Drawing.Point(4, 23)
        Me.Name = "Hijo5"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Beneficiarios"
        Me.Invalido.ResumeLayout(False)
        Me.Frame1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
