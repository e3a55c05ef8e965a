''' <summary>
''' Runs each test in a child process of its own, with its own HOME and registry
''' (MONO_REGISTRY_PATH), and prints "N passed, N failed". Every public Sub of a module whose
''' name ends in "Testleri" is a test.
''' </summary>
Module Testler

    ''' <summary>The dialog answers still to give, as button texts, in order.</summary>
    Private ReadOnly Cevaplar As New Queue(Of String)
    ''' <summary>The caption and text of each dialog answered so far.</summary>
    Friend ReadOnly Mesajlar As New List(Of String)
    ''' <summary>The dialogs answered since the last Cevapla: a colour or font dialog shows again as the same form.</summary>
    Private ReadOnly Yanitlanan As New HashSet(Of Form)
    Private WithEvents Saat As New Timer With {.Interval = 50}

    Function Main(ByVal args() As String) As Integer
        Dim testler = (From t In GetType(Testler).Assembly.GetTypes() Where t.Name.EndsWith("Testleri")
                       From m In t.GetMethods(Reflection.BindingFlags.Public Or Reflection.BindingFlags.Static)
                       Select m).ToList()
        If args.Length = 1 Then
            Saat.Start()
            Try
                testler.First(Function(m) m.Name = args(0)).Invoke(Nothing, Nothing)
                If Cevaplar.Count > 0 Then Throw New Exception("no dialog came for the answer " & Cevaplar.Peek())
                Return 0
            Catch ex As Exception
                Console.WriteLine(If(ex.InnerException, ex).ToString())
                Return 1
            End Try
        End If
        Dim gecen = 0, kalan = 0
        For Each m In testler
            Dim klasor = Path.Combine(Path.GetTempPath(), "selvatia-" & Guid.NewGuid().ToString("N"))
            Directory.CreateDirectory(Path.Combine(klasor, "home"))
            Dim bilgi As New ProcessStartInfo(Process.GetCurrentProcess().MainModule.FileName,
                                              """" & GetType(Testler).Assembly.Location & """ " & m.Name)
            bilgi.UseShellExecute = False
            bilgi.RedirectStandardOutput = True
            bilgi.EnvironmentVariables("HOME") = Path.Combine(klasor, "home")
            bilgi.EnvironmentVariables("MONO_REGISTRY_PATH") = Path.Combine(klasor, "registry")
            bilgi.EnvironmentVariables.Remove("XDG_CONFIG_HOME")
            Dim cocuk = Process.Start(bilgi)
            Dim cikti = cocuk.StandardOutput.ReadToEndAsync()
            If Not cocuk.WaitForExit(120000) Then cocuk.Kill()
            cocuk.WaitForExit()
            If cocuk.ExitCode = 0 Then
                gecen += 1
                Console.WriteLine("PASS " & m.DeclaringType.Name & "." & m.Name)
            Else
                kalan += 1
                Console.WriteLine("FAIL " & m.DeclaringType.Name & "." & m.Name & vbLf & cikti.Result)
            End If
            Directory.Delete(klasor, True)
        Next
        Console.WriteLine(gecen & " passed, " & kalan & " failed")
        Return If(kalan = 0, 0, 1)
    End Function

    ''' <summary>
    ''' Answers each modal dialog (a message box, a colour or font dialog) with the next queued
    ''' button, and keeps its text.
    ''' </summary>
    Private Sub Saat_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Saat.Tick
        For Each kutu As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If Not kutu.Modal OrElse Not kutu.Visible OrElse Yanitlanan.Contains(kutu) Then Continue For
            Dim yazi = kutu.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
            Mesajlar.Add(kutu.Text & ": " & If(yazi Is Nothing, "", yazi.GetValue(kutu)))
            If Cevaplar.Count = 0 Then
                Console.WriteLine("unexpected dialog " & Mesajlar.Last())
                Environment.Exit(1)
            End If
            Yanitlanan.Add(kutu)
            Dugme(kutu, Cevaplar.Dequeue()).PerformClick()
        Next
    End Sub

    ''' <summary>Queues the buttons that answer the next dialogs.</summary>
    Sub Cevapla(ByVal ParamArray dugmeler() As String)
        Yanitlanan.Clear()
        For Each d In dugmeler
            Cevaplar.Enqueue(d)
        Next
    End Sub

    Function Dugme(ByVal kap As Control, ByVal yazi As String) As Button
        For Each c As Control In kap.Controls
            If TypeOf c Is Button AndAlso c.Text.Replace("&", "") = yazi Then Return c
            Dim ic = Dugme(c, yazi)
            If ic IsNot Nothing Then Return ic
        Next
        Return Nothing
    End Function

    ''' <summary>The data file that Form1 reads beside the program.</summary>
    Function Dosya() As String
        Return Path.Combine(Application.StartupPath, "dictionary.xml")
    End Function

    ''' <summary>One entry of the data file, under its encoded element name.</summary>
    Function Kayit(ByVal ad As String, ByVal anlam As String, ByVal ornek As String) As String
        Return "<" & ad & "><agsmeans>" & anlam & "</agsmeans><agsornek>* " & ornek & "</agsornek></" & ad & ">"
    End Function

    ''' <summary>Writes the data file with these entries and shows the window on it.</summary>
    Function Ac(ByVal ParamArray kayitlar() As String) As Form1
        File.WriteAllText(Dosya(), "<?xml version=""1.0"" encoding=""utf-8""?><YesRenbeRioSoftware>" & String.Concat(kayitlar) & "</YesRenbeRioSoftware>")
        Return Goster()
    End Function

    ''' <summary>Shows a new window on the data file as it stands, as a new run of the program.</summary>
    Function Goster() As Form1
        Dim f As New Form1
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    ''' <summary>Five words, one of them with a line break and runs of spaces in its meaning.</summary>
    Function Meyveler() As Form1
        Return Ac(Kayit("apple", "a red" & vbLf & "   fruit", "an apple a day"), Kayit("banana", "a yellow fruit", "a banana split"),
                  Kayit("cherry", "a small fruit", "cherry pie"), Kayit("grape", "a vine fruit", "grape juice"),
                  Kayit("lemon", "a sour fruit", "lemon tea"))
    End Function

    Function AcikSifre() As Password
        Return Application.OpenForms.OfType(Of Password)().Single()
    End Function

    ''' <summary>Chooses "Without Password" in the Password form that Add opens, then opens Add.</summary>
    Sub Sifresiz(ByVal f As Form1)
        f.Button12.PerformClick()
        AcikSifre().RadioButton2.Checked = True
        AcikSifre().Button1.PerformClick()
        f.Button12.PerformClick()
    End Sub

    ''' <summary>Sets a user name and password in the Password form that Add opens.</summary>
    Sub SifreKoy(ByVal f As Form1, ByVal kullanici As String, ByVal sifre As String)
        f.Button12.PerformClick()
        AcikSifre().User.Text = kullanici
        AcikSifre().Pass.Text = sifre
        Cevapla("OK")
        AcikSifre().Button1.PerformClick()
    End Sub

    ''' <summary>Raises a protected On... event method, as a user's double-click or link click does.</summary>
    Sub Olay(ByVal kontrol As Control, ByVal ad As String, ByVal arg As EventArgs)
        kontrol.GetType().GetMethod(ad, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(kontrol, New Object() {arg})
    End Sub

    Sub Ara(ByVal f As Form1, ByVal kelime As String)
        f.Ara_Kutusu.Text = kelime
        f.Ara_Dugmesi.PerformClick()
    End Sub

    Sub Bekle(ByVal kosul As Boolean, ByVal ne As String)
        If Not kosul Then Throw New Exception("failed: " & ne)
    End Sub

    Sub Esit(ByVal beklenen As Object, ByVal gercek As Object, ByVal ne As String)
        If Not Object.Equals(beklenen, gercek) Then Throw New Exception(ne & ": expected <" & beklenen.ToString() & "> but was <" & If(gercek, "Nothing").ToString() & ">")
    End Sub

    ''' <summary>The items of a list or combo box, joined by "|".</summary>
    Function Liste(ByVal kutu As Object) As String
        Return String.Join("|", CType(kutu.Items, IEnumerable).Cast(Of Object)())
    End Function

End Module
