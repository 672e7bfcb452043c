Partial Public Class Form100
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Ends the highlight that focus gives the fee box: the box and its label go white and the two
    ''' hint labels are hidden again.
    ''' </summary>
    Private Sub TextBox1_LostFocus(sender As Object, e As System.EventArgs) Handles TextBox1.LostFocus
        TextBox1.BackColor = Color.White
        Label34.BackColor = Color.White
        Label25.Visible = False
        Label26.Visible = False
    End Sub

    ''' <summary>
    ''' While the dropdown has focus, it and its label are tinted and the two hint labels are shown.
    ''' The LostFocus handler below undoes all of this.
    ''' </summary>
    Private Sub ComboBox1_GotFocus(sender As Object, e As System.EventArgs) Handles ComboBox1.GotFocus
        ComboBox1.BackColor = Color.PaleGoldenrod
        Label12.BackColor = Color.PaleGoldenrod
        Label25.Visible = True
        Label26.Visible = True
    End Sub

    Private Sub ComboBox1_LostFocus(sender As Object, e As System.EventArgs) Handles ComboBox1.LostFocus
        ComboBox1.BackColor = Color.White
        Label12.BackColor = Color.FromArgb(201, 213, 218)
        Label25.Visible = False
        Label26.Visible = False
    End Sub

    ''' <summary>
    ''' Opens the fee editor for the double-clicked student. This is allowed only when that student
    ''' still exists in the student table.
    ''' </summary>
    Private Sub DataGridView3_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView3.CellDoubleClick
        If DataGridView3.Rows.Count > 0 Then
            ' Reloads the student table filtered by the row's student number. The bound grid then
            ' holds that student's record, or nothing if it was deleted.
            OgrencilerTableAdapter.FillBy(Database3DataSet.Ogrenciler, Trim(DataGridView3.CurrentRow.Cells(0).Value))

            ' Exactly one matching row means the student record still exists. Zero rows goes to
            ' the message below.
            If OgrencilerDataGridView.Rows.Count = 1 Then


                ' Form99 learns which window called it and which grid row to update. The row index
                ' lets the editor write back to the right line of this grid.
                Form99.Nerden.Text = "Form100"
                Form99.SatirNo.Text = DataGridView3.CurrentRow.Index
                Form99.OgrenciNo.Text = Trim(DataGridView3.CurrentRow.Cells(0).Value)
                Form99.DersKodu.Text = Trim(DersKodumuz)
                Dim deg As Decimal
                Dim deg2 As Integer
                ' Column 4 holds the fee as a decimal. It is split into whole units and
                ' hundredths. For 125.50, the box gets 125 and deg2 = 12550 - 12500 = 50.
                deg = CDec(DataGridView3.CurrentRow.Cells(4).Value)
                Form99.TextBox1.Text = Int(CDec(deg))
                deg2 = Convert.ToDouble(deg * 100) - (CDbl(Form99.TextBox1.Text) * 100)
                ' The hundredths pick the dropdown entry by position. A fee of 125.50 selects
                ' index 50.
                Form99.ComboBox1.SelectedIndex = Int(deg2)
                Form99.Label3.Text = ": " & Trim(DataGridView3.CurrentRow.Cells(1).Value)
                Form99.Label4.Text = ": " & Trim(DataGridView3.CurrentRow.Cells(2).Value)
                Form99.CheckBox1.Checked = False

                Form99.TextBox1.Select()
                Form99.ShowDialog()
            Else
                ' Shown when the filtered load found no record. The fee of a student removed from
                ' the system cannot be edited here.
                MsgBox(Trim(DataGridView3.CurrentRow.Cells(1).Value) & " " & Trim(DataGridView3.CurrentRow.Cells(2).Value) & " Adli Ogrencinin Kaydi Sistemden Daha Once Silinmistir. Bu Sebeple Ogrencinin Ders Ucreti Bilgileri Guncellenemez.", , "Ogrenci Silinmis")
            End If
        End If
    End Sub


    ''' <summary>
    ''' Hover turns this label blue, and leaving turns it black, so it reads as a link. The same
    ''' pair exists for Label31.
    ''' </summary>
    Private Sub Label14_MouseEnter(sender As Object, e As EventArgs) Handles Label14.MouseEnter
        Label14.ForeColor = Color.Blue
    End Sub

    Private Sub Label14_MouseLeave(sender As Object, e As EventArgs) Handles Label14.MouseLeave
        Label14.ForeColor = Color.Black
    End Sub

    Private Sub Label31_MouseEnter(sender As Object, e As EventArgs) Handles Label31.MouseEnter
        Label31.ForeColor = Color.Blue
    End Sub

    Private Sub Label31_MouseLeave(sender As Object, e As EventArgs) Handles Label31.MouseLeave
        Label31.ForeColor = Color.Black
    End Sub

    ''' <summary>
    ''' Opens Form16 in group mode. It passes the lesson name from this label, the teacher code held
    ''' in Label4 and the group lesson code.
    ''' </summary>
    Private Sub Label14_Click(sender As Object, e As System.EventArgs) Handles Label14.Click
        Form16.NerdenGeldin.Text = "Grup"
        Form16.GelenDersinAdi.Text = Trim(Label14.Text)
        Form16.OgretmenKod.Text = Trim(Label4.Text)
        Form16.GrpDersKodu.Text = Trim(DersKodumuz)
        Form16.ShowDialog()
    End Sub

    ''' <summary>
    ''' Button-like labels take a blue-grey background on hover and return to light grey on leave.
    ''' The same pattern repeats for Label24, Label27, Label28 and Label29.
    ''' </summary>
    Private Sub Label5_MouseEnter(sender As Object, e As EventArgs) Handles Label5.MouseEnter
        Label5.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label5_MouseLeave(sender As Object, e As EventArgs) Handles Label5.MouseLeave
        Label5.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub Label24_MouseEnter(sender As Object, e As EventArgs) Handles Label24.MouseEnter
        Label24.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label24_MouseLeave(sender As Object, e As EventArgs) Handles Label24.MouseLeave
        Label24.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub Label27_MouseEnter(sender As Object, e As EventArgs) Handles Label27.MouseEnter
        Label27.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label27_MouseLeave(sender As Object, e As EventArgs) Handles Label27.MouseLeave
        Label27.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub Label28_MouseEnter(sender As Object, e As EventArgs) Handles Label28.MouseEnter
        Label28.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label28_MouseLeave(sender As Object, e As EventArgs) Handles Label28.MouseLeave
        Label28.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub Label29_MouseEnter(sender As Object, e As EventArgs) Handles Label29.MouseEnter
        Label29.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label29_MouseLeave(sender As Object, e As EventArgs) Handles Label29.MouseLeave
        Label29.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub Label5_Click(sender As Object, e As System.EventArgs) Handles Label5.Click
        'Yetki 1: Ders Olusturma
        If Trim(Form5.Kullanici) <> "Yonetici" Then
            ' Users other than "Yonetici" are checked for permission 1. YetkiBul fills Form5's
            ' permission grid, and an empty grid is taken as no permission.
            Form5.YetkiBul(1)
            If Form5.YetkilerDataGridView.Rows.Count = 0 Then
                MsgBox("          Ders Olusturma (Derse Ogrenci Ekleme) Yetkiniz Yoktur.", , "Yetki Kisitlamasi")
                Exit Sub
            End If
        End If

        ' Form39 is opened with mode "3" in Label2, then shown modally to add students to the
        ' lesson.
        Form39.Label2.Text = "3"
        Form39.ShowDialog()
    End Sub

    ''' <summary>
    ''' Removes the selected student from the group lesson. It needs permission 2 and a
    ''' confirmation. It then deletes the records, logs the change, refreshes the caller and
    ''' recomputes the count and the total fee.
    ''' </summary>
    Private Sub Label24_Click(sender As Object, e As System.EventArgs) Handles Label24.Click
        'Yetki 2: Derse Yazilmis Dersi Silme
        If Trim(Form5.Kullanici) <> "Yonetici" Then
            Form5.YetkiBul(2)
            If Form5.YetkilerDataGridView.Rows.Count = 0 Then
                MsgBox("          Yazilmis Dersi Silme (Dersten Ogrenci Cikarma) Yetkiniz Yoktur.", , "Yetki Kisitlamasi")
                Exit Sub
            End If
        End If

        ' A group lesson must keep at least one student. The last one can only go by deleting the
        ' whole lesson.
        If DataGridView3.Rows.Count = 1 Then

            MsgBox("          Her Grup Dersine Kayitli En Az 1 Ogrenci Bulunmalidir. Bu Sebeple Son Ogrenci Dersten Cikarilamiyor. Dilerseniz, 'Dersi Sil' Butonuna Basarak Bu Grup Dersini Tamamen Sistemden Silebilirsiniz. (Eger Bu Ogrenciyi Dersten Cikarmak Istiyorsaniz, Once Derse Baska Ogrenciler Ekleyip Daha Sonra Bu Ogrenciyi Cikarmayi Deneyin)", , "Derse Kayitli Son Ogrenci Cikarilamaz")
            Exit Sub

        End If

        Dim LblOgrAdSoyad As String
        Dim saat, dakika As Integer
        Dim dakikaText As String
        Dim holdme As Integer
        Dim Tutar As Decimal
        Dim ZamaniString As String
        Dim SilinecekSatir As Integer
        Dim hataverdi As Exception

        ' Builds the time as zero-padded HH:mm for the history row. For example, 9:05 gives "09"
        ' and "05", which become "09:05".
        saat = Now.Hour
        dakika = Now.Minute
        ZamaniString = CStr(saat)
        If Len(ZamaniString) = 1 Then
            ZamaniString = "0" & ZamaniString
        End If
        dakikaText = CStr(dakika)
        If (Len(dakikaText) = 1) Then
            dakikaText = "0" & dakikaText
        End If

        ZamaniString = ZamaniString & ":" & dakikaText

        ' CurrentRow can be missing when no cell is selected. In that case the first row is used
        ' instead.
        Try
            SilinecekSatir = DataGridView3.CurrentRow.Index
        Catch hataverdi
            SilinecekSatir = 0
        End Try


        ' Columns 0, 1 and 2 are the student number, first name and last name. The name is used in
        ' both the confirmation and the success messages.
        LblOgrAdSoyad = Trim(DataGridView3.Rows(SilinecekSatir).Cells(1).Value) & " " & Trim(DataGridView3.Rows(SilinecekSatir).Cells(2).Value)
        If MsgBox("          " & LblOgrAdSoyad & " Adli Ogrenciyi Dersten Cikarmak Istediginize Emin Misiniz?", MsgBoxStyle.YesNo, "Cikarma Onayi") = MsgBoxResult.No Then
            Exit Sub
        End If

        ' The student's link is deleted from both the lesson table and the group-student table.
        ' Both are keyed by the lesson code and the student number.
        GrupDersTableAdapter.BirOgrencininDersiniSil(Trim(DersKodumuz), Trim(DataGridView3.Rows(SilinecekSatir).Cells(0).Value))
        GrupDersOgrenciTableAdapter.OgrencininDersiniSil(Trim(DersKodumuz), Trim(DataGridView3.Rows(SilinecekSatir).Cells(0).Value))
        ' The student history note records the group name, teacher, date and time taken from this
        ' window's labels. These labels must already be filled when the window opens.
        IslemGecmisiOgrenciYeniTableAdapter.Insert(Trim(DataGridView3.Rows(SilinecekSatir).Cells(0).Value), Trim(DataGridView3.Rows(SilinecekSatir).Cells(1).Value), Trim(DataGridView3.Rows(SilinecekSatir).Cells(2).Value), "Silme", Format(Today.Date, "Short Date"), Trim(ZamaniString), "GRUP DERSTEN SILME (Grup: " & Trim(Label214.Text) & ", Ogretmen: " & Trim(Label15.Text) & ", Tarih: " & Trim(Label16.Text) & ", Saat: " & Trim(Label17.Text) & ")", Trim(Form5.Kullanici))


        ' Calls the student adapter's group-lesson update with 1 for this student, in step with
        ' the link deletions above.
        OgrencilerTableAdapter.GrupDersVersSil(1, Trim(DataGridView3.Rows(SilinecekSatir).Cells(0).Value))

        ' Refreshes Form1's student table only when this window was opened from Form1 and the
        ' removed student is the one shown there.
        If Trim(Label20.Text) = "Form1" AndAlso Trim(DataGridView3.Rows(SilinecekSatir).Cells(0).Value) = Trim(Form1.OgrNumara.Text) Then
            Form1.SecilenOgrenciyiTabloyaDoldur()
        End If
        ' The grid row is removed only after the database and history writes. Until then, the
        ' row's cells are still needed for the student number and name.
        DataGridView3.Rows.Remove(DataGridView3.Rows(SilinecekSatir))

        Label221.Text = "Derse Kayitli Ogrenci Sayisi : " & CStr(DataGridView3.Rows.Count)

        ' Recomputes the total by summing column 4 over the remaining rows. For example, fees
        ' 100.00 and 150.50 give 250.50, shown as "250.50 TL" with thousands grouping.
        Tutar = 0
        For holdme = 0 To DataGridView3.Rows.Count - 1
            Tutar = Tutar + DataGridView3.Rows(holdme).Cells(4).Value
        Next
        Label22.Text = "Ogrencilerin Odeyecegi Toplam Ucret : " & Format(Tutar, "#,##0.00") & " TL"
        MsgBox("          " & LblOgrAdSoyad & " Adli Ogrenci Grup Dersinden Basariyla Cikarildi", , "Ogrenciyi Dersten Cikarma Basarili")
    End Sub

    ''' <summary>
    ''' Shows the success message once KonuGuncelle returns. Unlike the other actions, this one
    ''' checks no permission.
    ''' </summary>
    Private Sub Label27_Click(sender As Object, e As System.EventArgs) Handles Label27.Click
        KonuGuncelle()
        MsgBox("          Dersin Konusu Basariyla Guncellenmistir", , "Guncelleme Basarili")
    End Sub

    ''' <summary>
    ''' Fee changes need permission 3 for anyone but "Yonetici". The work itself is done by
    ''' UcretGuncelle.
    ''' </summary>
    Private Sub Label28_Click(sender As Object, e As System.EventArgs) Handles Label28.Click
        'Yetki3: Yazilmis Derslerin Ucret Bilgilerini Degistir
        If Trim(Form5.Kullanici) <> "Yonetici" Then
            Form5.YetkiBul(3)
            If Form5.YetkilerDataGridView.Rows.Count = 0 Then
                MsgBox("          Yazilmis Derslerin Ucret Bilgilerini Değiştirme (Guncelleme) Yetkiniz Yoktur.", , "Yetki Kisitlamasi")
                Exit Sub
            End If
        End If
        UcretGuncelle()

    End Sub

    ''' <summary>
    ''' Deletes the whole group lesson. It uses the same permission 2 as removing one student and
    ''' asks for a confirmation first.
    ''' </summary>
    Private Sub Label29_Click(sender As Object, e As System.EventArgs) Handles Label29.Click
        'Yetki2: Yazilmis Dersi Silme
        If Trim(Form5.Kullanici) <> "Yonetici" Then
            Form5.YetkiBul(2)
            If Form5.YetkilerDataGridView.Rows.Count = 0 Then
                MsgBox("          Yazilmis Dersi Silme (Dersten Ogrenci Silme) Yetkiniz Yoktur.", , "Yetki Kisitlamasi")
                Exit Sub
            End If
        End If

        If MsgBox("          Grup Dersiniz Sistemden Kalici Olarak Silinecektir. Silme Islemini Onayliyor musunuz?", MsgBoxStyle.YesNo, "Grup Ders Silme Onayi") = MsgBoxResult.No Then
            Exit Sub
        End If

        Dim saat, dakika As Integer
        Dim dakikaText As String
        Dim ZamaniString As String
        Dim holdme As Integer

        saat = Now.Hour
        dakika = Now.Minute
        ZamaniString = CStr(saat)
        If Len(ZamaniString) = 1 Then
            ZamaniString = "0" & ZamaniString
        End If
        dakikaText = CStr(dakika)
        If (Len(dakikaText) = 1) Then
            dakikaText = "0" & dakikaText
        End If

        ZamaniString = ZamaniString & ":" & dakikaText


        ' The lesson is deleted by its code from all three group tables: lesson, teacher and
        ' student.
        GrupDersTableAdapter.BirGrupDersSil(Trim(DersKodumuz))
        GrupDersOgretmenTableAdapter.BirGrupDersSil(Trim(DersKodumuz))
        GrupDersOgrenciTableAdapter.BirGrupDersSil(Trim(DersKodumuz))

        ' One teacher history row is written, using the teacher code and name held in Label4,
        ' Label1 and Label2.
        IslemGecmisiOgretmenYeniTableAdapter.Insert(Trim(Label4.Text), Trim(Label1.Text), Trim(Label2.Text), "Silme", Format(Today.Date, "Short Date"), Trim(ZamaniString), "GRUP DERSI SILINDI. (Grup: " & Trim(Label214.Text) & ", Tarih: " & Trim(Label16.Text) & ", Saat: " & Trim(Label17.Text) & ")", Trim(Form5.Kullanici))

        ' The grid rows are read here, before the grid is cleared below. Each listed student gets
        ' the same group-lesson update and a history row.
        For holdme = 0 To DataGridView3.Rows.Count - 1
            OgrencilerTableAdapter.GrupDersVersSil(1, Trim(DataGridView3.Rows(holdme).Cells(0).Value))
            IslemGecmisiOgrenciYeniTableAdapter.Insert(Trim(DataGridView3.Rows(holdme).Cells(0).Value), Trim(DataGridView3.Rows(holdme).Cells(1).Value), Trim(DataGridView3.Rows(holdme).Cells(2).Value), "Silme", Format(Today.Date, "Short Date"), Trim(ZamaniString), "GRUP DERSI SILINDI. (Grup: " & Trim(Label214.Text) & ", Ogretmen: " & Trim(Label15.Text) & ", Tarih: " & Trim(Label16.Text) & ", Saat: " & Trim(Label17.Text) & ")", Trim(Form5.Kullanici))
        Next

        ' After deletion the grid and summary labels are reset to zero by hand. No reload happens.
        DataGridView3.Rows.Clear()
        Label221.Text = "Derse Kayitli Ogrenci Sayisi : " & "0"
        Label22.Text = "Ogrencilerin Odeyecegi Toplam Ucret : " & "0,00 TL"

        ' Label20 holds the name of the window that opened this one. That window's tables are
        ' refilled so they no longer show the deleted lesson.
        If Trim(Label20.Text) = "Form1" Then
            Form1.SecilenOgrenciyiTabloyaDoldur()
            Form1.SecilenOgretmeniTabloyaDoldur()

        End If

        If Trim(Label20.Text) = "Form102" Then
            Form102.TabloDoldur()
        End If
        MsgBox("          Grup Dersiniz Sistemden Basariyla Silinmistir", , "Silme Islemi Basarili")
        ' The window is disposed, since the lesson it showed no longer exists.
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Opens Form115 for this lesson. Its dropdown is filled with a copy of Form102's ComboBox3
    ''' entries.
    ''' </summary>
    Private Sub Label31_Click(sender As Object, e As System.EventArgs) Handles Label31.Click
        Form115.ComboBox1.Items.Clear()
        If Form102.ComboBox3.Items.Count > 0 Then
            Dim holdme As Integer
            For holdme = 0 To Form102.ComboBox3.Items.Count - 1
                Form115.ComboBox1.Items.Add(Form102.ComboBox3.Items(holdme))
            Next
            ' When entries were copied, the last one is preselected. When there are none, the
            ' dropdown stays empty.
            Form115.ComboBox1.SelectedIndex = Form115.ComboBox1.Items.Count - 1
        End If
        Form115.GrpDersKodu.Text = Trim(DersKodumuz)
        Form115.ShowDialog()
    End Sub
End Class
