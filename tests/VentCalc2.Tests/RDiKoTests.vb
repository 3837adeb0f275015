Public Class RDiKoTests

    ''' <summary>Section A sized at 4 м/с, the smaller section B at vmax_b, then Расчет.</summary>
    Private Function Perehod(ByVal okno As VC2, ByVal pryamougolny As Boolean, ByVal vmax_b As String) As RDiKo
        Dim m = DirectCast(Modul(okno, "2"), RDiKo)
        If pryamougolny Then Klik(m, "LPK")
        Vvod(m, "g", "1000", "vmax_a", "4", "vmax_b", vmax_b, "t", "20", "onum", "0")
        Klik(m, "podbor_a")
        Klik(m, "podbor_b")
        Klik(m, "raschet")
        Return m
    End Function

    <Fact>
    Sub Round_confuser_and_diffuser_use_formulas_3_and_1()
        Using okno = Start()
            Dim m = Perehod(okno, False, "6")
            ' A: Ø 315, 77931 мм²; B: Ø 250, 49087 мм², Pд 19,73; n = 0,63.
            Assert.Equal("77931|49087|19,73", Tekst(m, "s_a", "s_b", "z_b"))
            Assert.Equal("0,29|5,7|0,17|3,4", Tekst(m, "kms_dk_k", "mes_dk_k", "kms_dk_d", "mes_dk_d"))
        End Using
    End Sub

    <Fact>
    Sub Rectangular_diffuser_uses_formula_7()
        Using okno = Start()
            Dim m = Perehod(okno, True, "6")
            ' A: 125 x 560, 70000 мм²; B: 100 x 500, 50000 мм², Pд 19,04; n = 0,71.
            Assert.Equal("70000|50000|19,04", Tekst(m, "s_a", "s_b", "z_b"))
            Assert.Equal("0,27|5,1|0,26|5", Tekst(m, "kms_dk_k", "mes_dk_k", "kms_dk_d", "mes_dk_d"))
        End Using
    End Sub

    <Fact>
    Sub Section_B_not_smaller_than_A_resets_the_results()
        Using okno = Start()
            Dim m = Perehod(okno, False, "4")
            Assert.Equal("0|0|0|0|0|0", Tekst(m, "s_a", "s_b", "kms_dk_k", "mes_dk_k", "kms_dk_d", "mes_dk_d"))
        End Using
    End Sub

    <Fact>
    Sub Speed_limit_of_B_out_of_range_is_clamped_in_B_and_leaves_A_alone()
        Using okno = Start()
            Dim m = DirectCast(Modul(okno, "2"), RDiKo)
            Vvod(m, "g", "1500", "vmax_a", "3", "vmax_b", "20", "t", "15", "onum", "100")
            Klik(m, "podbor_a")
            ' 1500 м³/ч at 3 м/с needs Ø 450.
            Assert.Equal("3|15|159043", Tekst(m, "vmax_a", "vmax_b", "s_a"))
        End Using
    End Sub

    <Fact>
    Sub Speed_limit_of_A_is_clamped_and_the_slower_section_caps_the_flow()
        Using okno = Start()
            Dim m = DirectCast(Modul(okno, "2"), RDiKo)
            Vvod(m, "g", "5000", "vmax_a", "20", "vmax_b", "1", "t", "20", "onum", "0")
            Klik(m, "podbor_b")
            ' B at 1 м/с carries 2827 м³/ч in Ø 1000.
            Assert.Equal("15|1|2827|785398", Tekst(m, "vmax_a", "vmax_b", "g", "s_b"))
            Vvod(m, "g", "5000", "vmax_a", "1", "vmax_b", "4")
            Klik(m, "podbor_b")
            ' Now A is the slower one: the same 2827 м³/ч, B at 4 м/с takes Ø 500.
            Assert.Equal("1|4|2827|196350", Tekst(m, "vmax_a", "vmax_b", "g", "s_b"))
        End Using
    End Sub

End Class
