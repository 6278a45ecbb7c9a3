<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Resultados_rv
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Resultados_rv))
        Me.ci_excedente = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.fi = New System.Windows.Forms.Label()
        Me.facbi = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.titulo = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.fidr = New System.Windows.Forms.Label()
        Me.fpagr = New System.Windows.Forms.Label()
        Me.fofr = New System.Windows.Forms.Label()
        Me.fpror = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.acr = New System.Windows.Forms.Label()
        Me.cir = New System.Windows.Forms.Label()
        Me.sarr = New System.Windows.Forms.Label()
        Me.fovr = New System.Windows.Forms.Label()
        Me.avr = New System.Windows.Forms.Label()
        Me.label147 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.far = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.lp = New System.Windows.Forms.Label()
        Me.lc = New System.Windows.Forms.Label()
        Me.lh = New System.Windows.Forms.Label()
        Me.la = New System.Windows.Forms.Label()
        Me.pp = New System.Windows.Forms.Label()
        Me.da = New System.Windows.Forms.Label()
        Me.dh = New System.Windows.Forms.Label()
        Me.dc = New System.Windows.Forms.Label()
        Me.dp = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.pa = New System.Windows.Forms.Label()
        Me.ph = New System.Windows.Forms.Label()
        Me.pc = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.pra = New System.Windows.Forms.Label()
        Me.prh = New System.Windows.Forms.Label()
        Me.prc = New System.Windows.Forms.Label()
        Me.prp = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.ppa = New System.Windows.Forms.Label()
        Me.pph = New System.Windows.Forms.Label()
        Me.ppc = New System.Windows.Forms.Label()
        Me.ppp = New System.Windows.Forms.Label()
        Me.va = New System.Windows.Forms.Label()
        Me.vh = New System.Windows.Forms.Label()
        Me.vc = New System.Windows.Forms.Label()
        Me.vp = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.res_pbrcv = New System.Windows.Forms.Label()
        Me.pnrcv = New System.Windows.Forms.Label()
        Me.pnsihss = New System.Windows.Forms.Label()
        Me.pbsihss = New System.Windows.Forms.Label()
        Me.pnrcvss = New System.Windows.Forms.Label()
        Me.pbrcvss = New System.Windows.Forms.Label()
        Me.pexe = New System.Windows.Forms.Label()
        Me.mc = New System.Windows.Forms.Label()
        Me.pnrcvt = New System.Windows.Forms.Label()
        Me.pbrcvt = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.t_urv = New System.Windows.Forms.Label()
        Me.URV = New System.Windows.Forms.Label()
        Me.renta_mc = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.PrintForm1 = New Microsoft.VisualBasic.PowerPacks.Printing.PrintForm(Me.components)
        Me.t_mrp = New System.Windows.Forms.Label()
        Me.m_rp = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.t_rp = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.fsol = New System.Windows.Forms.Label()
        Me.tab_bio = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.tasa_rp = New System.Windows.Forms.Label()
        Me.tit_rp = New System.Windows.Forms.Label()
        Me.tasa_sub = New System.Windows.Forms.Label()
        Me.sin_nombre = New System.Windows.Forms.Label()
        Me.regresar = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'ci_excedente
        '
        Me.ci_excedente.BackColor = System.Drawing.Color.Transparent
        Me.ci_excedente.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ci_excedente.Cursor = System.Windows.Forms.Cursors.Default
        Me.ci_excedente.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ci_excedente.Location = New System.Drawing.Point(648, 611)
        Me.ci_excedente.Name = "ci_excedente"
        Me.ci_excedente.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ci_excedente.Size = New System.Drawing.Size(105, 18)
        Me.ci_excedente.TabIndex = 98
        Me.ci_excedente.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.Location = New System.Drawing.Point(637, 586)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label12.Size = New System.Drawing.Size(116, 18)
        Me.Label12.TabIndex = 97
        Me.Label12.Text = "Excedente de la CI"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.Color.Transparent
        Me.Label31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label31.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label31.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label31.Location = New System.Drawing.Point(40, 360)
        Me.Label31.Name = "Label31"
        Me.Label31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label31.Size = New System.Drawing.Size(705, 17)
        Me.Label31.TabIndex = 91
        Me.Label31.Text = "Información de factores de inflación"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'fi
        '
        Me.fi.BackColor = System.Drawing.Color.Transparent
        Me.fi.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.fi.Cursor = System.Windows.Forms.Cursors.Default
        Me.fi.ForeColor = System.Drawing.SystemColors.WindowText
        Me.fi.Location = New System.Drawing.Point(291, 396)
        Me.fi.Name = "fi"
        Me.fi.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fi.Size = New System.Drawing.Size(89, 17)
        Me.fi.TabIndex = 90
        Me.fi.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'facbi
        '
        Me.facbi.BackColor = System.Drawing.Color.Transparent
        Me.facbi.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.facbi.Cursor = System.Windows.Forms.Cursors.Default
        Me.facbi.ForeColor = System.Drawing.SystemColors.WindowText
        Me.facbi.Location = New System.Drawing.Point(464, 396)
        Me.facbi.Name = "facbi"
        Me.facbi.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.facbi.Size = New System.Drawing.Size(89, 17)
        Me.facbi.TabIndex = 89
        Me.facbi.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label29.Location = New System.Drawing.Point(407, 395)
        Me.Label29.Name = "Label29"
        Me.Label29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label29.Size = New System.Drawing.Size(49, 17)
        Me.Label29.TabIndex = 87
        Me.Label29.Text = "FACBI"
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Location = New System.Drawing.Point(242, 396)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.Size = New System.Drawing.Size(49, 17)
        Me.Label11.TabIndex = 85
        Me.Label11.Text = "FI"
        '
        'titulo
        '
        Me.titulo.BackColor = System.Drawing.Color.White
        Me.titulo.Cursor = System.Windows.Forms.Cursors.Default
        Me.titulo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.titulo.Location = New System.Drawing.Point(224, 8)
        Me.titulo.Name = "titulo"
        Me.titulo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.titulo.Size = New System.Drawing.Size(329, 33)
        Me.titulo.TabIndex = 84
        Me.titulo.Text = "RETIRO ANTICIPADO"
        Me.titulo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.Location = New System.Drawing.Point(48, 48)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(705, 17)
        Me.Label1.TabIndex = 83
        Me.Label1.Text = "Información General"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.White
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(526, 80)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(145, 17)
        Me.Label2.TabIndex = 82
        Me.Label2.Text = "Fecha de inicio de derechos"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.White
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(526, 176)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(137, 17)
        Me.Label4.TabIndex = 81
        Me.Label4.Text = "Fecha de proceso"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.White
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(526, 151)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(145, 17)
        Me.Label5.TabIndex = 80
        Me.Label5.Text = "Fecha de oferta"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.White
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(526, 104)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(145, 17)
        Me.Label6.TabIndex = 79
        Me.Label6.Text = "Fecha de inicio de pago"
        '
        'fidr
        '
        Me.fidr.BackColor = System.Drawing.Color.Transparent
        Me.fidr.Cursor = System.Windows.Forms.Cursors.Default
        Me.fidr.ForeColor = System.Drawing.SystemColors.WindowText
        Me.fidr.Location = New System.Drawing.Point(683, 80)
        Me.fidr.Name = "fidr"
        Me.fidr.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fidr.Size = New System.Drawing.Size(68, 17)
        Me.fidr.TabIndex = 78
        Me.fidr.Text = "01/01/01"
        '
        'fpagr
        '
        Me.fpagr.BackColor = System.Drawing.Color.Transparent
        Me.fpagr.Cursor = System.Windows.Forms.Cursors.Default
        Me.fpagr.ForeColor = System.Drawing.SystemColors.WindowText
        Me.fpagr.Location = New System.Drawing.Point(684, 104)
        Me.fpagr.Name = "fpagr"
        Me.fpagr.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fpagr.Size = New System.Drawing.Size(68, 17)
        Me.fpagr.TabIndex = 77
        Me.fpagr.Text = "01/01/01"
        '
        'fofr
        '
        Me.fofr.BackColor = System.Drawing.Color.Transparent
        Me.fofr.Cursor = System.Windows.Forms.Cursors.Default
        Me.fofr.ForeColor = System.Drawing.SystemColors.WindowText
        Me.fofr.Location = New System.Drawing.Point(683, 151)
        Me.fofr.Name = "fofr"
        Me.fofr.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fofr.Size = New System.Drawing.Size(68, 17)
        Me.fofr.TabIndex = 76
        Me.fofr.Text = "01/01/01"
        '
        'fpror
        '
        Me.fpror.BackColor = System.Drawing.Color.Transparent
        Me.fpror.Cursor = System.Windows.Forms.Cursors.Default
        Me.fpror.ForeColor = System.Drawing.SystemColors.WindowText
        Me.fpror.Location = New System.Drawing.Point(683, 176)
        Me.fpror.Name = "fpror"
        Me.fpror.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fpror.Size = New System.Drawing.Size(68, 17)
        Me.fpror.TabIndex = 75
        Me.fpror.Text = "01/01/01"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.White
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(56, 80)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(89, 17)
        Me.Label3.TabIndex = 74
        Me.Label3.Text = "Años cotizados"
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.White
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(268, 130)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(112, 23)
        Me.Label7.TabIndex = 73
        Me.Label7.Text = "FOVISSSTE 92"
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.White
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(268, 106)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(112, 17)
        Me.Label8.TabIndex = 72
        Me.Label8.Text = "SAR 92"
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.White
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(268, 82)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(112, 17)
        Me.Label9.TabIndex = 71
        Me.Label9.Text = "Cuenta Individual"
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.White
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(268, 153)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(144, 17)
        Me.Label10.TabIndex = 70
        Me.Label10.Text = "Aportaciones Voluntarias"
        '
        'acr
        '
        Me.acr.BackColor = System.Drawing.Color.Transparent
        Me.acr.Cursor = System.Windows.Forms.Cursors.Default
        Me.acr.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.acr.ForeColor = System.Drawing.SystemColors.ControlText
        Me.acr.Location = New System.Drawing.Point(180, 80)
        Me.acr.Name = "acr"
        Me.acr.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.acr.Size = New System.Drawing.Size(69, 17)
        Me.acr.TabIndex = 69
        Me.acr.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'cir
        '
        Me.cir.BackColor = System.Drawing.Color.Transparent
        Me.cir.Cursor = System.Windows.Forms.Cursors.Default
        Me.cir.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cir.Location = New System.Drawing.Point(416, 82)
        Me.cir.Name = "cir"
        Me.cir.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cir.Size = New System.Drawing.Size(100, 17)
        Me.cir.TabIndex = 68
        Me.cir.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'sarr
        '
        Me.sarr.BackColor = System.Drawing.Color.Transparent
        Me.sarr.Cursor = System.Windows.Forms.Cursors.Default
        Me.sarr.ForeColor = System.Drawing.SystemColors.ControlText
        Me.sarr.Location = New System.Drawing.Point(419, 99)
        Me.sarr.Name = "sarr"
        Me.sarr.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.sarr.Size = New System.Drawing.Size(97, 17)
        Me.sarr.TabIndex = 67
        Me.sarr.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'fovr
        '
        Me.fovr.BackColor = System.Drawing.Color.Transparent
        Me.fovr.Cursor = System.Windows.Forms.Cursors.Default
        Me.fovr.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fovr.Location = New System.Drawing.Point(419, 129)
        Me.fovr.Name = "fovr"
        Me.fovr.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fovr.Size = New System.Drawing.Size(97, 17)
        Me.fovr.TabIndex = 66
        Me.fovr.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'avr
        '
        Me.avr.BackColor = System.Drawing.Color.Transparent
        Me.avr.Cursor = System.Windows.Forms.Cursors.Default
        Me.avr.ForeColor = System.Drawing.SystemColors.ControlText
        Me.avr.Location = New System.Drawing.Point(419, 153)
        Me.avr.Name = "avr"
        Me.avr.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.avr.Size = New System.Drawing.Size(97, 17)
        Me.avr.TabIndex = 65
        Me.avr.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'label147
        '
        Me.label147.BackColor = System.Drawing.Color.Transparent
        Me.label147.Cursor = System.Windows.Forms.Cursors.Default
        Me.label147.ForeColor = System.Drawing.SystemColors.ControlText
        Me.label147.Location = New System.Drawing.Point(64, 395)
        Me.label147.Name = "label147"
        Me.label147.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.label147.Size = New System.Drawing.Size(42, 17)
        Me.label147.TabIndex = 64
        Me.label147.Text = "FAR"
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label14.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label14.Location = New System.Drawing.Point(48, 208)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label14.Size = New System.Drawing.Size(705, 17)
        Me.Label14.TabIndex = 63
        Me.Label14.Text = "Información del importe de la pensión,pagos vencidos y pagos prescritos"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'far
        '
        Me.far.BackColor = System.Drawing.Color.Transparent
        Me.far.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.far.Cursor = System.Windows.Forms.Cursors.Default
        Me.far.ForeColor = System.Drawing.SystemColors.WindowText
        Me.far.Location = New System.Drawing.Point(130, 395)
        Me.far.Name = "far"
        Me.far.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.far.Size = New System.Drawing.Size(89, 17)
        Me.far.TabIndex = 62
        Me.far.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.White
        Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label15.Location = New System.Drawing.Point(64, 256)
        Me.Label15.Name = "Label15"
        Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label15.Size = New System.Drawing.Size(73, 17)
        Me.Label15.TabIndex = 61
        Me.Label15.Text = "Parentesco"
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.White
        Me.Label16.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label16.Location = New System.Drawing.Point(64, 280)
        Me.Label16.Name = "Label16"
        Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label16.Size = New System.Drawing.Size(73, 17)
        Me.Label16.TabIndex = 60
        Me.Label16.Text = "Pensionado"
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.White
        Me.Label17.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label17.Location = New System.Drawing.Point(64, 296)
        Me.Label17.Name = "Label17"
        Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label17.Size = New System.Drawing.Size(73, 17)
        Me.Label17.TabIndex = 59
        Me.Label17.Text = "Cónyuge"
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.White
        Me.Label18.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label18.Location = New System.Drawing.Point(64, 312)
        Me.Label18.Name = "Label18"
        Me.Label18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label18.Size = New System.Drawing.Size(73, 17)
        Me.Label18.TabIndex = 58
        Me.Label18.Text = "Hijos"
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label19.Location = New System.Drawing.Point(64, 328)
        Me.Label19.Name = "Label19"
        Me.Label19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label19.Size = New System.Drawing.Size(81, 17)
        Me.Label19.TabIndex = 57
        Me.Label19.Text = "Ascendientes"
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.White
        Me.Label21.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label21.Location = New System.Drawing.Point(168, 239)
        Me.Label21.Name = "Label21"
        Me.Label21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label21.Size = New System.Drawing.Size(73, 17)
        Me.Label21.TabIndex = 51
        Me.Label21.Text = "Porcentajes"
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.White
        Me.Label22.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label22.Location = New System.Drawing.Point(157, 256)
        Me.Label22.Name = "Label22"
        Me.Label22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label22.Size = New System.Drawing.Size(33, 17)
        Me.Label22.TabIndex = 50
        Me.Label22.Text = "Ley"
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.White
        Me.Label23.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label23.Location = New System.Drawing.Point(208, 256)
        Me.Label23.Name = "Label23"
        Me.Label23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label23.Size = New System.Drawing.Size(73, 17)
        Me.Label23.TabIndex = 49
        Me.Label23.Text = "Distribución"
        '
        'lp
        '
        Me.lp.BackColor = System.Drawing.Color.Transparent
        Me.lp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lp.Cursor = System.Windows.Forms.Cursors.Default
        Me.lp.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lp.Location = New System.Drawing.Point(157, 279)
        Me.lp.Name = "lp"
        Me.lp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lp.Size = New System.Drawing.Size(36, 16)
        Me.lp.TabIndex = 48
        Me.lp.Text = "100%"
        Me.lp.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lc
        '
        Me.lc.BackColor = System.Drawing.Color.Transparent
        Me.lc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lc.Cursor = System.Windows.Forms.Cursors.Default
        Me.lc.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lc.Location = New System.Drawing.Point(157, 295)
        Me.lc.Name = "lc"
        Me.lc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lc.Size = New System.Drawing.Size(36, 17)
        Me.lc.TabIndex = 47
        Me.lc.Text = "0"
        Me.lc.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lh
        '
        Me.lh.BackColor = System.Drawing.Color.Transparent
        Me.lh.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lh.Cursor = System.Windows.Forms.Cursors.Default
        Me.lh.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lh.Location = New System.Drawing.Point(157, 312)
        Me.lh.Name = "lh"
        Me.lh.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lh.Size = New System.Drawing.Size(36, 18)
        Me.lh.TabIndex = 46
        Me.lh.Text = "0"
        Me.lh.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'la
        '
        Me.la.BackColor = System.Drawing.Color.Transparent
        Me.la.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.la.Cursor = System.Windows.Forms.Cursors.Default
        Me.la.ForeColor = System.Drawing.SystemColors.WindowText
        Me.la.Location = New System.Drawing.Point(157, 329)
        Me.la.Name = "la"
        Me.la.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.la.Size = New System.Drawing.Size(36, 17)
        Me.la.TabIndex = 45
        Me.la.Text = "0"
        Me.la.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'pp
        '
        Me.pp.BackColor = System.Drawing.Color.Transparent
        Me.pp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pp.Cursor = System.Windows.Forms.Cursors.Default
        Me.pp.ForeColor = System.Drawing.SystemColors.WindowText
        Me.pp.Location = New System.Drawing.Point(296, 280)
        Me.pp.Name = "pp"
        Me.pp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.pp.Size = New System.Drawing.Size(65, 17)
        Me.pp.TabIndex = 44
        Me.pp.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'da
        '
        Me.da.BackColor = System.Drawing.Color.Transparent
        Me.da.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.da.Cursor = System.Windows.Forms.Cursors.Default
        Me.da.ForeColor = System.Drawing.SystemColors.WindowText
        Me.da.Location = New System.Drawing.Point(217, 330)
        Me.da.Name = "da"
        Me.da.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.da.Size = New System.Drawing.Size(44, 16)
        Me.da.TabIndex = 43
        Me.da.Text = "0"
        Me.da.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'dh
        '
        Me.dh.BackColor = System.Drawing.Color.Transparent
        Me.dh.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.dh.Cursor = System.Windows.Forms.Cursors.Default
        Me.dh.ForeColor = System.Drawing.SystemColors.WindowText
        Me.dh.Location = New System.Drawing.Point(217, 313)
        Me.dh.Name = "dh"
        Me.dh.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dh.Size = New System.Drawing.Size(44, 15)
        Me.dh.TabIndex = 42
        Me.dh.Text = "0"
        Me.dh.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'dc
        '
        Me.dc.BackColor = System.Drawing.Color.Transparent
        Me.dc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.dc.Cursor = System.Windows.Forms.Cursors.Default
        Me.dc.ForeColor = System.Drawing.SystemColors.WindowText
        Me.dc.Location = New System.Drawing.Point(217, 296)
        Me.dc.Name = "dc"
        Me.dc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dc.Size = New System.Drawing.Size(44, 17)
        Me.dc.TabIndex = 41
        Me.dc.Text = "0"
        Me.dc.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'dp
        '
        Me.dp.BackColor = System.Drawing.Color.Transparent
        Me.dp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.dp.Cursor = System.Windows.Forms.Cursors.Default
        Me.dp.ForeColor = System.Drawing.SystemColors.WindowText
        Me.dp.Location = New System.Drawing.Point(217, 279)
        Me.dp.Name = "dp"
        Me.dp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dp.Size = New System.Drawing.Size(44, 18)
        Me.dp.TabIndex = 40
        Me.dp.Text = "100%"
        Me.dp.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.White
        Me.Label24.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label24.Location = New System.Drawing.Point(328, 239)
        Me.Label24.Name = "Label24"
        Me.Label24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label24.Size = New System.Drawing.Size(137, 17)
        Me.Label24.TabIndex = 39
        Me.Label24.Text = "Importe de la Pensión"
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.White
        Me.Label25.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label25.Location = New System.Drawing.Point(288, 256)
        Me.Label25.Name = "Label25"
        Me.Label25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label25.Size = New System.Drawing.Size(113, 17)
        Me.Label25.TabIndex = 38
        Me.Label25.Text = "Inicio de derechos"
        '
        'pa
        '
        Me.pa.BackColor = System.Drawing.Color.Transparent
        Me.pa.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pa.Cursor = System.Windows.Forms.Cursors.Default
        Me.pa.ForeColor = System.Drawing.SystemColors.WindowText
        Me.pa.Location = New System.Drawing.Point(296, 330)
        Me.pa.Name = "pa"
        Me.pa.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.pa.Size = New System.Drawing.Size(65, 17)
        Me.pa.TabIndex = 37
        Me.pa.Text = "0"
        Me.pa.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'ph
        '
        Me.ph.BackColor = System.Drawing.Color.Transparent
        Me.ph.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ph.Cursor = System.Windows.Forms.Cursors.Default
        Me.ph.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ph.Location = New System.Drawing.Point(296, 313)
        Me.ph.Name = "ph"
        Me.ph.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ph.Size = New System.Drawing.Size(65, 17)
        Me.ph.TabIndex = 36
        Me.ph.Text = "0"
        Me.ph.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'pc
        '
        Me.pc.BackColor = System.Drawing.Color.Transparent
        Me.pc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pc.Cursor = System.Windows.Forms.Cursors.Default
        Me.pc.ForeColor = System.Drawing.SystemColors.WindowText
        Me.pc.Location = New System.Drawing.Point(296, 295)
        Me.pc.Name = "pc"
        Me.pc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.pc.Size = New System.Drawing.Size(65, 17)
        Me.pc.TabIndex = 35
        Me.pc.Text = "0"
        Me.pc.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.Color.White
        Me.Label30.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label30.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label30.Location = New System.Drawing.Point(407, 256)
        Me.Label30.Name = "Label30"
        Me.Label30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label30.Size = New System.Drawing.Size(113, 17)
        Me.Label30.TabIndex = 34
        Me.Label30.Text = "Fecha de Proceso"
        '
        'pra
        '
        Me.pra.BackColor = System.Drawing.Color.Transparent
        Me.pra.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pra.Cursor = System.Windows.Forms.Cursors.Default
        Me.pra.ForeColor = System.Drawing.SystemColors.WindowText
        Me.pra.Location = New System.Drawing.Point(416, 329)
        Me.pra.Name = "pra"
        Me.pra.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.pra.Size = New System.Drawing.Size(65, 17)
        Me.pra.TabIndex = 33
        Me.pra.Text = "0"
        Me.pra.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'prh
        '
        Me.prh.BackColor = System.Drawing.Color.Transparent
        Me.prh.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.prh.Cursor = System.Windows.Forms.Cursors.Default
        Me.prh.ForeColor = System.Drawing.SystemColors.WindowText
        Me.prh.Location = New System.Drawing.Point(416, 311)
        Me.prh.Name = "prh"
        Me.prh.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.prh.Size = New System.Drawing.Size(65, 17)
        Me.prh.TabIndex = 32
        Me.prh.Text = "0"
        Me.prh.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'prc
        '
        Me.prc.BackColor = System.Drawing.Color.Transparent
        Me.prc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.prc.Cursor = System.Windows.Forms.Cursors.Default
        Me.prc.ForeColor = System.Drawing.SystemColors.WindowText
        Me.prc.Location = New System.Drawing.Point(416, 296)
        Me.prc.Name = "prc"
        Me.prc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.prc.Size = New System.Drawing.Size(65, 17)
        Me.prc.TabIndex = 31
        Me.prc.Text = "0"
        Me.prc.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'prp
        '
        Me.prp.BackColor = System.Drawing.Color.Transparent
        Me.prp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.prp.Cursor = System.Windows.Forms.Cursors.Default
        Me.prp.ForeColor = System.Drawing.SystemColors.WindowText
        Me.prp.Location = New System.Drawing.Point(416, 279)
        Me.prp.Name = "prp"
        Me.prp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.prp.Size = New System.Drawing.Size(65, 17)
        Me.prp.TabIndex = 30
        Me.prp.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.White
        Me.Label26.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label26.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label26.Location = New System.Drawing.Point(526, 256)
        Me.Label26.Name = "Label26"
        Me.Label26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label26.Size = New System.Drawing.Size(57, 17)
        Me.Label26.TabIndex = 29
        Me.Label26.Text = "Vencidos"
        '
        'ppa
        '
        Me.ppa.BackColor = System.Drawing.Color.Transparent
        Me.ppa.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ppa.Cursor = System.Windows.Forms.Cursors.Default
        Me.ppa.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ppa.Location = New System.Drawing.Point(598, 330)
        Me.ppa.Name = "ppa"
        Me.ppa.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ppa.Size = New System.Drawing.Size(65, 17)
        Me.ppa.TabIndex = 28
        Me.ppa.Text = "0"
        Me.ppa.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'pph
        '
        Me.pph.BackColor = System.Drawing.Color.Transparent
        Me.pph.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pph.Cursor = System.Windows.Forms.Cursors.Default
        Me.pph.ForeColor = System.Drawing.SystemColors.WindowText
        Me.pph.Location = New System.Drawing.Point(598, 313)
        Me.pph.Name = "pph"
        Me.pph.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.pph.Size = New System.Drawing.Size(65, 17)
        Me.pph.TabIndex = 27
        Me.pph.Text = "0"
        Me.pph.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'ppc
        '
        Me.ppc.BackColor = System.Drawing.Color.Transparent
        Me.ppc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ppc.Cursor = System.Windows.Forms.Cursors.Default
        Me.ppc.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ppc.Location = New System.Drawing.Point(598, 296)
        Me.ppc.Name = "ppc"
        Me.ppc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ppc.Size = New System.Drawing.Size(65, 17)
        Me.ppc.TabIndex = 26
        Me.ppc.Text = "0"
        Me.ppc.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'ppp
        '
        Me.ppp.BackColor = System.Drawing.Color.Transparent
        Me.ppp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ppp.Cursor = System.Windows.Forms.Cursors.Default
        Me.ppp.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ppp.Location = New System.Drawing.Point(598, 279)
        Me.ppp.Name = "ppp"
        Me.ppp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ppp.Size = New System.Drawing.Size(65, 17)
        Me.ppp.TabIndex = 25
        Me.ppp.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'va
        '
        Me.va.BackColor = System.Drawing.Color.Transparent
        Me.va.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.va.Cursor = System.Windows.Forms.Cursors.Default
        Me.va.ForeColor = System.Drawing.SystemColors.WindowText
        Me.va.Location = New System.Drawing.Point(518, 330)
        Me.va.Name = "va"
        Me.va.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.va.Size = New System.Drawing.Size(65, 17)
        Me.va.TabIndex = 24
        Me.va.Text = "0"
        Me.va.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'vh
        '
        Me.vh.BackColor = System.Drawing.Color.Transparent
        Me.vh.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.vh.Cursor = System.Windows.Forms.Cursors.Default
        Me.vh.ForeColor = System.Drawing.SystemColors.WindowText
        Me.vh.Location = New System.Drawing.Point(518, 313)
        Me.vh.Name = "vh"
        Me.vh.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.vh.Size = New System.Drawing.Size(65, 17)
        Me.vh.TabIndex = 23
        Me.vh.Text = "0"
        Me.vh.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'vc
        '
        Me.vc.BackColor = System.Drawing.Color.Transparent
        Me.vc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.vc.Cursor = System.Windows.Forms.Cursors.Default
        Me.vc.ForeColor = System.Drawing.SystemColors.WindowText
        Me.vc.Location = New System.Drawing.Point(518, 296)
        Me.vc.Name = "vc"
        Me.vc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.vc.Size = New System.Drawing.Size(65, 17)
        Me.vc.TabIndex = 22
        Me.vc.Text = "0"
        Me.vc.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'vp
        '
        Me.vp.BackColor = System.Drawing.Color.Transparent
        Me.vp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.vp.Cursor = System.Windows.Forms.Cursors.Default
        Me.vp.ForeColor = System.Drawing.SystemColors.WindowText
        Me.vp.Location = New System.Drawing.Point(518, 279)
        Me.vp.Name = "vp"
        Me.vp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.vp.Size = New System.Drawing.Size(65, 17)
        Me.vp.TabIndex = 21
        Me.vp.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.Color.White
        Me.Label27.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label27.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label27.Location = New System.Drawing.Point(606, 256)
        Me.Label27.Name = "Label27"
        Me.Label27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label27.Size = New System.Drawing.Size(57, 17)
        Me.Label27.TabIndex = 20
        Me.Label27.Text = "Prescritos"
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.Color.White
        Me.Label28.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label28.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label28.Location = New System.Drawing.Point(526, 239)
        Me.Label28.Name = "Label28"
        Me.Label28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label28.Size = New System.Drawing.Size(137, 17)
        Me.Label28.TabIndex = 19
        Me.Label28.Text = "Importe de los Pagos"
        '
        'Label38
        '
        Me.Label38.BackColor = System.Drawing.Color.Transparent
        Me.Label38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label38.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label38.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label38.Location = New System.Drawing.Point(40, 467)
        Me.Label38.Name = "Label38"
        Me.Label38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label38.Size = New System.Drawing.Size(713, 17)
        Me.Label38.TabIndex = 18
        Me.Label38.Text = "Información de Primas y Monto Constitutivo"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label39
        '
        Me.Label39.BackColor = System.Drawing.Color.Transparent
        Me.Label39.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label39.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label39.Location = New System.Drawing.Point(56, 570)
        Me.Label39.Name = "Label39"
        Me.Label39.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label39.Size = New System.Drawing.Size(110, 16)
        Me.Label39.TabIndex = 17
        Me.Label39.Text = "Monto Constitutivo "
        '
        'Label40
        '
        Me.Label40.BackColor = System.Drawing.Color.Transparent
        Me.Label40.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label40.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label40.Location = New System.Drawing.Point(56, 542)
        Me.Label40.Name = "Label40"
        Me.Label40.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label40.Size = New System.Drawing.Size(73, 17)
        Me.Label40.TabIndex = 16
        Me.Label40.Text = "Neta"
        '
        'Label41
        '
        Me.Label41.BackColor = System.Drawing.Color.Transparent
        Me.Label41.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label41.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label41.Location = New System.Drawing.Point(56, 525)
        Me.Label41.Name = "Label41"
        Me.Label41.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label41.Size = New System.Drawing.Size(73, 17)
        Me.Label41.TabIndex = 15
        Me.Label41.Text = "Básica"
        '
        'Label42
        '
        Me.Label42.BackColor = System.Drawing.Color.Transparent
        Me.Label42.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label42.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label42.Location = New System.Drawing.Point(384, 498)
        Me.Label42.Name = "Label42"
        Me.Label42.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label42.Size = New System.Drawing.Size(121, 17)
        Me.Label42.TabIndex = 14
        Me.Label42.Text = "Inválidez para hijos"
        '
        'Label43
        '
        Me.Label43.BackColor = System.Drawing.Color.Transparent
        Me.Label43.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label43.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label43.Location = New System.Drawing.Point(272, 498)
        Me.Label43.Name = "Label43"
        Me.Label43.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label43.Size = New System.Drawing.Size(89, 17)
        Me.Label43.TabIndex = 13
        Me.Label43.Text = "Sobrevivencia"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label44
        '
        Me.Label44.BackColor = System.Drawing.Color.Transparent
        Me.Label44.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label44.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label44.Location = New System.Drawing.Point(168, 498)
        Me.Label44.Name = "Label44"
        Me.Label44.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label44.Size = New System.Drawing.Size(73, 17)
        Me.Label44.TabIndex = 12
        Me.Label44.Text = "RCV"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'res_pbrcv
        '
        Me.res_pbrcv.BackColor = System.Drawing.Color.Transparent
        Me.res_pbrcv.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.res_pbrcv.Cursor = System.Windows.Forms.Cursors.Default
        Me.res_pbrcv.ForeColor = System.Drawing.SystemColors.WindowText
        Me.res_pbrcv.Location = New System.Drawing.Point(160, 524)
        Me.res_pbrcv.Name = "res_pbrcv"
        Me.res_pbrcv.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.res_pbrcv.Size = New System.Drawing.Size(89, 17)
        Me.res_pbrcv.TabIndex = 11
        Me.res_pbrcv.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'pnrcv
        '
        Me.pnrcv.BackColor = System.Drawing.Color.Transparent
        Me.pnrcv.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnrcv.Cursor = System.Windows.Forms.Cursors.Default
        Me.pnrcv.ForeColor = System.Drawing.SystemColors.WindowText
        Me.pnrcv.Location = New System.Drawing.Point(160, 540)
        Me.pnrcv.Name = "pnrcv"
        Me.pnrcv.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.pnrcv.Size = New System.Drawing.Size(89, 17)
        Me.pnrcv.TabIndex = 10
        Me.pnrcv.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'pnsihss
        '
        Me.pnsihss.BackColor = System.Drawing.Color.Transparent
        Me.pnsihss.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnsihss.Cursor = System.Windows.Forms.Cursors.Default
        Me.pnsihss.ForeColor = System.Drawing.SystemColors.WindowText
        Me.pnsihss.Location = New System.Drawing.Point(384, 540)
        Me.pnsihss.Name = "pnsihss"
        Me.pnsihss.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.pnsihss.Size = New System.Drawing.Size(97, 17)
        Me.pnsihss.TabIndex = 9
        Me.pnsihss.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'pbsihss
        '
        Me.pbsihss.BackColor = System.Drawing.Color.Transparent
        Me.pbsihss.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbsihss.Cursor = System.Windows.Forms.Cursors.Default
        Me.pbsihss.ForeColor = System.Drawing.SystemColors.WindowText
        Me.pbsihss.Location = New System.Drawing.Point(384, 524)
        Me.pbsihss.Name = "pbsihss"
        Me.pbsihss.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.pbsihss.Size = New System.Drawing.Size(97, 17)
        Me.pbsihss.TabIndex = 8
        Me.pbsihss.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'pnrcvss
        '
        Me.pnrcvss.BackColor = System.Drawing.Color.Transparent
        Me.pnrcvss.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnrcvss.Cursor = System.Windows.Forms.Cursors.Default
        Me.pnrcvss.ForeColor = System.Drawing.SystemColors.WindowText
        Me.pnrcvss.Location = New System.Drawing.Point(272, 540)
        Me.pnrcvss.Name = "pnrcvss"
        Me.pnrcvss.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.pnrcvss.Size = New System.Drawing.Size(89, 17)
        Me.pnrcvss.TabIndex = 7
        Me.pnrcvss.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'pbrcvss
        '
        Me.pbrcvss.BackColor = System.Drawing.Color.Transparent
        Me.pbrcvss.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbrcvss.Cursor = System.Windows.Forms.Cursors.Default
        Me.pbrcvss.ForeColor = System.Drawing.SystemColors.WindowText
        Me.pbrcvss.Location = New System.Drawing.Point(272, 524)
        Me.pbrcvss.Name = "pbrcvss"
        Me.pbrcvss.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.pbrcvss.Size = New System.Drawing.Size(89, 17)
        Me.pbrcvss.TabIndex = 6
        Me.pbrcvss.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'pexe
        '
        Me.pexe.BackColor = System.Drawing.Color.Transparent
        Me.pexe.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pexe.Cursor = System.Windows.Forms.Cursors.Default
        Me.pexe.ForeColor = System.Drawing.SystemColors.WindowText
        Me.pexe.Location = New System.Drawing.Point(161, 437)
        Me.pexe.Name = "pexe"
        Me.pexe.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.pexe.Size = New System.Drawing.Size(89, 17)
        Me.pexe.TabIndex = 5
        Me.pexe.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'mc
        '
        Me.mc.BackColor = System.Drawing.Color.Transparent
        Me.mc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.mc.Cursor = System.Windows.Forms.Cursors.Default
        Me.mc.ForeColor = System.Drawing.SystemColors.WindowText
        Me.mc.Location = New System.Drawing.Point(496, 570)
        Me.mc.Name = "mc"
        Me.mc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.mc.Size = New System.Drawing.Size(105, 17)
        Me.mc.TabIndex = 4
        Me.mc.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'pnrcvt
        '
        Me.pnrcvt.BackColor = System.Drawing.Color.Transparent
        Me.pnrcvt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnrcvt.Cursor = System.Windows.Forms.Cursors.Default
        Me.pnrcvt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.pnrcvt.Location = New System.Drawing.Point(496, 540)
        Me.pnrcvt.Name = "pnrcvt"
        Me.pnrcvt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.pnrcvt.Size = New System.Drawing.Size(105, 17)
        Me.pnrcvt.TabIndex = 3
        Me.pnrcvt.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'pbrcvt
        '
        Me.pbrcvt.BackColor = System.Drawing.Color.Transparent
        Me.pbrcvt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbrcvt.Cursor = System.Windows.Forms.Cursors.Default
        Me.pbrcvt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.pbrcvt.Location = New System.Drawing.Point(496, 524)
        Me.pbrcvt.Name = "pbrcvt"
        Me.pbrcvt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.pbrcvt.Size = New System.Drawing.Size(105, 17)
        Me.pbrcvt.TabIndex = 2
        Me.pbrcvt.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label50
        '
        Me.Label50.BackColor = System.Drawing.Color.Transparent
        Me.Label50.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label50.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label50.Location = New System.Drawing.Point(496, 498)
        Me.Label50.Name = "Label50"
        Me.Label50.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label50.Size = New System.Drawing.Size(113, 17)
        Me.Label50.TabIndex = 1
        Me.Label50.Text = "Total"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label51
        '
        Me.Label51.BackColor = System.Drawing.Color.Transparent
        Me.Label51.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label51.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label51.Location = New System.Drawing.Point(64, 437)
        Me.Label51.Name = "Label51"
        Me.Label51.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label51.Size = New System.Drawing.Size(97, 17)
        Me.Label51.TabIndex = 0
        Me.Label51.Text = "% del excedente"
        '
        't_urv
        '
        Me.t_urv.BackColor = System.Drawing.Color.Transparent
        Me.t_urv.Cursor = System.Windows.Forms.Cursors.Default
        Me.t_urv.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_urv.ForeColor = System.Drawing.SystemColors.ControlText
        Me.t_urv.Location = New System.Drawing.Point(56, 623)
        Me.t_urv.Name = "t_urv"
        Me.t_urv.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.t_urv.Size = New System.Drawing.Size(44, 16)
        Me.t_urv.TabIndex = 100
        Me.t_urv.Text = "URV"
        Me.t_urv.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'URV
        '
        Me.URV.BackColor = System.Drawing.Color.Transparent
        Me.URV.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.URV.Cursor = System.Windows.Forms.Cursors.Default
        Me.URV.ForeColor = System.Drawing.SystemColors.WindowText
        Me.URV.Location = New System.Drawing.Point(168, 622)
        Me.URV.Name = "URV"
        Me.URV.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.URV.Size = New System.Drawing.Size(89, 17)
        Me.URV.TabIndex = 101
        Me.URV.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'renta_mc
        '
        Me.renta_mc.BackColor = System.Drawing.Color.Transparent
        Me.renta_mc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.renta_mc.Cursor = System.Windows.Forms.Cursors.Default
        Me.renta_mc.ForeColor = System.Drawing.SystemColors.WindowText
        Me.renta_mc.Location = New System.Drawing.Point(272, 437)
        Me.renta_mc.Name = "renta_mc"
        Me.renta_mc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.renta_mc.Size = New System.Drawing.Size(89, 17)
        Me.renta_mc.TabIndex = 102
        Me.renta_mc.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.renta_mc.Visible = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.SystemColors.Control
        Me.Button1.Location = New System.Drawing.Point(24, 11)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(120, 29)
        Me.Button1.TabIndex = 103
        Me.Button1.Text = "Imprimir"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'PrintForm1
        '
        Me.PrintForm1.DocumentName = "document"
        Me.PrintForm1.Form = Me
        Me.PrintForm1.PrintAction = System.Drawing.Printing.PrintAction.PrintToPreview
        Me.PrintForm1.PrinterSettings = CType(resources.GetObject("PrintForm1.PrinterSettings"), System.Drawing.Printing.PrinterSettings)
        Me.PrintForm1.PrintFileName = Nothing
        '
        't_mrp
        '
        Me.t_mrp.BackColor = System.Drawing.Color.Transparent
        Me.t_mrp.Cursor = System.Windows.Forms.Cursors.Default
        Me.t_mrp.ForeColor = System.Drawing.SystemColors.ControlText
        Me.t_mrp.Location = New System.Drawing.Point(59, 650)
        Me.t_mrp.Name = "t_mrp"
        Me.t_mrp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.t_mrp.Size = New System.Drawing.Size(123, 17)
        Me.t_mrp.TabIndex = 104
        Me.t_mrp.Text = "Monto para la AFORE "
        '
        'm_rp
        '
        Me.m_rp.BackColor = System.Drawing.Color.Transparent
        Me.m_rp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.m_rp.Cursor = System.Windows.Forms.Cursors.Default
        Me.m_rp.ForeColor = System.Drawing.SystemColors.WindowText
        Me.m_rp.Location = New System.Drawing.Point(499, 650)
        Me.m_rp.Name = "m_rp"
        Me.m_rp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.m_rp.Size = New System.Drawing.Size(105, 17)
        Me.m_rp.TabIndex = 105
        Me.m_rp.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label46
        '
        Me.Label46.BackColor = System.Drawing.Color.Transparent
        Me.Label46.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label46.Location = New System.Drawing.Point(37, 498)
        Me.Label46.Name = "Label46"
        Me.Label46.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label46.Size = New System.Drawing.Size(100, 17)
        Me.Label46.TabIndex = 106
        Me.Label46.Text = "Renta Vitalicia:"
        '
        't_rp
        '
        Me.t_rp.BackColor = System.Drawing.Color.Transparent
        Me.t_rp.Cursor = System.Windows.Forms.Cursors.Default
        Me.t_rp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_rp.ForeColor = System.Drawing.SystemColors.ControlText
        Me.t_rp.Location = New System.Drawing.Point(37, 597)
        Me.t_rp.Name = "t_rp"
        Me.t_rp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.t_rp.Size = New System.Drawing.Size(116, 16)
        Me.t_rp.TabIndex = 107
        Me.t_rp.Text = "Retiro Programado:"
        '
        'Label37
        '
        Me.Label37.BackColor = System.Drawing.Color.White
        Me.Label37.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label37.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label37.Location = New System.Drawing.Point(526, 127)
        Me.Label37.Name = "Label37"
        Me.Label37.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label37.Size = New System.Drawing.Size(145, 17)
        Me.Label37.TabIndex = 109
        Me.Label37.Text = "Fecha de solicitud"
        '
        'fsol
        '
        Me.fsol.BackColor = System.Drawing.Color.Transparent
        Me.fsol.Cursor = System.Windows.Forms.Cursors.Default
        Me.fsol.ForeColor = System.Drawing.SystemColors.WindowText
        Me.fsol.Location = New System.Drawing.Point(683, 127)
        Me.fsol.Name = "fsol"
        Me.fsol.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fsol.Size = New System.Drawing.Size(68, 18)
        Me.fsol.TabIndex = 108
        Me.fsol.Text = "01/01/01"
        '
        'tab_bio
        '
        Me.tab_bio.BackColor = System.Drawing.Color.White
        Me.tab_bio.Cursor = System.Windows.Forms.Cursors.Default
        Me.tab_bio.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tab_bio.ForeColor = System.Drawing.Color.Black
        Me.tab_bio.Location = New System.Drawing.Point(179, 112)
        Me.tab_bio.Name = "tab_bio"
        Me.tab_bio.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tab_bio.Size = New System.Drawing.Size(70, 19)
        Me.tab_bio.TabIndex = 111
        '
        'Label45
        '
        Me.Label45.BackColor = System.Drawing.Color.White
        Me.Label45.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label45.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label45.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label45.Location = New System.Drawing.Point(56, 112)
        Me.Label45.Name = "Label45"
        Me.Label45.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label45.Size = New System.Drawing.Size(99, 15)
        Me.Label45.TabIndex = 110
        Me.Label45.Text = "Tablas Biométricas"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'tasa_rp
        '
        Me.tasa_rp.BackColor = System.Drawing.Color.White
        Me.tasa_rp.Cursor = System.Windows.Forms.Cursors.Default
        Me.tasa_rp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tasa_rp.ForeColor = System.Drawing.Color.Black
        Me.tasa_rp.Location = New System.Drawing.Point(180, 165)
        Me.tasa_rp.Name = "tasa_rp"
        Me.tasa_rp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tasa_rp.Size = New System.Drawing.Size(69, 19)
        Me.tasa_rp.TabIndex = 115
        '
        'tit_rp
        '
        Me.tit_rp.BackColor = System.Drawing.Color.White
        Me.tit_rp.Cursor = System.Windows.Forms.Cursors.Default
        Me.tit_rp.ForeColor = System.Drawing.SystemColors.ControlText
        Me.tit_rp.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.tit_rp.Location = New System.Drawing.Point(55, 165)
        Me.tit_rp.Name = "tit_rp"
        Me.tit_rp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tit_rp.Size = New System.Drawing.Size(127, 19)
        Me.tit_rp.TabIndex = 114
        Me.tit_rp.Text = "Tasa Retiro programado"
        Me.tit_rp.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'tasa_sub
        '
        Me.tasa_sub.BackColor = System.Drawing.Color.White
        Me.tasa_sub.Cursor = System.Windows.Forms.Cursors.Default
        Me.tasa_sub.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tasa_sub.ForeColor = System.Drawing.Color.Black
        Me.tasa_sub.Location = New System.Drawing.Point(180, 140)
        Me.tasa_sub.Name = "tasa_sub"
        Me.tasa_sub.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tasa_sub.Size = New System.Drawing.Size(69, 19)
        Me.tasa_sub.TabIndex = 113
        '
        'sin_nombre
        '
        Me.sin_nombre.BackColor = System.Drawing.Color.White
        Me.sin_nombre.Cursor = System.Windows.Forms.Cursors.Default
        Me.sin_nombre.ForeColor = System.Drawing.SystemColors.ControlText
        Me.sin_nombre.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.sin_nombre.Location = New System.Drawing.Point(56, 140)
        Me.sin_nombre.Name = "sin_nombre"
        Me.sin_nombre.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.sin_nombre.Size = New System.Drawing.Size(106, 15)
        Me.sin_nombre.TabIndex = 112
        Me.sin_nombre.Text = "Tasa subasta"
        Me.sin_nombre.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'regresar
        '
        Me.regresar.BackColor = System.Drawing.SystemColors.Control
        Me.regresar.Location = New System.Drawing.Point(633, 12)
        Me.regresar.Name = "regresar"
        Me.regresar.Size = New System.Drawing.Size(120, 29)
        Me.regresar.TabIndex = 116
        Me.regresar.Text = "Regresar"
        Me.regresar.UseVisualStyleBackColor = False
        '
        'Resultados_rv
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(785, 724)
        Me.ControlBox = False
        Me.Controls.Add(Me.regresar)
        Me.Controls.Add(Me.tasa_rp)
        Me.Controls.Add(Me.tit_rp)
        Me.Controls.Add(Me.tasa_sub)
        Me.Controls.Add(Me.sin_nombre)
        Me.Controls.Add(Me.tab_bio)
        Me.Controls.Add(Me.Label45)
        Me.Controls.Add(Me.Label37)
        Me.Controls.Add(Me.fsol)
        Me.Controls.Add(Me.t_rp)
        Me.Controls.Add(Me.Label46)
        Me.Controls.Add(Me.m_rp)
        Me.Controls.Add(Me.t_mrp)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.renta_mc)
        Me.Controls.Add(Me.URV)
        Me.Controls.Add(Me.t_urv)
        Me.Controls.Add(Me.ci_excedente)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.fi)
        Me.Controls.Add(Me.facbi)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.titulo)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.fidr)
        Me.Controls.Add(Me.fpagr)
        Me.Controls.Add(Me.fofr)
        Me.Controls.Add(Me.fpror)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.acr)
        Me.Controls.Add(Me.cir)
        Me.Controls.Add(Me.sarr)
        Me.Controls.Add(Me.fovr)
        Me.Controls.Add(Me.avr)
        Me.Controls.Add(Me.label147)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.far)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.lp)
        Me.Controls.Add(Me.lc)
        Me.Controls.Add(Me.lh)
        Me.Controls.Add(Me.la)
        Me.Controls.Add(Me.pp)
        Me.Controls.Add(Me.da)
        Me.Controls.Add(Me.dh)
        Me.Controls.Add(Me.dc)
        Me.Controls.Add(Me.dp)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.pa)
        Me.Controls.Add(Me.ph)
        Me.Controls.Add(Me.pc)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.pra)
        Me.Controls.Add(Me.prh)
        Me.Controls.Add(Me.prc)
        Me.Controls.Add(Me.prp)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.ppa)
        Me.Controls.Add(Me.pph)
        Me.Controls.Add(Me.ppc)
        Me.Controls.Add(Me.ppp)
        Me.Controls.Add(Me.va)
        Me.Controls.Add(Me.vh)
        Me.Controls.Add(Me.vc)
        Me.Controls.Add(Me.vp)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.Label38)
        Me.Controls.Add(Me.Label39)
        Me.Controls.Add(Me.Label40)
        Me.Controls.Add(Me.Label41)
        Me.Controls.Add(Me.Label42)
        Me.Controls.Add(Me.Label43)
        Me.Controls.Add(Me.Label44)
        Me.Controls.Add(Me.res_pbrcv)
        Me.Controls.Add(Me.pnrcv)
        Me.Controls.Add(Me.pnsihss)
        Me.Controls.Add(Me.pbsihss)
        Me.Controls.Add(Me.pnrcvss)
        Me.Controls.Add(Me.pbrcvss)
        Me.Controls.Add(Me.pexe)
        Me.Controls.Add(Me.mc)
        Me.Controls.Add(Me.pnrcvt)
        Me.Controls.Add(Me.pbrcvt)
        Me.Controls.Add(Me.Label50)
        Me.Controls.Add(Me.Label51)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Location = New System.Drawing.Point(4, 30)
        Me.Name = "Resultados_rv"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Resultados"
        Me.ResumeLayout(False)

    End Sub
    Public WithEvents ci_excedente As System.Windows.Forms.Label
    Public WithEvents Label12 As System.Windows.Forms.Label
    Public WithEvents Label31 As System.Windows.Forms.Label
    Public WithEvents fi As System.Windows.Forms.Label
    Public WithEvents facbi As System.Windows.Forms.Label
    Public WithEvents Label29 As System.Windows.Forms.Label
    Public WithEvents Label11 As System.Windows.Forms.Label
    Public WithEvents titulo As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents fidr As System.Windows.Forms.Label
    Public WithEvents fpagr As System.Windows.Forms.Label
    Public WithEvents fofr As System.Windows.Forms.Label
    Public WithEvents fpror As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents Label8 As System.Windows.Forms.Label
    Public WithEvents Label9 As System.Windows.Forms.Label
    Public WithEvents Label10 As System.Windows.Forms.Label
    Public WithEvents acr As System.Windows.Forms.Label
    Public WithEvents cir As System.Windows.Forms.Label
    Public WithEvents sarr As System.Windows.Forms.Label
    Public WithEvents fovr As System.Windows.Forms.Label
    Public WithEvents avr As System.Windows.Forms.Label
    Public WithEvents label147 As System.Windows.Forms.Label
    Public WithEvents Label14 As System.Windows.Forms.Label
    Public WithEvents far As System.Windows.Forms.Label
    Public WithEvents Label15 As System.Windows.Forms.Label
    Public WithEvents Label16 As System.Windows.Forms.Label
    Public WithEvents Label17 As System.Windows.Forms.Label
    Public WithEvents Label18 As System.Windows.Forms.Label
    Public WithEvents Label19 As System.Windows.Forms.Label
    Public WithEvents Label21 As System.Windows.Forms.Label
    Public WithEvents Label22 As System.Windows.Forms.Label
    Public WithEvents Label23 As System.Windows.Forms.Label
    Public WithEvents lp As System.Windows.Forms.Label
    Public WithEvents lc As System.Windows.Forms.Label
    Public WithEvents lh As System.Windows.Forms.Label
    Public WithEvents la As System.Windows.Forms.Label
    Public WithEvents pp As System.Windows.Forms.Label
    Public WithEvents da As System.Windows.Forms.Label
    Public WithEvents dh As System.Windows.Forms.Label
    Public WithEvents dc As System.Windows.Forms.Label
    Public WithEvents dp As System.Windows.Forms.Label
    Public WithEvents Label24 As System.Windows.Forms.Label
    Public WithEvents Label25 As System.Windows.Forms.Label
    Public WithEvents pa As System.Windows.Forms.Label
    Public WithEvents ph As System.Windows.Forms.Label
    Public WithEvents pc As System.Windows.Forms.Label
    Public WithEvents Label30 As System.Windows.Forms.Label
    Public WithEvents pra As System.Windows.Forms.Label
    Public WithEvents prh As System.Windows.Forms.Label
    Public WithEvents prc As System.Windows.Forms.Label
    Public WithEvents prp As System.Windows.Forms.Label
    Public WithEvents Label26 As System.Windows.Forms.Label
    Public WithEvents ppa As System.Windows.Forms.Label
    Public WithEvents pph As System.Windows.Forms.Label
    Public WithEvents ppc As System.Windows.Forms.Label
    Public WithEvents ppp As System.Windows.Forms.Label
    Public WithEvents va As System.Windows.Forms.Label
    Public WithEvents vh As System.Windows.Forms.Label
    Public WithEvents vc As System.Windows.Forms.Label
    Public WithEvents vp As System.Windows.Forms.Label
    Public WithEvents Label27 As System.Windows.Forms.Label
    Public WithEvents Label28 As System.Windows.Forms.Label
    Public WithEvents Label38 As System.Windows.Forms.Label
    Public WithEvents Label39 As System.Windows.Forms.Label
    Public WithEvents Label40 As System.Windows.Forms.Label
    Public WithEvents Label41 As System.Windows.Forms.Label
    Public WithEvents Label42 As System.Windows.Forms.Label
    Public WithEvents Label43 As System.Windows.Forms.Label
    Public WithEvents Label44 As System.Windows.Forms.Label
    Public WithEvents res_pbrcv As System.Windows.Forms.Label
    Public WithEvents pnrcv As System.Windows.Forms.Label
    Public WithEvents pnsihss As System.Windows.Forms.Label
    Public WithEvents pbsihss As System.Windows.Forms.Label
    Public WithEvents pnrcvss As System.Windows.Forms.Label
    Public WithEvents pbrcvss As System.Windows.Forms.Label
    Public WithEvents pexe As System.Windows.Forms.Label
    Public WithEvents mc As System.Windows.Forms.Label
    Public WithEvents pnrcvt As System.Windows.Forms.Label
    Public WithEvents pbrcvt As System.Windows.Forms.Label
    Public WithEvents Label50 As System.Windows.Forms.Label
    Public WithEvents Label51 As System.Windows.Forms.Label
    Public WithEvents URV As System.Windows.Forms.Label
    Public WithEvents t_urv As System.Windows.Forms.Label
    Public WithEvents renta_mc As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Public WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents PrintForm1 As Microsoft.VisualBasic.PowerPacks.Printing.PrintForm
    Public WithEvents t_mrp As System.Windows.Forms.Label
    Public WithEvents m_rp As System.Windows.Forms.Label
    Public WithEvents Label46 As System.Windows.Forms.Label
    Public WithEvents t_rp As System.Windows.Forms.Label
    Public WithEvents Label37 As System.Windows.Forms.Label
    Public WithEvents fsol As System.Windows.Forms.Label
    Public WithEvents tab_bio As System.Windows.Forms.Label
    Public WithEvents Label45 As System.Windows.Forms.Label
    Public WithEvents tasa_rp As System.Windows.Forms.Label
    Public WithEvents tit_rp As System.Windows.Forms.Label
    Public WithEvents tasa_sub As System.Windows.Forms.Label
    Public WithEvents sin_nombre As System.Windows.Forms.Label
    Friend WithEvents regresar As System.Windows.Forms.Button
End Class
