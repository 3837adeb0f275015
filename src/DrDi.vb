''' <summary>
''' Windows form that takes four text inputs, lets an FVV instance compute a set of results from
''' them, and then sizes a diaphragm against those results in one of three modes chosen by radio
''' buttons. Calculate_A validates and clamps the inputs with Test1, writes them into vdhvd, runs
''' Calculate_IN and copies the OUT_ values back into text boxes. calculate then reads OUT_aaa, s_a
''' and z_a. Starting must run before any calculation so vdhvd is initialised and ComboBox1 mirrors
''' vdhvd's list. Editing a main input clears the results through clear_vv, so calculate reruns
''' Calculate_A whenever z_a shows 0.
''' </summary>
Public Class DrDi

    ''' <summary>
    ''' Holds the state shared by every method: inputs go in through the IN_ properties, results
    ''' come out through the OUT_ properties after Calculate_IN, and its own ComboBox1 is the source
    ''' of this form's list and selection.
    ''' </summary>
    Dim vdhvd As FVV = New FVV
    ''' <summary>
    ''' Only 0 or 1 is used: it picks Findkrug or FindPryamoug in Starting and the LDK image index,
    ''' and PicClick toggles it.
    ''' </summary>
    Public find_tips As Byte = 0
    Const pi As Double = 3.14159265358979
    Private Sub podbor_a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles podbor_a.Click
        ' Passes -1 instead of the current selection; whatever selection vdhvd.ComboBox1 ends with
        ' is copied back at the end of Calculate_A.
        Calculate_A(-1)
    End Sub
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' Calculate_A assigns ComboBox1.SelectedIndex, which raises this event again only if the
        ' index actually changes.
        Calculate_A(ComboBox1.SelectedIndex)
    End Sub
    Private Sub Calculate_A(ByVal index As Int16)
        clear_vv()
        ' Test1 returns 2 only when maxmax_g gives 0, so only that case aborts; a missing list
        ' selection (1) still proceeds.
        If Test1() > 1 Then Exit Sub
        vdhvd.IN_G = g.Text
        vdhvd.IN_H = onum.Text
        vdhvd.IN_T = t.Text
        vdhvd.IN_MaxV = vmax_a.Text
        vdhvd.IN_kSh = 0.1#
        vdhvd.Calculate_IN(index, 0)

        g.Text = vdhvd.OUT_G
        onum.Text = vdhvd.OUT_H
        t.Text = vdhvd.OUT_T
        vmax_a.Text = vdhvd.OUT_MaxV
        srasch_a.Text = vdhvd.OUT_Sisk
        z_a.Text = vdhvd.OUT_Z
        s_a.Text = vdhvd.OUT_S
        v_a.Text = vdhvd.OUT_V
        ' Syncs the selection vdhvd settled on, which can differ from the index passed in.
        ComboBox1.SelectedIndex = vdhvd.ComboBox1.SelectedIndex

        If find_tips = 1 Then LDK.ImageIndex = 1 Else LDK.ImageIndex = 0
        PrObr()
    End Sub

    Public Sub Starting()
        clear_vv()
        vdhvd.Starting()
        ' Must follow vdhvd.Starting so the chosen setup routine works on a reset object.
        Select Case find_tips
            Case 0
                LDK.ImageIndex = 0
                vdhvd.Findkrug()
            Case 1
                LDK.ImageIndex = 1
                vdhvd.FindPryamoug()
        End Select

        ComboBox1.Items.Clear()
        Dim item As Object
        For Each item In vdhvd.ComboBox1.Items
            ComboBox1.Items.Add(item)
        Next
        PrObr()

    End Sub

    Private Sub Me_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Starting()
    End Sub
    Private Sub PicClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LDK.Click
        Select Case find_tips
            Case 0
                find_tips = 1
            Case 1
                find_tips = 0
        End Select
        Starting()
    End Sub
    Private Sub KPR(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) _
    Handles g.KeyPress, onum.KeyPress, t.KeyPress, vmax_a.KeyPress, data_drd.KeyPress

        ' Tag holds the allowed characters; for data_drd it is set by PrObr. For example, a comma
        ' is rejected in diameter mode ("0123456789") but accepted in ratio mode. Backspace and
        ' Enter always pass.
        If sender.Tag.ToString.Contains(e.KeyChar.ToString) Or e.KeyChar = ChrW(Keys.Back) Or e.KeyChar = ChrW(Keys.Enter) Then
            e.Handled = False
        Else
            e.Handled = True
        End If

        ' Typing in data_drd keeps the results, because only calculate reads that box.
        If data_drd.Name = sender.name Then Exit Sub
        clear_vv()
    End Sub
    Private Sub clear_vv()
        srasch_a.Text = "0"
        s_a.Text = "0"
        v_a.Text = "0"
        z_a.Text = "0"
        diam_drd.Text = "0"
        fnaf_drd.Text = "0"
        kms_drd.Text = "0"
        mes_drd.Text = "0"
    End Sub
