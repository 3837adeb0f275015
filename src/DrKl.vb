''' <summary>
''' A Windows Forms class that gets a section result through an FVV instance and then relates an
''' angle of 0–90 to a pressure through the tdk table. Me_Load fills tdk and calls Starting.
''' Starting picks the mode from find_tips and mirrors vdhvd's ComboBox1 list. Calculate_A checks
''' the inputs with Test1, passes them to vdhvd and writes its outputs back, z_a among them.
''' Calculate multiplies a tdk entry by z_a: in one mode it looks up an angle, in the other it
''' searches for the smallest angle that reaches a pressure. clear_vv sets z_a to "0", which makes
''' Calculate rerun Calculate_A before it uses z_a.
''' </summary>
Public Class DrKl

    ''' <summary>
    ''' Does the section calculation. Its ComboBox1 items and chosen index are copied into this
    ''' form's ComboBox1, so both lists must stay in step.
    ''' </summary>
    Private vdhvd As New FVV
    ''' <summary>
    ''' Mode flag toggled by PicClick. With 0, Starting offers only item 1 in ComboBox7 and calls
    ''' Findkrug. With 1, it offers 1–5 and calls FindPryamoug. Any other value matches neither
    ''' Select Case branch in Starting.
    ''' </summary>
    Public find_tips As Byte = 0
    ''' <summary>
    ''' Rows 0–90 are whole angles in degrees, and columns 1–5 are the ComboBox7 item. Column 0 is
    ''' never filled, so it stays 0. Each filled column never decreases down its rows, which lets
    ''' the forward search in Calculate stop at the first angle that reaches the pressure.
    ''' </summary>
    Private tdk(90, 5) As Double

#Region "Подбор сечения"
    ''' <summary>
    ''' Passes -1 instead of the current ComboBox1 selection, so vdhvd is not held to the chosen
    ''' item.
    ''' </summary>
    Private Sub podbor_a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles podbor_a.Click
        Calculate_A(-1)
    End Sub
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' Reruns the section calculation for the newly chosen item.
        Calculate_A(ComboBox1.SelectedIndex)
    End Sub
    ''' <summary>
    ''' Validates and clamps the inputs, runs vdhvd, and copies every input and output back so the
    ''' text boxes show the adjusted values. It then rebuilds ComboBox7 for the current mode.
    ''' </summary>
    Private Sub Calculate_A(ByVal index As Short)

        ' Clears old results first, so an early exit leaves z_a at "0" rather than a stale value.
        clear_vv()
        ' Test1 returns 2 only when g_max is 0. A return of 1, meaning no ComboBox1 selection,
        ' still goes on.
        If Test1() > 1 Then Exit Sub

        ' These texts have already been parsed and clamped to range by Test1.
        vdhvd.IN_G = g.Text
        vdhvd.IN_H = onum.Text
        vdhvd.IN_T = t.Text
        vdhvd.IN_MaxV = vmax_a.Text
        vdhvd.IN_kSh = 0.1
        vdhvd.Calculate_IN(index, 0)

        ' The inputs are overwritten with vdhvd's values as well, so any change vdhvd makes to
        ' them becomes visible.
        g.Text = vdhvd.OUT_G
        onum.Text = vdhvd.OUT_H
        t.Text = vdhvd.OUT_T
        vmax_a.Text = vdhvd.OUT_MaxV
        srasch_a.Text = vdhvd.OUT_Sisk
        z_a.Text = vdhvd.OUT_Z
        s_a.Text = vdhvd.OUT_S
        v_a.Text = vdhvd.OUT_V
        ' If this changes the index, SelectedIndexChanged fires and runs Calculate_A again with
        ' the new index.
        ComboBox1.SelectedIndex = vdhvd.ComboBox1.SelectedIndex
        '------------------------------------

        If find_tips = 1 Then
            ' The items 1–5 are the column numbers Calculate reads from tdk, and the last one is
            ' preselected.
            ComboBox7.Items.Clear()
            ComboBox7.Items.Add(1)
            ComboBox7.Items.Add(2)
            ComboBox7.Items.Add(3)
            ComboBox7.Items.Add(4)
            ComboBox7.Items.Add(5)
            ComboBox7.SelectedIndex = 4
            LDK.ImageIndex = 1
        Else
            ' In mode 0 only column 1 is reachable.
            ComboBox7.Items.Clear()
            ComboBox7.Items.Add(1)
            ComboBox7.SelectedIndex = 0
            LDK.ImageIndex = 0
        End If
        ' Keeps the data label in step with the radio buttons after the rebuild.
        PrObr()
    End Sub
#End Region

#Region "Стартовые установки"
    ''' <summary>
    ''' Rebuilds the form for the current find_tips. It is called after the table load and on every
    ''' mode toggle, and it clears all results.
    ''' </summary>
    Public Sub Starting()
        clear_vv()
        vdhvd.Starting()
        Select Case find_tips
            Case 0
                ComboBox7.Items.Clear()
                ComboBox7.Items.Add(1)
                ComboBox7.SelectedIndex = 0
                LDK.ImageIndex = 0

                ' The Find call comes before the list copy below, so the copy takes the list built
                ' for this mode.
                vdhvd.Findkrug()
            Case 1
                ComboBox7.Items.Clear()
                ComboBox7.Items.Add(1)
                ComboBox7.Items.Add(2)
                ComboBox7.Items.Add(3)
                ComboBox7.Items.Add(4)
                ComboBox7.Items.Add(5)
                ComboBox7.SelectedIndex = 4
                LDK.ImageIndex = 1

                vdhvd.FindPryamoug()
        End Select

        ' Copies item by item. The earlier items are removed first so repeated Starting calls
        ' don't pile up entries.
        ComboBox1.Items.Clear()
        For Each item As Object In vdhvd.ComboBox1.Items
            ComboBox1.Items.Add(item)
        Next
        PrObr()
    End Sub
#End Region

    ''' <summary>
    ''' Fills all five columns of tdk and then calls Starting, so the table is ready before any
    ''' calculation runs.
    ''' </summary>
    Private Sub Me_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '------------------------------------------------------------
        tdk(0, 1) = 0.04
        ' Column 1 runs from 0.04 at 0° to 6000 at 90°. With z = 1, any angle whose entry exceeds
        ' 5000 shows as ∞ in the angle mode.
        tdk(1, 1) = 0.05
        tdk(2, 1) = 0.06
        tdk(3, 1) = 0.08
        tdk(4, 1) = 0.09
        tdk(5, 1) = 0.11
        tdk(6, 1) = 0.14
        tdk(7, 1) = 0.17
        tdk(8, 1) = 0.21
        tdk(9, 1) = 0.25
        tdk(10, 1) = 0.3
        tdk(11, 1) = 0.35
        tdk(12, 1) = 0.39
        tdk(13, 1) = 0.45
        tdk(14, 1) = 0.51
        tdk(15, 1) = 0.58
        tdk(16, 1) = 0.66
        tdk(17, 1) = 0.75
        tdk(18, 1) = 0.85
        tdk(19, 1) = 0.97
        tdk(20, 1) = 1.1
        tdk(21, 1) = 1.2
        tdk(22, 1) = 1.3
        tdk(23, 1) = 1.41
        tdk(24, 1) = 1.53
        tdk(25, 1) = 1.66
        tdk(26, 1) = 1.81
        tdk(27, 1) = 1.96
        tdk(28, 1) = 2.13
        tdk(29, 1) = 2.31
        tdk(30, 1) = 2.5
        tdk(31, 1) = 2.81
        tdk(32, 1) = 3.16
        tdk(33, 1) = 3.55
        tdk(34, 1) = 3.99
        tdk(35, 1) = 4.48
        tdk(36, 1) = 5.03
        tdk(37, 1) = 5.65
        tdk(38, 1) = 6.34
        tdk(39, 1) = 7.13
        tdk(40, 1) = 8
        tdk(41, 1) = 8.77
        tdk(42, 1) = 9.61
        tdk(43, 1) = 10.54
        tdk(44, 1) = 11.55
        tdk(45, 1) = 12.65
        tdk(46, 1) = 13.87
        tdk(47, 1) = 15.2
        tdk(48, 1) = 16.66
        tdk(49, 1) = 18.25
        tdk(50, 1) = 20
        tdk(51, 1) = 22.33
        tdk(52, 1) = 24.92
        tdk(53, 1) = 27.81
        tdk(54, 1) = 31.04
        tdk(55, 1) = 34.65
        tdk(56, 1) = 38.67
        tdk(57, 1) = 43.16
        tdk(58, 1) = 48.17
        tdk(59, 1) = 53.76
        tdk(60, 1) = 60
        tdk(61, 1) = 67.68
        tdk(62, 1) = 76.34
        tdk(63, 1) = 86.11
        tdk(64, 1) = 97.12
        tdk(65, 1) = 109.55
        tdk(66, 1) = 123.57
        tdk(67, 1) = 139.37
        tdk(68, 1) = 157.21
        tdk(69, 1) = 177.32
        tdk(70, 1) = 200
        tdk(71, 1) = 244.65
        tdk(72, 1) = 299.26
        tdk(73, 1) = 366.06
        tdk(74, 1) = 447.77
        tdk(75, 1) = 547.73
        tdk(76, 1) = 669.99
        tdk(77, 1) = 819.55
        tdk(78, 1) = 1002.49
        tdk(79, 1) = 1226.27
        tdk(80, 1) = 1500
        tdk(81, 1) = 1723.05
        tdk(82, 1) = 1979.27
        tdk(83, 1) = 2273.58
        tdk(84, 1) = 2611.66
        tdk(85, 1) = 3000
        tdk(86, 1) = 3446.1
        tdk(87, 1) = 3958.53
        tdk(88, 1) = 4547.15
        tdk(89, 1) = 5223.31
        tdk(90, 1) = 6000
        '------------------------------------------------------------

        tdk(0, 2) = 0.07
        ' Column 2 matches column 1 from 20° to 30°. From 81° it shares its values with column 3.
        tdk(1, 2) = 0.09
        tdk(2, 2) = 0.1
        tdk(3, 2) = 0.12
        tdk(4, 2) = 0.15
        tdk(5, 2) = 0.17
        tdk(6, 2) = 0.2
        tdk(7, 2) = 0.24
        tdk(8, 2) = 0.29
        tdk(9, 2) = 0.34
        tdk(10, 2) = 0.4
        tdk(11, 2) = 0.45
        tdk(12, 2) = 0.49
        tdk(13, 2) = 0.55
        tdk(14, 2) = 0.6
        tdk(15, 2) = 0.67
        tdk(16, 2) = 0.74
        tdk(17, 2) = 0.82
        tdk(18, 2) = 0.9
        tdk(19, 2) = 1
        tdk(20, 2) = 1.1
        tdk(21, 2) = 1.2
        tdk(22, 2) = 1.3
        tdk(23, 2) = 1.41
        tdk(24, 2) = 1.53
        tdk(25, 2) = 1.66
        tdk(26, 2) = 1.81
        tdk(27, 2) = 1.96
        tdk(28, 2) = 2.13
        tdk(29, 2) = 2.31
        tdk(30, 2) = 2.5
        tdk(31, 2) = 2.71
        tdk(32, 2) = 2.93
        tdk(33, 2) = 3.17
        tdk(34, 2) = 3.43
        tdk(35, 2) = 3.71
        tdk(36, 2) = 4.02
        tdk(37, 2) = 4.35
        tdk(38, 2) = 4.7
        tdk(39, 2) = 5.09
        tdk(40, 2) = 5.5
        tdk(41, 2) = 5.95
        tdk(42, 2) = 6.43
        tdk(43, 2) = 6.96
        tdk(44, 2) = 7.52
        tdk(45, 2) = 8.13
        tdk(46, 2) = 8.79
        tdk(47, 2) = 9.5
        tdk(48, 2) = 10.27
        tdk(49, 2) = 11.1
        tdk(50, 2) = 12
        tdk(51, 2) = 13.16
        tdk(52, 2) = 14.42
        tdk(53, 2) = 15.8
        tdk(54, 2) = 17.32
        tdk(55, 2) = 18.98
        tdk(56, 2) = 20.8
        tdk(57, 2) = 22.79
        tdk(58, 2) = 24.98
        tdk(59, 2) = 27.38
        tdk(60, 2) = 30
        tdk(61, 2) = 33.49
        tdk(62, 2) = 37.38
        tdk(63, 2) = 41.72
        tdk(64, 2) = 46.56
        tdk(65, 2) = 51.97
        tdk(66, 2) = 58
        tdk(67, 2) = 64.74
        tdk(68, 2) = 72.25
        tdk(69, 2) = 80.64
        tdk(70, 2) = 90
        tdk(71, 2) = 95.34
        tdk(72, 2) = 100.98
        tdk(73, 2) = 106.96
        tdk(74, 2) = 113.3
        tdk(75, 2) = 120
        tdk(76, 2) = 127.11
        tdk(77, 2) = 134.64
        tdk(78, 2) = 142.61
        tdk(79, 2) = 151.06
        tdk(80, 2) = 160
        tdk(81, 2) = 233.47
        tdk(82, 2) = 340.66
        tdk(83, 2) = 497.07
        tdk(84, 2) = 725.29
        tdk(85, 2) = 1058.31
        tdk(86, 2) = 1544.22
        tdk(87, 2) = 2253.23
        tdk(88, 2) = 3287.78
        tdk(89, 2) = 4797.34
        tdk(90, 2) = 7000
        '------------------------------------------------------------

        tdk(0, 3) = 0.12
        ' Column 3 stays at 0.12 from 0° to 10°. In the search, a pressure at or below 0.12·z
        ' therefore gives 0°.
        tdk(1, 3) = 0.12
        tdk(2, 3) = 0.12
        tdk(3, 3) = 0.12
        tdk(4, 3) = 0.12
        tdk(5, 3) = 0.12
        tdk(6, 3) = 0.12
        tdk(7, 3) = 0.12
        tdk(8, 3) = 0.12
        tdk(9, 3) = 0.12
        tdk(10, 3) = 0.12
        tdk(11, 3) = 0.15
        tdk(12, 3) = 0.18
        tdk(13, 3) = 0.22
        tdk(14, 3) = 0.26
        tdk(15, 3) = 0.31
        tdk(16, 3) = 0.38
        tdk(17, 3) = 0.46
        tdk(18, 3) = 0.55
        tdk(19, 3) = 0.67
        tdk(20, 3) = 0.8
        tdk(21, 3) = 0.88
        tdk(22, 3) = 0.97
        tdk(23, 3) = 1.06
        tdk(24, 3) = 1.16
        tdk(25, 3) = 1.27
        tdk(26, 3) = 1.39
        tdk(27, 3) = 1.52
        tdk(28, 3) = 1.67
        tdk(29, 3) = 1.83
        tdk(30, 3) = 2
        tdk(31, 3) = 2.2
        tdk(32, 3) = 2.41
        tdk(33, 3) = 2.64
        tdk(34, 3) = 2.89
        tdk(35, 3) = 3.17
        tdk(36, 3) = 3.47
        tdk(37, 3) = 3.8
        tdk(38, 3) = 4.17
        tdk(39, 3) = 4.57
        tdk(40, 3) = 5
        tdk(41, 3) = 5.36
        tdk(42, 3) = 5.75
        tdk(43, 3) = 6.16
        tdk(44, 3) = 6.6
        tdk(45, 3) = 7.08
        tdk(46, 3) = 7.58
        tdk(47, 3) = 8.13
        tdk(48, 3) = 8.71
        tdk(49, 3) = 9.34
        tdk(50, 3) = 10
        tdk(51, 3) = 10.67
        tdk(52, 3) = 11.37
        tdk(53, 3) = 12.13
        tdk(54, 3) = 12.93
        tdk(55, 3) = 13.79
        tdk(56, 3) = 14.7
        tdk(57, 3) = 15.68
        tdk(58, 3) = 16.72
        tdk(59, 3) = 17.82
        tdk(60, 3) = 19
        tdk(61, 3) = 20.47
        tdk(62, 3) = 22.06
        tdk(63, 3) = 23.76
        tdk(64, 3) = 25.6
        tdk(65, 3) = 27.57
        tdk(66, 3) = 29.7
        tdk(67, 3) = 32
        tdk(68, 3) = 34.47
        tdk(69, 3) = 37.14
        tdk(70, 3) = 40
        tdk(71, 3) = 45.95
        tdk(72, 3) = 52.79
        tdk(73, 3) = 60.63
        tdk(74, 3) = 69.65
        tdk(75, 3) = 80.01
        tdk(76, 3) = 91.9
        tdk(77, 3) = 105.57
        tdk(78, 3) = 121.26
        tdk(79, 3) = 139.29
        tdk(80, 3) = 160
        tdk(81, 3) = 233.47
        tdk(82, 3) = 340.66
        tdk(83, 3) = 497.07
        tdk(84, 3) = 725.29
        tdk(85, 3) = 1058.31
        tdk(86, 3) = 1544.22
        tdk(87, 3) = 2253.23
        tdk(88, 3) = 3287.78
        tdk(89, 3) = 4797.34
        tdk(90, 3) = 7000
        '------------------------------------------------------------

        tdk(0, 4) = 0.13
        ' Column 4 is used when ComboBox7 shows 4.
        tdk(1, 4) = 0.14
        tdk(2, 4) = 0.15
        tdk(3, 4) = 0.16
        tdk(4, 4) = 0.17
        tdk(5, 4) = 0.19
        tdk(6, 4) = 0.2
        tdk(7, 4) = 0.21
        tdk(8, 4) = 0.22
        tdk(9, 4) = 0.24
        tdk(10, 4) = 0.25
        tdk(11, 4) = 0.29
        tdk(12, 4) = 0.32
        tdk(13, 4) = 0.36
        tdk(14, 4) = 0.4
        tdk(15, 4) = 0.45
        tdk(16, 4) = 0.51
        tdk(17, 4) = 0.57
        tdk(18, 4) = 0.64
        tdk(19, 4) = 0.72
        tdk(20, 4) = 0.8
        tdk(21, 4) = 0.88
        tdk(22, 4) = 0.97
        tdk(23, 4) = 1.06
        tdk(24, 4) = 1.16
        tdk(25, 4) = 1.27
        tdk(26, 4) = 1.39
        tdk(27, 4) = 1.52
        tdk(28, 4) = 1.67
        tdk(29, 4) = 1.83
        tdk(30, 4) = 2
        tdk(31, 4) = 2.15
        tdk(32, 4) = 2.3
        tdk(33, 4) = 2.47
        tdk(34, 4) = 2.64
        tdk(35, 4) = 2.83
        tdk(36, 4) = 3.04
        tdk(37, 4) = 3.25
        tdk(38, 4) = 3.49
        tdk(39, 4) = 3.74
        tdk(40, 4) = 4
        tdk(41, 4) = 4.29
        tdk(42, 4) = 4.6
        tdk(43, 4) = 4.93
        tdk(44, 4) = 5.28
        tdk(45, 4) = 5.66
        tdk(46, 4) = 6.07
        tdk(47, 4) = 6.5
        tdk(48, 4) = 6.97
        tdk(49, 4) = 7.47
        tdk(50, 4) = 8
        tdk(51, 4) = 8.52
        tdk(52, 4) = 9.08
        tdk(53, 4) = 9.67
        tdk(54, 4) = 10.29
        tdk(55, 4) = 10.96
        tdk(56, 4) = 11.67
        tdk(57, 4) = 12.43
        tdk(58, 4) = 13.23
        tdk(59, 4) = 14.09
        tdk(60, 4) = 15
        tdk(61, 4) = 16.08
        tdk(62, 4) = 17.24
        tdk(63, 4) = 18.47
        tdk(64, 4) = 19.8
        tdk(65, 4) = 21.22
        tdk(66, 4) = 22.74
        tdk(67, 4) = 24.37
        tdk(68, 4) = 26.12
        tdk(69, 4) = 28
        tdk(70, 4) = 30
        tdk(71, 4) = 34.17
        tdk(72, 4) = 38.91
        tdk(73, 4) = 44.3
        tdk(74, 4) = 50.45
        tdk(75, 4) = 57.45
        tdk(76, 4) = 65.42
        tdk(77, 4) = 74.5
        tdk(78, 4) = 84.83
        tdk(79, 4) = 96.6
        tdk(80, 4) = 110
        tdk(81, 4) = 164.09
        tdk(82, 4) = 244.77
        tdk(83, 4) = 365.11
        tdk(84, 4) = 544.63
        tdk(85, 4) = 812.41
        tdk(86, 4) = 1211.85
        tdk(87, 4) = 1807.69
        tdk(88, 4) = 2696.5
        tdk(89, 4) = 4022.31
        tdk(90, 4) = 6000
        '------------------------------------------------------------

        tdk(0, 5) = 0.15
        ' Column 5 is the default once mode 1 preselects the last item. Its entry at 90° is 5000.
        tdk(1, 5) = 0.16
        tdk(2, 5) = 0.16
        tdk(3, 5) = 0.17
        tdk(4, 5) = 0.17
        tdk(5, 5) = 0.18
        tdk(6, 5) = 0.18
        tdk(7, 5) = 0.19
        tdk(8, 5) = 0.19
        tdk(9, 5) = 0.2
        tdk(10, 5) = 0.2
        tdk(11, 5) = 0.23
        tdk(12, 5) = 0.26
        tdk(13, 5) = 0.3
        tdk(14, 5) = 0.34
        tdk(15, 5) = 0.38
        tdk(16, 5) = 0.43
        tdk(17, 5) = 0.49
        tdk(18, 5) = 0.55
        tdk(19, 5) = 0.62
        tdk(20, 5) = 0.7
        tdk(21, 5) = 0.77
        tdk(22, 5) = 0.85
        tdk(23, 5) = 0.93
        tdk(24, 5) = 1.03
        tdk(25, 5) = 1.13
        tdk(26, 5) = 1.24
        tdk(27, 5) = 1.36
        tdk(28, 5) = 1.5
        tdk(29, 5) = 1.64
        tdk(30, 5) = 1.8
        tdk(31, 5) = 1.93
        tdk(32, 5) = 2.06
        tdk(33, 5) = 2.2
        tdk(34, 5) = 2.35
        tdk(35, 5) = 2.51
        tdk(36, 5) = 2.69
        tdk(37, 5) = 2.87
        tdk(38, 5) = 3.07
        tdk(39, 5) = 3.28
        tdk(40, 5) = 3.5
        tdk(41, 5) = 3.76
        tdk(42, 5) = 4.03
        tdk(43, 5) = 4.31
        tdk(44, 5) = 4.62
        tdk(45, 5) = 4.95
        tdk(46, 5) = 5.31
        tdk(47, 5) = 5.69
        tdk(48, 5) = 6.1
        tdk(49, 5) = 6.54
        tdk(50, 5) = 7
        tdk(51, 5) = 7.45
        tdk(52, 5) = 7.93
        tdk(53, 5) = 8.43
        tdk(54, 5) = 8.97
        tdk(55, 5) = 9.54
        tdk(56, 5) = 10.15
        tdk(57, 5) = 10.8
        tdk(58, 5) = 11.49
        tdk(59, 5) = 12.22
        tdk(60, 5) = 13.01
        tdk(61, 5) = 14.04
        tdk(62, 5) = 15.16
        tdk(63, 5) = 16.37
        tdk(64, 5) = 17.67
        tdk(65, 5) = 19.08
        tdk(66, 5) = 20.61
        tdk(67, 5) = 22.25
        tdk(68, 5) = 24.02
        tdk(69, 5) = 25.94
        tdk(70, 5) = 28
        tdk(71, 5) = 31.1
        tdk(72, 5) = 34.55
        tdk(73, 5) = 38.37
        tdk(74, 5) = 42.62
        tdk(75, 5) = 47.33
        tdk(76, 5) = 52.57
        tdk(77, 5) = 58.39
        tdk(78, 5) = 64.85
        tdk(79, 5) = 72.03
        tdk(80, 5) = 80
        tdk(81, 5) = 120.98
        tdk(82, 5) = 182.93
        tdk(83, 5) = 276.61
        tdk(84, 5) = 418.26
        tdk(85, 5) = 632.46
        tdk(86, 5) = 956.36
        tdk(87, 5) = 1446.13
        tdk(88, 5) = 2186.73
        tdk(89, 5) = 3306.61
        tdk(90, 5) = 5000

        ' Starting runs only after every column is filled.
        Starting()
    End Sub
    ''' <summary>
    ''' Flips find_tips between 0 and 1 and rebuilds everything through Starting. That clears any
    ''' result and swaps the ComboBox7 list and the image.
    ''' </summary>
    Private Sub PicClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LDK.Click
        Select Case find_tips
            Case 0
                find_tips = 1
            Case 1
                find_tips = 0
        End Select
        Starting()
    End Sub

    Private Sub KPR(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles g.KeyPress, vmax_a.KeyPress, onum.KeyPress, t.KeyPress, data_drkl.KeyPress
        ' Lets a key through only if the sender's Tag string contains it, or if it is Backspace or
        ' Enter. Every handled text box therefore needs a Tag listing its allowed characters.
        If sender.Tag.ToString.Contains(e.KeyChar.ToString) Or (e.KeyChar = ControlChars.Back Or e.KeyChar = ControlChars.Cr) Then e.Handled = False Else e.Handled = True
        ' Typing in data_drkl keeps the section result, since that field only feeds Calculate.
        ' Keys in the other inputs make z_a stale and clear it, even when the key itself is
        ' rejected.
        If data_drkl.Name = sender.name Then Exit Sub
        clear_vv()
    End Sub

    ''' <summary>
    ''' Resets every result to "0". The "0" in z_a is the signal Calculate checks to rerun the
    ''' section calculation.
    ''' </summary>
    Private Sub clear_vv()
        srasch_a.Text = "0"
        s_a.Text = "0"
        v_a.Text = "0"
        z_a.Text = "0"
        ' Left empty until Calculate_A or Starting refills it for the current mode.
        ComboBox7.Items.Clear()
        alfa_drkl.Text = "0"
        data_drkl.Text = "0"
        kms_drkl.Text = "0"
        mes_drkl.Text = "0"
    End Sub

    Private Sub Decimaler(ByVal sender As Object, ByVal e As System.EventArgs) Handles g.Leave, vmax_a.Leave, onum.Leave, t.Leave, data_drkl.Leave
        ' Rewrites valid text in the form CDec gives it, so a text box keeps a normalized number
        ' after focus leaves.
        Try
            ' Text that CDec rejects keeps only the leading number Val reads. Val accepts only "."
            ' as the decimal sign, so a comma is swapped for it, and "abc" becomes 0.
            sender.text = CDec(sender.text)
        Catch ex As Exception
            sender.text = CDec(Val(sender.text.Replace(",", ".")))
        End Try
    End Sub

    ''' <summary>
    ''' CheckedChanged fires both when this button is checked and when it is unchecked, so both mode
    ''' switches arrive here. data_drkl is zeroed because it changes meaning between pressure and
    ''' angle.
    ''' </summary>
    Private Sub Pryamaya_drkl_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Pryamaya_drkl.CheckedChanged

        alfa_drkl.Text = "0"
        data_drkl.Text = "0"
        kms_drkl.Text = "0"
        mes_drkl.Text = "0"

        PrObr()
    End Sub

    ''' <summary>
    ''' A new column invalidates the angle result but keeps the typed data_drkl value.
    ''' </summary>
    Private Sub ComboBox7_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox7.SelectedIndexChanged
        alfa_drkl.Text = "0"
        kms_drkl.Text = "0"
        mes_drkl.Text = "0"
    End Sub

    ''' <summary>
    ''' Labels data_drkl as a pressure in Pa in one mode and as the angle in the other. If neither
    ''' button is checked, the label stays as it was.
    ''' </summary>
    Private Sub PrObr()

        If Pryamaya_drkl.Checked Then
            labeldata_drkl.Text = "Погасить" & vbNewLine & "давление, Па"
        End If

        If Obratnaya_drkl.Checked Then
            labeldata_drkl.Text = "Угол α="
        End If
    End Sub

    ' Расчет
    Private Sub Calculate()

        ' Clamps data_drkl to the range of the current mode before it is read as a Short below.
        Test2()

        ' A zeroed z_a means the section result is missing or stale. One rerun is tried, and if
        ' z_a is still 0 nothing is calculated.
        If CDbl(z_a.Text) = 0D Then Calculate_A(ComboBox1.SelectedIndex)
        If CDbl(z_a.Text) = 0D Then clear_vv() : Exit Sub

        If Obratnaya_drkl.Checked Then
            ' The conversion to Short rounds the text: "45.6" becomes 46. The item from ComboBox7
            ' selects the tdk column.
            Dim lopasti As Short = ComboBox7.SelectedItem, alfa As Short = data_drkl.Text
            If alfa < 0S Then alfa = 0S
            If alfa > 90S Then alfa = 90S
            alfa_drkl.Text = alfa
            ' Example: alfa = 30 in column 1 gives 2.5. With z_a = 10, the pressure shown is 25.
            kms_drkl.Text = tdk(alfa, lopasti)
            mes_drkl.Text = Math.Round(CDec(kms_drkl.Text) * CDec(z_a.Text), 1)
            ' Example: alfa = 90 in column 1 gives 6000. Even with z_a = 1 that exceeds 5000, so ∞
            ' is shown.
            If CDbl(mes_drkl.Text) > 5000.0 Then mes_drkl.Text = "∞"
        End If

        If Pryamaya_drkl.Checked Then
            ' The pressure is at most 5000 after Test2, so it fits in a Short.
            Dim lopasti As Short = ComboBox7.SelectedItem, davlenie As Short = data_drkl.Text, kms As Decimal, mes As Decimal

            ' Walks the angles upward and keeps the first one whose product reaches the pressure.
            ' Because each column never decreases, this is the smallest such angle.
            For x As Short = 0S To 90S
                kms = tdk(x, lopasti)
                mes = kms * CDec(z_a.Text)
                ' Example: column 1, z_a = 10, pressure 25. At 29° the product is 23.1, which is
                ' below 25. At 30° it is 25, so the result is 30°. A pressure of 0 stops at 0°.
                If davlenie <= mes Then
                    alfa_drkl.Text = x
                    kms_drkl.Text = kms
                    mes_drkl.Text = Math.Round(mes, 1)
                    Exit Sub
                End If
            Next
            ' Reached only when even 90° stays below the requested pressure. No angle answers it,
            ' so the earlier results are reset.
            alfa_drkl.Text = "0"
            kms_drkl.Text = "0"
            mes_drkl.Text = "0"
            Exit Sub
        End If
    End Sub

    Private Sub raschet_drkl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles raschet.Click
        Calculate()
    End Sub
#Region "Проверка исходных данных питания"

    ''' <summary>
    ''' Parses and clamps the section inputs and writes any corrected value back to its text box. It
    ''' returns 0 when ready, 1 when ComboBox1 has no selection, and 2 when g_max is 0.
    ''' </summary>
    Private Function Test1() As Byte
        Dim g_val, o_val As Int32
        Dim v_val, t_val As Single
        Dim g_max As Single

        ' A 2 is left in place if the function exits before the final assignments.
        Test1 = 2

        Try
            ' Convert.ToInt32 rounds to the nearest even number, so "2.5" gives 2. In the fallback
            ' the comma is not swapped, so Val stops at it: "12,5" gives 12.
            g_val = Convert.ToInt32(CDec(g.Text))
        Catch
            g_val = Val(g.Text)
            g.Text = g_val
        End Try

        Try
            v_val = Convert.ToSingle(CDec(vmax_a.Text))
        Catch
            ' For the speed and temperature fields a comma is swapped for a dot first, so "1,5"
            ' becomes 1.5.
            vmax_a.Text = vmax_a.Text.Replace(",", ".")
            v_val = Val(vmax_a.Text)
            vmax_a.Text = v_val
        End Try

        Try
            t_val = Convert.ToSingle(CDec(t.Text))
        Catch
            t.Text = t.Text.Replace(",", ".")
            t_val = Val(t.Text)
            t.Text = t_val
        End Try

        Try
            o_val = Convert.ToInt32(CDec(onum.Text))
        Catch
            o_val = Val(onum.Text)
            onum.Text = o_val
        End Try

        ' The speed is clamped first because the flow limit g_max is derived from it.
        If v_val < 0.01 Then v_val = 0.01 : vmax_a.Text = v_val
        If v_val > 15 Then v_val = 15 : vmax_a.Text = v_val

        ' The upper limit on flow comes from vdhvd and depends on the speed, which was just
        ' clamped to between 0.01 and 15.
        g_max = vdhvd.maxmax_g(v_val)

        If g_val < 0 Then g_val = 0 : g.Text = g_val
        ' g_max is a Single and is rounded when stored in the Int32 g_val.
        If g_val > g_max Then g_val = g_max : g.Text = g_val

        If t_val < (-120) Then t_val = -120 : t.Text = t_val
        If t_val > 120 Then t_val = 120 : t.Text = t_val

        If o_val < 0 Then o_val = 0 : onum.Text = o_val
        If o_val > 5000 Then o_val = 5000 : onum.Text = o_val

        ' A ComboBox1 selection is not needed to calculate: Calculate_A stops only on a 2, which
        ' means g_max is 0.
        If ComboBox1.SelectedIndex = -1 Then Test1 = 1 Else Test1 = 0
        If g_max = 0 Then Test1 = 2
    End Function
    ''' <summary>
    ''' Parses data_drkl like the inputs in Test1 and clamps it to the range of the current mode.
    ''' Only the rewritten text box matters to Calculate, which ignores the return value.
    ''' </summary>
    Private Function Test2() As Byte
        Dim d_val As Single
        Try
            d_val = Convert.ToSingle(CDec(data_drkl.Text))
        Catch
            data_drkl.Text = data_drkl.Text.Replace(",", ".")
            d_val = Val(data_drkl.Text)
            data_drkl.Text = d_val
        End Try

        ' In the pressure mode the value must lie between 0 and 5000. Above 5000 the angle mode
        ' would show ∞.
        If Pryamaya_drkl.Checked Then
            If d_val < 0 Then d_val = 0 : data_drkl.Text = d_val
            If d_val > 5000 Then d_val = 5000 : data_drkl.Text = d_val
        End If
        ' An angle between 0 and 90 is a valid row of tdk.
        If Obratnaya_drkl.Checked Then
            If d_val < 0 Then d_val = 0 : data_drkl.Text = d_val
            If d_val > 90 Then d_val = 90 : data_drkl.Text = d_val
        End If
    End Function
#End Region
End Class
