' Calculates and reports the air-pressure loss of a ventilation network from a WinForms form. The
' starting* routines fill the combo boxes and defaults from the check boxes, and the change
' handlers rerun them. On the calculate button, calculate parses and clamps every input box and
' writes the clamped values back. It then splits the device flows among branches and sums four
' losses: CalcArm for the inner device, CalcVetka for the distributing section, CalcVetka again
' for the main when the layout has one, and CalcArm for the outer device. All duct lookups go
' through the one shared vdhvd instance: IN_ members are set before Calculate_IN and OUT_ members
' are read after it, so each result depends on the call order.
Imports Vent_Calc2.FVV
Public Class Logic
    ''' <summary>
    ''' The single FVV instance behind every duct lookup. Its inputs persist between calls, so each
    ''' caller sets the shape (Findkrug/FindPryamoug) and IN_G before calling Calculate_IN, and
    ''' reads OUT_ values before the next Calculate_IN replaces them.
    ''' </summary>
    Private vdhvd As New FVV
    Public find_tipsH As Byte = 1   'Тип воздуховода в системе вент. 0 -круглый 1- прямоугольный по умолчанию
    Public find_tipsL As Byte = 1   'Тип воздуховода в системе вент. 0 -круглый 1- прямоугольный по умолчанию
    ''' <summary>
    ''' Rewritten from prit and podogrev by startingTip and again by calculate. startingResh uses it
    ''' to pick the device lists, and calculate uses it to decide which flow box is the outer one
    ''' and which temperature goes to vdhvd.
    ''' </summary>
    Public systemtype As Byte = 1   'Тип системы: 0 - приточная, 1 - приточная с подогревом (по умолчанию), 2 - вытяжная
    ''' <summary>
    ''' Mirrors stype.SelectedIndex. startingH and calculate reread it from the combo box rather
    ''' than trusting the stored value.
    ''' </summary>
    Public systemkonf As Byte = 0   'Конфигурация сети. 0 - без шахты, 1 - горизонтальная разводка, 2 - вертикальная разводка


    ''' <summary>
    ''' Order matters here. vdhvd.Starting comes first so startingH can copy vdhvd.ComboBox2's
    ''' items. startingTip must set systemtype before startingResh fills the device lists by it.
    ''' </summary>
    Public Sub starting()
        vdhvd.Starting()
        clear_vv()
        startingTip()
        startingResh()
        startingH()
        startingL()
    End Sub
    ''' <summary>
    ''' Layout 0 has no separate H-side part, so its length, branch and bend counts are zeroed, the
    ''' roughness list is deselected and the proportional option is switched off. Layouts 1 and 2
    ''' reload the roughness list and select its first entry. An index of -1 matches neither case
    ''' and changes nothing.
    ''' </summary>
    Private Sub startingH() 'ок
        systemkonf = stype.SelectedIndex
        Select Case systemkonf
            Case 0
                H.Text = "0"
                koH.Text = "0"
                kpH.Text = "0"
                ComboBox2.SelectedIndex = -1
                VeP.Enabled = False
                poetag.Checked = False
                poetag.Enabled = False
            Case 1, 2
                VeP.Enabled = True
                ' Clearing before copying keeps repeated switches between layouts 1 and 2 from
                ' piling up duplicate entries.
                ComboBox2.Items.Clear()
                For Each sher In vdhvd.ComboBox2.Items
                    ComboBox2.Items.Add(sher)
                Next
                ComboBox2.SelectedIndex = 0
                poetag.Enabled = True
        End Select
    End Sub
    ''' <summary>
    ''' Resets the L-side inputs: length 0, speed limit 4, and no branches or bends.
    ''' </summary>
    Private Sub startingL() 'ок
        L.Text = "0"
        vmaxL.Text = "4"
        koL.Text = "0"
        kpL.Text = "0"
    End Sub
    ''' <summary>
    ''' Supply (prit) gives systemtype 1 with heating or 0 without. Otherwise the system is exhaust
    ''' (2), and heating is unchecked and disabled because it has no meaning there. The layout list
    ''' is then rebuilt and forced back to index 0, so any run of this routine, including a heating
    ''' toggle, resets the layout choice.
    ''' </summary>
    Private Sub startingTip() 'ок
        If prit.Checked = True Then
            podogrev.Enabled = True
            If podogrev.Checked = True Then systemtype = 1 Else systemtype = 0
        Else
            podogrev.Enabled = False
            ' Unchecking raises podogrev_CheckedChanged, which calls this routine again. In that
            ' nested call prit is still unchecked and podogrev is already off, so it takes the
            ' same branch and stops.
            podogrev.Checked = False
            systemtype = 2
        End If
        stype.Items.Clear()
        stype.Items.Add("Без шахты, гориз. разв.")
        stype.Items.Add("Горизонтальная разводка")
        stype.Items.Add("Вертикальная разводка")
        ' Items.Clear left the selection at -1, so selecting 0 raises SelectedIndexChanged and
        ' startingH runs from here too.
        stype.SelectedIndex = 0
        systemkonf = stype.SelectedIndex
    End Sub
    ''' <summary>
    ''' The two device lists swap content between supply and exhaust. The outside set (louvre,
    ''' protective mesh, hood, free inlet/outlet) always lands in the list that calculate treats as
    ''' the outer device: tip_vsas for supply and tip_vibr for exhaust. CalcArm picks ζ by list
    ''' index alone, so the order of items 0..4 here must match its tables. Index 1, the grille, is
    ''' the default.
    ''' </summary>
    Private Sub startingResh()
        Select Case systemtype
            Case 0, 1
                tip_vsas.Items.Clear()
                tip_vsas.Items.Add("не учитывать")
                tip_vsas.Items.Add("Решетка f/Fo=0,8")
                tip_vsas.Items.Add("Защитная сетка f/Fo=0,8")
                tip_vsas.Items.Add("Зонт h/D(B)=0,2")
                tip_vsas.Items.Add("Свободный вход")
                tip_vsas.SelectedIndex = 1
                tip_vibr.Items.Clear()
                tip_vibr.Items.Add("не учитывать")
                tip_vibr.Items.Add("Решетка f/Fo=0,8")
                tip_vibr.Items.Add("Декор. сетка f/Fo=0,8")
                tip_vibr.Items.Add("Диф.типа Konika(Sys-air")
                tip_vibr.Items.Add("Свободный выход")
                tip_vibr.SelectedIndex = 1
            Case 2
                tip_vsas.Items.Clear()
                tip_vsas.Items.Add("не учитывать")
                tip_vsas.Items.Add("Решетка f/Fo=0,8")
                tip_vsas.Items.Add("Декор. сетка f/Fo=0,8")
                tip_vsas.Items.Add("Диф.типа Konika(Sys-air)")
                tip_vsas.Items.Add("Свободный вход")
                tip_vsas.SelectedIndex = 1
                tip_vibr.Items.Clear()
                tip_vibr.Items.Add("не учитывать")
                tip_vibr.Items.Add("Решетка f/Fo=0,8")
                tip_vibr.Items.Add("Защитная сетка f/Fo=0,8")
                tip_vibr.Items.Add("Зонт h/D(B)=0,2")
                tip_vibr.Items.Add("Свободный выход")
                tip_vibr.SelectedIndex = 1
        End Select
    End Sub
    ''' <summary>
    ''' Marks the total as not current. KPR calls it on every key press in an input box.
    ''' </summary>
    Private Sub clear_vv() 'ок
        sums.Text = "-Z-"
    End Sub
    ''' <summary>
    ''' After the lists are rebuilt, the two flow boxes trade values. The help text gives g_vsas the
    ''' outer device for supply and the inner one for exhaust, so swapping keeps each number with
    ''' the same physical device.
    ''' </summary>
    Private Sub prit_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles prit.CheckedChanged
        startingTip()
        startingResh()
        Dim tm1 As String = g_vsas.Text
        Dim tm2 As String = g_vibr.Text
        g_vsas.Text = tm2
        g_vibr.Text = tm1
    End Sub
    ''' <summary>
    ''' Heating switches only between systemtype 0 and 1, which share the same device lists, so
    ''' startingResh is not rerun. startingTip still resets the layout to index 0.
    ''' </summary>
    Private Sub podogrev_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles podogrev.CheckedChanged
        startingTip()
    End Sub
    Private Sub krugL_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles krugL.CheckedChanged
    End Sub
    Private Sub krugH_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles krugH.CheckedChanged
    End Sub
    ''' <summary>
    ''' A layout change enables or zeroes the H-side inputs through startingH.
    ''' </summary>
    Private Sub stype_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles stype.SelectedIndexChanged
        startingH()
    End Sub
    Private Sub Button1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles raschet.Click
        calculate()
    End Sub
    ''' <summary>
    ''' Works in three stages: parse and clamp the inputs, split the flows among branches, then sum
    ''' the section losses. Any early Exit Sub or caught exception leaves sums unchanged; it is
    ''' written only after every section has been computed.
    ''' </summary>
    Private Sub calculate() 'ручки, не менять! Расчет идет в метрах, скоростях и расходах

        Dim onumv As Integer
        ' Every box is parsed the same way. CDec is tried first with the current culture; if it
        ' throws, Val reads the leading digits and the parsed number replaces the text. For
        ' example, "12abc" becomes 12. Convert.ToInt32 rounds half to even, so 2.5 gives 2 and 3.5
        ' gives 4.
        Try : onumv = Convert.ToInt32(CDec(onum.Text))
        Catch : onumv = Val(onum.Text) : onum.Text = onumv : End Try

        Dim tv As Single
        ' Fractional boxes get commas turned into dots before Val, because Val accepts only a dot
        ' as the decimal separator. Integer boxes skip this, so Val("2,5") yields 2 there.
        Try : tv = Convert.ToSingle(CDec(t.Text))
        Catch : t.Text = t.Text.Replace(",", ".") : tv = Val(t.Text) : t.Text = tv : End Try

        Dim t2v As Single
        Try : t2v = Convert.ToSingle(CDec(t2.Text))
        Catch : t2.Text = t2.Text.Replace(",", ".") : t2v = Val(t2.Text) : t2.Text = t2v : End Try

        Dim g_vsasv As Integer
        Try : g_vsasv = Convert.ToInt32(CDec(g_vsas.Text))   'Конвертируем в целочисленное значение
        Catch : g_vsasv = Val(g_vsas.Text) : g_vsas.Text = g_vsasv : End Try

        Dim g_vibrv As Integer
        Try : g_vibrv = Convert.ToInt32(CDec(g_vibr.Text))   'Конвертируем в целочисленное значение
        Catch : g_vibrv = Val(g_vibr.Text) : g_vibr.Text = g_vibrv : End Try

        Dim Hv As Single
        Try : Hv = Convert.ToSingle(CDec(H.Text))
        Catch : H.Text = H.Text.Replace(",", ".") : Hv = Val(H.Text) : H.Text = Hv : End Try

        Dim Lv As Single
        Try : Lv = Convert.ToSingle(CDec(L.Text))
        Catch : L.Text = L.Text.Replace(",", ".") : Lv = Val(L.Text) : L.Text = Lv : End Try

        Dim koHv As Integer
        Try : koHv = Convert.ToInt32(CDec(koH.Text))   'Конвертируем в целочисленное значение
        Catch : koHv = Val(koH.Text) : koH.Text = koHv : End Try

        Dim koLv As Integer
        Try : koLv = Convert.ToInt32(CDec(koL.Text))   'Конвертируем в целочисленное значение
        Catch : koLv = Val(koL.Text) : koL.Text = koLv : End Try

        Dim kpHv As Integer
        Try : kpHv = Convert.ToInt32(CDec(kpH.Text))  'Конвертируем в целочисленное значение
        Catch : kpHv = Val(kpH.Text) : kpH.Text = kpHv : End Try

        Dim kpLv As Integer
        Try : kpLv = Convert.ToInt32(CDec(kpL.Text))  'Конвертируем в целочисленное значение
        Catch : kpLv = Val(kpL.Text) : kpL.Text = kpLv : End Try

        Dim vmaxLv As Single
        Try : vmaxLv = Convert.ToSingle(CDec(vmaxL.Text))
        Catch : vmaxL.Text = vmaxL.Text.Replace(",", ".") : vmaxLv = Val(vmaxL.Text) : vmaxL.Text = vmaxLv : End Try

        Dim vglH As Single
        Try : vglH = Convert.ToSingle(CDec(ComboBox2.Text))
        Catch : ComboBox2.Text = ComboBox2.Text.Replace(",", ".") : vglH = Val(ComboBox2.Text) : ComboBox2.Text = vglH : End Try
        Try
            'ПРОВЕРКА ДАННЫХ СКОРОСТИ
            ' Every clamp writes back to its text box. The code further down re-reads .Text (koL,
            ' L, H, onum, vmaxL, g_vsas, g_vibr) rather than these locals.
            If vmaxLv < 0.01 Then vmaxLv = 0.01 : vmaxL.Text = vmaxLv
            ' The speed limit is held within 0.01..15 before it is used to look up the largest
            ' possible flows.
            If vmaxLv > 15 Then vmaxLv = 15 : vmaxL.Text = vmaxLv

            'проверка данных KO KOL
            If koHv < 0 Then koHv = 0 : koH.Text = koHv Else If koHv > 30 Then koHv = 30 : koH.Text = koHv
            ' Branch and bend counts on both sides are held within 0..30. The koH clamp sits just
            ' above.
            If koLv < 0 Then koLv = 0 : koL.Text = koLv Else If koLv > 30 Then koLv = 30 : koL.Text = koLv
            If kpHv < 0 Then kpHv = 0 : kpH.Text = kpHv Else If kpHv > 30 Then kpHv = 30 : kpH.Text = kpHv
            If kpLv < 0 Then kpLv = 0 : kpL.Text = kpLv Else If kpLv > 30 Then kpLv = 30 : kpL.Text = kpLv

            'проверка Hv L
            If Hv < 0 Then Hv = 0 : H.Text = Hv Else If Hv > 300 Then Hv = 300 : H.Text = Hv
            ' Both section lengths are held within 0..300.
            If Lv < 0 Then Lv = 0 : L.Text = Lv Else If Lv > 300 Then Lv = 300 : L.Text = Lv

            'проверяем температуры
            If t2v < -40 Then t2v = -40 : t2.Text = t2v Else If t2v > 60 Then t2v = 60 : t2.Text = t2v 'наружная температура
            ' t2 is clamped first, and t is then kept at or above it. For example, t2 = -50 and t
            ' = -45 give t2 = -40, and then t rises to -40 as well. The indoor value is also
            ' capped at 120.
            If tv < t2v Then tv = t2v : t.Text = tv Else If tv > 120 Then tv = 120 : t.Text = tv 'температура притока

            'проверяем высоту над ур. моря onum
            If onumv < 0 Then onumv = 0 : onum.Text = onumv Else If onumv > 5000 Then onumv = 5000 : onum.Text = onumv

            'проверяем шероховатость
            If vglH < 0.1 Then vglH = 0.1 : ComboBox2.Text = vglH Else If vglH > 15 Then vglH = 15 : ComboBox2.Text = vglH 'коэфф. шерох. вентканалов

            'ПРОВЕРЯЕМ НЕ МЕНЬШЕ ЛИ ЧЕМ НАХОДИТСЯ В ИСХОДНИКАХ ЗНАЧЕНИЕ СКОРОСТИ VMAX
            vdhvd.Find_tips = 0 'вид исходника - круглый
            ' maxmax_g is called with the speed limit once per duct shape, with Find_tips choosing
            ' the shape. A zero result stops the run with a message asking for a longer duct list.
            ' Find_tips is left at 1 afterwards.
            Dim Gmaxkr As Single = vdhvd.maxmax_g(vmaxLv)
            vdhvd.Find_tips = 1 'вид исходника - прямоугольный
            Dim Gmaxpr As Single = vdhvd.maxmax_g(vmaxLv)

            If Gmaxkr = 0 Then ErrMes("ОШИБКА: Нет круглых воздуховодов!" & vbCrLf & "Расширьте перечень!") : Exit Sub
            If Gmaxpr = 0 Then ErrMes("ОШИБКА: Нет прямоугольных воздуховодов!" & vbCrLf & "Расширьте перечень!") : Exit Sub

            'ПРОВЕРЯЕМ НЕ МЕНЬШЕ ЛИ ЧЕМ 20
            ' 20 m³/h is the smallest device flow accepted.
            If g_vsasv < 20 Then g_vsasv = 20 : g_vsas.Text = g_vsasv
            If g_vibrv < 20 Then g_vibrv = 20 : g_vibr.Text = g_vibrv
            'проверяем не больше ли чем расчетный расход воздуха в исходниках
            If g_vsasv > Gmaxkr Then g_vsasv = Gmaxkr : g_vsas.Text = g_vsasv
            If g_vibrv > Gmaxkr Then g_vibrv = Gmaxkr : g_vibr.Text = g_vibrv
            If g_vsasv > Gmaxpr Then g_vsasv = Gmaxpr : g_vsas.Text = g_vsasv
            If g_vibrv > Gmaxpr Then g_vibrv = Gmaxpr : g_vibr.Text = g_vibrv

            ''ВЫЧИСЛЯЕМ ВЕЛИЧИНЫ
            Dim Zimapodchet As Boolean
            ' The _vetv variables describe the distributing section and the _mag variables the
            ' main. Which physical side, L or H, feeds each depends on the layout chosen below.
            Dim L_vetv As Decimal  'длина ответвления ветки 1 или 2 в зависимости от конфигурации
            Dim L_mag As Decimal   'длина магистрали ветки 0)
            Dim kotvl_vetv As Int16 'количество ответвлений от ветки 2 или 1 в зависимости от конфигурации
            Dim kotvl_mag As Int16  'количество ответвлений от магистрали 0
            Dim kpsTROK_vetv As Int16 'количество отводов ветки
            Dim kpsTROK_mag As Int16  'количество отводов магистрали
            Dim sherval As Single     'шероховатость ветки 1 или 2 в зависимости от конфигурации
            Dim sher_mag As Single    'шероховатость магистрали
            Dim form_vetv As Byte
            Dim form_mag As Byte

            'Создаем наружный и внутренний расход
            Dim gout As Decimal
            Dim gvn As Decimal

            'ПОЛУЧАЕМ ДАННЫЕ ИЗ сети
            Dim ina As String = ""
            Dim m_v_m As String = ""
            'настраиваем внутреннюю систему
            systemkonf = stype.SelectedIndex
            ' In layout 0 the main gets no length or branches, and m_v_m stays empty so its
            ' CalcVetka call is skipped. Layout 1 maps the L side to the distributing section and
            ' the H side to the main; layout 2 swaps them. The L side always uses roughness 0.1,
            ' and the H side uses the ComboBox2 value.
            Select Case systemkonf
                Case 0  '"Без шахты, гориз. разв."
                    kotvl_vetv = Convert.ToInt16(CDec(koL.Text))
                    kpsTROK_vetv = Convert.ToInt16(CDec(kpL.Text))
                    L_vetv = CDec(L.Text)
                    ' form 0 means round and 1 means rectangular, matching the Select in CalcVetka
                    ' and CalcArm.
                    If krugL.Checked = True Then form_vetv = 0 Else form_vetv = 1
                    sherval = 0.1
                    ina = "Магистраль горизонтальной сети воздуховодов "
                    kotvl_mag = 0
                    kpsTROK_mag = 0
                    L_mag = 0
                    ' Layout 0 has no main of its own, so the outer device inherits the L-side
                    ' shape.
                    form_mag = form_vetv
                    sher_mag = 0.1
                    m_v_m = ""
                Case 1  '"Горизонтальная разводка"
                    kotvl_vetv = Convert.ToInt16(CDec(koL.Text))
                    kpsTROK_vetv = Convert.ToInt16(CDec(kpL.Text))
                    L_vetv = CDec(L.Text)
                    If krugL.Checked = True Then form_vetv = 0 Else form_vetv = 1
                    sherval = 0.1
                    ina = "Горизонтальная часть магистрали сети воздуховодов "
                    kotvl_mag = Convert.ToInt16(CDec(koH.Text))
                    kpsTROK_mag = Convert.ToInt16(CDec(kpH.Text))
                    L_mag = CDec(H.Text)
                    If krugH.Checked = True Then form_mag = 0 Else form_mag = 1
                    sher_mag = vglH
                    m_v_m = "Вертикальная часть магистрали сети воздуховодов "
                Case 2 '"Вертикальная разводка"
                    kotvl_vetv = Convert.ToInt16(CDec(koH.Text))
                    kpsTROK_vetv = Convert.ToInt16(CDec(kpH.Text))
                    L_vetv = CDec(H.Text)
                    If krugH.Checked = True Then form_vetv = 0 Else form_vetv = 1
                    sherval = vglH
                    ina = "Вертикальная часть магистрали сети воздуховодов "
                    kotvl_mag = Convert.ToInt16(CDec(koL.Text))
                    kpsTROK_mag = Convert.ToInt16(CDec(kpL.Text))
                    L_mag = CDec(L.Text)
                    If krugL.Checked = True Then form_mag = 0 Else form_mag = 1
                    sher_mag = 0.1
                    m_v_m = "Горизонтальная часть магистрали сети воздуховодов "
            End Select

            'приточная или вентиляционная система комплектуется- 1-ая секция
            Dim gzimaplus As Int16 = -1
            Dim gletoplus As Int16 = -1 'день летний 2-я секция
            Dim gzimadenie As String = ""
            Dim gletodenie As String = ""
            'настраиваем наружную систему
            If prit.Checked = True Then
                'чертим первоначальные расходы
                If podogrev.Checked = True Then systemtype = 1 Else systemtype = 0
            Else
                systemtype = 2
            End If
            ' For supply, g_vsas is the outer flow and g_vibr the inner one, with tip_vsas
            ' describing the outer device. Exhaust reverses both pairs. Zimapodchet later reaches
            ' CalcArm as an Int16, where True converts to -1 and False to 0. That is why CalcArm's
            ' tables are keyed by -1 and 0.
            Select Case systemtype
                Case 0, 1
                    gout = CDec(g_vsas.Text)
                    gvn = CDec(g_vibr.Text)
                    Zimapodchet = True
                    gzimaplus = tip_vibr.SelectedIndex
                    gletoplus = tip_vsas.SelectedIndex
                    ' SelectedItem is the device label printed in the report beside its ζ.
                    gzimadenie = tip_vibr.SelectedItem
                    gletodenie = tip_vsas.SelectedItem
                Case 2
                    gout = CDec(g_vibr.Text)
                    gvn = CDec(g_vsas.Text)
                    Zimapodchet = False
                    gletoplus = tip_vibr.SelectedIndex
                    gzimaplus = tip_vsas.SelectedIndex
                    gletodenie = tip_vibr.SelectedItem
                    gzimadenie = tip_vsas.SelectedItem
            End Select

            'ВЫЧИСЛЯЕМ РАСХОД ДЛЯ МАГИСТРАЛИ ВЕНТ СИСТЕМЫ И КАЛЬКУЛЯЦИЯ РАСЧЕТА
            Dim g_vm, g_ap As Decimal
            g_vm = 0
            g_ap = 0
            ' Proportional mode splits the outer flow equally among the main's branches plus its
            ' continuation (g_ap). The distributing section then rises from gvn to g_ap in equal
            ' g_vm steps. For example, gout 900 with 2 main branches gives g_ap 300; with gvn 100
            ' and 2 distributing branches, g_vm is 100.
            If poetag.Checked = True Then
                If kotvl_mag < 1 Then _
                ErrMes("ОШИБКА: Нет ответвлений на коллективном воздуховоде!" & vbCrLf &
                 "Требуется добавить ответвления или убрать галочку с ``поэтажной/пропорциональной разводки``") : Exit Sub
                g_ap = gout / (kotvl_mag + 1)
                If kotvl_vetv > 0 Then g_vm = (g_ap - gvn) / kotvl_vetv Else g_vm = 0
                ' With distributing branches, both sides agree by construction. This test
                ' therefore trips when there are none and gvn exceeds g_ap. A negative g_vm is
                ' caught by the 25 m³/h check below instead.
                If Math.Round(g_ap, 10) < Math.Round(gvn + kotvl_vetv * g_vm, 10) Then _
                ErrMes("ОШИБКА: Слишком маленький расход воздуха на наружном участке!" & vbCrLf &
                 "Требуется изменить исходные данные.") : Exit Sub
                If kotvl_vetv > 0 And g_vm < 25 Then _
               ErrMes("ОШИБКА: Слишком маленький расход воздуха на каждое ответвление!" & vbCrLf &
                "Требуется изменить исходные данные.") : Exit Sub
                ' Both sides are compared to 10 decimals, as the Decimal divisions above round off in
                ' the last digit. The flow at the start of the distributing section must equal what
                ' the main keeps after its own branches.
                If Math.Round(gvn + g_vm * kotvl_vetv, 10) <> Math.Round(gout - g_ap * kotvl_mag, 10) Then _
                ErrMes("ОШИБКА: В начале разводящей магистрали расход воздуха не соответствует расходу ответвления коллективного воздуховода." & _
                " Причина либо в недостатке/избытке общего расхода воздуха, либо в количестве ответвлений на коллективном/разводящем воздуховоде." & vbCrLf &
                "Требуется изменить исходные данные.") : Exit Sub
            Else
                ' Without proportional mode, every branch on either section takes the same share
                ' (gout - gvn) / total branches. For example, gout 1000, gvn 200, 3 main branches
                ' and 1 distributing branch give 200 each.
                If kotvl_mag > 0 And kotvl_vetv = 0 Then
                    g_vm = 0
                    g_ap = (gout - gvn) / kotvl_mag
                    If g_ap < 25 Then _
                   ErrMes("ОШИБКА: Слишком маленький расход воздуха на каждое ответвление!" & vbCrLf &
                   "Требуется изменить исходные данные.") : Exit Sub
                End If
                If kotvl_mag = 0 And kotvl_vetv > 0 Then
                    g_vm = (gout - gvn) / kotvl_vetv
                    g_ap = 0
                    If g_vm < 25 Then _
                   ErrMes("ОШИБКА: Слишком маленький расход воздуха на каждое ответвление!" & vbCrLf &
                   "Требуется изменить исходные данные.") : Exit Sub
                End If
                If kotvl_mag > 0 And kotvl_vetv > 0 Then
                    g_vm = (gout - gvn) / (kotvl_mag + kotvl_vetv)
                    g_ap = g_vm
                    If g_vm < 25 Then _
                   ErrMes("ОШИБКА: Слишком маленький расход воздуха на каждое ответвление!" & vbCrLf &
                   "Требуется изменить исходные данные.") : Exit Sub
                End If
                ' With no branches at all, nothing leaves the network, so inner and outer flows
                ' must be equal.
                If kotvl_mag = 0 And kotvl_vetv = 0 Then
                    If gvn <> gout Then _
                   ErrMes("ОШИБКА: Ответвления отсутствуют, при этом расход в начале и конце сети различны!" & vbCrLf &
                   "Требуется изменить исходные данные.") : Exit Sub
                End If
            End If
            'РАСХОД ВНУТРИ И НАРУЖ
            Dim gvs As Decimal = gvn + g_vm * kotvl_vetv
            ' The flow left in the main after its branches feeds the main's CalcVetka as its
            ' starting flow. In the proportional example, 900 - 300 × 2 = 300.
            Dim gra As Decimal = gout - g_ap * kotvl_mag
            helper.Text = ""

            ' vdhvd is reset, then given the height, speed limit and temperature shared by all
            ' four sections. Supply without heating uses the outdoor t2; the other system types
            ' use the indoor t.
            vdhvd.Starting()
            vdhvd.IN_H = Convert.ToInt32(CDec(onum.Text))
            vdhvd.IN_MaxV = Convert.ToSingle(CDec(vmaxL.Text))
            Select Case systemtype
                Case 0
                    vdhvd.IN_T = Convert.ToSingle(CDec(t2.Text))
                Case 1, 2
                    vdhvd.IN_T = Convert.ToSingle(CDec(t.Text))
            End Select

            '	1) Начинаем нормальный расчет, 2 секции, одна от решетки, другая к решетке
            'решетка в ТК или под решетку в квартиру
            Dim Tern As New Zapros
            ' Each result starts at 0 Pa with empty text, so a section that is skipped adds
            ' nothing to the sum.
            Tern.m = ""
            Tern.v = 0
            'секция на поднятии
            Dim Stoyak_vent As New Zapros
            Stoyak_vent.m = ""
            Stoyak_vent.v = 0
            Dim Stoyak_priton As New Zapros
            Stoyak_priton.m = ""
            Stoyak_priton.v = 0
            'горизонталь под решетку в квартиру
            Dim Arm1 As New Zapros
            Arm1.m = ""
            Arm1.v = 0

            ' The inner device is sized at the inner flow gvn with the distributing section's
            ' shape.
            Tern = CalcArm(False, gvn, gzimaplus, _
             gzimadenie, Zimapodchet, form_vetv) 'решетка в помещении 0 секция

            ' The distributing section starts at gvn and grows by g_vm per part.
            Stoyak_vent = CalcVetka(Zimapodchet, L_vetv, kotvl_vetv, kpsTROK_vetv, sherval, form_vetv, g_vm, gvn, ina)

            ' The main runs only in layouts 1 and 2. It starts at gra and grows by g_ap per part.
            If m_v_m <> "" Then Stoyak_priton = CalcVetka(Zimapodchet, L_mag, kotvl_mag, kpsTROK_mag, sher_mag, form_mag, g_ap, gra, m_v_m)

            'Вентиляционная решетка  в шахту
            Arm1 = CalcArm(True, gout, gletoplus, _
             gletodenie, Zimapodchet, form_mag) 'решетка в шахту 1 секция

            Dim SumViv As New Zapros
            ' The total is the plain sum of the four rounded section values, so it matches the
            ' figures printed in the report.
            SumViv.v = Tern.v + Stoyak_vent.v + Stoyak_priton.v + Arm1.v
            SumViv.m = Tern.m & Stoyak_vent.m & Stoyak_priton.m & Arm1.m & _
             vbCrLf & "ИТОГО РАСЧЕТОМ УСТАНОВЛЕНО: Сопротивление сети: " & SumViv.v & "[Па] --------------" & vbCrLf


            sums.Text = SumViv.v
            ' Only the numeric total is always shown. The full itemised text reaches the user only
            ' through the clipboard.
            If CheckBox1.Checked = True Then
                Clipboard.Clear()
                Clipboard.SetText(SumViv.m)
                HlpMes("Расчет произведен!" & vbCrLf &
                        "В буфере обмена сохранена калькуляция расчета, Вы можете использовать программу 'Блокнот'(или другой текстовый редактор) для её просмотра.")
            Else
                HlpMes("Расчет произведен!" & vbCrLf &
                "Что-бы просмотреть калькуляцию расчета требуется включить опцию 'копировать расчет в буфер обмена' и произвести расчет повторно.")
            End If

        Catch ex As Exception
            ' Conversion or lookup failures anywhere after parsing end here with a generic
            ' message. Anything already written back to the boxes stays.
            ErrMes("ОШИБКА: Не удатся произвести расчет!" & vbCrLf &
            "Требуется изменить исходные данные.")
        End Try
    End Sub
    ''' <summary>
    ''' Splits a section of length Dlin with ko branches into ko+1 equal parts. Part i carries minn
    ''' + vstoronu·i, rounded to 0.1. Every part adds friction, every part after the first adds a
    ''' junction loss, and bends are spread evenly. For example, Dlin 12, ko 3, minn 100 and
    ''' vstoronu 50 give four 3.00 m parts carrying 100, 150, 200 and 250.
    ''' </summary>
    Private Function CalcVetka(ByVal konf As Boolean, _
                ByVal Dlin As Decimal, _
                ByVal ko As Decimal, _
                ByVal kp As Decimal, _
                ByVal sher As Decimal, _
                ByVal sech As Byte, _
                ByVal vstoronu As Decimal, _
                ByVal minn As Decimal, _
                ByVal name As String) As Zapros
        Dim itog As New Zapros
        itog.v = 0
        itog.m = "------------------ " & name
        Dim kolS As Decimal = ko + 1
        ' Part length is rounded to centimetres. For example, 10 m with 2 branches gives 3.33 m
        ' per part.
        Dim RDlin As Decimal = Math.Round(Dlin / kolS, 2)

        ' Bends can be fractional per part. For example, 3 bends over 7 parts gives about 0.43
        ' each, and the bend loss is scaled accordingly.
        Dim kpj As Decimal = kp / (ko + 1)

        ' Roughness is set before the shape is chosen. It stays in vdhvd for every Calculate_IN
        ' call in this section.
        vdhvd.IN_kSh = sher
        Select Case sech
            Case 0
                itog.m = itog.m & "круглого сечения ------------------" & vbCrLf
                vdhvd.Findkrug()
            Case 1
                itog.m = itog.m & "прямоугольного сечения ------------------" & vbCrLf
                vdhvd.FindPryamoug()
        End Select

        ' A VB array declared with upper bound kolS-1 holds kolS elements, one per part.
        Dim kom(kolS - 1) As Decimal                'Расход воздуха на участке
        Dim Pdinam(kolS - 1) As Decimal             'Потери напора на трение
        Dim Rts(kolS - 1) As Decimal                'Потери давления в отводах, Па
        Dim zshR(kolS - 1) As Decimal               'Коэф. сопротивления отвода
        Dim Pdz(kolS - 1) As Decimal                'Потери давления в узле ответвления, Па
        Dim Rtot(kolS - 1) As Decimal               'Коэф. сопротивления узла ответвления

        Dim RGs, RGst, Ry As Decimal                'Отношения сечений и расходов в узле ответвления
        ' vdhvd is run once at the branch flow alone, and its OUT_S is kept as gstart for the
        ' branch-to-part ratio at every junction. With ko = 0 the loop has a single part, so
        ' gstart is never used.
        vdhvd.IN_G = Convert.ToInt32(vstoronu)
        vdhvd.Calculate_IN(-1, 0)

        Dim gstart As New Decimal(vdhvd.OUT_S)
        Dim gnext, Rsuminsec As Decimal
        gnext = 0 : Rsuminsec = 0
        'ПЕРЕКЛЮЧАТЕЛЬ ТИПА ПИТАЩЕГО ВОЗДУХОВОДА
        For uchastok As Int16 = 0 To UBound(kom, 1)
            itog.m = itog.m & uchastok + 1 & ")-----------------------------------------------------------------------------------------------------------------------------------" & vbCrLf
            kom(uchastok) = Math.Round(minn + vstoronu * uchastok, 1)
            ' At this point OUT_S and OUT_Z still hold the previous part's results, because
            ' Calculate_IN for this part has not run yet. Moving this after the call would compare
            ' a part with itself.
            If uchastok > 0 Then
                gnext = vdhvd.OUT_S
                Rsuminsec = vdhvd.OUT_Z
            End If
            vdhvd.IN_G = Convert.ToInt32(kom(uchastok))
            vdhvd.Calculate_IN(-1, 0)
            ' Friction loss is OUT_R times the part length, rounded to 0.1 Pa.
            Pdinam(uchastok) = Math.Round(vdhvd.OUT_R * RDlin, 1)

            'коэф-т дин. сопрот.
            If uchastok > 0 Then

                ' RGs compares the previous part's OUT_S with this part's, RGst compares the
                ' branch's with this part's, and Ry is the branch's share of this part's flow. For
                ' example, flows 100 then 150 with a 50 branch give Ry = 1/3. Ry stays below 1
                ' while minn is positive, which keeps the 1 - Ry divisors non-zero.
                RGs = gnext / vdhvd.OUT_S
                RGst = gstart / vdhvd.OUT_S
                Ry = vstoronu / kom(uchastok)
                ' konf False picks a separate ζ formula for round and rectangular parts. konf True
                ' uses one formula for both shapes, and only the report label changes.
                If konf = False Then 'диффузор
                    Select Case sech
                        Case 0 'формула 1)
                            itog.m = itog.m & "Узел ответвления(диффузор) круглого сечения `ВСН 353-86 ф-ла.№1`"
                            Rtot(uchastok) = (1 - RGs ^ 0.5 + 0.5 * Ry + 0.05) * (1.7 + (1 / (2 * RGst) - 1) * Ry - ((RGs + RGst) * Ry) ^ 0.5) * (RGs / (1 - Ry)) ^ 2
                        Case 1
                            itog.m = itog.m & "Узел ответвления(диффузор) прямоуг. сечения `ВСН 353-86 ф-ла.№7`"
                            Rtot(uchastok) = ((1 - RGs) + 0.5 * Ry + 0.05) * (1.5 + (1 / (2 * RGst) - 1) * Ry - ((RGs + RGst) * Ry) ^ 0.5) * (RGs / (1 - Ry)) ^ 2
                    End Select
                Else
                    If konf = True Then 'конфузор
                        Select Case sech
                            Case 0 'формула 3)
                                itog.m = itog.m & "Узел ответвления(конфузор) круглого сечения `ВСН 353-86 ф-ла.№3`"
                            Case 1
                                itog.m = itog.m & "Узел ответвления(конфузор) прямоуг. сечения `ВСН 353-86 ф-ла.№3`"
                        End Select
                        Rtot(uchastok) = 0.45 * (RGs / (1 - Ry)) ^ 2 + (0.6 - 1.7 * RGs) * RGs / (1 - Ry) - (0.25 - 0.9 * RGs ^ 2) + 0.19 * (1 - Ry) / RGs
                    End If
                End If
                ' ζ is rounded to 2 decimals and ΔP to 0.1 Pa before summing, so the section total
                ' equals the sum of the printed lines. The junction ΔP uses the previous part's
                ' OUT_Z, held in Rsuminsec.
                Rtot(uchastok) = Math.Round(Rtot(uchastok), 2)
                Pdz(uchastok) = Rtot(uchastok) * Rsuminsec
                Pdz(uchastok) = Math.Round(Pdz(uchastok), 1)
                itog.m = itog.m & " ζ=" & Rtot(uchastok) & " ΔP=" & Pdz(uchastok) & "[Па] " & vbCrLf
                itog.v = itog.v + Pdz(uchastok)
            End If
            itog.m = itog.m & "Участок воздуховода " & vdhvd.OUT_name & " x " & RDlin & "[м]  L=" & kom(uchastok) & "[м³/ч]  v=" & vdhvd.OUT_V & "[м/с] ΔP=" & Pdinam(uchastok) & "[Па] " & vbCrLf
            itog.v = itog.v + Pdinam(uchastok)

            ' Bend losses are added only when the section has bends. The report shows them as
            ' kp/(ko+1) per part.
            If kpj > 0 Then
                itog.m = itog.m & kp & "/" & ko + 1
                Select Case sech
                    Case 0
                        itog.m = itog.m & "-отвода круглого сечения." & vdhvd.OUT_name
                        zshR(uchastok) = 0.35
                    Case 1
                        itog.m = itog.m & "-отвода прямоуг. сечения." & vdhvd.OUT_name
                        ' A rectangular bend's ζ comes from this part's OUT_aaa and OUT_bbb
                        ' through a fixed expression and is rounded to 2 decimals. Round bends use
                        ' a fixed 0.35.
                        zshR(uchastok) = 0.25 * ((vdhvd.OUT_bbb / vdhvd.OUT_aaa) ^ 0.25) * (1.07 * 2.7182818 ^ (2 / (2 * (150 + vdhvd.OUT_bbb / 2) / vdhvd.OUT_bbb + 1)) - 1) ^ 2
                        zshR(uchastok) = Math.Round(zshR(uchastok), 2)
                End Select
                ' The loss is ζ times OUT_Z times the bend fraction. For example, 12 bends over 4
                ' parts with ζ 0.35 add 1.05·OUT_Z per part.
                Rts(uchastok) = zshR(uchastok) * vdhvd.OUT_Z * kpj
                Rts(uchastok) = Math.Round(Rts(uchastok), 1)
                itog.m = itog.m & " ζ=" & zshR(uchastok) & " ΔP=" & Rts(uchastok) & "[Па] " & vbCrLf
                itog.v = itog.v + Rts(uchastok)
            End If
        Next
        itog.m = itog.m & "------------------------------------------------------------------------------------------------------------------------------------" & vbCrLf & _
          "Итого по участку " & itog.v & "[Па]" & vbCrLf
        CalcVetka = itog
    End Function
    ''' <summary>
    ''' ζ comes from a fixed table keyed by inner or outer device (OUT), konf (-1 for supply, 0 for
    ''' exhaust) and list index 0..4. ΔP is then ζ times OUT_Z at the device flow. Index 0 ("не
    ''' учитывать") gives ζ 0, and an index of -1 matches no case, so ζ also stays 0.
    ''' </summary>
    Private Function CalcArm _
        (ByVal OUT As Boolean, _
         ByVal rashod As Decimal, _
         ByVal index As Int16, _
         ByVal ina As String, _
         ByVal konf As Int16, _
         ByVal sech As Byte) As Zapros

        Dim itogz As New Zapros
        itogz.m = ""
        Dim ZSH As Decimal
        If OUT = False Then
            itogz.m = "Внутреннее устройство: "
            Select Case konf
                ' Supply inner device, using the tip_vibr supply list: grille 3, decorative mesh
                ' 1.32, diffuser 2.5, free outlet 1.
                Case -1 'лето зима
                    Select Case index
                        Case 0
                            ZSH = 0
                        Case 1
                            ZSH = 3
                        Case 2
                            ZSH = 1.32
                        Case 3
                            ZSH = 2.5
                        Case 4
                            ZSH = 1
                    End Select
                ' Exhaust inner device, using the tip_vsas exhaust list: grille 1.29, decorative
                ' mesh 1.32, diffuser 2.5, free inlet 0.5.
                Case 0 'лето только
                    Select Case index
                        Case 0
                            ZSH = 0
                        Case 1
                            ZSH = 1.29
                        Case 2
                            ZSH = 1.32
                        Case 3
                            ZSH = 2.5
                        Case 4
                            ZSH = 0.5
                    End Select
            End Select
        Else
            If OUT = True Then
                itogz.m = "Наружное устройство: "
                Select Case konf
                    ' Supply outer device, using the tip_vsas supply list: grille 1.29, protective
                    ' mesh 1.32, hood 1.83, free inlet 0.5. A grille used as an entry always gets
                    ' 1.29 and as an exit 3.
                    Case -1
                        Select Case index
                            Case 0
                                ZSH = 0
                            Case 1
                                ZSH = 1.29
                            Case 2
                                ZSH = 1.32
                            Case 3
                                ZSH = 1.83
                            Case 4
                                ZSH = 0.5
                        End Select
                    ' Exhaust outer device, using the tip_vibr exhaust list: grille 3, protective
                    ' mesh 1.32, hood 2.3, free outlet 1.
                    Case 0
                        Select Case index
                            Case 0
                                ZSH = 0
                            Case 1
                                ZSH = 3
                            Case 2
                                ZSH = 1.32
                            Case 3
                                ZSH = 2.3
                            Case 4
                                ZSH = 1
                        End Select
                End Select
            End If
        End If

        'формы и фнкции
        Select Case sech
            Case 0
                vdhvd.Findkrug()
            Case 1
                vdhvd.FindPryamoug()
        End Select


        ' The shape and flow are set just before the call, so this result does not depend on which
        ' section ran before. Flow is rounded to a whole number for IN_G.
        vdhvd.IN_G = Convert.ToInt32(rashod)
        vdhvd.Calculate_IN(-1, 0)
        itogz.v = Math.Round(ZSH * CDec(vdhvd.OUT_Z), 1)
        itogz.m = itogz.m & ina & " " & vdhvd.OUT_name & " L=" & rashod & "[м³/ч]  ζ=" & ZSH & " ΔP=" & itogz.v & "[Па] " & vbCrLf
        CalcArm = itogz
    End Function
    ''' <summary>
    ''' helper is the single message area, so each error replaces any previous hint or result
    ''' message. Red marks errors, and HlpMes restores black.
    ''' </summary>
    Private Sub ErrMes(ByVal msg As String)
        helper.ForeColor = Drawing.Color.Red
        helper.Text = msg
    End Sub
    Private Sub HlpMes(ByVal msg As String)
        helper.ForeColor = Drawing.Color.Black
        helper.Text = msg
    End Sub
    ''' <summary>
    ''' Each box's Tag lists the characters it accepts. Other keys are swallowed, except Backspace
    ''' and Enter. The stored total is cleared on every key press, including rejected ones.
    ''' </summary>
    Private Sub KPR(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles t.KeyPress, t2.KeyPress, vmaxL.KeyPress, g_vibr.KeyPress, onum.KeyPress, g_vsas.KeyPress, L.KeyPress, H.KeyPress, koH.KeyPress, kpH.KeyPress, koL.KeyPress, kpL.KeyPress, ComboBox2.KeyPress
        If sender.Tag.ToString.Contains(e.KeyChar.ToString) Or e.KeyChar = ControlChars.Back Or e.KeyChar = ControlChars.Cr Then e.Handled = False Else e.Handled = True
        clear_vv()
    End Sub
    Private Sub Decimaler(ByVal sender As Object, ByVal e As System.EventArgs) Handles t.Leave, vmaxL.Leave, t2.Leave, onum.Leave, g_vibr.Leave, g_vsas.Leave, L.Leave, H.Leave, koH.Leave, kpH.Leave, koL.Leave, kpL.Leave, ComboBox2.Leave
        ' On leaving a box, its text is normalised through CDec. If that fails, commas become dots
        ' and Val keeps the leading number. For example, "7,5x" becomes 7.5, and text with no
        ' digits becomes 0.
        Try : sender.text = CDec(sender.text) : Catch ex As Exception : sender.text = CDec(Val(sender.text.Replace(",", "."))) : End Try
    End Sub
    Private Sub prit_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles prit.MouseEnter, g_vsas.MouseEnter, t.MouseEnter, vmaxL.MouseEnter, vita.MouseEnter, t2.MouseEnter, onum.MouseEnter, g_vibr.MouseEnter, sums.MouseEnter, podogrev.MouseEnter, L.MouseEnter, H.MouseEnter, koH.MouseEnter, kpH.MouseEnter, koL.MouseEnter, kpL.MouseEnter, krugL.MouseEnter, pryamL.MouseEnter, krugH.MouseEnter, pryamH.MouseEnter, tip_vibr.MouseEnter, tip_vsas.MouseEnter, CheckBox1.MouseEnter, ComboBox2.MouseEnter, stype.MouseEnter, poetag.MouseEnter, helper.MouseEnter
        ' Hover hints are chosen by the control's Name and written with HlpMes. Hovering over
        ' helper itself therefore replaces any error shown there with the module description.
        Select Case sender.name
            Case "prit"
                HlpMes("Приточная система вентиляции")
            Case "vita"
                HlpMes("Вытяжная система вентиляции")
            Case "vmaxL"
                HlpMes("Ограничивает скорость движения воздуха по воздуховодам")
            Case "onum"
                HlpMes("Отметка территории строительства над уровнем моря. Влияет на расчетную плотность воздуха. Стандартные условия 200 метров.")
            Case "t"
                HlpMes("Внутренняя температура в здании")
            Case "t2"
                HlpMes("Температура наружного воздуха")
            Case "podogrev"
                HlpMes("При расчете вытяжки в качестве расчетной температуры принимается внутренняя температура воздуха, " & _
                       "при расчете притока температура наружного воздуха. Если включить это параметр то при расчете притока будет приниматься внутренняя температура.")
            Case "g_vsas"
                HlpMes("Расход воздуха. Для приточных систем - наружное устройство(больший расход), для вытяжных внутреннее устройство(меньший расход)")
            Case "tip_vsas"
                HlpMes("От типа устройства зависит его КМС")
            Case "g_vibr"
                HlpMes("Расход воздуха. Для приточных систем - внутреннее устройство(меньший расход), для вытяжных наружное устройство(больший расход)")
            Case "tip_vibr"
                HlpMes("От типа устройства зависит его КМС")
            Case "stype"
                HlpMes("Тип системы вентиляции. Без шахты - одна разводящая секция, Горизонтальная разводка - две секции, Вертикальная разводка - две секции.")
            Case "poetag"
                HlpMes("При горизонтальной разводке - вертикальная разводка будет считаться коллективной и расход на каждое ответвление будет считаться пропорционально. " & _
                       "При вертикальной разводке - соответственно. Например: Приток 900 на 3 этажа (2 отв!) по 300 на каждый разводящий воздуховод")
            Case "H"
                HlpMes("Длина 'вертикального' участка сети вентиляции. Может использоваться и как протяженная магистраль без ответвлений (горизонтальная или вертикальная - не имеет значения) если разводка идет на 'горизонтальном' участке.")
            Case "krugH"
                HlpMes("Сечение 'вертикального' участка сети")
            Case "pryamH"
                HlpMes("Сечение 'вертикального' участка сети")
            Case "koH"
                HlpMes("Количество ответвлений от 'вертикального' участка сети.")
            Case "kpH"
                HlpMes("Количество отводов на 'вертикальном' участке сети. " & _
                       "Например: Если участок разбит (6-ответвлениями) на 7 частей, а отводов 3, то на каждую часть приходится 3/7 отвода, то есть меньше 1 отвода, сопротивление такой доли отвода будет соответственным.")
            Case "ComboBox2"
                HlpMes("Шероховатость 'вертикального' участка сети. Для 'горизонтального' участка шероховатость всегда 0,1 мм")
            Case "L"
                HlpMes("Длина 'горизонтального' участка сети вентиляции. Может использоваться и как протяженная магистраль без ответвлений (горизонтальная или вертикальная - не имеет значения) если разводка идет на 'вертикальном' участке.")
            Case "krugL"
                HlpMes("Сечение 'горизонтального' участка сети")
            Case "pryamL"
                HlpMes("Сечение 'горизонтального' участка сети")
            Case "koL"
                HlpMes("Количество ответвлений от 'горизонтального' участка сети.")
            Case "kpL"
                HlpMes("Количество отводов на 'горизонтальном' участке сети. " & _
                       "Например: Если участок разбит (3-ответвлениями) на 4 части, а отводов 12, то на каждую часть приходится 12/4 отвода, то есть по 3 отвода.")
            Case "sums"
                HlpMes("Если все данные были введены верно, после нажатия кнопки 'Расчет' в этом поле будет выведено гидравлическое (аэродинамическое) сопротивление вентиляционной сети")
            Case "CheckBox1"
                HlpMes("После нажатия кнопки 'Расчет' программа формирует калькуляцию расчета вентиляционной сети. Вы можете использовать 'Блокнот' или другой текстовый редактор если хотите использовать калькуляцию.")
            Case "helper"
                HlpMes("Модуль ускоренного расчета вентиляционной сети - позволяет с приблезительной точностью определить сопротивление вентиляционной сети 'в целом' на самой начальной стадии проектирования, а так-же мгновенно, со высокой точностью произвести расчет и подбор сечений для коллективных воздуховодов.")

        End Select
    End Sub
    ''' <summary>
    ''' Each section calculation returns one of these: v is its pressure loss in Pa, and m is its
    ''' report text. calculate adds the v values and joins the m texts.
    ''' </summary>
    Public Structure Zapros
        Dim v As Decimal
        Dim m As String
    End Structure
End Class
