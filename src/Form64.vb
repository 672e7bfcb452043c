''' <summary>
''' Lists the students of one class, or of all classes, whose registration falls between two dates.
''' On load it lays out the window, fills the whole Ogrenciler table to build the class list, and
''' sets the range from January 1 of the current year to today. Setting the combo box to its first
''' entry raises the change event, which runs the first Listele. Each later change of either date or
''' of the class runs Listele again. Dragging the title pieces moves the window, as in the other
''' forms.
''' </summary>
Public Class Form64

    '#### FORM HAREKET ETTIRMEK ICIN GEREKLI OLAN KOD BLOKU ####
    Dim NewPoint As New Point
    Dim X As Integer
    Dim Y As Integer
    '### HAREKETLI FORM SONA ERDI ####

#Region "Temel Componentler"

    '#### FORMUN GIYDIRILMESI KODU ####
    Function Giydir()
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
        ' Stores the cursor's offset from the window; MouseMove subtracts it while the left button
        ' is held.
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
    Private Sub Form64_Paint(sender As Object, e As PaintEventArgs) Handles Me.Paint
        e.Graphics.DrawRectangle(Pens.Gray, 0, 0, Me.Width - 1, Me.Height - 1)
        e.Graphics.DrawRectangle(Pens.Gray, 1, 1, Me.Width - 3, Me.Height - 3)
    End Sub

#End Region

    Dim OgrencilerTableAdapter As New Database3DataSetTableAdapters.OgrencilerTableAdapter

    '#### FORM YUKLENIRKEN YAPILACAKLAR ####
    Private Sub Form64_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim Ogrenciler As New Database3DataSet.OgrencilerDataTable
        Giydir()
        OgrencilerTableAdapter.Fill(Ogrenciler)
        ComboBox1.Items.Clear()
        ComboBox1.Items.Add("Tum Siniflar")
        ' Rows come sorted by Sinifi, and the Contains check skips a class already added, so each
        ' class appears once after "Tum Siniflar".
        For Each Ogrenci As DataRow In Ogrenciler.Select("", "Sinifi")
            If Not ComboBox1.Items.Contains(Trim(Ogrenci("Sinifi") & "")) Then ComboBox1.Items.Add(Trim(Ogrenci("Sinifi") & ""))
        Next
        ' These assignments can raise ValueChanged, but SelectedIndex is still -1 after
        ' Items.Clear, so Secim_Changed does not query yet.
        DateTimePicker1.Value = DateSerial(Today.Year, 1, 1)
        DateTimePicker2.Value = Today
        ' Selecting index 0 raises SelectedIndexChanged, which makes the first call to Listele
        ' with both dates already set.
        ComboBox1.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Lists the students of the chosen class (all classes for the first entry) registered between
    ''' the two dates, and shows how many there are.
    ''' </summary>
    Function Listele()
        Dim Ogrenciler As New Database3DataSet.OgrencilerDataTable
        Dim Sinif As String = ComboBox1.Text
        ' Index 0 or no selection sends "%" instead of a class name.
        If ComboBox1.SelectedIndex <= 0 Then Sinif = "%"
        ' .Date drops the time part of each picker value before both are passed as the range.
        OgrencilerTableAdapter.IkiTarihArasiAlinanKayitlar(Ogrenciler, Sinif, DateTimePicker1.Value.Date, DateTimePicker2.Value.Date)
        DataGridView1.Rows.Clear()
        For Each Ogrenci As DataRow In Ogrenciler.Select("", "Sinifi, Adi, Soyadi")
            ' Only the first ten characters of KayitTarihi are kept, which cuts off any time text
            ' after the date.
            DataGridView1.Rows.Add(Trim(Ogrenci("OgrenciNo") & ""), Trim(Ogrenci("Adi") & ""), Trim(Ogrenci("Soyadi") & ""), Trim(Ogrenci("Sinifi") & ""), Microsoft.VisualBasic.Left(Ogrenci("KayitTarihi") & "", 10))
        Next
        Label4.Text = "Ogrenci Sayisi : " & Ogrenciler.Rows.Count
        Return 1
    End Function

    Private Sub Secim_Changed(sender As Object, e As EventArgs) Handles DateTimePicker1.ValueChanged, DateTimePicker2.ValueChanged, ComboBox1.SelectedIndexChanged
        ' The guard skips the events fired while Form64_Load is still filling the controls.
        If ComboBox1.SelectedIndex >= 0 Then Listele()
    End Sub
End Class
