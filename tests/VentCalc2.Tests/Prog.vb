<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Starts the program as a user does: a fresh Templates folder holding the duct table vv.xml
''' (so FVV.Starting finds it and shows no message box), then the main window VC2 shown.
''' </summary>
Friend Module Prog

    Function Start() As VC2
        Dim templates As String = IO.Path.Combine(IO.Path.GetTempPath(), "vc2-" & Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(templates)
        IO.File.Copy(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "vv.xml"), IO.Path.Combine(templates, "vv.xml"))
        Environment.SetEnvironmentVariable("XDG_TEMPLATES_DIR", templates)
        Dim okno As New VC2
        okno.Show()
        Application.DoEvents()
        Return okno
    End Function

    ''' <summary>Presses the VC2 button whose Tag is the module number and returns the module.</summary>
    Function Modul(ByVal okno As VC2, ByVal tag As String) As Control
        Dim knopka = okno.Controls.OfType(Of Button)().First(Function(b) CStr(b.Tag) = tag)
        knopka.PerformClick()
        Application.DoEvents()
        Return okno.Controls.OfType(Of UserControl)().Single(Function(m) m.Visible)
    End Function

    ''' <summary>A control by its designer name, anywhere inside root.</summary>
    Function Ctl(ByVal root As Control, ByVal name As String) As Control
        Return root.Controls.Find(name, True).Single()
    End Function

    ''' <summary>Types each value of the name/value pairs into the box of that name.</summary>
    Sub Vvod(ByVal root As Control, ByVal ParamArray pary() As String)
        For i = 0 To pary.Length - 1 Step 2
            Ctl(root, pary(i)).Text = pary(i + 1)
        Next
    End Sub

    ''' <summary>Clicks a control: a button as the user can (not while disabled), a picture label through its Click.</summary>
    Sub Klik(ByVal root As Control, ByVal name As String)
        Klik(Ctl(root, name))
    End Sub

    Sub Klik(ByVal c As Control)
        If TypeOf c Is Button Then
            DirectCast(c, Button).PerformClick()
        Else
            c.GetType().GetMethod("OnClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(c, {EventArgs.Empty})
        End If
    End Sub

    ''' <summary>The texts of the named boxes joined with "|", to compare several results at once.</summary>
    Function Tekst(ByVal root As Control, ByVal ParamArray imena() As String) As String
        Return String.Join("|", imena.Select(Function(n) Ctl(root, n).Text))
    End Function

End Module
