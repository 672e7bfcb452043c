' Backup (Form27 -> Form113: back up to the server; Form27 -> Form114: list, restore, delete) and the
' licence check of the main page's accounting and lesson entries (Form5.LisansKontrol), against a
' stand-in server (stubs/Server) of their own, through the browser engine stand-in (stubs/MonoWebKit).
Imports System.IO
Imports System.IO.Compression

Public Class BackupTests
    Implements IDisposable

    Private Sunucu As Process
    Private Adres, Gunluk, Depo As String

    ' A fresh folder, a stand-in server keeping its backups in Depo, the program's backup and licence
    ' addresses pointed at it, the browser engine stand-in chosen, and the machine code HD1.
    Private Sub Hazirla()
        Ortam.Yeni()
        Environment.SetEnvironmentVariable("MONO_BROWSER_ENGINE", "webkit")
        Dim Dinle As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        Dinle.Start()
        Dim Port = CType(Dinle.LocalEndpoint, Net.IPEndPoint).Port
        Dinle.Stop()
        Gunluk = Path.Combine(Environment.CurrentDirectory, "sunucu.log")
        Depo = Path.Combine(Environment.CurrentDirectory, "sunucu-yedekler")
        Sunucu = Process.Start(New ProcessStartInfo("mono", """" & Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Server.exe") & """ " & Port & " """ & Gunluk & """ --yedek-klasoru """ & Depo & """") With {.UseShellExecute = False, .RedirectStandardOutput = True})
        Sunucu.StandardOutput.ReadLine()
        Adres = "http://127.0.0.1:" & Port & "/"
        WindowsApplication1.My.MySettings.Default("YedekSunucusu") = Adres
        WindowsApplication1.My.MySettings.Default("GeriYuklemeSunucusu") = Adres
        WindowsApplication1.My.MySettings.Default("LisansSayfasi") = Adres & "lisans"
        Ortam.Forms.Form5.HardDiskNo = "HD1"
        ' The forms wait for their page with no time limit: fail here at once if no engine loads it.
        Using w As New WebBrowser
            Dim Bitti = False
            AddHandler w.DocumentCompleted, Sub() Bitti = True
            w.Navigate(Adres & "lisans")
            Dim Son = Now.AddSeconds(15)
            Do Until Bitti OrElse Now > Son
                Application.DoEvents()
            Loop
            Assert.True(Bitti, "the browser engine stand-in did not load the page")
        End Using
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If Sunucu IsNot Nothing AndAlso Not Sunucu.HasExited Then Sunucu.Kill()
    End Sub

    Private Sub Yaz(ByVal Db As Integer, ByVal Sql As String)
        Using b As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & Path.Combine(Environment.CurrentDirectory, "VeriTabanlari", "Database" & Db & ".sdf"))
            b.Open()
            Using k = b.CreateCommand()
                k.CommandText = Sql
                k.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    ' A backup kept on the server as the program uploads it: the three databases as they are now
    ' (but database Eksik, if given).
    Private Sub SunucudaYedek(ByVal Ad As String, Optional ByVal Eksik As Integer = 0)
        Using z = ZipFile.Open(Path.Combine(Depo, "HD1~" & Ad & ".zip"), ZipArchiveMode.Create)
            For Each n In {1, 2, 3}.Where(Function(d) d <> Eksik)
                z.CreateEntryFromFile(Path.Combine(Environment.CurrentDirectory, "VeriTabanlari", "Database" & n & ".sdf"), "HD1~" & Ad & "~Database" & n & ".sdf")
            Next
        End Using
    End Sub

    ' Runs the entry Dugme of the backup menu (Form5 -> Form27); Islem gets the opened screen once its
    ' first exchange with the server is over (its wait panel hidden), from the message loop, and the
    ' screen is closed after it.
    Private Sub Menuden(Of T As Form)(ByVal Dugme As Func(Of WindowsApplication1.Form27, Control), ByVal Islem As Action(Of T))
        Dim Hata As Exception = Nothing
        Ortam.Calistir(Sub() Ortam.Tikla(Ortam.Forms.Form5.Label16),
                       Sub(m) m.BeginInvoke(Sub()
                                                Ortam.Tikla(Dugme(CType(m, WindowsApplication1.Form27)))
                                                m.Dispose()
                                            End Sub),
                       Sub(g)
                           Dim Zamanlayici As New Timer With {.Interval = 100}
                           AddHandler Zamanlayici.Tick, Sub()
                                                            If Not g.IsDisposed AndAlso g.Controls.Find("BeklePanel", True)(0).Visible Then Exit Sub
                                                            Zamanlayici.Dispose()
                                                            Try
                                                                Islem(CType(g, T))
                                                            Catch ex As Exception
                                                                Hata = ex
                                                            Finally
                                                                If Not g.IsDisposed Then g.Dispose()
                                                            End Try
                                                        End Sub
                           Zamanlayici.Start()
                       End Sub)
        If Hata IsNot Nothing Then Throw New Exception("Menuden", Hata)
    End Sub

    ' What the stand-in was sent and answered so far.
    Private Function Gelen() As String
        Using s As New FileStream(Gunluk, FileMode.Open, FileAccess.Read, FileShare.ReadWrite), r As New StreamReader(s)
            Return r.ReadToEnd()
        End Using
    End Function

    Private Function Kayitli() As String()
        Return Directory.GetFiles(Depo).Select(Function(f) Path.GetFileName(f)).ToArray()
    End Function

    <Fact>
    Public Sub Form113UcVeritabaniniAdiylaYukler_AdsizYedekReddedilir()
        Hazirla()
        Yaz(3, "INSERT INTO Ogrenciler (OgrenciNo, Adi, Soyadi, Sinifi) VALUES ('901', 'Ali', 'Yedek', '9A')")
        Menuden(Of WindowsApplication1.Form113)(Function(m) m.Button1, Sub(g)
                                                                           Ortam.Tikla(g.Button3)
                                                                           Assert.Empty(Kayitli())
                                                                           g.TextBox3.Text = "ilk yedek"
                                                                           Ortam.Tikla(g.Button3)
                                                                       End Sub)
        Assert.Equal({"Yedekleme|", "Buluta Yedekleme|"}, Ortam.Gorulen.Take(2))
        Assert.StartsWith("Isim Yok|", Ortam.Gorulen(2))
        Assert.Equal("WindowsApplication1|Yedeginiz Buluta Basariyla Yuklenmistir.!", Ortam.Gorulen(3))
        Dim Ad = Assert.Single(Kayitli())
        Assert.Matches("^HD1~\d{4}Ä\d\dÄ\d\dž\d\d°\d\d°\d\džilk_yedekŠ84\.zip$", Ad)
        Using z = ZipFile.OpenRead(Path.Combine(Depo, Ad))
            Assert.Equal({1, 2, 3}.Select(Function(n) Ad.Replace(".zip", "~Database" & n & ".sdf")), z.Entries.Select(Function(e) e.FullName).OrderBy(Function(e) e))
            Dim Kopya = Path.Combine(Environment.CurrentDirectory, "yedek3.sdf")
            z.Entries.First(Function(e) e.Name.EndsWith("Database3.sdf")).ExtractToFile(Kopya)
            Using b As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & Kopya), k = b.CreateCommand()
                b.Open()
                k.CommandText = "SELECT Adi FROM Ogrenciler WHERE OgrenciNo = '901'"
                Assert.Equal("Ali", k.ExecuteScalar())
            End Using
        End Using
        Assert.Empty(Directory.GetFiles("blttampon"))
        Assert.Empty(Directory.GetFiles("blttampon2"))
    End Sub

    ' Also from a folder whose path holds "~" (the backup's file names are split on it).
    <Fact>
    Public Sub Form114SecilenYedegiGeriYukler()
        Hazirla()
        Dim Klasor = Environment.CurrentDirectory & "~kopya"
        For Each Alt In Directory.GetDirectories(Environment.CurrentDirectory)
            Directory.CreateDirectory(Alt.Replace(Environment.CurrentDirectory, Klasor))
        Next
        For Each Dosya In Directory.GetFiles(Path.Combine(Environment.CurrentDirectory, "VeriTabanlari"))
            File.Copy(Dosya, Dosya.Replace(Environment.CurrentDirectory, Klasor))
        Next
        Environment.CurrentDirectory = Klasor
        AppDomain.CurrentDomain.SetData("DataDirectory", Klasor)
        Yaz(3, "INSERT INTO Ogrenciler (OgrenciNo, Adi, Soyadi, Sinifi) VALUES ('901', 'Ali', 'Yedek', '9A')")
        SunucudaYedek("2026Ä01Ä02ž10°20°30žali_varŠ84")
        Yaz(3, "DELETE FROM Ogrenciler")
        Menuden(Of WindowsApplication1.Form114)(Function(m) m.Button2, Sub(g)
                                                                           Assert.Equal("2026/01/02  |  10:20:30  |  ali_var", g.DataGridView1.Rows(0).Cells(0).Value)
                                                                           Ortam.Tikla(g.Button3)
                                                                       End Sub)
        Assert.StartsWith("Onay Alma|", Ortam.Gorulen(2))
        Assert.Equal("WindowsApplication1|          2026/01/02  |  10:20:30  |  ali_var Adli Yedeginiz Buluttan Basariyla Yuklendi.!", Ortam.Gorulen(3))
        Assert.Equal("Ali", Ortam.Deger(3, "SELECT Adi FROM Ogrenciler WHERE OgrenciNo = '901'"))
    End Sub

    <Fact>
    Public Sub Form114SecilenYedegiSunucudanSiler()
        Hazirla()
        SunucudaYedek("2026Ä01Ä02ž10°20°30žbirŠ84")
        SunucudaYedek("2026Ä01Ä03ž10°20°30žikiŠ84")
        Menuden(Of WindowsApplication1.Form114)(Function(m) m.Button2, Sub(g)
                                                                           g.DataGridView1.CurrentCell = g.DataGridView1.Rows(0).Cells(0)
                                                                           Ortam.Tikla(g.Button1)
                                                                           Assert.Equal("2026/01/03  |  10:20:30  |  iki", Assert.Single(g.DataGridView1.Rows.Cast(Of DataGridViewRow)).Cells(0).Value)
                                                                       End Sub)
        Assert.StartsWith("Onay Alma|2026/01/02  |  10:20:30  |  bir Adli", Ortam.Gorulen(2))
        Assert.StartsWith("ISLEM BASARILI|", Ortam.Gorulen(3))
        Assert.Equal({"HD1~2026Ä01Ä03ž10°20°30žikiŠ84.zip"}, Kayitli())
    End Sub

    ' A backup of another version, or of one that wrote no version (listed after a current one), is
    ' refused: nothing is asked, downloaded or restored.
    <Fact>
    Public Sub Form114EskiSurumYedegiReddedilir()
        Hazirla()
        SunucudaYedek("2025Ä01Ä02ž10°20°30žikiŠ83")
        SunucudaYedek("2026Ä01Ä02ž10°20°30žbirŠ84")
        SunucudaYedek("eski")
        Yaz(3, "INSERT INTO Ogrenciler (OgrenciNo, Adi, Soyadi, Sinifi) VALUES ('901', 'Ali', 'Yedek', '9A')")
        Menuden(Of WindowsApplication1.Form114)(Function(m) m.Button2, Sub(g)
                                                                           Assert.Equal("____/__/__  |  __:__:__  |  eski", g.DataGridView1.Rows(2).Cells(0).Value)
                                                                           For Each i In {0, 2}
                                                                               g.DataGridView1.CurrentCell = g.DataGridView1.Rows(i).Cells(0)
                                                                               Ortam.Tikla(g.Button3)
                                                                           Next
                                                                       End Sub)
        Assert.Equal(4, Ortam.Gorulen.Count)
        Assert.StartsWith("UYARI|          Yuklemek Istediginiz Yedek, Programin Eski Bir Surumu Tarafindan Alinmistir ( Surum.83)", Ortam.Gorulen(2))
        Assert.Contains("( Surum.)", Ortam.Gorulen(3))
        Assert.Equal("Ali", Ortam.Deger(3, "SELECT Adi FROM Ogrenciler WHERE OgrenciNo = '901'"))
        Assert.DoesNotContain("GET /yedekler/", Gelen())
    End Sub

    ' An archive lacking one of the three databases is refused before any is copied: the databases
    ' stay as they are and the buffers are emptied.
    <Fact>
    Public Sub Form114EksikVeritabaniOlanYedegiYuklemez()
        Hazirla()
        SunucudaYedek("2026Ä01Ä02ž10°20°30žeksikŠ84", 3)
        Yaz(1, "CREATE TABLE YedektenSonra (x)")
        Dim Veriler = Function() {1, 2, 3}.Select(Function(n) File.ReadAllBytes(Path.Combine("VeriTabanlari", "Database" & n & ".sdf"))).ToArray()
        Dim Onceki = Veriler()
        Menuden(Of WindowsApplication1.Form114)(Function(m) m.Button2, Sub(g) Ortam.Tikla(g.Button3))
        Assert.StartsWith("Onay Alma|", Ortam.Gorulen(2))
        Assert.StartsWith("HATA OLUSTU|", Ortam.Gorulen(3))
        Assert.Equal(Onceki, Veriler())
        Assert.Empty(Directory.GetFiles("blttampon"))
        Assert.Empty(Directory.GetFiles("blttampon2"))
    End Sub

    ' Runs Islem with a watchdog: from 45 seconds on, a screen still waiting for the server fails the
    ' test instead of hanging it (the watchdog goes on throwing until the screens are left).
    Private Sub Bekciyle(ByVal Islem As Action)
        Using Bekci As New Timer With {.Interval = 45000}
            AddHandler Bekci.Tick, Sub() Throw New TimeoutException("the screen still waits for the server")
            Bekci.Start()
            Islem()
        End Using
    End Sub

    ' The server stops once the screen's page has loaded: after its wait, the list asked for on opening
    ' ends in the list's error and the screen closes; the delete ends in the delete's error. (The list
    ' screens are shown directly: under Mono, ShowDialog throws when the screen disposes itself while
    ' being shown, as it does on the list's error.)
    <Fact>
    Public Sub SunucuDurursaHataGosterilir()
        Dim Durdur = Sub() If Not Sunucu.HasExited Then Sunucu.Kill() : Sunucu.WaitForExit()
        For Each Ekran In New Func(Of Form)() {Function() Ortam.Forms.Form113, Function() Ortam.Forms.Form114}
            Hazirla()
            Dim g = Ekran()
            AddHandler CType(g.Controls.Find("WebBrowser1", True)(0), WebBrowser).DocumentCompleted, Sub() Durdur()
            Bekciyle(Sub() Ortam.Calistir(Sub() g.Show()))
            Assert.StartsWith("HATA OLUSTU|          Daha Once Alinmis Bulut Yedekleriniz Incelenirken Bir Hata Olustu.", Assert.Single(Ortam.Gorulen))
            Assert.True(g.IsDisposed)
        Next
        Hazirla()
        SunucudaYedek("2026Ä01Ä02ž10°20°30žbirŠ84")
        Bekciyle(Sub() Menuden(Of WindowsApplication1.Form114)(Function(m) m.Button2, Sub(g)
                                                                                          Durdur()
                                                                                          Ortam.Tikla(g.Button1)
                                                                                      End Sub))
        Assert.StartsWith("Onay Alma|", Ortam.Gorulen(2))
        Assert.Equal("HATA OLUSTU|          Yedeginiz Silinirken Bir Hata Olustu : ", Ortam.Gorulen(3))
    End Sub

    ' The licence page always refuses. LisansKontrol then shows its message and ends the whole program
    ' (End), so the check runs in a second test process (this test, run alone with LISANS_DENEMESI set)
    ' that writes the message it saw and must end without coming back.
    <Fact>
    Public Sub MuhasebeVeDersGirisleriLisansRetiyleProgramiBitirir()
        Dim Deneme = Environment.GetEnvironmentVariable("LISANS_DENEMESI")
        If Deneme IsNot Nothing Then
            Dim p = Deneme.Split("|"c)
            Ortam.Yeni()
            WindowsApplication1.My.MySettings.Default("LisansSayfasi") = p(1)
            Yaz(3, "INSERT INTO Ogrenciler (OgrenciNo, Adi, Soyadi, Sinifi) VALUES ('901', 'Ali', 'Yedek', '9A');" &
                   "INSERT INTO Ogretmenler (OgretmenKodu, Adi, Soyadi, Bransi, VerdigiDers) VALUES ('T1', 'Ayse', 'Demir', 'Matematik', 0)")
            Dim f5 = Ortam.Forms.Form5
            f5.Kullanici = "Yonetici"
            f5.HardDiskNo = "HD1"
            f5.Sayfa_Adresi = p(1)
            f5.Show()
            Ortam.Calistir(Sub() Ortam.Tikla(f5.Controls.Find(p(0), True)(0)), Sub(m)
                                                                                      File.WriteAllText(p(2), Ortam.Gorulen.Last())
                                                                                      Ortam.Kapat(m)
                                                                                  End Sub)
            File.AppendAllText(p(2), "|SURDU")
            Throw New Exception("the program went on after the licence check")
        End If
        Hazirla()
        For Each Giris In {"Label13", "Label20"}
            Dim Cikti = Path.Combine(Environment.CurrentDirectory, Giris & ".txt")
            Dim Bilgi As New ProcessStartInfo("mono", """" & Environment.GetCommandLineArgs()(0) & """ """ & GetType(BackupTests).Assembly.Location & """ -noshadow -method Tests.BackupTests.MuhasebeVeDersGirisleriLisansRetiyleProgramiBitirir") With {.UseShellExecute = False, .RedirectStandardOutput = True}
            Bilgi.EnvironmentVariables("LISANS_DENEMESI") = Giris & "|" & Adres & "lisans|" & Cikti
            Using Cocuk = Process.Start(Bilgi)
                Cocuk.StandardOutput.ReadToEnd()
                Assert.True(Cocuk.WaitForExit(60000))
                Assert.Equal(0, Cocuk.ExitCode)
            End Using
            Assert.Equal("UYARI|-- LISANS SURENIZ DOLMUSTUR --" & vbCr & "0 850 000 00 00" & vbCr & "Numarali Musteri Hizmetlerimizi Arayarak Lisans Satin Alabilirsiniz." & vbCr & vbCr & "BİLGİSAYAR KODUNUZ : HD1", File.ReadAllText(Cikti))
        Next
        Dim Gonderilen = Gelen().Split({vbLf}, StringSplitOptions.None).Where(Function(s) s.StartsWith("  > kodu=")).ToArray()
        Assert.Equal(2, Gonderilen.Length)
        Assert.All(Gonderilen, Sub(s) Assert.StartsWith("  > kodu=HD1&program=Kasif%20Etut&", s))
    End Sub
End Class
