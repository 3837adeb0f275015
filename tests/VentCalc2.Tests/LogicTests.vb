Public Class LogicTests

    ''' <summary>2000 м³/ч outdoors, 200 м³/ч at the indoor device, 4 м/с; supply air at t2 −28 °C, exhaust at t 18 °C.</summary>
    Private Function Raschet(ByVal okno As VC2, ByVal vytyazhnaya As Boolean, ByVal stype As Integer, ByVal ParamArray pary() As String) As Logic
        Dim m = DirectCast(Modul(okno, "12"), Logic)
        If vytyazhnaya Then DirectCast(Ctl(m, "vita"), RadioButton).Checked = True
        DirectCast(Ctl(m, "stype"), ComboBox).SelectedIndex = stype
        Vvod(m, pary)
        Klik(m, "raschet")
        Return m
    End Function

    <Fact>
    Sub Supply_network_total_and_its_breakdown_on_the_clipboard()
        Using okno = Start()
            ' Grille ζ 3 at 200 м³/ч (Ø 140, 28 Па), 20 м round run with 9 branches and 2 bends (38,8 Па), intake ζ 1,29 at 2000 м³/ч (Ø 450, 11,3 Па).
            Dim m = Raschet(okno, False, 0, "koL", "9", "L", "20", "kpL", "2")
            Assert.Equal("78,1", Ctl(m, "sums").Text)
            Dim kalkulyaciya = Clipboard.GetText()
            Assert.Contains("ВСН 353-86 ф-ла.№3", kalkulyaciya)
            Assert.Contains("ИТОГО РАСЧЕТОМ УСТАНОВЛЕНО: Сопротивление сети: 78,1[Па]", kalkulyaciya)
        End Using
    End Sub

    <Fact>
    Sub Exhaust_network_takes_the_diffuser_junctions_and_swapped_devices()
        Using okno = Start()
            Dim m = Raschet(okno, True, 0, "koL", "9", "L", "20", "kpL", "2")
            Assert.Equal("200|2000", Tekst(m, "g_vsas", "g_vibr"))
            Assert.Equal("77,0", Ctl(m, "sums").Text)
            Assert.Contains("ВСН 353-86 ф-ла.№1", Clipboard.GetText())
        End Using
    End Sub

    <Fact>
    Sub Vertical_layout_branches_the_rectangular_riser_and_adds_the_main()
        Using okno = Start()
            ' Riser H 12 м, 4 branches of 450 м³/ч, 2 bends; round main L 5 м at 2000 м³/ч.
            Dim m = Raschet(okno, False, 2, "koH", "4", "H", "12", "kpH", "2", "L", "5")
            Assert.Equal("88,1", Ctl(m, "sums").Text)
        End Using
    End Sub

    <Fact>
    Sub Different_flows_with_no_branches_give_the_red_error()
        Using okno = Start()
            Dim m = Raschet(okno, False, 0)
            Assert.Contains("Ответвления отсутствуют", Ctl(m, "helper").Text)
            Assert.Equal(Drawing.Color.Red, Ctl(m, "helper").ForeColor)
        End Using
    End Sub

    <Fact>
    Sub Proportional_split_that_does_not_divide_evenly_passes_the_balance_checks()
        Using okno = Start()
            Dim m = DirectCast(Modul(okno, "12"), Logic)
            m.stype.SelectedIndex = 1
            m.poetag.Checked = True
            ' 1000 м³/ч over 2 main branches: 333,33… each, 66,66… to each of 2 distributing branches.
            Vvod(m, "g_vsas", "1000", "koH", "2", "H", "6", "koL", "2", "L", "6")
            Klik(m, "raschet")
            Assert.Equal("68,5", Ctl(m, "sums").Text)
            ' 650 м³/ч over 1 main branch: 325 each, 101,66… to each of 3 distributing branches from 20.
            Vvod(m, "g_vsas", "650", "g_vibr", "20", "koH", "1", "koL", "3")
            Klik(m, "raschet")
            Assert.Equal("34,4", Ctl(m, "sums").Text)
        End Using
    End Sub

    <Fact>
    Sub Typed_riser_roughness_is_used_and_the_clipboard_option_keeps_the_layout()
        Using okno = Start()
            ' "1,0" is no item of the list, and counts as its 1 мм: 95,4 as with 1 picked (88,1 at 0,1 мм).
            Dim m = Raschet(okno, False, 2, "koH", "4", "H", "12", "kpH", "2", "L", "5", "ComboBox2", "1,0")
            Assert.Equal("95,4", Ctl(m, "sums").Text)
            m.CheckBox1.Checked = False
            Assert.Equal(2, m.stype.SelectedIndex)
            Assert.Equal("12|1,0", Tekst(m, "H", "ComboBox2"))
        End Using
    End Sub

End Class
