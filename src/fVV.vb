' Sizes air ducts for a given air flow and keeps the catalogue of allowed duct sizes. Three tables
' live in one DataSet that is saved as vv.xml in the user's Templates folder: sizes, ducts built
' from those sizes, and settings. Starting builds the schema and loads the file, or creates
' defaults if loading fails. For a calculation, TestText (or Calculate_IN for callers without the
' text boxes) reads and clamps the inputs, Calculate derives air properties and picks a duct, and
' ShowText displays the results. Vozd_DT always holds one round duct per size first, then every
' rectangular pair. The poisk_, iocb and iopp arrays are index maps into that row order, so they
' must be rebuilt whenever the rows change.
Imports System.Math

Public Class FVV
    ''' <summary>
    ''' Used only for the cross-section of round ducts, πd²/4.
    ''' </summary>
    Private Const pi = 3.14159265358979

    ''' <summary>
    ''' Folder from which vv.xml is read and to which it is written.
    ''' </summary>
    Public dir As String = System.Environment.GetFolderPath(Environment.SpecialFolder.Templates)
    Private Tips_DT As New DataTable("Tips")
    Private Vozd_DT As New DataTable("Vozd")
    Private Set_DT As New DataTable("Setings")
    ''' <summary>
    ''' Holds Tips_DT, Vozd_DT and Set_DT so that all three are read and written together as one XML
    ''' file.
    ''' </summary>
    Public dSet As New DataSet("VentC_DT")
    ''' <summary>
    ''' Set once CreateDBASE has run, so columns and tables are never added twice.
    ''' </summary>
    Private DB_Status As Boolean = False

    ''' <summary>
    ''' Follows the Vozd_DT row order. A row that is not allowed by both u_1 and u_2 holds 0, so it
    ''' never meets a positive required section in the search.
    ''' </summary>
    Private poisk_s(0) As Integer 'массив сечений для поиска
    ''' <summary>
    ''' Size of side a for each Vozd_DT row. For round rows this is the diameter.
    ''' </summary>
    Private poisk_d(0) As Integer 'массив 1-й стороны
    ''' <summary>
    ''' Size of side b for each Vozd_DT row; poisk_d and poisk_db are both compared with Find_sidea.
    ''' </summary>
    Private poisk_db(0) As Integer 'массив 2-й стороны

    'Входные переменные
    Public IN_G As Integer '     'Расход воздуха            м3/час
    Public IN_T As Single  '      'Температура                            °С
    Public IN_MaxV As Single   '   'Максимальная скорость                м/сек
    Public IN_H As Integer    '    'Высота над ур моря                       м

    Public IN_kSh As Single    '     'Коэфициент шероховатастоти             мм
    'Выходные переменные
    Public OUT_G As Integer '     'Расход воздуха            м3/час
    Public OUT_T As Single  '      'Температура                            °С
    Public OUT_MaxV As Single   '   'Максимальная скорость                м/сек
    Public OUT_H As Integer    '    'Высота над ур моря                       м
    Public OUT_kSh As Single    '     'Коэфициент шероховатастоти             мм


    'Выходные переменные
    Public OUT_MaxG As Single ' 'Максимально доупстимый расход воздуха
    Public OUT_Sisk As Integer '  'Искомое сечение               мм2
    Public OUT_S As Integer     'Сечение найденного вентиля     мм2
    Public OUT_V As Single   '  'Скорость в сечении
    Public OUT_Z As Single    ' 'Динамическое давление              Па
    Public OUT_RO As Single    ' 'Плотность воздуха               кг/м3
    Public OUT_NU As Single    ' 'Кинематическая вязкость       м2/сек
    Public OUT_DE As Single        'эквивалентный диаметр
    Public OUT_R As Decimal    ' 'Коэф, сопротивления трения 

    Public OUT_index As Integer, OUT_name As String, OUT_Acad As String            'отладка
    Public OUT_aaa As Integer, OUT_bbb As Integer, OUT_ddd As Integer, OUT_tip As Byte

    '' Переменные для расчетов
    Private iocb() As Short
    Public Find_tips As Byte = 2 'Переменная отвечающая за то какие воздуховоды вставлять 
    '0-круглые(стартовая); 1-прямоугольные; 2-все подряд

    Private Find_sidea As Short = 0

    ''' <summary>
    ''' Held True while code itself changes the ComboBox1 selection, so the SelectedIndexChanged
    ''' handler does not run a second calculation.
    ''' </summary>
    Private eto_podbor As Boolean = False


    ''' <summary>
    ''' iopp1 maps List_neisp item indices to Vozd_DT rows, and iopp2 does the same for List_isp.
    ''' </summary>
    Private iopp1(0), iopp2(0) As Short

