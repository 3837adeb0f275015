''' <summary>
''' Works out two sums from the form's inputs and shows whether the computed one, sums, fits within
''' the available one, sump. Each side, H and L, has its own FVV instance, and startingH and
''' startingL copy each instance's item list into ComboBoxH or ComboBoxL. Any key press, mode change
''' or selection change wipes the shown results, and leaving a box normalises its number. The
''' raschet button runs calculate, which first lets Test1 parse, clamp and write back every input,
''' then reads the boxes to get grav and sump, feeds both FVV instances and adds their outputs into
''' sums. The three radio buttons choose whether FVV picks the sections, the combos supply them, or
''' g is stepped down until sums fits.
''' </summary>
Public Class VE
    ''' <summary>
    ''' H side: its ComboBox1 items fill ComboBoxH, its ComboBox2 items fill ComboBox2, and it gets
    ''' the ComboBox2 value as IN_kSh.
    ''' </summary>
    Dim vdhvdH As New FVV
    ''' <summary>
    ''' L side: its ComboBox1 items fill ComboBoxL, calculate always gives it IN_kSh 0.1, and Test1
    ''' takes the upper limit for g from it.
    ''' </summary>
    Dim vdhvdL As New FVV
    ''' <summary>
    ''' 0 makes startingH call Findkrug and 1 makes it call FindPryamoug; any other value calls
    ''' neither, so only the Starting call runs.
    ''' </summary>
    Public find_tipsH As Byte = 1
    Public find_tipsL As Byte = 1

    ''' <summary>
    ''' Every handled control must have a Tag, since ToString is called on it. clear_vv runs on
    ''' every key press, including swallowed ones, so any typing drops both section selections and
    ''' all results.
    ''' </summary>
    Private Sub KPR(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles t.KeyPress, g.KeyPress, t2.KeyPress, ComboBox2.KeyPress, z1.KeyPress, z2.KeyPress, z3.KeyPress, L.KeyPress, H.KeyPress, vent.KeyPress, vmax.KeyPress, onum.KeyPress
        'Проверяем не буквы ли нам ввели, если буквы,  просто исключаем их
        If sender.Tag.ToString.Contains(e.KeyChar.ToString) Or e.KeyChar = Chr(Keys.Back) Or e.KeyChar = Chr(Keys.Return) Then e.Handled = False Else e.Handled = True
        clear_vv()
    End Sub

    ''' <summary>
    ''' Returns the form to a no-result state. Setting both SelectedIndex values to -1 also raises
    ''' ComboBox_SelectedIndexChanged.
    ''' </summary>
    Private Sub clear_vv()
        ComboBoxH.SelectedIndex = -1
        ComboBoxL.SelectedIndex = -1
        grav.Text = "0"
        sump.Text = "0"
        sums.Text = "0"
        mgreen.Visible = False
        mred.Visible = False
    End Sub


    ''' <summary>
    ''' Runs when focus leaves a box, so Test1 and calculate later mostly find text that CDec
    ''' accepts. The text is read late-bound through sender.
    ''' </summary>
    Private Sub Decimaler(ByVal sender As Object, ByVal e As System.EventArgs) Handles onum.Leave, g.Leave, t2.Leave, t.Leave, ComboBox2.Leave, z1.Leave, z2.Leave, z3.Leave, L.Leave, H.Leave, vent.Leave, vmax.Leave
        Try
            sender.text = CDec(sender.text) ' пробуем преобразовать
        Catch ex As Exception 'если он наткнулся на ошибку
            ' Val reads only a leading number with a dot as separator, so a comma is swapped for it;
            ' empty or unparsable text becomes 0.
            sender.text = CDec(Val(sender.text.Replace(",", "."))) ' то преобразует через Val
        End Try
    End Sub

    ''' <summary>
    ''' H is rebuilt before L, but the order only matters for ComboBox2, which only startingH fills.
    ''' </summary>
    Public Sub starting()
        clear_vv()
        startingH()
        startingL()
    End Sub
    ''' <summary>
    ''' Starting must run before the Find call. Items are copied one by one in order, so index i in
    ''' ComboBoxH matches index i in vdhvdH.ComboBox1; calculate relies on this when it passes
    ''' SelectedIndex in and reads it back.
    ''' </summary>
    Public Sub startingH()
        vdhvdH.Starting()

        Select Case find_tipsH
            Case 0
                vdhvdH.Findkrug()
            Case 1
                vdhvdH.FindPryamoug()
        End Select


        ComboBoxH.Items.Clear()
        For Each item As Object In vdhvdH.ComboBox1.Items
            ComboBoxH.Items.Add(item)
        Next item

        ComboBox2.Items.Clear()
        For Each sher As Object In vdhvdH.ComboBox2.Items
            ComboBox2.Items.Add(sher)
        Next sher
        ' Items.Clear left the index at -1, so this preselects the first entry, giving Test1 a
        ' value, and raises ComboBox_SelectedIndexChanged.
        ComboBox2.SelectedIndex = 0
    End Sub
    ''' <summary>
    ''' Same as startingH, except ComboBox2 is left alone, so the kSh choices come only from the H
    ''' side.
    ''' </summary>
    Public Sub startingL()
        vdhvdL.Starting()
        Select Case find_tipsL
            Case 0
                vdhvdL.Findkrug()
            Case 1
                vdhvdL.FindPryamoug()
        End Select


        ComboBoxL.Items.Clear()
        For Each item As Object In vdhvdL.ComboBox1.Items
            ComboBoxL.Items.Add(item)
        Next item

    End Sub

    ''' <summary>
    ''' Checked gives 0 and unchecked gives 1, which matches the field's default of 1. The H list is
    ''' rebuilt at once, so the old ComboBoxH selection is lost.
    ''' </summary>
    Private Sub krugH_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles krugH.CheckedChanged
        If krugH.Checked = True Then
            find_tipsH = 0
        Else
            find_tipsH = 1
        End If
        startingH()
    End Sub

    ''' <summary>
    ''' Same as krugH_CheckedChanged, but for the L side.
    ''' </summary>
    Private Sub krugL_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles krugL.CheckedChanged
        If krugL.Checked = True Then
            find_tipsL = 0
        Else
            find_tipsL = 1
        End If
        startingL()
    End Sub

