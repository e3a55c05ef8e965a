''' <summary>
''' Editing and deleting a word on the edit panel.
''' </summary>
Module DuzenlemeTestleri

    ''' <summary>
    ''' Sifresiz leaves the add panel showing, as the add tests check. Button11 then leaves that
    ''' panel and Button9 opens the edit panel.
    ''' </summary>
    Private Function Duzenle() As Form1
        Dim f = Meyveler()
        Sifresiz(f)
        f.Button11.PerformClick()
        f.Button9.PerformClick()
        Bekle(f.Panel4.Visible, "the edit panel")
        Return f
    End Function

    Sub Secilen_kelime_yuklenir_ve_kaydedilir()
        Dim f = Duzenle()
        f.EditYapilcak.SelectedItem = "apple"
        ' The chosen word loads its meaning in proper case and its example with a leading space,
        ' and SilinAdi holds the word.
        Esit("A Red Fruit| An Apple A Day|apple", f.TextBox5.Text & "|" & f.TextBox6.Text & "|" & f.SilinAdi.Text, "the chosen word loads")
        f.TextBox5.Text = "a green" & vbCrLf & "fruit"
        f.TextBox6.Text = "apple pie"
        f.SaveOlacakbu.PerformClick()
        Bekle(f.Panel3.Visible, "the confirmation panel")
        Bekle(f.OnayAyrintilari.Text.Contains("A Green Fruit"), "the new texts show: " & f.OnayAyrintilari.Text)
        Dim kayit = New XmlDocument()
        kayit.Load(Dosya())
        ' The two-line meaning is stored on one line in lower case, and the example gets "* " in
        ' front of it.
        Esit("a green fruit|* apple pie", kayit.SelectSingleNode("/YesRenbeRioSoftware/apple/agsmeans").InnerText & "|" &
             kayit.SelectSingleNode("/YesRenbeRioSoftware/apple/agsornek").InnerText, "the data file")
        ' A count of one shows that saving replaces the entry rather than adding a second one.
        Esit(1, kayit.SelectNodes("/YesRenbeRioSoftware/apple").Count, "one entry under the word")
        f.Button11.PerformClick()
        Ara(f, "apple")
        Esit("A Green Fruit", f.Oku.Text, "a search shows the new meaning")
    End Sub

    Sub Kaydet_bos_anlam_ve_secimsiz_bir_sey_degistirmez()
        Dim f = Duzenle()
        Dim once = File.ReadAllText(Dosya())
        Cevapla("OK")
        f.SaveOlacakbu.PerformClick()
        Bekle(Mesajlar.Last().Contains("To Edit A Word First"), "no word chosen")
        f.EditYapilcak.SelectedItem = "apple"
        f.TextBox5.Text = "  "
        Cevapla("OK")
        f.SaveOlacakbu.PerformClick()
        Bekle(Mesajlar.Last().Contains("You have to write meaning of"), "empty meaning")
        Bekle(f.Panel4.Visible, "still editing")
        ' Neither a save with no word chosen nor one with a spaces-only meaning may change a
        ' single character of the data file.
        Esit(once, File.ReadAllText(Dosya()), "nothing changed")
    End Sub

    Sub Sil_evet_siler_hayir_tutar()
        Dim f = Duzenle()
        Dim once = File.ReadAllText(Dosya())
        Cevapla("OK")
        f.DeleteYap.PerformClick()
        Bekle(Mesajlar.Last().Contains("Delete What ?"), "no word chosen")
        f.EditYapilcak.SelectedItem = "banana"
        ' Answering No to the delete question must leave the file exactly as it was.
        Cevapla("No")
        f.DeleteYap.PerformClick()
        Esit(once, File.ReadAllText(Dosya()), "No keeps it")
        ' The answers are given in order: Yes for the question, then OK for the success message.
        Cevapla("Yes", "OK")
        f.DeleteYap.PerformClick()
        Bekle(Mesajlar.Last().Contains("Deleted Successfully"), "deleted")
        Dim kayit = New XmlDocument()
        kayit.Load(Dosya())
        Esit(0, kayit.SelectNodes("/YesRenbeRioSoftware/banana").Count, "gone from the data file")
        ' Five entries less banana leaves four.
        Esit(4, kayit.SelectNodes("/YesRenbeRioSoftware/*").Count, "the others stay")
        ' The boxes are held as Object, so late binding finds Items on both the ComboBox and the
        ' ListBoxes.
        For Each kutu In New Object() {f.Ara_Kutusu, f.ListBox1, f.EditYapilcak}
            Bekle(Not kutu.Items.Contains("banana"), "gone from the lists")
        Next
        Bekle(f.Panel1.Visible, "back at the search panel")
    End Sub

End Module
