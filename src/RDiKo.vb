''' <summary>
''' A form that sizes two duct sections, a and b, and then computes loss coefficients for the
''' transition between them. It keeps one FVV object, vdhvd, for both sections. Calculate_A and
''' Calculate_B each copy the shared inputs and their own velocity limit into vdhvd, call
''' Calculate_IN, then write the outputs back into the text boxes. Calculate runs both sides and,
''' only when section a is larger than section b, computes kms_dk_k with for_3 and kms_dk_d with
''' for_1 or for_7, chosen by find_tips. Editing any input resets all results to "0".
''' </summary>
Public Class RDiKo

    ''' <summary>
    ''' A single instance serves both sections, so each call overwrites the outputs and the
    ''' ComboBox1 selection left by the other side's call.
    ''' </summary>
    Dim vdhvd As New FVV
    ''' <summary>
    ''' Holds 0 or 1; it picks the image index, which vdhvd Find method fills the list, and whether
    ''' for_1 or for_7 gives kms_dk_d.
    ''' </summary>
    Public find_tips As Byte = 0

    Private Sub podbor_a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles podbor_a.Click
        Calculate_A(-1)
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        Calculate_A(ComboBox1.SelectedIndex)
    End Sub

    Private Sub Calculate_A(ByVal index As Short)
        ' Only a result of 2, meaning a zero flow ceiling, stops here; a result of 1 for an empty
        ' list selection still lets the calculation run.
        If Test1() > 1 Then Exit Sub

        vdhvd.IN_G = g.Text
        vdhvd.IN_H = onum.Text
        vdhvd.IN_T = t.Text

        vdhvd.IN_MaxV = vmax_a.Text
        vdhvd.IN_kSh = 0.1

        ' podbor_a passes -1 here instead of a list index.
        vdhvd.Calculate_IN(index, 0)

        g.Text = vdhvd.OUT_G
        onum.Text = vdhvd.OUT_H
        t.Text = vdhvd.OUT_T

        vmax_a.Text = vdhvd.OUT_MaxV

        srasch_a.Text = vdhvd.OUT_Sisk
        z_a.Text = vdhvd.OUT_Z
        s_a.Text = vdhvd.OUT_S
        v_a.Text = vdhvd.OUT_V
        ' The selection vdhvd ends with is copied back; if it differs,
        ' ComboBox1_SelectedIndexChanged fires and runs Calculate_A again with that index.
        ComboBox1.SelectedIndex = vdhvd.ComboBox1.SelectedIndex
    End Sub

    Private Sub podbor_b_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles podbor_b.Click
        Calculate_B(-1)
    End Sub

    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged
        Calculate_B(ComboBox2.SelectedIndex)
    End Sub
    Private Sub Calculate_B(ByVal index As Short)
        If Test1() > 1 Then Exit Sub

        vdhvd.IN_G = g.Text
        vdhvd.IN_H = onum.Text
        vdhvd.IN_T = t.Text

        vdhvd.IN_MaxV = vmax_b.Text
        vdhvd.IN_kSh = 0.1

        vdhvd.Calculate_IN(index, 0)

        g.Text = vdhvd.OUT_G
        onum.Text = vdhvd.OUT_H
        t.Text = vdhvd.OUT_T

        vmax_b.Text = vdhvd.OUT_MaxV

        srasch_b.Text = vdhvd.OUT_Sisk
        z_b.Text = vdhvd.OUT_Z
        s_b.Text = vdhvd.OUT_S
        v_b.Text = vdhvd.OUT_V
        ' Reads vdhvd.ComboBox1 just as section a does, because both sides share the one vdhvd
        ' list.
        ComboBox2.SelectedIndex = vdhvd.ComboBox1.SelectedIndex
    End Sub

    Private Sub Calculate()
        ' Both sides are recalculated first so that s_a, s_b and z_b reflect the current inputs.
        Calculate_A(ComboBox1.SelectedIndex)
        Calculate_B(ComboBox2.SelectedIndex)

        '================================СОЗДАЕМ ПРОХОДНОЙ УЧАСТОК===========================
        If Val(s_a.Text) <= Val(s_b.Text) Then
            ' The transition needs a larger than b; equal or reversed sizes clear every result.
            clear_vv()
            Exit Sub
        End If

        ' This catches s_b = 0 with s_a > 0, which passes the size check above but would make n
        ' zero in for_3.
        If Val(s_a.Text) = 0.0 Or Val(s_b.Text) = 0 Then
            clear_vv()
            Exit Sub
        End If
        '==================================При угле меньше 15 градусов======================================
        Select Case find_tips
            Case 0
                ' The arguments convert to Long, so sizes round to whole numbers. With s_b = 1 and
                ' s_a = 2, n = 0.5 and for_3 gives 0.1125 − 0.125 − 0.025 + 0.38, about 0.34; with
                ' n1 = 0.5, for_1 gives about 0.15.
                kms_dk_k.Text = for_3(Val(s_b.Text), 0, Val(s_a.Text), 0, Val(g.Text))
                kms_dk_d.Text = for_1(Val(s_b.Text), Val(s_b.Text), Val(s_a.Text), 0, Val(g.Text))
                ' The coefficient is multiplied by z_b from section b through implicit
                ' string-to-number conversion, then rounded to one decimal place below.
                mes_dk_k.Text = kms_dk_k.Text * z_b.Text
                mes_dk_d.Text = kms_dk_d.Text * z_b.Text
                mes_dk_k.Text = Math.Round(CDbl(mes_dk_k.Text), 1)
                mes_dk_d.Text = Math.Round(CDbl(mes_dk_d.Text), 1)
            Case 1
                kms_dk_k.Text = for_3(Val(s_b.Text), 0, Val(s_a.Text), 0, Val(g.Text))
                ' With the same sizes, for_7 gives (1 − 0.5 + 0.05) × 1.5 × 0.25, about 0.21.
                kms_dk_d.Text = for_7(Val(s_b.Text), Val(s_b.Text), Val(s_a.Text), 0, Val(g.Text))

                mes_dk_k.Text = kms_dk_k.Text * z_b.Text
                mes_dk_d.Text = kms_dk_d.Text * z_b.Text
                mes_dk_k.Text = Math.Round(CDbl(mes_dk_k.Text), 1)
                mes_dk_d.Text = Math.Round(CDbl(mes_dk_d.Text), 1)
        End Select
    End Sub

    ''' <summary>
    ''' n and n1 are each size divided by s_u, and betta2 is g_o / g_u. Each is rounded to two
    ''' decimals before the formula, and the result is rounded again. Every call in this form passes
    ''' g_o = 0, so the betta2 terms drop out.
    ''' </summary>
    Friend Shared Function for_1(ByVal s_p As Long, ByVal s_o As Long, ByVal s_u As Long, ByVal g_o As Long, ByVal g_u As Long) As Decimal
        Dim n, n1, betta2 As Decimal
        n = s_p / s_u
        n1 = s_o / s_u
        betta2 = g_o / g_u
        n = Math.Round(n, 2)
        n1 = Math.Round(n1, 2)
        betta2 = Math.Round(betta2, 2)
        Dim km As Decimal = 0.0
        ' ВСН 353-86 формула 1
        km = (1 - n ^ 0.5 + 0.5 * betta2 + 0.05) * (1.7 + (((1 / (2 * n1)) - 1) * betta2) - ((n + n1) * betta2) ^ 0.5) * (n / (1 - betta2)) ^ 2
        km = Math.Round(km, 2)
        Return km
    End Function

    Friend Shared Function for_3(ByVal s_p As Long, ByVal s_o As Long, ByVal s_u As Long, ByVal g_o As Long, ByVal g_u As Long) As Decimal
        Dim n, n1, betta2 As Decimal
        n = s_p / s_u
        n1 = s_o / s_u
        betta2 = g_o / g_u
        n = Math.Round(n, 2)
        n1 = Math.Round(n1, 2)
        betta2 = Math.Round(betta2, 2)
        Dim km As Decimal = 0.0
        ' ВСН 353-86 формула 3
        km = 0.45 * (n / (1 - betta2)) ^ 2 + ((0.6 - 1.7 * n) * n / (1 - betta2)) - (0.25 - 0.9 * n ^ 2) + 0.19 * (1 - betta2) / n
        km = Math.Round(km, 2)
        Return km
    End Function

    Friend Shared Function for_7(ByVal s_p As Long, ByVal s_o As Long, ByVal s_u As Long, ByVal g_o As Long, ByVal g_u As Long) As Decimal
        Dim n, n1, betta2 As Decimal
        n = s_p / s_u
        n1 = s_o / s_u
        betta2 = g_o / g_u
        n = Math.Round(n, 2)
        n1 = Math.Round(n1, 2)
        betta2 = Math.Round(betta2, 2)
        Dim km As Decimal = 0.0
        ' ВСН 353-86 формула 7
        km = ((1 - n + 0.5 * betta2 + 0.05)) * (1.5 + (((1 / (2 * n1)) - 1) * betta2) - (((n + n1) * betta2) ^ 0.5)) * (n / (1 - betta2)) ^ 2
        km = Math.Round(km, 2)
        Return km
    End Function

    ''' <summary>
    ''' Runs on load and after each picture click. It clears the results, resets vdhvd, fills
    ''' vdhvd's list for the current find_tips, then copies those items into both local lists.
    ''' </summary>
    Public Sub Starting()
        clear_vv()
        vdhvd.Starting()
        Select Case find_tips
            Case 0
                LPK.ImageIndex = 0
                LPD.ImageIndex = 0
                vdhvd.Findkrug()
            Case 1
                LPK.ImageIndex = 1
                LPD.ImageIndex = 1
                vdhvd.FindPryamoug()
        End Select

        ComboBox1.Items.Clear()
        ComboBox2.Items.Clear()

        Dim item As Object
        For Each item In vdhvd.ComboBox1.Items
            ComboBox1.Items.Add(item)
            ComboBox2.Items.Add(item)
        Next
    End Sub

    Private Sub Me_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Starting()
    End Sub

    Private Sub raschet_dk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles raschet.Click
        Calculate()
    End Sub

    Private Sub KPR(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles vmax_a.KeyPress, vmax_b.KeyPress, g.KeyPress, t.KeyPress, onum.KeyPress
        ' The sender's Tag holds the characters it accepts; Backspace and Enter always pass
        ' through.
        If sender.Tag.ToString.Contains(e.KeyChar.ToString) Or (e.KeyChar = ControlChars.Back Or e.KeyChar = ChrW(Keys.Enter)) Then
            e.Handled = False
        Else : e.Handled = True
        End If
        ' Runs for every keypress, rejected ones included, so no stale result stays beside edited
        ' input.
        clear_vv()
    End Sub

    Private Sub clear_vv()
        srasch_a.Text = "0"
        s_a.Text = "0"
        v_a.Text = "0"
        z_a.Text = "0"
        srasch_b.Text = "0"
        s_b.Text = "0"
        v_b.Text = "0"
        z_b.Text = "0"

        kms_dk_d.Text = "0"
        kms_dk_k.Text = "0"
        mes_dk_d.Text = "0"
        mes_dk_k.Text = "0"
    End Sub

    Private Sub Decimaler(ByVal sender As Object, ByVal e As System.EventArgs) Handles vmax_a.Leave, vmax_b.Leave, g.Leave, t.Leave, onum.Leave
        Try
            ' On leaving a field, its text is normalized to a Decimal. If that fails, the comma is
            ' swapped for a period because Val reads only a period, so "1,5" becomes 1.5.
            sender.text = CDec(sender.text)
        Catch ex As Exception
            sender.text = CDec(Val(sender.text.Replace(",", ".")))
        End Try
    End Sub

    Private Sub Pics_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LPK.Click, LPD.Click
        Select Case find_tips
            Case 0
                ' Toggles between 0 and 1 and rebuilds the lists, which also clears all results.
                find_tips = 1
            Case 1
                find_tips = 0
        End Select
        Starting()
    End Sub

    ''' <summary>
    ''' Parses and clamps the shared inputs in place: velocity limits 0.01–15, flow 0–max_g,
    ''' temperature −120–120, altitude 0–5000. Returns 2 when max_g is 0, otherwise 1 if ComboBox1
    ''' has no selection, otherwise 0. Callers stop only on values above 1.
    ''' </summary>
    Private Function Test1() As Byte
        ' g_val and o_val are Integers, so flow and altitude are rounded to whole numbers before
        ' clamping.
        Dim g_val As Integer
        Dim va_val, vb_val As Single
        Dim t_val As Single
        Dim o_val As Integer
        '--------------------------------------------------
        Dim Result_Test As Byte = 2

        Try
            g_val = CDec(g.Text)
        Catch ex As Exception
            g_val = Val(g.Text)
            g.Text = g_val
        End Try

        Try
            va_val = CDec(vmax_a.Text)
        Catch ex As Exception
            ' Val stops at the first character it cannot read, so text that cannot be parsed at
            ' all becomes 0 and is then clamped up to 0.01.
            vmax_a.Text = vmax_a.Text.Replace(",", ".")
            va_val = Val(vmax_a.Text)
            vmax_a.Text = va_val
        End Try
        If (va_val < 0.01) Then
            va_val = 0.01
            vmax_a.Text = va_val
        End If
        If (va_val > 15) Then
            va_val = 15
            vmax_a.Text = va_val
        End If

        Try
            vb_val = CDec(vmax_b.Text)
        Catch ex As Exception
            vmax_b.Text = vmax_b.Text.Replace(",", ".")
            vb_val = Val(vmax_b.Text)
            vmax_b.Text = vb_val
        End Try

        Try
            t_val = CDec(t.Text)
        Catch ex As Exception
            t.Text = t.Text.Replace(",", ".")
            t_val = Val(t.Text)
            t.Text = t_val
        End Try

        Try
            o_val = CDec(onum.Text)
        Catch ex As Exception
            o_val = Val(onum.Text)
            onum.Text = o_val
        End Try

        '-----------------------------------
        If (vb_val < 0.01) Then
            vb_val = 0.01
            vmax_b.Text = vb_val
        End If
        If (vb_val > 15) Then
            vb_val = 15
            vmax_b.Text = vb_val
        End If
        ' The flow ceiling comes from vdhvd for the lower of the clamped velocity limits, as the
        ' flow passes both sections, so it is read after those clamps.
        Dim max_g As Single = vdhvd.maxmax_g(Math.Min(va_val, vb_val))
        If (g_val < 0) Then
            g_val = 0
            g.Text = g_val
        End If
        If (g_val > max_g) Then
            g_val = max_g
            g.Text = g_val
        End If

        '-----------------------------------
        If (t_val < -120) Then
            t_val = -120
            t.Text = t_val
        End If
        If (t_val > 120) Then
            t_val = 120
            t.Text = t_val
        End If
        '-----------------------------
        If (o_val < 0) Then
            o_val = 0
            onum.Text = o_val
        End If
        If (o_val > 5000) Then
            o_val = 5000
            onum.Text = o_val
        End If
        '----------------------------------
        If ComboBox1.SelectedIndex = -1 Then
            Result_Test = 1
        Else
            Result_Test = 0
        End If

        ' A zero ceiling overrides the selection check.
        If max_g = 0.0 Then Result_Test = 2
        Return Result_Test
    End Function

    Private Function Test2() As Byte
    End Function
End Class
