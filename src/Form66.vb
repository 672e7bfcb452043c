''' <summary>
''' Promissory-note set-up: pick a student's instalment plan, whose unpaid instalments become
''' the notes in DataGridView1 (due date, amount), fill in the parties, then Form68 previews and
''' prints them.
''' </summary>
Public Class Form66

    ''' <summary>
    ''' Giydir places the title pieces, close button, date label and footer strip from the form's
    ''' current Width and Height, then returns 1. Form66_Load calls it before any data is loaded.
    ''' </summary>
    Function Giydir()
        'Sol ust kose sabit yerde duruyor

        Baslik_Sol.Left = 2
        Baslik_Sol.Top = 2

        'Baslik Sag ve Orta formdaki degisimlere bagli tekrar boyutlanabilir

        Baslik_Orta.Left = 42
        Baslik_Orta.Top = 2
        ' The middle title piece takes the whole width except 145 pixels. On a 600-wide form it is
        ' 455 wide, and Baslik_Sag then starts at 455 + 42 = 497.
        Baslik_Orta.Width = Me.Width - 145
        Baslik_Sag.Left = Baslik_Orta.Width + 42
        Baslik_Sag.Top = 2

        'Kapat butonun konumunu belirliyoruz

        Kapat.Top = 6
        Kapat.Left = Me.Width - 40

        ' Once Zaman's parent is Alt_Sol, its Top and Left are measured inside the footer strip,
        ' not the form.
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
        ' This records the gap between the cursor and the form's top-left corner in screen
        ' coordinates. With the form at (100,100) and a press at (130,110), X is 30 and Y is 10.
        X = MousePosition.X - Me.Location.X
        Y = MousePosition.Y - Me.Location.Y
    End Sub

    Private Sub Baslik_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseMove, Baslik_Orta.MouseMove, Baslik_Sag.MouseMove
        If e.Button = MouseButtons.Left Then
            ' The saved gap is subtracted from each new cursor position, so the point that was
            ' grabbed stays under the cursor while the form moves.
            NewPoint = MousePosition
            NewPoint.X -= X
            NewPoint.Y -= Y
            Me.Location = NewPoint
        End If
    End Sub

    Private Sub Form_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint
        ' Two nested 1-pixel gray rectangles make a 2-pixel frame. Subtracting 1 and 3 keeps both
        ' inside the drawable area.
        e.Graphics.DrawRectangle(Pens.Gray, 0, 0, Me.Width - 1, Me.Height - 1)
        e.Graphics.DrawRectangle(Pens.Gray, 1, 1, Me.Width - 3, Me.Height - 3)
    End Sub

    Private Sub Form66_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Giydir()
        Me.TaksitKalanBorclarTableAdapter.Fill(Me.Database3DataSet.TaksitKalanBorclar)
        DataGridView2.Rows.Clear()
        For Each Satir As DataRow In Database3DataSet.TaksitKalanBorclar.Rows
            ' Cells are added in the order student number, name, surname, class, plan, remaining
            ' debt, and CellClick reads them by index. Appending "" turns a null class into an
            ' empty string before Trim.
            DataGridView2.Rows.Add(Trim(Satir("OgrenciNo")), Trim(Satir("Adi")), Trim(Satir("Soyadi")), Trim(Satir("Sinifi") & ""), Trim(Satir("PlanAdi")), Trim(Satir("KalanBorc")))
        Next
        DataGridView2.ClearSelection()
        DataGridView1.Rows.Clear()
        ' DataGridView1 starts empty, so Label1_Click refuses to continue until a plan has been
        ' picked.
        DateTimePicker1.Value = Today.Date
    End Sub

    ''' <summary>
    ''' Picking a plan puts its unpaid instalments (due date, amount) in DataGridView1, one note
    ''' each, in due-date order, and the student's name as the debtor.
    ''' </summary>
    Private Sub DataGridView2_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView2.CellClick
        ' A click on the header row gives RowIndex -1, which has no data row.
        If e.RowIndex < 0 Then Exit Sub
        Dim Secili As DataGridViewRow = DataGridView2.Rows(e.RowIndex)
        ' Cells 0 and 4 hold the student number and plan name that select the plan rows.
        Me.TaksitPlanlariTableAdapter.OgrenciPlanDoldur(Me.Database3DataSet.TaksitPlanlari, Trim(Secili.Cells(0).Value), Trim(Secili.Cells(4).Value))
        DataGridView1.Rows.Clear()
        ' The empty filter keeps every row, and the second argument sorts them by VadeTarihi in
        ' ascending order.
        For Each Satir As DataRow In Database3DataSet.TaksitPlanlari.Select("", "VadeTarihi")
            DataGridView1.Rows.Add(Format(CDate(Satir("VadeTarihi")), "Short date"), Trim(Satir("VadeTutari")))
        Next
        TextBox2.Text = Trim(Secili.Cells(1).Value) & " " & Trim(Secili.Cells(2).Value)
    End Sub

    Private Sub Label1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label1.MouseEnter
        Label1.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label1.MouseLeave
        Label1.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    ''' <summary>
    ''' Hands the fields to Form68 and opens it; Form68 reads the notes from DataGridView1 of
    ''' this default instance, starting at SenetNo 1.
    ''' </summary>
    Private Sub Label1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label1.Click
        If DataGridView1.Rows.Count = 0 Then
            MsgBox("          Lutfen Once Senetleri Dokulecek Taksit Planini Seciniz.", MsgBoxStyle.OkOnly, "Taksit Plani Secilmemis")
            Exit Sub
        End If
        ' Only the creditor and debtor names are required. The guarantor, court and payment fields
        ' may be left blank.
        If Trim(TextBox1.Text) = "" Or Trim(TextBox2.Text) = "" Then
            MsgBox("          Lutfen Alacakli ve Borclu Adlarini Yaziniz.", MsgBoxStyle.OkOnly, "Eksik Bilgi")
            Exit Sub
        End If
        Form68.AlacakliAdi = Trim(TextBox1.Text)
        Form68.BorcluAdi = Trim(TextBox2.Text)
        Form68.BorcluTC = Trim(TextBox3.Text)
        Form68.BorcluAdresBir = Trim(TextBox4.Text)
        Form68.BorcluAdresIki = Trim(TextBox5.Text)
        Form68.BorcluAdresUc = Trim(TextBox6.Text)
        Form68.KefilAdi = Trim(TextBox8.Text)
        Form68.KefilTc = Trim(TextBox9.Text)
        Form68.KefilAdresBir = Trim(TextBox10.Text)
        Form68.KefilAdresIki = Trim(TextBox11.Text)
        Form68.KefilAdresUc = Trim(TextBox12.Text)
        Form68.Mahkeme = Trim(TextBox13.Text)
        Form68.OdemeTuru = Trim(TextBox14.Text)
        ' Date drops the time part, so only the chosen day is passed on.
        Form68.SenetDuzenlemeTarihi = DateTimePicker1.Value.Date
        ' The number of notes is the number of rows in DataGridView1.
        Form68.VadeSayisi = DataGridView1.Rows.Count
        Form68.SenetNo = 1
        ' ShowDialog blocks this form until Form68 is closed.
        Form68.ShowDialog()
    End Sub

End Class
