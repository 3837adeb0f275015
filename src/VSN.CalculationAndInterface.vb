' Computes loss coefficients (КМС) and pressure losses for a duct junction made of A, the
' pass-through B and the branches C and D, in two rows: нагнетание (N) and всасывание (V). A
' layout button B0–B15 passes its tag to vibor_formul and to the diagram images, and Starting then
' resets every field. Podgot8_Click normalizes the inputs through Test1, checks flows, duct areas
' and area ratios, and only then enables the calculate buttons. X_ras_Click reads areas and flows
' back from the text boxes, picks a formula by its number and writes the coefficient and the loss
' into the matching row. Controls are reached by names built from branch letters through Pole, so
' every step depends on the X_<field>_<letter> naming scheme.
Option Explicit On

Partial Public Class VSN
    Inherits System.Windows.Forms.UserControl

#Region "Рассчет"

    ''' <summary>
    ''' Works on the ratios FO/FA and GO/GA, each rounded to 2 places, so a flow ratio under 0.005
    ''' becomes 0 and the division by ENV_Go then throws. Example: FO/FA = GO/GA = 0.5 gives a ratio
    ''' of 1, and 1 − 0.42 + 0.81 − 0.06 = 1.33.
    ''' </summary>
    Private Function for_9(ByVal s_p As Long, ByVal s_o As Long, ByVal s_u As Long, _
                           ByVal g_o As Long, ByVal g_u As Long) As Decimal
        ' Long / Long is Double division, so s_u = 0 yields Infinity or NaN, and the Decimal
        ' constructor throws on both.
        Dim ENV_Gp As New Decimal(s_p / s_u) ' Принудительное округление
        Dim ENV_So As New Decimal(s_o / s_u) ' Принудительное округление
        Dim ENV_Go As New Decimal(g_o / g_u) ' Принудительное округление

        ENV_Gp = Decimal.Round(ENV_Gp, 2) 'округляем
        ENV_So = Decimal.Round(ENV_So, 2) 'округляем
        ENV_Go = Decimal.Round(ENV_Go, 2) 'округляем

        Dim env_kmp As New Decimal

        ' The ^ operator and the Double literals turn the expression into Double, and the
        ' assignment converts it back to Decimal.
        env_kmp = ((ENV_So / ENV_Go) ^ 2) - (0.42 * (ENV_So / ENV_Go)) + _
            0.81 - (0.06 * ((ENV_Go / ENV_So) ^ 2))

        ' Decimal.Round without a mode rounds a midpoint to even, so 0.125 becomes 0.12.
        env_kmp = Decimal.Round(env_kmp, 2)

        Return env_kmp

    End Function

    ''' <summary>
    ''' The same inputs as for_9 with other coefficients. Example: a ratio of 1 gives 1 − 1.24 +
    ''' 0.74 − 0.033 = 0.467, which rounds to 0.47.
    ''' </summary>
    Private Function for_10(ByVal s_p As Long, ByVal s_o As Long, ByVal s_u As Long, _
                            ByVal g_o As Long, ByVal g_u As Long) As Decimal
        Dim ENV_Gp As New Decimal(s_p / s_u) ' Принудительное округление
        Dim ENV_So As New Decimal(s_o / s_u) ' Принудительное округление
        Dim ENV_Go As New Decimal(g_o / g_u) ' Принудительное округление

        ENV_Gp = Decimal.Round(ENV_Gp, 2) 'округляем
        ENV_So = Decimal.Round(ENV_So, 2) 'округляем
        ENV_Go = Decimal.Round(ENV_Go, 2) 'округляем

        Dim env_kmp As New Decimal

        env_kmp = ((ENV_So / ENV_Go) ^ 2) - (1.24 * (ENV_So / ENV_Go)) + _
            0.74 - (0.033 * (ENV_Go / ENV_So))

        env_kmp = Decimal.Round(env_kmp, 2)

        Return env_kmp

    End Function

    ''' <summary>
    ''' Depends on b/h and on r/b, using e to 7 digits. Example: with b = h and r = b the exponent
    ''' is 2/3, and 1.07·e^(2/3) − 1 ≈ 1.084; squared and multiplied by 0.25 this gives 0.29. With r
    ''' = 0 the result is 11.92.
    ''' </summary>
    Private Function ops_90(ByVal b As Integer, ByVal h As Integer, ByVal r As Integer) As Decimal

        ' Integer / Integer is Double division in VB, so 2 * r / b keeps its fraction.
        ops_90 = 0.25 * ((b / h) ^ 0.25) * ((1.07 * (2.7182818 ^ (2 / ((2 * r / b) + 1))) - 1) ^ 2)
        ops_90 = Decimal.Round(ops_90, 2)

    End Function

    ''' <summary>
    ''' The same curve as ops_90 scaled by 0.171 instead of 0.25, so b = h and r = b gives 0.20.
    ''' </summary>
    Private Function ops_45(ByVal b As Integer, ByVal h As Integer, ByVal r As Integer) As Decimal

        ops_45 = 0.171 * ((b / h) ^ 0.25) * ((1.07 * (2.7182818 ^ (2 / ((2 * r / b) + 1))) - 1) ^ 2)
        ops_45 = Decimal.Round(ops_45, 2)

    End Function

    ''' <summary>
    ''' Fixed coefficients with no inputs: 0.35 here and 0.23 in oks_45.
    ''' </summary>
    Private Function oks_90() As Decimal

        oks_90 = 0.35D

    End Function

    Private Function oks_45() As Decimal

        oks_45 = 0.23D

    End Function

    ''' <summary>
    ''' Подготовка и проверка исходных данных. Every shown branch needs a flow and a duct, and its
    ''' area ratio to A must lie in the limits set by vibor_formul: min_fp..max_fp for the
    ''' pass-through B, min_fo..max_fo for the branches C and D, and the flows of B, C and D
    ''' must add up to the flow of A. Only then are the shown
    ''' calculate buttons enabled, and OUTTEXT8 lists the data the formulas will use.
    ''' </summary>
    Private Sub Podgot8_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Podgot8.Click
        ' Test1 returns 2 only when g_max is 0. A result of 1 (a duct list with no selection) does
        ' not stop the check.
        If Test1() > 1 Then Exit Sub
        ' Results are cleared and the buttons disabled first, so they stay disabled whenever the
        ' check below fails.
        clear_X_ABCD()

        Dim s_u As Decimal = CDec(X_s_A.Text)
        Dim oshibki As String = ""
        Dim dannie As String = ""
        For Each bukva As String In New String() {"A", "B", "C", "D"}
            ' Branches hidden by the layout are neither checked nor listed.
            If Not Pole("X_G_" & bukva).Visible Then Continue For
            Dim s_x As Decimal = CDec(Pole("X_s_" & bukva).Text)
            If s_x <= 0 Or CDec(Pole("X_G_" & bukva).Text) <= 0 Then
                oshibki += bukva & ": не задан расход или не подобран воздуховод" & vbCrLf
            ElseIf bukva <> "A" And s_u > 0 Then
                Dim f_min As Decimal = If(bukva = "B", min_fp, min_fo)
                Dim f_max As Decimal = If(bukva = "B", max_fp, max_fo)
                If s_x / s_u < f_min Or s_x / s_u > f_max Then
                    oshibki += bukva & ": F" & bukva & "/FA = " & Decimal.Round(s_x / s_u, 2) & " вне пределов " & f_min & " - " & f_max & vbCrLf
                End If
            End If
            ' The data lines are built for every shown branch but are printed only if no error was
            ' found.
            dannie += bukva & ": G = " & Pole("X_G_" & bukva).Text & " м³/ч, " & Pole("X_Combo_" & bukva).Text & _
                ", S = " & s_x & " мм², v = " & Pole("X_v_" & bukva).Text & " м/с, Pд = " & Pole("X_din_" & bukva).Text & " Па" & vbCrLf
        Next
        ' All three branch boxes are summed even when hidden, so a hidden branch counts with
        ' whatever flow it holds. The Decimal comparison is exact: 1000 against 999.5 fails.
        Dim g_vetvei As Decimal = CDec(X_G_B.Text) + CDec(X_G_C.Text) + CDec(X_G_D.Text)
        If g_vetvei <> CDec(X_G_A.Text) Then
            oshibki += "Сумма расходов ветвей " & g_vetvei & " м³/ч не равна G A = " & X_G_A.Text & " м³/ч" & vbCrLf
        End If

        OUTTEXT8.Clear()
        If oshibki <> "" Then
            OUTTEXT8.AppendText("Исходные данные некорректны:" & vbCrLf & oshibki)
            Exit Sub
        End If
        OUTTEXT8.AppendText(r_dann8 & "4) Исходные данные" & vbCrLf & dannie)
        For Each knopka As Button In New Button() {X_ras_N_AB, X_ras_N_AC, X_ras_N_AD, X_ras_V_AB, X_ras_V_AC, X_ras_V_AD}
            ' Tying Enabled to Visible keeps the buttons of hidden rows disabled.
            knopka.Enabled = knopka.Visible
        Next
    End Sub

    ''' <summary>
    ''' КМС и потери одного ряда узла. Нагнетание A=>B uses f_na_pr and its branches f_na_ot;
    ''' всасывание B=>A uses f_vs_pr and its branches f_vs_ot. A branch takes its own area and
    ''' flow, and its loss is counted on its own dynamic pressure; the pass-through takes the
    ''' branches C and D together (D holds 0 when it is not shown), and its loss is counted on
    ''' the dynamic pressure of B.
    ''' </summary>
    Private Sub X_ras_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles X_ras_N_AB.Click, X_ras_N_AC.Click, X_ras_N_AD.Click, X_ras_V_AB.Click, X_ras_V_AC.Click, X_ras_V_AD.Click
        ' The button name minus its first 6 characters gives the row. "X_ras_N_AB" yields "N_AB",
        ' and Substring(3) then yields the letter "B".
        Dim ryad As String = Mid(sender.Name, 7)
        Dim bukva As String = ryad.Substring(3)
        Dim nomer As Byte
        Dim s_o, g_o As Long
        If bukva = "B" Then
            nomer = If(ryad.StartsWith("N"), f_na_pr, f_vs_pr)
            ' For the pass-through, the two side branches are taken as one outlet, by summing
            ' their areas and their flows.
            s_o = CLng(X_s_C.Text) + CLng(X_s_D.Text)
            g_o = CLng(X_G_C.Text) + CLng(X_G_D.Text)
        Else
            nomer = If(ryad.StartsWith("N"), f_na_ot, f_vs_ot)
            s_o = CLng(Pole("X_s_" & bukva).Text)
            g_o = CLng(Pole("X_G_" & bukva).Text)
        End If

        Dim s_p As Long = CLng(X_s_B.Text)
        Dim s_u As Long = CLng(X_s_A.Text)
        Dim g_u As Long = CLng(X_G_A.Text)
        Dim kms As Decimal
        ' Formulas 1, 3 and 7 come from RDiKo; 9 and 10 are local. Any other number zeroes the row
        ' and reports it instead of raising an error.
        Select Case nomer
            Case 1
                kms = RDiKo.for_1(s_p, s_o, s_u, g_o, g_u)
            Case 3
                kms = RDiKo.for_3(s_p, s_o, s_u, g_o, g_u)
            Case 7
                kms = RDiKo.for_7(s_p, s_o, s_u, g_o, g_u)
            Case 9
                kms = for_9(s_p, s_o, s_u, g_o, g_u)
            Case 10
                kms = for_10(s_p, s_o, s_u, g_o, g_u)
            Case Else
                Pole("X_kms_" & ryad).Text = "0"
                Pole("X_mes_" & ryad).Text = "0"
                OUTTEXT8.AppendText("Формула № " & nomer & " в программе отсутствует, КМС не рассчитан" & vbCrLf)
                Exit Sub
        End Select

        Pole("X_kms_" & ryad).Text = kms
        ' The loss is КМС times the dynamic pressure of the branch letter, rounded half to even to
        ' 0.1 Pa. Example: 0.47 × 25.3 = 11.891, which is shown as 11.9.
        Pole("X_mes_" & ryad).Text = Math.Round(CDbl(kms * CDec(Pole("X_din_" & bukva).Text)), 1)
    End Sub

