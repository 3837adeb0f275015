<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RVV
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RVV))
        Me.GroupBox20 = New System.Windows.Forms.GroupBox
        Me.GroupBox15 = New System.Windows.Forms.GroupBox
        Me.ru = New System.Windows.Forms.TextBox
        Me.L = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.tren = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.GroupBox19 = New System.Windows.Forms.GroupBox
        Me.z = New System.Windows.Forms.TextBox
        Me.Label72 = New System.Windows.Forms.Label
        Me.sum = New System.Windows.Forms.TextBox
        Me.Label73 = New System.Windows.Forms.Label
        Me.mes = New System.Windows.Forms.TextBox
        Me.Label74 = New System.Windows.Forms.Label
        Me.Label75 = New System.Windows.Forms.Label
        Me.Label76 = New System.Windows.Forms.Label
        Me.GroupBox14 = New System.Windows.Forms.GroupBox
        Me.final = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.toCAD = New System.Windows.Forms.Button
        Me.GroupBox16 = New System.Windows.Forms.GroupBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.g = New System.Windows.Forms.TextBox
        Me.vmax = New System.Windows.Forms.TextBox
        Me.srasch = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.GroupBox18 = New System.Windows.Forms.GroupBox
        Me.Label65 = New System.Windows.Forms.Label
        Me.t = New System.Windows.Forms.TextBox
        Me.p = New System.Windows.Forms.TextBox
        Me.Label68 = New System.Windows.Forms.Label
        Me.nu = New System.Windows.Forms.TextBox
        Me.onum = New System.Windows.Forms.TextBox
        Me.Label77 = New System.Windows.Forms.Label
        Me.Label66 = New System.Windows.Forms.Label
        Me.Label67 = New System.Windows.Forms.Label
        Me.Label78 = New System.Windows.Forms.Label
        Me.Label69 = New System.Windows.Forms.Label
        Me.Label70 = New System.Windows.Forms.Label
        Me.Label71 = New System.Windows.Forms.Label
        Me.GroupBox17 = New System.Windows.Forms.GroupBox
        Me.d = New System.Windows.Forms.TextBox
        Me.LV_KEY = New System.Windows.Forms.Button
        Me.vozdpic = New System.Windows.Forms.ImageList(Me.components)
        Me.podbor = New System.Windows.Forms.Button
        Me.v = New System.Windows.Forms.TextBox
        Me.raschet = New System.Windows.Forms.Button
        Me.s = New System.Windows.Forms.TextBox
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.ComboBox2 = New System.Windows.Forms.ComboBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label59 = New System.Windows.Forms.Label
        Me.Label60 = New System.Windows.Forms.Label
        Me.Label61 = New System.Windows.Forms.Label
        Me.Label63 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.GroupBox20.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        Me.GroupBox19.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        Me.GroupBox18.SuspendLayout()
        Me.GroupBox17.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox20
        '
        Me.GroupBox20.Controls.Add(Me.GroupBox15)
        Me.GroupBox20.Controls.Add(Me.GroupBox19)
        Me.GroupBox20.Controls.Add(Me.GroupBox14)
        Me.GroupBox20.Controls.Add(Me.toCAD)
        Me.GroupBox20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GroupBox20.ForeColor = System.Drawing.Color.Black
        Me.GroupBox20.Location = New System.Drawing.Point(6, 251)
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.Size = New System.Drawing.Size(425, 163)
        Me.GroupBox20.TabIndex = 44
        Me.GroupBox20.TabStop = False
        Me.GroupBox20.Text = "Аэродинамический расчет"
        '
        'GroupBox15
        '
        Me.GroupBox15.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox15.Controls.Add(Me.ru)
        Me.GroupBox15.Controls.Add(Me.L)
        Me.GroupBox15.Controls.Add(Me.Label3)
        Me.GroupBox15.Controls.Add(Me.Label4)
        Me.GroupBox15.Controls.Add(Me.tren)
        Me.GroupBox15.Controls.Add(Me.Label5)
        Me.GroupBox15.Controls.Add(Me.Label6)
        Me.GroupBox15.Controls.Add(Me.Label7)
        Me.GroupBox15.Controls.Add(Me.Label8)
        Me.GroupBox15.ForeColor = System.Drawing.Color.Black
        Me.GroupBox15.Location = New System.Drawing.Point(214, 11)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(204, 96)
        Me.GroupBox15.TabIndex = 38
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "Линейные потери"
        '
        'ru
        '
        Me.ru.BackColor = System.Drawing.Color.White
        Me.ru.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ru.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.ru.ForeColor = System.Drawing.Color.MediumBlue
        Me.ru.Location = New System.Drawing.Point(107, 16)
        Me.ru.Name = "ru"
        Me.ru.ReadOnly = True
        Me.ru.Size = New System.Drawing.Size(60, 21)
        Me.ru.TabIndex = 87
        Me.ru.TabStop = False
        Me.ru.Text = "0"
        Me.ru.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'L
        '
        Me.L.BackColor = System.Drawing.Color.WhiteSmoke
        Me.L.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.L.ForeColor = System.Drawing.Color.MediumBlue
        Me.L.Location = New System.Drawing.Point(107, 40)
        Me.L.MaxLength = 4
        Me.L.Name = "L"
        Me.L.Size = New System.Drawing.Size(60, 22)
        Me.L.TabIndex = 8
        Me.L.Tag = "0123456789,"
        Me.L.Text = "1"
        Me.L.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label3.Location = New System.Drawing.Point(4, 15)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(104, 26)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Удельное гидравл." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "сопротивление R="
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(166, 17)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(35, 15)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Па/м"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tren
        '
        Me.tren.BackColor = System.Drawing.Color.White
        Me.tren.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tren.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.tren.ForeColor = System.Drawing.Color.MediumBlue
        Me.tren.Location = New System.Drawing.Point(107, 64)
        Me.tren.Name = "tren"
        Me.tren.ReadOnly = True
        Me.tren.Size = New System.Drawing.Size(60, 21)
        Me.tren.TabIndex = 86
        Me.tren.TabStop = False
        Me.tren.Text = "0"
        Me.tren.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label5.Location = New System.Drawing.Point(14, 45)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(82, 13)
        Me.Label5.TabIndex = 3
        Me.Label5.Text = "Длина участка"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(167, 42)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(16, 15)
        Me.Label6.TabIndex = 3
        Me.Label6.Text = "м"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label7.Location = New System.Drawing.Point(6, 68)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(97, 13)
        Me.Label7.TabIndex = 3
        Me.Label7.Text = "Потери на трение"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(167, 67)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(23, 15)
        Me.Label8.TabIndex = 3
        Me.Label8.Text = "Па"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox19
        '
        Me.GroupBox19.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox19.Controls.Add(Me.z)
        Me.GroupBox19.Controls.Add(Me.Label72)
        Me.GroupBox19.Controls.Add(Me.sum)
        Me.GroupBox19.Controls.Add(Me.Label73)
        Me.GroupBox19.Controls.Add(Me.mes)
        Me.GroupBox19.Controls.Add(Me.Label74)
        Me.GroupBox19.Controls.Add(Me.Label75)
        Me.GroupBox19.Controls.Add(Me.Label76)
        Me.GroupBox19.ForeColor = System.Drawing.Color.Black
        Me.GroupBox19.Location = New System.Drawing.Point(5, 11)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Size = New System.Drawing.Size(204, 96)
        Me.GroupBox19.TabIndex = 16
        Me.GroupBox19.TabStop = False
        Me.GroupBox19.Text = "Местные сопротивления"
        '
        'z
        '
        Me.z.BackColor = System.Drawing.Color.White
        Me.z.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.z.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.z.ForeColor = System.Drawing.Color.MediumBlue
        Me.z.Location = New System.Drawing.Point(100, 16)
        Me.z.Name = "z"
        Me.z.ReadOnly = True
        Me.z.Size = New System.Drawing.Size(64, 21)
        Me.z.TabIndex = 87
        Me.z.TabStop = False
        Me.z.Text = "0"
        Me.z.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.BackColor = System.Drawing.Color.Transparent
        Me.Label72.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label72.Location = New System.Drawing.Point(4, 63)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(93, 26)
        Me.Label72.TabIndex = 3
        Me.Label72.Text = "Потери на" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "местные сопрот."
        Me.Label72.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'sum
        '
        Me.sum.BackColor = System.Drawing.Color.WhiteSmoke
        Me.sum.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.sum.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.sum.ForeColor = System.Drawing.Color.MediumBlue
        Me.sum.Location = New System.Drawing.Point(100, 40)
        Me.sum.MaxLength = 4
        Me.sum.Name = "sum"
        Me.sum.Size = New System.Drawing.Size(64, 22)
        Me.sum.TabIndex = 7
        Me.sum.Tag = "0123456789,"
        Me.sum.Text = "0"
        Me.sum.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.BackColor = System.Drawing.Color.Transparent
        Me.Label73.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label73.ForeColor = System.Drawing.Color.Black
        Me.Label73.Location = New System.Drawing.Point(164, 18)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(23, 15)
        Me.Label73.TabIndex = 3
        Me.Label73.Text = "Па"
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'mes
        '
        Me.mes.BackColor = System.Drawing.Color.White
        Me.mes.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.mes.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.mes.ForeColor = System.Drawing.Color.MediumBlue
        Me.mes.Location = New System.Drawing.Point(100, 64)
        Me.mes.Name = "mes"
        Me.mes.ReadOnly = True
        Me.mes.Size = New System.Drawing.Size(64, 21)
        Me.mes.TabIndex = 86
        Me.mes.TabStop = False
        Me.mes.Text = "0"
        Me.mes.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.BackColor = System.Drawing.Color.Transparent
        Me.Label74.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label74.Location = New System.Drawing.Point(50, 45)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(36, 13)
        Me.Label74.TabIndex = 3
        Me.Label74.Text = "КМС="
        Me.Label74.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.BackColor = System.Drawing.Color.Transparent
        Me.Label75.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label75.ForeColor = System.Drawing.Color.Black
        Me.Label75.Location = New System.Drawing.Point(163, 67)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(23, 15)
        Me.Label75.TabIndex = 3
        Me.Label75.Text = "Па"
        Me.Label75.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.BackColor = System.Drawing.Color.Transparent
        Me.Label76.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label76.Location = New System.Drawing.Point(12, 12)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(83, 26)
        Me.Label76.TabIndex = 3
        Me.Label76.Text = "Динамическое" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "давление, Z="
        Me.Label76.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox14
        '
        Me.GroupBox14.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox14.Controls.Add(Me.final)
        Me.GroupBox14.Controls.Add(Me.Label2)
        Me.GroupBox14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GroupBox14.ForeColor = System.Drawing.Color.Black
        Me.GroupBox14.Location = New System.Drawing.Point(5, 106)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(204, 51)
        Me.GroupBox14.TabIndex = 39
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "Суммарное сопротивление участка"
        '
        'final
        '
        Me.final.BackColor = System.Drawing.Color.White
        Me.final.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.final.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.final.ForeColor = System.Drawing.Color.MediumBlue
        Me.final.Location = New System.Drawing.Point(65, 18)
        Me.final.Name = "final"
        Me.final.ReadOnly = True
        Me.final.Size = New System.Drawing.Size(72, 22)
        Me.final.TabIndex = 41
        Me.final.TabStop = False
        Me.final.Text = "0"
        Me.final.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label2.Location = New System.Drawing.Point(136, 21)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(24, 16)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Па"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'toCAD
        '
        Me.toCAD.BackColor = System.Drawing.Color.Transparent
        Me.toCAD.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.toCAD.ForeColor = System.Drawing.Color.Black
        Me.toCAD.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.toCAD.Location = New System.Drawing.Point(241, 123)
        Me.toCAD.Name = "toCAD"
        Me.toCAD.Size = New System.Drawing.Size(153, 23)
        Me.toCAD.TabIndex = 11
        Me.toCAD.Text = "Копировать в AutoCAD"
        Me.toCAD.UseVisualStyleBackColor = False
        '
        'GroupBox16
        '
        Me.GroupBox16.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox16.Controls.Add(Me.Label13)
        Me.GroupBox16.Controls.Add(Me.Label9)
        Me.GroupBox16.Controls.Add(Me.g)
        Me.GroupBox16.Controls.Add(Me.vmax)
        Me.GroupBox16.Controls.Add(Me.srasch)
        Me.GroupBox16.Controls.Add(Me.Label10)
        Me.GroupBox16.Controls.Add(Me.Label11)
        Me.GroupBox16.Controls.Add(Me.Label12)
        Me.GroupBox16.Controls.Add(Me.Label14)
        Me.GroupBox16.Controls.Add(Me.Label15)
        Me.GroupBox16.Controls.Add(Me.Label16)
        Me.GroupBox16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GroupBox16.ForeColor = System.Drawing.Color.Black
        Me.GroupBox16.Location = New System.Drawing.Point(6, 17)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(209, 96)
        Me.GroupBox16.TabIndex = 42
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Text = "Исходные данные"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label13.Location = New System.Drawing.Point(5, 60)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(82, 26)
        Me.Label13.TabIndex = 3
        Me.Label13.Text = "Расчетное" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "сечение S      ="
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label9.Location = New System.Drawing.Point(58, 82)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(25, 12)
        Me.Label9.TabIndex = 3
        Me.Label9.Text = "расч"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'g
        '
        Me.g.BackColor = System.Drawing.Color.WhiteSmoke
        Me.g.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.g.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.g.ForeColor = System.Drawing.Color.MediumBlue
        Me.g.Location = New System.Drawing.Point(97, 15)
        Me.g.MaxLength = 6
        Me.g.Name = "g"
        Me.g.Size = New System.Drawing.Size(64, 22)
        Me.g.TabIndex = 0
        Me.g.Tag = "0123456789,"
        Me.g.Text = "200"
        Me.g.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'vmax
        '
        Me.vmax.BackColor = System.Drawing.Color.WhiteSmoke
        Me.vmax.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.vmax.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.vmax.ForeColor = System.Drawing.Color.MediumBlue
        Me.vmax.Location = New System.Drawing.Point(97, 39)
        Me.vmax.MaxLength = 4
        Me.vmax.Name = "vmax"
        Me.vmax.Size = New System.Drawing.Size(64, 22)
        Me.vmax.TabIndex = 1
        Me.vmax.Tag = "0123456789,"
        Me.vmax.Text = "5"
        Me.vmax.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'srasch
        '
        Me.srasch.BackColor = System.Drawing.Color.White
        Me.srasch.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.srasch.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.srasch.ForeColor = System.Drawing.Color.MediumBlue
        Me.srasch.Location = New System.Drawing.Point(97, 63)
        Me.srasch.Name = "srasch"
        Me.srasch.ReadOnly = True
        Me.srasch.Size = New System.Drawing.Size(64, 21)
        Me.srasch.TabIndex = 86
        Me.srasch.TabStop = False
        Me.srasch.Text = "0"
        Me.srasch.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label10.Location = New System.Drawing.Point(62, 50)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(23, 12)
        Me.Label10.TabIndex = 3
        Me.Label10.Text = "max"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label11.Location = New System.Drawing.Point(17, 18)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(63, 13)
        Me.Label11.TabIndex = 3
        Me.Label11.Text = "Расход G ="
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label12.Location = New System.Drawing.Point(4, 31)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(88, 26)
        Me.Label12.TabIndex = 3
        Me.Label12.Text = "Ограничить" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "скорость V      ="
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(161, 17)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(29, 15)
        Me.Label14.TabIndex = 3
        Me.Label14.Text = "м³/ч"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(161, 42)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(25, 15)
        Me.Label15.TabIndex = 3
        Me.Label15.Text = "м/c"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(161, 66)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(29, 15)
        Me.Label16.TabIndex = 3
        Me.Label16.Text = "мм²"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox18
        '
        Me.GroupBox18.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox18.Controls.Add(Me.Label65)
        Me.GroupBox18.Controls.Add(Me.t)
        Me.GroupBox18.Controls.Add(Me.p)
        Me.GroupBox18.Controls.Add(Me.Label68)
        Me.GroupBox18.Controls.Add(Me.nu)
        Me.GroupBox18.Controls.Add(Me.onum)
        Me.GroupBox18.Controls.Add(Me.Label77)
        Me.GroupBox18.Controls.Add(Me.Label66)
        Me.GroupBox18.Controls.Add(Me.Label67)
        Me.GroupBox18.Controls.Add(Me.Label78)
        Me.GroupBox18.Controls.Add(Me.Label69)
        Me.GroupBox18.Controls.Add(Me.Label70)
        Me.GroupBox18.Controls.Add(Me.Label71)
        Me.GroupBox18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GroupBox18.ForeColor = System.Drawing.Color.Black
        Me.GroupBox18.Location = New System.Drawing.Point(6, 112)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Size = New System.Drawing.Size(209, 139)
        Me.GroupBox18.TabIndex = 41
        Me.GroupBox18.TabStop = False
        Me.GroupBox18.Text = "Свойства воздуха"
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.BackColor = System.Drawing.Color.Transparent
        Me.Label65.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label65.Location = New System.Drawing.Point(79, 108)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(9, 10)
        Me.Label65.TabIndex = 3
        Me.Label65.Text = "6"
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        't
        '
        Me.t.BackColor = System.Drawing.Color.WhiteSmoke
        Me.t.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.t.ForeColor = System.Drawing.Color.MediumBlue
        Me.t.Location = New System.Drawing.Point(97, 27)
        Me.t.MaxLength = 4
        Me.t.Name = "t"
        Me.t.Size = New System.Drawing.Size(64, 21)
        Me.t.TabIndex = 2
        Me.t.Tag = "0123456789,-"
        Me.t.Text = "20"
        Me.t.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'p
        '
        Me.p.BackColor = System.Drawing.Color.White
        Me.p.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.p.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.p.ForeColor = System.Drawing.Color.MediumBlue
        Me.p.Location = New System.Drawing.Point(97, 77)
        Me.p.Name = "p"
        Me.p.ReadOnly = True
        Me.p.Size = New System.Drawing.Size(64, 21)
        Me.p.TabIndex = 87
        Me.p.TabStop = False
        Me.p.Text = "0"
        Me.p.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.BackColor = System.Drawing.Color.Transparent
        Me.Label68.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label68.Location = New System.Drawing.Point(4, 97)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(92, 26)
        Me.Label68.TabIndex = 3
        Me.Label68.Text = "Кинематическая" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "вязкость v*10  ="
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'nu
        '
        Me.nu.BackColor = System.Drawing.Color.White
        Me.nu.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.nu.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.nu.ForeColor = System.Drawing.Color.MediumBlue
        Me.nu.Location = New System.Drawing.Point(97, 102)
        Me.nu.Name = "nu"
        Me.nu.ReadOnly = True
        Me.nu.Size = New System.Drawing.Size(64, 21)
        Me.nu.TabIndex = 86
        Me.nu.TabStop = False
        Me.nu.Text = "0"
        Me.nu.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'onum
        '
        Me.onum.BackColor = System.Drawing.Color.WhiteSmoke
        Me.onum.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.onum.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.onum.ForeColor = System.Drawing.Color.MediumBlue
        Me.onum.Location = New System.Drawing.Point(97, 52)
        Me.onum.MaxLength = 4
        Me.onum.Name = "onum"
        Me.onum.Size = New System.Drawing.Size(64, 21)
        Me.onum.TabIndex = 3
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
        Me.Label77.Location = New System.Drawing.Point(0, 44)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(94, 26)
        Me.Label77.TabIndex = 3
        Me.Label77.Text = "Отметка над" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "уровнем моря h=" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label77.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.BackColor = System.Drawing.Color.Transparent
        Me.Label66.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label66.Location = New System.Drawing.Point(6, 28)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(89, 13)
        Me.Label66.TabIndex = 3
        Me.Label66.Text = "Температура t= "
        Me.Label66.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.BackColor = System.Drawing.Color.Transparent
        Me.Label67.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label67.Location = New System.Drawing.Point(2, 76)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(76, 13)
        Me.Label67.TabIndex = 3
        Me.Label67.Text = "Плотность p="
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.BackColor = System.Drawing.Color.Transparent
        Me.Label78.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label78.ForeColor = System.Drawing.Color.Black
        Me.Label78.Location = New System.Drawing.Point(162, 55)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(16, 15)
        Me.Label78.TabIndex = 3
        Me.Label78.Text = "м"
        Me.Label78.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.BackColor = System.Drawing.Color.Transparent
        Me.Label69.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label69.ForeColor = System.Drawing.Color.Black
        Me.Label69.Location = New System.Drawing.Point(161, 30)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(20, 15)
        Me.Label69.TabIndex = 3
        Me.Label69.Text = "°C"
        Me.Label69.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.BackColor = System.Drawing.Color.Transparent
        Me.Label70.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label70.ForeColor = System.Drawing.Color.Black
        Me.Label70.Location = New System.Drawing.Point(161, 79)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(34, 15)
        Me.Label70.TabIndex = 3
        Me.Label70.Text = "кг/м³"
        Me.Label70.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.BackColor = System.Drawing.Color.Transparent
        Me.Label71.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label71.ForeColor = System.Drawing.Color.Black
        Me.Label71.Location = New System.Drawing.Point(160, 105)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(29, 15)
        Me.Label71.TabIndex = 3
        Me.Label71.Text = "м²/c"
        Me.Label71.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox17
        '
        Me.GroupBox17.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox17.Controls.Add(Me.d)
        Me.GroupBox17.Controls.Add(Me.LV_KEY)
        Me.GroupBox17.Controls.Add(Me.podbor)
        Me.GroupBox17.Controls.Add(Me.v)
        Me.GroupBox17.Controls.Add(Me.raschet)
        Me.GroupBox17.Controls.Add(Me.s)
        Me.GroupBox17.Controls.Add(Me.ComboBox1)
        Me.GroupBox17.Controls.Add(Me.Label17)
        Me.GroupBox17.Controls.Add(Me.Label18)
        Me.GroupBox17.Controls.Add(Me.ComboBox2)
        Me.GroupBox17.Controls.Add(Me.Label19)
        Me.GroupBox17.Controls.Add(Me.Label20)
        Me.GroupBox17.Controls.Add(Me.Label21)
        Me.GroupBox17.Controls.Add(Me.Label59)
        Me.GroupBox17.Controls.Add(Me.Label60)
        Me.GroupBox17.Controls.Add(Me.Label61)
        Me.GroupBox17.Controls.Add(Me.Label63)
        Me.GroupBox17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GroupBox17.ForeColor = System.Drawing.Color.Black
        Me.GroupBox17.Location = New System.Drawing.Point(221, 17)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New System.Drawing.Size(210, 234)
        Me.GroupBox17.TabIndex = 43
        Me.GroupBox17.TabStop = False
        Me.GroupBox17.Text = "Воздуховод"
        '
        'd
        '
        Me.d.BackColor = System.Drawing.Color.White
        Me.d.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.d.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.d.ForeColor = System.Drawing.Color.MediumBlue
        Me.d.Location = New System.Drawing.Point(106, 208)
        Me.d.Name = "d"
        Me.d.ReadOnly = True
        Me.d.Size = New System.Drawing.Size(64, 21)
        Me.d.TabIndex = 86
        Me.d.TabStop = False
        Me.d.Text = "0"
        Me.d.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LV_KEY
        '
        Me.LV_KEY.BackColor = System.Drawing.Color.White
        Me.LV_KEY.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.LV_KEY.ForeColor = System.Drawing.Color.Red
        Me.LV_KEY.ImageIndex = 0
        Me.LV_KEY.ImageList = Me.vozdpic
        Me.LV_KEY.Location = New System.Drawing.Point(7, 15)
        Me.LV_KEY.Name = "LV_KEY"
        Me.LV_KEY.Size = New System.Drawing.Size(93, 81)
        Me.LV_KEY.TabIndex = 5
        Me.LV_KEY.Text = "сменить тип"
        Me.LV_KEY.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.LV_KEY, "Кликните эту картинку чтобы переключить сечение")
        Me.LV_KEY.UseVisualStyleBackColor = False
        '
        'vozdpic
        '
        Me.vozdpic.ImageStream = CType(resources.GetObject("vozdpic.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.vozdpic.TransparentColor = System.Drawing.Color.Transparent
        Me.vozdpic.Images.SetKeyName(0, "vvkr.bmp")
        Me.vozdpic.Images.SetKeyName(1, "vvpr.bmp")
        '
        'podbor
        '
        Me.podbor.BackColor = System.Drawing.Color.Transparent
        Me.podbor.ForeColor = System.Drawing.Color.Black
        Me.podbor.Location = New System.Drawing.Point(105, 15)
        Me.podbor.Name = "podbor"
        Me.podbor.Size = New System.Drawing.Size(99, 41)
        Me.podbor.TabIndex = 9
        Me.podbor.Text = "Подбор сечения и расчет"
        Me.podbor.UseVisualStyleBackColor = False
        '
        'v
        '
        Me.v.BackColor = System.Drawing.Color.White
        Me.v.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.v.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.v.ForeColor = System.Drawing.Color.MediumBlue
        Me.v.Location = New System.Drawing.Point(106, 183)
        Me.v.Name = "v"
        Me.v.ReadOnly = True
        Me.v.Size = New System.Drawing.Size(64, 21)
        Me.v.TabIndex = 88
        Me.v.TabStop = False
        Me.v.Text = "0"
        Me.v.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'raschet
        '
        Me.raschet.BackColor = System.Drawing.Color.Transparent
        Me.raschet.ForeColor = System.Drawing.Color.Black
        Me.raschet.Location = New System.Drawing.Point(105, 56)
        Me.raschet.Name = "raschet"
        Me.raschet.Size = New System.Drawing.Size(99, 40)
        Me.raschet.TabIndex = 10
        Me.raschet.Text = "Только расчет"
        Me.raschet.UseVisualStyleBackColor = False
        '
        's
        '
        Me.s.BackColor = System.Drawing.Color.White
        Me.s.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.s.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.s.ForeColor = System.Drawing.Color.MediumBlue
        Me.s.Location = New System.Drawing.Point(106, 158)
        Me.s.Name = "s"
        Me.s.ReadOnly = True
        Me.s.Size = New System.Drawing.Size(64, 21)
        Me.s.TabIndex = 87
        Me.s.TabStop = False
        Me.s.Text = "0"
        Me.s.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ComboBox1
        '
        Me.ComboBox1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.ComboBox1.ForeColor = System.Drawing.Color.MediumBlue
        Me.ComboBox1.Location = New System.Drawing.Point(86, 99)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(115, 23)
        Me.ComboBox1.TabIndex = 6
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Location = New System.Drawing.Point(5, 99)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(74, 26)
        Me.Label17.TabIndex = 3
        Me.Label17.Text = "Стандартный" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "типоразмер"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label18.Location = New System.Drawing.Point(19, 162)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(68, 13)
        Me.Label18.TabIndex = 3
        Me.Label18.Text = "Сечение S ="
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ComboBox2
        '
        Me.ComboBox2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ComboBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.ComboBox2.ForeColor = System.Drawing.Color.MediumBlue
        Me.ComboBox2.Location = New System.Drawing.Point(106, 129)
        Me.ComboBox2.MaxLength = 4
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(64, 23)
        Me.ComboBox2.TabIndex = 4
        Me.ComboBox2.Tag = "0123456789,"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label19.Location = New System.Drawing.Point(21, 179)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(67, 26)
        Me.Label19.TabIndex = 3
        Me.Label19.Text = "Скорость в" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "сечении V ="
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Black
        Me.Label20.Location = New System.Drawing.Point(169, 184)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(25, 15)
        Me.Label20.TabIndex = 3
        Me.Label20.Text = "м/c"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label21.Location = New System.Drawing.Point(10, 128)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(85, 26)
        Me.Label21.TabIndex = 3
        Me.Label21.Text = "Шероховатость" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "эквивалентная"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.BackColor = System.Drawing.Color.Transparent
        Me.Label59.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label59.ForeColor = System.Drawing.Color.Black
        Me.Label59.Location = New System.Drawing.Point(170, 132)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(25, 15)
        Me.Label59.TabIndex = 3
        Me.Label59.Text = "мм"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.BackColor = System.Drawing.Color.Transparent
        Me.Label60.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label60.Location = New System.Drawing.Point(8, 206)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(92, 26)
        Me.Label60.TabIndex = 3
        Me.Label60.Text = "Диаметр" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(эквивалентный)"
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.BackColor = System.Drawing.Color.Transparent
        Me.Label61.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label61.ForeColor = System.Drawing.Color.Black
        Me.Label61.Location = New System.Drawing.Point(169, 210)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(25, 15)
        Me.Label61.TabIndex = 3
        Me.Label61.Text = "мм"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.BackColor = System.Drawing.Color.Transparent
        Me.Label63.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label63.ForeColor = System.Drawing.Color.Black
        Me.Label63.Location = New System.Drawing.Point(169, 160)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(29, 15)
        Me.Label63.TabIndex = 3
        Me.Label63.Text = "мм²"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.GroupBox16)
        Me.GroupBox1.Controls.Add(Me.GroupBox17)
        Me.GroupBox1.Controls.Add(Me.GroupBox20)
        Me.GroupBox1.Controls.Add(Me.GroupBox18)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.Black
        Me.GroupBox1.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(438, 420)
        Me.GroupBox1.TabIndex = 45
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Расчет воздуховода"
        '
        'ToolTip1
        '
        Me.ToolTip1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ToolTip1.ForeColor = System.Drawing.Color.Black
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.ToolTipTitle = "Подсказка"
        '
        'RVV
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "RVV"
        Me.Size = New System.Drawing.Size(445, 431)
        Me.GroupBox20.ResumeLayout(False)
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        Me.GroupBox19.ResumeLayout(False)
        Me.GroupBox19.PerformLayout()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox16.PerformLayout()
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox18.PerformLayout()
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox17.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox20 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox15 As System.Windows.Forms.GroupBox
    Protected WithEvents ru As System.Windows.Forms.TextBox
    Friend WithEvents L As System.Windows.Forms.TextBox
    Protected WithEvents Label3 As System.Windows.Forms.Label
    Protected WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents tren As System.Windows.Forms.TextBox
    Protected WithEvents Label5 As System.Windows.Forms.Label
    Protected WithEvents Label6 As System.Windows.Forms.Label
    Protected WithEvents Label7 As System.Windows.Forms.Label
    Protected WithEvents Label8 As System.Windows.Forms.Label
    Protected WithEvents GroupBox19 As System.Windows.Forms.GroupBox
    Protected WithEvents z As System.Windows.Forms.TextBox
    Protected WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents sum As System.Windows.Forms.TextBox
    Protected WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents mes As System.Windows.Forms.TextBox
    Protected WithEvents Label74 As System.Windows.Forms.Label
    Protected WithEvents Label75 As System.Windows.Forms.Label
    Protected WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents GroupBox14 As System.Windows.Forms.GroupBox
    Friend WithEvents final As System.Windows.Forms.TextBox
    Protected WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents toCAD As System.Windows.Forms.Button
    Protected WithEvents GroupBox16 As System.Windows.Forms.GroupBox
    Friend WithEvents g As System.Windows.Forms.TextBox
    Friend WithEvents vmax As System.Windows.Forms.TextBox
    Protected WithEvents Label9 As System.Windows.Forms.Label
    Protected WithEvents srasch As System.Windows.Forms.TextBox
    Protected WithEvents Label10 As System.Windows.Forms.Label
    Protected WithEvents Label11 As System.Windows.Forms.Label
    Protected WithEvents Label12 As System.Windows.Forms.Label
    Protected WithEvents Label13 As System.Windows.Forms.Label
    Protected WithEvents Label14 As System.Windows.Forms.Label
    Protected WithEvents Label15 As System.Windows.Forms.Label
    Protected WithEvents Label16 As System.Windows.Forms.Label
    Protected WithEvents GroupBox18 As System.Windows.Forms.GroupBox
    Friend WithEvents t As System.Windows.Forms.TextBox
    Protected WithEvents p As System.Windows.Forms.TextBox
    Protected WithEvents Label68 As System.Windows.Forms.Label
    Protected WithEvents nu As System.Windows.Forms.TextBox
    Protected WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents onum As System.Windows.Forms.TextBox
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Protected WithEvents Label67 As System.Windows.Forms.Label
    Protected WithEvents Label78 As System.Windows.Forms.Label
    Protected WithEvents Label69 As System.Windows.Forms.Label
    Protected WithEvents Label70 As System.Windows.Forms.Label
    Protected WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents GroupBox17 As System.Windows.Forms.GroupBox
    Protected WithEvents d As System.Windows.Forms.TextBox
    Friend WithEvents LV_KEY As System.Windows.Forms.Button
    Friend WithEvents podbor As System.Windows.Forms.Button
    Friend WithEvents v As System.Windows.Forms.TextBox
    Friend WithEvents raschet As System.Windows.Forms.Button
    Protected WithEvents s As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Protected WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Protected WithEvents Label19 As System.Windows.Forms.Label
    Protected WithEvents Label20 As System.Windows.Forms.Label
    Protected WithEvents Label21 As System.Windows.Forms.Label
    Protected WithEvents Label59 As System.Windows.Forms.Label
    Protected WithEvents Label60 As System.Windows.Forms.Label
    Protected WithEvents Label61 As System.Windows.Forms.Label
    Protected WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents vozdpic As System.Windows.Forms.ImageList
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip

End Class
