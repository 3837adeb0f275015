''' <summary>
''' Acts as the main window of a calculation program: a row of buttons, each identified by its Tag
''' number, picks which one of a set of embedded module panels is shown, and hovering over a button
''' puts a short description in the HELP label. Every switch first hides all panels through Hide_all
''' and then shows one. As a panel becomes visible, the VisibleChanged handler calls its Starting
''' routine, so a panel is set up again each time it reappears. On first display only the
''' legal-information tabs are shown. Labels serve as the drag area and as the close, minimise and
''' information buttons.
''' </summary>
Public Class VC2
    ''' <summary>
    ''' Last pointer position inside Label1 while the left button is up; each drag step is measured
    ''' against it.
    ''' </summary>
    Dim t_x, t_y As Int16
    Protected Friend nakopit As Int16 = 0


    ''' <summary>
    ''' Прячет все окна модулей
    ''' </summary>
    ''' <remarks></remarks>

    Private Sub Hide_all()
        ' Also hides licenziya, so any caller that wants to show a single panel must call this
        ' first. Hiding raises VisibleChanged, but the handler does not start the panel.
        Fvv1.Visible = False        '- vozdux
        Vsn1.Visible = False        'Volume sheet metalic +
        Zont1.Visible = False       'ZONT
        DrDi1.Visible = False    'diamg
        Ve1.Visible = False         'ES
        Logic1.Visible = False      '-logic
        RDiKo1.Visible = False   'конфузор
        ReSe1.Visible = False       'otverstia
        Rvv1.Visible = False        ' сопр надо
        Ro1.Visible = False         'диаметры
        DrKl1.Visible = False       '-klapan
        Kalor1.Visible = False  '-- kalorifer
        licenziya.Visible = False
    End Sub


    Private Sub BUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BE3.Click, BE2.Click, BE1.Click, BE0.Click, BE6.Click _
    , BV1.Click, BV0.Click, BK1.Click, BK2.Click, BK0.Click, BE4.Click, BE5.Click

        ' Because everything is hidden first, clicking the button of a panel that is already
        ' visible hides and reshows it, which makes its Starting routine run again.
        Hide_all()
        ' Tag is read late bound and matched against the numeric cases, and the integer 1 assigned
        ' to Visible converts to True. A tag of 9, or one that matches no case, leaves every panel
        ' hidden.
        Select Case sender.tag

            Case 0  'vozduxovody
                Fvv1.Visible = 1
            Case 1  'rvv
                Rvv1.Visible = 1
            Case 2  'diafragma konfuzor
                RDiKo1.Visible = 1
            Case 3     'disrosinq
                DrDi1.Visible = True
            Case 4  'otvod rezinovij
                Ro1.Visible = 1
            Case 5 'droselnaunaq sacuiqsaq klapan'
                DrKl1.Visible = True
            Case 6 'volumetricheskij sheet
                Vsn1.Visible = 1
            Case 7  'zonty
                Zont1.Visible = 1
            Case 8  'setki
                ReSe1.Visible = 1
            Case 9
            Case 10  'kalorifer
                Kalor1.Visible = True
            Case 11  'estestvenaq ventiliaciq
                Ve1.Visible = True
            Case 12 'logic
                Logic1.Visible = True
        End Select
    End Sub


    Private Sub BUTTON_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BE3.MouseEnter, BE2.MouseEnter, BE1.MouseEnter, BE0.MouseEnter, BE6.MouseEnter _
    , BV1.MouseEnter, BV0.MouseEnter, BK1.MouseEnter, BK2.MouseEnter, BK0.MouseEnter, BE4.MouseEnter, BE5.MouseEnter

        ' Uses the same Tag numbering as the click handler, so a new button needs matching cases
        ' in both. Tag 9, or an unknown tag, leaves the previous text in place.
        Select Case sender.tag
            Case 0
                HELP.Text = "Управление перечнем воздуховодов"
            Case 1
                HELP.Text = "Расчет воздуховода"
            Case 2
                HELP.Text = "Расчет конфузора / диффузора"
            Case 3
                HELP.Text = "Расчет дроссельной диафрагмы"
            Case 4
                HELP.Text = "Расчет отводов / колена"
            Case 5
                HELP.Text = "Расчет дроссельного клапана"
            Case 6
                HELP.Text = "Расчет унифицированных деталей по ВСН 353-86"
            Case 7
                HELP.Text = "Расчет приточной / вытяжной шахты"
            Case 8
                HELP.Text = "Расчет решеток / сеток"
            Case 9
            Case 10
                HELP.Text = "Расчет тепловой нагрузки калорифера"
            Case 11
                HELP.Text = "Расчет естественной вентиляции"
            Case 12
                HELP.Text = "Ускоренный расчет сети - мгновенно генерирует математически приблеженный к реальному образ вентиляционной сети, на основании минимальных исходных данных и рассчитывает её сопротивление."

        End Select
    End Sub

    Private Sub BUTTON_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BE3.MouseLeave, BE2.MouseLeave, BE1.MouseLeave, BE0.MouseLeave, BE6.MouseLeave _
    , BV1.MouseLeave, BV0.MouseLeave, BK1.MouseLeave, BK2.MouseLeave, BK0.MouseLeave, BE4.MouseLeave, BE5.MouseLeave
        ' Restores the default title text whenever the pointer leaves any of the buttons.
        HELP.Text = "Vent-Calc 2.0.6.2011 /donateware/"
    End Sub


    Private Sub MODUL_VisibleChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Fvv1.VisibleChanged, Vsn1.VisibleChanged, Zont1.VisibleChanged, DrDi1.VisibleChanged _
    , Ve1.VisibleChanged, Logic1.VisibleChanged, RDiKo1.VisibleChanged, ReSe1.VisibleChanged, Rvv1.VisibleChanged, Ro1.VisibleChanged, DrKl1.VisibleChanged, Kalor1.VisibleChanged

        ' Starting is called late bound on whichever panel raised the event, so every panel listed
        ' in Handles must expose a public Starting method, or a MissingMemberException is thrown
        ' at run time. Only the change to visible starts a panel; hiding does not.
        If sender.visible = True Then sender.Starting()
    End Sub


    Protected Sub ME_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        ' Shown is raised once, on first display, so the program opens on the legal tabs with
        ' every module panel hidden.
        Hide_all()
        licenziya.Visible = True
        ' Selects the second tab, index 1, rather than the first.
        licenziya.SelectTab(1)
        HELP.Text = "Vent-Calc 2.0.6.2011 /donateware/"
    End Sub


    ''' <summary>
    ''' Moving FORM
    ''' </summary>
    ''' <remarks></remarks>

    Private Sub Label1_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label1.MouseMove

        Dim sx, sy As Int16
        ' While the left button is held, the label moves with the form, so the pointer's position
        ' relative to the label drifts only by the latest step. For example, a grab at X=50
        ' followed by a move to X=58 gives sx=8. The form then shifts 8 pixels right, and the
        ' pointer is back at about X=50.
        sx = e.X - t_x
        sy = e.Y - t_y

        If e.Button = Windows.Forms.MouseButtons.Left Then
            Me.Left = Me.Left + sx
            Me.Top = Me.Top + sy
        Else
            ' With the left button up, the position is only recorded, so the first drag step is
            ' measured from the last move seen before the press.
            t_x = e.X
            t_y = e.Y
        End If

    End Sub

    ''' <summary>
    ''' Закрытие программы
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub X_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click
        End
    End Sub

    ''' <summary>
    ''' Сворачивание окна
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub Y_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub


    ''' <summary>
    ''' Отобразить Правовую информацию
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub Z_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.Click
        ' Shows the legal tabs but keeps whichever tab was last selected, whereas the startup
        ' handler forces the second one.
        Hide_all()
        licenziya.Visible = True

    End Sub


    Private Sub X_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.MouseEnter
        ' Each of the three labels has its own hover image, 0, 1 or 2, and all return to the
        ' shared image 3 when the pointer leaves.
        Me.Label2.ImageIndex = 0
    End Sub
    Private Sub X_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.MouseLeave
        Me.Label2.ImageIndex = 3
    End Sub

    Private Sub Y_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.MouseEnter
        Me.Label3.ImageIndex = 1
    End Sub
    Private Sub Y_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.MouseLeave
        Me.Label3.ImageIndex = 3
    End Sub

    Private Sub Z_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.MouseEnter
        Me.Label4.ImageIndex = 2
    End Sub
    Private Sub Z_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.MouseLeave
        Me.Label4.ImageIndex = 3
    End Sub


    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        ' Keeps the window above other windows while the box is checked and releases it when the
        ' box is cleared.
        TopMost = CheckBox1.Checked
    End Sub


    ''' <summary>
    ''' проверка регистрации 
    ''' </summary>
    ''' <returns>Всегда Истино</returns>
    ''' <remarks></remarks>
    Protected Friend Function regstatus() As Boolean
        ' The flag is never changed, so every call returns True.
        Dim debug As Boolean = True

        Return debug
    End Function


    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)

        Try
            System.Diagnostics.Process.Start("http://www.heatingfirm.example")
        Catch
        End Try
    End Sub

    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        Try
            ' Any failure to start the mail handler is caught and ignored, so the click then has
            ' no visible effect.
            System.Diagnostics.Process.Start("mailto:contact@mailhost.example")
        Catch
        End Try
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged

    End Sub
End Class
