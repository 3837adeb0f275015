Partial Class VSN
    Inherits System.Windows.Forms.UserControl

    'Для конструктора форм Windows Forms
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(VSN))
        Me.VibEl = New System.Windows.Forms.GroupBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.LOPIS = New System.Windows.Forms.Label
        Me.GroupBox21 = New System.Windows.Forms.GroupBox
        Me.GroupBox22 = New System.Windows.Forms.GroupBox
        Me.B12 = New System.Windows.Forms.Button
        Me.vsnpic = New System.Windows.Forms.ImageList(Me.components)
        Me.B15 = New System.Windows.Forms.Button
        Me.B14 = New System.Windows.Forms.Button
        Me.B13 = New System.Windows.Forms.Button
        Me.GroupBox23 = New System.Windows.Forms.GroupBox
        Me.B4 = New System.Windows.Forms.Button
        Me.B7 = New System.Windows.Forms.Button
        Me.B6 = New System.Windows.Forms.Button
        Me.B5 = New System.Windows.Forms.Button
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.GroupBox13 = New System.Windows.Forms.GroupBox
        Me.B8 = New System.Windows.Forms.Button
        Me.B11 = New System.Windows.Forms.Button
        Me.B10 = New System.Windows.Forms.Button
        Me.B9 = New System.Windows.Forms.Button
        Me.GroupBox12 = New System.Windows.Forms.GroupBox
        Me.B0 = New System.Windows.Forms.Button
        Me.B3 = New System.Windows.Forms.Button
        Me.B2 = New System.Windows.Forms.Button
        Me.B1 = New System.Windows.Forms.Button
        Me.RasEl = New System.Windows.Forms.GroupBox
        Me.spisok = New System.Windows.Forms.Button
        Me.Strelki = New System.Windows.Forms.ImageList(Me.components)
        Me.onum = New System.Windows.Forms.TextBox
        Me.GroupBox49 = New System.Windows.Forms.GroupBox
        Me.XV_SA = New System.Windows.Forms.Label
        Me.XV_A = New System.Windows.Forms.Label
        Me.XV_B = New System.Windows.Forms.Label
        Me.XV_C = New System.Windows.Forms.Label
        Me.XV_D = New System.Windows.Forms.Label
        Me.XV_SB = New System.Windows.Forms.Label
        Me.XV_SD = New System.Windows.Forms.Label
        Me.XV_SC = New System.Windows.Forms.Label
        Me.XXX_V = New System.Windows.Forms.Label
        Me.GroupBox50 = New System.Windows.Forms.GroupBox
        Me.XN_SA = New System.Windows.Forms.Label
        Me.XN_A = New System.Windows.Forms.Label
        Me.XN_B = New System.Windows.Forms.Label
        Me.XN_C = New System.Windows.Forms.Label
        Me.XN_D = New System.Windows.Forms.Label
        Me.XN_SB = New System.Windows.Forms.Label
        Me.XN_SD = New System.Windows.Forms.Label
        Me.XN_SC = New System.Windows.Forms.Label
        Me.XXX_N = New System.Windows.Forms.Label
        Me.X_Combo_D = New System.Windows.Forms.ComboBox
        Me.X_Combo_C = New System.Windows.Forms.ComboBox
        Me.GroupBox48 = New System.Windows.Forms.GroupBox
        Me.OUTTEXT8 = New System.Windows.Forms.TextBox
        Me.X_ras_N_AB = New System.Windows.Forms.Button
        Me.X_Combo_B = New System.Windows.Forms.ComboBox
        Me.X_Combo_A = New System.Windows.Forms.ComboBox
        Me.Label195 = New System.Windows.Forms.Label
        Me.X_s_D = New System.Windows.Forms.TextBox
        Me.X_CCC = New System.Windows.Forms.Label
        Me.X_G_A = New System.Windows.Forms.TextBox
        Me.Label189 = New System.Windows.Forms.Label
        Me.X_AAA = New System.Windows.Forms.Label
        Me.X_G_B = New System.Windows.Forms.TextBox
        Me.X_s_A = New System.Windows.Forms.TextBox
        Me.X_G_C = New System.Windows.Forms.TextBox
        Me.Label200 = New System.Windows.Forms.Label
        Me.X_v_B = New System.Windows.Forms.TextBox
        Me.Label202 = New System.Windows.Forms.Label
        Me.X_DDD = New System.Windows.Forms.Label
        Me.X_din_A = New System.Windows.Forms.TextBox
        Me.X_BBB = New System.Windows.Forms.Label
        Me.X_din_C = New System.Windows.Forms.TextBox
        Me.X_din_D = New System.Windows.Forms.TextBox
        Me.X_s_C = New System.Windows.Forms.TextBox
        Me.X_din_B = New System.Windows.Forms.TextBox
        Me.X_podb_A = New System.Windows.Forms.Button
        Me.X_G_D = New System.Windows.Forms.TextBox
        Me.X_podb_C = New System.Windows.Forms.Button
        Me.X_podb_B = New System.Windows.Forms.Button
        Me.X_v_A = New System.Windows.Forms.TextBox
        Me.X_s_B = New System.Windows.Forms.TextBox
        Me.X_v_D = New System.Windows.Forms.TextBox
        Me.X_v_C = New System.Windows.Forms.TextBox
        Me.X_podb_D = New System.Windows.Forms.Button
        Me.Label203 = New System.Windows.Forms.Label
        Me.Label196 = New System.Windows.Forms.Label
        Me.X_t = New System.Windows.Forms.TextBox
        Me.Label197 = New System.Windows.Forms.Label
        Me.X_vmax = New System.Windows.Forms.TextBox
        Me.Label199 = New System.Windows.Forms.Label
        Me.Label198 = New System.Windows.Forms.Label
        Me.X_kms_N_AB = New System.Windows.Forms.TextBox
        Me.X_kms_N_AC = New System.Windows.Forms.TextBox
        Me.X_kms_N_AD = New System.Windows.Forms.TextBox
        Me.Label214 = New System.Windows.Forms.Label
        Me.Label215 = New System.Windows.Forms.Label
        Me.Label216 = New System.Windows.Forms.Label
        Me.X_mes_N_AC = New System.Windows.Forms.TextBox
        Me.X_mes_N_AD = New System.Windows.Forms.TextBox
        Me.X_mes_N_AB = New System.Windows.Forms.TextBox
        Me.X_kms_V_AC = New System.Windows.Forms.TextBox
        Me.X_mes_V_AB = New System.Windows.Forms.TextBox
        Me.X_mes_V_AD = New System.Windows.Forms.TextBox
        Me.X_mes_V_AC = New System.Windows.Forms.TextBox
        Me.X_kms_V_AD = New System.Windows.Forms.TextBox
        Me.X_kms_V_AB = New System.Windows.Forms.TextBox
        Me.Label217 = New System.Windows.Forms.Label
        Me.Label218 = New System.Windows.Forms.Label
        Me.Label219 = New System.Windows.Forms.Label
        Me.X_ras_N_AC = New System.Windows.Forms.Button
        Me.X_ras_N_AD = New System.Windows.Forms.Button
        Me.X_ras_V_AD = New System.Windows.Forms.Button
        Me.X_ras_V_AB = New System.Windows.Forms.Button
        Me.X_ras_V_AC = New System.Windows.Forms.Button
        Me.Podgot8 = New System.Windows.Forms.Button
        Me.Label78 = New System.Windows.Forms.Label
        Me.Label77 = New System.Windows.Forms.Label
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.VibEl.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox21.SuspendLayout()
        Me.GroupBox22.SuspendLayout()
        Me.GroupBox23.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.RasEl.SuspendLayout()
        Me.GroupBox49.SuspendLayout()
        Me.GroupBox50.SuspendLayout()
        Me.GroupBox48.SuspendLayout()
        Me.SuspendLayout()
        '
        'VibEl
        '
        Me.VibEl.Controls.Add(Me.GroupBox1)
        Me.VibEl.Controls.Add(Me.GroupBox21)
        Me.VibEl.Controls.Add(Me.GroupBox10)
        Me.VibEl.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.VibEl.ForeColor = System.Drawing.Color.Black
        Me.VibEl.Location = New System.Drawing.Point(3, 3)
        Me.VibEl.Name = "VibEl"
        Me.VibEl.Size = New System.Drawing.Size(533, 400)
        Me.VibEl.TabIndex = 3
        Me.VibEl.TabStop = False
        Me.VibEl.Text = "Расчет унифицированных деталей по ВСН 353-86"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.LOPIS)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.Black
        Me.GroupBox1.Location = New System.Drawing.Point(343, 28)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(184, 364)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Описание элемента"
        '
        'LOPIS
        '
        Me.LOPIS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.LOPIS.Location = New System.Drawing.Point(9, 19)
        Me.LOPIS.Name = "LOPIS"
        Me.LOPIS.Size = New System.Drawing.Size(169, 337)
        Me.LOPIS.TabIndex = 0
        '
        'GroupBox21
        '
        Me.GroupBox21.Controls.Add(Me.GroupBox22)
        Me.GroupBox21.Controls.Add(Me.GroupBox23)
        Me.GroupBox21.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GroupBox21.ForeColor = System.Drawing.Color.Black
        Me.GroupBox21.Location = New System.Drawing.Point(8, 212)
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.Size = New System.Drawing.Size(329, 180)
        Me.GroupBox21.TabIndex = 0
        Me.GroupBox21.TabStop = False
        Me.GroupBox21.Text = "Определяющий поток идет через ответвление (схема II)"
        '
        'GroupBox22
        '
        Me.GroupBox22.Controls.Add(Me.B12)
        Me.GroupBox22.Controls.Add(Me.B15)
        Me.GroupBox22.Controls.Add(Me.B14)
        Me.GroupBox22.Controls.Add(Me.B13)
        Me.GroupBox22.ForeColor = System.Drawing.Color.Black
        Me.GroupBox22.Location = New System.Drawing.Point(168, 13)
        Me.GroupBox22.Name = "GroupBox22"
        Me.GroupBox22.Size = New System.Drawing.Size(155, 159)
        Me.GroupBox22.TabIndex = 0
        Me.GroupBox22.TabStop = False
        Me.GroupBox22.Text = "Прямоугольные"
        '
        'B12
        '
        Me.B12.BackColor = System.Drawing.Color.White
        Me.B12.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.B12.ForeColor = System.Drawing.Color.Black
        Me.B12.ImageIndex = 12
        Me.B12.ImageList = Me.vsnpic
        Me.B12.Location = New System.Drawing.Point(6, 19)
        Me.B12.Name = "B12"
        Me.B12.Size = New System.Drawing.Size(71, 64)
        Me.B12.TabIndex = 12
        Me.B12.Tag = "12"
        Me.B12.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.B12.UseVisualStyleBackColor = False
        '
        'vsnpic
        '
        Me.vsnpic.ImageStream = CType(resources.GetObject("vsnpic.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.vsnpic.TransparentColor = System.Drawing.Color.White
        Me.vsnpic.Images.SetKeyName(0, "1.bmp")
        Me.vsnpic.Images.SetKeyName(1, "2.bmp")
        Me.vsnpic.Images.SetKeyName(2, "3.bmp")
        Me.vsnpic.Images.SetKeyName(3, "4.bmp")
        Me.vsnpic.Images.SetKeyName(4, "5.bmp")
        Me.vsnpic.Images.SetKeyName(5, "6.bmp")
        Me.vsnpic.Images.SetKeyName(6, "7.bmp")
        Me.vsnpic.Images.SetKeyName(7, "8.bmp")
        Me.vsnpic.Images.SetKeyName(8, "9.bmp")
        Me.vsnpic.Images.SetKeyName(9, "10.bmp")
        Me.vsnpic.Images.SetKeyName(10, "11.bmp")
        Me.vsnpic.Images.SetKeyName(11, "12.bmp")
        Me.vsnpic.Images.SetKeyName(12, "13.bmp")
        Me.vsnpic.Images.SetKeyName(13, "14.bmp")
        Me.vsnpic.Images.SetKeyName(14, "15.bmp")
        Me.vsnpic.Images.SetKeyName(15, "16.bmp")
        '
        'B15
        '
        Me.B15.BackColor = System.Drawing.Color.White
        Me.B15.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.B15.ForeColor = System.Drawing.Color.Black
        Me.B15.ImageIndex = 15
        Me.B15.ImageList = Me.vsnpic
        Me.B15.Location = New System.Drawing.Point(79, 85)
        Me.B15.Name = "B15"
        Me.B15.Size = New System.Drawing.Size(71, 64)
        Me.B15.TabIndex = 15
        Me.B15.Tag = "15"
        Me.B15.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.B15.UseVisualStyleBackColor = False
        '
        'B14
        '
        Me.B14.BackColor = System.Drawing.Color.White
        Me.B14.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.B14.ForeColor = System.Drawing.Color.Black
        Me.B14.ImageIndex = 14
        Me.B14.ImageList = Me.vsnpic
        Me.B14.Location = New System.Drawing.Point(6, 85)
        Me.B14.Name = "B14"
        Me.B14.Size = New System.Drawing.Size(71, 64)
        Me.B14.TabIndex = 14
        Me.B14.Tag = "14"
        Me.B14.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.B14.UseVisualStyleBackColor = False
        '
        'B13
        '
        Me.B13.BackColor = System.Drawing.Color.White
        Me.B13.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.B13.ForeColor = System.Drawing.Color.Black
        Me.B13.ImageIndex = 13
        Me.B13.ImageList = Me.vsnpic
        Me.B13.Location = New System.Drawing.Point(79, 19)
        Me.B13.Name = "B13"
        Me.B13.Size = New System.Drawing.Size(71, 64)
        Me.B13.TabIndex = 13
        Me.B13.Tag = "13"
        Me.B13.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.B13.UseVisualStyleBackColor = False
        '
        'GroupBox23
        '
        Me.GroupBox23.Controls.Add(Me.B4)
        Me.GroupBox23.Controls.Add(Me.B7)
        Me.GroupBox23.Controls.Add(Me.B6)
        Me.GroupBox23.Controls.Add(Me.B5)
        Me.GroupBox23.ForeColor = System.Drawing.Color.Black
        Me.GroupBox23.Location = New System.Drawing.Point(6, 13)
        Me.GroupBox23.Name = "GroupBox23"
        Me.GroupBox23.Size = New System.Drawing.Size(155, 159)
        Me.GroupBox23.TabIndex = 0
        Me.GroupBox23.TabStop = False
        Me.GroupBox23.Text = "Круглые"
        '
        'B4
        '
        Me.B4.BackColor = System.Drawing.Color.White
        Me.B4.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.B4.ForeColor = System.Drawing.Color.Black
        Me.B4.ImageIndex = 4
        Me.B4.ImageList = Me.vsnpic
        Me.B4.Location = New System.Drawing.Point(6, 19)
        Me.B4.Name = "B4"
        Me.B4.Size = New System.Drawing.Size(71, 64)
        Me.B4.TabIndex = 4
        Me.B4.Tag = "4"
        Me.B4.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.B4.UseVisualStyleBackColor = False
        '
        'B7
        '
        Me.B7.BackColor = System.Drawing.Color.White
        Me.B7.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.B7.ForeColor = System.Drawing.Color.Black
        Me.B7.ImageIndex = 7
        Me.B7.ImageList = Me.vsnpic
        Me.B7.Location = New System.Drawing.Point(79, 85)
        Me.B7.Name = "B7"
        Me.B7.Size = New System.Drawing.Size(71, 64)
        Me.B7.TabIndex = 7
        Me.B7.Tag = "7"
        Me.B7.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.B7.UseVisualStyleBackColor = False
        '
        'B6
        '
        Me.B6.BackColor = System.Drawing.Color.White
        Me.B6.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.B6.ForeColor = System.Drawing.Color.Black
        Me.B6.ImageIndex = 6
        Me.B6.ImageList = Me.vsnpic
        Me.B6.Location = New System.Drawing.Point(6, 85)
        Me.B6.Name = "B6"
        Me.B6.Size = New System.Drawing.Size(71, 64)
        Me.B6.TabIndex = 6
        Me.B6.Tag = "6"
        Me.B6.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.B6.UseVisualStyleBackColor = False
        '
        'B5
        '
        Me.B5.BackColor = System.Drawing.Color.White
        Me.B5.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.B5.ForeColor = System.Drawing.Color.Black
        Me.B5.ImageIndex = 5
        Me.B5.ImageList = Me.vsnpic
        Me.B5.Location = New System.Drawing.Point(79, 19)
        Me.B5.Name = "B5"
        Me.B5.Size = New System.Drawing.Size(71, 64)
        Me.B5.TabIndex = 5
        Me.B5.Tag = "5"
        Me.B5.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.B5.UseVisualStyleBackColor = False
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.GroupBox13)
        Me.GroupBox10.Controls.Add(Me.GroupBox12)
        Me.GroupBox10.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GroupBox10.ForeColor = System.Drawing.Color.Black
        Me.GroupBox10.Location = New System.Drawing.Point(8, 30)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(329, 180)
        Me.GroupBox10.TabIndex = 0
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Определяющий поток идет через проходной участок (схема I)"
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.B8)
        Me.GroupBox13.Controls.Add(Me.B11)
        Me.GroupBox13.Controls.Add(Me.B10)
        Me.GroupBox13.Controls.Add(Me.B9)
        Me.GroupBox13.ForeColor = System.Drawing.Color.Black
        Me.GroupBox13.Location = New System.Drawing.Point(168, 13)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(155, 159)
        Me.GroupBox13.TabIndex = 0
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "Прямоугольные"
        '
        'B8
        '
        Me.B8.BackColor = System.Drawing.Color.White
        Me.B8.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.B8.ForeColor = System.Drawing.Color.Black
        Me.B8.ImageIndex = 8
        Me.B8.ImageList = Me.vsnpic
        Me.B8.Location = New System.Drawing.Point(6, 19)
        Me.B8.Name = "B8"
        Me.B8.Size = New System.Drawing.Size(71, 64)
        Me.B8.TabIndex = 8
        Me.B8.Tag = "8"
        Me.B8.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.B8.UseVisualStyleBackColor = False
        '
        'B11
        '
        Me.B11.BackColor = System.Drawing.Color.White
        Me.B11.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.B11.ForeColor = System.Drawing.Color.Black
        Me.B11.ImageIndex = 11
        Me.B11.ImageList = Me.vsnpic
        Me.B11.Location = New System.Drawing.Point(79, 85)
        Me.B11.Name = "B11"
        Me.B11.Size = New System.Drawing.Size(71, 64)
        Me.B11.TabIndex = 11
        Me.B11.Tag = "11"
        Me.B11.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.B11.UseVisualStyleBackColor = False
        '
        'B10
        '
        Me.B10.BackColor = System.Drawing.Color.White
        Me.B10.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.B10.ForeColor = System.Drawing.Color.Black
        Me.B10.ImageIndex = 10
        Me.B10.ImageList = Me.vsnpic
        Me.B10.Location = New System.Drawing.Point(6, 85)
        Me.B10.Name = "B10"
        Me.B10.Size = New System.Drawing.Size(71, 64)
        Me.B10.TabIndex = 10
        Me.B10.Tag = "10"
        Me.B10.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.B10.UseVisualStyleBackColor = False
        '
        'B9
        '
        Me.B9.BackColor = System.Drawing.Color.White
        Me.B9.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.B9.ForeColor = System.Drawing.Color.Black
        Me.B9.ImageIndex = 9
        Me.B9.ImageList = Me.vsnpic
        Me.B9.Location = New System.Drawing.Point(79, 19)
        Me.B9.Name = "B9"
        Me.B9.Size = New System.Drawing.Size(71, 64)
        Me.B9.TabIndex = 9
        Me.B9.Tag = "9"
        Me.B9.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.B9.UseVisualStyleBackColor = False
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.B0)
        Me.GroupBox12.Controls.Add(Me.B3)
        Me.GroupBox12.Controls.Add(Me.B2)
        Me.GroupBox12.Controls.Add(Me.B1)
        Me.GroupBox12.ForeColor = System.Drawing.Color.Black
        Me.GroupBox12.Location = New System.Drawing.Point(6, 13)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(155, 159)
        Me.GroupBox12.TabIndex = 0
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "Круглые"
        '
        'B0
        '
        Me.B0.BackColor = System.Drawing.Color.White
        Me.B0.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.B0.ForeColor = System.Drawing.Color.Black
        Me.B0.ImageIndex = 0
        Me.B0.ImageList = Me.vsnpic
        Me.B0.Location = New System.Drawing.Point(6, 19)
        Me.B0.Name = "B0"
        Me.B0.Size = New System.Drawing.Size(71, 64)
        Me.B0.TabIndex = 0
        Me.B0.Tag = "0"
        Me.B0.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.B0.UseVisualStyleBackColor = False
        '
        'B3
        '
        Me.B3.BackColor = System.Drawing.Color.White
        Me.B3.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.B3.ForeColor = System.Drawing.Color.Black
        Me.B3.ImageIndex = 3
        Me.B3.ImageList = Me.vsnpic
        Me.B3.Location = New System.Drawing.Point(79, 85)
        Me.B3.Name = "B3"
        Me.B3.Size = New System.Drawing.Size(71, 64)
        Me.B3.TabIndex = 3
        Me.B3.Tag = "3"
        Me.B3.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.B3.UseVisualStyleBackColor = False
        '
        'B2
        '
        Me.B2.BackColor = System.Drawing.Color.White
        Me.B2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.B2.ForeColor = System.Drawing.Color.Black
        Me.B2.ImageIndex = 2
        Me.B2.ImageList = Me.vsnpic
        Me.B2.Location = New System.Drawing.Point(6, 85)
        Me.B2.Name = "B2"
        Me.B2.Size = New System.Drawing.Size(71, 64)
        Me.B2.TabIndex = 2
        Me.B2.Tag = "2"
        Me.B2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.B2.UseVisualStyleBackColor = False
        '
        'B1
        '
        Me.B1.BackColor = System.Drawing.Color.White
        Me.B1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.B1.ForeColor = System.Drawing.Color.Black
        Me.B1.ImageIndex = 1
        Me.B1.ImageList = Me.vsnpic
        Me.B1.Location = New System.Drawing.Point(79, 19)
        Me.B1.Name = "B1"
        Me.B1.Size = New System.Drawing.Size(71, 64)
        Me.B1.TabIndex = 1
        Me.B1.Tag = "1"
        Me.B1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.B1.UseVisualStyleBackColor = False
        '
        'RasEl
        '
        Me.RasEl.Controls.Add(Me.spisok)
        Me.RasEl.Controls.Add(Me.onum)
        Me.RasEl.Controls.Add(Me.GroupBox49)
        Me.RasEl.Controls.Add(Me.GroupBox50)
        Me.RasEl.Controls.Add(Me.X_Combo_D)
        Me.RasEl.Controls.Add(Me.X_Combo_C)
        Me.RasEl.Controls.Add(Me.GroupBox48)
        Me.RasEl.Controls.Add(Me.X_ras_N_AB)
        Me.RasEl.Controls.Add(Me.X_Combo_B)
        Me.RasEl.Controls.Add(Me.X_Combo_A)
        Me.RasEl.Controls.Add(Me.Label195)
        Me.RasEl.Controls.Add(Me.X_s_D)
        Me.RasEl.Controls.Add(Me.X_CCC)
        Me.RasEl.Controls.Add(Me.X_G_A)
        Me.RasEl.Controls.Add(Me.Label189)
        Me.RasEl.Controls.Add(Me.X_AAA)
        Me.RasEl.Controls.Add(Me.X_G_B)
        Me.RasEl.Controls.Add(Me.X_s_A)
        Me.RasEl.Controls.Add(Me.X_G_C)
        Me.RasEl.Controls.Add(Me.Label200)
        Me.RasEl.Controls.Add(Me.X_v_B)
        Me.RasEl.Controls.Add(Me.Label202)
        Me.RasEl.Controls.Add(Me.X_DDD)
        Me.RasEl.Controls.Add(Me.X_din_A)
        Me.RasEl.Controls.Add(Me.X_BBB)
        Me.RasEl.Controls.Add(Me.X_din_C)
        Me.RasEl.Controls.Add(Me.X_din_D)
        Me.RasEl.Controls.Add(Me.X_s_C)
        Me.RasEl.Controls.Add(Me.X_din_B)
        Me.RasEl.Controls.Add(Me.X_podb_A)
        Me.RasEl.Controls.Add(Me.X_G_D)
        Me.RasEl.Controls.Add(Me.X_podb_C)
        Me.RasEl.Controls.Add(Me.X_podb_B)
        Me.RasEl.Controls.Add(Me.X_v_A)
        Me.RasEl.Controls.Add(Me.X_s_B)
        Me.RasEl.Controls.Add(Me.X_v_D)
        Me.RasEl.Controls.Add(Me.X_v_C)
        Me.RasEl.Controls.Add(Me.X_podb_D)
        Me.RasEl.Controls.Add(Me.Label203)
        Me.RasEl.Controls.Add(Me.Label196)
        Me.RasEl.Controls.Add(Me.X_t)
        Me.RasEl.Controls.Add(Me.Label197)
        Me.RasEl.Controls.Add(Me.X_vmax)
        Me.RasEl.Controls.Add(Me.Label199)
        Me.RasEl.Controls.Add(Me.Label198)
        Me.RasEl.Controls.Add(Me.X_kms_N_AB)
        Me.RasEl.Controls.Add(Me.X_kms_N_AC)
        Me.RasEl.Controls.Add(Me.X_kms_N_AD)
        Me.RasEl.Controls.Add(Me.Label214)
        Me.RasEl.Controls.Add(Me.Label215)
        Me.RasEl.Controls.Add(Me.Label216)
        Me.RasEl.Controls.Add(Me.X_mes_N_AC)
        Me.RasEl.Controls.Add(Me.X_mes_N_AD)
        Me.RasEl.Controls.Add(Me.X_mes_N_AB)
        Me.RasEl.Controls.Add(Me.X_kms_V_AC)
        Me.RasEl.Controls.Add(Me.X_mes_V_AB)
        Me.RasEl.Controls.Add(Me.X_mes_V_AD)
        Me.RasEl.Controls.Add(Me.X_mes_V_AC)
        Me.RasEl.Controls.Add(Me.X_kms_V_AD)
        Me.RasEl.Controls.Add(Me.X_kms_V_AB)
        Me.RasEl.Controls.Add(Me.Label217)
        Me.RasEl.Controls.Add(Me.Label218)
        Me.RasEl.Controls.Add(Me.Label219)
        Me.RasEl.Controls.Add(Me.X_ras_N_AC)
        Me.RasEl.Controls.Add(Me.X_ras_N_AD)
        Me.RasEl.Controls.Add(Me.X_ras_V_AD)
        Me.RasEl.Controls.Add(Me.X_ras_V_AB)
        Me.RasEl.Controls.Add(Me.X_ras_V_AC)
        Me.RasEl.Controls.Add(Me.Podgot8)
        Me.RasEl.Controls.Add(Me.Label78)
        Me.RasEl.Controls.Add(Me.Label77)
        Me.RasEl.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.RasEl.ForeColor = System.Drawing.Color.Black
        Me.RasEl.Location = New System.Drawing.Point(542, 3)
        Me.RasEl.Name = "RasEl"
        Me.RasEl.Size = New System.Drawing.Size(533, 400)
        Me.RasEl.TabIndex = 48
        Me.RasEl.TabStop = False
        Me.RasEl.Text = "Расчет унифицированных деталей по ВСН 353-86"
        '
        'spisok
        '
        Me.spisok.BackColor = System.Drawing.Color.White
        Me.spisok.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.spisok.ForeColor = System.Drawing.Color.MediumBlue
        Me.spisok.ImageAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.spisok.ImageIndex = 1
        Me.spisok.ImageList = Me.Strelki
        Me.spisok.Location = New System.Drawing.Point(237, 370)
        Me.spisok.Name = "spisok"
        Me.spisok.Size = New System.Drawing.Size(288, 24)
        Me.spisok.TabIndex = 38
        Me.spisok.Text = "Вернуться к выбору элементов"
        Me.spisok.UseVisualStyleBackColor = False
        '
        'Strelki
        '
        Me.Strelki.ImageStream = CType(resources.GetObject("Strelki.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.Strelki.TransparentColor = System.Drawing.Color.White
        Me.Strelki.Images.SetKeyName(0, "str_L.bmp")
        Me.Strelki.Images.SetKeyName(1, "str_R.bmp")
        Me.Strelki.Images.SetKeyName(2, "str_U.bmp")
        Me.Strelki.Images.SetKeyName(3, "str_D.bmp")
        '
        'onum
        '
        Me.onum.BackColor = System.Drawing.Color.WhiteSmoke
        Me.onum.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.onum.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.onum.ForeColor = System.Drawing.Color.MediumBlue
        Me.onum.Location = New System.Drawing.Point(70, 83)
        Me.onum.MaxLength = 4
        Me.onum.Name = "onum"
        Me.onum.Size = New System.Drawing.Size(48, 20)
        Me.onum.TabIndex = 18
        Me.onum.Tag = "0123456789"
        Me.onum.Text = "200"
        Me.onum.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox49
        '
        Me.GroupBox49.Controls.Add(Me.XV_SA)
        Me.GroupBox49.Controls.Add(Me.XV_A)
        Me.GroupBox49.Controls.Add(Me.XV_B)
        Me.GroupBox49.Controls.Add(Me.XV_C)
        Me.GroupBox49.Controls.Add(Me.XV_D)
        Me.GroupBox49.Controls.Add(Me.XV_SB)
        Me.GroupBox49.Controls.Add(Me.XV_SD)
        Me.GroupBox49.Controls.Add(Me.XV_SC)
        Me.GroupBox49.Controls.Add(Me.XXX_V)
        Me.GroupBox49.Location = New System.Drawing.Point(229, 247)
        Me.GroupBox49.Name = "GroupBox49"
        Me.GroupBox49.Size = New System.Drawing.Size(102, 93)
        Me.GroupBox49.TabIndex = 50
        Me.GroupBox49.TabStop = False
        '
        'XV_SA
        '
        Me.XV_SA.BackColor = System.Drawing.Color.Transparent
        Me.XV_SA.Font = New System.Drawing.Font("Wingdings", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.XV_SA.ForeColor = System.Drawing.Color.Navy
        Me.XV_SA.ImageIndex = 1
        Me.XV_SA.ImageList = Me.Strelki
        Me.XV_SA.Location = New System.Drawing.Point(4, 40)
        Me.XV_SA.Name = "XV_SA"
        Me.XV_SA.Size = New System.Drawing.Size(16, 16)
        Me.XV_SA.TabIndex = 12
        Me.XV_SA.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'XV_A
        '
        Me.XV_A.BackColor = System.Drawing.Color.Transparent
        Me.XV_A.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.XV_A.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.XV_A.Location = New System.Drawing.Point(5, 20)
        Me.XV_A.Name = "XV_A"
        Me.XV_A.Size = New System.Drawing.Size(12, 20)
        Me.XV_A.TabIndex = 12
        Me.XV_A.Text = "A"
        Me.XV_A.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'XV_B
        '
        Me.XV_B.BackColor = System.Drawing.Color.Transparent
        Me.XV_B.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.XV_B.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.XV_B.Location = New System.Drawing.Point(88, 19)
        Me.XV_B.Name = "XV_B"
        Me.XV_B.Size = New System.Drawing.Size(12, 22)
        Me.XV_B.TabIndex = 12
        Me.XV_B.Text = "B"
        Me.XV_B.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'XV_C
        '
        Me.XV_C.BackColor = System.Drawing.Color.Transparent
        Me.XV_C.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.XV_C.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.XV_C.Location = New System.Drawing.Point(59, 7)
        Me.XV_C.Name = "XV_C"
        Me.XV_C.Size = New System.Drawing.Size(10, 18)
        Me.XV_C.TabIndex = 12
        Me.XV_C.Text = "C"
        Me.XV_C.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'XV_D
        '
        Me.XV_D.BackColor = System.Drawing.Color.Transparent
        Me.XV_D.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.XV_D.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.XV_D.Location = New System.Drawing.Point(59, 75)
        Me.XV_D.Name = "XV_D"
        Me.XV_D.Size = New System.Drawing.Size(12, 16)
        Me.XV_D.TabIndex = 12
        Me.XV_D.Text = "D"
        Me.XV_D.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'XV_SB
        '
        Me.XV_SB.BackColor = System.Drawing.Color.Transparent
        Me.XV_SB.Font = New System.Drawing.Font("Wingdings", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.XV_SB.ForeColor = System.Drawing.Color.Navy
        Me.XV_SB.ImageIndex = 1
        Me.XV_SB.ImageList = Me.Strelki
        Me.XV_SB.Location = New System.Drawing.Point(84, 41)
        Me.XV_SB.Name = "XV_SB"
        Me.XV_SB.Size = New System.Drawing.Size(16, 16)
        Me.XV_SB.TabIndex = 12
        Me.XV_SB.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'XV_SD
        '
        Me.XV_SD.BackColor = System.Drawing.Color.Transparent
        Me.XV_SD.Font = New System.Drawing.Font("Wingdings", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.XV_SD.ForeColor = System.Drawing.Color.Navy
        Me.XV_SD.ImageIndex = 2
        Me.XV_SD.ImageList = Me.Strelki
        Me.XV_SD.Location = New System.Drawing.Point(40, 74)
        Me.XV_SD.Name = "XV_SD"
        Me.XV_SD.Size = New System.Drawing.Size(16, 16)
        Me.XV_SD.TabIndex = 12
        Me.XV_SD.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'XV_SC
        '
        Me.XV_SC.BackColor = System.Drawing.Color.Transparent
        Me.XV_SC.Font = New System.Drawing.Font("Wingdings", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.XV_SC.ForeColor = System.Drawing.Color.Navy
        Me.XV_SC.ImageIndex = 3
        Me.XV_SC.ImageList = Me.Strelki
        Me.XV_SC.Location = New System.Drawing.Point(42, 8)
        Me.XV_SC.Name = "XV_SC"
        Me.XV_SC.Size = New System.Drawing.Size(16, 16)
        Me.XV_SC.TabIndex = 12
        Me.XV_SC.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'XXX_V
        '
        Me.XXX_V.BackColor = System.Drawing.Color.Transparent
        Me.XXX_V.ImageIndex = 11
        Me.XXX_V.ImageList = Me.vsnpic
        Me.XXX_V.Location = New System.Drawing.Point(20, 24)
        Me.XXX_V.Name = "XXX_V"
        Me.XXX_V.Size = New System.Drawing.Size(63, 50)
        Me.XXX_V.TabIndex = 41
        '
        'GroupBox50
        '
        Me.GroupBox50.Controls.Add(Me.XN_SA)
        Me.GroupBox50.Controls.Add(Me.XN_A)
        Me.GroupBox50.Controls.Add(Me.XN_B)
        Me.GroupBox50.Controls.Add(Me.XN_C)
        Me.GroupBox50.Controls.Add(Me.XN_D)
        Me.GroupBox50.Controls.Add(Me.XN_SB)
        Me.GroupBox50.Controls.Add(Me.XN_SD)
        Me.GroupBox50.Controls.Add(Me.XN_SC)
        Me.GroupBox50.Controls.Add(Me.XXX_N)
        Me.GroupBox50.Location = New System.Drawing.Point(229, 154)
        Me.GroupBox50.Name = "GroupBox50"
        Me.GroupBox50.Size = New System.Drawing.Size(102, 93)
        Me.GroupBox50.TabIndex = 49
        Me.GroupBox50.TabStop = False
        '
        'XN_SA
        '
        Me.XN_SA.BackColor = System.Drawing.Color.Transparent
        Me.XN_SA.Font = New System.Drawing.Font("Wingdings", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.XN_SA.ForeColor = System.Drawing.Color.Navy
        Me.XN_SA.ImageIndex = 0
        Me.XN_SA.ImageList = Me.Strelki
        Me.XN_SA.Location = New System.Drawing.Point(4, 42)
        Me.XN_SA.Name = "XN_SA"
        Me.XN_SA.Size = New System.Drawing.Size(16, 16)
        Me.XN_SA.TabIndex = 12
        Me.XN_SA.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'XN_A
        '
        Me.XN_A.BackColor = System.Drawing.Color.Transparent
        Me.XN_A.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.XN_A.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.XN_A.Location = New System.Drawing.Point(3, 22)
        Me.XN_A.Name = "XN_A"
        Me.XN_A.Size = New System.Drawing.Size(16, 22)
        Me.XN_A.TabIndex = 12
        Me.XN_A.Text = "A"
        Me.XN_A.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'XN_B
        '
        Me.XN_B.BackColor = System.Drawing.Color.Transparent
        Me.XN_B.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.XN_B.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.XN_B.Location = New System.Drawing.Point(87, 23)
        Me.XN_B.Name = "XN_B"
        Me.XN_B.Size = New System.Drawing.Size(13, 17)
        Me.XN_B.TabIndex = 12
        Me.XN_B.Text = "B"
        Me.XN_B.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'XN_C
        '
        Me.XN_C.BackColor = System.Drawing.Color.Transparent
        Me.XN_C.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.XN_C.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.XN_C.Location = New System.Drawing.Point(57, 7)
        Me.XN_C.Name = "XN_C"
        Me.XN_C.Size = New System.Drawing.Size(11, 19)
        Me.XN_C.TabIndex = 12
        Me.XN_C.Text = "C"
        Me.XN_C.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'XN_D
        '
        Me.XN_D.BackColor = System.Drawing.Color.Transparent
        Me.XN_D.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.XN_D.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.XN_D.Location = New System.Drawing.Point(56, 76)
        Me.XN_D.Name = "XN_D"
        Me.XN_D.Size = New System.Drawing.Size(14, 16)
        Me.XN_D.TabIndex = 12
        Me.XN_D.Text = "D"
        Me.XN_D.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'XN_SB
        '
        Me.XN_SB.BackColor = System.Drawing.Color.Transparent
        Me.XN_SB.Font = New System.Drawing.Font("Wingdings", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.XN_SB.ForeColor = System.Drawing.Color.Navy
        Me.XN_SB.ImageIndex = 0
        Me.XN_SB.ImageList = Me.Strelki
        Me.XN_SB.Location = New System.Drawing.Point(84, 42)
        Me.XN_SB.Name = "XN_SB"
        Me.XN_SB.Size = New System.Drawing.Size(16, 16)
        Me.XN_SB.TabIndex = 12
        Me.XN_SB.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'XN_SD
        '
        Me.XN_SD.BackColor = System.Drawing.Color.Transparent
        Me.XN_SD.Font = New System.Drawing.Font("Wingdings", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.XN_SD.ForeColor = System.Drawing.Color.Navy
        Me.XN_SD.ImageIndex = 3
        Me.XN_SD.ImageList = Me.Strelki
        Me.XN_SD.Location = New System.Drawing.Point(40, 76)
        Me.XN_SD.Name = "XN_SD"
        Me.XN_SD.Size = New System.Drawing.Size(16, 16)
        Me.XN_SD.TabIndex = 12
        Me.XN_SD.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'XN_SC
        '
        Me.XN_SC.BackColor = System.Drawing.Color.Transparent
        Me.XN_SC.Font = New System.Drawing.Font("Wingdings", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.XN_SC.ForeColor = System.Drawing.Color.Navy
        Me.XN_SC.ImageIndex = 2
        Me.XN_SC.ImageList = Me.Strelki
        Me.XN_SC.Location = New System.Drawing.Point(41, 10)
        Me.XN_SC.Name = "XN_SC"
        Me.XN_SC.Size = New System.Drawing.Size(16, 16)
        Me.XN_SC.TabIndex = 12
        Me.XN_SC.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'XXX_N
        '
        Me.XXX_N.BackColor = System.Drawing.Color.Transparent
        Me.XXX_N.ImageIndex = 11
        Me.XXX_N.ImageList = Me.vsnpic
        Me.XXX_N.Location = New System.Drawing.Point(20, 25)
        Me.XXX_N.Name = "XXX_N"
        Me.XXX_N.Size = New System.Drawing.Size(63, 50)
        Me.XXX_N.TabIndex = 41
        '
        'X_Combo_D
        '
        Me.X_Combo_D.BackColor = System.Drawing.Color.WhiteSmoke
        Me.X_Combo_D.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.X_Combo_D.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.X_Combo_D.ForeColor = System.Drawing.Color.MediumBlue
        Me.X_Combo_D.Location = New System.Drawing.Point(206, 130)
        Me.X_Combo_D.Name = "X_Combo_D"
        Me.X_Combo_D.Size = New System.Drawing.Size(96, 21)
        Me.X_Combo_D.TabIndex = 29
        '
        'X_Combo_C
        '
        Me.X_Combo_C.BackColor = System.Drawing.Color.WhiteSmoke
        Me.X_Combo_C.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.X_Combo_C.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.X_Combo_C.ForeColor = System.Drawing.Color.MediumBlue
        Me.X_Combo_C.Location = New System.Drawing.Point(206, 106)
        Me.X_Combo_C.Name = "X_Combo_C"
        Me.X_Combo_C.Size = New System.Drawing.Size(96, 21)
        Me.X_Combo_C.TabIndex = 26
        '
        'GroupBox48
        '
        Me.GroupBox48.Controls.Add(Me.OUTTEXT8)
        Me.GroupBox48.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GroupBox48.ForeColor = System.Drawing.Color.Black
        Me.GroupBox48.Location = New System.Drawing.Point(4, 153)
        Me.GroupBox48.Name = "GroupBox48"
        Me.GroupBox48.Size = New System.Drawing.Size(222, 239)
        Me.GroupBox48.TabIndex = 47
        Me.GroupBox48.TabStop = False
        Me.GroupBox48.Text = "Исходные данные для расчета"
        '
        'OUTTEXT8
        '
        Me.OUTTEXT8.BackColor = System.Drawing.Color.White
        Me.OUTTEXT8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.OUTTEXT8.ForeColor = System.Drawing.Color.Black
        Me.OUTTEXT8.Location = New System.Drawing.Point(4, 16)
        Me.OUTTEXT8.Multiline = True
        Me.OUTTEXT8.Name = "OUTTEXT8"
        Me.OUTTEXT8.ReadOnly = True
        Me.OUTTEXT8.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.OUTTEXT8.Size = New System.Drawing.Size(213, 217)
        Me.OUTTEXT8.TabIndex = 0
        Me.OUTTEXT8.TabStop = False
        '
        'X_ras_N_AB
        '
        Me.X_ras_N_AB.BackColor = System.Drawing.Color.White
        Me.X_ras_N_AB.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.X_ras_N_AB.ForeColor = System.Drawing.Color.Black
        Me.X_ras_N_AB.Location = New System.Drawing.Point(334, 186)
        Me.X_ras_N_AB.Name = "X_ras_N_AB"
        Me.X_ras_N_AB.Size = New System.Drawing.Size(94, 20)
        Me.X_ras_N_AB.TabIndex = 32
        Me.X_ras_N_AB.Text = "Проток A=>B"
        Me.X_ras_N_AB.UseVisualStyleBackColor = False
        '
        'X_Combo_B
        '
        Me.X_Combo_B.BackColor = System.Drawing.Color.WhiteSmoke
        Me.X_Combo_B.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.X_Combo_B.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.X_Combo_B.ForeColor = System.Drawing.Color.MediumBlue
        Me.X_Combo_B.Location = New System.Drawing.Point(206, 82)
        Me.X_Combo_B.Name = "X_Combo_B"
        Me.X_Combo_B.Size = New System.Drawing.Size(96, 21)
        Me.X_Combo_B.TabIndex = 23
        '
        'X_Combo_A
        '
        Me.X_Combo_A.BackColor = System.Drawing.Color.WhiteSmoke
        Me.X_Combo_A.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.X_Combo_A.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.X_Combo_A.ForeColor = System.Drawing.Color.MediumBlue
        Me.X_Combo_A.Location = New System.Drawing.Point(206, 58)
        Me.X_Combo_A.Name = "X_Combo_A"
        Me.X_Combo_A.Size = New System.Drawing.Size(96, 21)
        Me.X_Combo_A.TabIndex = 20
        '
        'Label195
        '
        Me.Label195.BackColor = System.Drawing.Color.Transparent
        Me.Label195.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label195.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label195.Location = New System.Drawing.Point(208, 30)
        Me.Label195.Name = "Label195"
        Me.Label195.Size = New System.Drawing.Size(142, 28)
        Me.Label195.TabIndex = 44
        Me.Label195.Text = "Воздуховод"
        Me.Label195.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'X_s_D
        '
        Me.X_s_D.BackColor = System.Drawing.Color.White
        Me.X_s_D.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.X_s_D.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.X_s_D.ForeColor = System.Drawing.Color.MediumBlue
        Me.X_s_D.Location = New System.Drawing.Point(350, 129)
        Me.X_s_D.Name = "X_s_D"
        Me.X_s_D.ReadOnly = True
        Me.X_s_D.Size = New System.Drawing.Size(58, 20)
        Me.X_s_D.TabIndex = 15
        Me.X_s_D.TabStop = False
        Me.X_s_D.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'X_CCC
        '
        Me.X_CCC.BackColor = System.Drawing.Color.Transparent
        Me.X_CCC.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.X_CCC.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.X_CCC.Location = New System.Drawing.Point(130, 105)
        Me.X_CCC.Name = "X_CCC"
        Me.X_CCC.Size = New System.Drawing.Size(30, 18)
        Me.X_CCC.TabIndex = 12
        Me.X_CCC.Text = "C-"
        Me.X_CCC.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'X_G_A
        '
        Me.X_G_A.BackColor = System.Drawing.Color.WhiteSmoke
        Me.X_G_A.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.X_G_A.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.X_G_A.ForeColor = System.Drawing.Color.MediumBlue
        Me.X_G_A.Location = New System.Drawing.Point(161, 59)
        Me.X_G_A.MaxLength = 6
        Me.X_G_A.Name = "X_G_A"
        Me.X_G_A.Size = New System.Drawing.Size(44, 21)
        Me.X_G_A.TabIndex = 19
        Me.X_G_A.Tag = "0123456789"
        Me.X_G_A.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label189
        '
        Me.Label189.BackColor = System.Drawing.Color.Transparent
        Me.Label189.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label189.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label189.Location = New System.Drawing.Point(161, 30)
        Me.Label189.Name = "Label189"
        Me.Label189.Size = New System.Drawing.Size(47, 28)
        Me.Label189.TabIndex = 44
        Me.Label189.Text = "Расход [м³/ч]"
        Me.Label189.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'X_AAA
        '
        Me.X_AAA.BackColor = System.Drawing.Color.Transparent
        Me.X_AAA.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.X_AAA.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.X_AAA.Location = New System.Drawing.Point(132, 60)
        Me.X_AAA.Name = "X_AAA"
        Me.X_AAA.Size = New System.Drawing.Size(30, 18)
        Me.X_AAA.TabIndex = 12
        Me.X_AAA.Text = "A-"
        Me.X_AAA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'X_G_B
        '
        Me.X_G_B.BackColor = System.Drawing.Color.WhiteSmoke
        Me.X_G_B.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.X_G_B.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.X_G_B.ForeColor = System.Drawing.Color.MediumBlue
        Me.X_G_B.Location = New System.Drawing.Point(161, 83)
        Me.X_G_B.MaxLength = 6
        Me.X_G_B.Name = "X_G_B"
        Me.X_G_B.Size = New System.Drawing.Size(44, 21)
        Me.X_G_B.TabIndex = 22
        Me.X_G_B.Tag = "0123456789"
        Me.X_G_B.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'X_s_A
        '
        Me.X_s_A.BackColor = System.Drawing.Color.White
        Me.X_s_A.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.X_s_A.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.X_s_A.ForeColor = System.Drawing.Color.MediumBlue
        Me.X_s_A.Location = New System.Drawing.Point(350, 60)
        Me.X_s_A.Name = "X_s_A"
        Me.X_s_A.ReadOnly = True
        Me.X_s_A.Size = New System.Drawing.Size(58, 20)
        Me.X_s_A.TabIndex = 15
        Me.X_s_A.TabStop = False
        Me.X_s_A.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'X_G_C
        '
        Me.X_G_C.BackColor = System.Drawing.Color.WhiteSmoke
        Me.X_G_C.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.X_G_C.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.X_G_C.ForeColor = System.Drawing.Color.MediumBlue
        Me.X_G_C.Location = New System.Drawing.Point(161, 107)
        Me.X_G_C.MaxLength = 6
        Me.X_G_C.Name = "X_G_C"
        Me.X_G_C.Size = New System.Drawing.Size(44, 21)
        Me.X_G_C.TabIndex = 25
        Me.X_G_C.Tag = "0123456789"
        Me.X_G_C.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label200
        '
        Me.Label200.BackColor = System.Drawing.Color.Transparent
        Me.Label200.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label200.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label200.Location = New System.Drawing.Point(350, 30)
        Me.Label200.Name = "Label200"
        Me.Label200.Size = New System.Drawing.Size(58, 28)
        Me.Label200.TabIndex = 17
        Me.Label200.Text = "Сечение [мм²]"
        Me.Label200.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'X_v_B
        '
        Me.X_v_B.BackColor = System.Drawing.Color.White
        Me.X_v_B.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.X_v_B.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.X_v_B.ForeColor = System.Drawing.Color.MediumBlue
        Me.X_v_B.Location = New System.Drawing.Point(409, 83)
        Me.X_v_B.Name = "X_v_B"
        Me.X_v_B.ReadOnly = True
        Me.X_v_B.Size = New System.Drawing.Size(56, 20)
        Me.X_v_B.TabIndex = 15
        Me.X_v_B.TabStop = False
        Me.X_v_B.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label202
        '
        Me.Label202.BackColor = System.Drawing.Color.Transparent
        Me.Label202.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label202.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label202.Location = New System.Drawing.Point(409, 30)
        Me.Label202.Name = "Label202"
        Me.Label202.Size = New System.Drawing.Size(56, 28)
        Me.Label202.TabIndex = 17
        Me.Label202.Text = "Скорость [м/с]"
        Me.Label202.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'X_DDD
        '
        Me.X_DDD.BackColor = System.Drawing.Color.Transparent
        Me.X_DDD.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.X_DDD.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.X_DDD.Location = New System.Drawing.Point(131, 128)
        Me.X_DDD.Name = "X_DDD"
        Me.X_DDD.Size = New System.Drawing.Size(30, 18)
        Me.X_DDD.TabIndex = 12
        Me.X_DDD.Text = "D-"
        Me.X_DDD.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'X_din_A
        '
        Me.X_din_A.BackColor = System.Drawing.Color.White
        Me.X_din_A.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.X_din_A.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.X_din_A.ForeColor = System.Drawing.Color.MediumBlue
        Me.X_din_A.Location = New System.Drawing.Point(466, 60)
        Me.X_din_A.Name = "X_din_A"
        Me.X_din_A.ReadOnly = True
        Me.X_din_A.Size = New System.Drawing.Size(60, 20)
        Me.X_din_A.TabIndex = 15
        Me.X_din_A.TabStop = False
        Me.X_din_A.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'X_BBB
        '
        Me.X_BBB.BackColor = System.Drawing.Color.Transparent
        Me.X_BBB.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.X_BBB.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.X_BBB.Location = New System.Drawing.Point(131, 83)
        Me.X_BBB.Name = "X_BBB"
        Me.X_BBB.Size = New System.Drawing.Size(30, 18)
        Me.X_BBB.TabIndex = 12
        Me.X_BBB.Text = "B-"
        Me.X_BBB.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'X_din_C
        '
        Me.X_din_C.BackColor = System.Drawing.Color.White
        Me.X_din_C.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.X_din_C.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.X_din_C.ForeColor = System.Drawing.Color.MediumBlue
        Me.X_din_C.Location = New System.Drawing.Point(466, 106)
        Me.X_din_C.Name = "X_din_C"
        Me.X_din_C.ReadOnly = True
        Me.X_din_C.Size = New System.Drawing.Size(60, 20)
        Me.X_din_C.TabIndex = 15
        Me.X_din_C.TabStop = False
        Me.X_din_C.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'X_din_D
        '
        Me.X_din_D.BackColor = System.Drawing.Color.White
        Me.X_din_D.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.X_din_D.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.X_din_D.ForeColor = System.Drawing.Color.MediumBlue
        Me.X_din_D.Location = New System.Drawing.Point(466, 129)
        Me.X_din_D.Name = "X_din_D"
        Me.X_din_D.ReadOnly = True
        Me.X_din_D.Size = New System.Drawing.Size(60, 20)
        Me.X_din_D.TabIndex = 15
        Me.X_din_D.TabStop = False
        Me.X_din_D.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'X_s_C
        '
        Me.X_s_C.BackColor = System.Drawing.Color.White
        Me.X_s_C.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.X_s_C.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.X_s_C.ForeColor = System.Drawing.Color.MediumBlue
        Me.X_s_C.Location = New System.Drawing.Point(350, 106)
        Me.X_s_C.Name = "X_s_C"
        Me.X_s_C.ReadOnly = True
        Me.X_s_C.Size = New System.Drawing.Size(58, 20)
        Me.X_s_C.TabIndex = 15
        Me.X_s_C.TabStop = False
        Me.X_s_C.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'X_din_B
        '
        Me.X_din_B.BackColor = System.Drawing.Color.White
        Me.X_din_B.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.X_din_B.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.X_din_B.ForeColor = System.Drawing.Color.MediumBlue
        Me.X_din_B.Location = New System.Drawing.Point(466, 83)
        Me.X_din_B.Name = "X_din_B"
        Me.X_din_B.ReadOnly = True
        Me.X_din_B.Size = New System.Drawing.Size(60, 20)
        Me.X_din_B.TabIndex = 15
        Me.X_din_B.TabStop = False
        Me.X_din_B.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'X_podb_A
        '
        Me.X_podb_A.BackColor = System.Drawing.Color.White
        Me.X_podb_A.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.X_podb_A.ForeColor = System.Drawing.Color.Black
        Me.X_podb_A.Location = New System.Drawing.Point(302, 60)
        Me.X_podb_A.Name = "X_podb_A"
        Me.X_podb_A.Size = New System.Drawing.Size(48, 20)
        Me.X_podb_A.TabIndex = 21
        Me.X_podb_A.Text = "Подбор"
        Me.X_podb_A.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.X_podb_A.UseVisualStyleBackColor = False
        '
        'X_G_D
        '
        Me.X_G_D.BackColor = System.Drawing.Color.WhiteSmoke
        Me.X_G_D.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.X_G_D.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.X_G_D.ForeColor = System.Drawing.Color.MediumBlue
        Me.X_G_D.Location = New System.Drawing.Point(161, 131)
        Me.X_G_D.MaxLength = 6
        Me.X_G_D.Name = "X_G_D"
        Me.X_G_D.Size = New System.Drawing.Size(44, 21)
        Me.X_G_D.TabIndex = 28
        Me.X_G_D.Tag = "0123456789"
        Me.X_G_D.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'X_podb_C
        '
        Me.X_podb_C.BackColor = System.Drawing.Color.White
        Me.X_podb_C.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.X_podb_C.ForeColor = System.Drawing.Color.Black
        Me.X_podb_C.Location = New System.Drawing.Point(302, 107)
        Me.X_podb_C.Name = "X_podb_C"
        Me.X_podb_C.Size = New System.Drawing.Size(48, 20)
        Me.X_podb_C.TabIndex = 27
        Me.X_podb_C.Text = "Подбор"
        Me.X_podb_C.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.X_podb_C.UseVisualStyleBackColor = False
        '
        'X_podb_B
        '
        Me.X_podb_B.BackColor = System.Drawing.Color.White
        Me.X_podb_B.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.X_podb_B.ForeColor = System.Drawing.Color.Black
        Me.X_podb_B.Location = New System.Drawing.Point(302, 83)
        Me.X_podb_B.Name = "X_podb_B"
        Me.X_podb_B.Size = New System.Drawing.Size(48, 20)
        Me.X_podb_B.TabIndex = 24
        Me.X_podb_B.Text = "Подбор"
        Me.X_podb_B.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.X_podb_B.UseVisualStyleBackColor = False
        '
        'X_v_A
        '
        Me.X_v_A.BackColor = System.Drawing.Color.White
        Me.X_v_A.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.X_v_A.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.X_v_A.ForeColor = System.Drawing.Color.MediumBlue
        Me.X_v_A.Location = New System.Drawing.Point(409, 60)
        Me.X_v_A.Name = "X_v_A"
        Me.X_v_A.ReadOnly = True
        Me.X_v_A.Size = New System.Drawing.Size(56, 20)
        Me.X_v_A.TabIndex = 15
        Me.X_v_A.TabStop = False
        Me.X_v_A.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'X_s_B
        '
        Me.X_s_B.BackColor = System.Drawing.Color.White
        Me.X_s_B.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.X_s_B.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.X_s_B.ForeColor = System.Drawing.Color.MediumBlue
        Me.X_s_B.Location = New System.Drawing.Point(350, 83)
        Me.X_s_B.Name = "X_s_B"
        Me.X_s_B.ReadOnly = True
        Me.X_s_B.Size = New System.Drawing.Size(58, 20)
        Me.X_s_B.TabIndex = 15
        Me.X_s_B.TabStop = False
        Me.X_s_B.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'X_v_D
        '
        Me.X_v_D.BackColor = System.Drawing.Color.White
        Me.X_v_D.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.X_v_D.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.X_v_D.ForeColor = System.Drawing.Color.MediumBlue
        Me.X_v_D.Location = New System.Drawing.Point(409, 129)
        Me.X_v_D.Name = "X_v_D"
        Me.X_v_D.ReadOnly = True
        Me.X_v_D.Size = New System.Drawing.Size(56, 20)
        Me.X_v_D.TabIndex = 15
        Me.X_v_D.TabStop = False
        Me.X_v_D.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'X_v_C
        '
        Me.X_v_C.BackColor = System.Drawing.Color.White
        Me.X_v_C.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.X_v_C.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.X_v_C.ForeColor = System.Drawing.Color.MediumBlue
        Me.X_v_C.Location = New System.Drawing.Point(409, 106)
        Me.X_v_C.Name = "X_v_C"
        Me.X_v_C.ReadOnly = True
        Me.X_v_C.Size = New System.Drawing.Size(56, 20)
        Me.X_v_C.TabIndex = 15
        Me.X_v_C.TabStop = False
        Me.X_v_C.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'X_podb_D
        '
        Me.X_podb_D.BackColor = System.Drawing.Color.White
        Me.X_podb_D.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.X_podb_D.ForeColor = System.Drawing.Color.Black
        Me.X_podb_D.Location = New System.Drawing.Point(302, 131)
        Me.X_podb_D.Name = "X_podb_D"
        Me.X_podb_D.Size = New System.Drawing.Size(48, 20)
        Me.X_podb_D.TabIndex = 30
        Me.X_podb_D.Text = "Подбор"
        Me.X_podb_D.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.X_podb_D.UseVisualStyleBackColor = False
        '
        'Label203
        '
        Me.Label203.BackColor = System.Drawing.Color.Transparent
        Me.Label203.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label203.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label203.Location = New System.Drawing.Point(466, 30)
        Me.Label203.Name = "Label203"
        Me.Label203.Size = New System.Drawing.Size(60, 28)
        Me.Label203.TabIndex = 17
        Me.Label203.Text = "Дин. давл. [Па]"
        Me.Label203.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label196
        '
        Me.Label196.BackColor = System.Drawing.Color.Transparent
        Me.Label196.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label196.ForeColor = System.Drawing.Color.Black
        Me.Label196.Location = New System.Drawing.Point(8, 33)
        Me.Label196.Name = "Label196"
        Me.Label196.Size = New System.Drawing.Size(60, 20)
        Me.Label196.TabIndex = 14
        Me.Label196.Text = "Темпер. t= "
        Me.Label196.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'X_t
        '
        Me.X_t.BackColor = System.Drawing.Color.WhiteSmoke
        Me.X_t.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.X_t.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.X_t.ForeColor = System.Drawing.Color.MediumBlue
        Me.X_t.Location = New System.Drawing.Point(70, 34)
        Me.X_t.MaxLength = 4
        Me.X_t.Name = "X_t"
        Me.X_t.Size = New System.Drawing.Size(48, 20)
        Me.X_t.TabIndex = 16
        Me.X_t.Tag = "0123456789,-"
        Me.X_t.Text = "20"
        Me.X_t.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label197
        '
        Me.Label197.BackColor = System.Drawing.Color.Transparent
        Me.Label197.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label197.Location = New System.Drawing.Point(116, 32)
        Me.Label197.Name = "Label197"
        Me.Label197.Size = New System.Drawing.Size(22, 24)
        Me.Label197.TabIndex = 13
        Me.Label197.Text = "°C"
        Me.Label197.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'X_vmax
        '
        Me.X_vmax.BackColor = System.Drawing.Color.WhiteSmoke
        Me.X_vmax.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.X_vmax.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.X_vmax.ForeColor = System.Drawing.Color.MediumBlue
        Me.X_vmax.Location = New System.Drawing.Point(70, 58)
        Me.X_vmax.MaxLength = 4
        Me.X_vmax.Name = "X_vmax"
        Me.X_vmax.Size = New System.Drawing.Size(34, 21)
        Me.X_vmax.TabIndex = 17
        Me.X_vmax.Tag = "0123456789,"
        Me.X_vmax.Text = "4"
        Me.X_vmax.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label199
        '
        Me.Label199.BackColor = System.Drawing.Color.Transparent
        Me.Label199.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label199.ForeColor = System.Drawing.Color.Black
        Me.Label199.Location = New System.Drawing.Point(2, 54)
        Me.Label199.Name = "Label199"
        Me.Label199.Size = New System.Drawing.Size(68, 28)
        Me.Label199.TabIndex = 11
        Me.Label199.Text = "Ограничить скорость V ="
        Me.Label199.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label198
        '
        Me.Label198.BackColor = System.Drawing.Color.Transparent
        Me.Label198.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label198.Location = New System.Drawing.Point(104, 59)
        Me.Label198.Name = "Label198"
        Me.Label198.Size = New System.Drawing.Size(34, 20)
        Me.Label198.TabIndex = 8
        Me.Label198.Text = "м/c"
        Me.Label198.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'X_kms_N_AB
        '
        Me.X_kms_N_AB.BackColor = System.Drawing.Color.White
        Me.X_kms_N_AB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.X_kms_N_AB.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.X_kms_N_AB.ForeColor = System.Drawing.Color.MediumBlue
        Me.X_kms_N_AB.Location = New System.Drawing.Point(428, 186)
        Me.X_kms_N_AB.Name = "X_kms_N_AB"
        Me.X_kms_N_AB.ReadOnly = True
        Me.X_kms_N_AB.Size = New System.Drawing.Size(48, 20)
        Me.X_kms_N_AB.TabIndex = 15
        Me.X_kms_N_AB.TabStop = False
        Me.X_kms_N_AB.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'X_kms_N_AC
        '
        Me.X_kms_N_AC.BackColor = System.Drawing.Color.White
        Me.X_kms_N_AC.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.X_kms_N_AC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.X_kms_N_AC.ForeColor = System.Drawing.Color.MediumBlue
        Me.X_kms_N_AC.Location = New System.Drawing.Point(428, 208)
        Me.X_kms_N_AC.Name = "X_kms_N_AC"
        Me.X_kms_N_AC.ReadOnly = True
        Me.X_kms_N_AC.Size = New System.Drawing.Size(48, 20)
        Me.X_kms_N_AC.TabIndex = 15
        Me.X_kms_N_AC.TabStop = False
        Me.X_kms_N_AC.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'X_kms_N_AD
        '
        Me.X_kms_N_AD.BackColor = System.Drawing.Color.White
        Me.X_kms_N_AD.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.X_kms_N_AD.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.X_kms_N_AD.ForeColor = System.Drawing.Color.MediumBlue
        Me.X_kms_N_AD.Location = New System.Drawing.Point(428, 230)
        Me.X_kms_N_AD.Name = "X_kms_N_AD"
        Me.X_kms_N_AD.ReadOnly = True
        Me.X_kms_N_AD.Size = New System.Drawing.Size(48, 20)
        Me.X_kms_N_AD.TabIndex = 15
        Me.X_kms_N_AD.TabStop = False
        Me.X_kms_N_AD.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label214
        '
        Me.Label214.BackColor = System.Drawing.Color.Transparent
        Me.Label214.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label214.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label214.Location = New System.Drawing.Point(334, 160)
        Me.Label214.Name = "Label214"
        Me.Label214.Size = New System.Drawing.Size(94, 26)
        Me.Label214.TabIndex = 44
        Me.Label214.Text = "Нагнетание (раздел. потоков)"
        Me.Label214.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label215
        '
        Me.Label215.BackColor = System.Drawing.Color.Transparent
        Me.Label215.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label215.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label215.Location = New System.Drawing.Point(428, 160)
        Me.Label215.Name = "Label215"
        Me.Label215.Size = New System.Drawing.Size(48, 26)
        Me.Label215.TabIndex = 44
        Me.Label215.Text = "КМС"
        Me.Label215.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label216
        '
        Me.Label216.BackColor = System.Drawing.Color.Transparent
        Me.Label216.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label216.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label216.Location = New System.Drawing.Point(477, 160)
        Me.Label216.Name = "Label216"
        Me.Label216.Size = New System.Drawing.Size(48, 26)
        Me.Label216.TabIndex = 44
        Me.Label216.Text = "Потери ΔP [Па]"
        Me.Label216.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'X_mes_N_AC
        '
        Me.X_mes_N_AC.BackColor = System.Drawing.Color.White
        Me.X_mes_N_AC.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.X_mes_N_AC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.X_mes_N_AC.ForeColor = System.Drawing.Color.MediumBlue
        Me.X_mes_N_AC.Location = New System.Drawing.Point(477, 208)
        Me.X_mes_N_AC.Name = "X_mes_N_AC"
        Me.X_mes_N_AC.ReadOnly = True
        Me.X_mes_N_AC.Size = New System.Drawing.Size(48, 20)
        Me.X_mes_N_AC.TabIndex = 15
        Me.X_mes_N_AC.TabStop = False
        Me.X_mes_N_AC.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'X_mes_N_AD
        '
        Me.X_mes_N_AD.BackColor = System.Drawing.Color.White
        Me.X_mes_N_AD.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.X_mes_N_AD.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.X_mes_N_AD.ForeColor = System.Drawing.Color.MediumBlue
        Me.X_mes_N_AD.Location = New System.Drawing.Point(477, 230)
        Me.X_mes_N_AD.Name = "X_mes_N_AD"
        Me.X_mes_N_AD.ReadOnly = True
        Me.X_mes_N_AD.Size = New System.Drawing.Size(48, 20)
        Me.X_mes_N_AD.TabIndex = 15
        Me.X_mes_N_AD.TabStop = False
        Me.X_mes_N_AD.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'X_mes_N_AB
        '
        Me.X_mes_N_AB.BackColor = System.Drawing.Color.White
        Me.X_mes_N_AB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.X_mes_N_AB.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.X_mes_N_AB.ForeColor = System.Drawing.Color.MediumBlue
        Me.X_mes_N_AB.Location = New System.Drawing.Point(477, 186)
        Me.X_mes_N_AB.Name = "X_mes_N_AB"
        Me.X_mes_N_AB.ReadOnly = True
        Me.X_mes_N_AB.Size = New System.Drawing.Size(48, 20)
        Me.X_mes_N_AB.TabIndex = 15
        Me.X_mes_N_AB.TabStop = False
        Me.X_mes_N_AB.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'X_kms_V_AC
        '
        Me.X_kms_V_AC.BackColor = System.Drawing.Color.White
        Me.X_kms_V_AC.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.X_kms_V_AC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.X_kms_V_AC.ForeColor = System.Drawing.Color.MediumBlue
        Me.X_kms_V_AC.Location = New System.Drawing.Point(428, 298)
        Me.X_kms_V_AC.Name = "X_kms_V_AC"
        Me.X_kms_V_AC.ReadOnly = True
        Me.X_kms_V_AC.Size = New System.Drawing.Size(48, 20)
        Me.X_kms_V_AC.TabIndex = 15
        Me.X_kms_V_AC.TabStop = False
        Me.X_kms_V_AC.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'X_mes_V_AB
        '
        Me.X_mes_V_AB.BackColor = System.Drawing.Color.White
        Me.X_mes_V_AB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.X_mes_V_AB.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.X_mes_V_AB.ForeColor = System.Drawing.Color.MediumBlue
        Me.X_mes_V_AB.Location = New System.Drawing.Point(477, 276)
        Me.X_mes_V_AB.Name = "X_mes_V_AB"
        Me.X_mes_V_AB.ReadOnly = True
        Me.X_mes_V_AB.Size = New System.Drawing.Size(48, 20)
        Me.X_mes_V_AB.TabIndex = 15
        Me.X_mes_V_AB.TabStop = False
        Me.X_mes_V_AB.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'X_mes_V_AD
        '
        Me.X_mes_V_AD.BackColor = System.Drawing.Color.White
        Me.X_mes_V_AD.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.X_mes_V_AD.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.X_mes_V_AD.ForeColor = System.Drawing.Color.MediumBlue
        Me.X_mes_V_AD.Location = New System.Drawing.Point(477, 320)
        Me.X_mes_V_AD.Name = "X_mes_V_AD"
        Me.X_mes_V_AD.ReadOnly = True
        Me.X_mes_V_AD.Size = New System.Drawing.Size(48, 20)
        Me.X_mes_V_AD.TabIndex = 15
        Me.X_mes_V_AD.TabStop = False
        Me.X_mes_V_AD.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'X_mes_V_AC
        '
        Me.X_mes_V_AC.BackColor = System.Drawing.Color.White
        Me.X_mes_V_AC.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.X_mes_V_AC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.X_mes_V_AC.ForeColor = System.Drawing.Color.MediumBlue
        Me.X_mes_V_AC.Location = New System.Drawing.Point(477, 298)
        Me.X_mes_V_AC.Name = "X_mes_V_AC"
        Me.X_mes_V_AC.ReadOnly = True
        Me.X_mes_V_AC.Size = New System.Drawing.Size(48, 20)
        Me.X_mes_V_AC.TabIndex = 15
        Me.X_mes_V_AC.TabStop = False
        Me.X_mes_V_AC.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'X_kms_V_AD
        '
        Me.X_kms_V_AD.BackColor = System.Drawing.Color.White
        Me.X_kms_V_AD.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.X_kms_V_AD.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.X_kms_V_AD.ForeColor = System.Drawing.Color.MediumBlue
        Me.X_kms_V_AD.Location = New System.Drawing.Point(428, 320)
        Me.X_kms_V_AD.Name = "X_kms_V_AD"
        Me.X_kms_V_AD.ReadOnly = True
        Me.X_kms_V_AD.Size = New System.Drawing.Size(48, 20)
        Me.X_kms_V_AD.TabIndex = 15
        Me.X_kms_V_AD.TabStop = False
        Me.X_kms_V_AD.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'X_kms_V_AB
        '
        Me.X_kms_V_AB.BackColor = System.Drawing.Color.White
        Me.X_kms_V_AB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.X_kms_V_AB.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.X_kms_V_AB.ForeColor = System.Drawing.Color.MediumBlue
        Me.X_kms_V_AB.Location = New System.Drawing.Point(428, 276)
        Me.X_kms_V_AB.Name = "X_kms_V_AB"
        Me.X_kms_V_AB.ReadOnly = True
        Me.X_kms_V_AB.Size = New System.Drawing.Size(48, 20)
        Me.X_kms_V_AB.TabIndex = 15
        Me.X_kms_V_AB.TabStop = False
        Me.X_kms_V_AB.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label217
        '
        Me.Label217.BackColor = System.Drawing.Color.Transparent
        Me.Label217.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label217.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label217.Location = New System.Drawing.Point(477, 250)
        Me.Label217.Name = "Label217"
        Me.Label217.Size = New System.Drawing.Size(48, 26)
        Me.Label217.TabIndex = 44
        Me.Label217.Text = "Потери ΔP [Па]"
        Me.Label217.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label218
        '
        Me.Label218.BackColor = System.Drawing.Color.Transparent
        Me.Label218.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label218.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label218.Location = New System.Drawing.Point(428, 250)
        Me.Label218.Name = "Label218"
        Me.Label218.Size = New System.Drawing.Size(48, 26)
        Me.Label218.TabIndex = 44
        Me.Label218.Text = "КМС"
        Me.Label218.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label219
        '
        Me.Label219.BackColor = System.Drawing.Color.Transparent
        Me.Label219.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label219.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label219.Location = New System.Drawing.Point(334, 250)
        Me.Label219.Name = "Label219"
        Me.Label219.Size = New System.Drawing.Size(94, 26)
        Me.Label219.TabIndex = 44
        Me.Label219.Text = "Всасывание (слиян. потоков)"
        Me.Label219.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'X_ras_N_AC
        '
        Me.X_ras_N_AC.BackColor = System.Drawing.Color.White
        Me.X_ras_N_AC.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.X_ras_N_AC.ForeColor = System.Drawing.Color.Black
        Me.X_ras_N_AC.Location = New System.Drawing.Point(334, 208)
        Me.X_ras_N_AC.Name = "X_ras_N_AC"
        Me.X_ras_N_AC.Size = New System.Drawing.Size(94, 20)
        Me.X_ras_N_AC.TabIndex = 33
        Me.X_ras_N_AC.Text = "Ответвл A => C"
        Me.X_ras_N_AC.UseVisualStyleBackColor = False
        '
        'X_ras_N_AD
        '
        Me.X_ras_N_AD.BackColor = System.Drawing.Color.White
        Me.X_ras_N_AD.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.X_ras_N_AD.ForeColor = System.Drawing.Color.Black
        Me.X_ras_N_AD.Location = New System.Drawing.Point(334, 230)
        Me.X_ras_N_AD.Name = "X_ras_N_AD"
        Me.X_ras_N_AD.Size = New System.Drawing.Size(94, 20)
        Me.X_ras_N_AD.TabIndex = 34
        Me.X_ras_N_AD.Text = "Ответвл A => D"
        Me.X_ras_N_AD.UseVisualStyleBackColor = False
        '
        'X_ras_V_AD
        '
        Me.X_ras_V_AD.BackColor = System.Drawing.Color.White
        Me.X_ras_V_AD.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.X_ras_V_AD.ForeColor = System.Drawing.Color.Black
        Me.X_ras_V_AD.Location = New System.Drawing.Point(334, 320)
        Me.X_ras_V_AD.Name = "X_ras_V_AD"
        Me.X_ras_V_AD.Size = New System.Drawing.Size(94, 20)
        Me.X_ras_V_AD.TabIndex = 37
        Me.X_ras_V_AD.Text = "Ответвл D => A"
        Me.X_ras_V_AD.UseVisualStyleBackColor = False
        '
        'X_ras_V_AB
        '
        Me.X_ras_V_AB.BackColor = System.Drawing.Color.White
        Me.X_ras_V_AB.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.X_ras_V_AB.ForeColor = System.Drawing.Color.Black
        Me.X_ras_V_AB.Location = New System.Drawing.Point(334, 276)
        Me.X_ras_V_AB.Name = "X_ras_V_AB"
        Me.X_ras_V_AB.Size = New System.Drawing.Size(94, 20)
        Me.X_ras_V_AB.TabIndex = 35
        Me.X_ras_V_AB.Text = "Проток B => A"
        Me.X_ras_V_AB.UseVisualStyleBackColor = False
        '
        'X_ras_V_AC
        '
        Me.X_ras_V_AC.BackColor = System.Drawing.Color.White
        Me.X_ras_V_AC.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.X_ras_V_AC.ForeColor = System.Drawing.Color.Black
        Me.X_ras_V_AC.Location = New System.Drawing.Point(334, 298)
        Me.X_ras_V_AC.Name = "X_ras_V_AC"
        Me.X_ras_V_AC.Size = New System.Drawing.Size(94, 20)
        Me.X_ras_V_AC.TabIndex = 36
        Me.X_ras_V_AC.Text = "Ответвл C => A"
        Me.X_ras_V_AC.UseVisualStyleBackColor = False
        '
        'Podgot8
        '
        Me.Podgot8.BackColor = System.Drawing.Color.White
        Me.Podgot8.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Podgot8.ForeColor = System.Drawing.Color.Black
        Me.Podgot8.Location = New System.Drawing.Point(6, 112)
        Me.Podgot8.Name = "Podgot8"
        Me.Podgot8.Size = New System.Drawing.Size(119, 36)
        Me.Podgot8.TabIndex = 31
        Me.Podgot8.Text = "Подготовка и проверка исходных данных"
        Me.Podgot8.UseVisualStyleBackColor = False
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.BackColor = System.Drawing.Color.Transparent
        Me.Label78.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label78.ForeColor = System.Drawing.Color.Black
        Me.Label78.Location = New System.Drawing.Point(117, 88)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(17, 16)
        Me.Label78.TabIndex = 69
        Me.Label78.Text = "м"
        Me.Label78.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label77
        '
        Me.Label77.BackColor = System.Drawing.Color.Transparent
        Me.Label77.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label77.ForeColor = System.Drawing.Color.Black
        Me.Label77.Location = New System.Drawing.Point(0, 78)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(71, 32)
        Me.Label77.TabIndex = 70
        Me.Label77.Text = "Отметка над уровнем моря"
        Me.Label77.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ToolTip1
        '
        Me.ToolTip1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ToolTip1.ForeColor = System.Drawing.Color.Black
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.ToolTipTitle = "Подсказка"
        '
        'VSN
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.VibEl)
        Me.Controls.Add(Me.RasEl)
        Me.Name = "VSN"
        Me.Size = New System.Drawing.Size(1080, 412)
        Me.VibEl.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox21.ResumeLayout(False)
        Me.GroupBox22.ResumeLayout(False)
        Me.GroupBox23.ResumeLayout(False)
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox12.ResumeLayout(False)
        Me.RasEl.ResumeLayout(False)
        Me.RasEl.PerformLayout()
        Me.GroupBox49.ResumeLayout(False)
        Me.GroupBox50.ResumeLayout(False)
        Me.GroupBox48.ResumeLayout(False)
        Me.GroupBox48.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
