<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ReSe
    Inherits System.Windows.Forms.UserControl

    'ReSe overrides dispose to clean up the component list.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ReSe))
        Me.GroupBoxReshetki = New System.Windows.Forms.GroupBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.g = New System.Windows.Forms.TextBox
        Me.t = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label140 = New System.Windows.Forms.Label
        Me.GroupBox25 = New System.Windows.Forms.GroupBox
        Me.s_a = New System.Windows.Forms.TextBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label64 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label84 = New System.Windows.Forms.Label
        Me.Label85 = New System.Windows.Forms.Label
        Me.Label79 = New System.Windows.Forms.Label
        Me.Label81 = New System.Windows.Forms.Label
        Me.v_a = New System.Windows.Forms.TextBox
        Me.podbor_a = New System.Windows.Forms.Button
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.srasch_a = New System.Windows.Forms.TextBox
        Me.vmax_a = New System.Windows.Forms.TextBox
        Me.z_a = New System.Windows.Forms.TextBox
        Me.Label78 = New System.Windows.Forms.Label
        Me.onum = New System.Windows.Forms.TextBox
        Me.Label77 = New System.Windows.Forms.Label
        Me.raschet = New System.Windows.Forms.Button
        Me.LResh = New System.Windows.Forms.Label
        Me.elpic = New System.Windows.Forms.ImageList(Me.components)
        Me.GroupBox57 = New System.Windows.Forms.GroupBox
        Me.GroupBox58 = New System.Windows.Forms.GroupBox
        Me.kms_Resh_vih = New System.Windows.Forms.TextBox
        Me.mes_Resh_vih = New System.Windows.Forms.TextBox
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Diam_Resh = New System.Windows.Forms.TextBox
        Me.GroupBox59 = New System.Windows.Forms.GroupBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.kms_Resh_vhod = New System.Windows.Forms.TextBox
        Me.mes_Resh_vhod = New System.Windows.Forms.TextBox
        Me.Label112 = New System.Windows.Forms.Label
        Me.GroupBox60 = New System.Windows.Forms.GroupBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.kms_Resh_kan = New System.Windows.Forms.TextBox
        Me.mes_Resh_kan = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label97 = New System.Windows.Forms.Label
        Me.Label99 = New System.Windows.Forms.Label
        Me.Label98 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.GroupBox61 = New System.Windows.Forms.GroupBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.fnaf_Resh = New System.Windows.Forms.TextBox
        Me.reshetka = New System.Windows.Forms.RadioButton
        Me.setka = New System.Windows.Forms.RadioButton
        Me.Label46 = New System.Windows.Forms.Label
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.GroupBoxReshetki.SuspendLayout()
        Me.GroupBox25.SuspendLayout()
        Me.GroupBox57.SuspendLayout()
        Me.GroupBox58.SuspendLayout()
        Me.GroupBox59.SuspendLayout()
        Me.GroupBox60.SuspendLayout()
        Me.GroupBox61.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBoxReshetki
        '
        Me.GroupBoxReshetki.BackColor = System.Drawing.Color.Transparent
        Me.GroupBoxReshetki.Controls.Add(Me.Label14)
        Me.GroupBoxReshetki.Controls.Add(Me.g)
        Me.GroupBoxReshetki.Controls.Add(Me.t)
        Me.GroupBoxReshetki.Controls.Add(Me.Label6)
        Me.GroupBoxReshetki.Controls.Add(Me.Label5)
        Me.GroupBoxReshetki.Controls.Add(Me.Label4)
        Me.GroupBoxReshetki.Controls.Add(Me.Label3)
        Me.GroupBoxReshetki.Controls.Add(Me.Label140)
        Me.GroupBoxReshetki.Controls.Add(Me.GroupBox25)
        Me.GroupBoxReshetki.Controls.Add(Me.Label78)
        Me.GroupBoxReshetki.Controls.Add(Me.onum)
        Me.GroupBoxReshetki.Controls.Add(Me.Label77)
        Me.GroupBoxReshetki.Controls.Add(Me.raschet)
        Me.GroupBoxReshetki.Controls.Add(Me.LResh)
        Me.GroupBoxReshetki.Controls.Add(Me.GroupBox57)
        Me.GroupBoxReshetki.Controls.Add(Me.Label97)
        Me.GroupBoxReshetki.Controls.Add(Me.Label99)
        Me.GroupBoxReshetki.Controls.Add(Me.Label98)
        Me.GroupBoxReshetki.Controls.Add(Me.Label1)
        Me.GroupBoxReshetki.Controls.Add(Me.GroupBox61)
        Me.GroupBoxReshetki.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GroupBoxReshetki.ForeColor = System.Drawing.Color.Black
        Me.GroupBoxReshetki.Location = New System.Drawing.Point(3, 3)
        Me.GroupBoxReshetki.Name = "GroupBoxReshetki"
        Me.GroupBoxReshetki.Size = New System.Drawing.Size(509, 341)
        Me.GroupBoxReshetki.TabIndex = 20
        Me.GroupBoxReshetki.TabStop = False
        Me.GroupBoxReshetki.Text = "Расчет решетки/сетки"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Red
        Me.Label14.Location = New System.Drawing.Point(184, 65)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(142, 24)
        Me.Label14.TabIndex = 76
        Me.Label14.Text = "Щелчек на изображении " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "изменяет сечение круг/прямоуг."
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'g
        '
        Me.g.BackColor = System.Drawing.Color.WhiteSmoke
        Me.g.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.g.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.g.ForeColor = System.Drawing.Color.MediumBlue
        Me.g.Location = New System.Drawing.Point(72, 21)
        Me.g.MaxLength = 6
        Me.g.Name = "g"
        Me.g.Size = New System.Drawing.Size(60, 22)
        Me.g.TabIndex = 0
        Me.g.Tag = "0123456789,"
        Me.g.Text = "200"
        Me.g.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        't
        '
        Me.t.BackColor = System.Drawing.Color.WhiteSmoke
        Me.t.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.t.ForeColor = System.Drawing.Color.MediumBlue
        Me.t.Location = New System.Drawing.Point(253, 24)
        Me.t.MaxLength = 4
        Me.t.Name = "t"
        Me.t.Size = New System.Drawing.Size(49, 21)
        Me.t.TabIndex = 1
        Me.t.Tag = "0123456789,-"
        Me.t.Text = "20"
        Me.t.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(262, 325)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(10, 12)
        Me.Label6.TabIndex = 75
        Me.Label6.Text = "0"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(252, 313)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(10, 12)
        Me.Label5.TabIndex = 75
        Me.Label5.Text = "1"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label4.Image = CType(resources.GetObject("Label4.Image"), System.Drawing.Image)
        Me.Label4.Location = New System.Drawing.Point(4, 294)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(62, 36)
        Me.Label4.TabIndex = 75
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(66, 294)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(219, 39)
        Me.Label3.TabIndex = 75
        Me.Label3.Text = "Примечание: КМС сеток и решеток" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "относится к скорости на входном w" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "учас" & _
            "тке (а не в т.н.""живом сечении -w   "")."
        '
        'Label140
        '
        Me.Label140.AutoSize = True
        Me.Label140.BackColor = System.Drawing.Color.Transparent
        Me.Label140.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label140.ForeColor = System.Drawing.Color.Gray
        Me.Label140.Location = New System.Drawing.Point(325, 291)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(180, 48)
        Me.Label140.TabIndex = 75
        Me.Label140.Text = "Расчет производится по ""Справочник по " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "гидравлическим сопротивлениям"" " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "д-р.те" & _
            "хн.наук Идельчик И.Е. диаграммы " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "3-12, 3-15, 8-1, 8-6, 11-22 и 11-27"
        Me.Label140.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox25
        '
        Me.GroupBox25.Controls.Add(Me.s_a)
        Me.GroupBox25.Controls.Add(Me.Label26)
        Me.GroupBox25.Controls.Add(Me.Label64)
        Me.GroupBox25.Controls.Add(Me.Label27)
        Me.GroupBox25.Controls.Add(Me.Label28)
        Me.GroupBox25.Controls.Add(Me.Label29)
        Me.GroupBox25.Controls.Add(Me.Label30)
        Me.GroupBox25.Controls.Add(Me.Label31)
        Me.GroupBox25.Controls.Add(Me.Label32)
        Me.GroupBox25.Controls.Add(Me.Label33)
        Me.GroupBox25.Controls.Add(Me.Label84)
        Me.GroupBox25.Controls.Add(Me.Label85)
        Me.GroupBox25.Controls.Add(Me.Label79)
        Me.GroupBox25.Controls.Add(Me.Label81)
        Me.GroupBox25.Controls.Add(Me.v_a)
        Me.GroupBox25.Controls.Add(Me.podbor_a)
        Me.GroupBox25.Controls.Add(Me.ComboBox1)
        Me.GroupBox25.Controls.Add(Me.srasch_a)
        Me.GroupBox25.Controls.Add(Me.vmax_a)
        Me.GroupBox25.Controls.Add(Me.z_a)
        Me.GroupBox25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GroupBox25.ForeColor = System.Drawing.Color.Black
        Me.GroupBox25.Location = New System.Drawing.Point(10, 58)
        Me.GroupBox25.Name = "GroupBox25"
        Me.GroupBox25.Size = New System.Drawing.Size(168, 232)
        Me.GroupBox25.TabIndex = 64
        Me.GroupBox25.TabStop = False
        Me.GroupBox25.Text = "Определить сечение"
        '
        's_a
        '
        Me.s_a.BackColor = System.Drawing.Color.White
        Me.s_a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.s_a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.s_a.ForeColor = System.Drawing.Color.MediumBlue
        Me.s_a.Location = New System.Drawing.Point(72, 156)
        Me.s_a.Name = "s_a"
        Me.s_a.ReadOnly = True
        Me.s_a.Size = New System.Drawing.Size(56, 21)
        Me.s_a.TabIndex = 15
        Me.s_a.TabStop = False
        Me.s_a.Text = "0"
        Me.s_a.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label26.Location = New System.Drawing.Point(5, 161)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(68, 16)
        Me.Label26.TabIndex = 56
        Me.Label26.Text = "Сечение S="
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.BackColor = System.Drawing.Color.Transparent
        Me.Label64.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label64.Location = New System.Drawing.Point(10, 179)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(56, 24)
        Me.Label64.TabIndex = 58
        Me.Label64.Text = "Скорость в" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "сечении V ="
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label27.Location = New System.Drawing.Point(129, 183)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(25, 15)
        Me.Label27.TabIndex = 59
        Me.Label27.Text = "м/c"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.Color.Transparent
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label28.Location = New System.Drawing.Point(129, 159)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(29, 15)
        Me.Label28.TabIndex = 57
        Me.Label28.Text = "мм²"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.Black
        Me.Label29.Location = New System.Drawing.Point(7, 88)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(157, 13)
        Me.Label29.TabIndex = 55
        Me.Label29.Text = "Определить типоразмер:"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.BackColor = System.Drawing.Color.Transparent
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label30.Location = New System.Drawing.Point(133, 35)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(25, 15)
        Me.Label30.TabIndex = 49
        Me.Label30.Text = "м/c"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.Color.Transparent
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label31.Location = New System.Drawing.Point(9, 34)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(58, 24)
        Me.Label31.TabIndex = 52
        Me.Label31.Text = "Ограничить" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "скорость V="
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.BackColor = System.Drawing.Color.Transparent
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label32.Location = New System.Drawing.Point(133, 59)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(29, 15)
        Me.Label32.TabIndex = 50
        Me.Label32.Text = "мм²"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.BackColor = System.Drawing.Color.Transparent
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label33.Location = New System.Drawing.Point(11, 58)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(53, 24)
        Me.Label33.TabIndex = 51
        Me.Label33.Text = "Расчетное" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "сечение S="
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.BackColor = System.Drawing.Color.Transparent
        Me.Label84.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label84.ForeColor = System.Drawing.Color.Black
        Me.Label84.Location = New System.Drawing.Point(4, 139)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(161, 13)
        Me.Label84.TabIndex = 53
        Me.Label84.Text = "Фактические параметры:"
        Me.Label84.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.BackColor = System.Drawing.Color.Transparent
        Me.Label85.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label85.ForeColor = System.Drawing.Color.Black
        Me.Label85.Location = New System.Drawing.Point(15, 17)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(140, 13)
        Me.Label85.TabIndex = 54
        Me.Label85.Text = "Исходные параметры:"
        Me.Label85.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.BackColor = System.Drawing.Color.Transparent
        Me.Label79.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label79.Location = New System.Drawing.Point(10, 211)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(53, 12)
        Me.Label79.TabIndex = 47
        Me.Label79.Text = "Дин. давл="
        Me.Label79.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.BackColor = System.Drawing.Color.Transparent
        Me.Label81.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label81.Location = New System.Drawing.Point(131, 208)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(23, 15)
        Me.Label81.TabIndex = 48
        Me.Label81.Text = "Па"
        Me.Label81.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'v_a
        '
        Me.v_a.BackColor = System.Drawing.Color.White
        Me.v_a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.v_a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.v_a.ForeColor = System.Drawing.Color.MediumBlue
        Me.v_a.Location = New System.Drawing.Point(72, 180)
        Me.v_a.Name = "v_a"
        Me.v_a.ReadOnly = True
        Me.v_a.Size = New System.Drawing.Size(56, 21)
        Me.v_a.TabIndex = 16
        Me.v_a.TabStop = False
        Me.v_a.Text = "0"
        Me.v_a.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'podbor_a
        '
        Me.podbor_a.BackColor = System.Drawing.Color.Transparent
        Me.podbor_a.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.podbor_a.ForeColor = System.Drawing.Color.Black
        Me.podbor_a.Location = New System.Drawing.Point(4, 104)
        Me.podbor_a.Name = "podbor_a"
        Me.podbor_a.Size = New System.Drawing.Size(48, 24)
        Me.podbor_a.TabIndex = 4
        Me.podbor_a.Text = "Подбор"
        Me.podbor_a.UseVisualStyleBackColor = False
        '
        'ComboBox1
        '
        Me.ComboBox1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.ComboBox1.ForeColor = System.Drawing.Color.MediumBlue
        Me.ComboBox1.Location = New System.Drawing.Point(56, 104)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(104, 23)
        Me.ComboBox1.TabIndex = 5
        '
        'srasch_a
        '
        Me.srasch_a.BackColor = System.Drawing.Color.White
        Me.srasch_a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.srasch_a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.srasch_a.ForeColor = System.Drawing.Color.MediumBlue
        Me.srasch_a.Location = New System.Drawing.Point(76, 56)
        Me.srasch_a.Name = "srasch_a"
        Me.srasch_a.ReadOnly = True
        Me.srasch_a.Size = New System.Drawing.Size(56, 21)
        Me.srasch_a.TabIndex = 4
        Me.srasch_a.TabStop = False
        Me.srasch_a.Text = "0"
        Me.srasch_a.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'vmax_a
        '
        Me.vmax_a.BackColor = System.Drawing.Color.WhiteSmoke
        Me.vmax_a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.vmax_a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.vmax_a.ForeColor = System.Drawing.Color.MediumBlue
        Me.vmax_a.Location = New System.Drawing.Point(76, 32)
        Me.vmax_a.MaxLength = 4
        Me.vmax_a.Name = "vmax_a"
        Me.vmax_a.Size = New System.Drawing.Size(56, 22)
        Me.vmax_a.TabIndex = 3
        Me.vmax_a.Tag = "0123456789,"
        Me.vmax_a.Text = "4"
        Me.vmax_a.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'z_a
        '
        Me.z_a.BackColor = System.Drawing.Color.White
        Me.z_a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.z_a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.z_a.ForeColor = System.Drawing.Color.MediumBlue
        Me.z_a.Location = New System.Drawing.Point(72, 204)
        Me.z_a.Name = "z_a"
        Me.z_a.ReadOnly = True
        Me.z_a.Size = New System.Drawing.Size(56, 21)
        Me.z_a.TabIndex = 0
        Me.z_a.TabStop = False
        Me.z_a.Text = "0"
        Me.z_a.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.BackColor = System.Drawing.Color.Transparent
        Me.Label78.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label78.ForeColor = System.Drawing.Color.Black
        Me.Label78.Location = New System.Drawing.Point(229, 46)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(16, 15)
        Me.Label78.TabIndex = 66
        Me.Label78.Text = "м"
        Me.Label78.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'onum
        '
        Me.onum.BackColor = System.Drawing.Color.WhiteSmoke
        Me.onum.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.onum.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.onum.ForeColor = System.Drawing.Color.MediumBlue
        Me.onum.Location = New System.Drawing.Point(178, 43)
        Me.onum.MaxLength = 4
        Me.onum.Name = "onum"
        Me.onum.Size = New System.Drawing.Size(49, 21)
        Me.onum.TabIndex = 2
        Me.onum.Tag = "0123456789"
        Me.onum.Text = "200"
        Me.onum.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.BackColor = System.Drawing.Color.Transparent
        Me.Label77.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label77.ForeColor = System.Drawing.Color.Black
        Me.Label77.Location = New System.Drawing.Point(12, 45)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(162, 13)
        Me.Label77.TabIndex = 67
        Me.Label77.Text = "Отметка над уровнем моря h=" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label77.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'raschet
        '
        Me.raschet.BackColor = System.Drawing.Color.Transparent
        Me.raschet.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.raschet.ForeColor = System.Drawing.Color.Black
        Me.raschet.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.raschet.Location = New System.Drawing.Point(187, 267)
        Me.raschet.Name = "raschet"
        Me.raschet.Size = New System.Drawing.Size(128, 24)
        Me.raschet.TabIndex = 9
        Me.raschet.Text = "Расчет"
        Me.raschet.UseVisualStyleBackColor = False
        '
        'LResh
        '
        Me.LResh.BackColor = System.Drawing.Color.Transparent
        Me.LResh.ImageIndex = 3
        Me.LResh.ImageList = Me.elpic
        Me.LResh.Location = New System.Drawing.Point(215, 92)
        Me.LResh.Name = "LResh"
        Me.LResh.Size = New System.Drawing.Size(70, 60)
        Me.LResh.TabIndex = 52
        Me.ToolTip1.SetToolTip(Me.LResh, "Кликните эту картинку чтобы переключить сечение")
        '
        'elpic
        '
        Me.elpic.ImageStream = CType(resources.GetObject("elpic.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.elpic.TransparentColor = System.Drawing.Color.White
        Me.elpic.Images.SetKeyName(0, "reshetka.bmp")
        Me.elpic.Images.SetKeyName(1, "reshetka_p.bmp")
        Me.elpic.Images.SetKeyName(2, "setka.bmp")
        Me.elpic.Images.SetKeyName(3, "setka_p.bmp")
        '
        'GroupBox57
        '
        Me.GroupBox57.Controls.Add(Me.GroupBox58)
        Me.GroupBox57.Controls.Add(Me.Diam_Resh)
        Me.GroupBox57.Controls.Add(Me.GroupBox59)
        Me.GroupBox57.Controls.Add(Me.Label112)
        Me.GroupBox57.Controls.Add(Me.GroupBox60)
        Me.GroupBox57.Controls.Add(Me.Label7)
        Me.GroupBox57.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GroupBox57.ForeColor = System.Drawing.Color.Black
        Me.GroupBox57.Location = New System.Drawing.Point(327, 19)
        Me.GroupBox57.Name = "GroupBox57"
        Me.GroupBox57.Size = New System.Drawing.Size(165, 272)
        Me.GroupBox57.TabIndex = 51
        Me.GroupBox57.TabStop = False
        Me.GroupBox57.Text = "Результат расчета"
        '
        'GroupBox58
        '
        Me.GroupBox58.Controls.Add(Me.kms_Resh_vih)
        Me.GroupBox58.Controls.Add(Me.mes_Resh_vih)
        Me.GroupBox58.Controls.Add(Me.Label37)
        Me.GroupBox58.Controls.Add(Me.Label38)
        Me.GroupBox58.Controls.Add(Me.Label39)
        Me.GroupBox58.ForeColor = System.Drawing.Color.Black
        Me.GroupBox58.Location = New System.Drawing.Point(10, 193)
        Me.GroupBox58.Name = "GroupBox58"
        Me.GroupBox58.Size = New System.Drawing.Size(145, 70)
        Me.GroupBox58.TabIndex = 52
        Me.GroupBox58.TabStop = False
        Me.GroupBox58.Text = "на выходе"
        '
        'kms_Resh_vih
        '
        Me.kms_Resh_vih.BackColor = System.Drawing.Color.White
        Me.kms_Resh_vih.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kms_Resh_vih.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.kms_Resh_vih.ForeColor = System.Drawing.Color.MediumBlue
        Me.kms_Resh_vih.Location = New System.Drawing.Point(56, 15)
        Me.kms_Resh_vih.Name = "kms_Resh_vih"
        Me.kms_Resh_vih.ReadOnly = True
        Me.kms_Resh_vih.Size = New System.Drawing.Size(64, 21)
        Me.kms_Resh_vih.TabIndex = 23
        Me.kms_Resh_vih.TabStop = False
        Me.kms_Resh_vih.Text = "0"
        Me.kms_Resh_vih.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'mes_Resh_vih
        '
        Me.mes_Resh_vih.BackColor = System.Drawing.Color.White
        Me.mes_Resh_vih.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.mes_Resh_vih.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.mes_Resh_vih.ForeColor = System.Drawing.Color.MediumBlue
        Me.mes_Resh_vih.Location = New System.Drawing.Point(56, 41)
        Me.mes_Resh_vih.Name = "mes_Resh_vih"
        Me.mes_Resh_vih.ReadOnly = True
        Me.mes_Resh_vih.Size = New System.Drawing.Size(64, 21)
        Me.mes_Resh_vih.TabIndex = 19
        Me.mes_Resh_vih.TabStop = False
        Me.mes_Resh_vih.Text = "0"
        Me.mes_Resh_vih.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.BackColor = System.Drawing.Color.Transparent
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label37.Location = New System.Drawing.Point(0, 37)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(55, 26)
        Me.Label37.TabIndex = 21
        Me.Label37.Text = "Потери" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "давления"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.BackColor = System.Drawing.Color.Transparent
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label38.Location = New System.Drawing.Point(13, 20)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(36, 13)
        Me.Label38.TabIndex = 22
        Me.Label38.Text = "КМС="
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label39
        '
        Me.Label39.BackColor = System.Drawing.Color.Transparent
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label39.Location = New System.Drawing.Point(120, 43)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(24, 20)
        Me.Label39.TabIndex = 20
        Me.Label39.Text = "Па"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Diam_Resh
        '
        Me.Diam_Resh.BackColor = System.Drawing.Color.White
        Me.Diam_Resh.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Diam_Resh.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Diam_Resh.ForeColor = System.Drawing.Color.MediumBlue
        Me.Diam_Resh.Location = New System.Drawing.Point(65, 25)
        Me.Diam_Resh.Name = "Diam_Resh"
        Me.Diam_Resh.ReadOnly = True
        Me.Diam_Resh.Size = New System.Drawing.Size(64, 21)
        Me.Diam_Resh.TabIndex = 19
        Me.Diam_Resh.TabStop = False
        Me.Diam_Resh.Text = "0"
        Me.Diam_Resh.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox59
        '
        Me.GroupBox59.Controls.Add(Me.Label11)
        Me.GroupBox59.Controls.Add(Me.Label12)
        Me.GroupBox59.Controls.Add(Me.Label13)
        Me.GroupBox59.Controls.Add(Me.kms_Resh_vhod)
        Me.GroupBox59.Controls.Add(Me.mes_Resh_vhod)
        Me.GroupBox59.ForeColor = System.Drawing.Color.Black
        Me.GroupBox59.Location = New System.Drawing.Point(9, 53)
        Me.GroupBox59.Name = "GroupBox59"
        Me.GroupBox59.Size = New System.Drawing.Size(145, 70)
        Me.GroupBox59.TabIndex = 0
        Me.GroupBox59.TabStop = False
        Me.GroupBox59.Text = "на входе"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label11.Location = New System.Drawing.Point(0, 35)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(55, 26)
        Me.Label11.TabIndex = 25
        Me.Label11.Text = "Потери" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "давления"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label12.Location = New System.Drawing.Point(13, 18)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(36, 13)
        Me.Label12.TabIndex = 26
        Me.Label12.Text = "КМС="
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label13.Location = New System.Drawing.Point(120, 41)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(24, 20)
        Me.Label13.TabIndex = 24
        Me.Label13.Text = "Па"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'kms_Resh_vhod
        '
        Me.kms_Resh_vhod.BackColor = System.Drawing.Color.White
        Me.kms_Resh_vhod.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kms_Resh_vhod.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.kms_Resh_vhod.ForeColor = System.Drawing.Color.MediumBlue
        Me.kms_Resh_vhod.Location = New System.Drawing.Point(56, 15)
        Me.kms_Resh_vhod.Name = "kms_Resh_vhod"
        Me.kms_Resh_vhod.ReadOnly = True
        Me.kms_Resh_vhod.Size = New System.Drawing.Size(64, 21)
        Me.kms_Resh_vhod.TabIndex = 23
        Me.kms_Resh_vhod.TabStop = False
        Me.kms_Resh_vhod.Text = "0"
        Me.kms_Resh_vhod.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'mes_Resh_vhod
        '
        Me.mes_Resh_vhod.BackColor = System.Drawing.Color.White
        Me.mes_Resh_vhod.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.mes_Resh_vhod.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.mes_Resh_vhod.ForeColor = System.Drawing.Color.MediumBlue
        Me.mes_Resh_vhod.Location = New System.Drawing.Point(56, 41)
        Me.mes_Resh_vhod.Name = "mes_Resh_vhod"
        Me.mes_Resh_vhod.ReadOnly = True
        Me.mes_Resh_vhod.Size = New System.Drawing.Size(64, 21)
        Me.mes_Resh_vhod.TabIndex = 19
        Me.mes_Resh_vhod.TabStop = False
        Me.mes_Resh_vhod.Text = "0"
        Me.mes_Resh_vhod.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.BackColor = System.Drawing.Color.Transparent
        Me.Label112.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label112.Location = New System.Drawing.Point(10, 14)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(46, 36)
        Me.Label112.TabIndex = 22
        Me.Label112.Text = "Площадь" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & """живого" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "сечения"""
        Me.Label112.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox60
        '
        Me.GroupBox60.Controls.Add(Me.Label8)
        Me.GroupBox60.Controls.Add(Me.Label9)
        Me.GroupBox60.Controls.Add(Me.Label10)
        Me.GroupBox60.Controls.Add(Me.kms_Resh_kan)
        Me.GroupBox60.Controls.Add(Me.mes_Resh_kan)
        Me.GroupBox60.ForeColor = System.Drawing.Color.Black
        Me.GroupBox60.Location = New System.Drawing.Point(10, 123)
        Me.GroupBox60.Name = "GroupBox60"
        Me.GroupBox60.Size = New System.Drawing.Size(145, 70)
        Me.GroupBox60.TabIndex = 0
        Me.GroupBox60.TabStop = False
        Me.GroupBox60.Text = "в канале"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label8.Location = New System.Drawing.Point(0, 35)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(55, 26)
        Me.Label8.TabIndex = 25
        Me.Label8.Text = "Потери" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "давления"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label9.Location = New System.Drawing.Point(11, 19)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(36, 13)
        Me.Label9.TabIndex = 26
        Me.Label9.Text = "КМС="
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label10.Location = New System.Drawing.Point(120, 41)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(24, 20)
        Me.Label10.TabIndex = 24
        Me.Label10.Text = "Па"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'kms_Resh_kan
        '
        Me.kms_Resh_kan.BackColor = System.Drawing.Color.White
        Me.kms_Resh_kan.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kms_Resh_kan.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.kms_Resh_kan.ForeColor = System.Drawing.Color.MediumBlue
        Me.kms_Resh_kan.Location = New System.Drawing.Point(56, 15)
        Me.kms_Resh_kan.Name = "kms_Resh_kan"
        Me.kms_Resh_kan.ReadOnly = True
        Me.kms_Resh_kan.Size = New System.Drawing.Size(64, 21)
        Me.kms_Resh_kan.TabIndex = 23
        Me.kms_Resh_kan.TabStop = False
        Me.kms_Resh_kan.Text = "0"
        Me.kms_Resh_kan.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'mes_Resh_kan
        '
        Me.mes_Resh_kan.BackColor = System.Drawing.Color.White
        Me.mes_Resh_kan.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.mes_Resh_kan.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.mes_Resh_kan.ForeColor = System.Drawing.Color.MediumBlue
        Me.mes_Resh_kan.Location = New System.Drawing.Point(56, 41)
        Me.mes_Resh_kan.Name = "mes_Resh_kan"
        Me.mes_Resh_kan.ReadOnly = True
        Me.mes_Resh_kan.Size = New System.Drawing.Size(64, 21)
        Me.mes_Resh_kan.TabIndex = 19
        Me.mes_Resh_kan.TabStop = False
        Me.mes_Resh_kan.Text = "0"
        Me.mes_Resh_kan.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label7.Location = New System.Drawing.Point(130, 25)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(32, 24)
        Me.Label7.TabIndex = 18
        Me.Label7.Text = "мм²"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.BackColor = System.Drawing.Color.Transparent
        Me.Label97.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label97.ForeColor = System.Drawing.Color.Black
        Me.Label97.Location = New System.Drawing.Point(134, 26)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(29, 15)
        Me.Label97.TabIndex = 61
        Me.Label97.Text = "м³/ч"
        Me.Label97.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.BackColor = System.Drawing.Color.Transparent
        Me.Label99.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label99.ForeColor = System.Drawing.Color.Black
        Me.Label99.Location = New System.Drawing.Point(301, 26)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(20, 15)
        Me.Label99.TabIndex = 62
        Me.Label99.Text = "°C"
        Me.Label99.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.BackColor = System.Drawing.Color.Transparent
        Me.Label98.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label98.ForeColor = System.Drawing.Color.Black
        Me.Label98.Location = New System.Drawing.Point(164, 27)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(89, 13)
        Me.Label98.TabIndex = 63
        Me.Label98.Text = "Температура t= "
        Me.Label98.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(8, 27)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(60, 13)
        Me.Label1.TabIndex = 65
        Me.Label1.Text = "Расход G="
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox61
        '
        Me.GroupBox61.Controls.Add(Me.Label2)
        Me.GroupBox61.Controls.Add(Me.fnaf_Resh)
        Me.GroupBox61.Controls.Add(Me.reshetka)
        Me.GroupBox61.Controls.Add(Me.setka)
        Me.GroupBox61.Controls.Add(Me.Label46)
        Me.GroupBox61.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GroupBox61.ForeColor = System.Drawing.Color.Black
        Me.GroupBox61.Location = New System.Drawing.Point(186, 148)
        Me.GroupBox61.Name = "GroupBox61"
        Me.GroupBox61.Size = New System.Drawing.Size(128, 113)
        Me.GroupBox61.TabIndex = 48
        Me.GroupBox61.TabStop = False
        Me.GroupBox61.Text = "Характеристика"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Gray
        Me.Label2.Location = New System.Drawing.Point(11, 95)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(105, 12)
        Me.Label2.TabIndex = 16
        Me.Label2.Text = "в пределах 0,05 до 0,95"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'fnaf_Resh
        '
        Me.fnaf_Resh.BackColor = System.Drawing.Color.WhiteSmoke
        Me.fnaf_Resh.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.fnaf_Resh.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.fnaf_Resh.ForeColor = System.Drawing.Color.MediumBlue
        Me.fnaf_Resh.Location = New System.Drawing.Point(78, 70)
        Me.fnaf_Resh.MaxLength = 4
        Me.fnaf_Resh.Name = "fnaf_Resh"
        Me.fnaf_Resh.Size = New System.Drawing.Size(44, 21)
        Me.fnaf_Resh.TabIndex = 8
        Me.fnaf_Resh.Tag = "0123456789,"
        Me.fnaf_Resh.Text = "0"
        Me.fnaf_Resh.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'reshetka
        '
        Me.reshetka.AutoSize = True
        Me.reshetka.Checked = True
        Me.reshetka.Cursor = System.Windows.Forms.Cursors.Default
        Me.reshetka.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.reshetka.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.reshetka.ForeColor = System.Drawing.Color.Black
        Me.reshetka.Location = New System.Drawing.Point(12, 19)
        Me.reshetka.Name = "reshetka"
        Me.reshetka.Size = New System.Drawing.Size(68, 17)
        Me.reshetka.TabIndex = 6
        Me.reshetka.TabStop = True
        Me.reshetka.Text = "Решетка"
        '
        'setka
        '
        Me.setka.AutoSize = True
        Me.setka.Cursor = System.Windows.Forms.Cursors.Default
        Me.setka.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.setka.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.setka.ForeColor = System.Drawing.Color.Black
        Me.setka.Location = New System.Drawing.Point(12, 41)
        Me.setka.Name = "setka"
        Me.setka.Size = New System.Drawing.Size(54, 17)
        Me.setka.TabIndex = 7
        Me.setka.TabStop = True
        Me.setka.Text = "Сетка"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.BackColor = System.Drawing.Color.Transparent
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label46.Location = New System.Drawing.Point(2, 64)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(64, 26)
        Me.Label46.TabIndex = 14
        Me.Label46.Text = "Отношение" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Fо/Fп="
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ToolTip1
        '
        Me.ToolTip1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ToolTip1.ForeColor = System.Drawing.Color.Black
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.ToolTipTitle = "Подсказка"
        '
        'ReSe
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.GroupBoxReshetki)
        Me.Name = "ReSe"
        Me.Size = New System.Drawing.Size(519, 353)
        Me.GroupBoxReshetki.ResumeLayout(False)
        Me.GroupBoxReshetki.PerformLayout()
        Me.GroupBox25.ResumeLayout(False)
        Me.GroupBox25.PerformLayout()
        Me.GroupBox57.ResumeLayout(False)
        Me.GroupBox57.PerformLayout()
        Me.GroupBox58.ResumeLayout(False)
        Me.GroupBox58.PerformLayout()
        Me.GroupBox59.ResumeLayout(False)
        Me.GroupBox59.PerformLayout()
        Me.GroupBox60.ResumeLayout(False)
        Me.GroupBox60.PerformLayout()
        Me.GroupBox61.ResumeLayout(False)
        Me.GroupBox61.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBoxReshetki As System.Windows.Forms.GroupBox
    Friend WithEvents LResh As System.Windows.Forms.Label
    Friend WithEvents GroupBox57 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox58 As System.Windows.Forms.GroupBox
    Friend WithEvents kms_Resh_vih As System.Windows.Forms.TextBox
    Friend WithEvents mes_Resh_vih As System.Windows.Forms.TextBox
    Protected WithEvents Label37 As System.Windows.Forms.Label
    Protected WithEvents Label38 As System.Windows.Forms.Label
    Protected WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Diam_Resh As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox59 As System.Windows.Forms.GroupBox
    Friend WithEvents kms_Resh_vhod As System.Windows.Forms.TextBox
    Friend WithEvents mes_Resh_vhod As System.Windows.Forms.TextBox
    Protected WithEvents Label112 As System.Windows.Forms.Label
    Friend WithEvents GroupBox60 As System.Windows.Forms.GroupBox
    Friend WithEvents kms_Resh_kan As System.Windows.Forms.TextBox
    Friend WithEvents mes_Resh_kan As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox61 As System.Windows.Forms.GroupBox
    Protected WithEvents fnaf_Resh As System.Windows.Forms.TextBox
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents raschet As System.Windows.Forms.Button
    Friend WithEvents reshetka As System.Windows.Forms.RadioButton
    Friend WithEvents setka As System.Windows.Forms.RadioButton
    Friend WithEvents elpic As System.Windows.Forms.ImageList
    Friend WithEvents GroupBox25 As System.Windows.Forms.GroupBox
    Protected WithEvents s_a As System.Windows.Forms.TextBox
    Friend WithEvents v_a As System.Windows.Forms.TextBox
    Friend WithEvents podbor_a As System.Windows.Forms.Button
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Protected WithEvents srasch_a As System.Windows.Forms.TextBox
    Friend WithEvents vmax_a As System.Windows.Forms.TextBox
    Protected WithEvents z_a As System.Windows.Forms.TextBox
    Protected WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents onum As System.Windows.Forms.TextBox
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Protected WithEvents Label97 As System.Windows.Forms.Label
    Protected WithEvents Label99 As System.Windows.Forms.Label
    Friend WithEvents t As System.Windows.Forms.TextBox
    Friend WithEvents Label98 As System.Windows.Forms.Label
    Protected WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents g As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Protected WithEvents Label140 As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Protected WithEvents Label3 As System.Windows.Forms.Label
    Protected WithEvents Label4 As System.Windows.Forms.Label
    Protected WithEvents Label6 As System.Windows.Forms.Label
    Protected WithEvents Label5 As System.Windows.Forms.Label
    Protected WithEvents Label7 As System.Windows.Forms.Label
    Protected WithEvents Label26 As System.Windows.Forms.Label
    Protected WithEvents Label64 As System.Windows.Forms.Label
    Protected WithEvents Label27 As System.Windows.Forms.Label
    Protected WithEvents Label28 As System.Windows.Forms.Label
    Protected WithEvents Label29 As System.Windows.Forms.Label
    Protected WithEvents Label30 As System.Windows.Forms.Label
    Protected WithEvents Label31 As System.Windows.Forms.Label
    Protected WithEvents Label32 As System.Windows.Forms.Label
    Protected WithEvents Label33 As System.Windows.Forms.Label
    Protected WithEvents Label84 As System.Windows.Forms.Label
    Protected WithEvents Label85 As System.Windows.Forms.Label
    Protected WithEvents Label79 As System.Windows.Forms.Label
    Protected WithEvents Label81 As System.Windows.Forms.Label
    Protected WithEvents Label11 As System.Windows.Forms.Label
    Protected WithEvents Label12 As System.Windows.Forms.Label
    Protected WithEvents Label13 As System.Windows.Forms.Label
    Protected WithEvents Label8 As System.Windows.Forms.Label
    Protected WithEvents Label9 As System.Windows.Forms.Label
    Protected WithEvents Label10 As System.Windows.Forms.Label
    Protected WithEvents Label14 As System.Windows.Forms.Label

End Class
