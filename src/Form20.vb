''' <summary>
''' Renders the lesson rows held in Form19's grid as a paged print preview, using the column widths
''' chosen in the seven combo boxes. PrintDocument1 calls PrintPage once per page, and the class
''' fields carry state from one call to the next: SiraTut is the next grid row, SayfaNo the page
''' number, and EskiTarih with FonRenk and FonRenkSirasi track the shading of date groups. Every
''' handler that rebuilds the preview or prints first sets SiraTut to 0 and SayfaNo to 1, because
''' only page 1 draws the title block and starts the shading; a run that begins mid-state would
''' continue from a stale row. Reassigning PrintPreviewControl1.Document is what makes the preview
''' render its pages again. WndProc turns mouse-wheel input into page scrolls of the preview.
''' </summary>
Public Class Form20
    ''' <summary>
    ''' Index into Form19.DataGridView1 of the next row to print; it survives between PrintPage
    ''' calls so each page resumes where the last one stopped.
    ''' </summary>
    Public SiraTut As Integer
    ''' <summary>
    ''' Page currently being drawn; the value 1 selects the title block and the shading reset in
    ''' PrintPage.
    ''' </summary>
    Public SayfaNo As Integer
    ''' <summary>
    ''' Date of the row printed just before; a row whose date differs from it starts a new shaded
    ''' group.
    ''' </summary>
    Public EskiTarih As Date
    ''' <summary>
    ''' Brush used to fill the current date group; FonRenkSirasi records which one is active, 1 for
    ''' Silver and 2 for White.
    ''' </summary>
    Dim FonRenk As Brush
    Dim FonRenkSirasi As Integer
    ''' <summary>
    ''' Win32 message and scroll-bar request codes, passed through SendMessage to scroll the preview
    ''' control.
    ''' </summary>
    Private Const WM_MOUSEWHEEL As Integer = &H20A
    Private Const WM_VSCROLL As Integer = &H115
    Private Const SB_LINEUP As Integer = 0
    Private Const SB_LINEDOWN As Integer = 1
    Private Const SB_PAGEUP As Integer = 2
    Private Const SB_PAGEDOWN As Integer = 3
    Private Const SB_ENDSCROLL As Integer = 8
    ''' <summary>
    ''' Win32 SendMessage, used to send WM_VSCROLL commands straight to the preview control's window
    ''' handle.
    ''' </summary>
    Private Declare Auto Function SendMessage Lib "user32.dll" Alias "SendMessage" (ByVal hWnd As IntPtr, ByVal msg As Int32, ByVal wp As IntPtr, ByVal lp As IntPtr) As IntPtr


    ''' <summary>
    ''' Each combo box lists consecutive numbers, so an index selects a default width. For example,
    ''' ComboBox1 starts at 75, so index 5 gives 80, and ComboBox2 starts at 100, so index 60 gives
    ''' 160. The defaults come out as 80, 160, 75, 160, 120, 130 and 70, a table 807 units wide once
    ''' the 2-unit gaps are added.
    ''' </summary>
    Private Sub Form20_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        PrintPreviewControl1.Zoom = 1.0
        ComboBox1.SelectedIndex = 5
        ComboBox2.SelectedIndex = 60
        ComboBox3.SelectedIndex = 5
        ComboBox4.SelectedIndex = 70
        ComboBox6.SelectedIndex = 45
        ComboBox7.SelectedIndex = 80
        ComboBox8.SelectedIndex = 20
        ' PageSetupDialog1 is bound to PrintDocument1, so this makes the document's default page
        ' orientation landscape.
        PageSetupDialog1.PageSettings.Landscape = True
        ' These labels have a transparent background, so moving them into the picture boxes lets
        ' the header image show behind the text. Their position becomes relative to the picture
        ' box, hence 0,0.
        Label7.Parent = PictureBox19
        Label7.Left = 0
        Label7.Top = 0
        Label9.Parent = PictureBox15
        Label9.Left = 0
        Label9.Top = 0
        Label3.Parent = PictureBox23
        Label3.Left = 0
        Label3.Top = 0
        TrackBar1.BackColor = Color.FromArgb(217, 217, 217)
    End Sub

    Protected Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Dim leftMargin As Single = e.MarginBounds.Left
        Dim bottomMargin As Single = e.MarginBounds.Bottom
        Dim yPos As Single
        Dim topMargin As Single = e.MarginBounds.Top
        Dim fntKonu As New Font("Arial", 16, FontStyle.Bold, GraphicsUnit.Point, 0)
        Dim fntSayi As New Font("Arial", 12, FontStyle.Underline, GraphicsUnit.Point, 0)
        Dim fntTamAliniyor As New Font("Arial", 10, FontStyle.Regular, GraphicsUnit.Point, 0)
        Dim fntBaslik As New Font("Arial", 10, FontStyle.Bold, GraphicsUnit.Point, 0)
        Dim BrushSiyah As New SolidBrush(Color.Black)
        Dim logoarea As New Rectangle(10, 10, 100, 20)
        Dim GenislikDersTarihi, GenislikOgretmen, GenislikDersSaati, GenislikOgrenciGrupAdi, GenislikDersinAdi, GenislikKonu, GenislikDerslik As Integer
        Dim WLogoX, LLogoX As Integer


        ' Val reads the widths from the combo texts; DropDownList style limits each text to one of
        ' the listed numbers. The widths are drawn in the same units as MarginBounds.
        GenislikDersTarihi = Val(ComboBox1.Text)
        GenislikOgretmen = Val(ComboBox2.Text)
        GenislikDersSaati = Val(ComboBox3.Text)
        GenislikOgrenciGrupAdi = Val(ComboBox4.Text)
        GenislikDersinAdi = Val(ComboBox6.Text)
        GenislikKonu = Val(ComboBox7.Text)
        GenislikDerslik = Val(ComboBox8.Text)

        ' Only the first page gets the school name, the logo, the date-range title and the start
        ' of the shading.
        If SayfaNo = 1 Then
            ' Any exception in the logo block is swallowed. If the bitmap file is missing, the
            ' name text and the 50-unit shift are skipped, and the date title is drawn at the
            ' original top margin.
            Try
                If Form19.CheckBox1.Checked = True Then
                    ' Logo width and height come from rows 3 and 4 of the info grid, divided by 4;
                    ' a stored 400 draws 100 units wide.
                    WLogoX = Val(Trim(Form19.BilgilerDataGridView.Rows(3).Cells(1).Value)) / 4
                    LLogoX = Val(Trim(Form19.BilgilerDataGridView.Rows(4).Cells(1).Value)) / 4
                    ' GeciciMi picks which bitmap from the Logo folder next to the current
                    ' directory is drawn.
                    ' The paths use / because the image file is opened by native code, which MONO_IOMAP does not map.
                    If Form5.GeciciMi = False Then
                        Using Logo As Image = Image.FromFile(My.Computer.FileSystem.CurrentDirectory & "/Logo/logo.bmp")
                            e.Graphics.DrawImage(Logo, leftMargin, topMargin, WLogoX, LLogoX)
                        End Using
                    End If
                    If Form5.GeciciMi = True Then
                        Using Logo As Image = Image.FromFile(My.Computer.FileSystem.CurrentDirectory & "/Logo/Gecici.bmp")
                            e.Graphics.DrawImage(Logo, leftMargin, topMargin, WLogoX, LLogoX)
                        End Using
                    End If
                    ' Rows 0 and 1 of the info grid are joined and drawn 1 unit to the right of
                    ' the logo.
                    e.Graphics.DrawString(Trim(Form19.BilgilerDataGridView.Rows(0).Cells(1).Value) & " " & Trim(Form19.BilgilerDataGridView.Rows(1).Cells(1).Value), fntKonu, BrushSiyah, leftMargin + WLogoX + 1, topMargin)
                    If Form19.CheckBox2.Checked = True Then
                        e.Graphics.DrawString(Form5.Label2.Text, fntTamAliniyor, BrushSiyah, leftMargin + WLogoX + 1, topMargin + 22)
                    End If
                    ' Moves the rest of the page 50 units down, clear of the logo line and the
                    ' optional second line at +22.
                    topMargin = topMargin + 50
                End If
            Catch ex As Exception

            End Try

            ' Without a logo, the same text starts at the left margin and the page moves down 52
            ' instead of 50.
            If Form19.CheckBox1.Checked = False Then
                e.Graphics.DrawString(Trim(Form19.BilgilerDataGridView.Rows(0).Cells(1).Value) & " " & Trim(Form19.BilgilerDataGridView.Rows(1).Cells(1).Value), fntKonu, BrushSiyah, leftMargin, topMargin)
                If Form19.CheckBox2.Checked = True Then
                    e.Graphics.DrawString(Form5.Label2.Text, fntTamAliniyor, BrushSiyah, leftMargin, topMargin + 22)
                End If
                topMargin = topMargin + 52
            End If

            ' Both picker texts go through CDate, so the title shows them in the current culture's
            ' date format; then 30 units are left below it.
            e.Graphics.DrawString(CDate(Form19.DateTimePicker1.Text) & " - " & CDate(Form19.DateTimePicker2.Text) & " TARIHLERI ARASI GENEL DERS LISTESI (OGRETMEN BAZLI)", fntSayi, BrushSiyah, leftMargin, topMargin)
            topMargin = topMargin + 30
            ' EskiTarih is cleared, so the first row's date differs from it and the loop flips this to
            ' White. The first date group is therefore white and the next one silver.
            FonRenk = Brushes.Silver
            FonRenkSirasi = 1
            EskiTarih = Nothing
        End If
        ' Page number is drawn at a fixed y of 10, above the top margin, on every page.
        e.Graphics.DrawString("Sayfa : " & CStr(SayfaNo), fntTamAliniyor, BrushSiyah, e.MarginBounds.Left, 10)
        ' Column x = leftMargin + the widths of all earlier columns + 2 for each earlier column.
        ' With the defaults the columns start at offsets 0, 82, 244, 321, 483, 605 and 737. Each
        ' cell is 20 high and begins 2 above the text line.
        e.Graphics.DrawRectangle(Pens.Black, leftMargin, topMargin - 2, GenislikDersTarihi, 20)
        e.Graphics.DrawRectangle(Pens.Black, leftMargin + GenislikDersTarihi + 2, topMargin - 2, GenislikOgretmen, 20)
        e.Graphics.DrawRectangle(Pens.Black, leftMargin + GenislikDersTarihi + GenislikOgretmen + 4, topMargin - 2, GenislikDersSaati, 20)
        e.Graphics.DrawRectangle(Pens.Black, leftMargin + GenislikDersTarihi + GenislikOgretmen + GenislikDersSaati + 6, topMargin - 2, GenislikOgrenciGrupAdi, 20)
        e.Graphics.DrawRectangle(Pens.Black, leftMargin + GenislikDersTarihi + GenislikOgretmen + GenislikDersSaati + GenislikOgrenciGrupAdi + 8, topMargin - 2, GenislikDersinAdi, 20)
        e.Graphics.DrawRectangle(Pens.Black, leftMargin + GenislikDersTarihi + GenislikOgretmen + GenislikDersSaati + GenislikOgrenciGrupAdi + GenislikDersinAdi + 10, topMargin - 2, GenislikKonu, 20)
        e.Graphics.DrawRectangle(Pens.Black, leftMargin + GenislikDersTarihi + GenislikOgretmen + GenislikDersSaati + GenislikOgrenciGrupAdi + GenislikDersinAdi + GenislikKonu + 12, topMargin - 2, GenislikDerslik, 20)

        ' When CheckBox3 on Form19 is unchecked, the header is solid black with white titles and
        ' rows are filled and boxed. When it is checked, only the header is outlined and rows get
        ' no fill or borders.
        If Form19.CheckBox3.Checked = False Then
            e.Graphics.FillRectangle(Brushes.Black, leftMargin, topMargin - 2, GenislikDersTarihi, 20)
            e.Graphics.FillRectangle(Brushes.Black, leftMargin + GenislikDersTarihi + 2, topMargin - 2, GenislikOgretmen, 20)
            e.Graphics.FillRectangle(Brushes.Black, leftMargin + GenislikDersTarihi + GenislikOgretmen + 4, topMargin - 2, GenislikDersSaati, 20)
            e.Graphics.FillRectangle(Brushes.Black, leftMargin + GenislikDersTarihi + GenislikOgretmen + GenislikDersSaati + 6, topMargin - 2, GenislikOgrenciGrupAdi, 20)
            e.Graphics.FillRectangle(Brushes.Black, leftMargin + GenislikDersTarihi + GenislikOgretmen + GenislikDersSaati + GenislikOgrenciGrupAdi + 8, topMargin - 2, GenislikDersinAdi, 20)
            ' Konu and Derslik are filled out of order here, but the cells do not overlap, so the
            ' result is the same.
            e.Graphics.FillRectangle(Brushes.Black, leftMargin + GenislikDersTarihi + GenislikOgretmen + GenislikDersSaati + GenislikOgrenciGrupAdi + GenislikDersinAdi + GenislikKonu + 12, topMargin - 2, GenislikDerslik, 20)
            e.Graphics.FillRectangle(Brushes.Black, leftMargin + GenislikDersTarihi + GenislikOgretmen + GenislikDersSaati + GenislikOgrenciGrupAdi + GenislikDersinAdi + 10, topMargin - 2, GenislikKonu, 20)

            e.Graphics.DrawString("Ders Tarihi", fntBaslik, Brushes.White, leftMargin, topMargin)
            e.Graphics.DrawString("Ogretmen Adi", fntBaslik, Brushes.White, leftMargin + GenislikDersTarihi + 2, topMargin)
            e.Graphics.DrawString("Ders Saati", fntBaslik, Brushes.White, leftMargin + GenislikDersTarihi + GenislikOgretmen + 4, topMargin)
            e.Graphics.DrawString("Ogrenci/Grup Adi", fntBaslik, Brushes.White, leftMargin + GenislikDersTarihi + GenislikOgretmen + GenislikDersSaati + 6, topMargin)
            e.Graphics.DrawString("Dersin Adi", fntBaslik, Brushes.White, leftMargin + GenislikDersTarihi + GenislikOgretmen + GenislikDersSaati + GenislikOgrenciGrupAdi + 8, topMargin)
            e.Graphics.DrawString("Konu", fntBaslik, Brushes.White, leftMargin + GenislikDersTarihi + GenislikOgretmen + GenislikDersSaati + GenislikOgrenciGrupAdi + GenislikDersinAdi + 10, topMargin)
            e.Graphics.DrawString("Derslik", fntBaslik, Brushes.White, leftMargin + GenislikDersTarihi + GenislikOgretmen + GenislikDersSaati + GenislikOgrenciGrupAdi + GenislikDersinAdi + GenislikKonu + 12, topMargin)
        Else
            e.Graphics.DrawString("Ders Tarihi", fntBaslik, Brushes.Black, leftMargin, topMargin)
            e.Graphics.DrawString("Ogretmen Adi", fntBaslik, Brushes.Black, leftMargin + GenislikDersTarihi + 2, topMargin)
            e.Graphics.DrawString("Ders Saati", fntBaslik, Brushes.Black, leftMargin + GenislikDersTarihi + GenislikOgretmen + 4, topMargin)
            e.Graphics.DrawString("Ogrenci/Grup Adi", fntBaslik, Brushes.Black, leftMargin + GenislikDersTarihi + GenislikOgretmen + GenislikDersSaati + 6, topMargin)
            e.Graphics.DrawString("Dersin Adi", fntBaslik, Brushes.Black, leftMargin + GenislikDersTarihi + GenislikOgretmen + GenislikDersSaati + GenislikOgrenciGrupAdi + 8, topMargin)
            e.Graphics.DrawString("Konu", fntBaslik, Brushes.Black, leftMargin + GenislikDersTarihi + GenislikOgretmen + GenislikDersSaati + GenislikOgrenciGrupAdi + GenislikDersinAdi + 10, topMargin)
            e.Graphics.DrawString("Derslik", fntBaslik, Brushes.Black, leftMargin + GenislikDersTarihi + GenislikOgretmen + GenislikDersSaati + GenislikOgrenciGrupAdi + GenislikDersinAdi + GenislikKonu + 12, topMargin)
        End If

        ' Data rows begin 22 units below the header line.
        yPos = topMargin + 22
        ' Rows are drawn while any remain and the next row's top line is above the bottom margin.
        ' A row started just above the margin can reach up to 18 units past it. With an empty grid
        ' the page shows only the header and HasMorePages becomes False.
        Do While SiraTut <= Form19.DataGridView1.Rows.Count - 1 And yPos < bottomMargin
            ' A change of date toggles the band colour, so the bands mark runs of equal
            ' consecutive dates. Cell 0 must hold text that CDate can parse, or PrintPage throws.
            If CDate(EskiTarih) <> CDate(Trim(Form19.DataGridView1.Rows(SiraTut).Cells(0).Value)) Then
                If FonRenkSirasi = 1 Then
                    FonRenk = Brushes.White
                    FonRenkSirasi = 2
                Else
                    FonRenk = Brushes.Silver
                    FonRenkSirasi = 1
                End If
            End If

            If Form19.CheckBox3.Checked = False Then
                e.Graphics.FillRectangle(FonRenk, leftMargin, yPos - 2, GenislikDersTarihi, 20)
                e.Graphics.DrawRectangle(Pens.Black, leftMargin, yPos - 2, GenislikDersTarihi, 20)
                e.Graphics.FillRectangle(FonRenk, leftMargin + GenislikDersTarihi + 2, yPos - 2, GenislikOgretmen, 20)
                e.Graphics.DrawRectangle(Pens.Black, leftMargin + GenislikDersTarihi + 2, yPos - 2, GenislikOgretmen, 20)
                e.Graphics.FillRectangle(FonRenk, leftMargin + GenislikDersTarihi + GenislikOgretmen + 4, yPos - 2, GenislikDersSaati, 20)
                e.Graphics.DrawRectangle(Pens.Black, leftMargin + GenislikDersTarihi + GenislikOgretmen + 4, yPos - 2, GenislikDersSaati, 20)
                e.Graphics.FillRectangle(FonRenk, leftMargin + GenislikDersTarihi + GenislikOgretmen + GenislikDersSaati + 6, yPos - 2, GenislikOgrenciGrupAdi, 20)
                e.Graphics.DrawRectangle(Pens.Black, leftMargin + GenislikDersTarihi + GenislikOgretmen + GenislikDersSaati + 6, yPos - 2, GenislikOgrenciGrupAdi, 20)
                e.Graphics.FillRectangle(FonRenk, leftMargin + GenislikDersTarihi + GenislikOgretmen + GenislikDersSaati + GenislikOgrenciGrupAdi + 8, yPos - 2, GenislikDersinAdi, 20)
                e.Graphics.DrawRectangle(Pens.Black, leftMargin + GenislikDersTarihi + GenislikOgretmen + GenislikDersSaati + GenislikOgrenciGrupAdi + 8, yPos - 2, GenislikDersinAdi, 20)
                e.Graphics.FillRectangle(FonRenk, leftMargin + GenislikDersTarihi + GenislikOgretmen + GenislikDersSaati + GenislikOgrenciGrupAdi + GenislikDersinAdi + 10, yPos - 2, GenislikKonu, 20)
                e.Graphics.DrawRectangle(Pens.Black, leftMargin + GenislikDersTarihi + GenislikOgretmen + GenislikDersSaati + GenislikOgrenciGrupAdi + GenislikDersinAdi + 10, yPos - 2, GenislikKonu, 20)
                e.Graphics.FillRectangle(FonRenk, leftMargin + GenislikDersTarihi + GenislikOgretmen + GenislikDersSaati + GenislikOgrenciGrupAdi + GenislikDersinAdi + GenislikKonu + 12, yPos - 2, GenislikDerslik, 20)
                e.Graphics.DrawRectangle(Pens.Black, leftMargin + GenislikDersTarihi + GenislikOgretmen + GenislikDersSaati + GenislikOgrenciGrupAdi + GenislikDersinAdi + GenislikKonu + 12, yPos - 2, GenislikDerslik, 20)
            End If
            ' Prints cells 0, 1, 3, 4, 5, 6 and 7 into the seven columns; cell 2 is not printed.
            e.Graphics.DrawString(Trim(Form19.DataGridView1.Rows(SiraTut).Cells(0).Value), fntTamAliniyor, BrushSiyah, leftMargin, yPos)
            e.Graphics.DrawString(Trim(Form19.DataGridView1.Rows(SiraTut).Cells(1).Value), fntTamAliniyor, BrushSiyah, leftMargin + GenislikDersTarihi + 2, yPos)
            e.Graphics.DrawString(Trim(Form19.DataGridView1.Rows(SiraTut).Cells(3).Value), fntTamAliniyor, BrushSiyah, leftMargin + GenislikDersTarihi + GenislikOgretmen + 4, yPos)
            e.Graphics.DrawString(Trim(Form19.DataGridView1.Rows(SiraTut).Cells(4).Value), fntTamAliniyor, BrushSiyah, leftMargin + GenislikDersTarihi + GenislikOgretmen + GenislikDersSaati + 6, yPos)
            e.Graphics.DrawString(Trim(Form19.DataGridView1.Rows(SiraTut).Cells(5).Value), fntTamAliniyor, BrushSiyah, leftMargin + GenislikDersTarihi + GenislikOgretmen + GenislikDersSaati + GenislikOgrenciGrupAdi + 8, yPos)
            e.Graphics.DrawString(Trim(Form19.DataGridView1.Rows(SiraTut).Cells(6).Value), fntTamAliniyor, BrushSiyah, leftMargin + GenislikDersTarihi + GenislikOgretmen + GenislikDersSaati + GenislikOgrenciGrupAdi + GenislikDersinAdi + 10, yPos)
            e.Graphics.DrawString(Trim(Form19.DataGridView1.Rows(SiraTut).Cells(7).Value), fntTamAliniyor, BrushSiyah, leftMargin + GenislikDersTarihi + GenislikOgretmen + GenislikDersSaati + GenislikOgrenciGrupAdi + GenislikDersinAdi + GenislikKonu + 12, yPos)

            ' Records this row's date for the next comparison, including across the page break,
            ' then steps down one 20-unit row.
            EskiTarih = CDate(Trim(Form19.DataGridView1.Rows(SiraTut).Cells(0).Value))
            SiraTut = SiraTut + 1
            yPos = yPos + 20
        Loop

        ' Rows still remaining make PrintDocument call PrintPage again for the next page, with
        ' SiraTut and the shading carried over.
        If SiraTut <= Form19.DataGridView1.Rows.Count - 1 Then
            e.HasMorePages = True
            yPos = e.MarginBounds.Top
            SayfaNo = SayfaNo + 1
        Else
            ' Once all rows are printed, the preview shows one page per row, so every page is
            ' stacked vertically for wheel scrolling.
            PrintPreviewControl1.Rows = SayfaNo
            e.HasMorePages = False
        End If
        fntKonu.Dispose()
        fntSayi.Dispose()
        fntTamAliniyor.Dispose()
        fntBaslik.Dispose()
        BrushSiyah.Dispose()
    End Sub

    ''' <summary>
    ''' TrackBar ranges 25 to 500 in steps of 25, giving a zoom of 0.25 to 5.0; for example 150
    ''' becomes 1.5.
    ''' </summary>
    Private Sub TrackBar1_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar1.Scroll
        PrintPreviewControl1.Zoom = TrackBar1.Value / 100
        Label3.Text = "Zoom : %" & TrackBar1.Value

    End Sub

    ''' <summary>
    ''' Resets the paging state and reassigns the document so the preview renders again with or
    ''' without anti-aliasing.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        SiraTut = 0
        SayfaNo = 1
        PrintPreviewControl1.UseAntiAlias = CheckBox1.Checked
        PrintPreviewControl1.Document = PrintDocument1
    End Sub

    ''' <summary>
    ''' Labels stand in for buttons; each pair of enter and leave handlers switches a highlight
    ''' colour and back to the panel grey.
    ''' </summary>
    Private Sub Label8_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label8.MouseEnter
        Label8.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label8_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label8.MouseLeave
        Label8.BackColor = Color.FromArgb(242, 242, 242)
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

    Private Sub Label15_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label15.MouseEnter
        Label15.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label15_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label15.MouseLeave
        Label15.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    ''' <summary>
    ''' PrintPage reads the combo widths on every render, so starting a fresh render from row 0 is
    ''' enough to apply new widths.
    ''' </summary>
    Private Sub Label8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label8.Click
        SiraTut = 0
        SayfaNo = 1
        PrintPreviewControl1.Document = PrintDocument1
    End Sub

    ''' <summary>
    ''' The counters are reset whatever the result, but the preview is rebuilt only when the user
    ''' confirms the page settings.
    ''' </summary>
    Private Sub Label12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label12.Click
        Dim result As DialogResult
        result = PageSetupDialog1.ShowDialog()
        SiraTut = 0
        SayfaNo = 1
        If result = Windows.Forms.DialogResult.OK Then
            PrintPreviewControl1.Document = PrintDocument1
        End If
    End Sub

    ''' <summary>
    ''' The print dialog works on PrintDocument1, so on OK the printer chosen there is used. Print
    ''' runs PrintPage from row 0 and page 1.
    ''' </summary>
    Private Sub Label13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label13.Click
        SiraTut = 0
        SayfaNo = 1
        Dim result As DialogResult
        PrintDialog1.AllowSomePages = True
        PrintDialog1.ShowHelp = True
        result = PrintDialog1.ShowDialog()
        If result = Windows.Forms.DialogResult.OK Then
            ' Mono's preview control leaves its own controller on the document; the printer's is put back first.
            PrintDocument1.PrintController = New YaziciDenetleyici
            PrintDocument1.Print()
        End If
    End Sub

    ''' <summary>
    ''' Prints straight to the document's current printer settings without showing a dialog.
    ''' </summary>
    Private Sub Label15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label15.Click
        SiraTut = 0
        SayfaNo = 1
        ' Mono's preview control leaves its own controller on the document; the printer's is put back first.
        PrintDocument1.PrintController = New YaziciDenetleyici
        PrintDocument1.Print()
    End Sub

    ''' <summary>
    ''' The form has no control box, so this label is its only way to close.
    ''' </summary>
    Private Sub Label14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label14.Click
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' The wheel delta sits in the high word of WParam's low 32 bits; shifting them right keeps its
    ''' sign, so a downward turn of -120 scrolls the preview one page down.
    ''' </summary>
    Protected Overrides Sub WndProc(ByRef m As System.Windows.Forms.Message)
        If m.Msg = WM_MOUSEWHEEL Then
            Dim wheel_delta As Integer = CInt((m.WParam.ToInt64() << 32) >> 48)
            If wheel_delta < 0 Then
                SendMessage(PrintPreviewControl1.Handle, WM_VSCROLL, SB_PAGEDOWN, 0)
            Else
                SendMessage(PrintPreviewControl1.Handle, WM_VSCROLL, SB_PAGEUP, 0)
            End If
            ' Sends SB_ENDSCROLL after the page step so the preview finishes the scroll operation.
            SendMessage(PrintPreviewControl1.Handle, WM_VSCROLL, SB_ENDSCROLL, 0)
        End If
        ' Every message, the wheel included, still goes on to the base form handler.
        MyBase.WndProc(m)
    End Sub


End Class
