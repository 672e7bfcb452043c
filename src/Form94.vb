Imports System.Drawing.Drawing2D
Imports System.Drawing.Text
Imports System.Drawing.Text.TextRenderer
Imports System.Data.SqlClient  'veritabaný kütüphanesi
Public Class Form94

    Public GeciciMi As Boolean
    ''' <summary>
    ''' Lays out the custom title bar and footer, because the form has no system border. Positions
    ''' are computed from the form's width and height. With Width 930, Baslik_Orta is 785 wide,
    ''' Baslik_Sag starts at 827 so it sits right after the middle piece, and Kapat sits at 890. The
    ''' return value is always 1.
    ''' </summary>
    Public Function Giydir()

        'ATAMA LABEL'lar'
        Baslik_Sol.Left = 2
        Baslik_Sol.Top = 2

        Baslik_Orta.Left = 42
        Baslik_Orta.Top = 2
        Baslik_Orta.Width = Me.Width - 145

        Baslik_Sag.Left = Baslik_Orta.Width + 42
        Baslik_Sag.Top = 2


        Kapat.Top = 6
        Kapat.Left = Me.Width - 40

        ' Zaman and Basligimiz are re-parented onto the picture boxes so that their transparent
        ' backgrounds show the images behind them. After re-parenting, their Top and Left are
        ' relative to the new parent.
        Zaman.Parent = Alt_Sol
        Zaman.Top = 4
        Zaman.Left = 1
        Zaman.Text = Today.Date.ToLongDateString()

        Basligimiz.Parent = Baslik_Orta
        Basligimiz.Left = 3
        Basligimiz.Top = 3

        Alt_Sol.Top = Me.Height - 25
        Alt_Sol.Left = 2

        Return 1
    End Function

    ''' <summary>
    ''' The close picture swaps between an active and a passive image on hover, standing in for a
    ''' system close button.
    ''' </summary>
    Private Sub Kapat_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Kapat.MouseEnter
        Kapat.Image = My.Resources.PencereButonKapatAktif2

    End Sub

    Private Sub Kapat_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Kapat.MouseLeave
        Kapat.Image = My.Resources.PencereButonKapatPasif
    End Sub

    ''' <summary>
    ''' Closes the form without writing anything. Edits made in the grid exist only in this form and
    ''' are lost.
    ''' </summary>
    Private Sub Kapat_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Kapat.Click
        Dispose()
    End Sub
    ''' <summary>
    ''' NewPoint, X and Y are shared by all three title pieces. X and Y hold the cursor's offset
    ''' from the form's top-left corner, captured on MouseDown.
    ''' </summary>
    Dim NewPoint As New Point
    Dim X, Y As Integer
    ''' <summary>
    ''' Records where inside the form the drag began. For example, with the form at (100,50) and the
    ''' cursor at (130,60), X=30 and Y=10.
    ''' </summary>
    Private Sub Baslik_Sol_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseDown
        X = MousePosition.X - Me.Location.X
        Y = MousePosition.Y - Me.Location.Y
    End Sub

    ''' <summary>
    ''' While the left button is held, moves the form so the cursor keeps the offset captured on
    ''' MouseDown. With the cursor at (200,90), the form moves to (170,80).
    ''' </summary>
    Private Sub Baslik_Sol_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            NewPoint = MousePosition
            NewPoint.X = NewPoint.X - X
            NewPoint.Y = NewPoint.Y - Y
            Me.Location = NewPoint
        End If
    End Sub

    Private Sub Baslik_Orta_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Orta.MouseDown
        X = MousePosition.X - Me.Location.X
        Y = MousePosition.Y - Me.Location.Y
    End Sub

    Private Sub Baslik_Orta_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Orta.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            NewPoint = MousePosition
            NewPoint.X = NewPoint.X - X
            NewPoint.Y = NewPoint.Y - Y
            Me.Location = NewPoint
        End If
    End Sub

    Private Sub Baslik_Sag_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sag.MouseDown
        X = MousePosition.X - Me.Location.X
        Y = MousePosition.Y - Me.Location.Y
    End Sub

    Private Sub Baslik_Sag_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sag.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            NewPoint = MousePosition
            NewPoint.X = NewPoint.X - X
            NewPoint.Y = NewPoint.Y - Y
            Me.Location = NewPoint
        End If
    End Sub
    ''' <summary>
    ''' Splits an amount into the whole-lira textbox and the two-digit kurus combo. For 1234.56,
    ''' TextBox7 gets "1234", Yedek = 123456 - 123400 = 56, and ComboBox3 selects index 56, whose
    ''' item is "56". The index works because the combo's items run "00" to "99" in order.
    ''' </summary>
    Public Function UcretiTexboxaYaz(ByVal Ucret As Decimal)
        TextBox7.Text = Int(Ucret)

        Dim Yedek As Integer = Convert.ToDouble(Ucret * 100) - (TextBox7.Text * 100)
        ComboBox3.SelectedIndex = Int(Yedek)

        Return 1
    End Function
    ''' <summary>
    ''' Copies every row of Form93's plan grid into this form's grid, trimming date, amount and
    ''' note. Form93 must already be open and filled.
    ''' </summary>
    Public Function Tabloyudoldurr()
        Dim TabloSayisi As Integer
        TabloSayisi = My.Forms.Form93.TaksitPlanlariDataGridView.Rows.Count
        ' Returns early on an empty source so that Rows(0) below is never touched.
        If TabloSayisi = 0 Then
            Return 1
        End If

        Dim Yer As Integer

        For Yer = 0 To TabloSayisi - 1 Step 1
            DataGridView1.Rows.Add(Trim(My.Forms.Form93.TaksitPlanlariDataGridView.Rows(Yer).Cells(0).Value), Trim(My.Forms.Form93.TaksitPlanlariDataGridView.Rows(Yer).Cells(1).Value), Trim(My.Forms.Form93.TaksitPlanlariDataGridView.Rows(Yer).Cells(2).Value))
        Next

        DataGridView1.Rows(0).Selected = True
        Return 1
    End Function

    ''' <summary>
    ''' Loads the grid's current row into the editors on the right: the date into the picker, the
    ''' amount split by UcretiTexboxaYaz, and the trimmed note. The caller must ensure at least one
    ''' row exists.
    ''' </summary>
    Public Function TabloyuYanaAktar()
        DateTimePicker1.Text = DataGridView1.CurrentRow.Cells(0).Value
        UcretiTexboxaYaz(DataGridView1.CurrentRow.Cells(1).Value)
        TextBox4.Text = Trim(DataGridView1.CurrentRow.Cells(2).Value)

        Return 1
    End Function

    ''' <summary>
    ''' Sums the amount column, shows the total in Label10, and colours it green only when it equals
    ''' the required amount in Label9. For example, rows of 100.00, 150.00 and 250.00 against a
    ''' required 500.00 show green. The save handler relies on Label10 holding this total.
    ''' </summary>
    Public Function TabloToplamBul()
        Dim AsilTutar As Decimal
        Dim TabloToplami As Decimal = 0
        Dim Yer As Integer

        AsilTutar = Label9.Text
        Dim TabloSayisi As Integer = DataGridView1.Rows.Count
        ' With no rows the total stays 0 and is shown as 0.00, so it turns green only when the
        ' required amount is also zero.
        If TabloSayisi = 0 Then
            Label10.Text = Format(TabloToplami, "#,##0.00")
        Else
            For Yer = 0 To TabloSayisi - 1 Step 1
                TabloToplami = TabloToplami + DataGridView1.Rows(Yer).Cells(1).Value
            Next
            Label10.Text = Format(TabloToplami, "#,##0.00")
        End If

        If TabloToplami = AsilTutar Then
            Label10.ForeColor = Color.Green
        Else
            Label10.ForeColor = Color.Red
        End If

        Return 1
    End Function
    ''' <summary>
    ''' Opening sequence: first lay out the chrome, then reset the editors to 0 / 00 / empty, then
    ''' read the required total from Form93 into both labels, then copy the plan.
    ''' </summary>
    Private Sub Form94_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Giydir()
        TextBox7.Text = "0"
        ComboBox3.SelectedIndex = 0
        TextBox4.Text = ""
        Label9.Text = Trim(My.Forms.Form93.Label14.Text)
        ' Label10 starts as a copy of the required amount and green. It is recomputed only after a
        ' row is saved or deleted.
        Label10.Text = Trim(My.Forms.Form93.Label14.Text)
        Label10.ForeColor = Color.Green

        Tabloyudoldurr()
        ' Alternating light greys for the rows.
        DataGridView1.RowsDefaultCellStyle.BackColor = Color.FromArgb(232, 232, 232)
        DataGridView1.AlternatingRowsDefaultCellStyle.BackColor = Color.FromArgb(242, 242, 242)

        ' The editors are filled only when rows were copied, because TabloyuYanaAktar reads
        ' CurrentRow.
        If DataGridView1.Rows.Count > 0 Then
            TabloyuYanaAktar()
        End If

        ' Title labels are re-parented onto their header images for transparency; the coordinates
        ' are then relative to the image.
        Label15.Parent = PictureBox6
        Label15.Left = 0
        Label15.Top = 0

        Label6.Parent = PictureBox12
        Label6.Left = 0
        Label6.Top = 0
    End Sub

    ''' <summary>
    ''' Draws two nested gray rectangles as a two-pixel border, because the form has no system
    ''' border.
    ''' </summary>
    Private Sub Form94_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        e.Graphics.DrawRectangle(Pens.Gray, 0, 0, Me.Width - 1, Me.Height - 1)
        e.Graphics.DrawRectangle(Pens.Gray, 1, 1, Me.Width - 3, Me.Height - 3)
    End Sub

    ''' <summary>
    ''' The Label2, Label13, Label14, Label16 and Label17 hover handlers make plain labels behave
    ''' like buttons: light blue on enter, back to the background grey on leave.
    ''' </summary>
    Private Sub Label2_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label2.MouseEnter
        Label2.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label2.MouseLeave
        Label2.BackColor = Color.FromArgb(242, 242, 242)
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

    Private Sub Label16_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label16.MouseEnter
        Label16.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label16_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label16.MouseLeave
        Label16.BackColor = Color.FromArgb(242, 242, 242)
    End Sub
    Private Sub Label17_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label17.MouseEnter
        Label17.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label17_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label17.MouseLeave
        Label17.BackColor = Color.FromArgb(242, 242, 242)
    End Sub
    ''' <summary>
    ''' Label80 and Label81 are the arrow markers around the amount row. Both TextBox7 and ComboBox3
    ''' show and hide the same pair, because the amount is split across the two controls.
    ''' </summary>
    Private Sub TextBox7_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox7.GotFocus
        TextBox7.SelectAll()
        TextBox7.BackColor = Color.PaleGoldenrod
        Label80.Visible = True
        Label81.Visible = True
    End Sub

    Private Sub TextBox7_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox7.LostFocus
        TextBox7.BackColor = Color.White
        Label80.Visible = False
        Label81.Visible = False
    End Sub

    Private Sub ComboBox3_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox3.GotFocus
        ComboBox3.BackColor = Color.PaleGoldenrod
        Label80.Visible = True
        Label81.Visible = True
    End Sub

    Private Sub ComboBox3_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox3.LostFocus
        ComboBox3.BackColor = Color.White
        Label80.Visible = False
        Label81.Visible = False
    End Sub
    Private Sub TextBox7_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox7.Click
        TextBox7.SelectAll()
    End Sub

    ''' <summary>
    ''' Lets through only digits (character codes 48 to 57) and backspace (8). No decimal separator
    ''' can be typed, so the fraction always comes from ComboBox3.
    ''' </summary>
    Private Sub TextBox7_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox7.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 8 Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Label31 and Label32 mark the note box while it has focus.
    ''' </summary>
    Private Sub TextBox4_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox4.GotFocus
        TextBox4.BackColor = Color.PaleGoldenrod
        Label31.Visible = True
        Label32.Visible = True
    End Sub

    Private Sub TextBox4_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox4.LostFocus
        TextBox4.BackColor = Color.White
        Label31.Visible = False
        Label32.Visible = False
    End Sub

    ''' <summary>
    ''' Clicking any cell loads that row into the editors. The guard skips this when the grid is
    ''' empty.
    ''' </summary>
    Private Sub DataGridView1_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        If DataGridView1.Rows.Count = 0 Then
            Exit Sub
        End If
        TabloyuYanaAktar()
    End Sub

    ''' <summary>
    ''' Removes the current row from the grid only. Nothing reaches the database until KAYDET is
    ''' clicked.
    ''' </summary>
    Private Sub Label2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label2.Click
        Dim Sayi As Integer = DataGridView1.Rows.Count
        If Sayi = 0 Then
            Exit Sub
        End If

        If MsgBox("          Secili Taksiti Silmek Istediginizden Emin Misiniz?", MsgBoxStyle.YesNo, "Silme Onayi") = MsgBoxResult.No Then
            Exit Sub
        End If

        DataGridView1.Rows.Remove(DataGridView1.CurrentRow)

        ' Refreshes the editors only when a row remains. The total is recomputed either way, so
        ' deleting the last row shows 0.00.
        If DataGridView1.Rows.Count > 0 Then
            TabloyuYanaAktar()
            TabloToplamBul()
        Else
            TabloToplamBul()
        End If

    End Sub

    ''' <summary>
    ''' Sets Form92's nerden to "2" before showing it modally, so this form waits until Form92
    ''' closes.
    ''' </summary>
    Private Sub Label13_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label13.Click
        Form92.nerden.Text = "2"
        Form92.ShowDialog()
    End Sub

    ''' <summary>
    ''' Clears the student's remaining debt immediately, without waiting for KAYDET. The steps run
    ''' in this order: reset the debt row, delete the plan, write a history entry, then refresh
    ''' Form93 and close.
    ''' </summary>
    Private Sub Label14_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label14.Click

        If MsgBox("          D I K K A T !" & vbCr & vbCr & "          Bu Islem Ogrencinin Odenmemis Tum Vadelerini Kalici Olarak Sistemden Silip, Ogrenciyi Kuruma Tamamen BORCSUZ Duruma Getirecektir. Bu Islemin Geri Donusu Yoktur!" & vbCr & vbCr & "          NOT: Bu Islem Sadece, Ogrenci Gelmeyi Vaadettigi Sureden Once Kurumdan Ayrilip Kaydini Erken Sildiginde Yapilmalidir. Ogrencinin Kalan Vadeleri Hicbir Sekilde Odemeyecegi Durumlarda, Ogrenciyi 'Borclu Ogrenciler' Listesinde Gostermemek veya Kaydini Silmeden Once Ogrenciyi Borcsuz Hale Getirmek Icin Kullanilir." & vbCr & vbCr & "          Devam Edip Ogrencinin Kalan Tum Borclarini Kalici Olarak Silmek Istediginizden Emin Misiniz?", MsgBoxStyle.YesNo, "Onay Alma") = MsgBoxResult.No Then
            Exit Sub
        End If

        'saati bulma iþlemleri deðiþkenlere atýlýyor
        Dim Hour As Integer = Now.Hour
        ' Builds an HH:mm time string by left-padding single digits. At 9:05 this gives "09:05".
        Dim Minute As Integer = Now.Minute
        Dim Min As String
        Dim Saat As String
        Saat = Hour
        If Len(Saat) = 1 Then
            Saat = "0" & Saat
        End If
        Min = Minute
        If Len(Min) = 1 Then
            Min = "0" & Min
        End If
        Saat = Saat & ":" & Min
        '------------------------------------------

        Dim KalanParaMiz As Decimal = My.Forms.Form93.Label13.Text
        ' The remaining amount is read from Form93.Label13. The debt row is keyed by the student
        ' in Form93.Label8 and the plan in Form93.Label11. The second amount passed, KalanParaMiz
        ' - KalanParaMiz, is always zero and formats as "0.00".
        TaksitKalanBorclarTableAdapter.BorcSifirlama(Format(KalanParaMiz, "#,##0.00"), Format(KalanParaMiz - KalanParaMiz, "#,##0.00"), Trim(My.Forms.Form93.Label8.Text), Trim(My.Forms.Form93.Label11.Text))

        TaksitPlanlariTableAdapter.TaksitPlaniSil(Trim(My.Forms.Form93.Label8.Text), Trim(My.Forms.Form93.Label11.Text))

        ' The history text quotes the required plan total shown in Label9, not the Form93.Label13
        ' amount passed to BorcSifirlama.
        IslemGecmisiOgrenciYeniTableAdapter.Insert(Trim(My.Forms.Form93.Label8.Text), Trim(My.Forms.Form93.OgrenciAd.Text), Trim(My.Forms.Form93.OgrenciSoyad.Text), "Silme", Format(Now.Today.Date, "Short Date"), Trim(Saat), "Ogrencinin, " & Trim(My.Forms.Form93.Label11.Text) & " Adli Taksit Planina Ait " & Trim(Label9.Text) & " TL Tutarindaki Borcu Sistemden Silinmistir. (BORC SIFIRLANMISTIR). ", Trim(My.Forms.Form5.Kullanici))

        DataGridView1.Rows.Clear()
        ' Form93 is reloaded first, and then its Label12 and Label14 are overwritten with the
        ' cleared amount and zero.
        My.Forms.Form93.TablolariDoldur()
        My.Forms.Form93.Label12.Text = Format(KalanParaMiz, "#,##0.00")
        My.Forms.Form93.Label14.Text = Format(KalanParaMiz - KalanParaMiz, "#,##0.00")
        Label9.Text = Format(KalanParaMiz - KalanParaMiz, "#,##0.00")
        Label10.Text = Format(KalanParaMiz - KalanParaMiz, "#,##0.00")
        MsgBox("          Ogrencinin Kalan Tum Taksit Borclari Basariyla Sifirlanmistir.", MsgBoxStyle.OkOnly, "Islem Basarili")
        Dispose()

    End Sub

    ''' <summary>
    ''' Writes the edited date, amount and note back into the current grid row, then re-totals. An
    ''' empty lira box is treated as 0. For example, "250" with combo "75" gives Val 250 + 75/100 =
    ''' 250.75, stored as "250.75".
    ''' </summary>
    Private Sub Label16_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label16.Click
        Dim Sayi As Integer = DataGridView1.Rows.Count
        If Sayi = 0 Then
            Exit Sub
        End If

        If Trim(TextBox7.Text) = "" Then
            TextBox7.Text = "0"
        End If

        Dim Miktar As Decimal
        Miktar = Math.Round(Val(Trim(TextBox7.Text)) + (Val(ComboBox3.Text) / 100), 2)

        ' The date is stored as a short-date string, matching how the save loop formats it again.
        DataGridView1.CurrentRow.Cells(0).Value = Format(DateTimePicker1.Text, "Short date")
        DataGridView1.CurrentRow.Cells(1).Value = Format(Miktar, "#,##0.00")
        DataGridView1.CurrentRow.Cells(2).Value = Trim(TextBox4.Text)

        TabloToplamBul()
    End Sub

    ''' <summary>
    ''' Saves the edited plan. It refuses to save unless the grid total equals the required amount.
    ''' After confirmation it deletes the old plan, writes a history entry, inserts each grid row,
    ''' refreshes Form93 and closes.
    ''' </summary>
    Private Sub Label17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label17.Click
        ' Same HH:mm padding as in the debt-clearing handler. 14:07 gives "14:07".
        Dim Hour As Integer = Now.Hour
        Dim Minute As Integer = Now.Minute
        Dim Min As String
        Dim Saat As String
        Saat = Hour
        If Len(Saat) = 1 Then
            Saat = "0" & Saat
        End If
        Min = Minute
        If Len(Min) = 1 Then
            Min = "0" & Min
        End If
        Saat = Saat & ":" & Min
        '------------------------------------------

        Dim EskiTutar, ToplamTutar As Decimal
        ' Both labels are parsed back to Decimal, so the comparison is numeric. "1,500.00" and
        ' "1500" compare equal when they parse to the same value.
        EskiTutar = Label9.Text
        ToplamTutar = Label10.Text
        If EskiTutar <> ToplamTutar Then
            MsgBox("          Taksit Planinizin Toplam Odeme Tutari " & Trim(Label9.Text) & " TL Olmasi Gerekirken, Duzenlediginiz Tablodaki Odeme Tutarlari Toplami " & Trim(Label10.Text) & " TL dir. Bu Tutarlar Esit Olmadan Taksit Planinizi Kaydedemezsiniz.", MsgBoxStyle.OkOnly, "Tutarlar Uyusmuyor")
            Exit Sub
        End If

        If MsgBox("          Eski Taksit Plani Silinerek, Yerine Duzenlemis Oldugunuz Bu Yeni Taksit Plani Ogrenciye Tanimlanacaktir. Onayliyor Musunuz?", MsgBoxStyle.YesNo, "Onay Alma") = MsgBoxResult.No Then
            Exit Sub
        End If

        ' The old plan is removed before the new rows are inserted, so the student ends up with
        ' only the edited rows under this plan name.
        TaksitPlanlariTableAdapter.TaksitPlaniSil(Trim(My.Forms.Form93.Label8.Text), Trim(My.Forms.Form93.Label11.Text))

        ' The history entry is written through Form93's adapter rather than this form's own, and
        ' it is written before the new rows are inserted.
        My.Forms.Form93.IslemGecmisiOgrenciYeniTableAdapter.Insert(Trim(My.Forms.Form93.Label8.Text), Trim(My.Forms.Form93.OgrenciAd.Text), Trim(My.Forms.Form93.OgrenciSoyad.Text), "Guncelleme", Format(Now.Today.Date, "Short Date"), Trim(Saat), "Ogrenciye Ait " & Trim(My.Forms.Form93.Label11.Text) & " Adli Taksit Odeme Plani Guncellenmistir.", Trim(My.Forms.Form5.Kullanici))

        ' With no rows, only the delete and the log take effect. That branch is reachable only
        ' when the required total is zero.
        If DataGridView1.Rows.Count = 0 Then
            My.Forms.Form93.TablolariDoldur()
            Dispose()
        Else
            Dim Yer As Integer
            For Yer = 0 To DataGridView1.Rows.Count - 1 Step 1
                ' Each grid row becomes one instalment: the student and plan keys plus
                ' Form93.Label10 and Label12 from the parent form, with the row's date, amount and
                ' note.
                TaksitPlanlariTableAdapter.Insert(Trim(My.Forms.Form93.Label8.Text), Trim(My.Forms.Form93.OgrenciAd.Text), Trim(My.Forms.Form93.OgrenciSoyad.Text), Trim(My.Forms.Form93.Label10.Text), Format(DataGridView1.Rows(Yer).Cells(0).Value, "Short date"), Trim(DataGridView1.Rows(Yer).Cells(1).Value), Trim(My.Forms.Form93.Label12.Text), Trim(DataGridView1.Rows(Yer).Cells(2).Value), Trim(My.Forms.Form93.Label11.Text))
            Next
            ' Form93 is reloaded from the database so that it shows the rows just inserted.
            My.Forms.Form93.TablolariDoldur()
            Dispose()
        End If

    End Sub

End Class
