''' <summary>
''' Lets staff type a surname and see matching students in a grid sized to the number of hits, then
''' double-click one to copy that student into Form8 and close. The hidden controls bound to
''' OgrencilerBindingSource and MuhOgrenciDetayBindingSource carry the data: the clicked row becomes
''' the binding source's current row, so those controls show its fields, and the detail table must
''' be filled before its controls are read. The borderless window draws its own title bar, border
''' and footer, and the three title pictures act as drag handles sharing the X, Y offset.
''' </summary>
Public Class Form84
    Dim NewPoint As New Point
    ''' <summary>
    ''' X and Y hold the cursor's offset from the form's top-left corner, captured on MouseDown and
    ''' shared by all three title-bar drag handlers.
    ''' </summary>
    Dim X, Y As New Integer
    ''' <summary>
    ''' Places the custom title and footer pictures relative to the current form size, so it must
    ''' run after the size is final. At the designer width of 610 the middle piece is 465 wide, the
    ''' right piece starts at 507 and the close button sits at 570. Always returns 1.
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
        ' Moving Zaman into Alt_Sol makes its Top and Left relative to that picture, and its
        ' transparent background then shows the footer image.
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
    Private Sub Kapat_MouseEnter(sender As Object, e As EventArgs) Handles Kapat.MouseEnter
        Kapat.Image = My.Resources.PencereButonKapatAktif2
    End Sub
    Private Sub Kapat_MouseLeave(sender As Object, e As EventArgs) Handles Kapat.MouseLeave
        Kapat.Image = My.Resources.PencereButonKapatPasif
    End Sub
    ''' <summary>
    ''' Disposing closes the dialog without changing anything on Form8.
    ''' </summary>
    Private Sub Kapat_Click(sender As Object, e As EventArgs) Handles Kapat.Click
        Me.Dispose()
    End Sub
    Private Sub Baslik_Sol_MouseDown(sender As Object, e As MouseEventArgs) Handles Baslik_Sol.MouseDown
        ' If the cursor is at (500,300) and the form at (450,280), the offset is (50,20); moving
        ' the cursor to (520,310) then puts the form at (470,290), so the window follows without
        ' jumping.
        X = MousePosition.X - Me.Location.X
        Y = MousePosition.Y - Me.Location.Y
    End Sub
    Private Sub Baslik_Sol_MouseMove(sender As Object, e As MouseEventArgs) Handles Baslik_Sol.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            NewPoint = MousePosition
            NewPoint.X -= X
            NewPoint.Y -= Y
            Me.Location = NewPoint
        End If
    End Sub
    Private Sub Baslik_Orta_MouseDown(sender As Object, e As MouseEventArgs) Handles Baslik_Orta.MouseDown
        X = MousePosition.X - Me.Location.X
        Y = MousePosition.Y - Me.Location.Y
    End Sub
    Private Sub Baslik_Orta_MouseMove(sender As Object, e As MouseEventArgs) Handles Baslik_Orta.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            NewPoint = MousePosition
            NewPoint.X -= X
            NewPoint.Y -= Y
            Me.Location = NewPoint
        End If
    End Sub
    Private Sub Baslik_Sag_MouseDown(sender As Object, e As MouseEventArgs) Handles Baslik_Sag.MouseDown
        X = MousePosition.X - Me.Location.X
        Y = MousePosition.Y - Me.Location.Y
    End Sub
    Private Sub Baslik_Sag_MouseMove(sender As Object, e As MouseEventArgs) Handles Baslik_Sag.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            NewPoint = MousePosition
            NewPoint.X -= X
            NewPoint.Y -= Y
            Me.Location = NewPoint
        End If
    End Sub
    ''' <summary>
    ''' Height grows by 22 pixels per row: 23 + 22 × n for 1 to 10 rows, so 3 rows give 89. Above 10
    ''' rows the height stays at 243 and the width widens by 17 pixels. With zero rows no branch
    ''' matches and the size is left unchanged. Always returns 1.
    ''' </summary>
    Public Function OgrencilerListeBoyutlandir()
        If OgrencilerDataGridView.Rows.Count = 1 Then
            OgrencilerDataGridView.Width = 403
            OgrencilerDataGridView.Height = 45
        End If
        If OgrencilerDataGridView.Rows.Count = 2 Then
            OgrencilerDataGridView.Width = 403
            OgrencilerDataGridView.Height = 67
        End If
        If OgrencilerDataGridView.Rows.Count = 3 Then
            OgrencilerDataGridView.Width = 403
            OgrencilerDataGridView.Height = 89
        End If
        If OgrencilerDataGridView.Rows.Count = 4 Then
            OgrencilerDataGridView.Width = 403
            OgrencilerDataGridView.Height = 111
        End If
        If OgrencilerDataGridView.Rows.Count = 5 Then
            OgrencilerDataGridView.Width = 403
            OgrencilerDataGridView.Height = 133
        End If
        If OgrencilerDataGridView.Rows.Count = 6 Then
            OgrencilerDataGridView.Width = 403
            OgrencilerDataGridView.Height = 155
        End If
        If OgrencilerDataGridView.Rows.Count = 7 Then
            OgrencilerDataGridView.Width = 403
            OgrencilerDataGridView.Height = 177
        End If
        If OgrencilerDataGridView.Rows.Count = 8 Then
            OgrencilerDataGridView.Width = 403
            OgrencilerDataGridView.Height = 199
        End If
        If OgrencilerDataGridView.Rows.Count = 9 Then
            OgrencilerDataGridView.Width = 403
            OgrencilerDataGridView.Height = 221
        End If
        If OgrencilerDataGridView.Rows.Count = 10 Then
            OgrencilerDataGridView.Width = 403
            OgrencilerDataGridView.Height = 243
        End If
        If OgrencilerDataGridView.Rows.Count > 10 Then
            OgrencilerDataGridView.Width = 420
            OgrencilerDataGridView.Height = 243
        End If
        Return 1
    End Function
    ''' <summary>
    ''' Fills the class table, reads each class through the first column of the hidden
    ''' OgrenciSiniflariDataGridView and copies it into Form8.ComboBox2, which is cleared first. An
    ''' empty table leaves the combo box empty. Always returns 1.
    ''' </summary>
    Public Function SinifDoldur()
        Me.OgrenciSiniflariTableAdapter.Fill(Me.Database2DataSet.OgrenciSiniflari)
        Dim DataGridView2Sayi As Integer
        DataGridView2Sayi = OgrenciSiniflariDataGridView.Rows.Count
        Form8.ComboBox2.Items.Clear()
        If DataGridView2Sayi = 0 Then
            Return 1
        Else

            For I = 0 To DataGridView2Sayi - 1
                Form8.ComboBox2.Items.Add(OgrenciSiniflariDataGridView.Rows(I).Cells(0).Value)
            Next
        End If
        Return 1
    End Function
    Private Sub Form84_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.OgrencilerTableAdapter.Fill(Me.Database3DataSet.Ogrenciler)
        ' Sorts by the fourth column, Sinifi, descending, before sizing so the grid shows the full
        ' list in that order.
        OgrencilerDataGridView.Sort(OgrencilerDataGridView.Columns(3), System.ComponentModel.ListSortDirection.Descending)

        OgrencilerListeBoyutlandir()
        Giydir()
        OgrencilerDataGridView.RowsDefaultCellStyle.BackColor = Color.FromArgb(232, 232, 232)
        OgrencilerDataGridView.AlternatingRowsDefaultCellStyle.BackColor = Color.FromArgb(242, 242, 242)
        ' Label18 is moved into PictureBox12 so that it sits at the top-left of the header image.
        Label18.Parent = PictureBox12
        Label18.Left = 0
        Label18.Top = 0
        ' Giving the search box focus raises GotFocus, which shows the marker arrows right away.
        TextBox1.Select()
    End Sub
    Private Sub Form84_Paint(sender As Object, e As PaintEventArgs) Handles Me.Paint
        ' With no window border, these two gray rectangles draw a 2-pixel frame around the form.
        e.Graphics.DrawRectangle(Pens.Gray, 0, 0, Me.Width - 1, Me.Height - 1)
        e.Graphics.DrawRectangle(Pens.Gray, 1, 1, Me.Width - 3, Me.Height - 3)
    End Sub
    Private Sub TextBox1_GotFocus(sender As Object, e As EventArgs) Handles TextBox1.GotFocus
        TextBox1.BackColor = Color.PaleGoldenrod
        Label8.Visible = True
        Label58.Visible = True
    End Sub
    Private Sub TextBox1_LostFocus(sender As Object, e As EventArgs) Handles TextBox1.LostFocus
        TextBox1.BackColor = Color.White
        Label8.Visible = False
        Label58.Visible = False
    End Sub
    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged
        ' The text is trimmed, lowercased and then proper-cased, so "  yILMAZ " is searched as
        ' "Yilmaz". Because ClearBeforeFill is True, the table holds only the new matches after
        ' each keystroke.
        Me.OgrencilerTableAdapter.SoyadaGoreBul(Me.Database3DataSet.Ogrenciler, StrConv(LCase(Trim(TextBox1.Text)), VbStrConv.ProperCase))
        OgrencilerListeBoyutlandir()
    End Sub
    Private Sub OgrencilerDataGridView_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles OgrencilerDataGridView.CellDoubleClick
        ' SinifDoldur clears ComboBox2 first; the student's own class is then appended even if it
        ' is already listed and selected as the last item.
        SinifDoldur()
        ' OgrenciNoTextBox follows the current row of the binding source. If it is blank, nothing
        ' is copied, but the dialog is still disposed.
        If Trim(OgrenciNoTextBox.Text) <> "" Then
            ' This must run before the controls bound to MuhOgrenciDetay are read; they show the
            ' first detail row that FillBy returns.
            Me.MuhOgrenciDetayTableAdapter.FillBy(Me.Database3DataSet.MuhOgrenciDetay, Trim(OgrenciNoTextBox.Text))

            Form8.ComboBox2.Items.Add(Trim(SinifiTextBox.Text))
            Form8.ComboBox2.SelectedIndex = Form8.ComboBox2.Items.Count - 1
            ' The text is converted implicitly to Decimal, so text that is not numeric or lies
            ' outside the control's range raises an exception.
            Form8.NumericUpDown1.Value = DersHakkiTextBox.Text
            Form8.NumericUpDown2.Value = IleriTarihDersSiniriTextBox.Text
            Form8.NumericUpDown3.Value = GrupHakkiTextBox.Text
            Form8.OgrAdi.Text = Trim(AdiTextBox.Text)
            Form8.OgrSoyadi.Text = Trim(SoyadiTextBox.Text)
            Form8.OgrOkulu.Text = Trim(VeliCepikiTextBox.Text)
            Form8.OgrDogumTarihi.Text = DogumTarihiDateTimePicker.Text
            Form8.OgrCezaBaslangic.Text = CezaBaslangicDateTimePicker.Text
            Form8.OgrCezaBitis.Text = CezaBitisDateTimePicker.Text
            Form8.OgrAnneAdi.Text = Trim(AnneAdiTextBox.Text)
            Form8.OgrAnneMeslek.Text = Trim(AnneMeslekTextBox.Text)
            Form8.OgrBabaAdi.Text = Trim(BabaAdiTextBox.Text)
            Form8.OgrBabaMeslek.Text = Trim(BabaMeslekTextBox.Text)
            Form8.OgrEvTel.Text = Trim(EvTelefonuTextBox.Text)
            Form8.OgrOgrenciCep.Text = Trim(OgrenciCepTextBox.Text)
            Form8.OgrVeliCep.Text = Trim(VeliCepTextBox.Text)
            Form8.OgrAdres.Text = Trim(AdresTextBox.Text)
            Form8.OgrOgrenciTC.Text = Trim(OgrenciTCTextBox.Text)
            Form8.OgrAnneTC.Text = Trim(AnneTCTextBox.Text)
            Form8.OgrBabaTC.Text = Trim(BabaTCTextBox.Text)
            Form8.OgrEPosta.Text = Trim(EpostaTextBox.Text)
            Form8.OgrEPosta2.Text = Trim(Eposta2TextBox.Text)
            Form8.OgrNotumuz.Text = Trim(NotumuzTextBox.Text)
            Form8.OgrOgrenciNo.Text = Trim(OgrenciNoTextBox.Text)
            Form8.Label202.Text = Trim(OdemeTuruTextBox.Text)
            ' CDate parses the picker's display text back into a date, which is then assigned to a
            ' Text property as a string.
            Form8.KayitTarihi.Text = CDate(KayitTarihiDateTimePicker.Text)
            Form8.aldigiders.Text = Trim(AldigiDersTextBox.Text)
            Form8.taksitplanivarmi.Text = Trim(TaksitPlaniVarmiTextBox.Text)
            ' Val reads the leading numeric part of the text and gives 0 for non-numeric text;
            ' these become Form8's earlier rights values.
            Form8.Eski11DersHakki = Val(DersHakkiTextBox.Text)
            Form8.EskiGrupDersHakki = Val(GrupHakkiTextBox.Text)
            Try
                ' The default photo and the FotografSecilmemis marker are set first, so they
                ' remain if the student's own photo cannot be loaded. Errors are swallowed, which
                ' leaves the previous image in place.
                FotoYukle(My.Computer.FileSystem.CurrentDirectory & "\Fotograflar\" & "FotoYok.jpg")
            Catch ex As Exception
            End Try
            Form8.FotoYolu = "FotografSecilmemis"
            Try
                ' The photo path is the current directory plus Fotograflar, then the trimmed value
                ' in row 5, column 1 of Form5.BilgilerDataGridView, then the student number and
                ' ".bmp".
                FotoYukle(My.Computer.FileSystem.CurrentDirectory & "\Fotograflar\" & Trim(Form5.BilgilerDataGridView.Rows(5).Cells(1).Value) & Trim(OgrenciNoTextBox.Text) & ".bmp")
            Catch ex As Exception
            End Try
            ' Called only after every Form8 field has been set.
            Form8.DoluBosGunDoldurOgr()
        End If
        ' Runs whether or not a student was copied, so every double-click closes the dialog.
        Me.Dispose()
    End Sub
    Private Sub FotoYukle(ByVal Yol As String)
        Dim Yeni As Image
        Using Kaynak As Image = Image.FromFile(Yol)
            Yeni = New Bitmap(Kaynak)
        End Using
        Dim Eski As Image = Form8.PictureBox22.Image
        Form8.PictureBox22.Image = Yeni
        If Eski IsNot Nothing Then Eski.Dispose()
    End Sub
End Class
