''' <summary>
''' Lets the user tick students in a grid sorted by class and name, and builds a lesson list for the
''' ticked students between two dates, which Form24 prints. Load fills the student grid with
''' unticked rows, sets the dates to today through seven days ahead and builds no lesson list.
''' Label3 rebuilds the list for viewing, and Label4 rebuilds it and then opens Form24, or warns
''' when nothing is found. The list therefore reflects the ticks and dates only as of those clicks.
''' The title pieces share X and Y, so a press followed by a left-button drag moves the window.
''' </summary>
Public Class Form23

    '#### FORM HAREKET ETTIRMEK ICIN GEREKLI OLAN KOD BLOKU ####
    Dim NewPoint As New Point
    ''' <summary>
    ''' X and Y store the grab offset from the form's corner, set on mouse down and subtracted on
    ''' each drag move.
    ''' </summary>
    Dim X As Integer
    Dim Y As Integer
    '### HAREKETLI FORM SONA ERDI ####

#Region "Temel Componentler"

    '#### FORMUN GIYDIRILMESI KODU ####
    Function Giydir()
        Baslik_Sol.Left = 2 : Baslik_Sol.Top = 2
        ' The middle title width tracks the form width minus 145, and the right piece is placed
        ' right after it.
        Baslik_Orta.Left = 42 : Baslik_Orta.Top = 2 : Baslik_Orta.Width = Me.Width - 145
        Baslik_Sag.Left = Baslik_Orta.Width + 42 : Baslik_Sag.Top = 2
        Kapat.Top = 6 : Kapat.Left = Me.Width - 40
        Zaman.Parent = Alt_Sol : Zaman.Top = 4 : Zaman.Left = 1 : Zaman.Text = Today.Date.ToLongDateString
        Basligimiz.Parent = Baslik_Orta : Basligimiz.Left = 3 : Basligimiz.Top = 3 : Alt_Sol.Top = Me.Height - 25 : Alt_Sol.Left = 2
        Return 1
    End Function

    '#### KAPATMA BUTONUNUN GIYDIRILMESI ####
    Private Sub Kapat_MouseEnter(sender As Object, e As EventArgs) Handles Kapat.MouseEnter
        Kapat.Image = My.Resources.PencereButonKapatAktif2
    End Sub

    Private Sub Kapat_MouseLeave(sender As Object, e As EventArgs) Handles Kapat.MouseLeave
        Kapat.Image = My.Resources.PencereButonKapatPasif
    End Sub

    '### FORMU KAPATMA KODU ####
    Private Sub Kapat_Click(sender As Object, e As EventArgs) Handles Kapat.Click
        ' Dispose closes the form and frees its controls.
        Me.Dispose()
    End Sub

    '### FORM HAREKET ETTIRME KOD BLOGU ####
    Private Sub Baslik_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseDown, Baslik_Orta.MouseDown, Baslik_Sag.MouseDown
        ' Subtracting the form location from the screen cursor position gives the grabbed point
        ' inside the form.
        X = System.Windows.Forms.Control.MousePosition.X - Me.Location.X
        Y = System.Windows.Forms.Control.MousePosition.Y - Me.Location.Y
    End Sub

    Private Sub Baslik_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseMove, Baslik_Orta.MouseMove, Baslik_Sag.MouseMove
        ' Only a left-button drag moves the form, so the grabbed point stays under the cursor.
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Me.NewPoint = System.Windows.Forms.Control.MousePosition
            Me.NewPoint.X -= Me.X : Me.NewPoint.Y -= Me.Y
            Me.Location = Me.NewPoint
        End If
    End Sub

    '#### FORMUN CIZILMESI ####
    Private Sub Form23_Paint(sender As Object, e As PaintEventArgs) Handles Me.Paint
        ' The outer outline ends on the last pixel, and the inner one, one pixel in, thickens the
        ' border to two pixels.
        e.Graphics.DrawRectangle(Pens.Gray, 0, 0, Me.Width - 1, Me.Height - 1)
        e.Graphics.DrawRectangle(Pens.Gray, 1, 1, Me.Width - 3, Me.Height - 3)
    End Sub

