''' <summary>
''' Tests the straight duct module (tag "1"). Vozduhovod types flow, speed limit, temperature, onum,
''' coefficient sum and length. podbor picks the first listed size whose area meets the flow at the
''' limit and derives speed, density, dynamic pressure and friction. raschet recomputes for the size
''' already in ComboBox1.
''' </summary>
Public Class RVVTests

    Private Function Vozduhovod(ByVal okno As VC2) As RVV
        Dim m = DirectCast(Modul(okno, "1"), RVV)
        Vvod(m, "g", "1000", "vmax", "4", "t", "20", "onum", "0", "sum", "2", "L", "10")
        Return m
    End Function

    <Fact>
    Sub Sizing_by_flow_gives_duct_local_and_length_losses_and_total()
        Using okno = Start()
            Dim m = Vozduhovod(okno)
            Klik(m, "podbor")
            ' 1000 м³/ч at 4 м/с needs 69444 мм²: Ø 315 (77931 мм²), v 3,56, ρ 1,232, Pд 7,81, R 0,51 Па/м.
            Assert.Equal("   Ø 315", m.ComboBox1.Text)
            Assert.Equal("69444|77931|3,56|1,232|7,81|0,51", Tekst(m, "srasch", "s", "v", "p", "z", "ru"))
            ' КМС 2 × 7,81 + 10 м × 0,51.
            Assert.Equal("15,62|5,1|20,7", Tekst(m, "mes", "tren", "final"))
        End Using
    End Sub

    <Fact>
    Sub Only_calculation_keeps_the_picked_size()
        Using okno = Start()
            Dim m = Vozduhovod(okno)
            m.ComboBox1.SelectedItem = "   Ø 355"
            Klik(m, "raschet")
            ' The picked Ø 355 is kept rather than resized: 1000 / (0,09898 × 3600) = 2,81 м/с.
            Assert.Equal("98980|2,81|4,86", Tekst(m, "s", "v", "z"))
        End Using
    End Sub

    <Fact>
    Sub Picture_switches_to_rectangular_ducts()
        Using okno = Start()
            Dim m = Vozduhovod(okno)
            ' LV_KEY switches the list to rectangular sizes before podbor, giving 125 x 560 at
            ' 70000 мм².
            Klik(m, "LV_KEY")
            Klik(m, "podbor")
            Assert.Equal("125 x 560", m.ComboBox1.Text)
            Assert.Equal("70000", Ctl(m, "s").Text)
        End Using
    End Sub

    <Fact>
    Sub Copy_to_CAD_puts_the_size_and_flow_on_the_clipboard()
        Using okno = Start()
            Dim m = Vozduhovod(okno)
            Klik(m, "podbor")
            Klik(m, "toCAD")
            ' %%c is the CAD text code for the diameter sign, followed by flow and speed on a
            ' second line.
            Assert.Equal("%%c315" & vbCrLf & "L1000 (v=3,56м/с)", Clipboard.GetText())
        End Using
    End Sub

    <Fact>
    Sub Flow_above_the_largest_duct_at_the_speed_limit_is_clamped()
        Using okno = Start()
            Dim m = Vozduhovod(okno)
            ' 20000 м³/ч exceeds what the largest duct carries at 4 м/с, so podbor writes the
            ' capped flow back into g.
            Vvod(m, "g", "20000")
            Klik(m, "podbor")
            ' Ø 1000 at 4 м/с carries 785398 мм² × 4 × 0,0036 = 11309 м³/ч.
            Assert.Equal("11309", Ctl(m, "g").Text)
            Assert.Equal("   Ø 1000", m.ComboBox1.Text)
        End Using
    End Sub

    <Fact>
    Sub Comma_decimals_that_the_culture_rejects_keep_their_fraction()
        Dim kultura = Threading.Thread.CurrentThread.CurrentCulture
        ' de-CH uses a period as decimal separator, so "2,5" is no plain number there; the test
        ' checks that the fraction survives and is shown with a period.
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("de-CH")
        Try
            Using okno = Start()
                Dim m = Vozduhovod(okno)
                Vvod(m, "vmax", "2,5", "sum", "1,5", "L", "2,5")
                ' The speed box is left (Decimaler); the other two are read by Test1 alone.
                Dim vmax = Ctl(m, "vmax")
                ' OnLeave is protected, so it is invoked by reflection to raise Leave as if focus
                ' had moved on.
                vmax.GetType().GetMethod("OnLeave", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(vmax, {EventArgs.Empty})
                Assert.Equal("2.5", vmax.Text)
                Klik(m, "podbor")
                ' 1000 м³/ч at 2,5 м/с needs 111111 мм².
                Assert.Equal("2.5|1.5|2.5|111111|4.9", Tekst(m, "vmax", "sum", "L", "srasch", "final"))
            End Using
        Finally
            ' The culture is restored in Finally so that a failing assertion does not leave de-CH
            ' in place for later tests.
            Threading.Thread.CurrentThread.CurrentCulture = kultura
        End Try
    End Sub

End Class
