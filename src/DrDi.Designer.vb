<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DrDi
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DrDi))
        Me.Label99 = New System.Windows.Forms.Label()
        Me.t = New System.Windows.Forms.TextBox()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.GroupBox25 = New System.Windows.Forms.GroupBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.s_a = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.v_a = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.podbor_a = New System.Windows.Forms.Button()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.srasch_a = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.vmax_a = New System.Windows.Forms.TextBox()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.z_a = New System.Windows.Forms.TextBox()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.g = New System.Windows.Forms.TextBox()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.onum = New System.Windows.Forms.TextBox()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.GroupBox37 = New System.Windows.Forms.GroupBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.GroupBox43 = New System.Windows.Forms.GroupBox()
        Me.Label274 = New System.Windows.Forms.Label()
        Me.Label275 = New System.Windows.Forms.Label()
        Me.diam_drd = New System.Windows.Forms.TextBox()
        Me.fnaf_drd = New System.Windows.Forms.TextBox()
        Me.kms_drd = New System.Windows.Forms.TextBox()
        Me.Label303 = New System.Windows.Forms.Label()
        Me.Label301 = New System.Windows.Forms.Label()
        Me.Label304 = New System.Windows.Forms.Label()
        Me.mes_drd = New System.Windows.Forms.TextBox()
        Me.Label306 = New System.Windows.Forms.Label()
        Me.GroupBox44 = New System.Windows.Forms.GroupBox()
        Me.pryamaya_drd = New System.Windows.Forms.RadioButton()
        Me.Obratnaya_drd = New System.Windows.Forms.RadioButton()
        Me.data_drd = New System.Windows.Forms.TextBox()
        Me.labeldata_drd = New System.Windows.Forms.Label()
        Me.GroupBox45 = New System.Windows.Forms.GroupBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.LDK = New System.Windows.Forms.Label()
        Me.elpic = New System.Windows.Forms.ImageList(Me.components)
        Me.zdiam_drd = New System.Windows.Forms.RadioButton()
        Me.zfnaf_drd = New System.Windows.Forms.RadioButton()
        Me.Label300 = New System.Windows.Forms.Label()
        Me.Label325 = New System.Windows.Forms.Label()
        Me.raschet = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.GroupBox25.SuspendLayout()
        Me.GroupBox37.SuspendLayout()
        Me.GroupBox43.SuspendLayout()
        Me.GroupBox44.SuspendLayout()
        Me.GroupBox45.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.BackColor = System.Drawing.Color.Transparent
        Me.Label99.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label99.ForeColor = System.Drawing.Color.Black
        Me.Label99.Location = New System.Drawing.Point(314, 21)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(20, 15)
        Me.Label99.TabIndex = 52
        Me.Label99.Text = "°C"
        Me.Label99.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        't
        '
        Me.t.BackColor = System.Drawing.Color.WhiteSmoke
        Me.t.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.t.ForeColor = System.Drawing.Color.MediumBlue
        Me.t.Location = New System.Drawing.Point(264, 19)
        Me.t.MaxLength = 4
        Me.t.Name = "t"
        Me.t.Size = New System.Drawing.Size(49, 21)
        Me.t.TabIndex = 1
        Me.t.Tag = "0123456789,-"
        Me.t.Text = "20"
        Me.t.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.BackColor = System.Drawing.Color.Transparent
        Me.Label98.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label98.ForeColor = System.Drawing.Color.Black
        Me.Label98.Location = New System.Drawing.Point(173, 23)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(89, 13)
        Me.Label98.TabIndex = 53
        Me.Label98.Text = "Температура t= "
        Me.Label98.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox25
        '
        Me.GroupBox25.Controls.Add(Me.Label26)
        Me.GroupBox25.Controls.Add(Me.Label64)
        Me.GroupBox25.Controls.Add(Me.s_a)
        Me.GroupBox25.Controls.Add(Me.Label27)
        Me.GroupBox25.Controls.Add(Me.v_a)
        Me.GroupBox25.Controls.Add(Me.Label28)
        Me.GroupBox25.Controls.Add(Me.podbor_a)
        Me.GroupBox25.Controls.Add(Me.Label29)
        Me.GroupBox25.Controls.Add(Me.ComboBox1)
        Me.GroupBox25.Controls.Add(Me.srasch_a)
        Me.GroupBox25.Controls.Add(Me.Label30)
        Me.GroupBox25.Controls.Add(Me.Label31)
        Me.GroupBox25.Controls.Add(Me.Label32)
        Me.GroupBox25.Controls.Add(Me.Label33)
        Me.GroupBox25.Controls.Add(Me.vmax_a)
        Me.GroupBox25.Controls.Add(Me.Label84)
        Me.GroupBox25.Controls.Add(Me.Label85)
        Me.GroupBox25.Controls.Add(Me.Label79)
        Me.GroupBox25.Controls.Add(Me.z_a)
        Me.GroupBox25.Controls.Add(Me.Label81)
        Me.GroupBox25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GroupBox25.ForeColor = System.Drawing.Color.Black
        Me.GroupBox25.Location = New System.Drawing.Point(6, 68)
        Me.GroupBox25.Name = "GroupBox25"
        Me.GroupBox25.Size = New System.Drawing.Size(168, 232)
        Me.GroupBox25.TabIndex = 54
        Me.GroupBox25.TabStop = False
        Me.GroupBox25.Text = "Определить сечение"
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label26.Location = New System.Drawing.Point(4, 158)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(68, 16)
        Me.Label26.TabIndex = 17
        Me.Label26.Text = "Сечение S="
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.BackColor = System.Drawing.Color.Transparent
        Me.Label64.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label64.Location = New System.Drawing.Point(9, 176)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(56, 24)
        Me.Label64.TabIndex = 19
        Me.Label64.Text = "Скорость в" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "сечении V ="
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label27.Location = New System.Drawing.Point(128, 180)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(25, 15)
        Me.Label27.TabIndex = 20
        Me.Label27.Text = "м/c"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.Color.Transparent
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label28.Location = New System.Drawing.Point(128, 156)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(29, 15)
        Me.Label28.TabIndex = 18
        Me.Label28.Text = "мм²"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.Black
        Me.Label29.Location = New System.Drawing.Point(6, 85)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(157, 13)
        Me.Label29.TabIndex = 14
        Me.Label29.Text = "Определить типоразмер:"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.BackColor = System.Drawing.Color.Transparent
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label30.Location = New System.Drawing.Point(132, 32)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(25, 15)
        Me.Label30.TabIndex = 8
        Me.Label30.Text = "м/c"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.Color.Transparent
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label31.Location = New System.Drawing.Point(8, 31)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(58, 24)
        Me.Label31.TabIndex = 11
        Me.Label31.Text = "Ограничить" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "скорость V="
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.BackColor = System.Drawing.Color.Transparent
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label32.Location = New System.Drawing.Point(132, 56)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(29, 15)
        Me.Label32.TabIndex = 9
        Me.Label32.Text = "мм²"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.BackColor = System.Drawing.Color.Transparent
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label33.Location = New System.Drawing.Point(10, 55)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(53, 24)
        Me.Label33.TabIndex = 10
        Me.Label33.Text = "Расчетное" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "сечение S="
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.BackColor = System.Drawing.Color.Transparent
        Me.Label84.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label84.ForeColor = System.Drawing.Color.Black
        Me.Label84.Location = New System.Drawing.Point(3, 136)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(161, 13)
        Me.Label84.TabIndex = 14
        Me.Label84.Text = "Фактические параметры:"
        Me.Label84.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.BackColor = System.Drawing.Color.Transparent
        Me.Label85.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label85.ForeColor = System.Drawing.Color.Black
        Me.Label85.Location = New System.Drawing.Point(14, 14)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(140, 13)
        Me.Label85.TabIndex = 14
        Me.Label85.Text = "Исходные параметры:"
        Me.Label85.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.BackColor = System.Drawing.Color.Transparent
        Me.Label79.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label79.Location = New System.Drawing.Point(9, 208)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(53, 12)
        Me.Label79.TabIndex = 3
        Me.Label79.Text = "Дин. давл="
        Me.Label79.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.BackColor = System.Drawing.Color.Transparent
        Me.Label81.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label81.Location = New System.Drawing.Point(130, 207)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(23, 15)
        Me.Label81.TabIndex = 3
        Me.Label81.Text = "Па"
        Me.Label81.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'g
        '
        Me.g.BackColor = System.Drawing.Color.WhiteSmoke
        Me.g.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.g.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.g.ForeColor = System.Drawing.Color.MediumBlue
        Me.g.Location = New System.Drawing.Point(72, 22)
        Me.g.MaxLength = 6
        Me.g.Name = "g"
        Me.g.Size = New System.Drawing.Size(60, 22)
        Me.g.TabIndex = 0
        Me.g.Tag = "0123456789,"
        Me.g.Text = "200"
        Me.g.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.BackColor = System.Drawing.Color.Transparent
        Me.Label97.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label97.ForeColor = System.Drawing.Color.Black
        Me.Label97.Location = New System.Drawing.Point(132, 26)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(29, 15)
        Me.Label97.TabIndex = 51
        Me.Label97.Text = "м³/ч"
        Me.Label97.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(9, 29)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(60, 13)
        Me.Label1.TabIndex = 55
        Me.Label1.Text = "Расход G="
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.BackColor = System.Drawing.Color.Transparent
        Me.Label78.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label78.ForeColor = System.Drawing.Color.Black
        Me.Label78.Location = New System.Drawing.Point(315, 46)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(16, 15)
        Me.Label78.TabIndex = 56
        Me.Label78.Text = "м"
        Me.Label78.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'onum
        '
        Me.onum.BackColor = System.Drawing.Color.WhiteSmoke
        Me.onum.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.onum.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.onum.ForeColor = System.Drawing.Color.MediumBlue
        Me.onum.Location = New System.Drawing.Point(264, 43)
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
        Me.Label77.Location = New System.Drawing.Point(99, 48)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(162, 13)
        Me.Label77.TabIndex = 57
        Me.Label77.Text = "Отметка над уровнем моря h=" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label77.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox37
        '
        Me.GroupBox37.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox37.Controls.Add(Me.Label3)
        Me.GroupBox37.Controls.Add(Me.GroupBox43)
        Me.GroupBox37.Controls.Add(Me.Label77)
        Me.GroupBox37.Controls.Add(Me.GroupBox44)
        Me.GroupBox37.Controls.Add(Me.onum)
        Me.GroupBox37.Controls.Add(Me.GroupBox45)
        Me.GroupBox37.Controls.Add(Me.Label78)
        Me.GroupBox37.Controls.Add(Me.Label325)
        Me.GroupBox37.Controls.Add(Me.Label1)
        Me.GroupBox37.Controls.Add(Me.raschet)
        Me.GroupBox37.Controls.Add(Me.Label97)
        Me.GroupBox37.Controls.Add(Me.g)
        Me.GroupBox37.Controls.Add(Me.GroupBox25)
        Me.GroupBox37.Controls.Add(Me.Label98)
        Me.GroupBox37.Controls.Add(Me.t)
        Me.GroupBox37.Controls.Add(Me.Label99)
        Me.GroupBox37.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GroupBox37.ForeColor = System.Drawing.Color.Black
        Me.GroupBox37.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox37.Name = "GroupBox37"
        Me.GroupBox37.Size = New System.Drawing.Size(524, 319)
        Me.GroupBox37.TabIndex = 49
        Me.GroupBox37.TabStop = False
        Me.GroupBox37.Text = "Расчет дроссельной диафрагмы"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Red
        Me.Label3.Location = New System.Drawing.Point(383, 9)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(142, 24)
        Me.Label3.TabIndex = 58
        Me.Label3.Text = "Щелчек на изображении" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "изменяет сечение круг/прямоуг."
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox43
        '
        Me.GroupBox43.Controls.Add(Me.Label274)
        Me.GroupBox43.Controls.Add(Me.Label275)
        Me.GroupBox43.Controls.Add(Me.diam_drd)
        Me.GroupBox43.Controls.Add(Me.fnaf_drd)
        Me.GroupBox43.Controls.Add(Me.kms_drd)
        Me.GroupBox43.Controls.Add(Me.Label303)
        Me.GroupBox43.Controls.Add(Me.Label301)
        Me.GroupBox43.Controls.Add(Me.Label304)
        Me.GroupBox43.Controls.Add(Me.mes_drd)
        Me.GroupBox43.Controls.Add(Me.Label306)
        Me.GroupBox43.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.GroupBox43.ForeColor = System.Drawing.Color.Black
        Me.GroupBox43.Location = New System.Drawing.Point(383, 184)
        Me.GroupBox43.Name = "GroupBox43"
        Me.GroupBox43.Size = New System.Drawing.Size(128, 118)
        Me.GroupBox43.TabIndex = 53
        Me.GroupBox43.TabStop = False
        Me.GroupBox43.Text = "Результаты"
        '
        'Label274
        '
        Me.Label274.AutoSize = True
        Me.Label274.BackColor = System.Drawing.Color.Transparent
        Me.Label274.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label274.Location = New System.Drawing.Point(8, 67)
        Me.Label274.Name = "Label274"
        Me.Label274.Size = New System.Drawing.Size(48, 13)
        Me.Label274.TabIndex = 3
        Me.Label274.Text = "Fо / Fп="
        Me.Label274.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label275
        '
        Me.Label275.AutoSize = True
        Me.Label275.BackColor = System.Drawing.Color.Transparent
        Me.Label275.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label275.Location = New System.Drawing.Point(19, 20)
        Me.Label275.Name = "Label275"
        Me.Label275.Size = New System.Drawing.Size(36, 13)
        Me.Label275.TabIndex = 3
        Me.Label275.Text = "КМС="
        Me.Label275.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'diam_drd
        '
        Me.diam_drd.BackColor = System.Drawing.Color.White
        Me.diam_drd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.diam_drd.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.diam_drd.ForeColor = System.Drawing.Color.MediumBlue
        Me.diam_drd.Location = New System.Drawing.Point(56, 39)
        Me.diam_drd.Name = "diam_drd"
        Me.diam_drd.ReadOnly = True
        Me.diam_drd.Size = New System.Drawing.Size(48, 21)
        Me.diam_drd.TabIndex = 0
        Me.diam_drd.TabStop = False
        Me.diam_drd.Text = "0"
        Me.diam_drd.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'fnaf_drd
        '
        Me.fnaf_drd.BackColor = System.Drawing.Color.White
        Me.fnaf_drd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.fnaf_drd.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.fnaf_drd.ForeColor = System.Drawing.Color.MediumBlue
        Me.fnaf_drd.Location = New System.Drawing.Point(56, 63)
        Me.fnaf_drd.Name = "fnaf_drd"
        Me.fnaf_drd.ReadOnly = True
        Me.fnaf_drd.Size = New System.Drawing.Size(48, 21)
        Me.fnaf_drd.TabIndex = 0
        Me.fnaf_drd.TabStop = False
        Me.fnaf_drd.Text = "0"
        Me.fnaf_drd.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'kms_drd
        '
        Me.kms_drd.BackColor = System.Drawing.Color.White
        Me.kms_drd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kms_drd.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.kms_drd.ForeColor = System.Drawing.Color.MediumBlue
        Me.kms_drd.Location = New System.Drawing.Point(56, 15)
        Me.kms_drd.Name = "kms_drd"
        Me.kms_drd.ReadOnly = True
        Me.kms_drd.Size = New System.Drawing.Size(60, 21)
        Me.kms_drd.TabIndex = 0
        Me.kms_drd.TabStop = False
        Me.kms_drd.Text = "0"
        Me.kms_drd.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label303
        '
        Me.Label303.AutoSize = True
        Me.Label303.BackColor = System.Drawing.Color.Transparent
        Me.Label303.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label303.Location = New System.Drawing.Point(0, 43)
        Me.Label303.Name = "Label303"
        Me.Label303.Size = New System.Drawing.Size(59, 13)
        Me.Label303.TabIndex = 14
        Me.Label303.Text = "Диам.отв."
        Me.Label303.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label301
        '
        Me.Label301.AutoSize = True
        Me.Label301.BackColor = System.Drawing.Color.Transparent
        Me.Label301.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label301.Location = New System.Drawing.Point(103, 40)
        Me.Label301.Name = "Label301"
        Me.Label301.Size = New System.Drawing.Size(25, 15)
        Me.Label301.TabIndex = 3
        Me.Label301.Text = "мм"
        Me.Label301.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label304
        '
        Me.Label304.AutoSize = True
        Me.Label304.BackColor = System.Drawing.Color.Transparent
        Me.Label304.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label304.Location = New System.Drawing.Point(0, 84)
        Me.Label304.Name = "Label304"
        Me.Label304.Size = New System.Drawing.Size(55, 26)
        Me.Label304.TabIndex = 3
        Me.Label304.Text = "Потери" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "давления"
        Me.Label304.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'mes_drd
        '
        Me.mes_drd.BackColor = System.Drawing.Color.White
        Me.mes_drd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.mes_drd.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.mes_drd.ForeColor = System.Drawing.Color.MediumBlue
        Me.mes_drd.Location = New System.Drawing.Point(56, 87)
        Me.mes_drd.Name = "mes_drd"
        Me.mes_drd.ReadOnly = True
        Me.mes_drd.Size = New System.Drawing.Size(48, 21)
        Me.mes_drd.TabIndex = 0
        Me.mes_drd.TabStop = False
        Me.mes_drd.Text = "0"
        Me.mes_drd.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label306
        '
        Me.Label306.AutoSize = True
        Me.Label306.BackColor = System.Drawing.Color.Transparent
        Me.Label306.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label306.Location = New System.Drawing.Point(104, 91)
        Me.Label306.Name = "Label306"
        Me.Label306.Size = New System.Drawing.Size(23, 15)
        Me.Label306.TabIndex = 3
        Me.Label306.Text = "Па"
        Me.Label306.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox44
        '
        Me.GroupBox44.Controls.Add(Me.pryamaya_drd)
        Me.GroupBox44.Controls.Add(Me.Obratnaya_drd)
        Me.GroupBox44.Controls.Add(Me.data_drd)
        Me.GroupBox44.Controls.Add(Me.labeldata_drd)
        Me.GroupBox44.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.GroupBox44.ForeColor = System.Drawing.Color.Black
        Me.GroupBox44.Location = New System.Drawing.Point(384, 48)
        Me.GroupBox44.Name = "GroupBox44"
        Me.GroupBox44.Size = New System.Drawing.Size(128, 79)
        Me.GroupBox44.TabIndex = 52
        Me.GroupBox44.TabStop = False
        Me.GroupBox44.Text = "Задача"
        '
        'pryamaya_drd
        '
        Me.pryamaya_drd.AutoSize = True
        Me.pryamaya_drd.Checked = True
        Me.pryamaya_drd.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.pryamaya_drd.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.pryamaya_drd.ForeColor = System.Drawing.Color.Black
        Me.pryamaya_drd.Location = New System.Drawing.Point(8, 13)
        Me.pryamaya_drd.Name = "pryamaya_drd"
        Me.pryamaya_drd.Size = New System.Drawing.Size(70, 19)
        Me.pryamaya_drd.TabIndex = 6
        Me.pryamaya_drd.TabStop = True
        Me.pryamaya_drd.Text = "Прямая"
        '
        'Obratnaya_drd
        '
        Me.Obratnaya_drd.AutoSize = True
        Me.Obratnaya_drd.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Obratnaya_drd.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Obratnaya_drd.ForeColor = System.Drawing.Color.Black
        Me.Obratnaya_drd.Location = New System.Drawing.Point(8, 29)
        Me.Obratnaya_drd.Name = "Obratnaya_drd"
        Me.Obratnaya_drd.Size = New System.Drawing.Size(82, 19)
        Me.Obratnaya_drd.TabIndex = 7
        Me.Obratnaya_drd.TabStop = True
        Me.Obratnaya_drd.Text = "Обратная"
        '
        'data_drd
        '
        Me.data_drd.BackColor = System.Drawing.Color.WhiteSmoke
        Me.data_drd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.data_drd.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.data_drd.ForeColor = System.Drawing.Color.MediumBlue
        Me.data_drd.Location = New System.Drawing.Point(80, 52)
        Me.data_drd.MaxLength = 4
        Me.data_drd.Name = "data_drd"
        Me.data_drd.Size = New System.Drawing.Size(44, 21)
        Me.data_drd.TabIndex = 10
        Me.data_drd.Tag = "0123456789,"
        Me.data_drd.Text = "0"
        Me.data_drd.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'labeldata_drd
        '
        Me.labeldata_drd.AutoSize = True
        Me.labeldata_drd.BackColor = System.Drawing.Color.Transparent
        Me.labeldata_drd.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.labeldata_drd.Location = New System.Drawing.Point(1, 50)
        Me.labeldata_drd.Name = "labeldata_drd"
        Me.labeldata_drd.Size = New System.Drawing.Size(78, 26)
        Me.labeldata_drd.TabIndex = 14
        Me.labeldata_drd.Text = "Диаметр " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "отверстия,мм"
        Me.labeldata_drd.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox45
        '
        Me.GroupBox45.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox45.Controls.Add(Me.Label2)
        Me.GroupBox45.Controls.Add(Me.LDK)
        Me.GroupBox45.Controls.Add(Me.zdiam_drd)
        Me.GroupBox45.Controls.Add(Me.zfnaf_drd)
        Me.GroupBox45.Controls.Add(Me.Label300)
        Me.GroupBox45.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GroupBox45.ForeColor = System.Drawing.Color.Black
        Me.GroupBox45.Location = New System.Drawing.Point(178, 68)
        Me.GroupBox45.Name = "GroupBox45"
        Me.GroupBox45.Size = New System.Drawing.Size(200, 232)
        Me.GroupBox45.TabIndex = 51
        Me.GroupBox45.TabStop = False
        Me.GroupBox45.Text = "Характеристика устройства"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Gray
        Me.Label2.Location = New System.Drawing.Point(162, 216)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(34, 12)
        Me.Label2.TabIndex = 59
        Me.Label2.Text = "(0,1- 1)"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LDK
        '
        Me.LDK.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.LDK.ImageIndex = 0
        Me.LDK.ImageList = Me.elpic
        Me.LDK.Location = New System.Drawing.Point(4, 11)
        Me.LDK.Name = "LDK"
        Me.LDK.Size = New System.Drawing.Size(192, 176)
        Me.LDK.TabIndex = 45
        Me.ToolTip1.SetToolTip(Me.LDK, "Кликните эту картинку чтобы переключить сечение")
        '
        'elpic
        '
        Me.elpic.ImageStream = CType(resources.GetObject("elpic.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.elpic.TransparentColor = System.Drawing.Color.White
        Me.elpic.Images.SetKeyName(0, "drdi_k.bmp")
        Me.elpic.Images.SetKeyName(1, "drdi_p.bmp")
        '
        'zdiam_drd
        '
        Me.zdiam_drd.AutoSize = True
        Me.zdiam_drd.Checked = True
        Me.zdiam_drd.Enabled = False
        Me.zdiam_drd.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.zdiam_drd.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.zdiam_drd.ForeColor = System.Drawing.Color.Black
        Me.zdiam_drd.Location = New System.Drawing.Point(3, 198)
        Me.zdiam_drd.Name = "zdiam_drd"
        Me.zdiam_drd.Size = New System.Drawing.Size(173, 17)
        Me.zdiam_drd.TabIndex = 8
        Me.zdiam_drd.TabStop = True
        Me.zdiam_drd.Text = "Задавать диаметр отверстия"
        '
        'zfnaf_drd
        '
        Me.zfnaf_drd.AutoSize = True
        Me.zfnaf_drd.Enabled = False
        Me.zfnaf_drd.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.zfnaf_drd.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.zfnaf_drd.ForeColor = System.Drawing.Color.Black
        Me.zfnaf_drd.Location = New System.Drawing.Point(3, 214)
        Me.zfnaf_drd.Name = "zfnaf_drd"
        Me.zfnaf_drd.Size = New System.Drawing.Size(162, 17)
        Me.zfnaf_drd.TabIndex = 9
        Me.zfnaf_drd.TabStop = True
        Me.zfnaf_drd.Text = "Задавать отношение Fо/Fп"
        '
        'Label300
        '
        Me.Label300.BackColor = System.Drawing.Color.Transparent
        Me.Label300.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label300.ForeColor = System.Drawing.Color.Black
        Me.Label300.Location = New System.Drawing.Point(-1, 184)
        Me.Label300.Name = "Label300"
        Me.Label300.Size = New System.Drawing.Size(156, 16)
        Me.Label300.TabIndex = 44
        Me.Label300.Text = "Решая ""обратную задачу"":"
        Me.Label300.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label325
        '
        Me.Label325.AutoSize = True
        Me.Label325.BackColor = System.Drawing.Color.Transparent
        Me.Label325.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label325.ForeColor = System.Drawing.Color.Gray
        Me.Label325.Location = New System.Drawing.Point(15, 304)
        Me.Label325.Name = "Label325"
        Me.Label325.Size = New System.Drawing.Size(483, 12)
        Me.Label325.TabIndex = 50
        Me.Label325.Text = "Расчет производится по формуле из таб.VII.13 п.7 Справочника по теплоснабжению ил" & _
            "и вентиляции Р.В.Щекина"
        Me.Label325.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'raschet
        '
        Me.raschet.BackColor = System.Drawing.Color.Transparent
        Me.raschet.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.raschet.ForeColor = System.Drawing.Color.Black
        Me.raschet.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.raschet.Location = New System.Drawing.Point(384, 154)
        Me.raschet.Name = "raschet"
        Me.raschet.Size = New System.Drawing.Size(123, 24)
        Me.raschet.TabIndex = 11
        Me.raschet.Text = "Расчет"
        Me.raschet.UseVisualStyleBackColor = False
        '
        'ToolTip1
        '
        Me.ToolTip1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ToolTip1.ForeColor = System.Drawing.Color.Black
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.ToolTipTitle = "Подсказка"
        '
        'DrDi
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.GroupBox37)
        Me.Name = "DrDi"
        Me.Size = New System.Drawing.Size(532, 329)
        Me.GroupBox25.ResumeLayout(False)
        Me.GroupBox25.PerformLayout()
        Me.GroupBox37.ResumeLayout(False)
        Me.GroupBox37.PerformLayout()
        Me.GroupBox43.ResumeLayout(False)
        Me.GroupBox43.PerformLayout()
        Me.GroupBox44.ResumeLayout(False)
        Me.GroupBox44.PerformLayout()
        Me.GroupBox45.ResumeLayout(False)
        Me.GroupBox45.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Protected WithEvents Label99 As System.Windows.Forms.Label
    Friend WithEvents t As System.Windows.Forms.TextBox
    Friend WithEvents Label98 As System.Windows.Forms.Label
    Friend WithEvents GroupBox25 As System.Windows.Forms.GroupBox
    Protected WithEvents Label26 As System.Windows.Forms.Label
    Protected WithEvents Label64 As System.Windows.Forms.Label
    Protected WithEvents s_a As System.Windows.Forms.TextBox
    Protected WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents v_a As System.Windows.Forms.TextBox
    Protected WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents podbor_a As System.Windows.Forms.Button
    Protected WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Protected WithEvents srasch_a As System.Windows.Forms.TextBox
    Protected WithEvents Label30 As System.Windows.Forms.Label
    Protected WithEvents Label31 As System.Windows.Forms.Label
    Protected WithEvents Label32 As System.Windows.Forms.Label
    Protected WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents vmax_a As System.Windows.Forms.TextBox
    Protected WithEvents Label84 As System.Windows.Forms.Label
    Protected WithEvents Label85 As System.Windows.Forms.Label
    Protected WithEvents Label79 As System.Windows.Forms.Label
    Protected WithEvents z_a As System.Windows.Forms.TextBox
    Protected WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents g As System.Windows.Forms.TextBox
    Protected WithEvents Label97 As System.Windows.Forms.Label
    Protected WithEvents Label1 As System.Windows.Forms.Label
    Protected WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents onum As System.Windows.Forms.TextBox
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents GroupBox37 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox43 As System.Windows.Forms.GroupBox
    Protected WithEvents Label274 As System.Windows.Forms.Label
    Protected WithEvents Label275 As System.Windows.Forms.Label
    Friend WithEvents diam_drd As System.Windows.Forms.TextBox
    Friend WithEvents fnaf_drd As System.Windows.Forms.TextBox
    Friend WithEvents kms_drd As System.Windows.Forms.TextBox
    Friend WithEvents Label303 As System.Windows.Forms.Label
    Protected WithEvents Label301 As System.Windows.Forms.Label
    Protected WithEvents Label304 As System.Windows.Forms.Label
    Friend WithEvents mes_drd As System.Windows.Forms.TextBox
    Protected WithEvents Label306 As System.Windows.Forms.Label
    Friend WithEvents GroupBox44 As System.Windows.Forms.GroupBox
    Friend WithEvents pryamaya_drd As System.Windows.Forms.RadioButton
    Friend WithEvents Obratnaya_drd As System.Windows.Forms.RadioButton
    Protected WithEvents data_drd As System.Windows.Forms.TextBox
    Friend WithEvents labeldata_drd As System.Windows.Forms.Label
    Friend WithEvents raschet As System.Windows.Forms.Button
    Friend WithEvents GroupBox45 As System.Windows.Forms.GroupBox
    Friend WithEvents zdiam_drd As System.Windows.Forms.RadioButton
    Friend WithEvents zfnaf_drd As System.Windows.Forms.RadioButton
    Protected WithEvents Label300 As System.Windows.Forms.Label
    Protected WithEvents Label325 As System.Windows.Forms.Label
    Friend WithEvents LDK As System.Windows.Forms.Label
    Friend WithEvents elpic As System.Windows.Forms.ImageList
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Protected WithEvents Label3 As System.Windows.Forms.Label

End Class
