''' <summary>
''' Builds a list of all 1-1 and group lessons of every teacher between two dates and opens Form20
''' from a button label. The default range is the current month up to today. Load fills the Bilgiler
''' data, lays out the title, sets the dates and builds the list, and each date change rebuilds it.
''' Listele gathers both lesson kinds into one typed table, keeps one row per group lesson code and
''' writes the sorted result to the grid. The title pieces share X and Y, so a press followed by a
''' left-button drag moves the window.
''' </summary>
Public Class Form19

    '#### FORM HAREKET ETTIRMEK ICIN GEREKLI OLAN KOD BLOKU ####
    Dim NewPoint As New Point
    ''' <summary>
    ''' X and Y hold the offset from the form's corner to the point pressed on the title, and each
    ''' drag move reuses it.
    ''' </summary>
    Dim X As Integer
    Dim Y As Integer
    '### HAREKETLI FORM SONA ERDI ####

#Region "Temel Componentler"

    '#### FORMUN GIYDIRILMESI KODU ####
    Function Giydir()
        Baslik_Sol.Left = 2 : Baslik_Sol.Top = 2
        ' The middle title piece is the form width minus 145, and the right piece follows it at 42
        ' plus that width.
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
        ' Dispose closes the form and frees it together with its controls.
        Me.Dispose()
    End Sub

    '### FORM HAREKET ETTIRME KOD BLOGU ####
    Private Sub Baslik_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseDown, Baslik_Orta.MouseDown, Baslik_Sag.MouseDown
        ' For example, with the form at (0,0), a press at (50,8) stores X=50 and Y=8, so later
        ' moves keep that point under the cursor.
        X = System.Windows.Forms.Control.MousePosition.X - Me.Location.X
        Y = System.Windows.Forms.Control.MousePosition.Y - Me.Location.Y
    End Sub

    Private Sub Baslik_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseMove, Baslik_Orta.MouseMove, Baslik_Sag.MouseMove
        ' Only a held left button moves the form; for instance, the cursor at (250,108) then puts
        ' it at (200,100).
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Me.NewPoint = System.Windows.Forms.Control.MousePosition
            Me.NewPoint.X -= Me.X : Me.NewPoint.Y -= Me.Y
            Me.Location = Me.NewPoint
        End If
    End Sub

    '#### FORMUN CIZILMESI ####
    Private Sub Form19_Paint(sender As Object, e As PaintEventArgs) Handles Me.Paint
        ' The Width-1 and Height-1 sizes end the outer outline on the last pixel, and the inner
        ' outline sits one pixel inside it.
        e.Graphics.DrawRectangle(Pens.Gray, 0, 0, Me.Width - 1, Me.Height - 1)
        e.Graphics.DrawRectangle(Pens.Gray, 1, 1, Me.Width - 3, Me.Height - 3)
    End Sub

