<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ascendiente1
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
	Public WithEvents fnac_as1 As System.Windows.Forms.TextBox
	Public WithEvents fid_as1 As System.Windows.Forms.TextBox
	Public WithEvents Femenino As System.Windows.Forms.RadioButton
	Public WithEvents Masculino As System.Windows.Forms.RadioButton
	Public WithEvents Frame1 As System.Windows.Forms.GroupBox
	Public WithEvents Command1 As System.Windows.Forms.Button
	Public WithEvents Command2 As System.Windows.Forms.Button
	Public WithEvents Command3 As System.Windows.Forms.Button
	Public WithEvents Label1 As System.Windows.Forms.Label
	Public WithEvents Label3 As System.Windows.Forms.Label
	Public WithEvents Label4 As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
		Me.fnac_as1 = New System.Windows.Forms.TextBox()
		Me.fid_as1 = New System.Windows.Forms.TextBox()
		Me.Frame1 = New System.Windows.Forms.GroupBox()
		Me.Femenino = New System.Windows.Forms.RadioButton()
		Me.Masculino = New System.Windows.Forms.RadioButton()
		Me.Command1 = New System.Windows.Forms.Button()
		Me.Command2 = New System.Windows.Forms.Button()
		Me.Command3 = New System.Windows.Forms.Button()
		Me.Label1 = New System.Windows.Forms.Label()
		Me.Label3 = New System.Windows.Forms.Label()
		Me.Label4 = New System.Windows.Forms.Label()
		Me.Frame1.SuspendLayout()
		Me.SuspendLayout()
		'
		'fnac_as1
		'
		Me.fnac_as1.AcceptsReturn = True
		Me.fnac_as1.BackColor = System.Drawing.SystemColors.Window
		Me.fnac_as1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.fnac_as1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.fnac_as1.Location = New System.Drawing.Point(32, 32)
		Me.fnac_as1.MaxLength = 10
		Me.fnac_as1.Name = "fnac_as1"
		Me.fnac_as1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fnac_as1.Size = New System.Drawing.Size(67, 20)
		Me.fnac_as1.TabIndex = 6
		'
		'fid_as1
		'
		Me.fid_as1.AcceptsReturn = True
		Me.fid_as1.BackColor = System.Drawing.SystemColors.Window
		Me.fid_as1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.fid_as1.Enabled = False
		Me.fid_as1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.fid_as1.Location = New System.Drawing.Point(32, 88)
		Me.fid_as1.MaxLength = 10
		Me.fid_as1.Name = "fid_as1"
		Me.fid_as1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fid_as1.Size = New System.Drawing.Size(67, 20)
		Me.fid_as1.TabIndex = 5
		'
		'Frame1
		'
		Me.Frame1.BackColor = System.Drawing.Color.FromArgb(224, 224, 224)
		Me.Frame1.Controls.Add(Me.Femenino)
		Me.Frame1.Controls.Add(Me.Masculino)
		Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame1.Location = New System.Drawing.Point(168, 32)
		Me.Frame1.Name = "Frame1"
		Me.Frame1.Padding = New System.Windows.Forms.Padding(0)
		Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame1.Size = New System.Drawing.Size(113, 73)
		Me.Frame1.TabIndex = 2
		Me.Frame1.TabStop = False
		Me.Frame1.Text = "Sexo:"
		'
		'Femenino
		'
		Me.Femenino.BackColor = System.Drawing.Color.FromArgb(224, 224, 224)
		Me.Femenino.Checked = True
		Me.Femenino.Cursor = System.Windows.Forms.Cursors.Default
		Me.Femenino.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Femenino.Location = New System.Drawing.Point(16, 48)
		Me.Femenino.Name = "Femenino"
		Me.Femenino.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Femenino.Size = New System.Drawing.Size(73, 17)
		Me.Femenino.TabIndex = 4
		Me.Femenino.TabStop = True
		Me.Femenino.Text = "Femenino"
		Me.Femenino.UseVisualStyleBackColor = False
		'
		'Masculino
		'
		Me.Masculino.BackColor = System.Drawing.Color.FromArgb(224, 224, 224)
		Me.Masculino.Cursor = System.Windows.Forms.Cursors.Default
		Me.Masculino.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Masculino.Location = New System.Drawing.Point(16, 24)
		Me.Masculino.Name = "Masculino"
		Me.Masculino.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Masculino.Size = New System.Drawing.Size(81, 17)
		Me.Masculino.TabIndex = 3
		Me.Masculino.Text = "Masculino"
		Me.Masculino.UseVisualStyleBackColor = False
		'
		'Command1
		'
		Me.Command1.BackColor = System.Drawing.SystemColors.Control
		Me.Command1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command1.Location = New System.Drawing.Point(112, 160)
		Me.Command1.Name = "Command1"
		Me.Command1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command1.Size = New System.Drawing.Size(89, 33)
		Me.Command1.TabIndex = 1
		Me.Command1.Text = "Finalizar"
		Me.Command1.UseVisualStyleBackColor = False
		'
		'Command2
		'
		Me.Command2.BackColor = System.Drawing.SystemColors.Control
		Me.Command2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command2.Location = New System.Drawing.Point(208, 160)
		Me.Command2.Name = "Command2"
		Me.Command2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command2.Size = New System.Drawing.Size(89, 33)
		Me.Command2.TabIndex = 0
		Me.Command2.Text = "Cancelar"
		Me.Command2.UseVisualStyleBackColor = False
		'
		'Command3
		'
		Me.Command3.BackColor = System.Drawing.SystemColors.Control
		Me.Command3.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command3.Location = New System.Drawing.Point(16, 160)
		Me.Command3.Name = "Command3"
		Me.Command3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command3.Size = New System.Drawing.Size(89, 33)
		Me.Command3.TabIndex = 10
		Me.Command3.Text = "Siguiente"
		Me.Command3.UseVisualStyleBackColor = False
		'
		'Label1
		'
		Me.Label1.BackColor = System.Drawing.Color.FromArgb(224, 224, 224)
		Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.Location = New System.Drawing.Point(8, 8)
		Me.Label1.Name = "Label1"
		Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label1.Size = New System.Drawing.Size(144, 21)
		Me.Label1.TabIndex = 9
		Me.Label1.Text = "Parentesco: Ascendiente 1"
		'
		'Label3
		'
		Me.Label3.BackColor = System.Drawing.Color.FromArgb(224, 224, 224)
		Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.Location = New System.Drawing.Point(8, 64)
		Me.Label3.Name = "Label3"
		Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label3.Size = New System.Drawing.Size(116, 25)
		Me.Label3.TabIndex = 8
		Me.Label3.Text = "Fecha de nacimiento"
		'
		'Label4
		'
		Me.Label4.AutoSize = True
		Me.Label4.BackColor = System.Drawing.Color.FromArgb(224, 224, 224)
		Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label4.Location = New System.Drawing.Point(8, 120)
		Me.Label4.Name = "Label4"
		Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label4.Size = New System.Drawing.Size(144, 13)
		Me.Label4.TabIndex = 7
		Me.Label4.Text = "Fecha de inicio de derechos:"
		'
		'ascendiente1
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.Color.FromArgb(224, 224, 224)
		Me.ClientSize = New System.Drawing.Size(312, 213)
		Me.ControlBox = False
		Me.Controls.Add(Me.fnac_as1)
		Me.Controls.Add(Me.fid_as1)
		Me.Controls.Add(Me.Frame1)
		Me.Controls.Add(Me.Command1)
		Me.Controls.Add(Me.Command2)
		Me.Controls.Add(Me.Command3)
		Me.Controls.Add(Me.Label1)
		Me.Controls.Add(Me.Label3)
		Me.Controls.Add(Me.Label4)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Location = New System.Drawing.Point(4, 23)
		Me.Name = "ascendiente1"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "Beneficiarios"
		Me.Frame1.ResumeLayout(False)
		Me.ResumeLayout(False)
		Me.PerformLayout()
	End Sub
#End Region
End Class
