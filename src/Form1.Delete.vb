' Deletes one named entry from an XML data file and from the on-screen lists. The typed name is
' encoded into the form it is stored under as a child element of the root: spaces, punctuation,
' digits and some Turkish letters each become a run of lowercase letters. The matching element is
' found and removed by XPath, and the file is saved at the path held in path. The encoded name is
' then decoded back to readable text, and that text is removed from Ara_Kutusu, EditYapilcak and
' ListBox1.
Imports System.IO
Imports System.Xml
Imports System.Data.OleDb


Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' One of the three lists that KelimeyiSil removes the deleted name from; it must hold the
    ''' plain, lowercased name for the removal to match.
    ''' </summary>
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox


    ''' <summary>
    ''' Deletes the entry named in SilinAdi from the data file and from the three lists. The name is
    ''' encoded into the element name it is stored under, then decoded again to find the matching
    ''' list text. Any exception ends the whole run and goes on to the caller, so steps after the
    ''' failing one do not happen.
    ''' </summary>
    Private Sub KelimeyiSil()
        Try

            ' Trimming first keeps leading and trailing spaces from turning into space tokens;
            ' lowercasing makes the lookup independent of the case the user typed, so element
            ' names are expected to be stored lowercase.
            Dim textim As String = SilinAdi.Text.Trim.ToLower
            ' Both variables hold the same token that stands for one space; the later Replace
            ' calls use them to build repeated runs of it.
            Dim replacedbosluk As String = "boslukverbir"
            Dim asrst As String = replacedbosluk

            ' Every space becomes the token before any other substitution, so later passes never
            ' see a raw space. Example: "it's 5" becomes "it'sboslukverbir5".
            textim = textim.Replace(" ", "boslukverbir")
            textim = textim.Replace(asrst, replacedbosluk)
            ' These passes shrink repeated tokens, left to right, in non-overlapping pieces.
            ' Example: "a  b" (two spaces) gives two tokens in a row, and this first pass turns
            ' them into one, so the stored name is "aboslukverbirb".
            textim = textim.Replace(asrst + asrst, replacedbosluk)
            textim = textim.Replace(asrst + asrst + asrst, replacedbosluk)
            textim = textim.Replace(asrst + asrst + asrst + asrst, replacedbosluk)
            textim = textim.Replace(asrst + asrst + asrst + asrst + asrst, replacedbosluk)
            textim = textim.Replace(asrst + asrst + asrst + asrst + asrst + asrst, replacedbosluk)
            textim = textim.Replace(asrst + asrst + asrst + asrst + asrst + asrst + asrst, replacedbosluk)
            textim = textim.Replace(asrst + asrst + asrst + asrst + asrst + asrst + asrst + asrst, replacedbosluk)
            textim = textim.Replace(asrst + asrst + asrst + asrst + asrst + asrst + asrst + asrst + asrst, replacedbosluk)
            textim = textim.Replace(asrst + asrst + asrst + asrst + asrst + asrst + asrst + asrst + asrst + asrst, replacedbosluk)
            textim = textim.Replace(asrst + asrst + asrst + asrst + asrst + asrst + asrst + asrst + asrst + asrst + asrst, replacedbosluk)
            textim = textim.Replace(asrst + asrst + asrst + asrst + asrst + asrst + asrst + asrst + asrst + asrst + asrst + asrst, replacedbosluk)
            textim = textim.Replace(asrst + asrst + asrst + asrst + asrst + asrst + asrst + asrst + asrst + asrst + asrst + asrst & _
                                    asrst, replacedbosluk)
            textim = textim.Replace(asrst + asrst + asrst + asrst + asrst + asrst + asrst + asrst + asrst + asrst + asrst + asrst & _
                                    asrst + asrst, replacedbosluk)
            textim = textim.Replace(asrst + asrst + asrst + asrst + asrst + asrst + asrst + asrst + asrst + asrst + asrst + asrst & _
                                    asrst + asrst + asrst, replacedbosluk)
            textim = textim.Replace(asrst + asrst + asrst + asrst + asrst + asrst + asrst + asrst + asrst + asrst + asrst + asrst & _
                                    asrst + asrst + asrst + asrst, replacedbosluk)
            textim = textim.Replace(asrst + asrst + asrst + asrst + asrst + asrst + asrst + asrst + asrst + asrst + asrst + asrst & _
                                    asrst + asrst + asrst + asrst + asrst, replacedbosluk)
            textim = textim.Replace(asrst + asrst + asrst + asrst + asrst + asrst + asrst + asrst + asrst + asrst + asrst + asrst & _
                                    asrst + asrst + asrst + asrst + asrst + asrst, replacedbosluk)
            textim = textim.Replace(asrst + asrst + asrst + asrst + asrst + asrst + asrst + asrst + asrst + asrst + asrst + asrst & _
                                    asrst + asrst + asrst + asrst + asrst + asrst + asrst, replacedbosluk)

            ' Each character that cannot appear in an element name or XPath step is swapped for a
            ' letter-only word. Continuing the example, "it'sboslukverbir5" becomes
            ' "ityukaridannoktasboslukverbir5".
            textim = textim.Replace("'", "yukaridannokta")
            textim = textim.Replace("&", "veisaretiatbir")
            textim = textim.Replace("?", "soruisaretide")
            textim = textim.Replace("(", "parantezacbir")
            textim = textim.Replace(")", "parentezkapatbir")
            textim = textim.Replace(":", "ikinoktalarim")
            textim = textim.Replace("*", "yildizatbir")
            textim = textim.Replace("@", "mailisreti")
            textim = textim.Replace(">", "sagaisaretial")
            textim = textim.Replace("<", "solisareetiat")
            textim = textim.Replace("""", "yyuikiliatbak")
            textim = textim.Replace(";", "noktaiilivirgul")
            textim = textim.Replace(",", "sadevirgull")
            textim = textim.Replace(".", "nokktaalabirrt")
            textim = textim.Replace("=", "esittlettisat")

            ' Digits are spelled out, so a name that starts with a number still gives an element
            ' name starting with a letter. The example ends as
            ' "ityukaridannoktasboslukverbirbesrakkamim".
            textim = textim.Replace("1", "birrrakkami")
            textim = textim.Replace("2", "ikiraakkami")
            textim = textim.Replace("3", "ucrakkkami")
            textim = textim.Replace("4", "dortrakkammi")
            textim = textim.Replace("5", "besrakkamim")
            textim = textim.Replace("6", "altirakkamih")
            textim = textim.Replace("7", "yedirakkamik")
            textim = textim.Replace("8", "sekizrakkamiu")
            textim = textim.Replace("9", "dokuzrakkamiu")
            textim = textim.Replace("0", "sifirrakkamii")

            ' The replacement words contain only lowercase ASCII letters, so none of these symbol
            ' passes can alter a token that was inserted earlier.
            textim = textim.Replace("+", "artiisaretibu")
            textim = textim.Replace("%", "yuzdesisareti")
            textim = textim.Replace("#", "kareletisaretle")
            textim = textim.Replace("!", "unlemijsareti")
            textim = textim.Replace("`", "yukaridancizv")
            textim = textim.Replace("~", "dalgalisareti")
            textim = textim.Replace("$", "abddolarisaret")
            textim = textim.Replace("_", "alttandevamivarisaret")
            textim = textim.Replace("\", "boluisaretibi")
            textim = textim.Replace("/", "ayirimbiraze")
            textim = textim.Replace("|", "duzcizkiayirt")
            textim = textim.Replace("{", "fensicizgipar")
            textim = textim.Replace("}", "fenparkapamay")
            textim = textim.Replace("[", "koseliparenac")
            textim = textim.Replace("]", "koselikapatis")

            ' The text is already lowercased, so the uppercase entries here only catch characters
            ' that ToLower leaves unchanged.
            textim = textim.Replace("ğ", "kucukyumsakg")
            textim = textim.Replace("Ğ", "buyukyumusakg")
            textim = textim.Replace("ü", "kucukuharfili")
            textim = textim.Replace("Ü", "buyukufilis")
            textim = textim.Replace("İ", "iharfiturkcezi")
            textim = textim.Replace("I", "buyukihazzazz")
            textim = textim.Replace("ı", "kucukiturkchesi")
            textim = textim.Replace("ö", "osubunasossdd")
            textim = textim.Replace("Ö", "okkkuzunosuhar")
            textim = textim.Replace("Ç", "chdemekicinsih")
            textim = textim.Replace("ç", "koocukchmmmmmm")
            textim = textim.Replace("é", "yuumeeeseeeee")

            ' The whole file is loaded and later saved back to the same path, so it must exist and
            ' be well-formed XML, or Load throws and nothing is deleted.
            Dim doc As New XmlDocument
            doc.Load(path)


            Dim bulunanlar As System.Xml.XmlNodeList
            ' The XPath selects the root's direct children whose element name equals the encoded
            ' text. An empty name or a character the encoding leaves in place can make the
            ' expression invalid, and the exception reaches the caller.
            bulunanlar = doc.SelectNodes("/YesRenbeRioSoftware/" & textim)

            ' Each pass deletes one element, saves the file and removes the decoded name from the
            ' lists; if nothing matched, the method ends without changing the file or the lists.
            For Each xn As XmlNode In bulunanlar


                ' The matched element must have at least two child nodes; otherwise Item returns
                ' Nothing, reading InnerText throws, and this entry is left in place.
                Dim recordd As Object = xn.ChildNodes.Item(0).InnerText
                Dim recordd3 As Object = xn.ChildNodes.Item(1).InnerText

                ' The decoded name is rebuilt from the encoded lookup text rather than read from
                ' the document, so it is exactly what the list entries are expected to contain.
                Dim passCheck As String = textim ' bu kisimda isimleri okundu hale getirdik
                ' Space tokens are turned back into single spaces first. With the running example
                ' this gives "ityukaridannoktas besrakkamim".
                passCheck = passCheck.Replace("boslukverbir", " ")


                passCheck = passCheck.Replace(replacedbosluk, asrst)
                passCheck = passCheck.Replace(replacedbosluk + replacedbosluk, asrst)
                passCheck = passCheck.Replace(replacedbosluk + replacedbosluk + replacedbosluk, asrst)
                passCheck = passCheck.Replace(replacedbosluk + replacedbosluk + replacedbosluk + replacedbosluk, asrst)
                passCheck = passCheck.Replace(replacedbosluk + replacedbosluk + replacedbosluk + replacedbosluk + replacedbosluk, asrst)
                passCheck = passCheck.Replace(replacedbosluk + replacedbosluk + replacedbosluk + replacedbosluk + replacedbosluk + replacedbosluk, asrst)
                passCheck = passCheck.Replace(replacedbosluk + replacedbosluk + replacedbosluk + replacedbosluk + replacedbosluk + replacedbosluk + replacedbosluk, asrst)
                passCheck = passCheck.Replace(replacedbosluk + replacedbosluk + replacedbosluk + replacedbosluk + replacedbosluk + replacedbosluk + replacedbosluk + replacedbosluk, asrst)
                passCheck = passCheck.Replace(replacedbosluk + replacedbosluk + replacedbosluk + replacedbosluk + replacedbosluk + replacedbosluk + replacedbosluk + replacedbosluk + replacedbosluk, asrst)
                passCheck = passCheck.Replace(replacedbosluk + replacedbosluk + replacedbosluk + replacedbosluk + replacedbosluk + replacedbosluk + replacedbosluk + replacedbosluk + replacedbosluk + replacedbosluk, asrst)
                passCheck = passCheck.Replace(replacedbosluk + replacedbosluk + replacedbosluk + replacedbosluk + replacedbosluk + replacedbosluk + replacedbosluk + replacedbosluk + replacedbosluk + replacedbosluk + replacedbosluk, asrst)
                passCheck = passCheck.Replace(replacedbosluk + replacedbosluk + replacedbosluk + replacedbosluk + replacedbosluk + replacedbosluk + replacedbosluk + replacedbosluk + replacedbosluk + replacedbosluk + replacedbosluk + replacedbosluk, asrst)
                passCheck = passCheck.Replace(replacedbosluk + replacedbosluk + replacedbosluk + replacedbosluk + replacedbosluk + replacedbosluk + replacedbosluk + replacedbosluk + replacedbosluk + replacedbosluk + replacedbosluk + replacedbosluk & _
                                              replacedbosluk, asrst)
                passCheck = passCheck.Replace(replacedbosluk + replacedbosluk + replacedbosluk + replacedbosluk + replacedbosluk + replacedbosluk + replacedbosluk + replacedbosluk + replacedbosluk + replacedbosluk + replacedbosluk + replacedbosluk & _
                                              replacedbosluk + replacedbosluk, asrst)
                passCheck = passCheck.Replace(replacedbosluk + replacedbosluk + replacedbosluk + replacedbosluk + replacedbosluk + replacedbosluk + replacedbosluk + replacedbosluk + replacedbosluk + replacedbosluk + replacedbosluk + replacedbosluk & _
                                              replacedbosluk + replacedbosluk + replacedbosluk, asrst)
                passCheck = passCheck.Replace(replacedbosluk + replacedbosluk + replacedbosluk + replacedbosluk + replacedbosluk + replacedbosluk + replacedbosluk + replacedbosluk + replacedbosluk + replacedbosluk + replacedbosluk + replacedbosluk & _
                                              replacedbosluk + replacedbosluk + replacedbosluk + replacedbosluk, asrst)
                passCheck = passCheck.Replace(replacedbosluk + replacedbosluk + replacedbosluk + replacedbosluk + replacedbosluk + replacedbosluk + replacedbosluk + replacedbosluk + replacedbosluk + replacedbosluk + replacedbosluk + replacedbosluk & _
                                              replacedbosluk + replacedbosluk + replacedbosluk + replacedbosluk + replacedbosluk, asrst)
                passCheck = passCheck.Replace(replacedbosluk + replacedbosluk + replacedbosluk + replacedbosluk + replacedbosluk + replacedbosluk + replacedbosluk + replacedbosluk + replacedbosluk + replacedbosluk + replacedbosluk + replacedbosluk & _
                                              replacedbosluk + replacedbosluk + replacedbosluk + replacedbosluk + replacedbosluk + replacedbosluk, asrst)
                passCheck = passCheck.Replace(replacedbosluk + replacedbosluk + replacedbosluk + replacedbosluk + replacedbosluk + replacedbosluk + replacedbosluk + replacedbosluk + replacedbosluk + replacedbosluk + replacedbosluk + replacedbosluk & _
                                              replacedbosluk + replacedbosluk + replacedbosluk + replacedbosluk + replacedbosluk + replacedbosluk + replacedbosluk, asrst)

                ' These passes reverse the symbol and digit encoding word by word. The example
                ' returns to "it's 5", which is the text looked up in the lists.
                passCheck = passCheck.Replace("yukaridannokta", "'")
                passCheck = passCheck.Replace("veisaretiatbir", "&")
                passCheck = passCheck.Replace("soruisaretide", "?")
                passCheck = passCheck.Replace("parantezacbir", "(")
                passCheck = passCheck.Replace("parentezkapatbir", ")")
                passCheck = passCheck.Replace("ikinoktalarim", ":")
                passCheck = passCheck.Replace("yildizatbir", "*")
                passCheck = passCheck.Replace("mailisreti", "@")
                passCheck = passCheck.Replace("sagaisaretial", ">")
                passCheck = passCheck.Replace("solisareetiat", "<")
                passCheck = passCheck.Replace("yyuikiliatbak", """")
                passCheck = passCheck.Replace("noktaiilivirgul", ";")
                passCheck = passCheck.Replace("sadevirgull", ",")
                passCheck = passCheck.Replace("nokktaalabirrt", ".")
                passCheck = passCheck.Replace("esittlettisat", "=")
                passCheck = passCheck.Replace("birrrakkami", "1")
                passCheck = passCheck.Replace("ikiraakkami", "2")
                passCheck = passCheck.Replace("ucrakkkami", "3")
                passCheck = passCheck.Replace("dortrakkammi", "4")
                passCheck = passCheck.Replace("besrakkamim", "5")
                passCheck = passCheck.Replace("altirakkamih", "6")
                passCheck = passCheck.Replace("yedirakkamik", "7")
                passCheck = passCheck.Replace("sekizrakkamiu", "8")
                passCheck = passCheck.Replace("dokuzrakkamiu", "9")
                passCheck = passCheck.Replace("sifirrakkamii", "0")
                passCheck = passCheck.Replace("artiisaretibu", "+")
                passCheck = passCheck.Replace("yuzdesisareti", "%")
                passCheck = passCheck.Replace("kareletisaretle", "#")
                passCheck = passCheck.Replace("unlemijsareti", "!")
                passCheck = passCheck.Replace("yukaridancizv", "`")
                passCheck = passCheck.Replace("dalgalisareti", "~")
                passCheck = passCheck.Replace("abddolarisaret", "$")
                passCheck = passCheck.Replace("alttandevamivarisaret", "_")
                passCheck = passCheck.Replace("boluisaretibi", "\")
                passCheck = passCheck.Replace("ayirimbiraze", "/")
                passCheck = passCheck.Replace("duzcizkiayirt", "|")
                passCheck = passCheck.Replace("fensicizgipar", "{")
                passCheck = passCheck.Replace("fenparkapamay", "}")
                passCheck = passCheck.Replace("koseliparenac", "[")
                passCheck = passCheck.Replace("koselikapatis", "]")
                passCheck = passCheck.Replace("kucukyumsakg", "ğ")
                passCheck = passCheck.Replace("buyukyumusakg", "Ğ")
                passCheck = passCheck.Replace("kucukuharfili", "ü")
                passCheck = passCheck.Replace("buyukufilis", "Ü")
                passCheck = passCheck.Replace("iharfiturkcezi", "İ")
                passCheck = passCheck.Replace("buyukihazzazz", "I")
                passCheck = passCheck.Replace("kucukiturkchesi", "ı")
                passCheck = passCheck.Replace("osubunasossdd", "ö")
                passCheck = passCheck.Replace("Ö", "okkkuzunosuhar")
                passCheck = passCheck.Replace("chdemekicinsih", "Ç")
                passCheck = passCheck.Replace("koocukchmmmmmm", "ç")
                passCheck = passCheck.Replace("yuumeeeseeeee", "é")


                ' The root element is the parent to remove from, because the XPath only reaches
                ' direct children of the root.
                Dim SebenTelvirix As XmlNode = doc.DocumentElement

                ' This is the same expression used for the search above, so it finds an element
                ' with the same name.
                Dim xpath As String = "/YesRenbeRioSoftware/" & textim

                ' SelectSingleNode returns the first element under the root with this name, so
                ' that is the one removed in this pass.
                Dim silinecek As XmlNode = doc.SelectSingleNode(xpath)

                ' RemoveChild needs silinecek to be a direct child of SebenTelvirix, which the
                ' root-anchored XPath ensures.
                SebenTelvirix.RemoveChild(silinecek)

                ' The file is saved before the lists are updated, so if a list step throws, the
                ' entry is already gone from disk while it may still show on screen.
                doc.Save(path)

                ' The decoded name is lowercased again because the list items are compared by
                ' exact string equality and are expected to be stored in lowercase.
                Dim listedekiAd As String = StrConv(passCheck, VbStrConv.Lowercase)

                ' Items.Remove removes only the first item equal to the name and does nothing when
                ' no item matches, so a name missing from one list does not stop the others.
                Ara_Kutusu.Items.Remove(listedekiAd)
                Ara_Kutusu.Refresh()

                ' EditYapilcak and ListBox1 get the same name, keeping all three lists in step
                ' with the file after the deletion.
                EditYapilcak.Items.Remove(listedekiAd)
                ListBox1.Items.Remove(listedekiAd)
                ListBox1.Refresh()
                EditYapilcak.Refresh()
                EditYapilcak.Update()

            Next

        Catch ex As Exception
            ' A bare Throw rethrows the same exception with its original stack trace, so the
            ' caller sees where the failure happened; earlier saves or list removals in this run
            ' are not undone.
            Throw
        End Try
    End Sub


End Class
