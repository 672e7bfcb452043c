''' <summary>
''' Lets the user pick a teacher from a grid sorted by branch and name, and shows that teacher's 1-1
''' and group lessons for a date range. The default range is today through seven days ahead. Load
''' fills the teacher grid, whose fourth cell carries the teacher code that Listele reads. Any
''' change of either date or of the selected teacher rebuilds the lesson grid, merging both lesson
''' kinds into one date-and-hour order. The title pieces share X and Y, so a press followed by a
''' left-button drag moves the window.
''' </summary>
Public Class Form17

    '#### FORM HAREKET ETTIRMEK ICIN GEREKLI OLAN KOD BLOKU ####
    Dim NewPoint As New Point
    ''' <summary>
    ''' X and Y hold the grab offset between the cursor and the form's corner; mouse down writes
    ''' them and each drag move reads them.
    ''' </summary>
    Dim X As Integer
    Dim Y As Integer
    '### HAREKETLI FORM SONA ERDI ####

#Region "Temel Componentler"

    '#### FORMUN GIYDIRILMESI KODU ####
    Function Giydir()
        Baslik_Sol.Left = 2 : Baslik_Sol.Top = 2
        ' The middle title width follows the form width minus 145, and the right piece starts just
        ' after it, at 42 plus that width.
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
        ' Dispose closes the form and releases it together with its controls.
        Me.Dispose()
    End Sub

    '### FORM HAREKET ETTIRME KOD BLOGU ####
    Private Sub Baslik_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseDown, Baslik_Orta.MouseDown, Baslik_Sag.MouseDown
        ' Storing the screen cursor position minus the form's location keeps the grabbed point
        ' fixed under the cursor during the drag.
        X = System.Windows.Forms.Control.MousePosition.X - Me.Location.X
        Y = System.Windows.Forms.Control.MousePosition.Y - Me.Location.Y
    End Sub

    Private Sub Baslik_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseMove, Baslik_Orta.MouseMove, Baslik_Sag.MouseMove
        ' Requiring the left button means a plain hover over the title never moves the form.
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Me.NewPoint = System.Windows.Forms.Control.MousePosition
            Me.NewPoint.X -= Me.X : Me.NewPoint.Y -= Me.Y
            Me.Location = Me.NewPoint
        End If
    End Sub

    '#### FORMUN CIZILMESI ####
    Private Sub Form17_Paint(sender As Object, e As PaintEventArgs) Handles Me.Paint
        ' The two one-pixel gray outlines, the inner one inset by a pixel, form a two-pixel
        ' border.
        e.Graphics.DrawRectangle(Pens.Gray, 0, 0, Me.Width - 1, Me.Height - 1)
        e.Graphics.DrawRectangle(Pens.Gray, 1, 1, Me.Width - 3, Me.Height - 3)
    End Sub

