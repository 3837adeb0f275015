''' <summary>
''' Builds a junction by picking a layout button and typing a flow for each branch, sizing each
''' branch with a nonzero flow. Podgot8 then validates the input into OUTTEXT8 and enables only the
''' branch calculations it accepts. Clicking those gives the coefficient and loss per branch pair.
''' Checks cover an unsized branch, an area ratio out of range, flows that do not add up, a formula
''' not implemented, and a branch too big for A's side.
''' </summary>
Public Class VSNTests

    ''' <summary>Opens VSN, picks a layout and sizes each branch given a flow with Подбор.</summary>
    Private Function Uzel(ByVal okno As VC2, ByVal knopka As String, ByVal G As String()) As VSN
        Dim vsn = DirectCast(Modul(okno, "6"), VSN)
        DirectCast(Ctl(vsn, knopka), Button).PerformClick()
        ' Flows map by position to A, B, C and D, so at most four values fit. A "0" flow is typed
        ' in but its branch is not sized, which the check test relies on.
        For i = 0 To G.Length - 1
            Dim bukva = "ABCD".Substring(i, 1)
            Ctl(vsn, "X_G_" & bukva).Text = G(i)
            If G(i) <> "0" Then DirectCast(Ctl(vsn, "X_podb_" & bukva), Button).PerformClick()
        Next
        Return vsn
    End Function

    <Fact>
    Sub Rectangular_junction_gives_KMS_and_loss_of_branch_and_pass_through()
        Using okno = Start()
            ' Layout B8 has no D, so only three flows are given and X_G_D is hidden.
            Dim vsn = Uzel(okno, "B8", {"2000", "1500", "500"})
            Assert.Equal("144000", Ctl(vsn, "X_s_A").Text)
            Assert.Equal("113600", Ctl(vsn, "X_s_B").Text)
            Assert.Equal("35840", Ctl(vsn, "X_s_C").Text)
            Assert.False(vsn.X_G_D.Visible)
            vsn.Podgot8.PerformClick()
            ' C's speed follows from flow over area: 500 / 3600 / 0,03584 ≈ 3,88 м/с.
            Assert.Contains("C: G = 500 м³/ч, 160 x 224, S = 35840 мм², v = 3,88 м/с, Pд = 9,06 Па", vsn.OUTTEXT8.Text)
            ' AD stays disabled because this layout has no D, while AC and AB are enabled by the
            ' check.
            Assert.False(vsn.X_ras_N_AD.Enabled)
            vsn.X_ras_N_AC.PerformClick()
            vsn.X_ras_N_AB.PerformClick()
            ' Formula 9 with Fo/Fu = Go/Gu = 0,25: 1 - 0,42 + 0,81 - 0,06; loss 1,33 × 9,06 Па.
            Assert.Equal("1,33", Ctl(vsn, "X_kms_N_AC").Text)
            Assert.Equal("12", Ctl(vsn, "X_mes_N_AC").Text)
            ' Formula 3 with n = 0,79 and β = 0,25; loss 0,21 × Pд of B, 8,11 Па.
            Assert.Equal("0,21", Ctl(vsn, "X_kms_N_AB").Text)
            Assert.Equal("1,7", Ctl(vsn, "X_mes_N_AB").Text)
        End Using
    End Sub

    <Fact>
    Sub Check_refuses_an_unsized_branch_an_area_ratio_out_of_limits_and_flows_that_do_not_add_up()
        Using okno = Start()
            ' C gets flow 0, so it is never sized and the check reports its flow as missing.
            Dim vsn = Uzel(okno, "B8", {"2000", "1500", "0"})
            vsn.Podgot8.PerformClick()
            Assert.Contains("C: не задан расход", vsn.OUTTEXT8.Text)
            Assert.False(vsn.X_ras_N_AB.Enabled)
            Assert.False(vsn.X_ras_N_AC.Enabled)

            vsn = Uzel(okno, "B8", {"2000", "500", "500"})
            vsn.Podgot8.PerformClick()
            ' B at 500 м³/ч is sized like C above, and 35840 / 144000 ≈ 0,25 falls below the lower
            ' limit of 0,5.
            Assert.Contains("B: FB/FA = 0,25 вне пределов 0,5 - 1", vsn.OUTTEXT8.Text)
            Assert.False(vsn.X_ras_N_AB.Enabled)

            vsn = Uzel(okno, "B8", {"2000", "1500", "600"})
            vsn.Podgot8.PerformClick()
            ' The whole output equals the header plus one line, so the flow mismatch is reported
            ' alone: 1500 + 600 = 2100 against 2000.
            Assert.Equal("Исходные данные некорректны:" & vbCrLf & "Сумма расходов ветвей 2100 м³/ч не равна G A = 2000 м³/ч" & vbCrLf, vsn.OUTTEXT8.Text)
            Assert.False(vsn.X_ras_N_AB.Enabled)
        End Using
    End Sub

    <Fact>
    Sub Round_layout_without_pass_through_reports_the_missing_branch_formula()
        Using okno = Start()
            ' B2 hides B and shows D, and B's 0 is entered but not sized.
            Dim vsn = Uzel(okno, "B2", {"2000", "0", "1000", "1000"})
            Assert.False(vsn.X_G_B.Visible)
            Assert.True(vsn.X_G_D.Visible)
            vsn.Podgot8.PerformClick()
            Assert.False(vsn.X_ras_N_AB.Enabled)
            vsn.X_ras_N_AD.PerformClick()
            ' With formula 4 absent, the coefficient stays 0 and the output says so.
            Assert.Equal("0", Ctl(vsn, "X_kms_N_AD").Text)
            Assert.Contains("Формула № 4 в программе отсутствует", vsn.OUTTEXT8.Text)
        End Using
    End Sub

    <Fact>
    Sub Branch_larger_than_any_duct_of_the_side_of_A_takes_another_side()
        Using okno = Start()
            ' Only A and B are given, so the loop runs twice and C and D are left alone.
            Dim vsn = Uzel(okno, "B8", {"2000", "2500"})
            ' A is 160 x 900; 2500 м³/ч needs 173611 мм², more than 160 x 1000, so B is 180 x 1000.
            Assert.Equal("144000|180000", Tekst(vsn, "X_s_A", "X_s_B"))
        End Using
    End Sub

End Class
