''' <summary>
''' Tests the heater module (tag "10"). Kalorifer heats 5000 м³/ч from −25 to 18 °C, with water
''' circuits 80/th_su and 130/70, then runs Расчет. The tests compare heat load, both water flows
''' and the pipe diameter.
''' </summary>
Public Class KalorTests

    Private Function Kalorifer(ByVal okno As VC2, ByVal th_su As String) As kalor
        Dim m = DirectCast(Modul(okno, "10"), kalor)
        Vvod(m, "KAL_L", "5000", "KAL_tn", "-25", "KAL_tv", "18", "KAL_tg_su", "80", "KAL_th_su", th_su, "KAL_tg_ts", "130", "KAL_th_ts", "70")
        Klik(m, "raschet")
        Return m
    End Function

    <Fact>
    Sub Heat_load_circulation_flows_and_pipe_diameter()
        Using okno = Start()
            Dim m = Kalorifer(okno, "70")
            ' Q = 1,2 × 5000 / 3600 × 43 кВт; flows 3,6 × Q × 1000 / (Δt × 4,187) for 80/70 and 130/70.
            Assert.Equal("71,7|6161,9|1027,0|25", Tekst(m, "KAL_Q", "KAL_G_su", "KAL_G_ts", "KAL_diam"))
        End Using
    End Sub

    <Fact>
    Sub Return_water_not_colder_than_supply_is_set_7_degrees_below()
        Using okno = Start()
            Dim m = Kalorifer(okno, "90")
            ' A return of 90 is not below the 80 supply, so it becomes 73, and the flow uses Δt 7:
            ' 3,6 × 71,67 × 1000 / (7 × 4,187) = 8802,8.
            Assert.Equal("73|8802,8", Tekst(m, "KAL_th_su", "KAL_G_su"))
        End Using
    End Sub

End Class
