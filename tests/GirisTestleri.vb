''' <summary>
''' The password setting, the add and edit logins, Logout and Login, and a new run asking again.
''' </summary>
Module GirisTestleri

    ''' <summary>
    ''' Opens the key read-only and returns Nothing when it does not exist, which the tests use to
    ''' check that no password is stored; each test runs with its own registry, so no key is left
    ''' over from another test.
    ''' </summary>
    Private Function SifreAnahtari() As Microsoft.Win32.RegistryKey
        Return Microsoft.Win32.Registry.ClassesRoot.OpenSubKey("CLSID\{ECB444C0-E9A1-4c7c-9B3C-64C6D16C0708}")
    End Function

    ''' <summary>Sets a password and logs in to add with it.</summary>
    Private Sub SifreliGiris(ByVal f As Form1)
        SifreKoy(f, "ali", "gizli")
        f.User.Text = "ali"
        f.Pass.Text = "gizli"
        ' PerformClick returns only after the modal message box closes, so its answer is queued
        ' first; a successful login also shows one box, and an answer left unused fails the run.
        Cevapla("OK")
        f.Pasorusu.PerformClick()
    End Sub

    Sub Sifre_koyup_yanlis_sonra_dogru_sifreyle_ekler()
        Dim f = Meyveler()
        SifreKoy(f, "ali", "gizli")
        Bekle(Mesajlar.Last().Contains("saved"), "the setting is saved")
        ' Esit uses Object.Equals, so the value under MicSoPs must be the String "gizli" itself.
        Esit("gizli", SifreAnahtari().GetValue("MicSoPs"), "password kept")
        Bekle(f.Panel5.Visible, "the add login panel")
        f.User.Text = "ali"
        f.Pass.Text = "yanlis"
        Cevapla("OK")
        f.Pasorusu.PerformClick()
        Bekle(Mesajlar.Last().Contains("Password not found"), "wrong password refused")
        Bekle(f.Panel5.Visible AndAlso Not f.Button19.Visible, "still at the login")
        f.Pass.Text = "gizli"
        Cevapla("OK")
        f.Pasorusu.PerformClick()
        Bekle(f.Panel2.Visible, "the add panel opens")
        Bekle(f.Button19.Visible AndAlso Not f.Button8.Visible, "Logout shows in place of Login")
        ' Logout must take the exact Location of Login (Button8), not only become visible.
        Esit(f.Button8.Location, f.Button19.Location, "Logout's place")
    End Sub

    Sub Sifre_formu_bos_alanlari_ve_iptali_kaydetmez()
        Dim f = Meyveler()
        f.Button12.PerformClick()
        Dim p = AcikSifre()
        Cevapla("OK")
        ' Button1 saves the form; with both fields empty only the user name is reported, and focus
        ' goes back to that field.
        p.Button1.PerformClick()
        Bekle(Mesajlar.Last().Contains("user name"), "empty user name")
        Esit(p.User, p.ActiveControl, "focus")
        p.User.Text = "ali"
        Cevapla("OK")
        p.Button1.PerformClick()
        Bekle(Mesajlar.Last().Contains("password"), "empty password")
        Esit(p.Pass, p.ActiveControl, "focus")
        p.Pass.Text = "gizli"
        ' Button2 shows no dialog, so no answer is queued before it.
        p.Button2.PerformClick()
        Bekle(SifreAnahtari() Is Nothing, "nothing saved")
        Esit(0, Application.OpenForms.OfType(Of Password)().Count(), "Cancel closes")
    End Sub

    Sub Dort_basarisiz_giris_aramaya_doner()
        Dim f = Meyveler()
        SifreKoy(f, "ali", "gizli")
        f.User.Text = "veli"
        ' Each of the first three failures shows one message box, so one OK is queued per click.
        For i = 1 To 3
            Cevapla("OK")
            f.Pasorusu.PerformClick()
        Next
        Bekle(f.Panel5.Visible, "three failures stay at the login")
        ' The fourth failure shows two boxes in turn; the limit message is the second, since
        ' Mesajlar keeps them in the order answered.
        Cevapla("OK", "OK")
        f.Pasorusu.PerformClick()
        Bekle(Mesajlar.Last().Contains("Too many failed login attempts"), "the limit")
        Bekle(f.Panel1.Visible AndAlso Not f.Panel5.Visible, "back at the search panel")
    End Sub

    Sub Cikis_girisi_bitirir_ve_giris_yeniden_sorar()
        Dim f = Meyveler()
        SifreliGiris(f)
        f.Button19.PerformClick()
        Bekle(f.Panel1.Visible AndAlso f.Button12.Enabled, "back at the search panel")
        Bekle(f.Button8.Visible AndAlso Not f.Button19.Visible, "Login shows again")
        f.Button12.PerformClick()
        Bekle(f.Panel5.Visible, "Add asks to log in again")
        f.Button14.PerformClick()
        f.Button8.PerformClick()
        Bekle(f.Panel5.Visible, "Login opens the login panel")
    End Sub

    Sub Yeni_calistirma_sifreyi_yeniden_sorar_sifresiz_sormaz()
        Dim f = Meyveler()
        SifreliGiris(f)
        ' Closing this window and building a new Form1 stands for a new run: the registry key from
        ' SifreliGiris remains, but the login does not carry over.
        f.Close()
        Dim g = Goster()
        g.Button12.PerformClick()
        Bekle(g.Panel5.Visible, "a new run asks again")
        g.Button13.PerformClick()
        AcikSifre().RadioButton2.Checked = True
        ' No answer is queued, so choosing Without Password here must show no dialog; an
        ' unexpected one ends the child process with exit code 1.
        AcikSifre().Button1.PerformClick()
        Bekle(SifreAnahtari() Is Nothing, "the password is removed")
        g.Close()
        Dim h = Goster()
        h.Button12.PerformClick()
        Bekle(h.Panel2.Visible, "without a password Add opens at once")
    End Sub

    Sub Duzenleme_girisi_duzenleme_panelini_acar()
        Dim f = Meyveler()
        SifreKoy(f, "ali", "gizli")
        f.Button9.PerformClick()
        Bekle(f.Panel6.Visible, "the edit login panel")
        f.Kulanici.Text = "veli"
        f.Sifresi.Text = "gizli"
        Cevapla("OK")
        ' Kulanici and Sifresi are the edit login's fields; a wrong user name with the right
        ' password is reported as an unknown user name.
        f.EditGrisi.PerformClick()
        Bekle(Mesajlar.Last().Contains("User Name not found"), "wrong user name refused")
        f.Kulanici.Text = "ali"
        Cevapla("OK")
        f.EditGrisi.PerformClick()
        Bekle(f.Panel4.Visible AndAlso Not f.Button9.Enabled, "the edit panel opens")
        Bekle(f.Button19.Visible, "Logout shows")
        f.Button16.PerformClick()
        ' OpenForms still counts the Password form, since none of its buttons is clicked.
        Esit(1, Application.OpenForms.OfType(Of Password)().Count(), "Password Setup on the edit panel opens Password")
    End Sub

End Module