#Region "Создание переменных"
    ''' <summary>
    ''' Primary keys on the size value, the duct label and the setting name are what make the
    ''' Rows.Find calls elsewhere work.
    ''' </summary>
    Private Sub CreateDBASE()
        If DB_Status Then Exit Sub
        DB_Status = True

        Dim pk(0) As DataColumn

        'типоразмеры 
        Tips_DT.Columns.Add("Тип", GetType(System.Int16))
        Tips_DT.Columns.Add("Исп", GetType(System.Boolean))

        pk(0) = Tips_DT.Columns("Тип")
        Tips_DT.PrimaryKey = pk

        'воздуховоды
        Vozd_DT.Columns.Add("u", GetType(String))
        Vozd_DT.Columns.Add("a", GetType(System.Int64))
        Vozd_DT.Columns.Add("b", GetType(System.Int64))
        Vozd_DT.Columns.Add("s", GetType(System.Int64))
        Vozd_DT.Columns.Add("d", GetType(System.Int64))
        Vozd_DT.Columns.Add("u_1", GetType(System.Boolean))
        Vozd_DT.Columns.Add("u_2", GetType(System.Boolean))

        pk(0) = Vozd_DT.Columns("u")
        Vozd_DT.PrimaryKey = pk

        'Настройки
        Set_DT.Columns.Add("Имя", GetType(String))
        Set_DT.Columns.Add("Значение", GetType(System.Int64))

        pk(0) = Set_DT.Columns("Имя")
        Set_DT.PrimaryKey = pk

        'добавление таблиц в DataSet 
        dSet.Tables.Add(Tips_DT)
        dSet.Tables.Add(Vozd_DT)
        dSet.Tables.Add(Set_DT)

        ' Marks the empty schema as unchanged, so no row or column states are pending before the
        ' first load.
        dSet.AcceptChanges()
    End Sub

    ''' <summary>
    ''' Refills the size table with 20 standard diameters, all enabled.
    ''' </summary>
    Private Sub DefoultTips()

        Tips_DT.Clear()
        Dim row As DataRow

        row = Tips_DT.NewRow() : row("Исп") = True : row("Тип") = 100 : Tips_DT.Rows.Add(row)
        row = Tips_DT.NewRow() : row("Исп") = True : row("Тип") = 125 : Tips_DT.Rows.Add(row)
        row = Tips_DT.NewRow() : row("Исп") = True : row("Тип") = 140 : Tips_DT.Rows.Add(row)
        row = Tips_DT.NewRow() : row("Исп") = True : row("Тип") = 160 : Tips_DT.Rows.Add(row)
        row = Tips_DT.NewRow() : row("Исп") = True : row("Тип") = 180 : Tips_DT.Rows.Add(row)
        row = Tips_DT.NewRow() : row("Исп") = True : row("Тип") = 200 : Tips_DT.Rows.Add(row)
        row = Tips_DT.NewRow() : row("Исп") = True : row("Тип") = 224 : Tips_DT.Rows.Add(row)
        row = Tips_DT.NewRow() : row("Исп") = True : row("Тип") = 250 : Tips_DT.Rows.Add(row)
        row = Tips_DT.NewRow() : row("Исп") = True : row("Тип") = 280 : Tips_DT.Rows.Add(row)
        row = Tips_DT.NewRow() : row("Исп") = True : row("Тип") = 315 : Tips_DT.Rows.Add(row)
        row = Tips_DT.NewRow() : row("Исп") = True : row("Тип") = 355 : Tips_DT.Rows.Add(row)
        row = Tips_DT.NewRow() : row("Исп") = True : row("Тип") = 400 : Tips_DT.Rows.Add(row)
        row = Tips_DT.NewRow() : row("Исп") = True : row("Тип") = 450 : Tips_DT.Rows.Add(row)
        row = Tips_DT.NewRow() : row("Исп") = True : row("Тип") = 500 : Tips_DT.Rows.Add(row)
        row = Tips_DT.NewRow() : row("Исп") = True : row("Тип") = 560 : Tips_DT.Rows.Add(row)
        row = Tips_DT.NewRow() : row("Исп") = True : row("Тип") = 630 : Tips_DT.Rows.Add(row)
        row = Tips_DT.NewRow() : row("Исп") = True : row("Тип") = 710 : Tips_DT.Rows.Add(row)
        row = Tips_DT.NewRow() : row("Исп") = True : row("Тип") = 800 : Tips_DT.Rows.Add(row)
        row = Tips_DT.NewRow() : row("Исп") = True : row("Тип") = 900 : Tips_DT.Rows.Add(row)
        row = Tips_DT.NewRow() : row("Исп") = True : row("Тип") = 1000 : Tips_DT.Rows.Add(row)

        ' Sorts only DefaultView by the primary key. Rows keeps its insertion order, and all index
        ' lookups in this class go through Rows.
        Tips_DT.DefaultView.ApplyDefaultSort = True
    End Sub

    ''' <summary>
    ''' Sorts the sizes ascending in place, then rebuilds every duct row. n sizes give n round rows
    ''' at indices 0..n-1, followed by n(n+1)/2 rectangular rows. The default 20 sizes give 20 + 210
    ''' = 230 rows. Every u_1 and u_2 flag is reset to True.
    ''' </summary>
    Private Sub DefoultVozd()
        Dim rowin As DataRow

        Dim i, j, sort1b, sort2b, sort1, sort2 As Int16

        sort2b = Tips_DT.Rows.Count - 1

        For j = 0 To sort2b
            For i = j To sort2b
                ' Each row j is compared with every later row. Whenever a later row is smaller,
                ' the values are swapped, so row j ends up holding the smallest remaining size.
                If Tips_DT.Rows(j)("Тип") > Tips_DT.Rows(i)("Тип") Then
                    sort1b = Tips_DT.Rows(i)("Тип")
                    sort1 = Tips_DT.Rows(j)("Тип")
                    ' Тип is the primary key, so writing sort1 into row i while row j still holds
                    ' that value would break uniqueness. The placeholder values 1 and 2 clear the
                    ' clash before the real values are written.
                    Tips_DT.Rows(i)("Тип") = 2
                    Tips_DT.Rows(j)("Тип") = 1
                    Tips_DT.Rows(i)("Тип") = sort1
                    Tips_DT.Rows(j)("Тип") = sort1b

                    ' The enabled flag is swapped as well, so it stays with its size.
                    Dim udbool As Boolean
                    udbool = Tips_DT.Rows(i)("Исп")
                    Tips_DT.Rows(i)("Исп") = Tips_DT.Rows(j)("Исп")
                    Tips_DT.Rows(j)("Исп") = udbool
                End If
            Next : Next


        Vozd_DT.Clear()

        i = sort2b

        For Q As Int16 = 0 To sort2b

            rowin = Vozd_DT.NewRow()
            rowin("u") = "   Ø " & Tips_DT.Rows(Q)("Тип")
            ' a and b both point to the same size index, so a round row looks like a square in the
            ' lookups that read sides.
            rowin("a") = Q                                   'счетчик 0
            rowin("b") = Q                                    'счетчик 0
            ' Area in mm², stored as Int64. For example, 100 gives 7853.98, stored as 7854.
            rowin("s") = pi * (Tips_DT.Rows(Q)("Тип")) ^ 2 / 4
            rowin("d") = Tips_DT.Rows(Q)("Тип")
            rowin("u_1") = True
            rowin("u_2") = True

            Vozd_DT.Rows.Add(rowin)
        Next
        For sort1 = 0 To sort2b
            ' sort2 starts at sort1, so each pair appears once with a ≤ b. There is a 100 x 125
            ' row but no 125 x 100 row.
            For sort2 = sort1 To sort2b
                i += 1
                rowin = Vozd_DT.NewRow()
                rowin("u") = Tips_DT.Rows(sort1)("Тип") & " x " & Tips_DT.Rows(sort2)("Тип")
                rowin("a") = sort1                                   'счетчик 0
                rowin("b") = sort2                                    'счетчик 0
                ' Section in mm², for example 200 x 400 gives 80000.
                rowin("s") = Tips_DT.Rows(sort1)("Тип") * Tips_DT.Rows(sort2)("Тип")
                ' Equivalent diameter 2ab/(a+b). For 200 x 400 this is 160000/600 = 266.67, stored
                ' as 267.
                rowin("d") = 2 * Tips_DT.Rows(sort1)("Тип") * Tips_DT.Rows(sort2)("Тип") / (Tips_DT.Rows(sort1)("Тип") + Tips_DT.Rows(sort2)("Тип"))
                rowin("u_1") = True
                rowin("u_2") = True

                Vozd_DT.Rows.Add(rowin)
            Next
        Next
    End Sub

    ''' <summary>
    ''' Ods is a Tips_DT row index. That size divided by 100 is the largest b/a ratio allowed for
    ''' rectangular ducts; the default is the index of 630, giving 6.3.
    ''' </summary>
    Private Sub DefoultSettings()
        Set_DT.Clear()

        Dim rowin As DataRow
        rowin = Set_DT.NewRow() : rowin("Имя") = "Ods" : rowin("Значение") = find630() : Set_DT.Rows.Add(rowin)
        ' 3 is the code savepvv writes when both Check_krug and Check_pram are checked.
        rowin = Set_DT.NewRow() : rowin("Имя") = "Ts" : rowin("Значение") = 3 : Set_DT.Rows.Add(rowin)

    End Sub

    ''' <summary>
    ''' Returns the row index of size 630, or 0 if there is no such row. It also serves as the upper
    ''' bound for Ods.
    ''' </summary>
    Private Function find630() As Int16
        Dim Def As Int16
        For sort1 As Int16 = 0 To Tips_DT.Rows.Count - 1
            If Tips_DT.Rows(sort1)("Тип") = 630 Then
                Def = sort1
                Exit For
            End If
        Next
        Return Def
    End Function

    ''' <summary>
    ''' The order matters. u_1 must be computed before the lists are filled and before poisk_init
    ''' reads the flags, and TestFindTips rebuilds ComboBox1 afterwards. A missing or unreadable
    ''' file makes ReadXml throw, and Starting catches that.
    ''' </summary>
    Private Sub Loadpvv()
        dSet.Clear()


        dSet.ReadXml(dir & "\vv.xml")

        Zapolnenie_ch_li_box_tiporazmerov()

        Sozdanie_perechnya_rezreshennih()

        Zapolnenie_li_box_rezreshennih()

        poisk_init()

        TestFindTips()

        clear_vv()
    End Sub

    ''' <summary>
    ''' Lists the allowed ducts in the range chosen by Find_tips. Round rows are 0..n-1 and
    ''' rectangular rows follow them; iocb records which row each combo item came from.
    ''' </summary>
    Private Sub create_vvs()

        ' Sized to all rows, which is enough for any of the three ranges.
        ReDim iocb(Vozd_DT.Rows.Count - 1)
        Dim nach, kon As Int16

        Select Case Find_tips
            Case 0 ' 0-круглые(стартовая); 1-прямоугольные; 2-все подряд

                nach = 0
                kon = Tips_DT.Rows.Count - 1

            Case 1
                nach = Tips_DT.Rows.Count
                kon = Vozd_DT.Rows.Count - 1

            Case 2
                nach = 0
                kon = Vozd_DT.Rows.Count - 1

        End Select

        ComboBox1.Items.Clear()


        For sort1 As Int16 = nach To kon
            If Vozd_DT.Rows(sort1)("u_1") = True And Vozd_DT.Rows(sort1)("u_2") = True Then
                ComboBox1.Items.Add(Vozd_DT.Rows(sort1)("u"))
                iocb(ComboBox1.Items.Count - 1) = sort1
            End If
        Next

        ComboBox2.Items.Clear()
        ' Roughness choices are written with a comma decimal. TestText parses them with CDec first
        ' and falls back to Val after swapping the comma for a dot.
        ComboBox2.Items.Add("0,1") : ComboBox2.Items.Add("1") : ComboBox2.Items.Add("1,5") : ComboBox2.Items.Add("4") : ComboBox2.Items.Add("10") 'коэфициенты шероховатости
        ComboBox2.SelectedIndex = 0

    End Sub

    ''' <summary>
    ''' Rebuilds the search arrays from the current flags, so it must run after u_1 or u_2 change
    ''' and after rows are regenerated.
    ''' </summary>
    Private Sub poisk_init()

        ReDim poisk_s(Vozd_DT.Rows.Count - 1)
        ReDim poisk_d(Vozd_DT.Rows.Count - 1)
        ReDim poisk_db(Vozd_DT.Rows.Count - 1)

        For D1 As Short = 0 To Vozd_DT.Rows.Count - 1
            poisk_s(D1) = 0
            poisk_d(D1) = 0
            poisk_db(D1) = 0
        Next

        For D1 As Short = 0 To Vozd_DT.Rows.Count - 1
            If Vozd_DT.Rows(D1)("u_1") = True And Vozd_DT.Rows(D1)("u_2") = True Then
                poisk_s(D1) = Vozd_DT.Rows(D1)("s")
                ' Side values are looked up through the a and b indexes into Tips_DT, not read
                ' from the label.
                poisk_d(D1) = Tips_DT.Rows(Vozd_DT.Rows(D1)("a"))("Тип")
                poisk_db(D1) = Tips_DT.Rows(Vozd_DT.Rows(D1)("b"))("Тип")
            End If
        Next

    End Sub


    ''' <summary>
    ''' If loading fails, defaults are generated, written to vv.xml and loaded again, and the user
    ''' is told the table was recreated.
    ''' </summary>
    Public Sub Starting()

        CreateDBASE()

        Try
            Loadpvv()
        Catch ex As Exception
            DefoultTips()
            DefoultVozd()
            DefoultSettings()
            dSet.WriteXml(dir & "\vv.xml")

            Loadpvv()
            MsgBox("Таблица создана поновой!")
        End Try

    End Sub
#End Region

#Region "Процедуры взаимодействия с пользователем"
    Private Sub podb_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles podbor.Click
        ' Mode 1 searches automatically for the smallest fitting duct.
        TestText() : Calculate(1) : ShowText()
    End Sub

    ''' <summary>
    ''' Skipped while eto_podbor is True, so only a user's pick triggers a mode 2 calculation.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        If eto_podbor = False Then
            TestText()
            Calculate(2)
            ShowText()
        End If


    End Sub

    ''' <summary>
    ''' Acts only when the form can take focus, so checked-state changes made while it cannot do not
    ''' rebuild the list.
    ''' </summary>
    Private Sub CheckFindTips(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles krug.CheckedChanged
        If Me.CanFocus = True Then
            TestFindTips()
            clear_vv()
        End If
    End Sub

    Private Sub KPR(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles g.KeyPress, t.KeyPress, vmax.KeyPress, onum.KeyPress, ComboBox2.KeyPress
        ' Each control's Tag holds the characters it accepts, and Backspace and Enter always pass.
        ' Any key press clears the outputs, because they no longer match the inputs.
        If sender.Tag.ToString.Contains(e.KeyChar.ToString) Or (e.KeyChar = ControlChars.Back Or e.KeyChar = ControlChars.Cr) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
        clear_vv()

    End Sub

    Private Sub Decimaler(ByVal sender As Object, ByVal e As System.EventArgs) Handles g.Leave, t.Leave, vmax.Leave, onum.Leave, ComboBox2.Leave
        Try
            ' CDec follows the current culture. If it fails, commas become dots and Val reads the
            ' leading number, so "1,5" gives 1.5 and text with no number gives 0.
            sender.text = CDec(sender.text)
        Catch ex As System.Exception
            sender.text = CDec(Val(sender.text.Replace(",", ".")))

        End Try
    End Sub

    Private Sub clear_vv()
        srasch.Text = "0" : p.Text = "0" : nu.Text = "0" : s.Text = "0" : v.Text = "0" : d.Text = "0" : z.Text = "0" : ru.Text = "0"
    End Sub

#End Region

#Region "Вычисление "

    Public Sub Findkrug()
        ' Setting Checked fires CheckFindTips only if the value changes. The explicit call
        ' rebuilds the list either way.
        krug.Checked = True
        TestFindTips()
    End Sub

    Public Sub FindPryamoug()
        pryam.Checked = True
        TestFindTips()
    End Sub

    ''' <summary>
    ''' Entry point for callers that set the IN_ fields directly. The inputs are clamped the same
    ''' way as in TestText. Index -1 runs the automatic search; any other value selects that
    ''' ComboBox1 item and calculates for it. Findside requires a rectangular side of that size, or
    ''' 0 for any side.
    ''' </summary>
    Public Sub Calculate_IN(ByVal index As Int16, ByVal Findside As Int16)

        Find_sidea = Findside

        OUT_MaxV = IN_MaxV : If OUT_MaxV < 0.01 Then OUT_MaxV = 0.01
        If OUT_MaxV > 15 Then OUT_MaxV = 15

        OUT_G = IN_G
        ' The flow cap depends on the clamped velocity and the largest allowed section, which
        ' guarantees the search a duct that fits. For example, 5 m/s and 1000 x 1000 gives
        ' 5·1000000·0.0036 = 18000 m³/h.
        OUT_MaxG = maxmax_g(OUT_MaxV)
        If OUT_G < 0 Then OUT_G = 0
        If OUT_G > OUT_MaxG Then OUT_G = OUT_MaxG

        OUT_T = IN_T : If OUT_T < -120 Then OUT_T = -120
        If OUT_T > 120 Then OUT_T = 120

        OUT_H = IN_H : If OUT_H < 0 Then OUT_H = 0
        If OUT_H > 5000 Then OUT_H = 5000

        OUT_kSh = IN_kSh : If OUT_kSh < 0.1 Then OUT_kSh = 0.1
        If OUT_kSh > 15 Then OUT_kSh = 15

        Select Case index

            Case -1
                Calculate(1)

            Case Else
                ' The flag stops the handler from calculating while the selection is set;
                ' Calculate(2) then runs once here.
                eto_podbor = True
                ComboBox1.SelectedIndex = index
                eto_podbor = False
                Calculate(2)
        End Select
    End Sub

    Private Sub TestFindTips()
        ' In a single-line If, create_vvs runs only when the box is checked. If neither box is
        ' checked, Find_tips keeps its old value.
        If krug.Checked Then Find_tips = 0 : create_vvs()
        If pryam.Checked Then Find_tips = 1 : create_vvs()
    End Sub

    ''' <summary>
    ''' Each field is parsed with CDec, or with Val after comma-to-dot replacement. The fields are
    ''' then clamped: velocity 0.01..15, flow 0..OUT_MaxG, temperature -120..120, altitude 0..5000,
    ''' roughness 0.1..15. Any corrected value is written back to its box.
    ''' </summary>
    Private Sub TestText()
        eto_podbor = True

        Try
            ' CInt rounds, so "1500,7" becomes 1501 under a comma culture.
            IN_G = CInt(CDec(g.Text))
        Catch
            IN_G = Val(g.Text)
            g.Text = IN_G
        End Try

        Try
            IN_MaxV = CSng(CDec(vmax.Text))
        Catch
            IN_MaxV = Val(vmax.Text.Replace(",", "."))
            vmax.Text = IN_MaxV
        End Try

        Try
            IN_T = CSng(CDec(t.Text))
        Catch
            IN_T = Val(t.Text.Replace(",", "."))
            t.Text = IN_T
        End Try

        Try
            IN_H = CInt(CDec(onum.Text))
        Catch
            IN_H = Val(onum.Text)
            onum.Text = IN_H
        End Try

        Try
            IN_kSh = CSng(CDec(ComboBox2.Text))
        Catch
            IN_kSh = Val(ComboBox2.Text.Replace(",", "."))
            ComboBox2.Text = IN_kSh
        End Try


        ' Velocity is clamped first because the flow cap computed from it comes next.
        OUT_MaxV = IN_MaxV : If OUT_MaxV < 0.01 Then OUT_MaxV = 0.01 : vmax.Text = OUT_MaxV
        If OUT_MaxV > 15 Then OUT_MaxV = 15 : vmax.Text = OUT_MaxV

        OUT_G = IN_G
        OUT_MaxG = maxmax_g(OUT_MaxV)
        If OUT_G < 0 Then OUT_G = 0 : g.Text = OUT_G
        If OUT_G > OUT_MaxG Then OUT_G = OUT_MaxG : g.Text = OUT_G

        OUT_T = IN_T : If OUT_T < -120 Then OUT_T = -120 : t.Text = OUT_T
        If OUT_T > 120 Then OUT_T = 120 : t.Text = OUT_T

        OUT_H = IN_H : If OUT_H < 0 Then OUT_H = 0 : onum.Text = OUT_H
        If OUT_H > 5000 Then OUT_H = 5000 : onum.Text = OUT_H

        OUT_kSh = IN_kSh : If OUT_kSh < 0.1 Then OUT_kSh = 0.1 : ComboBox2.Text = OUT_kSh
        If OUT_kSh > 15 Then OUT_kSh = 15 : ComboBox2.Text = OUT_kSh

        eto_podbor = False


    End Sub

    ' Mode = 1 -Подбор по готовому расходу
    ' Mode = 2 -автоматический по выбранному в comboBox1
    Private Sub Calculate(ByVal mode As Byte)

        '********************* Расчёт вторичных величин ************************
        OUT_Sisk = Round((OUT_G / 3600) / OUT_MaxV * 1000000.0) 'Искомое сечение               мм2
        ' The required section is flow in m³/s divided by the velocity limit, in mm²: 1800 m³/h at
        ' 5 m/s gives 0.5/5 = 0.1 m², or 100000 mm². Density is pressure over R·T, with the
        ' pressure falling exponentially with altitude. At 0 m and 20 °C it is 104140/84510 ≈
        ' 1.232 kg/m³.
        OUT_RO = (97000 * E ^ (-9.8 * OUT_H / (288.2835650628336 * (273.15 + OUT_T))) * 1.07 + 350) / (288.2835650628336 * (273.15 + OUT_T)) 'kilogram/(meter∧3) 'Плотность воздуха               кг/м3
        ' Dynamic viscosity from a Sutherland-type formula, divided by density. The result is kept
        ' scaled by 10⁶: at 20 °C it is about 18.09/1.232 ≈ 14.69, meaning 14.69·10⁻⁶ m²/s.
        OUT_NU = 17.12 * (384 / (OUT_T + 273 + 111)) * ((OUT_T + 273) / 273) ^ 1.5 / OUT_RO  'Кинематическая вязкость       м2/сек m2/sek

        ' Rounding goes through Decimal, so the displayed values have three decimals.
        OUT_RO = CSng(Decimal.Round(CDec(OUT_RO), 3))
        OUT_NU = CSng(Decimal.Round(CDec(OUT_NU), 3))

        'Поиск воздуховода
        OUT_index = -1


        ' Mode 1 takes the first allowed row in the range whose section is at least OUT_Sisk.
        ' Round rows are in ascending order. Rectangular rows are ordered by a, then b, so for
        ' 50000 mm² the 100 x 500 duct is found before the 200 x 250 duct of equal section.
        Select Case mode

            Case 1
                Select Case Find_tips

                    Case 0 ' 0-круглые(стартовая); 1-прямоугольные; 2-все подряд
                        Dim nach, kon As Short
                        nach = 0
                        kon = Tips_DT.Rows.Count - 1

                        For sort1 As Short = nach To kon
                            If poisk_s(sort1) >= OUT_Sisk Then
                                OUT_index = sort1
                                Exit For
                            End If
                        Next


                    Case 1
                        Dim nach, kon As Short
                        nach = Tips_DT.Rows.Count
                        kon = Vozd_DT.Rows.Count - 1

                        For sort1 As Short = nach To kon
                            If poisk_s(sort1) >= OUT_Sisk Then
                                ' A rectangular row matches when either of its sides equals the
                                ' requested size.
                                If Find_sidea = 0 Then
                                    OUT_index = sort1
                                    Exit For
                                Else
                                    If poisk_d(sort1) = Find_sidea Then
                                        OUT_index = sort1
                                        Exit For
                                    End If
                                    If poisk_db(sort1) = Find_sidea Then
                                        OUT_index = sort1
                                        Exit For
                                    End If
                                End If
                            End If
                        Next
                        ' No duct with that side is large enough, so the search is run again for either side.
                        If OUT_index = -1 And Find_sidea <> 0 Then Find_sidea = 0 : Calculate(mode) : Exit Sub

                    Case 2
                        Dim nach, kon As Short
                        nach = 0
                        kon = Vozd_DT.Rows.Count - 1

                        For sort1 As Short = nach To kon
                            If poisk_s(sort1) >= OUT_Sisk Then
                                OUT_index = sort1
                                Exit For
                            End If
                        Next
                End Select

                eto_podbor = True
                ' The chosen row is shown in ComboBox1 by looking up its label, and the flag
                ' suppresses the handler.
                ComboBox1.SelectedIndex = ComboBox1.Items.IndexOf(Vozd_DT.Rows(OUT_index)("u"))
                eto_podbor = False


            Case 2
                ' Mode 2 uses the typed or selected label's item index and maps it to its row
                ' through iocb.
                OUT_index = iocb(ComboBox1.Items.IndexOf(ComboBox1.Text))
        End Select


        OUT_S = Vozd_DT.Rows(OUT_index)("s")

        ' Flow over section: 1800 m³/h through 100000 mm² gives 0.5/0.1 = 5 m/s.
        OUT_V = OUT_G / 3600 / (OUT_S / 1000000.0)                                   '344   m/sek
        OUT_V = CSng(Decimal.Round(CDec(OUT_V), 2))

        OUT_DE = Vozd_DT.Rows(OUT_index)("d")

        ' Dynamic pressure ρv²/2. With 1.232 kg/m³ and 5 m/s this is 15.4 Pa.
        OUT_Z = OUT_RO * OUT_V ^ 2 / 2  '344 Па
        OUT_Z = CSng(Decimal.Round(CDec(OUT_Z), 2))

        Try
            ' Friction loss per metre is the factor 0.11(k/d + 68/Re)^0.25, divided by the
            ' diameter in metres, times the dynamic pressure. Re is written as 0.0354·G/(d_cm·ν),
            ' which equals 4G/(3600·π·d·ν) with d in metres. Any exception here, such as a zero
            ' diameter, makes the result 0.
            OUT_R = 0.11 * (OUT_kSh / OUT_DE + 68 / (0.0354 * OUT_G / (OUT_DE / 10 * (OUT_NU / 1000000.0F)))) ^ 0.25 / (OUT_DE / 1000) * OUT_Z
        Catch ex As Exception
            OUT_R = 0
        End Try
        OUT_R = Decimal.Round(OUT_R, 2)

        '*********   Работа с листом выбранных и невыбранных ******************** 

        OUT_name = Vozd_DT.Rows(OUT_index)("u")
        ' Side sizes come through the a and b indexes; for round rows both equal the diameter.
        OUT_aaa = Tips_DT.Rows(Vozd_DT.Rows(OUT_index)("a"))("Тип")
        OUT_bbb = Tips_DT.Rows(Vozd_DT.Rows(OUT_index)("b"))("Тип")
        OUT_ddd = Vozd_DT.Rows(OUT_index)("d")
        OUT_tip = Find_tips
        Try
            ' Builds a two-line label text. Round rows show %%c and the diameter, rectangular rows
            ' show their label, and both add the flow as "L" and the velocity, for example
            ' "%%c250" and then "L1800 (v=10,19м/с)".
            Select Case OUT_index
                Case 0 To Tips_DT.Rows.Count - 1
                    OUT_Acad = "%%c" & Vozd_DT.Rows(OUT_index)("d") & ControlChars.NewLine & "L" & OUT_G & " (v=" & OUT_V & "м/с)"
                Case Tips_DT.Rows.Count To Vozd_DT.Rows.Count - 1
                    OUT_Acad = OUT_name & ControlChars.NewLine & "L" & OUT_G & " (v=" & OUT_V & "м/с)"
            End Select

        Catch ex As Exception
            OUT_Acad = "Данные отсутствуют"
        End Try

    End Sub

    Private Sub ShowText()
        srasch.Text = OUT_Sisk
        s.Text = OUT_S
        v.Text = OUT_V
        z.Text = OUT_Z
        p.Text = OUT_RO
        nu.Text = OUT_NU
        d.Text = OUT_DE
        ru.Text = OUT_R
    End Sub


    ''' <summary>
    ''' Counts allowed rows in the current Find_tips range, using the same range rule as create_vvs.
    ''' </summary>
    Private Function kol_voz() As Short
        Dim nach, kon As Short
        Dim telo As Short = 0
        Select Case Find_tips
            Case 0 ' 0-круглые(стартовая); 1-прямоугольые; 2-все подряд


                nach = 0
                kon = Tips_DT.Rows.Count - 1

            Case 1
                nach = Tips_DT.Rows.Count
                kon = Vozd_DT.Rows.Count - 1

            Case 2
                nach = 0
                kon = Vozd_DT.Rows.Count - 1


        End Select

        For sort1 As Short = nach To kon
            If Vozd_DT.Rows(sort1)("u_1") = True And Vozd_DT.Rows(sort1)("u_2") = True Then
                telo += 1
            End If
        Next
        Return telo
    End Function

    ''' <summary>
    ''' Largest allowed section in the range. It returns 0 when nothing is allowed, which makes
    ''' maxmax_g, and so the flow cap, 0.
    ''' </summary>
    Private Function max_s() As Int64
        Dim nach, kon As Short
        Dim telo As Int64 = 0
        Select Case Find_tips
            Case 0 ' 0-круглые(стартовая); 1-прямоугольые; 2-все подряд


                nach = 0
                kon = Tips_DT.Rows.Count - 1

            Case 1
                nach = Tips_DT.Rows.Count
                kon = Vozd_DT.Rows.Count - 1

            Case 2
                nach = 0
                kon = Vozd_DT.Rows.Count - 1


        End Select

        For sort1 As Short = nach To kon
            If Vozd_DT.Rows(sort1)("u_1") = True And Vozd_DT.Rows(sort1)("u_2") = True Then
                If Vozd_DT.Rows(sort1)("s") >= telo Then telo = Vozd_DT.Rows(sort1)("s")
            End If
        Next
        Return telo
    End Function

    ''' <summary>
    ''' Smallest allowed section in the range, or 0 if none. It scans down from the last row in the
    ''' range.
    ''' </summary>
    Private Function min_s() As Int64
        Dim nach, kon As Short
        Dim telo As Int64
        Select Case Find_tips
            Case 0 ' 0-круглые(стартовая); 1-прямоугольые; 2-все подряд


                nach = 0
                kon = Tips_DT.Rows.Count - 1

            Case 1
                nach = Tips_DT.Rows.Count
                kon = Vozd_DT.Rows.Count - 1

            Case 2
                nach = 0
                kon = Vozd_DT.Rows.Count - 1


        End Select
        ' The start value is the last row's section plus one. The last row is the largest diameter
        ' or max x max, so no row in the range reaches this value, and it stays unchanged only if
        ' nothing is allowed.
        telo = Vozd_DT.Rows(kon)("s") + 1
        For sort1 As Short = kon To nach Step -1
            If Vozd_DT.Rows(sort1)("u_1") = True And Vozd_DT.Rows(sort1)("u_2") = True Then
                If Vozd_DT.Rows(sort1)("s") <= telo Then telo = Vozd_DT.Rows(sort1)("s")
            End If
        Next
        If telo = Vozd_DT.Rows(kon)("s") + 1 Then telo = 0
        Return telo

    End Function

    Function maxmax_g(ByVal mv As Single) As Integer 'расчет максимально допустимого расхода
        ' v·s·10⁻⁶ m²/mm²·3600 s/h gives m³/h, truncated by Fix. For example, 5 m/s and 80000 mm²
        ' gives 1440.
        Return Fix(mv * max_s() * 0.0036)
    End Function

    ''' <summary>
    ''' Linear interpolation for X3 between (X1,Y1) and (X2,Y2), rounded to three decimals: (10, 20,
    ''' 0, 10, 5) gives 15. X1 = X2 divides by zero.
    ''' </summary>
    Private Function IntY3(ByVal Y1 As Decimal, ByVal Y2 As Decimal, ByVal X1 As Decimal, ByVal X2 As Decimal, ByVal X3 As Decimal) As Decimal
        Dim temp As Decimal
        temp = ((Y2 - Y1) / (X2 - X1)) * (X3 - X1) + Y1
        temp = Decimal.Round(temp, 3)
        Return temp
    End Function

    ''' <summary>
    ''' Clamps Ods to the range 0 to the index of 630. u_1 is then set True only when both sides'
    ''' sizes are enabled and b/a stays within the limit. With a limit of 630, 100 x 630 (6.3)
    ''' passes and 100 x 710 (7.1) does not. Round rows have a ratio of 1.
    ''' </summary>
    Private Sub Sozdanie_perechnya_rezreshennih()

        If Set_DT.Rows.Find("Ods")("Значение") < 0 Then Set_DT.Rows.Find("Ods")("Значение") = 0
        Dim def As Int16 = find630()
        If Set_DT.Rows.Find("Ods")("Значение") > def Then Set_DT.Rows.Find("Ods")("Значение") = def

        ' Displays the ratio limit, for example 6.3.
        ogran.Text = CStr(Tips_DT.Rows(Set_DT.Rows.Find("Ods")("Значение"))("Тип") / 100) 'В виде строки

        Dim temp1 As Int16 = 0    'счетчик проверок 

        For sort1 As Short = 0 To Vozd_DT.Rows.Count - 1
            If Tips_DT.Rows(Vozd_DT.Rows(sort1)("a"))("Исп") And Tips_DT.Rows(Vozd_DT.Rows(sort1)("b"))("Исп") Then temp1 += 1
            If (Tips_DT.Rows(Vozd_DT.Rows(sort1)("b"))("Тип") / Tips_DT.Rows(Vozd_DT.Rows(sort1)("a"))("Тип")) <= (Tips_DT.Rows(Set_DT.Rows.Find("Ods")("Значение"))("Тип") / 100) Then temp1 += 1

            Vozd_DT.Rows(sort1)("u_1") = False
            If temp1 = 2 Then Vozd_DT.Rows(sort1)("u_1") = True
            temp1 = 0
        Next

    End Sub

    ''' <summary>
    ''' Rows with u_1 False appear in neither list. Rows with u_1 True go to List_isp or List_neisp
    ''' by u_2. The save button is shown after each refill and hidden by Zapis_Click.
    ''' </summary>
    Private Sub Zapolnenie_li_box_rezreshennih()

        zapisat.Visible = True

        ReDim iopp1(Vozd_DT.Rows.Count - 1) : ReDim iopp2(Vozd_DT.Rows.Count - 1)

        List_neisp.BeginUpdate()
        List_neisp.Items.Clear()
        List_isp.BeginUpdate()
        List_isp.Items.Clear()

        For sort1 As Short = 0 To Vozd_DT.Rows.Count - 1

            Select Case Vozd_DT.Rows(sort1)("u_1")

                Case True
                    Select Case Vozd_DT.Rows(sort1)("u_2")

                        Case True

                            List_isp.Items.Add(Vozd_DT.Rows(sort1)("u"))
                            iopp2(List_isp.Items.Count - 1) = sort1

                        Case False

                            List_neisp.Items.Add(Vozd_DT.Rows(sort1)("u"))
                            iopp1(List_neisp.Items.Count - 1) = sort1

                    End Select

                Case False
            End Select

        Next

        List_neisp.EndUpdate()
        List_isp.EndUpdate()
    End Sub

    Private Sub Zapolnenie_ch_li_box_tiporazmerov()
        tiporazmer.BeginUpdate()
        tiporazmer.Items.Clear()

        For sort1 As Short = 0 To Tips_DT.Rows.Count - 1
            ' The items are the size values themselves, which is what clb_to_varTIP uses for its
            ' primary-key Find.
            tiporazmer.Items.Add(Tips_DT.Rows(sort1)("Тип"), Tips_DT.Rows(sort1)("Исп"))
        Next

        tiporazmer.EndUpdate()

    End Sub

    ''' <summary>
    ''' Clears every enabled flag, then sets it again for each checked item, found by its size
    ''' value.
    ''' </summary>
    Private Sub clb_to_varTIP()

        For D1 As Short = 0 To Tips_DT.Rows.Count - 1
            Tips_DT.Rows(D1)("Исп") = False
        Next

        For Each X In tiporazmer.CheckedIndices

            Tips_DT.Rows.Find(tiporazmer.Items(CInt(X)))("Исп") = True
        Next
    End Sub

    Private Sub varTIP_to_clb()
        ' Relies on the checked list items being in the same order as the Tips_DT rows.
        For sort1 As Short = 0 To Tips_DT.Rows.Count - 1
            Select Case Tips_DT.Rows(sort1)("Исп")
                Case True
                    tiporazmer.SetItemCheckState(sort1, CheckState.Checked)
                Case False
                    tiporazmer.SetItemCheckState(sort1, CheckState.Unchecked)
            End Select
        Next
    End Sub

