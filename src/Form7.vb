Partial Public Class Form7
    Inherits System.Windows.Forms.Form

    Friend WithEvents PictureBox42 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox43 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox44 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox45 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox46 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox47 As System.Windows.Forms.PictureBox
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents PictureBox48 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox49 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox50 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox51 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox52 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox53 As System.Windows.Forms.PictureBox
    Friend WithEvents Label166 As System.Windows.Forms.Label
    Friend WithEvents PictureBox54 As System.Windows.Forms.PictureBox
    Friend WithEvents Label162 As System.Windows.Forms.Label
    Friend WithEvents Label161 As System.Windows.Forms.Label
    Friend WithEvents Label165 As System.Windows.Forms.Label
    Friend WithEvents Label164 As System.Windows.Forms.Label
    Friend WithEvents Label168 As System.Windows.Forms.Label
    Friend WithEvents Label167 As System.Windows.Forms.Label
    Friend WithEvents Label171 As System.Windows.Forms.Label
    Friend WithEvents Label170 As System.Windows.Forms.Label
    Friend WithEvents Label169 As System.Windows.Forms.Label
    Friend WithEvents Label172 As System.Windows.Forms.Label
    Friend WithEvents Label173 As System.Windows.Forms.Label
    Friend WithEvents Label174 As System.Windows.Forms.Label
    Friend WithEvents Label175 As System.Windows.Forms.Label
    Friend WithEvents Label176 As System.Windows.Forms.Label
    Friend WithEvents Label177 As System.Windows.Forms.Label
    Friend WithEvents Panel13 As System.Windows.Forms.Panel
    Friend WithEvents Label178 As System.Windows.Forms.Label
    Friend WithEvents Label179 As System.Windows.Forms.Label
    Friend WithEvents Label180 As System.Windows.Forms.Label
    Friend WithEvents Label181 As System.Windows.Forms.Label
    Friend WithEvents Label182 As System.Windows.Forms.Label
    Friend WithEvents Label183 As System.Windows.Forms.Label

    ''' <summary>
    ''' Lays out the custom title bar and footer from the form's current Width and Height, so it
    ''' must run again after any resize. For example, with Width 400 the middle piece becomes 255
    ''' wide, the right piece starts at 297 and Kapat sits at 360. It always returns 1.
    ''' </summary>
    Function Giydir()
        Baslik_Sol.Left = 2 : Baslik_Sol.Top = 2
        Baslik_Orta.Left = 42 : Baslik_Orta.Top = 2
        Baslik_Orta.Width = Width - 145
        Baslik_Sag.Left = Baslik_Orta.Width + 42
        Baslik_Sag.Top = 2
        Kapat.Top = 6 : Kapat.Left = Width - 40
        ' Once Zaman's Parent is Alt_Sol, its Left and Top count from Alt_Sol's corner, not from
        ' the form's.
        Zaman.Parent = Alt_Sol : Zaman.Top = 4
        Zaman.Left = 1
        ' The long date is read once, when this runs, and is not updated while the form stays
        ' open.
        Zaman.Text = Today.Date.ToLongDateString
        ' Putting Basligimiz inside Baslik_Orta keeps the title text on top of the middle bar
        ' image.
        Basligimiz.Parent = Baslik_Orta : Basligimiz.Left = 3
        Basligimiz.Top = 3
        ' This keeps the footer 25 pixels above the bottom edge whatever the form's height.
        Alt_Sol.Top = Height - 25 : Alt_Sol.Left = 2
        Return 1
    End Function

    ''' <summary>
    ''' Shows the active close image while the pointer is over Kapat. The Leave handler below puts
    ''' the passive image back.
    ''' </summary>
    Private Sub Kapat_MouseEnter(ByVal sender As System.Object, e As System.EventArgs) Handles Kapat.MouseEnter
        Kapat.Image = My.Resources.PencereButonKapatAktif2
    End Sub

    Private Sub Kapat_MouseLeave(ByVal sender As System.Object, e As System.EventArgs) Handles Kapat.MouseLeave
        Kapat.Image = My.Resources.PencereButonKapatPasif
    End Sub

    ''' <summary>
    ''' Picks the closing action by an exact, case-sensitive match on NerdenGeldin.Text. Any other
    ''' text matches no branch, so the dialog stays open. Every branch except "Ana Sayfa" first
    ''' refills a list on another form, then adds five tab pages, then disposes this form.
    ''' </summary>
    Private Sub Kapat_Click(ByVal sender As System.Object, e As System.EventArgs) Handles Kapat.Click
        If NerdenGeldin.Text = "Ana Sayfa" Then Me.Dispose()
        If NerdenGeldin.Text = "Ders Yazma" Then
            ' The list is refilled before disposal, so a value just added here appears at once in
            ' the opener.
            YeniDersYazForm.DerslikDoldur()
            ' Each new TabPage has only its caption and no controls. The five names in each branch
            ' leave out one number from TabPage1 to TabPage6.
            TabControl1.Controls.Add(New TabPage("TabPage2"))
            TabControl1.Controls.Add(New TabPage("TabPage3"))
            TabControl1.Controls.Add(New TabPage("TabPage4"))
            TabControl1.Controls.Add(New TabPage("TabPage5"))
            TabControl1.Controls.Add(New TabPage("TabPage6"))
            Me.Dispose()
        End If
        If NerdenGeldin.Text = "Ogretmen Kayit" Then
            Form6.BransDoldur()
            TabControl1.Controls.Add(New TabPage("TabPage1"))
            TabControl1.Controls.Add(New TabPage("TabPage3"))
            TabControl1.Controls.Add(New TabPage("TabPage4"))
            TabControl1.Controls.Add(New TabPage("TabPage5"))
            TabControl1.Controls.Add(New TabPage("TabPage6"))
            Me.Dispose()
        End If
        If NerdenGeldin.Text = "Ogretmen Kayit Duzenleme" Then
            Form8.BransDoldur()
            TabControl1.Controls.Add(New TabPage("TabPage1"))
            TabControl1.Controls.Add(New TabPage("TabPage3"))
            TabControl1.Controls.Add(New TabPage("TabPage4"))
            TabControl1.Controls.Add(New TabPage("TabPage5"))
            TabControl1.Controls.Add(New TabPage("TabPage6"))
            Me.Dispose()
        End If
        If NerdenGeldin.Text = "Ogrenci Kayit" Then
            Form6.SinifDoldur()
            TabControl1.Controls.Add(New TabPage("TabPage1"))
            TabControl1.Controls.Add(New TabPage("TabPage2"))
            TabControl1.Controls.Add(New TabPage("TabPage4"))
            TabControl1.Controls.Add(New TabPage("TabPage5"))
            TabControl1.Controls.Add(New TabPage("TabPage6"))
            Me.Dispose()
        End If
        If NerdenGeldin.Text = "Ogrenci Kayit Duzenleme" Then
            SinifDoldur()
            ' Items.Add appends to the end, so Count - 1 is the index of the text just added, and
            ' selecting it makes that class current. No check is made for duplicates, and an empty
            ' text box adds an empty item.
            Form8.ComboBox2.Items.Add(Trim(Form8.SinifiTextBox.Text)) : Form8.ComboBox2.SelectedIndex = Form8.ComboBox2.Items.Count - 1   'Textboxtaki Verimizi Eklemek için
            TabControl1.Controls.Add(New TabPage("TabPage1"))
            TabControl1.Controls.Add(New TabPage("TabPage2"))
            TabControl1.Controls.Add(New TabPage("TabPage4"))
            TabControl1.Controls.Add(New TabPage("TabPage5"))
            TabControl1.Controls.Add(New TabPage("TabPage6"))
            Me.Dispose()
        End If
        ' The two "Diger" branches add TabPage1 to TabPage5 and also set panel positions and
        ' visibility, unlike the other branches.
        If NerdenGeldin.Text = "Diger Gider" Then
            Form77.GiderTuruDoldur()
            TabControl1.Controls.Add(New TabPage("TabPage1"))
            TabControl1.Controls.Add(New TabPage("TabPage2"))
            TabControl1.Controls.Add(New TabPage("TabPage3"))
            TabControl1.Controls.Add(New TabPage("TabPage4"))
            TabControl1.Controls.Add(New TabPage("TabPage5"))
            Panel17.Visible = True
            ' Panel17 is made visible and Panel16 moves to x 368. The "Diger Gelir" branch does
            ' the reverse, showing Panel16 and moving Panel17 to x 106.
            Panel16.Left = 368
            Me.Dispose()
        End If
        If NerdenGeldin.Text = "Diger Gelir" Then
            Form86.GelirTuruDoldur()
            TabControl1.Controls.Add(New TabPage("TabPage1"))
            TabControl1.Controls.Add(New TabPage("TabPage2"))
            TabControl1.Controls.Add(New TabPage("TabPage3"))
            TabControl1.Controls.Add(New TabPage("TabPage4"))
            TabControl1.Controls.Add(New TabPage("TabPage5"))
            Panel16.Visible = True
            Panel17.Left = 106
            Me.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Saves the cursor's offset from the form's top-left corner when a drag starts. MousePosition
    ''' and Location are both screen coordinates here.
    ''' </summary>
    Private Sub Baslik_Sol_MouseDown(ByVal sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseDown
        X = MousePosition.X - Location.X
        Y = MousePosition.Y - Location.Y
    End Sub

    ''' <summary>
    ''' Moves the form only while the left button is held, subtracting the saved offset so the
    ''' grabbed point stays under the cursor. For example, a form at (100,50) grabbed at (130,60)
    ''' stores X=30 and Y=10. With the cursor at (200,120), the form moves to (170,110).
    ''' </summary>
    Private Sub Baslik_Sol_MouseMove(ByVal sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseMove
        If e.Button = System.Windows.Forms.MouseButtons.Left Then
            NewPoint = MousePosition
            NewPoint.X -= X
            NewPoint.Y -= Y
            Location = NewPoint
        End If
    End Sub

    ''' <summary>
    ''' Stores the same shared X and Y offset as the left piece. This means the middle of the title
    ''' bar starts a drag in exactly the same way.
    ''' </summary>
    Private Sub Baslik_Orta_MouseDown(ByVal sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Orta.MouseDown
        X = MousePosition.X - Location.X
        Y = MousePosition.Y - Location.Y
    End Sub
End Class
