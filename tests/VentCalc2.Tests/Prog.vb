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

End Module
