''' <summary>
''' Shows a list of students and, for the student selected there, their 1-1 lesson reports, which
''' can be edited or deleted. Choosing a student runs RaporlariListele, which fills Raporlar and
''' DataGridView2 in the same row order. Clicking a report copies its values into the editors.
''' Updating or deleting a report finds the database row by the old values held in Raporlar, then
''' reloads the list. The form also draws its own title bar, which can be dragged, and its own
''' border.
''' </summary>
Public Class Form51

    '#### FORM HAREKET ETTIRMEK ICIN GEREKLI OLAN KOD BLOKU ####
    Dim NewPoint As New Point
    ''' <summary>
    ''' X and Y hold the cursor's offset from the form's top-left corner, set on mouse-down and
    ''' subtracted while dragging.
    ''' </summary>
    Dim X As Integer
    Dim Y As Integer
    '### HAREKETLI FORM SONA ERDI ####

#Region "Temel Componentler"

    '#### FORMUN GIYDIRILMESI KODU ####
    Function Giydir()
        Baslik_Sol.Left = 2 : Baslik_Sol.Top = 2
        ' The middle strip stretches with the form, and the right piece starts where it ends.
        ' Example: a form 600 wide gives a strip 455 wide and puts the right piece at 497.
        Baslik_Orta.Left = 42 : Baslik_Orta.Top = 2 : Baslik_Orta.Width = Me.Width - 145
        Baslik_Sag.Left = Baslik_Orta.Width + 42 : Baslik_Sag.Top = 2
        Kapat.Top = 6 : Kapat.Left = Me.Width - 40
        Zaman.Parent = Alt_Sol : Zaman.Top = 4 : Zaman.Left = 1 : Zaman.Text = Today.Date.ToLongDateString
        ' Alt_Sol sits 25 pixels above the form's bottom edge.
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
        ' Example: the cursor at (530, 210) over a form at (500, 200) stores an offset of (30,
        ' 10).
        X = System.Windows.Forms.Control.MousePosition.X - Me.Location.X
        Y = System.Windows.Forms.Control.MousePosition.Y - Me.Location.Y
    End Sub

    Private Sub Baslik_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseMove, Baslik_Orta.MouseMove, Baslik_Sag.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Me.NewPoint = System.Windows.Forms.Control.MousePosition
            ' Subtracting the offset keeps the grabbed point under the cursor. Example: offset
            ' (30, 10) with the cursor at (600, 300) moves the form to (570, 290).
            Me.NewPoint.X -= Me.X : Me.NewPoint.Y -= Me.Y
            Me.Location = Me.NewPoint
        End If
    End Sub

    '#### FORMUN CIZILMESI ####
    Private Sub Form51_Paint(sender As Object, e As PaintEventArgs) Handles Me.Paint
        ' DrawRectangle includes the right and bottom edge pixels, hence the -1 and -3. Two nested
        ' rectangles give a border 2 pixels wide.
        e.Graphics.DrawRectangle(Pens.Gray, 0, 0, Me.Width - 1, Me.Height - 1)
        e.Graphics.DrawRectangle(Pens.Gray, 1, 1, Me.Width - 3, Me.Height - 3)
    End Sub

