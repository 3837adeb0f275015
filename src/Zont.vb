''' <summary>
''' Runs a two-stage calculation on one form. In the first stage, Calculate_A has Test1 check and
''' clamp the four inputs g, onum, t and vmax_a, passes them to the FVV instance, and writes its
''' results back into the boxes. In the second stage, calculate looks up a coefficient from an
''' in-memory table using the chosen hDo and CB item, then multiplies it with z_a and ComboBox1.Tag
''' to fill kms, h and mes. On load, createdbase must run before starting. Any edit or new selection
''' resets the dependent outputs to "0", and calculate reruns the first stage while z_a is 0.
''' </summary>
Public Class Zont
    ''' <summary>
    ''' Coefficient table built once by createdbase. It has the hDo key plus one Single column for
    ''' each CB item, in CB order.
    ''' </summary>
    Dim Zont_DT As New DataTable("Zont")
    ''' <summary>
    ''' Shared calculator instance. Calculate_A fills its IN_ fields and reads its OUT_ fields after
    ''' Calculate_IN, and Test1 asks it for the g limit.
    ''' </summary>
    Dim vdhvd As New FVV
    Public find_tips As Byte = 0

    Private Sub podbor_a_Click(ByVal sender As Object, ByVal e As EventArgs) Handles podbor_a.Click
        ' Starts the first stage with -1 rather than the current ComboBox1 position. The list
        ' selection is then taken back from vdhvd when Calculate_A finishes.
        Calculate_A(-1)
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' Reruns with the chosen position. Calculate_A reassigns SelectedIndex itself, and that
        ' raises this event again only when the value actually changes.
        Calculate_A(ComboBox1.SelectedIndex)
    End Sub


    ''' <summary>
    ''' Clears the old results first, so an early exit leaves zeros instead of stale values. A Test1
    ''' result of 1 (no ComboBox1 selection) still goes on; only 2, when g_max is 0, stops here.
    ''' </summary>
    Private Sub Calculate_A(ByVal index As Short)
        clear_vv()
        ''''CheckData
        If Test1() > 1 Then Exit Sub
        ''''load vars

        vdhvd.IN_G = g.Text
        vdhvd.IN_H = onum.Text
        vdhvd.IN_T = t.Text
        vdhvd.IN_MaxV = vmax_a.Text
        ' kSh is fixed at 0.1 on this form and is not read from any box.
        vdhvd.IN_kSh = 0.1
        vdhvd.Calculate_IN(index, 0)
        'save vars
        g.Text = vdhvd.OUT_G
        ' Input boxes are refilled from the OUT_ values as well, so they show whatever values
        ' vdhvd returns for them.
        onum.Text = vdhvd.OUT_H
        t.Text = vdhvd.OUT_T
        vmax_a.Text = vdhvd.OUT_MaxV
        srasch_a.Text = vdhvd.OUT_Sisk
        z_a.Text = vdhvd.OUT_Z
        s_a.Text = vdhvd.OUT_S
        v_a.Text = vdhvd.OUT_V

        ' Copies vdhvd's list selection into the form's copy; starting made both lists hold the
        ' same items. The Tag keeps OUT_ddd for the h product in calculate.
        ComboBox1.SelectedIndex = vdhvd.ComboBox1.SelectedIndex
        ComboBox1.Tag = vdhvd.OUT_ddd
    End Sub

    Private Sub KPR(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles vmax_a.KeyPress, onum.KeyPress, g.KeyPress, t.KeyPress
        ' Each of the four boxes needs a Tag string listing its permitted characters, otherwise
        ' this line throws. Backspace and Enter always pass.
        If sender.Tag.ToString().Contains(e.KeyChar.ToString()) Or e.KeyChar = ControlChars.Back Or e.KeyChar = vbCr Then
            e.Handled = False
        Else
            e.Handled = True
        End If
        ' Results are cleared on every key press, including rejected ones.
        clear_vv()
    End Sub

    ''' <summary>
    ''' Zeroes both the first-stage results and the second-stage results derived from z_a. calculate
    ''' treats z_a = 0 as the sign to rerun the first stage.
    ''' </summary>
    Private Sub clear_vv()
        srasch_a.Text = "0"
        s_a.Text = "0"
        v_a.Text = "0"
        z_a.Text = "0"

        h.Text = "0"
        kms.Text = "0"
        mes.Text = "0"
    End Sub

    ''' <summary>
    ''' Normalises the text when focus leaves the box. CDec parses using the current culture; if
    ''' that throws, commas become dots and Val reads the leading number, so "1,5x" becomes 1.5 and
    ''' "abc" becomes 0.
    ''' </summary>
    Private Sub Decimaler(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vmax_a.Leave, onum.Leave, g.Leave, t.Leave
        Try
            sender.text = CDec(sender.text)
        Catch ex As Exception
            sender.text = CDec(Val(sender.text.Replace(",", ".")))
        End Try
    End Sub


    ''' <summary>
    ''' Fills the table with 19 rows, hDo 0.1 to 1 in steps of 0.05, and columns "1" to "11"
    ''' matching the 11 CB items, so CB position i reads column i + 1. A 0 entry means there is no
    ''' coefficient for that pairing, and calculate then shows "-нет-".
    ''' </summary>
    Private Sub createdbase()

        'create dbase

        Zont_DT.Columns.Add("hDo", Type.GetType("System.Single"))
        Zont_DT.Columns.Add("1", Type.GetType("System.Single"))
        Zont_DT.Columns.Add("2", Type.GetType("System.Single"))
        Zont_DT.Columns.Add("3", Type.GetType("System.Single"))
        Zont_DT.Columns.Add("4", Type.GetType("System.Single"))
        Zont_DT.Columns.Add("5", Type.GetType("System.Single"))
        Zont_DT.Columns.Add("6", Type.GetType("System.Single"))
        Zont_DT.Columns.Add("7", Type.GetType("System.Single"))
        Zont_DT.Columns.Add("8", Type.GetType("System.Single"))
        Zont_DT.Columns.Add("9", Type.GetType("System.Single"))
        Zont_DT.Columns.Add("10", Type.GetType("System.Single"))
        Zont_DT.Columns.Add("11", Type.GetType("System.Single"))
        Dim primaryKeyColumns(0) As DataColumn
        primaryKeyColumns(0) = Zont_DT.Columns("hDo")
        ' The hDo primary key is what Rows.Find in calculate searches on.
        Zont_DT.PrimaryKey = primaryKeyColumns

        Zont_DT.Clear()
        Dim newRow As DataRow

        newRow = Zont_DT.NewRow()
        newRow("hDo") = 0.1
        newRow("1") = 0
        newRow("2") = 0
        newRow("3") = 2.63
        newRow("4") = 2.13
        newRow("5") = 2.9
        newRow("6") = 1.32
        newRow("7") = 0
        newRow("8") = 0
        newRow("9") = 4
        newRow("10") = 0
        newRow("11") = 2.6
        Zont_DT.Rows.Add(newRow)


        newRow = Zont_DT.NewRow()
        newRow("hDo") = 0.15
        newRow("1") = 2.2
        newRow("2") = 2.4
        newRow("3") = 2.23
        newRow("4") = 1.715
        newRow("5") = 2.4
        newRow("6") = 1.045
        newRow("7") = 0
        newRow("8") = 0
        newRow("9") = 3.15
        newRow("10") = 0
        newRow("11") = 1.9
        Zont_DT.Rows.Add(newRow)

        newRow = Zont_DT.NewRow()
        newRow("hDo") = 0.2
        newRow("1") = 4.4
        newRow("2") = 4.8
        newRow("3") = 1.83
        newRow("4") = 1.3
        newRow("5") = 1.9
        newRow("6") = 0.77
        newRow("7") = 0
        newRow("8") = 0
        newRow("9") = 2.3
        newRow("10") = 2.9
        newRow("11") = 1.2
        Zont_DT.Rows.Add(newRow)

        newRow = Zont_DT.NewRow()
        newRow("hDo") = 0.25
        newRow("1") = 3.275
        newRow("2") = 5.6
        newRow("3") = 1.68
        newRow("4") = 1.125
        newRow("5") = 1.745
        newRow("6") = 0.685
        newRow("7") = 3.4
        newRow("8") = 0
        newRow("9") = 1.9
        newRow("10") = 2.3
        newRow("11") = 1
        Zont_DT.Rows.Add(newRow)

        newRow = Zont_DT.NewRow()
        newRow("hDo") = 0.3
        newRow("1") = 2.15
        newRow("2") = 6.4
        newRow("3") = 1.53
        newRow("4") = 0.95
        newRow("5") = 1.59
        newRow("6") = 0.6
        newRow("7") = 2.6
        newRow("8") = 0
        newRow("9") = 1.6
        newRow("10") = 1.9
        newRow("11") = 0.8
        Zont_DT.Rows.Add(newRow)

        newRow = Zont_DT.NewRow()
        newRow("hDo") = 0.35
        newRow("1") = 1.965
        newRow("2") = 4.56
        newRow("3") = 1.46
        newRow("4") = 0.895
        newRow("5") = 1.5
        newRow("6") = 0.54
        newRow("7") = 2.1
        newRow("8") = 0
        newRow("9") = 1.4
        newRow("10") = 1.7
        newRow("11") = 0.7
        Zont_DT.Rows.Add(newRow)

        newRow = Zont_DT.NewRow()
        newRow("hDo") = 0.4
        newRow("1") = 1.78
        newRow("2") = 2.72
        newRow("3") = 1.39
        newRow("4") = 0.84
        newRow("5") = 1.41
        newRow("6") = 0.48
        newRow("7") = 1.7
        newRow("8") = 3.5
        newRow("9") = 1.3
        newRow("10") = 1.5
        newRow("11") = 0.65
        Zont_DT.Rows.Add(newRow)

        newRow = Zont_DT.NewRow()
        newRow("hDo") = 0.45
        newRow("1") = 1.68
        newRow("2") = 2.225
        newRow("3") = 1.35
        newRow("4") = 0.795
        newRow("5") = 1.37
        newRow("6") = 0.445
        newRow("7") = 1.55
        newRow("8") = 2.75
        newRow("9") = 1.225
        newRow("10") = 1.4
        newRow("11") = 0.625
        Zont_DT.Rows.Add(newRow)

        newRow = Zont_DT.NewRow()
        newRow("hDo") = 0.5
        newRow("1") = 1.58
        newRow("2") = 1.73
        newRow("3") = 1.31
        newRow("4") = 0.75
        newRow("5") = 1.33
        newRow("6") = 0.41
        newRow("7") = 1.4
        newRow("8") = 2
        newRow("9") = 1.15
        newRow("10") = 1.3
        newRow("11") = 0.6
        Zont_DT.Rows.Add(newRow)


        newRow = Zont_DT.NewRow()
        newRow("hDo") = 0.55
        newRow("1") = 1.465
        newRow("2") = 1.6
        newRow("3") = 1.25
        newRow("4") = 0.725
        newRow("5") = 1.29
        newRow("6") = 0.355
        newRow("7") = 1.3
        newRow("8") = 1.75
        newRow("9") = 1.125
        newRow("10") = 1.25
        newRow("11") = 0.6
        Zont_DT.Rows.Add(newRow)

        newRow = Zont_DT.NewRow()
        newRow("hDo") = 0.6
        newRow("1") = 1.35
        newRow("2") = 1.47
        newRow("3") = 1.19
        newRow("4") = 0.7
        newRow("5") = 1.25
        newRow("6") = 0.3
        newRow("7") = 1.2
        newRow("8") = 1.5
        newRow("9") = 1.1
        newRow("10") = 1.2
        newRow("11") = 0.6
        Zont_DT.Rows.Add(newRow)

        newRow = Zont_DT.NewRow()
        newRow("hDo") = 0.65
        newRow("1") = 1.29
        newRow("2") = 1.365
        newRow("3") = 1.17
        newRow("4") = 0.675
        newRow("5") = 1.2
        newRow("6") = 0.295
        newRow("7") = 1.175
        newRow("8") = 1.425
        newRow("9") = 1.075
        newRow("10") = 1.175
        newRow("11") = 0.6
        Zont_DT.Rows.Add(newRow)

        newRow = Zont_DT.NewRow()
        newRow("hDo") = 0.7
        newRow("1") = 1.23
        newRow("2") = 1.26
        newRow("3") = 1.15
        newRow("4") = 0.65
        newRow("5") = 1.15
        newRow("6") = 0.29
        newRow("7") = 1.15
        newRow("8") = 1.35
        newRow("9") = 1.05
        newRow("10") = 1.15
        newRow("11") = 0.6
        Zont_DT.Rows.Add(newRow)

        newRow = Zont_DT.NewRow()
        newRow("hDo") = 0.75
        newRow("1") = 1.18
        newRow("2") = 1.21
        newRow("3") = 1.115
        newRow("4") = 0.64
        newRow("5") = 1.125
        newRow("6") = 0.285
        newRow("7") = 1.125
        newRow("8") = 1.275
        newRow("9") = 1.025
        newRow("10") = 1.125
        newRow("11") = 0.6
        Zont_DT.Rows.Add(newRow)

        newRow = Zont_DT.NewRow()
        newRow("hDo") = 0.8
        newRow("1") = 1.13
        newRow("2") = 1.16
        newRow("3") = 1.08
        newRow("4") = 0.63
        newRow("5") = 1.1
        newRow("6") = 0.28
        newRow("7") = 1.1
        newRow("8") = 1.2
        newRow("9") = 1
        newRow("10") = 1.1
        newRow("11") = 0.6
        Zont_DT.Rows.Add(newRow)

        newRow = Zont_DT.NewRow()
        newRow("hDo") = 0.85
        newRow("1") = 1.115
        newRow("2") = 1.115
        newRow("3") = 1.075
        newRow("4") = 0.615
        newRow("5") = 1.085
        newRow("6") = 0.265
        newRow("7") = 1.075
        newRow("8") = 1.175
        newRow("9") = 1
        newRow("10") = 1.075
        newRow("11") = 0.6
        Zont_DT.Rows.Add(newRow)

        newRow = Zont_DT.NewRow()
        newRow("hDo") = 0.9
        newRow("1") = 1.1
        newRow("2") = 1.07
        newRow("3") = 1.07
        newRow("4") = 0.6
        newRow("5") = 1.07
        newRow("6") = 0.25
        newRow("7") = 1.05
        newRow("8") = 1.15
        newRow("9") = 1
        newRow("10") = 1.05
        newRow("11") = 0.6
        Zont_DT.Rows.Add(newRow)

        newRow = Zont_DT.NewRow()
        newRow("hDo") = 0.95
        newRow("1") = 1.08
        newRow("2") = 1.065
        newRow("3") = 1.065
        newRow("4") = 0.6
        newRow("5") = 1.065
        newRow("6") = 0.25
        newRow("7") = 1.025
        newRow("8") = 1.125
        newRow("9") = 1
        newRow("10") = 1.025
        newRow("11") = 0.6
        Zont_DT.Rows.Add(newRow)

        newRow = Zont_DT.NewRow()
        newRow("hDo") = 1
        newRow("1") = 1.06
        newRow("2") = 1.06
        newRow("3") = 1.06
        newRow("4") = 0.6
        newRow("5") = 1.06
        newRow("6") = 0.25
        newRow("7") = 1
        newRow("8") = 1.1
        newRow("9") = 1
        newRow("10") = 1
        newRow("11") = 0.6
        Zont_DT.Rows.Add(newRow)


        'load point types
        CB.Items.Clear()

        ' Item order matters, because each position selects both a coefficient column and an LZ
        ' image. The first six items are the intake (приточная) variants and the last five the
        ' exhaust (вытяжная) ones.
        CB.Items.Add("Шахта (приточная) с плоским экраном")
        CB.Items.Add("Шахта (приточная) с рассечкой")
        CB.Items.Add("Шахта (приточная) с зонтом и острой входной кромкой")
        CB.Items.Add("Шахта (приточная) с зонтом и утолщенной входной кромкой")
        CB.Items.Add("Шахта (приточная) с зонтом и с рассечкой")
        CB.Items.Add("Шахта (приточная) с диффузором и с зонтом")

        CB.Items.Add("Шахта (вытяжная) с плоским экраном")
        CB.Items.Add("Шахта (вытяжная) с рассечкой")
        CB.Items.Add("Шахта (вытяжная) с зонтом")
        CB.Items.Add("Шахта (вытяжная) с зонтом и с рассечкой")
        CB.Items.Add("Шахта (вытяжная) с диффузором и с зонтом")

        ' Setting 8 raises CB_SelectedIndexChanged, which also sets LZ.ImageIndex; the explicit
        ' assignment keeps the two equal either way.
        CB.SelectedIndex = 8
        LZ.ImageIndex = 8

        'заполнить список hDo
        CBh.Items.Clear()

        ' These values must equal the table's hDo keys. They are Doubles while the key column is
        ' Single, and Find converts the searched value to the column type, so 0.1 matches the 0.1
        ' row.
        CBh.Items.Add(0.1)
        CBh.Items.Add(0.15)
        CBh.Items.Add(0.2)
        CBh.Items.Add(0.25)
        CBh.Items.Add(0.3)
        CBh.Items.Add(0.35)
        CBh.Items.Add(0.4)
        CBh.Items.Add(0.45)
        CBh.Items.Add(0.5)
        CBh.Items.Add(0.55)
        CBh.Items.Add(0.6)
        CBh.Items.Add(0.65)
        CBh.Items.Add(0.7)
        CBh.Items.Add(0.75)
        CBh.Items.Add(0.8)
        CBh.Items.Add(0.85)
        CBh.Items.Add(0.9)
        CBh.Items.Add(0.95)
        CBh.Items.Add(1)
        CBh.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Runs vdhvd's setup, then copies its list items into ComboBox1. This makes a position in one
    ''' list name the same entry in the other, which Calculate_A relies on when it passes
    ''' SelectedIndex across and back.
    ''' </summary>
    Public Sub starting()
        vdhvd.Starting()
        vdhvd.Findkrug()
        ComboBox1.Items.Clear()
        For Each item In vdhvd.ComboBox1.Items
            ComboBox1.Items.Add(item)
        Next

    End Sub

    Private Sub Zont_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ' createdbase runs first so that CB, CBh and the table are filled before anything else can
        ' trigger a calculation.
        createdbase()
        starting()
    End Sub


    Private Sub Raschet_Click(ByVal sender As Object, ByVal e As EventArgs) Handles raschet.Click
        calculate()
    End Sub

    Private Sub CB_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CB.SelectedIndexChanged
        ' A new type changes only the coefficient, so only the second-stage results are reset;
        ' first-stage results stay.
        LZ.ImageIndex = CB.SelectedIndex
        h.Text = "0"
        kms.Text = "0"
        mes.Text = "0"
    End Sub

    ''' <summary>
    ''' Second stage. The text of z_a is converted for the numeric comparison; 0 means the first
    ''' stage has not run or was cleared. It then runs once, and if z_a is still 0 nothing more is
    ''' computed.
    ''' </summary>
    Private Sub calculate()
        If z_a.Text = 0 Then Calculate_A(ComboBox1.SelectedIndex)
        If z_a.Text = 0 Then clear_vv() : Exit Sub

        Dim row As DataRow = Zont_DT.Rows.Find(CBh.SelectedItem)
        ' This local kms shadows the text box of the same name, so Me.kms below means the box. The
        ' column index is CB position + 1 because column 0 is hDo. For example, CB 8 at hDo 0.3
        ' reads column "9", which is 1.6.
        Dim kms As Decimal = row.Item(CB.SelectedIndex + 1)
        If kms > 0 Then
            Me.kms.Text = kms
            ' Decimal.Round without a mode rounds halves to even. For example, hDo 0.3 with Tag
            ' 500 gives h = 150, and z_a 10 with kms 1.6 gives mes = 16.
            h.Text = Decimal.Round(CDec(CBh.SelectedItem) * CDec(ComboBox1.Tag), 0)
            mes.Text = Decimal.Round(CDec(z_a.Text) * kms, 0)
        Else
            h.Text = "0"
            mes.Text = "0"
            ' Reached for zero table entries, such as column "1" at hDo 0.1, where the type has no
            ' value.
            Me.kms.Text = "-нет-"
        End If
    End Sub

    Private Sub CBh_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CBh.SelectedIndexChanged
        ' A new hDo picks a different table row, so the second-stage results are reset.
        h.Text = "0"
        kms.Text = "0"
        mes.Text = "0"
    End Sub


    ''' <summary>
    ''' Checks and clamps the four inputs in place, writing any corrected value back into its box.
    ''' It returns 0 when usable, 1 when ComboBox1 has no selection, and 2 when maxmax_g gives 0,
    ''' with 2 overriding 1. Every path reassigns the initial 2.
    ''' </summary>
    Private Function Test1() As Byte
        Test1 = 2
        '''''g
        Dim g_val As Integer
        Try
            ' g and onum are whole numbers: CDec followed by CInt rounds halves to even, so "12.5"
            ' becomes 12. The fallback uses Val without swapping commas, so reading stops at the
            ' first comma.
            g_val = CInt(CDec(g.Text))
        Catch
            g_val = Val(g.Text)
            g.Text = g_val
        End Try
        ''''vmax_a
        Dim v_val As Single
        Try
            ' For vmax_a and t, the fallback swaps commas for dots before calling Val, so "2,5x"
            ' reads as 2.5.
            v_val = CSng(CDec(vmax_a.Text))
        Catch
            vmax_a.Text = vmax_a.Text.Replace(",", ".")
            v_val = Val(vmax_a.Text)
            vmax_a.Text = v_val
        End Try
        ''''t
        Dim t_val As Single
        Try
            t_val = CSng(CDec(t.Text))
        Catch
            t.Text = t.Text.Replace(",", ".")
            t_val = Val(t.Text)
            t.Text = t_val
        End Try
        ''''onum
        Dim o_val As Integer
        Try
            o_val = CInt(CDec(onum.Text))
        Catch
            o_val = Val(onum.Text)
            onum.Text = o_val
        End Try

        Dim g_max As Single
        '''''''''''''''check
        ' Velocity is clamped to 0.01–15 m/s before maxmax_g uses it. The airflow limit depends on
        ' the clamped value.
        If v_val < 0.01 Then v_val = 0.01 : vmax_a.Text = v_val
        If v_val > 15 Then v_val = 15 : vmax_a.Text = v_val

        g_max = vdhvd.maxmax_g(v_val)
        If g_val < 0 Then g_val = 0 : g.Text = g_val
        ' g_max is a Single and g_val an Integer, so this assignment rounds to the nearest whole
        ' number; for example, 1234.6 becomes 1235.
        If g_val > g_max Then g_val = g_max : g.Text = g_val

        ' The limits of -120 to 120 for t and 0 to 5000 for onum are fixed and do not depend on
        ' velocity.
        If t_val < -120 Then t_val = -120 : t.Text = t_val
        If t_val > 120 Then t_val = 120 : t.Text = t_val

        If o_val < 0 Then o_val = 0 : onum.Text = o_val
        If o_val > 5000 Then o_val = 5000 : onum.Text = o_val
        If ComboBox1.SelectedIndex = -1 Then
            Test1 = 1
        Else
            Test1 = 0
        End If
        If g_max = 0 Then Test1 = 2
    End Function

    Private Function Test2() As Byte

    End Function

End Class
