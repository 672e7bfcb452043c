''' <summary>
''' Shows, for a chosen date range, how many lessons each teacher gave per subject and how many of
''' those rows have Yoklama set to GELMEDI. The form draws its own title bar and border. Giydir lays
''' out the header pieces, the three header pictures share the drag handlers that move the window,
''' and Paint draws a gray frame. On load the range runs from the first of the current month to
''' today, and Listele then queries the lessons and refills the grid. Any later change to either
''' date picker runs Listele again.
''' </summary>
Public Class Form70

    '#### FORM HAREKET ETTIRMEK ICIN GEREKLI OLAN KOD BLOKU ####
    Dim NewPoint As New Point
    ''' <summary>
    ''' X and Y hold the cursor's offset from the form's top-left corner, taken at mouse-down and
    ''' reused on every drag move.
    ''' </summary>
    Dim X As Integer
    Dim Y As Integer
    '### HAREKETLI FORM SONA ERDI ####

#Region "Temel Componentler"

    '#### FORMUN GIYDIRILMESI KODU ####
    Function Giydir()
        ' Positions depend on the form width. For a form 800 wide, Baslik_Orta becomes 655 wide,
        ' Baslik_Sag starts at 697 and Kapat at 760.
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
        ' Screen coordinates are used, not e.MouseDown coordinates, because the header pieces sit
        ' at different offsets inside the form.
        X = System.Windows.Forms.Control.MousePosition.X - Me.Location.X
        Y = System.Windows.Forms.Control.MousePosition.Y - Me.Location.Y
    End Sub

    Private Sub Baslik_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseMove, Baslik_Orta.MouseMove, Baslik_Sag.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' With the cursor at (500,300) and the form at (400,250) on mouse-down, the offset is
            ' (100,50). Moving the cursor to (600,320) then puts the form at (500,270).
            Me.NewPoint = System.Windows.Forms.Control.MousePosition
            Me.NewPoint.X -= Me.X : Me.NewPoint.Y -= Me.Y
            Me.Location = Me.NewPoint
        End If
    End Sub

    '#### FORMUN CIZILMESI ####
    Private Sub Form70_Paint(sender As Object, e As PaintEventArgs) Handles Me.Paint
        ' DrawRectangle covers width+1 pixels, hence the -1 and -3. The two nested rectangles give
        ' a two-pixel frame.
        e.Graphics.DrawRectangle(Pens.Gray, 0, 0, Me.Width - 1, Me.Height - 1)
        e.Graphics.DrawRectangle(Pens.Gray, 1, 1, Me.Width - 3, Me.Height - 3)
    End Sub

#End Region

    ''' <summary>
    ''' One adapter instance is shared by every call to Listele.
    ''' </summary>
    Dim DerslerTableAdapter As New Database3DataSetTableAdapters.DerslerTableAdapter

    '#### FORM YUKLENIRKEN YAPILACAKLAR ####
    Private Sub Form70_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Giydir()
        ' DateSerial builds the first day of the current month. Assigning either picker here can
        ' raise ValueChanged, so Listele may already run before the explicit call below. Each run
        ' rebuilds the table from scratch, so repeated runs give the same result.
        DateTimePicker1.Value = DateSerial(Today.Year, Today.Month, 1)
        DateTimePicker2.Value = Today
        Listele()
    End Sub

    ''' <summary>
    ''' Counts the 1-1 lessons between the two dates per teacher and lesson name, so the table
    ''' shows how the 1-1 lessons are spread over teachers and subjects.
    ''' </summary>
    Function Listele()
        Dim Dersler As New Database3DataSet.DerslerDataTable
        Dim Liste As New DataTable
        ' Adet and Gelmedi are typed Integer so that the += 1 below adds numbers instead of
        ' joining strings.
        Liste.Columns.Add("Ogretmen") : Liste.Columns.Add("Ders") : Liste.Columns.Add("Adet", GetType(Integer)) : Liste.Columns.Add("Gelmedi", GetType(Integer))
        ' Only the date part of each picker is passed, so the time of day on the pickers does not
        ' narrow the range.
        DerslerTableAdapter.IkiTarihArasiTumDersler(Dersler, DateTimePicker1.Value.Date, DateTimePicker2.Value.Date)
        For Each Ders As DataRow In Dersler.Rows
            ' Appending "" turns a DBNull name into an empty string before trimming. A row with no
            ' teacher name therefore groups under " " rather than failing.
            Dim Ogretmen As String = Trim(Ders("OgretmenAdi") & "") & " " & Trim(Ders("OgretmenSoyadi") & "")
            ' Single quotes are doubled so that names containing an apostrophe do not break the
            ' Select filter expression.
            Dim Bulunan() As DataRow = Liste.Select("Ogretmen = '" & Replace(Ogretmen, "'", "''") & "' AND Ders = '" & Replace(Trim(Ders("DersinAdi") & ""), "'", "''") & "'")
            If Bulunan.Length = 0 Then
                Liste.Rows.Add(Ogretmen, Trim(Ders("DersinAdi") & ""), 0, 0)
                ' The row just added is the last one in Liste, so it becomes the single match and
                ' the counting below treats new and existing groups the same way.
                Bulunan = New DataRow() {Liste.Rows(Liste.Rows.Count - 1)}
            End If
            ' If three lesson rows share a teacher and subject and one of them is GELMEDI, the
            ' group ends with Adet 3 and Gelmedi 1.
            Bulunan(0)("Adet") += 1
            If Trim(Ders("Yoklama") & "") = "GELMEDI" Then Bulunan(0)("Gelmedi") += 1
        Next
        ' The grid is cleared first, otherwise every date change would add rows to the old ones.
        DataGridView1.Rows.Clear()
        ' An empty filter selects every row, and the sort string orders the grid by teacher and
        ' then by subject.
        For Each Satir As DataRow In Liste.Select("", "Ogretmen, Ders")
            DataGridView1.Rows.Add(Satir("Ogretmen"), Satir("Ders"), Satir("Adet"), Satir("Gelmedi"))
        Next
        ' The total is the raw row count returned by the query, so it equals the sum of the Adet
        ' column.
        Label3.Text = "Toplam 1-1 Ders : " & Dersler.Rows.Count
        Return 1
    End Function

    Private Sub DateTimePicker_ValueChanged(sender As Object, e As EventArgs) Handles DateTimePicker1.ValueChanged, DateTimePicker2.ValueChanged
        Listele()
    End Sub
End Class
