''' <summary>
''' Makes a new instalment plan for a student: the total is split into monthly instalments in
''' DataGridView1 (due date, amount, note), a row can be edited through Form92 (nerden "1"),
''' and the plan is saved to TaksitPlanlari and TaksitKalanBorclar.
''' </summary>
Public Class Form91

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

    Dim NewPoint As New Point
    Dim X, Y As Integer

    'Baslik Noktalarini tasima

    Private Sub Baslik_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseDown, Baslik_Orta.MouseDown, Baslik_Sag.MouseDown
        X = MousePosition.X - Me.Location.X
        Y = MousePosition.Y - Me.Location.Y
    End Sub

    Private Sub Baslik_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseMove, Baslik_Orta.MouseMove, Baslik_Sag.MouseMove
        If e.Button = MouseButtons.Left Then
            NewPoint = MousePosition
            NewPoint.X -= X
            NewPoint.Y -= Y
            Me.Location = NewPoint
        End If
    End Sub

    Private Sub Form_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint
        e.Graphics.DrawRectangle(Pens.Gray, 0, 0, Me.Width - 1, Me.Height - 1)
        e.Graphics.DrawRectangle(Pens.Gray, 1, 1, Me.Width - 3, Me.Height - 3)
    End Sub

    Private Sub Form91_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Giydir()
        Me.OgrencilerTableAdapter.Fill(Me.Database3DataSet.Ogrenciler)
        ComboBox1.Items.Clear()
        For Each Satir As DataRow In Database3DataSet.Ogrenciler.Rows
            ComboBox1.Items.Add(Trim(Satir("OgrenciNo")) & " - " & Trim(Satir("Adi")) & " " & Trim(Satir("Soyadi")) & " (" & Trim(Satir("Sinifi") & "") & ")")
        Next
        ComboBox3.SelectedIndex = 0
        DateTimePicker1.Value = Today.Date
        Label9.Text = Format(0, "#,##0.00") : Label10.Text = Label9.Text
        DataGridView1.RowsDefaultCellStyle.BackColor = Color.FromArgb(232, 232, 232)
        DataGridView1.AlternatingRowsDefaultCellStyle.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub Dugme_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label1.MouseEnter, Label2.MouseEnter, Label3.MouseEnter
        sender.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Dugme_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label1.MouseLeave, Label2.MouseLeave, Label3.MouseLeave
        sender.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub TextBox7_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles TextBox7.KeyPress
        If Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57 Or Asc(e.KeyChar) = 8 Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Sums the amount column into Label10, green when it equals the plan total in Label9,
    ''' otherwise red. Form92 calls it after editing a row.
    ''' </summary>
    Public Function TaksitTablosuTopla()
        Dim TabloToplami As Decimal = 0
        For Yer = 0 To DataGridView1.Rows.Count - 1
            TabloToplami = TabloToplami + CDec(DataGridView1.Rows(Yer).Cells(1).Value)
        Next
        Label10.Text = Format(TabloToplami, "#,##0.00")
        If TabloToplami = CDec(Label9.Text) Then
            Label10.ForeColor = Color.Green
        Else
            Label10.ForeColor = Color.Red
        End If
        Return 1
    End Function

    ''' <summary>
    ''' Splits the total into equal monthly instalments from the first due date; the last one
    ''' takes the kurus left over, so 1000 in 3 gives 333.33, 333.33 and 333.34.
    ''' </summary>
    Private Sub Label1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label1.Click
        Dim Toplam As Decimal = CDec(Val(Trim(TextBox7.Text)) + Val(ComboBox3.Text) / 100)
        If Toplam = 0 Then
            MsgBox("          Sifir (0) Liralik Bir Taksit Plani Olusturamazsiniz. Lutfen Sifir Liradan Buyuk Bir Tutar Giriniz.", MsgBoxStyle.OkOnly, "Tutar Gecersiz")
            Exit Sub
        End If
        Dim Sayi As Integer = NumericUpDown1.Value
        Dim Taksit As Decimal = Int(Toplam * 100 / Sayi) / 100
        DataGridView1.Rows.Clear()
        For Yer = 0 To Sayi - 1
            If Yer = Sayi - 1 Then Taksit = Toplam - Taksit * (Sayi - 1)
            DataGridView1.Rows.Add(Format(DateTimePicker1.Value.Date.AddMonths(Yer), "Short date"), Format(Taksit, "#,##0.00"), "")
        Next
        Label9.Text = Format(Toplam, "#,##0.00")
        TaksitTablosuTopla()
    End Sub

    ''' <summary>
    ''' Edits the selected instalment through Form92 in its "1" mode, which writes the row back
    ''' here and calls TaksitTablosuTopla.
    ''' </summary>
    Private Sub Label2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label2.Click
        If DataGridView1.Rows.Count = 0 Then Exit Sub
        Form92.nerden.Text = "1"
        Form92.DateTimePicker1.Text = DataGridView1.CurrentRow.Cells(0).Value
        Form92.UcretiTexboxaYaz(CDec(DataGridView1.CurrentRow.Cells(1).Value))
        Form92.TextBox4.Text = Trim(DataGridView1.CurrentRow.Cells(2).Value)
        Form92.ShowDialog()
    End Sub

    Private Sub DataGridView1_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellDoubleClick
        If e.RowIndex < 0 Then Exit Sub
        Label2_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Saves the plan: one TaksitPlanlari row per instalment and the TaksitKalanBorclar row of
    ''' the plan (nothing paid yet). Refuses a missing student or plan name, a plan name the
    ''' student already has, and instalments whose total differs from the plan total.
    ''' </summary>
    Private Sub Label3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label3.Click
        If ComboBox1.SelectedIndex = -1 Then
            MsgBox("          Lutfen Taksit Plani Olusturacaginiz Ogrenciyi Seciniz.", MsgBoxStyle.OkOnly, "Ogrenci Secilmemis")
            Exit Sub
        End If
        If Trim(TextBox1.Text) = "" Then
            MsgBox("          Lutfen Taksit Planina Bir Ad Veriniz.", MsgBoxStyle.OkOnly, "Plan Adi Yazilmamis")
            TextBox1.Select()
            Exit Sub
        End If
        If DataGridView1.Rows.Count = 0 Then
            MsgBox("          Taksit Planinda Hic Taksit Yok. Lutfen Once Taksitleri Olusturunuz.", MsgBoxStyle.OkOnly, "Taksit Yok")
            Exit Sub
        End If

        Dim Ogrenci As DataRow = Database3DataSet.Ogrenciler.Rows(ComboBox1.SelectedIndex)
        Dim OgrNo As String = Trim(Ogrenci("OgrenciNo"))
        Dim PlanAdi As String = Trim(TextBox1.Text)

        If TaksitKalanBorclarTableAdapter.PlanAdiVarmi(OgrNo, PlanAdi) > 0 Then
            MsgBox("          Bu Ogrenciye Ait " & PlanAdi & " Adli Bir Taksit Plani Zaten Var. Lutfen Farkli Bir Plan Adi Giriniz.", MsgBoxStyle.OkOnly, "Plan Adi Kullaniliyor")
            TextBox1.Select()
            Exit Sub
        End If

        TaksitTablosuTopla()
        If Label10.Text <> Label9.Text Then
            MsgBox("          Taksit Planinizin Toplam Odeme Tutari " & Label9.Text & " TL Olmasi Gerekirken, Taksitlerin Toplami " & Label10.Text & " TL Olmaktadir. Bu Tutarlar Esit Olmadan Taksit Planinizi Kaydedemezsiniz.", MsgBoxStyle.OkOnly, "Tutarlar Uyusmuyor")
            Exit Sub
        End If

        Dim Adi As String = Trim(Ogrenci("Adi"))
        Dim Soyadi As String = Trim(Ogrenci("Soyadi"))
        Dim Sinifi As String = Trim(Ogrenci("Sinifi") & "")
        For Yer = 0 To DataGridView1.Rows.Count - 1
            TaksitPlanlariTableAdapter.Insert(OgrNo, Adi, Soyadi, Sinifi, CDate(DataGridView1.Rows(Yer).Cells(0).Value), Trim(DataGridView1.Rows(Yer).Cells(1).Value), Label9.Text, Trim(DataGridView1.Rows(Yer).Cells(2).Value), PlanAdi)
        Next
        TaksitKalanBorclarTableAdapter.Insert(OgrNo, Adi, Soyadi, Sinifi, Label9.Text, Format(0, "#,##0.00"), Label9.Text, PlanAdi)
        IslemGecmisiOgrenciYeniTableAdapter.Insert(OgrNo, Adi, Soyadi, "Kayit", Today.Date, Format(Now, "HH:mm"), "Ogrenciye " & Label9.Text & " TL Tutarinda " & PlanAdi & " Adli Taksit Odeme Plani Olusturulmustur.", Trim(Form5.Kullanici))

        MsgBox("          Taksit Plani Basariyla Kaydedilmistir.", MsgBoxStyle.OkOnly, "Islem Basarili")
        Dispose()
    End Sub

End Class
