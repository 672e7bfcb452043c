''' <summary>
''' Shows and prints the 1-1 lesson reports of one student. Load fills a hidden institution-info
''' grid and the student grid. Each selection change in the student grid reloads that student's
''' reports into DataGridView2, and the print handler draws straight from the grids, not from the
''' database. SiraTut and SayfaNo carry state from one PrintPage call to the next, so both buttons
''' reset them before previewing or printing through PrintDocument1.
''' </summary>
Public Class Form83

    '#### FORM HAREKET ETTIRMEK ICIN GEREKLI OLAN KOD BLOKU ####
    Dim NewPoint As New Point
    ''' <summary>
    ''' Together with X, holds the cursor's offset from the form origin for dragging by the title.
    ''' </summary>
    Dim X As Integer
    Dim Y As Integer
    '### HAREKETLI FORM SONA ERDI ####

#Region "Temel Componentler"

    '#### FORMUN GIYDIRILMESI KODU ####
    Function Giydir()
        ' For a 700-wide form, the middle title piece is 555 wide and the close button sits at x
        ' 660.
        Baslik_Sol.Left = 2 : Baslik_Sol.Top = 2
        Baslik_Orta.Left = 42 : Baslik_Orta.Top = 2 : Baslik_Orta.Width = Me.Width - 145
        Baslik_Sag.Left = Baslik_Orta.Width + 42 : Baslik_Sag.Top = 2
        Kapat.Top = 6 : Kapat.Left = Me.Width - 40
        Zaman.Parent = Alt_Sol : Zaman.Top = 4 : Zaman.Left = 1 : Zaman.Text = Today.Date.ToLongDateString
        Basligimiz.Parent = Baslik_Orta : Basligimiz.Left = 3 : Basligimiz.Top = 3 : Alt_Sol.Top = Me.Height - 25 : Alt_Sol.Left = 2
        Return 1
    End Function

    '#### KAPATMA BUTONUNUN GIYDIRILMESI ####
    Private Sub Kapat_MouseEnter(sender As Object, e As EventArgs) Handles Kapat.MouseEnter
        Kapat.Image = My.Resources.PencereButonKapatAktif2
    End Sub

    Private Sub Kapat_MouseLeave(sender As Object, e As EventArgs) Handles Kapat.MouseLeave
        Kapat.Image = My.Resources.PencereButonKapatPasif
    End Sub

    '### FORMU KAPATMA KODU ####
    Private Sub Kapat_Click(sender As Object, e As EventArgs) Handles Kapat.Click
        Me.Dispose()
    End Sub

    '### FORM HAREKET ETTIRME KOD BLOGU ####
    Private Sub Baslik_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseDown, Baslik_Orta.MouseDown, Baslik_Sag.MouseDown
        X = System.Windows.Forms.Control.MousePosition.X - Me.Location.X
        Y = System.Windows.Forms.Control.MousePosition.Y - Me.Location.Y
    End Sub

    Private Sub Baslik_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseMove, Baslik_Orta.MouseMove, Baslik_Sag.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Me.NewPoint = System.Windows.Forms.Control.MousePosition
            Me.NewPoint.X -= Me.X : Me.NewPoint.Y -= Me.Y
            Me.Location = Me.NewPoint
        End If
    End Sub

    '#### FORMUN CIZILMESI ####
    Private Sub Form83_Paint(sender As Object, e As PaintEventArgs) Handles Me.Paint
        e.Graphics.DrawRectangle(Pens.Gray, 0, 0, Me.Width - 1, Me.Height - 1)
        e.Graphics.DrawRectangle(Pens.Gray, 1, 1, Me.Width - 3, Me.Height - 3)
    End Sub

