''' <summary>
''' Records one installment payment for the student and plan shown on Form93. Label4_Click is the
''' entry point: it checks the amount, spreads it over the open installments listed in
''' DataGridView1, and rewrites the plan rows. It then calls OdemeyiYap, which stores the payment,
''' advances the receipt counter, logs the student's history and updates the remaining debt. Form93
''' supplies the student number, name, class, plan and debt labels and has its tables refilled
''' afterwards. Receipt numbers come from OgrenciTextBox and OgretmenTextBox, which are bound to the
''' MuhMakbuzTakip table filled in Form95_Load, so that fill must run before any payment.
''' </summary>
Public Class Form95

    Public GeciciMi As Boolean

    ''' <summary>
    ''' Cursor position minus the stored offset, recomputed on every drag move.
    ''' </summary>
    Private NewPoint As New Point

    ''' <summary>
    ''' Horizontal offset from the form's left edge to the cursor at mouse-down. All three title-bar
    ''' pieces share it with Y so the grab point stays under the cursor while dragging.
    ''' </summary>
    Private X As Integer

    Private Y As Integer

    ''' <summary>
    ''' Lays out the custom title and footer pictures against the current form width, because the
    ''' form has no system border. With width 412, Baslik_Orta becomes 267 wide, Baslik_Sag starts
    ''' at 309 and Kapat at 372. Returns 1 as an untyped Object.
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

        ' Reparenting makes Top and Left below relative to the picture, not the form, and lets the
        ' transparent label show the image behind it.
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

    ''' <summary>
    ''' Disposing closes and destroys the form, so a later use must create a new instance.
    ''' </summary>
    Private Sub Kapat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Kapat.Click
        Dispose()
    End Sub

    Private Sub Baslik_Sol_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseDown
        X = (MousePosition.X - Me.Location.X)
        Y = (MousePosition.Y - Me.Location.Y)
    End Sub

    Private Sub Baslik_Sol_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseMove
        ' Only a left-button drag moves the window. The new location keeps the cursor at the same
        ' spot it grabbed in Baslik_Sol_MouseDown.
        If e.Button = Windows.Forms.MouseButtons.Left Then
            NewPoint = MousePosition
            NewPoint.X -= X
            NewPoint.Y -= Y
            Me.Location = NewPoint
        End If
    End Sub

    Private Sub Baslik_Orta_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Orta.MouseDown
        X = (MousePosition.X - Me.Location.X)
        Y = (MousePosition.Y - Me.Location.Y)
    End Sub

    Private Sub Baslik_Orta_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Orta.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            NewPoint = MousePosition
            NewPoint.X -= X
            NewPoint.Y -= Y
            Me.Location = NewPoint
        End If
    End Sub

    Private Sub Baslik_Sag_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sag.MouseDown
        X = (MousePosition.X - Me.Location.X)
        Y = (MousePosition.Y - Me.Location.Y)
    End Sub

    Private Sub Baslik_Sag_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sag.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            NewPoint = MousePosition
            NewPoint.X -= X
            NewPoint.Y -= Y
            Me.Location = NewPoint
        End If
    End Sub

    ''' <summary>
    ''' Writes the ledger side of a payment. Label4_Click must already have rewritten the plan rows.
    ''' Returns 1.
    ''' </summary>
    Public Function OdemeyiYap()

        Dim saat1, dakika1 As Integer
        saat1 = Now.Hour
        dakika1 = Now.Minute

        Dim dakika2 As String
        Dim Odemetur As String
        Dim bumuh As Decimal

        ' Builds an HH:mm string for the history entry; 9 and 5 become "09:05".
        Dim Saat11 As String = CStr(saat1)
        If Len(Saat11) = 1 Then
            Saat11 = "0" & Saat11
        End If
        dakika2 = CStr(dakika1)
        If Len(dakika2) = 1 Then
            dakika2 = "0" & dakika2
        End If
        Saat11 = Saat11 & ":" & dakika2
        '==========================================================================================================================

        If Trim(TextBox7.Text) = "" Then
            TextBox7.Text = "0"
        End If

        Dim yeniodenen As Decimal
        ' Lira from TextBox7 plus kurus from ComboBox3 divided by 100; "150" and "25" give 150.25.
        yeniodenen = CDec(Val(Trim(TextBox7.Text)) + Val(ComboBox3.Text) / 100)

        If RadioButton4.Checked Then
            Odemetur = "NAKIT"
        Else
            Odemetur = "K.KARTI"
        End If

        ' The receipt number is the counter loaded into OgrenciTextBox plus one; 41 gives 42. The
        ' same expression is repeated in the history text and in the Form52 hand-off so all three
        ' agree.
        TaksitOdemeleriTableAdapter.Insert(Trim(Form93.Label8.Text), Trim(Form93.OgrenciAd.Text), Trim(Form93.OgrenciSoyad.Text), Trim(Form93.Label10.Text), CDate(Format(DateTimePicker1.Text, "Short date")), Format(yeniodenen, "#,##0.00"), Val(Trim(OgrenciTextBox.Text)) + 1, Trim(TextBox2.Text), Trim(TextBox3.Text), Trim(TextBox4.Text), Trim(Form93.Label11.Text), Trim(Odemetur))
        ' Stores the advanced counter keyed by the value bound in OgretmenTextBox, so the next
        ' form load starts from 42.
        MuhMakbuzTakipTableAdapter.MakbuzNoGuncelle(Val(Trim(OgretmenTextBox.Text)), Val(Trim(OgrenciTextBox.Text)) + 1)
        Form93.IslemGecmisiOgrenciYeniTableAdapter.Insert(Trim(Form93.Label8.Text), Trim(Form93.OgrenciAd.Text), Trim(Form93.OgrenciSoyad.Text), "Taksit Odeme", CDate(Format(Today.Date, "Short Date")), Trim(Saat11), Trim(Format(yeniodenen, "#,##0.00") & " TL Tutarinda Bir Taksit Odemesi Alindi. (ODEME TURU :" & Odemetur & ", MAKBUZ NO: " & Val(Trim(OgrenciTextBox.Text)) + 1 & ")"), Trim(Form5.Kullanici))

        Dim yenikalan As Decimal
        Dim yenilen As Decimal
        ' Both values come from Form93's labels, so they reflect the state before this payment.
        yenikalan = Trim(Form93.Label13.Text)
        yenilen = Trim(Form93.Label12.Text)
        ' New paid total is Label13 plus the payment, and remaining is Label12 minus both. With
        ' 1000, 300 and 150.25 this gives 450.25 paid and 549.75 remaining. The labels are then
        ' set to match.
        TaksitKalanBorclarTableAdapter.BorcOdemeGuncelleme(Format(yenikalan + yeniodenen, "#,##0.00"), Format(yenilen - yenikalan - yeniodenen, "#,##0.00"), Trim(Form93.Label8.Text), Trim(Form93.Label11.Text))
        Form93.Label13.Text = Format(yenikalan + yeniodenen, "#,##0.00")
        Form93.Label14.Text = Format(yenilen - yenikalan - yeniodenen, "#,##0.00")

        Return 1
    End Function

    Private Sub Form95_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Must precede the payment because the two bound text boxes read the receipt counter from
        ' the current row of this table.
        Me.MuhMakbuzTakipTableAdapter.Fill(Me.Database3DataSet.MuhMakbuzTakip)
        Me.TaksitPlanlariTableAdapter.Fill(Me.Database3DataSet.TaksitPlanlari)
        Me.TaksitKalanBorclarTableAdapter.Fill(Me.Database3DataSet.TaksitKalanBorclar)
        Me.TaksitOdemeleriTableAdapter.Fill(Me.Database3DataSet.TaksitOdemeleri)

        Giydir()

        DateTimePicker1.Text = Today.Date
        RadioButton4.Checked = True
        ComboBox3.SelectedIndex = 0

        ' Copies the due date, amount and note of each row in Form93's plan grid into the local
        ' grid that the payment is spread over, in the same order.
        Dim SayDeg1 As Integer = Form93.TaksitPlanlariDataGridView.Rows.Count
        For i = 0 To SayDeg1 - 1
            DataGridView1.Rows.Add(Trim(CStr(Form93.TaksitPlanlariDataGridView.Rows(i).Cells(0).Value)), Trim(CStr(Form93.TaksitPlanlariDataGridView.Rows(i).Cells(1).Value)), Trim(CStr(Form93.TaksitPlanlariDataGridView.Rows(i).Cells(2).Value)))
        Next

        ' Parenting the caption to PictureBox18 lets it sit on the header image at its top-left
        ' corner.
        Label59.Parent = Me.PictureBox18
        Label59.Left = 0
        Label59.Top = 0

        TextBox7.Select()

    End Sub

    ''' <summary>
    ''' Draws a two-pixel gray frame in place of the missing window border.
    ''' </summary>
    Private Sub Form95_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint
        e.Graphics.DrawRectangle(Pens.Gray, 0, 0, Me.Width - 1, Me.Height - 1)
        e.Graphics.DrawRectangle(Pens.Gray, 1, 1, Me.Width - 3, Me.Height - 3)
    End Sub

    Private Sub Label4_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.MouseEnter
        Label4.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label4_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.MouseLeave
        Label4.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub TextBox2_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.GotFocus
        TextBox2.BackColor = Color.PaleGoldenrod
        Label27.Visible = True
        Label28.Visible = True
    End Sub

    Private Sub TextBox2_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.LostFocus
        TextBox2.BackColor = Color.White
        Label27.Visible = False
        Label28.Visible = False
    End Sub

    Private Sub TextBox3_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox3.GotFocus
        TextBox3.BackColor = Color.PaleGoldenrod
        Label29.Visible = True
        Label30.Visible = True
    End Sub

    Private Sub TextBox3_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox3.LostFocus
        TextBox3.BackColor = Color.White
        Label29.Visible = False
        Label30.Visible = False
    End Sub

    Private Sub TextBox4_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox4.GotFocus
        TextBox4.BackColor = Color.PaleGoldenrod
        Label31.Visible = True
        Label32.Visible = True
    End Sub

    Private Sub TextBox4_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox4.LostFocus
        TextBox4.BackColor = Color.White
        Label31.Visible = False
        Label32.Visible = False
    End Sub

    ''' <summary>
    ''' TextBox7 and ComboBox3 share the Label80/Label81 arrows because together they form one
    ''' amount field.
    ''' </summary>
    Private Sub TextBox7_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox7.GotFocus
        TextBox7.SelectAll()
        TextBox7.BackColor = Color.PaleGoldenrod
        Label80.Visible = True
        Label81.Visible = True
    End Sub

    Private Sub TextBox7_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox7.LostFocus
        TextBox7.BackColor = Color.White
        Label80.Visible = False
        Label81.Visible = False
    End Sub

    Private Sub ComboBox3_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox3.GotFocus
        ComboBox3.BackColor = Color.PaleGoldenrod
        Label80.Visible = True
        Label81.Visible = True
    End Sub

    Private Sub ComboBox3_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox3.LostFocus
        ComboBox3.BackColor = Color.White
        Label80.Visible = False
        Label81.Visible = False
    End Sub

    Private Sub TextBox7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox7.Click
        TextBox7.SelectAll()
    End Sub

    ''' <summary>
    ''' Accepts only digits (codes 48–57) and backspace (8). And binds tighter than Or, so this
    ''' means digit or backspace. The kurus part is entered only through ComboBox3.
    ''' </summary>
    Private Sub TextBox7_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox7.KeyPress
        If Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57 Or Asc(e.KeyChar) = 8 Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Save button. It validates, spreads the payment, rewrites the plan, records the payment,
    ''' refreshes Form93, then optionally opens the receipt screen.
    ''' </summary>
    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.Click

        ' Writing "0" back also means Form52 receives "0" rather than an empty string when
        ' printing.
        If Trim(TextBox7.Text) = "" Then
            TextBox7.Text = "0"
        End If

        Dim Aciklama As String

        Dim yeniodeme As Decimal
        yeniodeme = CDec(Val(Trim(TextBox7.Text)) + Val(ComboBox3.Text) / 100)
        If yeniodeme = 0 Then
            MsgBox("          Sifir (0) Liralik Bir Odeme Yapamazsiniz. Lutfen Sifir Liradan Buyuk Bir Tutar Giriniz.", MsgBoxStyle.OkOnly, "Odeme Tutari Gecersiz")
            Exit Sub
        End If
        Dim TutarF As Date
        Dim tutar1 As Decimal
        Dim yenitutar0 As Decimal
        Dim kalan1 As Decimal
        tutar1 = Trim(Form93.Label14.Text)
        ' Rejects any amount above Form93's remaining-debt label. The distribution loop below
        ' depends on this check, since it keeps taking rows until the payment is used up.
        If yeniodeme > tutar1 Then
            MsgBox("          Ogrencinin Bu Taksit Planina Gore Kuruma " & Format(tutar1, "#,##0.00") & " TL Borcu Bulunmaktadir. Siz, " & Format(yeniodeme, "#,##0.00") & " TL Odeme Almak Istiyorsunuz. Ogrencinin Kalan Borcundan Daha Buyuk Bir Odeme Alamazsiniz.", MsgBoxStyle.OkOnly, "Odeme, Kalan Borctan Buyuk")
            Exit Sub
        End If
        Dim i As Integer = 0
        ' Pays installments in grid order. With rows 100, 100, 100 and a payment of 150.25, row 0
        ' is fully paid and the payment drops to 50.25. Row 1 then becomes 49.75 and the loop
        ' stops, leaving row 2 untouched.
        While yeniodeme > 0
            kalan1 = DataGridView1.Rows(i).Cells(1).Value
            If yeniodeme >= kalan1 Then
                yeniodeme = yeniodeme - kalan1
                ' "-1234" marks a fully paid row; the rewrite loop below skips rows with this
                ' value.
                DataGridView1.Rows(i).Cells(1).Value = "-1234"
            Else
                DataGridView1.Rows(i).Cells(1).Value = Format(kalan1 - yeniodeme, "#,##0.00")
                yeniodeme = 0
            End If
            i = i + 1
        End While

        ' All of the plan's rows are deleted first and then reinserted from the grid, so the
        ' stored plan ends up matching the grid exactly. Only rows carrying the marker are lost.
        Me.TaksitPlanlariTableAdapter.TaksitPlaniSil(Trim(Form93.Label8.Text), Trim(Form93.Label11.Text))
        Dim SayDeg As Integer = DataGridView1.Rows.Count - 1
        For i = 0 To SayDeg
            TutarF = CDate(DataGridView1.Rows(i).Cells(0).Value)
            yenitutar0 = CDec(DataGridView1.Rows(i).Cells(1).Value)
            Aciklama = CStr(DataGridView1.Rows(i).Cells(2).Value)
            If yenitutar0 <> -1234 Then
                Me.TaksitPlanlariTableAdapter.Insert(Trim(Form93.Label8.Text), Trim(Form93.OgrenciAd.Text), Trim(Form93.OgrenciSoyad.Text), Trim(Form93.Label10.Text), CDate(Format(TutarF, "Short date")), Format(yenitutar0, "#,##0.00"), Trim(Form93.Label12.Text), Trim(Aciklama), Trim(Form93.Label11.Text))
            End If
        Next

        ' Runs after the plan rewrite and before TablolariDoldur, so Form93 reloads both the new
        ' plan and the new debt figures.
        OdemeyiYap()
        Form93.TablolariDoldur()

        If CheckBox1.Checked Then
            MsgBox("          Odeme Isleminiz Basariyla Gerceklestirilmistir. Simdi Tahsilat Makbuzu Yazdirma Ekranina Yonlendirileceksiniz.", MsgBoxStyle.OkOnly, "Odeme Islemi Basarili")
            Form52.OdenecekTutar = Trim(TextBox7.Text)
            Form52.OdenecekKurus = Trim(ComboBox3.Text)
            Form52.TeslimAlan = Trim(TextBox3.Text)
            Form52.TeslimEden = Trim(TextBox2.Text)
            Form52.Notumuz = Trim(TextBox4.Text)
            ' The same counter-plus-one value that OdemeyiYap stored with the payment.
            Form52.MakbuzNo = Val(Trim(OgrenciTextBox.Text)) + 1
            Form52.OgrenciNo = Trim(Form93.Label8.Text)
            Form52.AdiSoyadi = Trim(Form93.Label9.Text)
            Form52.Sinifi = Trim(Form93.Label10.Text)
            Form52.Tarihimiz = CDate(DateTimePicker1.Text)
            Form52.ShowDialog()
        Else
            MsgBox("          Odeme Isleminiz Basariyla Gerceklestirilmistir.", MsgBoxStyle.OkOnly, "Odeme Islemi Basarili")
        End If

        Dispose()

    End Sub

End Class