#Region "Кнопка расчет"
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles raschet.Click
        calculate()
    End Sub

    ''' <summary>
    ''' Each input is parsed with CDec, with Val as the fallback, and g and onum are rounded to
    ''' whole numbers by CInt. The values are then clamped: vmax to 0.01–15, g to 0–g_max, t2 to
    ''' −40–40, t to t2–120, onum to 0–5000, ComboBox2 to 0.1–15, z1–z3 to 0–50, H and L to 0–100,
    ''' and vent to 0–2000. For example, t2 = 55 with t = 30 becomes t2 = 40 and then t = 40.
    ''' </summary>
    Private Function Test1() As Byte
        ' 0 means both sections are selected, 1 means a section is missing, and 2 means g_max is 0.
        Test1 = 2 '0 - OK, 1, 2 - есть какая-то ошибка в выборе сечений
        Dim g_val As Integer
        Dim v_val As Single
        Dim t_val As Single
        Dim t2_val As Single
        Dim o_val As Integer
        Dim k_val As Single
        Try
            g_val = CInt(CDec(g.Text))
        Catch
            g_val = Val(g.Text)
            g.Text = g_val
        End Try
        Try
            v_val = CSng(CDec(vmax.Text))
        Catch
            vmax.Text = vmax.Text.Replace(",", ".")
            v_val = Val(vmax.Text)
            vmax.Text = v_val
        End Try
        Try
            t_val = CSng(CDec(t.Text))
        Catch
            t.Text = t.Text.Replace(",", ".")
            t_val = Val(t.Text)
            t.Text = t_val
        End Try
        Try
            t2_val = CSng(CDec(t2.Text))
        Catch
            t2.Text = t2.Text.Replace(",", ".")
            t2_val = Val(t2.Text)
            t2.Text = t2_val
        End Try
        Try
            o_val = CInt(CDec(onum.Text))
        Catch
            o_val = Val(onum.Text)
            onum.Text = o_val
        End Try
        Try
            k_val = CSng(CDec(ComboBox2.Text))
        Catch
            ComboBox2.Text = ComboBox2.Text.Replace(",", ".")
            k_val = Val(ComboBox2.Text)
            ComboBox2.Text = k_val
        End Try
        '-----------------------------------------------
        ' Each clamped value is written back to its box, because calculate reads the boxes, not
        ' these locals.
        If v_val < 0.01 Then v_val = 0.01 : vmax.Text = v_val
        If v_val > 15 Then v_val = 15 : vmax.Text = v_val
        '---------------------------
        ' The airflow limit depends on the clamped speed, so vmax must be clamped first.
        Dim g_max As Single = vdhvdL.maxmax_g(v_val)
        If g_val < 0 Then g_val = 0 : g.Text = g_val
        If g_val > g_max Then g_val = g_max : g.Text = g_val
        '---------------------------
        If t2_val < -40 Then t2_val = -40 : t2.Text = t2_val
        If t2_val > 40 Then t2_val = 40 : t2.Text = t2_val
        '---------------------------
        ' t2 is clamped first because it is the lower bound for t.
        If t_val < t2_val Then t_val = t2_val : t.Text = t_val
        If t_val > 120 Then t_val = 120 : t.Text = t_val
        '---------------------------
        If o_val < 0 Then o_val = 0 : onum.Text = o_val
        If o_val > 5000 Then o_val = 5000 : onum.Text = o_val
        '-----------------------------------------------
        If k_val < 0.1 Then k_val = 0.1 : ComboBox2.Text = k_val
        If k_val > 15 Then k_val = 15 : ComboBox2.Text = k_val
        '-----------------------------------------------
        '-----------------------------------------------
        Dim z1_val As Single
        Dim z2_val As Single
        Dim z3_val As Single
        Dim h_val As Single
        Dim l_val As Single
        Dim vent_val As Single
        Try
            z1_val = CSng(CDec(z1.Text))
        Catch
            z1_val = Val(z1.Text)
            z1.Text = z1_val
        End Try
        If z1_val < 0 Then z1_val = 0 : z1.Text = z1_val
        If z1_val > 50 Then z1_val = 50 : z1.Text = z1_val
        '-----------------------------------------------
        Try
            z2_val = CSng(CDec(z2.Text))
        Catch
            z2_val = Val(z2.Text)
            z2.Text = z2_val
        End Try
        If z2_val < 0 Then z2_val = 0 : z2.Text = z2_val
        If z2_val > 50 Then z2_val = 50 : z2.Text = z2_val
        '-----------------------------------------------
        Try
            z3_val = CSng(CDec(z3.Text))
        Catch
            z3_val = Val(z3.Text)
            z3.Text = z3_val
        End Try
        If z3_val < 0 Then z3_val = 0 : z3.Text = z3_val
        If z3_val > 50 Then z3_val = 50 : z3.Text = z3_val
        '-----------------------------------------------
        Try
            h_val = CSng(CDec(H.Text))
        Catch
            h_val = Val(H.Text)
            H.Text = h_val
        End Try
        If h_val < 0 Then h_val = 0 : H.Text = h_val
        If h_val > 100 Then h_val = 100 : H.Text = h_val
        '-----------------------------------------------
        Try
            l_val = CSng(CDec(L.Text))
        Catch
            l_val = Val(L.Text)
            L.Text = l_val
        End Try
        If l_val < 0 Then l_val = 0 : L.Text = l_val
        If l_val > 100 Then l_val = 100 : L.Text = l_val
        '-----------------------------------------------
        Try
            vent_val = CSng(CDec(vent.Text))
        Catch
            vent_val = Val(vent.Text)
            vent.Text = vent_val
        End Try
        If vent_val < 0 Then vent_val = 0 : vent.Text = vent_val
        If vent_val > 2000 Then vent_val = 2000 : vent.Text = vent_val
        '------------------------------------------------
        If (ComboBoxH.SelectedIndex = -1 Or ComboBoxL.SelectedIndex = -1) Then
            Test1 = 1
        Else
            Test1 = 0
        End If

        ' This check comes last, so code 2 wins even when both sections are selected.
        If g_max = 0 Then Test1 = 2

    End Function

    ''' <summary>
    ''' Reads every number back from the text boxes that Test1 just normalised. If no radio button
    ''' is checked, type stays 0: no section work is done, but grav, sump and the markers are still
    ''' updated.
    ''' </summary>
    Private Sub calculate()
        Dim test As Byte = Test1()
        Dim type As Byte = 0
        If RadioButton1.Checked = True Then type = 1
        If RadioButton2.Checked = True Then type = 2
        If RadioButton3.Checked = True Then type = 3

        ' Test1 keeps t ≥ t2 and H ≥ 0, so Gr is never negative, and 273 + t2 is at least 233, so
        ' it is never zero. For example, H = 10, t2 = 20 and t = 60 give 10 × (11.819 − 10.399) ≈
        ' 14.20.
        Dim Gr As Decimal = CDbl(H.Text) * (3463 / (273 + CDbl(t2.Text)) - 3463 / (273 + CDbl(t.Text)))
        grav.Text = Math.Round(Gr, 2)
        ' Uses the rounded grav text, so vent 50 with the example above gives 64.2.
        sump.Text = Decimal.Add(CDec(vent.Text), CDec(grav.Text))

        Select Case type
            Case 1
                ' Mode 1 goes ahead even with a section missing (test 1), because Calculate_IN
                ' gets -1 instead of a selected index. It stops only when g_max is 0.
                If test > 1 Then Exit Sub
                vdhvdH.IN_G = g.Text
                vdhvdH.IN_H = onum.Text
                vdhvdH.IN_T = CSng(t.Text)
                vdhvdH.IN_MaxV = CSng(vmax.Text)
                vdhvdH.IN_kSh = CSng(ComboBox2.Text)
                vdhvdH.Calculate_IN(-1, 0)

                vdhvdL.IN_G = g.Text
                vdhvdL.IN_H = onum.Text
                vdhvdL.IN_T = CSng(t.Text)
                vdhvdL.IN_MaxV = CSng(vmax.Text)
                ' The L side always gets 0.1, whatever ComboBox2 holds.
                vdhvdL.IN_kSh = 0.1
                vdhvdL.Calculate_IN(-1, 0)
                ' The selections FVV ends with are copied back before sums is written, because
                ' each change raises ComboBox_SelectedIndexChanged, which resets sums to 0.
                ComboBoxH.SelectedIndex = vdhvdH.ComboBox1.SelectedIndex
                ComboBoxL.SelectedIndex = vdhvdL.ComboBox1.SelectedIndex
                Dim sopr_seti As Decimal
                ' Adds OUT_Z per unit of z3, z2 and z1 and OUT_R per unit of H and L. The z2 term
                ' takes OUT_Z from the side with the smaller OUT_S, and a tie goes to L; this is
                ' the only difference between the two branches.
                If vdhvdH.OUT_S < vdhvdL.OUT_S Then
                    sopr_seti = vdhvdH.OUT_Z * CDbl(z3.Text) + vdhvdH.OUT_R * CDbl(H.Text) + vdhvdH.OUT_Z * CDbl(z2.Text) + vdhvdL.OUT_R * CDbl(L.Text) + vdhvdL.OUT_Z * CDbl(z1.Text)
                Else
                    sopr_seti = vdhvdH.OUT_Z * CDbl(z3.Text) + vdhvdH.OUT_R * CDbl(H.Text) + vdhvdL.OUT_Z * CDbl(z2.Text) + vdhvdL.OUT_R * CDbl(L.Text) + vdhvdL.OUT_Z * CDbl(z1.Text)
                End If
                sums.Text = Math.Round(sopr_seti, 2)
            Case 2
                ' Mode 2 needs both sections selected (test 0) and passes the user's indices
                ' instead of -1.
                If test > 0 Then Exit Sub
                vdhvdH.IN_G = g.Text
                vdhvdH.IN_H = onum.Text
                vdhvdH.IN_T = CSng(t.Text)
                vdhvdH.IN_MaxV = CSng(vmax.Text)
                vdhvdH.IN_kSh = CSng(ComboBox2.Text)
                vdhvdH.Calculate_IN(ComboBoxH.SelectedIndex, 0)

                vdhvdL.IN_G = g.Text
                vdhvdL.IN_H = onum.Text
                vdhvdL.IN_T = CSng(t.Text)
                vdhvdL.IN_MaxV = CSng(vmax.Text)
                vdhvdL.IN_kSh = 0.1
                vdhvdL.Calculate_IN(ComboBoxL.SelectedIndex, 0)
                ComboBoxH.SelectedIndex = vdhvdH.ComboBox1.SelectedIndex
                ComboBoxL.SelectedIndex = vdhvdL.ComboBox1.SelectedIndex
                Dim sopr_seti As Decimal
                If vdhvdH.OUT_S < vdhvdL.OUT_S Then
                    sopr_seti = vdhvdH.OUT_Z * CDbl(z3.Text) + vdhvdH.OUT_R * CDbl(H.Text) + vdhvdH.OUT_Z * CDbl(z2.Text) + vdhvdL.OUT_R * CDbl(L.Text) + vdhvdL.OUT_Z * CDbl(z1.Text)
                Else
                    sopr_seti = vdhvdH.OUT_Z * CDbl(z3.Text) + vdhvdH.OUT_R * CDbl(H.Text) + vdhvdL.OUT_Z * CDbl(z2.Text) + vdhvdL.OUT_R * CDbl(L.Text) + vdhvdL.OUT_Z * CDbl(z1.Text)
                End If
                sums.Text = Math.Round(sopr_seti, 2)
            Case 3
                ' Lowers g by 1 each pass, recomputing both sides with the selected indices, until
                ' sums ≤ sump. For example, with g = 3 and the first fit at 2, the loop runs for 3
                ' and 2 and g then shows 2.
                If test > 0 Then Exit Sub
                Dim g1 As Decimal
                For g1 = CDec(g.Text) To 1 Step -1
                    vdhvdH.IN_G = g1
                    vdhvdH.IN_H = onum.Text
                    vdhvdH.IN_T = CSng(t.Text)
                    vdhvdH.IN_MaxV = CSng(vmax.Text)
                    vdhvdH.IN_kSh = CSng(ComboBox2.Text)
                    vdhvdH.Calculate_IN(ComboBoxH.SelectedIndex, 0)
                    vdhvdL.IN_G = g1
                    vdhvdL.IN_H = onum.Text
                    vdhvdL.IN_T = CSng(t.Text)
                    vdhvdL.IN_MaxV = CSng(vmax.Text)
                    vdhvdL.IN_kSh = 0.1
                    vdhvdL.Calculate_IN(ComboBoxL.SelectedIndex, 0)
                    ComboBoxH.SelectedIndex = vdhvdH.ComboBox1.SelectedIndex
                    ComboBoxL.SelectedIndex = vdhvdL.ComboBox1.SelectedIndex
                    Dim sopr_seti As Decimal
                    If vdhvdH.OUT_S < vdhvdL.OUT_S Then
                        sopr_seti = vdhvdH.OUT_Z * CDbl(z3.Text) + vdhvdH.OUT_R * CDbl(H.Text) + vdhvdH.OUT_Z * CDbl(z2.Text) + vdhvdL.OUT_R * CDbl(L.Text) + vdhvdL.OUT_Z * CDbl(z1.Text)
                    Else
                        sopr_seti = vdhvdH.OUT_Z * CDbl(z3.Text) + vdhvdH.OUT_R * CDbl(H.Text) + vdhvdL.OUT_Z * CDbl(z2.Text) + vdhvdL.OUT_R * CDbl(L.Text) + vdhvdL.OUT_Z * CDbl(z1.Text)
                    End If
                    sums.Text = Math.Round(sopr_seti, 2)
                    If CDec(sums.Text) <= CDec(sump.Text) Then
                        Exit For
                    End If
                Next g1
                ' If even 1 does not fit, or g started at 0, the loop leaves g1 at 0, so g shows
                ' 0.
                g.Text = g1
        End Select
        ' An earlier Exit Sub skips this step, leaving the markers as they were.
        If CDec(sums.Text) <= CDec(sump.Text) Then
            mgreen.Visible = True
            mred.Visible = False
        Else
            mgreen.Visible = False
            mred.Visible = True
        End If

    End Sub

#End Region

    ''' <summary>
    ''' Fires both for the button losing its check and for the one gaining it, so clear_vv runs
    ''' twice on one click.
    ''' </summary>
    Private Sub RadioButton_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged, RadioButton1.CheckedChanged, RadioButton3.CheckedChanged
        clear_vv()
    End Sub

    ''' <summary>
    ''' Unlike clear_vv, this keeps grav, sump and the selections and resets only sums and the
    ''' markers. It is also raised by calculate's own SelectedIndex assignments.
    ''' </summary>
    Private Sub ComboBox_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged, ComboBoxH.SelectedIndexChanged, ComboBoxL.SelectedIndexChanged
        sums.Text = "0"
        mgreen.Visible = False
        mred.Visible = False
    End Sub

End Class
