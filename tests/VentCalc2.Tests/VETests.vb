''' <summary>
''' Runs the module opened with code "11" on its own network in three modes chosen by radio button.
''' Each test compares the summed resistance sums with the gravity pressure grav and checks which of
''' the mgreen and mred markers show.
''' </summary>
Public Class VETests

    ''' <summary>The module's own network: 200 м³/ч, 1 м/с, shaft H 5 м at t 20 / t2 5 °C, run L 0,1 м, КМС 2,1 / 1,1 / 1.</summary>
    Private Function Ventilyaciya(ByVal okno As VC2, ByVal rezhim As String, ByVal sechenie As String) As VE
        Dim m = DirectCast(Modul(okno, "11"), VE)
        DirectCast(Ctl(m, rezhim), RadioButton).Checked = True
        ' An empty section leaves both combo boxes untouched, so mode 1 picks sections itself and
        ' mode 2 has no sections to check.
        If sechenie <> "" Then
            m.ComboBoxH.SelectedItem = sechenie
            m.ComboBoxL.SelectedItem = sechenie
        End If
        Klik(m, "raschet")
        Return m
    End Function

    <Fact>
    Sub Sections_picked_by_speed_meet_the_gravity_pressure()
        Using okno = Start()
            Dim m = Ventilyaciya(okno, "RadioButton1", "")
            ' 5 × (3463 / 278 − 3463 / 293) Па; both runs 100 x 560 (Pд 0,59, R 0,09): 0,59 × 4,2 + 0,09 × 5,1.
            Assert.Equal("100 x 560|100 x 560", m.ComboBoxH.Text & "|" & m.ComboBoxL.Text)
            ' sums is 0,59 × 4,2 ≈ 2,48 plus 0,09 × 5,1 ≈ 0,46, giving 2,94. That is below 3,19,
            ' so mgreen shows.
            Assert.Equal("3,19|3,19|2,94", Tekst(m, "grav", "sump", "sums"))
            Assert.True(Ctl(m, "mgreen").Visible)
            Assert.False(Ctl(m, "mred").Visible)
        End Using
    End Sub

    <Fact>
    Sub Picked_sections_too_small_fail_and_lowering_the_flow_finds_what_they_carry()
        Using okno = Start()
            Dim m = Ventilyaciya(okno, "RadioButton2", "100 x 100")
            ' With 100 x 100 forced on both runs, the resistance of 101,37 Па far exceeds 3,19, so
            ' mred shows.
            Assert.Equal("101,37", Ctl(m, "sums").Text)
            Assert.True(Ctl(m, "mred").Visible)

            m = Ventilyaciya(okno, "RadioButton3", "100 x 100")
            ' Mode 3 keeps the small sections and lowers g to 34 м³/ч, where sums of 3,14 fits
            ' under 3,19.
            Assert.Equal("34|3,14", Tekst(m, "g", "sums"))
            Assert.True(Ctl(m, "mgreen").Visible)
        End Using
    End Sub

    <Fact>
    Sub Mode_2_without_picked_sections_gives_no_verdict()
        Using okno = Start()
            Dim m = Ventilyaciya(okno, "RadioButton2", "")
            ' grav is still computed, but sums stays 0 and both markers stay hidden.
            Assert.Equal("3,19|0", Tekst(m, "grav", "sums"))
            Assert.False(Ctl(m, "mgreen").Visible)
            Assert.False(Ctl(m, "mred").Visible)
        End Using
    End Sub

End Class
