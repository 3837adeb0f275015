''' <summary>
''' A form part that reads numeric inputs from its boxes, checks and clamps them, hands them to a
''' shared FVV instance (vdhvd) for calculation, and shows the results plus derived totals. Both
''' buttons first call Test1, which rewrites bad input in place and returns 2 to abort. Otherwise
''' Calculate copies the inputs into vdhvd, runs Calculate_IN and copies every output back. Starting
''' must run first: it resets the results, reinitialises vdhvd in the mode set by find_tips, and
''' copies vdhvd's combo lists into this form's combos. Keystrokes are filtered per box through its
''' Tag.
''' </summary>
Public Class RVV
    Private vdhvd As New FVV
    ''' <summary>
    ''' A value of 0 selects Findkrug and image 0, and 1 selects FindPryamoug and image 1. Any other
    ''' value skips both branches in Starting. LV_KEY_Click flips between 0 and 1.
    ''' </summary>
    Public find_tips As Byte = 0

    Private Sub podbor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles podbor.Click
        ' A result of 1 means nothing is selected in ComboBox1, and the run still goes ahead with
        ' index -1.
        If Test1() >= 2 Then Exit Sub
        Calculate(-1)
    End Sub

    Private Sub raschet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles raschet.Click
        If Test1() >= 2 Then Exit Sub
        ' When Test1 returned 1, SelectedIndex is -1 here, so this button then acts the same as
        ' podbor.
        Calculate(Me.ComboBox1.SelectedIndex)
    End Sub

    Private Sub toCAD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles toCAD.Click
        ' If reading OUT_Acad or setting the text fails, a fixed message goes to the HELP control
        ' and the clipboard. The inner Try ignores a parent that has no HELP control.
        Clipboard.Clear()
        Try
            Clipboard.SetText(vdhvd.OUT_Acad)
        Catch
            Try
                Me.Parent.Controls("HELP").Text = "Типоразмер не был определен"
                Clipboard.SetText("Типоразмер не был определен")
            Catch
            End Try
        End Try
    End Sub

    ''' <summary>
    ''' The results overwrite the input boxes, so the user sees the values vdhvd actually used.
    ''' </summary>
    Private Sub Calculate(ByVal index As Short)
        vdhvd.IN_G = g.Text
        vdhvd.IN_H = onum.Text
        vdhvd.IN_T = t.Text
        vdhvd.IN_MaxV = vmax.Text
        vdhvd.IN_kSh = ComboBox2.Text
        vdhvd.Calculate_IN(index, 0)
        g.Text = vdhvd.OUT_G
        onum.Text = vdhvd.OUT_H
        t.Text = vdhvd.OUT_T
        vmax.Text = vdhvd.OUT_MaxV
        ComboBox2.Text = vdhvd.OUT_kSh
        srasch.Text = vdhvd.OUT_Sisk
        p.Text = vdhvd.OUT_RO
        nu.Text = vdhvd.OUT_NU
        z.Text = vdhvd.OUT_Z
        s.Text = vdhvd.OUT_S
        v.Text = vdhvd.OUT_V
        d.Text = vdhvd.OUT_DE
        ru.Text = vdhvd.OUT_R
        Me.ComboBox1.SelectedIndex = vdhvd.ComboBox1.SelectedIndex
        ' For example, sum 2 and z 3.5 give mes 7.
        mes.Text = CDbl(sum.Text) * CDbl(z.Text)
        tren.Text = CDbl(L.Text) * CDbl(ru.Text)
        ' Decimal.Round uses round-half-to-even. For example, 7 + 2.34 gives 9.3, and 9.25 would
        ' give 9.2.
        final.Text = Decimal.Round(Decimal.Add(CDec(mes.Text), CDec(tren.Text)), 1)
    End Sub

    Public Sub Starting()
        clear_vv()
        vdhvd.Starting()
        Select Case find_tips
            Case 0
                LV_KEY.ImageIndex = 0
                vdhvd.Findkrug()
            Case 1
                LV_KEY.ImageIndex = 1
                vdhvd.FindPryamoug()
        End Select

        ComboBox1.Items.Clear()
        Dim item
        For Each item In vdhvd.ComboBox1.Items
            ComboBox1.Items.Add(item)
        Next

        ComboBox2.Items.Clear()
        Dim sher
        For Each sher In vdhvd.ComboBox2.Items
            ComboBox2.Items.Add(sher)
        Next
        ' vdhvd must supply at least one ComboBox2 item, because index 0 has to exist.
        ComboBox2.SelectedIndex = 0
    End Sub

    Private Sub LV_KEY_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LV_KEY.Click
        Select Case find_tips
            Case 0
                find_tips = 1
            Case 1
                find_tips = 0
        End Select
        ' Calling Starting rebuilds the lists for the new mode and clears the old results.
        Starting()
    End Sub

    Private Sub Me_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Starting()
    End Sub

    Private Sub KPR(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles L.KeyPress, onum.KeyPress, ComboBox2.KeyPress, vmax.KeyPress, t.KeyPress, g.KeyPress, sum.KeyPress
        ' A key is accepted only if it appears in the box's Tag string, or is Backspace or Enter.
        ' With a Tag of "0123456789," a letter is rejected.
        If (sender.Tag.ToString.Contains(e.KeyChar.ToString)) Or e.KeyChar = ChrW(Keys.Back) Or e.KeyChar = ChrW(Keys.Enter) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
        ' Every keystroke clears the results, accepted or not, so results never sit beside edited
        ' inputs.
        clear_vv()
    End Sub

    Private Sub clear_vv()
        srasch.Text = "0"
        p.Text = "0"
        nu.Text = "0"
        s.Text = "0"
        v.Text = "0"
        d.Text = "0"
        z.Text = "0"
        ru.Text = "0"
        mes.Text = "0"
        tren.Text = "0"
        final.Text = "0"
    End Sub

    Private Sub Decimaler(ByVal sender As Object, ByVal e As System.EventArgs) Handles L.Leave, onum.Leave, ComboBox2.Leave, vmax.Leave, t.Leave, g.Leave, sum.Leave
        Try
            ' CDec uses the current culture. If it fails, commas become dots and Val reads the
            ' leading number, so "1,5x" becomes 1.5 and empty text becomes 0.
            sender.text = CDec(sender.text)
        Catch ex As Exception
            sender.text = CDec(Val(sender.text.Replace(",", ".")))
        End Try
    End Sub

    ''' <summary>
    ''' Returns 2 to abort, 1 when ComboBox1 has no selection, and 0 otherwise. Each clamped or
    ''' reparsed value is written back to its box.
    ''' </summary>
    Private Function Test1() As Byte
        Dim g As Integer
        Dim t As Single
        Dim onum As Integer
        Dim kst As Single
        Dim gmax As Single

        Dim L As Single
        Dim sum As Single
        Dim vmax As Single

        Test1 = 2

        Try
            ' Convert.ToInt32 rounds half to even, so 2.5 becomes 2. The Val fallback does not
            ' replace commas, so "1,5" becomes 1.
            g = Convert.ToInt32(CDec(Me.g.Text))
        Catch
            g = Val(Me.g.Text)
            Me.g.Text = g
        End Try

        Try
            vmax = Convert.ToSingle(CDec(Me.vmax.Text))
        Catch
            Me.vmax.Text = Me.vmax.Text.Replace(",", ".")
            vmax = Val(Me.vmax.Text)
            Me.vmax.Text = vmax
        End Try

        Try
            t = Convert.ToSingle(CDec(Me.t.Text))
        Catch
            Me.t.Text = Me.t.Text.Replace(",", ".")
            t = Val(Me.t.Text)
            Me.t.Text = t
        End Try

        Try
            onum = Convert.ToInt32(CDec(Me.onum.Text))
        Catch
            onum = Val(Me.onum.Text)
            Me.onum.Text = onum
        End Try

        Try
            kst = Convert.ToSingle(CDec(Me.ComboBox2.Text))
        Catch
            Me.ComboBox2.Text = Me.ComboBox2.Text.Replace(",", ".")
            kst = Val(Me.ComboBox2.Text)
            Me.ComboBox2.Text = kst
        End Try

        ' vmax is clamped before maxmax_g is called, because the g limit depends on it.
        If vmax < 0.01 Then vmax = 0.01 : Me.vmax.Text = vmax
        If vmax > 15 Then vmax = 15 : Me.vmax.Text = vmax

        gmax = vdhvd.maxmax_g(vmax)

        If g < 0 Then g = 0 : Me.g.Text = g
        ' Assigning the Single gmax to an Integer rounds it.
        If g > gmax Then g = gmax : Me.g.Text = g

        If t < -120 Then t = -120 : Me.t.Text = t
        If t > 120 Then t = 120 : Me.t.Text = t

        If onum < 0 Then onum = 0 : Me.onum.Text = onum
        If onum > 5000 Then onum = 5000 : Me.onum.Text = onum

        If kst < 0.1 Then kst = 0.1 : Me.ComboBox2.Text = kst
        If kst > 15 Then kst = 15 : Me.ComboBox2.Text = kst


        Try
            sum = Convert.ToSingle(CDec(Me.sum.Text))
        Catch
            Me.sum.Text = Me.sum.Text.Replace(",", ".")
            sum = Val(Me.sum.Text)
            Me.sum.Text = sum
        End Try

        If sum < 0 Then sum = 0 : Me.sum.Text = sum
        If sum > 5000 Then sum = 5000 : Me.sum.Text = sum

        Try
            L = Convert.ToSingle(CDec(Me.L.Text))
        Catch
            Me.L.Text = Me.L.Text.Replace(",", ".")
            L = Val(Me.L.Text)
            Me.L.Text = L
        End Try

        If L < 0 Then L = 0 : Me.L.Text = L
        If L > 5000 Then L = 5000 : Me.L.Text = L

        If Me.ComboBox1.SelectedIndex = -1 Then
            Test1 = 1
        Else
            Test1 = 0
        End If

        ' A gmax of 0 forces 2 whatever is selected, so neither button calculates.
        If gmax = 0 Then
            Test1 = 2
        End If
    End Function

    Private Sub toCAD_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles toCAD.MouseHover
        Try
            ' Sets a hover hint in the parent's HELP control. Any failure, such as a missing
            ' control, is ignored.
            Me.Parent.Controls("HELP").Text = "Скопировать в буфер обмена (для последующей вставки в CAD)"
        Catch ex As Exception
        End Try

    End Sub

    Private Sub toCAD_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles toCAD.MouseLeave
        Try
            ' Clears the hint when the pointer leaves the button.
            Me.Parent.Controls("HELP").Text = ""
        Catch ex As Exception
        End Try
    End Sub
End Class
