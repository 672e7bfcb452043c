''' <summary>
''' Lays out and runs a borderless reports menu whose buttons are labels in three grouped panels. On
''' Load, Giydir places the custom title bar, close picture and date footer from the form's current
''' size, and the three section captions are then moved onto their header strips. The title bar
''' pieces share the X and Y fields: MouseDown stores the cursor's offset from the form and
''' MouseMove uses it, so a drag must begin with a press on a title piece. Each report label turns
''' light blue on hover and restores its gray on leave. On click it runs a permission lookup through
''' Form5 for any user other than "Yonetici", then opens the chosen report form modally.
''' </summary>
Public Class Form10
    ''' <summary>
    ''' Sizes and places the title bar, close picture and footer from Me.Width and Me.Height, so it
    ''' must run after the form has its final size. At the designed 1010x520 with no border:
    ''' Baslik_Orta.Width = 1010 - 145 = 865, Baslik_Sag.Left = 865 + 42 = 907, Kapat.Left = 970 and
    ''' Alt_Sol.Top = 495.
    ''' </summary>
    Function Giydir()
        Baslik_Sol.Left = 2
        Baslik_Sol.Top = 2

        ' The middle piece starts where the 40-pixel-wide left piece, placed at Left 2, ends.
        Baslik_Orta.Left = 42
        Baslik_Orta.Top = 2
        Baslik_Orta.Width = Me.Width - 145

        ' Baslik_Orta starts at 42, so its right edge is 42 + width and the right piece sits flush
        ' against it with no gap.
        Baslik_Sag.Left = Baslik_Orta.Width + 42
        Baslik_Sag.Top = 2

        ' Kapat is placed on top of the right title piece, 40 pixels in from the form's right
        ' edge.
        Kapat.Top = 6
        Kapat.Left = Me.Width - 40

        ' With Alt_Sol as the parent, Top and Left are measured from the footer image, and the
        ' transparent label background shows that image behind the date.
        Zaman.Parent = Alt_Sol
        Zaman.Top = 4
        Zaman.Left = 1
        ' Shows only the date, in the current culture's long format.
        Zaman.Text = Today.Date.ToLongDateString

        ' The title text moves onto the stretched middle piece, so it stays at its left end
        ' whatever the form width.
        Basligimiz.Parent = Baslik_Orta
        Basligimiz.Left = 3
        Basligimiz.Top = 3

        ' The footer image is 23 pixels high, so Top = Height - 25 leaves it 2 pixels above the
        ' bottom, inside the border drawn in Paint.
        Alt_Sol.Top = Me.Height - 25
        Alt_Sol.Left = 2


        ' The result is always 1, and Load ignores it.
        Return 1
    End Function

    ''' <summary>
    ''' Swaps in the highlighted close image while the cursor is over Kapat. The MouseLeave handler
    ''' below puts back the image the designer set.
    ''' </summary>
    Private Sub Kapat_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Kapat.MouseEnter
        Kapat.Image = My.Resources.PencereButonKapatAktif2
    End Sub

    Private Sub Kapat_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Kapat.MouseLeave
        Kapat.Image = My.Resources.PencereButonKapatPasif
    End Sub

    ''' <summary>
    ''' With no window border, this picture is the only close control on the form. Dispose destroys
    ''' the window and its controls instead of hiding them.
    ''' </summary>
    Private Sub Kapat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Kapat.Click
        Dispose()

    End Sub

    ''' <summary>
    ''' NewPoint is reused on every MouseMove. X and Y hold the screen offset from the form's
    ''' top-left corner to the cursor and are shared by all three title pieces.
    ''' </summary>
    Dim NewPoint As New Point
    Dim X, Y As Integer
    ''' <summary>
    ''' Stores the grab offset. For example, with the form at (100,50) and the cursor at (130,60), X
    ''' = 30 and Y = 10.
    ''' </summary>
    Private Sub Baslik_Sol_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseDown
        X = Control.MousePosition.X - Me.Location.X
        Y = Control.MousePosition.Y - Me.Location.Y
    End Sub

    ''' <summary>
    ''' Moves the window only while the left button is held, placing it at the cursor minus the
    ''' stored offset. With X = 30 and Y = 10, a cursor at (200,90) moves the form to (170,80), so
    ''' the grabbed point stays under the cursor.
    ''' </summary>
    Private Sub Baslik_Sol_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            NewPoint = Control.MousePosition
            NewPoint.X -= X
            NewPoint.Y -= Y
            Me.Location = NewPoint
        End If
    End Sub

    ''' <summary>
    ''' Same offset capture as on the left piece. WithEvents handlers are bound per control, so each
    ''' title piece needs its own pair.
    ''' </summary>
    Private Sub Baslik_Orta_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Orta.MouseDown
        X = Control.MousePosition.X - Me.Location.X
        Y = Control.MousePosition.Y - Me.Location.Y
    End Sub

    ''' <summary>
    ''' Same drag rule as on the left piece. X and Y may come from a press on any of the three
    ''' pieces.
    ''' </summary>
    Private Sub Baslik_Orta_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Orta.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            NewPoint = Control.MousePosition
            NewPoint.X -= X
            NewPoint.Y -= Y
            Me.Location = NewPoint
        End If
    End Sub

    ''' <summary>
    ''' Same offset capture for the right title piece, which is also the area behind the close
    ''' picture.
    ''' </summary>
    Private Sub Baslik_Sag_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sag.MouseDown
        X = Control.MousePosition.X - Me.Location.X
        Y = Control.MousePosition.Y - Me.Location.Y
    End Sub

    ''' <summary>
    ''' Same drag rule for the right piece.
    ''' </summary>
    Private Sub Baslik_Sag_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sag.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            NewPoint = Control.MousePosition
            NewPoint.X -= X
            NewPoint.Y -= Y
            Me.Location = NewPoint
        End If
    End Sub

    ''' <summary>
    ''' Giydir runs first so the title bar and footer are in place before the section captions are
    ''' moved.
    ''' </summary>
    Private Sub Form10_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Giydir()



        ' Each caption moves onto its header strip. Its coordinates then become relative to the
        ' strip, so 0,0 replaces the designer's form position, and the transparent background
        ' shows the strip image.
        Label1.Parent = PictureBox20
        Label1.Left = 0
        Label1.Top = 0

        Label2.Parent = PictureBox14
        Label2.Left = 0
        Label2.Top = 0

        Label4.Parent = PictureBox5
        Label4.Left = 0
        Label4.Top = 0

    End Sub

    ''' <summary>
    ''' The form has no border style, so two nested gray rectangles form a 2-pixel frame. Width - 1
    ''' is used because DrawRectangle covers width + 1 pixels. Giydir places the title and footer at
    ''' offset 2 so they do not cover this frame.
    ''' </summary>
    Private Sub Form10_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint
        e.Graphics.DrawRectangle(Pens.Gray, 0, 0, Width - 1, Height - 1)
        e.Graphics.DrawRectangle(Pens.Gray, 1, 1, Width - 3, Height - 3)
    End Sub

    ''' <summary>
    ''' Every report label uses this same hover pair. Enter sets light blue, and leave restores
    ''' 242,242,242, which matches the designer BackColor, so the two values must change together.
    ''' </summary>
    Private Sub Label3_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.MouseEnter
        Label3.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label3_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.MouseLeave
        Label3.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub Label5_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label5.MouseEnter
        Label5.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label5_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label5.MouseLeave
        Label5.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub Label6_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label6.MouseEnter
        Label6.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label6_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label6.MouseLeave
        Label6.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    ''' <summary>
    ''' The same hover pair for the first institution-based button.
    ''' </summary>
    Private Sub Label7_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label7.MouseEnter
        Label7.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label7_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label7.MouseLeave
        Label7.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub Label8_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label8.MouseEnter
        Label8.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label8_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label8.MouseLeave
        Label8.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub Label9_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label9.MouseEnter
        Label9.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label9_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label9.MouseLeave
        Label9.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub Label10_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label10.MouseEnter
        Label10.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label10_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label10.MouseLeave
        Label10.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub Label11_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label11.MouseEnter
        Label11.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label11_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label11.MouseLeave
        Label11.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub Label12_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label12.MouseEnter
        Label12.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label12_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label12.MouseLeave
        Label12.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub Label13_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label13.MouseEnter
        Label13.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label13_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label13.MouseLeave
        Label13.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    ''' <summary>
    ''' The hover colors are the same for the student-based buttons as for the other groups.
    ''' </summary>
    Private Sub Label14_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label14.MouseEnter
        Label14.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label14_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label14.MouseLeave
        Label14.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub Label15_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label15.MouseEnter
        Label15.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label15_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label15.MouseLeave
        Label15.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub Label16_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label16.MouseEnter
        Label16.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label16_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label16.MouseLeave
        Label16.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub Label17_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label17.MouseEnter
        Label17.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label17_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label17.MouseLeave
        Label17.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub Label18_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label18.MouseEnter
        Label18.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label18_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label18.MouseLeave
        Label18.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    ''' <summary>
    ''' The last hover pair, for the teacher history button. The help label at the bottom right has
    ''' no hover handler.
    ''' </summary>
    Private Sub Label19_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label19.MouseEnter
        Label19.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label19_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label19.MouseLeave
        Label19.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    ''' <summary>
    ''' The gate used by most report buttons. Kullanici is trimmed, then compared with "Yonetici".
    ''' Any other user triggers Form5.YetkiBul with a permission number, and access is granted only
    ''' if Form5.YetkilerDataGridView then has at least one row. Zero rows shows a message and
    ''' returns without opening anything.
    ''' </summary>
    Private Sub Label7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label7.Click
        If Trim(Form5.Kullanici) <> "Yonetici" Then
            Form5.YetkiBul(9)
            If Form5.YetkilerDataGridView.Rows.Count = 0 Then
                ' The leading spaces in the text pad the message inside the box.
                MsgBox("          Veli Raporu Olusturma Yetkiniz Yoktur.", , "Yetki Kisitlamasi")
                Exit Sub
            End If
        End If
        ' ShowDialog blocks this menu until the report form closes.
        Form42.ShowDialog()
    End Sub

    ''' <summary>
    ''' Number 10 belongs to this button. 11 and 12 belong to the next two institution buttons, 13
    ''' is shared by the student-based buttons, and 14 by the teacher-based ones.
    ''' </summary>
    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.Click
        If Trim(Form5.Kullanici) <> "Yonetici" Then
            Form5.YetkiBul(10)
            If Form5.YetkilerDataGridView.Rows.Count = 0 Then
                MsgBox("          Ogretmen-Ogrenci Ders Dagilim Raporu Olusturma Yetkiniz Yoktur.", , "Yetki Kisitlamasi")
                Exit Sub
            End If
        End If
        Form70.ShowDialog()

    End Sub

    Private Sub Label5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label5.Click
        If Trim(Form5.Kullanici) <> "Yonetici" Then
            Form5.YetkiBul(11)
            If Form5.YetkilerDataGridView.Rows.Count = 0 Then
                MsgBox("          Kayit Durumu ve Sinif Mevcudu Inceleme Raporu Olusturma Yetkiniz Yoktur.", , "Yetki Kisitlamasi")
                Exit Sub
            End If
        End If
        Form64.ShowDialog()
    End Sub

    ''' <summary>
    ''' The check uses number 12, but the denial text names a contact information report rather than
    ''' the button's caption.
    ''' </summary>
    Private Sub Label6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label6.Click
        If Trim(Form5.Kullanici) <> "Yonetici" Then
            Form5.YetkiBul(12)
            If Form5.YetkilerDataGridView.Rows.Count = 0 Then
                MsgBox("          Ogrenci Iletisim Bilgileri Raporu Olusturma Yetkiniz Yoktur.", , "Yetki Kisitlamasi")
                Exit Sub
            End If
        End If
        Form61.ShowDialog()
    End Sub

    ''' <summary>
    ''' The student-based group starts here. Every gated button in it calls YetkiBul(13), so one
    ''' permission row opens all of them.
    ''' </summary>
    Private Sub Label8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label8.Click
        If Trim(Form5.Kullanici) <> "Yonetici" Then
            Form5.YetkiBul(13)
            If Form5.YetkilerDataGridView.Rows.Count = 0 Then
                MsgBox("          Ogrenci Bazli Raporlar Olusturma Yetkiniz Yoktur.", , "Yetki Kisitlamasi")
                Exit Sub
            End If
        End If
        Form11.ShowDialog()

    End Sub

    Private Sub Label9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label9.Click
        If Trim(Form5.Kullanici) <> "Yonetici" Then
            Form5.YetkiBul(13)
            If Form5.YetkilerDataGridView.Rows.Count = 0 Then
                MsgBox("          Ogrenci Bazli Raporlar Olusturma Yetkiniz Yoktur.", , "Yetki Kisitlamasi")
                Exit Sub
            End If
        End If
        Form21.ShowDialog()
    End Sub

    Private Sub Label10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label10.Click
        If Trim(Form5.Kullanici) <> "Yonetici" Then
            Form5.YetkiBul(13)
            If Form5.YetkilerDataGridView.Rows.Count = 0 Then
                MsgBox("          Ogrenci Bazli Raporlar Olusturma Yetkiniz Yoktur.", , "Yetki Kisitlamasi")
                Exit Sub
            End If
        End If
        ' Label7 on Form23 is given the text "Rap" before the dialog opens, so the value is
        ' already set when Form23 runs its own code.
        Form23.Label7.Text = "Rap"
        Form23.ShowDialog()
    End Sub

    ''' <summary>
    ''' This button opens Form71 for every user, with no YetkiBul lookup.
    ''' </summary>
    Private Sub Label11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label11.Click
        Form71.ShowDialog()
    End Sub

    Private Sub Label12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label12.Click
        If Trim(Form5.Kullanici) <> "Yonetici" Then
            Form5.YetkiBul(13)
            If Form5.YetkilerDataGridView.Rows.Count = 0 Then
                MsgBox("          Ogrenci Bazli Raporlar Olusturma Yetkiniz Yoktur.", , "Yetki Kisitlamasi")
                Exit Sub
            End If
        End If
        Form82.ShowDialog()

    End Sub

    Private Sub Label13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label13.Click
        If Trim(Form5.Kullanici) <> "Yonetici" Then
            Form5.YetkiBul(13)
            If Form5.YetkilerDataGridView.Rows.Count = 0 Then
                MsgBox("          Ogrenci Bazli Raporlar Olusturma Yetkiniz Yoktur.", , "Yetki Kisitlamasi")
                Exit Sub
            End If
        End If
        Form51.ShowDialog()
    End Sub

    Private Sub Label14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label14.Click
        If Trim(Form5.Kullanici) <> "Yonetici" Then
            Form5.YetkiBul(13)
            If Form5.YetkilerDataGridView.Rows.Count = 0 Then
                MsgBox("          Ogrenci Bazli Raporlar Olusturma Yetkiniz Yoktur.", , "Yetki Kisitlamasi")
                Exit Sub
            End If
        End If
        Form83.ShowDialog()

    End Sub

    ''' <summary>
    ''' The last student-based button, under the same number 13 gate.
    ''' </summary>
    Private Sub Label15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label15.Click
        If Trim(Form5.Kullanici) <> "Yonetici" Then
            Form5.YetkiBul(13)
            If Form5.YetkilerDataGridView.Rows.Count = 0 Then
                MsgBox("          Ogrenci Bazli Raporlar Olusturma Yetkiniz Yoktur.", , "Yetki Kisitlamasi")
                Exit Sub
            End If
        End If
        Form87.ShowDialog()
    End Sub

    ''' <summary>
    ''' The teacher-based buttons share number 14 and one denial message.
    ''' </summary>
    Private Sub Label16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label16.Click
        If Trim(Form5.Kullanici) <> "Yonetici" Then
            Form5.YetkiBul(14)
            If Form5.YetkilerDataGridView.Rows.Count = 0 Then
                MsgBox("          Ogretmen Bazli Raporlar Olusturma Yetkiniz Yoktur.", , "Yetki Kisitlamasi")
                Exit Sub
            End If
        End If
        Form12.ShowDialog()

    End Sub

    Private Sub Label17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label17.Click
        If Trim(Form5.Kullanici) <> "Yonetici" Then
            Form5.YetkiBul(14)
            If Form5.YetkilerDataGridView.Rows.Count = 0 Then
                MsgBox("          Ogretmen Bazli Raporlar Olusturma Yetkiniz Yoktur.", , "Yetki Kisitlamasi")
                Exit Sub
            End If
        End If
        Form19.ShowDialog()

    End Sub

    Private Sub Label18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label18.Click
        If Trim(Form5.Kullanici) <> "Yonetici" Then
            Form5.YetkiBul(14)
            If Form5.YetkilerDataGridView.Rows.Count = 0 Then
                MsgBox("          Ogretmen Bazli Raporlar Olusturma Yetkiniz Yoktur.", , "Yetki Kisitlamasi")
                Exit Sub
            End If
        End If
        Form17.ShowDialog()

    End Sub

    ''' <summary>
    ''' Like Label11, this button opens its form for every user without a permission lookup.
    ''' </summary>
    Private Sub Label19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label19.Click
        Form97.ShowDialog()

    End Sub
End Class
