Public Class VE
    ''' <summary>
    ''' Separate FVV instances keep the vertical and horizontal runs' lists and results apart.
    ''' </summary>
    Dim vdhvdH As New FVV
    Dim vdhvdL As New FVV
    ''' <summary>
    ''' 0 selects round sections and 1 rectangular ones. The default 1 matches pryamH and pryamL
    ''' being checked at start.
    ''' </summary>
    Public find_tipsH As Byte = 1
    Public find_tipsL As Byte = 1

    ''' <summary>
    ''' Tag holds the characters each box accepts: onum has no comma, so altitude stays whole, and t
    ''' and t2 also accept a minus. Backspace and Enter always pass.
    ''' </summary>
    Private Sub KPR(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles t.KeyPress, g.KeyPress, t2.KeyPress, ComboBox2.KeyPress, z1.KeyPress, z2.KeyPress, z3.KeyPress, L.KeyPress, H.KeyPress, vent.KeyPress, vmax.KeyPress, onum.KeyPress
        'Проверяем не буквы ли нам ввели, если буквы,  просто исключаем их
        If sender.Tag.ToString.Contains(e.KeyChar.ToString) Or e.KeyChar = Chr(Keys.Back) Or e.KeyChar = Chr(Keys.Return) Then e.Handled = False Else e.Handled = True
        ' Runs on every key, even a rejected one, so it drops stale results and both section
        ' selections. Modes 2 and 3 then stop until sections are chosen again.
        clear_vv()
    End Sub

    Private Sub clear_vv()
        ComboBoxH.SelectedIndex = -1
        ComboBoxL.SelectedIndex = -1
        grav.Text = "0"
        sump.Text = "0"
        sums.Text = "0"
        mgreen.Visible = False
        mred.Visible = False
    End Sub


    Private Sub Decimaler(ByVal sender As Object, ByVal e As System.EventArgs) Handles onum.Leave, g.Leave, t2.Leave, t.Leave, ComboBox2.Leave, z1.Leave, z2.Leave, z3.Leave, L.Leave, H.Leave, vent.Leave, vmax.Leave
        Try
            sender.text = CDec(sender.text) ' пробуем преобразовать
        Catch ex As Exception 'если он наткнулся на ошибку
            ' Val reads only a leading number with a dot as separator, so a comma is swapped for it;
            ' empty or unparsable text becomes 0.
            sender.text = CDec(Val(sender.text.Replace(",", "."))) ' то преобразует через Val
        End Try
    End Sub

    Public Sub starting()
        clear_vv()
        startingH()
        startingL()
    End Sub
    Public Sub startingH()
        vdhvdH.Starting()

        Select Case find_tipsH
            Case 0
                vdhvdH.Findkrug()
            Case 1
                vdhvdH.FindPryamoug()
        End Select


        ' ComboBoxH mirrors vdhvdH.ComboBox1 item for item. Indices are passed between them both
        ' ways, so the order must match.
        ComboBoxH.Items.Clear()
        For Each d As Object In vdhvdH.ComboBox1.Items
            ComboBoxH.Items.Add(d)
        Next d

        ComboBox2.Items.Clear()
        For Each i As Object In vdhvdH.ComboBox2.Items
            ComboBox2.Items.Add(i)
        Next i
        ' Throws if the roughness list is empty. It also raises SelectedIndexChanged, which clears
        ' the result.
        ComboBox2.SelectedIndex = 0
    End Sub
    ''' <summary>
    ''' Does not refill ComboBox2; the roughness list comes only from startingH.
    ''' </summary>
    Public Sub startingL()
        vdhvdL.Starting()
        Select Case find_tipsL
            Case 0
                vdhvdL.Findkrug()
            Case 1
                vdhvdL.FindPryamoug()
        End Select


        ComboBoxL.Items.Clear()
        For Each d As Object In vdhvdL.ComboBox1.Items
            ComboBoxL.Items.Add(d)
        Next d

    End Sub

    Private Sub krugH_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles krugH.CheckedChanged
        ' Only krugH is handled. Choosing pryamH unchecks krugH, which fires this same event and
        ' sets 1. Rebuilding the list drops the current section selection.
        If krugH.Checked = True Then
            find_tipsH = 0
        Else
            find_tipsH = 1
        End If
        startingH()
    End Sub

    Private Sub krugL_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles krugL.CheckedChanged
        If krugL.Checked = True Then
            find_tipsL = 0
        Else
            find_tipsL = 1
        End If
        startingL()
    End Sub

