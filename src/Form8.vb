''' <summary>
''' Edits and deletes teacher and student records from one borderless window that can be dragged by
''' its title strip. On load it lays out the title strip, loads the teacher list and fills the
''' main-branch combo and the side-branch check grid. Clicking a teacher row copies that teacher's
''' fields, phone and side branches into the editors. The teacher save and delete handlers then act
''' on the code in OgrtKodu. The student handlers act on the number in OgrOgrenciNo and the other
''' Ogr editors. Both save handlers copy the new name into every table that stores a copy of it and
''' then append a history row with Form5.Kullanici.
''' </summary>
Public Class Form8
    Dim NewPoint As New Point
    ''' <summary>
    ''' Offset of the cursor from the form's top-left corner, captured on mouse-down on the title,
    ''' so that dragging keeps the form at the same grip point.
    ''' </summary>
    Dim X, Y As Integer
    ''' <summary>
    ''' Set to the marker "FotografSecilmemis" on every load.
    ''' </summary>
    Public FotoYolu As String
    ''' <summary>
    ''' Lesson-right values written by the previous student update; the save handler logs them as
    ''' the old values and then overwrites them with the new ones. As Double fields they are 0 until
    ''' something sets them.
    ''' </summary>
    Public Eski11DersHakki As Double
    Public EskiGrupDersHakki As Double

    ''' <summary>
    ''' Builds the title strip from three pieces. The left piece is at x 2, the middle piece starts
    ''' at 42 and is stretched to Width-145, and the right piece follows it. For an 800-wide form
    ''' the middle piece is 655 wide, the right piece starts at 697 and the close button sits at
    ''' 760. Every position comes from Width and Height, so this must run once the form has its
    ''' final size. The return value 1 is ignored by callers.
    ''' </summary>
    Public Function Giydir()
        Baslik_Sol.Left = 2
        Baslik_Sol.Top = 2
        Baslik_Orta.Left = 42
        Baslik_Orta.Top = 2
        Baslik_Orta.Width = Me.Width - 145
        Baslik_Sag.Left = Baslik_Orta.Width + 42
        Baslik_Sag.Top = 2
        Kapat.Top = 6
        Kapat.Left = Me.Width - 40
        ' Reparenting makes the Left and Top values that follow relative to the footer and to the
        ' middle title piece, not to the form.
        Zaman.Parent = Alt_Sol
        Zaman.Top = 4
        Zaman.Left = 1
        Zaman.Text = Today.Date.ToLongDateString
        Basligimiz.Parent = Baslik_Orta
        Basligimiz.Left = 3
        Basligimiz.Top = 3
        ' Keeps the footer 25 px above the bottom edge of the form.
        Alt_Sol.Top = Me.Height - 25
        Alt_Sol.Left = 2
        Return 1
    End Function

    ''' <summary>
    ''' Hover swaps the close image between its active and passive versions.
    ''' </summary>
    Private Sub Kapat_MouseEnter(sender As Object, e As EventArgs) Handles Kapat.MouseEnter
        Kapat.Image = My.Resources.PencereButonKapatAktif2
    End Sub

    Private Sub Kapat_MouseLeave(sender As Object, e As EventArgs) Handles Kapat.MouseLeave
        Kapat.Image = My.Resources.PencereButonKapatPasif
    End Sub

    Private Sub Kapat_Click(sender As Object, e As EventArgs) Handles Kapat.Click
        ' Dispose releases the form and its controls at once, not only hiding them.
        Me.Dispose()
    End Sub

    Private Sub Baslik_MouseDown(sender As Object, e As MouseEventArgs) Handles Baslik_Sol.MouseDown, Baslik_Orta.MouseDown, Baslik_Sag.MouseDown
        ' Cursor minus form origin. For example, a cursor at (500,300) on a form at (400,250)
        ' stores (100,50).
        X = MousePosition.X - Me.Location.X
        Y = MousePosition.Y - Me.Location.Y
    End Sub

    Private Sub Baslik_MouseMove(sender As Object, e As MouseEventArgs) Handles Baslik_Sol.MouseMove, Baslik_Orta.MouseMove, Baslik_Sag.MouseMove
        ' Moves the form only while the left button is held. The form goes to the cursor minus the
        ' stored offset, so a cursor at (520,310) puts it at (420,260).
        If e.Button = Windows.Forms.MouseButtons.Left Then
            NewPoint = MousePosition
            NewPoint.X -= X
            NewPoint.Y -= Y
            Me.Location = NewPoint
        End If
    End Sub

    Private Sub Form8_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Giydir()
        ' A missing or unreadable placeholder photo is ignored, and the picture box keeps whatever
        ' image it had.
        Try
            PictureBox22.Image = Image.FromFile(My.Computer.FileSystem.CurrentDirectory & "\Fotograflar\FotoYok.jpg")
        Catch ex As Exception
        End Try
        FotoYolu = "FotografSecilmemis"
        OgretmenlerTableAdapter.Fill(Me.Database3DataSet.Ogretmenler)
        ' On the first call the side-branch grid is still empty, so every branch starts unchecked.
        BransDoldur()
    End Sub

    Private Sub Form8_Paint(sender As Object, e As PaintEventArgs) Handles Me.Paint
        ' Two nested gray rectangles draw a 2-pixel border. The -1 and -3 keep the right and
        ' bottom edges inside the drawable area.
        e.Graphics.DrawRectangle(Pens.Gray, 0, 0, Me.Width - 1, Me.Height - 1)
        e.Graphics.DrawRectangle(Pens.Gray, 1, 1, Me.Width - 3, Me.Height - 3)
    End Sub

    'Ana brans ve yan brans listelerini doldurur (Sabit Bilgiler'den donuste de), secili olanlar secili kalir.
    Public Function BransDoldur()
        ' The combo text and the checked names are saved first because Items.Clear and Rows.Clear
        ' below erase them.
        Dim AnaBrans As String = ComboBox3.Text
        Dim Yanlar As New List(Of String)
        For Each Satir As DataGridViewRow In DataGridView2.Rows
            ' Column 0 holds the check flag and column 1 the branch name. Only rows whose flag is
            ' True are remembered.
            If Satir.Cells(0).Value = True Then Yanlar.Add(Satir.Cells(1).Value)
        Next
        BranslarTableAdapter.Fill(Me.Database2DataSet.Branslar)
        ComboBox3.Items.Clear()
        DataGridView2.Rows.Clear()
        For Each Brans As DataRow In Me.Database2DataSet.Branslar.Rows
            ' Names are trimmed in both lists so they match the trimmed names saved in Yanlar. A
            ' branch that no longer exists in Branslar simply drops out of the selection.
            ComboBox3.Items.Add(Trim(Brans(0)))
            DataGridView2.Rows.Add(Yanlar.Contains(Trim(Brans(0))), Trim(Brans(0)))
        Next
        ' Restored only after the items are rebuilt, so the text can match one of the new items.
        ComboBox3.Text = AnaBrans
        Return 1
    End Function

    'Listeden secilen ogretmenin bilgilerini gosterir.
    Private Sub OgretmenlerDataGridView_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles OgretmenlerDataGridView.CellClick
        ' Header clicks report RowIndex -1 and are ignored.
        If e.RowIndex < 0 Then Exit Sub
        ' Cells 0 to 3 of the teacher grid hold code, name, surname and main branch.
        OgrtKodu.Text = Trim(OgretmenlerDataGridView.Rows(e.RowIndex).Cells(0).Value)
        OgrtAdi.Text = Trim(OgretmenlerDataGridView.Rows(e.RowIndex).Cells(1).Value)
        OgrtSoyadi.Text = Trim(OgretmenlerDataGridView.Rows(e.RowIndex).Cells(2).Value)
        ComboBox3.Text = Trim(OgretmenlerDataGridView.Rows(e.RowIndex).Cells(3).Value)
        ' Phone rows are fetched by teacher code. The box is cleared first, so a teacher with no
        ' phone row shows an empty box; with several rows, only column 1 of the first one is
        ' shown.
        OgretmenTelTableAdapter.FillBy(Me.Database3DataSet.OgretmenTel, OgrtKodu.Text)
        OgrtTel.Text = ""
        If Me.Database3DataSet.OgretmenTel.Rows.Count > 0 Then OgrtTel.Text = Trim(Me.Database3DataSet.OgretmenTel.Rows(0)(1))
        YanBranslarTableAdapter.Bul(Me.Database1DataSet.YanBranslar, OgrtKodu.Text)
        ' Each side-branch row is first unchecked. It is checked again only if some YanBranslar
        ' row for this teacher has the same trimmed name in column 1.
        For Each Satir As DataGridViewRow In DataGridView2.Rows
            Satir.Cells(0).Value = False
            For Each Yan As DataRow In Me.Database1DataSet.YanBranslar.Rows
                If Trim(Yan(1)) = Satir.Cells(1).Value Then Satir.Cells(0).Value = True
            Next
        Next
    End Sub

    'Yan brans isaretlenir / isareti kaldirilir.
    Private Sub DataGridView2_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView2.CellClick
        If e.RowIndex < 0 Then Exit Sub
        ' Clicking any cell of a row flips the check flag in column 0.
        DataGridView2.Rows(e.RowIndex).Cells(0).Value = Not DataGridView2.Rows(e.RowIndex).Cells(0).Value
    End Sub

    'Brans Ekle: Sabit Bilgiler'in sadece brans sayfasi acilir.
    Private Sub Label204_Click(sender As Object, e As EventArgs) Handles Label204.Click
        ' Removes pages 1, 3, 4, 5 and 6 from Form7's TabControl and sets NerdenGeldin before
        ' showing it modally. ShowDialog blocks until Form7 closes.
        Form7.TabControl1.Controls.Remove(Form7.TabPage1)
        Form7.TabControl1.Controls.Remove(Form7.TabPage3)
        Form7.TabControl1.Controls.Remove(Form7.TabPage4)
        Form7.TabControl1.Controls.Remove(Form7.TabPage5)
        Form7.TabControl1.Controls.Remove(Form7.TabPage6)
        Form7.NerdenGeldin.Text = "Ogretmen Kayit Duzenleme"
        Form7.ShowDialog()
    End Sub

    'Ogretmen Bilgilerini Kaydet: ad, soyad, brans ve telefon; ad soyad derslere ve gruplara da yazilir.
    Private Sub Label205_Click(sender As Object, e As EventArgs) Handles Label205.Click
        ' Needs a teacher code, which only a click in the teacher list fills, plus a non-blank
        ' name and surname. Otherwise nothing is written.
        If Trim(OgrtKodu.Text) = "" Then
            MsgBox("          Lutfen Once Listeden Bilgilerini Guncellemek Istediginiz Ogretmeni Seciniz.", MsgBoxStyle.OkOnly, "Ogretmen Secilmemis")
            Exit Sub
        End If
        If Trim(OgrtAdi.Text) = "" Or Trim(OgrtSoyadi.Text) = "" Then
            MsgBox("   'Ogretmen Adi' ve 'Ogretmen Soyadi' Bilgileri Bos Birakilamaz.", MsgBoxStyle.OkOnly, "Ogretmen Adi Girilmemis.!")
            Exit Sub
        End If
        ' The code is only trimmed. Name, surname, branch and side branches are lowercased and
        ' then proper-cased, so "aHMET yILMAZ" becomes "Ahmet Yilmaz".
        Dim kod As String = Trim(OgrtKodu.Text)
        Dim ad As String = StrConv(LCase(Trim(OgrtAdi.Text)), VbStrConv.ProperCase)
        Dim soyad As String = StrConv(LCase(Trim(OgrtSoyadi.Text)), VbStrConv.ProperCase)
        ' The teacher row is updated with name, surname and main branch, and the code is passed
        ' last as the key.
        OgretmenlerTableAdapter.OgretmenKayitGuncelle(ad, soyad, StrConv(LCase(Trim(ComboBox3.Text)), VbStrConv.ProperCase), kod)
        ' The phone table stores the name and surname joined with one space, not as separate
        ' fields.
        OgretmenTelTableAdapter.AdSoyadGuncelle(ad & " " & soyad, kod)
        OgretmenTelTableAdapter.TelnoGuncelle(Trim(OgrtTel.Text), kod)
        ' Side branches are replaced, not merged. All rows for the code are deleted, then one row
        ' is inserted per checked grid row, so with nothing checked the teacher ends up with none.
        YanBranslarTableAdapter.YanBransSil(kod)
        For Each Satir As DataGridViewRow In DataGridView2.Rows
            If Satir.Cells(0).Value = True Then YanBranslarTableAdapter.Insert(kod, StrConv(LCase(Trim(Satir.Cells(1).Value)), VbStrConv.ProperCase))
        Next
        ' The normalized name is copied into the lesson, group and accounting tables keyed by the
        ' teacher code, so existing records show the new name. Each call writes on its own: if one
        ' throws, earlier writes stay and the later ones and the history row are skipped.
        DerslerTableAdapter.OgretmenGuncellemeDerseEtki(ad, soyad, kod)
        GrupDersTableAdapter.OgretmenBilgiGuncelle(ad, soyad, kod)
        GrupDersOgrenciTableAdapter.OgretmenBilgiGuncelle(ad, soyad, kod)
        GrupDersOgretmenTableAdapter.OgretmenBilgiGuncelle(ad, soyad, kod)
        MuhDersOgrenciTableAdapter.OgretmenBilgiGuncelle(ad, soyad, kod)
        ' The history row records the action type, today's short date, the time as HH:mm, a fixed
        ' message and the trimmed Form5.Kullanici.
        IslemGecmisiOgretmenYeniTableAdapter.Insert(kod, ad, soyad, "Guncelleme", Format(Today.Date, "Short Date"), Format(Now, "HH:mm"), "OGRETMEN BILGILERI GUNCELLENDI.", Trim(Form5.Kullanici))
        ' The list is refilled so the grid shows the new values, and the editors get the
        ' normalized name back.
        OgretmenlerTableAdapter.Fill(Me.Database3DataSet.Ogretmenler)
        OgrtAdi.Text = ad
        OgrtSoyadi.Text = soyad
        MsgBox("         Ogretmen bilgileri basari ile guncellendi.", MsgBoxStyle.OkOnly, "Kayit Basarili.!")
    End Sub

    'Ogretmeni Sil: once Silinen Ogretmenler'e yazilir, dersleri raporlar icin kalir.
    Private Sub Label206_Click(sender As Object, e As EventArgs) Handles Label206.Click
        If Trim(OgrtKodu.Text) = "" Then
            MsgBox("          Lutfen Once Listeden Silmek Istediginiz Ogretmeni Seciniz.", MsgBoxStyle.OkOnly, "Ogretmen Secilmemis")
            Exit Sub
        End If
        Dim kod As String = Trim(OgrtKodu.Text)
        ' Answering No stops before any write. The prompt shows the code and the names as they are
        ' currently typed.
        If MsgBox("          " & kod & " Kodlu " & Trim(OgrtAdi.Text) & " " & Trim(OgrtSoyadi.Text) & " Adli Ogretmenin Kaydi, Ucret ve Odeme Bilgileri Silinecektir. Silmek Istediginize Emin Misiniz?", MsgBoxStyle.YesNo, "Onay Alma") = MsgBoxResult.No Then Exit Sub
        ' The archive row takes name, surname and branch from the editors, not from the database,
        ' and is stamped with today's date.
        SilinenOgretmenlerTableAdapter.Insert(kod, Trim(OgrtAdi.Text), Trim(OgrtSoyadi.Text), Trim(ComboBox3.Text), Today.Date)
        ' Removes the teacher row, phone, fee, lesson accounting, payment and side-branch rows
        ' keyed by the code.
        OgretmenlerTableAdapter.OgretmeniSil(kod)
        OgretmenTelTableAdapter.TelnoSil(kod)
        MuhOgretmenUcretleriTableAdapter.OgretmenSil(kod)
        MuhDersOgretmenTableAdapter.OgretmenSil(kod)
        MuhOgretmenOdemeTableAdapter.OgretmenSil(kod)
        YanBranslarTableAdapter.YanBransSil(kod)
        ' Logged before the editors are cleared below, because it reads the names from them.
        IslemGecmisiOgretmenYeniTableAdapter.Insert(kod, Trim(OgrtAdi.Text), Trim(OgrtSoyadi.Text), "Silme", Format(Today.Date, "Short Date"), Format(Now, "HH:mm"), "OGRETMEN SISTEMDEN SILINDI.", Trim(Form5.Kullanici))
        OgretmenlerTableAdapter.Fill(Me.Database3DataSet.Ogretmenler)
        OgrtKodu.Text = "" : OgrtAdi.Text = "" : OgrtSoyadi.Text = "" : OgrtTel.Text = ""
        ' Index -1 clears the main-branch selection. Every side-branch box is unchecked so the
        ' form no longer shows the deleted teacher.
        ComboBox3.SelectedIndex = -1
        For Each Satir As DataGridViewRow In DataGridView2.Rows : Satir.Cells(0).Value = False : Next
        MsgBox("         Ogretmen kaydi basari ile silindi.", MsgBoxStyle.OkOnly, "Silme Islemi Basarili")
    End Sub

    'Ogrenciyi Sil: once Silinen Ogrenciler'e yazilir, sonra ders, grup, odeme, not ve taksit kayitlari silinir.
    Private Sub Label207_Click(sender As Object, e As EventArgs) Handles Label207.Click
        ' Needs a student number already in OgrOgrenciNo, and nothing is written unless the prompt
        ' is answered Yes.
        If Trim(OgrOgrenciNo.Text) = "" Then
            MsgBox("          Lutfen Once 'Ogrenci Sec' ile Silmek Istediginiz Ogrenciyi Seciniz.", MsgBoxStyle.OkOnly, "Ogrenci Secilmemis")
            Exit Sub
        End If
        Dim no As String = Trim(OgrOgrenciNo.Text)
        If MsgBox("          " & no & " Numarali " & Trim(OgrAdi.Text) & " " & Trim(OgrSoyadi.Text) & " Adli Ogrencinin Kaydi, Ders, Grup, Odeme ve Taksit Bilgileri Silinecektir. Silmek Istediginize Emin Misiniz?", MsgBoxStyle.YesNo, "Onay Alma") = MsgBoxResult.No Then Exit Sub
        ' The archive row takes number, name, surname and class from the editors.
        SilinenOgrencilerTableAdapter.Insert(no, Trim(OgrAdi.Text), Trim(OgrSoyadi.Text), Trim(ComboBox2.Text))
        ' Rows keyed by the student number are deleted table by table: record, detail, accounting,
        ' payments, group assignments, reports, lessons, notes and installment data. The notes
        ' call passes "O" ahead of the number.
        OgrencilerTableAdapter.OgrenciyiSil(no)
        MuhOgrenciDetayTableAdapter.OgrenciSil(no)
        MuhDersOgrenciTableAdapter.OgrenciSil(no)
        MuhOgrenciOdemeTableAdapter.OgrenciSil(no)
        GrupAtamaTableAdapter.OgrenciyiSil(no)
        DanismanRaporTableAdapter.OgrencininTumRapSil(no)
        DerslerTableAdapter.OgrencininTumDersleriniSil(no)
        NotlarTableAdapter.OgrencininTumNotlariniSil("O", no)
        TaksitKalanBorclarTableAdapter.OgrenciTumBorcSil(no)
        TaksitOdemeleriTableAdapter.OgrenciTumTaksiOdeSil(no)
        TaksitPlanlariTableAdapter.OgrenciTumPlanSil(no)
        IslemGecmisiOgrenciYeniTableAdapter.Insert(no, Trim(OgrAdi.Text), Trim(OgrSoyadi.Text), "Silme", Format(Today.Date, "Short Date"), Format(Now, "HH:mm"), "OGRENCI SISTEMDEN SILINDI.", Trim(Form5.Kullanici))
        ' Only the number and the two name boxes are cleared. The other student editors keep their
        ' values.
        OgrOgrenciNo.Text = "" : OgrAdi.Text = "" : OgrSoyadi.Text = ""
        MsgBox("         Ogrenci kaydi basari ile silindi.", MsgBoxStyle.OkOnly, "Silme Islemi Basarili")
    End Sub

    'Secilen ogrencinin bos / dolu saatlerini (DersKapatmaOgr) gosterir.
    Public Function DoluBosGunDoldurOgr()
        ' Both tables are reloaded on every call. The Saatler grid must then have at least one
        ' row: cell 0 holds the slot count, and cells 1 up to that count hold the slot labels
        ' shown as row headers.
        SaatlerTableAdapter.Fill(Me.Database3DataSet.Saatler)
        DersKapatmaOgrTableAdapter.Fill(Me.Database3DataSet.DersKapatmaOgr)
        Dim SaatSayisi As Integer = CInt(SaatlerDataGridView.Rows(0).Cells(0).Value)
        DataGridView1.Rows.Clear()
        ' Rows.Add(n) adds n blank rows. With a count of 0 the grid stays empty and the loops
        ' below run zero times.
        If SaatSayisi > 0 Then DataGridView1.Rows.Add(SaatSayisi)
        For i = 0 To SaatSayisi - 1
            DataGridView1.Rows(i).HeaderCell.Value = Trim(SaatlerDataGridView.Rows(0).Cells(i + 1).Value)
        Next
        For Each Satir As DataGridViewRow In DersKapatmaOgrDataGridView.Rows
            ' Only the row whose trimmed column 0 equals the trimmed student number paints the
            ' grid.
            If Trim(Satir.Cells(0).Value) = Trim(OgrOgrenciNo.Text) Then
                For i = 0 To SaatSayisi - 1
                    For g = 0 To 6
                        ' Each day g owns a block of 20 columns after the number, so slot i of day
                        ' g is column i + 20*g + 1; slot 2 on day 3 is column 63. The value "a"
                        ' marks the slot free; any other value, including empty, marks it busy.
                        If Satir.Cells(i + 20 * g + 1).Value = "a" Then
                            DataGridView1.Rows(i).Cells(g).Value = My.Resources.Bos20
                            DataGridView1.Rows(i).Cells(g).ToolTipText = "Bos"
                        Else
                            DataGridView1.Rows(i).Cells(g).Value = My.Resources.Dolu20
                            DataGridView1.Rows(i).Cells(g).ToolTipText = "Dolu"
                        End If
                    Next
                Next
            End If
        Next
        Return 1
    End Function

    'Ogrenci Sec
    Private Sub Label200_Click(sender As Object, e As EventArgs) Handles Label200.Click
        ' Opens Form84 modally and blocks until it closes.
        Form84.ShowDialog()
    End Sub

    'Sinif Ekle: Sabit Bilgiler'in sadece sinif sayfasi acilir.
    Private Sub Label201_Click(sender As Object, e As EventArgs) Handles Label201.Click
        ' The current class text is copied into SinifiTextBox first. Then pages 1, 2, 4, 5 and 6
        ' are removed from Form7, whose NerdenGeldin is set to the student editor's label.
        SinifiTextBox.Text = Trim(ComboBox2.Text)
        Form7.TabControl1.Controls.Remove(Form7.TabPage1)
        Form7.TabControl1.Controls.Remove(Form7.TabPage2)
        Form7.TabControl1.Controls.Remove(Form7.TabPage4)
        Form7.TabControl1.Controls.Remove(Form7.TabPage5)
        Form7.TabControl1.Controls.Remove(Form7.TabPage6)
        Form7.NerdenGeldin.Text = "Ogrenci Kayit Duzenleme"
        Form7.ShowDialog()
    End Sub

    'Bilgileri Kaydet: Ogrenciler ve MuhOgrenciDetay'in guncelleme sorgulariyla yazar; ad, soyad ve sinif ders, grup, odeme, rapor ve taksit kayitlarina da yazilir.
    Private Sub Label203_Click(sender As Object, e As EventArgs) Handles Label203.Click
        If Trim(OgrOgrenciNo.Text) = "" Then
            MsgBox("          Lutfen Once 'Ogrenci Sec' ile Bilgilerini Guncellemek Istediginiz Ogrenciyi Seciniz.", MsgBoxStyle.OkOnly, "Ogrenci Secilmemis")
            Exit Sub
        End If
        ' Name and surname are checked one at a time, and the focus moves to the first empty box.
        If Trim(OgrAdi.Text) = "" Then
            MsgBox("   'Ogrenci Adi' Bilgisi Bos Birakilamaz. Lutfen Bir Ogrenci Adi Giriniz.", MsgBoxStyle.OkOnly, "Ogrenci Adi Girilmemis.!")
            OgrAdi.Select()
            Exit Sub
        End If
        If Trim(OgrSoyadi.Text) = "" Then
            MsgBox("   'Ogrenci Soyadi' Bilgisi Bos Birakilamaz. Lutfen Bir Ogrenci Soyadi Giriniz.", MsgBoxStyle.OkOnly, "Ogrenci Soyadi Girilmemis.!")
            OgrSoyadi.Select()
            Exit Sub
        End If
        Dim no As String = Trim(OgrOgrenciNo.Text)
        Dim ad As String = StrConv(LCase(Trim(OgrAdi.Text)), VbStrConv.ProperCase)
        Dim soyad As String = StrConv(LCase(Trim(OgrSoyadi.Text)), VbStrConv.ProperCase)
        ' The student row gets name, surname, class, NumericUpDown1, the two OgrCeza dates,
        ' NumericUpDown2, the registration date and NumericUpDown3, keyed by number. All dates are
        ' passed without their time part.
        OgrencilerTableAdapter.OgrenciBilgiGuncelle(ad, soyad, Trim(ComboBox2.Text), NumericUpDown1.Value, OgrCezaBaslangic.Value.Date, OgrCezaBitis.Value.Date, NumericUpDown2.Value, KayitTarihi.Value.Date, NumericUpDown3.Value, no)
        ' The detail row gets the birth date plus every trimmed contact, parent, school and note
        ' field, with the number last as the key.
        MuhOgrenciDetayTableAdapter.BilgiGuncelleDetay2(ad, soyad, Trim(ComboBox2.Text), OgrDogumTarihi.Value.Date, Trim(OgrAnneAdi.Text), Trim(OgrBabaAdi.Text), Trim(OgrEvTel.Text), Trim(OgrOgrenciCep.Text), Trim(OgrVeliCep.Text), Trim(OgrOkulu.Text), Trim(OgrAdres.Text), Trim(OgrNotumuz.Text), Trim(OgrOgrenciTC.Text), Trim(OgrAnneTC.Text), Trim(OgrBabaTC.Text), Trim(OgrEPosta.Text), Trim(OgrEPosta2.Text), Trim(OgrAnneMeslek.Text), Trim(OgrBabaMeslek.Text), no)
        ' The new name is copied into lesson, group, accounting, installment and report rows keyed
        ' by the number. The group tables get only name and surname, while the others also get the
        ' class.
        DerslerTableAdapter.OgrenciGuncellemeDerseEtki(ad, soyad, Trim(ComboBox2.Text), no)
        GrupAtamaTableAdapter.OgrenciAdiGuncelle(ad, soyad, no)
        GrupDersTableAdapter.OgrenciAdiGuncelle(ad, soyad, no)
        MuhDersOgretmenTableAdapter.OgrenciBilgileriniGuncelle(ad, soyad, Trim(ComboBox2.Text), no)
        TaksitOdemeleriTableAdapter.OgrenciBilgiGunncelle(ad, soyad, Trim(ComboBox2.Text), no)
        TaksitPlanlariTableAdapter.OgrenciiBilgiGuncelle(ad, soyad, Trim(ComboBox2.Text), no)
        TaksitKalanBorclarTableAdapter.OgrenciBilgiGuncelle(ad, soyad, Trim(ComboBox2.Text), no)
        GrupDersOgrenciTableAdapter.OgrenciBilgiGuncelle(ad, soyad, no)
        MuhOgrenciOdemeTableAdapter.OgrenciBilgiGuncelle(ad, soyad, Trim(ComboBox2.Text), no)
        DanismanRaporTableAdapter.OgrenciBilgiGuncelle(ad, soyad, Trim(ComboBox2.Text), no)
        ' The log shows old and new rights, for example "DERS HAKKI 10 > 12, GRUP HAKKI 4 > 4.".
        IslemGecmisiOgrenciYeniTableAdapter.Insert(no, ad, soyad, "Guncelleme", Format(Today.Date, "Short Date"), Format(Now, "HH:mm"), "OGRENCI BILGILERI GUNCELLENDI. DERS HAKKI " & Eski11DersHakki & " > " & NumericUpDown1.Value & ", GRUP HAKKI " & EskiGrupDersHakki & " > " & NumericUpDown3.Value & ".", Trim(Form5.Kullanici))
        ' Updated only after logging, so a second save in a row logs the values just saved as the
        ' old ones.
        Eski11DersHakki = NumericUpDown1.Value
        EskiGrupDersHakki = NumericUpDown3.Value
        OgrAdi.Text = ad
        OgrSoyadi.Text = soyad
        MsgBox("         Ogrenci bilgileri basari ile guncellendi.", MsgBoxStyle.OkOnly, "Kayit Basarili.!")
    End Sub
End Class
