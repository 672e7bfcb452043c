Partial Public Class Form104
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Lays out the title bar and footer from the current form size and returns 1, which no shown
    ''' caller uses.
    ''' </summary>
    Function Giydir() '-----------------------------------------------------------------------BIÇ
        Baslik_Sol.Left = 2
        Baslik_Sol.Top = 2

        Baslik_Orta.Left = 42 '---------------------42 yapılacak, 2 sağ ve 40 kapat butununun soldan başlama noktasıdır - 145 ise bu ikisine ek olatak kalan butonların ağırlığıdır
        Baslik_Orta.Top = 2
        ' For a 600-pixel-wide form the middle piece is 455 wide, the right piece starts at 497
        ' and the close button at 560.
        Baslik_Orta.Width = Me.Width - 145

        ' Placed right where the middle piece ends, so the two pieces join without a gap.
        Baslik_Sag.Left = (Baslik_Orta.Width) + 42
        Baslik_Sag.Top = 2

        Kapat.Top = 6
        Kapat.Left = Me.Width - 40

        ' Reparenting makes Top and Left below relative to the footer picture rather than the
        ' form.
        Zaman.Parent = Alt_Sol
        Zaman.Top = 4
        Zaman.Left = 1
        Zaman.Text = Today.Date.ToLongDateString

        Basligimiz.Parent = Baslik_Orta
        Basligimiz.Left = 3
        Basligimiz.Top = 3

        Alt_Sol.Top = Me.Height - 25 '----------Alt sol son yeri alıyor çünki gorunur oluyor ilk actıgında boyuna
        Alt_Sol.Left = 2 '------------------------Alt sol son yeri alıyor çünki gorunur oluyor ilk actıgında boyuna

        Return 1
    End Function '- GİYDİR KISMI - GİYDİR KISMI - GİYDİR KISMI - GİYDİR KISMI - GİYDİR KISMI - GİYDİR KISMI - GİYDİR KISMI - GİYDİR KISMI - GİYDİR KISMI - GİYDİR KISMI - GİYDİR KISMI 
    Private Sub Kapat_MouseEnter(sender As Object, e As System.EventArgs) Handles Kapat.MouseEnter
        Kapat.Image = My.Resources.PencereButonKapatAktif2
    End Sub
    Private Sub Kapat_MouseLeave(sender As Object, e As System.EventArgs) Handles Kapat.MouseLeave
        Kapat.Image = My.Resources.PencereButonKapatPasif
    End Sub

    Private Sub Kapat_Click(sender As Object, e As System.EventArgs) Handles Kapat.Click
        ' Dispose closes the form and releases its controls, so this instance cannot be shown
        ' again.
        Me.Dispose()
    End Sub
    Private Sub Baslik_Sol_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseDown
        ' MousePosition is in screen coordinates, so subtracting the form's location gives the
        ' grab point inside the form: form at (100,50) and click at (130,60) give an offset of
        ' (30,10).
        X = MousePosition.X - Me.Location.X '----------------------------------------FORMU OLDUGU YERDEN TAŞIMA
        Y = MousePosition.Y - Me.Location.Y '----------------------------------------FORMU OLDUGU YERDEN TAŞIMA 
    End Sub
    Private Sub Baslik_Sol_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' Keeps the grab point under the cursor: with offset (30,10), a cursor at (200,90)
            ' moves the form to (170,80).
            NewPoint = MousePosition
            NewPoint.X -= X
            NewPoint.Y -= Y
            Me.Location = NewPoint

        End If
    End Sub

    Private Sub Baslik_Orta_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Orta.MouseDown
        X = MousePosition.X - Me.Location.X '----------------------------------------FORMU OLDUGU YERDEN TAŞIMA 
        Y = MousePosition.Y - Me.Location.Y '----------------------------------------FORMU OLDUGU YERDEN TAŞIMA
    End Sub
    Private Sub Baslik_Orta_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Orta.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then

            NewPoint = MousePosition
            NewPoint.X -= X
            NewPoint.Y -= Y
            Me.Location = NewPoint

        End If
    End Sub

    Private Sub Baslik_Sag_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sag.MouseDown
        X = MousePosition.X - Me.Location.X '----------------------------------------FORMU OLDUGU YERDEN TAŞIMA MOUSPOSTION form konumunu baz almazken Control mouspostion baz alıyor
        Y = MousePosition.Y - Me.Location.Y '----------------------------------------FORMU OLDUGU YERDEN TAŞIMA MOUSPOSTION form konumunu baz almazken Control mouspostion baz alıyor
    End Sub
    Private Sub Baslik_Sag_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sag.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then

            NewPoint = MousePosition
            NewPoint.X -= X
            NewPoint.Y -= Y
            Me.Location = NewPoint

        End If
    End Sub

    ''' <summary>
    ''' Copies every row of the group-lesson grid into DGVGecici, whose old rows are cleared first,
    ''' and returns 1.
    ''' </summary>
    Function GrupDersiGeciciyeAta()
        DGVGecici.Rows.Clear()
        If GrupDersDataGridView.Rows.Count > 0 Then
            For a = 0 To GrupDersDataGridView.Rows.Count - 1
                ' Passes fifteen cells in order, trimming all of them except cell 3, which is
                ' passed as it stands, so DGVGecici must have at least fifteen columns in the same
                ' order.
                DGVGecici.Rows.Add(Trim(GrupDersDataGridView.Rows(a).Cells(0).Value), Trim(GrupDersDataGridView.Rows(a).Cells(1).Value), Trim(GrupDersDataGridView.Rows(a).Cells(2).Value), GrupDersDataGridView.Rows(a).Cells(3).Value, Trim(GrupDersDataGridView.Rows(a).Cells(4).Value), Trim(GrupDersDataGridView.Rows(a).Cells(5).Value), Trim(GrupDersDataGridView.Rows(a).Cells(6).Value), Trim(GrupDersDataGridView.Rows(a).Cells(7).Value), Trim(GrupDersDataGridView.Rows(a).Cells(8).Value), Trim(GrupDersDataGridView.Rows(a).Cells(9).Value), Trim(GrupDersDataGridView.Rows(a).Cells(10).Value), Trim(GrupDersDataGridView.Rows(a).Cells(11).Value), Trim(GrupDersDataGridView.Rows(a).Cells(12).Value), Trim(GrupDersDataGridView.Rows(a).Cells(13).Value), Trim(GrupDersDataGridView.Rows(a).Cells(14).Value))
            Next
        End If
        Return 1
    End Function

    ''' <summary>
    ''' Hides the helper columns, then classifies each row by the three clash checks, stopping at
    ''' the first one that finds something.
    ''' </summary>
    Private Sub Form104_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Giydir()
        DGV1.Columns("Column10").Visible = False
        DGV1.Columns("Column11").Visible = False
        DGV1.Columns("Column12").Visible = False
        DGV1.Columns("Column13").Visible = False

        DGV1.Columns("Column5").Visible = False
        DGV1.Columns("Column38").Visible = False
        BeklePanel.Visible = False


        For a = 0 To DGV1.Rows.Count - 1

            ' Cell 7 holds the room id passed to every check below; cell 6 is the lesson code and
            ' cell 2 the lesson date.
            Dim derslikidsi As Integer = DGV1.Rows(a).Cells(7).Value '------Teyit edilecek saata asıl yerini ve kapama zamanı yazmak için kullanılır

            GrupDersTableAdapter.DersKodunaGoreBul(Database3DataSet.GrupDers, DGV1.Rows(a).Cells(6).Value)
            ' Reads column 15 of the first looked-up row into cell 11, so the lookup by lesson
            ' code is expected to return at least one row.
            DGV1.Rows(a).Cells(11).Value = GrupDersDataGridView.Rows(0).Cells(15).Value

            ' Every check uses the row's date plus seven days as a short date: a lesson on 10
            ' March is checked against 17 March.
            GrupDersOgretmenTableAdapter.OgretmeninBirGrupDersi(Database3DataSet.GrupDersOgretmen, Format(DateAdd(DateInterval.Day, 7, DGV1.Rows(a).Cells(2).Value), "Short date"), derslikidsi, Trim(DGV1.Rows(a).Cells(10).Value))

            ' The check reads the grid's row count right after filling the table, so it depends on
            ' this grid showing the GrupDersOgretmen table.
            If GrupDersOgretmenDataGridView.Rows.Count > 0 Then
                DGV1.Rows(a).Cells(0).Style.BackColor = GrupVar
                DGV1.Rows(a).Cells(1).Style.BackColor = GrupVar
                DGV1.Rows(a).Cells(2).Style.BackColor = GrupVar
                DGV1.Rows(a).Cells(3).Style.BackColor = GrupVar
                DGV1.Rows(a).Cells(4).Style.BackColor = GrupVar
                DGV1.Rows(a).Cells(5).Style.BackColor = GrupVar
                ' Clears the row's copy mark so a clashing row never stays chosen.
                DGV1.Rows(a).Cells(0).Value = False
            Else

                ' Runs only when the teacher has no other group lesson, so a slot with both kinds
                ' of clash is reported as a group clash.
                DerslerTableAdapter.DersCakismakontrolOgrtmn(Database3DataSet.Dersler, Format(DateAdd(DateInterval.Day, 7, DGV1.Rows(a).Cells(2).Value), "Short date"), derslikidsi, Trim(DGV1.Rows(a).Cells(10).Value))

                If DerslerDataGridView.Rows.Count > 0 Then
                    DGV1.Rows(a).Cells(0).Style.BackColor = BireBirVar
                    DGV1.Rows(a).Cells(1).Style.BackColor = BireBirVar
                    DGV1.Rows(a).Cells(2).Style.BackColor = BireBirVar
                    DGV1.Rows(a).Cells(3).Style.BackColor = BireBirVar
                    DGV1.Rows(a).Cells(4).Style.BackColor = BireBirVar
                    DGV1.Rows(a).Cells(5).Style.BackColor = BireBirVar
                    DGV1.Rows(a).Cells(0).Value = False
                Else

                    ' The group is taken from a label on Form102, not from this form, so that form
                    ' must hold the current group when this one loads.
                    GrupDersOgretmenTableAdapter.GrubunBirDersi(Database3DataSet.GrupDersOgretmen, Format(DateAdd(DateInterval.Day, 7, DGV1.Rows(a).Cells(2).Value), "Short date"), derslikidsi, Trim(Form102.Label218.Text))

                    If GrupDersOgretmenDataGridView.Rows.Count > 0 Then
                        DGV1.Rows(a).Cells(0).Style.BackColor = GrupDolu
                        DGV1.Rows(a).Cells(1).Style.BackColor = GrupDolu
                        DGV1.Rows(a).Cells(2).Style.BackColor = GrupDolu
                        DGV1.Rows(a).Cells(3).Style.BackColor = GrupDolu
                        DGV1.Rows(a).Cells(4).Style.BackColor = GrupDolu
                        DGV1.Rows(a).Cells(5).Style.BackColor = GrupDolu
                        DGV1.Rows(a).Cells(0).Value = False
                    End If

                End If

            End If

        Next

        ' Placing the label on the picture at its origin makes its position relative to the
        ' picture.
        Label7.Parent = PictureBox16
        Label7.Left = 0
        Label7.Top = 0
    End Sub

    Private Sub Form104_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint
        ' Two nested one-pixel gray rectangles give a two-pixel border; the sizes are reduced by 1
        ' and 3 because DrawRectangle covers width plus one pixels.
        e.Graphics.DrawRectangle(Pens.Gray, 0, 0, Me.Width - 1, Me.Height - 1)
        e.Graphics.DrawRectangle(Pens.Gray, 1, 1, Me.Width - 3, Me.Height - 3)
    End Sub

    Private Sub Label8_MouseEnter(sender As Object, e As System.EventArgs) Handles Label8.MouseEnter
        ' Hover and normal background colors for Label8; leaving restores the normal one.
        Label8.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label8_MouseLeave(sender As Object, e As System.EventArgs) Handles Label8.MouseLeave
        Label8.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    ''' <summary>
    ''' Uses the current row rather than the clicked cell's row index and checks the colors in a
    ''' fixed order, one-to-one first.
    ''' </summary>
    Private Sub DGV1_CellClick(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGV1.CellClick
        If DGV1.CurrentRow.Cells(0).Style.BackColor = BireBirVar Then
            ' Each message shows the date one week after cell 2 and the time from cell 3; the
            ' teacher messages also show cells 4 and 5.
            MsgBox("          " + Trim(DGV1.CurrentRow.Cells(4).Value) + " " + Trim(DGV1.CurrentRow.Cells(5).Value) + " Adli Ogretmenin, Grup Dersini Kopyalamak Istediginiz, " + Format(DateAdd(DateInterval.Day, 7, CDate(Trim(DGV1.CurrentRow.Cells(2).Value))), "Short date") + " Gunu Saat " + Trim(DGV1.CurrentRow.Cells(3).Value) + " Icin Olusturulmus Bir 1-1 Dersi Oldugundan, Grubun Bu Dersini Sonraki Haftaya Kopyalayamazsiniz.", MsgBoxStyle.OkOnly, "Ogretmenin 1-1 Dersi Var")
        ElseIf DGV1.CurrentRow.Cells(0).Style.BackColor = GrupVar Then
            MsgBox("          " + Trim(DGV1.CurrentRow.Cells(4).Value) + " " + Trim(DGV1.CurrentRow.Cells(5).Value) + " Adli Ogretmenin, Grup Dersini Kopyalamak Istediginiz, " + Format(DateAdd(DateInterval.Day, 7, CDate(Trim(DGV1.CurrentRow.Cells(2).Value))), "Short date") + " Gunu Saat " + Trim(DGV1.CurrentRow.Cells(3).Value) + " Icin Olusturulmus Baska Bir Grup Dersi Oldugundan, Grubun Bu Dersini Sonraki Haftaya Kopyalayamazsiniz.", MsgBoxStyle.OkOnly, "Ogretmenin Baska Grup Dersi Var")
        ElseIf DGV1.CurrentRow.Cells(0).Style.BackColor = GrupDolu Then
            ' The group clash message names the group from Label1 instead of the teacher cells.
            MsgBox("          " + Trim(Label1.Text) + " Adli Grubun, " + Format(DateAdd(DateInterval.Day, 7, CDate(Trim(DGV1.CurrentRow.Cells(2).Value))), "Short date") + " Gunu Saat " + Trim(DGV1.CurrentRow.Cells(3).Value) + " Icin Olusturulmus Baska Bir Dersi Oldugundan, Grubun Bu Dersini Sonraki Haftaya Kopyalayamazsiniz.", MsgBoxStyle.OkOnly, "Grubun Baska Bir Dersi Var")
        Else
            ' Only an unpainted row reaches here, and each click flips cell 0 between True and
            ' False.
            If DGV1.CurrentRow.Cells(0).Value = False Then
                DGV1.CurrentRow.Cells(0).Value = True
            Else
                DGV1.CurrentRow.Cells(0).Value = False
            End If
        End If
    End Sub

    Private Sub DGV1_SelectionChanged(sender As Object, e As System.EventArgs) Handles DGV1.SelectionChanged
        ' Clearing the selection whenever it changes keeps no row highlighted, so the selection
        ' color never covers the clash colors.
        DGV1.ClearSelection()
    End Sub
End Class
