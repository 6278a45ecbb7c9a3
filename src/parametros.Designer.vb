<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class parametros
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

    Public WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Public WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Public WithEvents año_udi As System.Windows.Forms.DataGridViewTextBoxColumn
    Public WithEvents mes_udi As System.Windows.Forms.DataGridViewTextBoxColumn
    Public WithEvents valor_udi As System.Windows.Forms.DataGridViewTextBoxColumn
    Public WithEvents año_inpc As System.Windows.Forms.DataGridViewTextBoxColumn
    Public WithEvents valor_inpc As System.Windows.Forms.DataGridViewTextBoxColumn
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents Command1 As System.Windows.Forms.Button
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.DataGridView2 = New System.Windows.Forms.DataGridView
        Me.año_udi = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.mes_udi = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.valor_udi = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.año_inpc = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.valor_inpc = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Command1 = New System.Windows.Forms.Button
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.año_udi, Me.mes_udi, Me.valor_udi})
        Me.DataGridView1.Location = New System.Drawing.Point(16, 32)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.Size = New System.Drawing.Size(260, 300)
        Me.DataGridView1.TabIndex = 0
        '
        'año_udi
        '
        Me.año_udi.HeaderText = "Año"
        Me.año_udi.Name = "año_udi"
        Me.año_udi.Width = 60
        '
        'mes_udi
        '
        Me.mes_udi.HeaderText = "Mes"
        Me.mes_udi.Name = "mes_udi"
        Me.mes_udi.Width = 60
        '
        'valor_udi
        '
        Me.valor_udi.HeaderText = "UDI"
        Me.valor_udi.Name = "valor_udi"
        Me.valor_udi.Width = 100
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.año_inpc, Me.valor_inpc})
        Me.DataGridView2.Location = New System.Drawing.Point(296, 32)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.ReadOnly = True
        Me.DataGridView2.RowHeadersVisible = False
        Me.DataGridView2.Size = New System.Drawing.Size(200, 300)
        Me.DataGridView2.TabIndex = 1
        '
        'año_inpc
        '
        Me.año_inpc.HeaderText = "Año"
        Me.año_inpc.Name = "año_inpc"
        Me.año_inpc.Width = 60
        '
        'valor_inpc
        '
        Me.valor_inpc.HeaderText = "INPC"
        Me.valor_inpc.Name = "valor_inpc"
        Me.valor_inpc.Width = 100
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(16, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(260, 20)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Unidades de Inversión (UDI)"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(296, 8)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(200, 20)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Índice Nacional de Precios al Consumidor"
        '
        'Command1
        '
        Me.Command1.Location = New System.Drawing.Point(208, 344)
        Me.Command1.Name = "Command1"
        Me.Command1.Size = New System.Drawing.Size(97, 34)
        Me.Command1.TabIndex = 2
        Me.Command1.Text = "Cerrar"
        '
        'parametros
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(512, 392)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.DataGridView2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Command1)
        Me.Name = "parametros"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Parámetros"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
