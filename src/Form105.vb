''' <summary>
''' The student groups that group lessons are written for (Form5's "Ogrenci Gruplari", permission
''' 38): create a group, rename it (everywhere the name is kept), put students in and take them out.
''' </summary>
Public Class Form105
    ''' <summary>
    ''' With X and Y, keeps the cursor's offset from the form's top-left corner, taken on a mouse
    ''' press on any title piece.
    ''' </summary>
    Dim NewPoint As Point
    Dim X, Y As Integer

    Function Giydir()
        Baslik_Sol.Left = 2
        Baslik_Sol.Top = 2
        Baslik_Orta.Left = 42
        Baslik_Orta.Top = 2
        ' The middle title piece takes the form width minus 145; for a 600-pixel form it is 455
        ' wide, the right piece starts at 497 and the close button at 560.
        Baslik_Orta.Width = Me.Width - 145
        Baslik_Sag.Left = Baslik_Orta.Width + 42
        Baslik_Sag.Top = 2
        Kapat.Top = 6
        Kapat.Left = Me.Width - 40
        Zaman.Parent = Alt_Sol
        Zaman.Top = 4
        Zaman.Left = 1
        Zaman.Text = Today.Date.ToLongDateString
        Basligimiz.Parent = Baslik_Orta
        Basligimiz.Left = 3
        Basligimiz.Top = 3
        ' Places the bottom-left strip, which carries the date label, 25 pixels above the bottom
        ' edge.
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

    Private Sub Kapat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Kapat.Click
        ' Disposing closes the form and releases its controls.
        Me.Dispose()
    End Sub

    Private Sub Baslik_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseDown, Baslik_Orta.MouseDown, Baslik_Sag.MouseDown
        X = MousePosition.X - Location.X
        Y = MousePosition.Y - Location.Y
    End Sub

    Private Sub Baslik_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseMove, Baslik_Orta.MouseMove, Baslik_Sag.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            NewPoint = MousePosition
            NewPoint.X -= X
            ' Subtracting the press offset keeps the cursor on the same point of the title bar
            ' while the form follows it.
            NewPoint.Y -= Y
            Location = NewPoint
        End If
    End Sub

    Private Sub Form105_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint
        ' Two gray rectangles, one pixel apart, form a two-pixel frame; the -1 and -3 allow for
        ' DrawRectangle covering width+1 pixels.
        e.Graphics.DrawRectangle(Pens.Gray, 0, 0, Me.Width - 1, Me.Height - 1)
        e.Graphics.DrawRectangle(Pens.Gray, 1, 1, Me.Width - 3, Me.Height - 3)
    End Sub
    Private Sub Form105_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Giydir()
        ' The student grid is filled once on load and is not refreshed by later actions on this
        ' form.
        OgrencilerTableAdapter1.Fill(Database3DataSet.Ogrenciler)
        DataGridView1.Rows.Clear()
        For Each Satir As DataRow In Database3DataSet.Ogrenciler.Rows
            DataGridView1.Rows.Add(Trim(Satir("OgrenciNo")), Trim(Satir("Adi")), Trim(Satir("Soyadi")))
        Next
        ' An empty code matches no group, so the first group gets selected, which loads its
        ' members.
        GruplariDoldur("")
    End Sub

    ''' <summary>
    ''' Reloads the groups as "code - name" items. Setting SelectedIndex raises
    ''' SelectedIndexChanged, which fills the name box and member grid. A matching code selects that
    ''' group, otherwise the first one; with no groups the member grid is cleared here, since no
    ''' selection event will run.
    ''' </summary>
    Function GruplariDoldur(ByVal SecilecekKod As String)
        GruplarTableAdapter1.Fill(Database3DataSet.Gruplar)
        ComboBox1.Items.Clear()
        For Each Satir As DataRow In Database3DataSet.Gruplar.Rows
            ComboBox1.Items.Add(Trim(Satir("GrupKodu")) & " - " & Trim(Satir("GrupAdi")))
            If Trim(Satir("GrupKodu")) = SecilecekKod Then ComboBox1.SelectedIndex = ComboBox1.Items.Count - 1
        Next
        If ComboBox1.SelectedIndex < 0 And ComboBox1.Items.Count > 0 Then ComboBox1.SelectedIndex = 0
        If ComboBox1.Items.Count = 0 Then DataGridView2.Rows.Clear()
        Return 1
    End Function

    Function GrupKodu() As String
        If ComboBox1.SelectedIndex < 0 Then Return ""
        ' Everything before the first " - " of the shown text, so "G123 - Piano" gives "G123";
        ' empty when nothing is selected.
        Return Trim(Split(ComboBox1.Text, " - ")(0))
    End Function

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' Mid starts after the code and its 3-character separator: with a 4-character code it
        ' starts at position 8, leaving only the name.
        TextBox1.Text = Trim(Mid(ComboBox1.Text, Len(GrupKodu()) + 4))
        UyeleriDoldur()
    End Sub

    Function UyeleriDoldur()
        DataGridView2.Rows.Clear()
        If GrupKodu() = "" Then Return 0
        ' Loads this group's assignment rows; the name and surname shown come from the copies
        ' stored in those rows, not from the student table.
        GrupAtamaTableAdapter1.GrupKodunaGoreBul(Database3DataSet.GrupAtama, GrupKodu())
        For Each Satir As DataRow In Database3DataSet.GrupAtama.Rows
            DataGridView2.Rows.Add(Trim(Satir("OgrenciNo")), Trim(Satir("OgrenciAdi")), Trim(Satir("OgrenciSoyadi")))
        Next
        Return 1
    End Function

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click
        If Trim(TextBox1.Text) = "" Then
            MsgBox("          Grup Adini Yaziniz.", , "Grup Adi Bos")
            Exit Sub
        End If
        ' The duplicate check is case-insensitive on trimmed names and reads the groups as they
        ' were at the last reload.
        For Each Satir As DataRow In Database3DataSet.Gruplar.Rows
            If UCase(Trim(Satir("GrupAdi"))) = UCase(Trim(TextBox1.Text)) Then
                MsgBox("          " & Trim(TextBox1.Text) & " Adli Bir Grup Zaten Var.", , "Grup Kayitli")
                Exit Sub
            End If
        Next
        ' The code is "G" followed by 15 digits: day, month, two-digit year, hour, minute, second
        ' and millisecond of creation.
        Dim Kod As String = "G" & Format(Now, "ddMMyyHHmmssfff")
        GruplarTableAdapter1.Insert(Trim(TextBox1.Text), Kod)
        ' Reloading with the new code selects the new group straight away.
        GruplariDoldur(Kod)
    End Sub

    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click
        If GrupKodu() = "" Or Trim(TextBox1.Text) = "" Then Exit Sub
        Dim Kod As String = GrupKodu()
        ' The group name is stored as a copy alongside the code in four tables, so a rename
        ' updates each of them by code to keep them the same.
        GruplarTableAdapter1.GrupAdiGuncelle(Trim(TextBox1.Text), Kod)
        GrupAtamaTableAdapter1.GrupAdiGuncelle(Trim(TextBox1.Text), Kod)
        GrupDersTableAdapter1.GrupAdiGuncelle(Trim(TextBox1.Text), Kod)
        GrupDersOgretmenTableAdapter1.GrupAdiGuncelle(Trim(TextBox1.Text), Kod)
        GruplariDoldur(Kod)
    End Sub

    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.Click
        ' Needs both a selected group and a current row in the student grid.
        If GrupKodu() = "" Or DataGridView1.CurrentRow Is Nothing Then Exit Sub
        Dim No As String = Trim(DataGridView1.CurrentRow.Cells(0).Value)
        ' Checks membership against the member grid as shown, which holds the current group's
        ' members.
        For i = 0 To DataGridView2.Rows.Count - 1
            If Trim(DataGridView2.Rows(i).Cells(0).Value) = No Then
                MsgBox("          " & No & " Nolu Ogrenci Bu Grupta Zaten Kayitli.", , "Ogrenci Grupta")
                Exit Sub
            End If
        Next
        ' The stored group name is taken from the combo text, not from the name box, so unsaved
        ' edits in the box are not written with the student.
        GrupAtamaTableAdapter1.Insert(No, Trim(DataGridView1.CurrentRow.Cells(1).Value), Trim(DataGridView1.CurrentRow.Cells(2).Value), Trim(Mid(ComboBox1.Text, Len(GrupKodu()) + 4)), GrupKodu())
        UyeleriDoldur()
    End Sub

    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.Click
        If GrupKodu() = "" Or DataGridView2.CurrentRow Is Nothing Then Exit Sub
        ' Deletes by student number and group code, so only this group's assignment for that
        ' student is removed.
        GrupAtamaTableAdapter1.OgrenciyiGruptanSil(Trim(DataGridView2.CurrentRow.Cells(0).Value), GrupKodu())
        UyeleriDoldur()
    End Sub

    Private Sub Label1_MouseEnter(sender As Object, e As EventArgs) Handles Label1.MouseEnter, Label2.MouseEnter, Label3.MouseEnter, Label4.MouseEnter
        ' The four labels act as buttons: light blue while hovered, light gray again on leave.
        CType(sender, Label).BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label1_MouseLeave(sender As Object, e As EventArgs) Handles Label1.MouseLeave, Label2.MouseLeave, Label3.MouseLeave, Label4.MouseLeave
        CType(sender, Label).BackColor = Color.FromArgb(242, 242, 242)
    End Sub
End Class
