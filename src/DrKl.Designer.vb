<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DrKl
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DrKl))
        Me.GroupBox37 = New System.Windows.Forms.GroupBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label77 = New System.Windows.Forms.Label
        Me.GroupBox38 = New System.Windows.Forms.GroupBox
        Me.alfa_drkl = New System.Windows.Forms.TextBox
        Me.mes_drkl = New System.Windows.Forms.TextBox
        Me.Label279 = New System.Windows.Forms.Label
        Me.Label277 = New System.Windows.Forms.Label
        Me.Label278 = New System.Windows.Forms.Label
        Me.kms_drkl = New System.Windows.Forms.TextBox
        Me.Label298 = New System.Windows.Forms.Label
        Me.Label299 = New System.Windows.Forms.Label
        Me.onum = New System.Windows.Forms.TextBox
        Me.Label78 = New System.Windows.Forms.Label
        Me.raschet = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.GroupBox39 = New System.Windows.Forms.GroupBox
        Me.Pryamaya_drkl = New System.Windows.Forms.RadioButton
        Me.Obratnaya_drkl = New System.Windows.Forms.RadioButton
        Me.data_drkl = New System.Windows.Forms.TextBox
        Me.labeldata_drkl = New System.Windows.Forms.Label
        Me.Label97 = New System.Windows.Forms.Label
        Me.GroupBox40 = New System.Windows.Forms.GroupBox
        Me.LDK = New System.Windows.Forms.Label
        Me.elpic = New System.Windows.Forms.ImageList(Me.components)
        Me.ComboBox7 = New System.Windows.Forms.ComboBox
        Me.Label271 = New System.Windows.Forms.Label
        Me.g = New System.Windows.Forms.TextBox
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
        Me.vmax_a = New System.Windows.Forms.TextBox
        Me.v_a = New System.Windows.Forms.TextBox
        Me.podbor_a = New System.Windows.Forms.Button
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.srasch_a = New System.Windows.Forms.TextBox
        Me.z_a = New System.Windows.Forms.TextBox
        Me.Label98 = New System.Windows.Forms.Label
        Me.Label273 = New System.Windows.Forms.Label
        Me.t = New System.Windows.Forms.TextBox
        Me.Label99 = New System.Windows.Forms.Label
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.GroupBox37.SuspendLayout()
        Me.GroupBox38.SuspendLayout()
        Me.GroupBox39.SuspendLayout()
        Me.GroupBox40.SuspendLayout()
        Me.GroupBox25.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox37
        '
        Me.GroupBox37.Controls.Add(Me.Label3)
        Me.GroupBox37.Controls.Add(Me.Label77)
        Me.GroupBox37.Controls.Add(Me.GroupBox38)
        Me.GroupBox37.Controls.Add(Me.onum)
        Me.GroupBox37.Controls.Add(Me.Label78)
        Me.GroupBox37.Controls.Add(Me.raschet)
        Me.GroupBox37.Controls.Add(Me.Label1)
        Me.GroupBox37.Controls.Add(Me.GroupBox39)
        Me.GroupBox37.Controls.Add(Me.Label97)
        Me.GroupBox37.Controls.Add(Me.GroupBox40)
        Me.GroupBox37.Controls.Add(Me.g)
        Me.GroupBox37.Controls.Add(Me.GroupBox25)
        Me.GroupBox37.Controls.Add(Me.Label98)
        Me.GroupBox37.Controls.Add(Me.Label273)
        Me.GroupBox37.Controls.Add(Me.t)
        Me.GroupBox37.Controls.Add(Me.Label99)
        Me.GroupBox37.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GroupBox37.ForeColor = System.Drawing.Color.Black
        Me.GroupBox37.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox37.Name = "GroupBox37"
        Me.GroupBox37.Size = New System.Drawing.Size(517, 327)
        Me.GroupBox37.TabIndex = 48
        Me.GroupBox37.TabStop = False
        Me.GroupBox37.Text = "Расчет дроссельного клапана"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Red
        Me.Label3.Location = New System.Drawing.Point(371, 12)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(142, 24)
        Me.Label3.TabIndex = 59
        Me.Label3.Text = "Щелчек на изображении" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "изменяет сечение круг/прямоуг."
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        'GroupBox38
        '
        Me.GroupBox38.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox38.Controls.Add(Me.alfa_drkl)
        Me.GroupBox38.Controls.Add(Me.mes_drkl)
        Me.GroupBox38.Controls.Add(Me.Label279)
        Me.GroupBox38.Controls.Add(Me.Label277)
        Me.GroupBox38.Controls.Add(Me.Label278)
        Me.GroupBox38.Controls.Add(Me.kms_drkl)
        Me.GroupBox38.Controls.Add(Me.Label298)
        Me.GroupBox38.Controls.Add(Me.Label299)
        Me.GroupBox38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GroupBox38.ForeColor = System.Drawing.Color.Black
        Me.GroupBox38.Location = New System.Drawing.Point(384, 192)
        Me.GroupBox38.Name = "GroupBox38"
        Me.GroupBox38.Size = New System.Drawing.Size(128, 108)
        Me.GroupBox38.TabIndex = 48
        Me.GroupBox38.TabStop = False
        Me.GroupBox38.Text = "Результаты"
        '
        'alfa_drkl
        '
        Me.alfa_drkl.BackColor = System.Drawing.Color.White
        Me.alfa_drkl.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.alfa_drkl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.alfa_drkl.ForeColor = System.Drawing.Color.MediumBlue
        Me.alfa_drkl.Location = New System.Drawing.Point(57, 44)
        Me.alfa_drkl.Name = "alfa_drkl"
        Me.alfa_drkl.ReadOnly = True
        Me.alfa_drkl.Size = New System.Drawing.Size(52, 21)
        Me.alfa_drkl.TabIndex = 0
        Me.alfa_drkl.TabStop = False
        Me.alfa_drkl.Text = "0"
        Me.alfa_drkl.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'mes_drkl
        '
        Me.mes_drkl.BackColor = System.Drawing.Color.White
        Me.mes_drkl.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.mes_drkl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.mes_drkl.ForeColor = System.Drawing.Color.MediumBlue
        Me.mes_drkl.Location = New System.Drawing.Point(57, 68)
        Me.mes_drkl.Name = "mes_drkl"
        Me.mes_drkl.ReadOnly = True
        Me.mes_drkl.Size = New System.Drawing.Size(52, 21)
        Me.mes_drkl.TabIndex = 0
        Me.mes_drkl.TabStop = False
        Me.mes_drkl.Text = "0"
        Me.mes_drkl.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label279
        '
        Me.Label279.AutoSize = True
        Me.Label279.BackColor = System.Drawing.Color.Transparent
        Me.Label279.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label279.Location = New System.Drawing.Point(1, 64)
        Me.Label279.Name = "Label279"
        Me.Label279.Size = New System.Drawing.Size(55, 26)
        Me.Label279.TabIndex = 3
        Me.Label279.Text = "Потери" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "давления"
        Me.Label279.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label277
        '
        Me.Label277.AutoSize = True
        Me.Label277.BackColor = System.Drawing.Color.Transparent
        Me.Label277.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label277.Location = New System.Drawing.Point(14, 25)
        Me.Label277.Name = "Label277"
        Me.Label277.Size = New System.Drawing.Size(36, 13)
        Me.Label277.TabIndex = 3
        Me.Label277.Text = "КМС="
        Me.Label277.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label278
        '
        Me.Label278.AutoSize = True
        Me.Label278.BackColor = System.Drawing.Color.Transparent
        Me.Label278.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label278.Location = New System.Drawing.Point(108, 72)
        Me.Label278.Name = "Label278"
        Me.Label278.Size = New System.Drawing.Size(21, 13)
        Me.Label278.TabIndex = 3
        Me.Label278.Text = "Па"
        Me.Label278.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'kms_drkl
        '
        Me.kms_drkl.BackColor = System.Drawing.Color.White
        Me.kms_drkl.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kms_drkl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.kms_drkl.ForeColor = System.Drawing.Color.MediumBlue
        Me.kms_drkl.Location = New System.Drawing.Point(57, 20)
        Me.kms_drkl.Name = "kms_drkl"
        Me.kms_drkl.ReadOnly = True
        Me.kms_drkl.Size = New System.Drawing.Size(52, 21)
        Me.kms_drkl.TabIndex = 0
        Me.kms_drkl.TabStop = False
        Me.kms_drkl.Text = "0"
        Me.kms_drkl.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label298
        '
        Me.Label298.AutoSize = True
        Me.Label298.BackColor = System.Drawing.Color.Transparent
        Me.Label298.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label298.Location = New System.Drawing.Point(6, 48)
        Me.Label298.Name = "Label298"
        Me.Label298.Size = New System.Drawing.Size(48, 13)
        Me.Label298.TabIndex = 14
        Me.Label298.Text = "Угол α="
        Me.Label298.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label299
        '
        Me.Label299.BackColor = System.Drawing.Color.Transparent
        Me.Label299.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label299.Location = New System.Drawing.Point(112, 120)
        Me.Label299.Name = "Label299"
        Me.Label299.Size = New System.Drawing.Size(4, 24)
        Me.Label299.TabIndex = 3
        Me.Label299.Text = "°"
        Me.Label299.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        'raschet
        '
        Me.raschet.BackColor = System.Drawing.Color.Transparent
        Me.raschet.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.raschet.ForeColor = System.Drawing.Color.Black
        Me.raschet.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.raschet.Location = New System.Drawing.Point(382, 156)
        Me.raschet.Name = "raschet"
        Me.raschet.Size = New System.Drawing.Size(130, 24)
        Me.raschet.TabIndex = 10
        Me.raschet.Text = "Расчет"
        Me.raschet.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(9, 26)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(60, 13)
        Me.Label1.TabIndex = 55
        Me.Label1.Text = "Расход G="
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox39
        '
        Me.GroupBox39.Controls.Add(Me.Pryamaya_drkl)
        Me.GroupBox39.Controls.Add(Me.Obratnaya_drkl)
        Me.GroupBox39.Controls.Add(Me.data_drkl)
        Me.GroupBox39.Controls.Add(Me.labeldata_drkl)
        Me.GroupBox39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GroupBox39.ForeColor = System.Drawing.Color.Black
        Me.GroupBox39.Location = New System.Drawing.Point(384, 68)
        Me.GroupBox39.Name = "GroupBox39"
        Me.GroupBox39.Size = New System.Drawing.Size(128, 81)
        Me.GroupBox39.TabIndex = 47
        Me.GroupBox39.TabStop = False
        Me.GroupBox39.Text = "Задача"
        '
        'Pryamaya_drkl
        '
        Me.Pryamaya_drkl.AutoSize = True
        Me.Pryamaya_drkl.Checked = True
        Me.Pryamaya_drkl.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Pryamaya_drkl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Pryamaya_drkl.ForeColor = System.Drawing.Color.Black
        Me.Pryamaya_drkl.Location = New System.Drawing.Point(8, 16)
        Me.Pryamaya_drkl.Name = "Pryamaya_drkl"
        Me.Pryamaya_drkl.Size = New System.Drawing.Size(64, 17)
        Me.Pryamaya_drkl.TabIndex = 6
        Me.Pryamaya_drkl.TabStop = True
        Me.Pryamaya_drkl.Text = "Прямая"
        '
        'Obratnaya_drkl
        '
        Me.Obratnaya_drkl.AutoSize = True
        Me.Obratnaya_drkl.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Obratnaya_drkl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Obratnaya_drkl.ForeColor = System.Drawing.Color.Black
        Me.Obratnaya_drkl.Location = New System.Drawing.Point(8, 32)
        Me.Obratnaya_drkl.Name = "Obratnaya_drkl"
        Me.Obratnaya_drkl.Size = New System.Drawing.Size(73, 17)
        Me.Obratnaya_drkl.TabIndex = 7
        Me.Obratnaya_drkl.TabStop = True
        Me.Obratnaya_drkl.Text = "Обратная"
        '
        'data_drkl
        '
        Me.data_drkl.BackColor = System.Drawing.Color.WhiteSmoke
        Me.data_drkl.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.data_drkl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.data_drkl.ForeColor = System.Drawing.Color.MediumBlue
        Me.data_drkl.Location = New System.Drawing.Point(80, 52)
        Me.data_drkl.MaxLength = 4
        Me.data_drkl.Name = "data_drkl"
        Me.data_drkl.Size = New System.Drawing.Size(44, 21)
        Me.data_drkl.TabIndex = 9
        Me.data_drkl.Tag = "0123456789"
        Me.data_drkl.Text = "0"
        Me.data_drkl.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'labeldata_drkl
        '
        Me.labeldata_drkl.AutoSize = True
        Me.labeldata_drkl.BackColor = System.Drawing.Color.Transparent
        Me.labeldata_drkl.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.labeldata_drkl.Location = New System.Drawing.Point(4, 48)
        Me.labeldata_drkl.Name = "labeldata_drkl"
        Me.labeldata_drkl.Size = New System.Drawing.Size(25, 14)
        Me.labeldata_drkl.TabIndex = 14
        Me.labeldata_drkl.Text = "- - -"
        Me.labeldata_drkl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        'GroupBox40
        '
        Me.GroupBox40.Controls.Add(Me.LDK)
        Me.GroupBox40.Controls.Add(Me.ComboBox7)
        Me.GroupBox40.Controls.Add(Me.Label271)
        Me.GroupBox40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GroupBox40.ForeColor = System.Drawing.Color.Black
        Me.GroupBox40.Location = New System.Drawing.Point(179, 68)
        Me.GroupBox40.Name = "GroupBox40"
        Me.GroupBox40.Size = New System.Drawing.Size(200, 232)
        Me.GroupBox40.TabIndex = 45
        Me.GroupBox40.TabStop = False
        Me.GroupBox40.Text = "Характеристика устройства"
        '
        'LDK
        '
        Me.LDK.ImageIndex = 0
        Me.LDK.ImageList = Me.elpic
        Me.LDK.Location = New System.Drawing.Point(4, 15)
        Me.LDK.Name = "LDK"
        Me.LDK.Size = New System.Drawing.Size(192, 176)
        Me.LDK.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.LDK, "Кликните эту картинку чтобы переключить сечение")
        '
        'elpic
        '
        Me.elpic.ImageStream = CType(resources.GetObject("elpic.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.elpic.TransparentColor = System.Drawing.Color.White
        Me.elpic.Images.SetKeyName(0, "drkl_k.bmp")
        Me.elpic.Images.SetKeyName(1, "drkl_p.bmp")
        '
        'ComboBox7
        '
        Me.ComboBox7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ComboBox7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.ComboBox7.ForeColor = System.Drawing.Color.MediumBlue
        Me.ComboBox7.Location = New System.Drawing.Point(84, 192)
        Me.ComboBox7.Name = "ComboBox7"
        Me.ComboBox7.Size = New System.Drawing.Size(96, 23)
        Me.ComboBox7.TabIndex = 8
        '
        'Label271
        '
        Me.Label271.AutoSize = True
        Me.Label271.BackColor = System.Drawing.Color.Transparent
        Me.Label271.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label271.Location = New System.Drawing.Point(8, 192)
        Me.Label271.Name = "Label271"
        Me.Label271.Size = New System.Drawing.Size(67, 26)
        Me.Label271.TabIndex = 44
        Me.Label271.Text = "Число " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "створок, шт"
        Me.Label271.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        Me.GroupBox25.Controls.Add(Me.vmax_a)
        Me.GroupBox25.Controls.Add(Me.v_a)
        Me.GroupBox25.Controls.Add(Me.podbor_a)
        Me.GroupBox25.Controls.Add(Me.ComboBox1)
        Me.GroupBox25.Controls.Add(Me.srasch_a)
        Me.GroupBox25.Controls.Add(Me.z_a)
        Me.GroupBox25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GroupBox25.ForeColor = System.Drawing.Color.Black
        Me.GroupBox25.Location = New System.Drawing.Point(6, 68)
        Me.GroupBox25.Name = "GroupBox25"
        Me.GroupBox25.Size = New System.Drawing.Size(168, 232)
        Me.GroupBox25.TabIndex = 54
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
        Me.Label26.Location = New System.Drawing.Point(5, 159)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(68, 16)
        Me.Label26.TabIndex = 30
        Me.Label26.Text = "Сечение S="
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.BackColor = System.Drawing.Color.Transparent
        Me.Label64.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label64.Location = New System.Drawing.Point(10, 177)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(56, 24)
        Me.Label64.TabIndex = 32
        Me.Label64.Text = "Скорость в" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "сечении V ="
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label27.Location = New System.Drawing.Point(129, 181)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(25, 15)
        Me.Label27.TabIndex = 33
        Me.Label27.Text = "м/c"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.Color.Transparent
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label28.Location = New System.Drawing.Point(129, 157)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(29, 15)
        Me.Label28.TabIndex = 31
        Me.Label28.Text = "мм²"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.Black
        Me.Label29.Location = New System.Drawing.Point(7, 86)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(157, 13)
        Me.Label29.TabIndex = 29
        Me.Label29.Text = "Определить типоразмер:"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.BackColor = System.Drawing.Color.Transparent
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label30.Location = New System.Drawing.Point(133, 33)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(25, 15)
        Me.Label30.TabIndex = 23
        Me.Label30.Text = "м/c"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.Color.Transparent
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label31.Location = New System.Drawing.Point(9, 32)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(58, 24)
        Me.Label31.TabIndex = 26
        Me.Label31.Text = "Ограничить" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "скорость V="
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.BackColor = System.Drawing.Color.Transparent
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label32.Location = New System.Drawing.Point(133, 57)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(29, 15)
        Me.Label32.TabIndex = 24
        Me.Label32.Text = "мм²"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.BackColor = System.Drawing.Color.Transparent
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label33.Location = New System.Drawing.Point(11, 56)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(53, 24)
        Me.Label33.TabIndex = 25
        Me.Label33.Text = "Расчетное" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "сечение S="
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.BackColor = System.Drawing.Color.Transparent
        Me.Label84.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label84.ForeColor = System.Drawing.Color.Black
        Me.Label84.Location = New System.Drawing.Point(4, 137)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(161, 13)
        Me.Label84.TabIndex = 27
        Me.Label84.Text = "Фактические параметры:"
        Me.Label84.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.BackColor = System.Drawing.Color.Transparent
        Me.Label85.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label85.ForeColor = System.Drawing.Color.Black
        Me.Label85.Location = New System.Drawing.Point(15, 15)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(140, 13)
        Me.Label85.TabIndex = 28
        Me.Label85.Text = "Исходные параметры:"
        Me.Label85.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.BackColor = System.Drawing.Color.Transparent
        Me.Label79.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label79.Location = New System.Drawing.Point(10, 209)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(53, 12)
        Me.Label79.TabIndex = 21
        Me.Label79.Text = "Дин. давл="
        Me.Label79.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.BackColor = System.Drawing.Color.Transparent
        Me.Label81.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label81.Location = New System.Drawing.Point(130, 207)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(23, 15)
        Me.Label81.TabIndex = 22
        Me.Label81.Text = "Па"
        Me.Label81.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        'Label273
        '
        Me.Label273.AutoSize = True
        Me.Label273.BackColor = System.Drawing.Color.Transparent
        Me.Label273.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label273.ForeColor = System.Drawing.Color.Gray
        Me.Label273.Location = New System.Drawing.Point(5, 299)
        Me.Label273.Name = "Label273"
        Me.Label273.Size = New System.Drawing.Size(369, 24)
        Me.Label273.TabIndex = 44
        Me.Label273.Text = "Расчет производится по таб.12.46 Справочника к.т.н. Староверова, промежуточные " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "значения полу" & _
            "чены аппроксимацией /логарифмическим приближением/"
        Me.Label273.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        'ToolTip1
        '
        Me.ToolTip1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ToolTip1.ForeColor = System.Drawing.Color.Black
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.ToolTipTitle = "Подсказка"
        '
        'DrKl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.GroupBox37)
        Me.Name = "DrKl"
        Me.Size = New System.Drawing.Size(525, 339)
        Me.GroupBox37.ResumeLayout(False)
        Me.GroupBox37.PerformLayout()
        Me.GroupBox38.ResumeLayout(False)
        Me.GroupBox38.PerformLayout()
        Me.GroupBox39.ResumeLayout(False)
        Me.GroupBox39.PerformLayout()
        Me.GroupBox40.ResumeLayout(False)
        Me.GroupBox40.PerformLayout()
        Me.GroupBox25.ResumeLayout(False)
        Me.GroupBox25.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox37 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox38 As System.Windows.Forms.GroupBox
    Protected WithEvents Label279 As System.Windows.Forms.Label
    Protected WithEvents Label277 As System.Windows.Forms.Label
    Friend WithEvents alfa_drkl As System.Windows.Forms.TextBox
    Friend WithEvents mes_drkl As System.Windows.Forms.TextBox
    Protected WithEvents Label278 As System.Windows.Forms.Label
    Friend WithEvents kms_drkl As System.Windows.Forms.TextBox
    Friend WithEvents Label298 As System.Windows.Forms.Label
    Protected WithEvents Label299 As System.Windows.Forms.Label
    Friend WithEvents GroupBox39 As System.Windows.Forms.GroupBox
    Friend WithEvents Pryamaya_drkl As System.Windows.Forms.RadioButton
    Friend WithEvents Obratnaya_drkl As System.Windows.Forms.RadioButton
    Protected WithEvents data_drkl As System.Windows.Forms.TextBox
    Friend WithEvents labeldata_drkl As System.Windows.Forms.Label
    Friend WithEvents raschet As System.Windows.Forms.Button
    Friend WithEvents GroupBox40 As System.Windows.Forms.GroupBox
    Friend WithEvents LDK As System.Windows.Forms.Label
    Friend WithEvents ComboBox7 As System.Windows.Forms.ComboBox
    Protected WithEvents Label271 As System.Windows.Forms.Label
    Protected WithEvents Label273 As System.Windows.Forms.Label
    Friend WithEvents elpic As System.Windows.Forms.ImageList
    Friend WithEvents GroupBox25 As System.Windows.Forms.GroupBox
    Protected WithEvents s_a As System.Windows.Forms.TextBox
    Friend WithEvents v_a As System.Windows.Forms.TextBox
    Friend WithEvents podbor_a As System.Windows.Forms.Button
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Protected WithEvents srasch_a As System.Windows.Forms.TextBox
    Friend WithEvents vmax_a As System.Windows.Forms.TextBox
    Protected WithEvents z_a As System.Windows.Forms.TextBox
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents onum As System.Windows.Forms.TextBox
    Protected WithEvents Label78 As System.Windows.Forms.Label
    Protected WithEvents Label1 As System.Windows.Forms.Label
    Protected WithEvents Label97 As System.Windows.Forms.Label
    Friend WithEvents g As System.Windows.Forms.TextBox
    Friend WithEvents Label98 As System.Windows.Forms.Label
    Friend WithEvents t As System.Windows.Forms.TextBox
    Protected WithEvents Label99 As System.Windows.Forms.Label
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
    Protected WithEvents Label3 As System.Windows.Forms.Label

End Class
