Public Class Form42

    ''' <summary>
    ''' SecilenMiktar counts the ticked rows of OgrencilerDataGridView. The click handlers raise or
    ''' lower it by one, and CheckBox7 and Label16 reset it. Comparing it to the row count decides
    ''' whether CheckBox7 is shown ticked.
    ''' </summary>
    Public SecilenMiktar As Integer
    ''' <summary>
    ''' When IslemYap is False, CheckBox7_CheckedChanged does nothing. This lets code set
    ''' CheckBox7.Checked to mirror the current selection without the handler clearing and
    ''' rebuilding DataGridView1.
    ''' </summary>
    Public IslemYap As Boolean
    ''' <summary>
    ''' SecAnaRenk paints the check cell of a chosen row and SecAltRenk paints its other cells.
    ''' Color.Empty later removes both so the grid's own style shows again.
    ''' </summary>
    Dim SecAnaRenk As Color = Color.FromArgb(28, 113, 170)
    Dim SecAltRenk As Color = Color.FromArgb(140, 198, 236)

    '#### FORM HAREKET ETTIRMEK ICIN GEREKLI OLAN KOD BLOKU ####
    Dim NewPoint As New Point
    ''' <summary>
    ''' X and Y hold the cursor's offset from the form's top-left corner at mouse-down. While
    ''' dragging, the form moves to cursor minus offset. Example: form at (100,50) and press at
    ''' (130,60) give X=30, Y=10; moving the cursor to (200,90) puts the form at (170,80).
    ''' </summary>
    Dim X As Integer
    Dim Y As Integer
    '### HAREKETLI FORM SONA ERDI ####

#Region "Temel Componentler"

    '#### FORMUN GIYDIRILMESI KODU ####
    Function Giydir()
        'Ebatlandir
        Baslik_Sol.Left = 2 : Baslik_Sol.Top = 2
        ' Every piece is placed from the current Me.Width, so this must run after the size is
        ' final. With width 1120, Baslik_Orta is 975 px wide, Baslik_Sag starts at 1017 and Kapat
        ' sits at 1080.
        Baslik_Orta.Left = 42 : Baslik_Orta.Top = 2 : Baslik_Orta.Width = Me.Width - 145
        Baslik_Sag.Left = Baslik_Orta.Width + 42 : Baslik_Sag.Top = 2
        Kapat.Top = 6 : Kapat.Left = Me.Width - 40
        ' Reparenting Zaman to Alt_Sol makes Top and Left relative to that picture box. It also
        ' lets the transparent label show the picture's image behind it.
        Zaman.Parent = Alt_Sol : Zaman.Top = 4 : Zaman.Left = 1 : Zaman.Text = Today.Date.ToLongDateString
        ' Alt_Sol is kept 25 px above the bottom edge; with height 620 its Top is 595.
        Basligimiz.Parent = Baslik_Orta : Basligimiz.Left = 3 : Basligimiz.Top = 3 : Alt_Sol.Top = Me.Height - 25 : Alt_Sol.Left = 2 '25.Apr.2012

        ' The result is always 1, and Form42_Load ignores it.
        Return 1
    End Function


    '#### KAPATMA BUTONUNUN GIYDIRILMESI ####
    Private Sub Kapat_MouseEnter(sender As Object, e As EventArgs) Handles Kapat.MouseEnter
        ' Hover swaps in the active close image; MouseLeave restores the passive one.
        Kapat.Image = My.Resources.PencereButonKapatAktif2
    End Sub

    Private Sub Kapat_MouseLeave(sender As Object, e As EventArgs) Handles Kapat.MouseLeave
        Kapat.Image = My.Resources.PencereButonKapatPasif
    End Sub

    '### FORMU KAPATMA KODU ####
    Private Sub Kapat_Click(sender As Object, e As EventArgs) Handles Kapat.Click
        ' Disposing destroys the window together with its components and the filled DataSets.
        Me.Dispose()
    End Sub

    '### FORM HAREKET ETTIRME KOD BLOGU ####
    Private Sub Baslik_Sol_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseDown
        ' The screen MousePosition is used rather than e.Location, because e.Location is relative
        ' to the picture box, which moves with the form.
        X = System.Windows.Forms.Control.MousePosition.X - Me.Location.X
        Y = System.Windows.Forms.Control.MousePosition.Y - Me.Location.Y
    End Sub

    Private Sub Baslik_Sol_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseMove
        ' MouseMove also fires when no button is held, so only a left-button drag moves the form.
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Me.NewPoint = System.Windows.Forms.Control.MousePosition
            Me.NewPoint.X -= Me.X : Me.NewPoint.Y -= Me.Y
            Me.Location = Me.NewPoint
        End If
    End Sub

    ''' <summary>
    ''' Same drag logic as Baslik_Sol, sharing X, Y and NewPoint, so the whole title strip works as
    ''' a drag handle.
    ''' </summary>
    Private Sub Baslik_Orta_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Orta.MouseDown
        X = System.Windows.Forms.Control.MousePosition.X - Me.Location.X
        Y = System.Windows.Forms.Control.MousePosition.Y - Me.Location.Y
    End Sub

    Private Sub Baslik_Orta_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Orta.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Me.NewPoint = System.Windows.Forms.Control.MousePosition
            Me.NewPoint.X -= Me.X : Me.NewPoint.Y -= Me.Y
            Me.Location = Me.NewPoint
        End If
    End Sub

    ''' <summary>
    ''' Same drag logic as the other two title pieces.
    ''' </summary>
    Private Sub Baslik_Sag_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sag.MouseDown
        X = System.Windows.Forms.Control.MousePosition.X - Me.Location.X
        Y = System.Windows.Forms.Control.MousePosition.Y - Me.Location.Y
    End Sub

    Private Sub Baslik_Sag_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sag.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Me.NewPoint = System.Windows.Forms.Control.MousePosition
            Me.NewPoint.X -= Me.X : Me.NewPoint.Y -= Me.Y
            Me.Location = Me.NewPoint
        End If
    End Sub

