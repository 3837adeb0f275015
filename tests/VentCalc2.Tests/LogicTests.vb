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

End Class
