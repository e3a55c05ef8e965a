''' <summary>
''' Adding a word: the add panel, its checks, the confirmation panel, Reset and "Add New Word".
''' </summary>
Module EklemeTestleri

    ''' <summary>
    ''' Fills the word, meaning and example boxes, then clicks Button1 to add. Any message box this
    ''' raises must be answered beforehand with Cevapla.
    ''' </summary>
    Private Sub Ekle(ByVal f As Form1, ByVal kelime As String, ByVal anlam As String, ByVal ornek As String)
        f.TextBox1.Text = kelime
        f.TextBox2.Text = anlam
        f.TextBox3.Text = ornek
        f.Button1.PerformClick()
    End Sub

    Sub Kelime_ekler_ve_yazildigi_gibi_bulur()
        Dim f = Meyveler()
        Sifresiz(f)
        Bekle(f.Panel2.Visible, "the add panel")
        Ekle(f, "rock & roll 2", "a kind of" & vbCrLf & "music", "we play rock & roll 2 tonight")
        Bekle(f.Panel3.Visible, "the confirmation panel")
        Esit("ROCK & ROLL 2 :", f.GroupBox2.Text, "confirmation caption")
        Bekle(f.OnayAyrintilari.Text.Contains("A Kind Of Music"), "confirmation details: " & f.OnayAyrintilari.Text)
        Dim kayit = New XmlDocument()
        kayit.Load(Dosya())
        ' XML element names cannot hold spaces or "&", so the entry is stored under this name
        ' rather than the typed word.
        Dim ad = "rockboslukverbirveisaretiatbirboslukverbirrollboslukverbirikiraakkami"
        Esit("a kind of music|* we play rock & roll 2 tonight", kayit.SelectSingleNode("/YesRenbeRioSoftware/" & ad & "/agsmeans").InnerText & "|" &
             kayit.SelectSingleNode("/YesRenbeRioSoftware/" & ad & "/agsornek").InnerText, "the entry in the data file")
        For Each kutu In New Object() {f.Ara_Kutusu, f.ListBox1, f.EditYapilcak}
            Bekle(kutu.Items.Contains("rock & roll 2"), "listed as typed")
        Next
        f.Button11.PerformClick()
        Ara(f, "rock & roll 2")
        Esit("A Kind Of Music", f.Oku.Text, "a search finds it")
        ' Goster opens a new window, which must read the word back from the data file and list it
        ' as typed.
        f.Close()
        Bekle(Goster().ListBox1.Items.Contains("rock & roll 2"), "a new run lists it as typed")
    End Sub

    Sub Eksik_alanlar_yalniz_kendi_alanini_isaretler()
        Dim f = Meyveler()
        Sifresiz(f)
        Dim once = File.ReadAllText(Dosya())
        ' Turns the three error marks into a string, word then meaning then example. For example,
        ' "010" means only the meaning is marked.
        Dim isaretler = Function() String.Join("", New Boolean() {f.ErrorVar1.Visible, f.ErrorVar2.Visible, f.ErrorVar3.Visible}.Select(Function(b) If(b, "1", "0")))
        Cevapla("OK")
        Ekle(f, "  ", "a fruit", "a sentence")
        Bekle(Mesajlar.Last().Contains("You Have To Write A Word To Add"), "empty word")
        Esit("100", isaretler(), "only the word is marked")
        Esit(Color.Red, f.Label1.ForeColor, "its label is red")
        Cevapla("OK")
        Ekle(f, "123", "a number", "a sentence")
        ' A word made only of digits is refused, just as an empty one is.
        Bekle(Mesajlar.Last().Contains("You Can't Add Only Numbers"), "digits only")
        Cevapla("OK")
        Ekle(f, "kiwi", " ", "a sentence")
        Bekle(Mesajlar.Last().Contains("You have to write meaning of"), "empty meaning")
        Esit("010", isaretler(), "only the meaning is marked")
        ' Each check clears the marks left by the one before, so the word label goes back to
        ' black.
        Esit(Color.Black, f.Label1.ForeColor, "the word's mark is cleared")
        Cevapla("OK")
        Ekle(f, "kiwi", "a fruit", "")
        Bekle(Mesajlar.Last().Contains("You have to write a sentence with"), "empty example")
        Esit("001", isaretler(), "only the example is marked")
        ' None of the refused adds may write to the data file.
        Esit(once, File.ReadAllText(Dosya()), "nothing written")
    End Sub

    Sub Var_olan_kelime_duzenlemeye_acilir()
        Dim f = Meyveler()
        Sifresiz(f)
        Cevapla("Yes")
        ' The word already exists, so adding it offers an edit. Yes opens the edit panel with the
        ' stored meaning and example, not the newly typed ones.
        Ekle(f, "apple", "something", "else")
        Bekle(Mesajlar.Last().Contains("Would You Like To Edit This Word?"), "offers to edit")
        Bekle(f.Panel4.Visible, "the edit panel")
        Esit("A Red Fruit", f.TextBox5.Text, "its meaning")
        Esit(" An Apple A Day", f.TextBox6.Text, "its example")
    End Sub

    Sub Sayac_Reset_ve_yeni_kelime_bos_panel_verir()
        Dim f = Meyveler()
        Sifresiz(f)
        f.TextBox1.Text = "kiwi"
        ' The count follows the typed word: "kiwi" gives 4, measured against a limit of 35.
        Esit("Your new word entry has 4 characters of maximum 35.", f.Label4.Text, "Label4 counts")
        Cevapla("OK")
        ' The empty meaning is refused and marked, which gives Reset a mark to clear.
        Ekle(f, "kiwi", "", "")
        f.Button4.PerformClick()
        Esit("|||False", f.TextBox1.Text & "|" & f.TextBox2.Text & "|" & f.TextBox3.Text & "|" & f.ErrorVar2.Visible, "Reset empties and unmarks")
        Ekle(f, "kiwi", "a green fruit", "kiwi juice")
        ' reEntery leaves the confirmation panel for an empty add panel and puts back the add
        ' title.
        f.reEntery.PerformClick()
        Bekle(f.Panel2.Visible AndAlso Not f.Panel3.Visible, "back at the add panel")
        Esit("|||RenbeRio Dictionary Add New", f.TextBox1.Text & "|" & f.TextBox2.Text & "|" & f.TextBox3.Text & "|" & f.Text, "empty, with the add title")
    End Sub

End Module
