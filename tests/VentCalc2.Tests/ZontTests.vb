Public Class ZontTests

    Private Function Shahta(ByVal okno As VC2, ByVal tip As Integer, ByVal hDo As Integer) As Zont
        Dim m = DirectCast(Modul(okno, "7"), Zont)
        Vvod(m, "g", "1000", "vmax_a", "4", "t", "20", "onum", "0")
        Klik(m, "podbor_a")
        DirectCast(Ctl(m, "CB"), ComboBox).SelectedIndex = tip
        DirectCast(Ctl(m, "CBh"), ComboBox).SelectedIndex = hDo
        Klik(m, "raschet")
        Return m
    End Function

    <Fact>
    Sub Exhaust_shaft_with_hood_gives_coefficient_height_and_loss()
        Using okno = Start()
            ' "Шахта (вытяжная) с зонтом", h/Do 0,5: КМС 1,15; Ø 315 so h = 157,5 мм, loss 1,15 × 7,81 Па.
            Dim m = Shahta(okno, 8, 8)
            Assert.Equal("7,81|1,15|158|9", Tekst(m, "z_a", "kms", "h", "mes"))
        End Using
    End Sub

    <Fact>
    Sub Ratio_with_no_table_value_shows_none()
        Using okno = Start()
            ' "Шахта (приточная) с плоским экраном" has no value at h/Do 0,1.
            Dim m = Shahta(okno, 0, 0)
            Assert.Equal("-нет-|0|0", Tekst(m, "kms", "h", "mes"))
        End Using
    End Sub

End Class
