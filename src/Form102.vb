''' <summary>
''' The group timetable: the week of the group chosen in ComboBox1 (its code in Label218), one
''' column per day and one row per lesson hour, each lesson cell's Tag holding its lesson code. A
''' double-click on a lesson opens Form100; on a free hour it writes a group lesson with the teacher
''' of ComboBox2 for every student of the group. Label5 copies the week to the next (Form104).
''' </summary>
Public Class Form102
    Dim NewPoint As Point
    ''' <summary>
    ''' Drag offset of the cursor from the form's corner, set on a title-bar mouse-down and
    ''' subtracted on each move.
    ''' </summary>
    Dim X, Y As Integer

    ''' <summary>
    ''' Same chrome layout as the lesson menu: title pieces, close button and date footer are placed
    ''' from the current width and height.
    ''' </summary>
    Function Giydir()
        Baslik_Sol.Left = 2
        Baslik_Sol.Top = 2
        Baslik_Orta.Left = 42
        Baslik_Orta.Top = 2
        Baslik_Orta.Width = Me.Width - 145
        Baslik_Sag.Left = Baslik_Orta.Width + 42
        Baslik_Sag.Top = 2
        Kapat.Top = 6
        Kapat.Left = Me.Width - 40
        Zaman.Parent = Alt_Sol
        Zaman.Top = 4
        Zaman.Left = 1
        Zaman.Text = Today.Date.ToLongDateString
        Basligimiz.Parent = Baslik_Orta
        Basligimiz.Left = 3
        Basligimiz.Top = 3
        Alt_Sol.Top = Me.Height - 25
        Alt_Sol.Left = 2
        Return 1
    End Function

    Private Sub Kapat_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Kapat.MouseEnter
        Kapat.Image = My.Resources.PencereButonKapatAktif2
    End Sub

    Private Sub Kapat_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Kapat.MouseLeave
        Kapat.Image = My.Resources.PencereButonKapatPasif
    End Sub

    Private Sub Kapat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Kapat.Click
        Me.Dispose()
    End Sub

    Private Sub Baslik_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseDown, Baslik_Orta.MouseDown, Baslik_Sag.MouseDown
        X = MousePosition.X - Location.X
        Y = MousePosition.Y - Location.Y
    End Sub

    Private Sub Baslik_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseMove, Baslik_Orta.MouseMove, Baslik_Sag.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            NewPoint = MousePosition
            NewPoint.X -= X
            NewPoint.Y -= Y
            Location = NewPoint
        End If
    End Sub

    Private Sub Form102_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint
        e.Graphics.DrawRectangle(Pens.Gray, 0, 0, Me.Width - 1, Me.Height - 1)
        e.Graphics.DrawRectangle(Pens.Gray, 1, 1, Me.Width - 3, Me.Height - 3)
    End Sub
    ''' <summary>
    ''' Monday of the week on show; the grid headers, the weekly lesson query, new lesson dates and
    ''' the copy target (plus seven days) all count from it.
    ''' </summary>
    Dim HaftaBasi As Date
    ''' <summary>
    ''' Day names indexed by grid column, 0 being Monday, matching the Monday-first week used for
    ''' HaftaBasi.
    ''' </summary>
    Dim Gunler() As String = {"Pazartesi", "Sali", "Carsamba", "Persembe", "Cuma", "Cumartesi", "Pazar"}

    Public Sub New()
        InitializeComponent()
        ' Form100 opened from Form1 copies the rooms from this default instance without showing it.
        DerslikDoldur()
    End Sub

    Public Function DerslikDoldur()
        ' Each room's first column, trimmed, becomes a ComboBox3 item; the first is preselected
        ' and its text is stored as the room of every student row of a new group lesson.
        DersliklerTableAdapter1.Fill(Database2DataSet.Derslikler)
        ComboBox3.Items.Clear()
        For Each Satir As DataRow In Database2DataSet.Derslikler.Rows
            ComboBox3.Items.Add(Trim(Satir(0)))
        Next
        If ComboBox3.Items.Count > 0 Then ComboBox3.SelectedIndex = 0
        Return 1
    End Function

    ''' <summary>
    ''' Order matters: Saatler and HaftaBasi must be ready before any grid fill. Selecting ComboBox2
    ''' before ComboBox1 lets the group's change handler look up a fee with a teacher already
    ''' chosen. That same handler sets Label218 and draws the first week.
    ''' </summary>
    Private Sub Form102_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Giydir()
        SaatlerTableAdapter1.Fill(Database3DataSet.Saatler)
        ' Weekday with Monday first gives 1 to 7; on a Thursday it is 4, so AddDays(-3) lands on
        ' that week's Monday.
        HaftaBasi = Today.AddDays(1 - Weekday(Today, FirstDayOfWeek.Monday))
        DateTimePicker1.Value = Today
        OgretmenlerTableAdapter1.Fill(Database3DataSet.Ogretmenler)
        ComboBox2.Items.Clear()
        For Each Satir As DataRow In Database3DataSet.Ogretmenler.Rows
            ComboBox2.Items.Add(Trim(Satir("OgretmenKodu")) & " - " & Trim(Satir("Adi")) & " " & Trim(Satir("Soyadi")))
        Next
        GruplarTableAdapter1.Fill(Database3DataSet.Gruplar)
        ComboBox1.Items.Clear()
        For Each Satir As DataRow In Database3DataSet.Gruplar.Rows
            ComboBox1.Items.Add(Trim(Satir("GrupKodu")) & " - " & Trim(Satir("GrupAdi")))
        Next
        If ComboBox2.Items.Count > 0 Then ComboBox2.SelectedIndex = 0
        If ComboBox1.Items.Count > 0 Then ComboBox1.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Saatler row 0 holds the weekday lesson times and row 1 the weekend ones, so columns 5 and 6
    ''' (Saturday, Sunday) read row 1; column "Ders" &amp; h gives hour h. With fewer than two rows
    ''' every time is empty.
    ''' </summary>
    Function SaatBul(ByVal d As Integer, ByVal h As Integer) As String
        If Database3DataSet.Saatler.Rows.Count < 2 Then Return ""
        If d < 5 Then Return Trim(Database3DataSet.Saatler.Rows(0)("Ders" & h)) Else Return Trim(Database3DataSet.Saatler.Rows(1)("Ders" & h))
    End Function

    Function GrupAdi() As String
        If ComboBox1.SelectedIndex < 0 Then Return ""
        ' Items read "code - name"; starting at the code length plus 4 skips the code and the " -
        ' ". For "G12 - Ileri" that is position 7, giving "Ileri". Label218 must already hold the
        ' selected item's code.
        Return Trim(Mid(ComboBox1.Text, Len(Trim(Label218.Text)) + 4))
    End Function

    ''' <summary>
    ''' Refills the week of the group in Label218; with no group chosen (a default instance that was
    ''' never shown) there is nothing to fill.
    ''' </summary>
    Public Function TabloDoldur()
        If Trim(Label218.Text) = "" Or Database3DataSet.Saatler.Rows.Count = 0 Then Return 0
        DataGridView1.Rows.Clear()
        DataGridView1.Columns.Clear()
        DataGridView1.RowHeadersVisible = True
        DataGridView1.RowHeadersWidth = 60
        DataGridView1.DefaultCellStyle.WrapMode = DataGridViewTriState.True
        ' One column per day, headed by day name and dd.MM date; the grid width less 63 (row
        ' headers and border) is split by integer division, so 760 gives 99 per column.
        For d = 0 To 6
            DataGridView1.Columns.Add("Gun" & d, Gunler(d) & " " & Format(HaftaBasi.AddDays(d), "dd.MM"))
            DataGridView1.Columns(d).Width = (DataGridView1.Width - 63) \ 7
            DataGridView1.Columns(d).SortMode = DataGridViewColumnSortMode.NotSortable
            DataGridView1.Columns(d).ReadOnly = True
        Next
        ' DersSayisi in Saatler row 0 sets the number of hour rows. Each cell starts with its
        ' lesson time and an empty Tag, and the empty Tag is what marks a free hour for the
        ' double-click handler.
        For h As Integer = 1 To CInt(Val(Database3DataSet.Saatler.Rows(0)("DersSayisi")))
            DataGridView1.Rows.Add()
            DataGridView1.Rows(h - 1).HeaderCell.Value = h & ". Ders"
            DataGridView1.Rows(h - 1).Height = 44
            For d = 0 To 6
                DataGridView1(d, h - 1).Value = SaatBul(d, h)
                DataGridView1(d, h - 1).Tag = ""
            Next
        Next
        ' Lessons of this group from Monday to Sunday. Each goes to the column given by its day
        ' offset and the row given by its DersNo; rows outside the grid are skipped. The cell
        ' shows time, subject and teacher, turns orange and keeps the lesson code in its Tag.
        GrupDersOgretmenTableAdapter1.IkiTarihArasiGrupDersleri(Database3DataSet.GrupDersOgretmen, HaftaBasi, HaftaBasi.AddDays(6), Trim(Label218.Text))
        For Each Satir As DataRow In Database3DataSet.GrupDersOgretmen.Rows
            Dim d As Integer = DateDiff(DateInterval.Day, HaftaBasi, CDate(Satir("Tarih")).Date)
            Dim h As Integer = Satir("DersNo")
            If d >= 0 And d <= 6 And h >= 1 And h <= DataGridView1.Rows.Count Then
                DataGridView1(d, h - 1).Value = SaatBul(d, h) & vbCrLf & Trim(Satir("DersAdi")) & " (" & Trim(Satir("OgretmenAd")) & " " & Trim(Satir("OgretmenSoyad")) & ")"
                DataGridView1(d, h - 1).Tag = Trim(Satir("DersKodu"))
                DataGridView1(d, h - 1).Style.BackColor = Color.FromArgb(255, 200, 140)
            End If
        Next
        DataGridView1.ClearSelection()
        Return 1
    End Function

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        If ComboBox1.SelectedIndex < 0 Then Exit Sub
        ' Label218 must hold the new code before UcretGetir and TabloDoldur, because both read it.
        Label218.Text = Trim(Split(ComboBox1.Text, " - ")(0))
        UcretGetir()
        TabloDoldur()
    End Sub

    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged
        UcretGetir()
    End Sub

    ''' <summary>
    ''' The teacher fee remembered for this group, teacher and subject (Form100's "Onay Alma").
    ''' </summary>
    Function UcretGetir()
        ' The teacher code is the text before " - " in ComboBox2; the teacher row supplies the
        ' branch used as the subject. Only the integer part of a remembered fee is shown. With no
        ' match TextBox1 keeps whatever it held before.
        If ComboBox1.SelectedIndex < 0 Or ComboBox2.SelectedIndex < 0 Then Return 0
        OgretmenlerTableAdapter1.FillBy(Database3DataSet.Ogretmenler, Trim(Split(ComboBox2.Text, " - ")(0)))
        If Database3DataSet.Ogretmenler.Rows.Count = 0 Then Return 0
        UcretHatirlaGrupOgretmenTableAdapter1.EslesmeBul2(Database1DataSet.UcretHatirlaGrupOgretmen, Trim(Label218.Text), Trim(Database3DataSet.Ogretmenler.Rows(0)("OgretmenKodu")), Trim(Database3DataSet.Ogretmenler.Rows(0)("Bransi").ToString))
        If Database1DataSet.UcretHatirlaGrupOgretmen.Rows.Count > 0 Then TextBox1.Text = Int(CDec(Trim(Database1DataSet.UcretHatirlaGrupOgretmen.Rows(0)("Ucret"))))
        Return 1
    End Function

    Private Sub DateTimePicker1_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DateTimePicker1.ValueChanged
        ' Any date in a week selects that whole week, re-anchored to its Monday.
        HaftaBasi = DateTimePicker1.Value.Date.AddDays(1 - Weekday(DateTimePicker1.Value, FirstDayOfWeek.Monday))
        TabloDoldur()
    End Sub

    Private Sub TextBox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox1.KeyPress, TextBox2.KeyPress
        ' Only digit keys (48 to 57) and backspace (8) reach the fee boxes; every other key is
        ' swallowed.
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 8 Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub DataGridView1_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellDoubleClick
        ' Header clicks give index -1 and are ignored. A cell with a lesson code opens that lesson
        ' in Form100, then the grid is refilled so changes made there show. A free cell writes a
        ' new lesson instead.
        If e.RowIndex < 0 Or e.ColumnIndex < 0 Then Exit Sub
        If Trim(DataGridView1(e.ColumnIndex, e.RowIndex).Tag) <> "" Then
            Form100.DersKodumuz = Trim(DataGridView1(e.ColumnIndex, e.RowIndex).Tag)
            Form100.Label20.Text = "Form102"
            Form100.ShowDialog()
            TabloDoldur()
        Else
            ' Row indexes are zero-based; GrupDersYaz adds one to get the lesson number.
            GrupDersYaz(e.ColumnIndex, e.RowIndex)
        End If
    End Sub

    ''' <summary>
    ''' Writes a group lesson on day d, hour h + 1 for every student of the group, with the rows
    ''' Form104 writes when it copies one.
    ''' </summary>
    Function GrupDersYaz(ByVal d As Integer, ByVal h As Integer)
        ' Users other than "Yonetici" may write lessons only when YetkiBul(1) leaves at least one
        ' row in Form5's permission grid.
        If Trim(Form5.Kullanici) <> "Yonetici" Then
            Form5.YetkiBul(1)
            If Form5.YetkilerDataGridView.Rows.Count = 0 Then
                MsgBox("          Ders Olusturma Yetkiniz Yoktur.", , "Yetki Kisitlamasi")
                Return 0
            End If
        End If
        If ComboBox1.SelectedIndex < 0 Or ComboBox2.SelectedIndex < 0 Then
            MsgBox("          Ders Yazmak Icin Once Grubu ve Ogretmeni Seciniz.", , "Eksik Bilgi")
            Return 0
        End If
        Dim Tarih As Date = HaftaBasi.AddDays(d)
        Dim DersNo As Integer = h + 1
        Dim Saat As String = SaatBul(d, DersNo)
        Dim GrupKodu As String = Trim(Label218.Text)
        OgretmenlerTableAdapter1.FillBy(Database3DataSet.Ogretmenler, Trim(Split(ComboBox2.Text, " - ")(0)))
        Dim OgrtKod As String = Trim(Database3DataSet.Ogretmenler.Rows(0)("OgretmenKodu"))
        Dim OgrtAd As String = Trim(Database3DataSet.Ogretmenler.Rows(0)("Adi"))
        Dim OgrtSoyad As String = Trim(Database3DataSet.Ogretmenler.Rows(0)("Soyadi"))
        Dim DersAdi As String = Trim(Database3DataSet.Ogretmenler.Rows(0)("Bransi").ToString)

        ' The teacher is busy if any 1-1 lesson or any group lesson exists for that date and
        ' lesson number; either one stops the write.
        DerslerTableAdapter1.DersCakismakontrolOgrtmn(Database3DataSet.Dersler, Tarih, DersNo, OgrtKod)
        GrupDersOgretmenTableAdapter1.OgretmeninBirGrupDersi(Database3DataSet.GrupDersOgretmen, Tarih, DersNo, OgrtKod)
        If Database3DataSet.Dersler.Rows.Count > 0 Or Database3DataSet.GrupDersOgretmen.Rows.Count > 0 Then
            MsgBox("          " & OgrtAd & " " & OgrtSoyad & " Adli Ogretmenin " & Format(Tarih, "Short Date") & " Gunu Saat " & Saat & " Icin Baska Bir Dersi Vardir.", , "Ogretmenin Dersi Var")
            Return 0
        End If

        GrupAtamaTableAdapter1.GrupKodunaGoreBul(Database3DataSet.GrupAtama, GrupKodu)
        If Database3DataSet.GrupAtama.Rows.Count = 0 Then
            MsgBox("          Grupta Kayitli Ogrenci Yok. Ogrenci Gruplarini Ana Sayfadan Duzenleyebilirsiniz.", , "Grup Bos")
            Return 0
        End If
        ' Students are gathered into a list first, so the checks and the later writes run over the
        ' same set of students.
        Dim Ogrenciler As New List(Of String())
        For Each Satir As DataRow In Database3DataSet.GrupAtama.Rows
            Ogrenciler.Add(New String() {Trim(Satir("OgrenciNo")), Trim(Satir("OgrenciAdi")), Trim(Satir("OgrenciSoyadi"))})
        Next
        ' All checks finish before anything is written. The first student with a clashing 1-1 or
        ' group lesson aborts the whole lesson. A student with less than one group credit (an
        ' empty value counts as 0) needs a Yes, and a No cancels everything.
        For Each Ogr In Ogrenciler
            DerslerTableAdapter1.DersCakismasiKontrol(Database3DataSet.Dersler, Tarih, Ogr(0), DersNo)
            GrupDersTableAdapter1.Cakisma(Database3DataSet.GrupDers, Tarih, Ogr(0), DersNo)
            If Database3DataSet.Dersler.Rows.Count > 0 Or Database3DataSet.GrupDers.Rows.Count > 0 Then
                MsgBox("          " & Ogr(1) & " " & Ogr(2) & " Adli Ogrencinin " & Format(Tarih, "Short Date") & " Gunu Saat " & Saat & " Icin Baska Bir Dersi Vardir. Ogrenci Ayni Tarih ve Saatte Iki Farkli Derse Katilamaz.", , "Ogrencinin Dersi Var")
                Return 0
            End If
            OgrencilerTableAdapter1.FillBy(Database3DataSet.Ogrenciler, Ogr(0))
            If Database3DataSet.Ogrenciler.Rows.Count > 0 AndAlso Val(Database3DataSet.Ogrenciler.Rows(0)("GrupHakki").ToString) < 1 Then
                If MsgBox("          " & Ogr(1) & " " & Ogr(2) & " Adli Ogrencinin Grup Ders Hakki Kalmamistir. Yine de Derse Yazilsin mi? (Kalan Hakki Negatife Duser)", MsgBoxStyle.YesNo, "Ogrencinin Ders Hakki Dolmus.!") = MsgBoxResult.No Then Return 0
            End If
        Next
        ' Final confirmation; a No leaves the database untouched.
        If MsgBox("          " & GrupAdi() & " Grubuna " & Format(Tarih, "Short Date") & " Gunu Saat " & Saat & " Icin " & OgrtAd & " " & OgrtSoyad & " Ile " & DersAdi & " Grup Dersi Yazilacaktir. Onayliyor musunuz?", MsgBoxStyle.YesNo, "Grup Ders Yazma Onayi") = MsgBoxResult.No Then Return 0

        ' Day, month, two-digit year, hour, minute, second and milliseconds form a 15-digit code.
        ' This same code is shared by every student row, the teacher row and the grid Tag of this
        ' lesson.
        Dim DersKodu As String = Format(Now, "ddMMyyHHmmssfff")
        Dim Zaman As String = Format(Now, "HH:mm")
        ' The teacher fee comes from TextBox1; Val of an empty box gives 0.
        Dim OgrtUcret As Decimal = Val(Trim(TextBox1.Text))
        For Each Ogr In Ogrenciler
            ' Each student's fee defaults to TextBox2 and is replaced by the fee remembered for
            ' that student, teacher and subject.
            Dim OgrUcret As Decimal = Val(Trim(TextBox2.Text))
            UcretHatirlaGrupTableAdapter1.UcretBul2(Database1DataSet.UcretHatirlaGrup, Ogr(0), OgrtKod, DersAdi)
            If Database1DataSet.UcretHatirlaGrup.Rows.Count > 0 Then OgrUcret = CDec(Trim(Database1DataSet.UcretHatirlaGrup.Rows(0)("Ucret")))
            GrupDersTableAdapter1.Insert(DersKodu, Tarih, Saat, DersNo, DersAdi, Ogr(0), Ogr(1), Ogr(2), OgrtKod, OgrtAd, OgrtSoyad, GrupAdi(), GrupKodu, "", "GELDI", Trim(ComboBox3.Text))
            ' A count of -1 takes one group credit from the student, which can go below zero after
            ' a Yes above; GrupDersiSil passes 1 to give it back.
            OgrencilerTableAdapter1.GrupDersVersSil(-1, Ogr(0))
            ' Fees are stored as text in "#,##0.00" form, so 1500 becomes "1,500.00" under a
            ' culture using comma thousands.
            GrupDersOgrenciTableAdapter1.Insert(DersKodu, Tarih, Saat, DersNo, DersAdi, GrupAdi(), GrupKodu, Format(OgrUcret, "#,##0.00"), Ogr(0), Ogr(1), Ogr(2), "", OgrtAd, OgrtKod, OgrtSoyad, "GELDI")
            IslemGecmisiOgrenciYeniTableAdapter.Insert(Ogr(0), Ogr(1), Ogr(2), "Ders Olusturma", Format(Today.Date, "Short Date"), Zaman, "GRUP DERS YAZILDI. (Grup: " & GrupAdi() & ", Tarih: " & Format(Tarih, "Short date") & ", Saat: " & Saat & ", Ogretmen: " & OgrtAd & " " & OgrtSoyad & ")", Trim(Form5.Kullanici))
        Next
        ' The teacher gets one row per lesson, written after the student loop, however many
        ' students the group has.
        GrupDersOgretmenTableAdapter1.Insert(DersKodu, Tarih, Saat, DersNo, DersAdi, GrupAdi(), GrupKodu, Format(OgrtUcret, "#,##0.00"), OgrtAd, OgrtKod, OgrtSoyad, "")
        IslemGecmisiOgretmenYeniTableAdapter.Insert(OgrtKod, OgrtAd, OgrtSoyad, "Ders Olusturma", Format(Today.Date, "Short Date"), Zaman, "GRUP DERS YAZILDI. (Grup: " & GrupAdi() & ", Tarih: " & Format(Tarih, "Short date") & ", Saat: " & Saat & ")", Trim(Form5.Kullanici))
        TabloDoldur()
        Return 1
    End Function

    ''' <summary>
    ''' Deletes one student's 1-1 lesson (all three tables, both counters and a history row), as
    ''' Form3 does, when Form104 puts a copied group lesson in its place.
    ''' </summary>
    Public Function BireBirDersSil(ByVal Tarih As String, ByVal OgrenciNo As String, ByVal OgretmenNo As String, ByVal DersNo As Integer, ByVal OgrenciAdi As String, ByVal OgrenciSoyadi As String)
        ' Tarih arrives as text and is parsed by CDate for each delete, so it must be a date the
        ' current culture reads; the history row quotes it unchanged.
        DerslerTableAdapter1.DerslerTablosundanDersiTemizle(CDate(Tarih), OgrenciNo, OgretmenNo, DersNo)
        MuhDersOgrenciTableAdapter1.DersSilme(CDate(Tarih), OgrenciNo, OgretmenNo, DersNo)
        MuhDersOgretmenTableAdapter1.DersSilme(CDate(Tarih), OgrenciNo, OgretmenNo, DersNo)
        OgretmenlerTableAdapter1.QueryOgretmendenDersSil(OgretmenNo)
        OgrencilerTableAdapter1.QueryOgrenciyiDerstenSil(OgrenciNo)
        IslemGecmisiOgrenciYeniTableAdapter.Insert(OgrenciNo, OgrenciAdi, OgrenciSoyadi, "Silme", Format(Today.Date, "Short Date"), Format(Now, "HH:mm"), "1-1 DERS SILME (GRUP DERSI YERINE. DERS TARIHI: " & Tarih & ". DERS NO: " & DersNo & ")", Trim(Form5.Kullanici))
        Return 1
    End Function

    ''' <summary>
    ''' Takes one student out of a group lesson and gives the group lesson credit back, as Form100's
    ''' "Cikar" does.
    ''' </summary>
    Public Function GrupDersiSil(ByVal OgrenciNo As String, ByVal DersKodu As String, ByVal OgrenciAdi As String, ByVal OgrenciSoyadi As String)
        ' Only this student's rows under DersKodu are removed; the lesson's teacher row stays for
        ' the rest of the group.
        GrupDersTableAdapter1.BirOgrencininDersiniSil(DersKodu, OgrenciNo)
        GrupDersOgrenciTableAdapter1.OgrencininDersiniSil(DersKodu, OgrenciNo)
        OgrencilerTableAdapter1.GrupDersVersSil(1, OgrenciNo)
        IslemGecmisiOgrenciYeniTableAdapter.Insert(OgrenciNo, OgrenciAdi, OgrenciSoyadi, "Silme", Format(Today.Date, "Short Date"), Format(Now, "HH:mm"), "GRUP DERSTEN SILME (BASKA GRUP DERSI YERINE. DERS KODU: " & DersKodu & ")", Trim(Form5.Kullanici))
        Return 1
    End Function

    ''' <summary>
    ''' Opens Form104 with this week's lessons of the group; it copies the ticked ones a week ahead.
    ''' </summary>
    Private Sub Label5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label5.Click
        ' Same permission rule as writing a lesson: "Yonetici", or at least one row from
        ' YetkiBul(1).
        If Trim(Form5.Kullanici) <> "Yonetici" Then
            Form5.YetkiBul(1)
            If Form5.YetkilerDataGridView.Rows.Count = 0 Then
                MsgBox("          Ders Olusturma Yetkiniz Yoktur.", , "Yetki Kisitlamasi")
                Exit Sub
            End If
        End If
        If Trim(Label218.Text) = "" Then Exit Sub
        ' The week is queried again rather than read from the grid, so the copy list holds the
        ' stored fields: code, lesson number, topic, fee and teacher code.
        GrupDersOgretmenTableAdapter1.IkiTarihArasiGrupDersleri(Database3DataSet.GrupDersOgretmen, HaftaBasi, HaftaBasi.AddDays(6), Trim(Label218.Text))
        If Database3DataSet.GrupDersOgretmen.Rows.Count = 0 Then
            MsgBox("          Grubun Bu Hafta Kopyalanacak Dersi Yok.", , "Kopyalanacak Ders Yok")
            Exit Sub
        End If
        Form104.DGV1.Rows.Clear()
        For Each Satir As DataRow In Database3DataSet.GrupDersOgretmen.Rows
            ' The leading True ticks every lesson for copying by default.
            Form104.DGV1.Rows.Add(True, Trim(Satir("DersAdi")), Format(CDate(Satir("Tarih")), "Short date"), Trim(Satir("Saat")), Trim(Satir("OgretmenAd")), Trim(Satir("OgretmenSoyad")), Trim(Satir("DersKodu")), Satir("DersNo"), Trim(Satir("Konu").ToString), Trim(Satir("Alacagi")), Trim(Satir("OgretmenKodu")))
        Next
        Form104.Label1.Text = GrupAdi()
        Form104.Label3.Text = Format(HaftaBasi, "Short date")
        ' Form104 gets the source week's Monday and the target Monday seven days later as text.
        Form104.Label5.Text = Format(HaftaBasi.AddDays(7), "Short date")
        Form104.ShowDialog()
        ' Refilled after the dialog closes so the grid matches the database.
        TabloDoldur()
    End Sub

    Private Sub Label5_MouseEnter(sender As Object, e As EventArgs) Handles Label5.MouseEnter
        ' Hover highlight for the copy label; MouseLeave restores the light gray background.
        Label5.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label5_MouseLeave(sender As Object, e As EventArgs) Handles Label5.MouseLeave
        Label5.BackColor = Color.FromArgb(242, 242, 242)
    End Sub
End Class
