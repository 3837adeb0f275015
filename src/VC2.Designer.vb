<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class VC2
    Inherits System.Windows.Forms.Form

    'Форма переопределяет dispose для очистки списка компонентов.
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

    'Является обязательной для конструктора форм Windows Forms
    Private components As System.ComponentModel.IContainer

    'Примечание: следующая процедура является обязательной для конструктора форм Windows Forms
    'Для ее изменения используйте конструктор форм Windows Form.
    'Не изменяйте ее в редакторе исходного кода.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(VC2))
        Me.vozdpic = New System.Windows.Forms.ImageList(Me.components)
        Me.elpic = New System.Windows.Forms.ImageList(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.BV0 = New System.Windows.Forms.Button
        Me.BV1 = New System.Windows.Forms.Button
        Me.BE3 = New System.Windows.Forms.Button
        Me.BE5 = New System.Windows.Forms.Button
        Me.BE1 = New System.Windows.Forms.Button
        Me.BE4 = New System.Windows.Forms.Button
        Me.BE6 = New System.Windows.Forms.Button
        Me.BE2 = New System.Windows.Forms.Button
        Me.BE0 = New System.Windows.Forms.Button
        Me.BK0 = New System.Windows.Forms.Button
        Me.BK1 = New System.Windows.Forms.Button
        Me.BK2 = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.XXX = New System.Windows.Forms.ImageList(Me.components)
        Me.HELP = New System.Windows.Forms.Label
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.licenziya = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.Label9 = New System.Windows.Forms.Label
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.DrKl1 = New Vent_Calc2.DrKl
        Me.Ro1 = New Vent_Calc2.RO
        Me.Rvv1 = New Vent_Calc2.RVV
        Me.ReSe1 = New Vent_Calc2.ReSe
        Me.RDiKo1 = New Vent_Calc2.RDiKo
        Me.Logic1 = New Vent_Calc2.Logic
        Me.Ve1 = New Vent_Calc2.VE
        Me.DrDi1 = New Vent_Calc2.DrDi
        Me.Vsn1 = New Vent_Calc2.VSN
        Me.Zont1 = New Vent_Calc2.Zont
        Me.Fvv1 = New Vent_Calc2.FVV
        Me.Kalor1 = New Vent_Calc2.kalor
        Me.licenziya.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.SuspendLayout()
        '
        'vozdpic
        '
        Me.vozdpic.ImageStream = CType(resources.GetObject("vozdpic.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.vozdpic.TransparentColor = System.Drawing.Color.White
        Me.vozdpic.Images.SetKeyName(0, "PVV.bmp")
        Me.vozdpic.Images.SetKeyName(1, "vvkr.bmp")
        '
        'elpic
        '
        Me.elpic.ImageStream = CType(resources.GetObject("elpic.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.elpic.TransparentColor = System.Drawing.Color.White
        Me.elpic.Images.SetKeyName(0, "prkr.bmp")
        Me.elpic.Images.SetKeyName(1, "otkr90.bmp")
        Me.elpic.Images.SetKeyName(2, "reshetka.bmp")
        Me.elpic.Images.SetKeyName(3, "drdeaf.bmp")
        Me.elpic.Images.SetKeyName(4, "drkl.bmp")
        Me.elpic.Images.SetKeyName(5, "zont.bmp")
        Me.elpic.Images.SetKeyName(6, "cagi.bmp")
        Me.elpic.Images.SetKeyName(7, "vsn.bmp")
        Me.elpic.Images.SetKeyName(8, "kalorifer.bmp")
        Me.elpic.Images.SetKeyName(9, "vesmall.bmp")
        Me.elpic.Images.SetKeyName(10, "log2.bmp")
        '
        'ToolTip1
        '
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.ToolTipTitle = "Подсказка"
        '
        'BV0
        '
        Me.BV0.BackColor = System.Drawing.Color.White
        Me.BV0.ForeColor = System.Drawing.Color.Black
        Me.BV0.ImageIndex = 0
        Me.BV0.ImageList = Me.vozdpic
        Me.BV0.Location = New System.Drawing.Point(14, 43)
        Me.BV0.Name = "BV0"
        Me.BV0.Size = New System.Drawing.Size(85, 70)
        Me.BV0.TabIndex = 0
        Me.BV0.TabStop = False
        Me.BV0.Tag = "0"
        Me.BV0.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.BV0.UseVisualStyleBackColor = False
        '
        'BV1
        '
        Me.BV1.BackColor = System.Drawing.Color.White
        Me.BV1.ForeColor = System.Drawing.Color.Black
        Me.BV1.ImageIndex = 1
        Me.BV1.ImageList = Me.vozdpic
        Me.BV1.Location = New System.Drawing.Point(102, 43)
        Me.BV1.Name = "BV1"
        Me.BV1.Size = New System.Drawing.Size(85, 70)
        Me.BV1.TabIndex = 1
        Me.BV1.TabStop = False
        Me.BV1.Tag = "1"
        Me.BV1.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.BV1.UseVisualStyleBackColor = False
        '
        'BE3
        '
        Me.BE3.BackColor = System.Drawing.Color.White
        Me.BE3.ForeColor = System.Drawing.Color.Black
        Me.BE3.ImageIndex = 4
        Me.BE3.ImageList = Me.elpic
        Me.BE3.Location = New System.Drawing.Point(102, 212)
        Me.BE3.Name = "BE3"
        Me.BE3.Size = New System.Drawing.Size(85, 70)
        Me.BE3.TabIndex = 5
        Me.BE3.TabStop = False
        Me.BE3.Tag = "5"
        Me.BE3.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.BE3.UseVisualStyleBackColor = False
        '
        'BE5
        '
        Me.BE5.BackColor = System.Drawing.Color.White
        Me.BE5.ForeColor = System.Drawing.Color.Black
        Me.BE5.ImageIndex = 5
        Me.BE5.ImageList = Me.elpic
        Me.BE5.Location = New System.Drawing.Point(102, 285)
        Me.BE5.Name = "BE5"
        Me.BE5.Size = New System.Drawing.Size(85, 70)
        Me.BE5.TabIndex = 7
        Me.BE5.TabStop = False
        Me.BE5.Tag = "7"
        Me.BE5.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.BE5.UseVisualStyleBackColor = False
        '
        'BE1
        '
        Me.BE1.BackColor = System.Drawing.Color.White
        Me.BE1.ForeColor = System.Drawing.Color.Black
        Me.BE1.ImageIndex = 3
        Me.BE1.ImageList = Me.elpic
        Me.BE1.Location = New System.Drawing.Point(102, 139)
        Me.BE1.Name = "BE1"
        Me.BE1.Size = New System.Drawing.Size(85, 70)
        Me.BE1.TabIndex = 3
        Me.BE1.TabStop = False
        Me.BE1.Tag = "3"
        Me.BE1.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.BE1.UseVisualStyleBackColor = False
        '
        'BE4
        '
        Me.BE4.BackColor = System.Drawing.Color.White
        Me.BE4.ForeColor = System.Drawing.Color.Black
        Me.BE4.ImageIndex = 7
        Me.BE4.ImageList = Me.elpic
        Me.BE4.Location = New System.Drawing.Point(14, 285)
        Me.BE4.Name = "BE4"
        Me.BE4.Size = New System.Drawing.Size(85, 70)
        Me.BE4.TabIndex = 6
        Me.BE4.TabStop = False
        Me.BE4.Tag = "6"
        Me.BE4.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.BE4.UseVisualStyleBackColor = False
        '
        'BE6
        '
        Me.BE6.BackColor = System.Drawing.Color.White
        Me.BE6.ForeColor = System.Drawing.Color.Black
        Me.BE6.ImageIndex = 2
        Me.BE6.ImageList = Me.elpic
        Me.BE6.Location = New System.Drawing.Point(14, 358)
        Me.BE6.Name = "BE6"
        Me.BE6.Size = New System.Drawing.Size(85, 70)
        Me.BE6.TabIndex = 8
        Me.BE6.TabStop = False
        Me.BE6.Tag = "8"
        Me.BE6.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.BE6.UseVisualStyleBackColor = False
        '
        'BE2
        '
        Me.BE2.BackColor = System.Drawing.Color.White
        Me.BE2.ForeColor = System.Drawing.Color.Black
        Me.BE2.ImageIndex = 1
        Me.BE2.ImageList = Me.elpic
        Me.BE2.Location = New System.Drawing.Point(14, 212)
        Me.BE2.Name = "BE2"
        Me.BE2.Size = New System.Drawing.Size(85, 70)
        Me.BE2.TabIndex = 4
        Me.BE2.TabStop = False
        Me.BE2.Tag = "4"
        Me.BE2.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.BE2.UseVisualStyleBackColor = False
        '
        'BE0
        '
        Me.BE0.BackColor = System.Drawing.Color.White
        Me.BE0.ForeColor = System.Drawing.Color.Black
        Me.BE0.ImageIndex = 0
        Me.BE0.ImageList = Me.elpic
        Me.BE0.Location = New System.Drawing.Point(14, 139)
        Me.BE0.Name = "BE0"
        Me.BE0.Size = New System.Drawing.Size(85, 70)
        Me.BE0.TabIndex = 2
        Me.BE0.TabStop = False
        Me.BE0.Tag = "2"
        Me.BE0.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.BE0.UseVisualStyleBackColor = False
        '
        'BK0
        '
        Me.BK0.BackColor = System.Drawing.Color.White
        Me.BK0.ForeColor = System.Drawing.Color.Black
        Me.BK0.ImageIndex = 8
        Me.BK0.ImageList = Me.elpic
        Me.BK0.Location = New System.Drawing.Point(102, 358)
        Me.BK0.Name = "BK0"
        Me.BK0.Size = New System.Drawing.Size(85, 70)
        Me.BK0.TabIndex = 9
        Me.BK0.TabStop = False
        Me.BK0.Tag = "10"
        Me.BK0.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.BK0.UseVisualStyleBackColor = False
        '
        'BK1
        '
        Me.BK1.BackColor = System.Drawing.Color.White
        Me.BK1.ForeColor = System.Drawing.Color.Black
        Me.BK1.ImageIndex = 9
        Me.BK1.ImageList = Me.elpic
        Me.BK1.Location = New System.Drawing.Point(75, 454)
        Me.BK1.Name = "BK1"
        Me.BK1.Size = New System.Drawing.Size(85, 70)
        Me.BK1.TabIndex = 10
        Me.BK1.TabStop = False
        Me.BK1.Tag = "11"
        Me.BK1.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.BK1.UseVisualStyleBackColor = False
        '
        'BK2
        '
        Me.BK2.BackColor = System.Drawing.Color.White
        Me.BK2.ForeColor = System.Drawing.Color.Black
        Me.BK2.ImageIndex = 10
        Me.BK2.ImageList = Me.elpic
        Me.BK2.Location = New System.Drawing.Point(163, 454)
        Me.BK2.Name = "BK2"
        Me.BK2.Size = New System.Drawing.Size(85, 70)
        Me.BK2.TabIndex = 11
        Me.BK2.TabStop = False
        Me.BK2.Tag = "12"
        Me.BK2.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.BK2.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Cursor = System.Windows.Forms.Cursors.NoMove2D
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(747, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(44, 389)
        Me.Label1.TabIndex = 90
        Me.Label1.Text = "TM"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.ImageIndex = 3
        Me.Label2.ImageList = Me.XXX
        Me.Label2.Location = New System.Drawing.Point(749, 489)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(40, 40)
        Me.Label2.TabIndex = 91
        '
        'XXX
        '
        Me.XXX.ImageStream = CType(resources.GetObject("XXX.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.XXX.TransparentColor = System.Drawing.Color.White
        Me.XXX.Images.SetKeyName(0, "bx.bmp")
        Me.XXX.Images.SetKeyName(1, "bd.bmp")
        Me.XXX.Images.SetKeyName(2, "bs.bmp")
        Me.XXX.Images.SetKeyName(3, "bw.bmp")
        '
        'HELP
        '
        Me.HELP.BackColor = System.Drawing.Color.Transparent
        Me.HELP.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.HELP.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.HELP.Location = New System.Drawing.Point(268, 451)
        Me.HELP.Name = "HELP"
        Me.HELP.Size = New System.Drawing.Size(461, 80)
        Me.HELP.TabIndex = 92
        Me.HELP.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox1.Checked = True
        Me.CheckBox1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CheckBox1.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.CheckBox1.Location = New System.Drawing.Point(748, 393)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(45, 16)
        Me.CheckBox1.TabIndex = 12
        Me.CheckBox1.TabStop = False
        Me.CheckBox1.Text = "TOP"
        Me.CheckBox1.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.ImageIndex = 3
        Me.Label3.ImageList = Me.XXX
        Me.Label3.Location = New System.Drawing.Point(749, 449)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(40, 40)
        Me.Label3.TabIndex = 105
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.ImageIndex = 3
        Me.Label4.ImageList = Me.XXX
        Me.Label4.Location = New System.Drawing.Point(749, 408)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(40, 40)
        Me.Label4.TabIndex = 106
        '
        'licenziya
        '
        Me.licenziya.Controls.Add(Me.TabPage1)
        Me.licenziya.Controls.Add(Me.TabPage2)
        Me.licenziya.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.licenziya.Location = New System.Drawing.Point(206, 36)
        Me.licenziya.Name = "licenziya"
        Me.licenziya.SelectedIndex = 0
        Me.licenziya.Size = New System.Drawing.Size(490, 403)
        Me.licenziya.TabIndex = 13
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.White
        Me.TabPage1.Controls.Add(Me.TextBox1)
        Me.TabPage1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(482, 377)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Лицензионное соглашение на использование программы Vent-Calc v2.dw"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.White
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(6, 3)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox1.Size = New System.Drawing.Size(470, 365)
        Me.TextBox1.TabIndex = 0
        Me.TextBox1.Text = resources.GetString("TextBox1.Text")
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.White
        Me.TabPage2.Controls.Add(Me.Label9)
        Me.TabPage2.Controls.Add(Me.Label6)
        Me.TabPage2.Controls.Add(Me.LinkLabel2)
        Me.TabPage2.Controls.Add(Me.Label7)
        Me.TabPage2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(482, 377)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Старт"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label9.Location = New System.Drawing.Point(279, 357)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(71, 17)
        Me.Label9.TabIndex = 9
        Me.Label9.Text = "E-mail:"
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.LinkLabel2.Location = New System.Drawing.Point(353, 355)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(124, 17)
        Me.LinkLabel2.TabIndex = 7
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "contact@mailhost.example"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label7.Location = New System.Drawing.Point(8, 329)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(8, 17)
        Me.Label7.TabIndex = 5
        Me.Label7.Text = vbCrLf
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Blue
        Me.Label8.Location = New System.Drawing.Point(609, 7)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(82, 12)
        Me.Label8.TabIndex = 107
        Me.Label8.Text = "Версия 2.0.6.2011" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label6.Image = CType(resources.GetObject("Label6.Image"), System.Drawing.Image)
        Me.Label6.Location = New System.Drawing.Point(4, 33)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(472, 303)
        Me.Label6.TabIndex = 8
        '
        'DrKl1
        '
        Me.DrKl1.BackColor = System.Drawing.Color.White
        Me.DrKl1.Location = New System.Drawing.Point(195, 73)
        Me.DrKl1.Name = "DrKl1"
        Me.DrKl1.Size = New System.Drawing.Size(525, 335)
        Me.DrKl1.TabIndex = 103
        '
        'Ro1
        '
        Me.Ro1.BackColor = System.Drawing.Color.Transparent
        Me.Ro1.Location = New System.Drawing.Point(195, 80)
        Me.Ro1.Name = "Ro1"
        Me.Ro1.Size = New System.Drawing.Size(530, 320)
        Me.Ro1.TabIndex = 102
        '
        'Rvv1
        '
        Me.Rvv1.BackColor = System.Drawing.Color.Transparent
        Me.Rvv1.Location = New System.Drawing.Point(215, 20)
        Me.Rvv1.Name = "Rvv1"
        Me.Rvv1.Size = New System.Drawing.Size(445, 425)
        Me.Rvv1.TabIndex = 101
        '
        'ReSe1
        '
        Me.ReSe1.BackColor = System.Drawing.Color.Transparent
        Me.ReSe1.Location = New System.Drawing.Point(195, 72)
        Me.ReSe1.Name = "ReSe1"
        Me.ReSe1.Size = New System.Drawing.Size(524, 344)
        Me.ReSe1.TabIndex = 100
        '
        'RDiKo1
        '
        Me.RDiKo1.BackColor = System.Drawing.Color.Transparent
        Me.RDiKo1.ForeColor = System.Drawing.Color.Black
        Me.RDiKo1.Location = New System.Drawing.Point(195, 59)
        Me.RDiKo1.Name = "RDiKo1"
        Me.RDiKo1.Size = New System.Drawing.Size(526, 354)
        Me.RDiKo1.TabIndex = 99
        '
        'Logic1
        '
        Me.Logic1.BackColor = System.Drawing.Color.Transparent
        Me.Logic1.Location = New System.Drawing.Point(197, 59)
        Me.Logic1.Name = "Logic1"
        Me.Logic1.Size = New System.Drawing.Size(527, 385)
        Me.Logic1.TabIndex = 98
        '
        'Ve1
        '
        Me.Ve1.BackColor = System.Drawing.Color.Transparent
        Me.Ve1.Location = New System.Drawing.Point(194, 65)
        Me.Ve1.Name = "Ve1"
        Me.Ve1.Size = New System.Drawing.Size(533, 381)
        Me.Ve1.TabIndex = 97
        '
        'DrDi1
        '
        Me.DrDi1.BackColor = System.Drawing.Color.Transparent
        Me.DrDi1.Location = New System.Drawing.Point(197, 79)
        Me.DrDi1.Name = "DrDi1"
        Me.DrDi1.Size = New System.Drawing.Size(527, 324)
        Me.DrDi1.TabIndex = 96
        '
        'Vsn1
        '
        Me.Vsn1.BackColor = System.Drawing.Color.Transparent
        Me.Vsn1.Location = New System.Drawing.Point(190, 43)
        Me.Vsn1.Name = "Vsn1"
        Me.Vsn1.Size = New System.Drawing.Size(543, 405)
        Me.Vsn1.TabIndex = 89
        '
        'Zont1
        '
        Me.Zont1.BackColor = System.Drawing.Color.Transparent
        Me.Zont1.Location = New System.Drawing.Point(197, 54)
        Me.Zont1.Name = "Zont1"
        Me.Zont1.Size = New System.Drawing.Size(525, 377)
        Me.Zont1.TabIndex = 94
        '
        'Fvv1
        '
        Me.Fvv1.BackColor = System.Drawing.Color.Transparent
        Me.Fvv1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Fvv1.Location = New System.Drawing.Point(198, 47)
        Me.Fvv1.Name = "Fvv1"
        Me.Fvv1.Size = New System.Drawing.Size(531, 392)
        Me.Fvv1.TabIndex = 93
        '
        'Kalor1
        '
        Me.Kalor1.BackColor = System.Drawing.Color.Transparent
        Me.Kalor1.Location = New System.Drawing.Point(213, 89)
        Me.Kalor1.Name = "Kalor1"
        Me.Kalor1.Size = New System.Drawing.Size(490, 300)
        Me.Kalor1.TabIndex = 104
        '
        'VC2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(799, 535)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.HELP)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.BK2)
        Me.Controls.Add(Me.BK1)
        Me.Controls.Add(Me.BE3)
        Me.Controls.Add(Me.BK0)
        Me.Controls.Add(Me.BE6)
        Me.Controls.Add(Me.BE5)
        Me.Controls.Add(Me.BV0)
        Me.Controls.Add(Me.BE4)
        Me.Controls.Add(Me.BV1)
        Me.Controls.Add(Me.BE1)
        Me.Controls.Add(Me.BE2)
        Me.Controls.Add(Me.BE0)
        Me.Controls.Add(Me.licenziya)
        Me.Controls.Add(Me.DrKl1)
        Me.Controls.Add(Me.Ro1)
        Me.Controls.Add(Me.Rvv1)
        Me.Controls.Add(Me.ReSe1)
        Me.Controls.Add(Me.RDiKo1)
        Me.Controls.Add(Me.Logic1)
        Me.Controls.Add(Me.Ve1)
        Me.Controls.Add(Me.DrDi1)
        Me.Controls.Add(Me.Vsn1)
        Me.Controls.Add(Me.Zont1)
        Me.Controls.Add(Me.Fvv1)
        Me.Controls.Add(Me.Kalor1)
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "VC2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Vent-Calc 2.0 Logic™"
        Me.TopMost = True
        Me.TransparencyKey = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(96, Byte), Integer))
        Me.licenziya.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents vozdpic As System.Windows.Forms.ImageList
    Friend WithEvents elpic As System.Windows.Forms.ImageList
    Friend WithEvents BV0 As System.Windows.Forms.Button
    Friend WithEvents BV1 As System.Windows.Forms.Button
    Friend WithEvents BE0 As System.Windows.Forms.Button
    Friend WithEvents BE6 As System.Windows.Forms.Button
    Friend WithEvents BE2 As System.Windows.Forms.Button
    Friend WithEvents BE3 As System.Windows.Forms.Button
    Friend WithEvents BE1 As System.Windows.Forms.Button
    Friend WithEvents BE5 As System.Windows.Forms.Button
    Friend WithEvents BE4 As System.Windows.Forms.Button
    Friend WithEvents BK0 As System.Windows.Forms.Button
    Friend WithEvents BK1 As System.Windows.Forms.Button
    Friend WithEvents BK2 As System.Windows.Forms.Button
    Friend WithEvents Vsn1 As Vent_Calc2.VSN
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents XXX As System.Windows.Forms.ImageList
    Friend WithEvents HELP As System.Windows.Forms.Label
    Friend WithEvents Fvv1 As Vent_Calc2.FVV
    Friend WithEvents Zont1 As Vent_Calc2.Zont
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents DrDi1 As Vent_Calc2.DrDi
    Friend WithEvents Ve1 As Vent_Calc2.VE
    Friend WithEvents Logic1 As Vent_Calc2.Logic
    Friend WithEvents RDiKo1 As Vent_Calc2.RDiKo
    Friend WithEvents ReSe1 As Vent_Calc2.ReSe
    Friend WithEvents Rvv1 As Vent_Calc2.RVV
    Friend WithEvents Ro1 As Vent_Calc2.RO
    Friend WithEvents DrKl1 As Vent_Calc2.DrKl
    Friend WithEvents Kalor1 As Vent_Calc2.kalor
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents licenziya As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label

End Class
