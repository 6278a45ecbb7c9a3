<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Conyuge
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
	Public WithEvents Command2 As System.Windows.Forms.Button
	Public WithEvents BOTON_CON As System.Windows.Forms.Button
	Public WithEvents Femenino As System.Windows.Forms.RadioButton
	Public WithEvents Masculino As System.Windows.Forms.RadioButton
	Public WithEvents Frame1 As System.Windows.Forms.GroupBox
	Public WithEvents fid_con As System.Windows.Forms.TextBox
	Public WithEvents fnac_con As System.Windows.Forms.TextBox
	Public WithEvents Label4 As System.Windows.Forms.Label
	Public WithEvents Label3 As System.Windows.Forms.Label
	Public WithEvents Label1 As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
		Me.Command2 = New System.Windows.Forms.Button
		Me.BOTON_CON = New System.Windows.Forms.Button
		Me.Frame1 = New System.Windows.Forms.GroupBox
		Me.Femenino = New System.Windows.Forms.RadioButton
		Me.Masculino = New System.Windows.Forms.RadioButton
		Me.fid_con = New System.Windows.Forms.TextBox
		Me.fnac_con = New System.Windows.Forms.TextBox
		Me.Label4 = New System.Windows.Forms.Label
		Me.Label3 = New System.Windows.Forms.Label
		Me.Label1 = New System.Windows.Forms.Label
		Me.Frame1.SuspendLayout()
		Me.SuspendLayout()
		Me.Command2.BackColor = System.Drawing.SystemColors.Control
		Me.Command2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command2.Location = New System.Drawing.Point(192, 168)
		Me.Command2.Name = "Command2"
		Me.Command2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command2.Size = New System.Drawing.Size(89, 33)
		Me.Command2.TabIndex = 9
		Me.Command2.Text = "Cancelar"
		Me.Command2.UseVisualStyleBackColor = False
		Me.BOTON_CON.BackColor = System.Drawing.SystemColors.Control
		Me.BOTON_CON.Cursor = System.Windows.Forms.Cursors.Default
		Me.BOTON_CON.ForeColor = System.Drawing.SystemColors.ControlText
		Me.BOTON_CON.Location = New System.Drawing.Point(32, 168)
		Me.BOTON_CON.Name = "BOTON_CON"
		Me.BOTON_CON.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.BOTON_CON.Size = New System.Drawing.Size(89, 33)
		Me.BOTON_CON.TabIndex = 8
		Me.BOTON_CON.Text = "Finalizar"
		Me.BOTON_CON.UseVisualStyleBackColor = False
		Me.Frame1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Frame1.Controls.Add(Me.Femenino)
		Me.Frame1.Controls.Add(Me.Masculino)
		Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame1.Location = New System.Drawing.Point(168, 24)
		Me.Frame1.Name = "Frame1"
		Me.Frame1.Padding = New System.Windows.Forms.Padding(0)
		Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame1.Size = New System.Drawing.Size(113, 73)
		Me.Frame1.TabIndex = 5
		Me.Frame1.TabStop = False
		Me.Frame1.Text = "Sexo:"
		Me.Femenino.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Femenino.Checked = True
		Me.Femenino.Cursor = System.Windows.Forms.Cursors.Default
		Me.Femenino.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Femenino.Location = New System.Drawing.Point(16, 48)
		Me.Femenino.Name = "Femenino"
		Me.Femenino.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Femenino.Size = New System.Drawing.Size(73, 17)
		Me.Femenino.TabIndex = 7
		Me.Femenino.TabStop = True
		Me.Femenino.Text = "Femenino"
		Me.Femenino.UseVisualStyleBackColor = False
		Me.Masculino.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Masculino.Cursor = System.Windows.Forms.Cursors.Default
		Me.Masculino.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Masculino.Location = New System.Drawing.Point(16, 24)
		Me.Masculino.Name = "Masculino"
		Me.Masculino.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Masculino.Size = New System.Drawing.Size(81, 17)
		Me.Masculino.TabIndex = 6
		Me.Masculino.Text = "Masculino"
		Me.Masculino.UseVisualStyleBackColor = False
		Me.fid_con.AcceptsReturn = True
		Me.fid_con.BackColor = System.Drawing.SystemColors.Window
		Me.fid_con.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.fid_con.Enabled = False
		Me.fid_con.ForeColor = System.Drawing.SystemColors.WindowText
		Me.fid_con.Location = New System.Drawing.Point(32, 104)
		Me.fid_con.MaxLength = 10
		Me.fid_con.Name = "fid_con"
		Me.fid_con.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fid_con.Size = New System.Drawing.Size(67, 20)
		Me.fid_con.TabIndex = 3
		Me.fnac_con.AcceptsReturn = True
		Me.fnac_con.BackColor = System.Drawing.SystemColors.Window
		Me.fnac_con.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.fnac_con.ForeColor = System.Drawing.SystemColors.WindowText
		Me.fnac_con.Location = New System.Drawing.Point(32, 40)
		Me.fnac_con.MaxLength = 10
		Me.fnac_con.Name = "fnac_con"
		Me.fnac_con.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fnac_con.Size = New System.Drawing.Size(67, 20)
		Me.fnac_con.TabIndex = 2
		Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label4.Location = New System.Drawing.Point(16, 136)
		Me.Label4.Name = "Label4"
		Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label4.Size = New System.Drawing.Size(146, 25)
		Me.Label4.TabIndex = 4
		Me.Label4.Text = "Fecha de inicio de derechos:"
		Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.Location = New System.Drawing.Point(16, 72)
		Me.Label3.Name = "Label3"
		Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label3.Size = New System.Drawing.Size(131, 25)
		Me.Label3.TabIndex = 1
		Me.Label3.Text = "Fecha de nacimiento"
		Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.Location = New System.Drawing.Point(16, 16)
		Me.Label1.Name = "Label1"
		Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label1.Size = New System.Drawing.Size(117, 21)
		Me.Label1.TabIndex = 0
		Me.Label1.Text = "Parentesco: Conyuge"
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.ClientSize = New System.Drawing.Size(312, 213)
		Me.ControlBox = False
		Me.Controls.Add(Me.Command2)
		Me.Controls.Add(Me.BOTON_CON)
		Me.Controls.Add(Me.Frame1)
		Me.Controls.Add(Me.fid_con)
		Me.Controls.Add(Me.fnac_con)
		Me.Controls.Add(Me.Label4)
		Me.Controls.Add(Me.Label3)
		Me.Controls.Add(Me.Label1)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Location = New System.Drawing.Point(4, 23)
		Me.Name = "Conyuge"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = " Beneficiarios"
		Me.Frame1.ResumeLayout(False)
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
#End Region 
End Class
