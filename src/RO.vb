''' <summary>
''' Reads flow, onum, temperature and maximum speed from text boxes. Test1 checks and clamps them,
''' an FVV instance calculates, and its results are copied back into the output fields. find_tips
''' switches between round (0) and rectangular (1) sections, and Starting rebuilds images, group
''' boxes and the FVV list for the current mode. In rectangular mode B_PO90 holds the two side
''' lengths, and rasch_BHR derives height and radius from the chosen one. Calculate multiplies a
''' coefficient for the current mode by z_a to fill the mes_ fields, and a key press in any input
''' zeroes all results.
''' </summary>
Public Class RO

    Public Sub New()
        MyBase.New()

        'Вызов, требуемый конструктором форм Windows Forms.
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' FVV instance shared by every calculation; it takes IN_ values, exposes OUT_ results, and its
    ''' own ComboBox1 supplies the items copied into this form's list.
    ''' </summary>
    Private vdhvd As New FVV
    ''' <summary>
    ''' Section mode: 0 round, 1 rectangular; B_PO90, GB1 and GB2 take part only when it is 1.
    ''' </summary>
    Public find_tips As Byte = 0

    Private Sub podbor_a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles podbor_a.Click
        ' Passes -1 rather than the list's current position, unlike the list change handler.
        Calculate_A(-1)
    End Sub
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        Calculate_A(ComboBox1.SelectedIndex)
    End Sub
    ''' <summary>
    ''' Clears outputs, validates inputs, runs the FVV calculation with a fixed IN_kSh of 0.1 and
    ''' copies the results back.
    ''' </summary>
    Private Sub Calculate_A(ByVal index As Short)

        Call clear_vv()
        ' Only a result of 2 (zero maximum flow for the clamped speed) stops here; a missing list
        ' selection (1) still proceeds.
        If Test1() > 1 Then Exit Sub

        vdhvd.IN_G = g.Text
        vdhvd.IN_H = onum.Text
        vdhvd.IN_T = t.Text
        vdhvd.IN_MaxV = vmax_a.Text
        vdhvd.IN_kSh = 0.1
        vdhvd.Calculate_IN(index, 0)

        g.Text = vdhvd.OUT_G
        onum.Text = vdhvd.OUT_H
        t.Text = vdhvd.OUT_T
        vmax_a.Text = vdhvd.OUT_MaxV
        srasch_a.Text = vdhvd.OUT_Sisk
        z_a.Text = vdhvd.OUT_Z
        s_a.Text = vdhvd.OUT_S
        v_a.Text = vdhvd.OUT_V
        ' Setting a different index raises SelectedIndexChanged, which calls this method again
        ' with the new index.
        ComboBox1.SelectedIndex = vdhvd.ComboBox1.SelectedIndex

        If find_tips = 1 Then
            GB1.Enabled = True : GB2.Visible = True
            With B_PO90
                .BeginUpdate()
                .Items.Clear()
                .Items.Add(vdhvd.OUT_aaa)
                .Items.Add(vdhvd.OUT_bbb)
                .SelectedIndex = 0
                ' The larger side is preselected, e.g. sides 300 and 500 select 500 at index 1;
                ' the item comparison is late bound.
                If .Items.Item(1) > .Items.Item(0) Then .SelectedIndex = 1
                .EndUpdate()
            End With
        Else
            B_PO90.Items.Clear()
            GB1.Enabled = False : GB2.Visible = False
        End If
        ' Must follow the filling of B_PO90, since height and radius come from its selection.
        Call rasch_BHR()

    End Sub

    ''' <summary>
    ''' FVV's Starting runs before the mode-specific search, and the list is copied last so it
    ''' reflects that search.
    ''' </summary>
    Public Sub Starting()

        Call clear_vv()
        vdhvd.Starting()

        Select Case find_tips
            Case 0 ' Круглое сечение
                LPO90.ImageIndex = 1 : LPO45.ImageIndex = 0
                GB1.Enabled = False : GB2.Visible = False
                vdhvd.Findkrug()
            Case 1 ' Прямоугольное сечение
                LPO90.ImageIndex = 3 : LPO45.ImageIndex = 2
                GB1.Enabled = True : GB2.Visible = True
                vdhvd.FindPryamoug()
        End Select

        ComboBox1.Items.Clear()
        Dim item As Object
        For Each item In vdhvd.ComboBox1.Items
            ComboBox1.Items.Add(item)
        Next

    End Sub

    Private Sub Me_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Starting()
    End Sub

    ''' <summary>
    ''' A click on either picture or on Label3 flips the mode and rebuilds the form.
    ''' </summary>
    Private Sub PicClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LPO90.Click, Label3.Click, LPO45.Click
        Select Case find_tips
            Case 0 : find_tips = 1
            Case 1 : find_tips = 0
        End Select
        Starting()
    End Sub

    'Если нажатая клавиша есть в списке доступных, то пропускаем ее в текст
    Private Sub KPR(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles onum.KeyPress, g.KeyPress, t.KeyPress, vmax_a.KeyPress
        ' Allowed characters are kept in each text box's Tag; Backspace and Enter always pass.
        If sender.Tag.ToString.Contains(e.KeyChar.ToString) Or e.KeyChar = ControlChars.Back Or e.KeyChar = ControlChars.Cr Then
            e.Handled = False
        Else
            e.Handled = True
        End If
        ' Runs for rejected keys too, so any key press zeroes the results.
        Call clear_vv()
    End Sub

    Private Sub clear_vv()

        srasch_a.Text = "0" : s_a.Text = "0" : v_a.Text = "0" : z_a.Text = "0"
        B_PO90.Items.Clear()
        H_PO90.Text = "0" : R_PO90.Text = "0" : kms_kl.Text = "0"
        kms_po90.Text = "0" : kms_po45.Text = "0"
        mes_kl.Text = "0" : mes_po90.Text = "0" : mes_po45.Text = "0"

    End Sub

    ''' <summary>
    ''' Normalizes text through Decimal on leaving a field; if that fails, commas become dots and
    ''' Val reads the leading number, e.g. "1,5" becomes 1.5 and "abc" becomes 0.
    ''' </summary>
    Private Sub Decimaler(ByVal sender As Object, ByVal e As System.EventArgs) Handles onum.Leave, t.Leave, g.Leave, vmax_a.Leave
        Try
            sender.text = CDec(sender.text)
        Catch ex As Exception
            sender.text = CDec(Val(sender.text.Replace(",", ".")))
        End Try
    End Sub

    ''' <summary>
    ''' 0.25·(b/h)^0.25·(1.07·e^(2/(2r/b+1))−1)^2, rounded to 2 places; e.g. b=h=400, r=350:
    ''' 2r/b+1=2.75, e^0.727≈2.07, (2.214−1)^2≈1.475, result 0.37.
    ''' </summary>
    Private Function ops_90(ByVal b As Integer, ByVal h As Integer, ByVal r As Integer) As Decimal
        ops_90 = 0.25 * ((b / h) ^ 0.25) * ((1.07 * (2.7182818 ^ ((2) / ((2 * r / b) + 1))) - 1) ^ 2)
        ops_90 = Decimal.Round(ops_90, 2)
    End Function

    ''' <summary>
    ''' Same expression with factor 0.171; the example above gives 0.25.
    ''' </summary>
    Private Function ops_45(ByVal b As Integer, ByVal h As Integer, ByVal r As Integer) As Decimal
        ops_45 = 0.171 * ((b / h) ^ 0.25) * ((1.07 * (2.7182818 ^ ((2) / ((2 * r / b) + 1))) - 1) ^ 2)
        ops_45 = Decimal.Round(ops_45, 2)
    End Function

    ''' <summary>
    ''' Fixed coefficients used in round mode: 0.35 here, 0.23 below.
    ''' </summary>
    Private Function oks_90() As Decimal
        oks_90 = 0.35D
    End Function

    Private Function oks_45() As Decimal
        oks_45 = 0.23D
    End Function

    ''' <summary>
    ''' Each mes_ result is its kms_ coefficient times z_a, rounded to one decimal, e.g. 0.35 × 120
    ''' = 42.0; incomplete inputs get one recalculation before the results are cleared.
    ''' </summary>
    Private Sub Calculate()

        Select Case find_tips

            Case 0
                ' Text is compared with numbers through implicit conversion; the second check
                ' clears and exits if recalculation still gives zero.
                If z_a.Text = 0 Then Calculate_A(ComboBox1.SelectedIndex)
                If z_a.Text = 0 Then Call clear_vv() : Exit Sub

                kms_po90.Text = oks_90()
                mes_po90.Text = kms_po90.Text * z_a.Text
                mes_po90.Text = Decimal.Round(CDec(mes_po90.Text), 1)
                kms_po45.Text = oks_45()
                mes_po45.Text = kms_po45.Text * z_a.Text
                mes_po45.Text = Decimal.Round(CDec(mes_po45.Text), 1)

            Case 1

                ' Rectangular mode also needs width, height and radius, so the same checks repeat
                ' after recalculation.
                If B_PO90.SelectedItem < 0 Or H_PO90.Text = 0 Or R_PO90.Text = 0 Or z_a.Text = 0 Then
                    Calculate_A(ComboBox1.SelectedIndex)
                End If
                If B_PO90.SelectedItem < 0 Or H_PO90.Text = 0 Or R_PO90.Text = 0 Or z_a.Text = 0 Then
                    Call clear_vv() : Exit Sub
                End If

                ' Height and radius text are converted to Integer when passed.
                kms_po90.Text = ops_90(CInt(B_PO90.SelectedItem), H_PO90.Text, R_PO90.Text)
                mes_po90.Text = kms_po90.Text * z_a.Text
                mes_po90.Text = Decimal.Round(CDec(mes_po90.Text), 1)
                kms_po45.Text = ops_45(CInt(B_PO90.SelectedItem), H_PO90.Text, R_PO90.Text)
                mes_po45.Text = kms_po45.Text * z_a.Text
                mes_po45.Text = Decimal.Round(CDec(mes_po45.Text), 1)
                ' Fixed coefficient 1.1, set only in rectangular mode.
                kms_kl.Text = 1.1
                mes_kl.Text = kms_kl.Text * z_a.Text
                mes_kl.Text = Decimal.Round(CDec(mes_kl.Text), 1)

        End Select

    End Sub

    Private Sub raschet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles raschet.Click
        Calculate()
    End Sub

    ''' <summary>
    ''' The height becomes the side not selected, and the radius is 150 plus half the selected
    ''' width; e.g. sides 300 and 500 with 500 selected give H 300 and R 400.
    ''' </summary>
    Private Sub rasch_BHR()
        If find_tips <> 1 Then Exit Sub

        Dim shirina As Object
        shirina = B_PO90.SelectedItem

        ' A negative selection zeroes height and radius; a value matching neither side leaves them
        ' unchanged.
        If shirina < 0 Then
            H_PO90.Text = 0
            R_PO90.Text = 0
        ElseIf shirina = vdhvd.OUT_aaa Then
            H_PO90.Text = vdhvd.OUT_bbb
            R_PO90.Text = 150 + CInt(B_PO90.SelectedItem) / 2
        ElseIf shirina = vdhvd.OUT_bbb Then
            H_PO90.Text = vdhvd.OUT_aaa
            R_PO90.Text = 150 + CInt(B_PO90.SelectedItem) / 2
        End If
    End Sub

    ''' <summary>
    ''' A new width makes the coefficients and results stale, so they are zeroed before height and
    ''' radius are recomputed.
    ''' </summary>
    Private Sub B_PO_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_PO90.SelectedIndexChanged
        If find_tips <> 1 Then Exit Sub

        kms_kl.Text = "0" : kms_po90.Text = "0" : kms_po45.Text = "0"
        mes_kl.Text = "0" : mes_po90.Text = "0" : mes_po45.Text = "0"

        Call rasch_BHR()

    End Sub

    ''' <summary>
    ''' Parses and clamps the four inputs and writes corrected values back; returns 0 when ready, 1
    ''' with no list item selected, 2 when FVV's maximum flow for the speed is zero.
    ''' </summary>
    Private Function Test1() As Byte
        Test1 = 2

        Dim g_val As Integer
        Try
            ' ToInt32 of a Decimal rounds halves to even, so "12.5" gives 12; on failure Val reads
            ' the leading number.
            g_val = Convert.ToInt32(CDec(g.Text))
        Catch
            g_val = Val(g.Text)
            g.Text = g_val
        End Try

        Dim v_val As Single
        Try
            v_val = Convert.ToSingle(CDec(vmax_a.Text))
        Catch
            ' Val reads only dots, so "2,5" must become "2.5" to keep its fraction.
            vmax_a.Text = vmax_a.Text.Replace(",", ".")
            v_val = Val(vmax_a.Text)
            vmax_a.Text = v_val
        End Try

        Dim t_val As Single
        Try
            t_val = Convert.ToSingle(CDec(t.Text))
        Catch
            t.Text = t.Text.Replace(",", ".")
            t_val = Val(t.Text)
            t.Text = t_val
        End Try

        Dim o_val As Integer
        Try
            o_val = Convert.ToInt32(CDec(onum.Text))
        Catch
            o_val = Val(onum.Text)
            onum.Text = o_val
        End Try

        '------Проверки максимальной скорости-------------
        If v_val < 0.01 Then v_val = 0.01 : vmax_a.Text = v_val
        ' Speed is kept between 0.01 and 15 before it sets the maximum flow.
        If v_val > 15 Then v_val = 15 : vmax_a.Text = v_val
        '---------Корректировка расхода----------------
        Dim g_max As Single = vdhvd.maxmax_g(v_val)
        ' Flow is kept between 0 and maxmax_g of the clamped speed; the Single limit is rounded
        ' when stored in the Integer.
        If g_val < 0 Then g_val = 0 : g.Text = g_val
        If g_val > g_max Then g_val = g_max : g.Text = g_val
        '------Проверка температуры-------------
        If t_val < -120 Then t_val = -120 : t.Text = t_val
        ' Temperature is kept between −120 and 120.
        If t_val > 120 Then t_val = 120 : t.Text = t_val
        '----------------------------------------------------
        If o_val < 0 Then o_val = 0 : onum.Text = o_val
        ' onum is kept between 0 and 5000.
        If o_val > 5000 Then o_val = 5000 : onum.Text = o_val

        If ComboBox1.SelectedIndex = -1 Then
            Test1 = 1
        Else
            Test1 = 0
        End If
        ' A zero maximum flow overrides the selection result.
        If g_max = 0 Then Test1 = 2
    End Function

    Private Function Test2() As Byte

    End Function

End Class
