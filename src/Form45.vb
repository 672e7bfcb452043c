''' <summary>
''' The accounting menu, opened from Form5.Label13 after permission 31 and the licence check. Its
''' entries open the instalment plan, student account, promissory note and other income/expense
''' screens; the right-hand panel records a teacher's payment and prints its voucher (Form53).
''' </summary>
Public Class Form45

    ''' <summary>
    ''' Same title-bar layout as the other windows; positions follow the form's size at load.
    ''' </summary>
    Function Giydir()
        'Sol ust kose sabit yerde duruyor

        Baslik_Sol.Left = 2
        Baslik_Sol.Top = 2

        'Baslik Sag ve Orta formdaki degisimlere bagli tekrar boyutlanabilir

        Baslik_Orta.Left = 42
        Baslik_Orta.Top = 2
        Baslik_Orta.Width = Me.Width - 145
        Baslik_Sag.Left = Baslik_Orta.Width + 42
        Baslik_Sag.Top = 2

        'Kapat butonun konumunu belirliyoruz

        Kapat.Top = 6
        Kapat.Left = Me.Width - 40

        Zaman.Parent = Alt_Sol
        Zaman.Top = 4
        Zaman.Left = 1
        Zaman.Text = Today.Date.ToLongDateString

        'Baslik Yazisini Yerlestiriyoruz

        Basligimiz.Parent = Baslik_Orta
        Basligimiz.Left = 3
        Basligimiz.Top = 3

        'Alt bilgi cubugunu Yerlestiriyoruz

        Alt_Sol.Top = Me.Height - 25
        Alt_Sol.Left = 2

        Return (1)
    End Function

    Private Sub Kapat_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Kapat.MouseEnter
        Kapat.Image = My.Resources.PencereButonKapatAktif2
    End Sub

    Private Sub Kapat_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Kapat.MouseLeave
        Kapat.Image = My.Resources.PencereButonKapatPasif
    End Sub

    Private Sub Kapat_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Kapat.Click
        Dispose()
    End Sub

    ''' <summary>
    ''' Drag offset and target point shared by the two title-bar handlers below.
    ''' </summary>
    Dim NewPoint As New Point
    Dim X, Y As Integer

    'Baslik Noktalarini tasima

    Private Sub Baslik_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseDown, Baslik_Orta.MouseDown, Baslik_Sag.MouseDown
        ' Cursor offset from the form's corner when a title piece is pressed.
        X = MousePosition.X - Me.Location.X
        Y = MousePosition.Y - Me.Location.Y
    End Sub

    Private Sub Baslik_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseMove, Baslik_Orta.MouseMove, Baslik_Sag.MouseMove
        ' Moving keeps that offset, so the form follows the cursor while the left button is held.
        If e.Button = MouseButtons.Left Then
            NewPoint = MousePosition
            NewPoint.X -= X
            NewPoint.Y -= Y
            Me.Location = NewPoint
        End If
    End Sub

    Private Sub Form_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint
        ' Two gray outlines form a 2-pixel border inside the form's edges.
        e.Graphics.DrawRectangle(Pens.Gray, 0, 0, Me.Width - 1, Me.Height - 1)
        e.Graphics.DrawRectangle(Pens.Gray, 1, 1, Me.Width - 3, Me.Height - 3)
    End Sub

    ''' <summary>
    ''' Fills the teacher list from Ogretmenler; the list index is the row index of that table.
    ''' </summary>
    Private Sub Form45_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Giydir()
        Me.OgretmenlerTableAdapter.Fill(Me.Database3DataSet.Ogretmenler)
        ComboBox1.Items.Clear()
        For Each Satir As DataRow In Database3DataSet.Ogretmenler.Rows
            ComboBox1.Items.Add(Trim(Satir("Adi")) & " " & Trim(Satir("Soyadi")) & " (" & Trim(Satir("Bransi")) & ")")
        Next
        ' The payment starts with the first kurus entry and today's date.
        ComboBox3.SelectedIndex = 0
        DateTimePicker1.Value = Today.Date
    End Sub

    Private Sub Dugme_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label1.MouseEnter, Label2.MouseEnter, Label3.MouseEnter, Label4.MouseEnter, Label5.MouseEnter, Label6.MouseEnter
        sender.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Dugme_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label1.MouseLeave, Label2.MouseLeave, Label3.MouseLeave, Label4.MouseLeave, Label5.MouseLeave, Label6.MouseLeave
        sender.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    ''' <summary>
    ''' Each menu entry opens its screen modally, so this menu waits until that screen closes.
    ''' </summary>
    Private Sub Label1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label1.Click
        Form91.ShowDialog()
    End Sub

    Private Sub Label2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label2.Click
        Form93.ShowDialog()
    End Sub

    Private Sub Label3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label3.Click
        Form66.ShowDialog()
    End Sub

    Private Sub Label4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label4.Click
        Form77.ShowDialog()
    End Sub

    Private Sub Label5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label5.Click
        Form86.ShowDialog()
    End Sub

    Private Sub TextBox7_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles TextBox7.KeyPress
        ' And binds tighter than Or, so this reads as (a digit from 48 to 57) Or backspace (8).
        If Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57 Or Asc(e.KeyChar) = 8 Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Teacher payment: writes MuhOgretmenOdeme with the next teacher voucher number, advances
    ''' the teacher counter of MuhMakbuzTakip (the student counter is written back unchanged),
    ''' then opens the voucher Form53 with the fields it prints.
    ''' </summary>
    Private Sub Label6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label6.Click
        ' Without a selected teacher there is no Ogretmenler row to pay.
        If ComboBox1.SelectedIndex = -1 Then
            MsgBox("          Lutfen Odeme Yapacaginiz Ogretmeni Seciniz.", MsgBoxStyle.OkOnly, "Ogretmen Secilmemis")
            Exit Sub
        End If
        ' Lira plus kurus over 100. For example, "250" and "75" give 250.75, and an empty amount
        ' box gives 0, which is refused below.
        Dim Odenen As Decimal = CDec(Val(Trim(TextBox7.Text)) + Val(ComboBox3.Text) / 100)
        If Odenen = 0 Then
            MsgBox("          Sifir (0) Liralik Bir Odeme Yapamazsiniz. Lutfen Sifir Liradan Buyuk Bir Tutar Giriniz.", MsgBoxStyle.OkOnly, "Odeme Tutari Gecersiz")
            Exit Sub
        End If

        ' The list index is used as the row index, so this relies on Ogretmenler still holding the
        ' rows filled at Load.
        Dim Ogretmen As DataRow = Database3DataSet.Ogretmenler.Rows(ComboBox1.SelectedIndex)
        ' The counters are reloaded on every payment, and row 0 holds both. The new voucher number
        ' is the teacher counter plus 1; for example, 41 gives 42, and an empty counter gives 1
        ' through Val.
        Me.MuhMakbuzTakipTableAdapter.Fill(Me.Database3DataSet.MuhMakbuzTakip)
        Dim Sayac As DataRow = Database3DataSet.MuhMakbuzTakip.Rows(0)
        Dim MakbuzNo As Integer = Val(Sayac("Ogretmen").ToString) + 1

        ' The amount is stored as text formatted "#,##0.00", with the voucher number and the three
        ' text boxes.
        MuhOgretmenOdemeTableAdapter.Insert(Trim(Ogretmen("OgretmenKodu")), DateTimePicker1.Value.Date, Format(Odenen, "#,##0.00"), MakbuzNo, Trim(TextBox2.Text), Trim(TextBox3.Text), Trim(TextBox4.Text))
        ' Writes the new teacher counter and re-sends the student counter as read, so the next
        ' payment gets the next number.
        MuhMakbuzTakipTableAdapter.MakbuzNoGuncelle(MakbuzNo, Val(Sayac("Ogrenci").ToString))

        MsgBox("          Odeme Isleminiz Basariyla Gerceklestirilmistir. Simdi Tediye Makbuzu Yazdirma Ekranina Yonlendirileceksiniz.", MsgBoxStyle.OkOnly, "Odeme Islemi Basarili")
        ' The amount is split for the voucher. For example, 250.75 gives 250 as a whole number and
        ' "75" from the kurus box.
        Form53.OdenecekTutar = Int(Odenen)
        Form53.OdenecekKurus = Trim(ComboBox3.Text)
        Form53.TeslimAlan = Trim(TextBox3.Text)
        Form53.TeslimEden = Trim(TextBox2.Text)
        Form53.Notumuz = Trim(TextBox4.Text)
        Form53.MakbuzNo = MakbuzNo
        Form53.OgretmenNo = Trim(Ogretmen("OgretmenKodu"))
        Form53.AdiSoyadi = Trim(Ogretmen("Adi")) & " " & Trim(Ogretmen("Soyadi"))
        Form53.Bransi = Trim(Ogretmen("Bransi"))
        Form53.Tarihimiz = DateTimePicker1.Value.Date
        ' The fields are set before ShowDialog, so they are in place when the voucher opens.
        Form53.ShowDialog()

        ' After the voucher closes, the amount, kurus and note are cleared; the teacher, date and
        ' names stay for the next payment.
        TextBox7.Text = ""
        ComboBox3.SelectedIndex = 0
        TextBox4.Text = ""
    End Sub

End Class