#End Region

#Region "Страннийкоды"


    Private Sub Check_krug_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Check_krug.CheckedChanged

    End Sub

    Private Sub Check_pram_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Check_pram.CheckedChanged

    End Sub

    ''' <summary>
    ''' Moves the selected rows into the used list. iopp1 translates the list indices into rows, and
    ''' the lists are refilled.
    ''' </summary>
    Private Sub sel_isp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sel_isp.Click
        For Each X In List_neisp.SelectedIndices

            Vozd_DT.Rows(iopp1(X))("u_2") = True

        Next
        Zapolnenie_li_box_rezreshennih()
    End Sub

    ''' <summary>
    ''' Moves the selected rows out of the used list, through iopp2.
    ''' </summary>
    Private Sub sel_neisp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sel_neisp.Click
        For Each X In List_isp.SelectedIndices

            Vozd_DT.Rows(iopp2(X))("u_2") = False

        Next
        Zapolnenie_li_box_rezreshennih()
    End Sub

    ''' <summary>
    ''' Marks every row currently in the unused list as used.
    ''' </summary>
    Private Sub all_isp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles all_isp.Click

        For X As Short = 0 To List_neisp.Items.Count - 1

            Vozd_DT.Rows(iopp1(X))("u_2") = True

        Next
        Zapolnenie_li_box_rezreshennih()
    End Sub

    ''' <summary>
    ''' Marks every row currently in the used list as unused.
    ''' </summary>
    Private Sub all_neisp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles all_neisp.Click

        For X As Short = 0 To List_isp.Items.Count - 1
            Vozd_DT.Rows(iopp2(X))("u_2") = False
        Next
        Zapolnenie_li_box_rezreshennih()
    End Sub


    ''' <summary>
    ''' A size's check state changes which duct rows pass u_1, so the allowed set and both lists are
    ''' recomputed.
    ''' </summary>
    Private Sub tiporazmer_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tiporazmer.SelectedIndexChanged
        clb_to_varTIP()
        Sozdanie_perechnya_rezreshennih()
        Zapolnenie_li_box_rezreshennih()
    End Sub

    ''' <summary>
    ''' Adds a non-standard size between 50 and 2000 if it is not already present. The row is
    ''' appended at the end. DefoultVozd then sorts the sizes and regenerates all duct rows, which
    ''' resets every u_2 choice to True.
    ''' </summary>
    Private Sub add_nest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles add_nest.Click

        If CDbl(nestandart.Text) < 50 Then Exit Sub
        If CDbl(nestandart.Text) > 2000 Then Exit Sub


        If Tips_DT.Rows.Find(nestandart.Text) Is Nothing Then

            Dim rowin1 As DataRow = Tips_DT.NewRow

            rowin1("Исп") = True
            rowin1("Тип") = nestandart.Text

            Tips_DT.Rows.Add(rowin1)

            Tips_DT.AcceptChanges()
            ' A new size below the limit size is sorted before it and shifts its index by one, so
            ' Ods moves with it.
            If CDbl(nestandart.Text) < Tips_DT.Rows(Set_DT.Rows.Find("Ods")("Значение"))("Тип") Then Set_DT.Rows.Find("Ods")("Значение") = Set_DT.Rows.Find("Ods")("Значение") + 1

            DefoultVozd()

            Zapolnenie_ch_li_box_tiporazmerov()

            Sozdanie_perechnya_rezreshennih()

            Zapolnenie_li_box_rezreshennih()

            ' The search arrays and the size list follow the new row layout.
            poisk_init()

            TestFindTips()

        End If

    End Sub

    Private Sub clear_nest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles clear_nest.Click

        ' Restores the standard sizes and settings. savepvv writes them out and reloads everything
        ' from the file.
        DefoultTips()
        DefoultVozd()
        DefoultSettings()
        savepvv()
    End Sub

    Private Sub Zapis_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles zapisat.Click

        savepvv()
        zapisat.Visible = False
    End Sub

