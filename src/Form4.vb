''' <summary>
''' Runs an attendance screen with two halves: one-to-one lessons for a chosen teacher and date
''' range, and group lessons in the same range. Clicking a teacher calls BireBirDersDoldur, which
''' reads that teacher's code from a hidden text box bound to the teacher list. Clicking a group
''' lesson copies the rows of a hidden bound grid into the unbound DataGridView1. Double-clicking a
''' row flips cell 0 between "GELDI" and "GELMEDI", writes the new value through the table adapters
''' and recolours the row. The window has no border, so it draws its own frame and title bar, and
''' the title pieces share the NewPoint, X and Y fields so the user can drag the form.
''' </summary>
Public Class Form4
    ''' <summary>
    ''' NewPoint is the form's target location during a drag, and X and Y hold the cursor's offset
    ''' from the form's top-left corner, captured on mouse-down.
    ''' </summary>
    Private NewPoint As New Point
    Private X As Integer
    Private Y As Integer

    ''' <summary>
    ''' Places the title bar and the bottom strip using the current form size, so it must run after
    ''' the size is final; it always returns 1 and the caller ignores that value. Example: Width
    ''' 1250 gives Baslik_Orta a width of 1105, Baslik_Sag a left of 1147 and Kapat a left of 1210,
    ''' and Height 710 gives Alt_Sol a top of 685.
    ''' </summary>
    Function Giydir()
        'Pencere çubuğu
        Baslik_Sol.Left = 2
        Baslik_Sol.Top = 2

        Baslik_Orta.Left = 42
        Baslik_Orta.Top = 2
        Baslik_Orta.Width = Me.Width - 145

        Baslik_Sag.Left = Baslik_Orta.Width + 42
        Baslik_Sag.Top = 2

        Kapat.Top = 6
        Kapat.Left = Me.Width - 40

        ' After reparenting, Zaman's Top and Left are relative to the Alt_Sol image, and its
        ' transparent background lets the strip image show through; Basligimiz is placed over
        ' Baslik_Orta the same way.
        Zaman.Parent = Alt_Sol
        Zaman.Top = 4
        Zaman.Left = 1
        Zaman.Text = Today.Date.ToLongDateString

        Basligimiz.Parent = Baslik_Orta
        Basligimiz.Left = 3
        Basligimiz.Top = 3

        Alt_Sol.Top = Me.Height - 25
        Alt_Sol.Left = 2

        Return 1
    End Function

    Private Sub Kapat_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Kapat.MouseEnter
        Kapat.Image = My.Resources.PencereButonKapatAktif2
    End Sub

    Private Sub Kapat_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Kapat.MouseLeave
        Kapat.Image = My.Resources.PencereButonKapatPasif
    End Sub

    Private Sub Kapat_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Kapat.Click
        ' Without a standard border there is no system close button, so this picture box is the
        ' only close control shown, and it disposes the form directly.
        Me.Dispose()
    End Sub

    Private Sub Baslik_Sol_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseDown
        ' The offset is kept so that MouseMove places the form with the same grip point under the
        ' cursor. Example: form at (100,50) and click at screen (130,60) give X=30 and Y=10; when
        ' the cursor reaches (200,90) the form moves to (170,80).
        X = MousePosition.X - Location.X
        Y = MousePosition.Y - Location.Y
    End Sub
    Private Sub Baslik_Sol_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseMove
        ' The form moves only while the left button is held, so passing the mouse over the title
        ' bar does nothing.
        If e.Button = Windows.Forms.MouseButtons.Left Then
            NewPoint = MousePosition
            NewPoint.X = NewPoint.X - X
            NewPoint.Y = NewPoint.Y - Y
            Location = NewPoint
        End If
    End Sub
    ''' <summary>
    ''' Same drag logic as Baslik_Sol, using the shared X and Y, so a drag behaves the same
    ''' whichever title piece it starts on.
    ''' </summary>
    Private Sub Baslik_Orta_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Orta.MouseDown
        X = MousePosition.X - Location.X
        Y = MousePosition.Y - Location.Y
    End Sub
    Private Sub Baslik_Orta_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Orta.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            NewPoint = MousePosition
            NewPoint.X = NewPoint.X - X
            NewPoint.Y = NewPoint.Y - Y
            Location = NewPoint
        End If
    End Sub
    Private Sub Baslik_Sag_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sag.MouseDown
        X = MousePosition.X - Location.X
        Y = MousePosition.Y - Location.Y
    End Sub
    Private Sub Baslik_Sag_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sag.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            NewPoint = MousePosition
            NewPoint.X = NewPoint.X - X
            NewPoint.Y = NewPoint.Y - Y
            Location = NewPoint
        End If
    End Sub

    Private Sub Form4_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Layout runs first so the title bar fits the form before the data loads.
        Giydir()
        '	ARKPLAN GIYDIR

        DateTimePicker1.Text = Today.Date
        ' Both pickers start at today, so the first lists cover only today's lessons. If setting
        ' Text raises ValueChanged here, BireBirDersDoldur returns early because the teacher table
        ' has not been filled yet.
        DateTimePicker2.Text = Today.Date

        DataGridView1.Rows.Clear()

        Me.OgretmenlerTableAdapter1.Fill(Me.Database3DataSet.Ogretmenler)
        ' Column 0 is Bransi, so teachers are listed by branch.
        OgretmenlerDataGridView.Sort(OgretmenlerDataGridView.Columns(0), System.ComponentModel.ListSortDirection.Ascending)

        ' The sort is set on the binding source, so it stays in force each time the adapter
        ' refills the table: newest date first, then lesson number and name.
        GrupDersOgretmenBindingSource.Sort = "Tarih DESC, DersNo ASC, DersAdi ASC"

        Me.GrupDersOgretmenTableAdapter.IkiTarihArasiTumDersler(Me.Database3DataSet.GrupDersOgretmen, Format(Me.DateTimePicker1.Text, "Short date"), Format(Me.DateTimePicker2.Text, "Short date"))


        ' This sort applies whenever BireBirDersDoldur refills Dersler.
        DerslerBindingSource.Sort = "DersTarihi DESC, DersNo ASC"

        ' Alternating grey rows for the two selection grids; the lesson grids are instead coloured
        ' cell by cell by attendance.
        OgretmenlerDataGridView.RowsDefaultCellStyle.BackColor = Color.FromArgb(232, 232, 232)
        OgretmenlerDataGridView.AlternatingRowsDefaultCellStyle.BackColor = Color.FromArgb(242, 242, 242)

        GrupDersOgretmenDataGridView.RowsDefaultCellStyle.BackColor = Color.FromArgb(232, 232, 232)
        GrupDersOgretmenDataGridView.AlternatingRowsDefaultCellStyle.BackColor = Color.FromArgb(242, 242, 242)

        ' Label20 and Label10 sit on the section header images, at that image's top-left corner.
        Label20.Parent = PictureBox12
        Label20.Left = 0
        Label20.Top = 0

        Label10.Parent = PictureBox9
        Label10.Left = 0
        Label10.Top = 0
    End Sub

    Private Sub Form4_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        ' Two nested rectangles give a two-pixel grey frame in place of the missing window border;
        ' each rectangle's width and height are reduced because DrawRectangle draws one pixel
        ' beyond them.
        e.Graphics.DrawRectangle(Pens.Gray, 0, 0, Width - 1, Height - 1)
        e.Graphics.DrawRectangle(Pens.Gray, 1, 1, Width - 3, Height - 3)
    End Sub

    ''' <summary>
    ''' Refills Dersler for the selected teacher over the picker range, then colours every row by
    ''' its attendance value; it always returns 1. An empty teacher code loads nothing and leaves
    ''' the existing rows as they were.
    ''' </summary>
    Function BireBirDersDoldur()
        If Len(Trim(OgretmenKoduTextBox.Text)) = 0 Then Return 1

        DerslerTableAdapter1.IkiTarihArasiVerilenDersler(Database3DataSet.Dersler, Trim(OgretmenKoduTextBox.Text), Format(DateTimePicker1.Text, "Short date"), Format(DateTimePicker2.Text, "Short date"))

        If DerslerDataGridView.Rows.Count = 0 Then Return 1

        DerslerDataGridView.ClearSelection()
        For i = 0 To (DerslerDataGridView.Rows.Count - 1)
            ' Cells 0 to 6 are Yoklama, DersTarihi, OgrenciNo, OgrenciAdi, OgrenciSoyadi, Konu and
            ' DersSaati. The value is compared untrimmed, and anything other than exactly "GELDI",
            ' including blank, is coloured coral.
            If DerslerDataGridView.Rows.Item(i).Cells(0).Value = "GELDI" Then
                DerslerDataGridView.Rows.Item(i).Cells(0).Style.BackColor = Color.YellowGreen
                DerslerDataGridView.Rows.Item(i).Cells(1).Style.BackColor = Color.YellowGreen
                DerslerDataGridView.Rows.Item(i).Cells(2).Style.BackColor = Color.YellowGreen
                DerslerDataGridView.Rows.Item(i).Cells(3).Style.BackColor = Color.YellowGreen
                DerslerDataGridView.Rows.Item(i).Cells(4).Style.BackColor = Color.YellowGreen
                DerslerDataGridView.Rows.Item(i).Cells(5).Style.BackColor = Color.YellowGreen
                DerslerDataGridView.Rows.Item(i).Cells(6).Style.BackColor = Color.YellowGreen
            Else
                DerslerDataGridView.Rows.Item(i).Cells(0).Style.BackColor = Color.LightCoral
                DerslerDataGridView.Rows.Item(i).Cells(1).Style.BackColor = Color.LightCoral
                DerslerDataGridView.Rows.Item(i).Cells(2).Style.BackColor = Color.LightCoral
                DerslerDataGridView.Rows.Item(i).Cells(3).Style.BackColor = Color.LightCoral
                DerslerDataGridView.Rows.Item(i).Cells(4).Style.BackColor = Color.LightCoral
                DerslerDataGridView.Rows.Item(i).Cells(5).Style.BackColor = Color.LightCoral
                DerslerDataGridView.Rows.Item(i).Cells(6).Style.BackColor = Color.LightCoral
            End If
        Next

        Return 1
    End Function

    Private Sub OgretmenlerDataGridView_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles OgretmenlerDataGridView.CellClick
        ' The click has already moved the teacher binding position, so OgretmenKoduTextBox holds
        ' the clicked teacher's code when the refill reads it.
        BireBirDersDoldur()
    End Sub

    ''' <summary>
    ''' DersKoduTextBox is bound to GrupDersOgretmenBindingSource, so it holds the clicked lesson's
    ''' code; the fill loads that lesson's students into the hidden GrupDersDataGridView, which is
    ''' then copied row by row.
    ''' </summary>
    Private Sub GrupDersOgretmenDataGridView_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles GrupDersOgretmenDataGridView.CellClick

        '	SECILEN DERSIN GRUP DERS OGRENCILERI ILE DOLDUR
        Me.GrupDersTableAdapter.DersKodunaGoreBul(Me.Database3DataSet.GrupDers, Trim(DersKoduTextBox.Text))

        DataGridView1.Rows.Clear()

        If GrupDersDataGridView.Rows.Count > 0 Then
            For i = 0 To (GrupDersDataGridView.Rows.Count - 1)
                ' On the hidden grid, cells 8, 5, 6 and 4 are Yoklama, OgrenciAdi, OgrenciSoyadi
                ' and OgrenciNo, which fill the Yoklama, Adi, Soyadi and Numarasi columns here.
                ' Rows are added in order after a Clear, so index i matches in both grids.
                DataGridView1.Rows.Add(Trim(GrupDersDataGridView.Rows.Item(i).Cells(8).Value), Trim(GrupDersDataGridView.Rows.Item(i).Cells(5).Value), Trim(GrupDersDataGridView.Rows.Item(i).Cells(6).Value), Trim(GrupDersDataGridView.Rows.Item(i).Cells(4).Value))

                If Trim(GrupDersDataGridView.Rows.Item(i).Cells(8).Value) = "GELDI" Then
                    DataGridView1.Rows.Item(i).Cells(0).Style.BackColor = Color.YellowGreen
                    DataGridView1.Rows.Item(i).Cells(1).Style.BackColor = Color.YellowGreen
                    DataGridView1.Rows.Item(i).Cells(2).Style.BackColor = Color.YellowGreen
                    DataGridView1.Rows.Item(i).Cells(3).Style.BackColor = Color.YellowGreen
                Else
                    DataGridView1.Rows.Item(i).Cells(0).Style.BackColor = Color.LightCoral
                    DataGridView1.Rows.Item(i).Cells(1).Style.BackColor = Color.LightCoral
                    DataGridView1.Rows.Item(i).Cells(2).Style.BackColor = Color.LightCoral
                    DataGridView1.Rows.Item(i).Cells(3).Style.BackColor = Color.LightCoral
                End If
            Next

        End If
        ' With nothing selected, the attendance colours are not hidden by the selection highlight.
        DataGridView1.ClearSelection()
    End Sub

    Private Sub DerslerDataGridView_CellDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DerslerDataGridView.CellDoubleClick
        If DerslerDataGridView.Rows.Count = 0 Then Exit Sub
        DerslerDataGridView.ClearSelection()

        Dim row_index As Integer
        ' CurrentCell still points at the clicked row after ClearSelection, because clearing the
        ' selection does not move the current cell.
        row_index = DerslerDataGridView.CurrentCell.RowIndex
        ' The first test trims the value and the second does not; a value matching neither test
        ' leaves the row and the database unchanged.
        If Trim(DerslerDataGridView.Rows.Item(row_index).Cells(0).Value) = "GELDI" Then
            DerslerDataGridView.Rows.Item(row_index).Cells(0).Value = "GELMEDI"

            ' The key values come from text boxes bound to DerslerBindingSource, which follow the
            ' double-clicked row: date, student number, teacher code and lesson number. The same
            ' five arguments then go, in order, to the lesson table and the two accounting tables.
            Me.DerslerTableAdapter1.YoklamaUpdate("GELMEDI", DersTarihiTextBox.Text, Trim(OgrenciNoTextBox.Text), Trim(OgretmenKoduTextBox.Text), DersNoTextBox.Text)

            Me.MuhDersOgrenciTableAdapter.YoklamaGuncelle("GELMEDI", DersTarihiTextBox.Text, Trim(OgrenciNoTextBox.Text), Trim(OgretmenKoduTextBox.Text), DersNoTextBox.Text)

            Me.MuhDersOgretmenTableAdapter.YoklamaGuncelle("GELMEDI", DersTarihiTextBox.Text, Trim(OgrenciNoTextBox.Text), Trim(OgretmenKoduTextBox.Text), DersNoTextBox.Text)


            DerslerDataGridView.Rows.Item(row_index).Cells(0).Style.BackColor = Color.LightCoral
            DerslerDataGridView.Rows.Item(row_index).Cells(1).Style.BackColor = Color.LightCoral
            DerslerDataGridView.Rows.Item(row_index).Cells(2).Style.BackColor = Color.LightCoral
            DerslerDataGridView.Rows.Item(row_index).Cells(3).Style.BackColor = Color.LightCoral
            DerslerDataGridView.Rows.Item(row_index).Cells(4).Style.BackColor = Color.LightCoral
            DerslerDataGridView.Rows.Item(row_index).Cells(5).Style.BackColor = Color.LightCoral
            DerslerDataGridView.Rows.Item(row_index).Cells(6).Style.BackColor = Color.LightCoral


        ElseIf DerslerDataGridView.Rows.Item(row_index).Cells(0).Value = "GELMEDI" Then
            DerslerDataGridView.Rows.Item(row_index).Cells(0).Value = "GELDI"

            Me.DerslerTableAdapter1.YoklamaUpdate("GELDI", DersTarihiTextBox.Text, Trim(OgrenciNoTextBox.Text), Trim(OgretmenKoduTextBox.Text), DersNoTextBox.Text)

            Me.MuhDersOgrenciTableAdapter.YoklamaGuncelle("GELDI", DersTarihiTextBox.Text, Trim(OgrenciNoTextBox.Text), Trim(OgretmenKoduTextBox.Text), DersNoTextBox.Text)

            Me.MuhDersOgretmenTableAdapter.YoklamaGuncelle("GELDI", DersTarihiTextBox.Text, Trim(OgrenciNoTextBox.Text), Trim(OgretmenKoduTextBox.Text), DersNoTextBox.Text)

            DerslerDataGridView.Rows.Item(row_index).Cells(0).Style.BackColor = Color.YellowGreen
            DerslerDataGridView.Rows.Item(row_index).Cells(1).Style.BackColor = Color.YellowGreen
            DerslerDataGridView.Rows.Item(row_index).Cells(2).Style.BackColor = Color.YellowGreen
            DerslerDataGridView.Rows.Item(row_index).Cells(3).Style.BackColor = Color.YellowGreen
            DerslerDataGridView.Rows.Item(row_index).Cells(4).Style.BackColor = Color.YellowGreen
            DerslerDataGridView.Rows.Item(row_index).Cells(5).Style.BackColor = Color.YellowGreen
            DerslerDataGridView.Rows.Item(row_index).Cells(6).Style.BackColor = Color.YellowGreen
        End If

    End Sub

    Private Sub DataGridView1_CellDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellDoubleClick
        If DataGridView1.Rows.Count = 0 Then Exit Sub
        DataGridView1.ClearSelection()

        Dim row_index As Integer
        row_index = DataGridView1.CurrentCell.RowIndex
        If Trim(DataGridView1.Rows.Item(row_index).Cells(0).Value) = "GELDI" Then
            DataGridView1.Rows.Item(row_index).Cells(0).Value = "GELMEDI"

            ' A group row is identified by the lesson code and the student number in cell 3, and
            ' both the group-lesson table and the group-student table receive the same new value.
            Me.GrupDersTableAdapter.YoklamaGuncelle("GELMEDI", Trim(DersKoduTextBox.Text), Trim(DataGridView1.Rows.Item(row_index).Cells(3).Value))
            Me.GrupDersOgrenciTableAdapter.YoklamaGuncelle("GELMEDI", Trim(DersKoduTextBox.Text), Trim(DataGridView1.Rows.Item(row_index).Cells(3).Value))

            DataGridView1.Rows.Item(row_index).Cells(0).Style.BackColor = Color.LightCoral
            DataGridView1.Rows.Item(row_index).Cells(1).Style.BackColor = Color.LightCoral
            DataGridView1.Rows.Item(row_index).Cells(2).Style.BackColor = Color.LightCoral
            DataGridView1.Rows.Item(row_index).Cells(3).Style.BackColor = Color.LightCoral
        ElseIf Trim(DataGridView1.Rows.Item(row_index).Cells(0).Value) = "GELMEDI" Then
            DataGridView1.Rows.Item(row_index).Cells(0).Value = "GELDI"

            Me.GrupDersTableAdapter.YoklamaGuncelle("GELDI", Trim(DersKoduTextBox.Text), Trim(DataGridView1.Rows.Item(row_index).Cells(3).Value))
            Me.GrupDersOgrenciTableAdapter.YoklamaGuncelle("GELDI", Trim(DersKoduTextBox.Text), Trim(DataGridView1.Rows.Item(row_index).Cells(3).Value))

            DataGridView1.Rows.Item(row_index).Cells(0).Style.BackColor = Color.YellowGreen
            DataGridView1.Rows.Item(row_index).Cells(1).Style.BackColor = Color.YellowGreen
            DataGridView1.Rows.Item(row_index).Cells(2).Style.BackColor = Color.YellowGreen
            DataGridView1.Rows.Item(row_index).Cells(3).Style.BackColor = Color.YellowGreen
        End If

    End Sub

    Private Sub DateTimePicker1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker1.ValueChanged
        ' A change to either date refreshes both halves. The group student list is cleared, so it
        ' stays empty until a lesson in the new range is clicked.
        BireBirDersDoldur()

        Me.GrupDersOgretmenTableAdapter.IkiTarihArasiTumDersler(Me.Database3DataSet.GrupDersOgretmen, Format(Me.DateTimePicker1.Text, "Short date"), Format(Me.DateTimePicker2.Text, "Short date"))

        DataGridView1.Rows.Clear()
    End Sub

    Private Sub DateTimePicker2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker2.ValueChanged
        BireBirDersDoldur()

        Me.GrupDersOgretmenTableAdapter.IkiTarihArasiTumDersler(Me.Database3DataSet.GrupDersOgretmen, Format(Me.DateTimePicker1.Text, "Short date"), Format(Me.DateTimePicker2.Text, "Short date"))

        DataGridView1.Rows.Clear()
    End Sub

    Private Sub DerslerDataGridView_SelectionChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DerslerDataGridView.SelectionChanged
        ' Clearing the selection whenever it changes keeps every row showing its attendance
        ' colour.
        DerslerDataGridView.ClearSelection()
    End Sub

    Private Sub DataGridView1_SelectionChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DataGridView1.SelectionChanged
        DataGridView1.ClearSelection()
    End Sub

    Private Sub Label11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label11.Click
        Dim VideoLink As String
        VideoLink = "http://www.videohelp.example/videolar/11_yoklama.mp4"

        Try
            ' Opens the help video address with the system's default handler; any failure is
            ' swallowed, so the form stays open.
            System.Diagnostics.Process.Start(VideoLink)
        Catch ex As Exception
        End Try

    End Sub
End Class
