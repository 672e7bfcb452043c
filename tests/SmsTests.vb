' SMS: provider account (Form74), free SMS (Form88), reminders (Form25, Form75, Form76), send history
' and delivery (Form79), report by ID (Form59), each against a stand-in server (stubs/Server) of its own.
Public Class SmsTests
    Implements IDisposable

    Private Sunucu As Process
    Private Gunluk As String

    ' A fresh folder, a stand-in server whose account is kurs/gizli with 100 credits and sender ETUT,
    ' the program's SMS addresses pointed at it, and (Hesapli) that account saved as Form74 saves it.
    Private Sub Hazirla(Optional ByVal Hesapli As Boolean = True, Optional ByVal Kredi As Integer = 100)
        Ortam.Yeni()
        Dim Dinle As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        Dinle.Start()
        Dim Port = CType(Dinle.LocalEndpoint, Net.IPEndPoint).Port
        Dinle.Stop()
        Gunluk = IO.Path.Combine(Environment.CurrentDirectory, "sunucu.log")
        Sunucu = Process.Start(New ProcessStartInfo("mono", """" & IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Server.exe") & """ " & Port & " """ & Gunluk & """ --sms-kullanici kurs --sms-sifre gizli --sms-gonderen ETUT --sms-kredi " & Kredi) With {.UseShellExecute = False, .RedirectStandardOutput = True})
        Sunucu.StandardOutput.ReadLine()
        WindowsApplication1.My.MySettings.Default("SmsApiAdresi") = "http://127.0.0.1:" & Port & "/json/syncreply/"
        WindowsApplication1.My.MySettings.Default("WindowsApplication1_com_vatansms_panel_OztekSmsWebService") = "http://127.0.0.1:" & Port & "/webservis/service.php"
        If Hesapli Then Yaz(2, "UPDATE Bilgiler SET Bilgi = 'kurs' WHERE BilgiKodu = 9; UPDATE Bilgiler SET Bilgi = 'gizli' WHERE BilgiKodu = 10; UPDATE Bilgiler SET Bilgi = 'ETUT' WHERE BilgiKodu = 11")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If Sunucu IsNot Nothing AndAlso Not Sunucu.HasExited Then Sunucu.Kill()
    End Sub

    Private Sub Yaz(ByVal Db As Integer, ByVal Sql As String)
        Using b As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & IO.Path.Combine(Environment.CurrentDirectory, "VeriTabanlari", "Database" & Db & ".sdf"))
            b.Open()
            Using k = b.CreateCommand()
                k.CommandText = Sql
                k.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    ' What the stand-in was sent and answered so far.
    Private Function Gelen() As String
        Using s As New IO.FileStream(Gunluk, IO.FileMode.Open, IO.FileAccess.Read, IO.FileShare.ReadWrite), r As New IO.StreamReader(s)
            Return r.ReadToEnd()
        End Using
    End Function

    ' Two students (101 born today, with both phones; 102 with no mobile) and two teachers (T1 with a
    ' phone, T2 without).
    Private Sub Kisiler()
        Dim Dogum = Today.AddYears(-15).ToString("yyyy-MM-dd") & " 00:00:00"
        Yaz(3, "INSERT INTO MuhOgrenciDetay (OgrenciNo, Adi, Soyadi, Sinifi, DogumTarihi, OgrenciCep, VeliCep) VALUES ('101', 'Ali', 'Kaya', '9A', '" & Dogum & "', '05321112233', '05324445566');" &
               "INSERT INTO MuhOgrenciDetay (OgrenciNo, Adi, Soyadi, Sinifi, DogumTarihi, OgrenciCep, VeliCep) VALUES ('102', 'Veli', 'Can', '9B', '2008-01-02 00:00:00', '', '');" &
               "INSERT INTO Ogrenciler (OgrenciNo, Adi, Soyadi, Sinifi) VALUES ('101', 'Ali', 'Kaya', '9A');" &
               "INSERT INTO Ogrenciler (OgrenciNo, Adi, Soyadi, Sinifi) VALUES ('102', 'Veli', 'Can', '9B');" &
               "INSERT INTO Ogretmenler (OgretmenKodu, Adi, Soyadi, Bransi, VerdigiDers) VALUES ('T1', 'Ayse', 'Demir', 'Matematik', 0);" &
               "INSERT INTO Ogretmenler (OgretmenKodu, Adi, Soyadi, Bransi, VerdigiDers) VALUES ('T2', 'Can', 'Ak', 'Matematik', 0);" &
               "INSERT INTO OgretmenTel (Kod, Telno, AdiSoyadi) VALUES ('T1', '05335556677', 'Ayse Demir')")
    End Sub

    ' A content click on a tick cell, as the user's click on row Satir gives it.
    Private Sub Sec(ByVal Grid As DataGridView, ByVal Satir As Integer)
        Grid.CurrentCell = Grid.Rows(Satir).Cells(0)
        Ortam.Olay(Grid, "OnCellContentClick", New DataGridViewCellEventArgs(0, Satir))
    End Sub

    <Fact>
    Public Sub Form74GonderenAdlariGetirilirHesapKaydedilirYanlisSifreReddedilir()
        Hazirla(False)
        Dim f = Ortam.Forms.Form74
        f.Show()
        Assert.Equal("", f.TextBox1.Text)
        f.TextBox1.Text = "kurs"
        f.TextBox2.Text = "yanlis"
        Ortam.Calistir(Sub() Ortam.Tikla(f.Label2))
        Assert.StartsWith("Hatali Veri|", Ortam.Gorulen(0))
        Assert.Equal(0, f.DataGridView1.Rows.Count)

        f.TextBox2.Text = "gizli"
        Ortam.Calistir(Sub() Ortam.Tikla(f.Label2), Sub(m) Ortam.Kapat(m), Sub(m) Ortam.Kapat(m))
        Assert.Equal("ETUT", f.DataGridView1.Rows(0).Cells(0).Value)
        Ortam.Calistir(Sub() Ortam.Tikla(f.Label3))
        Assert.StartsWith("Kayit Basarili|", Ortam.Gorulen.Last())
        Assert.Equal({"kurs", "gizli", "ETUT"}, Ortam.Satirlar(2, "SELECT Bilgi FROM Bilgiler WHERE BilgiKodu IN (9, 10, 11) ORDER BY BilgiKodu").Rows.Cast(Of DataRow).Select(Function(r) CStr(r(0))).ToArray())
        Assert.Contains("GetSenders [application/json]" & vbLf & "  > {""Credential"":{""Username"":""kurs"",""Password"":""gizli"",""ResellerID"":2}}", Gelen())
    End Sub

    ' Form88: today's birthday ticks student 101, both teachers are ticked; T2 has no phone and is
    ' listed in Form78; the message goes to the student's and T1's phones, cleaned of Turkish letters.
    <Fact>
    Public Sub Form88SerbestSmsDoganlaraVeOgretmenlereGider()
        Hazirla()
        Kisiler()
        Dim f = Ortam.Forms.Form88
        f.Show()
        Assert.Equal(2, f.DataGridView1.Rows.Count)
        Ortam.Calistir(Sub() Ortam.Tikla(f.Label33))
        Assert.Equal("1", f.Label13.Text)
        Sec(f.DataGridView1, 0)
        Sec(f.DataGridView1, 1)
        f.TextBox1.Text = "Yarın öğle dersi yok"
        Dim Eksik As String = ""
        Ortam.Calistir(Sub() Ortam.Tikla(f.Label35), Sub(m)
                                                         Eksik = CStr(CType(m, WindowsApplication1.Form78).DataGridView1.Rows(0).Cells(0).Value)
                                                         Ortam.Tikla(CType(m, WindowsApplication1.Form78).Kapat)
                                                     End Sub)
        Assert.Equal("Can Ak", Eksik)
        Assert.Equal(2, f.DataGridView2.Rows.Count)
        Ortam.Calistir(Sub() Ortam.Tikla(f.Label36))
        Assert.StartsWith("GONDERIM BASARILI|", Ortam.Gorulen.Last())
        Dim g = Ortam.Satirlar(3, "SELECT gonderim_grubu, sms_id, kisi_sayisi FROM Gonderim_Gecmisi").Rows
        Assert.Equal(1, g.Count)
        Assert.Equal("Serbest Sms", g(0)(0))
        Assert.Equal(2L, g(0)(2))
        Dim Log = Gelen()
        Assert.Contains("""MessageId"":" & CStr(g(0)(1)) & ",""Status"":{""Code"":200", Log)
        Assert.Contains("{""Msisdn"":05321112233,""Name"":"""",""Surname"":"""",""CustomField1"":""[Mesaj1]:Yarin ogle dersi yok""}", Log)
        Assert.Contains("{""Msisdn"":05335556677,", Log)
    End Sub
End Class
