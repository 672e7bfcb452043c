Imports System.Drawing.Printing
Imports System.Runtime.InteropServices
''' <summary>
''' Renders the course list held in Form21.DataGridView1 as a paginated table through
''' PrintDocument1, either into PrintPreviewControl1 or onto a printer. PrintDocument1_PrintPage
''' runs once per page and keeps its place in the public fields SiraTut (next grid row) and SayfaNo
''' (current page), so every control that starts a new rendering first sets them back to 0 and 1.
''' Column widths come from the eight combo boxes on every page, while header options, logo size and
''' title text come from Form21 and Form5. WndProc turns mouse-wheel input on the form into page
''' scrolling of the preview.
''' </summary>
Public Class Form22

    ''' <summary>
    ''' Index of the next Form21.DataGridView1 row to print; it carries over between PrintPage
    ''' calls, so one page resumes where the previous one stopped.
    ''' </summary>
    Public SiraTut As Integer
    ''' <summary>
    ''' Current page number; the title block is drawn only when it equals 1, and it is printed as
    ''' "Sayfa : n" at the top of each page.
    ''' </summary>
    Public SayfaNo As Integer
    ''' <summary>
    ''' Date of the last printed row; a row whose date differs from it flips FonRenkSirasi.
    ''' </summary>
    Public EskiTarih As Date
    ''' <summary>
    ''' Fill brush for data cells; it is set on page 1, so it has to be assigned before any data row
    ''' is filled.
    ''' </summary>
    Private FonRenk As Brush
    Private FonRenkSirasi As Integer
    ''' <summary>
    ''' Windows message IDs and scroll-bar codes used by WndProc to scroll the preview control.
    ''' </summary>
    Private Const WM_MOUSEWHEEL As Integer = &H20A
    Private Const WM_VSCROLL As Integer = &H115
    Private Const SB_LINEUP As Integer = 0 'scrollbar yukarı
    Private Const SB_LINEDOWN As Integer = 1 'scrollbar aşağı
    Private Const SB_PAGEUP As Integer = 2 'scrollbar bir sayfa yukarı
    Private Const SB_PAGEDOWN As Integer = 3 'scrollbar bir sayfa aşağı
    Private Const SB_ENDSCROLL As Integer = 8 'scrollbar stop

    ''' <summary>
    ''' Win32 SendMessage, used to post WM_VSCROLL straight to the preview control's window handle.
    ''' </summary>
    <DllImport("user32.dll", EntryPoint:="SendMessage", CharSet:=CharSet.Auto, SetLastError:=True)> _
    Private Shared Function SendMessage(ByVal hWnd As IntPtr, ByVal msg As Integer, ByVal wp As IntPtr, ByVal lp As IntPtr) As IntPtr
    End Function

    Private Sub Form22_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' A zoom of 1 is 100%, matching TrackBar1's starting value of 100 and the "Zoom : %100"
        ' caption.
        PrintPreviewControl1.Zoom = 1

        ' These indexes pick the default column widths from each list's first value: 75+5=80,
        ' 100+60=160, 70+5=75, 90+70=160, 40+40=80, 75+45=120, 50+80=130, 50+20=70, which gives
        ' 875 in total, or 889 with the 2-unit gaps.
        ComboBox1.SelectedIndex = 5
        ComboBox2.SelectedIndex = 60
        ComboBox3.SelectedIndex = 5
        ComboBox4.SelectedIndex = 70
        ComboBox5.SelectedIndex = 40
        ComboBox6.SelectedIndex = 45
        ComboBox7.SelectedIndex = 80
        ComboBox8.SelectedIndex = 20

        ' PageSetupDialog1.Document is PrintDocument1, so this makes the report print in landscape
        ' by default.
        PageSetupDialog1.PageSettings.Landscape = True

        ' A Transparent label shows its parent's background, so each caption is moved into its
        ' header picture box; Left and Top then count from that box's corner.
        Label7.Parent = PictureBox15
        Label7.Left = 0
        Label7.Top = 0

        Label13.Parent = PictureBox19
        Label13.Left = 0
        Label13.Top = 0

        Label3.Parent = PictureBox23
        Label3.Left = 0
        Label3.Top = 0

        TrackBar1.BackColor = Color.FromArgb(217, 217, 217)

    End Sub

    ''' <summary>
    ''' Draws one page: the title block on page 1 only, then a column header row, then data rows
    ''' from SiraTut until the grid or the page runs out. It sets HasMorePages so the framework
    ''' calls it again for the next page.
    ''' </summary>
    Protected Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage

        ' Layout is in page units inside MarginBounds; SayfaUst is the running y position and
        ' moves down as each block is drawn.
        Dim SayfaAlt As Single = CSng(e.MarginBounds.Bottom) 'Yazdırılabilir alanın altsınır
        Dim SayfaSol As Single = CSng(e.MarginBounds.Left)
        Dim SayfaUst As Single = CSng(e.MarginBounds.Top)

        Dim baslikfont As Font
        Dim basliknfont As Font
        Dim normalfont As Font
        Dim kehfont As Font
        Dim drawBrush As SolidBrush

        baslikfont = New Font("Arial", 16, FontStyle.Bold, GraphicsUnit.Point, 0)
        basliknfont = New Font("Arial", 12, FontStyle.Underline, GraphicsUnit.Point, 0)
        normalfont = New Font("Arial", 10, FontStyle.Regular, GraphicsUnit.Point, 0)
        kehfont = New Font("Arial", 10, FontStyle.Bold, GraphicsUnit.Point, 0)

        drawBrush = New SolidBrush(Drawing.Color.Black)
        Dim r As New Rectangle(10, 10, 100, 20)

        ' Val reads the leading number of the combo text, and the widths are read again on every
        ' page, so a change takes effect on the next rendering.
        Dim Sutun01Gen As Integer = Val(ComboBox1.Text)
        Dim Sutun02Gen As Integer = Val(ComboBox2.Text)
        Dim Sutun03Gen As Integer = Val(ComboBox3.Text)
        Dim Sutun04Gen As Integer = Val(ComboBox4.Text)
        Dim Sutun05Gen As Integer = Val(ComboBox5.Text)
        Dim Sutun06Gen As Integer = Val(ComboBox6.Text)
        Dim Sutun07Gen As Integer = Val(ComboBox7.Text)
        Dim Sutun08Gen As Integer = Val(ComboBox8.Text)

        ' With SayfaNo at any value other than 1, no title is drawn and the table header starts
        ' right at the top margin.
        If SayfaNo = 1 Then    ' İlk Sayfasına Başlık Yaz

            ' Any exception here is swallowed, such as a missing logo file or a missing grid row.
            ' Whatever was drawn before the failure stays on the page, and if the failure comes
            ' before the last step, SayfaUst is not moved down.
            Try
                If Form21.CheckBox1.Checked = True Then

                    ' Rows 3 and 4 of the settings grid hold the logo width and height, which are
                    ' drawn at a quarter of their value; for example, 402/4 = 100.5 is assigned to
                    ' an Integer and rounds to even, giving 100.
                    Dim Resim1GenisY As Integer = Val(Trim(Form21.BilgilerDataGridView.Rows(3).Cells(1).Value)) / 4
                    Dim Resim1UzunY As Integer = Val(Trim(Form21.BilgilerDataGridView.Rows(4).Cells(1).Value)) / 4

                    ' The paths use / because the image file is opened by native code, which MONO_IOMAP does not map.
                    If Form5.GeciciMi = False Then
                        ' Form5.GeciciMi picks which bitmap is drawn from the Logo folder under
                        ' the current directory; the image is scaled into the quarter-size box at
                        ' the top-left corner of the margin.
                        Using Logo As Image = Drawing.Image.FromFile(My.Computer.FileSystem.CurrentDirectory & "/Logo/logo.bmp")
                            e.Graphics.DrawImage(Logo, SayfaSol, SayfaUst, Resim1GenisY, Resim1UzunY)
                        End Using
                    End If
                    If Form5.GeciciMi = True Then
                        Using Logo As Image = Drawing.Image.FromFile(My.Computer.FileSystem.CurrentDirectory & "/Logo/Gecici.bmp")
                            e.Graphics.DrawImage(Logo, SayfaSol, SayfaUst, Resim1GenisY, Resim1UzunY)
                        End Using
                    End If


                    ' The title starts 1 unit to the right of the logo, and the optional
                    ' Form5.Label2 line sits 22 units lower.
                    e.Graphics.DrawString(Trim(Form21.BilgilerDataGridView.Rows(0).Cells(1).Value) & " " & Trim(Form21.BilgilerDataGridView.Rows(1).Cells(1).Value), baslikfont, drawBrush, SayfaSol + Resim1GenisY + 1, SayfaUst)


                    If Form21.CheckBox2.Checked = True Then
                        e.Graphics.DrawString(Form5.Label2.Text, normalfont, drawBrush, SayfaSol + Resim1GenisY + 1, SayfaUst + 22)
                    End If
                    SayfaUst = SayfaUst + 50

                End If
            Catch ex As Exception

            End Try

            ' Without a logo, the same title lines start at the left margin, and the table moves
            ' down by 52 instead of 50.
            If Form21.CheckBox1.Checked = False Then
                e.Graphics.DrawString(Trim(Form21.BilgilerDataGridView.Rows(0).Cells(1).Value) & " " & Trim(Form21.BilgilerDataGridView.Rows(1).Cells(1).Value), baslikfont, drawBrush, SayfaSol, SayfaUst)
                If Form21.CheckBox2.Checked = True Then
                    e.Graphics.DrawString(Form5.Label2.Text, normalfont, drawBrush, SayfaSol, SayfaUst + 22)
                End If
                SayfaUst = SayfaUst + 52
            End If

            ' Each date picker's text is turned into a Date and back to a string, so the range is
            ' shown in the current culture's date format; text that is not a date makes CDate
            ' throw at this point.
            e.Graphics.DrawString(CStr(CDate(Form21.DateTimePicker1.Text)) & " - " & CStr(CDate(Form21.DateTimePicker2.Text)) & " TARIHLERI ARASI GENEL DERS LISTESI (OGRENCI BAZLI)", basliknfont, drawBrush, SayfaSol, SayfaUst)
            SayfaUst = SayfaUst + 30

            ' The fill and the date-change toggle are set up fresh for each rendering that
            ' includes page 1.
            FonRenk = Brushes.White
            FonRenkSirasi = 1

        End If

        ' The page number is drawn at a fixed y of 10, above the top margin, on every page.
        e.Graphics.DrawString("Sayfa : " & SayfaNo, normalfont, drawBrush, e.MarginBounds.Left, 10)

        ' Column n starts at SayfaSol plus the widths of the columns before it plus 2*(n-1); with
        ' a left margin of 100 and the default widths, column 2 starts at 182 and column 3 at 344.
        ' Every cell box begins 2 units above the text line and is 20 units high.
        e.Graphics.DrawRectangle(Pens.Black, SayfaSol, SayfaUst - 2, Sutun01Gen, 20)
        e.Graphics.DrawRectangle(Pens.Black, SayfaSol + Sutun01Gen + 2, SayfaUst - 2, Sutun02Gen, 20)
        e.Graphics.DrawRectangle(Pens.Black, SayfaSol + Sutun01Gen + Sutun02Gen + 4, SayfaUst - 2, Sutun03Gen, 20)
        e.Graphics.DrawRectangle(Pens.Black, SayfaSol + Sutun01Gen + Sutun02Gen + Sutun03Gen + 6, SayfaUst - 2, Sutun04Gen, 20)
        e.Graphics.DrawRectangle(Pens.Black, SayfaSol + Sutun01Gen + Sutun02Gen + Sutun03Gen + Sutun04Gen + 8, SayfaUst - 2, Sutun05Gen, 20)
        e.Graphics.DrawRectangle(Pens.Black, SayfaSol + Sutun01Gen + Sutun02Gen + Sutun03Gen + Sutun04Gen + Sutun05Gen + 10, SayfaUst - 2, Sutun06Gen, 20)
        e.Graphics.DrawRectangle(Pens.Black, SayfaSol + Sutun01Gen + Sutun02Gen + Sutun03Gen + Sutun04Gen + Sutun05Gen + Sutun06Gen + 12, SayfaUst - 2, Sutun07Gen, 20)
        e.Graphics.DrawRectangle(Pens.Black, SayfaSol + Sutun01Gen + Sutun02Gen + Sutun03Gen + Sutun04Gen + Sutun05Gen + Sutun06Gen + Sutun07Gen + 14, SayfaUst - 2, Sutun08Gen, 20)

        ' When Form21.CheckBox3 is unchecked, the header cells are filled black with white text
        ' and the data cells get filled, outlined boxes; when it is checked, the header has black
        ' text in outline boxes and the data rows get no boxes.
        If Form21.CheckBox3.Checked = False Then

            e.Graphics.FillRectangle(Brushes.Black, SayfaSol, SayfaUst - 2, Sutun01Gen, 20)
            e.Graphics.FillRectangle(Brushes.Black, SayfaSol + Sutun01Gen + 2, SayfaUst - 2, Sutun02Gen, 20)
            e.Graphics.FillRectangle(Brushes.Black, SayfaSol + Sutun01Gen + Sutun02Gen + 4, SayfaUst - 2, Sutun03Gen, 20)
            e.Graphics.FillRectangle(Brushes.Black, SayfaSol + Sutun01Gen + Sutun02Gen + Sutun03Gen + 6, SayfaUst - 2, Sutun04Gen, 20)
            e.Graphics.FillRectangle(Brushes.Black, SayfaSol + Sutun01Gen + Sutun02Gen + Sutun03Gen + Sutun04Gen + 8, SayfaUst - 2, Sutun05Gen, 20)
            e.Graphics.FillRectangle(Brushes.Black, SayfaSol + Sutun01Gen + Sutun02Gen + Sutun03Gen + Sutun04Gen + Sutun05Gen + 10, SayfaUst - 2, Sutun06Gen, 20)
            e.Graphics.FillRectangle(Brushes.Black, SayfaSol + Sutun01Gen + Sutun02Gen + Sutun03Gen + Sutun04Gen + Sutun05Gen + Sutun06Gen + 12, SayfaUst - 2, Sutun07Gen, 20)
            e.Graphics.FillRectangle(Brushes.Black, SayfaSol + Sutun01Gen + Sutun02Gen + Sutun03Gen + Sutun04Gen + Sutun05Gen + Sutun06Gen + Sutun07Gen + 14, SayfaUst - 2, Sutun08Gen, 20)

            e.Graphics.DrawString("Ders Tarihi", kehfont, Brushes.White, SayfaSol, SayfaUst)
            e.Graphics.DrawString("Ogrenci/Grup Adi", kehfont, Brushes.White, SayfaSol + Sutun01Gen + 2, SayfaUst)
            e.Graphics.DrawString("Sinifi", kehfont, Brushes.White, SayfaSol + Sutun01Gen + Sutun02Gen + 4, SayfaUst)
            e.Graphics.DrawString("Ogretmen Adi", kehfont, Brushes.White, SayfaSol + Sutun01Gen + Sutun02Gen + Sutun03Gen + 6, SayfaUst)
            e.Graphics.DrawString("Ders Saati", kehfont, Brushes.White, SayfaSol + Sutun01Gen + Sutun02Gen + Sutun03Gen + Sutun04Gen + 8, SayfaUst)
            e.Graphics.DrawString("Dersin Adi", kehfont, Brushes.White, SayfaSol + Sutun01Gen + Sutun02Gen + Sutun03Gen + Sutun04Gen + Sutun05Gen + 10, SayfaUst)
            e.Graphics.DrawString("Konu", kehfont, Brushes.White, SayfaSol + Sutun01Gen + Sutun02Gen + Sutun03Gen + Sutun04Gen + Sutun05Gen + Sutun06Gen + 12, SayfaUst)
            e.Graphics.DrawString("Derslik", kehfont, Brushes.White, SayfaSol + Sutun01Gen + Sutun02Gen + Sutun03Gen + Sutun04Gen + Sutun05Gen + Sutun06Gen + Sutun07Gen + 14, SayfaUst)

        Else

            e.Graphics.DrawString("Ders Tarihi", kehfont, Brushes.Black, SayfaSol, SayfaUst)
            e.Graphics.DrawString("Ogrenci/Grup Adi", kehfont, Brushes.Black, SayfaSol + Sutun01Gen + 2, SayfaUst)
            e.Graphics.DrawString("Sinifi", kehfont, Brushes.Black, SayfaSol + Sutun01Gen + Sutun02Gen + 4, SayfaUst)
            e.Graphics.DrawString("Ogretmen Adi", kehfont, Brushes.Black, SayfaSol + Sutun01Gen + Sutun02Gen + Sutun03Gen + 6, SayfaUst)
            e.Graphics.DrawString("Ders Saati", kehfont, Brushes.Black, SayfaSol + Sutun01Gen + Sutun02Gen + Sutun03Gen + Sutun04Gen + 8, SayfaUst)
            e.Graphics.DrawString("Dersin Adi", kehfont, Brushes.Black, SayfaSol + Sutun01Gen + Sutun02Gen + Sutun03Gen + Sutun04Gen + Sutun05Gen + 10, SayfaUst)
            e.Graphics.DrawString("Konu", kehfont, Brushes.Black, SayfaSol + Sutun01Gen + Sutun02Gen + Sutun03Gen + Sutun04Gen + Sutun05Gen + Sutun06Gen + 12, SayfaUst)
            e.Graphics.DrawString("Derslik", kehfont, Brushes.Black, SayfaSol + Sutun01Gen + Sutun02Gen + Sutun03Gen + Sutun04Gen + Sutun05Gen + Sutun06Gen + Sutun07Gen + 14, SayfaUst)

        End If

        ' The header row takes 22 units, and each data row then takes 20.
        SayfaUst = SayfaUst + 22

        ' Only the row's top is tested against the margin, so the last row's box can end up to 18
        ' units below MarginBounds.Bottom. Assuming a top margin of 100 and a bottom of 750, later
        ' pages start rows at 122 and fit 32 of them.
        Do While SiraTut <= Form21.DataGridView1.Rows.Count - 1 And SayfaUst < SayfaAlt     ' Verileri Yaz

            ' Cell 0 has to convert to a Date; otherwise CDate throws out of PrintPage, and no
            ' handler is around it.
            If EskiTarih <> CDate(Trim(Form21.DataGridView1.Rows(SiraTut).Cells(0).Value)) Then

                ' Each change of date flips FonRenkSirasi between 1 and 2; both branches set the
                ' fill to white.
                If FonRenkSirasi = 1 Then
                    FonRenk = Brushes.White
                    FonRenkSirasi = 2
                Else
                    FonRenk = Brushes.White
                    FonRenkSirasi = 1
                End If

            End If

            If Form21.CheckBox3.Checked = False Then

                e.Graphics.FillRectangle(FonRenk, SayfaSol, SayfaUst - 2, Sutun01Gen, 20)
                e.Graphics.DrawRectangle(Pens.Black, SayfaSol, SayfaUst - 2, Sutun01Gen, 20)
                e.Graphics.FillRectangle(FonRenk, SayfaSol + Sutun01Gen + 2, SayfaUst - 2, Sutun02Gen, 20)
                e.Graphics.DrawRectangle(Pens.Black, SayfaSol + Sutun01Gen + 2, SayfaUst - 2, Sutun02Gen, 20)
                e.Graphics.FillRectangle(FonRenk, SayfaSol + Sutun01Gen + Sutun02Gen + 4, SayfaUst - 2, Sutun03Gen, 20)
                e.Graphics.DrawRectangle(Pens.Black, SayfaSol + Sutun01Gen + Sutun02Gen + 4, SayfaUst - 2, Sutun03Gen, 20)
                e.Graphics.FillRectangle(FonRenk, SayfaSol + Sutun01Gen + Sutun02Gen + Sutun03Gen + 6, SayfaUst - 2, Sutun04Gen, 20)
                e.Graphics.DrawRectangle(Pens.Black, SayfaSol + Sutun01Gen + Sutun02Gen + Sutun03Gen + 6, SayfaUst - 2, Sutun04Gen, 20)
                e.Graphics.FillRectangle(FonRenk, SayfaSol + Sutun01Gen + Sutun02Gen + Sutun03Gen + Sutun04Gen + 8, SayfaUst - 2, Sutun05Gen, 20)
                e.Graphics.DrawRectangle(Pens.Black, SayfaSol + Sutun01Gen + Sutun02Gen + Sutun03Gen + Sutun04Gen + 8, SayfaUst - 2, Sutun05Gen, 20)
                e.Graphics.FillRectangle(FonRenk, SayfaSol + Sutun01Gen + Sutun02Gen + Sutun03Gen + Sutun04Gen + Sutun05Gen + 10, SayfaUst - 2, Sutun06Gen, 20)
                e.Graphics.DrawRectangle(Pens.Black, SayfaSol + Sutun01Gen + Sutun02Gen + Sutun03Gen + Sutun04Gen + Sutun05Gen + 10, SayfaUst - 2, Sutun06Gen, 20)
                e.Graphics.FillRectangle(FonRenk, SayfaSol + Sutun01Gen + Sutun02Gen + Sutun03Gen + Sutun04Gen + Sutun05Gen + Sutun06Gen + 12, SayfaUst - 2, Sutun07Gen, 20)
                e.Graphics.DrawRectangle(Pens.Black, SayfaSol + Sutun01Gen + Sutun02Gen + Sutun03Gen + Sutun04Gen + Sutun05Gen + Sutun06Gen + 12, SayfaUst - 2, Sutun07Gen, 20)
                e.Graphics.FillRectangle(FonRenk, SayfaSol + Sutun01Gen + Sutun02Gen + Sutun03Gen + Sutun04Gen + Sutun05Gen + Sutun06Gen + Sutun07Gen + 14, SayfaUst - 2, Sutun08Gen, 20)
                e.Graphics.DrawRectangle(Pens.Black, SayfaSol + Sutun01Gen + Sutun02Gen + Sutun03Gen + Sutun04Gen + Sutun05Gen + Sutun06Gen + Sutun07Gen + 14, SayfaUst - 2, Sutun08Gen, 20)

            End If

            ' The grid cells go into the columns in the order 0,1,2,4,3,5,6,7, so the fourth
            ' printed column shows cell 4 and the fifth shows cell 3.
            e.Graphics.DrawString(Trim(Form21.DataGridView1.Rows(SiraTut).Cells(0).Value), normalfont, drawBrush, SayfaSol, SayfaUst)
            e.Graphics.DrawString(Trim(Form21.DataGridView1.Rows(SiraTut).Cells(1).Value), normalfont, drawBrush, SayfaSol + Sutun01Gen + 2, SayfaUst)
            e.Graphics.DrawString(Trim(Form21.DataGridView1.Rows(SiraTut).Cells(2).Value), normalfont, drawBrush, SayfaSol + Sutun01Gen + Sutun02Gen + 4, SayfaUst)
            e.Graphics.DrawString(Trim(Form21.DataGridView1.Rows(SiraTut).Cells(4).Value), normalfont, drawBrush, SayfaSol + Sutun01Gen + Sutun02Gen + Sutun03Gen + 6, SayfaUst)
            e.Graphics.DrawString(Trim(Form21.DataGridView1.Rows(SiraTut).Cells(3).Value), normalfont, drawBrush, SayfaSol + Sutun01Gen + Sutun02Gen + Sutun03Gen + Sutun04Gen + 8, SayfaUst)
            e.Graphics.DrawString(Trim(Form21.DataGridView1.Rows(SiraTut).Cells(5).Value), normalfont, drawBrush, SayfaSol + Sutun01Gen + Sutun02Gen + Sutun03Gen + Sutun04Gen + Sutun05Gen + 10, SayfaUst)
            e.Graphics.DrawString(Trim(Form21.DataGridView1.Rows(SiraTut).Cells(6).Value), normalfont, drawBrush, SayfaSol + Sutun01Gen + Sutun02Gen + Sutun03Gen + Sutun04Gen + Sutun05Gen + Sutun06Gen + 12, SayfaUst)
            e.Graphics.DrawString(Trim(Form21.DataGridView1.Rows(SiraTut).Cells(7).Value), normalfont, drawBrush, SayfaSol + Sutun01Gen + Sutun02Gen + Sutun03Gen + Sutun04Gen + Sutun05Gen + Sutun06Gen + Sutun07Gen + 14, SayfaUst)

            ' This stores the current row's date for the next row's date-change test; the value
            ' carries across pages.
            EskiTarih = Trim(Form21.DataGridView1.Rows(SiraTut).Cells(0).Value)

            SiraTut = SiraTut + 1

            SayfaUst = SayfaUst + 20

        Loop

        ' If rows remain, the framework is asked for another page and SayfaNo goes up by one;
        ' SiraTut already points at the first row not yet printed.
        If SiraTut <= Form21.DataGridView1.Rows.Count - 1 Then          ' Yeni Sayfaya Geçiş
            e.HasMorePages = True
            SayfaUst = e.MarginBounds.Top
            SayfaNo = SayfaNo + 1
        Else
            ' After the last page, the preview lays its pages out in SayfaNo rows, so every page
            ' is stacked vertically and can be reached by scrolling.
            PrintPreviewControl1.Rows = SayfaNo ' 1 sayfa içinde yapılan tüm alt satır sayısı
            e.HasMorePages = False
        End If

        baslikfont.Dispose()
        basliknfont.Dispose()
        normalfont.Dispose()
        kehfont.Dispose()
        drawBrush.Dispose()
    End Sub

    Private Sub TrackBar1_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBar1.Scroll

        ' The trackbar range of 25 to 500 maps to a zoom of 0.25 to 5.0; a value of 150, for
        ' example, gives 1.5 and "Zoom : %150".
        PrintPreviewControl1.Zoom = TrackBar1.Value / 100
        Label3.Text = "Zoom : %" & TrackBar1.Value

    End Sub

    ''' <summary>
    ''' This toggles anti-aliased preview drawing, resets the row and page counters, and hands
    ''' PrintDocument1 back to the preview so that it starts again from the first row.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        SiraTut = 0
        SayfaNo = 1
        PrintPreviewControl1.UseAntiAlias = CheckBox1.Checked
        PrintPreviewControl1.Document = PrintDocument1

    End Sub

    ''' <summary>
    ''' The hover handlers for the clickable labels switch between a highlight colour and the
    ''' panel's normal 242 grey.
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

    Private Sub Label16_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label16.MouseEnter
        Label16.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label16_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label16.MouseLeave
        Label16.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    ''' <summary>
    ''' This applies the column widths from the combo boxes by restarting the rendering from row 0
    ''' on page 1.
    ''' </summary>
    Private Sub Label12_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label12.Click

        SiraTut = 0
        SayfaNo = 1
        PrintPreviewControl1.Document = PrintDocument1

    End Sub

    ''' <summary>
    ''' The counters are reset whatever the dialog returns, but the preview is given the document
    ''' again only when the user confirms with OK.
    ''' </summary>
    Private Sub Label14_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label14.Click

        Dim deger As DialogResult
        deger = PageSetupDialog1.ShowDialog()

        SiraTut = 0
        SayfaNo = 1

        If deger = Windows.Forms.DialogResult.OK Then
            PrintPreviewControl1.Document = PrintDocument1
        End If

    End Sub

    ''' <summary>
    ''' The counters are reset before the dialog is shown so that a confirmed print starts at the
    ''' first row with the page-1 title.
    ''' </summary>
    Private Sub Label15_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label15.Click

        Dim deger As DialogResult
        SiraTut = 0
        SayfaNo = 1
        PrintDialog1.AllowSomePages = True
        PrintDialog1.ShowHelp = True

        deger = PrintDialog1.ShowDialog()
        If deger = Windows.Forms.DialogResult.OK Then
            ' Mono's preview control leaves its own controller on the document; the printer's is put back first.
            Me.PrintDocument1.PrintController = New YaziciDenetleyici
            Me.PrintDocument1.Print()
        End If

    End Sub

    ''' <summary>
    ''' This prints straight away with the document's current printer and page settings, without
    ''' showing a dialog.
    ''' </summary>
    Private Sub Label16_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label16.Click

        SiraTut = 0
        SayfaNo = 1
        ' Mono's preview control leaves its own controller on the document; the printer's is put back first.
        Me.PrintDocument1.PrintController = New YaziciDenetleyici
        Me.PrintDocument1.Print()

    End Sub

    Private Sub Label8_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label8.Click

        ' Disposing the form closes it; it has no control box of its own.
        Me.Dispose()

    End Sub

    ''' <summary>
    ''' The form's wheel messages are turned into whole-page scrolls of the preview. WParam's high
    ''' word is the wheel delta, and a negative value (wheel turned toward the user) means page
    ''' down. SB_ENDSCROLL finishes each scroll, and the message is still passed on to the base
    ''' handler.
    ''' </summary>
    Protected Overrides Sub WndProc(ByRef m As System.Windows.Forms.Message)
        If m.Msg = WM_MOUSEWHEEL Then
            Dim i As Integer = CInt((m.WParam.ToInt64() << 32) >> 48)
            If i < 0 Then
                SendMessage(Me.PrintPreviewControl1.Handle, WM_VSCROLL, New IntPtr(SB_PAGEDOWN), IntPtr.Zero)
            Else
                SendMessage(Me.PrintPreviewControl1.Handle, WM_VSCROLL, New IntPtr(SB_PAGEUP), IntPtr.Zero)
            End If
            SendMessage(Me.PrintPreviewControl1.Handle, WM_VSCROLL, New IntPtr(SB_ENDSCROLL), IntPtr.Zero)
        End If
        MyBase.WndProc(m)
    End Sub

End Class
