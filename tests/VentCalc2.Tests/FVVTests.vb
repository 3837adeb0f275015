Imports System.Data

''' <summary>
''' Tests the duct size list module (tag "0"). Unchecking a type size and moving a size to the
''' unused list changes what the other modules offer. Saving rewrites vv.xml in the module's dir.
''' </summary>
Public Class FVVTests

    <Fact>
    Sub Duct_list_changes_are_written_to_vv_xml_and_reach_the_other_modules()
        Using okno = Start()
            ' Module 2 is opened before the edits so that later the same instance, not a new one,
            ' can be shown to have a refilled ComboBox1.
            Dim konfuzor = DirectCast(Modul(okno, "2"), RDiKo)
            Assert.Contains("   Ø 200", konfuzor.ComboBox1.Items.Cast(Of Object).Select(Function(o) CStr(o)))
            Dim spisok = DirectCast(Modul(okno, "0"), FVV)
            Dim i = spisok.tiporazmer.Items.IndexOf(CShort(1000))
            ' After type 1000 is unchecked and selected, its rectangular size 100 x 1000 is no
            ' longer in List_isp.
            spisok.tiporazmer.SetItemChecked(i, False)
            spisok.tiporazmer.SelectedIndex = i
            Assert.DoesNotContain("100 x 1000", spisok.List_isp.Items.Cast(Of Object).Select(Function(o) CStr(o)))

            spisok.List_isp.SelectedItem = "   Ø 200"
            spisok.sel_neisp.PerformClick()
            Assert.Contains("   Ø 200", spisok.List_neisp.Items.Cast(Of Object).Select(Function(o) CStr(o)))
            ' zapisat writes the table; the read-back stores the flags "Исп" and "u_2" as the text
            ' "false".
            spisok.zapisat.PerformClick()

            Dim tablica As New DataSet
            tablica.ReadXml(IO.Path.Combine(spisok.dir, "vv.xml"))
            Assert.Equal("false", tablica.Tables("Tips").Select("Тип = '1000'")(0)("Исп"))
            Assert.Equal("false", tablica.Tables("Vozd").Select("u = '   Ø 200'")(0)("u_2"))

            Assert.Same(konfuzor, Modul(okno, "2"))
            Dim razmery = konfuzor.ComboBox1.Items.Cast(Of Object).Select(Function(o) CStr(o)).ToList()
            Assert.Contains("   Ø 180", razmery)
            Assert.DoesNotContain("   Ø 200", razmery)
            ' Ø 1000 drops out together with the unchecked type 1000, while Ø 180 stays.
            Assert.DoesNotContain("   Ø 1000", razmery)
        End Using
    End Sub

    <Fact>
    Sub Added_size_is_found_by_the_next_sizing_before_saving()
        Using okno = Start()
            Dim spisok = DirectCast(Modul(okno, "0"), FVV)
            Vvod(spisok, "nestandart", "300")
            ' The 300 typed into nestandart is added without saving and is still a candidate, but
            ' its 70686 мм² is below the 83333 needed.
            spisok.add_nest.PerformClick()
            Vvod(spisok, "g", "1200", "vmax", "4", "t", "20", "onum", "0")
            spisok.podbor.PerformClick()
            ' 1200 м³/ч at 4 м/с needs 83333 мм²: Ø 315 is too small, Ø 355 the first that fits.
            Assert.Equal("   Ø 355|98980", spisok.ComboBox1.Text & "|" & Tekst(spisok, "s"))
        End Using
    End Sub

End Class