#End Region

#Region "Изменения в интерфейсе"

    ''' <summary>
    ''' Resets flows, areas, velocities and dynamic pressures to "0", refills the duct lists and
    ''' returns to the layout panel. Load and B0_Click both call it.
    ''' </summary>
    Sub Starting()

        X_G_A.Text = "0"
        X_G_B.Text = "0"
        X_G_C.Text = "0"
        X_G_D.Text = "0"

        X_s_A.Text = "0"
        X_v_A.Text = "0"
        X_din_A.Text = "0"
        X_s_B.Text = "0"
        X_v_B.Text = "0"
        X_din_B.Text = "0"
        X_s_C.Text = "0"
        X_v_C.Text = "0"
        X_din_C.Text = "0"
        X_s_D.Text = "0"
        X_v_D.Text = "0"
        X_din_D.Text = "0"

        clear_X_ABCD()

        vdhvd.Starting()

        ' The lists are cleared before refilling, so repeated calls do not duplicate items.
        ' Clearing also drops the selections, so Test1 returns 1 until ducts are chosen again.
        X_Combo_A.Items.Clear()
        X_Combo_B.Items.Clear()
        X_Combo_C.Items.Clear()
        X_Combo_D.Items.Clear()
        Dim item As Object

        ' The items are copied after vdhvd.Starting(), so all four lists hold the same items as
        ' vdhvd.ComboBox1, in the same order.
        For Each item In vdhvd.ComboBox1.Items
            X_Combo_A.Items.Add(item)
            X_Combo_B.Items.Add(item)
            X_Combo_C.Items.Add(item)
            X_Combo_D.Items.Add(item)
        Next

        VibEl.Location = New Point(3, 3) : RasEl.Visible = False : VibEl.Visible = True

    End Sub

    ''' <summary>
    ''' Resets the junction results and disables the calculate buttons until the check passes
    ''' again. The branch results are left as they are.
    ''' </summary>
    Private Sub clear_X_ABCD()
        X_kms_N_AB.Text = "0"
        X_kms_N_AC.Text = "0"
        X_kms_N_AD.Text = "0"

        X_kms_V_AB.Text = "0"
        X_kms_V_AC.Text = "0"
        X_kms_V_AD.Text = "0"

        X_mes_N_AB.Text = "0"
        X_mes_N_AC.Text = "0"
        X_mes_N_AD.Text = "0"

        X_mes_V_AB.Text = "0"
        X_mes_V_AC.Text = "0"
        X_mes_V_AD.Text = "0"

        X_ras_N_AB.Enabled = False
        X_ras_N_AC.Enabled = False
        X_ras_N_AD.Enabled = False
        X_ras_V_AB.Enabled = False
        X_ras_V_AC.Enabled = False
        X_ras_V_AD.Enabled = False
    End Sub

    ''' <summary>
    ''' Resets one branch's results, and the junction results that depend on them.
    ''' </summary>
    Private Sub clear_XA()
        X_s_A.Text = "0"
        X_v_A.Text = "0"
        X_din_A.Text = "0"
        clear_X_ABCD()
    End Sub
    Private Sub clear_XB()
        X_s_B.Text = "0"
        X_v_B.Text = "0"
        X_din_B.Text = "0"
        clear_X_ABCD()
    End Sub
    Private Sub clear_XC()
        X_s_C.Text = "0"
        X_v_C.Text = "0"
        X_din_C.Text = "0"
        clear_X_ABCD()
    End Sub
    Private Sub clear_XD()
        X_s_D.Text = "0"
        X_v_D.Text = "0"
        X_din_D.Text = "0"
        clear_X_ABCD()
    End Sub

    ''' <summary>
    ''' A and C belong to every layout and are never hidden; only B and D come and go.
    ''' </summary>
    Private Sub Show_ABC()
        Show_vetv("B", True)
        Show_vetv("D", False)
    End Sub
    Private Sub Show_ACD()
        Show_vetv("B", False)
        Show_vetv("D", True)
    End Sub
    Private Sub Show_ABCD()
        Show_vetv("B", True)
        Show_vetv("D", True)
    End Sub

    ''' <summary>
    ''' Shows or hides every control of one branch: its row, its letter and arrow on both
    ''' diagrams and its junction rows.
    ''' </summary>
    Private Sub Show_vetv(ByVal bukva As String, ByVal vid As Boolean)
        ' Each name gets the letter appended, so "X_" & bukva & bukva becomes "X_DDD" for D, and
        ' "XN_S" becomes "XN_SD". Every built name must exist, or Pole throws.
        For Each imya As String In New String() {"X_" & bukva & bukva, "X_G_", "X_Combo_", "X_podb_", "X_s_", "X_v_", "X_din_", _
                                                 "XN_", "XN_S", "XV_", "XV_S", _
                                                 "X_ras_N_A", "X_kms_N_A", "X_mes_N_A", "X_ras_V_A", "X_kms_V_A", "X_mes_V_A"}
            Pole(imya & bukva).Visible = vid
        Next
    End Sub

    Private Function Pole(ByVal imya As String) As Control
        ' Searches all nested controls and returns the first match. Controls.Find returns an empty
        ' array for an unknown name, so indexing it throws.
        Return Controls.Find(imya, True)(0)
    End Function

    Private Sub Me_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Starting()
    End Sub

    Private Sub B0_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles B0.MouseEnter, B1.MouseEnter, B2.MouseEnter, B3.MouseEnter, B4.MouseEnter, B5.MouseEnter, B6.MouseEnter, B7.MouseEnter, B8.MouseEnter, B9.MouseEnter, B10.MouseEnter, B11.MouseEnter, B12.MouseEnter, B13.MouseEnter, B14.MouseEnter, B15.MouseEnter
        ' Hovering already runs vibor_formul with the button's tag, before r_dann8 is read into
        ' LOPIS, so its effects apply without a click.
        vibor_formul(sender.tag)
        LOPIS.Text = r_dann8
    End Sub

    Private Sub B0_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles B0.MouseLeave, B1.MouseLeave, B2.MouseLeave, B3.MouseLeave, B4.MouseLeave, B5.MouseLeave, B6.MouseLeave, B7.MouseLeave, B8.MouseLeave, B9.MouseLeave, B10.MouseLeave, B11.MouseLeave, B12.MouseLeave, B13.MouseLeave, B14.MouseLeave, B15.MouseLeave
        LOPIS.Text = ""
    End Sub

    Private Sub B0_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles B0.Click, B1.Click, B2.Click, B3.Click, B4.Click, B5.Click, B6.Click, B7.Click, B8.Click, B9.Click, B10.Click, B11.Click, B12.Click, B13.Click, B14.Click, B15.Click

        ' vibor_formul runs before Starting, and Starting's switch to the layout panel is
        ' overridden by the RasEl switch at the end. Reordering these steps would leave the wrong
        ' panel visible.
        vibor_formul(sender.tag)

        Starting()

        OUTTEXT8.Clear()
        OUTTEXT8.AppendText("Модуль расчета ответвлений" & vbCrLf)
        OUTTEXT8.AppendText("по ВСН 353-86 - активирован!" & vbCrLf)
        OUTTEXT8.AppendText("1.Введите данные" & vbCrLf)
        OUTTEXT8.AppendText("2.Нажмите кнопку [Подготовка и проверка...]" & vbCrLf)
        OUTTEXT8.AppendText("3.После проверки корректности кнопки для расчета КМС будут активированы" & vbCrLf)

        OUTTEXT8.AppendText("4.В этом окне будут выведены исходные данные используемые в расчеты и ссылки на таблицы в ВСН 353-86, для возможности самостоятельной проверки результатов!" & vbCrLf)
        OUTTEXT8.AppendText("5.ВНИМАНИЕ! Программа производит расчет по формулам, поэтому результаты могут незначительно отличаться от табличных." & vbCrLf)

        ' The same tag picks the layout and both diagram images, so the image lists must follow
        ' the button order.
        XXX_N.ImageIndex = sender.tag
        XXX_V.ImageIndex = sender.tag

        RasEl.Location = New Point(3, 3) : VibEl.Visible = False : RasEl.Visible = True

    End Sub

    Private Sub KPR(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles X_G_A.KeyPress, X_G_B.KeyPress, X_G_C.KeyPress, X_G_D.KeyPress, X_vmax.KeyPress, X_t.KeyPress, onum.KeyPress
        ' Only the characters listed in the box's Tag, plus Backspace and Enter, are let through.
        ' Pasted text does not pass through KeyPress, so it is normalized later by Decimaler and
        ' Test1.
        If (sender.Tag.ToString.Contains(e.KeyChar.ToString) Or ((e.KeyChar = Chr(Keys.Back)) Or (e.KeyChar = Chr(Keys.Enter)))) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub Decimaler(ByVal sender As Object, ByVal e As System.EventArgs) Handles X_G_A.Leave, X_G_B.Leave, X_G_C.Leave, X_G_D.Leave, X_vmax.Leave, X_t.Leave, onum.Leave

        Try

            ' CDec parses with the current culture and writes the value back, so "007" becomes
            ' "7".
            sender.text = CDec(sender.text)

        Catch ex As Exception

            ' Val reads only a leading number with "." as separator, so a comma is swapped for it;
            ' "12abc" becomes 12 and an empty box becomes 0.
            sender.text = CDec(Val(sender.text.Replace(",", ".")))

        End Try

    End Sub

    Private Sub spisok_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles spisok.Click
        VibEl.Location = New Point(3, 3) : RasEl.Visible = False : VibEl.Visible = True
    End Sub

#End Region

    ''' <summary>
    ''' Normalizes and clamps the numeric boxes, then returns 0 when all is set, 1 when any duct
    ''' list, D included, has no selection, and 2 when vdhvd.maxmax_g gives 0, which overrides 1.
    ''' </summary>
    Private Function Test1() As Byte
        Dim g_val, o_val As Integer
        Dim v_val, t_val As Single
        Dim g_max As Single
        Dim rez As Byte = 2

        Try
            ' g_val is overwritten by each block and only serves to rewrite a box. On failure Val
            ' keeps a leading number and rounds it to Integer: "12.7x" becomes 13.
            g_val = CInt(CDec(X_G_A.Text))
        Catch ex As Exception
            g_val = Val(X_G_A.Text)
            X_G_A.Text = g_val
        End Try

        Try
            g_val = CInt(CDec(X_G_B.Text))
        Catch ex As Exception
            g_val = Val(X_G_B.Text)
            X_G_B.Text = g_val
        End Try

        Try
            g_val = CInt(CDec(X_G_C.Text))
        Catch ex As Exception
            g_val = Val(X_G_C.Text)
            X_G_C.Text = g_val
        End Try

        Try
            g_val = CInt(CDec(X_G_D.Text))
        Catch ex As Exception
            g_val = Val(X_G_D.Text)
            X_G_D.Text = g_val
        End Try

        Try
            v_val = CSng(CDec(X_vmax.Text))
        Catch ex As Exception
            ' Here the comma is swapped for a point before Val, as Val only knows ".", so "2,5"
            ' becomes 2.5. The flow boxes above get no such swap.
            X_vmax.Text = X_vmax.Text.Replace(",", ".")
            v_val = Val(X_vmax.Text)
            X_vmax.Text = v_val
        End Try

        Try
            t_val = CSng(CDec(X_t.Text))
        Catch ex As Exception
            X_t.Text = X_t.Text.Replace(",", ".")
            t_val = Val(X_t.Text)
            X_t.Text = t_val
        End Try

        Try
            o_val = CInt(CDec(onum.Text))
        Catch ex As Exception
            o_val = Val(onum.Text)
            onum.Text = o_val
        End Try

        ' The speed is clamped to 0.01..15 before it reaches maxmax_g, and the box shows the
        ' clamped value.
        If v_val < 0.01 Then
            v_val = 0.01F
            X_vmax.Text = v_val
        End If
        If v_val > 15 Then
            v_val = 15
            X_vmax.Text = v_val
        End If

        g_max = vdhvd.maxmax_g(v_val)

        If t_val < -120 Then
            t_val = -120
            X_t.Text = t_val
        End If
        If t_val > 120 Then
            t_val = 120
            X_t.Text = t_val
        End If

        If o_val < 0 Then
            o_val = 0
            onum.Text = o_val
        End If
        If o_val > 5000 Then
            o_val = 5000
            onum.Text = o_val
        End If

        ' D's list is checked even when D is hidden, so a layout without D returns 1 unless that
        ' list has a selection.
        If X_Combo_A.SelectedIndex = -1 Or X_Combo_B.SelectedIndex = -1 Or X_Combo_C.SelectedIndex = -1 Or X_Combo_D.SelectedIndex = -1 Then
            rez = 1
        Else
            rez = 0
        End If

        If g_max = 0 Then
            rez = 2
        End If

        Return rez
    End Function

End Class
