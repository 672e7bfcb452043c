''' <summary>
''' Acts as a borderless dialog whose mode comes from the hidden label nerden, which the caller must
''' set before Load runs. With "2" it appends a row to Form94's grid, and with "1" it rewrites the
''' current row of Form91's grid. In edit mode Load keeps whatever the caller already put in the
''' fields, for instance through UcretiTexboxaYaz. Giydir lays out the hand-drawn title and footer
''' pieces, and the three title pictures share one drag offset so the window can be moved by them.
''' Label4 writes the row, Label7 and Kapat only close, and all three end in Dispose.
''' </summary>
Public Class Form92
    Public GeciciMi As Boolean

    Function Giydir()
        'Sol ust kose sabit yerde duruyor

        Baslik_Sol.Left = 2
        Baslik_Sol.Top = 2

        'Baslik Sag ve Orta formdaki degisimlere bagli tekrar boyutlanabilir

        Baslik_Orta.Left = 42
        Baslik_Orta.Top = 2

        ' The middle strip stretches with the form: at width 422 it becomes 277 wide, so
        ' Baslik_Sag starts at 277 + 42 = 319, right where the middle ends.
        Baslik_Orta.Width = Me.Width - 145

        Baslik_Sag.Left = Baslik_Orta.Width + 42
        Baslik_Sag.Top = 2

        'Kapat butonun konumunu belirliyoruz

        Kapat.Top = 6
        ' Keeps the close button 40 pixels from the right edge, at 382 for a 422-wide form.
        Kapat.Left = Me.Width - 40

        'Zaman bilgisini Aticak iz Alt_Sol kullanilmasinin amaci sadece zemin
        'Pictureboxu olmasi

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
    ''' NewPoint, X and Y are shared by all three title drag handlers; X and Y hold the cursor's
    ''' offset from the form's top-left corner, taken on MouseDown.
    ''' </summary>
    Dim NewPoint As New Point
    Dim X, Y As Integer

    'Bu kodlarla birlikte baslik isareti kullanilarak herhangi bir 
    'Noktadan tutulup tasinabiliyor

    'Baslik Noktalarini tasima

    Private Sub Baslik_Sol_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseDown
        ' Cursor at (500,300) with the form at (400,200) gives an offset of (100,100); moving the
        ' cursor to (520,310) then places the form at (420,210).
        X = MousePosition.X - Me.Location.X
        Y = MousePosition.Y - Me.Location.Y
    End Sub

    Private Sub Baslik_Sol_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseMove
        If e.Button = MouseButtons.Left Then
            NewPoint = MousePosition
            NewPoint.X -= X
            NewPoint.Y -= Y
            Me.Location = NewPoint
        End If
    End Sub

    Private Sub Baslik_Orta_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Orta.MouseDown
        X = MousePosition.X - Me.Location.X
        Y = MousePosition.Y - Me.Location.Y
    End Sub

    Private Sub Baslik_Orta_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Orta.MouseMove
        If e.Button = MouseButtons.Left Then
            NewPoint = MousePosition
            NewPoint.X -= X
            NewPoint.Y -= Y
            Me.Location = NewPoint
        End If
    End Sub


    Private Sub Baslik_Sag_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sag.MouseDown
        X = MousePosition.X - Me.Location.X
        Y = MousePosition.Y - Me.Location.Y
    End Sub

    Private Sub Baslik_Sag_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sag.MouseMove
        If e.Button = MouseButtons.Left Then
            NewPoint = MousePosition
            NewPoint.X -= X
            NewPoint.Y -= Y
            Me.Location = NewPoint
        End If
    End Sub

    ''' <summary>
    ''' Splits an amount between the whole-lira box and the kurus list: 1234.56 gives "1234", then
    ''' 123456 - 123400 = 56 selects item "56", because the items run 00 to 99 in order. Storing
    ''' into an Integer rounds away Double error such as 123455.9999. The cents must come out
    ''' between 0 and 99, or setting SelectedIndex throws. The return value carries no meaning.
    ''' </summary>
    Public Function UcretiTexboxaYaz(Ucret As Decimal)

        'Tutari Textboxlara Yaziyoruz

        TextBox7.Text = Int(Ucret)
        Dim TamsKurussizMeblag As Double = Ucret * 100
        Dim KurusMeblag As Integer
        KurusMeblag = (TamsKurussizMeblag) - CDbl(TextBox7.Text) * 100
        ComboBox3.SelectedIndex = Int(KurusMeblag)
        Return (1)
    End Function


    Private Sub Form92_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Giydir()
        ' In add mode all fields are cleared, kurus is reset to "00" and focus goes to the amount;
        ' any other value keeps the edit texts.
        If Trim(nerden.Text) = "2" Then
            Basligimiz.Text = "Taksit Satiri Ekleme"
            Me.Text = "Taksit Satiri Ekleme"
            Label59.Text = "Eklenecek Taksit Satirina Ait Bilgiler"
            Label4.Text = "TAKSIT SATIRINI EKLE"
            TextBox7.Text = ""
            ComboBox3.SelectedIndex = 0
            TextBox4.Text = ""
            TextBox7.Select()
        Else
            Basligimiz.Text = "Taksit Icerigi Guncelleme"
            Me.Text = "Taksit Icerigi Guncelleme"
            Label59.Text = "Secilen Taksite Ait Bilgiler"
            Label4.Text = "GUNCELLE"

        End If

        ' Reparented so its position is relative to the header strip and its transparent
        ' background shows the strip image.
        Label59.Parent = PictureBox18
        Label59.Left = 0
        Label59.Top = 0

    End Sub

    Private Sub Form92_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint
        ' Two nested gray rectangles give the borderless form a two-pixel frame.
        e.Graphics.DrawRectangle(Pens.Gray, 0, 0, Me.Width - 1, Me.Height - 1)
        e.Graphics.DrawRectangle(Pens.Gray, 1, 1, Me.Width - 3, Me.Height - 3)
    End Sub

    Private Sub Label4_MouseEnter(sender As Object, e As EventArgs) Handles Label4.MouseEnter
        Label4.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label4_MouseLeave(sender As Object, e As EventArgs) Handles Label4.MouseLeave
        Label4.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub Label7_MouseEnter(sender As Object, e As EventArgs) Handles Label7.MouseEnter
        Label7.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label7_MouseLeave(sender As Object, e As EventArgs) Handles Label7.MouseLeave
        Label7.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    ''' <summary>
    ''' The amount box and the kurus list share Label80 and Label81 as markers that bracket the
    ''' amount row while either one has focus.
    ''' </summary>
    Private Sub TextBox7_GotFocus(sender As Object, e As EventArgs) Handles TextBox7.GotFocus
        TextBox7.SelectAll()
        TextBox7.BackColor = Color.PaleGoldenrod
        Label80.Visible = True
        Label81.Visible = True

    End Sub

    Private Sub TextBox7_LostFocus(sender As Object, e As EventArgs) Handles TextBox7.LostFocus
        TextBox7.BackColor = Color.White
        Label80.Visible = False
        Label81.Visible = False
    End Sub


    Private Sub ComboBox3_GotFocus(sender As Object, e As EventArgs) Handles ComboBox3.GotFocus
        ComboBox3.BackColor = Color.PaleGoldenrod
        Label80.Visible = True
        Label81.Visible = True
    End Sub

    Private Sub ComboBox3_LostFocus(sender As Object, e As EventArgs) Handles ComboBox3.LostFocus
        ComboBox3.BackColor = Color.White
        Label80.Visible = False
        Label81.Visible = False
    End Sub

    Private Sub TextBox7_Click(sender As Object, e As EventArgs) Handles TextBox7.Click
        TextBox7.SelectAll()

    End Sub

    Private Sub TextBox7_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox7.KeyPress
        ' And binds tighter than Or, so the test is (digit 48 to 57) or backspace 8; every other
        ' key is dropped, so no separator or sign can be typed.
        If Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57 Or Asc(e.KeyChar) = 8 Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub TextBox4_GotFocus(sender As Object, e As EventArgs) Handles TextBox4.GotFocus
        TextBox4.BackColor = Color.PaleGoldenrod
        Label31.Visible = True
        Label32.Visible = True
    End Sub

    Private Sub TextBox4_LostFocus(sender As Object, e As EventArgs) Handles TextBox4.LostFocus
        TextBox4.BackColor = Color.White
        Label31.Visible = False
        Label32.Visible = False
    End Sub

    Private Sub Label4_Click(sender As Object, e As EventArgs) Handles Label4.Click
        Dim Meblag As Decimal
        ' An empty amount becomes 0 so Val has a number; "1234" with kurus "05" gives 1234.05,
        ' written with digit grouping and two decimals.
        If Trim(TextBox7.Text) = "" Then TextBox7.Text = "0"
        Meblag = Math.Round(Val(Trim(TextBox7.Text)) + Val(ComboBox3.Text) / 100, 2)

        ' Edit mode overwrites date, amount and note in the default Form91's current row, so that
        ' grid needs a current row, then it recomputes that form's totals.
        If Trim(nerden.Text) = "1" Then

            Form91.DataGridView1.CurrentRow.Cells(0).Value = Format(DateTimePicker1.Text, "Short date")
            Form91.DataGridView1.CurrentRow.Cells(1).Value = Format(Meblag, "#,##0.00")
            Form91.DataGridView1.CurrentRow.Cells(2).Value = Trim(TextBox4.Text)

            Form91.TaksitTablosuTopla()


        End If

        ' Add mode appends a new row to Form94's grid, then calls TabloToplamBul before
        ' TabloyuYanaAktar; any nerden value other than "1" or "2" writes nothing but still
        ' closes.
        If Trim(nerden.Text) = "2" Then

            Form94.DataGridView1.Rows.Add(Format(DateTimePicker1.Text, "Short date"), Format(Meblag, "#,##0.00"), Trim(TextBox4.Text))
            Form94.TabloToplamBul()


            Form94.TabloyuYanaAktar()

        End If

        Me.Dispose()

    End Sub

    Private Sub Label7_Click(sender As Object, e As EventArgs) Handles Label7.Click
        Me.Dispose()
    End Sub

End Class
