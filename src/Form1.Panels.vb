Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents Button11 As System.Windows.Forms.Button

    'TEXT BOX CHANGEDE  PARAGRAPH SE DEYIN DEGIL HEP SAGDAN SOLA DOGRU KULLANIN
    '-------------------------------------------------------------------
    Private Sub TextBox1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        ' Errors in this handler are skipped without notice, so a failed step leaves the box as
        ' the earlier lines set it.
        On Error Resume Next
        If TextBox1.Text.Length = 0 Then
            Label4.Visible = False
        Else
            Label4.Visible = True
        End If
        ' The box's MaxLength is the maximum shown in Label4. At that length the text turns bold
        ' dark blue, and below it returns to regular black.
        If TextBox1.Text.Length >= TextBox1.MaxLength Then
            TextBox1.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Bold)
            TextBox1.ForeColor = Color.DarkBlue
            ' When the text changes, assigning it raises TextChanged again from inside this
            ' handler. Each pass collapses pairs of spaces, so "a   b" with three spaces becomes
            ' "a  b" and then "a b".
            TextBox1.Text = TextBox1.Text.Replace("  ", " ")
            ' The selection is cleared and the caret placed after the last character, so typing
            ' goes on at the end.
            TextBox1.SelectionLength = 0
            TextBox1.SelectionStart = Len(TextBox1.Text)
        Else
            TextBox1.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
            TextBox1.ForeColor = Color.Black
            TextBox1.Text = TextBox1.Text.Replace("  ", " ")
            TextBox1.SelectionLength = 0
            TextBox1.SelectionStart = Len(TextBox1.Text)
        End If
        Label4.Text = "Your new word entry has " & TextBox1.Text.Length & " characters of maximum " & TextBox1.MaxLength & "."
    End Sub

    'KONTROL
    '-------------------------------------------------------------------
    Private Sub KomsulariGoster()
        On Error Resume Next

        Dim p As String
        Dim X As String
        Dim x1 As String
        Dim Z As Integer
        Dim saysa As String

        ' Starting at 2 and stopping at Count - 3 keeps every neighbour read below inside the
        ' list. With 10 items, a runs from 2 to 7 and reads items 0 to 9. With fewer than 5 items
        ' the loop does not run.
        Z = 2 'Listeden verilecek yerden başlansın. 2. Yada Derdiniz nedir ? Eş Anlam mı
        'arıyorsunuz  ? Ni arıyorsunuz kısmından başlıyacak. Mesela Z yi 5 yaparsanız. Derdiniz nedir 
        'kısmından başlamaz. Eşanlamlı mı arıyorsunuz kısmından başlsyacaktır.
        For a As Integer = Z To ListBox1.Items.Count - 3 'ListBox1 deki Listbox1 kaça kadar sayarsa saysın. 
            ' Biz 3 eksilttik. Sebebu Son 3 nolu Değer Bilerek EksilttiğimiAslında Derdiniz nedir ,
            'cümlesi Kısmını program listeye sonlara eklediği için ListBox1 in sonu 3 eksiltilmiştir.
            If ListBox1.GetSelected(a) = True Then 'eğer bi yere yaslanırda tıklamazsa. False ise 

                ' Each link shows a neighbour of the selected item: yaz1 the one before, yaz2 two
                ' before, yaz3 the one after, yaz4 two after. The strings are appended, so with
                ' several items selected the links show their neighbours joined together.
                saysa = saysa & ListBox1.Items(a - 1)
                p = p & ListBox1.Items(a - 2)
                X = X & ListBox1.Items(a + 1)
                x1 = x1 & ListBox1.Items(a + 2)

                yaz1.Text = saysa
                yaz2.Text = p
                yaz3.Text = X
                yaz4.Text = x1

                ' All four links and pictures are shown first, and the tests below may then hide
                ' one pair.
                yaz1.Visible = True
                yaz2.Visible = True
                yaz3.Visible = True
                yaz4.Visible = True
                ard.Visible = True
                ard1.Visible = True
                ard2.Visible = True
                ard3.Visible = True

                ' kutular genişliği kaçtane kelimeye göre daraltılacak şematik olarak

                If yaz1.Text.Length >= 22 Then
                    ' Because of the ElseIf chain, only the first length test that matches takes
                    ' effect. A long yaz1 or yaz2 hides yaz2 and ard1, and a long yaz3 or yaz4
                    ' hides yaz4 and ard3.
                    yaz2.Visible = False
                    ard1.Visible = False
                ElseIf yaz2.Text.Length >= 24 Then
                    yaz2.Visible = False
                    ard1.Visible = False
                ElseIf yaz3.Text.Length >= 22 Then
                    yaz4.Visible = False
                    ard3.Visible = False
                ElseIf yaz4.Text.Length >= 24 Then
                    yaz4.Visible = False
                    ard3.Visible = False
                End If
            End If
        Next a
    End Sub

    'DB KO TUSU
    '-------------------------------------------------------------------
    Private Sub yaz1_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles yaz1.LinkClicked
        On Error Resume Next
        ' The link text is searched through the search button, just as if the user had typed it.
        Ara_Kutusu.Text = yaz1.Text
        Ara_Dugmesi.PerformClick()
    End Sub

    Private Sub yaz2_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles yaz2.LinkClicked
        On Error Resume Next
        Ara_Kutusu.Text = yaz2.Text
        Ara_Dugmesi.PerformClick()
    End Sub

    Private Sub yaz3_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles yaz3.LinkClicked
        On Error Resume Next
        Ara_Kutusu.Text = yaz3.Text
        Ara_Dugmesi.PerformClick()
    End Sub

    Private Sub yaz4_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles yaz4.LinkClicked
        On Error Resume Next
        Ara_Kutusu.Text = yaz4.Text
        Ara_Dugmesi.PerformClick()
    End Sub

    'EDIT RESTI SECME
    '-------------------------------------------------------------------
    Private Sub EdResti()

        On Error Resume Next

        SilinAdi.Text = "" 'Sadece Ortamı Ve ara tuşuna basınca labeli temizlemeye yarıyor Sile Basınca Bu Kulanılmıyor bence Emin olmakiçind Soruya Şurda Cevap Veriyor isim Görülebilsin Bu Yüzden Bu Silin Adı Demeye Hiç Bir Gerek Yok
        TextBox5.ResetText()
        TextBox6.ResetText()
        TextBox5.SelectionLength = 0
        TextBox6.SelectionLength = 0

    End Sub

    'COMBOBOXDA SECİP ARAMA YAPINCA VERILER GELSIN
    '--------------------------------------------------------------------------
    Private Sub EditYapilcak_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles EditYapilcak.SelectedIndexChanged
        On Error Resume Next

        Ara_Kutusu.Text = ""
        Ara_Kutusu.Text = EditYapilcak.SelectedItem
        ' The search runs before Oku and OrnekYaz are copied, so the edit boxes take what that
        ' click left in them. Asterisks are dropped from the example sentence. The search panel
        ' is hidden here, and PerformClick does nothing on a hidden button, so the handler is called.
        Ara_Dugmesi_Click(sender, e)

        ' SilinAdi holds the name the delete button acts on, and it is empty until an entry is
        ' picked here.
        SilinAdi.Text = Ara_Kutusu.Text
        TextBox5.Text = Oku.Text
        TextBox6.Text = OrnekYaz.Text.Replace("*", "")

        TextBox5.SelectionLength = 0
        TextBox6.SelectionLength = 0
    End Sub

    '---------------------------------------------------------------------------

    'DEFAULT Kimlik
    '-------------------------------------------------------------------
    Private Sub Button7_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button7.Click
        On Error Resume Next
        ' This only forwards to Button11.
        Button11.PerformClick()
    End Sub

    '---------------------------------------------------------------------------
    Public Sub StringToParagraph1()
        ' BujuBunu Katamadım Texi Soldan Sağa Wordwrapı Kullanmak Gerekiyor 'İyi Çalışıyor Anam Ellerine Sağlık
        ' Yalnız 35 karakterden Sonra Case Karıştırıyor Sorun Bukadar
        On Error Resume Next
        Dim StringIndex As Integer
        Dim sTemp As String
        Dim sWords() As String
        Dim SourceString As String
        Dim CharsPerLine As Integer
        Dim LineNumber As Integer


        SourceString = TextBox6.Text
        LineNumber = 1
        CharsPerLine = 20

        SourceString = "This sentence will help to display the abilities of this macro. It will be broken up into lines no greater than 20 characters long each. There may be a 1-3 character margin of error on longer words."
        MsgBox(SourceString)

        sWords = Split(SourceString)
        ' StringIndex starts at 0, so the first word opens the first line.
        sTemp = sWords(StringIndex) + " "

        Do While StringIndex < UBound(sWords)

            ' The limit grows with each line. The whole text, including earlier lines and their
            ' breaks, is measured against LineNumber * CharsPerLine, so with 20 per line the
            ' second line ends once the total passes 40.
            If Len(sTemp + " " & sWords(StringIndex + 1)) > LineNumber * CharsPerLine Then
                ' A break is added without taking the word, so a word longer than a line gets
                ' breaks until the limit passes it.
                sTemp = sTemp + vbCr
                LineNumber = LineNumber + 1
            Else
                sTemp = sTemp & sWords(StringIndex + 1) & " "
                StringIndex = StringIndex + 1
            End If
        Loop
        MsgBox(sTemp)
    End Sub

    Private Sub DeleteYap_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DeleteYap.Click

        On Error Resume Next
        If SilinAdi.Text = "" Then

            MessageBox.Show("To Delete Something From Your Dictionary" & vbCrLf & _
                            "First You Have To Select A Word From List" & vbCrLf & _
                            "Of Word On Your Left. Then You Can Delete.", "Delete What ?", MessageBoxButtons.OK, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1)

            Exit Sub
        End If

        Dim VbButton As DialogResult
        Dim I, SSentence, Cizgi As String

        Dim StringIndex, X As Integer
        Dim SourceString, SourceString1, sTemp, sTemp2 As String
        Dim sWords(), sWords2() As String
        Dim CharsPerLine, CharsPerLine2 As Integer
        Dim LineNumber, LineNumber2 As Integer


        I = SilinAdi.Text 'Seçilen Element
        SourceString = TextBox5.Text
        LineNumber = 1
        CharsPerLine = 70

        ' The meaning and the example are each wrapped at 70 characters per line, with the same
        ' growing limit as StringToParagraph1.
        sWords = Split(SourceString)
        sTemp = sWords(StringIndex) + " "

        Do While StringIndex < UBound(sWords)

            If Len(sTemp + " " & sWords(StringIndex + 1)) > LineNumber * CharsPerLine Then
                sTemp = sTemp + vbCr
                LineNumber = LineNumber + 1
            Else
                sTemp = sTemp & sWords(StringIndex + 1) & " "
                StringIndex = StringIndex + 1
            End If
        Loop

        SourceString1 = TextBox6.Text
        sWords2 = Split(SourceString1)
        sTemp2 = sWords2(X) + " "

        LineNumber2 = 1
        CharsPerLine2 = 70

        Do While X < UBound(sWords2)

            If Len(sTemp2 + " " & sWords2(X + 1)) > LineNumber2 * CharsPerLine2 Then
                sTemp2 = sTemp2 + vbCr
                LineNumber2 = LineNumber2 + 1
            Else
                sTemp2 = sTemp2 & sWords2(X + 1) & " "
                X = X + 1
            End If
        Loop

        Cizgi = "_____________________________________________________"

        SSentence = " will be deleted from Renberio Dictionary." & vbCrLf & vbCrLf & "Here is the entry for '" & I.Trim & "' in your dictionary :" & vbCrLf & vbCrLf & _
                    Cizgi & vbCrLf & vbCrLf & "Meaning :" & vbCrLf & sTemp & vbCrLf & vbCrLf & vbCrLf & "In Sentence :" & vbCrLf & sTemp2 & vbCrLf & vbCrLf & Cizgi & vbCrLf & _
                    "Would you like to delete '" & I.Trim.ToUpper & "' now" & vbCrLf & "from your dictionary ?" & vbCrLf & Cizgi & vbCrLf & _
                    "warning !!!" & vbCrLf & _
                    "If you click on yes it will delete '" & I.Trim.ToUpper & "'." & vbCrLf & _
                    " You have to re-enter '" & I.Trim.ToUpper & "'." & vbCrLf

        Dim Cevap As String
        ' ProperCase is applied only to the text after the name. The name is put in front
        ' afterwards, so it stays fully upper case.
        Cevap = StrConv(SSentence, VbStrConv.ProperCase)


        ' Yes is the default button, so pressing Enter confirms the deletion.
        VbButton = MessageBox.Show(I.Trim.ToUpper & Cevap, "You'll Delete " & I.Trim.ToUpper & " Now ?", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1)


        Select Case VbButton
            Case DialogResult.Yes
                KelimeyiSil()
                If Err.Number <> 0 Then
                    MessageBox.Show(Err.Description, I.Trim.ToUpper & " is not deleted !", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
                    Exit Sub
                End If

                MessageBox.Show(I.Trim.ToUpper & " deleted from Renberio Dictionary." & vbCrLf & _
                                Cizgi & vbCrLf & vbCrLf & _
                                I.Trim.ToUpper & " is not in your dictionary any more." & vbCrLf & _
                                "Don't Forget If You Like To Add A New Word Just Click To Add Button", I.TrimEnd & " Deleted Successfully", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)

                Button11.PerformClick() 'Yukarıda Sildikten Sonra Ekranı Temizler


            Case DialogResult.No
                ' Choosing No leaves the entry and the edit boxes in place and returns focus to
                ' the meaning box.
                TextBox5.Focus()

        End Select


    End Sub

    '------------------------------------------------------------------------------------------------

    ''' <summary>
    ''' Hides every panel, before the caller shows the one it needs.
    ''' </summary>
    Private Sub Panler()
        Panel1.Visible = False
        Panel2.Visible = False
        Panel3.Visible = False
        Panel4.Visible = False
        Panel5.Visible = False
        Panel6.Visible = False
    End Sub

    ''' <summary>
    ''' Back to the search panel, with the buttons that Add and Edit disable enabled again.
    ''' </summary>
    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        Panler()
        Panel1.Visible = True
        EdResti()
        Button12.Enabled = True
        Button9.Enabled = True
        Button10.Enabled = True
        Me.Text = "RenbeRio Dictionary"
        Ara_Kutusu.Focus()
    End Sub

    ''' <summary>
    ''' Font Color on the meaning box's menu (MenuItem36) and on the example box's (MenuItem7).
    ''' </summary>
    Private Sub MenuItem36_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItem36.Click, MenuItem7.Click
        Dim kutu As RichTextBox = IIf(sender Is MenuItem36, Oku, OrnekYaz)
        If ColorDialog1.ShowDialog() = DialogResult.OK Then
            kutu.ForeColor = ColorDialog1.Color
        End If
    End Sub

    Private Sub MenuItem39_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItem39.Click, MenuItem6.Click
        Dim kutu As RichTextBox = IIf(sender Is MenuItem39, Oku, OrnekYaz)
        If FontDialog1.ShowDialog() = DialogResult.OK Then
            kutu.Font = FontDialog1.Font
        End If
    End Sub

    Private Sub MenuItem3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItem3.Click, MenuItem35.Click
        Dim kutu As RichTextBox = IIf(sender Is MenuItem3, Oku, OrnekYaz)
        kutu.Copy()
    End Sub

    ''' <summary>
    ''' Zoom (1) Regular and (2) Large on the meaning box; the chosen one is ticked.
    ''' </summary>
    Private Sub MenuItem4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItem4.Click, MenuItem5.Click
        Oku.ZoomFactor = IIf(sender Is MenuItem4, 1, 2)
        MenuItem4.Checked = sender Is MenuItem4
        MenuItem5.Checked = sender Is MenuItem5
    End Sub

    Private Sub MenuItem23_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItem23.Click, MenuItem24.Click
        OrnekYaz.ZoomFactor = IIf(sender Is MenuItem23, 1, 2)
        MenuItem23.Checked = sender Is MenuItem23
        MenuItem24.Checked = sender Is MenuItem24
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        MsgBox("There are " & ListBox1.Items.Count & " words in your dictionary.")
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        MsgBox("Search : write a word in the box and click Search, or double click a word in the list." & vbCrLf & _
               "Add : click Add, write the word, its meaning and a sentence with it, and click Add." & vbCrLf & _
               "Edit : click Edit and choose a word on the left, then Save your changes or Delete the word." & vbCrLf & _
               "When a password is set, Add and Edit ask you to login first." & vbCrLf & _
               "Save : saves the meaning of the searched word on your desktop." & vbCrLf & _
               "Password Setup : choose to add and edit with or without a password.")
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Me.Close()
    End Sub

End Class