#End Region

    Dim OgrencilerTableAdapter As New Database3DataSetTableAdapters.OgrencilerTableAdapter
    Dim DanismanRaporTableAdapter As New Database3DataSetTableAdapters.DanismanRaporTableAdapter
    ''' <summary>
    ''' Next report row of DataGridView2 to print and the page being drawn; reset before every
    ''' preview or print.
    ''' </summary>
    Public SiraTut As Integer
    Public SayfaNo As Integer

    '#### FORM YUKLENIRKEN YAPILACAKLAR ####
    Private Sub Form83_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim Ogrenciler As New Database3DataSet.OgrencilerDataTable
        ' Rows 0 and 1 of this grid, column 1, become the heading on the first printed page.
        BilgilerTableAdapter.Fill(Database2DataSet.Bilgiler)
        ' Mono adds the rows of this hidden grid during the Fill without their values; binding it again reads them.
        BilgilerDataGridView.DataSource = Nothing : BilgilerDataGridView.DataSource = BilgilerBindingSource
        Giydir()
        OgrencilerTableAdapter.Fill(Ogrenciler)
        DataGridView1.Rows.Clear()
        ' An empty filter returns all students, ordered by class, name and surname. Cell 3 keeps
        ' the number that the report lookup uses.
        For Each Ogrenci As DataRow In Ogrenciler.Select("", "Sinifi, Adi, Soyadi")
            DataGridView1.Rows.Add(Trim(Ogrenci("Sinifi") & ""), Trim(Ogrenci("Adi") & ""), Trim(Ogrenci("Soyadi") & ""), Trim(Ogrenci("OgrenciNo") & ""))
        Next
        ' Lists the reports for whatever row is current once the grid is filled. With no current
        ' row, the report grid is simply cleared.
        RaporlariListele()
    End Sub

    ''' <summary>
    ''' Lists the 1-1 lesson reports of the student selected in DataGridView1, oldest first.
    ''' </summary>
    Function RaporlariListele()
        Dim Raporlar As New Database3DataSet.DanismanRaporDataTable
        DataGridView2.Rows.Clear()
        ' With no current student, the report grid stays empty and the function returns early.
        If DataGridView1.CurrentRow Is Nothing Then Return 1
        DanismanRaporTableAdapter.OgrNumarayaGoreBul(Raporlar, Trim(DataGridView1.CurrentRow.Cells(3).Value))
        ' Reports on the same date are ordered by start time.
        For Each Rapor As DataRow In Raporlar.Select("", "Tarihi, BaslangicSaat")
            ' Left keeps the first 10 characters of the date text. The six columns are date,
            ' "start - end", teacher full name, branch, topic and homework, and the print handler
            ' reads them by indexes 0 to 5.
            DataGridView2.Rows.Add(Microsoft.VisualBasic.Left(Rapor("Tarihi") & "", 10), Trim(Rapor("BaslangicSaat") & "") & " - " & Trim(Rapor("BitisSaat") & ""), Trim(Rapor("OgretmenAdi") & "") & " " & Trim(Rapor("OgretmenSoyadi") & ""), Trim(Rapor("Bransi") & ""), Trim(Rapor("KonuDusunce") & ""), Trim(Rapor("Odev") & ""))
        Next
        Return 1
    End Function

    Private Sub DataGridView1_SelectionChanged(sender As Object, e As EventArgs) Handles DataGridView1.SelectionChanged
        RaporlariListele()
    End Sub

    ''' <summary>
    ''' Draws the student's report card: institution and student on the first page, then one
    ''' block per report (date, hours, teacher and branch, topic and homework, wrapped to the page
    ''' width) until the bottom margin; the next page goes on from SiraTut.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(sender As Object, e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' Fonts are created on every page and disposed at the end of the same call.
        Dim fSayfaBaslik As Font = New Font("Arial", 16, FontStyle.Bold, GraphicsUnit.Point)
        Dim fBaslikAlti As Font = New Font("Arial", 12, FontStyle.Underline, GraphicsUnit.Point)
        Dim f10Normal As Font = New Font("Arial", 10, FontStyle.Regular, GraphicsUnit.Point)
        Dim f10Kalin As Font = New Font("Arial", 10, FontStyle.Bold, GraphicsUnit.Point)
        ' MarginBounds is in hundredths of an inch, and every vertical position below grows from
        ' its top.
        Dim SolKenar As Single = e.MarginBounds.Left
        Dim UstKenar As Single = e.MarginBounds.Top
        Dim Genislik As Single = e.MarginBounds.Width

        ' The page number is drawn at y 10, above the top margin.
        e.Graphics.DrawString("Sayfa : " & SayfaNo, f10Normal, Brushes.Black, SolKenar, 10)
        ' The first-page heading moves the cursor down 40, 30 and 30, so the first report starts
        ' 100 below the top margin.
        If SayfaNo = 1 Then
            e.Graphics.DrawString(Trim(BilgilerDataGridView.Rows(0).Cells(1).Value) & " " & Trim(BilgilerDataGridView.Rows(1).Cells(1).Value), fSayfaBaslik, Brushes.Black, SolKenar, UstKenar)
            UstKenar = UstKenar + 40
            e.Graphics.DrawString("1-1 DERS KARNESI", fBaslikAlti, Brushes.Black, SolKenar, UstKenar)
            UstKenar = UstKenar + 30
            e.Graphics.DrawString("Ogrenci : " & Trim(DataGridView1.CurrentRow.Cells(1).Value) & " " & Trim(DataGridView1.CurrentRow.Cells(2).Value) & "     Sinifi : " & Trim(DataGridView1.CurrentRow.Cells(0).Value) & "     Numarasi : " & Trim(DataGridView1.CurrentRow.Cells(3).Value), f10Kalin, Brushes.Black, SolKenar, UstKenar)
            UstKenar = UstKenar + 30
        End If

        Do While SiraTut <= DataGridView2.Rows.Count - 1
            Dim Satir As DataGridViewRow = DataGridView2.Rows(SiraTut)
            Dim Konu As String = "Konu / Dusunce : " & Satir.Cells(4).Value
            Dim Odev As String = "Odev : " & Satir.Cells(5).Value
            ' Measuring with the margin width wraps the text the same way the drawing below does,
            ' so the returned heights are the space each part will use.
            Dim KonuYukseklik As Single = e.Graphics.MeasureString(Konu, f10Normal, CInt(Genislik)).Height
            Dim OdevYukseklik As Single = e.Graphics.MeasureString(Odev, f10Normal, CInt(Genislik)).Height
            ' A block that does not fit goes to the next page, unless it is alone on its page.
            If UstKenar + 24 + KonuYukseklik + OdevYukseklik > e.MarginBounds.Bottom And UstKenar > e.MarginBounds.Top + 1 And Not (SayfaNo = 1 And SiraTut = 0) Then Exit Do
            ' A silver band 20 high holds the date, hours, teacher and branch. The text is drawn 2
            ' below the band's top, and the cursor then moves down 22.
            e.Graphics.FillRectangle(Brushes.Silver, SolKenar, UstKenar, Genislik, 20)
            e.Graphics.DrawString(Satir.Cells(0).Value & "   " & Satir.Cells(1).Value & "   " & Satir.Cells(2).Value & " (" & Satir.Cells(3).Value & ")", f10Kalin, Brushes.Black, SolKenar, UstKenar + 2)
            UstKenar = UstKenar + 22
            e.Graphics.DrawString(Konu, f10Normal, Brushes.Black, New RectangleF(SolKenar, UstKenar, Genislik, KonuYukseklik))
            UstKenar = UstKenar + KonuYukseklik
            e.Graphics.DrawString(Odev, f10Normal, Brushes.Black, New RectangleF(SolKenar, UstKenar, Genislik, OdevYukseklik))
            ' Leaves a 10-unit gap before the next block.
            UstKenar = UstKenar + OdevYukseklik + 10
            SiraTut += 1
        Loop

        ' Rows still left mean another page. SayfaNo is raised here so that the next call prints
        ' the right number and skips the heading.
        If SiraTut <= DataGridView2.Rows.Count - 1 Then
            SayfaNo += 1
            e.HasMorePages = True
        Else
            ' The creation-date line appears only on the last page, under the last block.
            e.Graphics.DrawString("* Rapor Olusturma Tarihi : " & Today.Date, f10Normal, Brushes.Black, SolKenar, UstKenar)
            e.HasMorePages = False
        End If
        fSayfaBaslik.Dispose()
        fBaslikAlti.Dispose()
        f10Normal.Dispose()
        f10Kalin.Dispose()
    End Sub

    '########## BUTON ISLEMLERI ##########
    Private Sub Dugme_MouseEnter(sender As Object, e As EventArgs) Handles Label8.MouseEnter, Label9.MouseEnter
        ' Both button labels share these handlers, and the late-bound sender takes the color.
        sender.BackColor = Color.FromArgb(193, 208, 227)
    End Sub
    Private Sub Dugme_MouseLeave(sender As Object, e As EventArgs) Handles Label8.MouseLeave, Label9.MouseLeave
        sender.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub Label8_Click(sender As Object, e As EventArgs) Handles Label8.Click
        If DataGridView2.Rows.Count = 0 Then
            MsgBox("Secilen Ogrencinin 1-1 Ders Raporu Bulunmamaktadir.", MsgBoxStyle.OkOnly, "Rapor Bulunamadi")
            Exit Sub
        End If
        ' Reset before every preview, since SiraTut is left past the last row after the previous
        ' run.
        SiraTut = 0
        SayfaNo = 1
        PrintPreviewDialog1.ShowDialog()
    End Sub

    Private Sub Label9_Click(sender As Object, e As EventArgs) Handles Label9.Click
        If DataGridView2.Rows.Count = 0 Then
            MsgBox("Secilen Ogrencinin 1-1 Ders Raporu Bulunmamaktadir.", MsgBoxStyle.OkOnly, "Rapor Bulunamadi")
            Exit Sub
        End If
        SiraTut = 0
        SayfaNo = 1
        ' A YaziciDenetleyici is set as the print controller on every click before printing.
        PrintDocument1.PrintController = New YaziciDenetleyici
        PrintDocument1.Print()
    End Sub
End Class
