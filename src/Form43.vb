' Renders the parent report into PrintPreviewControl1 and onto the printer through one PrintPage
' handler, so preview and print share the same public counters. Assigning the document to the
' preview or calling Print starts a new page run from whatever those counters hold, which is why
' every trigger here calls Sifirla first. Each page call may load the next student's lessons,
' draws headings and rows until the bottom margin, then either asks for another page or ends the
' run and sets how many preview rows to show. The track bar sets zoom as a percentage, and the
' hover handlers only recolour the label buttons.
Imports System.Drawing.Printing
''' <summary>
''' Veli Raporu preview and print for the students chosen on Form42. PrintDocument1_PrintPage walks
''' Form42.DataGridView1 one student at a time (BilgiSiraNo, OgrenciNo in cell 3): when BuyukDongu is
''' 0 it loads that student's 1-1 and group lessons between Form42's two dates into DataGridView2,
''' then draws the student's pages with the options ticked on Form42. SiraTut and SayfaNo are the row
''' and page within the student, TumsayfaNo the page of the whole report. Form42 resets all of them
''' before ShowDialog; every rebuild or print here resets them again through Sifirla.
''' </summary>
Public Class Form43
    ''' <summary>
    ''' Number of students to print, set from outside; the last one printed is at index
    ''' OgrenciSayimiz-1. Sifirla leaves it untouched.
    ''' </summary>
    Public OgrenciSayimiz As Integer
    Public SiraTut As Integer
    Public SayfaNo As Integer
    Public TumsayfaNo As Integer
    Public BilgiSiraNo As Integer
    Public BuyukDongu As Integer
    ''' <summary>
    ''' Set to True when a student has no lessons in the range; nothing here sets it back to False.
    ''' </summary>
    Public DersAlmayanVarmi As Boolean
    ''' <summary>
    ''' Kind heading last drawn. It is cleared for each new student and kept across that student's
    ''' pages, so a heading is not repeated on a continuation page.
    ''' </summary>
    Dim EskiTur As String
    Dim DerslerTableAdapter As New Database3DataSetTableAdapters.DerslerTableAdapter
    Dim GrupDersTableAdapter As New Database3DataSetTableAdapters.GrupDersTableAdapter

    Private Sub Form43_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.PrintPreviewControl1.Zoom = 1
        TrackBar1.BackColor = Color.FromArgb(217, 217, 217)
    End Sub

    ''' <summary>
    ''' Page numbers start at 1. BuyukDongu 0 makes the next PrintPage load the first student's
    ''' lessons before drawing. Returns 1.
    ''' </summary>
    Function Sifirla()
        SiraTut = 0
        SayfaNo = 1
        TumsayfaNo = 1
        BilgiSiraNo = 0
        BuyukDongu = 0
        Return 1
    End Function

    ''' <summary>
    ''' Puts the lessons of the student at BilgiSiraNo into DataGridView2: date, hour, lesson,
    ''' teacher, topic, attendance and kind, sorted by date or by lesson name as Form42 asks, with
    ''' the 1-1 lessons before the group lessons when they are to be kept apart.
    ''' </summary>
    Function OgrenciDersleriniDoldur()
        Dim OgrNo As String = Trim(Form42.DataGridView1.Rows(BilgiSiraNo).Cells(3).Value)
        Dim Dersler As New Database3DataSet.DerslerDataTable
        Dim GrupDersler As New Database3DataSet.GrupDersDataTable
        Dim Liste As New DataTable
        ' Tarih and DersNo are typed as Date and Integer so the sort below is chronological and
        ' numeric rather than text order.
        Liste.Columns.Add("Tarih", GetType(Date)) : Liste.Columns.Add("DersNo", GetType(Integer)) : Liste.Columns.Add("Saat") : Liste.Columns.Add("Ders")
        Liste.Columns.Add("Ogretmen") : Liste.Columns.Add("Konu") : Liste.Columns.Add("Yoklama") : Liste.Columns.Add("Turu")

        DerslerTableAdapter.IkiTarihArasiOgrenciDersleri(Dersler, OgrNo, Form42.DateTimePicker1.Value.Date, Form42.DateTimePicker2.Value.Date)
        For Each Ders As DataRow In Dersler.Rows
            ' Appending "" turns null fields into empty strings before Trim and Val.
            Liste.Rows.Add(Ders("DersTarihi"), Val(Ders("DersNo") & ""), Trim(Ders("DersSaati") & ""), Trim(Ders("DersinAdi") & ""), Trim(Ders("OgretmenAdi") & "") & " " & Trim(Ders("OgretmenSoyadi") & ""), Trim(Ders("Konu") & ""), Trim(Ders("Yoklama") & ""), "1-1 Dersler")
        Next
        GrupDersTableAdapter.IkiTarihArasiOgrenciDersleri(GrupDersler, Form42.DateTimePicker1.Value.Date, Form42.DateTimePicker2.Value.Date, OgrNo)
        For Each Ders As DataRow In GrupDersler.Rows
            Liste.Rows.Add(Ders("Tarih"), Val(Ders("DersNo") & ""), Trim(Ders("Saat") & ""), Trim(Ders("DersAdi") & ""), Trim(Ders("OgretmenAdi") & "") & " " & Trim(Ders("OgretmenSoyadi") & ""), Trim(Ders("Konu") & ""), Trim(Ders("Yoklama") & ""), "Grup Dersleri")
        Next

        ' The default order is date then lesson number, and RadioButton2 orders by lesson name
        ' first. CheckBox5 puts Turu in front; "1-1 Dersler" sorts before "Grup Dersleri" because
        ' a digit comes before a letter.
        Dim Sira As String = "Tarih, DersNo"
        If Form42.RadioButton2.Checked = True Then Sira = "Ders, Tarih, DersNo"
        If Form42.CheckBox5.Checked = True Then Sira = "Turu, " & Sira
        DataGridView2.Rows.Clear()
        For Each Satir As DataRow In Liste.Select("", Sira)
            ' Grid cell order is date, hour, lesson, teacher, topic, attendance, kind. PrintPage
            ' reads cells by these indexes, so the columns drawn must stay first and in this
            ' order.
            DataGridView2.Rows.Add(CDate(Satir("Tarih")).ToShortDateString, Satir("Saat"), Satir("Ders"), StrConv(Satir("Ogretmen"), VbStrConv.ProperCase), Satir("Konu"), Satir("Yoklama"), Satir("Turu"))
        Next
        If DataGridView2.Rows.Count = 0 Then
            DersAlmayanVarmi = True
            Label10.Visible = True
        End If
        Return 1
    End Function

    Protected Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' Fonts and the brush are created on every page call and disposed at its end.
        Dim fSayfaBaslik As Font = New Font("Arial", 16, FontStyle.Bold, GraphicsUnit.Point)
        Dim fBaslikAlti As Font = New Font("Arial", 12, FontStyle.Underline, GraphicsUnit.Point)
        Dim f9Normal As Font = New Font("Arial", 9, FontStyle.Regular, GraphicsUnit.Point)
        Dim f9Kalin As Font = New Font("Arial", 9, FontStyle.Bold, GraphicsUnit.Point)
        Dim NormalYazi As New SolidBrush(Color.Black)
        Dim SolKenar As Single = e.MarginBounds.Left
        Dim UstKenar As Single = e.MarginBounds.Top
        Dim AltKenar As Single = e.MarginBounds.Bottom
        Dim YaziciDostu As Boolean = Form42.CheckBox4.Checked
        ' The default five columns total 577 plus 2 between each. With attendance shown, Konu
        ' shrinks from 217 to 140 and Yoklama (65) is added. Column i is drawn from grid cell i.
        Dim Genislik() As Integer = {80, 90, 110, 130, 217}
        Dim Baslik() As String = {"Ders Tarihi", "Ders Saati", "Dersin Adi", "Ogretmen", "Konu"}
        Dim Sutun As Single
        If Form42.CheckBox2.Checked = True Then
            Genislik = New Integer() {80, 90, 110, 130, 140, 65}
            Baslik = New String() {"Ders Tarihi", "Ders Saati", "Dersin Adi", "Ogretmen", "Konu", "Yoklama"}
        End If

        '1. Yeni ogrenciye gecildiyse derslerini getir
        If BuyukDongu = 0 Then
            OgrenciDersleriniDoldur()
            BuyukDongu = 1
            SiraTut = 0
            SayfaNo = 1
            EskiTur = ""
        End If

        ' The page number is drawn at y=10, above the top margin.
        e.Graphics.DrawString("Sayfa : " & TumsayfaNo, f9Normal, NormalYazi, SolKenar, 10)

        '2. Ogrencinin ilk sayfasi: kurum, rapor basligi ve ogrenci bilgileri
        If SayfaNo = 1 Then
            Dim LogoGenislik As Integer = 0
            If Form42.CheckBox1.Checked = True Then
                Try
                    ' Logo size comes from the info grid's rows 3 and 4, divided by 4. For
                    ' example, 400 and 200 draw the logo 100 by 50, and the title then starts 101
                    ' to the right. Any failure, such as a missing file, skips the logo and leaves
                    ' the title at the margin.
                    Dim W As Integer = Val(Trim(Form42.BilgilerDataGridView.Rows(3).Cells(1).Value)) / 4
                    Dim H As Integer = Val(Trim(Form42.BilgilerDataGridView.Rows(4).Cells(1).Value)) / 4
                    Dim LogoYolu As String = My.Computer.FileSystem.CurrentDirectory & "/Logo/logo.bmp"
                    If Form5.GeciciMi = True Then LogoYolu = My.Computer.FileSystem.CurrentDirectory & "/Logo/Gecici.bmp"
                    Using Logo As Image = Image.FromFile(LogoYolu)
                        e.Graphics.DrawImage(Logo, SolKenar, UstKenar, W, H)
                    End Using
                    LogoGenislik = W + 1
                Catch
                End Try
            End If
            e.Graphics.DrawString(Trim(Form42.BilgilerDataGridView.Rows(0).Cells(1).Value) & " " & Trim(Form42.BilgilerDataGridView.Rows(1).Cells(1).Value), fSayfaBaslik, NormalYazi, SolKenar + LogoGenislik, UstKenar)
            If Form42.CheckBox3.Checked = True Then
                e.Graphics.DrawString(Form5.Label2.Text, f9Kalin, NormalYazi, SolKenar + LogoGenislik, UstKenar + 28)
            End If
            ' 52 for the title block and 30 for the subtitle before the student lines.
            UstKenar = UstKenar + 52
            e.Graphics.DrawString("VELI RAPORU (" & Format(Form42.DateTimePicker1.Text, "Short date") & " - " & Format(Form42.DateTimePicker2.Text, "Short date") & ")", fBaslikAlti, NormalYazi, SolKenar, UstKenar)
            UstKenar = UstKenar + 30

            Dim OgrNo As String = Trim(Form42.DataGridView1.Rows(BilgiSiraNo).Cells(3).Value)
            If Form42.CheckBox6.Checked = True Then
                Try
                    ' The file name is the prefix in info row 5 plus the student number plus
                    ' ".bmp". The photo is 90 by 110 at the right margin; the 56 added here plus
                    ' the 64 after the student lines make 120, so the table starts below the
                    ' 110-high photo.
                    Using Foto As Image = Image.FromFile(My.Computer.FileSystem.CurrentDirectory & "/Fotograflar/" & Trim(Form42.BilgilerDataGridView.Rows(5).Cells(1).Value) & OgrNo & ".bmp")
                        e.Graphics.DrawImage(Foto, e.MarginBounds.Right - 90, UstKenar, 90, 110)
                    End Using
                    UstKenar = UstKenar + 56
                Catch
                End Try
            End If
            e.Graphics.DrawString("Ogrenci    : " & Trim(Form42.DataGridView1.Rows(BilgiSiraNo).Cells(1).Value) & " " & Trim(Form42.DataGridView1.Rows(BilgiSiraNo).Cells(2).Value), f9Kalin, NormalYazi, SolKenar, UstKenar)
            e.Graphics.DrawString("Sinifi        : " & Trim(Form42.DataGridView1.Rows(BilgiSiraNo).Cells(0).Value), f9Kalin, NormalYazi, SolKenar, UstKenar + 18)
            e.Graphics.DrawString("Numarasi : " & OgrNo, f9Kalin, NormalYazi, SolKenar, UstKenar + 36)
            UstKenar = UstKenar + 64
        End If

        '3. Tablo basligi
        Sutun = SolKenar
        ' Each heading cell is filled black with white text unless the printer-friendly option is
        ' ticked, then outlined; every column step is its width plus 2.
        For i = 0 To Genislik.Length - 1
            If YaziciDostu = False Then e.Graphics.FillRectangle(Brushes.Black, Sutun, UstKenar - 2, Genislik(i), 20)
            e.Graphics.DrawRectangle(Pens.Black, Sutun, UstKenar - 2, Genislik(i), 20)
            e.Graphics.DrawString(Baslik(i), f9Kalin, IIf(YaziciDostu, Brushes.Black, Brushes.White), Sutun, UstKenar)
            Sutun = Sutun + Genislik(i) + 2
        Next
        UstKenar = UstKenar + 22

        '4. Dersler, sayfa dolana kadar
        Do While SiraTut <= DataGridView2.Rows.Count - 1 And UstKenar < AltKenar
            ' A kind heading is drawn only when the kind changes, and with the kind-first sort
            ' this happens once per kind.
            If Form42.CheckBox5.Checked = True And Trim(DataGridView2.Rows(SiraTut).Cells(6).Value) <> EskiTur Then
                EskiTur = Trim(DataGridView2.Rows(SiraTut).Cells(6).Value)
                e.Graphics.DrawString(EskiTur, f9Kalin, NormalYazi, SolKenar, UstKenar)
                UstKenar = UstKenar + 20
            End If
            Sutun = SolKenar
            For i = 0 To Genislik.Length - 1
                If YaziciDostu = False Then e.Graphics.DrawRectangle(Pens.Black, Sutun, UstKenar - 2, Genislik(i), 20)
                ' Text is clipped to the cell: 2 narrower than the column and 16 high.
                e.Graphics.DrawString(Trim(DataGridView2.Rows(SiraTut).Cells(i).Value & ""), f9Normal, NormalYazi, New RectangleF(Sutun + 1, UstKenar, Genislik(i) - 2, 16))
                Sutun = Sutun + Genislik(i) + 2
            Next
            SiraTut += 1
            UstKenar = UstKenar + 20
        Loop

        '5. Sayfa sonu: ayni ogrenci devam eder, siradaki ogrenciye gecilir ya da rapor biter
        If SiraTut <= DataGridView2.Rows.Count - 1 Then
            e.HasMorePages = True
            SayfaNo += 1
            TumsayfaNo += 1
        Else
            If DataGridView2.Rows.Count = 0 Then
                e.Graphics.DrawString("Bu tarihler arasinda ogrencinin dersi bulunmamaktadir.", f9Normal, NormalYazi, SolKenar, UstKenar)
            Else
                Dim Gelmedigi As Integer = 0
                For Each Satir As DataGridViewRow In DataGridView2.Rows
                    ' Absences are counted by the exact text "GELMEDI" in the attendance cell.
                    If Trim(Satir.Cells(5).Value) = "GELMEDI" Then Gelmedigi += 1
                Next
                e.Graphics.DrawString("Toplam Ders : " & DataGridView2.Rows.Count, f9Kalin, NormalYazi, SolKenar, UstKenar)
                If Form42.CheckBox2.Checked = True Then e.Graphics.DrawString("Gelmedigi Ders : " & Gelmedigi, f9Kalin, NormalYazi, SolKenar + 200, UstKenar)
            End If
            e.Graphics.DrawString("* Rapor Olusturma Tarihi : " & Today.Date, f9Normal, NormalYazi, SolKenar, UstKenar + 20)

            ' The next student starts on a new sheet. BuyukDongu 0 makes the next call load that
            ' student's lessons.
            BilgiSiraNo += 1
            If BilgiSiraNo <= OgrenciSayimiz - 1 Then
                BuyukDongu = 0
                TumsayfaNo += 1
                e.HasMorePages = True
            Else
                ' After the last student the preview shows every page stacked. For example,
                ' students with 1, 2 and 1 pages give TumsayfaNo 4 and 4 rows.
                PrintPreviewControl1.Rows = TumsayfaNo
                e.HasMorePages = False
            End If
        End If
        fSayfaBaslik.Dispose()
        fBaslikAlti.Dispose()
        f9Normal.Dispose()
        f9Kalin.Dispose()
        NormalYazi.Dispose()
    End Sub

    ''' <summary>
    ''' Resetting and reassigning the document re-renders the preview with the new anti-alias
    ''' setting.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        Sifirla()
        Me.PrintPreviewControl1.UseAntiAlias = CheckBox1.Checked
        Me.PrintPreviewControl1.Document = PrintDocument1
    End Sub

    Private Sub TrackBar1_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar1.Scroll
        ' The track bar value is a percentage: 100 gives zoom 1.0.
        Me.PrintPreviewControl1.Zoom = Me.TrackBar1.Value / 100
        Me.Label8.Text = "Zoom : %" & Me.TrackBar1.Value
    End Sub

    Private Sub Dugme_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label7.MouseEnter, Label11.MouseEnter, Label12.MouseEnter, Label13.MouseEnter
        ' sender is an Object, so BackColor is set through late binding.
        sender.BackColor = Color.FromArgb(193, 208, 227)
    End Sub
    Private Sub Dugme_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label7.MouseLeave, Label11.MouseLeave, Label12.MouseLeave, Label13.MouseLeave
        sender.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    ''' <summary>
    ''' Sayfa Ayarlari: the preview is rebuilt only when the new page settings are confirmed.
    ''' </summary>
    Private Sub Label13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label13.Click
        Dim result As Windows.Forms.DialogResult
        result = PageSetupDialog1.ShowDialog
        Sifirla()
        If (result = Windows.Forms.DialogResult.OK) Then
            Me.PrintPreviewControl1.Document = PrintDocument1
        End If
    End Sub

    ''' <summary>
    ''' Yazici Ayarlari: prints after the printer dialog is confirmed.
    ''' </summary>
    Private Sub Label12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label12.Click
        Dim result As Windows.Forms.DialogResult
        ' Reset comes before the dialog, so a confirmed print starts from the first student.
        Sifirla()
        result = PrintDialog1.ShowDialog
        If (result = Windows.Forms.DialogResult.OK) Then
            PrintDocument1.PrintController = New YaziciDenetleyici
            PrintDocument1.Print()
        End If
    End Sub

    ''' <summary>
    ''' Yazdir: prints straight away with the current printer and page settings.
    ''' </summary>
    Private Sub Label11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label11.Click
        Sifirla()
        PrintDocument1.PrintController = New YaziciDenetleyici
        PrintDocument1.Print()
    End Sub

    Private Sub Label7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label7.Click
        Me.Dispose()
    End Sub
End Class
