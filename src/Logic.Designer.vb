<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Logic
    Inherits System.Windows.Forms.UserControl

    'Пользовательский элемент управления (UserControl) переопределяет метод Dispose для очистки списка компонентов.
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
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.poetag = New System.Windows.Forms.CheckBox
        Me.stype = New System.Windows.Forms.ComboBox
        Me.raschet = New System.Windows.Forms.Button
        Me.VeP = New System.Windows.Forms.GroupBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.kpH = New System.Windows.Forms.TextBox
        Me.koH = New System.Windows.Forms.TextBox
        Me.krugH = New System.Windows.Forms.RadioButton
        Me.H = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.ComboBox2 = New System.Windows.Forms.ComboBox
        Me.pryamH = New System.Windows.Forms.RadioButton
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label59 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.helper = New System.Windows.Forms.Label
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.podogrev = New System.Windows.Forms.CheckBox
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.vmaxL = New System.Windows.Forms.TextBox
        Me.t2 = New System.Windows.Forms.TextBox
        Me.Label98 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.vita = New System.Windows.Forms.RadioButton
        Me.t = New System.Windows.Forms.TextBox
        Me.prit = New System.Windows.Forms.RadioButton
        Me.Label99 = New System.Windows.Forms.Label
        Me.Label77 = New System.Windows.Forms.Label
        Me.Label78 = New System.Windows.Forms.Label
        Me.onum = New System.Windows.Forms.TextBox
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.g_vibr = New System.Windows.Forms.TextBox
        Me.Label36 = New System.Windows.Forms.Label
        Me.tip_vibr = New System.Windows.Forms.ComboBox
        Me.Label37 = New System.Windows.Forms.Label
        Me.GoP = New System.Windows.Forms.GroupBox
        Me.Label34 = New System.Windows.Forms.Label
        Me.krugL = New System.Windows.Forms.RadioButton
        Me.Label16 = New System.Windows.Forms.Label
        Me.pryamL = New System.Windows.Forms.RadioButton
        Me.Label20 = New System.Windows.Forms.Label
        Me.kpL = New System.Windows.Forms.TextBox
        Me.L = New System.Windows.Forms.TextBox
        Me.koL = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.g_vsas = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.tip_vsas = New System.Windows.Forms.ComboBox
        Me.Label97 = New System.Windows.Forms.Label
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.sums = New System.Windows.Forms.TextBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.VeP.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GoP.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.GroupBox3)
        Me.GroupBox1.Controls.Add(Me.raschet)
        Me.GroupBox1.Controls.Add(Me.VeP)
        Me.GroupBox1.Controls.Add(Me.CheckBox1)
        Me.GroupBox1.Controls.Add(Me.GroupBox2)
        Me.GroupBox1.Controls.Add(Me.GroupBox9)
        Me.GroupBox1.Controls.Add(Me.GroupBox10)
        Me.GroupBox1.Controls.Add(Me.GoP)
        Me.GroupBox1.Controls.Add(Me.GroupBox8)
        Me.GroupBox1.Controls.Add(Me.GroupBox6)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.Black
        Me.GroupBox1.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(523, 380)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Ускоренный расчет вентиляционной сети"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.poetag)
        Me.GroupBox3.Controls.Add(Me.stype)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.Color.Black
        Me.GroupBox3.Location = New System.Drawing.Point(179, 18)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(170, 61)
        Me.GroupBox3.TabIndex = 3
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Конфигурация сети"
        '
        'poetag
        '
        Me.poetag.AutoSize = True
        Me.poetag.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.poetag.Location = New System.Drawing.Point(6, 41)
        Me.poetag.Name = "poetag"
        Me.poetag.Size = New System.Drawing.Size(161, 16)
        Me.poetag.TabIndex = 12
        Me.poetag.Text = "Поэтажная (пропорц.) разводка"
        Me.poetag.UseVisualStyleBackColor = True
        '
        'stype
        '
        Me.stype.BackColor = System.Drawing.Color.WhiteSmoke
        Me.stype.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.stype.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.stype.ForeColor = System.Drawing.Color.MediumBlue
        Me.stype.Location = New System.Drawing.Point(6, 15)
        Me.stype.Name = "stype"
        Me.stype.Size = New System.Drawing.Size(157, 23)
        Me.stype.TabIndex = 11
        '
        'raschet
        '
        Me.raschet.BackColor = System.Drawing.Color.WhiteSmoke
        Me.raschet.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.raschet.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.raschet.Location = New System.Drawing.Point(179, 349)
        Me.raschet.Name = "raschet"
        Me.raschet.Size = New System.Drawing.Size(171, 26)
        Me.raschet.TabIndex = 25
        Me.raschet.Text = "Расчет"
        Me.raschet.UseVisualStyleBackColor = False
        '
        'VeP
        '
        Me.VeP.Controls.Add(Me.Label7)
        Me.VeP.Controls.Add(Me.Label32)
        Me.VeP.Controls.Add(Me.kpH)
        Me.VeP.Controls.Add(Me.koH)
        Me.VeP.Controls.Add(Me.krugH)
        Me.VeP.Controls.Add(Me.H)
        Me.VeP.Controls.Add(Me.Label2)
        Me.VeP.Controls.Add(Me.ComboBox2)
        Me.VeP.Controls.Add(Me.pryamH)
        Me.VeP.Controls.Add(Me.Label21)
        Me.VeP.Controls.Add(Me.Label59)
        Me.VeP.Controls.Add(Me.Label5)
        Me.VeP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.VeP.ForeColor = System.Drawing.Color.Black
        Me.VeP.Location = New System.Drawing.Point(180, 78)
        Me.VeP.Name = "VeP"
        Me.VeP.Size = New System.Drawing.Size(169, 142)
        Me.VeP.TabIndex = 94
        Me.VeP.TabStop = False
        Me.VeP.Text = "Вертикальная планировка"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label7.Location = New System.Drawing.Point(7, 83)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(102, 24)
        Me.Label7.TabIndex = 106
        Me.Label7.Text = "Количество поворотов" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "основной магистрали"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.BackColor = System.Drawing.Color.Transparent
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label32.Location = New System.Drawing.Point(1, 58)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(112, 24)
        Me.Label32.TabIndex = 105
        Me.Label32.Text = "Количество ответвлений" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "от основной магистрали"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'kpH
        '
        Me.kpH.BackColor = System.Drawing.Color.WhiteSmoke
        Me.kpH.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kpH.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.kpH.ForeColor = System.Drawing.Color.MediumBlue
        Me.kpH.Location = New System.Drawing.Point(115, 85)
        Me.kpH.MaxLength = 4
        Me.kpH.Name = "kpH"
        Me.kpH.Size = New System.Drawing.Size(49, 21)
        Me.kpH.TabIndex = 17
        Me.kpH.Tag = "0123456789"
        Me.kpH.Text = "0"
        Me.kpH.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'koH
        '
        Me.koH.BackColor = System.Drawing.Color.WhiteSmoke
        Me.koH.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.koH.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.koH.ForeColor = System.Drawing.Color.MediumBlue
        Me.koH.Location = New System.Drawing.Point(115, 60)
        Me.koH.MaxLength = 4
        Me.koH.Name = "koH"
        Me.koH.Size = New System.Drawing.Size(49, 21)
        Me.koH.TabIndex = 16
        Me.koH.Tag = "0123456789"
        Me.koH.Text = "0"
        Me.koH.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'krugH
        '
        Me.krugH.AutoSize = True
        Me.krugH.Cursor = System.Windows.Forms.Cursors.Default
        Me.krugH.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.krugH.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.krugH.ForeColor = System.Drawing.Color.Blue
        Me.krugH.Location = New System.Drawing.Point(6, 39)
        Me.krugH.Name = "krugH"
        Me.krugH.Size = New System.Drawing.Size(59, 16)
        Me.krugH.TabIndex = 14
        Me.krugH.TabStop = True
        Me.krugH.Text = "Круглый"
        '
        'H
        '
        Me.H.BackColor = System.Drawing.Color.WhiteSmoke
        Me.H.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.H.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.H.ForeColor = System.Drawing.Color.MediumBlue
        Me.H.Location = New System.Drawing.Point(90, 18)
        Me.H.MaxLength = 4
        Me.H.Name = "H"
        Me.H.Size = New System.Drawing.Size(49, 21)
        Me.H.TabIndex = 13
        Me.H.Tag = "0123456789,"
        Me.H.Text = "0"
        Me.H.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(5, 21)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(82, 13)
        Me.Label2.TabIndex = 63
        Me.Label2.Text = "Общая высота"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ComboBox2
        '
        Me.ComboBox2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ComboBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.ComboBox2.ForeColor = System.Drawing.Color.MediumBlue
        Me.ComboBox2.Location = New System.Drawing.Point(77, 112)
        Me.ComboBox2.MaxLength = 4
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(64, 23)
        Me.ComboBox2.TabIndex = 18
        Me.ComboBox2.Tag = "0123456789,"
        '
        'pryamH
        '
        Me.pryamH.AutoSize = True
        Me.pryamH.Checked = True
        Me.pryamH.Cursor = System.Windows.Forms.Cursors.Default
        Me.pryamH.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.pryamH.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.pryamH.ForeColor = System.Drawing.Color.Blue
        Me.pryamH.Location = New System.Drawing.Point(71, 39)
        Me.pryamH.Name = "pryamH"
        Me.pryamH.Size = New System.Drawing.Size(91, 16)
        Me.pryamH.TabIndex = 15
        Me.pryamH.TabStop = True
        Me.pryamH.Text = "Прямоугольный"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label21.Location = New System.Drawing.Point(4, 111)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(72, 24)
        Me.Label21.TabIndex = 92
        Me.Label21.Text = "Шероховатость" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "эквивалентная"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label59
        '
        Me.Label59.BackColor = System.Drawing.Color.Transparent
        Me.Label59.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label59.Location = New System.Drawing.Point(138, 117)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(32, 16)
        Me.Label59.TabIndex = 91
        Me.Label59.Text = "мм"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label5.Location = New System.Drawing.Point(141, 20)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(16, 15)
        Me.Label5.TabIndex = 91
        Me.Label5.Text = "м"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Checked = True
        Me.CheckBox1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CheckBox1.Location = New System.Drawing.Point(179, 332)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(175, 16)
        Me.CheckBox1.TabIndex = 24
        Me.CheckBox1.Text = "Копировать расчет в буфер обмена"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.helper)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GroupBox2.Location = New System.Drawing.Point(355, 58)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(161, 316)
        Me.GroupBox2.TabIndex = 97
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Динамическая справка"
        '
        'helper
        '
        Me.helper.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.helper.ForeColor = System.Drawing.Color.Black
        Me.helper.Location = New System.Drawing.Point(5, 14)
        Me.helper.Name = "helper"
        Me.helper.Size = New System.Drawing.Size(151, 298)
        Me.helper.TabIndex = 0
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.Label40)
        Me.GroupBox9.Controls.Add(Me.Label31)
        Me.GroupBox9.Controls.Add(Me.podogrev)
        Me.GroupBox9.Controls.Add(Me.Label41)
        Me.GroupBox9.Controls.Add(Me.Label30)
        Me.GroupBox9.Controls.Add(Me.Label42)
        Me.GroupBox9.Controls.Add(Me.vmaxL)
        Me.GroupBox9.Controls.Add(Me.t2)
        Me.GroupBox9.Controls.Add(Me.Label98)
        Me.GroupBox9.Controls.Add(Me.Label43)
        Me.GroupBox9.Controls.Add(Me.vita)
        Me.GroupBox9.Controls.Add(Me.t)
        Me.GroupBox9.Controls.Add(Me.prit)
        Me.GroupBox9.Controls.Add(Me.Label99)
        Me.GroupBox9.Controls.Add(Me.Label77)
        Me.GroupBox9.Controls.Add(Me.Label78)
        Me.GroupBox9.Controls.Add(Me.onum)
        Me.GroupBox9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GroupBox9.ForeColor = System.Drawing.Color.Black
        Me.GroupBox9.Location = New System.Drawing.Point(6, 18)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(169, 179)
        Me.GroupBox9.TabIndex = 96
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Тип системы вентиляции"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.BackColor = System.Drawing.Color.Transparent
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label40.Location = New System.Drawing.Point(25, 126)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(43, 12)
        Me.Label40.TabIndex = 102
        Me.Label40.Text = "снаружи"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.Color.Transparent
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label31.Location = New System.Drawing.Point(8, 36)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(58, 24)
        Me.Label31.TabIndex = 98
        Me.Label31.Text = "Ограничить" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "скорость V="
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'podogrev
        '
        Me.podogrev.AutoSize = True
        Me.podogrev.Checked = True
        Me.podogrev.CheckState = System.Windows.Forms.CheckState.Checked
        Me.podogrev.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.podogrev.Location = New System.Drawing.Point(23, 142)
        Me.podogrev.Name = "podogrev"
        Me.podogrev.Size = New System.Drawing.Size(126, 30)
        Me.podogrev.TabIndex = 6
        Me.podogrev.Text = "С подогревом " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "приточного воздуха"
        Me.podogrev.UseVisualStyleBackColor = True
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.BackColor = System.Drawing.Color.Transparent
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label41.Location = New System.Drawing.Point(12, 114)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(72, 12)
        Me.Label41.TabIndex = 101
        Me.Label41.Text = "Температура t= "
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.BackColor = System.Drawing.Color.Transparent
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label30.Location = New System.Drawing.Point(121, 39)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(25, 15)
        Me.Label30.TabIndex = 97
        Me.Label30.Text = "м/c"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.BackColor = System.Drawing.Color.Transparent
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.Maroon
        Me.Label42.Location = New System.Drawing.Point(3, 101)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(85, 12)
        Me.Label42.TabIndex = 104
        Me.Label42.Text = "внутри помещения"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'vmaxL
        '
        Me.vmaxL.BackColor = System.Drawing.Color.WhiteSmoke
        Me.vmaxL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.vmaxL.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.vmaxL.ForeColor = System.Drawing.Color.MediumBlue
        Me.vmaxL.Location = New System.Drawing.Point(70, 37)
        Me.vmaxL.MaxLength = 4
        Me.vmaxL.Name = "vmaxL"
        Me.vmaxL.Size = New System.Drawing.Size(49, 22)
        Me.vmaxL.TabIndex = 2
        Me.vmaxL.Tag = "0123456789,"
        Me.vmaxL.Text = "4"
        Me.vmaxL.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        't2
        '
        Me.t2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.t2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.t2.ForeColor = System.Drawing.Color.MediumBlue
        Me.t2.Location = New System.Drawing.Point(95, 115)
        Me.t2.MaxLength = 4
        Me.t2.Name = "t2"
        Me.t2.Size = New System.Drawing.Size(49, 21)
        Me.t2.TabIndex = 5
        Me.t2.Tag = "0123456789,-"
        Me.t2.Text = "-28"
        Me.t2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.BackColor = System.Drawing.Color.Transparent
        Me.Label98.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label98.ForeColor = System.Drawing.Color.Maroon
        Me.Label98.Location = New System.Drawing.Point(11, 89)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(72, 12)
        Me.Label98.TabIndex = 103
        Me.Label98.Text = "Температура t= "
        Me.Label98.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.BackColor = System.Drawing.Color.Transparent
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.Black
        Me.Label43.Location = New System.Drawing.Point(145, 117)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(20, 15)
        Me.Label43.TabIndex = 99
        Me.Label43.Text = "°C"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'vita
        '
        Me.vita.AutoSize = True
        Me.vita.Cursor = System.Windows.Forms.Cursors.Default
        Me.vita.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.vita.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.vita.ForeColor = System.Drawing.Color.Blue
        Me.vita.Location = New System.Drawing.Point(88, 14)
        Me.vita.Name = "vita"
        Me.vita.Size = New System.Drawing.Size(76, 17)
        Me.vita.TabIndex = 1
        Me.vita.TabStop = True
        Me.vita.Text = "Вытяжная"
        '
        't
        '
        Me.t.BackColor = System.Drawing.Color.WhiteSmoke
        Me.t.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.t.ForeColor = System.Drawing.Color.MediumBlue
        Me.t.Location = New System.Drawing.Point(95, 89)
        Me.t.MaxLength = 4
        Me.t.Name = "t"
        Me.t.Size = New System.Drawing.Size(49, 21)
        Me.t.TabIndex = 4
        Me.t.Tag = "0123456789,-"
        Me.t.Text = "18"
        Me.t.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'prit
        '
        Me.prit.AutoSize = True
        Me.prit.Checked = True
        Me.prit.Cursor = System.Windows.Forms.Cursors.Default
        Me.prit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.prit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.prit.ForeColor = System.Drawing.Color.Maroon
        Me.prit.Location = New System.Drawing.Point(9, 14)
        Me.prit.Name = "prit"
        Me.prit.Size = New System.Drawing.Size(78, 17)
        Me.prit.TabIndex = 0
        Me.prit.TabStop = True
        Me.prit.Text = "Приточная"
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.BackColor = System.Drawing.Color.Transparent
        Me.Label99.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label99.ForeColor = System.Drawing.Color.Black
        Me.Label99.Location = New System.Drawing.Point(144, 93)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(20, 15)
        Me.Label99.TabIndex = 100
        Me.Label99.Text = "°C"
        Me.Label99.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.BackColor = System.Drawing.Color.Transparent
        Me.Label77.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label77.ForeColor = System.Drawing.Color.Black
        Me.Label77.Location = New System.Drawing.Point(10, 62)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(76, 24)
        Me.Label77.TabIndex = 66
        Me.Label77.Text = "Отметка над" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "уровнем моря h=" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label77.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.BackColor = System.Drawing.Color.Transparent
        Me.Label78.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label78.ForeColor = System.Drawing.Color.Black
        Me.Label78.Location = New System.Drawing.Point(146, 64)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(16, 15)
        Me.Label78.TabIndex = 65
        Me.Label78.Text = "м"
        Me.Label78.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'onum
        '
        Me.onum.BackColor = System.Drawing.Color.WhiteSmoke
        Me.onum.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.onum.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.onum.ForeColor = System.Drawing.Color.MediumBlue
        Me.onum.Location = New System.Drawing.Point(95, 63)
        Me.onum.MaxLength = 4
        Me.onum.Name = "onum"
        Me.onum.Size = New System.Drawing.Size(49, 21)
        Me.onum.TabIndex = 3
        Me.onum.Tag = "0123456789"
        Me.onum.Text = "200"
        Me.onum.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.g_vibr)
        Me.GroupBox10.Controls.Add(Me.Label36)
        Me.GroupBox10.Controls.Add(Me.tip_vibr)
        Me.GroupBox10.Controls.Add(Me.Label37)
        Me.GroupBox10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GroupBox10.ForeColor = System.Drawing.Color.Black
        Me.GroupBox10.Location = New System.Drawing.Point(5, 289)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(169, 85)
        Me.GroupBox10.TabIndex = 95
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Выброс (подача)"
        '
        'g_vibr
        '
        Me.g_vibr.BackColor = System.Drawing.Color.WhiteSmoke
        Me.g_vibr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.g_vibr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.g_vibr.ForeColor = System.Drawing.Color.MediumBlue
        Me.g_vibr.Location = New System.Drawing.Point(71, 19)
        Me.g_vibr.MaxLength = 6
        Me.g_vibr.Name = "g_vibr"
        Me.g_vibr.Size = New System.Drawing.Size(60, 22)
        Me.g_vibr.TabIndex = 9
        Me.g_vibr.Tag = "0123456789,"
        Me.g_vibr.Text = "200"
        Me.g_vibr.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.BackColor = System.Drawing.Color.Transparent
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.Black
        Me.Label36.Location = New System.Drawing.Point(9, 23)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(60, 13)
        Me.Label36.TabIndex = 64
        Me.Label36.Text = "Расход G="
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tip_vibr
        '
        Me.tip_vibr.BackColor = System.Drawing.Color.WhiteSmoke
        Me.tip_vibr.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.tip_vibr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.tip_vibr.ForeColor = System.Drawing.Color.MediumBlue
        Me.tip_vibr.Location = New System.Drawing.Point(6, 50)
        Me.tip_vibr.Name = "tip_vibr"
        Me.tip_vibr.Size = New System.Drawing.Size(157, 23)
        Me.tip_vibr.TabIndex = 10
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.BackColor = System.Drawing.Color.Transparent
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.Black
        Me.Label37.Location = New System.Drawing.Point(133, 23)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(29, 15)
        Me.Label37.TabIndex = 61
        Me.Label37.Text = "м³/ч"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GoP
        '
        Me.GoP.Controls.Add(Me.Label34)
        Me.GoP.Controls.Add(Me.krugL)
        Me.GoP.Controls.Add(Me.Label16)
        Me.GoP.Controls.Add(Me.pryamL)
        Me.GoP.Controls.Add(Me.Label20)
        Me.GoP.Controls.Add(Me.kpL)
        Me.GoP.Controls.Add(Me.L)
        Me.GoP.Controls.Add(Me.koL)
        Me.GoP.Controls.Add(Me.Label15)
        Me.GoP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GoP.ForeColor = System.Drawing.Color.Black
        Me.GoP.Location = New System.Drawing.Point(180, 219)
        Me.GoP.Name = "GoP"
        Me.GoP.Size = New System.Drawing.Size(169, 111)
        Me.GoP.TabIndex = 94
        Me.GoP.TabStop = False
        Me.GoP.Text = "Горизонтальная планировка"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.BackColor = System.Drawing.Color.Transparent
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label34.Location = New System.Drawing.Point(6, 83)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(102, 24)
        Me.Label34.TabIndex = 102
        Me.Label34.Text = "Количество поворотов" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "основной магистрали"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'krugL
        '
        Me.krugL.AutoSize = True
        Me.krugL.Checked = True
        Me.krugL.Cursor = System.Windows.Forms.Cursors.Default
        Me.krugL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.krugL.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.krugL.ForeColor = System.Drawing.Color.Blue
        Me.krugL.Location = New System.Drawing.Point(6, 40)
        Me.krugL.Name = "krugL"
        Me.krugL.Size = New System.Drawing.Size(59, 16)
        Me.krugL.TabIndex = 20
        Me.krugL.TabStop = True
        Me.krugL.Text = "Круглый"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label16.Location = New System.Drawing.Point(1, 59)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(112, 24)
        Me.Label16.TabIndex = 99
        Me.Label16.Text = "Количество ответвлений" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "от основной магистрали"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pryamL
        '
        Me.pryamL.AutoSize = True
        Me.pryamL.Cursor = System.Windows.Forms.Cursors.Default
        Me.pryamL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.pryamL.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.pryamL.ForeColor = System.Drawing.Color.Blue
        Me.pryamL.Location = New System.Drawing.Point(70, 40)
        Me.pryamL.Name = "pryamL"
        Me.pryamL.Size = New System.Drawing.Size(91, 16)
        Me.pryamL.TabIndex = 21
        Me.pryamL.TabStop = True
        Me.pryamL.Text = "Прямоугольный"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Black
        Me.Label20.Location = New System.Drawing.Point(10, 21)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(75, 13)
        Me.Label20.TabIndex = 63
        Me.Label20.Text = "Общая длина"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'kpL
        '
        Me.kpL.BackColor = System.Drawing.Color.WhiteSmoke
        Me.kpL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kpL.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.kpL.ForeColor = System.Drawing.Color.MediumBlue
        Me.kpL.Location = New System.Drawing.Point(115, 85)
        Me.kpL.MaxLength = 4
        Me.kpL.Name = "kpL"
        Me.kpL.Size = New System.Drawing.Size(49, 21)
        Me.kpL.TabIndex = 23
        Me.kpL.Tag = "0123456789"
        Me.kpL.Text = "0"
        Me.kpL.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'L
        '
        Me.L.BackColor = System.Drawing.Color.WhiteSmoke
        Me.L.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.L.ForeColor = System.Drawing.Color.MediumBlue
        Me.L.Location = New System.Drawing.Point(86, 18)
        Me.L.MaxLength = 4
        Me.L.Name = "L"
        Me.L.Size = New System.Drawing.Size(49, 21)
        Me.L.TabIndex = 19
        Me.L.Tag = "0123456789,"
        Me.L.Text = "0"
        Me.L.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'koL
        '
        Me.koL.BackColor = System.Drawing.Color.WhiteSmoke
        Me.koL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.koL.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.koL.ForeColor = System.Drawing.Color.MediumBlue
        Me.koL.Location = New System.Drawing.Point(115, 60)
        Me.koL.MaxLength = 4
        Me.koL.Name = "koL"
        Me.koL.Size = New System.Drawing.Size(49, 21)
        Me.koL.TabIndex = 22
        Me.koL.Tag = "0123456789"
        Me.koL.Text = "0"
        Me.koL.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label15.Location = New System.Drawing.Point(137, 20)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(16, 15)
        Me.Label15.TabIndex = 91
        Me.Label15.Text = "м"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.g_vsas)
        Me.GroupBox8.Controls.Add(Me.Label1)
        Me.GroupBox8.Controls.Add(Me.tip_vsas)
        Me.GroupBox8.Controls.Add(Me.Label97)
        Me.GroupBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GroupBox8.ForeColor = System.Drawing.Color.Black
        Me.GroupBox8.Location = New System.Drawing.Point(5, 203)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(169, 85)
        Me.GroupBox8.TabIndex = 95
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Всасывание (забор)"
        '
        'g_vsas
        '
        Me.g_vsas.BackColor = System.Drawing.Color.WhiteSmoke
        Me.g_vsas.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.g_vsas.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.g_vsas.ForeColor = System.Drawing.Color.MediumBlue
        Me.g_vsas.Location = New System.Drawing.Point(71, 19)
        Me.g_vsas.MaxLength = 6
        Me.g_vsas.Name = "g_vsas"
        Me.g_vsas.Size = New System.Drawing.Size(60, 22)
        Me.g_vsas.TabIndex = 7
        Me.g_vsas.Tag = "0123456789,"
        Me.g_vsas.Text = "2000"
        Me.g_vsas.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(9, 23)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(60, 13)
        Me.Label1.TabIndex = 64
        Me.Label1.Text = "Расход G="
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tip_vsas
        '
        Me.tip_vsas.BackColor = System.Drawing.Color.WhiteSmoke
        Me.tip_vsas.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.tip_vsas.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.tip_vsas.ForeColor = System.Drawing.Color.MediumBlue
        Me.tip_vsas.Location = New System.Drawing.Point(6, 50)
        Me.tip_vsas.Name = "tip_vsas"
        Me.tip_vsas.Size = New System.Drawing.Size(157, 23)
        Me.tip_vsas.TabIndex = 8
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.BackColor = System.Drawing.Color.Transparent
        Me.Label97.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label97.ForeColor = System.Drawing.Color.Black
        Me.Label97.Location = New System.Drawing.Point(133, 23)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(29, 15)
        Me.Label97.TabIndex = 61
        Me.Label97.Text = "м³/ч"
        Me.Label97.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.sums)
        Me.GroupBox6.Controls.Add(Me.Label27)
        Me.GroupBox6.Controls.Add(Me.Label29)
        Me.GroupBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GroupBox6.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox6.Location = New System.Drawing.Point(354, 18)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(162, 39)
        Me.GroupBox6.TabIndex = 94
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Результат"
        '
        'sums
        '
        Me.sums.BackColor = System.Drawing.Color.White
        Me.sums.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.sums.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.sums.ForeColor = System.Drawing.Color.MediumBlue
        Me.sums.Location = New System.Drawing.Point(86, 13)
        Me.sums.Name = "sums"
        Me.sums.ReadOnly = True
        Me.sums.Size = New System.Drawing.Size(53, 21)
        Me.sums.TabIndex = 26
        Me.sums.TabStop = False
        Me.sums.Tag = "0123456789,"
        Me.sums.Text = "0"
        Me.sums.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.Black
        Me.Label27.Location = New System.Drawing.Point(1, 17)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(85, 13)
        Me.Label27.TabIndex = 63
        Me.Label27.Text = "Сопротивление"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.Black
        Me.Label29.Location = New System.Drawing.Point(139, 17)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(23, 15)
        Me.Label29.TabIndex = 91
        Me.Label29.Text = "Па"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Logic
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "Logic"
        Me.Size = New System.Drawing.Size(533, 389)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.VeP.ResumeLayout(False)
        Me.VeP.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GoP.ResumeLayout(False)
        Me.GoP.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents vmaxL As System.Windows.Forms.TextBox
    Protected WithEvents Label30 As System.Windows.Forms.Label
    Protected WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents raschet As System.Windows.Forms.Button
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents sums As System.Windows.Forms.TextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Protected WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents krugL As System.Windows.Forms.RadioButton
    Friend WithEvents pryamL As System.Windows.Forms.RadioButton
    Friend WithEvents L As System.Windows.Forms.TextBox
    Friend WithEvents GoP As System.Windows.Forms.GroupBox
    Friend WithEvents krugH As System.Windows.Forms.RadioButton
    Friend WithEvents pryamH As System.Windows.Forms.RadioButton
    Friend WithEvents H As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Protected WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents kpL As System.Windows.Forms.TextBox
    Friend WithEvents koL As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Protected WithEvents Label21 As System.Windows.Forms.Label
    Protected WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents onum As System.Windows.Forms.TextBox
    Protected WithEvents Label78 As System.Windows.Forms.Label
    Protected WithEvents Label1 As System.Windows.Forms.Label
    Protected WithEvents Label97 As System.Windows.Forms.Label
    Friend WithEvents g_vsas As System.Windows.Forms.TextBox
    Friend WithEvents VeP As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Protected WithEvents Label5 As System.Windows.Forms.Label
    Protected WithEvents Label16 As System.Windows.Forms.Label
    Protected WithEvents Label34 As System.Windows.Forms.Label
    Protected WithEvents Label7 As System.Windows.Forms.Label
    Protected WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents kpH As System.Windows.Forms.TextBox
    Friend WithEvents koH As System.Windows.Forms.TextBox
    Friend WithEvents tip_vsas As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents g_vibr As System.Windows.Forms.TextBox
    Protected WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents tip_vibr As System.Windows.Forms.ComboBox
    Protected WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents vita As System.Windows.Forms.RadioButton
    Friend WithEvents prit As System.Windows.Forms.RadioButton
    Friend WithEvents stype As System.Windows.Forms.ComboBox
    Friend WithEvents podogrev As System.Windows.Forms.CheckBox
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents t2 As System.Windows.Forms.TextBox
    Friend WithEvents Label98 As System.Windows.Forms.Label
    Protected WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents t As System.Windows.Forms.TextBox
    Protected WithEvents Label99 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents poetag As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents helper As System.Windows.Forms.Label

End Class
