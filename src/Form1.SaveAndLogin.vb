Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Durum As System.Windows.Forms.Label

    ''' <summary>
    ''' Saves an edit of the entry picked in EditYapilcak. The checks run in order: a picked name,
    ''' then a meaning, then a sentence. After that the name is encoded into an element name, the
    ''' old element is removed and the file saved, and a new element with agsmeans and agsornek
    ''' children is appended and the file saved again. Finally the name is decoded for the title and
    ''' the confirmation text.
    ''' </summary>
    Private Sub SaveOlacakbu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveOlacakbu.Click

        ' Two kinds of failure are handled apart. IO and access errors from Load or Save show
        ' their own message. Any other exception, for example CreateElement rejecting a name that
        ' is not a valid XML name, shows the generic message instead.
        Try


            ' SilinAdi is filled only when a word is chosen in EditYapilcak, so a trimmed empty
            ' name means nothing was picked for editing.
            If SilinAdi.Text.Trim = "" Then

                MsgBox("To Edit A Word First" & vbCrLf & "You Have To Select A Word" & vbCrLf & "From List On Your Left")

            ElseIf TextBox5.Text.Trim = "" Then

                MsgBox("You have to write meaning of" & vbCrLf & SilinAdi.Text.Trim.ToUpper & " to second box.")
                ' A box holding only spaces is emptied and turned light yellow, so the user sees
                ' which box still needs text.
                TextBox5.Text = ""
                TextBox5.BackColor = Color.LightYellow
                TextBox5.Focus()

            ElseIf TextBox6.Text.Trim = "" Then

                MsgBox("You have to write a sentence with" & vbCrLf & SilinAdi.Text.Trim.ToUpper & " , in it to thirth box.")
                TextBox6.Text = ""
                TextBox6.BackColor = Color.LightYellow
                TextBox6.Focus()

            Else

                Dim writingstyle, SilAdi, araboyyle, yaziyotherstyle As String
                ' The name is trimmed, lower-cased and cleared of line breaks. The double-space
                ' replace runs once, so "a   b" with three spaces becomes "a  b" with two.
                SilAdi = SilinAdi.Text.Trim.ToLower.Replace("  ", " ")
                SilAdi = SilAdi.Replace(vbLf, " ")
                SilAdi = SilAdi.Replace(vbCr, " ")
                ' Both variables hold the same token. Each line from 454 on therefore folds a run
                ' of tokens into one: "aTTb" becomes "aTb", where T stands for the token that
                ' replaced one space.
                yaziyotherstyle = "boslukverbir"
                writingstyle = yaziyotherstyle
                ' Spaces become a letters-only token, because an element name and a path step
                ' cannot hold a space.
                SilAdi = SilAdi.Replace(" ", "boslukverbir")
                SilAdi = SilAdi.Replace(writingstyle, yaziyotherstyle)
                SilAdi = SilAdi.Replace(writingstyle & writingstyle, yaziyotherstyle)
                SilAdi = SilAdi.Replace(writingstyle & writingstyle & writingstyle, yaziyotherstyle)
                SilAdi = SilAdi.Replace(writingstyle & writingstyle & writingstyle & writingstyle, yaziyotherstyle)
                SilAdi = SilAdi.Replace(writingstyle & writingstyle & writingstyle & writingstyle & writingstyle, yaziyotherstyle)
                SilAdi = SilAdi.Replace(writingstyle & writingstyle & writingstyle & writingstyle & writingstyle & writingstyle, yaziyotherstyle)
                SilAdi = SilAdi.Replace(writingstyle & writingstyle & writingstyle & writingstyle & writingstyle & writingstyle & writingstyle, yaziyotherstyle)
                SilAdi = SilAdi.Replace(writingstyle & writingstyle & writingstyle & writingstyle & writingstyle & writingstyle & writingstyle & writingstyle, yaziyotherstyle)
                SilAdi = SilAdi.Replace(writingstyle & writingstyle & writingstyle & writingstyle & writingstyle & writingstyle & writingstyle & writingstyle & writingstyle, yaziyotherstyle)
                SilAdi = SilAdi.Replace(writingstyle & writingstyle & writingstyle & writingstyle & writingstyle & writingstyle & writingstyle & writingstyle & writingstyle & writingstyle, yaziyotherstyle)
                SilAdi = SilAdi.Replace(writingstyle & writingstyle & writingstyle & writingstyle & writingstyle & writingstyle & writingstyle & writingstyle & writingstyle & writingstyle & writingstyle, yaziyotherstyle)
                SilAdi = SilAdi.Replace(writingstyle & writingstyle & writingstyle & writingstyle & writingstyle & writingstyle & writingstyle & writingstyle & writingstyle & writingstyle & writingstyle & writingstyle, yaziyotherstyle)
                SilAdi = SilAdi.Replace(writingstyle & writingstyle & writingstyle & writingstyle & writingstyle & writingstyle & writingstyle & writingstyle & writingstyle & writingstyle & writingstyle & writingstyle & writingstyle, yaziyotherstyle)
                SilAdi = SilAdi.Replace(writingstyle & writingstyle & writingstyle & writingstyle & writingstyle & writingstyle & writingstyle & writingstyle & writingstyle & writingstyle & writingstyle & writingstyle & writingstyle & writingstyle, yaziyotherstyle)
                SilAdi = SilAdi.Replace(writingstyle & writingstyle & writingstyle & writingstyle & writingstyle & writingstyle & writingstyle & writingstyle & writingstyle & writingstyle & writingstyle & writingstyle & writingstyle & writingstyle & writingstyle, yaziyotherstyle)
                SilAdi = SilAdi.Replace(writingstyle & writingstyle & writingstyle & writingstyle & writingstyle & writingstyle & writingstyle & writingstyle & writingstyle & writingstyle & writingstyle & writingstyle & writingstyle & writingstyle & writingstyle & writingstyle, yaziyotherstyle)
                SilAdi = SilAdi.Replace(writingstyle & writingstyle & writingstyle & writingstyle & writingstyle & writingstyle & writingstyle & writingstyle & writingstyle & writingstyle & writingstyle & writingstyle & writingstyle & writingstyle & writingstyle & writingstyle & writingstyle, yaziyotherstyle)
                SilAdi = SilAdi.Replace(writingstyle & writingstyle & writingstyle & writingstyle & writingstyle & writingstyle & writingstyle & writingstyle & writingstyle & writingstyle & writingstyle & writingstyle & writingstyle & writingstyle & writingstyle & writingstyle & writingstyle & writingstyle, yaziyotherstyle)
                ' Every character in this list is swapped for its own letters-only token, so the
                ' encoded name stays made of letters. The token for a space is applied first, so
                ' none of these later tokens contain it.
                SilAdi = SilAdi.Replace("'", "yukaridannokta")
                SilAdi = SilAdi.Replace("&", "veisaretiatbir")
                SilAdi = SilAdi.Replace("?", "soruisaretide")
                SilAdi = SilAdi.Replace("(", "parantezacbir")
                SilAdi = SilAdi.Replace(")", "parentezkapatbir")
                SilAdi = SilAdi.Replace(":", "ikinoktalarim")
                SilAdi = SilAdi.Replace("*", "yildizatbir")
                SilAdi = SilAdi.Replace("@", "mailisreti")
                SilAdi = SilAdi.Replace(">", "sagaisaretial")
                SilAdi = SilAdi.Replace("<", "solisareetiat")
                SilAdi = SilAdi.Replace("""", "yyuikiliatbak")
                SilAdi = SilAdi.Replace(";", "noktaiilivirgul")
                SilAdi = SilAdi.Replace(",", "sadevirgull")
                SilAdi = SilAdi.Replace(".", "nokktaalabirrt")
                SilAdi = SilAdi.Replace("=", "esittlettisat")
                SilAdi = SilAdi.Replace("1", "birrrakkami")
                SilAdi = SilAdi.Replace("2", "ikiraakkami")
                SilAdi = SilAdi.Replace("3", "ucrakkkami")
                SilAdi = SilAdi.Replace("4", "dortrakkammi")
                SilAdi = SilAdi.Replace("5", "besrakkamim")
                SilAdi = SilAdi.Replace("6", "altirakkamih")
                SilAdi = SilAdi.Replace("7", "yedirakkamik")
                SilAdi = SilAdi.Replace("8", "sekizrakkamiu")
                SilAdi = SilAdi.Replace("9", "dokuzrakkamiu")
                SilAdi = SilAdi.Replace("0", "sifirrakkamii")
                SilAdi = SilAdi.Replace("+", "artiisaretibu")
                SilAdi = SilAdi.Replace("%", "yuzdesisareti")
                SilAdi = SilAdi.Replace("#", "kareletisaretle")
                SilAdi = SilAdi.Replace("!", "unlemijsareti")
                SilAdi = SilAdi.Replace("`", "yukaridancizv")
                SilAdi = SilAdi.Replace("~", "dalgalisareti")
                SilAdi = SilAdi.Replace("$", "abddolarisaret")
                SilAdi = SilAdi.Replace("_", "alttandevamivarisaret")
                SilAdi = SilAdi.Replace("\", "boluisaretibi")
                SilAdi = SilAdi.Replace("/", "ayirimbiraze")
                SilAdi = SilAdi.Replace("|", "duzcizkiayirt")
                SilAdi = SilAdi.Replace("{", "fensicizgipar")
                SilAdi = SilAdi.Replace("}", "fenparkapamay")
                SilAdi = SilAdi.Replace("[", "koseliparenac")
                SilAdi = SilAdi.Replace("]", "koselikapatis")
                SilAdi = SilAdi.Replace("ğ", "kucukyumsakg")
                SilAdi = SilAdi.Replace("Ğ", "buyukyumusakg")
                SilAdi = SilAdi.Replace("ü", "kucukuharfili")
                SilAdi = SilAdi.Replace("Ü", "buyukufilis")
                SilAdi = SilAdi.Replace("İ", "iharfiturkcezi")
                SilAdi = SilAdi.Replace("I", "buyukihazzazz")
                SilAdi = SilAdi.Replace("ı", "kucukiturkchesi")
                SilAdi = SilAdi.Replace("ö", "osubunasossdd")
                SilAdi = SilAdi.Replace("Ö", "okkkuzunosuhar")
                SilAdi = SilAdi.Replace("Ç", "chdemekicinsih")
                SilAdi = SilAdi.Replace("ç", "koocukchmmmmmm")
                SilAdi = SilAdi.Replace("é", "yuumeeeseeeee")
                ' The file at path is loaded fresh from disk, so the edit starts from what was
                ' last saved.
                Dim xmlXML As New Xml.XmlDocument
                xmlXML.Load(path)
                Dim xmlButun As Xml.XmlElement
                Dim xmlRoot As Xml.XmlElement = xmlXML.DocumentElement
                ' The query selects a direct child of the root element, named by the encoded word.
                ' SelectSingleNode returns the first element that matches.
                Dim xmlQuery As String = "/YesRenbeRioSoftware/" & SilAdi
                Dim xmlNode As Xml.XmlNode = xmlXML.SelectSingleNode(xmlQuery)
                ' The old element is removed and the file saved before the new one is built. If a
                ' later step throws, the file is left without this entry until the next successful
                ' save.
                xmlRoot.RemoveChild(xmlNode)
                xmlXML.Save(path)

                Dim xmlNew, xmlEkle As Xml.XmlElement
                ' Searching with // finds the root element wherever it is, and the new entry is
                ' appended to it.
                xmlButun = xmlXML.SelectSingleNode("//YesRenbeRioSoftware")

                ' For the element's own name, a doubled space token is folded once more into one.
                xmlEkle = xmlXML.CreateElement(SilAdi.Replace("boslukverbirboslukverbir", "boslukverbir"))
                Dim araxinnen As String
                xmlNew = xmlXML.CreateElement("agsmeans")
                ' The meaning is passed through Kisalt.CeviriYap, trimmed, and its line feeds are
                ' turned into spaces before it becomes the text of agsmeans.
                araxinnen = Kisalt.CeviriYap(TextBox5.Text).Trim.Replace(vbLf, " ")
                xmlNew.InnerText = araxinnen
                xmlEkle.AppendChild(xmlNew)

                xmlNew = xmlXML.CreateElement("agsornek")

                Dim cummle As String
                ' The sentence is stored with a leading "* ". EditYapilcak strips asterisks when
                ' it loads the sentence back into TextBox6, so repeated edits do not pile up
                ' stars.
                cummle = Kisalt.CeviriYap("* " & TextBox6.Text).Trim.Replace(vbLf, " ")
                xmlNew.InnerText = cummle
                xmlEkle.AppendChild(xmlNew)

                ' The rebuilt entry is appended as the root's last child, so an edited word moves
                ' to the end of the file's order.
                xmlButun.AppendChild(xmlEkle)
                xmlXML.Save(path)
                Dim secili As String
                secili = SilAdi
                ' Decoding starts from SilAdi, not from the folded element name. The space token
                ' is turned back into a space first.
                secili = secili.Replace("boslukverbir", " ")
                secili = secili.Replace(yaziyotherstyle, writingstyle)
                secili = secili.Replace(yaziyotherstyle & yaziyotherstyle, writingstyle)
                secili = secili.Replace(yaziyotherstyle & yaziyotherstyle & yaziyotherstyle, writingstyle)
                secili = secili.Replace(yaziyotherstyle & yaziyotherstyle & yaziyotherstyle & yaziyotherstyle, writingstyle)
                secili = secili.Replace(yaziyotherstyle & yaziyotherstyle & yaziyotherstyle & yaziyotherstyle & yaziyotherstyle, writingstyle)
                secili = secili.Replace(yaziyotherstyle & yaziyotherstyle & yaziyotherstyle & yaziyotherstyle & yaziyotherstyle & yaziyotherstyle, writingstyle)
                secili = secili.Replace(yaziyotherstyle & yaziyotherstyle & yaziyotherstyle & yaziyotherstyle & yaziyotherstyle & yaziyotherstyle & yaziyotherstyle, writingstyle)
                secili = secili.Replace(yaziyotherstyle & yaziyotherstyle & yaziyotherstyle & yaziyotherstyle & yaziyotherstyle & yaziyotherstyle & yaziyotherstyle & yaziyotherstyle, writingstyle)
                secili = secili.Replace(yaziyotherstyle & yaziyotherstyle & yaziyotherstyle & yaziyotherstyle & yaziyotherstyle & yaziyotherstyle & yaziyotherstyle & yaziyotherstyle & yaziyotherstyle, writingstyle)
                secili = secili.Replace(yaziyotherstyle & yaziyotherstyle & yaziyotherstyle & yaziyotherstyle & yaziyotherstyle & yaziyotherstyle & yaziyotherstyle & yaziyotherstyle & yaziyotherstyle & yaziyotherstyle, writingstyle)
                secili = secili.Replace(yaziyotherstyle & yaziyotherstyle & yaziyotherstyle & yaziyotherstyle & yaziyotherstyle & yaziyotherstyle & yaziyotherstyle & yaziyotherstyle & yaziyotherstyle & yaziyotherstyle & yaziyotherstyle, writingstyle)
                secili = secili.Replace(yaziyotherstyle & yaziyotherstyle & yaziyotherstyle & yaziyotherstyle & yaziyotherstyle & yaziyotherstyle & yaziyotherstyle & yaziyotherstyle & yaziyotherstyle & yaziyotherstyle & yaziyotherstyle & yaziyotherstyle, writingstyle)
                secili = secili.Replace(yaziyotherstyle & yaziyotherstyle & yaziyotherstyle & yaziyotherstyle & yaziyotherstyle & yaziyotherstyle & yaziyotherstyle & yaziyotherstyle & yaziyotherstyle & yaziyotherstyle & yaziyotherstyle & yaziyotherstyle & yaziyotherstyle, writingstyle)
                secili = secili.Replace(yaziyotherstyle & yaziyotherstyle & yaziyotherstyle & yaziyotherstyle & yaziyotherstyle & yaziyotherstyle & yaziyotherstyle & yaziyotherstyle & yaziyotherstyle & yaziyotherstyle & yaziyotherstyle & yaziyotherstyle & yaziyotherstyle & yaziyotherstyle, writingstyle)
                secili = secili.Replace(yaziyotherstyle & yaziyotherstyle & yaziyotherstyle & yaziyotherstyle & yaziyotherstyle & yaziyotherstyle & yaziyotherstyle & yaziyotherstyle & yaziyotherstyle & yaziyotherstyle & yaziyotherstyle & yaziyotherstyle & yaziyotherstyle & yaziyotherstyle & yaziyotherstyle, writingstyle)
                secili = secili.Replace(yaziyotherstyle & yaziyotherstyle & yaziyotherstyle & yaziyotherstyle & yaziyotherstyle & yaziyotherstyle & yaziyotherstyle & yaziyotherstyle & yaziyotherstyle & yaziyotherstyle & yaziyotherstyle & yaziyotherstyle & yaziyotherstyle & yaziyotherstyle & yaziyotherstyle & yaziyotherstyle, writingstyle)
                secili = secili.Replace(yaziyotherstyle & yaziyotherstyle & yaziyotherstyle & yaziyotherstyle & yaziyotherstyle & yaziyotherstyle & yaziyotherstyle & yaziyotherstyle & yaziyotherstyle & yaziyotherstyle & yaziyotherstyle & yaziyotherstyle & yaziyotherstyle & yaziyotherstyle & yaziyotherstyle & yaziyotherstyle & yaziyotherstyle, writingstyle)
                secili = secili.Replace(yaziyotherstyle & yaziyotherstyle & yaziyotherstyle & yaziyotherstyle & yaziyotherstyle & yaziyotherstyle & yaziyotherstyle & yaziyotherstyle & yaziyotherstyle & yaziyotherstyle & yaziyotherstyle & yaziyotherstyle & yaziyotherstyle & yaziyotherstyle & yaziyotherstyle & yaziyotherstyle & yaziyotherstyle & yaziyotherstyle, writingstyle)
                ' Each token is mapped back to its character, in the same order as the encoding
                ' list above.
                secili = secili.Replace("yukaridannokta", "'")
                secili = secili.Replace("veisaretiatbir", "&")
                secili = secili.Replace("soruisaretide", "?")
                secili = secili.Replace("parantezacbir", "(")
                secili = secili.Replace("parentezkapatbir", ")")
                secili = secili.Replace("ikinoktalarim", ":")
                secili = secili.Replace("yildizatbir", "*")
                secili = secili.Replace("mailisreti", "@")
                secili = secili.Replace("sagaisaretial", ">")
                secili = secili.Replace("solisareetiat", "<")
                secili = secili.Replace("yyuikiliatbak", """")
                secili = secili.Replace("noktaiilivirgul", ";")
                secili = secili.Replace("sadevirgull", ",")
                secili = secili.Replace("nokktaalabirrt", ".")
                secili = secili.Replace("esittlettisat", "=")
                secili = secili.Replace("birrrakkami", "1")
                secili = secili.Replace("ikiraakkami", "2")
                secili = secili.Replace("ucrakkkami", "3")
                secili = secili.Replace("dortrakkammi", "4")
                secili = secili.Replace("besrakkamim", "5")
                secili = secili.Replace("altirakkamih", "6")
                secili = secili.Replace("yedirakkamik", "7")
                secili = secili.Replace("sekizrakkamiu", "8")
                secili = secili.Replace("dokuzrakkamiu", "9")
                secili = secili.Replace("sifirrakkamii", "0")
                secili = secili.Replace("artiisaretibu", "+")
                secili = secili.Replace("yuzdesisareti", "%")
                secili = secili.Replace("kareletisaretle", "#")
                secili = secili.Replace("unlemijsareti", "!")
                secili = secili.Replace("yukaridancizv", "`")
                secili = secili.Replace("dalgalisareti", "~")
                secili = secili.Replace("abddolarisaret", "$")
                secili = secili.Replace("alttandevamivarisaret", "_")
                secili = secili.Replace("boluisaretibi", "\")
                secili = secili.Replace("ayirimbiraze", "/")
                secili = secili.Replace("duzcizkiayirt", "|")
                secili = secili.Replace("fensicizgipar", "{")
                secili = secili.Replace("fenparkapamay", "}")
                secili = secili.Replace("koseliparenac", "[")
                secili = secili.Replace("koselikapatis", "]")
                secili = secili.Replace("kucukyumsakg", "ğ")
                secili = secili.Replace("buyukyumusakg", "Ğ")
                secili = secili.Replace("kucukuharfili", "ü")
                secili = secili.Replace("buyukufilis", "Ü")
                secili = secili.Replace("iharfiturkcezi", "İ")
                secili = secili.Replace("buyukihazzazz", "I")
                secili = secili.Replace("kucukiturkchesi", "ı")
                secili = secili.Replace("osubunasossdd", "ö")
                secili = secili.Replace("Ö", "okkkuzunosuhar")
                secili = secili.Replace("chdemekicinsih", "Ç")
                secili = secili.Replace("koocukchmmmmmm", "ç")
                secili = secili.Replace("yuumeeeseeeee", "é")
                Dim gnd1, umg, ext1, ext2, umgSonuc As String
                ' The group box shows the decoded name in upper case followed by a colon.
                GroupBox2.Text = secili.ToUpper & " :"
                ext1 = araxinnen
                ext2 = cummle
                ' The meaning and sentence saved above go through CeviriYap once more, and only
                ' for display.
                ext1 = Kisalt.CeviriYap(ext1)
                ext2 = Kisalt.CeviriYap(ext2)

                gnd1 = "Editing details for " & secili & " :" & vbCrLf & vbCrLf & "Meaning : " & ext1 & vbCrLf & vbCrLf & "Using in sentence : " & ext2
                ' ProperCase turns the first letter of each word to upper case and the rest to
                ' lower case, so "good day" shows as "Good Day".
                araboyyle = StrConv(gnd1, vbProperCase)
                OnayAyrintilari.Text = araboyyle
                umg = secili & " is been edited successfully." & vbCrLf & "You can see the details of your editing below."
                umgSonuc = StrConv(umg, vbProperCase)
                OnayBasligi.Text = umgSonuc
                Call eklemeOKylendi()
                Me.Text = "Successfully Edited"
                ' Edit stays disabled after a save until Button11 enables it again.
                Button9.Enabled = False
            End If
        Catch ex As Exception When TypeOf ex Is System.IO.IOException OrElse TypeOf ex Is UnauthorizedAccessException
            ' The exception's own message is shown, and SilinAdi keeps its name so Save can be
            ' pressed again.
            MsgBox(ex.Message)
        Catch ex As Exception

            Dim xar As String = "RenbeRio Dictionary Doesn't except this kind of Entry " & vbCrLf & "please check your characters end re-enter" & vbCrLf & "if there is any problem please let us know"
            Dim yapistir As String
            yapistir = StrConv(xar, vbProperCase)
            MsgBox(yapistir)
            ' Clearing SilinAdi means the word has to be picked again from the list before the
            ' next save.
            SilinAdi.Text = ""


        End Try
    End Sub

    ''' <summary>
    ''' Saves the searched word's meaning and example to a text file on the desktop. Three checks
    ''' come first: the search box is not empty, the list has a selection, and that selection equals
    ''' the trimmed search text.
    ''' </summary>
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click


        ' Errors are skipped here, so the test after the writer is created is what catches a
        ' failed file open.
        On Error Resume Next
        If Ara_Kutusu.Text.Trim.Length = 0 Then
            MessageBox.Show("You didn't select any word to save." & vbCrLf & "To start saving first you have to" & vbCrLf & "select a word from list on your left." & vbCrLf & "( Double click on selected word !)", "You Didn't Select Any Word To Save", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
            Exit Sub
        ElseIf ListBox1.SelectedItem = "" Then
            MessageBox.Show("You didn't select any word to save." & vbCrLf & "To start saving first you have to" & vbCrLf & "select a word from list on your left." & vbCrLf & "( Double click on selected word !)", "You Didn't Select Any Word To Save", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
            Exit Sub
        ElseIf Not ListBox1.SelectedItem = Ara_Kutusu.Text.Trim Then
            MessageBox.Show("You didn't select any word to save." & vbCrLf & "To start saving first you have to" & vbCrLf & "select a word from list on your left." & vbCrLf & "( Double click on selected word !)", "You Didn't Select Any Word To Save", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
            Ara_Kutusu.Text = ""
            Exit Sub
        Else


            ' The file name uses the search text untrimmed. Saving "apple" writes
            ' MeaningOf_apple.txt on the desktop, and saving the same word again overwrites that
            ' file.
            Dim fileName As String = Environment.GetFolderPath(Environment.SpecialFolder.Desktop) & "\" & "MeaningOf_" & Ara_Kutusu.Text & ".txt"

            Dim alt1, altBilgi, alt2, dosyaMetni As String
            ' The footer ends with the current date and time, taken when Save is pressed.
            altBilgi = vbCrLf & vbCrLf & vbCrLf & vbCrLf & "Saved From RenbeRio Dictionary" & " wordbook.example" & vbCrLf & DateTime.Now
            alt1 = "Meaning Of " & Ara_Kutusu.Text & " :" & vbCrLf & Oku.Text & vbCrLf
            alt2 = vbCrLf & "Used In Example Sentence :" & vbCrLf & OrnekYaz.Text
            dosyaMetni = alt1 & alt2 & altBilgi
            ' Creating the writer can fail, for example on characters a file name cannot hold. The
            ' Err test right after it reports that and stops.
            Dim yazici As New System.IO.StreamWriter(fileName)
            If Err.Number <> 0 Then
                MessageBox.Show(Err.Description, Ara_Kutusu.Text.ToUpper & " is not saved !", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
                Exit Sub
            End If
            If Ara_Kutusu.Text.Length >= 1 Then
                yazici.WriteLine(dosyaMetni)
                yazici.Close()

                ' Yes is the default button. Choosing it opens the saved file with the program the
                ' system links to .txt files.
                Dim answer1 As Windows.Forms.DialogResult = MessageBox.Show((Ara_Kutusu.Text.ToUpper & " is been saved on your desktop." & vbCrLf & vbCrLf & "Would You Like to See The Saved File Now ?"), ((Ara_Kutusu.Text.ToUpper & " is been saved !")), MessageBoxButtons.YesNo, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                Select Case answer1

                    Case System.Windows.Forms.DialogResult.Yes
                        Process.Start(fileName)

                    Case System.Windows.Forms.DialogResult.No

                End Select

            End If

        End If
    End Sub
#Region "Kullanici Adi Ve Sifre Kontrolu"
    ''' <summary>
    ''' Saykackere counts failed logins for the add and edit logins together, and this code only
    ''' increases it. From the fourth failure on, each further failure also returns to the search
    ''' panel.
    ''' </summary>
    Dim Saykackere As Integer
    ''' <summary>
    ''' The add login compares User and Pass with the stored values under the first key. When that
    ''' key is missing nothing happens here, since YokMuysaDol has already offered the Password
    ''' form.
    ''' </summary>
    Private Sub Pasorusu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Pasorusu.Click
        On Error Resume Next
        Dim sifre, kullanici As String
        kullanici = User.Text
        sifre = Pass.Text
        Dim keyUser As Microsoft.Win32.RegistryKey

        keyUser = Microsoft.Win32.Registry.ClassesRoot.OpenSubKey("CLSID\{ECB444C0-E9A1-4c7c-9B3C-64C6D16C0708}")

        If keyUser Is Nothing Then

            Exit Sub

        Else

            ' The user name is checked first, so a wrong name is reported without the password
            ' being looked at.
            If kullanici = keyUser.GetValue("MicSoad") Then

                If sifre = keyUser.GetValue("MicSoPs") Then

                    MsgBox(keyUser.GetValue("MicSoad") & " loged in Successfully !" & vbCrLf & "You can add and edit now")
                    Dim keym As Microsoft.Win32.RegistryKey
                    ' Writing AddEdit = "Ok" under the second key is the login state. Button12 and
                    ' Button9 test it, and it lasts in the registry until Button19 deletes it.
                    keym = Microsoft.Win32.Registry.ClassesRoot.CreateSubKey("CLSID\{AA830B48-698B-4dbc-AC04-F2B7DF9CBA1E}")
                    keym.SetValue("AddEdit", "Ok")
                    SifreDurumu.Text = "You're logged to add. Don't Forget! To clean your password after you add your word(s) please don't forget to logout."
                    Durum.Text = "You're logged to edit. Don't Forget! To clean your password after you add your word(s) please don't forget to logout."
                    OnayBasligi.Text = ""
                    OnayAyrintilari.Text = ""
                    ' Logout now replaces Login, and the add panel opens with the same setup
                    ' Button12 uses when the session is already active.
                    Call DugmelerACkapa()
                    Me.Text = "RenbeRio Dictionary Add New"
                    Call ekBos()
                    Call Panler()
                    Button12.Enabled = False
                    Button9.Enabled = False
                    Button10.Enabled = False
                    Panel2.Visible = True
                    Call YaziSekilleri()
                    TextBox1.Focus()
                    keym.Close()
                    keym = Nothing


                    keyUser.Close()
                    keyUser = Nothing


                Else

                    ' A wrong password counts as one failed attempt.
                    Saykackere = Saykackere + 1
                    MsgBox("Password not found.  Please try again", MsgBoxStyle.Exclamation, Me.Text)
                    keyUser.Close()
                    keyUser = Nothing
                    ' At four or more failures the form returns to the search panel through
                    ' Button11.
                    If Saykackere >= 4 Then

                        MsgBox("Too many failed login attempts", MsgBoxStyle.Exclamation, Me.Text)
                        Button11.PerformClick()
                        Me.Refresh()
                        keyUser.Close()
                        keyUser = Nothing

                        Exit Sub
                    End If



                    Exit Sub
                End If
            Else

                ' A user name that does not match counts as a failed attempt too, with the same
                ' limit of four.
                Saykackere = Saykackere + 1
                MsgBox("User Name not found.  Please try again", MsgBoxStyle.Exclamation, Me.Text)
                keyUser.Close()
                keyUser = Nothing
                If Saykackere >= 4 Then

                    MsgBox("Too many failed login attempts", MsgBoxStyle.Exclamation, Me.Text)
                    Button11.PerformClick()
                    Me.Refresh()
                    keyUser.Close()
                    keyUser = Nothing

                    Exit Sub
                End If


                Exit Sub
            End If

        End If
        keyUser.Close()
        keyUser = Nothing
    End Sub
    ''' <summary>
    ''' Opens the Password form only when no credentials key exists yet. Show does not wait, so the
    ''' caller goes on to show its login panel at the same time.
    ''' </summary>
    Private Sub YokMuysaDol()

        Dim keyUser As Microsoft.Win32.RegistryKey

        On Error Resume Next

        keyUser = Microsoft.Win32.Registry.ClassesRoot.OpenSubKey("CLSID\{ECB444C0-E9A1-4c7c-9B3C-64C6D16C0708}")

        If keyUser Is Nothing Then
            Dim sifreFormu As New Password
            sifreFormu.Show()


            Exit Sub
        Else
            keyUser.Close()
            Exit Sub

        End If

    End Sub
#End Region

    ''' <summary>
    ''' Opens a new Password form each time it is clicked.
    ''' </summary>
    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        On Error Resume Next
        Dim sifreFormu As New Password
        sifreFormu.Show()
    End Sub

    ''' <summary>
    ''' Returns to the search panel through Button11.
    ''' </summary>
    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        On Error Resume Next
        Button11.PerformClick()

    End Sub

    ''' <summary>
    ''' Opens a new Password form, just as Button13 does.
    ''' </summary>
    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        On Error Resume Next
        Dim sifreFormu As New Password
        sifreFormu.Show()
    End Sub

    ''' <summary>
    ''' Opens a new Password form, just as Button13 does.
    ''' </summary>
    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
        On Error Resume Next
        Dim sifreFormu As New Password
        sifreFormu.Show()

    End Sub

    ''' <summary>
    ''' Returns to the search panel through Button11.
    ''' </summary>
    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        On Error Resume Next
        Button11.PerformClick()

    End Sub

    ''' <summary>
    ''' Add: the add panel for a logged in session, else the login.
    ''' </summary>
    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        ' GetValue gives "" when the value is missing and Nothing when the key is missing. Neither
        ' equals "Ok", so without a login the click goes on to Button8.
        If Microsoft.Win32.Registry.GetValue("HKEY_CLASSES_ROOT\CLSID\{AA830B48-698B-4dbc-AC04-F2B7DF9CBA1E}", "AddEdit", "") = "Ok" Then
            Panler()
            ekBos()
            YaziSekilleri()
            Panel2.Visible = True
            Button12.Enabled = False
            Button9.Enabled = False
            Button10.Enabled = False
            Me.Text = "RenbeRio Dictionary Add New"
            TextBox1.Focus()
        Else
            Button8_Click(sender, e)
        End If
    End Sub

    ''' <summary>
    ''' Login: with no password set, Password opens to set one; the add login panel shows.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        ' The credentials check runs before the login panel is shown, so the Password form opens
        ' alongside it on a first run.
        YokMuysaDol()
        Panler()
        Panel5.Visible = True
        User.Focus()
    End Sub

    ''' <summary>
    ''' Edit: the edit panel for a logged in session, else the edit login.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        ' This is the same session test as Add. A logged-in user gets the edit panel with its
        ' boxes cleared, and anyone else gets the edit login.
        If Microsoft.Win32.Registry.GetValue("HKEY_CLASSES_ROOT\CLSID\{AA830B48-698B-4dbc-AC04-F2B7DF9CBA1E}", "AddEdit", "") = "Ok" Then
            Panler()
            EdResti()
            Panel4.Visible = True
            Button9.Enabled = False
        Else
            YokMuysaDol()
            Panler()
            Panel6.Visible = True
            Kulanici.Focus()
        End If
    End Sub

    ''' <summary>
    ''' The edit login's OK: checks Kulanici and Sifresi as Pasorusu_Click checks User and Pass,
    ''' with the same failed-attempt count, and opens the edit panel.
    ''' </summary>
    Private Sub EditGrisi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditGrisi.Click
        On Error Resume Next
        Dim keyUser As Microsoft.Win32.RegistryKey
        keyUser = Microsoft.Win32.Registry.ClassesRoot.OpenSubKey("CLSID\{ECB444C0-E9A1-4c7c-9B3C-64C6D16C0708}")
        If keyUser Is Nothing Then
            Exit Sub
        End If
        ' Both fields are tested together. The else branch then tells from the user name alone
        ' which of the two messages to show.
        If Kulanici.Text = keyUser.GetValue("MicSoad") AndAlso Sifresi.Text = keyUser.GetValue("MicSoPs") Then
            MsgBox(keyUser.GetValue("MicSoad") & " loged in Successfully !" & vbCrLf & "You can add and edit now")
            ' A successful login sets the same AddEdit flag as the add login, so one login opens
            ' both Add and Edit.
            Microsoft.Win32.Registry.ClassesRoot.CreateSubKey("CLSID\{AA830B48-698B-4dbc-AC04-F2B7DF9CBA1E}").SetValue("AddEdit", "Ok")
            Call DugmelerACkapa()
            ' Button9_Click is called again and now finds the flag, so the edit panel opens.
            Button9_Click(sender, e)
        Else
            Saykackere = Saykackere + 1
            If Kulanici.Text = keyUser.GetValue("MicSoad") Then
                MsgBox("Password not found.  Please try again", MsgBoxStyle.Exclamation, Me.Text)
            Else
                MsgBox("User Name not found.  Please try again", MsgBoxStyle.Exclamation, Me.Text)
            End If
            ' Failures here share the counter with the add login, so attempts at the two logins
            ' add up toward four.
            If Saykackere >= 4 Then
                MsgBox("Too many failed login attempts", MsgBoxStyle.Exclamation, Me.Text)
                Button11.PerformClick()
            End If
        End If
        keyUser.Close()
    End Sub

    ''' <summary>
    ''' After a login: Logout takes Login's place on the bottom row.
    ''' </summary>
    Private Sub DugmelerACkapa()
        ' Logout is moved onto Login's position, so the bottom row keeps its layout.
        Button8.Visible = False
        Button19.Location = Button8.Location
        Button19.Visible = True
    End Sub

    Private Sub Button19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button19.Click
        ' CreateSubKey opens the key, or creates it if needed. DeleteValue with False does not
        ' throw when the value is already gone, so the next Add or Edit asks for a login again.
        Microsoft.Win32.Registry.ClassesRoot.CreateSubKey("CLSID\{AA830B48-698B-4dbc-AC04-F2B7DF9CBA1E}").DeleteValue("AddEdit", False)
        Button19.Visible = False
        Button8.Visible = True
        Button11.PerformClick()
    End Sub

    ''' <summary>
    ''' Opens a new Password form, just as Button13 does.
    ''' </summary>
    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        On Error Resume Next
        Dim sifre As New Password
        sifre.Show()
    End Sub

End Class
