''' <summary>
''' Shows which lessons were missed in a date range. Listele asks the Dersler and GrupDers table
''' adapters for rows whose attendance value is "GELMEDI" between the two pickers' dates. It copies
''' both results into one temporary DataTable with shared columns, sorts that table by date, DersNo
''' and student name, and fills DataGridView1 and the count label from it. Changing either picker
''' reruns Listele. The rest draws and moves the borderless window: Giydir places the title bar and
''' footer, the title strips drag the form, and Kapat disposes it.
''' </summary>
Public Class Form87

    '#### FORM HAREKET ETTIRMEK ICIN GEREKLI OLAN KOD BLOKU ####
    Dim NewPoint As New Point
    Dim X As Integer
    Dim Y As Integer
    '### HAREKETLI FORM SONA ERDI ####

#Region "Temel Componentler"

    '#### FORMUN GIYDIRILMESI KODU ####
    Function Giydir()
        ' Widths follow Me.Width at call time, so a later resize is not followed; for example, a
        ' 600-pixel form gives a 455-pixel middle strip and puts the close button at 560.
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
        ' Records the cursor's offset from the form's corner; Baslik_MouseMove subtracts it again
        ' so the form follows the cursor without jumping.
        X = System.Windows.Forms.Control.MousePosition.X - Me.Location.X
        Y = System.Windows.Forms.Control.MousePosition.Y - Me.Location.Y
    End Sub

    Private Sub Baslik_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseMove, Baslik_Orta.MouseMove, Baslik_Sag.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Me.NewPoint = System.Windows.Forms.Control.MousePosition
            Me.NewPoint.X -= Me.X : Me.NewPoint.Y -= Me.Y
            Me.Location = Me.NewPoint
        End If
    End Sub

    '#### FORMUN CIZILMESI ####
    Private Sub Form87_Paint(sender As Object, e As PaintEventArgs) Handles Me.Paint
        ' DrawRectangle covers one pixel more than the width it is given, hence Width - 1; the
        ' second, inner rectangle makes the gray border two pixels thick.
        e.Graphics.DrawRectangle(Pens.Gray, 0, 0, Me.Width - 1, Me.Height - 1)
        e.Graphics.DrawRectangle(Pens.Gray, 1, 1, Me.Width - 3, Me.Height - 3)
    End Sub

#End Region

    ''' <summary>
    ''' The form creates these adapters itself, and Listele reuses them on every refresh.
    ''' </summary>
    Dim DerslerTableAdapter As New Database3DataSetTableAdapters.DerslerTableAdapter
    Dim GrupDersTableAdapter As New Database3DataSetTableAdapters.GrupDersTableAdapter

    '#### FORM YUKLENIRKEN YAPILACAKLAR ####
    Private Sub Form87_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Giydir()
        ' Each assignment here raises ValueChanged, which runs Listele with no visibility check,
        ' so the list can be built before the explicit call below.
        DateTimePicker1.Value = DateSerial(Today.Year, Today.Month, 1)
        DateTimePicker2.Value = Today
        Listele()
    End Sub

    ''' <summary>
    ''' Lists the 1-1 and group lessons marked "GELMEDI" between the two dates, by date and hour.
    ''' </summary>
    Function Listele()
        ' New tables are made on every call, so rows from an earlier range never carry over.
        Dim Dersler As New Database3DataSet.DerslerDataTable
        Dim GrupDersler As New Database3DataSet.GrupDersDataTable
        Dim Liste As New DataTable
        ' Tarih is typed Date and DersNo Integer, so the sort below orders them chronologically
        ' and numerically; as text, lesson 10 would come before 9.
        Liste.Columns.Add("Tarih", GetType(Date)) : Liste.Columns.Add("DersNo", GetType(Integer)) : Liste.Columns.Add("Saat") : Liste.Columns.Add("OgrenciNo") : Liste.Columns.Add("Ogrenci")
        Liste.Columns.Add("Ogretmen") : Liste.Columns.Add("Ders") : Liste.Columns.Add("Turu")
        DerslerTableAdapter.IkiTarihArasiYoklama(Dersler, "GELMEDI", DateTimePicker1.Value.Date, DateTimePicker2.Value.Date)
        For Each Ders As DataRow In Dersler.Rows
            ' Appending "" turns a database null into an empty string, so Val gives 0 and Trim
            ' gives "" instead of failing; first and last names are joined with one space.
            Liste.Rows.Add(Ders("DersTarihi"), Val(Ders("DersNo") & ""), Trim(Ders("DersSaati") & ""), Trim(Ders("OgrenciNo") & ""), Trim(Ders("OgrenciAdi") & "") & " " & Trim(Ders("OgrenciSoyadi") & ""), Trim(Ders("OgretmenAdi") & "") & " " & Trim(Ders("OgretmenSoyadi") & ""), Trim(Ders("DersinAdi") & ""), "1-1")
        Next
        GrupDersTableAdapter.IkiTarihArasiYoklama(GrupDersler, "GELMEDI", DateTimePicker1.Value.Date, DateTimePicker2.Value.Date)
        For Each Ders As DataRow In GrupDersler.Rows
            ' Group rows come from differently named columns (Tarih, Saat, DersAdi), and their
            ' type is "Grup (" plus the group name, against "1-1" for single lessons.
            Liste.Rows.Add(Ders("Tarih"), Val(Ders("DersNo") & ""), Trim(Ders("Saat") & ""), Trim(Ders("OgrenciNo") & ""), Trim(Ders("OgrenciAdi") & "") & " " & Trim(Ders("OgrenciSoyadi") & ""), Trim(Ders("OgretmenAdi") & "") & " " & Trim(Ders("OgretmenSoyadi") & ""), Trim(Ders("DersAdi") & ""), "Grup (" & Trim(Ders("GrupAdi") & "") & ")")
        Next
        DataGridView1.Rows.Clear()
        ' DersNo is used only for sorting; the grid shows the short date and the text columns.
        For Each Satir As DataRow In Liste.Select("", "Tarih, DersNo, Ogrenci")
            DataGridView1.Rows.Add(CDate(Satir("Tarih")).ToShortDateString, Satir("Saat"), Satir("OgrenciNo"), Satir("Ogrenci"), Satir("Ogretmen"), Satir("Ders"), Satir("Turu"))
        Next
        ' The count covers all merged rows, single and group alike.
        Label3.Text = "Gelinmeyen Ders Sayisi : " & Liste.Rows.Count
        Return 1
    End Function

    Private Sub DateTimePicker_ValueChanged(sender As Object, e As EventArgs) Handles DateTimePicker1.ValueChanged, DateTimePicker2.ValueChanged
        Listele()
    End Sub
End Class
