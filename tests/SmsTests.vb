' SMS: provider account (Form74), free SMS (Form88), reminders (Form25, Form75, Form76), send history
' and delivery (Form79), report by ID (Form59), each against a stand-in server (stubs/Server) of its own.
Public Class SmsTests
    Implements IDisposable

    Private Sunucu As Process
    Private Gunluk As String

    ' A fresh folder, a stand-in server whose account is kurs/Sifre with 100 credits and sender ETUT,
    ' the program's SMS addresses pointed at it, and (Hesapli) that account saved as Form74 saves it.
    ' The senders below use Tirnakli, a password the JSON requests must escape.
    Private Const Tirnakli As String = "gi""z\li"
    Private Sub Hazirla(Optional ByVal Hesapli As Boolean = True, Optional ByVal Kredi As Integer = 100, Optional ByVal Sifre As String = "gizli")
        Ortam.Yeni()
        Dim Dinle As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        Dinle.Start()
        Dim Port = CType(Dinle.LocalEndpoint, Net.IPEndPoint).Port
        Dinle.Stop()
        Gunluk = IO.Path.Combine(Environment.CurrentDirectory, "sunucu.log")
        Sunucu = Process.Start(New ProcessStartInfo("mono", """" & IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Server.exe") & """ " & Port & " """ & Gunluk & """ --sms-kullanici kurs --sms-sifre """ & Sifre.Replace("""", "\""") & """ --sms-gonderen ETUT --sms-kredi " & Kredi) With {.UseShellExecute = False, .RedirectStandardOutput = True})
        Sunucu.StandardOutput.ReadLine()
        WindowsApplication1.My.MySettings.Default("SmsApiAdresi") = "http://127.0.0.1:" & Port & "/json/syncreply/"
        WindowsApplication1.My.MySettings.Default("WindowsApplication1_com_vatansms_panel_OztekSmsWebService") = "http://127.0.0.1:" & Port & "/webservis/service.php"
        If Hesapli Then Yaz(2, "UPDATE Bilgiler SET Bilgi = 'kurs' WHERE BilgiKodu = 9; UPDATE Bilgiler SET Bilgi = '" & Sifre & "' WHERE BilgiKodu = 10; UPDATE Bilgiler SET Bilgi = 'ETUT' WHERE BilgiKodu = 11")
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
        Hazirla(Sifre:=Tirnakli)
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
    ' Today's lessons: 101 with T1 at 10:00 (attended) and 14:00, and a 1-1 lesson of T2 at 11:00,
    ' all Matematik.
    Private Sub Dersler()
        Dim Bugun = Today.ToString("yyyy-MM-dd") & " 00:00:00"
        For Each d In {"'101', 'T1', 'Ayse', 'Demir', 1, '10:00', 'GELDI'", "'101', 'T1', 'Ayse', 'Demir', 2, '14:00', ''", "'102', 'T2', 'Can', 'Ak', 3, '11:00', ''"}
            Yaz(3, "INSERT INTO Dersler (DersTarihi, OgrenciNo, OgretmenNo, OgretmenAdi, OgretmenSoyadi, DersNo, DersSaati, Yoklama, OgrenciAdi, OgrenciSoyadi, OgrencininSinifi, DersinAdi, Konu, DersinSinifi) " &
                   "SELECT '" & Bugun & "', " & d & ", Adi, Soyadi, Sinifi, 'Matematik', '', '' FROM Ogrenciler WHERE OgrenciNo = '" & d.Substring(1, 3) & "'")
        Next
    End Sub

    ' Form25, overdue instalments: 101's two are listed once and go to the parent's phone in one
    ' message; 102 has no phone and is listed in Form78.
    <Fact>
    Public Sub Form25GecikenTaksitlerVeliyeHatirlatilir()
        Hazirla(Sifre:=Tirnakli)
        Kisiler()
        Dim Gecen = Today.AddDays(-10)
        For Each t In {"'101', 'Ali', 'Kaya', '9A', '" & Gecen.ToString("yyyy-MM-dd") & " 00:00:00', '" & Format(300D, "#,##0.00") & "'",
                       "'101', 'Ali', 'Kaya', '9A', '" & Gecen.AddDays(1).ToString("yyyy-MM-dd") & " 00:00:00', '" & Format(1500D, "#,##0.00") & "'",
                       "'102', 'Veli', 'Can', '9B', '" & Gecen.ToString("yyyy-MM-dd") & " 00:00:00', '" & Format(300D, "#,##0.00") & "'",
                       "'101', 'Ali', 'Kaya', '9A', '" & Today.AddDays(5).ToString("yyyy-MM-dd") & " 00:00:00', '" & Format(300D, "#,##0.00") & "'"}
            Yaz(3, "INSERT INTO TaksitPlanlari (OgrenciNo, Adi, Soyadi, Sinifi, VadeTarihi, VadeTutari, ToplamTutar, Aciklama, PlanAdi) VALUES (" & t & ", '2100', '', 'Kurs')")
        Next
        Dim f = Ortam.Forms.Form25
        f.Show()
        Ortam.Tikla(f.Label11)
        Assert.Equal(2, f.DataGridView2.Rows.Count)
        Sec(f.DataGridView2, 0)
        Sec(f.DataGridView2, 1)
        Dim Eksik As String = ""
        Ortam.Calistir(Sub() Ortam.Tikla(f.Label25), Sub(m)
                                                         Eksik = CStr(CType(m, WindowsApplication1.Form78).DataGridView1.Rows(0).Cells(0).Value)
                                                         Ortam.Tikla(CType(m, WindowsApplication1.Form78).Kapat)
                                                     End Sub)
        Assert.Equal("Veli Can", Eksik)
        Assert.Equal(1, f.DataGridView3.Rows.Count)
        Ortam.Calistir(Sub() Ortam.Tikla(f.Label21))
        Assert.StartsWith("GONDERIM BASARILI|", Ortam.Gorulen.Last())
        Assert.Equal({"Velinin Cebine", "1"}, Ortam.Satirlar(3, "SELECT gonderim_grubu, kisi_sayisi FROM Gonderim_Gecmisi").Rows(0).ItemArray.Select(Function(o) CStr(o)).ToArray())
        Assert.Contains("{""Msisdn"":05324445566,""Name"":"""",""Surname"":"""",""CustomField1"":""[Mesaj1]:Degerli Velimiz; " & Gecen.ToString("d.MM.yyyy") & " tarihli 300,00 TL, " & Gecen.AddDays(1).ToString("d.MM.yyyy") & " tarihli 1.500,00 TL tutarindaki taksitlerinizin son odeme tarihi gecmistir. Odeme yaptiysaniz bu mesaji dikkate almayiniz.""}", Gelen())
    End Sub

    ' Form75, attendance to the student: of 101's two lessons today only the attended one is named.
    <Fact>
    Public Sub Form75KatilimBilgisiOgrenciyeGider()
        Hazirla(Sifre:=Tirnakli)
        Kisiler()
        Dersler()
        Dim f = Ortam.Forms.Form75
        f.Show()
        Assert.Equal(2, f.DataGridView2.Rows.Count)
        f.RadioButton3.Checked = True
        Sec(f.DataGridView2, f.DataGridView2.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells(1).Value) = "101").Index)
        Ortam.Calistir(Sub() Ortam.Tikla(f.Label25))
        Assert.Equal(1, f.DataGridView3.Rows.Count)
        Ortam.Calistir(Sub() Ortam.Tikla(f.Label11))
        Assert.StartsWith("GONDERIM BASARILI|", Ortam.Gorulen.Last())
        Assert.Equal("Ogrencinin Cebine", Ortam.Deger(3, "SELECT gonderim_grubu FROM Gonderim_Gecmisi"))
        Dim Log = Gelen()
        Dim Metin = Log.Substring(Log.IndexOf("{""Msisdn"":05321112233,"))
        Metin = Metin.Substring(0, Metin.IndexOf("}"))
        Assert.Contains("10:00", Metin)
        Assert.DoesNotContain("14:00", Metin)
    End Sub

    ' Form76: both Matematik teachers ticked, then T2 unticked again: T1 stays chosen and gets the
    ' reminder with both of its hours.
    <Fact>
    Public Sub Form76OgretmeneDersHatirlatmasiGiderSecimdenCikanDigeriniSilmez()
        Hazirla(Sifre:=Tirnakli)
        Kisiler()
        Dersler()
        Dim f = Ortam.Forms.Form76
        f.Show()
        Assert.Equal(2, f.DataGridView2.Rows.Count)
        Dim T1 = f.DataGridView2.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells(3).Value) = "T1").Index
        Sec(f.DataGridView2, T1)
        Sec(f.DataGridView2, 1 - T1)
        Sec(f.DataGridView2, 1 - T1)
        Assert.Equal("T1", f.DataGridView1.Rows.Cast(Of DataGridViewRow).Single().Cells(2).Value)
        Ortam.Calistir(Sub() Ortam.Tikla(f.Label25))
        Ortam.Calistir(Sub() Ortam.Tikla(f.Label11))
        Assert.StartsWith("GONDERIM BASARILI|", Ortam.Gorulen.Last())
        Assert.Equal("Ogretmenin Cebine", Ortam.Deger(3, "SELECT gonderim_grubu FROM Gonderim_Gecmisi"))
        Assert.Matches("\{""Msisdn"":05335556677,[^}]*Ayse Demir[^}]*10:00[^}]*14:00", Gelen())
    End Sub

    ' A send made through the stand-in and logged as the senders log it: Form79 lists it, shows each
    ' recipient's delivery, Form59 reads its report by ID, and Form79 deletes it.
    <Fact>
    Public Sub Form79GonderimDetayiVeSilmeForm59RaporuIdIle()
        Hazirla(Sifre:=Tirnakli)
        Dim x = CreateObject("MSXML2.ServerXMLHTTP")
        x.Open("POST", WindowsApplication1.My.MySettings.Default.SmsApiAdresi & "SendInstantSms", False)
        ' 21 recipients: more than the 20 a page held, so all must still be listed.
        Dim Alicilar = "{""Msisdn"":05321112233},{""Msisdn"":123}" & String.Concat(Enumerable.Range(10, 19).Select(Function(i) ",{""Msisdn"":053200000" & i & "}"))
        x.send("{""Credential"":{""Username"":""kurs"",""Password"":""gi\""z\\li""},""Sms"":{""ToMsisdns"":[" & Alicilar & "],""SmsContent"":""a"",""SenderName"":""ETUT""}}")
        Dim Id = CStr(x.ResponseText).Substring(13, CStr(x.ResponseText).IndexOf(",") - 13)
        ' Logged with one recipient more than the service lists: only the 21 it lists are shown.
        Yaz(3, "INSERT INTO Gonderim_Gecmisi VALUES ('2030112', '" & Today.ToString("yyyy-MM-dd") & " 00:00:00', '10:00', 'Serbest Sms', '" & Id & "', 22)")

        Dim f = Ortam.Forms.Form79
        Ortam.Calistir(Sub() f.Show())
        Assert.Contains("""Credit"":79,", Gelen())
        Assert.Equal(Id, f.Gonderim_GecmisiDataGridView.Rows(0).Cells(4).Value)
        f.Gonderim_GecmisiDataGridView.CurrentCell = f.Gonderim_GecmisiDataGridView.Rows(0).Cells(1)
        Ortam.Tikla(f.Label24)
        Assert.Equal({"905321112233", "Iletildi.!"}, {f.DataGridView1.Rows(0).Cells(0).Value, f.DataGridView1.Rows(0).Cells(1).Value})
        Assert.Equal("Iletilemedi", f.DataGridView1.Rows(1).Cells(1).Value)
        Assert.Equal({"905320000028", "Iletildi.!"}, {f.DataGridView1.Rows(20).Cells(0).Value, f.DataGridView1.Rows(20).Cells(1).Value})
        Assert.Equal(21, f.DataGridView1.Rows.Count)

        Dim r = Ortam.Forms.Form59
        r.Label9.Text = Id
        r.Show()
        Assert.Contains("Sms ID: " & Id & vbLf.Replace(vbLf, Environment.NewLine), r.TextBox1.Text)
        Assert.Contains("905321112233 : Iletildi", r.TextBox1.Text)

        Ortam.Calistir(Sub() Ortam.Tikla(f.Label1))
        Assert.Equal(0L, Ortam.Deger(3, "SELECT COUNT(*) FROM Gonderim_Gecmisi"))
        Assert.Equal(0, f.Gonderim_GecmisiDataGridView.Rows.Count)
    End Sub

    ' Form88's refusals, in the order its send checks them: an empty list, too little credit, a wrong
    ' password, an account never set. Nothing is sent or logged.
    <Fact>
    Public Sub Form88BosListeYetersizKrediHataliVeTanimsizHesapReddedilir()
        Hazirla(Kredi:=1)
        Kisiler()
        Dim Dene = Function(Liste As Boolean) As String
                       Dim f = Ortam.Forms.Form88
                       f.Show()
                       If Liste Then
                           Ortam.Tikla(f.Label33)
                           Sec(f.DataGridView1, 0)
                           f.TextBox1.Text = "Deneme"
                           Ortam.Calistir(Sub() Ortam.Tikla(f.Label35))
                       End If
                       Ortam.Calistir(Sub() Ortam.Tikla(f.Label36))
                       f.Dispose()
                       Return Ortam.Gorulen.Last().Split("|"c)(0)
                   End Function
        Assert.Equal("Sms Listeniz Bos", Dene(False))
        Assert.Equal("Yetersiz Kredi", Dene(True))
        Yaz(2, "UPDATE Bilgiler SET Bilgi = 'yanlis' WHERE BilgiKodu = 10")
        Assert.Equal("Hatali Uyelik Bilgisi", Dene(True))
        Yaz(2, "UPDATE Bilgiler SET Bilgi = 'kadiilkgiris' WHERE BilgiKodu = 9; UPDATE Bilgiler SET Bilgi = 'sifreilkgiris' WHERE BilgiKodu = 10")
        Assert.Equal("Kullanici Bilgileri Girilmemis", Dene(True))
        Assert.Equal(0L, Ortam.Deger(3, "SELECT COUNT(*) FROM Gonderim_Gecmisi"))
        Assert.DoesNotContain("""Code"":200", Gelen().Substring(Gelen().IndexOf("SendInstantSms")))
    End Sub
End Class