#End Region

    Dim DerslerTableAdapter As New Database3DataSetTableAdapters.DerslerTableAdapter
    Dim GrupDersOgretmenTableAdapter As New Database3DataSetTableAdapters.GrupDersOgretmenTableAdapter
    ''' <summary>
    ''' GrupDersTableAdapter is used only to look up the room of each group lesson.
    ''' </summary>
    Dim GrupDersTableAdapter As New Database3DataSetTableAdapters.GrupDersTableAdapter
    Dim OgretmenlerTableAdapter As New Database3DataSetTableAdapters.OgretmenlerTableAdapter

    '#### FORM YUKLENIRKEN YAPILACAKLAR ####
    Private Sub Form17_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim Ogretmenler As New Database3DataSet.OgretmenlerDataTable
        Giydir()
        OgretmenlerTableAdapter.Fill(Ogretmenler)
        DataGridView1.Rows.Clear()
        ' Select with an empty filter returns all rows, ordered by branch and then by first and
        ' last name. Appending "" turns a DBNull field into an empty string before Trim.
        For Each Ogretmen As DataRow In Ogretmenler.Select("", "Bransi, Adi, Soyadi")
            ' The column order matters, because Listele reads the teacher code back from cell 3.
            DataGridView1.Rows.Add(Trim(Ogretmen("Bransi") & ""), Trim(Ogretmen("Adi") & ""), Trim(Ogretmen("Soyadi") & ""), Trim(Ogretmen("OgretmenKodu") & ""))
        Next
        DateTimePicker1.Value = Today
        DateTimePicker2.Value = Today.AddDays(7)
        ' Setting the pickers can raise ValueChanged, which calls Listele; this call builds the
        ' list even if neither value changed.
        Listele()
    End Sub

    ''' <summary>
    ''' Lists the 1-1 and group lessons of the teacher selected in DataGridView1 between the two
    ''' dates, by date and hour.
    ''' </summary>
    Function Listele()
        Dim Dersler As New Database3DataSet.DerslerDataTable
        Dim GrupDersler As New Database3DataSet.GrupDersOgretmenDataTable
        Dim GrupOgrencileri As New Database3DataSet.GrupDersDataTable
        Dim Liste As New DataTable
        DataGridView2.Rows.Clear()
        ' With no teacher selected, the lesson grid stays empty.
        If DataGridView1.CurrentRow Is Nothing Then Return 1
        Dim Kodu As String = Trim(DataGridView1.CurrentRow.Cells(3).Value)
        ' Tarih is typed Date and DersNo Integer, so the Select sort below is chronological and
        ' numeric; as strings, lesson 10 would sort before lesson 9.
        Liste.Columns.Add("Tarih", GetType(Date)) : Liste.Columns.Add("DersNo", GetType(Integer)) : Liste.Columns.Add("Saat") : Liste.Columns.Add("Ogrenci")
        Liste.Columns.Add("Ders") : Liste.Columns.Add("Konu") : Liste.Columns.Add("Derslik")
        DerslerTableAdapter.IkiTarihArasiVerilenDersler(Dersler, Kodu, DateTimePicker1.Value.Date, DateTimePicker2.Value.Date)
        For Each Ders As DataRow In Dersler.Rows
            ' Val of an empty or DBNull lesson number gives 0, which sorts first within its date.
            Liste.Rows.Add(Ders("DersTarihi"), Val(Ders("DersNo") & ""), Trim(Ders("DersSaati") & ""), Trim(Ders("OgrenciAdi") & "") & " " & Trim(Ders("OgrenciSoyadi") & ""), Trim(Ders("DersinAdi") & ""), Trim(Ders("Konu") & ""), Trim(Ders("DersinSinifi") & ""))
        Next
        GrupDersOgretmenTableAdapter.IkiTarihArasiOgretmenDersleri(GrupDersler, DateTimePicker1.Value.Date, DateTimePicker2.Value.Date, Kodu)
        For Each Ders As DataRow In GrupDersler.Rows
            ' The room of a group lesson is kept on its students' GrupDers rows.
            Dim Derslik As String = ""
            ' One lookup runs per group lesson, by its code. The room of the first matching row is
            ' used, and the room stays empty when no row matches.
            GrupDersTableAdapter.DersKodunaGoreBul(GrupOgrencileri, Trim(Ders("DersKodu") & ""))
            If GrupOgrencileri.Rows.Count > 0 Then Derslik = Trim(GrupOgrencileri.Rows(0)("derslik") & "")
            Liste.Rows.Add(Ders("Tarih"), Val(Ders("DersNo") & ""), Trim(Ders("Saat") & ""), Trim(Ders("GrupAdi") & ""), Trim(Ders("DersAdi") & ""), Trim(Ders("Konu") & ""), Derslik)
        Next
        ' The merged rows are sorted together, so a group lesson falls among the 1-1 lessons by
        ' its date and number. The date is shown in the current culture's short format.
        For Each Satir As DataRow In Liste.Select("", "Tarih, DersNo")
            DataGridView2.Rows.Add(CDate(Satir("Tarih")).ToShortDateString, Satir("Saat"), Satir("Ogrenci"), Satir("Ders"), Satir("Konu"), Satir("Derslik"))
        Next
        Return 1
    End Function

    ''' <summary>
    ''' Selecting another teacher or changing a date reruns every query for the current row.
    ''' </summary>
    Private Sub Secim_Changed(sender As Object, e As EventArgs) Handles DateTimePicker1.ValueChanged, DateTimePicker2.ValueChanged, DataGridView1.SelectionChanged
        Listele()
    End Sub
End Class