#Region "Кнопка расчет"
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles raschet.Click
        calculate()
    End Sub

    Private Function Test1() As Byte
        ' 0 means both sections are selected, 1 means a section is missing, and 2 means Gmax is 0.
        Test1 = 2 '0 - OK, 1, 2 - есть какая-то ошибка в выборе сечений
        Dim gtest As Integer
        Dim vmaxtest As Single
        Dim ttest As Single
        Dim t2test As Single
        Dim onumtest As Integer
        Dim select1test As Single
        Try
            gtest = CInt(CDec(g.Text))
        Catch
            gtest = Val(g.Text)
            g.Text = gtest
        End Try
        Try
            vmaxtest = CSng(CDec(vmax.Text))
        Catch
            vmax.Text = vmax.Text.Replace(",", ".")
            vmaxtest = Val(vmax.Text)
            vmax.Text = vmaxtest
        End Try
        Try
            ttest = CSng(CDec(t.Text))
        Catch
            t.Text = t.Text.Replace(",", ".")
            ttest = Val(t.Text)
            t.Text = ttest
        End Try
        Try
            t2test = CSng(CDec(t2.Text))
        Catch
            t2.Text = t2.Text.Replace(",", ".")
            t2test = Val(t2.Text)
            t2.Text = t2test
        End Try
        Try
            onumtest = CInt(CDec(onum.Text))
        Catch
            onumtest = Val(onum.Text)
            onum.Text = onumtest
        End Try
        Try
            select1test = CSng(CDec(ComboBox2.Text))
        Catch
            ComboBox2.Text = ComboBox2.Text.Replace(",", ".")
            select1test = Val(ComboBox2.Text)
            ComboBox2.Text = select1test
        End Try
        '-----------------------------------------------
        Dim VmaxTestS As Single = vmaxtest
        ' Each clamped value is written back to its box, because calculate reads the boxes, not
        ' these locals.
        If VmaxTestS < 0.01 Then VmaxTestS = 0.01 : vmax.Text = VmaxTestS
        If VmaxTestS > 15 Then VmaxTestS = 15 : vmax.Text = VmaxTestS
        '---------------------------
        Dim GtestS As Integer = gtest
        ' The airflow limit depends on the clamped speed, so vmax must be clamped first.
        Dim Gmax As Single = vdhvdL.maxmax_g(VmaxTestS)
        If GtestS < 0 Then GtestS = 0 : g.Text = GtestS
        If GtestS > Gmax Then GtestS = Gmax : g.Text = GtestS
        '---------------------------
        Dim T2testS As Single = t2test
        If T2testS < -40 Then T2testS = -40 : t2.Text = T2testS
        If T2testS > 40 Then T2testS = 40 : t2.Text = T2testS
        '---------------------------
        Dim TtestS As Single = ttest
        ' t2 is clamped first because it is the lower bound for t.
        If TtestS < T2testS Then TtestS = T2testS : t.Text = TtestS
        If TtestS > 120 Then TtestS = 120 : t.Text = TtestS
        '---------------------------
        Dim onumtestS As Integer = onumtest
        If onumtestS < 0 Then onumtestS = 0 : onum.Text = onumtestS
        If onumtestS > 5000 Then onumtestS = 5000 : onum.Text = onumtestS
        '-----------------------------------------------
        Dim selectS As Single = select1test
        If selectS < 0.1 Then selectS = 0.1 : ComboBox2.Text = selectS
        If selectS > 15 Then selectS = 15 : ComboBox2.Text = selectS
        '-----------------------------------------------
        '-----------------------------------------------
        Dim Ztestgml1 As Single
        Dim Ztestgml2 As Single
        Dim Ztestgml3 As Single
        Dim Htestgml As Single
        Dim Ltestgml As Single
        Dim Vlvp As Single
        Try
            Ztestgml1 = CSng(CDec(z1.Text))
        Catch
            Ztestgml1 = Val(z1.Text)
            z1.Text = Ztestgml1
        End Try
        Dim lvp1 As Single = Ztestgml1
        If lvp1 < 0 Then lvp1 = 0 : z1.Text = lvp1
        If lvp1 > 50 Then lvp1 = 50 : z1.Text = lvp1
        '-----------------------------------------------
        Try
            Ztestgml2 = CSng(CDec(z2.Text))
        Catch
            Ztestgml2 = Val(z2.Text)
            z2.Text = Ztestgml2
        End Try
        Dim lvp2 As Single = Ztestgml2
        If lvp2 < 0 Then lvp2 = 0 : z2.Text = lvp2
        If lvp2 > 50 Then lvp2 = 50 : z2.Text = lvp2
        '-----------------------------------------------
        Try
            Ztestgml3 = CSng(CDec(z3.Text))
        Catch
            Ztestgml3 = Val(z3.Text)
            z3.Text = Ztestgml3
        End Try
        Dim lvp3 As Single = Ztestgml3
        If lvp3 < 0 Then lvp3 = 0 : z3.Text = lvp3
        If lvp3 > 50 Then lvp3 = 50 : z3.Text = lvp3
        '-----------------------------------------------
        Try
            Htestgml = CSng(CDec(H.Text))
        Catch
            Htestgml = Val(H.Text)
            H.Text = Htestgml
        End Try
        Dim lvp4 As Single = Htestgml
        If lvp4 < 0 Then lvp4 = 0 : H.Text = lvp4
        If lvp4 > 100 Then lvp4 = 100 : H.Text = lvp4
        '-----------------------------------------------
        Try
            Ltestgml = CSng(CDec(L.Text))
        Catch
            Ltestgml = Val(L.Text)
            L.Text = Ltestgml
        End Try
        Dim lvp5 As Single = Ltestgml
        If lvp5 < 0 Then lvp5 = 0 : L.Text = lvp5
        If lvp5 > 100 Then lvp5 = 100 : L.Text = lvp5
        '-----------------------------------------------
        Try
            Vlvp = CSng(CDec(vent.Text))
        Catch
            Vlvp = Val(vent.Text)
            vent.Text = Vlvp
        End Try
        Dim lvp0 As Single = Vlvp
        If lvp0 < 0 Then lvp0 = 0 : vent.Text = lvp0
        If lvp0 > 2000 Then lvp0 = 2000 : vent.Text = lvp0
        '------------------------------------------------
        If (ComboBoxH.SelectedIndex = -1 Or ComboBoxL.SelectedIndex = -1) Then
            Test1 = 1
        Else
            Test1 = 0
        End If

        ' Checked last, so it overrides the selection result.
        If Gmax = 0 Then Test1 = 2

    End Function

    Private Sub calculate()
        Dim test As Byte = Test1()
        Dim type As Byte = 0
        If RadioButton1.Checked = True Then type = 1
        If RadioButton2.Checked = True Then type = 2
        If RadioButton3.Checked = True Then type = 3

        ' Runs after Test1, so H, t and t2 are read after clamping. Because t is never below t2,
        ' the result is not negative when H >= 0. Example: H=5, t2=5, t=20 gives 5*(3463/278 -
        ' 3463/293) = 5*(12.457 - 11.819) ≈ 3.19 Pa.
        Dim Gr As Decimal = CDbl(H.Text) * (3463 / (273 + CDbl(t2.Text)) - 3463 / (273 + CDbl(t.Text)))
        grav.Text = Math.Round(Gr, 2)
        ' This is set even when the mode checks below exit early.
        sump.Text = Decimal.Add(CDec(vent.Text), CDec(grav.Text))

        Select Case type
            Case 1
                ' Mode 1 accepts result 1 (a section not selected) because it picks the sections
                ' itself. Modes 2 and 3 need 0.
                If test > 1 Then Exit Sub
                vdhvdH.IN_G = g.Text
                vdhvdH.IN_H = onum.Text
                vdhvdH.IN_T = CSng(t.Text)
                vdhvdH.IN_MaxV = CSng(vmax.Text)
                vdhvdH.IN_kSh = CSng(ComboBox2.Text)
                ' Index -1 leaves the section choice to vdhvdH. Modes 2 and 3 pass the user's
                ' selection instead.
                vdhvdH.Calculate_IN(-1, 0)

                vdhvdL.IN_G = g.Text
                vdhvdL.IN_H = onum.Text
                vdhvdL.IN_T = CSng(t.Text)
                vdhvdL.IN_MaxV = CSng(vmax.Text)
                ' The horizontal run always uses roughness 0.1; ComboBox2 applies only to the
                ' vertical run.
                vdhvdL.IN_kSh = 0.1
                vdhvdL.Calculate_IN(-1, 0)
                ComboBoxH.SelectedIndex = vdhvdH.ComboBox1.SelectedIndex
                ComboBoxL.SelectedIndex = vdhvdL.ComboBox1.SelectedIndex
                Dim muMuMu As Decimal
                ' The elbow coefficient z2 uses the OUT_Z of whichever run has the smaller OUT_S.
                ' z3 always uses the vertical run and z1 always uses the horizontal run.
                If vdhvdH.OUT_S < vdhvdL.OUT_S Then
                    muMuMu = vdhvdH.OUT_Z * CDbl(z3.Text) + vdhvdH.OUT_R * CDbl(H.Text) + vdhvdH.OUT_Z * CDbl(z2.Text) + vdhvdL.OUT_R * CDbl(L.Text) + vdhvdL.OUT_Z * CDbl(z1.Text)
                Else
                    muMuMu = vdhvdH.OUT_Z * CDbl(z3.Text) + vdhvdH.OUT_R * CDbl(H.Text) + vdhvdL.OUT_Z * CDbl(z2.Text) + vdhvdL.OUT_R * CDbl(L.Text) + vdhvdL.OUT_Z * CDbl(z1.Text)
                End If
                ' Must come after the SelectedIndex assignments above, because a changed index
                ' raises ComboBox_SelectedIndexChanged, which resets sums to 0.
                sums.Text = Math.Round(muMuMu, 2)
            Case 2
                If test > 0 Then Exit Sub
                vdhvdH.IN_G = g.Text
                vdhvdH.IN_H = onum.Text
                vdhvdH.IN_T = CSng(t.Text)
                vdhvdH.IN_MaxV = CSng(vmax.Text)
                vdhvdH.IN_kSh = CSng(ComboBox2.Text)
                vdhvdH.Calculate_IN(ComboBoxH.SelectedIndex, 0)

                vdhvdL.IN_G = g.Text
                vdhvdL.IN_H = onum.Text
                vdhvdL.IN_T = CSng(t.Text)
                vdhvdL.IN_MaxV = CSng(vmax.Text)
                vdhvdL.IN_kSh = 0.1
                vdhvdL.Calculate_IN(ComboBoxL.SelectedIndex, 0)
                ComboBoxH.SelectedIndex = vdhvdH.ComboBox1.SelectedIndex
                ComboBoxL.SelectedIndex = vdhvdL.ComboBox1.SelectedIndex
                Dim muMuMu As Decimal
                If vdhvdH.OUT_S < vdhvdL.OUT_S Then
                    muMuMu = vdhvdH.OUT_Z * CDbl(z3.Text) + vdhvdH.OUT_R * CDbl(H.Text) + vdhvdH.OUT_Z * CDbl(z2.Text) + vdhvdL.OUT_R * CDbl(L.Text) + vdhvdL.OUT_Z * CDbl(z1.Text)
                Else
                    muMuMu = vdhvdH.OUT_Z * CDbl(z3.Text) + vdhvdH.OUT_R * CDbl(H.Text) + vdhvdL.OUT_Z * CDbl(z2.Text) + vdhvdL.OUT_R * CDbl(L.Text) + vdhvdL.OUT_Z * CDbl(z1.Text)
                End If
                sums.Text = Math.Round(muMuMu, 2)
            Case 3
                If test > 0 Then Exit Sub
                Dim g1 As Decimal
                ' Lowers the airflow by 1 m³/h per pass while keeping the chosen sections fixed.
                ' It stops at the first airflow whose resistance does not exceed the available
                ' pressure.
                For g1 = CDec(g.Text) To 1 Step -1
                    vdhvdH.IN_G = g1
                    vdhvdH.IN_H = onum.Text
                    vdhvdH.IN_T = CSng(t.Text)
                    vdhvdH.IN_MaxV = CSng(vmax.Text)
                    vdhvdH.IN_kSh = CSng(ComboBox2.Text)
                    vdhvdH.Calculate_IN(ComboBoxH.SelectedIndex, 0)
                    vdhvdL.IN_G = g1
                    vdhvdL.IN_H = onum.Text
                    vdhvdL.IN_T = CSng(t.Text)
                    vdhvdL.IN_MaxV = CSng(vmax.Text)
                    vdhvdL.IN_kSh = 0.1
                    vdhvdL.Calculate_IN(ComboBoxL.SelectedIndex, 0)
                    ComboBoxH.SelectedIndex = vdhvdH.ComboBox1.SelectedIndex
                    ComboBoxL.SelectedIndex = vdhvdL.ComboBox1.SelectedIndex
                    Dim muMuMu As Decimal
                    If vdhvdH.OUT_S < vdhvdL.OUT_S Then
                        muMuMu = vdhvdH.OUT_Z * CDbl(z3.Text) + vdhvdH.OUT_R * CDbl(H.Text) + vdhvdH.OUT_Z * CDbl(z2.Text) + vdhvdL.OUT_R * CDbl(L.Text) + vdhvdL.OUT_Z * CDbl(z1.Text)
                    Else
                        muMuMu = vdhvdH.OUT_Z * CDbl(z3.Text) + vdhvdH.OUT_R * CDbl(H.Text) + vdhvdL.OUT_Z * CDbl(z2.Text) + vdhvdL.OUT_R * CDbl(L.Text) + vdhvdL.OUT_Z * CDbl(z1.Text)
                    End If
                    sums.Text = Math.Round(muMuMu, 2)
                    If CDec(sums.Text) <= CDec(sump.Text) Then
                        Exit For
                    End If
                Next g1
                ' If no airflow down to 1 passes, the loop ends with g1 = 0, so the field shows 0
                ' and the red message appears.
                g.Text = g1
        End Select
        If CDec(sums.Text) <= CDec(sump.Text) Then
            mgreen.Visible = True
            mred.Visible = False
        Else
            mgreen.Visible = False
            mred.Visible = True
        End If

    End Sub

#End Region

    Private Sub RadioButton_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged, RadioButton1.CheckedChanged, RadioButton3.CheckedChanged
        clear_vv()
    End Sub

    Private Sub ComboBox_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged, ComboBoxH.SelectedIndexChanged, ComboBoxL.SelectedIndexChanged
        sums.Text = "0"
        mgreen.Visible = False
        mred.Visible = False
    End Sub

End Class
