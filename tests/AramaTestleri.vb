''' <summary>
''' Search: from the box, the word list and its neighbour links, and recent searches; Clear;
''' saving a meaning to the desktop.
''' </summary>
Module AramaTestleri

    Sub Kutudan_arama_anlami_ve_ornegi_gosterir()
        ' The second record's stored name is the one that a search for "mp3 player" must find.
        Dim f = Ac(Kayit("apple", "a red" & vbLf & "   fruit", "an apple a day"), Kayit("mpucrakkkamiboslukverbirplayer", "a music box", "my mp3 player"))
        ' The spaces and capitals around the word must not stop the match. The meaning's line
        ' break and run of spaces become one space, and each word is shown in proper case. The
        ' example follows "* ", and the caption is the word in upper case followed by " :".
        Ara(f, " Apple ")
        Esit("A Red Fruit", f.Oku.Text, "meaning on one line, in proper case")
        Esit("* An Apple A Day", f.OrnekYaz.Text, "example")
        Esit("APPLE :", f.GroupBox1.Text, "caption")
        Ara(f, "mp3 player")
        Esit("A Music Box", f.Oku.Text, "a word with a space and a digit")
        ' Button2 is Clear.
        f.Button2.PerformClick()
        Esit("||", f.Ara_Kutusu.Text & "|" & f.Oku.Text & "|" & f.OrnekYaz.Text, "Clear empties the search box and both result boxes")
    End Sub

    Sub Bulunamayan_ve_bos_arama_mesaj_verir()
        Dim f = Meyveler()
        Ara(f, "melon")
        Bekle(f.Oku.Text.StartsWith("Unfortunately Melon Can't Be Found"), "not-found message: " & f.Oku.Text)
        Esit("", f.OrnekYaz.Text, "no example")
        Esit("MELON :", f.GroupBox1.Text, "caption")
        Ara(f, "   ")
        Esit("First You Have To write a word to search", f.Oku.Text, "prompt")
        ' The prompt is drawn at zoom 2. The next successful search must set the zoom back to 1,
        ' or later results would stay enlarged.
        Esit(2.0F, f.Oku.ZoomFactor, "the prompt is enlarged")
        Ara(f, "apple")
        Esit(1.0F, f.Oku.ZoomFactor, "results are not")
        Ara(f, "x^2")
        ' Only some error text other than the previous result, with an empty example, is required,
        ' so the exact wording of the error is not fixed by this test.
        Bekle(f.Oku.Text <> "" AndAlso f.Oku.Text <> "A Red Fruit" AndAlso f.OrnekYaz.Text = "", "a word the search cannot look up shows its error: " & f.Oku.Text)
        Esit("X^2 :", f.GroupBox1.Text, "caption")
    End Sub

    Sub Listeden_cift_tik_ve_komsu_baglantilar()
        Dim f = Meyveler()
        f.ListBox1.SelectedItem = "cherry"
        ' ListBox has no method that performs a double click, so the event is raised through its
        ' protected OnDoubleClick, named here as a string.
        Olay(f.ListBox1, "OnDoubleClick", EventArgs.Empty)
        Esit("A Small Fruit", f.Oku.Text, "the double-clicked word is searched")
        Esit("banana|apple|grape|lemon", f.yaz1.Text & "|" & f.yaz2.Text & "|" & f.yaz3.Text & "|" & f.yaz4.Text, "neighbour links")
        Bekle(f.yaz3.Visible, "links show")
        ' The click arguments are built from the label's first link, as a real click on the link
        ' text would give.
        Olay(f.yaz3, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(f.yaz3.Links(0)))
        Esit("A Vine Fruit", f.Oku.Text, "a link searches its word")
    End Sub

    Sub Son_aramalar_bir_kez_tutulur_secilir_ve_temizlenir()
        Dim f = Meyveler()
        Ara(f, "apple")
        ' The padded " apple " counts as the same word, so the history keeps apple once and in
        ' first-search order.
        Ara(f, " apple ")
        Ara(f, "lemon")
        Esit("apple|lemon", Liste(f.Digerleri), "each searched word once")
        ' Setting SelectedIndex raises the selection change, and that alone runs the search.
        f.Digerleri.SelectedIndex = 0
        Esit("A Red Fruit", f.Oku.Text, "choosing a recent search searches it")
        f.MenuItem8.PerformClick()
        Esit("", Liste(f.Digerleri), "Clear History")
        ' Emptying the list must not start a search, so the result box keeps the last meaning.
        Esit("A Red Fruit", f.Oku.Text, "clearing searches nothing")
    End Sub

    Sub Kaydet_anlami_masaustune_yazar()
        Dim f = Meyveler()
        ' The desktop folder is built from HOME, so the saved file is expected there.
        ' CreateDirectory does nothing if the folder already exists.
        Dim masaustu = Path.Combine(Environment.GetEnvironmentVariable("HOME"), "Desktop")
        Directory.CreateDirectory(masaustu)
        ' A search from the box does not count as a choice for saving. Only a word chosen in
        ' ListBox1 does, so here a warning is shown and no file is written.
        Ara(f, "apple")
        Cevapla("OK")
        f.Button10.PerformClick()
        Bekle(Mesajlar.Last().StartsWith("You Didn't Select Any Word To Save"), "warning with no word chosen from the list")
        Esit(0, Directory.GetFiles(masaustu).Length, "nothing written")
        f.ListBox1.SelectedItem = "apple"
        Olay(f.ListBox1, "OnDoubleClick", EventArgs.Empty)
        ' The file is still expected even though the message box raised by the save is answered
        ' No.
        Cevapla("No")
        f.Button10.PerformClick()
        Dim yazi = File.ReadAllText(Path.Combine(masaustu, "MeaningOf_apple.txt"))
        Bekle(yazi.Contains("A Red Fruit") AndAlso yazi.Contains("* An Apple A Day"), "meaning and example saved: " & yazi)
        f = Ac(Kayit("andayirimbirazeor", "either", "tea and/or coffee"))
        ' The "/" in "and/or" cannot appear in a file name, so the save must report failure. The
        ' only file left is apple's, from the earlier save.
        f.ListBox1.SelectedItem = "and/or"
        Olay(f.ListBox1, "OnDoubleClick", EventArgs.Empty)
        Cevapla("OK")
        f.Button10.PerformClick()
        Bekle(Mesajlar.Last().StartsWith("AND/OR is not saved"), "a name that cannot be a file name is not reported saved: " & Mesajlar.Last())
        Esit(1, Directory.GetFiles(masaustu).Length, "nothing more written")
    End Sub

End Module
