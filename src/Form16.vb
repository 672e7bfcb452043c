''' <summary>
''' Lets staff rename one lesson to a subject the teacher is assigned. Before the form loads, the
''' caller must fill the hidden labels: GelenDersinAdi, OgretmenKod, DersTarihi, NerdenGeldin and
''' GrpDersKodu. On load, the combo box gets the current name first, then the teacher's main subject
''' and secondary subjects. The small DataGridViews are only read back to get the TableAdapter fill
''' results. On Guncelle, a "Birebir" lesson updates Dersler and MuhDersOgrenci and may copy a saved
''' fee into Form3. Any other lesson updates the three group tables by group code. After the update,
''' the other open forms are refreshed and this form is disposed.
''' </summary>
Public Class Form16

''' <summary>
''' Holds the drag offset shared by all three title-bar pieces, so MouseDown must set X and Y before
''' any MouseMove uses them.
''' </summary>
Private NewPoint As Point
Dim X, Y As Integer

    ''' <summary>
    ''' Lays out the borderless window's title bar and footer from the current size; it always
    ''' returns 1, and Load ignores the result.
    ''' </summary>
    Public Function Giydir()

        Me.Baslik_Sol.Left = 2
        Me.Baslik_Sol.Top = 2

        Me.Baslik_Orta.Left = 42
        Me.Baslik_Orta.Top = 2
        ' At a width of 436, Baslik_Orta becomes 291 wide, Baslik_Sag starts at 333 and Kapat at
        ' 396.
        Me.Baslik_Orta.Width = Me.Width - 145

        Me.Baslik_Sag.Left = Me.Baslik_Orta.Width + 42
        Me.Baslik_Sag.Top = 2

        Me.Kapat.Top = 6
        Me.Kapat.Left = Me.Width - 40

        ' Reparenting lets the transparent label show the footer image behind it, and Top and Left
        ' then count from Alt_Sol, not the form.
        Me.Zaman.Parent = Me.Alt_Sol
        Me.Zaman.Top = 4
        Me.Zaman.Left = 1
        Me.Zaman.Text = Today.Date.ToLongDateString

        Me.Basligimiz.Parent = Me.Baslik_Orta
        Me.Basligimiz.Left = 3
        Me.Basligimiz.Top = 3


        ' At a height of 417, the footer sits at 392.
        Me.Alt_Sol.Top = Me.Height - 25
        Me.Alt_Sol.Left = 2

        Return 1
    End Function

    Private Sub Kapat_MouseEnter(sender As System.Object, e As System.EventArgs) Handles Kapat.MouseEnter
        Kapat.Image = My.Resources.PencereButonKapatAktif2
    End Sub

    Private Sub Kapat_MouseLeave(sender As System.Object, e As System.EventArgs) Handles Kapat.MouseLeave
        Kapat.Image = My.Resources.PencereButonKapatPasif
    End Sub

    Private Sub Kapat_Click(sender As System.Object, e As System.EventArgs) Handles Kapat.Click
        ' Closing disposes the form, the same as Iptal.
        Me.Dispose()
    End Sub

    Private Sub Baslik_Sol_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseDown
        ' Stores the cursor's offset from the form's corner in screen coordinates. For example, a
        ' cursor at (500,300) over a form at (400,250) gives X=100 and Y=50. A later move to
        ' (520,310) then puts the form at (420,260).
        X = Control.MousePosition.X - Me.Location.X
        Y = Control.MousePosition.Y - Me.Location.Y
    End Sub


    Private Sub Baslik_Sol_MouseMove(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Me.NewPoint = Control.MousePosition
            Me.NewPoint.X = Me.NewPoint.X - X
            Me.NewPoint.Y = Me.NewPoint.Y - Y
            Me.Location = Me.NewPoint
        End If
    End Sub

    Private Sub Baslik_Orta_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Orta.MouseDown
        X = Control.MousePosition.X - Me.Location.X
        Y = Control.MousePosition.Y - Me.Location.Y
    End Sub


    Private Sub Baslik_Orta_MouseMove(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Orta.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Me.NewPoint = Control.MousePosition
            Me.NewPoint.X = Me.NewPoint.X - X
            Me.NewPoint.Y = Me.NewPoint.Y - Y
            Me.Location = Me.NewPoint
        End If

    End Sub

    Private Sub Baslik_Sag_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sag.MouseDown
        X = Control.MousePosition.X - Me.Location.X
        Y = Control.MousePosition.Y - Me.Location.Y
    End Sub

    Private Sub Baslik_Sag_MouseMove(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sag.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Me.NewPoint = Control.MousePosition
            Me.NewPoint.X = Me.NewPoint.X - X
            Me.NewPoint.Y = Me.NewPoint.Y - Y
            Me.Location = Me.NewPoint
        End If
    End Sub

    Private Sub Form16_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Giydir()
        BeklePanel.Visible = False

        ComboBox1.Items.Clear()
        ComboBox1.Items.Add(Trim(GelenDersinAdi.Text))


        ' Cells(1) is the Bransi column. AllowUserToAddRows is False, so Rows.Count equals the
        ' rows that were filled.
        OgretmenlerTableAdapter.FillBy(Database3DataSet.Ogretmenler, Trim(OgretmenKod.Text))
        If OgretmenlerDataGridView.Rows.Count > 0 Then
            If Trim(OgretmenlerDataGridView.Rows(0).Cells(1).Value) <> Trim(GelenDersinAdi.Text) Then
                ComboBox1.Items.Add(Trim(OgretmenlerDataGridView.Rows(0).Cells(1).Value))
            End If
        End If

        ' Each secondary subject is compared only against the current name, so a subject that
        ' appears both as the main subject and as a secondary one is listed twice.
        YanBranslarTableAdapter.Bul(Database1DataSet.YanBranslar, Trim(OgretmenKod.Text))
        If YanBranslarDataGridView.Rows.Count > 0 Then
            For i = 0 To YanBranslarDataGridView.Rows.Count - 1
                If Trim(YanBranslarDataGridView.Rows(i).Cells(1).Value) <> Trim(GelenDersinAdi.Text) Then
                    ComboBox1.Items.Add(Trim(YanBranslarDataGridView.Rows(i).Cells(1).Value))
                End If
            Next
        End If

        ComboBox1.SelectedIndex = 0

        Label18.Parent = PictureBox12
        Label18.Left = 0
        Label18.Top = 0
    End Sub

    Private Sub Form16_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint
        Dim CmndCizgi2 As Pen

        CmndCizgi2 = Pens.Gray
        e.Graphics.DrawRectangle(CmndCizgi2, 0, 0, Me.Width - 1, Me.Height - 1)
        e.Graphics.DrawRectangle(CmndCizgi2, 1, 1, Me.Width - 3, Me.Height - 3)
    End Sub

    Private Sub Label2_MouseEnter(sender As Object, e As EventArgs) Handles Label2.MouseEnter
        Label2.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label2_MouseLeave(sender As Object, e As EventArgs) Handles Label2.MouseLeave
        Label2.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub Label19_MouseEnter(sender As Object, e As EventArgs) Handles Label19.MouseEnter
        Label19.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label19_MouseLeave(sender As Object, e As EventArgs) Handles Label19.MouseLeave
        Label19.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub Label19_Click(sender As Object, e As EventArgs) Handles Label19.Click
        Dim OrtalamaUcretFloat As Decimal

        ' Refresh paints the wait image now, because the database calls below block the UI thread.
        BeklePanel.Visible = True
        BeklePanel.Refresh()

        ' The trimmed text must equal "Birebir" exactly; any other value takes the group branch.
        If Trim(NerdenGeldin.Text) = "Birebir" Then
            ' The lesson is matched by date, teacher code and Form1's selected hour. CDate parses
            ' with the current culture and throws on text that is not a date.
            DerslerTableAdapter.DersAdiGuncelle(Trim(ComboBox1.Text), CDate(DersTarihi.Text), Trim(OgretmenKod.Text), Form1.SeciliSaatNo)

            MuhDersOgrenciTableAdapter.DersAdiGuncelle(Trim(ComboBox1.Text), CDate(DersTarihi.Text), Trim(OgretmenKod.Text), Form1.SeciliSaatNo)

            Form1.SecilenOgrenciyiTabloyaDoldur()

            Form3.bBransi.Text = Trim(ComboBox1.Text)
            ' Looks up a saved fee for Form3's student number, teacher code and the new subject.
            ' Cells(2) is OgrenciUcreti.
            UcretHatirlaBirebirTableAdapter.EslesmeBul2(Database1DataSet.UcretHatirlaBirebir, Trim(Form3.aNumarasi.Text), Trim(Form3.bKodu.Text), Trim(ComboBox1.Text))
            If UcretHatirlaBirebirDataGridView.Rows.Count > 0 Then
                If MsgBox("          " & Trim(Form3.aAdi.Text) & " " & Trim(Form3.aSoyadi.Text) & " Adli Ogrenciniz Ile " & Trim(Form3.bAdi.Text) & " " & Trim(Form3.bSoyadi.Text) & " Adli Ogretmeniniz Arasinda Yazilacak Olan 1-1 Dersler Icin Sisteme Daha Once Asagida Verilen Ucretlendirme Hatirlanmasi Icin Kaydedilmistir." & Chr(13) & Chr(13) & "OGRENCIDEN ALINACAK UCRET: " & UcretHatirlaBirebirDataGridView.Rows(0).Cells(2).Value & " TL" & Chr(13) & Chr(13) & "          Yukarida Belirtilen Ucretlendirmeyi Kullanmak Istiyor Musunuz?", MsgBoxStyle.YesNo, "Ucretlendirme Onayi") = MsgBoxResult.Yes Then
                    OrtalamaUcretFloat = CDec(UcretHatirlaBirebirDataGridView.Rows(0).Cells(2).Value)

                    ' Splits the fee into whole units and cents. For example, 150.75 puts "150" in
                    ' TextBox4, and Kurus = CInt(15075 - 15000) = 75 becomes ComboBox4's index.
                    Form3.TextBox4.Text = Int(OrtalamaUcretFloat)

                    Dim Kurus As Integer = CInt((OrtalamaUcretFloat * 100) - (Form3.TextBox4.Text * 100))
                    Form3.ComboBox4.SelectedIndex = Int(Kurus)
                End If
            End If
        Else
            ' All three group tables are keyed by the same group code, so one rename reaches the
            ' lesson, its students and its teachers.
            GrupDersTableAdapter.DersAdiGuncelle(Trim(ComboBox1.Text), Trim(GrpDersKodu.Text))

            GrupDersOgrenciTableAdapter.DersAdiGuncelle(Trim(ComboBox1.Text), Trim(GrpDersKodu.Text))

            GrupDersOgretmenTableAdapter.DersAdiGuncelle(Trim(ComboBox1.Text), Trim(GrpDersKodu.Text))

            Form102.TabloDoldur()
            Form100.Label14.Text = Trim(ComboBox1.Text)
        End If

        BeklePanel.Visible = False

        ' The form is disposed here, only after both the database writes and the refreshes of the
        ' other forms have run.
        Me.Dispose()
    End Sub

    Private Sub Label2_Click(sender As Object, e As EventArgs) Handles Label2.Click
        Me.Dispose()
    End Sub
End Class