#End Region

    Dim OgrencilerTableAdapter As New Database3DataSetTableAdapters.OgrencilerTableAdapter
    Dim DanismanRaporTableAdapter As New Database3DataSetTableAdapters.DanismanRaporTableAdapter
    ''' <summary>
    ''' Raporlar is shared. RaporlariListele fills it, and the click, update and delete handlers
    ''' read it by the row index of DataGridView2.
    ''' </summary>
    Dim Raporlar As New Database3DataSet.DanismanRaporDataTable

    '#### FORM YUKLENIRKEN YAPILACAKLAR ####
    Private Sub Form51_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim Ogrenciler As New Database3DataSet.OgrencilerDataTable
        Giydir()
        OgrencilerTableAdapter.Fill(Ogrenciler)
        DataGridView1.Rows.Clear()
        ' An empty filter takes every row, sorted by class, then name, then surname.
        For Each Ogrenci As DataRow In Ogrenciler.Select("", "Sinifi, Adi, Soyadi")
            ' Appending "" turns DBNull into an empty string before Trim. The fourth column holds
            ' OgrenciNo, which RaporlariListele reads back as Cells(3).
            DataGridView1.Rows.Add(Trim(Ogrenci("Sinifi") & ""), Trim(Ogrenci("Adi") & ""), Trim(Ogrenci("Soyadi") & ""), Trim(Ogrenci("OgrenciNo") & ""))
        Next
        RaporlariListele()
    End Sub

    ''' <summary>
    ''' Lists the 1-1 lesson reports of the student selected in DataGridView1. The row index of
    ''' DataGridView2 is the row of Raporlar, whose values are the keys of the update and the delete.
    ''' </summary>
    Function RaporlariListele()
        DataGridView2.Rows.Clear()
        Raporlar.Clear()
        ' Raporlar is already cleared here, so with no student selected both the grid and the
        ' table stay empty.
        If DataGridView1.CurrentRow Is Nothing Then Return 1
        DanismanRaporTableAdapter.OgrNumarayaGoreBul(Raporlar, Trim(DataGridView1.CurrentRow.Cells(3).Value))
        For Each Rapor As DataRow In Raporlar.Rows
            ' Only the first 10 characters of the date text are shown.
            DataGridView2.Rows.Add(Microsoft.VisualBasic.Left(Rapor("Tarihi") & "", 10), Trim(Rapor("BaslangicSaat") & "") & " - " & Trim(Rapor("BitisSaat") & ""), Trim(Rapor("OgretmenAdi") & "") & " " & Trim(Rapor("OgretmenSoyadi") & ""), Trim(Rapor("Bransi") & ""), Trim(Rapor("KonuDusunce") & ""), Trim(Rapor("Odev") & ""))
        Next
        ' Clearing the current cell leaves no report selected, so update and delete ask for a
        ' selection until a row is clicked. The editors are emptied for the same reason.
        DataGridView2.CurrentCell = Nothing
        TextBox1.Text = "" : TextBox2.Text = "" : TextBox3.Text = "" : TextBox4.Text = ""
        Return 1
    End Function

    Private Sub DataGridView1_SelectionChanged(sender As Object, e As EventArgs) Handles DataGridView1.SelectionChanged
        RaporlariListele()
    End Sub

    Private Sub DataGridView2_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView2.CellClick
        ' A click on the column header gives RowIndex -1.
        If e.RowIndex < 0 Then Exit Sub
        Dim Rapor As DataRow = Raporlar.Rows(e.RowIndex)
        DateTimePicker1.Value = Rapor("Tarihi")
        TextBox1.Text = Trim(Rapor("BaslangicSaat") & "")
        TextBox2.Text = Trim(Rapor("BitisSaat") & "")
        TextBox3.Text = Trim(Rapor("KonuDusunce") & "")
        TextBox4.Text = Trim(Rapor("Odev") & "")
    End Sub

    '########## BUTON ISLEMLERI ##########
    Private Sub Dugme_MouseEnter(sender As Object, e As EventArgs) Handles Label8.MouseEnter, Label9.MouseEnter
        ' sender is an Object, so BackColor is resolved late-bound. This lets both labels share
        ' the hover colours.
        sender.BackColor = Color.FromArgb(193, 208, 227)
    End Sub
    Private Sub Dugme_MouseLeave(sender As Object, e As EventArgs) Handles Label8.MouseLeave, Label9.MouseLeave
        sender.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    ''' <summary>
    ''' Writes the edited values over the selected report.
    ''' </summary>
    Private Sub Label8_Click(sender As Object, e As EventArgs) Handles Label8.Click
        If DataGridView2.CurrentRow Is Nothing Then
            MsgBox("Lutfen Guncellenecek Raporu Seciniz.", MsgBoxStyle.OkOnly, "Secim Yapilmadi")
            Exit Sub
        End If
        Dim Rapor As DataRow = Raporlar.Rows(DataGridView2.CurrentRow.Index)
        ' The new values come first. Then come the student number, the teacher number and the old
        ' topic, homework, start, end and date from Raporlar, which identify the row to change.
        DanismanRaporTableAdapter.RaporGuncelle(Trim(TextBox3.Text), Trim(TextBox4.Text), Trim(TextBox1.Text), Trim(TextBox2.Text), DateTimePicker1.Value.Date, Rapor("OgrenciNumara"), Rapor("OgretmenNumara"), Rapor("KonuDusunce"), Rapor("Odev"), Rapor("BaslangicSaat"), Rapor("BitisSaat"), Rapor("Tarihi"))
        MsgBox("1-1 Ders Raporu Guncellendi.", MsgBoxStyle.OkOnly, "Guncelleme Basarili")
        RaporlariListele()
    End Sub

    ''' <summary>
    ''' Deletes the selected report after a confirmation.
    ''' </summary>
    Private Sub Label9_Click(sender As Object, e As EventArgs) Handles Label9.Click
        If DataGridView2.CurrentRow Is Nothing Then
            MsgBox("Lutfen Silinecek Raporu Seciniz.", MsgBoxStyle.OkOnly, "Secim Yapilmadi")
            Exit Sub
        End If
        ' Only an answer of No cancels the delete.
        If MsgBox("Secilen Rapor Silinecek. Emin Misiniz?", vbYesNo, "Uyari!") = vbNo Then Exit Sub
        Dim Rapor As DataRow = Raporlar.Rows(DataGridView2.CurrentRow.Index)
        DanismanRaporTableAdapter.RaporSil(Rapor("OgrenciNumara"), Rapor("OgretmenNumara"), Rapor("KonuDusunce"), Rapor("Odev"), Rapor("BaslangicSaat"), Rapor("BitisSaat"), Rapor("Tarihi"))
        RaporlariListele()
    End Sub
End Class
