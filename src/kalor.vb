''' <summary>
''' Computes an air heat load, the water flow needed to carry it at two supply/return temperature
''' pairs, and a pipe diameter. Each input box accepts only the characters listed in its Tag, and
''' every keypress clears the results so stale figures never stay beside edited inputs. Leaving a
''' box rewrites its text as a decimal. The button clamps the inputs, writes the clamped values back
''' to their boxes, and fills the four result boxes.
''' </summary>
Public Class kalor

    Private Sub KPR(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles _
   KAL_L.KeyPress, KAL_tn.KeyPress, KAL_tv.KeyPress, KAL_th_su.KeyPress, KAL_tg_su.KeyPress, KAL_th_ts.KeyPress, KAL_tg_ts.KeyPress
        ' Backspace and Enter always pass; any other character passes only if the sender's Tag
        ' text contains it.
        If sender.Tag.ToString.Contains(e.KeyChar.ToString) Or (e.KeyChar = ControlChars.Back Or e.KeyChar = ControlChars.Cr) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
        clear_vv()
    End Sub

    Private Sub clear_vv()
        KAL_Q.Text = ""
        KAL_G_su.Text = ""
        KAL_G_ts.Text = ""
        KAL_diam.Text = ""
    End Sub

    Private Sub Decimaler(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
    KAL_L.Leave, KAL_tn.Leave, KAL_tv.Leave, KAL_th_su.Leave, KAL_tg_su.Leave, KAL_th_ts.Leave, KAL_tg_ts.Leave
        Try
            sender.text = CDec(sender.text)
        Catch ex As Exception
            ' Reached when the text won't convert under the current culture; commas become dots
            ' for Val, so "12,5" gives 12.5, and non-numeric text gives 0.
            sender.text = CDec(Val(sender.text.Replace(",", ".")))
        End Try
    End Sub

    Private Sub KAL_rasch_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles raschet.Click
        ' Any failed conversion jumps to the empty Catch, leaving the remaining outputs blank.
        Try
            Dim L, tn, tv, tg_besp, th_besp As Decimal
            Dim Q As Decimal
            L = CDec(KAL_L.Text)
            tn = CDec(KAL_tn.Text)
            tv = CDec(KAL_tv.Text)
            If L < 0 Then L = 100
            ' tn is held in -70..15, then tv is kept above tn and at most 50; tn=20, tv=10 gives
            ' tn=15, tv=16.
            If tn > 15 Then tn = 15
            If tn < -70 Then tn = -70
            If tv < tn Then tv = tn + 1
            If tv > 50 Then tv = 50
            ' L=3600, tn=-20, tv=18 gives Q = 1.2 × 1 × 38 = 45.6.
            Q = 1.2 * (L / 3600) * (tv - tn)
            KAL_L.Text = L
            KAL_tn.Text = tn
            KAL_tv.Text = tv
            KAL_Q.Text = Math.Round(Q, 1)

            tg_besp = CDec(KAL_tg_su.Text)
            th_besp = CDec(KAL_th_su.Text)
            If tg_besp < 55 Then tg_besp = 55
            If tg_besp > 100 Then tg_besp = 100
            If th_besp < 40 Then th_besp = 40
            ' Return is forced 7 below supply when not lower, so the divisor below is never zero.
            If th_besp >= tg_besp Then th_besp = tg_besp - 7
            ' Q=45.6, difference 20 gives 3.6 × 45600 / 83.74 ≈ 1960.3.
            Dim G_kalor As Decimal = 3.6 * (Q * 1000 / ((tg_besp - th_besp) * 4.187))
            KAL_tg_su.Text = tg_besp
            KAL_th_su.Text = th_besp
            KAL_G_su.Text = Math.Round(G_kalor, 1)

            Dim G_kalor_ts As Decimal
            Dim tg_besp_ts, th_besp_ts As Decimal
            tg_besp_ts = CDec(KAL_tg_ts.Text)
            th_besp_ts = CDec(KAL_th_ts.Text)
            If tg_besp_ts < 55 Then tg_besp_ts = 55
            If tg_besp_ts > 200 Then tg_besp_ts = 200
            If th_besp_ts < 40 Then th_besp_ts = 40
            If th_besp_ts >= tg_besp_ts Then th_besp_ts = tg_besp_ts - 7
            G_kalor_ts = 3.6 * (Q * 1000 / ((tg_besp_ts - th_besp_ts) * 4.187))
            KAL_tg_ts.Text = tg_besp_ts
            KAL_th_ts.Text = th_besp_ts
            KAL_G_ts.Text = Math.Round(G_kalor_ts, 1)
            Dim diam As Decimal
            ' Recomputes the second flow, divides by 3600, 0.6 and 1000, takes the circle-area
            ' diameter and scales by 1000, with a floor of 15.
            diam = ((4 * (3.6 * (Q * 1000 / ((tg_besp_ts - th_besp_ts) * 4.187)) / 3600 / 0.6 / 1000)) / Math.PI) ^ 0.5 * 1000
            If diam < 15 Then diam = 15
            KAL_diam.Text = Math.Round(diam, 0)
        Catch ex As Exception

        End Try

    End Sub

    Public Sub New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

    Public Sub starting()
        clear_vv()
    End Sub

    Private Sub Me_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Outputs start empty.
        starting()
    End Sub
End Class
