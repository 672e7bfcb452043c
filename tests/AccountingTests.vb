' Accounting: plans (Form91), payments (Form93 -> Form95 -> Form52), rebuild and write-off (Form94, Form92),
' promissory notes (Form66 -> Form68), teacher payment (Form45 -> Form53), other expenses and income (Form77, Form86).
Public Class AccountingTests

    ''' <summary>
    ''' Formats an amount the way the asserts expect the program to store and show it, with two
    ''' decimals and Turkish separators: TL(900) gives "900,00", TL(250.5) gives "250,50" and 1234.5
    ''' would give "1.234,50".
    ''' </summary>
    Private Shared Function TL(ByVal d As Decimal) As String
        Return d.ToString("#,##0.00", New Globalization.CultureInfo("tr-TR"))
    End Function

    ' A student and a teacher to work on (other areas register them), and receipt counters already in use.
    Private Sub Kisiler()
        ' Writes straight into Database3.sdf under VeriTabanlari in the current directory with
        ' SQLite, beside the program's own connection; every test that calls it does so right
        ' after Ortam.Yeni.
        Using b As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & IO.Path.Combine(Environment.CurrentDirectory, "VeriTabanlari", "Database3.sdf"))
            b.Open()
            Using k = b.CreateCommand()
                ' The UPDATE has no WHERE, so every row of MuhMakbuzTakip gets the counters 7 and
                ' 41; the receipt tests then expect the next numbers, 42 for a student payment and
                ' 8 for a teacher payment.
                k.CommandText = "INSERT INTO Ogrenciler (OgrenciNo, Adi, Soyadi, Sinifi) VALUES ('101', 'Ali', 'Kaya', '9A');" &
                                "INSERT INTO Ogretmenler (OgretmenKodu, Adi, Soyadi, Bransi, VerdigiDers) VALUES ('T1', 'Ayse', 'Demir', 'Matematik', 0);" &
                                "UPDATE MuhMakbuzTakip SET Ogretmen = 7, Ogrenci = 41"
                ' One ExecuteNonQuery runs all three statements, separated by semicolons.
                k.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    ' Form91: the student, a plan name, 900 TL in 3 monthly instalments, then KAYDET.
    Private Function PlanYap(ByVal PlanAdi As String) As WindowsApplication1.Form91
        Dim f = Ortam.Forms.Form91
        f.Show()
        ' Index 0 picks the first student listed, the one Kisiler inserted.
        f.ComboBox1.SelectedIndex = 0
        f.TextBox1.Text = PlanAdi
        f.TextBox7.Text = "900"
        ' With 900 spread over 3 instalments each comes to 300, which the first test reads back as
        ' the earliest VadeTutari.
        f.NumericUpDown1.Value = 3
        f.DateTimePicker1.Value = New Date(2030, 1, 10)
        ' Label1 is clicked before KAYDET; the tests later read and edit rows of DataGridView1 on
        ' this form.
        Ortam.Tikla(f.Label1)
        ' KAYDET runs inside Ortam.Calistir so the messages it shows can be checked through
        ' Ortam.Gorulen; on success the form closes itself, as the first test asserts with
        ' IsDisposed.
        Ortam.Calistir(Sub() Ortam.Tikla(f.Label3))
        ' The form is returned even when disposed, so callers can check IsDisposed or, after a
        ' refused save, go on using it.
        Return f
    End Function

    ' Form93 with the first plan of its list picked.
    Private Function Hesap() As WindowsApplication1.Form93
        Dim f = Ortam.Forms.Form93
        f.Show()
        ' The event arguments are (column, row), so (0, 0) is the first cell of the first plan
        ' row; each test here makes at most one saved plan, so this is the plan PlanYap saved.
        Ortam.Olay(f.DataGridView2, "OnCellClick", New DataGridViewCellEventArgs(0, 0))
        Return f
    End Function

    ' Answers a modal form by running Is on it after the answer returns (so its own modals can be answered too).
    Private Function Sonra(Of T As Form)(ByVal Islem As Action(Of T)) As Action(Of Form)
        ' CType throws InvalidCastException if the form answered is not a T, which fails the test
        ' instead of clicking on the wrong screen.
        Return Sub(f) f.BeginInvoke(Sub() Islem(CType(f, T)))
    End Function

    ''' <summary>
    ''' A plan is saved, then the same name is refused, then instalments that no longer add up to
    ''' the total are refused.
    ''' </summary>
    <Fact>
    Public Sub PlanKaydedilirAyniAdVeTutmayanToplamReddedilir()
        Ortam.Yeni() : Kisiler()
        Dim f = PlanYap("Kurs")
        Assert.True(f.IsDisposed)
        Assert.Equal(3L, Ortam.Deger(3, "SELECT COUNT(*) FROM TaksitPlanlari WHERE OgrenciNo = '101' AND PlanAdi = 'Kurs'"))
        Assert.Equal(TL(300), Ortam.Deger(3, "SELECT VadeTutari FROM TaksitPlanlari ORDER BY VadeTarihi LIMIT 1"))
        ' Right after saving, the whole 900 is owed and nothing is paid.
        Dim Borc = Ortam.Satirlar(3, "SELECT ToplamBorc, ToplamOdeme, KalanBorc FROM TaksitKalanBorclar").Rows
        Assert.Equal({TL(900), TL(0), TL(900)}, Borc(0).ItemArray)

        ' A second save under "Kurs" is refused for its name, and the same form is used for the
        ' steps below.
        f = PlanYap("Kurs")
        Assert.Contains(Ortam.Gorulen, Function(m) m.StartsWith("Plan Adi Kullaniliyor"))
        ' A row edited through Form92 ("1") so that the instalments no longer add up to the total.
        f.DataGridView1.CurrentCell = f.DataGridView1.Rows(0).Cells(0)
        Ortam.Calistir(Sub() Ortam.Tikla(f.Label2), Sonra(Of WindowsApplication1.Form92)(Sub(g)
                                                                                              g.TextBox7.Text = "100"
                                                                                              Ortam.Tikla(g.Label4)
                                                                                          End Sub))
        ' After the edit the instalments are 100 + 300 + 300 = 700 against a total of 900.
        Assert.Equal(TL(100), f.DataGridView1.Rows(0).Cells(1).Value)
        ' A new name gets past the name check, so the refusal below comes from the totals alone.
        f.TextBox1.Text = "Yaz"
        Ortam.Calistir(Sub() Ortam.Tikla(f.Label3))
        Assert.Contains(Ortam.Gorulen, Function(m) m.StartsWith("Tutarlar Uyusmuyor"))
        ' Still only the first plan's row, so nothing of "Yaz" was written.
        Assert.Equal(1L, Ortam.Deger(3, "SELECT COUNT(*) FROM TaksitKalanBorclar"))
    End Sub

    ''' <summary>
    ''' Pays 450 against three instalments of 300 and checks the receipt and the plan left over.
    ''' </summary>
    <Fact>
    Public Sub BirBucukTaksitOdenirMakbuzKurusuylaAcilir()
        Ortam.Yeni() : Kisiler()
        PlanYap("Kurs")
        Dim h = Hesap()
        Assert.Equal(TL(900), h.Label14.Text)
        Dim Makbuz As WindowsApplication1.Form52 = Nothing
        ' The answers go to the modal screens in turn: Form95 takes the payment, Ortam.Kapat
        ' closes the next screen, and the receipt, Form52, is kept and closed.
        Ortam.Calistir(Sub() Ortam.Tikla(h.Label1), Sonra(Of WindowsApplication1.Form95)(Sub(g)
                                                                                              g.TextBox7.Text = "450"
                                                                                              g.CheckBox1.Checked = True
                                                                                              Ortam.Tikla(g.Label4)
                                                                                          End Sub),
                       AddressOf Ortam.Kapat, Sub(g)
                                                  Makbuz = CType(g, WindowsApplication1.Form52)
                                                  g.Close()
                                              End Sub)
        ' 450 has no fractional part, so the kurus part of the receipt is "00".
        Assert.Equal("00", Makbuz.OdenecekKurus)
        Assert.Equal(Ortam.Deger(2, "SELECT Bilgi FROM Bilgiler WHERE BilgiKodu = 1"), Makbuz.BilgilerDataGridView.Rows(0).Cells(1).Value)
        ' The student counter was 41, so this receipt gets 42; the counter row is asserted below
        ' to hold 42 while the teacher counter stays 7.
        Assert.Equal("42", Makbuz.MakbuzNo)
        ' The first 300 is paid off and its row goes, 150 of the second is paid leaving 150, and
        ' the third stays at 300.
        Assert.Equal({TL(150), TL(300)}, Ortam.Satirlar(3, "SELECT VadeTutari FROM TaksitPlanlari ORDER BY VadeTarihi").Rows.Cast(Of DataRow).Select(Function(r) r(0)).ToArray())
        ' 900 - 450 leaves 450 owed, the same as paid.
        Assert.Equal({TL(450), TL(450)}, Ortam.Satirlar(3, "SELECT ToplamOdeme, KalanBorc FROM TaksitKalanBorclar").Rows(0).ItemArray)
        Assert.Equal(42L, Ortam.Deger(3, "SELECT MakbuzNo FROM TaksitOdemeleri WHERE OdemeTutari = '" & TL(450) & "' AND PesinKart = 'NAKIT'"))
        Assert.Equal({"7", "42"}, Ortam.Satirlar(3, "SELECT Ogretmen, Ogrenci FROM MuhMakbuzTakip").Rows(0).ItemArray.Select(Function(o) CStr(o)).ToArray())
        ' Label14 shows the remaining debt, 900 before the payment and 450 after.
        Assert.Equal(TL(450), h.Label14.Text)
        Assert.Equal(2, h.TaksitPlanlariDataGridView.Rows.Count)
    End Sub

    <Fact>
    Public Sub OdemeSifirVeKalanBorctanBuyukReddedilir()
        Ortam.Yeni() : Kisiler()
        PlanYap("Kurs")
        Dim h = Hesap()
        ' Label4 is clicked first with the amount still empty, giving the invalid amount message,
        ' then with 901, one more than the 900 owed; Kapat closes Form95 since neither try went
        ' through.
        Ortam.Calistir(Sub() Ortam.Tikla(h.Label1), Sonra(Of WindowsApplication1.Form95)(Sub(g)
                                                                                              Ortam.Tikla(g.Label4)
                                                                                              g.TextBox7.Text = "901"
                                                                                              Ortam.Tikla(g.Label4)
                                                                                              Ortam.Tikla(g.Kapat)
                                                                                          End Sub))
        Assert.Contains(Ortam.Gorulen, Function(m) m.StartsWith("Odeme Tutari Gecersiz"))
        Assert.Contains(Ortam.Gorulen, Function(m) m.StartsWith("Odeme, Kalan Borctan Buyuk"))
        ' Neither refused try wrote a payment or changed the debt.
        Assert.Equal(0L, Ortam.Deger(3, "SELECT COUNT(*) FROM TaksitOdemeleri"))
        Assert.Equal(TL(900), Ortam.Deger(3, "SELECT KalanBorc FROM TaksitKalanBorclar"))
    End Sub

    ''' <summary>
    ''' Form94 rebuilds the plan: a save that doesn't balance is refused, a balanced one is kept,
    ''' and Label14 clears the plan.
    ''' </summary>
    <Fact>
    Public Sub PlanYenidenYapilandirilirVeKalanBorcSifirlanir()
        Ortam.Yeni() : Kisiler()
        PlanYap("Kurs")
        Dim h = Hesap()
        ' Totals that don't match are refused: the last instalment deleted, then KAYDET.
        Ortam.Calistir(Sub() Ortam.Tikla(h.Label2), Sonra(Of WindowsApplication1.Form94)(Sub(g)
                                                                                              ' Row 2 is the third instalment; deleting it leaves
                                                                                              ' 600 against 900, so the save through Label17 is
                                                                                              ' refused.
                                                                                              g.DataGridView1.CurrentCell = g.DataGridView1.Rows(2).Cells(0)
                                                                                              Ortam.Tikla(g.Label2)
                                                                                              Ortam.Tikla(g.Label17)
                                                                                              Ortam.Tikla(g.Kapat)
                                                                                          End Sub))
        Assert.Contains(Ortam.Gorulen, Function(m) m.StartsWith("Tutarlar Uyusmuyor"))
        Assert.Equal(3L, Ortam.Deger(3, "SELECT COUNT(*) FROM TaksitPlanlari"))

        ' The last instalment replaced by one added through Form92 ("2") on a later date, then saved.
        Ortam.Calistir(Sub() Ortam.Tikla(h.Label2), Sonra(Of WindowsApplication1.Form94)(Sub(g)
                                                                                              g.DataGridView1.CurrentCell = g.DataGridView1.Rows(2).Cells(0)
                                                                                              Ortam.Tikla(g.Label2)
                                                                                              ' Label13 adds the replacement through Form92 with
                                                                                              ' 300 again, so the instalments sum to 900 once more
                                                                                              ' and the save goes through.
                                                                                              Ortam.Tikla(g.Label13)
                                                                                              Ortam.Tikla(g.Label17)
                                                                                          End Sub),
                       AddressOf Ortam.Kapat, Sonra(Of WindowsApplication1.Form92)(Sub(g)
                                                                                      g.TextBox7.Text = "300"
                                                                                      g.DateTimePicker1.Value = New Date(2031, 6, 1)
                                                                                      Ortam.Tikla(g.Label4)
                                                                                  End Sub))
        Assert.Equal(3L, Ortam.Deger(3, "SELECT COUNT(*) FROM TaksitPlanlari"))
        ' The due date is stored as text beginning with the ISO date, which the LIKE pattern
        ' matches.
        Assert.Equal(1L, Ortam.Deger(3, "SELECT COUNT(*) FROM TaksitPlanlari WHERE VadeTarihi LIKE '2031-06-01%'"))
        Assert.Equal(3, h.TaksitPlanlariDataGridView.Rows.Count)

        ' Label14 clears the plan, leaving no instalments and all three totals at zero.
        Ortam.Calistir(Sub() Ortam.Tikla(h.Label2), Sonra(Of WindowsApplication1.Form94)(Sub(g) Ortam.Tikla(g.Label14)))
        Assert.Equal(0L, Ortam.Deger(3, "SELECT COUNT(*) FROM TaksitPlanlari"))
        Assert.Equal({TL(0), TL(0), TL(0)}, Ortam.Satirlar(3, "SELECT ToplamBorc, ToplamOdeme, KalanBorc FROM TaksitKalanBorclar").Rows(0).ItemArray)
        Assert.Equal(TL(0), h.Label14.Text)
    End Sub

    ''' <summary>
    ''' Form66 prepares promissory notes from a plan and refuses to start without a plan or without
    ''' the creditor's name.
    ''' </summary>
    <Fact>
    Public Sub SenetlerPlandanHazirlanirEksikBilgiReddedilir()
        Ortam.Yeni() : Kisiler()
        PlanYap("Kurs")
        Dim f = Ortam.Forms.Form66
        f.Show()
        Ortam.Calistir(Sub() Ortam.Tikla(f.Label1))
        Assert.Contains(Ortam.Gorulen, Function(m) m.StartsWith("Taksit Plani Secilmemis"))
        ' Picking the plan fills the debtor's name from the plan's student.
        Ortam.Olay(f.DataGridView2, "OnCellClick", New DataGridViewCellEventArgs(0, 0))
        Assert.Equal("Ali Kaya", f.TextBox2.Text)
        Ortam.Calistir(Sub() Ortam.Tikla(f.Label1))
        ' TextBox1 is still empty here; once it is filled, Form68 opens with the creditor name
        ' given.
        Assert.Contains(Ortam.Gorulen, Function(m) m.StartsWith("Eksik Bilgi"))
        f.TextBox1.Text = "Kurum"
        Dim Senet As WindowsApplication1.Form68 = Nothing
        Ortam.Calistir(Sub() Ortam.Tikla(f.Label1), Sub(g)
                                                        Senet = CType(g, WindowsApplication1.Form68)
                                                        g.Close()
                                                    End Sub)
        ' One note per instalment: three of them, each 300 as the third grid row shows.
        Assert.Equal(3, Senet.VadeSayisi)
        Assert.Equal("Kurum", Senet.AlacakliAdi)
        Assert.Equal(TL(300), f.DataGridView1.Rows(2).Cells(1).Value)
    End Sub

    ''' <summary>
    ''' Form45 pays a teacher; teacher and amount are checked before anything is written.
    ''' </summary>
    <Fact>
    Public Sub OgretmenOdemesiYazilirTediyeMakbuzuAcilir()
        Ortam.Yeni() : Kisiler()
        Dim f = Ortam.Forms.Form45
        f.Show()
        f.TextBox7.Text = "250"
        Ortam.Calistir(Sub() Ortam.Tikla(f.Label6))
        Assert.Contains(Ortam.Gorulen, Function(m) m.StartsWith("Ogretmen Secilmemis"))
        f.ComboBox1.SelectedIndex = 0
        f.TextBox7.Text = ""
        Ortam.Calistir(Sub() Ortam.Tikla(f.Label6))
        Assert.Contains(Ortam.Gorulen, Function(m) m.StartsWith("Odeme Tutari Gecersiz"))
        Assert.Equal(0L, Ortam.Deger(3, "SELECT COUNT(*) FROM MuhOgretmenOdeme"))

        f.TextBox7.Text = "250"
        ' Index 50 of ComboBox3 is taken as 50 kurus, so 250 and 50 are stored together as 250,50.
        f.ComboBox3.SelectedIndex = 50
        f.TextBox3.Text = "Ayse Demir"
        Dim Makbuz As WindowsApplication1.Form53 = Nothing
        ' A message screen is closed first, then the payment receipt, Form53, is kept and closed.
        Ortam.Calistir(Sub() Ortam.Tikla(f.Label6), AddressOf Ortam.Kapat, Sub(g)
                                                                               Makbuz = CType(g, WindowsApplication1.Form53)
                                                                               g.Close()
                                                                           End Sub)
        ' The receipt number is 8, the teacher counter 7 plus one; the student counter stays 41
        ' below.
        Assert.Equal({"T1", TL(250.5), "8", "Ayse Demir"}, Ortam.Satirlar(3, "SELECT OgretmenNo, OdemeTutari, MakbuzNo, OdemeyiAlan FROM MuhOgretmenOdeme").Rows(0).ItemArray.Select(Function(o) CStr(o)).ToArray())
        Assert.Equal({"8", "41"}, Ortam.Satirlar(3, "SELECT Ogretmen, Ogrenci FROM MuhMakbuzTakip").Rows(0).ItemArray.Select(Function(o) CStr(o)).ToArray())
        Assert.Equal({"250", "50", "8", "Ayse Demir", "Matematik"}, {Makbuz.OdenecekTutar, Makbuz.OdenecekKurus, Makbuz.MakbuzNo, Makbuz.AdiSoyadi, Makbuz.Bransi})
    End Sub

    ''' <summary>
    ''' No Kisiler here, since expenses need neither student nor teacher; saving without an expense
    ''' type is refused, then one expense is saved, changed and deleted.
    ''' </summary>
    <Fact>
    Public Sub DigerGiderKaydedilirDegistirilirSilinir()
        Ortam.Yeni()
        Dim f = Ortam.Forms.Form77
        f.Show()
        Ortam.Calistir(Sub() Ortam.Tikla(f.Label1))
        Assert.Contains(Ortam.Gorulen, Function(m) m.StartsWith("Gider Kalemi Secilmemis"))
        f.ComboBox1.SelectedIndex = 0
        f.TextBox7.Text = "120"
        f.TextBox4.Text = "Ocak"
        Ortam.Calistir(Sub() Ortam.Tikla(f.Label1))
        Assert.Equal({"Kira", "Ocak", TL(120)}, Ortam.Satirlar(3, "SELECT GiderTuru, Aciklamasi, Tutari FROM DigerGiderler").Rows(0).ItemArray)
        Assert.Equal(1, f.DataGridView1.Rows.Count)

        ' Clicking the grid row loads the saved expense back, so Label2 updates it and, further
        ' down, Label3 deletes it.
        Ortam.Olay(f.DataGridView1, "OnCellClick", New DataGridViewCellEventArgs(0, 0))
        f.TextBox7.Text = "130"
        Ortam.Calistir(Sub() Ortam.Tikla(f.Label2))
        Assert.Equal(TL(130), Ortam.Deger(3, "SELECT Tutari FROM DigerGiderler"))

        Ortam.Olay(f.DataGridView1, "OnCellClick", New DataGridViewCellEventArgs(0, 0))
        Ortam.Calistir(Sub() Ortam.Tikla(f.Label3))
        Assert.Equal(0L, Ortam.Deger(3, "SELECT COUNT(*) FROM DigerGiderler"))
        Assert.Equal(0, f.DataGridView1.Rows.Count)
    End Sub

    ''' <summary>
    ''' The same cycle for income; RadioButton2 stores the payment as card (K.KARTI) and
    ''' RadioButton1 as cash (NAKIT).
    ''' </summary>
    <Fact>
    Public Sub DigerGelirKaydedilirDegistirilirSilinir()
        Ortam.Yeni()
        Dim f = Ortam.Forms.Form86
        f.Show()
        f.ComboBox1.SelectedIndex = 0
        Ortam.Calistir(Sub() Ortam.Tikla(f.Label1))
        ' An item is chosen but the amount is empty, so only the amount check fails.
        Assert.Contains(Ortam.Gorulen, Function(m) m.StartsWith("Tutar Gecersiz"))
        f.TextBox7.Text = "75"
        f.RadioButton2.Checked = True
        Ortam.Calistir(Sub() Ortam.Tikla(f.Label1))
        Assert.Equal({"Kitap Satisi", TL(75), "K.KARTI"}, Ortam.Satirlar(3, "SELECT GelirTuru, GelirTutari, PesinKart FROM DigerGelirler").Rows(0).ItemArray)

        Ortam.Olay(f.DataGridView1, "OnCellClick", New DataGridViewCellEventArgs(0, 0))
        f.RadioButton1.Checked = True
        Ortam.Calistir(Sub() Ortam.Tikla(f.Label2))
        Assert.Equal("NAKIT", Ortam.Deger(3, "SELECT PesinKart FROM DigerGelirler"))

        Ortam.Olay(f.DataGridView1, "OnCellClick", New DataGridViewCellEventArgs(0, 0))
        Ortam.Calistir(Sub() Ortam.Tikla(f.Label3))
        Assert.Equal(0L, Ortam.Deger(3, "SELECT COUNT(*) FROM DigerGelirler"))
    End Sub
End Class