#End Region

    Dim DerslerTableAdapter As New Database3DataSetTableAdapters.DerslerTableAdapter
    Dim GrupDersOgretmenTableAdapter As New Database3DataSetTableAdapters.GrupDersOgretmenTableAdapter

    '#### FORM YUKLENIRKEN YAPILACAKLAR ####
    Private Sub Form19_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        BilgilerTableAdapter.Fill(Database2DataSet.Bilgiler)
        ' Mono adds the rows of this hidden grid during the Fill without their values; binding it again reads them.
        BilgilerDataGridView.DataSource = Nothing : BilgilerDataGridView.DataSource = BilgilerBindingSource
        Giydir()
        ' Day 1 of the current month starts the default range, so on the 20th of a month it spans
        ' twenty days.
        DateTimePicker1.Value = DateSerial(Today.Year, Today.Month, 1)
        DateTimePicker2.Value = Today
        CheckBox1.Checked = True
        CheckBox2.Checked = True
        ' This call builds the list even if setting the pickers raised no ValueChanged.
        Listele()
    End Sub

    ''' <summary>
    ''' Lists every 1-1 and group lesson between the two dates, sorted by teacher, then date and
    ''' hour, so Form20 prints each teacher's lessons together and equal dates side by side. The
    ''' group query joins GrupDers, which holds one row per student, so each lesson code is taken once.
    ''' </summary>
    Function Listele()
        Dim Dersler As New Database3DataSet.DerslerDataTable
        Dim GrupDersler As New Database3DataSet.GrupDersOgretmenDataTable
        Dim Liste As New DataTable
        ' Holds the lesson codes already written; a later row with the same code is skipped, so
        ' the first row returned for a code supplies its room.
        Dim Yazilan As New List(Of String)
        ' Tarih and DersNo are typed columns, so the final sort is chronological and numeric.
        Liste.Columns.Add("Tarih", GetType(Date)) : Liste.Columns.Add("Ogretmen") : Liste.Columns.Add("OgretmenNo") : Liste.Columns.Add("DersNo", GetType(Integer))
        Liste.Columns.Add("Saat") : Liste.Columns.Add("Ogrenci") : Liste.Columns.Add("Ders") : Liste.Columns.Add("Konu") : Liste.Columns.Add("Derslik")

        DerslerTableAdapter.IkiTarihArasiTumDersler(Dersler, DateTimePicker1.Value.Date, DateTimePicker2.Value.Date)
        For Each Ders As DataRow In Dersler.Rows
            ' 1-1 rows put the student's name in Ogrenci, while group rows put the group name
            ' there.
            Liste.Rows.Add(Ders("DersTarihi"), Trim(Ders("OgretmenAdi") & "") & " " & Trim(Ders("OgretmenSoyadi") & ""), Trim(Ders("OgretmenNo") & ""), Val(Ders("DersNo") & ""), Trim(Ders("DersSaati") & ""), Trim(Ders("OgrenciAdi") & "") & " " & Trim(Ders("OgrenciSoyadi") & ""), Trim(Ders("DersinAdi") & ""), Trim(Ders("Konu") & ""), Trim(Ders("DersinSinifi") & ""))
        Next
        ' This group query returns the room column read below as derslik.
        GrupDersOgretmenTableAdapter.ikitariharasiderslikli(GrupDersler, DateTimePicker1.Value.Date, DateTimePicker2.Value.Date)
        For Each Ders As DataRow In GrupDersler.Rows
            ' Codes are trimmed before comparing, so codes that differ only by padding count as
            ' one lesson. For example, three student rows with code G1 give one list row.
            If Not Yazilan.Contains(Trim(Ders("DersKodu") & "")) Then
                Yazilan.Add(Trim(Ders("DersKodu") & ""))
                ' The group teacher code goes into the OgretmenNo column, so a teacher's two
                ' lesson kinds sort together only when OgretmenNo and OgretmenKodu hold the same
                ' value for that teacher.
                Liste.Rows.Add(Ders("Tarih"), Trim(Ders("OgretmenAd") & "") & " " & Trim(Ders("OgretmenSoyad") & ""), Trim(Ders("OgretmenKodu") & ""), Val(Ders("DersNo") & ""), Trim(Ders("Saat") & ""), Trim(Ders("GrupAdi") & ""), Trim(Ders("DersAdi") & ""), Trim(Ders("Konu") & ""), Trim(Ders("derslik") & ""))
            End If
        Next

        DataGridView1.Rows.Clear()
        ' Sorting on OgretmenNo after the name keeps apart two teachers who share a name.
        For Each Satir As DataRow In Liste.Select("", "Ogretmen, OgretmenNo, Tarih, DersNo")
            ' OgretmenNo is shown but DersNo is not; DersNo only orders the rows.
            DataGridView1.Rows.Add(CDate(Satir("Tarih")).ToShortDateString, Satir("Ogretmen"), Satir("OgretmenNo"), Satir("Saat"), Satir("Ogrenci"), Satir("Ders"), Satir("Konu"), Satir("Derslik"))
        Next
        Return 1
    End Function

    Private Sub DateTimePicker_ValueChanged(sender As Object, e As EventArgs) Handles DateTimePicker1.ValueChanged, DateTimePicker2.ValueChanged
        ' Every date change rereads all lessons in the range.
        Listele()
    End Sub

    '########## BUTON ISLEMLERI ##########
    Private Sub Label4_MouseEnter(sender As Object, e As EventArgs) Handles Label4.MouseEnter
        Label4.BackColor = Color.FromArgb(193, 208, 227)
    End Sub
    Private Sub Label4_MouseLeave(sender As Object, e As EventArgs) Handles Label4.MouseLeave
        Label4.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub Label4_Click(sender As Object, e As EventArgs) Handles Label4.Click
        ' Both Form20 values are reset before each ShowDialog, so an opening does not start from
        ' values left by the previous one.
        Form20.SiraTut = 0
        Form20.SayfaNo = 1
        Form20.ShowDialog()
    End Sub
End Class
