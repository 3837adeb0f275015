<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class kalor
    Inherits System.Windows.Forms.UserControl

    'kalor overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(kalor))
        Me.GroupBox51 = New System.Windows.Forms.GroupBox
        Me.Label35 = New System.Windows.Forms.Label
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.raschet = New System.Windows.Forms.Button
        Me.GroupBox52 = New System.Windows.Forms.GroupBox
        Me.GroupBox53 = New System.Windows.Forms.GroupBox
        Me.KAL_G_su = New System.Windows.Forms.TextBox
        Me.Label227 = New System.Windows.Forms.Label
        Me.Label228 = New System.Windows.Forms.Label
        Me.Label229 = New System.Windows.Forms.Label
        Me.Label230 = New System.Windows.Forms.Label
        Me.Label231 = New System.Windows.Forms.Label
        Me.KAL_tg_su = New System.Windows.Forms.TextBox
        Me.KAL_th_su = New System.Windows.Forms.TextBox
        Me.Label232 = New System.Windows.Forms.Label
        Me.Label239 = New System.Windows.Forms.Label
        Me.GroupBox54 = New System.Windows.Forms.GroupBox
        Me.KAL_G_ts = New System.Windows.Forms.TextBox
        Me.Label233 = New System.Windows.Forms.Label
        Me.Label234 = New System.Windows.Forms.Label
        Me.Label235 = New System.Windows.Forms.Label
        Me.Label236 = New System.Windows.Forms.Label
        Me.Label237 = New System.Windows.Forms.Label
        Me.KAL_tg_ts = New System.Windows.Forms.TextBox
        Me.KAL_th_ts = New System.Windows.Forms.TextBox
        Me.Label238 = New System.Windows.Forms.Label
        Me.Label240 = New System.Windows.Forms.Label
        Me.Label241 = New System.Windows.Forms.Label
        Me.KAL_diam = New System.Windows.Forms.TextBox
        Me.GroupBox55 = New System.Windows.Forms.GroupBox
        Me.Label212 = New System.Windows.Forms.Label
        Me.KAL_L = New System.Windows.Forms.TextBox
        Me.Label213 = New System.Windows.Forms.Label
        Me.Label223 = New System.Windows.Forms.Label
        Me.Label222 = New System.Windows.Forms.Label
        Me.Label220 = New System.Windows.Forms.Label
        Me.KAL_tv = New System.Windows.Forms.TextBox
        Me.KAL_tn = New System.Windows.Forms.TextBox
        Me.Label221 = New System.Windows.Forms.Label
        Me.Label224 = New System.Windows.Forms.Label
        Me.Label225 = New System.Windows.Forms.Label
        Me.Label226 = New System.Windows.Forms.Label
        Me.KAL_Q = New System.Windows.Forms.TextBox
        Me.Label242 = New System.Windows.Forms.Label
        Me.GroupBox51.SuspendLayout()
        Me.GroupBox52.SuspendLayout()
        Me.GroupBox53.SuspendLayout()
        Me.GroupBox54.SuspendLayout()
        Me.GroupBox55.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox51
        '
        Me.GroupBox51.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox51.Controls.Add(Me.Label35)
        Me.GroupBox51.Controls.Add(Me.raschet)
        Me.GroupBox51.Controls.Add(Me.GroupBox52)
        Me.GroupBox51.Controls.Add(Me.GroupBox55)
        Me.GroupBox51.Controls.Add(Me.Label242)
        Me.GroupBox51.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GroupBox51.ForeColor = System.Drawing.Color.Black
        Me.GroupBox51.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox51.Name = "GroupBox51"
        Me.GroupBox51.Size = New System.Drawing.Size(487, 290)
        Me.GroupBox51.TabIndex = 80
        Me.GroupBox51.TabStop = False
        Me.GroupBox51.Text = "Расчет тепловой нагрузки калорифера"
        '
        'Label35
        '
        Me.Label35.BackColor = System.Drawing.Color.Transparent
        Me.Label35.ImageIndex = 0
        Me.Label35.ImageList = Me.ImageList1
        Me.Label35.Location = New System.Drawing.Point(188, 19)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(269, 88)
        Me.Label35.TabIndex = 78
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.White
        Me.ImageList1.Images.SetKeyName(0, "kall.bmp")
        '
        'raschet
        '
        Me.raschet.BackColor = System.Drawing.Color.Transparent
        Me.raschet.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.raschet.ForeColor = System.Drawing.Color.Black
        Me.raschet.Location = New System.Drawing.Point(14, 228)
        Me.raschet.Name = "raschet"
        Me.raschet.Size = New System.Drawing.Size(140, 24)
        Me.raschet.TabIndex = 7
        Me.raschet.Text = "Расчет"
        Me.raschet.UseVisualStyleBackColor = False
        '
        'GroupBox52
        '
        Me.GroupBox52.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox52.Controls.Add(Me.GroupBox53)
        Me.GroupBox52.Controls.Add(Me.GroupBox54)
        Me.GroupBox52.Controls.Add(Me.Label241)
        Me.GroupBox52.Controls.Add(Me.KAL_diam)
        Me.GroupBox52.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GroupBox52.ForeColor = System.Drawing.Color.Black
        Me.GroupBox52.Location = New System.Drawing.Point(164, 109)
        Me.GroupBox52.Name = "GroupBox52"
        Me.GroupBox52.Size = New System.Drawing.Size(312, 168)
        Me.GroupBox52.TabIndex = 77
        Me.GroupBox52.TabStop = False
        Me.GroupBox52.Text = "Вода"
        '
        'GroupBox53
        '
        Me.GroupBox53.Controls.Add(Me.KAL_G_su)
        Me.GroupBox53.Controls.Add(Me.Label227)
        Me.GroupBox53.Controls.Add(Me.Label228)
        Me.GroupBox53.Controls.Add(Me.Label229)
        Me.GroupBox53.Controls.Add(Me.Label230)
        Me.GroupBox53.Controls.Add(Me.Label231)
        Me.GroupBox53.Controls.Add(Me.KAL_tg_su)
        Me.GroupBox53.Controls.Add(Me.KAL_th_su)
        Me.GroupBox53.Controls.Add(Me.Label232)
        Me.GroupBox53.Controls.Add(Me.Label239)
        Me.GroupBox53.ForeColor = System.Drawing.Color.Black
        Me.GroupBox53.Location = New System.Drawing.Point(8, 12)
        Me.GroupBox53.Name = "GroupBox53"
        Me.GroupBox53.Size = New System.Drawing.Size(144, 124)
        Me.GroupBox53.TabIndex = 71
        Me.GroupBox53.TabStop = False
        Me.GroupBox53.Text = "Смесительный узел"
        '
        'KAL_G_su
        '
        Me.KAL_G_su.BackColor = System.Drawing.Color.White
        Me.KAL_G_su.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.KAL_G_su.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.KAL_G_su.ForeColor = System.Drawing.Color.MediumBlue
        Me.KAL_G_su.Location = New System.Drawing.Point(28, 92)
        Me.KAL_G_su.MaxLength = 10
        Me.KAL_G_su.Name = "KAL_G_su"
        Me.KAL_G_su.ReadOnly = True
        Me.KAL_G_su.Size = New System.Drawing.Size(84, 26)
        Me.KAL_G_su.TabIndex = 47
        Me.KAL_G_su.TabStop = False
        Me.KAL_G_su.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label227
        '
        Me.Label227.AutoSize = True
        Me.Label227.BackColor = System.Drawing.Color.Transparent
        Me.Label227.ForeColor = System.Drawing.Color.Black
        Me.Label227.Location = New System.Drawing.Point(4, 96)
        Me.Label227.Name = "Label227"
        Me.Label227.Size = New System.Drawing.Size(21, 13)
        Me.Label227.TabIndex = 58
        Me.Label227.Text = "G="
        '
        'Label228
        '
        Me.Label228.AutoSize = True
        Me.Label228.BackColor = System.Drawing.Color.Transparent
        Me.Label228.ForeColor = System.Drawing.Color.Black
        Me.Label228.Location = New System.Drawing.Point(113, 96)
        Me.Label228.Name = "Label228"
        Me.Label228.Size = New System.Drawing.Size(28, 13)
        Me.Label228.TabIndex = 58
        Me.Label228.Text = "кг/ч"
        '
        'Label229
        '
        Me.Label229.AutoSize = True
        Me.Label229.BackColor = System.Drawing.Color.Transparent
        Me.Label229.ForeColor = System.Drawing.Color.Black
        Me.Label229.Location = New System.Drawing.Point(100, 56)
        Me.Label229.Name = "Label229"
        Me.Label229.Size = New System.Drawing.Size(18, 13)
        Me.Label229.TabIndex = 58
        Me.Label229.Text = "°C"
        '
        'Label230
        '
        Me.Label230.AutoSize = True
        Me.Label230.BackColor = System.Drawing.Color.Transparent
        Me.Label230.ForeColor = System.Drawing.Color.Black
        Me.Label230.Location = New System.Drawing.Point(100, 32)
        Me.Label230.Name = "Label230"
        Me.Label230.Size = New System.Drawing.Size(18, 13)
        Me.Label230.TabIndex = 58
        Me.Label230.Text = "°C"
        '
        'Label231
        '
        Me.Label231.AutoSize = True
        Me.Label231.BackColor = System.Drawing.Color.Transparent
        Me.Label231.ForeColor = System.Drawing.Color.Black
        Me.Label231.Location = New System.Drawing.Point(24, 32)
        Me.Label231.Name = "Label231"
        Me.Label231.Size = New System.Drawing.Size(21, 13)
        Me.Label231.TabIndex = 58
        Me.Label231.Text = "tх="
        '
        'KAL_tg_su
        '
        Me.KAL_tg_su.BackColor = System.Drawing.Color.SeaShell
        Me.KAL_tg_su.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.KAL_tg_su.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.KAL_tg_su.ForeColor = System.Drawing.Color.MediumBlue
        Me.KAL_tg_su.Location = New System.Drawing.Point(56, 52)
        Me.KAL_tg_su.MaxLength = 4
        Me.KAL_tg_su.Name = "KAL_tg_su"
        Me.KAL_tg_su.Size = New System.Drawing.Size(44, 22)
        Me.KAL_tg_su.TabIndex = 4
        Me.KAL_tg_su.Tag = "0123456789,-"
        Me.KAL_tg_su.Text = "80"
        Me.KAL_tg_su.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'KAL_th_su
        '
        Me.KAL_th_su.BackColor = System.Drawing.Color.Azure
        Me.KAL_th_su.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.KAL_th_su.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.KAL_th_su.ForeColor = System.Drawing.Color.MediumBlue
        Me.KAL_th_su.Location = New System.Drawing.Point(56, 28)
        Me.KAL_th_su.MaxLength = 4
        Me.KAL_th_su.Name = "KAL_th_su"
        Me.KAL_th_su.Size = New System.Drawing.Size(44, 22)
        Me.KAL_th_su.TabIndex = 3
        Me.KAL_th_su.Tag = "0123456789,-"
        Me.KAL_th_su.Text = "70"
        Me.KAL_th_su.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label232
        '
        Me.Label232.AutoSize = True
        Me.Label232.BackColor = System.Drawing.Color.Transparent
        Me.Label232.ForeColor = System.Drawing.Color.Black
        Me.Label232.Location = New System.Drawing.Point(24, 56)
        Me.Label232.Name = "Label232"
        Me.Label232.Size = New System.Drawing.Size(21, 13)
        Me.Label232.TabIndex = 58
        Me.Label232.Text = "tг="
        '
        'Label239
        '
        Me.Label239.AutoSize = True
        Me.Label239.BackColor = System.Drawing.Color.Transparent
        Me.Label239.ForeColor = System.Drawing.Color.Black
        Me.Label239.Location = New System.Drawing.Point(4, 76)
        Me.Label239.Name = "Label239"
        Me.Label239.Size = New System.Drawing.Size(132, 13)
        Me.Label239.TabIndex = 58
        Me.Label239.Text = "Циркуляционный расход"
        Me.Label239.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox54
        '
        Me.GroupBox54.Controls.Add(Me.KAL_G_ts)
        Me.GroupBox54.Controls.Add(Me.Label233)
        Me.GroupBox54.Controls.Add(Me.Label234)
        Me.GroupBox54.Controls.Add(Me.Label235)
        Me.GroupBox54.Controls.Add(Me.Label236)
        Me.GroupBox54.Controls.Add(Me.Label237)
        Me.GroupBox54.Controls.Add(Me.KAL_tg_ts)
        Me.GroupBox54.Controls.Add(Me.KAL_th_ts)
        Me.GroupBox54.Controls.Add(Me.Label238)
        Me.GroupBox54.Controls.Add(Me.Label240)
        Me.GroupBox54.ForeColor = System.Drawing.Color.Black
        Me.GroupBox54.Location = New System.Drawing.Point(160, 12)
        Me.GroupBox54.Name = "GroupBox54"
        Me.GroupBox54.Size = New System.Drawing.Size(144, 124)
        Me.GroupBox54.TabIndex = 71
        Me.GroupBox54.TabStop = False
        Me.GroupBox54.Text = "Система теплоснабжения"
        '
        'KAL_G_ts
        '
        Me.KAL_G_ts.BackColor = System.Drawing.Color.White
        Me.KAL_G_ts.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.KAL_G_ts.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.KAL_G_ts.ForeColor = System.Drawing.Color.MediumBlue
        Me.KAL_G_ts.Location = New System.Drawing.Point(32, 92)
        Me.KAL_G_ts.MaxLength = 10
        Me.KAL_G_ts.Name = "KAL_G_ts"
        Me.KAL_G_ts.ReadOnly = True
        Me.KAL_G_ts.Size = New System.Drawing.Size(80, 26)
        Me.KAL_G_ts.TabIndex = 47
        Me.KAL_G_ts.TabStop = False
        Me.KAL_G_ts.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label233
        '
        Me.Label233.AutoSize = True
        Me.Label233.BackColor = System.Drawing.Color.Transparent
        Me.Label233.ForeColor = System.Drawing.Color.Black
        Me.Label233.Location = New System.Drawing.Point(7, 96)
        Me.Label233.Name = "Label233"
        Me.Label233.Size = New System.Drawing.Size(21, 13)
        Me.Label233.TabIndex = 58
        Me.Label233.Text = "G="
        '
        'Label234
        '
        Me.Label234.AutoSize = True
        Me.Label234.BackColor = System.Drawing.Color.Transparent
        Me.Label234.ForeColor = System.Drawing.Color.Black
        Me.Label234.Location = New System.Drawing.Point(113, 96)
        Me.Label234.Name = "Label234"
        Me.Label234.Size = New System.Drawing.Size(28, 13)
        Me.Label234.TabIndex = 58
        Me.Label234.Text = "кг/ч"
        '
        'Label235
        '
        Me.Label235.AutoSize = True
        Me.Label235.BackColor = System.Drawing.Color.Transparent
        Me.Label235.ForeColor = System.Drawing.Color.Navy
        Me.Label235.Location = New System.Drawing.Point(100, 56)
        Me.Label235.Name = "Label235"
        Me.Label235.Size = New System.Drawing.Size(18, 13)
        Me.Label235.TabIndex = 58
        Me.Label235.Text = "°C"
        '
        'Label236
        '
        Me.Label236.AutoSize = True
        Me.Label236.BackColor = System.Drawing.Color.Transparent
        Me.Label236.ForeColor = System.Drawing.Color.Navy
        Me.Label236.Location = New System.Drawing.Point(100, 32)
        Me.Label236.Name = "Label236"
        Me.Label236.Size = New System.Drawing.Size(18, 13)
        Me.Label236.TabIndex = 58
        Me.Label236.Text = "°C"
        '
        'Label237
        '
        Me.Label237.AutoSize = True
        Me.Label237.BackColor = System.Drawing.Color.Transparent
        Me.Label237.ForeColor = System.Drawing.Color.Black
        Me.Label237.Location = New System.Drawing.Point(24, 32)
        Me.Label237.Name = "Label237"
        Me.Label237.Size = New System.Drawing.Size(21, 13)
        Me.Label237.TabIndex = 58
        Me.Label237.Text = "tх="
        '
        'KAL_tg_ts
        '
        Me.KAL_tg_ts.BackColor = System.Drawing.Color.SeaShell
        Me.KAL_tg_ts.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.KAL_tg_ts.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.KAL_tg_ts.ForeColor = System.Drawing.Color.MediumBlue
        Me.KAL_tg_ts.Location = New System.Drawing.Point(56, 52)
        Me.KAL_tg_ts.MaxLength = 4
        Me.KAL_tg_ts.Name = "KAL_tg_ts"
        Me.KAL_tg_ts.Size = New System.Drawing.Size(44, 22)
        Me.KAL_tg_ts.TabIndex = 6
        Me.KAL_tg_ts.Tag = "0123456789,-"
        Me.KAL_tg_ts.Text = "130"
        Me.KAL_tg_ts.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'KAL_th_ts
        '
        Me.KAL_th_ts.BackColor = System.Drawing.Color.Azure
        Me.KAL_th_ts.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.KAL_th_ts.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.KAL_th_ts.ForeColor = System.Drawing.Color.MediumBlue
        Me.KAL_th_ts.Location = New System.Drawing.Point(56, 28)
        Me.KAL_th_ts.MaxLength = 4
        Me.KAL_th_ts.Name = "KAL_th_ts"
        Me.KAL_th_ts.Size = New System.Drawing.Size(44, 22)
        Me.KAL_th_ts.TabIndex = 5
        Me.KAL_th_ts.Tag = "0123456789,-"
        Me.KAL_th_ts.Text = "70"
        Me.KAL_th_ts.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label238
        '
        Me.Label238.AutoSize = True
        Me.Label238.BackColor = System.Drawing.Color.Transparent
        Me.Label238.ForeColor = System.Drawing.Color.Black
        Me.Label238.Location = New System.Drawing.Point(24, 56)
        Me.Label238.Name = "Label238"
        Me.Label238.Size = New System.Drawing.Size(21, 13)
        Me.Label238.TabIndex = 58
        Me.Label238.Text = "tг="
        '
        'Label240
        '
        Me.Label240.AutoSize = True
        Me.Label240.BackColor = System.Drawing.Color.Transparent
        Me.Label240.ForeColor = System.Drawing.Color.Black
        Me.Label240.Location = New System.Drawing.Point(4, 76)
        Me.Label240.Name = "Label240"
        Me.Label240.Size = New System.Drawing.Size(132, 13)
        Me.Label240.TabIndex = 58
        Me.Label240.Text = "Циркуляционный расход"
        Me.Label240.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label241
        '
        Me.Label241.AutoSize = True
        Me.Label241.BackColor = System.Drawing.Color.Transparent
        Me.Label241.ForeColor = System.Drawing.Color.Black
        Me.Label241.Location = New System.Drawing.Point(9, 136)
        Me.Label241.Name = "Label241"
        Me.Label241.Size = New System.Drawing.Size(205, 26)
        Me.Label241.TabIndex = 58
        Me.Label241.Text = "Рекомендуемый диаметр подводящих" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "трубопроводов теплоснабжения [мм] ="
        Me.Label241.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'KAL_diam
        '
        Me.KAL_diam.BackColor = System.Drawing.Color.White
        Me.KAL_diam.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.KAL_diam.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.KAL_diam.ForeColor = System.Drawing.Color.MediumBlue
        Me.KAL_diam.Location = New System.Drawing.Point(229, 140)
        Me.KAL_diam.MaxLength = 10
        Me.KAL_diam.Name = "KAL_diam"
        Me.KAL_diam.ReadOnly = True
        Me.KAL_diam.Size = New System.Drawing.Size(71, 22)
        Me.KAL_diam.TabIndex = 47
        Me.KAL_diam.TabStop = False
        Me.KAL_diam.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox55
        '
        Me.GroupBox55.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox55.Controls.Add(Me.Label212)
        Me.GroupBox55.Controls.Add(Me.KAL_L)
        Me.GroupBox55.Controls.Add(Me.Label213)
        Me.GroupBox55.Controls.Add(Me.Label223)
        Me.GroupBox55.Controls.Add(Me.Label222)
        Me.GroupBox55.Controls.Add(Me.Label220)
        Me.GroupBox55.Controls.Add(Me.KAL_tv)
        Me.GroupBox55.Controls.Add(Me.KAL_tn)
        Me.GroupBox55.Controls.Add(Me.Label221)
        Me.GroupBox55.Controls.Add(Me.Label224)
        Me.GroupBox55.Controls.Add(Me.Label225)
        Me.GroupBox55.Controls.Add(Me.Label226)
        Me.GroupBox55.Controls.Add(Me.KAL_Q)
        Me.GroupBox55.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GroupBox55.ForeColor = System.Drawing.Color.Black
        Me.GroupBox55.Location = New System.Drawing.Point(11, 24)
        Me.GroupBox55.Name = "GroupBox55"
        Me.GroupBox55.Size = New System.Drawing.Size(144, 168)
        Me.GroupBox55.TabIndex = 76
        Me.GroupBox55.TabStop = False
        Me.GroupBox55.Text = "Воздух"
        '
        'Label212
        '
        Me.Label212.AutoSize = True
        Me.Label212.BackColor = System.Drawing.Color.Transparent
        Me.Label212.ForeColor = System.Drawing.Color.Black
        Me.Label212.Location = New System.Drawing.Point(28, 28)
        Me.Label212.Name = "Label212"
        Me.Label212.Size = New System.Drawing.Size(19, 13)
        Me.Label212.TabIndex = 58
        Me.Label212.Text = "L="
        '
        'KAL_L
        '
        Me.KAL_L.BackColor = System.Drawing.Color.WhiteSmoke
        Me.KAL_L.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.KAL_L.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.KAL_L.ForeColor = System.Drawing.Color.MediumBlue
        Me.KAL_L.Location = New System.Drawing.Point(48, 24)
        Me.KAL_L.MaxLength = 5
        Me.KAL_L.Name = "KAL_L"
        Me.KAL_L.Size = New System.Drawing.Size(56, 22)
        Me.KAL_L.TabIndex = 0
        Me.KAL_L.Tag = "0123456789,"
        Me.KAL_L.Text = "300"
        Me.KAL_L.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label213
        '
        Me.Label213.AutoSize = True
        Me.Label213.BackColor = System.Drawing.Color.Transparent
        Me.Label213.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label213.ForeColor = System.Drawing.Color.Black
        Me.Label213.Location = New System.Drawing.Point(104, 28)
        Me.Label213.Name = "Label213"
        Me.Label213.Size = New System.Drawing.Size(29, 15)
        Me.Label213.TabIndex = 58
        Me.Label213.Text = "м³/ч"
        '
        'Label223
        '
        Me.Label223.AutoSize = True
        Me.Label223.BackColor = System.Drawing.Color.Transparent
        Me.Label223.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label223.ForeColor = System.Drawing.Color.Black
        Me.Label223.Location = New System.Drawing.Point(104, 80)
        Me.Label223.Name = "Label223"
        Me.Label223.Size = New System.Drawing.Size(20, 15)
        Me.Label223.TabIndex = 58
        Me.Label223.Text = "°C"
        '
        'Label222
        '
        Me.Label222.AutoSize = True
        Me.Label222.BackColor = System.Drawing.Color.Transparent
        Me.Label222.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label222.ForeColor = System.Drawing.Color.Black
        Me.Label222.Location = New System.Drawing.Point(104, 56)
        Me.Label222.Name = "Label222"
        Me.Label222.Size = New System.Drawing.Size(20, 15)
        Me.Label222.TabIndex = 58
        Me.Label222.Text = "°C"
        '
        'Label220
        '
        Me.Label220.AutoSize = True
        Me.Label220.BackColor = System.Drawing.Color.Transparent
        Me.Label220.ForeColor = System.Drawing.Color.Black
        Me.Label220.Location = New System.Drawing.Point(20, 56)
        Me.Label220.Name = "Label220"
        Me.Label220.Size = New System.Drawing.Size(34, 13)
        Me.Label220.TabIndex = 58
        Me.Label220.Text = "tнар="
        '
        'KAL_tv
        '
        Me.KAL_tv.BackColor = System.Drawing.Color.SeaShell
        Me.KAL_tv.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.KAL_tv.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.KAL_tv.ForeColor = System.Drawing.Color.MediumBlue
        Me.KAL_tv.Location = New System.Drawing.Point(60, 76)
        Me.KAL_tv.MaxLength = 4
        Me.KAL_tv.Name = "KAL_tv"
        Me.KAL_tv.Size = New System.Drawing.Size(44, 22)
        Me.KAL_tv.TabIndex = 2
        Me.KAL_tv.Tag = "0123456789,-"
        Me.KAL_tv.Text = "20"
        Me.KAL_tv.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'KAL_tn
        '
        Me.KAL_tn.BackColor = System.Drawing.Color.Azure
        Me.KAL_tn.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.KAL_tn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.KAL_tn.ForeColor = System.Drawing.Color.MediumBlue
        Me.KAL_tn.Location = New System.Drawing.Point(60, 52)
        Me.KAL_tn.MaxLength = 4
        Me.KAL_tn.Name = "KAL_tn"
        Me.KAL_tn.Size = New System.Drawing.Size(44, 22)
        Me.KAL_tn.TabIndex = 1
        Me.KAL_tn.Tag = "0123456789,-"
        Me.KAL_tn.Text = "-28"
        Me.KAL_tn.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label221
        '
        Me.Label221.AutoSize = True
        Me.Label221.BackColor = System.Drawing.Color.Transparent
        Me.Label221.ForeColor = System.Drawing.Color.Black
        Me.Label221.Location = New System.Drawing.Point(24, 80)
        Me.Label221.Name = "Label221"
        Me.Label221.Size = New System.Drawing.Size(28, 13)
        Me.Label221.TabIndex = 58
        Me.Label221.Text = "tвн="
        '
        'Label224
        '
        Me.Label224.AutoSize = True
        Me.Label224.BackColor = System.Drawing.Color.Transparent
        Me.Label224.ForeColor = System.Drawing.Color.Black
        Me.Label224.Location = New System.Drawing.Point(36, 111)
        Me.Label224.Name = "Label224"
        Me.Label224.Size = New System.Drawing.Size(75, 13)
        Me.Label224.TabIndex = 58
        Me.Label224.Text = "Расход тепла"
        Me.Label224.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label225
        '
        Me.Label225.AutoSize = True
        Me.Label225.BackColor = System.Drawing.Color.Transparent
        Me.Label225.ForeColor = System.Drawing.Color.Black
        Me.Label225.Location = New System.Drawing.Point(11, 134)
        Me.Label225.Name = "Label225"
        Me.Label225.Size = New System.Drawing.Size(21, 13)
        Me.Label225.TabIndex = 58
        Me.Label225.Text = "Q="
        '
        'Label226
        '
        Me.Label226.AutoSize = True
        Me.Label226.BackColor = System.Drawing.Color.Transparent
        Me.Label226.ForeColor = System.Drawing.Color.Black
        Me.Label226.Location = New System.Drawing.Point(108, 135)
        Me.Label226.Name = "Label226"
        Me.Label226.Size = New System.Drawing.Size(25, 13)
        Me.Label226.TabIndex = 58
        Me.Label226.Text = "кВт"
        '
        'KAL_Q
        '
        Me.KAL_Q.BackColor = System.Drawing.Color.White
        Me.KAL_Q.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.KAL_Q.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.KAL_Q.ForeColor = System.Drawing.Color.MediumBlue
        Me.KAL_Q.Location = New System.Drawing.Point(36, 128)
        Me.KAL_Q.MaxLength = 10
        Me.KAL_Q.Name = "KAL_Q"
        Me.KAL_Q.ReadOnly = True
        Me.KAL_Q.Size = New System.Drawing.Size(72, 26)
        Me.KAL_Q.TabIndex = 47
        Me.KAL_Q.TabStop = False
        Me.KAL_Q.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label242
        '
        Me.Label242.BackColor = System.Drawing.Color.Transparent
        Me.Label242.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label242.ForeColor = System.Drawing.Color.Gray
        Me.Label242.Location = New System.Drawing.Point(18, 191)
        Me.Label242.Name = "Label242"
        Me.Label242.Size = New System.Drawing.Size(139, 38)
        Me.Label242.TabIndex = 74
        Me.Label242.Text = "Данные вводятся в поля выделенные цветом."
        Me.Label242.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'kalor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.GroupBox51)
        Me.Name = "kalor"
        Me.Size = New System.Drawing.Size(500, 300)
        Me.GroupBox51.ResumeLayout(False)
        Me.GroupBox52.ResumeLayout(False)
        Me.GroupBox52.PerformLayout()
        Me.GroupBox53.ResumeLayout(False)
        Me.GroupBox53.PerformLayout()
        Me.GroupBox54.ResumeLayout(False)
        Me.GroupBox54.PerformLayout()
        Me.GroupBox55.ResumeLayout(False)
        Me.GroupBox55.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox51 As System.Windows.Forms.GroupBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents raschet As System.Windows.Forms.Button
    Friend WithEvents GroupBox52 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox53 As System.Windows.Forms.GroupBox
    Friend WithEvents KAL_G_su As System.Windows.Forms.TextBox
    Friend WithEvents Label227 As System.Windows.Forms.Label
    Friend WithEvents Label228 As System.Windows.Forms.Label
    Friend WithEvents Label229 As System.Windows.Forms.Label
    Friend WithEvents Label230 As System.Windows.Forms.Label
    Friend WithEvents Label231 As System.Windows.Forms.Label
    Friend WithEvents KAL_tg_su As System.Windows.Forms.TextBox
    Friend WithEvents KAL_th_su As System.Windows.Forms.TextBox
    Friend WithEvents Label232 As System.Windows.Forms.Label
    Friend WithEvents Label239 As System.Windows.Forms.Label
    Friend WithEvents GroupBox54 As System.Windows.Forms.GroupBox
    Friend WithEvents KAL_G_ts As System.Windows.Forms.TextBox
    Friend WithEvents Label233 As System.Windows.Forms.Label
    Friend WithEvents Label234 As System.Windows.Forms.Label
    Friend WithEvents Label235 As System.Windows.Forms.Label
    Friend WithEvents Label236 As System.Windows.Forms.Label
    Friend WithEvents Label237 As System.Windows.Forms.Label
    Friend WithEvents KAL_tg_ts As System.Windows.Forms.TextBox
    Friend WithEvents KAL_th_ts As System.Windows.Forms.TextBox
    Friend WithEvents Label238 As System.Windows.Forms.Label
    Friend WithEvents Label240 As System.Windows.Forms.Label
    Friend WithEvents Label241 As System.Windows.Forms.Label
    Friend WithEvents KAL_diam As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox55 As System.Windows.Forms.GroupBox
    Friend WithEvents Label212 As System.Windows.Forms.Label
    Friend WithEvents KAL_L As System.Windows.Forms.TextBox
    Friend WithEvents Label213 As System.Windows.Forms.Label
    Friend WithEvents Label223 As System.Windows.Forms.Label
    Friend WithEvents Label222 As System.Windows.Forms.Label
    Friend WithEvents Label220 As System.Windows.Forms.Label
    Friend WithEvents KAL_tv As System.Windows.Forms.TextBox
    Friend WithEvents KAL_tn As System.Windows.Forms.TextBox
    Friend WithEvents Label221 As System.Windows.Forms.Label
    Friend WithEvents Label224 As System.Windows.Forms.Label
    Friend WithEvents Label225 As System.Windows.Forms.Label
    Friend WithEvents Label226 As System.Windows.Forms.Label
    Friend WithEvents KAL_Q As System.Windows.Forms.TextBox
    Friend WithEvents Label242 As System.Windows.Forms.Label
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList

End Class