#End Region

#Region "Сохранение/Загрузка"

    Private Sub B_M_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_M.Click
        ' Moves the ratio limit one size down. Sozdanie_perechnya_rezreshennih clamps it at index
        ' 0.
        Set_DT.Rows.Find("Ods")("Значение") = Set_DT.Rows.Find("Ods")("Значение") - 1
        Sozdanie_perechnya_rezreshennih()

        Zapolnenie_li_box_rezreshennih()
    End Sub

    Private Sub B_B_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_B.Click
        ' Moves the ratio limit one size up, clamped at the index of 630.
        Set_DT.Rows.Find("Ods")("Значение") = Set_DT.Rows.Find("Ods")("Значение") + 1
        Sozdanie_perechnya_rezreshennih()

        Zapolnenie_li_box_rezreshennih()
    End Sub

    ''' <summary>
    ''' Stores the checkbox pair in Ts as 0..3, writes vv.xml, then reloads from it so all derived
    ''' lists and arrays are rebuilt.
    ''' </summary>
    Public Sub savepvv()
        If Check_krug.Checked = True And Check_pram.Checked = False Then Set_DT.Rows.Find("Ts")("Значение") = 1
        If Check_krug.Checked = False And Check_pram.Checked = True Then Set_DT.Rows.Find("Ts")("Значение") = 2
        If Check_krug.Checked = True And Check_pram.Checked = True Then Set_DT.Rows.Find("Ts")("Значение") = 3
        If Check_krug.Checked = False And Check_pram.Checked = False Then Set_DT.Rows.Find("Ts")("Значение") = 0

        dSet.WriteXml(dir & "\vv.xml")
        dSet.Clear()
        Loadpvv()

    End Sub

    Private Sub FVV_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Starting()

    End Sub


    Private Sub pryam_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pryam.CheckedChanged

    End Sub

#End Region

End Class
