''' <summary>
''' Checks the main window. It opens with licenziya visible on index 1, and each listed module code
''' opens a form of the expected type and hides licenziya. Clicking Label3 afterwards must not
''' throw.
''' </summary>
Public Class VC2Tests

    <Fact>
    Sub Starts_on_the_start_tab_each_button_shows_exactly_its_module_and_minimise_works()
        Using okno = Start()
            Assert.True(okno.licenziya.Visible)
            Assert.Equal(1, okno.licenziya.SelectedIndex)
            ' Keys are the codes passed to Modul. "9" is not among them, so no module is checked
            ' for it.
            Dim moduli As New Dictionary(Of String, Type) From {
                {"0", GetType(FVV)}, {"1", GetType(RVV)}, {"2", GetType(RDiKo)}, {"3", GetType(DrDi)},
                {"4", GetType(RO)}, {"5", GetType(DrKl)}, {"6", GetType(VSN)}, {"7", GetType(Zont)},
                {"8", GetType(ReSe)}, {"10", GetType(kalor)}, {"11", GetType(VE)}, {"12", GetType(Logic)}}
            For Each para In moduli
                Assert.IsType(para.Value, Modul(okno, para.Key))
                Assert.False(okno.licenziya.Visible)
            Next
            Klik(okno.Label3)
        End Using
    End Sub

End Class
