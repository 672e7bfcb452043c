''' <summary>
''' Picks a student to add to a lesson. Mode "3" (Label2, set by Form100): the group lesson open on
''' Form100 (DersKodumuz). The student gets the lesson's rows with the checks Form104 makes when it
''' copies a group lesson, and Form100's list and totals follow, as Form100 does not reload.
''' </summary>
Public Class Form39
    ''' <summary>
    ''' Drag offset and target point shared by Baslik_MouseDown and Baslik_MouseMove.
    ''' </summary>
    Dim NewPoint As Point
    Dim X, Y As Integer

    ''' <summary>
    ''' Same title-bar layout as the other windows: positions follow Me.Width and Me.Height at load
    ''' time.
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
        ' Disposes the form rather than only hiding it, as Label4_Click also does after a
        ' successful add.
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

    Private Sub Form39_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint
        e.Graphics.DrawRectangle(Pens.Gray, 0, 0, Me.Width - 1, Me.Height - 1)
        e.Graphics.DrawRectangle(Pens.Gray, 1, 1, Me.Width - 3, Me.Height - 3)
    End Sub
    Private Sub Form39_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Giydir()
        ' Label2 only carries the mode value that Label4_Click tests, so it is never shown.
        Label2.Visible = False
        OgrencilerTableAdapter1.Fill(Database3DataSet.Ogrenciler)
        DataGridView1.Rows.Clear()
        For Each Satir As DataRow In Database3DataSet.Ogrenciler.Rows
            ' GrupHakki goes through ToString and Val, so a null count shows as 0; this fourth
            ' cell is what Label4_Click reads as remaining rights.
            DataGridView1.Rows.Add(Trim(Satir("OgrenciNo")), Trim(Satir("Adi")), Trim(Satir("Soyadi")), Val(Satir("GrupHakki").ToString))
        Next
        ' The fee starts as that of the lesson's first student.
        If Form100.DataGridView3.Rows.Count > 0 Then
            ' Splits the first student's fee into lira and kurus. For example, 125.50 puts "125"
            ' in TextBox1 and selects index 50, since 125.5*100 - 125*100 = 50.
            Dim Ucret As Decimal = CDec(Form100.DataGridView3.Rows(0).Cells(4).Value)
            TextBox1.Text = Int(Ucret)
            ComboBox1.SelectedIndex = CInt(Ucret * 100 - Int(Ucret) * 100)
        Else
            ComboBox1.SelectedIndex = 0
        End If
    End Sub

    Private Sub TextBox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox1.KeyPress
        ' Only the digits 0-9 (48-57) and backspace (8) get through, so lira stays whole and kurus
        ' comes from ComboBox1.
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 8 Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.Click
        ' Does nothing outside mode "3" or when no student row is selected.
        If Trim(Label2.Text) <> "3" Or DataGridView1.CurrentRow Is Nothing Then Exit Sub
        Dim OgrNo As String = Trim(DataGridView1.CurrentRow.Cells(0).Value)
        Dim OgrAdi As String = Trim(DataGridView1.CurrentRow.Cells(1).Value)
        Dim OgrSoyadi As String = Trim(DataGridView1.CurrentRow.Cells(2).Value)
        Dim KalanHak As Integer = Val(DataGridView1.CurrentRow.Cells(3).Value)

        ' Compares against the student numbers already listed in Form100's grid, cell 0, so the
        ' same student is not added twice.
        For i = 0 To Form100.DataGridView3.Rows.Count - 1
            If Trim(Form100.DataGridView3.Rows(i).Cells(0).Value) = OgrNo Then
                MsgBox(OgrNo & " Nolu Ogrenci, Bu Derse Zaten kayitli", , "Ogrenci Daha Onceden Kaydedilmis!")
                Exit Sub
            End If
        Next

        ' The lesson's fields are copied into locals before the conflict checks, because Cakisma
        ' below refills the same GrupDers table and would overwrite this row.
        GrupDersTableAdapter1.DersKodunaGoreBul(Database3DataSet.GrupDers, Trim(Form100.DersKodumuz))
        If Database3DataSet.GrupDers.Rows.Count = 0 Then Exit Sub
        Dim Ders As DataRow = Database3DataSet.GrupDers.Rows(0)
        Dim Tarih As Date = CDate(Ders("Tarih"))
        Dim DersNo As Integer = Ders("DersNo")
        Dim Kod As String = Trim(Ders("DersKodu"))
        Dim DersAdi, Saat, OgrtNo, OgrtAd, OgrtSoyad, GrupAdi, GrupKodu, Konu, Derslik As String
        DersAdi = Trim(Ders("DersAdi")) : Saat = Trim(Ders("Saat"))
        OgrtNo = Trim(Ders("OgretmenNo")) : OgrtAd = Trim(Ders("OgretmenAdi")) : OgrtSoyad = Trim(Ders("OgretmenSoyadi"))
        GrupAdi = Trim(Ders("GrupAdi")) : GrupKodu = Trim(Ders("GrupKodu"))
        Konu = Trim(Ders("Konu").ToString) : Derslik = Trim(Ders("derslik").ToString)

        ' Either an existing group lesson or a 1-1 lesson for this student with the same date and
        ' lesson number stops the add.
        GrupDersTableAdapter1.Cakisma(Database3DataSet.GrupDers, Tarih, OgrNo, DersNo)
        If Database3DataSet.GrupDers.Rows.Count > 0 Then
            MsgBox("          " & OgrAdi & " " & OgrSoyadi & " Adli Ogrencinin Ayni Tarih ve Saatte Baska Bir Grup Dersi Vardir. Ogrenci Ayni Tarih ve Saatte Iki Farkli Grup Dersine Katilamaz.", , "Ders Cakismasi")
            Exit Sub
        End If
        DerslerTableAdapter1.DersCakismasiKontrol(Database3DataSet.Dersler, Tarih, OgrNo, DersNo)
        If Database3DataSet.Dersler.Rows.Count > 0 Then
            MsgBox("          " & OgrAdi & " " & OgrSoyadi & " Adli Ogrencinin Ayni Tarih ve Saatte 1-1 Dersi Vardir. Ogrenci Ayni Tarih ve Saatte Iki Farkli Derse Katilamaz.", , "Ders Cakismasi")
            Exit Sub
        End If
        ' A remaining right of 0 or less only warns; answering Yes goes on and adds the student
        ' anyway.
        If KalanHak < 1 Then
            If MsgBox("          " & OgrAdi & " " & OgrSoyadi & " Adli Ogrencinizin " & KalanHak & " Adet Grup Ders Hakki Kalmis. Yine de Derse Eklensin mi? (Kalan Hakki Negatife Duser)", MsgBoxStyle.YesNo, "Ogrencinin Ders Hakki Dolmus.!") = MsgBoxResult.No Then Exit Sub
        End If

        ' Lira text plus kurus over 100. For example, "125" and "50" give 125.50; an empty box
        ' counts as 0 through Val.
        Dim Ucret As Decimal = Val(Trim(TextBox1.Text)) + Val(ComboBox1.Text) / 100
        ' Writes two rows, one in GrupDers and one in GrupDersOgrenci, which holds the formatted
        ' fee; both mark attendance as "GELDI".
        GrupDersTableAdapter1.Insert(Kod, Tarih, Saat, DersNo, DersAdi, OgrNo, OgrAdi, OgrSoyadi, OgrtNo, OgrtAd, OgrtSoyad, GrupAdi, GrupKodu, Konu, "GELDI", Derslik)
        GrupDersOgrenciTableAdapter1.Insert(Kod, Tarih, Saat, DersNo, DersAdi, GrupAdi, GrupKodu, Format(Ucret, "#,##0.00"), OgrNo, OgrAdi, OgrSoyadi, Konu, OgrtAd, OgrtNo, OgrtSoyad, "GELDI")
        ' Runs only after both inserts, so the student's counter is changed only when the student
        ' was actually added.
        OgrencilerTableAdapter1.GrupDersVersSil(-1, OgrNo)
        ' Logs the action in the student's history, recording the date, time, lesson details and
        ' the user from Form5.Kullanici.
        Form100.IslemGecmisiOgrenciYeniTableAdapter.Insert(OgrNo, OgrAdi, OgrSoyadi, "Ders Olusturma", Format(Today.Date, "Short Date"), Format(Now, "HH:mm"), "GRUP DERSE EKLEME (Grup: " & GrupAdi & ", Ogretmen: " & OgrtAd & " " & OgrtSoyad & ", Tarih: " & Format(Tarih, "Short date") & ", Saat: " & Saat & ")", Trim(Form5.Kullanici))

        ' Cell 3 stays empty and the fee goes into cell 4, the cell that Load and the total below
        ' read.
        Form100.DataGridView3.Rows.Add(OgrNo, OgrAdi, OgrSoyadi, "", Format(Ucret, "#,##0.00"))
        Dim Toplam As Decimal = 0
        ' Re-sums the fee of every row, new row included. For example, 100.00 and 125.50 give
        ' 225.50 in Label22.
        For i = 0 To Form100.DataGridView3.Rows.Count - 1
            Toplam += CDec(Form100.DataGridView3.Rows(i).Cells(4).Value)
        Next
        Form100.Label221.Text = "Derse Kayitli Ogrenci Sayisi : " & Form100.DataGridView3.Rows.Count
        Form100.Label22.Text = "Ogrencilerin Odeyecegi Toplam Ucret : " & Format(Toplam, "#,##0.00") & " TL"
        Me.Dispose()
    End Sub

    Private Sub Label4_MouseEnter(sender As Object, e As EventArgs) Handles Label4.MouseEnter
        Label4.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label4_MouseLeave(sender As Object, e As EventArgs) Handles Label4.MouseLeave
        Label4.BackColor = Color.FromArgb(242, 242, 242)
    End Sub
End Class
