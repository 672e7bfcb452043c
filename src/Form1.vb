''' <summary>
''' The 1-1 timetable: the chosen student's week (DataGridView1) and the chosen teacher's week
''' (DataGridView), one column per day and one row per lesson hour of Saatler. A cell's Tag tells
''' what it holds: "" free, "K" closed (DersKapatma/DersKapatmaOgr), "B:teacher" a 1-1 lesson,
''' "G:code" a group lesson. A click selects the cell's date and hour; a double-click opens
''' YeniDersYazForm on a free hour, Form3 on a 1-1 lesson and Form100 on a group lesson.
''' </summary>
Public Class Form1
    ''' <summary>
    ''' Drag state: X and Y hold the cursor's offset from the form's top-left corner, recorded on
    ''' mouse-down.
    ''' </summary>
    Dim NewPoint As Point
    Dim X, Y As Integer

    ''' <summary>
    ''' Places the header pieces, close button and footer relative to the form's current size, so it
    ''' must run after the size is final; Load calls it first. For example, Width 800 gives
    ''' Baslik_Orta a width of 655, Baslik_Sag at 697 and Kapat at 760. Like the other Functions
    ''' here it returns 1, which callers ignore.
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
        ' Set once at load and not refreshed afterwards.
        Zaman.Text = Today.Date.ToLongDateString
        Basligimiz.Parent = Baslik_Orta
        Basligimiz.Left = 3
        Basligimiz.Top = 3
        ' Keeps the footer 25 pixels above the bottom edge.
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
        ' Dispose closes the form and releases its controls.
        Me.Dispose()
    End Sub

    Private Sub Baslik_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseDown, Baslik_Orta.MouseDown, Baslik_Sag.MouseDown
        ' Stores where the cursor sits inside the form, so the following drag keeps that offset.
        X = MousePosition.X - Location.X
        Y = MousePosition.Y - Location.Y
    End Sub

    Private Sub Baslik_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseMove, Baslik_Orta.MouseMove, Baslik_Sag.MouseMove
        ' Only a left-button drag moves the form. For example, a mouse-down at (500,300) with the
        ' form at (400,250) stores (100,50); the cursor at (520,310) then puts the form at
        ' (420,260).
        If e.Button = Windows.Forms.MouseButtons.Left Then
            NewPoint = MousePosition
            NewPoint.X -= X
            NewPoint.Y -= Y
            Location = NewPoint
        End If
    End Sub

    Private Sub Form1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint
        ' The two nested rectangles draw a 2-pixel gray frame along the form's edge.
        e.Graphics.DrawRectangle(Pens.Gray, 0, 0, Me.Width - 1, Me.Height - 1)
        e.Graphics.DrawRectangle(Pens.Gray, 1, 1, Me.Width - 3, Me.Height - 3)
    End Sub
    ''' <summary>
    ''' Public state: HucreSec sets the selected date, hour number and lesson time, and the combo
    ''' handlers set the chosen student's and teacher's details.
    ''' </summary>
    Public SeciliTarih As Date
    Public SeciliSaatNo As Integer
    Public SeciliSaat As String
    Public OgrAdi, OgrSoyadi, OgrSinifi As String
    Public OgrCezaBaslangic, OgrCezaBitis As Date
    Public OgretmenKodu, OgretmenAdi, OgretmenSoyadi, OgretmenBransi As String
    ''' <summary>
    ''' The Monday of the shown week; column d is HaftaBasi + d days, and HucreyeYaz maps dates back
    ''' by the same offset.
    ''' </summary>
    Dim HaftaBasi As Date
    ''' <summary>
    ''' Indexed 0..6 from Monday to Sunday, matching the column indexes.
    ''' </summary>
    Dim Gunler() As String = {"Pazartesi", "Sali", "Carsamba", "Persembe", "Cuma", "Cumartesi", "Pazar"}

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Giydir()
        BilgilerTableAdapter1.Fill(Database2DataSet.Bilgiler)
        ' Saatler must be loaded before any grid is built, because TabloyuHazirla and SaatBul read
        ' it.
        SaatlerTableAdapter1.Fill(Database3DataSet.Saatler)
        ' With Monday as first day, Weekday gives 1..7; on a Thursday it is 4, so AddDays(-3)
        ' lands on Monday.
        HaftaBasi = Today.AddDays(1 - Weekday(Today, FirstDayOfWeek.Monday))
        ' Setting the picker can raise ValueChanged, which redraws both grids. No student or
        ' teacher is chosen yet, so both come out with only lesson times.
        DateTimePicker1.Value = Today

        OgrencilerTableAdapter1.Fill(Database3DataSet.Ogrenciler)
        ComboBox1.Items.Clear()
        For Each Satir As DataRow In Database3DataSet.Ogrenciler.Rows
            ' Items read "number - name surname"; the combo handlers split on " - " to get the
            ' number back.
            ComboBox1.Items.Add(Trim(Satir("OgrenciNo")) & " - " & Trim(Satir("Adi")) & " " & Trim(Satir("Soyadi")))
        Next
        OgretmenlerTableAdapter1.Fill(Database3DataSet.Ogretmenler)
        ComboBox2.Items.Clear()
        For Each Satir As DataRow In Database3DataSet.Ogretmenler.Rows
            ComboBox2.Items.Add(Trim(Satir("OgretmenKodu")) & " - " & Trim(Satir("Adi")) & " " & Trim(Satir("Soyadi")))
        Next
        ' Selecting index 0 raises SelectedIndexChanged, so the first student and the first
        ' teacher are shown on opening.
        If ComboBox1.Items.Count > 0 Then ComboBox1.SelectedIndex = 0
        If ComboBox2.Items.Count > 0 Then ComboBox2.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' The lesson time of hour h on day d (0 = Monday): Saatler's first row holds the weekday
    ''' hours, its second row the weekend hours.
    ''' </summary>
    Function SaatBul(ByVal d As Integer, ByVal h As Integer) As String
        ' With fewer than two Saatler rows every cell gets an empty time.
        If Database3DataSet.Saatler.Rows.Count < 2 Then Return ""
        If d < 5 Then Return Trim(Database3DataSet.Saatler.Rows(0)("Ders" & h)) Else Return Trim(Database3DataSet.Saatler.Rows(1)("Ders" & h))
    End Function

    Function TabloyuHazirla(ByVal Tablo As DataGridView)
        Dim SaatSayisi As Integer = 0
        ' The hour count comes from DersSayisi of the first row; no rows or a non-numeric value
        ' give 0 hours and an empty grid.
        If Database3DataSet.Saatler.Rows.Count > 0 Then SaatSayisi = Val(Database3DataSet.Saatler.Rows(0)("DersSayisi"))
        ' The current cell is kept over the refill, as Form3 reads it after asking for one.
        If Tablo.CurrentCell IsNot Nothing Then Tablo.Tag = New Point(Tablo.CurrentCell.ColumnIndex, Tablo.CurrentCell.RowIndex) Else Tablo.Tag = Nothing
        ' Rows and columns are rebuilt on every refresh, which drops all previous Tags and colors.
        Tablo.Rows.Clear()
        Tablo.Columns.Clear()
        Tablo.RowHeadersVisible = True
        Tablo.RowHeadersWidth = 60
        Tablo.AllowUserToResizeRows = False
        Tablo.DefaultCellStyle.WrapMode = DataGridViewTriState.True
        Tablo.SelectionMode = DataGridViewSelectionMode.CellSelect
        Tablo.MultiSelect = False
        For d = 0 To 6
            Tablo.Columns.Add("Gun" & d, Gunler(d) & " " & Format(HaftaBasi.AddDays(d), "dd.MM"))
            ' Row headers take 60 of the width. Integer division gives equal day columns, e.g. 763
            ' − 63 = 700 → 100 each.
            Tablo.Columns(d).Width = (Tablo.Width - 63) \ 7
            Tablo.Columns(d).SortMode = DataGridViewColumnSortMode.NotSortable
            Tablo.Columns(d).ReadOnly = True
        Next
        For h = 1 To SaatSayisi
            Tablo.Rows.Add()
            Tablo.Rows(h - 1).HeaderCell.Value = h & ". Ders"
            Tablo.Rows(h - 1).Height = 44
            For d = 0 To 6
                Tablo(d, h - 1).Value = SaatBul(d, h)
                ' Every cell starts with its lesson time and an empty Tag, meaning free.
                Tablo(d, h - 1).Tag = ""
            Next
        Next
        Return 1
    End Function

    Function HucreyiGeriAl(ByVal Tablo As DataGridView)
        ' The saved cell is reselected only if it still fits, since the new grid can have fewer
        ' hours.
        Tablo.ClearSelection()
        If Tablo.Tag IsNot Nothing Then
            Dim Hucre As Point = Tablo.Tag
            If Hucre.Y < Tablo.Rows.Count And Hucre.X < Tablo.Columns.Count Then Tablo.CurrentCell = Tablo(Hucre.X, Hucre.Y)
        End If
        Return 1
    End Function

    Function HucreyeYaz(ByVal Tablo As DataGridView, ByVal Tarih As Date, ByVal h As Integer, ByVal Tur As String, ByVal Yazi As String, ByVal Renk As Color)
        ' d counts days from HaftaBasi, e.g. the Wednesday of the shown week gives 2. Dates
        ' outside the week, or hours outside 1..row count, write nothing and return 0.
        Dim d As Integer = DateDiff(DateInterval.Day, HaftaBasi, Tarih.Date)
        If d < 0 Or d > 6 Or h < 1 Or h > Tablo.Rows.Count Then Return 0
        ' A second entry of the same kind and code is appended after ", ". A different kind
        ' replaces the whole text with the time plus the new text, so a lesson written after
        ' "KAPALI" hides it and takes over the Tag.
        If Trim(Tablo(d, h - 1).Tag) = Tur Then
            Tablo(d, h - 1).Value = Tablo(d, h - 1).Value & ", " & Yazi
        Else
            Tablo(d, h - 1).Value = SaatBul(d, h) & vbCrLf & Yazi
        End If
        Tablo(d, h - 1).Tag = Tur
        Tablo(d, h - 1).Style.BackColor = Renk
        Return 1
    End Function

    ''' <summary>
    ''' Marks the closed hours of a DersKapatma/DersKapatmaOgr row: the flag of hour h on day d is
    ''' in column h + 20 * d, "k" meaning closed.
    ''' </summary>
    Function KapaliSaatler(ByVal Tablo As DataGridView, ByVal Satir As DataRow)
        For d = 0 To 6
            For h = 1 To Tablo.Rows.Count
                ' Skips columns a shorter row does not have.
                If h + 20 * d < Satir.Table.Columns.Count Then
                    ' Column 0 is the key, so Tuesday (d = 1), hour 3 reads column 23, i.e. m23m;
                    ' only "k" closes a cell.
                    If Trim(Satir(h + 20 * d).ToString) = "k" Then HucreyeYaz(Tablo, HaftaBasi.AddDays(d), h, "K", "KAPALI", Color.Silver)
                End If
            Next
        Next
        Return 1
    End Function

    Public Sub SecilenOgrenciyiTabloyaDoldur()
        TabloyuHazirla(DataGridView1)
        ' With no student number the grid stays free, and only the current cell is restored.
        If Trim(OgrNumara.Text) = "" Then HucreyiGeriAl(DataGridView1) : Exit Sub
        ' The whole table is loaded, and the student's row is found by comparing trimmed column 0.
        DersKapatmaOgrTableAdapter1.Fill(Database3DataSet.DersKapatmaOgr)
        For Each Satir As DataRow In Database3DataSet.DersKapatmaOgr.Rows
            If Trim(Satir(0).ToString) = Trim(OgrNumara.Text) Then KapaliSaatler(DataGridView1, Satir)
        Next
        ' Closed hours, then 1-1 lessons, then group lessons: a later write overrides the Tag of
        ' an earlier one in the same cell.
        DerslerTableAdapter1.IkiTarihArasiOgrenciDersleri(Database3DataSet.Dersler, Trim(OgrNumara.Text), HaftaBasi, HaftaBasi.AddDays(6))
        For Each Satir As DataRow In Database3DataSet.Dersler.Rows
            ' The Tag carries the lesson's teacher number, which HucreAc hands to Form3.
            HucreyeYaz(DataGridView1, Satir("DersTarihi"), Satir("DersNo"), "B:" & Trim(Satir("OgretmenNo")), Trim(Satir("DersinAdi")) & " (" & Trim(Satir("OgretmenAdi")) & " " & Trim(Satir("OgretmenSoyadi")) & ")", Color.FromArgb(176, 226, 176))
        Next
        GrupDersTableAdapter1.IkiTarihArasiOgrenciDersleri(Database3DataSet.GrupDers, HaftaBasi, HaftaBasi.AddDays(6), Trim(OgrNumara.Text))
        For Each Satir As DataRow In Database3DataSet.GrupDers.Rows
            ' The Tag carries the lesson code, which HucreAc hands to Form100.
            HucreyeYaz(DataGridView1, Satir("Tarih"), Satir("DersNo"), "G:" & Trim(Satir("DersKodu")), "GRUP " & Trim(Satir("GrupAdi")) & ": " & Trim(Satir("DersAdi")), Color.FromArgb(255, 200, 140))
        Next
        HucreyiGeriAl(DataGridView1)
    End Sub

    Public Sub SecilenOgretmeniTabloyaDoldur()
        TabloyuHazirla(DataGridView)
        ' OgretmenKodu is Nothing until a teacher is chosen; VB's Trim turns that into "", so this
        ' exit also covers the start-up case.
        If Trim(OgretmenKodu) = "" Then HucreyiGeriAl(DataGridView) : Exit Sub
        DersKapatmaTableAdapter1.Fill(Database3DataSet.DersKapatma)
        For Each Satir As DataRow In Database3DataSet.DersKapatma.Rows
            If Trim(Satir(0).ToString) = Trim(OgretmenKodu) Then KapaliSaatler(DataGridView, Satir)
        Next
        DerslerTableAdapter1.IkiTarihArasiVerilenDersler(Database3DataSet.Dersler, Trim(OgretmenKodu), HaftaBasi, HaftaBasi.AddDays(6))
        For Each Satir As DataRow In Database3DataSet.Dersler.Rows
            ' On the teacher grid the 1-1 Tag uses the chosen teacher's own code.
            HucreyeYaz(DataGridView, Satir("DersTarihi"), Satir("DersNo"), "B:" & Trim(OgretmenKodu), Trim(Satir("OgrenciAdi")) & " " & Trim(Satir("OgrenciSoyadi")), Color.FromArgb(176, 226, 176))
        Next
        GrupDersOgretmenTableAdapter1.IkiTarihArasiOgretmenDersleri(Database3DataSet.GrupDersOgretmen, HaftaBasi, HaftaBasi.AddDays(6), Trim(OgretmenKodu))
        For Each Satir As DataRow In Database3DataSet.GrupDersOgretmen.Rows
            HucreyeYaz(DataGridView, Satir("Tarih"), Satir("DersNo"), "G:" & Trim(Satir("DersKodu")), "GRUP " & Trim(Satir("GrupAdi")) & ": " & Trim(Satir("DersAdi")), Color.FromArgb(255, 200, 140))
        Next
        HucreyiGeriAl(DataGridView)
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        If ComboBox1.SelectedIndex < 0 Then Exit Sub
        ' FillBy replaces Ogrenciler with the rows for that number, and the first row found is
        ' used.
        OgrencilerTableAdapter1.FillBy(Database3DataSet.Ogrenciler, Trim(Split(ComboBox1.Text, " - ")(0)))
        If Database3DataSet.Ogrenciler.Rows.Count = 0 Then Exit Sub
        Dim Satir As DataRow = Database3DataSet.Ogrenciler.Rows(0)
        OgrNumara.Text = Trim(Satir("OgrenciNo"))
        OgrAdi = Trim(Satir("Adi"))
        OgrSoyadi = Trim(Satir("Soyadi"))
        OgrSinifi = Trim(Satir("Sinifi").ToString)
        OgrAdiSoyadi.Text = OgrAdi & " " & OgrSoyadi
        OgrKalanDersHakki.Text = Val(Satir("DersHakki").ToString)
        OgrIleriTarihDersSiniri.Text = Val(Satir("IleriTarihDersSiniri").ToString)
        OdemeTurumuz.Text = Trim(Satir("OdemeTuru").ToString)
        ' An empty or unparsable date falls back to a fixed value.
        If IsDate(Satir("CezaBaslangic").ToString) Then OgrCezaBaslangic = CDate(Satir("CezaBaslangic")) Else OgrCezaBaslangic = #1/1/2010#
        If IsDate(Satir("CezaBitis").ToString) Then OgrCezaBitis = CDate(Satir("CezaBitis")) Else OgrCezaBitis = #1/2/2010#
        SecilenOgrenciyiTabloyaDoldur()
    End Sub

    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged
        If ComboBox2.SelectedIndex < 0 Then Exit Sub
        OgretmenlerTableAdapter1.FillBy(Database3DataSet.Ogretmenler, Trim(Split(ComboBox2.Text, " - ")(0)))
        If Database3DataSet.Ogretmenler.Rows.Count = 0 Then Exit Sub
        Dim Satir As DataRow = Database3DataSet.Ogretmenler.Rows(0)
        OgretmenKodu = Trim(Satir("OgretmenKodu"))
        OgretmenAdi = Trim(Satir("Adi"))
        OgretmenSoyadi = Trim(Satir("Soyadi"))
        OgretmenBransi = Trim(Satir("Bransi").ToString)
        SecilenOgretmeniTabloyaDoldur()
    End Sub

    Private Sub DateTimePicker1_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DateTimePicker1.ValueChanged
        ' Recomputes the Monday of the picked date's week, then redraws both grids for it.
        HaftaBasi = DateTimePicker1.Value.Date.AddDays(1 - Weekday(DateTimePicker1.Value, FirstDayOfWeek.Monday))
        SecilenOgrenciyiTabloyaDoldur()
        SecilenOgretmeniTabloyaDoldur()
    End Sub

    ''' <summary>
    ''' h is the zero-based row index; SeciliSaatNo is one-based, so row 2 means the 3rd lesson
    ''' hour.
    ''' </summary>
    Function HucreSec(ByVal d As Integer, ByVal h As Integer)
        SeciliTarih = HaftaBasi.AddDays(d)
        SeciliSaatNo = h + 1
        SeciliSaat = SaatBul(d, h + 1)
        Return 1
    End Function

    Private Sub DataGridView1_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick, DataGridView.CellClick
        ' Handles single clicks on both grids; header clicks carry an index of -1 and are ignored.
        If e.RowIndex >= 0 And e.ColumnIndex >= 0 Then HucreSec(e.ColumnIndex, e.RowIndex)
    End Sub

    Private Sub DataGridView1_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellDoubleClick
        If e.RowIndex >= 0 And e.ColumnIndex >= 0 Then HucreAc(DataGridView1, "Ogrenci", e.ColumnIndex, e.RowIndex)
    End Sub

    Private Sub DataGridView_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView.CellDoubleClick
        If e.RowIndex >= 0 And e.ColumnIndex >= 0 Then HucreAc(DataGridView, "Ogretmen", e.ColumnIndex, e.RowIndex)
    End Sub

    Function HucreAc(ByVal Tablo As DataGridView, ByVal Nerden As String, ByVal d As Integer, ByVal h As Integer)
        HucreSec(d, h)
        ' Makes the clicked cell current, so TabloyuHazirla saves it and HucreyiGeriAl restores it
        ' after the redraw below.
        Tablo.CurrentCell = Tablo(d, h)
        Dim Tur As String = Trim(Tablo(d, h).Tag)
        Dim Diger As String = ""
        ' The student grid's cell at the same position; when the student grid itself was
        ' double-clicked, this equals Tur.
        If DataGridView1.Rows.Count > h Then Diger = Trim(DataGridView1(d, h).Tag)

        If Tur.StartsWith("G:") Then
            Form100.DersKodumuz = Mid(Tur, 3)
            Form100.Label20.Text = "Form1"
            Form100.ShowDialog()
        ElseIf Tur.StartsWith("B:") Then
            Form3.bKodu.Text = Mid(Tur, 3)
            ' "Ogretmen2" is passed when a 1-1 lesson is opened from the teacher grid while the
            ' student grid shows something else at that hour.
            If Nerden = "Ogretmen" And Diger <> "" And Diger <> Tur Then Form3.NerdenGeldinki2 = "Ogretmen2" Else Form3.NerdenGeldinki2 = Nerden
            Form3.ShowDialog()
        ElseIf Tur = "K" Or Diger = "K" Or (DataGridView.Rows.Count > h AndAlso Trim(DataGridView(d, h).Tag) = "K") Then
            MsgBox("          " & Format(SeciliTarih, "Short Date") & " Tarihli " & SeciliSaatNo & ". Ders Saati Ders Yazimina Kapatilmistir.", , "Kapali Saat")
            Return 0
        Else
            ' A new lesson needs both a student number and a teacher code.
            If Trim(OgrNumara.Text) = "" Or Trim(OgretmenKodu) = "" Then Return 0
            YeniDersYazForm.ShowDialog()
        End If
        ' After any dialog, both grids are rebuilt so changes made there show, with the current
        ' cell restored.
        SecilenOgrenciyiTabloyaDoldur()
        SecilenOgretmeniTabloyaDoldur()
        Return 1
    End Function
End Class
