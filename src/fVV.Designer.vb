<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FVV
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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
        Me.s = New System.Windows.Forms.TextBox
        Me.krug = New System.Windows.Forms.RadioButton
        Me.Label49 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.v = New System.Windows.Forms.TextBox
        Me.Label52 = New System.Windows.Forms.Label
        Me.podbor = New System.Windows.Forms.Button
        Me.Label53 = New System.Windows.Forms.Label
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.srasch = New System.Windows.Forms.TextBox
        Me.Label54 = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.Label56 = New System.Windows.Forms.Label
        Me.Label57 = New System.Windows.Forms.Label
        Me.vmax = New System.Windows.Forms.TextBox
        Me.Label58 = New System.Windows.Forms.Label
        Me.Label100 = New System.Windows.Forms.Label
        Me.Label109 = New System.Windows.Forms.Label
        Me.z = New System.Windows.Forms.TextBox
        Me.pryam = New System.Windows.Forms.RadioButton
        Me.g = New System.Windows.Forms.TextBox
        Me.Label47 = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.Label110 = New System.Windows.Forms.Label
        Me.Label111 = New System.Windows.Forms.Label
        Me.t = New System.Windows.Forms.TextBox
        Me.onum = New System.Windows.Forms.TextBox
        Me.Label77 = New System.Windows.Forms.Label
        Me.Label78 = New System.Windows.Forms.Label
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.Label61 = New System.Windows.Forms.Label
        Me.d = New System.Windows.Forms.TextBox
        Me.ComboBox2 = New System.Windows.Forms.ComboBox
        Me.Label60 = New System.Windows.Forms.Label
        Me.Label59 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.ru = New System.Windows.Forms.TextBox
        Me.nu = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label71 = New System.Windows.Forms.Label
        Me.Label68 = New System.Windows.Forms.Label
        Me.p = New System.Windows.Forms.TextBox
        Me.Label67 = New System.Windows.Forms.Label
        Me.Label70 = New System.Windows.Forms.Label
        Me.sel_neisp = New System.Windows.Forms.Button
        Me.all_neisp = New System.Windows.Forms.Button
        Me.sel_isp = New System.Windows.Forms.Button
        Me.all_isp = New System.Windows.Forms.Button
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.List_isp = New System.Windows.Forms.ListBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.List_neisp = New System.Windows.Forms.ListBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.ogran = New System.Windows.Forms.TextBox
        Me.B_M = New System.Windows.Forms.Button
        Me.B_B = New System.Windows.Forms.Button
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Check_pram = New System.Windows.Forms.CheckBox
        Me.Check_krug = New System.Windows.Forms.CheckBox
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.nestandart = New System.Windows.Forms.TextBox
        Me.add_nest = New System.Windows.Forms.Button
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.tiporazmer = New System.Windows.Forms.CheckedListBox
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.clear_nest = New System.Windows.Forms.Button
        Me.zapisat = New System.Windows.Forms.Button
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.SuspendLayout()
        '
        's
        '
        Me.s.BackColor = System.Drawing.Color.White
        Me.s.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.s.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.s.ForeColor = System.Drawing.Color.Brown
        Me.s.Location = New System.Drawing.Point(75, 175)
        Me.s.Name = "s"
        Me.s.ReadOnly = True
        Me.s.Size = New System.Drawing.Size(56, 21)
        Me.s.TabIndex = 9
        Me.s.TabStop = False
        Me.s.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'krug
        '
        Me.krug.AutoSize = True
        Me.krug.Checked = True
        Me.krug.Cursor = System.Windows.Forms.Cursors.Default
        Me.krug.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.krug.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.krug.ForeColor = System.Drawing.Color.Blue
        Me.krug.Location = New System.Drawing.Point(6, 110)
        Me.krug.Name = "krug"
        Me.krug.Size = New System.Drawing.Size(59, 16)
        Me.krug.TabIndex = 5
        Me.krug.Text = "Круглый"
        '
        'Label49
        '
        Me.Label49.BackColor = System.Drawing.Color.Transparent
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.Location = New System.Drawing.Point(-3, 175)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(80, 18)
        Me.Label49.TabIndex = 17
        Me.Label49.Text = "Сечение Fп="
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label50
        '
        Me.Label50.BackColor = System.Drawing.Color.Transparent
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.Location = New System.Drawing.Point(-3, 194)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(80, 25)
        Me.Label50.TabIndex = 19
        Me.Label50.Text = "Скорость в сечении V ="
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label51
        '
        Me.Label51.BackColor = System.Drawing.Color.Transparent
        Me.Label51.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label51.Location = New System.Drawing.Point(131, 196)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(28, 22)
        Me.Label51.TabIndex = 20
        Me.Label51.Text = "м/c"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'v
        '
        Me.v.BackColor = System.Drawing.Color.White
        Me.v.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.v.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.v.ForeColor = System.Drawing.Color.Brown
        Me.v.Location = New System.Drawing.Point(75, 197)
        Me.v.Name = "v"
        Me.v.ReadOnly = True
        Me.v.Size = New System.Drawing.Size(56, 21)
        Me.v.TabIndex = 10
        Me.v.TabStop = False
        Me.v.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label52
        '
        Me.Label52.BackColor = System.Drawing.Color.Transparent
        Me.Label52.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label52.Location = New System.Drawing.Point(130, 174)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(32, 22)
        Me.Label52.TabIndex = 18
        Me.Label52.Text = "мм²"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'podbor
        '
        Me.podbor.BackColor = System.Drawing.Color.Transparent
        Me.podbor.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.podbor.ForeColor = System.Drawing.Color.Black
        Me.podbor.Location = New System.Drawing.Point(4, 130)
        Me.podbor.Name = "podbor"
        Me.podbor.Size = New System.Drawing.Size(48, 22)
        Me.podbor.TabIndex = 7
        Me.podbor.TabStop = False
        Me.podbor.Text = "Подбор"
        Me.podbor.UseVisualStyleBackColor = False
        '
        'Label53
        '
        Me.Label53.BackColor = System.Drawing.Color.Transparent
        Me.Label53.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label53.ForeColor = System.Drawing.Color.Navy
        Me.Label53.Location = New System.Drawing.Point(4, 97)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(156, 16)
        Me.Label53.TabIndex = 14
        Me.Label53.Text = "Определить типоразмер:"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ComboBox1
        '
        Me.ComboBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.ComboBox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ComboBox1.Location = New System.Drawing.Point(55, 129)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(104, 23)
        Me.ComboBox1.TabIndex = 8
        Me.ComboBox1.TabStop = False
        '
        'srasch
        '
        Me.srasch.BackColor = System.Drawing.Color.White
        Me.srasch.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.srasch.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.srasch.ForeColor = System.Drawing.Color.Brown
        Me.srasch.Location = New System.Drawing.Point(76, 76)
        Me.srasch.Name = "srasch"
        Me.srasch.ReadOnly = True
        Me.srasch.Size = New System.Drawing.Size(56, 21)
        Me.srasch.TabIndex = 4
        Me.srasch.TabStop = False
        Me.srasch.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.BackColor = System.Drawing.Color.Transparent
        Me.Label54.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label54.Location = New System.Drawing.Point(133, 53)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(28, 16)
        Me.Label54.TabIndex = 8
        Me.Label54.Text = "м/c"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label55
        '
        Me.Label55.BackColor = System.Drawing.Color.Transparent
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label55.Location = New System.Drawing.Point(10, 51)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(68, 27)
        Me.Label55.TabIndex = 11
        Me.Label55.Text = "Ограничить скорость V="
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.BackColor = System.Drawing.Color.Transparent
        Me.Label56.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label56.Location = New System.Drawing.Point(132, 73)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(30, 16)
        Me.Label56.TabIndex = 9
        Me.Label56.Text = "мм²"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label57
        '
        Me.Label57.BackColor = System.Drawing.Color.Transparent
        Me.Label57.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label57.Location = New System.Drawing.Point(6, 74)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(68, 28)
        Me.Label57.TabIndex = 10
        Me.Label57.Text = "Расчетное сечение S="
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'vmax
        '
        Me.vmax.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.vmax.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.vmax.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.vmax.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.vmax.Location = New System.Drawing.Point(76, 54)
        Me.vmax.Name = "vmax"
        Me.vmax.Size = New System.Drawing.Size(56, 21)
        Me.vmax.TabIndex = 3
        Me.vmax.TabStop = False
        Me.vmax.Tag = "0123456789,"
        Me.vmax.Text = "4"
        Me.vmax.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label58
        '
        Me.Label58.BackColor = System.Drawing.Color.Transparent
        Me.Label58.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label58.ForeColor = System.Drawing.Color.Navy
        Me.Label58.Location = New System.Drawing.Point(3, 156)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(160, 16)
        Me.Label58.TabIndex = 14
        Me.Label58.Text = "Фактические параметры:"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label100
        '
        Me.Label100.BackColor = System.Drawing.Color.Transparent
        Me.Label100.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label100.Location = New System.Drawing.Point(-3, 215)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(80, 28)
        Me.Label100.TabIndex = 3
        Me.Label100.Text = "Динамическое давление P="
        Me.Label100.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label109
        '
        Me.Label109.BackColor = System.Drawing.Color.Transparent
        Me.Label109.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label109.Location = New System.Drawing.Point(131, 216)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(24, 26)
        Me.Label109.TabIndex = 3
        Me.Label109.Text = "Па"
        Me.Label109.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'z
        '
        Me.z.BackColor = System.Drawing.Color.White
        Me.z.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.z.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.z.ForeColor = System.Drawing.Color.Brown
        Me.z.Location = New System.Drawing.Point(75, 219)
        Me.z.Name = "z"
        Me.z.ReadOnly = True
        Me.z.Size = New System.Drawing.Size(56, 21)
        Me.z.TabIndex = 11
        Me.z.TabStop = False
        Me.z.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'pryam
        '
        Me.pryam.AutoSize = True
        Me.pryam.Cursor = System.Windows.Forms.Cursors.Default
        Me.pryam.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.pryam.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.pryam.ForeColor = System.Drawing.Color.Blue
        Me.pryam.Location = New System.Drawing.Point(68, 110)
        Me.pryam.Name = "pryam"
        Me.pryam.Size = New System.Drawing.Size(91, 16)
        Me.pryam.TabIndex = 6
        Me.pryam.Text = "Прямоугольный"
        '
        'g
        '
        Me.g.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.g.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.g.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.g.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.g.Location = New System.Drawing.Point(76, 6)
        Me.g.Name = "g"
        Me.g.Size = New System.Drawing.Size(56, 25)
        Me.g.TabIndex = 51
        Me.g.TabStop = False
        Me.g.Tag = "0123456789"
        Me.g.Text = "200"
        Me.g.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label47
        '
        Me.Label47.BackColor = System.Drawing.Color.Transparent
        Me.Label47.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label47.Location = New System.Drawing.Point(8, 9)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(61, 18)
        Me.Label47.TabIndex = 56
        Me.Label47.Text = "Расход L="
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.BackColor = System.Drawing.Color.Transparent
        Me.Label48.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label48.Location = New System.Drawing.Point(132, 9)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(32, 16)
        Me.Label48.TabIndex = 53
        Me.Label48.Text = "м³/ч"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.BackColor = System.Drawing.Color.Transparent
        Me.Label110.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label110.Location = New System.Drawing.Point(134, 32)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(22, 16)
        Me.Label110.TabIndex = 54
        Me.Label110.Text = "°C"
        Me.Label110.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label111
        '
        Me.Label111.BackColor = System.Drawing.Color.Transparent
        Me.Label111.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label111.Location = New System.Drawing.Point(2, 32)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(74, 18)
        Me.Label111.TabIndex = 55
        Me.Label111.Text = "Температура t= "
        Me.Label111.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        't
        '
        Me.t.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.t.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.t.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.t.Location = New System.Drawing.Point(76, 32)
        Me.t.Name = "t"
        Me.t.Size = New System.Drawing.Size(56, 21)
        Me.t.TabIndex = 52
        Me.t.TabStop = False
        Me.t.Tag = "0123456789-,"
        Me.t.Text = "20"
        Me.t.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'onum
        '
        Me.onum.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.onum.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.onum.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.onum.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.onum.Location = New System.Drawing.Point(82, 6)
        Me.onum.Name = "onum"
        Me.onum.Size = New System.Drawing.Size(52, 21)
        Me.onum.TabIndex = 59
        Me.onum.TabStop = False
        Me.onum.Tag = "0123456789"
        Me.onum.Text = "200"
        Me.onum.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label77
        '
        Me.Label77.BackColor = System.Drawing.Color.Transparent
        Me.Label77.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label77.ForeColor = System.Drawing.Color.Black
        Me.Label77.Location = New System.Drawing.Point(-4, 4)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(88, 26)
        Me.Label77.TabIndex = 58
        Me.Label77.Text = "Отметка над уровнем моря h=" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label77.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label78
        '
        Me.Label78.BackColor = System.Drawing.Color.Transparent
        Me.Label78.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label78.ForeColor = System.Drawing.Color.Black
        Me.Label78.Location = New System.Drawing.Point(136, 9)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(15, 15)
        Me.Label78.TabIndex = 57
        Me.Label78.Text = "м"
        Me.Label78.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(576, 39)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(171, 271)
        Me.TabControl1.TabIndex = 60
        Me.TabControl1.TabStop = False
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.krug)
        Me.TabPage1.Controls.Add(Me.vmax)
        Me.TabPage1.Controls.Add(Me.Label47)
        Me.TabPage1.Controls.Add(Me.s)
        Me.TabPage1.Controls.Add(Me.Label54)
        Me.TabPage1.Controls.Add(Me.pryam)
        Me.TabPage1.Controls.Add(Me.v)
        Me.TabPage1.Controls.Add(Me.ComboBox1)
        Me.TabPage1.Controls.Add(Me.z)
        Me.TabPage1.Controls.Add(Me.Label53)
        Me.TabPage1.Controls.Add(Me.srasch)
        Me.TabPage1.Controls.Add(Me.Label56)
        Me.TabPage1.Controls.Add(Me.t)
        Me.TabPage1.Controls.Add(Me.Label109)
        Me.TabPage1.Controls.Add(Me.Label52)
        Me.TabPage1.Controls.Add(Me.Label49)
        Me.TabPage1.Controls.Add(Me.Label58)
        Me.TabPage1.Controls.Add(Me.Label50)
        Me.TabPage1.Controls.Add(Me.Label51)
        Me.TabPage1.Controls.Add(Me.Label100)
        Me.TabPage1.Controls.Add(Me.Label110)
        Me.TabPage1.Controls.Add(Me.g)
        Me.TabPage1.Controls.Add(Me.Label111)
        Me.TabPage1.Controls.Add(Me.Label55)
        Me.TabPage1.Controls.Add(Me.Label48)
        Me.TabPage1.Controls.Add(Me.Label57)
        Me.TabPage1.Controls.Add(Me.podbor)
        Me.TabPage1.Location = New System.Drawing.Point(4, 21)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(163, 246)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Воздуховод"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Label61)
        Me.TabPage2.Controls.Add(Me.d)
        Me.TabPage2.Controls.Add(Me.ComboBox2)
        Me.TabPage2.Controls.Add(Me.Label60)
        Me.TabPage2.Controls.Add(Me.Label59)
        Me.TabPage2.Controls.Add(Me.Label4)
        Me.TabPage2.Controls.Add(Me.Label21)
        Me.TabPage2.Controls.Add(Me.ru)
        Me.TabPage2.Controls.Add(Me.nu)
        Me.TabPage2.Controls.Add(Me.Label3)
        Me.TabPage2.Controls.Add(Me.Label71)
        Me.TabPage2.Controls.Add(Me.Label68)
        Me.TabPage2.Controls.Add(Me.p)
        Me.TabPage2.Controls.Add(Me.onum)
        Me.TabPage2.Controls.Add(Me.Label67)
        Me.TabPage2.Controls.Add(Me.Label78)
        Me.TabPage2.Controls.Add(Me.Label77)
        Me.TabPage2.Controls.Add(Me.Label70)
        Me.TabPage2.Location = New System.Drawing.Point(4, 21)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(163, 246)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Дополнительно"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Label61
        '
        Me.Label61.BackColor = System.Drawing.Color.Transparent
        Me.Label61.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label61.ForeColor = System.Drawing.Color.Black
        Me.Label61.Location = New System.Drawing.Point(137, 118)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(24, 21)
        Me.Label61.TabIndex = 87
        Me.Label61.Text = "мм"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'd
        '
        Me.d.BackColor = System.Drawing.Color.White
        Me.d.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.d.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.d.ForeColor = System.Drawing.Color.Brown
        Me.d.Location = New System.Drawing.Point(82, 118)
        Me.d.Name = "d"
        Me.d.ReadOnly = True
        Me.d.Size = New System.Drawing.Size(53, 21)
        Me.d.TabIndex = 89
        Me.d.TabStop = False
        Me.d.Text = "0"
        Me.d.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ComboBox2
        '
        Me.ComboBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ComboBox2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.ComboBox2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ComboBox2.Location = New System.Drawing.Point(71, 35)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(64, 24)
        Me.ComboBox2.TabIndex = 93
        Me.ComboBox2.TabStop = False
        Me.ComboBox2.Tag = "0123456789,"
        '
        'Label60
        '
        Me.Label60.BackColor = System.Drawing.Color.Transparent
        Me.Label60.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label60.ForeColor = System.Drawing.Color.Black
        Me.Label60.Location = New System.Drawing.Point(1, 110)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(78, 33)
        Me.Label60.TabIndex = 88
        Me.Label60.Text = "Диаметр (эквивалентный)"
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label59
        '
        Me.Label59.BackColor = System.Drawing.Color.Transparent
        Me.Label59.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label59.ForeColor = System.Drawing.Color.Black
        Me.Label59.Location = New System.Drawing.Point(130, 40)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(32, 16)
        Me.Label59.TabIndex = 91
        Me.Label59.Text = "мм"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(136, 147)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(29, 20)
        Me.Label4.TabIndex = 88
        Me.Label4.Text = "Па/м"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Black
        Me.Label21.Location = New System.Drawing.Point(-3, 33)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(78, 26)
        Me.Label21.TabIndex = 92
        Me.Label21.Text = "Шероховатость эквивалентная"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ru
        '
        Me.ru.BackColor = System.Drawing.Color.White
        Me.ru.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ru.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.ru.ForeColor = System.Drawing.Color.Brown
        Me.ru.Location = New System.Drawing.Point(82, 145)
        Me.ru.Name = "ru"
        Me.ru.ReadOnly = True
        Me.ru.Size = New System.Drawing.Size(52, 21)
        Me.ru.TabIndex = 90
        Me.ru.TabStop = False
        Me.ru.Text = "0"
        Me.ru.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'nu
        '
        Me.nu.BackColor = System.Drawing.Color.White
        Me.nu.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.nu.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.nu.ForeColor = System.Drawing.Color.Brown
        Me.nu.Location = New System.Drawing.Point(82, 92)
        Me.nu.Name = "nu"
        Me.nu.ReadOnly = True
        Me.nu.Size = New System.Drawing.Size(52, 21)
        Me.nu.TabIndex = 92
        Me.nu.TabStop = False
        Me.nu.Text = "0"
        Me.nu.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(-5, 143)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(85, 29)
        Me.Label3.TabIndex = 89
        Me.Label3.Text = "Удельное гидр. сопротивл. R="
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label71
        '
        Me.Label71.BackColor = System.Drawing.Color.Transparent
        Me.Label71.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label71.ForeColor = System.Drawing.Color.Black
        Me.Label71.Location = New System.Drawing.Point(132, 93)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(32, 15)
        Me.Label71.TabIndex = 90
        Me.Label71.Text = "м²/c"
        Me.Label71.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label68
        '
        Me.Label68.BackColor = System.Drawing.Color.Transparent
        Me.Label68.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label68.ForeColor = System.Drawing.Color.Black
        Me.Label68.Location = New System.Drawing.Point(-3, 85)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(85, 29)
        Me.Label68.TabIndex = 91
        Me.Label68.Text = "Кинематическая вязкость v*10  ="
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'p
        '
        Me.p.BackColor = System.Drawing.Color.White
        Me.p.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.p.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.p.ForeColor = System.Drawing.Color.Brown
        Me.p.Location = New System.Drawing.Point(82, 66)
        Me.p.Name = "p"
        Me.p.ReadOnly = True
        Me.p.Size = New System.Drawing.Size(52, 21)
        Me.p.TabIndex = 93
        Me.p.TabStop = False
        Me.p.Text = "0"
        Me.p.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label67
        '
        Me.Label67.BackColor = System.Drawing.Color.Transparent
        Me.Label67.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label67.ForeColor = System.Drawing.Color.Black
        Me.Label67.Location = New System.Drawing.Point(-4, 68)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(76, 18)
        Me.Label67.TabIndex = 89
        Me.Label67.Text = "Плотность p="
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label70
        '
        Me.Label70.BackColor = System.Drawing.Color.Transparent
        Me.Label70.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label70.ForeColor = System.Drawing.Color.Black
        Me.Label70.Location = New System.Drawing.Point(129, 66)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(40, 18)
        Me.Label70.TabIndex = 88
        Me.Label70.Text = "кг/м³"
        Me.Label70.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'sel_neisp
        '
        Me.sel_neisp.BackColor = System.Drawing.Color.Transparent
        Me.sel_neisp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.sel_neisp.Location = New System.Drawing.Point(144, 195)
        Me.sel_neisp.Name = "sel_neisp"
        Me.sel_neisp.Size = New System.Drawing.Size(24, 76)
        Me.sel_neisp.TabIndex = 10
        Me.sel_neisp.TabStop = False
        Me.sel_neisp.Text = "<"
        Me.sel_neisp.UseVisualStyleBackColor = False
        '
        'all_neisp
        '
        Me.all_neisp.BackColor = System.Drawing.Color.Transparent
        Me.all_neisp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.all_neisp.Location = New System.Drawing.Point(144, 275)
        Me.all_neisp.Name = "all_neisp"
        Me.all_neisp.Size = New System.Drawing.Size(24, 76)
        Me.all_neisp.TabIndex = 11
        Me.all_neisp.TabStop = False
        Me.all_neisp.Text = "<<"
        Me.all_neisp.UseVisualStyleBackColor = False
        '
        'sel_isp
        '
        Me.sel_isp.BackColor = System.Drawing.Color.Transparent
        Me.sel_isp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.sel_isp.Location = New System.Drawing.Point(144, 115)
        Me.sel_isp.Name = "sel_isp"
        Me.sel_isp.Size = New System.Drawing.Size(24, 76)
        Me.sel_isp.TabIndex = 9
        Me.sel_isp.TabStop = False
        Me.sel_isp.Text = ">"
        Me.sel_isp.UseVisualStyleBackColor = False
        '
        'all_isp
        '
        Me.all_isp.BackColor = System.Drawing.Color.Transparent
        Me.all_isp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.all_isp.Location = New System.Drawing.Point(144, 35)
        Me.all_isp.Name = "all_isp"
        Me.all_isp.Size = New System.Drawing.Size(24, 76)
        Me.all_isp.TabIndex = 8
        Me.all_isp.TabStop = False
        Me.all_isp.Text = ">>"
        Me.all_isp.UseVisualStyleBackColor = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.List_isp)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.Black
        Me.GroupBox2.Location = New System.Drawing.Point(173, 17)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(128, 335)
        Me.GroupBox2.TabIndex = 53
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Используемые"
        '
        'List_isp
        '
        Me.List_isp.BackColor = System.Drawing.SystemColors.Window
        Me.List_isp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.List_isp.ColumnWidth = 57
        Me.List_isp.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.List_isp.ItemHeight = 14
        Me.List_isp.Location = New System.Drawing.Point(6, 19)
        Me.List_isp.Name = "List_isp"
        Me.List_isp.SelectionMode = System.Windows.Forms.SelectionMode.MultiExtended
        Me.List_isp.Size = New System.Drawing.Size(116, 310)
        Me.List_isp.TabIndex = 7
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.List_neisp)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.Black
        Me.GroupBox1.Location = New System.Drawing.Point(10, 16)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(128, 335)
        Me.GroupBox1.TabIndex = 53
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Не используемые"
        '
        'List_neisp
        '
        Me.List_neisp.BackColor = System.Drawing.SystemColors.Window
        Me.List_neisp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.List_neisp.ColumnWidth = 57
        Me.List_neisp.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.List_neisp.ItemHeight = 14
        Me.List_neisp.Location = New System.Drawing.Point(6, 19)
        Me.List_neisp.Name = "List_neisp"
        Me.List_neisp.SelectionMode = System.Windows.Forms.SelectionMode.MultiExtended
        Me.List_neisp.Size = New System.Drawing.Size(116, 310)
        Me.List_neisp.TabIndex = 6
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.GroupBox1)
        Me.GroupBox3.Controls.Add(Me.GroupBox2)
        Me.GroupBox3.Controls.Add(Me.all_isp)
        Me.GroupBox3.Controls.Add(Me.sel_isp)
        Me.GroupBox3.Controls.Add(Me.all_neisp)
        Me.GroupBox3.Controls.Add(Me.sel_neisp)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.Color.Black
        Me.GroupBox3.Location = New System.Drawing.Point(207, 25)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(311, 357)
        Me.GroupBox3.TabIndex = 62
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Воздуховоды"
        '
        'ogran
        '
        Me.ogran.BackColor = System.Drawing.SystemColors.Window
        Me.ogran.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ogran.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ogran.Location = New System.Drawing.Point(23, 112)
        Me.ogran.Name = "ogran"
        Me.ogran.ReadOnly = True
        Me.ogran.Size = New System.Drawing.Size(48, 18)
        Me.ogran.TabIndex = 44
        Me.ogran.Text = "TextBox1"
        Me.ogran.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'B_M
        '
        Me.B_M.BackColor = System.Drawing.Color.Transparent
        Me.B_M.Location = New System.Drawing.Point(6, 135)
        Me.B_M.Name = "B_M"
        Me.B_M.Size = New System.Drawing.Size(80, 24)
        Me.B_M.TabIndex = 2
        Me.B_M.TabStop = False
        Me.B_M.Text = "Уменьшить"
        Me.B_M.UseVisualStyleBackColor = False
        '
        'B_B
        '
        Me.B_B.BackColor = System.Drawing.Color.Transparent
        Me.B_B.Location = New System.Drawing.Point(6, 84)
        Me.B_B.Name = "B_B"
        Me.B_B.Size = New System.Drawing.Size(80, 24)
        Me.B_B.TabIndex = 1
        Me.B_B.TabStop = False
        Me.B_B.Text = "Увеличить"
        Me.B_B.UseVisualStyleBackColor = False
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.B_B)
        Me.GroupBox4.Controls.Add(Me.B_M)
        Me.GroupBox4.Controls.Add(Me.ogran)
        Me.GroupBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GroupBox4.ForeColor = System.Drawing.Color.Black
        Me.GroupBox4.Location = New System.Drawing.Point(107, 25)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(93, 170)
        Me.GroupBox4.TabIndex = 63
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Ограничение отношения длинн сторон для воздуховодов прямоугольного сечения"
        '
        'Check_pram
        '
        Me.Check_pram.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Check_pram.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Check_pram.Location = New System.Drawing.Point(13, 39)
        Me.Check_pram.Name = "Check_pram"
        Me.Check_pram.Size = New System.Drawing.Size(72, 20)
        Me.Check_pram.TabIndex = 36
        Me.Check_pram.TabStop = False
        Me.Check_pram.Text = "Прямоугольные"
        Me.Check_pram.UseVisualStyleBackColor = False
        '
        'Check_krug
        '
        Me.Check_krug.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Check_krug.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Check_krug.Location = New System.Drawing.Point(13, 22)
        Me.Check_krug.Name = "Check_krug"
        Me.Check_krug.Size = New System.Drawing.Size(72, 20)
        Me.Check_krug.TabIndex = 35
        Me.Check_krug.TabStop = False
        Me.Check_krug.Text = "Круглые"
        Me.Check_krug.UseVisualStyleBackColor = False
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Check_krug)
        Me.GroupBox5.Controls.Add(Me.Check_pram)
        Me.GroupBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GroupBox5.ForeColor = System.Drawing.Color.Black
        Me.GroupBox5.Location = New System.Drawing.Point(609, 321)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(93, 58)
        Me.GroupBox5.TabIndex = 64
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Выбрать тип сечения"
        '
        'nestandart
        '
        Me.nestandart.BackColor = System.Drawing.SystemColors.Window
        Me.nestandart.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.nestandart.ForeColor = System.Drawing.SystemColors.WindowText
        Me.nestandart.Location = New System.Drawing.Point(23, 28)
        Me.nestandart.MaxLength = 4
        Me.nestandart.Name = "nestandart"
        Me.nestandart.Size = New System.Drawing.Size(40, 18)
        Me.nestandart.TabIndex = 3
        Me.nestandart.TabStop = False
        Me.nestandart.Text = "150"
        Me.nestandart.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'add_nest
        '
        Me.add_nest.BackColor = System.Drawing.Color.Transparent
        Me.add_nest.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.add_nest.Location = New System.Drawing.Point(6, 51)
        Me.add_nest.Name = "add_nest"
        Me.add_nest.Size = New System.Drawing.Size(80, 20)
        Me.add_nest.TabIndex = 4
        Me.add_nest.TabStop = False
        Me.add_nest.Text = "Добавить"
        Me.add_nest.UseVisualStyleBackColor = False
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.add_nest)
        Me.GroupBox6.Controls.Add(Me.nestandart)
        Me.GroupBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GroupBox6.ForeColor = System.Drawing.Color.Black
        Me.GroupBox6.Location = New System.Drawing.Point(108, 196)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(92, 76)
        Me.GroupBox6.TabIndex = 65
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Нестандартные типоразмеры"
        '
        'tiporazmer
        '
        Me.tiporazmer.BackColor = System.Drawing.SystemColors.Window
        Me.tiporazmer.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tiporazmer.CheckOnClick = True
        Me.tiporazmer.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.tiporazmer.Location = New System.Drawing.Point(7, 19)
        Me.tiporazmer.Name = "tiporazmer"
        Me.tiporazmer.Size = New System.Drawing.Size(82, 332)
        Me.tiporazmer.TabIndex = 0
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.tiporazmer)
        Me.GroupBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GroupBox7.ForeColor = System.Drawing.Color.Black
        Me.GroupBox7.Location = New System.Drawing.Point(6, 25)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(95, 357)
        Me.GroupBox7.TabIndex = 66
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Типоразмеры"
        '
        'clear_nest
        '
        Me.clear_nest.BackColor = System.Drawing.Color.Transparent
        Me.clear_nest.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.clear_nest.Location = New System.Drawing.Point(108, 276)
        Me.clear_nest.Name = "clear_nest"
        Me.clear_nest.Size = New System.Drawing.Size(92, 37)
        Me.clear_nest.TabIndex = 5
        Me.clear_nest.TabStop = False
        Me.clear_nest.Text = "Восстановление перечня по СНиП" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.clear_nest.UseVisualStyleBackColor = False
        '
        'zapisat
        '
        Me.zapisat.BackColor = System.Drawing.Color.Transparent
        Me.zapisat.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.zapisat.Location = New System.Drawing.Point(107, 346)
        Me.zapisat.Name = "zapisat"
        Me.zapisat.Size = New System.Drawing.Size(92, 38)
        Me.zapisat.TabIndex = 12
        Me.zapisat.TabStop = False
        Me.zapisat.Text = "Записать"
        Me.zapisat.UseVisualStyleBackColor = False
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.GroupBox7)
        Me.GroupBox8.Controls.Add(Me.zapisat)
        Me.GroupBox8.Controls.Add(Me.GroupBox3)
        Me.GroupBox8.Controls.Add(Me.clear_nest)
        Me.GroupBox8.Controls.Add(Me.GroupBox4)
        Me.GroupBox8.Controls.Add(Me.GroupBox6)
        Me.GroupBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GroupBox8.ForeColor = System.Drawing.Color.Black
        Me.GroupBox8.Location = New System.Drawing.Point(0, -4)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(524, 391)
        Me.GroupBox8.TabIndex = 68
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Определение перечня воздуховодов для расчетов"
        '
        'FVV
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.GroupBox8)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.TabControl1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Name = "FVV"
        Me.Size = New System.Drawing.Size(781, 541)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Protected WithEvents s As System.Windows.Forms.TextBox
    Friend WithEvents krug As System.Windows.Forms.RadioButton
    Protected WithEvents Label49 As System.Windows.Forms.Label
    Protected WithEvents Label50 As System.Windows.Forms.Label
    Protected WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents v As System.Windows.Forms.TextBox
    Protected WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents podbor As System.Windows.Forms.Button
    Protected WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Protected WithEvents srasch As System.Windows.Forms.TextBox
    Protected WithEvents Label54 As System.Windows.Forms.Label
    Protected WithEvents Label55 As System.Windows.Forms.Label
    Protected WithEvents Label56 As System.Windows.Forms.Label
    Protected WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents vmax As System.Windows.Forms.TextBox
    Protected WithEvents Label58 As System.Windows.Forms.Label
    Protected WithEvents Label100 As System.Windows.Forms.Label
    Protected WithEvents Label109 As System.Windows.Forms.Label
    Friend WithEvents z As System.Windows.Forms.TextBox
    Friend WithEvents pryam As System.Windows.Forms.RadioButton
    Friend WithEvents g As System.Windows.Forms.TextBox
    Protected WithEvents Label47 As System.Windows.Forms.Label
    Protected WithEvents Label48 As System.Windows.Forms.Label
    Protected WithEvents Label110 As System.Windows.Forms.Label
    Friend WithEvents Label111 As System.Windows.Forms.Label
    Friend WithEvents t As System.Windows.Forms.TextBox
    Friend WithEvents onum As System.Windows.Forms.TextBox
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Protected WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Protected WithEvents nu As System.Windows.Forms.TextBox
    Protected WithEvents Label68 As System.Windows.Forms.Label
    Protected WithEvents p As System.Windows.Forms.TextBox
    Protected WithEvents Label67 As System.Windows.Forms.Label
    Protected WithEvents Label70 As System.Windows.Forms.Label
    Protected WithEvents Label71 As System.Windows.Forms.Label
    Protected WithEvents Label4 As System.Windows.Forms.Label
    Protected WithEvents ru As System.Windows.Forms.TextBox
    Protected WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Protected WithEvents Label59 As System.Windows.Forms.Label
    Protected WithEvents Label21 As System.Windows.Forms.Label
    Protected WithEvents Label61 As System.Windows.Forms.Label
    Protected WithEvents d As System.Windows.Forms.TextBox
    Protected WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents sel_neisp As System.Windows.Forms.Button
    Friend WithEvents all_neisp As System.Windows.Forms.Button
    Friend WithEvents sel_isp As System.Windows.Forms.Button
    Friend WithEvents all_isp As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents List_isp As System.Windows.Forms.ListBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents List_neisp As System.Windows.Forms.ListBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents ogran As System.Windows.Forms.TextBox
    Friend WithEvents B_M As System.Windows.Forms.Button
    Friend WithEvents B_B As System.Windows.Forms.Button
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Check_pram As System.Windows.Forms.CheckBox
    Friend WithEvents Check_krug As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents nestandart As System.Windows.Forms.TextBox
    Friend WithEvents add_nest As System.Windows.Forms.Button
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents tiporazmer As System.Windows.Forms.CheckedListBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents clear_nest As System.Windows.Forms.Button
    Friend WithEvents zapisat As System.Windows.Forms.Button
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox

End Class