#End Region

    Dim DerslerTableAdapter As New Database3DataSetTableAdapters.DerslerTableAdapter
    Dim GrupDersTableAdapter As New Database3DataSetTableAdapters.GrupDersTableAdapter
    Dim OgrencilerTableAdapter As New Database3DataSetTableAdapters.OgrencilerTableAdapter
    ''' <summary>
    ''' These are the colors of a ticked row: SecAnaRenk on the check cell and SecAltRenk on the
    ''' other cells.
    ''' </summary>
    Dim SecAnaRenk As Color = Color.FromArgb(28, 113, 170)
    Dim SecAltRenk As Color = Color.FromArgb(140, 198, 236)

    '#### FORM YUKLENIRKEN YAPILACAKLAR ####
    Private Sub Form23_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim Ogrenciler As New Database3DataSet.OgrencilerDataTable
        BilgilerTableAdapter.Fill(Database2DataSet.Bilgiler)
        ' Mono adds the rows of this hidden grid during the Fill without their values; binding it again reads them.
        BilgilerDataGridView.DataSource = Nothing : BilgilerDataGridView.DataSource = BilgilerBindingSource
        OgrencilerTableAdapter.Fill(Ogrenciler)
        Giydir()
        ' Label7 holds "Rap" when the reports menu opened the list.
        DataGridView1.Rows.Clear()
        For Each Ogrenci As DataRow In Ogrenciler.Select("", "Sinifi, Adi, Soyadi")
            ' False starts every row unticked. Cells 1 to 4 hold the class, first name, last name
            ' and number, which Listele reads back.
            DataGridView1.Rows.Add(False, Trim(Ogrenci("Sinifi") & ""), Trim(Ogrenci("Adi") & ""), Trim(Ogrenci("Soyadi") & ""), Trim(Ogrenci("OgrenciNo") & ""))
        Next
        DateTimePicker1.Value = Today
        ' The default range is today through seven days later; nothing in this file reacts to
        ' changing it until a label is clicked.
        DateTimePicker2.Value = Today.AddDays(7)
        RadioButton1.Checked = True
    End Sub

    ''' <summary>
    ''' A click on a student row ticks or unticks it; the grid is read-only, so the handler flips
    ''' the check cell itself, as on the Veli Raporu screen.
    ''' </summary>
    Private Sub DataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
        ' RowIndex -1 is the header row, and header clicks change nothing.
        If e.RowIndex < 0 Then Exit Sub
        If DataGridView1.CurrentRow Is Nothing Then Exit Sub
        ' A cell still holding Nothing does not equal True, so it counts as unticked.
        Dim Secili As Boolean = (DataGridView1.CurrentRow.Cells(0).Value = True)
        DataGridView1.CurrentRow.Cells(0).Value = Not Secili
        For i = 0 To DataGridView1.Columns.Count - 1
            ' Unticking resets each cell to Color.Empty, which falls back to the grid's default
            ' style; ticking colors cell 0 darker than the rest.
            DataGridView1.CurrentRow.Cells(i).Style.BackColor = IIf(Secili, Color.Empty, IIf(i = 0, SecAnaRenk, SecAltRenk))
        Next
    End Sub

    ''' <summary>
    ''' Fills DataGridView2 with the 1-1 and group lessons of the ticked students between the two
    ''' dates, one block per student in date and hour order. Cell 9 of every row holds the size of
    ''' its student's block, which Form24 uses to end a student and to fit the next one on the page.
    ''' </summary>
    Function Listele()
        Dim Dersler As New Database3DataSet.DerslerDataTable
        Dim GrupDersler As New Database3DataSet.GrupDersDataTable
        DataGridView2.Rows.Clear()
        ' Students are processed in the grid's current row order, and each ticked one adds one
        ' block.
        For Each Ogrenci As DataGridViewRow In DataGridView1.Rows
            If Ogrenci.Cells(0).Value = True Then
                Dim OgrNo As String = Trim(Ogrenci.Cells(4).Value)
                Dim AdiSoyadi As String = Trim(Ogrenci.Cells(2).Value) & " " & Trim(Ogrenci.Cells(3).Value)
                ' A fresh table per student keeps each student's merge and sort separate and makes
                ' Rows.Count that student's block size.
                Dim Liste As New DataTable
                Liste.Columns.Add("Tarih", GetType(Date)) : Liste.Columns.Add("Ders") : Liste.Columns.Add("Ogretmen") : Liste.Columns.Add("DersNo", GetType(Integer))
                Liste.Columns.Add("Saat") : Liste.Columns.Add("Konu") : Liste.Columns.Add("Derslik")
                ' Both queries take the student number from cell 4 and the picked dates without
                ' time.
                DerslerTableAdapter.IkiTarihArasiOgrenciDersleri(Dersler, OgrNo, DateTimePicker1.Value.Date, DateTimePicker2.Value.Date)
                For Each Ders As DataRow In Dersler.Rows
                    Liste.Rows.Add(Ders("DersTarihi"), Trim(Ders("DersinAdi") & ""), Trim(Ders("OgretmenAdi") & "") & " " & Trim(Ders("OgretmenSoyadi") & ""), Val(Ders("DersNo") & ""), Trim(Ders("DersSaati") & ""), Trim(Ders("Konu") & ""), Trim(Ders("DersinSinifi") & ""))
                Next
                GrupDersTableAdapter.IkiTarihArasiOgrenciDersleri(GrupDersler, DateTimePicker1.Value.Date, DateTimePicker2.Value.Date, OgrNo)
                For Each Ders As DataRow In GrupDersler.Rows
                    Liste.Rows.Add(Ders("Tarih"), Trim(Ders("DersAdi") & ""), Trim(Ders("OgretmenAdi") & "") & " " & Trim(Ders("OgretmenSoyadi") & ""), Val(Ders("DersNo") & ""), Trim(Ders("Saat") & ""), Trim(Ders("Konu") & ""), Trim(Ders("derslik") & ""))
                Next
                ' The typed Tarih and DersNo columns order the block by date and then by lesson
                ' number.
                For Each Satir As DataRow In Liste.Select("", "Tarih, DersNo")
                    ' Every row of a block carries the same count; for example, 3 private and 2
                    ' group lessons give five rows, each holding 5 in cell 9. The class comes from
                    ' cell 1 of the student grid.
                    DataGridView2.Rows.Add(CDate(Satir("Tarih")).ToShortDateString, Satir("Ders"), Satir("Ogretmen"), OgrNo, Satir("Saat"), AdiSoyadi, Trim(Ogrenci.Cells(1).Value), Satir("Konu"), Satir("Derslik"), Liste.Rows.Count)
                Next
            End If
        Next
        Return 1
    End Function

    '########## BUTON ISLEMLERI ##########
    Private Sub Dugme_MouseEnter(sender As Object, e As EventArgs) Handles Label3.MouseEnter, Label4.MouseEnter
        ' sender is late bound, so whichever label is hovered, Label3 or Label4, changes its own
        ' color.
        sender.BackColor = Color.FromArgb(193, 208, 227)
    End Sub
    Private Sub Dugme_MouseLeave(sender As Object, e As EventArgs) Handles Label3.MouseLeave, Label4.MouseLeave
        sender.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub Label3_Click(sender As Object, e As EventArgs) Handles Label3.Click
        ' Shows the list for the current ticks and dates without printing.
        Listele()
    End Sub

    Private Sub Label4_Click(sender As Object, e As EventArgs) Handles Label4.Click
        ' Rebuilding first makes the print use the current ticks and dates.
        Listele()
        ' With no rows, the user is told and Form24 is not opened.
        If DataGridView2.Rows.Count = 0 Then
            MsgBox("Secilen Ogrencilerin Bu Tarihler Arasinda Dersi Bulunmamaktadir.", MsgBoxStyle.OkOnly, "Ders Bulunamadi")
            Exit Sub
        End If
        ' Both Form24 values are reset before each ShowDialog, so an opening does not start from
        ' values left by the previous one.
        Form24.SiraTut = 0
        Form24.SayfaNo = 1
        Form24.ShowDialog()
    End Sub
End Class
