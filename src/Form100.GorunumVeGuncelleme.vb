Imports System.Data.SqlServerCe
Partial Public Class Form100
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Lays out the title bar pieces from the current form size, so it must run after the form has
    ''' its final Width and Height. Baslik_Sag is placed right after Baslik_Orta, whose width is the
    ''' form width less 145. Returns 1 with no other meaning.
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

    ''' <summary>
    ''' Offers to save a changed topic and then a changed fee before disposing the form. Each check
    ''' compares the screen value with the baseline that the matching update method resets, so an
    ''' edit already saved causes no prompt.
    ''' </summary>
    Private Sub Kapat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Kapat.Click

        If Trim(IlkKonu) <> Trim(TextBox25.Text) Then
            If (MsgBox("          Dersin Konusunu Degistirmissiniz, Ancak 'Konuyu Guncelle' Butonuna Basmamissiniz. Pencereyi Kapatmadan Once Dersin Konusunu Degistirdiginiz Haliyle Guncellemek Ister misiniz?", MsgBoxStyle.YesNo, "Konu Guncellenmis") = MsgBoxResult.Yes) Then
                KonuGuncelle()
            End If
        End If

        Dim UcretKontrol As Decimal
        ' Rebuilds the fee exactly as UcretGuncelle does: for example, TextBox1 "125" and
        ' ComboBox1 "50" give 125 + 50/100 = 125.50.
        UcretKontrol = Math.Round(Val(Trim(TextBox1.Text)) + (Val(ComboBox1.Text)) / 100, 2)

        If IlkUcret <> UcretKontrol Then
            If (MsgBox("          Ogretmenin Alacagi Tutari Degistirmissiniz, Ancak 'Tutari Guncelle' Butonuna Basmamissiniz. Pencereyi Kapatmadan Once Ogretmenin Alacagi Tutari Degistirdiginiz Haliyle Guncellemek Ister misiniz?", MsgBoxStyle.YesNo, "Tutar Guncellenmis") = MsgBoxResult.Yes) Then
                UcretGuncelle()
            End If
        End If

        Me.Dispose()
    End Sub
    ''' <summary>
    ''' Stores the cursor's offset from the form's corner, which MouseMove keeps constant while
    ''' dragging. The Orta and Sag handlers do the same and share X, Y and NewPoint.
    ''' </summary>
    Private Sub Baslik_Sol_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseDown
        X = MousePosition.X - Location.X
        Y = MousePosition.Y - Location.Y
    End Sub

    ''' <summary>
    ''' For example, with the form at (100,100) and a press at (130,110), the offset is (30,10);
    ''' moving the cursor to (200,150) puts the form at (170,140).
    ''' </summary>
    Private Sub Baslik_Sol_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            NewPoint = MousePosition
            NewPoint.X -= X
            NewPoint.Y -= Y
            Location = NewPoint
        End If
    End Sub

    Private Sub Baslik_Orta_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Orta.MouseDown
        X = MousePosition.X - Location.X
        Y = MousePosition.Y - Location.Y
    End Sub

    Private Sub Baslik_Orta_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Orta.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            NewPoint = MousePosition
            NewPoint.X -= X
            NewPoint.Y -= Y
            Location = NewPoint
        End If
    End Sub

    Private Sub Baslik_Sag_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sag.MouseDown
        X = MousePosition.X - Location.X
        Y = MousePosition.Y - Location.Y
    End Sub

    Private Sub Baslik_Sag_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sag.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            NewPoint = MousePosition
            NewPoint.X -= X
            NewPoint.Y -= Y
            Location = NewPoint
        End If
    End Sub

    ''' <summary>
    ''' Shortens a topic to at most 30 characters by giving each word an equal share of the 30.
    ''' </summary>
    Function Kisaltmaca(ByVal UzunKonu As String) As String
        Dim Konu As String
        Dim Kelimeler() As String
        Dim UzunlukSabiti, j, i As Integer
        Dim Sayac As Integer = -1
        ' Slashes and dashes become word breaks, and parentheses and & are padded with spaces so
        ' they split off as their own tokens.
        Konu = UzunKonu.Replace("-", " ")
        Konu = Konu.Replace("\", " ")
        Konu = Konu.Replace("/", " ")
        Konu = Konu.Replace(")", " ) ")
        Konu = Konu.Replace("(", " ( ")
        Konu = Konu.Replace("&", " & ")
        Kelimeler = Split(Konu, " ")

        ' Compacts the array in place, dropping empty tokens and lone commas, periods and
        ' semicolons. Sayac ends as the last kept index, or -1 when nothing is kept.
        For i = 0 To Kelimeler.Length - 1
            If Kelimeler(i) <> "" And Kelimeler(i) <> "," And Kelimeler(i) <> "." And Kelimeler(i) <> ";" Then
                Sayac += 1
                Kelimeler(Sayac) = Kelimeler(i)
            End If
        Next i
        ' With Sayac at -1 this leaves an empty array, which the next line handles with the full
        ' limit of 30.
        ReDim Preserve Kelimeler(Sayac)

        If Kelimeler.Length = 0 Then UzunlukSabiti = 30 Else UzunlukSabiti = Int(30 / Kelimeler.Length)


        ' A per-word limit below 4 (0 with 31 or more words) is raised to 4, so a cut word keeps
        ' at least three letters and a period.
        If UzunlukSabiti < 4 Then UzunlukSabiti = 4

        Kisaltmaca = ""
        For j = 0 To Kelimeler.Length - 1
            ' A word longer than the limit keeps limit-1 characters plus a period. For "Matematik
            ' Geometri Analitik Problemleri" the limit is 30/4 = 7, giving "Matema.", "Geomet.",
            ' "Analit." and "Proble.".
            If Len(Kelimeler(j)) > UzunlukSabiti Then Kelimeler(j) = Mid(Kelimeler(j), 1, UzunlukSabiti - 1) : Kelimeler(j) = Kelimeler(j) & ". "
            ' Trimming on each pass drops the trailing space left by a cut word, so words stay one
            ' space apart.
            Kisaltmaca = Trim(Kisaltmaca & " " & Kelimeler(j))
        Next j
        ' The example joins to 31 characters, so the cut here returns "Matema. Geomet. Analit.
        ' Proble".
        If Len(Kisaltmaca) > 30 Then Kisaltmaca = Kisaltmaca.Substring(0, 30)

    End Function

    ''' <summary>
    ''' The same shortened topic goes to the lesson, teacher and student tables, all matched by
    ''' DersKodumuz. Returns 1 with no other meaning.
    ''' </summary>
    Public Function KonuGuncelle()
        Dim Konu As String
        If Len(Trim(TextBox25.Text)) > 30 Then
            KonularTableAdapter.KonuBul(Database2DataSet.Konular, Trim(TextBox25.Text))
            If KonularDataGridView.Rows.Count > 0 Then Konu = Trim(KonularDataGridView.Rows(0).Cells(1).Value) Else Konu = Kisaltmaca(Trim(TextBox25.Text))
            'Eğer Konunun Kullanılabilir Kısaltmalar Tablosunda Bir Kısaltması Varsa Onu Gönder.
            ' Yoksa Kısalt ve Kısaltmayı Gönder
        Else
            Konu = Trim(TextBox25.Text)
        End If

        GrupDersTableAdapter.KonuyuGuncelle(Trim(Konu), Trim(DersKodumuz))
        GrupDersOgretmenTableAdapter.KonuyuGuncelleme(Trim(Konu), Trim(DersKodumuz))
        GrupDersOgrenciTableAdapter.KonuGuncelle(Trim(Konu), Trim(DersKodumuz))
        ' The baseline is set to the full text, not to the shortened one, because Kapat_Click
        ' compares it with TextBox25.
        IlkKonu = Trim(TextBox25.Text)
        Return 1
    End Function
    ''' <summary>
    ''' Saves the teacher fee, logs the change against the old baseline and can remember the fee for
    ''' later lessons. Returns 1 with no other meaning.
    ''' </summary>
    Public Function UcretGuncelle()
        Dim Deger As Decimal
        Dim Saat, Dakika As Integer
        Dim IslemZamani, AraZaman As String
        Saat = Now.Hour
        Dakika = Now.Minute

        ' Builds a zero-padded HH:mm time; for example, 9:05 becomes "09:05".
        IslemZamani = CStr(Saat)
        If Len(IslemZamani) = 1 Then IslemZamani = "0" & IslemZamani
        AraZaman = CStr(Dakika)
        If Len(AraZaman) = 1 Then AraZaman = "0" & AraZaman
        IslemZamani = IslemZamani & ":" & AraZaman

        Deger = Math.Round(Val(Trim(TextBox1.Text)) + (Val(ComboBox1.Text)) / 100, 2)
        ' The fee is sent as text in the "#,##0.00" format, so its separators follow the current
        ' culture.
        GrupDersOgretmenTableAdapter.UcretGuncelle(Format(Deger, "#,##0.00"), Trim(DersKodumuz))
        If IlkUcret <> Deger Then 'Ücretler Farklıysa
            ' A history row is written only when the fee differs from the baseline. The hidden
            ' labels filled on load give the teacher key and names, and Label16 and Label17 give
            ' the lesson date and time.
            IslemGecmisiOgretmenYeniTableAdapter.Insert(Trim(Label4.Text), Trim(Label1.Text), Trim(Label2.Text), "Guncelleme", (Format(Today.Date, "Short Date")), Trim(IslemZamani), ("GRUP DERS UCRET GUNCELLEME. (Tarih: " & Trim(Label16.Text) & ", Saat: " & Trim(Label17.Text) & ", Eski Ucret: " & Format(IlkUcret, "#,##0.00") & " TL, Yeni Ucret: " & Format(Deger, "#,##0.00") & " TL)"), Trim(Form5.Kullanici))
        End If
        If (MsgBox("          Ogretmenin Alacagi Ucret " & Format(Deger, "#,##0.00") & " TL Olarak Guncellenmistir." & vbCr & vbCr & "          Bu Tutarin Ileride, Ayni Grup ve Ogretmen Arasinda Yazilacak " & Trim(Label14.Text) & " Grup Dersleri Icin Sistem Tarafindan Otomatik Olarak Hatirlanmasini Ister misiniz?", MsgBoxStyle.YesNo, "Onay Alma") = MsgBoxResult.Yes) Then
            ' Deleting the match for the Label18, Label4 and Label14 values before inserting keeps
            ' a single remembered fee for that match.
            UcretHatirlaGrupOgretmenTableAdapter.EslesmeSil2(Trim(Label18.Text), Trim(Label4.Text), Trim(Label14.Text))
            UcretHatirlaGrupOgretmenTableAdapter.Insert(Trim(Label18.Text), Trim(Label4.Text), Format(Deger, "#,##0.00"), Trim(Label14.Text))
        End If
        ' Resetting the baseline stops Kapat_Click from prompting again for a fee already saved.
        IlkUcret = Deger
        Return 1
    End Function

    Private Sub Form100_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Giydir()

        ' Every stored topic in column 0 becomes an autocomplete choice for TextBox25.
        KonularTableAdapter.Fill(Database2DataSet.Konular)

        For i = 0 To KonularDataGridView.Rows.Count - 1
            TextBox25.AutoCompleteCustomSource.Add(Trim(KonularDataGridView.Rows(i).Cells(0).Value))
        Next i

        GrupDersOgrenciTableAdapter.DerseGoreBul(Database3DataSet.GrupDersOgrenci, Trim(DersKodumuz))
        DataGridView3.Rows.Clear()
        Dim ToplamUcret As Decimal
        If GrupDersOgrenciDataGridView.Rows.Count > 0 Then
            ToplamUcret = 0
            For i = 0 To GrupDersOgrenciDataGridView.Rows.Count - 1
                ' Column 7 holds each student's fee. It is shown in the last column and summed
                ' into the total, with the text converted to Decimal.
                DataGridView3.Rows.Add(Trim(GrupDersOgrenciDataGridView.Rows(i).Cells(8).Value), Trim(GrupDersOgrenciDataGridView.Rows(i).Cells(9).Value), Trim(GrupDersOgrenciDataGridView.Rows(i).Cells(10).Value), "", Trim(GrupDersOgrenciDataGridView.Rows(i).Cells(7).Value))
                ToplamUcret += Trim(GrupDersOgrenciDataGridView.Rows(i).Cells(7).Value)
            Next i
            Label221.Text = "Derse Kayitli Ogrenci Sayisi : " & DataGridView3.Rows.Count
            Label22.Text = "Ogrencilerin Odeyecegi Toplam Ucret : " & Format(ToplamUcret, "#,##0.00") & " TL"
            ' Lesson details and the keys used by UcretGuncelle are taken from the first student
            ' row only.
            Label14.Text = Trim(GrupDersOgrenciDataGridView.Rows(0).Cells(4).Value)
            Label15.Text = Trim(GrupDersOgrenciDataGridView.Rows(0).Cells(13).Value) & " " & Trim(GrupDersOgrenciDataGridView.Rows(0).Cells(14).Value)
            Label16.Text = Format(Trim(GrupDersOgrenciDataGridView.Rows(0).Cells(1).Value), "Short date")
            Label17.Text = Trim(GrupDersOgrenciDataGridView.Rows(0).Cells(2).Value)
            Label1.Text = Trim(GrupDersOgrenciDataGridView.Rows(0).Cells(13).Value)
            Label2.Text = Trim(GrupDersOgrenciDataGridView.Rows(0).Cells(14).Value)
            Label4.Text = Trim(GrupDersOgrenciDataGridView.Rows(0).Cells(12).Value)
            Label18.Text = Trim(GrupDersOgrenciDataGridView.Rows(0).Cells(6).Value)
        End If


        GrupDersOgretmenTableAdapter.DersKodunaGoreBul(Database3DataSet.GrupDersOgretmen, Trim(DersKodumuz))

        Dim Veri As Decimal
        Dim Virgul As Integer
        If GrupDersOgretmenDataGridView.Rows.Count > 0 Then
            ' Splits the stored fee the way the fee is rebuilt on save: 125.50 gives TextBox1
            ' "125" and 50 hundredths. The value is used as ComboBox1's index, so it only reads
            ' back as the same fee if the item at index n has the text n.
            Veri = GrupDersOgretmenDataGridView.Rows(0).Cells(7).Value
            TextBox1.Text = Int(Veri)
            Virgul = (Veri * 100) - (TextBox1.Text * 100)
            ComboBox1.SelectedIndex = Int(Virgul)
            TextBox25.Text = Trim(GrupDersOgretmenDataGridView.Rows(0).Cells(11).Value)
            Label214.Text = Trim(GrupDersOgretmenDataGridView.Rows(0).Cells(5).Value)
            ' These baselines are what Kapat_Click and UcretGuncelle compare against. With no
            ' teacher row they stay empty and 0, as the topic and fee boxes do.
            IlkKonu = Trim(GrupDersOgretmenDataGridView.Rows(0).Cells(11).Value)
            IlkUcret = GrupDersOgretmenDataGridView.Rows(0).Cells(7).Value
        End If
        DataGridView3.Columns("Column1").Visible = False
        DataGridView3.Columns("Column4").Visible = False
        DataGridView3.RowsDefaultCellStyle.BackColor = Color.Beige
        DataGridView3.AlternatingRowsDefaultCellStyle.BackColor = Color.Bisque
        GrupDersTableAdapter.DersKodunaGoreBul(Database3DataSet.GrupDers, DersKodumuz)
        If GrupDersDataGridView.Rows.Count > 0 Then Label31.Text = GrupDersDataGridView.Rows(0).Cells(14).Value
        ' These labels stay hidden because they only carry values for the update methods.
        Label1.Visible = False
        Label2.Visible = False
        Label4.Visible = False
        Label18.Visible = False
        Label19.Visible = True
        Label20.Visible = True
        ' Each label is moved into a picture box at its top-left corner, so it is drawn over that
        ' box.
        Label23.Parent = PictureBox14
        Label23.Left = 0
        Label23.Top = 0
        Label21.Parent = PictureBox16
        Label21.Left = 0
        Label21.Top = 0
    End Sub

    Private Sub Form100_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint
        ' Two nested gray rectangles draw a two-pixel border. The size is reduced by 1 and then by
        ' 3 because DrawRectangle covers one pixel more than the width and height it is given.
        e.Graphics.DrawRectangle(Pens.Gray, 0, 0, Me.Width - 1, Me.Height - 1)
        e.Graphics.DrawRectangle(Pens.Gray, 1, 1, Me.Width - 3, Me.Height - 3)
    End Sub


    Private Sub TextBox1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.Click
        TextBox1.SelectAll()
    End Sub

    Private Sub TextBox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox1.KeyPress
        ' Only the digits 0-9 and backspace (8) can be typed, so the fractional part comes only
        ' from ComboBox1.
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 8 Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub
    Private Sub TextBox1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.GotFocus
        TextBox1.SelectAll()

        TextBox1.BackColor = Color.PaleGoldenrod
        Label34.BackColor = Color.PaleGoldenrod
        Label25.Visible = True
        Label26.Visible = True
    End Sub

End Class
