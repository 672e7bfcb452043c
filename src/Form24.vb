''' <summary>
''' Draws the lesson rows held in Form23.DataGridView2 as a paged list into PrintDocument1, one
''' block per student, and the embedded preview and the printer both use that document. PrintPage
''' runs once per page and keeps its place in the public fields: SiraTut is the next grid row,
''' SayfaNo is the page being drawn, and TasmaVar says whether that page continues a student cut off
''' at the bottom of the previous one. PrintPage never rewinds these fields, so every action that
''' rebuilds the output, for the preview or the printer, first sets SiraTut to 0 and SayfaNo to 1.
''' Column widths come from the six combo boxes, shading from Form23.CheckBox3 and the
''' one-student-per-page mode from Form23.RadioButton1. The WndProc override turns mouse-wheel turns
''' into page scrolls of the preview.
''' </summary>
Public Class Form24

    ''' <summary>
    ''' Index of the next Form23.DataGridView2 row to draw. It keeps its value between PrintPage
    ''' calls, so each page resumes where the previous page stopped.
    ''' </summary>
    Public SiraTut As Integer
    ''' <summary>
    ''' Number of the page being drawn. The value 1 selects the first-page heading with the
    ''' date-range title, and any larger value selects the shorter heading or a bare continuation.
    ''' </summary>
    Public SayfaNo As Integer
    Public YazilacakSatirNo As Integer
    ''' <summary>
    ''' Position of the current row inside its student's block, starting at 2 on the block's first
    ''' row. The block ends on the row whose Cells(9) value is below this counter.
    ''' </summary>
    Public OgretmeneOzelDersSirasi As Integer
    ''' <summary>
    ''' Set when a page filled up partway through a student, so the next page starts straight with
    ''' rows and no student heading.
    ''' </summary>
    Public TasmaVar As Boolean
    ''' <summary>
    ''' Date text of the last drawn row. A row with a different date switches the band colour, so
    ''' rows with the same date share one shade.
    ''' </summary>
    Public EskiTarih As Date
    ''' <summary>
    ''' Band fill for data rows, switched between White and Silver. FonRenkSirasi records which of
    ''' the two is current: 1 means Silver, 2 means White.
    ''' </summary>
    Dim FonRenk As Brush
    Dim FonRenkSirasi As Integer

    Private Sub Form24_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        PrintPreviewControl1.Zoom = 1
        ' Each index selects from its item list, so the starting widths are 80, 80, 180, 130, 135
        ' and 80. For example, ComboBox3's list starts at "90", so index 90 gives "180".
        ComboBox1.SelectedIndex = 5
        ComboBox2.SelectedIndex = 10
        ComboBox3.SelectedIndex = 90
        ComboBox4.SelectedIndex = 80
        ComboBox5.SelectedIndex = 45
        ComboBox6.SelectedIndex = 30
        ' Moving the caption labels onto the header picture boxes at 0,0 makes them draw on top of
        ' the images. Their transparent back colour then shows the image behind the text.
        Label10.Parent = PictureBox15
        Label10.Left = 0
        Label10.Top = 0
        Label7.Parent = PictureBox19
        Label7.Left = 0
        Label7.Top = 0
        Label3.Parent = PictureBox23
        Label3.Left = 0
        Label3.Top = 0
        ' Matches the grey of Panel2, which holds the slider.
        TrackBar1.BackColor = Color.FromArgb(217, 217, 217)
    End Sub

    ''' <summary>
    ''' Draws one page per call, in the printer page units that MarginBounds uses. A page can hold
    ''' the first-page heading, a heading for a new student, or continuation rows, followed by data
    ''' rows until the bottom margin or the end of the grid. HasMorePages and the shared fields
    ''' together make the next call pick up at the right row.
    ''' </summary>
    Protected Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Dim MyFont12Underline As Font = New Font("Arial", 12, FontStyle.Underline, GraphicsUnit.Point, 0)
        Dim MyFont16Bold As Font = New Font("Arial", 16, FontStyle.Bold, GraphicsUnit.Point, 0)
        Dim MyFont9 As Font = New Font("Arial", 9, FontStyle.Regular, GraphicsUnit.Point, 0)
        Dim MyFont9Bold As Font = New Font("Arial", 9, FontStyle.Bold, GraphicsUnit.Point, 0)
        Dim myBrush As New SolidBrush(Color.Black)
        Try
        Dim myRect As New Rectangle(10, 10, 100, 20)
        Dim BottomMargin As Single = e.MarginBounds.Bottom
        Dim LeftMargin As Single = e.MarginBounds.Left
        Dim TopMargin As Single = e.MarginBounds.Top
        Dim Sutun1, Sutun2, Sutun3, Sutun4, Sutun5, Sutun6, SayfaSatirSayisi As Integer

        ' Val reads the leading number of each combo text. Each column starts after the earlier
        ' widths plus a 2-unit gap per earlier column. With the defaults 80, 80, 180, 130, 135 and
        ' 80, the columns start at Left, Left+82, Left+164, Left+346, Left+478 and Left+615.
        Sutun1 = Val(ComboBox1.Text)
        Sutun2 = Val(ComboBox2.Text)
        Sutun3 = Val(ComboBox3.Text)
        Sutun4 = Val(ComboBox4.Text)
        Sutun5 = Val(ComboBox5.Text)
        Sutun6 = Val(ComboBox6.Text)


        ' The first page alone carries the title line, so its student heading sits 22 units lower
        ' than on later pages.
        If SayfaNo = 1 Then
            e.Graphics.DrawString(Trim(CDate(Form23.DateTimePicker1.Text)) & " ve " & Trim(CDate(Form23.DateTimePicker2.Text)) & " Tarihleri Arasi Ogrenci Dersleri Listesi", MyFont9Bold, myBrush, LeftMargin, TopMargin)
            ' Values from rows 0 and 1, column 1, of BilgilerDataGridView, placed above the fourth
            ' column.
            e.Graphics.DrawString(Trim(Form23.BilgilerDataGridView.Rows(0).Cells(1).Value) & " " & Trim(Form23.BilgilerDataGridView.Rows(1).Cells(1).Value), MyFont9Bold, myBrush, LeftMargin + Sutun1 + Sutun2 + Sutun3 + 6, TopMargin + 22)

            ' Column header outlines are drawn in both modes, in a 20-unit strip 64 units below
            ' the margin.
            e.Graphics.DrawRectangle(Pens.Black, LeftMargin, TopMargin + 64, Sutun1, 20)
            e.Graphics.DrawRectangle(Pens.Black, LeftMargin + Sutun1 + 2, TopMargin + 64, Sutun2, 20)
            e.Graphics.DrawRectangle(Pens.Black, LeftMargin + Sutun1 + Sutun2 + 4, TopMargin + 64, Sutun3, 20)
            e.Graphics.DrawRectangle(Pens.Black, LeftMargin + Sutun1 + Sutun2 + Sutun3 + 6, TopMargin + 64, Sutun4, 20)
            e.Graphics.DrawRectangle(Pens.Black, LeftMargin + Sutun1 + Sutun2 + Sutun3 + Sutun4 + 8, TopMargin + 64, Sutun5, 20)
            e.Graphics.DrawRectangle(Pens.Black, LeftMargin + Sutun1 + Sutun2 + Sutun3 + Sutun4 + Sutun5 + 10, TopMargin + 64, Sutun6, 20)

            ' With Form23.CheckBox3 unchecked, the heading gets silver boxes and black header
            ' cells with white text. With it checked, only outlines and black text are drawn, and
            ' the data rows later get no fills or borders either.
            If Form23.CheckBox3.Checked = False Then
                e.Graphics.FillRectangle(Brushes.Silver, LeftMargin, TopMargin + 20, Sutun1 + Sutun2 + Sutun3 + 4, 42)
                e.Graphics.DrawRectangle(Pens.Black, LeftMargin, TopMargin + 20, Sutun1 + Sutun2 + Sutun3 + 4, 42)
                e.Graphics.DrawRectangle(Pens.Black, LeftMargin + Sutun1 + Sutun2 + Sutun3 + 4, TopMargin + 41, Sutun4 + Sutun5 + Sutun6 + 8, 21)
                e.Graphics.FillRectangle(Brushes.Silver, LeftMargin + Sutun1 + Sutun2 + Sutun3 + 2, TopMargin + 42, Sutun4 + Sutun5 + Sutun6 + 9, 19)
                e.Graphics.DrawRectangle(Pens.Black, LeftMargin + Sutun1 + Sutun2 + Sutun3 + 6, TopMargin + 20, Sutun4 + Sutun5 + Sutun6 + 6, 19)

                e.Graphics.FillRectangle(Brushes.Black, LeftMargin, TopMargin + 64, Sutun1, 20)
                e.Graphics.FillRectangle(Brushes.Black, LeftMargin + Sutun1 + 2, TopMargin + 64, Sutun2, 20)
                e.Graphics.FillRectangle(Brushes.Black, LeftMargin + Sutun1 + Sutun2 + 4, TopMargin + 64, Sutun3, 20)
                e.Graphics.FillRectangle(Brushes.Black, LeftMargin + Sutun1 + Sutun2 + Sutun3 + 6, TopMargin + 64, Sutun4, 20)
                e.Graphics.FillRectangle(Brushes.Black, LeftMargin + Sutun1 + Sutun2 + Sutun3 + Sutun4 + 8, TopMargin + 64, Sutun5, 20)
                e.Graphics.FillRectangle(Brushes.Black, LeftMargin + Sutun1 + Sutun2 + Sutun3 + Sutun4 + Sutun5 + 10, TopMargin + 64, Sutun6, 20)

                e.Graphics.DrawString("Ders Tarihi", MyFont9Bold, Brushes.White, LeftMargin, TopMargin + 66)
                e.Graphics.DrawString("Ders Saati", MyFont9Bold, Brushes.White, LeftMargin + Sutun1 + 2, TopMargin + 66)
                e.Graphics.DrawString("Dersin Adi", MyFont9Bold, Brushes.White, LeftMargin + Sutun1 + Sutun2 + 4, TopMargin + 66)
                e.Graphics.DrawString("Konu", MyFont9Bold, Brushes.White, LeftMargin + Sutun1 + Sutun2 + Sutun3 + 6, TopMargin + 66)
                e.Graphics.DrawString("Ogretmen", MyFont9Bold, Brushes.White, LeftMargin + Sutun1 + Sutun2 + Sutun3 + Sutun4 + 8, TopMargin + 66)
                e.Graphics.DrawString("Derslik", MyFont9Bold, Brushes.White, LeftMargin + Sutun1 + Sutun2 + Sutun3 + Sutun4 + Sutun5 + 10, TopMargin + 66)
            Else
                e.Graphics.DrawString("Ders Tarihi", MyFont9Bold, Brushes.Black, LeftMargin, TopMargin + 66)
                e.Graphics.DrawString("Ders Saati", MyFont9Bold, Brushes.Black, LeftMargin + Sutun1 + 2, TopMargin + 66)
                e.Graphics.DrawString("Dersin Adi", MyFont9Bold, Brushes.Black, LeftMargin + Sutun1 + Sutun2 + 4, TopMargin + 66)
                e.Graphics.DrawString("Konu", MyFont9Bold, Brushes.Black, LeftMargin + Sutun1 + Sutun2 + Sutun3 + 6, TopMargin + 66)
                e.Graphics.DrawString("Ogretmen", MyFont9Bold, Brushes.Black, LeftMargin + Sutun1 + Sutun2 + Sutun3 + Sutun4 + 8, TopMargin + 66)
                e.Graphics.DrawString("Derslik", MyFont9Bold, Brushes.Black, LeftMargin + Sutun1 + Sutun2 + Sutun3 + Sutun4 + Sutun5 + 10, TopMargin + 66)
            End If
            ' Name and class come from cells 5 and 6 of the row at SiraTut, which is the first row
            ' of the student's block.
            e.Graphics.DrawString("Ogrenci : " & Trim(Form23.DataGridView2.Rows(SiraTut).Cells(5).Value), MyFont9Bold, myBrush, LeftMargin, TopMargin + 22)
            e.Graphics.DrawString("Sinifi      : " & Trim(Form23.DataGridView2.Rows(SiraTut).Cells(6).Value), MyFont9Bold, myBrush, LeftMargin, TopMargin + 44)

            YazilacakSatirNo = 5
            OgretmeneOzelDersSirasi = 2
            ' The header strip ends at 64+20, and 4 more units of space put the first data row at
            ' TopMargin+88.
            TopMargin = TopMargin + 88
            TasmaVar = False

            ' Starts at Silver with sequence 1, so the first date change switches the band to
            ' White.
            FonRenk = Brushes.Silver
            FonRenkSirasi = 1
            EskiTarih = Nothing
        End If

        ' This is a later page that begins a new student: the same heading as page 1, moved up 22
        ' units with no title, with rows starting at +66. Pages that continue a student (TasmaVar
        ' True) skip this block.
        If SayfaNo > 1 And TasmaVar = False Then
            TopMargin = e.MarginBounds.Top
            e.Graphics.DrawString(Trim(Form23.BilgilerDataGridView.Rows(0).Cells(1).Value) & " " & Trim(Form23.BilgilerDataGridView.Rows(1).Cells(1).Value), MyFont9Bold, myBrush, LeftMargin + Sutun1 + Sutun2 + Sutun3 + 6, TopMargin + 2)

            e.Graphics.DrawRectangle(Pens.Black, LeftMargin, TopMargin + 42, Sutun1, 20)
            e.Graphics.DrawRectangle(Pens.Black, LeftMargin + Sutun1 + 2, TopMargin + 42, Sutun2, 20)
            e.Graphics.DrawRectangle(Pens.Black, LeftMargin + Sutun1 + Sutun2 + 4, TopMargin + 42, Sutun3, 20)
            e.Graphics.DrawRectangle(Pens.Black, LeftMargin + Sutun1 + Sutun2 + Sutun3 + 6, TopMargin + 42, Sutun4, 20)
            e.Graphics.DrawRectangle(Pens.Black, LeftMargin + Sutun1 + Sutun2 + Sutun3 + Sutun4 + 8, TopMargin + 42, Sutun5, 20)
            e.Graphics.DrawRectangle(Pens.Black, LeftMargin + Sutun1 + Sutun2 + Sutun3 + Sutun4 + Sutun5 + 10, TopMargin + 42, Sutun6, 20)

            If Form23.CheckBox3.Checked = False Then
                e.Graphics.FillRectangle(Brushes.Silver, LeftMargin, TopMargin, Sutun1 + Sutun2 + Sutun3 + 4, 40)
                e.Graphics.DrawRectangle(Pens.Black, LeftMargin, TopMargin, Sutun1 + Sutun2 + Sutun3 + 4, 40)
                e.Graphics.DrawRectangle(Pens.Black, LeftMargin + Sutun1 + Sutun2 + Sutun3 + 4, TopMargin + 20, Sutun4 + Sutun5 + Sutun6 + 8, 20)
                e.Graphics.FillRectangle(Brushes.Silver, LeftMargin + Sutun1 + Sutun2 + Sutun3 + 2, TopMargin + 21, Sutun4 + Sutun5 + Sutun6 + 9, 18)
                e.Graphics.DrawRectangle(Pens.Black, LeftMargin + Sutun1 + Sutun2 + Sutun3 + 6, TopMargin, Sutun4 + Sutun5 + Sutun6 + 6, 18)

                e.Graphics.FillRectangle(Brushes.Black, LeftMargin, TopMargin + 42, Sutun1, 20)
                e.Graphics.FillRectangle(Brushes.Black, LeftMargin + Sutun1 + 2, TopMargin + 42, Sutun2, 20)
                e.Graphics.FillRectangle(Brushes.Black, LeftMargin + Sutun1 + Sutun2 + 4, TopMargin + 42, Sutun3, 20)
                e.Graphics.FillRectangle(Brushes.Black, LeftMargin + Sutun1 + Sutun2 + Sutun3 + 6, TopMargin + 42, Sutun4, 20)
                e.Graphics.FillRectangle(Brushes.Black, LeftMargin + Sutun1 + Sutun2 + Sutun3 + Sutun4 + 8, TopMargin + 42, Sutun5, 20)
                e.Graphics.FillRectangle(Brushes.Black, LeftMargin + Sutun1 + Sutun2 + Sutun3 + Sutun4 + Sutun5 + 10, TopMargin + 42, Sutun6, 20)

                e.Graphics.DrawString("Ders Tarihi", MyFont9Bold, Brushes.White, LeftMargin, TopMargin + 44)
                e.Graphics.DrawString("Ders Saati", MyFont9Bold, Brushes.White, LeftMargin + Sutun1 + 2, TopMargin + 44)
                e.Graphics.DrawString("Dersin Adi", MyFont9Bold, Brushes.White, LeftMargin + Sutun1 + Sutun2 + 4, TopMargin + 44)
                e.Graphics.DrawString("Konu", MyFont9Bold, Brushes.White, LeftMargin + Sutun1 + Sutun2 + Sutun3 + 6, TopMargin + 44)
                e.Graphics.DrawString("Ogretmen", MyFont9Bold, Brushes.White, LeftMargin + Sutun1 + Sutun2 + Sutun3 + Sutun4 + 8, TopMargin + 44)
                e.Graphics.DrawString("Derslik", MyFont9Bold, Brushes.White, LeftMargin + Sutun1 + Sutun2 + Sutun3 + Sutun4 + Sutun5 + 10, TopMargin + 44)
            Else
                e.Graphics.DrawString("Ders Tarihi", MyFont9Bold, Brushes.Black, LeftMargin, TopMargin + 44)
                e.Graphics.DrawString("Ders Saati", MyFont9Bold, Brushes.Black, LeftMargin + Sutun1 + 2, TopMargin + 44)
                e.Graphics.DrawString("Dersin Adi", MyFont9Bold, Brushes.Black, LeftMargin + Sutun1 + Sutun2 + 4, TopMargin + 44)
                e.Graphics.DrawString("Konu", MyFont9Bold, Brushes.Black, LeftMargin + Sutun1 + Sutun2 + Sutun3 + 6, TopMargin + 44)
                e.Graphics.DrawString("Ogretmen", MyFont9Bold, Brushes.Black, LeftMargin + Sutun1 + Sutun2 + Sutun3 + Sutun4 + 8, TopMargin + 44)
                e.Graphics.DrawString("Derslik", MyFont9Bold, Brushes.Black, LeftMargin + Sutun1 + Sutun2 + Sutun3 + Sutun4 + Sutun5 + 10, TopMargin + 44)
            End If
            e.Graphics.DrawString("Ogrenci : " & Trim(Form23.DataGridView2.Rows(SiraTut).Cells(5).Value), MyFont9Bold, myBrush, LeftMargin, TopMargin)
            e.Graphics.DrawString("Sinifi      : " & Trim(Form23.DataGridView2.Rows(SiraTut).Cells(6).Value), MyFont9Bold, myBrush, LeftMargin, TopMargin + 22)

            ' Restarts the block counter for the student whose heading was just drawn.
            OgretmeneOzelDersSirasi = 2
            YazilacakSatirNo = 4
            TopMargin = TopMargin + 66
        End If

        ' Cleared only after both heading checks, so the flag affects just the one page that
        ' follows a page break.
        If TasmaVar = True Then TasmaVar = False

        ' Drawn at y=10, above the top margin, so it never takes space from the rows.
        e.Graphics.DrawString("Sayfa : " & SayfaNo, MyFont9, myBrush, e.MarginBounds.Left, 10)


        SayfaSatirSayisi = Math.Truncate((BottomMargin - TopMargin) / 22)
        ' Each row takes 22 units: a 20-unit cell plus a 2-unit gap. For example, with the margin
        ' from 100 to 1000, page-1 rows start at 188 and the loop draws 37 rows (188 up to 980)
        ' before TopMargin reaches 1000.
        Do Until BottomMargin <= TopMargin Or SiraTut > (Form23.DataGridView2.Rows.Count - 1)

            ' Compares the stored date with this row's date text. The shade changes only when the
            ' date changes.
            If EskiTarih <> Trim(Form23.DataGridView2.Rows(SiraTut).Cells(0).Value) Then
                If FonRenkSirasi = 1 Then
                    FonRenk = Brushes.White
                    FonRenkSirasi = 2
                Else
                    FonRenk = Brushes.Silver
                    FonRenkSirasi = 1
                End If
            End If

            ' Each cell starts 2 units above the text so that the 9-point text sits inside the
            ' 20-unit cell.
            If Form23.CheckBox3.Checked = False Then
                e.Graphics.FillRectangle(FonRenk, LeftMargin, TopMargin - 2, Sutun1, 20)
                e.Graphics.DrawRectangle(Pens.Black, LeftMargin, TopMargin - 2, Sutun1, 20)
                e.Graphics.FillRectangle(FonRenk, LeftMargin + Sutun1 + 2, TopMargin - 2, Sutun2, 20)
                e.Graphics.DrawRectangle(Pens.Black, LeftMargin + Sutun1 + 2, TopMargin - 2, Sutun2, 20)
                e.Graphics.FillRectangle(FonRenk, LeftMargin + Sutun1 + Sutun2 + 4, TopMargin - 2, Sutun3, 20)
                e.Graphics.DrawRectangle(Pens.Black, LeftMargin + Sutun1 + Sutun2 + 4, TopMargin - 2, Sutun3, 20)
                e.Graphics.FillRectangle(FonRenk, LeftMargin + Sutun1 + Sutun2 + Sutun3 + 6, TopMargin - 2, Sutun4, 20)
                e.Graphics.DrawRectangle(Pens.Black, LeftMargin + Sutun1 + Sutun2 + Sutun3 + 6, TopMargin - 2, Sutun4, 20)
                e.Graphics.FillRectangle(FonRenk, LeftMargin + Sutun1 + Sutun2 + Sutun3 + Sutun4 + 8, TopMargin - 2, Sutun5, 20)
                e.Graphics.DrawRectangle(Pens.Black, LeftMargin + Sutun1 + Sutun2 + Sutun3 + Sutun4 + 8, TopMargin - 2, Sutun5, 20)
                e.Graphics.FillRectangle(FonRenk, LeftMargin + Sutun1 + Sutun2 + Sutun3 + Sutun4 + Sutun5 + 10, TopMargin - 2, Sutun6, 20)
                e.Graphics.DrawRectangle(Pens.Black, LeftMargin + Sutun1 + Sutun2 + Sutun3 + Sutun4 + Sutun5 + 10, TopMargin - 2, Sutun6, 20)
            End If

            ' Cells 0, 4, 1, 7, 2 and 8 go under "Ders Tarihi", "Ders Saati", "Dersin Adi",
            ' "Konu", "Ogretmen" and "Derslik" in that order. Cell 2 is converted to proper case
            ' first.
            e.Graphics.DrawString(Trim(Form23.DataGridView2.Rows(SiraTut).Cells(0).Value), MyFont9, myBrush, LeftMargin, TopMargin)
            e.Graphics.DrawString(Trim(Form23.DataGridView2.Rows(SiraTut).Cells(4).Value), MyFont9, myBrush, LeftMargin + Sutun1 + 2, TopMargin)
            e.Graphics.DrawString(Trim(Form23.DataGridView2.Rows(SiraTut).Cells(1).Value), MyFont9, myBrush, LeftMargin + Sutun1 + Sutun2 + 4, TopMargin)
            e.Graphics.DrawString(Trim(Form23.DataGridView2.Rows(SiraTut).Cells(7).Value), MyFont9, myBrush, LeftMargin + Sutun1 + Sutun2 + Sutun3 + 6, TopMargin)
            e.Graphics.DrawString(StrConv(Trim(Form23.DataGridView2.Rows(SiraTut).Cells(2).Value), VbStrConv.ProperCase), MyFont9, myBrush, LeftMargin + Sutun1 + Sutun2 + Sutun3 + Sutun4 + 8, TopMargin)
            e.Graphics.DrawString(Trim(Form23.DataGridView2.Rows(SiraTut).Cells(8).Value), MyFont9, myBrush, LeftMargin + Sutun1 + Sutun2 + Sutun3 + Sutun4 + Sutun5 + 10, TopMargin)
            EskiTarih = Trim(Form23.DataGridView2.Rows(SiraTut).Cells(0).Value)

            ' End-of-student test. Cells(9) is the row count of the block: with Cells(9)=3 the
            ' counter reads 2, 3 and 4 on the three rows, so the test is true only on the third
            ' row.
            If Form23.DataGridView2.Rows(SiraTut).Cells(9).Value < OgretmeneOzelDersSirasi Then
                If SiraTut = Form23.DataGridView2.Rows.Count - 1 Then

                    ' Lays the preview out with one page per row, so every generated page is
                    ' visible by scrolling.
                    PrintPreviewControl1.Rows = SayfaNo
                    e.HasMorePages = False
                    Exit Sub
                Else
                    ' One student per page. SiraTut is advanced here because Exit Sub skips the
                    ' increments at the loop bottom. TasmaVar stays False, so the next page draws
                    ' the heading for the new student.
                    If Form23.RadioButton1.Checked = True Then
                        e.HasMorePages = True
                        SayfaNo = SayfaNo + 1
                        SiraTut = SiraTut + 1
                        Exit Sub
                    Else
                        ' Tests whether the next student's whole block fits below this row: 22
                        ' units per row in Cells(9), plus 88 for the cut line and heading. For
                        ' example, at TopMargin 800 with the bottom at 1000, 5 rows need 110+88,
                        ' giving 998 and fitting, while 6 rows give 1020 and force a new page.
                        If Form23.DataGridView2.Rows(SiraTut + 1).Cells(9).Value * 22 + 88 + TopMargin >= BottomMargin Then
                            e.HasMorePages = True
                            SayfaNo = SayfaNo + 1
                            SiraTut = SiraTut + 1
                            Exit Sub
                        End If

                        ' This is the complement of the test above, so it holds whenever execution
                        ' reaches it. The cut line and the next heading are drawn in the space
                        ' left on the page.
                        If Form23.DataGridView2.Rows(SiraTut + 1).Cells(9).Value * 22 + 88 + TopMargin < BottomMargin Then
                            ' Drawn 21 units below the current row, in the gap before the next
                            ' heading.
                            e.Graphics.DrawString("✂-------------------------------------------------------------------------------------------------------------------------------------------", MyFont9, myBrush, LeftMargin, TopMargin + 21)

                            ' The heading uses the page-1 offsets moved 21 to 22 units further
                            ' down, leaving room for the cut line.
                            e.Graphics.DrawString(Trim(Form23.BilgilerDataGridView.Rows(0).Cells(1).Value) & " " & Trim(Form23.BilgilerDataGridView.Rows(1).Cells(1).Value), MyFont9Bold, myBrush, LeftMargin + Sutun1 + Sutun2 + Sutun3 + 6, TopMargin + 43)

                            e.Graphics.DrawRectangle(Pens.Black, LeftMargin, TopMargin + 86, Sutun1, 20)
                            e.Graphics.DrawRectangle(Pens.Black, LeftMargin + Sutun1 + 2, TopMargin + 86, Sutun2, 20)
                            e.Graphics.DrawRectangle(Pens.Black, LeftMargin + Sutun1 + Sutun2 + 4, TopMargin + 86, Sutun3, 20)
                            e.Graphics.DrawRectangle(Pens.Black, LeftMargin + Sutun1 + Sutun2 + Sutun3 + 6, TopMargin + 86, Sutun4, 20)
                            e.Graphics.DrawRectangle(Pens.Black, LeftMargin + Sutun1 + Sutun2 + Sutun3 + Sutun4 + 8, TopMargin + 86, Sutun5, 20)
                            e.Graphics.DrawRectangle(Pens.Black, LeftMargin + Sutun1 + Sutun2 + Sutun3 + Sutun4 + Sutun5 + 10, TopMargin + 86, Sutun6, 20)

                            If Form23.CheckBox3.Checked = False Then
                                e.Graphics.FillRectangle(Brushes.Silver, LeftMargin, TopMargin + 41, Sutun1 + Sutun2 + Sutun3 + 4, 43)
                                e.Graphics.DrawRectangle(Pens.Black, LeftMargin, TopMargin + 41, Sutun1 + Sutun2 + Sutun3 + 4, 43)
                                e.Graphics.DrawRectangle(Pens.Black, LeftMargin + Sutun1 + Sutun2 + Sutun3 + 4, TopMargin + 62, Sutun4 + Sutun5 + Sutun6 + 8, 22)
                                e.Graphics.FillRectangle(Brushes.Silver, LeftMargin + Sutun1 + Sutun2 + Sutun3 + 2, TopMargin + 63, Sutun4 + Sutun5 + Sutun6 + 9, 20)
                                e.Graphics.DrawRectangle(Pens.Black, LeftMargin + Sutun1 + Sutun2 + Sutun3 + 6, TopMargin + 41, Sutun4 + Sutun5 + Sutun6 + 6, 19)

                                e.Graphics.FillRectangle(Brushes.Black, LeftMargin, TopMargin + 86, Sutun1, 20)
                                e.Graphics.FillRectangle(Brushes.Black, LeftMargin + Sutun1 + 2, TopMargin + 86, Sutun2, 20)
                                e.Graphics.FillRectangle(Brushes.Black, LeftMargin + Sutun1 + Sutun2 + 4, TopMargin + 86, Sutun3, 20)
                                e.Graphics.FillRectangle(Brushes.Black, LeftMargin + Sutun1 + Sutun2 + Sutun3 + 6, TopMargin + 86, Sutun4, 20)
                                e.Graphics.FillRectangle(Brushes.Black, LeftMargin + Sutun1 + Sutun2 + Sutun3 + Sutun4 + 8, TopMargin + 86, Sutun5, 20)
                                e.Graphics.FillRectangle(Brushes.Black, LeftMargin + Sutun1 + Sutun2 + Sutun3 + Sutun4 + Sutun5 + 10, TopMargin + 86, Sutun6, 20)

                                e.Graphics.DrawString("Ders Tarihi", MyFont9Bold, Brushes.White, LeftMargin, TopMargin + 88)
                                e.Graphics.DrawString("Ders Saati", MyFont9Bold, Brushes.White, LeftMargin + Sutun1 + 2, TopMargin + 88)
                                e.Graphics.DrawString("Dersin Adi", MyFont9Bold, Brushes.White, LeftMargin + Sutun1 + Sutun2 + 4, TopMargin + 88)
                                e.Graphics.DrawString("Konu", MyFont9Bold, Brushes.White, LeftMargin + Sutun1 + Sutun2 + Sutun3 + 6, TopMargin + 88)
                                e.Graphics.DrawString("Ogretmen", MyFont9Bold, Brushes.White, LeftMargin + Sutun1 + Sutun2 + Sutun3 + Sutun4 + 8, TopMargin + 88)
                                e.Graphics.DrawString("Derslik", MyFont9Bold, Brushes.White, LeftMargin + Sutun1 + Sutun2 + Sutun3 + Sutun4 + Sutun5 + 10, TopMargin + 88)
                            Else
                                e.Graphics.DrawString("Ders Tarihi", MyFont9Bold, Brushes.Black, LeftMargin, TopMargin + 88)
                                e.Graphics.DrawString("Ders Saati", MyFont9Bold, Brushes.Black, LeftMargin + Sutun1 + 2, TopMargin + 88)
                                e.Graphics.DrawString("Dersin Adi", MyFont9Bold, Brushes.Black, LeftMargin + Sutun1 + Sutun2 + 4, TopMargin + 88)
                                e.Graphics.DrawString("Konu", MyFont9Bold, Brushes.Black, LeftMargin + Sutun1 + Sutun2 + Sutun3 + 6, TopMargin + 88)
                                e.Graphics.DrawString("Ogretmen", MyFont9Bold, Brushes.Black, LeftMargin + Sutun1 + Sutun2 + Sutun3 + Sutun4 + 8, TopMargin + 88)
                                e.Graphics.DrawString("Derslik", MyFont9Bold, Brushes.Black, LeftMargin + Sutun1 + Sutun2 + Sutun3 + Sutun4 + Sutun5 + 10, TopMargin + 88)
                            End If
                            ' SiraTut still points at the finished student's last row, so the new
                            ' student's name and class come from SiraTut + 1.
                            e.Graphics.DrawString("Ogrenci : " & Trim(Form23.DataGridView2.Rows(SiraTut + 1).Cells(5).Value), MyFont9Bold, myBrush, LeftMargin, TopMargin + 44)
                            e.Graphics.DrawString("Sinifi      : " & Trim(Form23.DataGridView2.Rows(SiraTut + 1).Cells(6).Value), MyFont9Bold, myBrush, LeftMargin, TopMargin + 66)

                            ' With the +22 at the loop bottom, the next student's first row lands
                            ' 110 units below the last row. A counter of 1 becomes 2 after the
                            ' increment, the same start as a fresh page.
                            TopMargin = TopMargin + 88
                            OgretmeneOzelDersSirasi = 1
                        End If
                    End If
                End If
            End If

            ' Moves to the next row position and grid row, and counts the row inside the current
            ' student's block.
            TopMargin = TopMargin + 22
            YazilacakSatirNo = YazilacakSatirNo + 1
            SiraTut = SiraTut + 1
            OgretmeneOzelDersSirasi = OgretmeneOzelDersSirasi + 1
        Loop

        ' The page filled up with rows still to draw. TasmaVar makes the next page continue
        ' without a heading, and OgretmeneOzelDersSirasi is left as it is so that the end-of-block
        ' test stays in step.
        If SiraTut <= (Form23.DataGridView2.Rows.Count - 1) Then
            e.HasMorePages = True
            TopMargin = e.MarginBounds.Top
            SayfaNo = SayfaNo + 1
            YazilacakSatirNo = 1
            TasmaVar = True
            Exit Sub
        Else
            ' The loop ended because the grid ran out rather than because the page filled up.
            PrintPreviewControl1.Rows = SayfaNo
            e.HasMorePages = False
        End If

        Finally
            MyFont12Underline.Dispose()
            MyFont16Bold.Dispose()
            MyFont9.Dispose()
            MyFont9Bold.Dispose()
            myBrush.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Maps the slider range 25 to 500 to zoom factors 0.25 to 5.0, so 150 gives 1.5.
    ''' </summary>
    Private Sub TrackBar1_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBar1.Scroll
        PrintPreviewControl1.Zoom = TrackBar1.Value / 100
        Label3.Text = "Zoom : %" & TrackBar1.Value
    End Sub

    ''' <summary>
    ''' Resets the row and page cursor before printing so the printed output starts at row 0 with
    ''' the first-page heading, not where the preview left off.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim Sonuc As DialogResult
        SiraTut = 0
        SayfaNo = 1
        PrintDialog1.AllowSomePages = True
        PrintDialog1.ShowHelp = True
        Sonuc = PrintDialog1.ShowDialog()
        If (Sonuc = Windows.Forms.DialogResult.OK) Then
            PrintDocument1.Print()
        End If
    End Sub

    ''' <summary>
    ''' Reassigning Document makes the preview rebuild its pages, which runs PrintPage again from
    ''' the reset cursor with anti-aliasing on or off.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        SiraTut = 0
        SayfaNo = 1
        PrintPreviewControl1.UseAntiAlias = CheckBox1.Checked
        PrintPreviewControl1.Document = PrintDocument1
    End Sub

    ''' <summary>
    ''' Hover highlight for a label used as a button. The matching MouseLeave restores 242,242,242,
    ''' the panel background.
    ''' </summary>
    Private Sub Label8_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label8.MouseEnter
        Label8.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label8_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label8.MouseLeave
        Label8.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub Label11_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label11.MouseEnter
        Label11.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label11_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label11.MouseLeave
        Label11.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub Label12_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label12.MouseEnter
        Label12.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label12_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label12.MouseLeave
        Label12.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub Label13_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label13.MouseEnter
        Label13.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label13_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label13.MouseLeave
        Label13.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub Label14_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label14.MouseEnter
        Label14.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label14_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label14.MouseLeave
        Label14.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    ''' <summary>
    ''' PrintPage reads the combo boxes on every page, so rebuilding the preview from row 0 is
    ''' enough to apply new column widths.
    ''' </summary>
    Private Sub Label13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label13.Click
        SiraTut = 0
        SayfaNo = 1
        PrintPreviewControl1.Document = PrintDocument1
    End Sub

    ''' <summary>
    ''' The cursor is reset even when the dialog is cancelled. The preview is rebuilt only on OK,
    ''' which is when the new paper size or margins take effect.
    ''' </summary>
    Private Sub Label11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label11.Click
        Dim Sonuc As DialogResult
        Sonuc = PageSetupDialog1.ShowDialog()
        SiraTut = 0
        SayfaNo = 1
        If (Sonuc = Windows.Forms.DialogResult.OK) Then
            PrintPreviewControl1.Document = PrintDocument1
        End If
    End Sub

    ''' <summary>
    ''' Shows the printer dialog, which shares PrintDocument1's settings, and prints from row 0 only
    ''' on OK.
    ''' </summary>
    Private Sub Label12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label12.Click
        Dim Sonuc As DialogResult
        SiraTut = 0
        SayfaNo = 1
        PrintDialog1.AllowSomePages = True
        PrintDialog1.ShowHelp = True
        Sonuc = PrintDialog1.ShowDialog()
        If (Sonuc = Windows.Forms.DialogResult.OK) Then
            ' Mono's preview control leaves its own controller on the document; the printer's is put back first.
            PrintDocument1.PrintController = New YaziciDenetleyici
            PrintDocument1.Print()
        End If
    End Sub

    ''' <summary>
    ''' Prints at once with the current printer and page settings, without a dialog.
    ''' </summary>
    Private Sub Label14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label14.Click
        SiraTut = 0
        SayfaNo = 1
        ' Mono's preview control leaves its own controller on the document; the printer's is put back first.
        PrintDocument1.PrintController = New YaziciDenetleyici
        PrintDocument1.Print()
    End Sub

    ''' <summary>
    ''' Disposing the form closes it and releases its controls and the components container.
    ''' </summary>
    Private Sub Label8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label8.Click
        Me.Dispose()
    End Sub

    ' Mouse wheel module start
    Private Declare Auto Function SendMessage Lib "user32.dll" (ByVal hWnd As IntPtr, ByVal msg As Integer, ByVal wp As IntPtr, ByVal lp As IntPtr) As IntPtr
    ''' <summary>
    ''' Win32 message identifiers. The SB_ values are sent as the wParam of WM_VSCROLL.
    ''' </summary>
    Private Const WM_MOUSEWHEEL = &H20A
    Private Const WM_VSCROLL = &H115
    Private Const SB_LINEUP = 0
    Private Const SB_LINEDOWN = 1
    Private Const SB_PAGEUP = 2
    Private Const SB_PAGEDOWN = 3
    Private Const SB_ENDSCROLL = 8
    ''' <summary>
    ''' Intercepts wheel messages that reach the form and scrolls the preview one page per notch
    ''' instead.
    ''' </summary>
    Protected Overrides Sub WndProc(ByRef m As System.Windows.Forms.Message)
        If m.Msg = WM_MOUSEWHEEL Then
            ' The high 16 bits of wParam hold the signed wheel delta, and the arithmetic shift
            ' keeps its sign, so a negative value means the wheel turned toward the user.
            Dim Val As Integer = CInt((m.WParam.ToInt64() << 32) >> 48) 'only -120 / +120 even with high speed scroll, because ZOOM is ok!!!
            If Val < 0 Then
                SendMessage(PrintPreviewControl1.Handle, WM_VSCROLL, SB_PAGEDOWN, IntPtr.Zero)
            Else
                SendMessage(PrintPreviewControl1.Handle, WM_VSCROLL, SB_PAGEUP, IntPtr.Zero)
            End If
            ' Closes the scroll sequence so the preview finishes updating after the page step.
            SendMessage(PrintPreviewControl1.Handle, WM_VSCROLL, SB_ENDSCROLL, IntPtr.Zero)
        End If
        ' The message is still passed on, so the form's normal wheel handling continues after the
        ' preview has scrolled.
        MyBase.WndProc(m)
    End Sub
    ' Mouse wheel module end

End Class
