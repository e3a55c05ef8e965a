''' <summary>
''' The result boxes' menus, Counter, Help and Exit.
''' </summary>
Module MenuTestleri

    Sub Renk_ve_yazi_tipi_secilir_iptal_degistirmez()
        Dim f = Meyveler()
        f.ColorDialog1.Color = Color.Red
        ' Each Cevapla clears Yanitlanan, so the same reused dialog form is answered again; OK
        ' keeps ColorDialog1's preset colour, here Red.
        Cevapla("OK")
        f.MenuItem36.PerformClick()
        Esit(Color.Red.ToArgb(), f.Oku.ForeColor.ToArgb(), "Oku's colour")
        f.ColorDialog1.Color = Color.Blue
        ' On Cancel the Blue set on ColorDialog1 is not applied, so Oku stays Red.
        Cevapla("Cancel")
        f.MenuItem36.PerformClick()
        Esit(Color.Red.ToArgb(), f.Oku.ForeColor.ToArgb(), "Cancel keeps it")
        Cevapla("OK")
        ' ColorDialog1 still holds Blue from the cancelled choice, so OK on this menu gives
        ' OrnekYaz Blue.
        f.MenuItem7.PerformClick()
        Esit(Color.Blue.ToArgb(), f.OrnekYaz.ForeColor.ToArgb(), "OrnekYaz's colour")
        f.FontDialog1.Font = New Font(f.OrnekYaz.Font.FontFamily, 20)
        Cevapla("OK")
        f.MenuItem6.PerformClick()
        Esit(20.0F, f.OrnekYaz.Font.Size, "OrnekYaz's font")
        Cevapla("Cancel")
        ' Oku's font never became size 20, so this check shows that Cancel did not apply
        ' FontDialog1's font.
        f.MenuItem39.PerformClick()
        Bekle(f.Oku.Font.Size <> 20.0F, "Cancel keeps Oku's font")
    End Sub

    Sub Kopyala_secili_yaziyi_panoya_koyar()
        Dim f = Meyveler()
        Ara(f, "apple")
        ' Start 2 and length 3 select "Red" in the text shown for apple; MenuItem3 copies Oku's
        ' selection.
        f.Oku.Select(2, 3)
        f.MenuItem3.PerformClick()
        Esit("Red", Clipboard.GetText(), "the clipboard")
        f.OrnekYaz.Select(5, 5)
        f.MenuItem35.PerformClick()
        Esit("Apple", Clipboard.GetText(), "the clipboard")
    End Sub

    Sub Yakinlastirma_ve_isaretler()
        Dim f = Meyveler()
        f.MenuItem5.PerformClick()
        ' Large sets ZoomFactor 2 and moves the check from Regular; each box has its own pair of
        ' items.
        Esit("2|False|True", f.Oku.ZoomFactor & "|" & f.MenuItem4.Checked & "|" & f.MenuItem5.Checked, "Large")
        f.MenuItem4.PerformClick()
        Esit("1|True|False", f.Oku.ZoomFactor & "|" & f.MenuItem4.Checked & "|" & f.MenuItem5.Checked, "Regular")
        f.MenuItem24.PerformClick()
        Esit("2|False|True", f.OrnekYaz.ZoomFactor & "|" & f.MenuItem23.Checked & "|" & f.MenuItem24.Checked, "Large")
    End Sub

    Sub Sayac_yardim_ve_cikis()
        Dim f = Meyveler()
        Sifresiz(f)
        f.TextBox1.Text = "kiwi"
        f.TextBox2.Text = "a green fruit"
        f.TextBox3.Text = "kiwi juice"
        ' Button1 adds kiwi with no dialog queued; with the five words from Meyveler, the count
        ' becomes 6.
        f.Button1.PerformClick()
        Cevapla("OK")
        f.Button3.PerformClick()
        Bekle(Mesajlar.Last().Contains("There are 6 words"), "the count after an add: " & Mesajlar.Last())
        Cevapla("OK")
        f.Button6.PerformClick()
        Bekle(Mesajlar.Last().Contains("double click"), "help")
        f.Button5.PerformClick()
        Bekle(f.IsDisposed, "Exit closes the window")
    End Sub

End Module
