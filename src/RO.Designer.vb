<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RO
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

    'Необходимо для конструктора форм Windows Forms
    Private components As System.ComponentModel.IContainer

    'Примечание. Следующая процедура является обязательной для конструктора форм Windows Forms.
    'Для ее изменения используйте конструктор форм Windows Form.  
    'Не изменяйте ее в редакторе исходного кода.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RO))
        Me.groupbox33 = New System.Windows.Forms.GroupBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label78 = New System.Windows.Forms.Label
        Me.GB2 = New System.Windows.Forms.GroupBox
        Me.kms_kl = New System.Windows.Forms.TextBox
        Me.mes_kl = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.elpic = New System.Windows.Forms.ImageList(Me.components)
        Me.Label77 = New System.Windows.Forms.Label
        Me.Label140 = New System.Windows.Forms.Label
        Me.Label97 = New System.Windows.Forms.Label
        Me.Label99 = New System.Windows.Forms.Label
        Me.GroupBox34 = New System.Windows.Forms.GroupBox
        Me.kms_po90 = New System.Windows.Forms.TextBox
        Me.mes_po90 = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.LPO90 = New System.Windows.Forms.Label
        Me.Label98 = New System.Windows.Forms.Label
        Me.GB1 = New System.Windows.Forms.GroupBox
        Me.Label129 = New System.Windows.Forms.Label
        Me.B_PO90 = New System.Windows.Forms.ComboBox
        Me.Label130 = New System.Windows.Forms.Label
        Me.R_PO90 = New System.Windows.Forms.TextBox
        Me.Label131 = New System.Windows.Forms.Label
        Me.H_PO90 = New System.Windows.Forms.TextBox
        Me.Label132 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.raschet = New System.Windows.Forms.Button
        Me.GroupBox36 = New System.Windows.Forms.GroupBox
        Me.kms_po45 = New System.Windows.Forms.TextBox
        Me.mes_po45 = New System.Windows.Forms.TextBox
        Me.Label150 = New System.Windows.Forms.Label
        Me.LPO45 = New System.Windows.Forms.Label
        Me.Label148 = New System.Windows.Forms.Label
        Me.Label149 = New System.Windows.Forms.Label
        Me.onum = New System.Windows.Forms.TextBox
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
        Me.g = New System.Windows.Forms.TextBox
        Me.t = New System.Windows.Forms.TextBox
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.groupbox33.SuspendLayout()
        Me.GB2.SuspendLayout()
        Me.GroupBox34.SuspendLayout()
        Me.GB1.SuspendLayout()
        Me.GroupBox36.SuspendLayout()
        Me.GroupBox25.SuspendLayout()
        Me.SuspendLayout()
        '
        'groupbox33
        '
        Me.groupbox33.Controls.Add(Me.Label14)
        Me.groupbox33.Controls.Add(Me.Label78)
        Me.groupbox33.Controls.Add(Me.GB2)
        Me.groupbox33.Controls.Add(Me.Label77)
        Me.groupbox33.Controls.Add(Me.Label140)
        Me.groupbox33.Controls.Add(Me.Label97)
        Me.groupbox33.Controls.Add(Me.Label99)
        Me.groupbox33.Controls.Add(Me.GroupBox34)
        Me.groupbox33.Controls.Add(Me.Label98)
        Me.groupbox33.Controls.Add(Me.GB1)
        Me.groupbox33.Controls.Add(Me.Label1)
        Me.groupbox33.Controls.Add(Me.raschet)
        Me.groupbox33.Controls.Add(Me.GroupBox36)
        Me.groupbox33.Controls.Add(Me.onum)
        Me.groupbox33.Controls.Add(Me.GroupBox25)
        Me.groupbox33.Controls.Add(Me.g)
        Me.groupbox33.Controls.Add(Me.t)
        Me.groupbox33.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.groupbox33.ForeColor = System.Drawing.Color.Black
        Me.groupbox33.Location = New System.Drawing.Point(4, -3)
        Me.groupbox33.Name = "groupbox33"
        Me.groupbox33.Size = New System.Drawing.Size(526, 320)
        Me.groupbox33.TabIndex = 46
        Me.groupbox33.TabStop = False
        Me.groupbox33.Text = "Расчет отвода в сети"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Red
        Me.Label14.Location = New System.Drawing.Point(186, 213)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(142, 24)
        Me.Label14.TabIndex = 77
        Me.Label14.Text = "Щелчек на изображении " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "изменяет сечение круг/прямоуг."
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.BackColor = System.Drawing.Color.Transparent
        Me.Label78.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label78.ForeColor = System.Drawing.Color.Black
        Me.Label78.Location = New System.Drawing.Point(314, 49)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(16, 15)
        Me.Label78.TabIndex = 72
        Me.Label78.Text = "м"
        Me.Label78.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GB2
        '
        Me.GB2.Controls.Add(Me.kms_kl)
        Me.GB2.Controls.Add(Me.mes_kl)
        Me.GB2.Controls.Add(Me.Label6)
        Me.GB2.Controls.Add(Me.Label7)
        Me.GB2.Controls.Add(Me.Label8)
        Me.GB2.Controls.Add(Me.Label3)
        Me.GB2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GB2.ForeColor = System.Drawing.Color.Black
        Me.GB2.Location = New System.Drawing.Point(337, 42)
        Me.GB2.Name = "GB2"
        Me.GB2.Size = New System.Drawing.Size(179, 89)
        Me.GB2.TabIndex = 50
        Me.GB2.TabStop = False
        Me.GB2.Text = "Колено прямоугольного сечения"
        '
        'kms_kl
        '
        Me.kms_kl.BackColor = System.Drawing.Color.White
        Me.kms_kl.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kms_kl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.kms_kl.ForeColor = System.Drawing.Color.MediumBlue
        Me.kms_kl.Location = New System.Drawing.Point(113, 31)
        Me.kms_kl.Name = "kms_kl"
        Me.kms_kl.ReadOnly = True
        Me.kms_kl.Size = New System.Drawing.Size(44, 21)
        Me.kms_kl.TabIndex = 6
        Me.kms_kl.Text = "0"
        Me.kms_kl.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'mes_kl
        '
        Me.mes_kl.BackColor = System.Drawing.Color.White
        Me.mes_kl.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.mes_kl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.mes_kl.ForeColor = System.Drawing.Color.MediumBlue
        Me.mes_kl.Location = New System.Drawing.Point(113, 55)
        Me.mes_kl.Name = "mes_kl"
        Me.mes_kl.ReadOnly = True
        Me.mes_kl.Size = New System.Drawing.Size(44, 21)
        Me.mes_kl.TabIndex = 0
        Me.mes_kl.TabStop = False
        Me.mes_kl.Text = "0"
        Me.mes_kl.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label6.Location = New System.Drawing.Point(60, 51)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(55, 26)
        Me.Label6.TabIndex = 44
        Me.Label6.Text = "Потери" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "давления"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label7.Location = New System.Drawing.Point(73, 34)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(36, 13)
        Me.Label7.TabIndex = 43
        Me.Label7.Text = "КМС="
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label8.Location = New System.Drawing.Point(157, 59)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(21, 13)
        Me.Label8.TabIndex = 42
        Me.Label8.Text = "Па"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.ImageIndex = 4
        Me.Label3.ImageList = Me.elpic
        Me.Label3.Location = New System.Drawing.Point(2, 25)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(70, 60)
        Me.Label3.TabIndex = 41
        '
        'elpic
        '
        Me.elpic.ImageStream = CType(resources.GetObject("elpic.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.elpic.TransparentColor = System.Drawing.Color.White
        Me.elpic.Images.SetKeyName(0, "otkr45.bmp")
        Me.elpic.Images.SetKeyName(1, "otkr90.bmp")
        Me.elpic.Images.SetKeyName(2, "otpr45.bmp")
        Me.elpic.Images.SetKeyName(3, "otpr90.bmp")
        Me.elpic.Images.SetKeyName(4, "klnp.bmp")
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.BackColor = System.Drawing.Color.Transparent
        Me.Label77.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label77.ForeColor = System.Drawing.Color.Black
        Me.Label77.Location = New System.Drawing.Point(99, 52)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(162, 13)
        Me.Label77.TabIndex = 73
        Me.Label77.Text = "Отметка над уровнем моря h=" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label77.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label140
        '
        Me.Label140.AutoSize = True
        Me.Label140.BackColor = System.Drawing.Color.Transparent
        Me.Label140.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label140.ForeColor = System.Drawing.Color.Gray
        Me.Label140.Location = New System.Drawing.Point(272, 304)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(248, 12)
        Me.Label140.TabIndex = 51
        Me.Label140.Text = "Расчет производится по ВСН 353-86 п. 1.8 и прил.1 п. IV."
        Me.Label140.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.BackColor = System.Drawing.Color.Transparent
        Me.Label97.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label97.ForeColor = System.Drawing.Color.Black
        Me.Label97.Location = New System.Drawing.Point(134, 27)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(29, 15)
        Me.Label97.TabIndex = 68
        Me.Label97.Text = "м³/ч"
        Me.Label97.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.BackColor = System.Drawing.Color.Transparent
        Me.Label99.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label99.ForeColor = System.Drawing.Color.Black
        Me.Label99.Location = New System.Drawing.Point(314, 27)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(20, 15)
        Me.Label99.TabIndex = 69
        Me.Label99.Text = "°C"
        Me.Label99.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox34
        '
        Me.GroupBox34.Controls.Add(Me.kms_po90)
        Me.GroupBox34.Controls.Add(Me.mes_po90)
        Me.GroupBox34.Controls.Add(Me.Label2)
        Me.GroupBox34.Controls.Add(Me.Label4)
        Me.GroupBox34.Controls.Add(Me.Label5)
        Me.GroupBox34.Controls.Add(Me.LPO90)
        Me.GroupBox34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GroupBox34.ForeColor = System.Drawing.Color.Black
        Me.GroupBox34.Location = New System.Drawing.Point(337, 132)
        Me.GroupBox34.Name = "GroupBox34"
        Me.GroupBox34.Size = New System.Drawing.Size(179, 80)
        Me.GroupBox34.TabIndex = 50
        Me.GroupBox34.TabStop = False
        Me.GroupBox34.Text = "Отвод 90°"
        '
        'kms_po90
        '
        Me.kms_po90.BackColor = System.Drawing.Color.White
        Me.kms_po90.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kms_po90.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.kms_po90.ForeColor = System.Drawing.Color.MediumBlue
        Me.kms_po90.Location = New System.Drawing.Point(113, 23)
        Me.kms_po90.Name = "kms_po90"
        Me.kms_po90.ReadOnly = True
        Me.kms_po90.Size = New System.Drawing.Size(44, 21)
        Me.kms_po90.TabIndex = 6
        Me.kms_po90.Text = "0"
        Me.kms_po90.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'mes_po90
        '
        Me.mes_po90.BackColor = System.Drawing.Color.White
        Me.mes_po90.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.mes_po90.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.mes_po90.ForeColor = System.Drawing.Color.MediumBlue
        Me.mes_po90.Location = New System.Drawing.Point(113, 47)
        Me.mes_po90.Name = "mes_po90"
        Me.mes_po90.ReadOnly = True
        Me.mes_po90.Size = New System.Drawing.Size(44, 21)
        Me.mes_po90.TabIndex = 0
        Me.mes_po90.TabStop = False
        Me.mes_po90.Text = "0"
        Me.mes_po90.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label2.Location = New System.Drawing.Point(59, 45)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(55, 26)
        Me.Label2.TabIndex = 44
        Me.Label2.Text = "Потери" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "давления"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label4.Location = New System.Drawing.Point(72, 28)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(36, 13)
        Me.Label4.TabIndex = 43
        Me.Label4.Text = "КМС="
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label5.Location = New System.Drawing.Point(156, 53)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(21, 13)
        Me.Label5.TabIndex = 42
        Me.Label5.Text = "Па"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LPO90
        '
        Me.LPO90.BackColor = System.Drawing.Color.Transparent
        Me.LPO90.ImageIndex = 3
        Me.LPO90.ImageList = Me.elpic
        Me.LPO90.Location = New System.Drawing.Point(2, 10)
        Me.LPO90.Name = "LPO90"
        Me.LPO90.Size = New System.Drawing.Size(70, 60)
        Me.LPO90.TabIndex = 41
        Me.ToolTip1.SetToolTip(Me.LPO90, "Кликните эту картинку чтобы переключить сечение")
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.BackColor = System.Drawing.Color.Transparent
        Me.Label98.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label98.ForeColor = System.Drawing.Color.Black
        Me.Label98.Location = New System.Drawing.Point(173, 28)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(89, 13)
        Me.Label98.TabIndex = 70
        Me.Label98.Text = "Температура t= "
        Me.Label98.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GB1
        '
        Me.GB1.Controls.Add(Me.Label129)
        Me.GB1.Controls.Add(Me.B_PO90)
        Me.GB1.Controls.Add(Me.Label130)
        Me.GB1.Controls.Add(Me.R_PO90)
        Me.GB1.Controls.Add(Me.Label131)
        Me.GB1.Controls.Add(Me.H_PO90)
        Me.GB1.Controls.Add(Me.Label132)
        Me.GB1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GB1.ForeColor = System.Drawing.Color.Black
        Me.GB1.Location = New System.Drawing.Point(179, 93)
        Me.GB1.Name = "GB1"
        Me.GB1.Size = New System.Drawing.Size(154, 115)
        Me.GB1.TabIndex = 47
        Me.GB1.TabStop = False
        Me.GB1.Text = "Конфигурация прямоугольных отводов"
        '
        'Label129
        '
        Me.Label129.AutoSize = True
        Me.Label129.BackColor = System.Drawing.Color.Transparent
        Me.Label129.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label129.Location = New System.Drawing.Point(5, 34)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(61, 13)
        Me.Label129.TabIndex = 14
        Me.Label129.Text = "Ширина b="
        Me.Label129.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B_PO90
        '
        Me.B_PO90.BackColor = System.Drawing.Color.WhiteSmoke
        Me.B_PO90.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.B_PO90.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.B_PO90.ForeColor = System.Drawing.Color.MediumBlue
        Me.B_PO90.Location = New System.Drawing.Point(73, 30)
        Me.B_PO90.Name = "B_PO90"
        Me.B_PO90.Size = New System.Drawing.Size(72, 23)
        Me.B_PO90.TabIndex = 6
        '
        'Label130
        '
        Me.Label130.AutoSize = True
        Me.Label130.BackColor = System.Drawing.Color.Transparent
        Me.Label130.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label130.Location = New System.Drawing.Point(5, 58)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(60, 13)
        Me.Label130.TabIndex = 14
        Me.Label130.Text = "Высота a="
        Me.Label130.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'R_PO90
        '
        Me.R_PO90.BackColor = System.Drawing.Color.White
        Me.R_PO90.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.R_PO90.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R_PO90.ForeColor = System.Drawing.Color.MediumBlue
        Me.R_PO90.Location = New System.Drawing.Point(73, 82)
        Me.R_PO90.Name = "R_PO90"
        Me.R_PO90.ReadOnly = True
        Me.R_PO90.Size = New System.Drawing.Size(52, 21)
        Me.R_PO90.TabIndex = 4
        Me.R_PO90.TabStop = False
        Me.R_PO90.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label131
        '
        Me.Label131.AutoSize = True
        Me.Label131.BackColor = System.Drawing.Color.Transparent
        Me.Label131.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label131.Location = New System.Drawing.Point(5, 80)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(60, 13)
        Me.Label131.TabIndex = 14
        Me.Label131.Text = "Радиус R="
        Me.Label131.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'H_PO90
        '
        Me.H_PO90.BackColor = System.Drawing.Color.White
        Me.H_PO90.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.H_PO90.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.H_PO90.ForeColor = System.Drawing.Color.MediumBlue
        Me.H_PO90.Location = New System.Drawing.Point(73, 58)
        Me.H_PO90.Name = "H_PO90"
        Me.H_PO90.ReadOnly = True
        Me.H_PO90.Size = New System.Drawing.Size(52, 21)
        Me.H_PO90.TabIndex = 4
        Me.H_PO90.TabStop = False
        Me.H_PO90.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label132
        '
        Me.Label132.AutoSize = True
        Me.Label132.BackColor = System.Drawing.Color.Transparent
        Me.Label132.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label132.Location = New System.Drawing.Point(1, 94)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(68, 13)
        Me.Label132.TabIndex = 14
        Me.Label132.Text = "(R=150+b/2)"
        Me.Label132.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(12, 29)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(60, 13)
        Me.Label1.TabIndex = 71
        Me.Label1.Text = "Расход G="
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'raschet
        '
        Me.raschet.BackColor = System.Drawing.Color.Transparent
        Me.raschet.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.raschet.ForeColor = System.Drawing.Color.Black
        Me.raschet.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.raschet.Location = New System.Drawing.Point(183, 257)
        Me.raschet.Name = "raschet"
        Me.raschet.Size = New System.Drawing.Size(144, 28)
        Me.raschet.TabIndex = 7
        Me.raschet.Text = "Расчет"
        Me.raschet.UseVisualStyleBackColor = False
        '
        'GroupBox36
        '
        Me.GroupBox36.Controls.Add(Me.kms_po45)
        Me.GroupBox36.Controls.Add(Me.mes_po45)
        Me.GroupBox36.Controls.Add(Me.Label150)
        Me.GroupBox36.Controls.Add(Me.LPO45)
        Me.GroupBox36.Controls.Add(Me.Label148)
        Me.GroupBox36.Controls.Add(Me.Label149)
        Me.GroupBox36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GroupBox36.ForeColor = System.Drawing.Color.Black
        Me.GroupBox36.Location = New System.Drawing.Point(337, 214)
        Me.GroupBox36.Name = "GroupBox36"
        Me.GroupBox36.Size = New System.Drawing.Size(179, 80)
        Me.GroupBox36.TabIndex = 49
        Me.GroupBox36.TabStop = False
        Me.GroupBox36.Text = "Отвод 45°"
        '
        'kms_po45
        '
        Me.kms_po45.BackColor = System.Drawing.Color.White
        Me.kms_po45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kms_po45.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.kms_po45.ForeColor = System.Drawing.Color.MediumBlue
        Me.kms_po45.Location = New System.Drawing.Point(112, 22)
        Me.kms_po45.Name = "kms_po45"
        Me.kms_po45.ReadOnly = True
        Me.kms_po45.Size = New System.Drawing.Size(44, 21)
        Me.kms_po45.TabIndex = 6
        Me.kms_po45.Text = "0"
        Me.kms_po45.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'mes_po45
        '
        Me.mes_po45.BackColor = System.Drawing.Color.White
        Me.mes_po45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.mes_po45.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.mes_po45.ForeColor = System.Drawing.Color.MediumBlue
        Me.mes_po45.Location = New System.Drawing.Point(112, 47)
        Me.mes_po45.Name = "mes_po45"
        Me.mes_po45.ReadOnly = True
        Me.mes_po45.Size = New System.Drawing.Size(44, 21)
        Me.mes_po45.TabIndex = 0
        Me.mes_po45.TabStop = False
        Me.mes_po45.Text = "0"
        Me.mes_po45.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label150
        '
        Me.Label150.AutoSize = True
        Me.Label150.BackColor = System.Drawing.Color.Transparent
        Me.Label150.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label150.Location = New System.Drawing.Point(58, 44)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(55, 26)
        Me.Label150.TabIndex = 3
        Me.Label150.Text = "Потери" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "давления"
        Me.Label150.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LPO45
        '
        Me.LPO45.BackColor = System.Drawing.Color.Transparent
        Me.LPO45.ImageIndex = 2
        Me.LPO45.ImageList = Me.elpic
        Me.LPO45.Location = New System.Drawing.Point(2, 10)
        Me.LPO45.Name = "LPO45"
        Me.LPO45.Size = New System.Drawing.Size(64, 64)
        Me.LPO45.TabIndex = 41
        Me.ToolTip1.SetToolTip(Me.LPO45, "Кликните эту картинку чтобы переключить сечение")
        '
        'Label148
        '
        Me.Label148.AutoSize = True
        Me.Label148.BackColor = System.Drawing.Color.Transparent
        Me.Label148.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label148.Location = New System.Drawing.Point(71, 27)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(36, 13)
        Me.Label148.TabIndex = 3
        Me.Label148.Text = "КМС="
        Me.Label148.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label149
        '
        Me.Label149.AutoSize = True
        Me.Label149.BackColor = System.Drawing.Color.Transparent
        Me.Label149.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label149.Location = New System.Drawing.Point(155, 52)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(21, 13)
        Me.Label149.TabIndex = 3
        Me.Label149.Text = "Па"
        Me.Label149.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'onum
        '
        Me.onum.BackColor = System.Drawing.Color.WhiteSmoke
        Me.onum.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.onum.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.onum.ForeColor = System.Drawing.Color.MediumBlue
        Me.onum.Location = New System.Drawing.Point(264, 48)
        Me.onum.MaxLength = 4
        Me.onum.Name = "onum"
        Me.onum.Size = New System.Drawing.Size(49, 21)
        Me.onum.TabIndex = 2
        Me.onum.Tag = "0123456789"
        Me.onum.Text = "200"
        Me.onum.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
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
        Me.GroupBox25.Location = New System.Drawing.Point(5, 70)
        Me.GroupBox25.Name = "GroupBox25"
        Me.GroupBox25.Size = New System.Drawing.Size(168, 232)
        Me.GroupBox25.TabIndex = 16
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
        Me.Label81.Location = New System.Drawing.Point(131, 208)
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
        'g
        '
        Me.g.BackColor = System.Drawing.Color.WhiteSmoke
        Me.g.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.g.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.g.ForeColor = System.Drawing.Color.MediumBlue
        Me.g.Location = New System.Drawing.Point(73, 24)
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
        Me.t.Location = New System.Drawing.Point(264, 24)
        Me.t.MaxLength = 4
        Me.t.Name = "t"
        Me.t.Size = New System.Drawing.Size(49, 21)
        Me.t.TabIndex = 1
        Me.t.Tag = "0123456789,-"
        Me.t.Text = "20"
        Me.t.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ToolTip1
        '
        Me.ToolTip1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ToolTip1.ForeColor = System.Drawing.Color.Black
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.ToolTipTitle = "Подсказка"
        '
        'RO
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.groupbox33)
        Me.Name = "RO"
        Me.Size = New System.Drawing.Size(539, 325)
        Me.groupbox33.ResumeLayout(False)
        Me.groupbox33.PerformLayout()
        Me.GB2.ResumeLayout(False)
        Me.GB2.PerformLayout()
        Me.GroupBox34.ResumeLayout(False)
        Me.GroupBox34.PerformLayout()
        Me.GB1.ResumeLayout(False)
        Me.GB1.PerformLayout()
        Me.GroupBox36.ResumeLayout(False)
        Me.GroupBox36.PerformLayout()
        Me.GroupBox25.ResumeLayout(False)
        Me.GroupBox25.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents groupbox33 As System.Windows.Forms.GroupBox
    Friend WithEvents onum As System.Windows.Forms.TextBox
    Friend WithEvents raschet As System.Windows.Forms.Button
    Friend WithEvents GroupBox25 As System.Windows.Forms.GroupBox
    Protected WithEvents s_a As System.Windows.Forms.TextBox
    Friend WithEvents v_a As System.Windows.Forms.TextBox
    Friend WithEvents podbor_a As System.Windows.Forms.Button
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Protected WithEvents srasch_a As System.Windows.Forms.TextBox
    Friend WithEvents vmax_a As System.Windows.Forms.TextBox
    Protected WithEvents z_a As System.Windows.Forms.TextBox
    Friend WithEvents g As System.Windows.Forms.TextBox
    Friend WithEvents t As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox34 As System.Windows.Forms.GroupBox
    Friend WithEvents Label129 As System.Windows.Forms.Label
    Friend WithEvents Label130 As System.Windows.Forms.Label
    Friend WithEvents Label131 As System.Windows.Forms.Label
    Friend WithEvents Label132 As System.Windows.Forms.Label
    Friend WithEvents LPO90 As System.Windows.Forms.Label
    Friend WithEvents B_PO90 As System.Windows.Forms.ComboBox
    Protected WithEvents H_PO90 As System.Windows.Forms.TextBox
    Protected WithEvents R_PO90 As System.Windows.Forms.TextBox
    Friend WithEvents mes_po90 As System.Windows.Forms.TextBox
    Friend WithEvents kms_po90 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox36 As System.Windows.Forms.GroupBox
    Friend WithEvents LPO45 As System.Windows.Forms.Label
    Protected WithEvents Label148 As System.Windows.Forms.Label
    Friend WithEvents mes_po45 As System.Windows.Forms.TextBox
    Friend WithEvents kms_po45 As System.Windows.Forms.TextBox
    Protected WithEvents Label149 As System.Windows.Forms.Label
    Protected WithEvents Label150 As System.Windows.Forms.Label
    Friend WithEvents elpic As System.Windows.Forms.ImageList
    Friend WithEvents GB1 As System.Windows.Forms.GroupBox
    Protected WithEvents Label140 As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents GB2 As System.Windows.Forms.GroupBox
    Friend WithEvents kms_kl As System.Windows.Forms.TextBox
    Friend WithEvents mes_kl As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Protected WithEvents Label6 As System.Windows.Forms.Label
    Protected WithEvents Label7 As System.Windows.Forms.Label
    Protected WithEvents Label8 As System.Windows.Forms.Label
    Protected WithEvents Label2 As System.Windows.Forms.Label
    Protected WithEvents Label4 As System.Windows.Forms.Label
    Protected WithEvents Label5 As System.Windows.Forms.Label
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
    Protected WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Protected WithEvents Label97 As System.Windows.Forms.Label
    Protected WithEvents Label99 As System.Windows.Forms.Label
    Friend WithEvents Label98 As System.Windows.Forms.Label
    Protected WithEvents Label1 As System.Windows.Forms.Label
    Protected WithEvents Label14 As System.Windows.Forms.Label

End Class
