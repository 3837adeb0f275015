<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Zont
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Zont))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label140 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label274 = New System.Windows.Forms.Label()
        Me.Label275 = New System.Windows.Forms.Label()
        Me.Label306 = New System.Windows.Forms.Label()
        Me.mes = New System.Windows.Forms.TextBox()
        Me.h = New System.Windows.Forms.TextBox()
        Me.Label304 = New System.Windows.Forms.Label()
        Me.kms = New System.Windows.Forms.TextBox()
        Me.Label301 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.LZ = New System.Windows.Forms.Label()
        Me.zontiki = New System.Windows.Forms.ImageList(Me.components)
        Me.CBh = New System.Windows.Forms.ComboBox()
        Me.raschet = New System.Windows.Forms.Button()
        Me.CB = New System.Windows.Forms.ComboBox()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.onum = New System.Windows.Forms.TextBox()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.g = New System.Windows.Forms.TextBox()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.t = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.GroupBox25 = New System.Windows.Forms.GroupBox()
        Me.s_a = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.v_a = New System.Windows.Forms.TextBox()
        Me.podbor_a = New System.Windows.Forms.Button()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.srasch_a = New System.Windows.Forms.TextBox()
        Me.vmax_a = New System.Windows.Forms.TextBox()
        Me.z_a = New System.Windows.Forms.TextBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox25.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label140)
        Me.GroupBox1.Controls.Add(Me.GroupBox3)
        Me.GroupBox1.Controls.Add(Me.GroupBox2)
        Me.GroupBox1.Controls.Add(Me.CBh)
        Me.GroupBox1.Controls.Add(Me.raschet)
        Me.GroupBox1.Controls.Add(Me.CB)
        Me.GroupBox1.Controls.Add(Me.Label77)
        Me.GroupBox1.Controls.Add(Me.onum)
        Me.GroupBox1.Controls.Add(Me.Label78)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Label97)
        Me.GroupBox1.Controls.Add(Me.g)
        Me.GroupBox1.Controls.Add(Me.Label98)
        Me.GroupBox1.Controls.Add(Me.t)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label99)
        Me.GroupBox1.Controls.Add(Me.GroupBox25)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.Black
        Me.GroupBox1.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(523, 370)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Расчет приточной / вытяжной шахты"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(182, 281)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(166, 12)
        Me.Label3.TabIndex = 74
        Me.Label3.Text = "Примечание: только круглое сечение"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label140
        '
        Me.Label140.AutoSize = True
        Me.Label140.BackColor = System.Drawing.Color.Transparent
        Me.Label140.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label140.ForeColor = System.Drawing.Color.Gray
        Me.Label140.Location = New System.Drawing.Point(187, 341)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(327, 24)
        Me.Label140.TabIndex = 74
        Me.Label140.Text = "Расчет производится по ""Справочник по гидравлическим сопротивлениям"" " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "д-р.техн.на" & _
            "ук Идельчик И.Е. диаграммы 3-18 и 11-20" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label140.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label274)
        Me.GroupBox3.Controls.Add(Me.Label275)
        Me.GroupBox3.Controls.Add(Me.Label306)
        Me.GroupBox3.Controls.Add(Me.mes)
        Me.GroupBox3.Controls.Add(Me.h)
        Me.GroupBox3.Controls.Add(Me.Label304)
        Me.GroupBox3.Controls.Add(Me.kms)
        Me.GroupBox3.Controls.Add(Me.Label301)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.Color.Black
        Me.GroupBox3.Location = New System.Drawing.Point(355, 110)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(161, 117)
        Me.GroupBox3.TabIndex = 73
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Результат расчета"
        '
        'Label274
        '
        Me.Label274.AutoSize = True
        Me.Label274.BackColor = System.Drawing.Color.Transparent
        Me.Label274.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label274.Location = New System.Drawing.Point(7, 53)
        Me.Label274.Name = "Label274"
        Me.Label274.Size = New System.Drawing.Size(59, 13)
        Me.Label274.TabIndex = 23
        Me.Label274.Text = "высота h="
        Me.Label274.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label275
        '
        Me.Label275.AutoSize = True
        Me.Label275.BackColor = System.Drawing.Color.Transparent
        Me.Label275.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label275.Location = New System.Drawing.Point(31, 26)
        Me.Label275.Name = "Label275"
        Me.Label275.Size = New System.Drawing.Size(36, 13)
        Me.Label275.TabIndex = 22
        Me.Label275.Text = "КМС="
        Me.Label275.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label306
        '
        Me.Label306.AutoSize = True
        Me.Label306.BackColor = System.Drawing.Color.Transparent
        Me.Label306.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label306.Location = New System.Drawing.Point(118, 80)
        Me.Label306.Name = "Label306"
        Me.Label306.Size = New System.Drawing.Size(21, 13)
        Me.Label306.TabIndex = 20
        Me.Label306.Text = "Па"
        Me.Label306.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'mes
        '
        Me.mes.BackColor = System.Drawing.Color.White
        Me.mes.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.mes.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.mes.ForeColor = System.Drawing.Color.MediumBlue
        Me.mes.Location = New System.Drawing.Point(70, 77)
        Me.mes.Name = "mes"
        Me.mes.ReadOnly = True
        Me.mes.Size = New System.Drawing.Size(48, 21)
        Me.mes.TabIndex = 16
        Me.mes.TabStop = False
        Me.mes.Text = "0"
        Me.mes.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'h
        '
        Me.h.BackColor = System.Drawing.Color.White
        Me.h.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.h.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.h.ForeColor = System.Drawing.Color.MediumBlue
        Me.h.Location = New System.Drawing.Point(70, 49)
        Me.h.Name = "h"
        Me.h.ReadOnly = True
        Me.h.Size = New System.Drawing.Size(48, 21)
        Me.h.TabIndex = 15
        Me.h.TabStop = False
        Me.h.Text = "0"
        Me.h.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label304
        '
        Me.Label304.AutoSize = True
        Me.Label304.BackColor = System.Drawing.Color.Transparent
        Me.Label304.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label304.Location = New System.Drawing.Point(11, 74)
        Me.Label304.Name = "Label304"
        Me.Label304.Size = New System.Drawing.Size(55, 26)
        Me.Label304.TabIndex = 19
        Me.Label304.Text = "Потери" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "давления"
        Me.Label304.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'kms
        '
        Me.kms.BackColor = System.Drawing.Color.White
        Me.kms.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kms.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.kms.ForeColor = System.Drawing.Color.MediumBlue
        Me.kms.Location = New System.Drawing.Point(70, 22)
        Me.kms.Name = "kms"
        Me.kms.ReadOnly = True
        Me.kms.Size = New System.Drawing.Size(60, 21)
        Me.kms.TabIndex = 18
        Me.kms.TabStop = False
        Me.kms.Text = "0"
        Me.kms.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label301
        '
        Me.Label301.AutoSize = True
        Me.Label301.BackColor = System.Drawing.Color.Transparent
        Me.Label301.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label301.Location = New System.Drawing.Point(117, 52)
        Me.Label301.Name = "Label301"
        Me.Label301.Size = New System.Drawing.Size(23, 13)
        Me.Label301.TabIndex = 21
        Me.Label301.Text = "мм"
        Me.Label301.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.LZ)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.Black
        Me.GroupBox2.Location = New System.Drawing.Point(182, 64)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(167, 217)
        Me.GroupBox2.TabIndex = 72
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Чертёж (из справочника)"
        '
        'LZ
        '
        Me.LZ.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.LZ.ImageIndex = 0
        Me.LZ.ImageList = Me.zontiki
        Me.LZ.Location = New System.Drawing.Point(3, 14)
        Me.LZ.Name = "LZ"
        Me.LZ.Size = New System.Drawing.Size(160, 200)
        Me.LZ.TabIndex = 71
        Me.ToolTip1.SetToolTip(Me.LZ, "Только круглое сечение")
        '
        'zontiki
        '
        Me.zontiki.ImageStream = CType(resources.GetObject("zontiki.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.zontiki.TransparentColor = System.Drawing.Color.White
        Me.zontiki.Images.SetKeyName(0, "zp1.bmp")
        Me.zontiki.Images.SetKeyName(1, "zp2.bmp")
        Me.zontiki.Images.SetKeyName(2, "zp3.bmp")
        Me.zontiki.Images.SetKeyName(3, "zp4.bmp")
        Me.zontiki.Images.SetKeyName(4, "zp5.bmp")
        Me.zontiki.Images.SetKeyName(5, "zp6.bmp")
        Me.zontiki.Images.SetKeyName(6, "zv1.bmp")
        Me.zontiki.Images.SetKeyName(7, "zv2.bmp")
        Me.zontiki.Images.SetKeyName(8, "zv3.bmp")
        Me.zontiki.Images.SetKeyName(9, "zv4.bmp")
        Me.zontiki.Images.SetKeyName(10, "zv5.bmp")
        '
        'CBh
        '
        Me.CBh.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBh.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CBh.ForeColor = System.Drawing.Color.MediumBlue
        Me.CBh.FormattingEnabled = True
        Me.CBh.Location = New System.Drawing.Point(291, 317)
        Me.CBh.Name = "CBh"
        Me.CBh.Size = New System.Drawing.Size(76, 23)
        Me.CBh.TabIndex = 7
        '
        'raschet
        '
        Me.raschet.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.raschet.Location = New System.Drawing.Point(381, 240)
        Me.raschet.Name = "raschet"
        Me.raschet.Size = New System.Drawing.Size(121, 29)
        Me.raschet.TabIndex = 8
        Me.raschet.Text = "Расчет"
        Me.raschet.UseVisualStyleBackColor = True
        '
        'CB
        '
        Me.CB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CB.ForeColor = System.Drawing.Color.MediumBlue
        Me.CB.FormattingEnabled = True
        Me.CB.Location = New System.Drawing.Point(180, 293)
        Me.CB.Name = "CB"
        Me.CB.Size = New System.Drawing.Size(338, 23)
        Me.CB.TabIndex = 6
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.BackColor = System.Drawing.Color.Transparent
        Me.Label77.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label77.ForeColor = System.Drawing.Color.Black
        Me.Label77.Location = New System.Drawing.Point(5, 76)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(94, 26)
        Me.Label77.TabIndex = 66
        Me.Label77.Text = "Отметка над" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "уровнем моря h=" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label77.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'onum
        '
        Me.onum.BackColor = System.Drawing.Color.WhiteSmoke
        Me.onum.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.onum.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.onum.ForeColor = System.Drawing.Color.MediumBlue
        Me.onum.Location = New System.Drawing.Point(103, 80)
        Me.onum.MaxLength = 4
        Me.onum.Name = "onum"
        Me.onum.Size = New System.Drawing.Size(49, 21)
        Me.onum.TabIndex = 2
        Me.onum.Tag = "0123456789"
        Me.onum.Text = "200"
        Me.onum.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.BackColor = System.Drawing.Color.Transparent
        Me.Label78.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label78.ForeColor = System.Drawing.Color.Black
        Me.Label78.Location = New System.Drawing.Point(152, 82)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(16, 15)
        Me.Label78.TabIndex = 65
        Me.Label78.Text = "м"
        Me.Label78.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(25, 29)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(60, 13)
        Me.Label1.TabIndex = 64
        Me.Label1.Text = "Расход G="
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.BackColor = System.Drawing.Color.Transparent
        Me.Label97.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label97.ForeColor = System.Drawing.Color.Black
        Me.Label97.Location = New System.Drawing.Point(152, 30)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(29, 15)
        Me.Label97.TabIndex = 61
        Me.Label97.Text = "м³/ч"
        Me.Label97.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'g
        '
        Me.g.BackColor = System.Drawing.Color.WhiteSmoke
        Me.g.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.g.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.g.ForeColor = System.Drawing.Color.MediumBlue
        Me.g.Location = New System.Drawing.Point(91, 26)
        Me.g.MaxLength = 6
        Me.g.Name = "g"
        Me.g.Size = New System.Drawing.Size(60, 22)
        Me.g.TabIndex = 0
        Me.g.Tag = "0123456789,"
        Me.g.Text = "200"
        Me.g.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.BackColor = System.Drawing.Color.Transparent
        Me.Label98.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label98.ForeColor = System.Drawing.Color.Black
        Me.Label98.Location = New System.Drawing.Point(12, 59)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(89, 13)
        Me.Label98.TabIndex = 63
        Me.Label98.Text = "Температура t= "
        Me.Label98.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        't
        '
        Me.t.BackColor = System.Drawing.Color.WhiteSmoke
        Me.t.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.t.ForeColor = System.Drawing.Color.MediumBlue
        Me.t.Location = New System.Drawing.Point(103, 55)
        Me.t.MaxLength = 4
        Me.t.Name = "t"
        Me.t.Size = New System.Drawing.Size(49, 21)
        Me.t.TabIndex = 1
        Me.t.Tag = "0123456789,-"
        Me.t.Text = "20"
        Me.t.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(184, 320)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(103, 15)
        Me.Label2.TabIndex = 62
        Me.Label2.Text = "Отношение h/Do"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.BackColor = System.Drawing.Color.Transparent
        Me.Label99.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label99.ForeColor = System.Drawing.Color.Black
        Me.Label99.Location = New System.Drawing.Point(151, 59)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(20, 15)
        Me.Label99.TabIndex = 62
        Me.Label99.Text = "°C"
        Me.Label99.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        Me.GroupBox25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GroupBox25.ForeColor = System.Drawing.Color.Black
        Me.GroupBox25.Location = New System.Drawing.Point(7, 112)
        Me.GroupBox25.Name = "GroupBox25"
        Me.GroupBox25.Size = New System.Drawing.Size(168, 232)
        Me.GroupBox25.TabIndex = 17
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
        Me.Label26.Location = New System.Drawing.Point(5, 158)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(68, 16)
        Me.Label26.TabIndex = 43
        Me.Label26.Text = "Сечение S="
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.BackColor = System.Drawing.Color.Transparent
        Me.Label64.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label64.Location = New System.Drawing.Point(10, 176)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(56, 24)
        Me.Label64.TabIndex = 45
        Me.Label64.Text = "Скорость в" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "сечении V ="
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label27.Location = New System.Drawing.Point(129, 180)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(25, 15)
        Me.Label27.TabIndex = 46
        Me.Label27.Text = "м/c"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.Color.Transparent
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label28.Location = New System.Drawing.Point(129, 156)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(29, 15)
        Me.Label28.TabIndex = 44
        Me.Label28.Text = "мм²"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.Black
        Me.Label29.Location = New System.Drawing.Point(7, 85)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(157, 13)
        Me.Label29.TabIndex = 42
        Me.Label29.Text = "Определить типоразмер:"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.BackColor = System.Drawing.Color.Transparent
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label30.Location = New System.Drawing.Point(133, 32)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(25, 15)
        Me.Label30.TabIndex = 36
        Me.Label30.Text = "м/c"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.Color.Transparent
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label31.Location = New System.Drawing.Point(9, 31)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(58, 24)
        Me.Label31.TabIndex = 39
        Me.Label31.Text = "Ограничить" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "скорость V="
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.BackColor = System.Drawing.Color.Transparent
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label32.Location = New System.Drawing.Point(133, 56)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(29, 15)
        Me.Label32.TabIndex = 37
        Me.Label32.Text = "мм²"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.BackColor = System.Drawing.Color.Transparent
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label33.Location = New System.Drawing.Point(11, 55)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(53, 24)
        Me.Label33.TabIndex = 38
        Me.Label33.Text = "Расчетное" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "сечение S="
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.BackColor = System.Drawing.Color.Transparent
        Me.Label84.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label84.ForeColor = System.Drawing.Color.Black
        Me.Label84.Location = New System.Drawing.Point(4, 136)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(161, 13)
        Me.Label84.TabIndex = 40
        Me.Label84.Text = "Фактические параметры:"
        Me.Label84.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.BackColor = System.Drawing.Color.Transparent
        Me.Label85.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label85.ForeColor = System.Drawing.Color.Black
        Me.Label85.Location = New System.Drawing.Point(15, 14)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(140, 13)
        Me.Label85.TabIndex = 41
        Me.Label85.Text = "Исходные параметры:"
        Me.Label85.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.BackColor = System.Drawing.Color.Transparent
        Me.Label79.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label79.Location = New System.Drawing.Point(10, 208)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(53, 12)
        Me.Label79.TabIndex = 34
        Me.Label79.Text = "Дин. давл="
        Me.Label79.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.BackColor = System.Drawing.Color.Transparent
        Me.Label81.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label81.Location = New System.Drawing.Point(131, 207)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(23, 15)
        Me.Label81.TabIndex = 35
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
        'ToolTip1
        '
        Me.ToolTip1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ToolTip1.ForeColor = System.Drawing.Color.Black
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.ToolTipTitle = "Подсказка"
        '
        'Zont
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "Zont"
        Me.Size = New System.Drawing.Size(529, 377)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox25.ResumeLayout(False)
        Me.GroupBox25.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox25 As System.Windows.Forms.GroupBox
    Protected WithEvents s_a As System.Windows.Forms.TextBox
    Friend WithEvents v_a As System.Windows.Forms.TextBox
    Friend WithEvents podbor_a As System.Windows.Forms.Button
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Protected WithEvents srasch_a As System.Windows.Forms.TextBox
    Friend WithEvents vmax_a As System.Windows.Forms.TextBox
    Protected WithEvents z_a As System.Windows.Forms.TextBox
    Friend WithEvents zontiki As System.Windows.Forms.ImageList
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents onum As System.Windows.Forms.TextBox
    Protected WithEvents Label78 As System.Windows.Forms.Label
    Protected WithEvents Label1 As System.Windows.Forms.Label
    Protected WithEvents Label97 As System.Windows.Forms.Label
    Friend WithEvents g As System.Windows.Forms.TextBox
    Friend WithEvents Label98 As System.Windows.Forms.Label
    Friend WithEvents t As System.Windows.Forms.TextBox
    Protected WithEvents Label99 As System.Windows.Forms.Label
    Friend WithEvents CB As System.Windows.Forms.ComboBox
    Friend WithEvents raschet As System.Windows.Forms.Button
    Friend WithEvents CBh As System.Windows.Forms.ComboBox
    Friend WithEvents LZ As System.Windows.Forms.Label
    Protected WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Protected WithEvents Label274 As System.Windows.Forms.Label
    Protected WithEvents Label275 As System.Windows.Forms.Label
    Protected WithEvents Label306 As System.Windows.Forms.Label
    Friend WithEvents mes As System.Windows.Forms.TextBox
    Friend WithEvents h As System.Windows.Forms.TextBox
    Protected WithEvents Label304 As System.Windows.Forms.Label
    Friend WithEvents kms As System.Windows.Forms.TextBox
    Protected WithEvents Label301 As System.Windows.Forms.Label
    Protected WithEvents Label140 As System.Windows.Forms.Label
    Protected WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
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

End Class