#Region "Drosseli"
    Private Sub Decimaler(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles g.Leave, onum.Leave, t.Leave, vmax_a.Leave, data_drd.Leave
        Try
            ' CType parses with the current culture; on failure the comma becomes a dot and Val
            ' parses it, so unparseable text ends up as 0.
            sender.text = CType(sender.text, Decimal)
        Catch ex As Exception
            sender.text = CDec(Val(sender.text.Replace(",", ".")))
        End Try
    End Sub
    Private Sub PrObr()
        ' Sets what data_drd means, its label and its allowed keys; the diameter/ratio choice only
        ' matters in reverse mode, so it is disabled otherwise.
        If pryamaya_drd.Checked Then
            labeldata_drd.Text = "Погасить" & vbCrLf & "давление,Па"
            zdiam_drd.Enabled = False
            zfnaf_drd.Enabled = False
            data_drd.Tag = "0123456789"
        End If
        If Obratnaya_drd.Checked Then
            zdiam_drd.Enabled = True
            zfnaf_drd.Enabled = True
            If zdiam_drd.Checked Then
                labeldata_drd.Text = "Диаметр отв." & vbCrLf & "диафр.мм"
                data_drd.Tag = "0123456789"
            End If
            If zfnaf_drd.Checked Then
                labeldata_drd.Text = "Fо/Fп ="
                data_drd.Tag = "0123456789,"
            End If
        End If
    End Sub

    Private Sub pryamaya_drd_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles pryamaya_drd.CheckedChanged
        PrObr()
        ' The meaning of data_drd changes with the mode, so both the input and the old results are
        ' zeroed.
        diam_drd.Text = "0"
        fnaf_drd.Text = "0"
        kms_drd.Text = "0"
        mes_drd.Text = "0"
        data_drd.Text = "0"
    End Sub

    Private Sub zdiam_drd_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles zdiam_drd.CheckedChanged
        PrObr()
        diam_drd.Text = "0"
        fnaf_drd.Text = "0"
        kms_drd.Text = "0"
        mes_drd.Text = "0"
        data_drd.Text = "0"
    End Sub

    Private Sub raschet_drd_Click(ByVal sender As Object, ByVal e As EventArgs) Handles raschet.Click
        calculate()
    End Sub

    Private Sub calculate()
        ' A "0" in z_a means the results were cleared; if rerunning Calculate_A still leaves 0,
        ' nothing can be computed.
        If z_a.Text = 0 Then Calculate_A(ComboBox1.SelectedIndex)
        If z_a.Text = 0 Then Exit Sub
        ' Clamps data_drd to the range for the active mode before it is read below.
        Test2()
        If pryamaya_drd.Checked Then
            Dim Di1 As Int16 = vdhvd.OUT_aaa
            Dim Di_out As Decimal = data_drd.Text
            If Di_out < 1 Then Di_out = 1
            If Di_out > 5000 Then Di_out = 5000
            Dim dlamis, kms2, mes2 As Decimal
            Dim Di_lam As Integer
            ' Starts at OUT_aaa and shrinks the hole 1 mm at a time, until the resistance times
            ' z_a reaches the target, exceeds 1000, or the diameter drops below 25. The boxes keep
            ' the last diameter tried.
            Do Until Di1 < 25
                Di_lam = pi * (Math.Pow(Di1, 2)) / 4
                dlamis = Math.Round(Di_lam / CDec(s_a.Text), 2)
                ' Resistance coefficient from the area ratio f: ((1 + 0.707·√(1−f) − f)²)/f². For
                ' example, f = 0.5 gives 0.9998/0.25 ≈ 4.0, so z_a = 10 gives mes2 = 40.0; f = 1
                ' gives 0.
                kms2 = (((1 + 0.707 * ((1 - dlamis) ^ 0.5) - dlamis) ^ 2) / (dlamis) ^ 2)
                kms2 = Math.Round(kms2, 4)
                fnaf_drd.Text = dlamis
                diam_drd.Text = Di1
                kms_drd.Text = Math.Round(kms2, 2)
                mes2 = Math.Round((CDec(z_a.Text) * kms2), 1)
                mes_drd.Text = mes2
                If Di_out <= mes2 Or mes2 > 1000 Then Exit Sub
                Di1 = Di1 - 1
            Loop
        End If
        If Obratnaya_drd.Checked Then
            If zdiam_drd.Checked Then
                Dim Di1 As Int16 = vdhvd.OUT_aaa
                Dim Di_out As Int16 = CInt(data_drd.Text)
                ' The upper clamp runs first, so if OUT_aaa is below 50 the diameter still ends up
                ' as 50.
                If Di_out > Di1 Then Di_out = Di1
                If Di_out < 50 Then Di_out = 50
                Dim Di_lam As Integer = pi * (Math.Pow(Di_out, 2)) / 4
                Dim dlamis, kms2, mes2 As Decimal
                dlamis = Math.Round(Di_lam / CDec(s_a.Text), 2)
                kms2 = (((1 + 0.707 * ((1 - dlamis) ^ 0.5) - dlamis) ^ 2) / (dlamis) ^ 2)
                kms2 = Math.Round(kms2, 4)
                fnaf_drd.Text = dlamis
                diam_drd.Text = Di_out
                kms_drd.Text = Math.Round(kms2, 2)
                mes2 = Math.Round((CDec(z_a.Text) * kms2), 1)
                mes_drd.Text = mes2
            End If
            If zfnaf_drd.Checked Then
                Dim Di_lam As Int16 = vdhvd.OUT_aaa
                Dim dlamis As Decimal = data_drd.Text
                If dlamis > 1 Then dlamis = 1
                If dlamis < 0.1 Then dlamis = 0.1
                ' Area is s_a times the ratio, and the diameter is √(4·area/π) rounded. For
                ' example, s_a = 10000 with a ratio of 0.5 gives an area of 5000 and √6366.2 ≈
                ' 79.8, shown as 80.
                Dim Fnaf_postroct As Integer = s_a.Text * dlamis
                Dim Di_out As Int16 = Math.Pow(Fnaf_postroct * 4 / pi, 0.5)
                Dim kms2, mes2 As Decimal
                kms2 = (((1 + 0.707 * ((1 - dlamis) ^ 0.5) - dlamis) ^ 2) / (dlamis) ^ 2)
                kms2 = Math.Round(kms2, 4)
                fnaf_drd.Text = dlamis
                diam_drd.Text = Di_out
                kms_drd.Text = Math.Round(kms2, 2)
                mes2 = Math.Round((CDec(z_a.Text) * kms2), 1)
                mes_drd.Text = mes2
            End If
        End If
    End Sub

    Private Function Test1() As Byte
        ' The local g shadows the g text box, so the control is reached through Me.g.
        Dim g As Integer
        Try
            g = Convert.ToInt32(CDec(Me.g.Text))
        Catch
            g = Val(Me.g.Text)
            Me.g.Text = g
        End Try

        Dim v As Single
        Try
            v = Convert.ToSingle(CDec(vmax_a.Text))
        Catch
            vmax_a.Text = vmax_a.Text.Replace(",", ".")
            v = Val(vmax_a.Text)
            vmax_a.Text = v
        End Try

        Dim t As Single
        Try
            t = Convert.ToSingle(CDec(Me.t.Text))
        Catch
            Me.t.Text = Me.t.Text.Replace(",", ".")
            t = Val(Me.t.Text)
            Me.t.Text = t
        End Try

        Dim H As Integer
        Try
            H = Convert.ToInt32(CDec(Me.onum.Text))
        Catch
            H = Val(Me.onum.Text)
            Me.onum.Text = H
        End Try

        If v < 0.01 Then
            v = 0.01
            Me.vmax_a.Text = v
        End If
        If v > 15 Then
            v = 15
            Me.vmax_a.Text = v
        End If

        ' The upper limit for g depends on the velocity after it has been clamped to 0.01…15.
        Dim gm As Single = vdhvd.maxmax_g(v)
        If g < 0 Then
            g = 0
            Me.g.Text = g
        End If
        If g > gm Then
            g = gm
            Me.g.Text = g
        End If

        If t < -120 Then
            t = -120
            Me.t.Text = t
        End If
        If t > 120 Then
            t = 120
            Me.t.Text = t
        End If

        If H < 0 Then
            H = 0
            Me.onum.Text = H
        End If
        If H > 5000 Then
            H = 5000
            Me.onum.Text = H
        End If
        Test1 = 2
        ' Result codes: 0 means a list item is selected, 1 means none is selected, and 2 (maxmax_g
        ' returned 0) overrides both.
        If ComboBox1.SelectedIndex = -1 Then Test1 = 1 Else Test1 = 0
        If gm = 0 Then Test1 = 2

    End Function

    Private Function Test2() As Byte
        Dim d As Single
        Try
            d = Convert.ToSingle(CDec(data_drd.Text))
        Catch
            data_drd.Text = data_drd.Text.Replace(",", ".")
            d = Val(data_drd.Text)
            data_drd.Text = d
        End Try

        ' Ranges per mode: pressure 0…5000, diameter 0…1000, ratio 0.1…1; calculate applies its
        ' own tighter limits afterwards.
        If pryamaya_drd.Checked Then
            If d < 0 Then
                d = 0
                data_drd.Text = d
            End If
            If d > 5000 Then
                d = 5000
                data_drd.Text = d
            End If
        End If
        If Obratnaya_drd.Checked Then
            If zdiam_drd.Checked Then
                If d < 0 Then
                    d = 0
                    data_drd.Text = d
                End If
                If d > 1000 Then
                    d = 1000
                    data_drd.Text = d
                End If
            End If
            If zfnaf_drd.Checked Then
                If d < 0.1 Then
                    d = 0.1
                    data_drd.Text = d
                End If
                If d > 1 Then
                    d = 1
                    data_drd.Text = d
                End If
            End If
        End If

    End Function

#End Region

End Class
