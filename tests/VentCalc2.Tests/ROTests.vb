''' <summary>
''' Tests the bend module (tag "4"). Otvod sizes a 1000 м³/ч duct at 4 м/с, optionally after
''' switching to the rectangular picture LPO90, then runs Расчет. Each loss is its coefficient times
''' the dynamic pressure.
''' </summary>
Public Class ROTests

    Private Function Otvod(ByVal okno As VC2, ByVal pryamougolny As Boolean) As RO
        Dim m = DirectCast(Modul(okno, "4"), RO)
        If pryamougolny Then Klik(m, "LPO90")
        Vvod(m, "g", "1000", "vmax_a", "4", "t", "20", "onum", "0")
        Klik(m, "podbor_a")
        Klik(m, "raschet")
        Return m
    End Function

    <Fact>
    Sub Round_bends_90_and_45_take_fixed_coefficients()
        Using okno = Start()
            Dim m = Otvod(okno, False)
            ' Ø 315, Pд 7,81: 0,35 × 7,81 and 0,23 × 7,81.
            Assert.Equal("7,81|0,35|2,7|0,23|1,8", Tekst(m, "z_a", "kms_po90", "mes_po90", "kms_po45", "mes_po45"))
        End Using
    End Sub

    <Fact>
    Sub Rectangular_bends_and_elbow_from_width_height_and_radius()
        Using okno = Start()
            Dim m = Otvod(okno, True)
            ' 125 x 560, Pд 9,71: width b 560, height 125, radius 150 + 560 / 2.
            Assert.Equal("560|125|430", m.B_PO90.Text & "|" & Tekst(m, "H_PO90", "R_PO90"))
            ' Each loss is its coefficient × 9,71: 0,67 gives 6,5, 0,46 gives 4,5, 1,1 gives 10,7.
            Assert.Equal("0,67|6,5|0,46|4,5|1,1|10,7", Tekst(m, "kms_po90", "mes_po90", "kms_po45", "mes_po45", "kms_kl", "mes_kl"))
        End Using
    End Sub

End Class
