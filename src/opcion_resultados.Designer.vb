<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class opcion_resultados
	Inherits System.Windows.Forms.Form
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
	Public WithEvents resultados As System.Windows.Forms.Button
	Public WithEvents resumen_cal As System.Windows.Forms.RadioButton
	Public WithEvents desglose_tec As System.Windows.Forms.RadioButton
	Public WithEvents opcion As System.Windows.Forms.GroupBox
	Public WithEvents regresar As System.Windows.Forms.Button
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.resultados = New System.Windows.Forms.Button
        Me.opcion = New System.Windows.Forms.GroupBox
        Me.resumen_cal = New System.Windows.Forms.RadioButton
        Me.desglose_tec = New System.Windows.Forms.RadioButton
        Me.regresar = New System.Windows.Forms.Button
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.Shape1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.opcion.SuspendLayout()
        Me.SuspendLayout()
        '
        'resultados
        '
        Me.resultados.BackColor = System.Drawing.SystemColors.Control
        Me.resultados.Cursor = System.Windows.Forms.Cursors.Default
        Me.resultados.ForeColor = System.Drawing.SystemColors.ControlText
        Me.resultados.Location = New System.Drawing.Point(30, 164)
        Me.resultados.Name = "resultados"
        Me.resultados.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.resultados.Size = New System.Drawing.Size(97, 41)
        Me.resultados.TabIndex = 4
        Me.resultados.Text = "Seleccionar"
        Me.resultados.UseVisualStyleBackColor = False
        '
        'opcion
        '
        Me.opcion.BackColor = System.Drawing.Color.LightGray
        Me.opcion.Controls.Add(Me.resumen_cal)
        Me.opcion.Controls.Add(Me.desglose_tec)
        Me.opcion.ForeColor = System.Drawing.SystemColors.ControlText
        Me.opcion.Location = New System.Drawing.Point(47, 37)
        Me.opcion.Name = "opcion"
        Me.opcion.Padding = New System.Windows.Forms.Padding(0)
        Me.opcion.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.opcion.Size = New System.Drawing.Size(214, 112)
        Me.opcion.TabIndex = 3
        Me.opcion.TabStop = False
        '
        'resumen_cal
        '
        Me.resumen_cal.BackColor = System.Drawing.Color.LightGray
        Me.resumen_cal.Cursor = System.Windows.Forms.Cursors.Default
        Me.resumen_cal.ForeColor = System.Drawing.SystemColors.ControlText
        Me.resumen_cal.Location = New System.Drawing.Point(32, 69)
        Me.resumen_cal.Name = "resumen_cal"
        Me.resumen_cal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.resumen_cal.Size = New System.Drawing.Size(155, 23)
        Me.resumen_cal.TabIndex = 6
        Me.resumen_cal.Text = "Resumen del Cálculo"
        Me.resumen_cal.UseVisualStyleBackColor = False
        '
        'desglose_tec
        '
        Me.desglose_tec.BackColor = System.Drawing.Color.LightGray
        Me.desglose_tec.Checked = True
        Me.desglose_tec.Cursor = System.Windows.Forms.Cursors.Default
        Me.desglose_tec.ForeColor = System.Drawing.SystemColors.ControlText
        Me.desglose_tec.Location = New System.Drawing.Point(32, 32)
        Me.desglose_tec.Name = "desglose_tec"
        Me.desglose_tec.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.desglose_tec.Size = New System.Drawing.Size(165, 19)
        Me.desglose_tec.TabIndex = 5
        Me.desglose_tec.TabStop = True
        Me.desglose_tec.Text = "Desglose técnico del cálculo"
        Me.desglose_tec.UseVisualStyleBackColor = False
        '
        'regresar
        '
        Me.regresar.BackColor = System.Drawing.SystemColors.Control
        Me.regresar.Cursor = System.Windows.Forms.Cursors.Default
        Me.regresar.ForeColor = System.Drawing.SystemColors.ControlText
        Me.regresar.Location = New System.Drawing.Point(181, 164)
        Me.regresar.Name = "regresar"
        Me.regresar.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.regresar.Size = New System.Drawing.Size(97, 41)
        Me.regresar.TabIndex = 2
        Me.regresar.Text = "Regresar"
        Me.regresar.UseVisualStyleBackColor = False
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.Shape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(314, 225)
        Me.ShapeContainer1.TabIndex = 9
        Me.ShapeContainer1.TabStop = False
        '
        'Shape1
        '
        Me.Shape1.BackColor = System.Drawing.SystemColors.Window
        Me.Shape1.BorderColor = System.Drawing.SystemColors.WindowText
        Me.Shape1.FillColor = System.Drawing.Color.Black
        Me.Shape1.Location = New System.Drawing.Point(8, 17)
        Me.Shape1.Name = "Shape1"
        Me.Shape1.Size = New System.Drawing.Size(289, 200)
        '
        'opcion_resultados
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightGray
        Me.ClientSize = New System.Drawing.Size(314, 225)
        Me.ControlBox = False
        Me.Controls.Add(Me.resultados)
        Me.Controls.Add(Me.opcion)
        Me.Controls.Add(Me.regresar)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Location = New System.Drawing.Point(4, 30)
        Me.Name = "opcion_resultados"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Resultados"
        Me.opcion.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Public WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Public WithEvents Shape1 As Microsoft.VisualBasic.PowerPacks.RectangleShape
#End Region
End Class
