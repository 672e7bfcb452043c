' Lessons: the lesson menu (Form101), 1-1 lessons on Form1 (YeniDersYazForm, Form3, Form16, Form62/63),
' groups (Form105), group lessons on Form102 (Form100, Form39, Form99, Form115, Form104 with Form103).
' Lessons are written in next week, so they are never in the past.
Public Class LessonTests

    ''' <summary>
    ''' Formats an amount in Turkish culture, with a dot for thousands and a comma for decimals:
    ''' 175.5 becomes "175,50" and 1500 becomes "1.500,00". The fee columns hold these strings, so
    ''' the assertions compare text.
    ''' </summary>
    Private Shared Function TL(ByVal d As Decimal) As String
        Return d.ToString("#,##0.00", New Globalization.CultureInfo("tr-TR"))
    End Function

    ''' <summary>
    ''' Writes setup rows directly into database Db's file. One command text may hold several
    ''' statements separated by semicolons.
    ''' </summary>
    Private Shared Sub Yaz(ByVal Db As Integer, ByVal Sql As String)
        Using b As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & IO.Path.Combine(Environment.CurrentDirectory, "VeriTabanlari", "Database" & Db & ".sdf"))
            b.Open()
            Using k = b.CreateCommand()
                k.CommandText = Sql
                k.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    ' Form103: drop the student. Mono may see the dialog before its modal loop runs, when closing it is
    ' lost, so the choice is made again until the dialog has gone.
    Private Shared Sub Secim(ByVal g As WindowsApplication1.Form103)
        ' Every 200 ms the choice is made again. The timer disposes itself on the first tick that
        ' finds the dialog disposed or hidden.
        Dim t As New Timer With {.Interval = 200}
        AddHandler t.Tick, Sub()
                               If g.IsDisposed OrElse Not g.Visible Then
                                   t.Dispose()
                               Else
                                   ' RadioButton1 picks dropping the student, and Label2 confirms
                                   ' it.
                                   g.RadioButton1.Checked = True
                                   Ortam.Tikla(g.Label2)
                               End If
                           End Sub
        t.Start()
    End Sub

    ' Students 101, 102 (no group lesson credit left), 103 and teacher T1 (other areas register them);
    ' the user logged in is Yonetici.
    Private Shared Sub Kisiler()
        Ortam.Forms.Form5.Kullanici = "Yonetici"
        ' The values follow Ogrenciler's column order: DersHakki 10, a penalty period in 2010 that
        ' is long over, a registration date, and the group credit as {2}. That credit is 5 for 101
        ' and 103 and 0 for 102.
        Dim s = "INSERT INTO Ogrenciler VALUES ('{0}', '{1}', 'Kaya', '9A', 10, '2010-01-01 00:00:00', '2010-01-02 00:00:00', 0, 10, 'T', 'H', '2026-01-01 00:00:00', {2});"
        Yaz(3, String.Format(s, "101", "Ali", 5) & String.Format(s, "102", "Ayse", 0) & String.Format(s, "103", "Can", 5) &
               "INSERT INTO Ogretmenler VALUES ('T1', 'Mehmet', 'Oz', 'Matematik', 0)")
        ' T1's second branch, Geometri, is the name Form16 offers at index 1.
        Yaz(1, "INSERT INTO YanBranslar VALUES ('T1', 'Geometri')")
    End Sub

    ''' <summary>
    ''' Adapts a typed handler to Ortam.Calistir: the form arrives as Form and is cast to T. The
    ''' work is posted with BeginInvoke, so it runs after the form has been shown, not inside the
    ''' call that shows it.
    ''' </summary>
    Private Shared Function Sonra(Of T As Form)(ByVal Islem As Action(Of T)) As Action(Of Form)
        Return Sub(f) f.BeginInvoke(Sub() Islem(CType(f, T)))
    End Function

    ' Answers a message box with its No button.
    Private Shared Sub Hayir(ByVal f As Form)
        ' Reads the form's private instance field "buttons" by reflection, so this only works on a
        ' form class that has that field.
        Dim Dugmeler = CType(f.GetType().GetField("buttons", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f), Button())
        ' A button counts as No by its DialogResult or by its caption. Empty slots are skipped,
        ' and First throws if no button matches.
        Dugmeler.First(Function(b) b IsNot Nothing AndAlso (b.DialogResult = DialogResult.No OrElse b.Text = "No")).PerformClick()
    End Sub

    ''' <summary>
    ''' Integers and counts come back from SQLite as Long, so they are compared as Long.
    ''' </summary>
    Private Shared Function Sayi(ByVal Db As Integer, ByVal Sql As String) As Long
        Return CLng(Ortam.Deger(Db, Sql))
    End Function

    ' The first column of every row, as text.
    Private Shared Function Sutun(ByVal Db As Integer, ByVal Sql As String) As String()
        Return Ortam.Satirlar(Db, Sql).Rows.Cast(Of DataRow).Select(Function(r) CStr(r(0))).ToArray()
    End Function

    ' Form1 on next week, student 101 and teacher T1 chosen.
    Private Shared Function Program() As WindowsApplication1.Form1
        Dim f = Ortam.Forms.Form1
        f.Show()
        f.DateTimePicker1.Value = Today.AddDays(7)
        Return f
    End Function

    ' A double-click on a free hour of the student's week and the lesson written on YeniDersYazForm.
    Private Shared Sub DersYaz(ByVal f As WindowsApplication1.Form1, ByVal Gun As Integer, ByVal Saat As Integer)
        ' Gun is the grid column (day) and Saat the row (hour). Cell (0, 1) becomes a Monday
        ' lesson at 10:00 with DersNo 2. TextBox2 is the student's fee (Borcu) and TextBox3 the
        ' teacher's (Alacagi).
        Ortam.Calistir(Sub() Ortam.CiftTikla(f.DataGridView1, Gun, Saat), Sonra(Of WindowsApplication1.YeniDersYazForm)(Sub(g)
                                                                                                                              g.TextBox2.Text = "150"
                                                                                                                              g.TextBox3.Text = "100"
                                                                                                                              Ortam.Tikla(g.Label19)
                                                                                                                              ' A refused write leaves the lesson form open, so it
                                                                                                                              ' is disposed here and the next call starts clean.
                                                                                                                              If Not g.IsDisposed Then g.Dispose()
                                                                                                                          End Sub))
    End Sub

    <Fact>
    Public Sub BirebirDersYazilir()
        Ortam.Yeni() : Kisiler()
        Dim m = Ortam.Forms.Form101
        m.Show()
        ' Label1 on the lesson menu opens the 1-1 timetable, which is recorded under its title.
        Ortam.Calistir(Sub() Ortam.Tikla(m.Label1))
        Assert.StartsWith("Birebir Ders Programi|", Ortam.Gorulen(0))
        Dim f = Program()
        DersYaz(f, 0, 1)
        Dim Ders = Ortam.Satirlar(3, "SELECT OgrenciNo, OgretmenNo, DersNo, DersSaati, DersinAdi, DersinSinifi, Yoklama FROM Dersler").Rows
        ' The classroom defaults to "Derslik 1" and attendance to "GELDI". The lesson takes T1's
        ' main branch as its name.
        Assert.Equal({"101", "T1", "2", "10:00", "Matematik", "Derslik 1", "GELDI"}, Ders(0).ItemArray.Select(Function(x) CStr(x)).ToArray())
        Assert.Equal(TL(150), Ortam.Deger(3, "SELECT Borcu FROM MuhDersOgrenci WHERE OgrenciNo = '101'"))
        Assert.Equal(TL(100), Ortam.Deger(3, "SELECT Alacagi FROM MuhDersOgretmen WHERE OgrenciNo = '101'"))
        ' DersHakki drops from 10 to 9, and the count beside it rises from 0 to 1.
        Assert.Equal({"9", "1"}, Ortam.Satirlar(3, "SELECT DersHakki, AldigiDers FROM Ogrenciler WHERE OgrenciNo = '101'").Rows(0).ItemArray.Select(Function(x) CStr(x)).ToArray())
        Assert.Equal(1L, Sayi(3, "SELECT VerdigiDers FROM Ogretmenler"))
        ' The sum minus one is one, so the two history tables hold two rows between them.
        Assert.Equal(1L, Sayi(1, "SELECT COUNT(*) FROM IslemGecmisiOgrenciYeni") + Sayi(1, "SELECT COUNT(*) FROM IslemGecmisiOgretmenYeni") - 1)
        ' UcretHatirlaBirebir keeps the fees just entered.
        Assert.Equal({TL(150), TL(100)}, Ortam.Satirlar(1, "SELECT OgrenciUcreti, OgretmenUcreti FROM UcretHatirlaBirebir").Rows(0).ItemArray)
        Assert.Equal("9", f.OgrKalanDersHakki.Text)
        ' The student's grid (DataGridView1) and the teacher's (DataGridView) both tag the cell
        ' "B:" followed by the teacher code.
        Assert.Equal("B:T1", f.DataGridView1(0, 1).Tag)
        Assert.Equal("B:T1", f.DataGridView(0, 1).Tag)
    End Sub

    <Fact>
    Public Sub YeniDersCezaHakVeCakismadaYazilmaz()
        Ortam.Yeni() : Kisiler()
        ' Weekday with Monday first gives 1 to 7, so 8 minus it is the number of days to next
        ' Monday. On a Wednesday (3), for example, it adds 5.
        Dim Pazartesi = Today.AddDays(8 - Weekday(Today, FirstDayOfWeek.Monday))
        ' 101 is penalised from Monday to Tuesday of next week, which covers the column 1
        ' (Tuesday) write below.
        Yaz(3, "UPDATE Ogrenciler SET CezaBaslangic = '" & Format(Pazartesi, "yyyy-MM-dd") & " 00:00:00', CezaBitis = '" & Format(Pazartesi.AddDays(1), "yyyy-MM-dd") & " 00:00:00' WHERE OgrenciNo = '101'")
        ' 102 has no lesson credit left.
        Yaz(3, "UPDATE Ogrenciler SET DersHakki = 0 WHERE OgrenciNo = '102'")
        Dim f = Program()
        DersYaz(f, 1, 1)
        Assert.Contains(Ortam.Gorulen, Function(x) x.StartsWith("Ogrenci Cezali!|"))
        ' Wednesday is outside the penalty, so this lesson is written, and Dersler holds one row.
        DersYaz(f, 2, 1)
        Assert.Equal(1L, Sayi(3, "SELECT COUNT(*) FROM Dersler"))
        ' The same hour again, now from the teacher's side: another student can't be given a second lesson there.
        f.ComboBox1.SelectedIndex = 2
        ' 103 already has lesson 2 at 10:00 on Thursday with another teacher, so writing at column
        ' 3, row 1 must be refused as a clash.
        Yaz(3, "INSERT INTO Dersler VALUES ('" & Format(Pazartesi.AddDays(3), "yyyy-MM-dd") & " 00:00:00', '103', 'T9', 'Can', 'Kaya', 'Veli', 'Ak', '', 2, '10:00', '9A', 'Derslik 1', 'GELDI', 'Fizik')")
        DersYaz(f, 3, 1)
        Assert.Contains(Ortam.Gorulen, Function(x) x.StartsWith("Ders Cakismasi|"))
        ' No credit left: answered No, nothing is written.
        f.ComboBox1.SelectedIndex = 1
        ' Friday, column 4: the lesson form is clicked once and disposed, and the third handler
        ' answers the no-credit question with No.
        Ortam.Calistir(Sub() Ortam.CiftTikla(f.DataGridView1, 4, 1), Sonra(Of WindowsApplication1.YeniDersYazForm)(Sub(g)
                                                                                                                                Ortam.Tikla(g.Label19)
                                                                                                                                g.Dispose()
                                                                                                                            End Sub), AddressOf Hayir)
        Assert.Contains(Ortam.Gorulen, Function(x) x.StartsWith("Ogrencinin Ders Hakki Dolmus.!|"))
        ' The two rows are the Wednesday lesson and the Thursday row inserted above.
        Assert.Equal(2L, Sayi(3, "SELECT COUNT(*) FROM Dersler"))
        Assert.Equal(0L, Sayi(3, "SELECT COUNT(*) FROM MuhDersOgrenci WHERE OgrenciNo <> '101'"))
    End Sub

    <Fact>
    Public Sub Form3DerseOgrenciEklenirCikarilir()
        Ortam.Yeni() : Kisiler()
        Dim f = Program()
        DersYaz(f, 0, 1)
        f.ComboBox1.SelectedIndex = 1
        ' With 102 selected, the teacher's grid is double-clicked on the Monday lesson written for
        ' 101. Form3 records that it came from the teacher's side.
        Ortam.Calistir(Sub() Ortam.CiftTikla(f.DataGridView, 0, 1), Sonra(Of WindowsApplication1.Form3)(Sub(g)
                                                                                                                Assert.Equal("Ogretmen", g.NerdenGeldinki2)
                                                                                                                ' Label25 adds the selected student (102) to the
                                                                                                                ' lesson. His fee, his credit and the teacher's
                                                                                                                ' lesson count change at once.
                                                                                                                Ortam.Tikla(g.Label25)
                                                                                                                Assert.Equal(2, g.Dgv.Rows.Count)
                                                                                                                Assert.Equal(TL(150), Ortam.Deger(3, "SELECT Borcu FROM MuhDersOgrenci WHERE OgrenciNo = '102'"))
                                                                                                                Assert.Equal(TL(100), Ortam.Deger(3, "SELECT Alacagi FROM MuhDersOgretmen WHERE OgrenciNo = '102'"))
                                                                                                                Assert.Equal(9L, Sayi(3, "SELECT DersHakki FROM Ogrenciler WHERE OgrenciNo = '102'"))
                                                                                                                Assert.Equal(2L, Sayi(3, "SELECT VerdigiDers FROM Ogretmenler"))
                                                                                                                ' Row 0 is 101. Label26 removes him after asking for
                                                                                                                ' confirmation, leaving 102 on the lesson.
                                                                                                                g.Dgv.CurrentCell = g.Dgv(0, 0)
                                                                                                                Ortam.Tikla(g.Label26)
                                                                                                                g.Dispose()
                                                                                                            End Sub))
        Assert.Contains(Ortam.Gorulen, Function(x) x.StartsWith("Ogrenciyi Dersten Silme Onayi.!|"))
        Assert.Equal({"102"}, Sutun(3, "SELECT OgrenciNo FROM Dersler"))
        Assert.Equal(0L, Sayi(3, "SELECT COUNT(*) FROM MuhDersOgrenci WHERE OgrenciNo = '101'") + Sayi(3, "SELECT COUNT(*) FROM MuhDersOgretmen WHERE OgrenciNo = '101'"))
        ' 101's credit goes back from 9 to 10.
        Assert.Equal(10L, Sayi(3, "SELECT DersHakki FROM Ogrenciler WHERE OgrenciNo = '101'"))
        Assert.Equal(1L, Sayi(1, "SELECT COUNT(*) FROM IslemGecmisiOgrenciYeni WHERE IslemTuru = 'Silme'"))
    End Sub

    <Fact>
    Public Sub Form16DersinAdiDegisir()
        Ortam.Yeni() : Kisiler()
        Dim f = Program()
        DersYaz(f, 0, 1)
        Ortam.Calistir(Sub() Ortam.CiftTikla(f.DataGridView1, 0, 1),
                       Sonra(Of WindowsApplication1.Form3)(Sub(g)
                                                              ' The Form16 handler below picks index 1 and
                                                              ' confirms before Tikla returns, so the label
                                                              ' already reads Geometri here.
                                                              Ortam.Tikla(g.bBransi)
                                                              Assert.Equal("Geometri", g.bBransi.Text)
                                                              g.Dispose()
                                                          End Sub),
                       Sonra(Of WindowsApplication1.Form16)(Sub(g)
                                                               g.ComboBox1.SelectedIndex = 1
                                                               Ortam.Tikla(g.Label19)
                                                           End Sub))
        Assert.Equal("Geometri", Ortam.Deger(3, "SELECT DersinAdi FROM Dersler"))
        ' The new name reaches both the lesson and the student's accounting row.
        Assert.Equal("Geometri", Ortam.Deger(3, "SELECT DersinAdi FROM MuhDersOgrenci"))
    End Sub

    <Fact>
    Public Sub DersUcretleriMuh1VeMuh2deGuncellenir()
        Ortam.Yeni() : Kisiler()
        Dim f = Program()
        DersYaz(f, 0, 1)
        Ortam.Calistir(Sub() Ortam.CiftTikla(f.DataGridView1, 0, 1),
                       Sonra(Of WindowsApplication1.Form3)(Sub(g)
                                                              ' Label27 opens Form62 in this mode. The handler
                                                              ' below sets the fees before Tikla returns, which is
                                                              ' why the teacher fee label already shows 80.
                                                              Ortam.Tikla(g.Label27)
                                                              Assert.Equal(TL(80), g.OgretmeneVerilcek.Text)
                                                              g.Dispose()
                                                          End Sub),
                       Sonra(Of WindowsApplication1.Form62)(Sub(g)
                                                               ' Column 3 is the student's fee and column 4 the
                                                               ' teacher's. "175,50" is written with the comma
                                                               ' decimal and stored as TL(175.5).
                                                               g.DataGridView1(3, 0).Value = "175,50"
                                                               g.DataGridView1(4, 0).Value = "80"
                                                               Ortam.Tikla(g.Label1)
                                                           End Sub))
        Assert.Equal(TL(175.5), Ortam.Deger(3, "SELECT Borcu FROM MuhDersOgrenci"))
        Assert.Equal(TL(80), Ortam.Deger(3, "SELECT Alacagi FROM MuhDersOgretmen"))

        ' Any other mode: Form63, one teacher fee on the lesson's first student.
        Yaz(2, "UPDATE Bilgiler SET Bilgi = 'Muh2' WHERE BilgiKodu = 8")
        ' Form1 holds its own copy of Bilgiler, so it is refilled for the changed mode to take
        ' effect.
        f.BilgilerTableAdapter1.Fill(f.Database2DataSet.Bilgiler)
        Ortam.Calistir(Sub() Ortam.CiftTikla(f.DataGridView1, 0, 1),
                       Sonra(Of WindowsApplication1.Form3)(Sub(g)
                                                              Ortam.Tikla(g.Label27)
                                                              g.Dispose()
                                                          End Sub),
                       Sonra(Of WindowsApplication1.Form63)(Sub(g)
                                                               ' Form63 takes the student's fee in the grid and a
                                                               ' single teacher fee in TextBox1.
                                                               g.DataGridView1(3, 0).Value = "160"
                                                               g.TextBox1.Text = "90,50"
                                                               Ortam.Tikla(g.Label1)
                                                           End Sub))
        Assert.Equal(TL(160), Ortam.Deger(3, "SELECT Borcu FROM MuhDersOgrenci"))
        Assert.Equal(TL(90.5), Ortam.Deger(3, "SELECT Alacagi FROM MuhDersOgretmen"))
    End Sub

    ' Group "Grup A" with 101 and 102 made on Form105 (a name typed but not saved is not theirs),
    ' and Form102 on next week with it and teacher T1.
    Private Shared Function Grup() As WindowsApplication1.Form102
        Dim g = Ortam.Forms.Form105
        g.Show()
        g.TextBox1.Text = "Grup A"
        Ortam.Tikla(g.Label1)
        g.TextBox1.Text = "Grup B"
        For Each Satir In {0, 1}
            ' Rows 0 and 1 of the student grid are 101 and 102, each added with Label3.
            g.DataGridView1.CurrentCell = g.DataGridView1(0, Satir)
            Ortam.Tikla(g.Label3)
        Next
        g.Dispose()
        Dim f = Ortam.Forms.Form102
        f.Show()
        f.DateTimePicker1.Value = Today.AddDays(7)
        ' TextBox1 is the teacher's fee, which becomes GrupDersOgretmen.Alacagi. TextBox2 is each
        ' student's fee, which becomes GrupDersOgrenci.Borcu.
        f.TextBox1.Text = "300"
        f.TextBox2.Text = "120"
        Return f
    End Function

    ' The group lesson written on Monday 10:00 of next week (102's missing credit accepted), opened on Form100.
    Private Shared Function GrupDersi() As WindowsApplication1.Form100
        Dim f = Grup()
        Ortam.Calistir(Sub() Ortam.CiftTikla(f.DataGridView1, 0, 1))
        Dim d = Ortam.Forms.Form100
        ' Form100 finds the lesson through DersKodumuz, taken from the cell's Tag, and reads
        ' Label20. Both are set before Show, so its load sees them.
        d.DersKodumuz = f.DataGridView1(0, 1).Tag
        d.Label20.Text = "Form102"
        d.Show()
        Return d
    End Function

    <Fact>
    Public Sub GrupVeGrupDersiYazilirForm100deGorulur()
        Ortam.Yeni() : Kisiler()
        Dim f = Grup()
        Assert.Equal(2L, Sayi(3, "SELECT COUNT(*) FROM GrupAtama WHERE GrupAdi = 'Grup A'"))
        Ortam.Calistir(Sub() Ortam.CiftTikla(f.DataGridView1, 0, 1))
        ' There is one GrupDers row per student, all in the default classroom.
        Assert.Equal(2L, Sayi(3, "SELECT COUNT(*) FROM GrupDers WHERE DersNo = 2 AND derslik = 'Derslik 1'"))
        Assert.Equal({TL(120), TL(120)}, Sutun(3, "SELECT Borcu FROM GrupDersOgrenci"))
        Assert.Equal({"T1", TL(300)}, Ortam.Satirlar(3, "SELECT OgretmenKodu, Alacagi FROM GrupDersOgretmen").Rows(0).ItemArray.Select(Function(x) CStr(x)).ToArray())
        ' Group credit: 101 goes from 5 to 4 and 102 from 0 to -1, since the lesson is written
        ' even without credit.
        Assert.Equal({"4", "-1"}, Sutun(3, "SELECT GrupHakki FROM Ogrenciler WHERE OgrenciNo IN ('101', '102') ORDER BY OgrenciNo"))
        ' Double-clicking the now-filled cell opens Form100 instead of writing a lesson.
        Ortam.Calistir(Sub() Ortam.CiftTikla(f.DataGridView1, 0, 1), Sonra(Of WindowsApplication1.Form100)(Sub(g)
                                                                                                                  Assert.Equal("Derse Kayitli Ogrenci Sayisi : 2", g.Label221.Text)
                                                                                                                  Assert.Equal("Matematik", g.Label14.Text)
                                                                                                                  Assert.Equal("Derslik 1", g.Label31.Text)
                                                                                                                  g.Dispose()
                                                                                                              End Sub))
        Assert.Contains(Ortam.Gorulen, Function(x) x.StartsWith("Grup Ders Bilgileri|"))
    End Sub

    <Fact>
    Public Sub Form39IleOgrenciEklenirVeCikarilir()
        Ortam.Yeni() : Kisiler()
        Dim d = GrupDersi()
        ' Label5 opens Form39. Row 2 of its list is 103, who is added with Label4.
        Ortam.Calistir(Sub() Ortam.Tikla(d.Label5), Sonra(Of WindowsApplication1.Form39)(Sub(g)
                                                                                                 g.DataGridView1.CurrentCell = g.DataGridView1(0, 2)
                                                                                                 Ortam.Tikla(g.Label4)
                                                                                             End Sub))
        Assert.Equal(3, d.DataGridView3.Rows.Count)
        Assert.Equal(TL(120), Ortam.Deger(3, "SELECT Borcu FROM GrupDersOgrenci WHERE OgrenciNo = '103'"))
        Assert.Equal("Derslik 1", Ortam.Deger(3, "SELECT derslik FROM GrupDers WHERE OgrenciNo = '103'"))
        ' 103's credit drops from 5 to 4, like the others.
        Assert.Equal(4L, Sayi(3, "SELECT GrupHakki FROM Ogrenciler WHERE OgrenciNo = '103'"))

        ' Row 2 of the lesson's grid is 103. Label24 removes him and returns his credit, back to
        ' 5.
        d.DataGridView3.CurrentCell = d.DataGridView3(1, 2)
        Ortam.Calistir(Sub() Ortam.Tikla(d.Label24))
        Assert.Equal(2, d.DataGridView3.Rows.Count)
        Assert.Contains(Ortam.Gorulen, Function(x) x.StartsWith("Ogrenciyi Dersten Cikarma Basarili|"))
        Assert.Equal(0L, Sayi(3, "SELECT COUNT(*) FROM GrupDers WHERE OgrenciNo = '103'") + Sayi(3, "SELECT COUNT(*) FROM GrupDersOgrenci WHERE OgrenciNo = '103'"))
        Assert.Equal(5L, Sayi(3, "SELECT GrupHakki FROM Ogrenciler WHERE OgrenciNo = '103'"))
    End Sub

    <Fact>
    Public Sub Form100KonuVeOgretmenUcretiGuncellenir()
        Ortam.Yeni() : Kisiler()
        Dim d = GrupDersi()
        d.TextBox25.Text = "Optik"
        Ortam.Calistir(Sub() Ortam.Tikla(d.Label27))
        ' The topic is written to all three tables: GrupDers, GrupDersOgrenci and
        ' GrupDersOgretmen.
        Assert.Equal({"Optik", "Optik", "Optik"}, Sutun(3, "SELECT Konu FROM GrupDers WHERE OgrenciNo = '101' UNION ALL SELECT Konu FROM GrupDersOgrenci WHERE OgrenciNo = '101' UNION ALL SELECT Konu FROM GrupDersOgretmen"))
        d.TextBox1.Text = "350"
        Ortam.Calistir(Sub() Ortam.Tikla(d.Label28))
        Assert.Equal(TL(350), Ortam.Deger(3, "SELECT Alacagi FROM GrupDersOgretmen"))
        ' The new fee is also remembered per teacher and lesson name in database 1, and a history
        ' row records the update.
        Assert.Equal(TL(350), Ortam.Deger(1, "SELECT Ucret FROM UcretHatirlaGrupOgretmen WHERE OgretmenNo = 'T1' AND DersAdi = 'Matematik'"))
        Assert.Equal(1L, Sayi(1, "SELECT COUNT(*) FROM IslemGecmisiOgretmenYeni WHERE Aciklama LIKE 'GRUP DERS UCRET GUNCELLEME%'"))
    End Sub

    <Fact>
    Public Sub Form99OgrenciUcretiVeForm115DerslikDegisir()
        Ortam.Yeni() : Kisiler()
        Dim d = GrupDersi()
        d.DataGridView3.CurrentCell = d.DataGridView3(1, 1)
        ' Calling OnCellDoubleClick on row 1 (102) opens Form99. Its TextBox1 sets that student's
        ' fee to 135, so the fees by number become 120 and 135.
        Ortam.Calistir(Sub() Ortam.Olay(d.DataGridView3, "OnCellDoubleClick", New DataGridViewCellEventArgs(1, 1)), Sonra(Of WindowsApplication1.Form99)(Sub(g)
                                                                                                                                                                g.TextBox1.Text = "135"
                                                                                                                                                                Ortam.Tikla(g.Label8)
                                                                                                                                                            End Sub))
        Assert.Equal({TL(120), TL(135)}, Sutun(3, "SELECT Borcu FROM GrupDersOgrenci ORDER BY OgrenciNo"))
        ' Label22 totals the students' fees: 120 + 135 = 255.
        Assert.Equal("Ogrencilerin Odeyecegi Toplam Ucret : " & TL(255) & " TL", d.Label22.Text)
        Yaz(2, "INSERT INTO Derslikler VALUES ('Derslik 2')")
        ' Form102's classroom list is refilled so that the added "Derslik 2" appears at index 1 in
        ' Form115.
        Ortam.Forms.Form102.DerslikDoldur()
        Ortam.Calistir(Sub() Ortam.Tikla(d.Label31), Sonra(Of WindowsApplication1.Form115)(Sub(g)
                                                                                                   g.ComboBox1.SelectedIndex = 1
                                                                                                   Ortam.Tikla(g.Label19)
                                                                                               End Sub))
        Assert.Equal("Derslik 2", d.Label31.Text)
        ' Every student's GrupDers row moves to the new classroom.
        Assert.Equal(0L, Sayi(3, "SELECT COUNT(*) FROM GrupDers WHERE derslik <> 'Derslik 2'"))
    End Sub

    <Fact>
    Public Sub GrupDersiSilinirSonOgrenciCikarilamaz()
        Ortam.Yeni() : Kisiler()
        Dim d = GrupDersi()
        ' The first click removes the student in the grid's current row. The second, on row 0,
        ' meets the last student left and is refused.
        Ortam.Calistir(Sub() Ortam.Tikla(d.Label24))
        d.DataGridView3.CurrentCell = d.DataGridView3(1, 0)
        Ortam.Calistir(Sub() Ortam.Tikla(d.Label24))
        Assert.Contains(Ortam.Gorulen, Function(x) x.StartsWith("Derse Kayitli Son Ogrenci Cikarilamaz|"))
        Assert.Equal(1L, Sayi(3, "SELECT COUNT(*) FROM GrupDersOgrenci"))
        ' Label29 deletes the whole lesson and closes the form. The credit is returned, so 101 is
        ' back to 5 and 102 rises from -1 to 0.
        Ortam.Calistir(Sub() Ortam.Tikla(d.Label29))
        Assert.True(d.IsDisposed)
        Assert.Equal(0L, Sayi(3, "SELECT COUNT(*) FROM GrupDers") + Sayi(3, "SELECT COUNT(*) FROM GrupDersOgrenci") + Sayi(3, "SELECT COUNT(*) FROM GrupDersOgretmen"))
        Assert.Equal({"5", "0"}, Sutun(3, "SELECT GrupHakki FROM Ogrenciler WHERE OgrenciNo IN ('101', '102') ORDER BY OgrenciNo"))
    End Sub

    <Fact>
    Public Sub OgretmenSatiriOlmayanGrupDersiAcilirVeKapanir()
        Ortam.Yeni() : Kisiler()
        Dim d = GrupDersi()
        d.Dispose()
        ' The lesson's teacher row is missing (as Form100's load allows): it opens from the student's
        ' timetable with its students, and closes without asking about a topic or a fee.
        Yaz(3, "DELETE FROM GrupDersOgretmen")
        Dim f = Program()
        Dim Acilan As WindowsApplication1.Form100 = Nothing
        ' Cleared so that only the messages from this opening are compared.
        Ortam.Gorulen.Clear()
        Ortam.Calistir(Sub() Ortam.CiftTikla(f.DataGridView1, 0, 1), Sonra(Of WindowsApplication1.Form100)(Sub(g)
                                                                                                                  Acilan = g
                                                                                                                  Assert.Equal("Derse Kayitli Ogrenci Sayisi : 2", g.Label221.Text)
                                                                                                                  Ortam.Tikla(g.Kapat)
                                                                                                              End Sub))
        ' Only Form100's title was recorded: closing it raised no message box.
        Assert.Equal({"Grup Ders Bilgileri|"}, Ortam.Gorulen)
        Assert.True(Acilan.IsDisposed)
    End Sub

    <Fact>
    Public Sub GrupHaftasiKopyalanirHakkiBitenOgrenciCikarilir()
        Ortam.Yeni() : Kisiler()
        Dim d = GrupDersi()
        d.Dispose()
        Dim f = Ortam.Forms.Form102
        ' A second lesson on Tuesday, whose teacher already has another group's lesson a week later: that row is
        ' painted and can't be ticked; Monday's is copied, without 102, who has no credit left.
        Ortam.Calistir(Sub() Ortam.CiftTikla(f.DataGridView1, 1, 1))
        ' The Tuesday of the week after next is next Monday (8 minus weekday days away) plus 8
        ' days.
        Dim Sali = Format(Today.AddDays(16 - Weekday(Today, FirstDayOfWeek.Monday)), "yyyy-MM-dd") & " 00:00:00"
        ' T1 already teaches group X at 10:00 on the Tuesday that the copy would land on. That
        ' makes Form104's row 1 the clash row.
        Yaz(3, "INSERT INTO GrupDersOgretmen VALUES ('Z', '" & Sali & "', '10:00', 2, 'Fizik', 'Grup X', 'X', '" & TL(300) & "', 'T1', 'Mehmet', 'Oz', '')")
        ' Lessons copied on earlier days, whose codes were the first lesson's "1" & hour & minute & second
        ' (those of the coming half minute): the new copy's code must be none of them.
        Yaz(3, String.Join(";", Enumerable.Range(0, 30).Select(Function(k) Now.AddSeconds(k)).Select(Function(t) "INSERT INTO GrupDersOgretmen VALUES ('1" & t.Hour & t.Minute & t.Second & "', '2025-01-06 00:00:00', '10:00', 2, 'Fizik', 'Grup X', 'X', '" & TL(300) & "', 'T1', 'Mehmet', 'Oz', '')")))
        ' Form104 tries to tick the painted row 1, then copies with Label8. The clash message and
        ' the success message are both expected, and Secim drops 102 when Form103 asks about him.
        Ortam.Calistir(Sub() Ortam.Tikla(f.Label5),
                       Sonra(Of WindowsApplication1.Form104)(Sub(g)
                                                                ' Row 1 (Tuesday) starts unticked.
                                                                Assert.Equal(False, g.DGV1(0, 1).Value)
                                                                Assert.Equal(Color.FromArgb(73, 112, 163), g.DGV1(1, 1).Style.BackColor)
                                                                g.DGV1.CurrentCell = g.DGV1(1, 1)
                                                                ' Ortam.Olay calls the grid's OnCellClick with row
                                                                ' 1, so Form104's own click handling runs and
                                                                ' refuses the tick.
                                                                Ortam.Olay(g.DGV1, "OnCellClick", New DataGridViewCellEventArgs(1, 1))
                                                                Ortam.Tikla(g.Label8)
                                                            End Sub),
                       AddressOf Ortam.Kapat, AddressOf Ortam.Kapat,
                       Sub(g) Secim(CType(g, WindowsApplication1.Form103)))
        Assert.Contains(Ortam.Gorulen, Function(x) x.StartsWith("Ogretmenin Baska Grup Dersi Var|"))
        Assert.Contains(Ortam.Gorulen, Function(x) x.StartsWith("Ders Kopyalama Basarili|"))
        ' The Monday of the week after next, where Monday's lesson is copied to.
        Dim Yeni = Format(Today.AddDays(15 - Weekday(Today, FirstDayOfWeek.Monday)), "yyyy-MM-dd") & " 00:00:00"
        Assert.Equal({"101"}, Sutun(3, "SELECT OgrenciNo FROM GrupDersOgrenci WHERE Tarih = '" & Yeni & "'"))
        Assert.Equal({"101"}, Sutun(3, "SELECT OgrenciNo FROM GrupDers WHERE Tarih = '" & Yeni & "' AND derslik = 'Derslik 1'"))
        Assert.Equal(TL(300), Ortam.Deger(3, "SELECT Alacagi FROM GrupDersOgretmen WHERE Tarih = '" & Yeni & "'"))
        ' The copy's DersKodu is shared with no other row, so none of the 30 codes inserted above
        ' collided with it.
        Assert.Equal(1L, Sayi(3, "SELECT COUNT(*) FROM GrupDersOgretmen WHERE DersKodu = (SELECT DersKodu FROM GrupDersOgretmen WHERE Tarih = '" & Yeni & "')"))
        ' No Tuesday lesson was copied: only group X's row is on that day.
        Assert.Equal(0L, Sayi(3, "SELECT COUNT(*) FROM GrupDersOgretmen WHERE Tarih = '" & Sali & "' AND GrupKodu <> 'X'"))
        ' 101's 5 is reduced by the Monday lesson, the Tuesday lesson and the copy, leaving 2. 102
        ' reaches -2 from the two lessons and loses nothing more, since the copy drops him.
        Assert.Equal({"2", "-2"}, Sutun(3, "SELECT GrupHakki FROM Ogrenciler WHERE OgrenciNo IN ('101', '102') ORDER BY OgrenciNo"))
    End Sub

    <Fact>
    Public Sub GrupHaftasiKopyalanirkenKopyalananDerslerHakkiAzaltir()
        Ortam.Yeni() : Kisiler()
        Dim d = GrupDersi()
        d.Dispose()
        Dim f = Ortam.Forms.Form102
        ' Monday's and Tuesday's lessons are copied while 101 has one credit left, so Tuesday's copy asks
        ' about 101 as well as 102 (the same Form103 shown again, answered by the same Secim); both are
        ' dropped there.
        Ortam.Calistir(Sub() Ortam.CiftTikla(f.DataGridView1, 1, 1))
        ' Set after both lessons exist, so only the copies draw on this single credit.
        Yaz(3, "UPDATE Ogrenciler SET GrupHakki = 1 WHERE OgrenciNo = '101'")
        Ortam.Calistir(Sub() Ortam.Tikla(f.Label5),
                       Sonra(Of WindowsApplication1.Form104)(Sub(g) Ortam.Tikla(g.Label8)),
                       AddressOf Ortam.Kapat,
                       Sub(g) Secim(CType(g, WindowsApplication1.Form103)))
        Assert.Contains(Ortam.Gorulen, Function(x) x.StartsWith("Ders Kopyalama Basarili|"))
        ' Monday's copy keeps 101. The Tuesday copy, later than that Monday, is expected to hold
        ' no students, and the dates compare as text.
        Dim Pazartesi = Format(Today.AddDays(15 - Weekday(Today, FirstDayOfWeek.Monday)), "yyyy-MM-dd") & " 00:00:00"
        Assert.Equal({"101"}, Sutun(3, "SELECT OgrenciNo FROM GrupDersOgrenci WHERE Tarih = '" & Pazartesi & "'"))
        Assert.Equal(0L, Sayi(3, "SELECT COUNT(*) FROM GrupDersOgrenci WHERE Tarih > '" & Pazartesi & "'"))
        ' 101's single credit is used by the Monday copy, leaving 0.
        Assert.Equal("0", Sutun(3, "SELECT GrupHakki FROM Ogrenciler WHERE OgrenciNo = '101'")(0))
    End Sub
End Class
