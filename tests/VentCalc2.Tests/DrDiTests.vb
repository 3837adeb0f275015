''' <summary>
''' Tests the diaphragm module opened by the main window's button tagged "3". Each test goes through
''' Diafragma, which sizes a 1000 м³/ч duct at 4 м/с and picks the direct task or one of the inverse
''' tasks. The test then types one value into data_drd, runs Расчет and compares hole diameter, area
''' ratio, coefficient and loss as one "|"-joined string.
''' </summary>
Public Class DrDiTests

    ''' <summary>Sizes the duct (Ø 315, Pд 7,81 at 1000 м³/ч and 4 м/с) and sets the task.</summary>
    Private Function Diafragma(ByVal okno As VC2, ByVal zadacha As String) As DrDi
        Dim m = DirectCast(Modul(okno, "3"), DrDi)
        Vvod(m, "g", "1000", "vmax_a", "4", "t", "20", "onum", "0")
        Klik(m, "podbor_a")
        ' For any inverse task the inverse mode is checked first and the named option after it;
        ' the direct task only checks its own radio button.
        If zadacha <> "pryamaya_drd" Then m.Obratnaya_drd.Checked = True
        DirectCast(Ctl(m, zadacha), RadioButton).Checked = True
        Return m
    End Function

    <Fact>
    Sub Direct_task_narrows_the_hole_until_it_absorbs_the_pressure()
        Using okno = Start()
            Dim m = Diafragma(okno, "pryamaya_drd")
            Vvod(m, "data_drd", "50")
            Klik(m, "raschet")
            ' Ø 208 gives 49,1 Па, Ø 207 (Fo/Fп 0,43) gives 51,5 Па.
            Assert.Equal("207|0,43|6,59|51,5", Tekst(m, "diam_drd", "fnaf_drd", "kms_drd", "mes_drd"))
        End Using
    End Sub

    <Fact>
    Sub Inverse_tasks_by_hole_diameter_and_by_area_ratio()
        Using okno = Start()
            Dim m = Diafragma(okno, "zdiam_drd")
            Vvod(m, "data_drd", "200")
            Klik(m, "raschet")
            ' A Ø 200 hole is taken as given, so the loss is the result: 8,23 × 7,81 = 64,3 Па.
            Assert.Equal("200|0,40|8,23|64,3", Tekst(m, "diam_drd", "fnaf_drd", "kms_drd", "mes_drd"))

            m = Diafragma(okno, "zfnaf_drd")
            Vvod(m, "data_drd", "0,5")
            Klik(m, "raschet")
            ' 0,5 × 77931 мм² = 38966 мм², a hole of Ø 223.
            Assert.Equal("223|0,5|4,00|31,2", Tekst(m, "diam_drd", "fnaf_drd", "kms_drd", "mes_drd"))
        End Using
    End Sub

    <Fact>
    Sub Area_ratio_above_1_is_clamped_and_written_back()
        Using okno = Start()
            Dim m = Diafragma(okno, "zfnaf_drd")
            Vvod(m, "data_drd", "5")
            Klik(m, "raschet")
            ' The ratio 5 is written back as 1, so the hole equals the duct itself (Ø 315) and
            ' nothing is throttled, giving 0,0 Па.
            Assert.Equal("1|315|0,0", Tekst(m, "data_drd", "diam_drd", "mes_drd"))
        End Using
    End Sub

End Class
