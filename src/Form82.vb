''' <summary>
''' Records a 1-1 lesson report for a chosen student and teacher in a borderless window that can be
''' dragged by its title. On load it fills two unbound grids from the student and teacher tables,
''' sorted by class or branch and then by name, and leaves neither grid with a current row. The save
''' button reads the current row of each grid, the four text boxes and the date picker, and inserts
''' one DanismanRapor row. The three adapters are created with New in this class.
''' </summary>
Public Class Form82

    '#### FORM HAREKET ETTIRMEK ICIN GEREKLI OLAN KOD BLOKU ####
    Dim NewPoint As New Point
    ''' <summary>
    ''' Together with X, holds the cursor's offset from the form origin, captured when the mouse is
    ''' pressed on the title.
    ''' </summary>
    Dim X As Integer
    Dim Y As Integer
    '### HAREKETLI FORM SONA ERDI ####

#Region "Temel Componentler"

    '#### FORMUN GIYDIRILMESI KODU ####
    Function Giydir()
        ' Same layout arithmetic as the other skinned windows. For a 600-wide form, the middle
        ' title piece is 455 wide and the close button sits at x 560.
        Baslik_Sol.Left = 2 : Baslik_Sol.Top = 2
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
        Me.Dispose()
    End Sub

    '### FORM HAREKET ETTIRME KOD BLOGU ####
    Private Sub Baslik_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseDown, Baslik_Orta.MouseDown, Baslik_Sag.MouseDown
        X = System.Windows.Forms.Control.MousePosition.X - Me.Location.X
        Y = System.Windows.Forms.Control.MousePosition.Y - Me.Location.Y
    End Sub

    Private Sub Baslik_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseMove, Baslik_Orta.MouseMove, Baslik_Sag.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' The form goes to the cursor minus the stored offset while the left button is held.
            Me.NewPoint = System.Windows.Forms.Control.MousePosition
            Me.NewPoint.X -= Me.X : Me.NewPoint.Y -= Me.Y
            Me.Location = Me.NewPoint
        End If
    End Sub

    '#### FORMUN CIZILMESI ####
    Private Sub Form82_Paint(sender As Object, e As PaintEventArgs) Handles Me.Paint
        ' Two gray rectangles, inset by 0 and 1 pixel, form a 2-pixel border.
        e.Graphics.DrawRectangle(Pens.Gray, 0, 0, Me.Width - 1, Me.Height - 1)
        e.Graphics.DrawRectangle(Pens.Gray, 1, 1, Me.Width - 3, Me.Height - 3)
    End Sub

#End Region

    Dim OgrencilerTableAdapter As New Database3DataSetTableAdapters.OgrencilerTableAdapter
    Dim OgretmenlerTableAdapter As New Database3DataSetTableAdapters.OgretmenlerTableAdapter
    Dim DanismanRaporTableAdapter As New Database3DataSetTableAdapters.DanismanRaporTableAdapter

    '#### FORM YUKLENIRKEN YAPILACAKLAR ####
    Private Sub Form82_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Local tables, used only to fill the grids during load.
        Dim Ogrenciler As New Database3DataSet.OgrencilerDataTable
        Dim Ogretmenler As New Database3DataSet.OgretmenlerDataTable
        Giydir()
        OgrencilerTableAdapter.Fill(Ogrenciler)
        OgretmenlerTableAdapter.Fill(Ogretmenler)
        DataGridView1.Rows.Clear()
        ' An empty filter returns every row, sorted by the given columns. Appending "" turns
        ' DBNull into an empty string before Trim.
        For Each Ogrenci As DataRow In Ogrenciler.Select("", "Sinifi, Adi, Soyadi")
            ' Grid columns are class, name, surname and number. The save handler reads them by
            ' these indexes.
            DataGridView1.Rows.Add(Trim(Ogrenci("Sinifi") & ""), Trim(Ogrenci("Adi") & ""), Trim(Ogrenci("Soyadi") & ""), Trim(Ogrenci("OgrenciNo") & ""))
        Next
        DataGridView2.Rows.Clear()
        For Each Ogretmen As DataRow In Ogretmenler.Select("", "Bransi, Adi, Soyadi")
            DataGridView2.Rows.Add(Trim(Ogretmen("Bransi") & ""), Trim(Ogretmen("Adi") & ""), Trim(Ogretmen("Soyadi") & ""), Trim(Ogretmen("OgretmenKodu") & ""))
        Next
        ' With no current cell there is no current row, so the save handler refuses until the user
        ' picks both a student and a teacher.
        DataGridView1.CurrentCell = Nothing
        DataGridView2.CurrentCell = Nothing
        DateTimePicker1.Value = Today
    End Sub

    '########## BUTON ISLEMLERI ##########
    Private Sub Label8_MouseEnter(sender As Object, e As EventArgs) Handles Label8.MouseEnter
        ' Hover highlight for the label that acts as the save button.
        Label8.BackColor = Color.FromArgb(193, 208, 227)
    End Sub
    Private Sub Label8_MouseLeave(sender As Object, e As EventArgs) Handles Label8.MouseLeave
        Label8.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    ''' <summary>
    ''' Saves the 1-1 lesson report of the selected student and teacher to DanismanRapor.
    ''' </summary>
    Private Sub Label8_Click(sender As Object, e As EventArgs) Handles Label8.Click
        ' Or evaluates both sides. A missing current row in either grid stops the save.
        If DataGridView1.CurrentRow Is Nothing Or DataGridView2.CurrentRow Is Nothing Then
            MsgBox("Lutfen Rapor Yazilacak Ogrenciyi ve Ogretmeni Seciniz.", MsgBoxStyle.OkOnly, "Secim Yapilmadi")
            Exit Sub
        End If
        Dim Ogrenci As DataGridViewRow = DataGridView1.CurrentRow
        Dim Ogretmen As DataGridViewRow = DataGridView2.CurrentRow
        ' Arguments are student number, name, surname and class, then teacher code, name, surname
        ' and branch, then TextBox3, TextBox4, TextBox1 and TextBox2 trimmed, and the picked date
        ' without its time.
        DanismanRaporTableAdapter.Insert(Ogrenci.Cells(3).Value, Ogrenci.Cells(1).Value, Ogrenci.Cells(2).Value, Ogrenci.Cells(0).Value, Ogretmen.Cells(3).Value, Ogretmen.Cells(1).Value, Ogretmen.Cells(2).Value, Ogretmen.Cells(0).Value, Trim(TextBox3.Text), Trim(TextBox4.Text), Trim(TextBox1.Text), Trim(TextBox2.Text), DateTimePicker1.Value.Date)
        MsgBox("1-1 Ders Raporu Kaydedildi.", MsgBoxStyle.OkOnly, "Kayit Islemi Basarili")
        ' Only the text boxes are cleared. Both selections and the date stay, so another report
        ' for the same pair can be typed at once.
        TextBox1.Text = "" : TextBox2.Text = "" : TextBox3.Text = "" : TextBox4.Text = ""
    End Sub
End Class