#End Region

    ''' <summary>
    ''' Builds the class list in DataGridView3 from column 1 of the student grid. It adds a row only
    ''' when the trimmed value differs from the previous row. Because it compares neighbours only,
    ''' the grid must already be sorted by that column, as Form42_Load does first. Unsorted values
    ''' A, A, B, A would give A, B, A.
    ''' </summary>
    Function SiniflariDoldur()

        ' Clearing first keeps repeated calls from appending the same classes again.
        DataGridView3.Rows.Clear()

        ' AllowUserToAddRows is off, so Rows.Count counts data rows only, and an empty grid has no
        ' Rows(0) to read.
        If OgrencilerDataGridView.Rows.Count = 0 Then Return 1

        Dim OncekiSinif As String = OgrencilerDataGridView.Rows(0).Cells(1).Value
        ' Every class row starts unticked, with False in Column1. DataGridView3_CellContentClick
        ' relies on that value.
        DataGridView3.Rows.Add(False, Trim(OncekiSinif))

        Dim StunSinif As String

        ' Starts at 1 because row 0 was added above.
        For i = 1 To OgrencilerDataGridView.Rows.Count - 1
            StunSinif = Trim(OgrencilerDataGridView.Rows(i).Cells(1).Value)
            If Trim(StunSinif) <> Trim(OncekiSinif) Then DataGridView3.Rows.Add(False, Trim(StunSinif))
            OncekiSinif = StunSinif
        Next
        Return 1
    End Function

    ''' <summary>
    ''' Sizes the student grid to its rows: 25 px for one row plus 22 px per extra row, so 10 rows
    ''' give 223. The width is 481 while no scroll bar is needed. With no rows no line matches, and
    ''' the designer size stays.
    ''' </summary>
    Function OgrencilerTablosuBoyut()
        If OgrencilerDataGridView.Rows.Count = 1 Then OgrencilerDataGridView.Width = 481 : OgrencilerDataGridView.Height = 25
        If OgrencilerDataGridView.Rows.Count = 2 Then OgrencilerDataGridView.Width = 481 : OgrencilerDataGridView.Height = 47
        If OgrencilerDataGridView.Rows.Count = 3 Then OgrencilerDataGridView.Width = 481 : OgrencilerDataGridView.Height = 69
        If OgrencilerDataGridView.Rows.Count = 4 Then OgrencilerDataGridView.Width = 481 : OgrencilerDataGridView.Height = 91
        If OgrencilerDataGridView.Rows.Count = 5 Then OgrencilerDataGridView.Width = 481 : OgrencilerDataGridView.Height = 113
        If OgrencilerDataGridView.Rows.Count = 6 Then OgrencilerDataGridView.Width = 481 : OgrencilerDataGridView.Height = 135
        If OgrencilerDataGridView.Rows.Count = 7 Then OgrencilerDataGridView.Width = 481 : OgrencilerDataGridView.Height = 157
        If OgrencilerDataGridView.Rows.Count = 8 Then OgrencilerDataGridView.Width = 481 : OgrencilerDataGridView.Height = 179
        If OgrencilerDataGridView.Rows.Count = 9 Then OgrencilerDataGridView.Width = 481 : OgrencilerDataGridView.Height = 201
        If OgrencilerDataGridView.Rows.Count = 10 Then OgrencilerDataGridView.Width = 481 : OgrencilerDataGridView.Height = 223
        ' Past 10 rows the height stops at 223 and the width grows by 17 px to leave room for the
        ' vertical scroll bar.
        If OgrencilerDataGridView.Rows.Count > 10 Then OgrencilerDataGridView.Width = 498 : OgrencilerDataGridView.Height = 223
        Return 1
    End Function

    ''' <summary>
    ''' Applies the same sizing to DataGridView1, with widths 433 and 450. An empty list shrinks to
    ''' a 20 px strip. Call this after every change to DataGridView1 so Label2 stays in step.
    ''' </summary>
    Function SilinecekTabloBoyut()
        If DataGridView1.Rows.Count = 0 Then DataGridView1.Width = 433 : DataGridView1.Height = 20
        If DataGridView1.Rows.Count = 1 Then DataGridView1.Width = 433 : DataGridView1.Height = 25
        If DataGridView1.Rows.Count = 2 Then DataGridView1.Width = 433 : DataGridView1.Height = 47
        If DataGridView1.Rows.Count = 3 Then DataGridView1.Width = 433 : DataGridView1.Height = 69
        If DataGridView1.Rows.Count = 4 Then DataGridView1.Width = 433 : DataGridView1.Height = 91
        If DataGridView1.Rows.Count = 5 Then DataGridView1.Width = 433 : DataGridView1.Height = 113
        If DataGridView1.Rows.Count = 6 Then DataGridView1.Width = 433 : DataGridView1.Height = 135
        If DataGridView1.Rows.Count = 7 Then DataGridView1.Width = 433 : DataGridView1.Height = 157
        If DataGridView1.Rows.Count = 8 Then DataGridView1.Width = 433 : DataGridView1.Height = 179
        If DataGridView1.Rows.Count = 9 Then DataGridView1.Width = 433 : DataGridView1.Height = 201
        If DataGridView1.Rows.Count = 10 Then DataGridView1.Width = 433 : DataGridView1.Height = 223
        If DataGridView1.Rows.Count > 10 Then DataGridView1.Width = 450 : DataGridView1.Height = 223

        ' Label2 follows the grid's bottom edge. With 3 rows the height is 69, so Label2.Top is 40
        ' + 69 + 3 = 112.
        Label2.Top = DataGridView1.Top + DataGridView1.Height + 3
        ' The count shown is taken from DataGridView1's rows, not from SecilenMiktar.
        Label2.Text = "Secilen Ogrenci Sayisi: " & DataGridView1.Rows.Count

        Return 1
    End Function

    ''' <summary>
    ''' Removes from DataGridView1 the first row whose column 3 matches the trimmed OgrenciNo
    ''' (column 4) of the student grid's CurrentRow. It must run while CurrentRow is still the row
    ''' just unticked. If two rows share a number, only the first goes.
    ''' </summary>
    Function DGVSIL()
        Dim SatirSayisi, Bak As Integer
        Dim BulunduSimdi As String
        Dim Bulduk As Boolean

        ' The row count is captured once before the loop.
        SatirSayisi = DataGridView1.Rows.Count
        BulunduSimdi = Trim(OgrencilerDataGridView.CurrentRow.Cells(4).Value)

        Bulduk = False
        ' After RemoveAt, later rows shift up while the loop bound stays at the old count. Bulduk
        ' makes the remaining passes skip the lookup, so no removed index is read.
        For Bak = 0 To SatirSayisi - 1
            If Bulduk = False Then
                If Trim(DataGridView1.Rows(Bak).Cells(3).Value) = BulunduSimdi Then
                    DataGridView1.Rows.RemoveAt(Bak)
                    Bulduk = True
                End If
            End If
        Next
        Return 1
    End Function

    '#### FORM YUKLENIRKEN YAPILACAKLAR ####
    Private Sub Form42_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        '1.Veritabaninin yonetilmesi
        BilgilerTableAdapter.Fill(Database2DataSet.Bilgiler)
        ' Mono adds the rows of this hidden grid during the Fill without their values; binding it again reads them.
        BilgilerDataGridView.DataSource = Nothing : BilgilerDataGridView.DataSource = BilgilerBindingSource
        ' Both fills must come before the sort and SiniflariDoldur, which read the bound student
        ' grid. ClearBeforeFill means a refill replaces the rows rather than adding to them.
        OgrencilerTableAdapter.Fill(Database3DataSet.Ogrenciler)

        '2.Form ve Componentlerini Giydir!
        Giydir()
        ' Sorting by column 1 (Sinifi) puts each class's students next to one another.
        ' SiniflariDoldur's neighbour comparison needs that order.
        OgrencilerDataGridView.Sort(OgrencilerDataGridView.Columns(1), System.ComponentModel.ListSortDirection.Ascending)
        SiniflariDoldur()
        OgrencilerTablosuBoyut()
        ' With DataGridView1 still empty, this shrinks it to 20 px and shows a count of 0.
        SilinecekTabloBoyut()

        '3.Kalan Diger Ayarlari Yap!
        CheckBox1.Checked = True
        CheckBox2.Checked = True
        CheckBox3.Checked = True
        CheckBox4.Checked = False
        CheckBox5.Checked = True
        CheckBox6.Checked = True
        ' IslemYap is still False here, so even if this raised CheckedChanged, the handler would
        ' not rebuild anything.
        CheckBox7.Checked = False

        ' From here on, ticking CheckBox7 by hand selects or clears every student.
        IslemYap = True

        ' Both radio buttons sit in Panel1, so checking RadioButton1 unchecks RadioButton2.
        RadioButton1.Checked = True

        ' Cells reset to Color.Empty fall back to these alternating row colours.
        DataGridView1.RowsDefaultCellStyle.BackColor = Color.FromArgb(232, 232, 232)
        DataGridView1.AlternatingRowsDefaultCellStyle.BackColor = Color.FromArgb(242, 242, 242)

        DataGridView3.RowsDefaultCellStyle.BackColor = Color.FromArgb(232, 232, 232)
        DataGridView3.AlternatingRowsDefaultCellStyle.BackColor = Color.FromArgb(242, 242, 242)

        ' Reparenting puts the transparent labels on the header strip images, with positions
        ' relative to those picture boxes.
        Label1.Parent = PictureBox15 : Label1.Left = 0 : Label1.Top = 0
        Label15.Parent = PictureBox6 : Label15.Left = 0 : Label15.Top = 0


    End Sub


    '#### FORMUN CIZILMESI ####
    Private Sub Form42_Paint(sender As Object, e As PaintEventArgs) Handles Me.Paint
        ' The form has no border style, so two nested gray rectangles draw a 2 px frame.
        ' DrawRectangle includes the far edge, hence Width - 1.
        e.Graphics.DrawRectangle(Pens.Gray, 0, 0, Me.Width - 1, Me.Height - 1)
        e.Graphics.DrawRectangle(Pens.Gray, 1, 1, Me.Width - 3, Me.Height - 3)
    End Sub

    '########## BUTON ISLEMLERI ##########
    Private Sub Label3_MouseEnter(sender As Object, e As EventArgs) Handles Label3.MouseEnter
        ' Label3 and Label16 act as buttons. Hover tints them, and MouseLeave restores the form's
        ' background grey.
        Label3.BackColor = Color.FromArgb(193, 208, 227)
    End Sub
    Private Sub Label3_MouseLeave(sender As Object, e As EventArgs) Handles Label3.MouseLeave
        Label3.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub Label16_MouseEnter(sender As Object, e As EventArgs) Handles Label16.MouseEnter
        Label16.BackColor = Color.FromArgb(193, 208, 227)
    End Sub
    Private Sub Label16_MouseLeave(sender As Object, e As EventArgs) Handles Label16.MouseLeave
        Label16.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    '########## ISLEMLERI ##########
    Private Sub CheckBox7_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox7.CheckedChanged

        ' There is nothing to select or clear in an empty student grid.
        If OgrencilerDataGridView.Rows.Count = 0 Then Exit Sub

        If IslemYap = True Then
            ' DataGridView1 is cleared in both branches. Ticking then rebuilds it without
            ' duplicating rows already chosen, and unticking leaves it empty.
            DataGridView1.Rows.Clear()
            If CheckBox7.Checked = True Then
                For i = 0 To OgrencilerDataGridView.Rows.Count - 1
                    OgrencilerDataGridView.Rows(i).Cells(0).Value = True
                    OgrencilerDataGridView.Rows(i).Cells(0).Style.BackColor = SecAnaRenk
                    OgrencilerDataGridView.Rows(i).Cells(1).Style.BackColor = SecAltRenk
                    OgrencilerDataGridView.Rows(i).Cells(2).Style.BackColor = SecAltRenk
                    OgrencilerDataGridView.Rows(i).Cells(3).Style.BackColor = SecAltRenk
                    OgrencilerDataGridView.Rows(i).Cells(4).Style.BackColor = SecAltRenk

                    ' Copies the trimmed Sinifi, Adi, Soyadi and OgrenciNo into DataGridView1's
                    ' four columns, in that order.
                    DataGridView1.Rows.Add(Trim(OgrencilerDataGridView.Rows(i).Cells(1).Value), Trim(OgrencilerDataGridView.Rows(i).Cells(2).Value), Trim(OgrencilerDataGridView.Rows(i).Cells(3).Value), Trim(OgrencilerDataGridView.Rows(i).Cells(4).Value))
                Next i

                SecilenMiktar = OgrencilerDataGridView.Rows.Count
                SilinecekTabloBoyut()
            Else
                For i = 0 To OgrencilerDataGridView.Rows.Count - 1
                    OgrencilerDataGridView.Rows(i).Cells(0).Value = False

                    ' Color.Empty drops the cell override so the grid's default style applies
                    ' again.
                    OgrencilerDataGridView.Rows(i).Cells(0).Style.BackColor = Color.Empty
                    OgrencilerDataGridView.Rows(i).Cells(1).Style.BackColor = Color.Empty
                    OgrencilerDataGridView.Rows(i).Cells(2).Style.BackColor = Color.Empty
                    OgrencilerDataGridView.Rows(i).Cells(3).Style.BackColor = Color.Empty
                    OgrencilerDataGridView.Rows(i).Cells(4).Style.BackColor = Color.Empty
                Next i
                SecilenMiktar = 0
                SilinecekTabloBoyut()
            End If
        End If
    End Sub

    ''' <summary>
    ''' All columns are ReadOnly, so the click does not flip the check box itself; this handler does
    ''' the toggling. It also fires when the text of a name cell is clicked, so that toggles the row
    ''' too.
    ''' </summary>
    Private Sub OgrencilerDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles OgrencilerDataGridView.CellContentClick
        ' A header click has no data row, so there is nothing to toggle.
        If e.RowIndex < 0 Then Exit Sub
        ' A check cell never set holds Nothing, which does not equal True. Such rows go to the
        ' Else branch and become ticked.
        If OgrencilerDataGridView.CurrentRow.Cells(0).Value = True Then
            OgrencilerDataGridView.CurrentRow.Cells(0).Value = False

            OgrencilerDataGridView.CurrentRow.Cells(0).Style.BackColor = Color.Empty
            OgrencilerDataGridView.CurrentRow.Cells(1).Style.BackColor = Color.Empty
            OgrencilerDataGridView.CurrentRow.Cells(2).Style.BackColor = Color.Empty
            OgrencilerDataGridView.CurrentRow.Cells(3).Style.BackColor = Color.Empty
            OgrencilerDataGridView.CurrentRow.Cells(4).Style.BackColor = Color.Empty

            SecilenMiktar = SecilenMiktar - 1

            ' DGVSIL reads CurrentRow, so it must run before anything moves the current row.
            DGVSIL() 'Secilenleri Silmek Icin

            SilinecekTabloBoyut()
        Else
            OgrencilerDataGridView.CurrentRow.Cells(0).Value = True
            OgrencilerDataGridView.CurrentRow.Cells(0).Style.BackColor = SecAnaRenk
            OgrencilerDataGridView.CurrentRow.Cells(1).Style.BackColor = SecAltRenk
            OgrencilerDataGridView.CurrentRow.Cells(2).Style.BackColor = SecAltRenk
            OgrencilerDataGridView.CurrentRow.Cells(3).Style.BackColor = SecAltRenk
            OgrencilerDataGridView.CurrentRow.Cells(4).Style.BackColor = SecAltRenk

            SecilenMiktar = SecilenMiktar + 1
            'Silinecek Ogrenciler Tablosuna Ekle
            DataGridView1.Rows.Add(Trim(OgrencilerDataGridView.CurrentRow.Cells(1).Value), Trim(OgrencilerDataGridView.CurrentRow.Cells(2).Value), Trim(OgrencilerDataGridView.CurrentRow.Cells(3).Value), Trim(OgrencilerDataGridView.CurrentRow.Cells(4).Value)) 'Ogrenci Numarasi Eklensin
            SilinecekTabloBoyut()
        End If

        ' Removing the highlight from the clicked cell lets the selection colours show.
        OgrencilerDataGridView.CurrentCell.Selected = False

        ' The IslemYap guard keeps the CheckBox7 handler from reacting. Without it, unticking one
        ' row out of 30 selected would set CheckBox7 to False, and the handler would clear all the
        ' others too.
        If OgrencilerDataGridView.Rows.Count = SecilenMiktar Then
            IslemYap = False
            CheckBox7.Checked = True
            IslemYap = True
        Else
            IslemYap = False
            CheckBox7.Checked = False
            IslemYap = True
        End If

    End Sub

    ''' <summary>
    ''' Clearing every selection keeps the system highlight off, so only the SecAnaRenk and
    ''' SecAltRenk painting marks chosen rows.
    ''' </summary>
    Private Sub OgrencilerDataGridView_SelectionChanged(sender As Object, e As EventArgs) Handles OgrencilerDataGridView.SelectionChanged
        OgrencilerDataGridView.ClearSelection()
    End Sub

    Private Sub DataGridView1_SelectionChanged(sender As Object, e As EventArgs) Handles DataGridView1.SelectionChanged
        DataGridView1.ClearSelection()
    End Sub
    Private Sub DataGridView3_SelectionChanged(sender As Object, e As EventArgs) Handles DataGridView3.SelectionChanged
        DataGridView3.ClearSelection()
    End Sub

    ''' <summary>
    ''' Ticking a class here changes no student by itself; Label16_Click applies the ticked classes.
    ''' </summary>
    Private Sub DataGridView3_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView3.CellContentClick
        If e.RowIndex < 0 Then Exit Sub
        If DataGridView3.Rows.Count = 0 Then Exit Sub
        If DataGridView3.CurrentRow.Cells(0).Value = False Then
            DataGridView3.CurrentRow.Cells(0).Value = True
            DataGridView3.CurrentRow.Cells(0).Style.BackColor = SecAnaRenk
            DataGridView3.CurrentRow.Cells(1).Style.BackColor = SecAltRenk
        Else
            DataGridView3.CurrentRow.Cells(0).Value = False
            DataGridView3.CurrentRow.Cells(0).Style.BackColor = Color.Empty
            DataGridView3.CurrentRow.Cells(1).Style.BackColor = Color.Empty
        End If
        DataGridView3.CurrentCell.Selected = False
    End Sub

    Private Sub Label3_Click(sender As Object, e As EventArgs) Handles Label3.Click
        Dim SecilenOgrenciMiktari As Integer
        '1. Listimizde secilen Ogrenci Miktarimiza Bakalim!
        SecilenOgrenciMiktari = DataGridView1.Rows.Count
        ' An empty selection stops here with a message, and Form43 is not opened.
        If SecilenOgrenciMiktari = 0 Then
            MsgBox("Lutfen Veli Raporu Almak Istediginiz Ogrencileri Soldaki Listeden Seciniz.", MsgBoxStyle.OkOnly, "Ogrenci Secilmedi")
            Exit Sub
        End If
        ' More than 25 students asks for confirmation first; answering No aborts.
        If SecilenOgrenciMiktari > 25 Then
            If MsgBox(SecilenOgrenciMiktari & " Adet Ogrenci Icin Veli Raporu Olusturulacak. Secilen Ogrenci Sayisinin Fazla Olmasindan Dolayi Bu Islem Bilgisayarinizin Hizina Bagli Olarak Biraz Zaman Alabilir. Devam Etmek Istiyor Musunuz?", vbYesNo, "Uyari!") = vbNo Then Exit Sub
        End If

        ' These Form43 values are reset on every click, just before ShowDialog, so each preview
        ' starts from the same state. ShowDialog blocks until Form43 closes.
        Form43.OgrenciSayimiz = SecilenOgrenciMiktari
        Form43.SiraTut = 0
        Form43.SayfaNo = 1
        Form43.TumsayfaNo = 1
        Form43.BilgiSiraNo = 0
        Form43.BuyukDongu = 0
        Form43.DersAlmayanVarmi = False
        Form43.DataGridView2.Rows.Clear()
        Form43.Label10.Visible = False
        Form43.ShowDialog()
    End Sub

    ''' <summary>
    ''' Replaces the current selection with every student whose class is ticked in DataGridView3.
    ''' </summary>
    Private Sub Label16_Click(sender As Object, e As EventArgs) Handles Label16.Click
        Dim i, j As Integer
        If DataGridView3.Rows.Count = 0 Or OgrencilerDataGridView.Rows.Count = 0 Then Exit Sub

        ' Students picked one by one earlier are dropped here.
        DataGridView1.Rows.Clear()

        'Butun Ogrencilerin Secilmesini Kaldiralim
        For j = 0 To OgrencilerDataGridView.Rows.Count - 1
            OgrencilerDataGridView.Rows(j).Cells(0).Value = False
            OgrencilerDataGridView.Rows(j).Cells(0).Style.BackColor = Color.Empty
            OgrencilerDataGridView.Rows(j).Cells(1).Style.BackColor = Color.Empty
            OgrencilerDataGridView.Rows(j).Cells(2).Style.BackColor = Color.Empty
            OgrencilerDataGridView.Rows(j).Cells(3).Style.BackColor = Color.Empty
            OgrencilerDataGridView.Rows(j).Cells(4).Style.BackColor = Color.Empty
        Next
        SecilenMiktar = 0
        Dim strsinif As String
        'Secilen Siniflari Tespit Edelim
        For i = 0 To DataGridView3.Rows.Count - 1
            ' Classes are visited in list order, so students end up in DataGridView1 grouped by
            ' class. If 9A and 10B are ticked, all 9A rows come before the 10B rows.
            If DataGridView3.Rows(i).Cells(0).Value = True Then
                'Siniflari Tespit Et
                strsinif = DataGridView3.Rows(i).Cells(1).Value
                'Bu Sinifa Ait Olan Ogrencileri Bul
                For j = 0 To OgrencilerDataGridView.Rows.Count - 1
                    ' Both sides are trimmed, matching the trimmed names SiniflariDoldur stored.
                    If Trim(strsinif) = Trim(OgrencilerDataGridView.Rows(j).Cells(1).Value) Then
                        OgrencilerDataGridView.Rows(j).Cells(0).Value = True

                        'Silinecek Ogrenciler Tablosuna Ekle
                        DataGridView1.Rows.Add(Trim(OgrencilerDataGridView.Rows(j).Cells(1).Value), Trim(OgrencilerDataGridView.Rows(j).Cells(2).Value), Trim(OgrencilerDataGridView.Rows(j).Cells(3).Value), Trim(OgrencilerDataGridView.Rows(j).Cells(4).Value))

                        OgrencilerDataGridView.Rows(j).Cells(0).Style.BackColor = SecAnaRenk
                        OgrencilerDataGridView.Rows(j).Cells(1).Style.BackColor = SecAltRenk
                        OgrencilerDataGridView.Rows(j).Cells(2).Style.BackColor = SecAltRenk
                        OgrencilerDataGridView.Rows(j).Cells(3).Style.BackColor = SecAltRenk
                        OgrencilerDataGridView.Rows(j).Cells(4).Style.BackColor = SecAltRenk

                        SecilenMiktar = SecilenMiktar + 1
                    End If

                Next
            End If
        Next i

        ' Same guarded sync as in the cell click, so CheckBox7 appears ticked only when every
        ' student ended up selected.
        If OgrencilerDataGridView.Rows.Count = SecilenMiktar Then
            IslemYap = False
            CheckBox7.Checked = True
            IslemYap = True
        Else
            IslemYap = False
            CheckBox7.Checked = False
            IslemYap = True
        End If

        ' Resizing last makes Label2 show the final count.
        SilinecekTabloBoyut()
    End Sub
End Class
