''' <summary>
''' Shows rows already loaded into DataGridView1, checks them for repeated student numbers, and then
''' writes the new ones to the database. The window has no system border, so it lays out and paints
''' its own title bar and frame and moves itself when a title piece is dragged. The Label3 click
''' compares every pair of rows on column 1, using the hidden column 5 flag so that each group is
''' reported once, and lists the groups in Form37. The Label6 click needs that check to have run,
''' because it reads Label8's text. It then asks OgrencilerTableAdapter about each number, collects
''' numbers already registered in Form38's grid, and inserts the rest into five tables. Values not
''' taken from the grid come from Form35's controls and from Form5.Kullanici.
''' </summary>
Public Class Form36

    ''' <summary>
    ''' Drag state shared by the three title pieces. X and Y hold the cursor's offset from the
    ''' form's top-left corner, captured on mouse down.
    ''' </summary>
    Dim NewPoint As New Point
    Dim X, Y As Integer
    ''' <summary>
    ''' Background colours for Label8 after a check: Kirmizi when duplicates were found, Yesil when
    ''' none were.
    ''' </summary>
    Dim Kirmizi As Color = Color.FromArgb(236, 78, 55)
    Dim Yesil As Color = Color.FromArgb(145, 247, 83)

    ''' <summary>
    ''' Fits the title pieces to the current form width. With the 1020-pixel width the middle piece
    ''' is 875 wide, the right piece starts at 917 and the close box sits at 980. Callers ignore the
    ''' returned 1.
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

        ' Making the label a child of the picture lets its transparent background show the
        ' picture's image, and makes Top and Left relative to that picture.
        Zaman.Parent = Alt_Sol
        Zaman.Top = 4
        Zaman.Left = 1
        Zaman.Text = Today.Date.ToLongDateString

        Basligimiz.Parent = Baslik_Orta
        Basligimiz.Left = 3
        Basligimiz.Top = 3

        ' For a 650-pixel-high form this puts the bottom-left strip at 625, flush with the lower
        ' edge.
        Alt_Sol.Top = Me.Height - 25
        Alt_Sol.Left = 2

        Return 1

    End Function

    Private Sub Kapat_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Kapat.MouseEnter
        Kapat.Image = My.Resources.PencereButonKapatAktif2
    End Sub

    Private Sub Kapat_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Kapat.MouseLeave
        Kapat.Image = My.Resources.PencereButonKapatPasif
    End Sub

    Private Sub Kapat_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Kapat.Click
        ' Disposing closes the window and releases its components, including the table adapters
        ' and datasets.
        Dispose()
    End Sub

    ''' <summary>
    ''' Example: form at (100,50) and press at (130,60) give X=30 and Y=10. Moving the cursor to
    ''' (200,90) places the form at (170,80), so the grabbed point stays under the cursor. The
    ''' middle and right pieces repeat this pair of handlers.
    ''' </summary>
    Private Sub Baslik_Sol_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseDown
        X = Control.MousePosition.X() - Me.Location.X
        Y = Control.MousePosition.Y() - Me.Location.Y
    End Sub
    Private Sub Baslik_Sol_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            NewPoint = Control.MousePosition
            NewPoint.X = NewPoint.X - X
            NewPoint.Y = NewPoint.Y - Y
            Me.Location = NewPoint
        End If
    End Sub

    Private Sub Baslik_Orta_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Orta.MouseDown
        X = Control.MousePosition.X() - Me.Location.X
        Y = Control.MousePosition.Y() - Me.Location.Y
    End Sub
    Private Sub Baslik_Orta_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Orta.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            NewPoint = Control.MousePosition
            NewPoint.X = NewPoint.X - X
            NewPoint.Y = NewPoint.Y - Y
            Me.Location = NewPoint
        End If
    End Sub

    Private Sub Baslik_Sag_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sag.MouseDown
        X = Control.MousePosition.X() - Me.Location.X
        Y = Control.MousePosition.Y() - Me.Location.Y
    End Sub
    Private Sub Baslik_Sag_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sag.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            NewPoint = Control.MousePosition
            NewPoint.X = NewPoint.X - X
            NewPoint.Y = NewPoint.Y - Y
            Me.Location = NewPoint
        End If
    End Sub

    ''' <summary>
    ''' Sizes the grid to its rows. Height is 23 plus 22 per row, so 1 row gives 45 and 20 rows give
    ''' 463. Above 20 rows the height stays at 463 and the width grows by 17 to make room for the
    ''' vertical scroll bar. With zero rows nothing changes.
    ''' </summary>
    Public Function DgvBoyut()

        If DataGridView1.Rows.Count = 1 Then
            DataGridView1.Width = 504
            DataGridView1.Height = 45
        End If
        If DataGridView1.Rows.Count = 2 Then
            DataGridView1.Width = 504
            DataGridView1.Height = 67
        End If
        If DataGridView1.Rows.Count = 3 Then
            DataGridView1.Width = 504
            DataGridView1.Height = 89
        End If
        If DataGridView1.Rows.Count = 4 Then
            DataGridView1.Width = 504
            DataGridView1.Height = 111
        End If
        If DataGridView1.Rows.Count = 5 Then
            DataGridView1.Width = 504
            DataGridView1.Height = 133
        End If
        If DataGridView1.Rows.Count = 6 Then
            DataGridView1.Width = 504
            DataGridView1.Height = 155
        End If
        If DataGridView1.Rows.Count = 7 Then
            DataGridView1.Width = 504
            DataGridView1.Height = 177
        End If
        If DataGridView1.Rows.Count = 8 Then
            DataGridView1.Width = 504
            DataGridView1.Height = 199
        End If
        If DataGridView1.Rows.Count = 9 Then
            DataGridView1.Width = 504
            DataGridView1.Height = 221
        End If
        If DataGridView1.Rows.Count = 10 Then
            DataGridView1.Width = 504
            DataGridView1.Height = 243
        End If
        If DataGridView1.Rows.Count = 11 Then
            DataGridView1.Width = 504
            DataGridView1.Height = 265
        End If
        If DataGridView1.Rows.Count = 12 Then
            DataGridView1.Width = 504
            DataGridView1.Height = 287
        End If
        If DataGridView1.Rows.Count = 13 Then
            DataGridView1.Width = 504
            DataGridView1.Height = 309
        End If
        If DataGridView1.Rows.Count = 14 Then
            DataGridView1.Width = 504
            DataGridView1.Height = 331
        End If
        If DataGridView1.Rows.Count = 15 Then
            DataGridView1.Width = 504
            DataGridView1.Height = 353
        End If
        If DataGridView1.Rows.Count = 16 Then
            DataGridView1.Width = 504
            DataGridView1.Height = 375
        End If
        If DataGridView1.Rows.Count = 17 Then
            DataGridView1.Width = 504
            DataGridView1.Height = 397
        End If
        If DataGridView1.Rows.Count = 18 Then
            DataGridView1.Width = 504
            DataGridView1.Height = 419
        End If
        If DataGridView1.Rows.Count = 19 Then
            DataGridView1.Width = 504
            DataGridView1.Height = 441
        End If
        If DataGridView1.Rows.Count = 20 Then
            DataGridView1.Width = 504
            DataGridView1.Height = 463
        End If
        If DataGridView1.Rows.Count > 20 Then
            DataGridView1.Width = 504 + 17
            DataGridView1.Height = 463
        End If

        Return 1

    End Function

    ''' <summary>
    ''' Both tables must be filled before saving, because the Label6 click inserts through these
    ''' adapters and reads BilgiSon.
    ''' </summary>
    Private Sub Form36_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.BilgiSonTableAdapter.Fill(Me.Database2DataSet.BilgiSon)
        Me.DersKapatmaOgrTableAdapter.Fill(Me.Database3DataSet.DersKapatmaOgr)

        Giydir()
        ' The waiting panel stays hidden until the save loop shows it.
        BeklePanel.Visible = False

        DataGridView1.RowsDefaultCellStyle.BackColor = Color.FromArgb(232, 232, 232)
        DataGridView1.AlternatingRowsDefaultCellStyle.BackColor = Color.FromArgb(242, 242, 242)

        ' Etiket konumlandırma işlemi

        Label5.Parent = PictureBox15
        Label5.Left = 0
        Label5.Top = 0

        ' The same reparenting puts each section heading on its header strip, at that strip's
        ' corner.
        Label31.Parent = PictureBox19
        Label31.Left = 0
        Label31.Top = 0

        Label1.Parent = PictureBox8
        Label1.Left = 0
        Label1.Top = 0

    End Sub

    ''' <summary>
    ''' With no system border, two nested gray rectangles draw a two-pixel frame. Width-1 is used
    ''' because DrawRectangle covers the pixel at its right and bottom edge.
    ''' </summary>
    Private Sub Form36_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        e.Graphics.DrawRectangle(Pens.Gray, 0, 0, Me.Width - 1, Me.Height - 1)
        e.Graphics.DrawRectangle(Pens.Gray, 0 + 1, 0 + 1, Me.Width - 3, Me.Height - 3)
    End Sub

    ''' <summary>
    ''' Label3 and Label6 act as buttons. Hover swaps them to a light blue and leaving restores the
    ''' panel gray.
    ''' </summary>
    Private Sub Label3_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label3.MouseEnter
        Label3.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label3.MouseLeave
        Label3.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub Label6_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label6.MouseEnter
        Label6.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label6_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label6.MouseLeave
        Label6.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub Label3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label3.Click


        ' An empty list means nothing came from the spreadsheet, so the step ends and the form
        ' closes.
        If DataGridView1.Rows.Count = 0 Then
            MsgBox("          Excel dosyanizdan hicbir veri alinamamis. Bu sebeple yandaki liste bos. Lutfen excel dosyasi icin girmis oldugunuz satir ve sutun bilgilerini kontrol ediniz.", , "Liste Bos!")
            Dispose()
            Exit Sub
        End If

        Dim Bulundu As Boolean = False

        ' Clearing first keeps messages from an earlier click from piling up in Form37.
        Form37.ListBox1.Items.Clear()

        Label8.Text = "Kontrol Ediliyor ..."


        ' Each row is compared only with the rows after it, so the last row never needs to be an
        ' outer row. Column 0 holds the spreadsheet row number, column 1 the student number and
        ' hidden column 5 a flag.
        For a = 0 To DataGridView1.Rows.Count - 2

            Dim sayac = 0
            ' Starts the message list with this row's spreadsheet row number. Matching rows append
            ' theirs, giving text such as "4, 9, 15".
            Dim BulundugumNo = Trim(DataGridView1.Rows(a).Cells(0).Value)

            For b = a + 1 To DataGridView1.Rows.Count - 1

                ' A match counts only when the outer row's flag is "H". Rows whose flag was never
                ' "H" can therefore never open a group. Empty cells trim to an empty string, so
                ' two rows without a number count as equal.
                If Trim(DataGridView1.Rows(a).Cells(1).Value) = Trim(DataGridView1.Rows(b).Cells(1).Value) And Trim(DataGridView1.Rows(a).Cells(5).Value) = "H" Then
                    sayac += 1
                    BulundugumNo += ", " + Trim(DataGridView1.Rows(b).Cells(0).Value)
                    ' Marking the later row "E" stops it from opening the same group again as an
                    ' outer row. Example: rows 0, 2 and 5 share a number. At a=0 both 2 and 5 are
                    ' marked, so at a=2 nothing is reported. A second click repeats the same
                    ' report, because row 0 keeps its "H".
                    DataGridView1.Rows(b).Cells(5).Value = "E"
                End If

            Next

            If sayac > 0 Then
                Form37.ListBox1.Items.Add("Excel dosyanizdaki " + BulundugumNo + " numarali satirlarda bulunan ogrencilerin, ogrenci numaralari aynidir. Lutfen excel dosyanizda bu bilgiyi duzeltiniz.")
                Bulundu = True
            End If

        Next


        ' Any group turns the status red and shows Form37 modally with one message per group.
        If Bulundu = True Then
            Label8.BackColor = Kirmizi
            Label8.Text = "Basarisiz X"

            Form37.ShowDialog()
        End If


        If Bulundu = False Then
            Label8.BackColor = Yesil
            Label8.Text = "Basarili ✓"
        End If


    End Sub

    Private Sub Label6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label6.Click

        ' The gate is Label8's text alone. A failed check sets that text to "Basarisiz X", which
        ' stops saving here.
        If Label8.Text = "Basarisiz X" Then
            MsgBox("Kontrol Isleminde Ayni Ogrenci Numarasina Sahip Ogrenciler Bulundu. Lutfen Excel Dosyanizda Bu Bilgiyi Duzeltiniz.", , "Kontrol Basarisiz")
            Exit Sub
        End If
        If Label8.Text = "Kontrol Edilmedi" Then
            MsgBox("Kontrol Islemini Gerceklestirmemissiniz. Lutfen Once Yukaridaki 'Kontrol Et' Butonuna Basarak Kontrol Islemini Tamamlayin Ardindan Kayit Islemiyle Devam Edin.", , "Kontrol Yapilmamis")
            Exit Sub
        End If

        ' The start time is read once, so every history entry written in this run shares it.
        ' Single digits are padded: 9 and 5 become "09:05".
        Dim Baslangic_Saat = Now.Hour
        Dim Baslangic_Dakika = Now.Minute

        Dim baslangic_saat_string As String = Baslangic_Saat
        Dim baslangic_dakikasi_string As String = Baslangic_Dakika


        If Len(baslangic_saat_string) = 1 Then
            baslangic_saat_string = "0" + baslangic_saat_string
        End If

        If Len(baslangic_dakikasi_string) = 1 Then
            baslangic_dakikasi_string = "0" + baslangic_dakikasi_string
        End If

        Dim Baslangic_Zaman As String = baslangic_saat_string + ":" + baslangic_dakikasi_string

        y2.Text = "% 0"
        ' The loop runs on the UI thread without yielding, so Refresh is needed to paint the panel
        ' before work starts.
        BeklePanel.Visible = True
        BeklePanel.Refresh()
        Dim gelens As Integer
        gelens = DataGridView1.Rows.Count
        Dim KayitliMi As Boolean
        Dim a As Integer
        Dim sonuc As Boolean = True
        ' Form38's grid collects the rows whose number is already registered, so entries left from
        ' an earlier run are cleared first.
        Form38.DataGridView1.Rows.Clear()
        Dim Kaydedilen As Integer = 0
        Dim Kategori As String = "T"

        For a = 0 To DataGridView1.Rows.Count - 1


            KayitliMi = OgrencilerTableAdapter.OgrenciNoKayitliMi(Trim(DataGridView1.Rows(a).Cells(1).Value))

            ' Only the spreadsheet row number, student number and both names are copied to Form38.
            ' Clearing sonuc switches the ending to Form38 instead of closing the form.
            If KayitliMi = True Then
                Form38.DataGridView1.Rows.Add()
                Form38.DataGridView1.Rows(Form38.DataGridView1.Rows.Count - 1).Cells(0).Value = DataGridView1.Rows(a).Cells(0).Value
                Form38.DataGridView1.Rows(Form38.DataGridView1.Rows.Count - 1).Cells(1).Value = DataGridView1.Rows(a).Cells(1).Value
                Form38.DataGridView1.Rows(Form38.DataGridView1.Rows.Count - 1).Cells(2).Value = DataGridView1.Rows(a).Cells(2).Value
                Form38.DataGridView1.Rows(Form38.DataGridView1.Rows.Count - 1).Cells(3).Value = DataGridView1.Rows(a).Cells(3).Value
                sonuc = False


            End If

            If KayitliMi = False Then

                ' Names and class are lowercased and then proper-cased, so "MEHMET ALI" becomes
                ' "Mehmet Ali". The other values come from Form35's number and date controls, and
                ' "T" from Kategori.
                OgrencilerTableAdapter.Insert(Trim(DataGridView1.Rows(a).Cells(1).Value), StrConv(LCase(Trim(DataGridView1.Rows(a).Cells(2).Value)), vbProperCase), StrConv(LCase(Trim(DataGridView1.Rows(a).Cells(3).Value)), vbProperCase), StrConv(LCase(Trim(DataGridView1.Rows(a).Cells(4).Value)), vbProperCase), Form35.NumericUpDown8.Value, "01.01.2010", "02.01.2010", 0, Form35.NumericUpDown7.Value, Trim(Kategori), "H", Format(Form35.DateTimePicker2.Text, "Short date"), Form35.NumericUpDown3.Value)
                ' Columns 6 and 7 go into the student and parent phone fields without trimming.
                ' Today's date is stored, and every other text field is empty.
                MuhOgrenciDetayTableAdapter.Insert(Trim(DataGridView1.Rows(a).Cells(1).Value), StrConv(LCase(Trim(DataGridView1.Rows(a).Cells(2).Value)), vbProperCase), StrConv(LCase(Trim(DataGridView1.Rows(a).Cells(3).Value)), vbProperCase), StrConv(LCase(Trim(DataGridView1.Rows(a).Cells(4).Value)), vbProperCase), Today.Date, "", "", "", DataGridView1.Rows(a).Cells(6).Value, DataGridView1.Rows(a).Cells(7).Value, "", "", "", "", "", "", "", "", "", "")
                ' Creates this student's DersKapatmaOgr row with the letter "a" in every column
                ' after the number.
                DersKapatmaOgrTableAdapter.Insert(Trim(DataGridView1.Rows(a).Cells(1).Value), "a", "a", "a", "a", "a", "a", "a", "a", "a", "a", "a", "a", "a", "a", "a", "a", "a", "a", "a", "a", "a", "a", "a", "a", "a", "a", "a", "a", "a", "a", "a", "a", "a", "a", "a", "a", "a", "a", "a", "a", "a", "a", "a", "a", "a", "a", "a", "a", "a", "a", "a", "a", "a", "a", "a", "a", "a", "a", "a", "a", "a", "a", "a", "a", "a", "a", "a", "a", "a", "a", "a", "a", "a", "a", "a", "a", "a", "a", "a", "a", "a", "a", "a", "a", "a", "a", "a", "a", "a", "a", "a", "a", "a", "a", "a", "a", "a", "a", "a", "a", "a", "a", "a", "a", "a", "a", "a", "a", "a", "a", "a", "a", "a", "a", "a", "a", "a", "a", "a", "a", "a", "a", "a", "a", "a", "a", "a", "a", "a", "a", "a", "a", "a", "a", "a", "a", "a", "a", "a", "a")

                ' BilgiBul loads the row with key "1" into BilgiSon. The hidden grid is bound to
                ' that table, and it cannot add rows, so its count tells whether the row exists.
                BilgiSonTableAdapter.BilgiBul(Database2DataSet.BilgiSon, "1")


                If BilgiSonDataGridView.Rows.Count = 0 Then


                    ' With no row yet, one is inserted under code 1. Otherwise it is updated, so
                    ' it always holds the number and name of the most recently saved student.
                    BilgiSonTableAdapter.Insert(1, "" + Trim(DataGridView1.Rows(a).Cells(1).Value) + " Numarali ve " + StrConv(LCase(Trim(DataGridView1.Rows(a).Cells(2).Value)), vbProperCase) + " " + StrConv(LCase(Trim(DataGridView1.Rows(a).Cells(3).Value)), vbProperCase) + "")
                Else

                    BilgiSonTableAdapter.BilgiGuncelle("" + Trim(DataGridView1.Rows(a).Cells(1).Value) + " Numarali ve " + StrConv(LCase(Trim(DataGridView1.Rows(a).Cells(2).Value)), vbProperCase) + " " + StrConv(LCase(Trim(DataGridView1.Rows(a).Cells(3).Value)), vbProperCase) + "", 1)

                End If

                ' Writes one history entry per saved student: action "Kayit", today's date, the
                ' shared start time, a fixed description and Form5.Kullanici as the user.
                IslemGecmisiOgrenciYeniTableAdapter.Insert(Trim(DataGridView1.Rows(a).Cells(1).Value), StrConv(LCase(Trim(DataGridView1.Rows(a).Cells(2).Value)), vbProperCase), StrConv(LCase(Trim(DataGridView1.Rows(a).Cells(3).Value)), vbProperCase), "Kayit", Format(Today.Date, "Short Date"), Trim(Baslangic_Zaman), "OGRENCI, 'EXCELDEN OGRENCI ALMA' YONTEMIYLE SISTEME KAYDEDILDI.", Trim(Form5.Kullanici))

                Kaydedilen = Kaydedilen + 1
            End If

            ' Progress counts every row, registered or not. Example: 7 rows, after the third gives
            ' Int(300/7) = 42, shown as "% 42".
            y2.Text = "% " & Int(100 * (a + 1) / gelens)
            y2.Refresh()
        Next

        BeklePanel.Visible = False
        ' When some numbers were already registered, the form stays open and Form38 lists them
        ' with the count of rows that were saved. Only a run with no registered numbers shows the
        ' success message and closes.
        If sonuc = False Then
            Form38.Label2.Text = "Asagidaki ogrencilerin disinda kalan " & Kaydedilen & " ogrenci veritabanina basariyla kaydedildi."
            Form38.DgvBoyut()
            Form38.ShowDialog()
        End If

        If sonuc = True Then
            MsgBox("          Tum ogrenciler veritabanina basariyla kaydedildi.!", , "Kayit Islemi Basarili")
            Dispose()
        End If

    End Sub

    ''' <summary>
    ''' Opens the help video with the system's default handler. Any exception, for example when no
    ''' program is registered for the address, is swallowed so the click does nothing.
    ''' </summary>
    Private Sub Label37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label37.Click

        Dim Adres As String
        Adres = "http://www.egitim-videolari.example/videolar/4_excelden_kayit.mp4"
        Try
            System.Diagnostics.Process.Start(Adres)
        Catch ex As Exception
        End Try

    End Sub

End Class
