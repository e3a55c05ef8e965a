' Looks a typed word up in an XML dictionary file and shows the entry's meaning and example in two
' text boxes. The search button encodes the word so that spaces, punctuation, digits and some
' letters become letter-only tokens, and uses the result as an element name under the root.
' Form1_Load sets path, which every later search reads again, and fills three word lists by
' decoding element names with KelimeyiCoz, which undoes the same tokens. The recent-search list
' and the word list both run a search by setting the input text and calling PerformClick on the
' search button. Option Strict Off lets their Object items be assigned to Text without a cast.
Option Strict Off
Option Explicit On

Imports System.Data.OleDb
Imports System.Xml
Imports System.Xml.XPath
Imports System.IO

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Input box for the word to search; Form1_Load also fills its drop-down items with every
    ''' decoded dictionary word.
    ''' </summary>
    Friend WithEvents Ara_Kutusu As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Receives the second child of a matched entry, the example text, and is emptied on a prompt,
    ''' a miss or an error.
    ''' </summary>
    Friend WithEvents OrnekYaz As System.Windows.Forms.RichTextBox
    ''' <summary>
    ''' Full path of the dictionary file, set once in Form1_Load and loaded again by each search.
    ''' </summary>
    Dim path As String
#Region "ARAMA"

    ''' <summary>
    ''' Whitespace-only input shows a prompt. Otherwise the word is encoded into an element name,
    ''' looked up in the XML file at path, and the entry's first child is shown as the meaning and
    ''' its second child as the example. Any exception, such as a missing file, a bad expression or
    ''' a short entry, ends the handler in the Catch, which shows the error as the result.
    ''' </summary>
    Private Sub Ara_Dugmesi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ara_Dugmesi.Click

        ' This call is outside the Try, so an exception it raises is not turned into a message by
        ' the Catch below.
        KomsulariGoster()
        Try
            If Ara_Kutusu.Text.Trim = "" Then
                ' The prompt is shown at double zoom; the normal path sets it back to 1 before any
                ' result is written.
                Oku.ZoomFactor = 2
                Oku.Text = "First You Have To write a word to search"
                OrnekYaz.Text = ""
                GroupBox1.Text = "RenbeRio Dictionary :"
                Ara_Kutusu.Focus()
                Exit Sub

            End If
            Oku.ZoomFactor = 1
            ' The word joins Recent Searches before the lookup, so words that are not found or
            ' that throw are still listed.
            AraEkleri()
            ' A run of spaces becomes one space, as the word is stored.
            Dim kelime As String = Kisalt.CeviriYap(Ara_Kutusu.Text.Trim.ToLower)
            ' bosluktemizle and boslukyap hold the same token, so each Replace below turns a run
            ' of that many tokens into one; for example "a  b" becomes
            ' "aboslukverbirboslukverbirb" and then "aboslukverbirb".
            Dim boslukyap As String = "boslukverbir"
            Dim bosluktemizle As String = boslukyap
            kelime = kelime.Replace(" ", "boslukverbir")
            kelime = kelime.Replace(bosluktemizle, boslukyap)
            kelime = kelime.Replace(bosluktemizle & bosluktemizle, boslukyap)
            kelime = kelime.Replace(bosluktemizle & bosluktemizle & bosluktemizle, boslukyap)
            kelime = kelime.Replace(bosluktemizle & bosluktemizle & bosluktemizle & bosluktemizle, boslukyap)
            kelime = kelime.Replace(bosluktemizle & bosluktemizle & bosluktemizle & bosluktemizle & bosluktemizle, boslukyap)
            kelime = kelime.Replace(bosluktemizle & bosluktemizle & bosluktemizle & bosluktemizle & bosluktemizle & bosluktemizle, boslukyap)
            kelime = kelime.Replace(bosluktemizle & bosluktemizle & bosluktemizle & bosluktemizle & bosluktemizle & bosluktemizle & bosluktemizle, boslukyap)
            kelime = kelime.Replace(bosluktemizle & bosluktemizle & bosluktemizle & bosluktemizle & bosluktemizle & bosluktemizle & bosluktemizle & bosluktemizle, boslukyap)
            kelime = kelime.Replace(bosluktemizle & bosluktemizle & bosluktemizle & bosluktemizle & bosluktemizle & bosluktemizle & bosluktemizle & bosluktemizle & bosluktemizle, boslukyap)
            kelime = kelime.Replace(bosluktemizle & bosluktemizle & bosluktemizle & bosluktemizle & bosluktemizle & bosluktemizle & bosluktemizle & bosluktemizle & bosluktemizle & bosluktemizle, boslukyap)
            kelime = kelime.Replace(bosluktemizle & bosluktemizle & bosluktemizle & bosluktemizle & bosluktemizle & bosluktemizle & bosluktemizle & bosluktemizle & bosluktemizle & bosluktemizle & bosluktemizle, boslukyap)
            kelime = kelime.Replace(bosluktemizle & bosluktemizle & bosluktemizle & bosluktemizle & bosluktemizle & bosluktemizle & bosluktemizle & bosluktemizle & bosluktemizle & bosluktemizle & bosluktemizle & bosluktemizle, boslukyap)
            kelime = kelime.Replace(bosluktemizle & bosluktemizle & bosluktemizle & bosluktemizle & bosluktemizle & bosluktemizle & bosluktemizle & bosluktemizle & bosluktemizle & bosluktemizle & bosluktemizle & bosluktemizle & bosluktemizle, boslukyap)
            kelime = kelime.Replace(bosluktemizle & bosluktemizle & bosluktemizle & bosluktemizle & bosluktemizle & bosluktemizle & bosluktemizle & bosluktemizle & bosluktemizle & bosluktemizle & bosluktemizle & bosluktemizle & bosluktemizle & bosluktemizle, boslukyap)
            kelime = kelime.Replace(bosluktemizle & bosluktemizle & bosluktemizle & bosluktemizle & bosluktemizle & bosluktemizle & bosluktemizle & bosluktemizle & bosluktemizle & bosluktemizle & bosluktemizle & bosluktemizle & bosluktemizle & bosluktemizle & bosluktemizle, boslukyap)
            kelime = kelime.Replace(bosluktemizle & bosluktemizle & bosluktemizle & bosluktemizle & bosluktemizle & bosluktemizle & bosluktemizle & bosluktemizle & bosluktemizle & bosluktemizle & bosluktemizle & bosluktemizle & bosluktemizle & bosluktemizle & bosluktemizle & bosluktemizle, boslukyap)
            kelime = kelime.Replace(bosluktemizle & bosluktemizle & bosluktemizle & bosluktemizle & bosluktemizle & bosluktemizle & bosluktemizle & bosluktemizle & bosluktemizle & bosluktemizle & bosluktemizle & bosluktemizle & bosluktemizle & bosluktemizle & bosluktemizle & bosluktemizle & bosluktemizle, boslukyap)
            kelime = kelime.Replace(bosluktemizle & bosluktemizle & bosluktemizle & bosluktemizle & bosluktemizle & bosluktemizle & bosluktemizle & bosluktemizle & bosluktemizle & bosluktemizle & bosluktemizle & bosluktemizle & bosluktemizle & bosluktemizle & bosluktemizle & bosluktemizle & bosluktemizle & bosluktemizle, boslukyap)
            kelime = kelime.Replace(bosluktemizle & bosluktemizle & bosluktemizle & bosluktemizle & bosluktemizle & bosluktemizle & bosluktemizle & bosluktemizle & bosluktemizle & bosluktemizle & bosluktemizle & bosluktemizle & bosluktemizle & bosluktemizle & bosluktemizle & bosluktemizle & bosluktemizle & bosluktemizle & bosluktemizle, boslukyap)
            kelime = kelime.Replace(bosluktemizle & bosluktemizle & bosluktemizle & bosluktemizle & bosluktemizle & bosluktemizle & bosluktemizle & bosluktemizle & bosluktemizle & bosluktemizle & bosluktemizle & bosluktemizle & bosluktemizle & bosluktemizle & bosluktemizle & bosluktemizle & bosluktemizle & bosluktemizle & bosluktemizle & bosluktemizle, boslukyap)
            ' Every token is plain ASCII lowercase letters, so none of the later replacements can
            ' alter a token written earlier, and the order of these lines does not change the
            ' result.
            kelime = kelime.Replace("'", "yukaridannokta")
            kelime = kelime.Replace("&", "veisaretiatbir")
            kelime = kelime.Replace("?", "soruisaretide")
            kelime = kelime.Replace("(", "parantezacbir")
            kelime = kelime.Replace(")", "parentezkapatbir")
            kelime = kelime.Replace(":", "ikinoktalarim")
            kelime = kelime.Replace("*", "yildizatbir")
            kelime = kelime.Replace("@", "mailisreti")
            kelime = kelime.Replace(">", "sagaisaretial")
            kelime = kelime.Replace("<", "solisareetiat")
            kelime = kelime.Replace("""", "yyuikiliatbak")
            kelime = kelime.Replace(";", "noktaiilivirgul")
            kelime = kelime.Replace(",", "sadevirgull")
            kelime = kelime.Replace(".", "nokktaalabirrt")
            kelime = kelime.Replace("=", "esittlettisat")
            kelime = kelime.Replace("1", "birrrakkami")
            kelime = kelime.Replace("2", "ikiraakkami")
            kelime = kelime.Replace("3", "ucrakkkami")
            kelime = kelime.Replace("4", "dortrakkammi")
            kelime = kelime.Replace("5", "besrakkamim")
            kelime = kelime.Replace("6", "altirakkamih")
            kelime = kelime.Replace("7", "yedirakkamik")
            kelime = kelime.Replace("8", "sekizrakkamiu")
            kelime = kelime.Replace("9", "dokuzrakkamiu")
            kelime = kelime.Replace("0", "sifirrakkamii")
            kelime = kelime.Replace("+", "artiisaretibu")
            kelime = kelime.Replace("%", "yuzdesisareti")
            kelime = kelime.Replace("#", "kareletisaretle")
            kelime = kelime.Replace("!", "unlemijsareti")
            kelime = kelime.Replace("`", "yukaridancizv")
            kelime = kelime.Replace("~", "dalgalisareti")
            kelime = kelime.Replace("$", "abddolarisaret")
            kelime = kelime.Replace("_", "alttandevamivarisaret")
            kelime = kelime.Replace("\", "boluisaretibi")
            kelime = kelime.Replace("/", "ayirimbiraze")
            kelime = kelime.Replace("|", "duzcizkiayirt")
            kelime = kelime.Replace("{", "fensicizgipar")
            kelime = kelime.Replace("}", "fenparkapamay")
            kelime = kelime.Replace("[", "koseliparenac")
            kelime = kelime.Replace("]", "koselikapatis")
            kelime = kelime.Replace("ğ", "kucukyumsakg")
            kelime = kelime.Replace("Ğ", "buyukyumusakg")
            kelime = kelime.Replace("ü", "kucukuharfili")
            kelime = kelime.Replace("Ü", "buyukufilis")
            kelime = kelime.Replace("İ", "iharfiturkcezi")
            kelime = kelime.Replace("I", "buyukihazzazz")
            kelime = kelime.Replace("ı", "kucukiturkchesi")
            kelime = kelime.Replace("ö", "osubunasossdd")
            kelime = kelime.Replace("Ö", "okkkuzunosuhar")
            kelime = kelime.Replace("Ç", "chdemekicinsih")
            kelime = kelime.Replace("ç", "koocukchmmmmmm")
            kelime = kelime.Replace("é", "yuumeeeseeeee")

            ' The whole file is read from disk on every search. path must hold a readable file
            ' before the first click, or Load throws and the Catch shows why.
            Dim xmldoc As New XmlDocument
            xmldoc.Load(path)
            Dim xmlnode As XmlNodeList
            Dim xmlnode1 As XmlNode
            ' Only direct children of the YesRenbeRioSoftware root are searched. A character not
            ' covered above, such as ^, leaves an invalid expression that throws.
            xmlnode = xmldoc.SelectNodes("/YesRenbeRioSoftware/" & kelime)
            ' No element with this name under the root means the word is missing.
            If xmlnode.Count = 0 Then
                GrupIsmi()
                ' The typed text is shown, not the encoded name, and ProperCase on the whole
                ' message then capitalises every word, turning "can't be found" into "Can't Be
                ' Found".
                Dim A1 As String = StrConv(Ara_Kutusu.Text.Trim, VbStrConv.ProperCase)
                Dim text1 As String = "Unfortunately " & A1 & " can't be found in RenbeRio Dictionary. If You know the meaning please click the add button to add."
                Dim textDuzelt As String = StrConv(text1, VbStrConv.ProperCase)
                Oku.Text = textDuzelt
                OrnekYaz.Text = ""
                Exit Sub
            Else
                ' Each match overwrites both boxes, so when several elements share the name only
                ' the last one in document order remains on screen.
                For Each xmlnode1 In xmlnode
                    Dim A As String = xmlnode1.ChildNodes.Item(0).InnerText
                    Dim B As String = xmlnode1.ChildNodes.Item(1).InnerText
                    ' The stored text goes through the same CeviriYap call as the typed word
                    ' before it is shown.
                    A = Kisalt.CeviriYap(A)
                    B = Kisalt.CeviriYap(B)
                    GrupIsmi()
                    Dim ARatext As String = StrConv(A, VbStrConv.ProperCase)
                    Dim OrnekYaztext As String = StrConv(B, VbStrConv.ProperCase)
                    Oku.Text = ARatext
                    OrnekYaz.Text = OrnekYaztext

                Next
            End If

        Catch ex As Exception
            ' The error is shown in place of the last result, as a not-found message is.
            GrupIsmi()
            ' An exception from the encoding, the XPath expression, the file or a short entry
            ' lands here and leaves only its message visible.
            Oku.Text = ex.Message
            OrnekYaz.Text = ""
        End Try
    End Sub

#End Region

    ''' <summary>
    ''' Opens the data file beside the program and lists each entry's word, as Add lists it, in
    ''' the three word lists. A dictionary with a password asks for it again on each run.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The file is expected next to the executable; if it is absent, Load below throws, and
        ' nothing here catches it.
        path = System.IO.Path.Combine(Application.StartupPath, "dictionary.xml")
        Dim xmldoc As New XmlDocument
        xmldoc.Load(path)
        ' Unlike the search, any root element name is accepted, and every direct child element
        ' becomes one word in the lists, in document order and including duplicates.
        For Each xmlnode1 As XmlNode In xmldoc.DocumentElement.SelectNodes("*")
            Dim kelime As String = KelimeyiCoz(xmlnode1.Name)
            Ara_Kutusu.Items.Add(kelime)
            ListBox1.Items.Add(kelime)
            EditYapilcak.Items.Add(kelime)
        Next
        ' When the first CLSID key exists under HKEY_CLASSES_ROOT, the second key is opened, or
        ' created if absent, and its AddEdit value is removed. The False argument means no error
        ' is raised when the value is missing.
        If Microsoft.Win32.Registry.ClassesRoot.OpenSubKey("CLSID\{ECB444C0-E9A1-4c7c-9B3C-64C6D16C0708}") IsNot Nothing Then
            Microsoft.Win32.Registry.ClassesRoot.CreateSubKey("CLSID\{AA830B48-698B-4dbc-AC04-F2B7DF9CBA1E}").DeleteValue("AddEdit", False)
        End If
    End Sub

    ''' <summary>
    ''' Turns an element name back into the word as typed and lowercases it: each token that the
    ''' search and Add put in place of a space, symbol, digit or letter becomes that character.
    ''' </summary>
    Private Function KelimeyiCoz(ByVal ad As String) As String
        ' The array holds token and character pairs: even indexes are the tokens the search
        ' writes, and the next odd index is the character each token stands for.
        Dim isaretler() As String = {"boslukverbir", " ", "yukaridannokta", "'", "veisaretiatbir", "&", _
            "soruisaretide", "?", "parantezacbir", "(", "parentezkapatbir", ")", "ikinoktalarim", ":", _
            "yildizatbir", "*", "mailisreti", "@", "sagaisaretial", ">", "solisareetiat", "<", _
            "yyuikiliatbak", """", "noktaiilivirgul", ";", "sadevirgull", ",", "nokktaalabirrt", ".", _
            "esittlettisat", "=", "birrrakkami", "1", "ikiraakkami", "2", "ucrakkkami", "3", _
            "dortrakkammi", "4", "besrakkamim", "5", "altirakkamih", "6", "yedirakkamik", "7", _
            "sekizrakkamiu", "8", "dokuzrakkamiu", "9", "sifirrakkamii", "0", "artiisaretibu", "+", _
            "yuzdesisareti", "%", "kareletisaretle", "#", "unlemijsareti", "!", "yukaridancizv", "`", _
            "dalgalisareti", "~", "abddolarisaret", "$", "alttandevamivarisaret", "_", "boluisaretibi", "\", _
            "ayirimbiraze", "/", "duzcizkiayirt", "|", "fensicizgipar", "{", "fenparkapamay", "}", _
            "koseliparenac", "[", "koselikapatis", "]", "kucukyumsakg", "ğ", "buyukyumusakg", "Ğ", _
            "kucukuharfili", "ü", "buyukufilis", "Ü", "iharfiturkcezi", "İ", "buyukihazzazz", "I", _
            "kucukiturkchesi", "ı", "osubunasossdd", "ö", "okkkuzunosuhar", "Ö", "chdemekicinsih", "Ç", _
            "koocukchmmmmmm", "ç", "yuumeeeseeeee", "é"}
        ' Stepping by 2 visits each token once, and i + 1 is its character; for example
        ' "aboslukverbirb" becomes "a b".
        For i As Integer = 0 To isaretler.Length - 1 Step 2
            ad = ad.Replace(isaretler(i), isaretler(i + 1))
        Next
        ' Lowercasing runs after decoding, so capital letters restored from tokens, such as Ğ from
        ' buyukyumusakg, are listed in lower case.
        Return StrConv(ad, VbStrConv.Lowercase)
    End Function

    ''' <summary>
    ''' Captions the meaning box with the searched word, as Add captions its confirmation.
    ''' </summary>
    Private Sub GrupIsmi()
        ' The caption uses the input text, not the decoded element name, so it shows the word as
        ' typed but in upper case.
        GroupBox1.Text = Ara_Kutusu.Text.Trim.ToUpper & " :"
    End Sub

    ''' <summary>
    ''' Keeps each searched word once in Recent Searches.
    ''' </summary>
    Private Sub AraEkleri()
        ' Contains compares strings by value and by case, so "Book" and "book" are both kept. A
        ' blank input never reaches here, because the search exits before calling this.
        If Not Digerleri.Items.Contains(Ara_Kutusu.Text.Trim) Then
            Digerleri.Items.Add(Ara_Kutusu.Text.Trim)
        End If
    End Sub

    Private Sub Digerleri_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Digerleri.SelectedIndexChanged
        ' Choosing a recent word repeats its search through the same button handler, which calls
        ' AraEkleri again; that call adds nothing because the word is already listed.
        Ara_Kutusu.Text = Digerleri.SelectedItem
        Ara_Dugmesi.PerformClick()
    End Sub

    Private Sub MenuItem8_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItem8.Click
        ' Only the recent list is emptied; the boxes keep whatever result is currently shown.
        Digerleri.Items.Clear()
    End Sub

    Private Sub ListBox1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBox1.DoubleClick
        ' With no item selected the input is left empty, so the search only shows its prompt.
        Ara_Kutusu.Text = ListBox1.SelectedItem
        Ara_Dugmesi.PerformClick()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' The group caption and the recent list stay as they were; only the input and the two
        ' result boxes are cleared.
        Ara_Kutusu.Text = ""
        Oku.Text = ""
        OrnekYaz.Text = ""
        Ara_Kutusu.Focus()
    End Sub

End Class
