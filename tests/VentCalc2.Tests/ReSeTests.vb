''' <summary>
''' Drives the module opened with code "8" through one shared setup: flow 1000, speed limit 4,
''' temperature 20, automatic sizing, a free-area ratio, then the calculation. The radio button
''' chooses between the "reshetka" and "setka" cases. The tests check the free area Diam_Resh and
''' the coefficient and loss at the inlet, in the channel and at the outlet.
''' </summary>
Public Class ReSeTests

    Private Function Reshetka(ByVal okno As VC2, ByVal vid As String, ByVal fnaf As String) As ReSe
        Dim m = DirectCast(Modul(okno, "8"), ReSe)
        DirectCast(Ctl(m, vid), RadioButton).Checked = True
        Vvod(m, "g", "1000", "vmax_a", "4", "t", "20", "onum", "0")
        ' Sizing runs before fnaf_Resh is entered, so the ratio applies to the section just
        ' picked. The rectangular test instead clicks LResh and does not size automatically.
        Klik(m, "podbor_a")
        Vvod(m, "fnaf_Resh", fnaf)
        Klik(m, "raschet")
        Return m
    End Function

    <Fact>
    Sub Grille_losses_at_inlet_in_the_channel_and_at_the_outlet()
        Using okno = Start()
            ' Ø 315 (77931 мм², Pд 7,81), Fо/Fп 0,5.
            Dim m = Reshetka(okno, "reshetka", "0,5")
            ' Diam_Resh is the section area times the ratio: 77931 × 0,5 = 38965,5, shown as
            ' 38966. Each loss is its coefficient times Pд 7,81, for example 5,83 × 7,81 ≈ 45,5,
            ' shown as 46.
            Assert.Equal("38966|5,83|46|4,37|34|9,54|75", Tekst(m, "Diam_Resh", "kms_Resh_vhod", "mes_Resh_vhod", "kms_Resh_kan", "mes_Resh_kan", "kms_Resh_vih", "mes_Resh_vih"))
        End Using
    End Sub

    <Fact>
    Sub Mesh_losses()
        Using okno = Start()
            Dim m = Reshetka(okno, "setka", "0,5")
            ' This uses the same section as the grille case. Inlet and outlet share 2,65, so their
            ' losses match: 2,65 × 7,81 ≈ 20,7, shown as 21.
            Assert.Equal("2,65|21|1,65|13|2,65|21", Tekst(m, "kms_Resh_vhod", "mes_Resh_vhod", "kms_Resh_kan", "mes_Resh_kan", "kms_Resh_vih", "mes_Resh_vih"))
        End Using
    End Sub

    <Fact>
    Sub Picture_switches_to_a_rectangular_section()
        Using okno = Start()
            Dim m = DirectCast(Modul(okno, "8"), ReSe)
            Klik(m, "LResh")
            Vvod(m, "g", "1000", "vmax_a", "4", "t", "20", "onum", "0", "fnaf_Resh", "0,5")
            Klik(m, "raschet")
            ' 125 x 560, 70000 мм².
            Assert.Equal("70000|35000", Tekst(m, "s_a", "Diam_Resh"))
        End Using
    End Sub

    <Fact>
    Sub Free_area_ratio_outside_0_05_to_0_95_is_clamped_and_written_back()
        Using okno = Start()
            Dim m = Reshetka(okno, "reshetka", "0,99")
            ' 0,99 is replaced by 0,95 in the field, and the area follows the clamped value: 77931
            ' × 0,95 ≈ 74034.
            Assert.Equal("0,95|74034", Tekst(m, "fnaf_Resh", "Diam_Resh"))
        End Using
    End Sub

End Class
