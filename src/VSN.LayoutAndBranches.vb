' Configures the calculation for one of sixteen junction variants and runs the per-branch
' calculations for branches A to D. vibor_formul sets the velocity-ratio limits and formula
' numbers for a variant, calls vdhvd's matching search routine, chooses which branch boxes to
' show, and builds the summary text in r_dann8. Each branch A to D has a calculate routine that
' copies its airflow and the shared onum, X_t and X_vmax boxes into vdhvd, runs Calculate_IN and
' copies the results back. A button click reaches calculate through podbor with index -1, and a
' list change reaches it through raschet with the list's index; both paths then call clear_X_ABCD.
' Branch A runs first in the chain because it leaves find_sidea, which branches B, C and D pass to
' Calculate_IN.
Partial Public Class VSN
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Applies variant ind in three passes: limits and formula numbers, then visible branches, then
    ''' summary text. Each pass works on 0 to 15 only, so any other value changes nothing and leaves
    ''' all of these fields as they were. For example, ind 6 falls in the 4 to 7 group (max_fo 0.65,
    ''' f_vs_ot 5, f_na_ot 6, Findkrug). Because 6 Mod 4 is 2, it then gets Show_ACD with B_ravno_A
    ''' False, and its text reads "схема - II" with "рис. ж".
    ''' </summary>
    Private Sub vibor_formul(ByVal ind As Short)
        ' The variants come in groups of four. Within each group only max_fo, the four formula
        ' numbers and the vdhvd search call change. min_fp, max_fp and min_fo are the same for all
        ' sixteen.
        Select Case ind
            ' These four variants are round-section junctions of scheme I, as the summary text
            ' below says. They use formulas 1 and 2 for suction and 3 and 4 for injection.
            Case 0, 1, 2, 3
                min_fp = 0.5
                max_fp = 1.0
                min_fo = 0.1
                max_fo = 0.65
                f_vs_pr = 1
                f_vs_ot = 2
                f_na_pr = 3
                f_na_ot = 4
                ' The group's search routine runs after the limits and formula numbers are
                ' assigned, so it runs with the new values already in place.
                vdhvd.Findkrug()
            ' These are round-section junctions of scheme II. They keep formulas 1 and 3 but
            ' switch the branch formulas to 5 and 6.
            Case 4, 5, 6, 7
                min_fp = 0.5
                max_fp = 1.0
                min_fo = 0.1
                max_fo = 0.65
                f_vs_pr = 1
                f_vs_ot = 5
                f_na_pr = 3
                f_na_ot = 6
                vdhvd.Findkrug()
            ' These are rectangular-section junctions. They widen max_fo from 0.65 to 0.8, and the
            ' suction formulas become 7 and 8.
            Case 8, 9, 10, 11
                min_fp = 0.5
                max_fp = 1.0
                min_fo = 0.1
                max_fo = 0.8
                f_vs_pr = 7
                f_vs_ot = 8
                f_na_pr = 3
                f_na_ot = 9
                ' Rectangular variants call FindPryamoug, while every round variant calls
                ' Findkrug.
                vdhvd.FindPryamoug()
            ' This group matches the 8 to 11 group except for the injection-branch formula, which
            ' is 10 instead of 9.
            Case 12, 13, 14, 15
                min_fp = 0.5
                max_fp = 1.0
                min_fo = 0.1
                max_fo = 0.8
                f_vs_pr = 7
                f_vs_ot = 8
                f_na_pr = 3
                f_na_ot = 10
                vdhvd.FindPryamoug()
        End Select
        ' The position within each group of four (ind Mod 4) decides the branch layout,
        ' independent of section shape and scheme.
        Select Case ind
            ' The first variant of each group shows branches A, B and C. It is the only position
            ' that sets B_ravno_A True.
            Case 0, 4, 8, 12
                Show_ABC()
                B_ravno_A = True
            ' This position shows the same three branches as the one above, but B_ravno_A is
            ' False.
            Case 1, 5, 9, 13
                Show_ABC()
                B_ravno_A = False
            ' The third variant of each group shows A, C and D instead, which leaves branch B
            ' hidden from that call's layout.
            Case 2, 6, 10, 14
                Show_ACD()
                B_ravno_A = False
            ' The fourth variant of each group shows all four branches.
            Case 3, 7, 11, 15
                Show_ABCD()
                B_ravno_A = False
        End Select
        ' This pass runs last because every line appends the f_vs_pr, f_vs_ot, f_na_pr and f_na_ot
        ' values that the first pass just assigned. Moving it earlier would print the previous
        ' variant's formula numbers.
        Select Case ind
            ' Each case starts with "=" rather than "+=" so that r_dann8 is rebuilt from scratch
            ' and no text from an earlier variant survives. The drawing letter is the only part
            ' that differs within a group.
            Case 0
                r_dann8 = "1) Узел - круглого сечения, схема - I" & vbCrLf
                r_dann8 += "2) Чертёж - черт.1 рис. a" & vbCrLf
                r_dann8 += "3) Номера расчетных формул по прил.1 и" & vbCrLf
                r_dann8 += "таблиц по прил.2 (ВСН 353-86)" & vbCrLf
                r_dann8 += "3.1) Всасывание(слияние потоков)" & vbCrLf
                r_dann8 += "(проток)        формула № " & f_vs_pr & " таб. №1" & vbCrLf
                r_dann8 += "(ответвление) формула № " & f_vs_ot & " таб. №1" & vbCrLf
                r_dann8 += "3.2) Нагнетание(разделение потоков)" & vbCrLf
                r_dann8 += "(проток)        формула № " & f_na_pr & " таб. №3" & vbCrLf
                r_dann8 += "(ответвление) формула № " & f_na_ot & " таб. №3" & vbCrLf
            Case 1
                r_dann8 = "1) Узел - круглого сечения, схема - I" & vbCrLf
                r_dann8 += "2) Чертёж - черт.1 рис. б" & vbCrLf
                r_dann8 += "3) Номера расчетных формул по прил.1 и" & vbCrLf
                r_dann8 += "таблиц по прил.2 (ВСН 353-86)" & vbCrLf
                r_dann8 += "3.1) Всасывание(слияние потоков)" & vbCrLf
                r_dann8 += "проток формула № " & f_vs_pr & " таб. №1" & vbCrLf
                r_dann8 += "ответвление формула № " & f_vs_ot & " таб. №1" & vbCrLf
                r_dann8 += "3.2) Нагнетание(разделение потоков)" & vbCrLf
                r_dann8 += "проток формула № " & f_na_pr & " таб. №3" & vbCrLf
                r_dann8 += "ответвление формула № " & f_na_ot & " таб. №3" & vbCrLf
            Case 2
                r_dann8 = "1) Узел - круглого сечения, схема - I" & vbCrLf
                r_dann8 += "2) Чертёж - черт.1 рис. в" & vbCrLf
                r_dann8 += "3) Номера расчетных формул по прил.1 и" & vbCrLf
                r_dann8 += "таблиц по прил.2 (ВСН 353-86)" & vbCrLf
                r_dann8 += "3.1) Всасывание(слияние потоков)" & vbCrLf
                r_dann8 += "проток формула № " & f_vs_pr & " таб. №1" & vbCrLf
                r_dann8 += "ответвление формула № " & f_vs_ot & " таб. №1" & vbCrLf
                r_dann8 += "3.2) Нагнетание(разделение потоков)" & vbCrLf
                r_dann8 += "проток формула № " & f_na_pr & " таб. №3" & vbCrLf
                r_dann8 += "ответвление формула № " & f_na_ot & " таб. №3" & vbCrLf
            Case 3
                r_dann8 = "1) Узел - круглого сечения, схема - I" & vbCrLf
                r_dann8 += "2) Чертёж - черт.1 рис. г" & vbCrLf
                r_dann8 += "3) Номера расчетных формул по прил.1 и" & vbCrLf
                r_dann8 += "таблиц по прил.2 (ВСН 353-86)" & vbCrLf
                r_dann8 += "3.1) Всасывание(слияние потоков)" & vbCrLf
                r_dann8 += "проток формула № " & f_vs_pr & " таб. №1" & vbCrLf
                r_dann8 += "ответвление формула № " & f_vs_ot & " таб. №1" & vbCrLf
                r_dann8 += "3.2) Нагнетание(разделение потоков)" & vbCrLf
                r_dann8 += "проток формула № " & f_na_pr & " таб. №3" & vbCrLf
                r_dann8 += "ответвление формула № " & f_na_ot & " таб. №3" & vbCrLf
            ' In the round scheme II cases, the injection-branch line cites table 2, while the
            ' other injection lines cite table 3.
            Case 4
                r_dann8 = "1) Узел - круглого сечения, схема - II" & vbCrLf
                r_dann8 += "2) Чертёж - черт.1 рис. д" & vbCrLf
                r_dann8 += "3) Номера расчетных формул по прил.1 и" & vbCrLf
                r_dann8 += "таблиц по прил.2 (ВСН 353-86)" & vbCrLf
                r_dann8 += "3.1) Всасывание(слияние потоков)" & vbCrLf
                r_dann8 += "проток формула № " & f_vs_pr & " таб. №1" & vbCrLf
                r_dann8 += "ответвление формула № " & f_vs_ot & " таб. №1" & vbCrLf
                r_dann8 += "3.2) Нагнетание(разделение потоков)" & vbCrLf
                r_dann8 += "проток формула № " & f_na_pr & " таб. №3" & vbCrLf
                r_dann8 += "ответвление формула № " & f_na_ot & " таб. №2" & vbCrLf
            Case 5
                r_dann8 = "1) Узел - круглого сечения, схема - II" & vbCrLf
                r_dann8 += "2) Чертёж - черт.1 рис. е" & vbCrLf
                r_dann8 += "3) Номера расчетных формул по прил.1 и" & vbCrLf
                r_dann8 += "таблиц по прил.2 (ВСН 353-86)" & vbCrLf
                r_dann8 += "3.1) Всасывание(слияние потоков)" & vbCrLf
                r_dann8 += "проток формула № " & f_vs_pr & " таб. №1" & vbCrLf
                r_dann8 += "ответвление формула № " & f_vs_ot & " таб. №1" & vbCrLf
                r_dann8 += "3.2) Нагнетание(разделение потоков)" & vbCrLf
                r_dann8 += "проток формула № " & f_na_pr & " таб. №3" & vbCrLf
                r_dann8 += "ответвление формула № " & f_na_ot & " таб. №2" & vbCrLf
            Case 6
                r_dann8 = "1) Узел - круглого сечения, схема - II" & vbCrLf
                r_dann8 += "2) Чертёж - черт.1 рис. ж" & vbCrLf
                r_dann8 += "3) Номера расчетных формул по прил.1 и" & vbCrLf
                r_dann8 += "таблиц по прил.2 (ВСН 353-86)" & vbCrLf
                r_dann8 += "3.1) Всасывание(слияние потоков)" & vbCrLf
                r_dann8 += "проток формула № " & f_vs_pr & " таб. №1" & vbCrLf
                r_dann8 += "ответвление формула № " & f_vs_ot & " таб. №1" & vbCrLf
                r_dann8 += "3.2) Нагнетание(разделение потоков)" & vbCrLf
                r_dann8 += "проток формула № " & f_na_pr & " таб. №3" & vbCrLf
                r_dann8 += "ответвление формула № " & f_na_ot & " таб. №2" & vbCrLf
            Case 7
                r_dann8 = "1) Узел - круглого сечения, схема - II" & vbCrLf
                r_dann8 += "2) Чертёж - черт.1 рис. и" & vbCrLf
                r_dann8 += "3) Номера расчетных формул по прил.1 и" & vbCrLf
                r_dann8 += "таблиц по прил.2 (ВСН 353-86)" & vbCrLf
                r_dann8 += "3.1) Всасывание(слияние потоков)" & vbCrLf
                r_dann8 += "проток формула № " & f_vs_pr & " таб. №1" & vbCrLf
                r_dann8 += "ответвление формула № " & f_vs_ot & " таб. №1" & vbCrLf
                r_dann8 += "3.2) Нагнетание(разделение потоков)" & vbCrLf
                r_dann8 += "проток формула № " & f_na_pr & " таб. №3" & vbCrLf
                r_dann8 += "ответвление формула № " & f_na_ot & " таб. №2" & vbCrLf
            ' In the rectangular cases, the suction lines cite table 5 and the injection-branch
            ' line cites table 4.
            Case 8
                r_dann8 = "1) Узел - прямоугольного сечения, схема - I" & vbCrLf
                r_dann8 += "2) Чертёж - черт.5 рис. а" & vbCrLf
                r_dann8 += "3) Номера расчетных формул по прил.1 и" & vbCrLf
                r_dann8 += "таблиц по прил.2 (ВСН 353-86)" & vbCrLf
                r_dann8 += "3.1) Всасывание(слияние потоков)" & vbCrLf
                r_dann8 += "проток формула № " & f_vs_pr & " таб. №5" & vbCrLf
                r_dann8 += "ответвление формула № " & f_vs_ot & " таб. №5" & vbCrLf
                r_dann8 += "3.2) Нагнетание(разделение потоков)" & vbCrLf
                r_dann8 += "проток формула № " & f_na_pr & " таб. №3" & vbCrLf
                r_dann8 += "ответвление формула № " & f_na_ot & " таб. №4" & vbCrLf
            Case 9
                r_dann8 = "1) Узел - прямоугольного сечения, схема - I" & vbCrLf
                r_dann8 += "2) Чертёж - черт.5 рис. б" & vbCrLf
                r_dann8 += "3) Номера расчетных формул по прил.1 и" & vbCrLf
                r_dann8 += "таблиц по прил.2 (ВСН 353-86)" & vbCrLf
                r_dann8 += "3.1) Всасывание(слияние потоков)" & vbCrLf
                r_dann8 += "проток формула № " & f_vs_pr & " таб. №5" & vbCrLf
                r_dann8 += "ответвление формула № " & f_vs_ot & " таб. №5" & vbCrLf
                r_dann8 += "3.2) Нагнетание(разделение потоков)" & vbCrLf
                r_dann8 += "проток формула № " & f_na_pr & " таб. №3" & vbCrLf
                r_dann8 += "ответвление формула № " & f_na_ot & " таб. №4" & vbCrLf
            Case 10
                r_dann8 = "1) Узел - прямоугольного сечения, схема - I" & vbCrLf
                r_dann8 += "2) Чертёж - черт.5 рис. г" & vbCrLf
                r_dann8 += "3) Номера расчетных формул по прил.1 и" & vbCrLf
                r_dann8 += "таблиц по прил.2 (ВСН 353-86)" & vbCrLf
                r_dann8 += "3.1) Всасывание(слияние потоков)" & vbCrLf
                r_dann8 += "проток формула № " & f_vs_pr & " таб. №5" & vbCrLf
                r_dann8 += "ответвление формула № " & f_vs_ot & " таб. №5" & vbCrLf
                r_dann8 += "3.2) Нагнетание(разделение потоков)" & vbCrLf
                r_dann8 += "проток формула № " & f_na_pr & " таб. №3" & vbCrLf
                r_dann8 += "ответвление формула № " & f_na_ot & " таб. №4" & vbCrLf
            Case 11
                r_dann8 = "1) Узел - прямоугольного сечения, схема - I" & vbCrLf
                r_dann8 += "2) Чертёж - черт.5 рис. д" & vbCrLf
                r_dann8 += "3) Номера расчетных формул по прил.1 и" & vbCrLf
                r_dann8 += "таблиц по прил.2 (ВСН 353-86)" & vbCrLf
                r_dann8 += "3.1) Всасывание(слияние потоков)" & vbCrLf
                r_dann8 += "проток формула № " & f_vs_pr & " таб. №5" & vbCrLf
                r_dann8 += "ответвление формула № " & f_vs_ot & " таб. №5" & vbCrLf
                r_dann8 += "3.2) Нагнетание(разделение потоков)" & vbCrLf
                r_dann8 += "проток формула № " & f_na_pr & " таб. №3" & vbCrLf
                r_dann8 += "ответвление формула № " & f_na_ot & " таб. №4" & vbCrLf
            Case 12
                r_dann8 = "1) Узел - прямоугольного сечения, схема - II" & vbCrLf
                r_dann8 += "2) Чертёж - черт.5 рис. ж" & vbCrLf
                r_dann8 += "3) Номера расчетных формул по прил.1 и" & vbCrLf
                r_dann8 += "таблиц по прил.2 (ВСН 353-86)" & vbCrLf
                r_dann8 += "3.1) Всасывание(слияние потоков)" & vbCrLf
                r_dann8 += "проток формула № " & f_vs_pr & " таб. №5" & vbCrLf
                r_dann8 += "ответвление формула № " & f_vs_ot & " таб. №5" & vbCrLf
                r_dann8 += "3.2) Нагнетание(разделение потоков)" & vbCrLf
                r_dann8 += "проток формула № " & f_na_pr & " таб. №3" & vbCrLf
                r_dann8 += "ответвление формула № " & f_na_ot & " таб. №4" & vbCrLf
            Case 13
                r_dann8 = "1) Узел - прямоугольного сечения, схема - II" & vbCrLf
                r_dann8 += "2) Чертёж - черт.5 рис. и" & vbCrLf
                r_dann8 += "3) Номера расчетных формул по прил.1 и" & vbCrLf
                r_dann8 += "таблиц по прил.2 (ВСН 353-86)" & vbCrLf
                r_dann8 += "3.1) Всасывание(слияние потоков)" & vbCrLf
                r_dann8 += "проток формула № " & f_vs_pr & " таб. №5" & vbCrLf
                r_dann8 += "ответвление формула № " & f_vs_ot & " таб. №5" & vbCrLf
                r_dann8 += "3.2) Нагнетание(разделение потоков)" & vbCrLf
                r_dann8 += "проток формула № " & f_na_pr & " таб. №3" & vbCrLf
                r_dann8 += "ответвление формула № " & f_na_ot & " таб. №4" & vbCrLf
            Case 14
                r_dann8 = "1) Узел - прямоугольного сечения, схема - II" & vbCrLf
                r_dann8 += "2) Чертёж - черт.5 рис. л" & vbCrLf
                r_dann8 += "3) Номера расчетных формул по прил.1 и" & vbCrLf
                r_dann8 += "таблиц по прил.2 (ВСН 353-86)" & vbCrLf
                r_dann8 += "3.1) Всасывание(слияние потоков)" & vbCrLf
                r_dann8 += "проток формула № " & f_vs_pr & " таб. №5" & vbCrLf
                r_dann8 += "ответвление формула № " & f_vs_ot & " таб. №5" & vbCrLf
                r_dann8 += "3.2) Нагнетание(разделение потоков)" & vbCrLf
                r_dann8 += "проток формула № " & f_na_pr & " таб. №3" & vbCrLf
                r_dann8 += "ответвление формула № " & f_na_ot & " таб. №4" & vbCrLf
            Case 15
                r_dann8 = "1) Узел - прямоугольного сечения, схема - II" & vbCrLf
                r_dann8 += "2) Чертёж - черт.5 рис. м" & vbCrLf
                r_dann8 += "3) Номера расчетных формул по прил.1 и" & vbCrLf
                r_dann8 += "таблиц по прил.2 (ВСН 353-86)" & vbCrLf
                r_dann8 += "3.1) Всасывание(слияние потоков)" & vbCrLf
                r_dann8 += "проток формула № " & f_vs_pr & " таб. №5" & vbCrLf
                r_dann8 += "ответвление формула № " & f_vs_ot & " таб. №5" & vbCrLf
                r_dann8 += "3.2) Нагнетание(разделение потоков)" & vbCrLf
                r_dann8 += "проток формула № " & f_na_pr & " таб. №3" & vbCrLf
                r_dann8 += "ответвление формула № " & f_na_ot & " таб. №4" & vbCrLf
        End Select
    End Sub


    ''' <summary>
    ''' Editing a branch's airflow affects only that branch, so only that branch's clear routine
    ''' runs. The calculate routines also write this box, so a calculation can raise this handler
    ''' itself.
    ''' </summary>
    Private Sub X_G_A_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles X_G_A.TextChanged
        clear_XA()
    End Sub
    Private Sub X_G_B_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles X_G_B.TextChanged
        clear_XB()
    End Sub
    Private Sub X_G_C_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles X_G_C.TextChanged
        clear_XC()
    End Sub
    Private Sub X_G_D_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles X_G_D.TextChanged
        clear_XD()
    End Sub

    ''' <summary>
    ''' When a duct is picked from the list, the branch is recalculated for that index before
    ''' clear_X_ABCD runs.
    ''' </summary>
    Private Sub X_Combo_A_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles X_Combo_A.SelectedIndexChanged
        raschet_X_A()
        ' clear_X_ABCD is called only after the calculation has finished writing its results.
        clear_X_ABCD()
    End Sub
    Private Sub X_Combo_B_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles X_Combo_B.SelectedIndexChanged
        raschet_X_B()
        clear_X_ABCD()
    End Sub
    Private Sub X_Combo_C_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles X_Combo_C.SelectedIndexChanged
        raschet_X_C()
        clear_X_ABCD()
    End Sub
    Private Sub X_Combo_D_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles X_Combo_D.SelectedIndexChanged
        raschet_X_D()
        clear_X_ABCD()
    End Sub

    ''' <summary>
    ''' X_t feeds every branch's calculation, so a change here calls all four clear routines.
    ''' calculate writes X_t back from OUT_T, so this handler can also run during a calculation.
    ''' </summary>
    Private Sub X_t_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles X_t.TextChanged
        clear_XA()
        clear_XB()
        clear_XC()
        clear_XD()
    End Sub
    ''' <summary>
    ''' X_vmax is shared by all four branches in the same way as X_t, and the calculate routines
    ''' also overwrite it.
    ''' </summary>
    Private Sub X_vmax_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles X_vmax.TextChanged
        clear_XA()
        clear_XB()
        clear_XC()
        clear_XD()
    End Sub


    ''' <summary>
    ''' The button route calls Test1 first and then podbor_X_A. It does not check the list
    ''' selection, because the search does not need one.
    ''' </summary>
    Private Sub X_podb_A_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles X_podb_A.Click
        ' Only a Test1 result of 1 or less lets the calculation run. Anything higher leaves every
        ' box unchanged and skips clear_X_ABCD.
        If Test1() > 1 Then Exit Sub
        podbor_X_A()
        clear_X_ABCD()
    End Sub
    Private Sub X_podb_B_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles X_podb_B.Click
        If Test1() > 1 Then Exit Sub
        podbor_X_B()
        clear_X_ABCD()
    End Sub
    Private Sub X_podb_C_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles X_podb_C.Click
        If Test1() > 1 Then Exit Sub
        podbor_X_C()
        clear_X_ABCD()
    End Sub
    Private Sub X_podb_D_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles X_podb_D.Click
        If Test1() > 1 Then Exit Sub
        podbor_X_D()
        clear_X_ABCD()
    End Sub


    ''' <summary>
    ''' index is -1 when called from podbor_X_A, or the X_Combo_A position when called from
    ''' raschet_X_A. Because it writes back to shared boxes and to X_Combo_A, it can raise the
    ''' TextChanged and SelectedIndexChanged handlers above while it runs.
    ''' </summary>
    Private Sub calculate_A(ByVal index As Short)
        ' find_sidea is reset before any input is converted. If a later conversion or Calculate_IN
        ' throws, branches B to D then see 0 instead of a value left from an earlier run of branch
        ' A.
        find_sidea = 0
        ' Val reads the leading number and returns 0 for empty or non-numeric text, always using
        ' "." as the decimal separator. The conversion to Integer then rounds half to even, so
        ' 2.5 becomes 2.
        vdhvd.IN_G = Val(X_G_A.Text)
        ' Unlike the airflow box, these boxes convert with the current culture's decimal
        ' separator and throw on empty or non-numeric text.
        vdhvd.IN_H = onum.Text
        ' X_t and X_vmax are shared by all branches, so each branch's calculation reads the same
        ' values, as last written back by whichever branch ran before.
        vdhvd.IN_T = X_t.Text
        vdhvd.IN_MaxV = X_vmax.Text
        ' Every branch passes the same fixed 0.1 here.
        vdhvd.IN_kSh = 0.1
        ' Branch A always passes 0 as the second argument. Only B, C and D pass find_sidea.
        vdhvd.Calculate_IN(index, 0)
        ' Results come back as the same fields that were sent in, so a calculation can rewrite the
        ' user's airflow and the shared inputs, and the boxes then show the values vdhvd settled
        ' on.
        X_G_A.Text = vdhvd.OUT_G
        onum.Text = vdhvd.OUT_H
        X_t.Text = vdhvd.OUT_T
        X_vmax.Text = vdhvd.OUT_MaxV
        ' The S, V and Z outputs go to branch A's own boxes, unlike the shared onum, X_t and
        ' X_vmax boxes.
        X_s_A.Text = vdhvd.OUT_S
        X_v_A.Text = vdhvd.OUT_V
        X_din_A.Text = vdhvd.OUT_Z
        ' The list copies vdhvd.ComboBox1's selection. If that differs from the current index,
        ' X_Combo_A_SelectedIndexChanged fires and runs raschet_X_A again with the new index.
        X_Combo_A.SelectedIndex = vdhvd.ComboBox1.SelectedIndex
        ' Tag stores OUT_aaa next to the selection, with the same value that can become find_sidea
        ' below.
        X_Combo_A.Tag = vdhvd.OUT_aaa
        ' find_sidea is set only when OUT_tip is 1. CShort rounds a fractional value half to even,
        ' so 2.5 becomes 2, and it throws for a value outside the Short range.
        If vdhvd.OUT_tip = 1 Then
            find_sidea = CShort(vdhvd.OUT_aaa)
        Else
            find_sidea = 0
        End If
    End Sub
    ''' <summary>
    ''' Follows calculate_A, except that it passes the value calculate_A last left in find_sidea and
    ''' neither sets nor resets that field. Running B before A therefore uses whatever A produced
    ''' last time, or 0 after a reset.
    ''' </summary>
    Private Sub calculate_B(ByVal index As Short)
        ' Val returns 0 for an empty airflow box, so the calculation still runs and receives zero
        ' airflow.
        vdhvd.IN_G = Val(X_G_B.Text)
        vdhvd.IN_H = onum.Text
        vdhvd.IN_T = X_t.Text
        vdhvd.IN_MaxV = X_vmax.Text
        vdhvd.IN_kSh = 0.1
        ' The second argument is branch A's find_sidea, which ties this branch's result to the
        ' last calculation of branch A.
        vdhvd.Calculate_IN(index, find_sidea)
        X_G_B.Text = vdhvd.OUT_G
        onum.Text = vdhvd.OUT_H
        X_t.Text = vdhvd.OUT_T
        X_vmax.Text = vdhvd.OUT_MaxV
        X_s_B.Text = vdhvd.OUT_S
        X_v_B.Text = vdhvd.OUT_V
        X_din_B.Text = vdhvd.OUT_Z
        X_Combo_B.SelectedIndex = vdhvd.ComboBox1.SelectedIndex
        X_Combo_B.Tag = vdhvd.OUT_aaa
    End Sub
    ''' <summary>
    ''' Same steps as calculate_B, but reads and writes branch C's boxes and list.
    ''' </summary>
    Private Sub calculate_C(ByVal index As Short)
        vdhvd.IN_G = Val(X_G_C.Text)
        vdhvd.IN_H = onum.Text
        vdhvd.IN_T = X_t.Text
        vdhvd.IN_MaxV = X_vmax.Text
        vdhvd.IN_kSh = 0.1
        vdhvd.Calculate_IN(index, find_sidea)
        X_G_C.Text = vdhvd.OUT_G
        onum.Text = vdhvd.OUT_H
        X_t.Text = vdhvd.OUT_T
        X_vmax.Text = vdhvd.OUT_MaxV
        X_s_C.Text = vdhvd.OUT_S
        X_v_C.Text = vdhvd.OUT_V
        X_din_C.Text = vdhvd.OUT_Z
        X_Combo_C.SelectedIndex = vdhvd.ComboBox1.SelectedIndex
        X_Combo_C.Tag = vdhvd.OUT_aaa
    End Sub
    ''' <summary>
    ''' Same steps as calculate_B, but reads and writes branch D's boxes and list.
    ''' </summary>
    Private Sub calculate_D(ByVal index As Short)
        vdhvd.IN_G = Val(X_G_D.Text)
        vdhvd.IN_H = onum.Text
        vdhvd.IN_T = X_t.Text
        vdhvd.IN_MaxV = X_vmax.Text
        vdhvd.IN_kSh = 0.1
        vdhvd.Calculate_IN(index, find_sidea)
        X_G_D.Text = vdhvd.OUT_G
        onum.Text = vdhvd.OUT_H
        X_t.Text = vdhvd.OUT_T
        X_vmax.Text = vdhvd.OUT_MaxV
        X_s_D.Text = vdhvd.OUT_S
        X_v_D.Text = vdhvd.OUT_V
        X_din_D.Text = vdhvd.OUT_Z
        X_Combo_D.SelectedIndex = vdhvd.ComboBox1.SelectedIndex
        X_Combo_D.Tag = vdhvd.OUT_aaa
    End Sub

    ''' <summary>
    ''' Подбор воздуховода по расходу: index -1 means search in FVV.Calculate_IN.
    ''' </summary>
    Private Sub podbor_X_A()
        ' Passing -1 instead of a list position is what tells Calculate_IN to search rather than
        ' use a chosen duct.
        calculate_A(-1)
    End Sub
    Private Sub podbor_X_B()
        calculate_B(-1)
    End Sub
    Private Sub podbor_X_C()
        calculate_C(-1)
    End Sub
    Private Sub podbor_X_D()
        calculate_D(-1)
    End Sub

    ''' <summary>
    ''' Расчет для воздуховода, выбранного в списке. Nothing happens while the list has no
    ''' selection, for example while Starting clears it.
    ''' </summary>
    Private Sub raschet_X_A()
        ' The -1 check runs before Test1, so clearing the list's selection triggers neither the
        ' check nor the calculation.
        If X_Combo_A.SelectedIndex = -1 Then Exit Sub
        ' Uses the same Test1 threshold as the buttons: a result above 1 stops the calculation
        ' before vdhvd is touched.
        If Test1() > 1 Then Exit Sub
        ' Passes the list position as a non-negative index, which sets this path apart from the -1
        ' search used by podbor_X_A.
        calculate_A(X_Combo_A.SelectedIndex)
    End Sub
    Private Sub raschet_X_B()
        If X_Combo_B.SelectedIndex = -1 Then Exit Sub
        If Test1() > 1 Then Exit Sub
        calculate_B(X_Combo_B.SelectedIndex)
    End Sub
    Private Sub raschet_X_C()
        If X_Combo_C.SelectedIndex = -1 Then Exit Sub
        If Test1() > 1 Then Exit Sub
        calculate_C(X_Combo_C.SelectedIndex)
    End Sub
    Private Sub raschet_X_D()
        If X_Combo_D.SelectedIndex = -1 Then Exit Sub
        If Test1() > 1 Then Exit Sub
        calculate_D(X_Combo_D.SelectedIndex)
    End Sub

End Class
