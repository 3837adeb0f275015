''' <summary>
''' Sizes a mesh or grille from user-entered flow data and then computes its loss coefficients and
''' derived values for a chosen open-area ratio. Form load, clicking LResh and toggling reshetka
''' each call Starting, which clears results, calls vdhvd.Findkrug or vdhvd.FindPryamoug depending
''' on find_tips, and copies vdhvd's list into ComboBox1. Calculate_A validates with Test1, passes
''' the inputs to vdhvd.Calculate_IN and writes its outputs back. Calculate relies on a nonzero z_a
''' and calls Calculate_A once to get one. Editing any input field clears the results through
''' clear_vv or fnaf_Resh_TextChanged.
''' </summary>
Public Class ReSe

    ''' <summary>
    ''' The same instance is used by every call: IN_ properties are set before Calculate_IN, OUT_
    ''' properties are read after it, and its ComboBox1 items are copied into this form's list.
    ''' </summary>
    Dim vdhvd As New FVV

    ''' <summary>
    ''' PicClick toggles this between 0 and 1. It picks which vdhvd Find method runs and which pair
    ''' of LResh images is shown.
    ''' </summary>
    Public find_tips As Byte = 0

    Const pi As Double = 3.14159265358979


#Region "Подбор по А"
    Private Sub podbor_a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles podbor_a.Click
        ' Passes -1 instead of a list index. The selection shown afterwards is copied back from
        ' vdhvd.ComboBox1.
        Calculate_A(-1)
    End Sub
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        Calculate_A(Me.ComboBox1.SelectedIndex)
    End Sub
    Private Sub Calculate_A(ByVal index As Short)
        clear_vv()
        ' A result of 1 (nothing selected) still continues. Only 2, set when the flow bound is
        ' zero, stops here.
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
        ' If the copied index differs from the current one, WinForms raises SelectedIndexChanged,
        ' which runs Calculate_A again with that index.
        ComboBox1.SelectedIndex = vdhvd.ComboBox1.SelectedIndex

        ' Images 0 and 1 are used when reshetka is checked and 2 and 3 when it is not. The even
        ' image of each pair belongs to find_tips 0.
        Select Case find_tips
            Case 0
                If reshetka.Checked = True Then LResh.ImageIndex = 0 Else LResh.ImageIndex = 2
            Case 1
                If reshetka.Checked = True Then LResh.ImageIndex = 1 Else LResh.ImageIndex = 3
        End Select

    End Sub

#End Region

    Sub Starting() 'запуск вкладки исх.значения
        clear_vv()
        vdhvd.Starting()
        Select Case find_tips
            Case 0
                If reshetka.Checked = True Then LResh.ImageIndex = 0 Else LResh.ImageIndex = 2
                vdhvd.Findkrug()
            Case 1
                If reshetka.Checked = True Then LResh.ImageIndex = 1 Else LResh.ImageIndex = 3
                vdhvd.FindPryamoug()
        End Select

        ' The list is rebuilt on every Starting so that it matches the Find method just called.
        ComboBox1.Items.Clear()
        For Each item In vdhvd.ComboBox1.Items
            ComboBox1.Items.Add(item)
        Next

    End Sub

    Private Sub Me_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Starting()
    End Sub

    Private Sub PicClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LResh.Click
        Select Case find_tips
            Case 0
                find_tips = 1
            Case 1
                find_tips = 0
        End Select
        Starting()
    End Sub


#Region "Проверочные процедуры"

    Private Sub KPR(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles g.KeyPress, t.KeyPress, _
                                                                           vmax_a.KeyPress, onum.KeyPress, fnaf_Resh.KeyPress

        ' Only characters listed in the sender's Tag are accepted. Backspace and Enter always
        ' pass.
        If (sender.Tag.ToString.Contains(e.KeyChar.ToString) Or (e.KeyChar = ControlChars.Back Or e.KeyChar = ControlChars.Cr)) Then
            e.Handled = False
        Else
            e.Handled = True
        End If

        ' fnaf_Resh is excluded because its own TextChanged handler resets only the grille
        ' results, leaving the section values such as z_a intact.
        If fnaf_Resh.Name = sender.name Then
            Exit Sub
        End If
        clear_vv()
    End Sub

    Private Sub clear_vv()
        srasch_a.Text = 0
        s_a.Text = 0
        v_a.Text = 0
        z_a.Text = 0
        Diam_Resh.Text = 0
        kms_Resh_vhod.Text = 0
        mes_Resh_vhod.Text = 0
        kms_Resh_kan.Text = 0
        mes_Resh_kan.Text = 0
        kms_Resh_vih.Text = 0
        mes_Resh_vih.Text = 0
    End Sub
    Private Sub Decimaler(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles onum.Leave, g.Leave, t.Leave, vmax_a.Leave, fnaf_Resh.Leave
        Try
            ' CDec parses by the current culture. On failure, Val reads a dot as the separator and
            ' stops at the first character it cannot use, so "abc" becomes 0.
            sender.text = CDec(sender.text)
        Catch ex As Exception
            sender.text = CDec(Val(sender.text.Replace(",", ".")))
        End Try
    End Sub
#End Region


    Private Sub reshetka_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles reshetka.CheckedChanged
        Starting()
    End Sub
    Private Sub raschet_Resh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles raschet.Click
        Calculate()
    End Sub

#Region "Расчет нв типовой решетки"

    Private Sub Calculate()

        Test2()                                     'проверка правильность ввода коэф.живого сечения (0,05-0,95)
        ' A zero z_a means no section has been computed yet. One attempt is made, and if z_a is
        ' still zero everything is cleared.
        If CDbl(z_a.Text) = 0 Then Calculate_A(Me.ComboBox1.SelectedIndex) 'если не определно расчетное сечение решетки/сетки
        If CDbl(z_a.Text) = 0 Then clear_vv() : Exit Sub

        Dim koeff_shir As Decimal
        Try
            ' A non-numeric ratio ends the calculation silently.
            koeff_shir = fnaf_Resh.Text
        Catch
            Exit Sub
        End Try

        ' Test2 has already clamped the field to 0.05–0.95. These two checks only stop the
        ' calculation and do not correct the value.
        If koeff_shir < 0.05 Then Exit Sub 'защита от дурака_1
        If koeff_shir > 0.95 Then Exit Sub 'защита от дурака_1
        ' Example: s_a = 200 with a ratio of 0.5 gives 100, rounded to a whole number.
        Diam_Resh.Text = Decimal.Round(CDec(s_a.Text) * koeff_shir, 0)
        Select Case reshetka.Checked

            ' This branch runs for a mesh and the next one for a grille.
            Case False
                'сетки
                '----при входе в сетку (в транзитное отверстие)
                'Коэф-ты
                kms_Resh_kan.Text = 1.3 * (1 - koeff_shir) + (1 / koeff_shir - 1) ^ 2
                ' Later lines read this rounded text back, so the 2-decimal rounding carries into
                ' every value below it. For ratio 0.5: 1.3·0.5 + (2−1)² = 1.65. The inlet and
                ' outlet coefficients are then 2.65 each.
                kms_Resh_kan.Text = Decimal.Round(CDec(kms_Resh_kan.Text), 2)
                'Сечения в проходном отверстии
                mes_Resh_kan.Text = Decimal.Round((CDec(z_a.Text) * CDec(kms_Resh_kan.Text)), 0)

                '----при входе в сетку (в сторону входного участка)
                'Коэф-ты
                kms_Resh_vhod.Text = CDec(kms_Resh_kan.Text) + 1
                'Сечения перед сеткой
                mes_Resh_vhod.Text = Decimal.Round((CDec(z_a.Text) * CDec(kms_Resh_vhod.Text)), 0)

                '----при выходе из(за)сетки
                'Коэф-ты
                kms_Resh_vih.Text = CDec(kms_Resh_kan.Text) + 1
                'Сечения за сеткой
                mes_Resh_vih.Text = Decimal.Round((CDec(z_a.Text) * CDec(kms_Resh_vih.Text)), 0)

            ' Each grille coefficient is scaled by 1/ratio², so it grows quickly as the ratio
            ' approaches 0.05.
            Case True
                'решетки
                '----при входе в решетку (в сторону входного участка)
                'Коэф-ты
                kms_Resh_vhod.Text = (1.707 - koeff_shir) ^ 2 * (1 / koeff_shir ^ 2)
                ' For ratio 0.5: (1.707−0.5)²·4 ≈ 5.827, stored as 5.83.
                kms_Resh_vhod.Text = Decimal.Round(CDec(kms_Resh_vhod.Text), 2)
                'Сечения перед решеткой
                mes_Resh_vhod.Text = Decimal.Round((CDec(z_a.Text) * CDec(kms_Resh_vhod.Text)), 0)

                '----при выходе из решетки (в транзитное отверстие)
                'Коэф-ты
                kms_Resh_kan.Text = (0.707 * (1 - koeff_shir) ^ 0.375 + 1 - koeff_shir) ^ 2 * (1 / (koeff_shir) ^ 2)
                ' For ratio 0.5: 0.5^0.375 ≈ 0.771, so (0.707·0.771 + 0.5)²·4 ≈ 4.37.
                kms_Resh_kan.Text = Decimal.Round(CDec(kms_Resh_kan.Text), 2)
                'Сечения в проходном отверстии
                mes_Resh_kan.Text = Decimal.Round((CDec(z_a.Text) * CDec(kms_Resh_kan.Text)), 0)

                '----при выходе из решетки (в сторону входного участка)
                'Коэф-ты
                kms_Resh_vih.Text = (1 + 0.5 * (1 - koeff_shir) ^ 0.75 + 1.41 * (1 - koeff_shir) ^ 0.375) * (1 / koeff_shir ^ 2)
                ' Rounded before use, the same as the other two coefficients, so each mes_ value
                ' is z_a times a 2-decimal number.
                kms_Resh_vih.Text = Decimal.Round(CDec(kms_Resh_vih.Text), 2)
                'Сечения за решеткой
                mes_Resh_vih.Text = Decimal.Round((CDec(z_a.Text) * CDec(kms_Resh_vih.Text)), 0)

        End Select

    End Sub
#End Region


#Region "Сброс результатов"

    ''' <summary>
    ''' Only the grille outputs are reset, so changing the ratio keeps z_a and Calculate can rerun
    ''' without going through vdhvd again.
    ''' </summary>
    Private Sub fnaf_Resh_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fnaf_Resh.TextChanged
        Diam_Resh.Text = "0"
        kms_Resh_vhod.Text = "0"
        mes_Resh_vhod.Text = "0"
        kms_Resh_kan.Text = "0"
        mes_Resh_kan.Text = "0"
        kms_Resh_vih.Text = "0"
        mes_Resh_vih.Text = "0"
    End Sub

#End Region

#Region "проверка вводимых значений"

    ''' <summary>
    ''' Each field is parsed with CDec, falling back to Val, and the normalized value is written
    ''' back. g and onum are kept as Integer, so "12.5" becomes 12 under banker's rounding. The
    ''' result is 0 when valid, 1 when nothing is selected, and 2 when the flow bound is zero.
    ''' </summary>
    Private Function Test1() As Byte
        Dim g_val As Integer
        Dim v_val As Single
        Dim t_val As Single
        Dim o_val As Integer
        Dim g_max As Single
        Test1 = 2 'изначально ошибка
        Try
            g_val = CDec(g.Text)
        Catch
            g_val = Val(g.Text)
            g.Text = g_val
        End Try
        Try
            v_val = CDec(vmax_a.Text)
        Catch
            vmax_a.Text = vmax_a.Text.Replace(",", ".")
            v_val = Val(vmax_a.Text)
            vmax_a.Text = v_val
        End Try
        Try
            t_val = CDec(t.Text)
        Catch
            t.Text = t.Text.Replace(",", ".")
            t_val = Val(t.Text)
            t.Text = t_val
        End Try
        Try
            o_val = CDec(onum.Text)
        Catch
            o_val = Val(onum.Text)
            onum.Text = o_val
        End Try

        ' Velocity is clamped to 0.01–15 first, because the bound on g is computed from the
        ' clamped velocity. Temperature is held to −120…120 and onum to 0…5000.
        If v_val < 0.01 Then v_val = 0.01 : vmax_a.Text = v_val
        If v_val > 15 Then v_val = 15 : vmax_a.Text = v_val
        g_max = vdhvd.maxmax_g(v_val)
        If g_val < 0 Then g_val = 0 : g.Text = g_val
        If g_val > g_max Then g_val = g_max : g.Text = g_val
        If t_val < -120 Then t_val = -120 : t.Text = t_val
        If t_val > 120 Then t_val = 120 : t.Text = t_val
        If o_val < 0 Then o_val = 0 : onum.Text = o_val
        If o_val > 5000 Then o_val = 5000 : onum.Text = o_val

        If Me.ComboBox1.SelectedIndex = -1 Then
            Test1 = 1
        Else
            Test1 = 0
        End If
        ' This overrides 0 or 1, so Calculate_A stops before calling vdhvd.
        If g_max = 0 Then Test1 = 2
    End Function

    ''' <summary>
    ''' The Byte result is never assigned and stays 0. The function works only through its side
    ''' effect of clamping the ratio to 0.05–0.95, so "1.2" becomes 0.95. Writing the value back
    ''' fires TextChanged, which clears the grille results.
    ''' </summary>
    Private Function Test2() As Byte
        Dim f_val As Single

        Try
            f_val = CDec(fnaf_Resh.Text)
        Catch
            fnaf_Resh.Text = fnaf_Resh.Text.Replace(",", ".")
            f_val = Val(fnaf_Resh.Text)
            fnaf_Resh.Text = f_val
        End Try
        If f_val < 0.05 Then f_val = 0.05 : fnaf_Resh.Text = f_val
        If f_val > 0.95 Then f_val = 0.95 : fnaf_Resh.Text = f_val
    End Function
#End Region

End Class
