''' <summary>
''' Tests the damper module opened by the button tagged "5". Klapan can switch to the rectangular
''' picture LDK before sizing a 1000 м³/ч duct at 4 м/с. In the direct task data_drkl is a loss and
''' the angle is searched. In the inverse task data_drkl is an angle and the coefficient and loss
''' follow.
''' </summary>
Public Class DrKlTests

    Private Function Klapan(ByVal okno As VC2, ByVal pryamougolny As Boolean) As DrKl
        Dim m = DirectCast(Modul(okno, "5"), DrKl)
        ' LDK is clicked before podbor_a so that sizing picks from rectangular sizes (125 x 560
        ' below).
        If pryamougolny Then Klik(m, "LDK")
        Vvod(m, "g", "1000", "vmax_a", "4", "t", "20", "onum", "0")
        Klik(m, "podbor_a")
        Return m
    End Function

    <Fact>
    Sub Round_damper_direct_task_finds_the_angle_and_inverse_task_the_loss()
        Using okno = Start()
            Dim m = Klapan(okno, False)
            ' Ø 315, Pд 7,81. 20 Па: 30° gives 19,5 Па, 31° (КМС 2,81) the first that reaches it.
            Vvod(m, "data_drkl", "20")
            Klik(m, "raschet")
            Assert.Equal("31|2,81|21,9", Tekst(m, "alfa_drkl", "kms_drkl", "mes_drkl"))

            ' The same sized module is reused; in inverse mode 30° reproduces the 19,5 Па named
            ' above.
            m.Obratnaya_drkl.Checked = True
            Vvod(m, "data_drkl", "30")
            Klik(m, "raschet")
            Assert.Equal("30|2,5|19,5", Tekst(m, "alfa_drkl", "kms_drkl", "mes_drkl"))
        End Using
    End Sub

    <Fact>
    Sub Rectangular_damper_reads_the_column_of_its_blade_count()
        Using okno = Start()
            Dim m = Klapan(okno, True)
            ' 125 x 560, Pд 9,71; 5 blades offered first, 2 picked: 40° gives КМС 5,5.
            Assert.Equal(5, m.ComboBox7.SelectedItem)
            m.ComboBox7.SelectedIndex = 1
            m.Obratnaya_drkl.Checked = True
            Vvod(m, "data_drkl", "40")
            Klik(m, "raschet")
            ' The 2-blade coefficient gives the loss: 5,5 × 9,71 = 53,4 Па.
            Assert.Equal("40|5,5|53,4", Tekst(m, "alfa_drkl", "kms_drkl", "mes_drkl"))
        End Using
    End Sub

    <Fact>
    Sub Angle_above_90_is_clamped_and_a_loss_past_5000_shows_infinity()
        Using okno = Start()
            Dim m = Klapan(okno, False)
            m.Obratnaya_drkl.Checked = True
            ' 120° is past 90, so the box itself is rewritten to 90 before the coefficient is
            ' read.
            Vvod(m, "data_drkl", "120")
            Klik(m, "raschet")
            ' 90°: КМС 6000 × 7,81 Па.
            Assert.Equal("90|90|6000|∞", Tekst(m, "data_drkl", "alfa_drkl", "kms_drkl", "mes_drkl"))
        End Using
    End Sub

End Class
