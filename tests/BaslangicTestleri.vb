''' <summary>
''' The start: the window opens on the data file beside the program with its word lists filled.
''' </summary>
Module BaslangicTestleri

    Sub Listeler_kelimeleri_yazildigi_gibi_gosterir()
        Dim f = Ac(Kayit("apple", "a fruit", "an apple"), Kayit("iceboslukverbircream", "a cold sweet", "ice cream in summer"),
                   Kayit("mpucrakkkami", "a sound file", "an mp3 song"))
        Esit("apple|ice cream|mp3", Liste(f.ListBox1), "ListBox1")
        Esit("apple|ice cream|mp3", Liste(f.Ara_Kutusu), "Ara_Kutusu")
        Esit("apple|ice cream|mp3", Liste(f.EditYapilcak), "EditYapilcak")
        Bekle(f.Panel1.Visible, "the search panel shows")
    End Sub

End Module
