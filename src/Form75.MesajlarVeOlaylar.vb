Partial Public Class Form75
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds the message for one ticked student from that student's row in DataGridView1, where
    ''' cell 0 holds the student number and cells 1 and 2 hold the two name parts. The checked radio
    ''' button picks the wording: 1 and 3 address the student, 2 and 4 the parent, and 3 and 4 list
    ''' only lessons attended. Lessons come from DataGridView4 in the order TariheGoreOgrenciBul
    ''' sorted it. If no radio button is checked, the result is an empty string.
    ''' </summary>
    Function MesajOlustur(ByVal GelenSatirNo As Integer) As String
        Dim KelimeKontrol As Boolean
        Dim Donuslum As String
        ' Only this side is trimmed. DataGridView4 cell 1 must equal it exactly for a lesson to be
        ' listed.
        Dim Gelen As String = Trim(DataGridView1.Rows(GelenSatirNo).Cells(0).Value)
        Dim SMSMesaj As String = ""
        If RadioButton1.Checked = True Then
            SMSMesaj = "Degerli Ogrencimiz " & Trim(TRKarakterTemizle(DataGridView1.Rows(GelenSatirNo).Cells(1).Value & " " & DataGridView1.Rows(GelenSatirNo).Cells(2).Value)) & _
            ", " & TRKarakterTemizle(CDate(DateTimePicker1.Text)) & " Tarihli Ders Saatleriniz:"
            ' Each matching lesson appends a space, then cell 9 and cell 13 joined by a hyphen, so
            ' two lessons end the text as "...: A-B C-D". As everywhere DataGridView4 is walked,
            ' the loop stops one row before the last.
            For ss = 0 To DataGridView4.Rows.Count - 2
                If DataGridView4.Rows(ss).Cells(1).Value = Gelen Then
                    SMSMesaj = SMSMesaj & " " & Trim(TRKarakterTemizle(DataGridView4.Rows(ss).Cells(9).Value)) & "-" & Trim(TRKarakterTemizle(DataGridView4.Rows(ss).Cells(13).Value))
                End If
            Next
        End If
        ' Parent wording. It is built like the student wording, except the full name is passed
        ' through IyelikEki and no comma follows it.
        If RadioButton2.Checked = True Then
            SMSMesaj = "Degerli Velimiz, Ogrencimiz " & IyelikEki(Trim(TRKarakterTemizle(DataGridView1.Rows(GelenSatirNo).Cells(1).Value & " " & DataGridView1.Rows(GelenSatirNo).Cells(2).Value))) & " " & TRKarakterTemizle(CDate(DateTimePicker1.Text)) & " Tarihli Ders Saatleri:"
            For ss = 0 To DataGridView4.Rows.Count - 2
                If DataGridView4.Rows(ss).Cells(1).Value = Gelen Then
                    SMSMesaj = SMSMesaj & " " & Trim(TRKarakterTemizle(DataGridView4.Rows(ss).Cells(9).Value)) & "-" & Trim(TRKarakterTemizle(DataGridView4.Rows(ss).Cells(13).Value))
                End If
            Next
        End If
        ' Attendance wording. Only lessons whose trimmed cell 12 is exactly "GELDI" are listed,
        ' and KelimeKontrol records whether any were found.
        If RadioButton3.Checked = True Then
            SMSMesaj = "Degerli Ogrencimiz " & Trim(TRKarakterTemizle(DataGridView1.Rows(GelenSatirNo).Cells(1).Value & " " & DataGridView1.Rows(GelenSatirNo).Cells(2).Value)) & ", " & TRKarakterTemizle(CDate(DateTimePicker1.Text)) & " Tarihli Katildiginiz Dersler:"
            KelimeKontrol = False
            For ss = 0 To DataGridView4.Rows.Count - 2
                If DataGridView4.Rows(ss).Cells(1).Value = Gelen And Trim(DataGridView4.Rows(ss).Cells(12).Value) = "GELDI" Then
                    SMSMesaj = SMSMesaj & " " & Trim(TRKarakterTemizle(DataGridView4.Rows(ss).Cells(9).Value)) & "-" & Trim(TRKarakterTemizle(DataGridView4.Rows(ss).Cells(13).Value))
                    KelimeKontrol = True
                End If
            Next
            ' With no attended lesson, the whole text is replaced rather than extended. A sentence
            ' saying the student missed that day's lessons takes its place, so a bare header
            ' ending in a colon is never returned.
            If KelimeKontrol = False Then
                SMSMesaj = "Degerli Ogrencimiz " & Trim(TRKarakterTemizle(DataGridView1.Rows(GelenSatirNo).Cells(1).Value & " " & DataGridView1.Rows(GelenSatirNo).Cells(2).Value)) & ", " & TRKarakterTemizle(CDate(DateTimePicker1.Text)) & " Tarihli Derslerinize Katilmadiniz."
            End If
        End If
        ' Same attendance logic as the branch above, worded for the parent, with the name passed
        ' through IyelikEki.
        If RadioButton4.Checked = True Then
            SMSMesaj = "Degerli Velimiz, Ogrencimiz " & IyelikEki(Trim(TRKarakterTemizle(DataGridView1.Rows(GelenSatirNo).Cells(1).Value & " " & DataGridView1.Rows(GelenSatirNo).Cells(2).Value))) & " " & TRKarakterTemizle(CDate(DateTimePicker1.Text)) & " Tarihli Katildigi Dersler:"
            'EĞER KATILMIŞ İSE True DEĞİLSE False DEĞERİ
            KelimeKontrol = False
            'DONGU ESNASINDA KATILMIŞ İSE KelimeKontrol True DEĞERİNİ ALIYOR
            For ss = 0 To DataGridView4.Rows.Count - 2
                If DataGridView4.Rows(ss).Cells(1).Value = Gelen And Trim(DataGridView4.Rows(ss).Cells(12).Value) = "GELDI" Then
                    SMSMesaj = SMSMesaj & " " & Trim(TRKarakterTemizle(DataGridView4.Rows(ss).Cells(9).Value)) & "-" & Trim(TRKarakterTemizle(DataGridView4.Rows(ss).Cells(13).Value))
                    KelimeKontrol = True
                End If
            Next
            If KelimeKontrol = False Then
                SMSMesaj = "Degerli Velimiz, Ogrencimiz " & IyelikEki(Trim(TRKarakterTemizle(DataGridView1.Rows(GelenSatirNo).Cells(1).Value & " " & DataGridView1.Rows(GelenSatirNo).Cells(2).Value))) & " " & TRKarakterTemizle(CDate(DateTimePicker1.Text)) & " Tarihli Derslerine Katilmamistir."
            End If
        End If
        Donuslum = SMSMesaj
        Return Donuslum
    End Function

    ''' <summary>
    ''' Maps a message's character count to its credit cost. 1 to 160 characters cost 1, 161 to 306
    ''' cost 2, and each further band of 153 characters adds one, up to 6 for 766 to 918. For
    ''' example, a 200-character message returns 2. An empty string, or one longer than 918
    ''' characters, matches no band and returns 0.
    ''' </summary>
    Function KontorBul(ByVal Gelensms As String) As Integer
        '160a kadar 1 kontor
        Dim Geri As Integer
        Dim Sayi As Integer
        Sayi = Len(Gelensms)
        ' The bands don't overlap, so at most one assignment runs. Geri keeps its default of 0
        ' when none does.
        If Sayi > 0 And Sayi < 161 Then
            Geri = 1
        End If
        If Sayi > 160 And Sayi < 307 Then
            Geri = 2
        End If
        If Sayi > 306 And Sayi < 460 Then
            Geri = 3
        End If
        If Sayi > 459 And Sayi < 613 Then
            Geri = 4
        End If
        If Sayi > 612 And Sayi < 766 Then
            Geri = 5
        End If
        If Sayi > 765 And Sayi < 919 Then
            Geri = 6
        End If
        KontorBul = Geri
        Return KontorBul
    End Function

    ''' <summary>
    ''' Joins the digit characters of the input in order and converts them, so "A1-B23" gives 123
    ''' and a string without digits gives 0. Val returns a Double, and the implicit conversion to
    ''' Integer throws an OverflowException when the digits exceed the Integer range, as an 11-digit
    ''' number does.
    ''' </summary>
    Function DizedekiSayiyiBul(ByVal GelenDize As String) As Integer
        Dim chars As Char() = GelenDize.ToCharArray
        Dim sonuc As String = ""
        For Each c As Char In chars
            If Char.IsDigit(c) Then
                sonuc = sonuc & c
            End If
        Next
        DizedekiSayiyiBul = Val(sonuc)
    End Function


    ''' <summary>
    ''' Removes from DataGridView1 the first row whose trimmed student number equals that of
    ''' DataGridView2's current row, undoing the add made when that row was ticked. Y is read before
    ''' the loop, so after a removal the bound exceeds the row count. NumaraBulundu stops any
    ''' further row access, which would otherwise run past the end. If nothing matches, no row is
    ''' removed. It always returns 1.
    ''' </summary>
    Function DGVSIL()
        Dim X As Integer
        Dim Y As Integer
        Y = DataGridView1.Rows.Count
        Dim NumaraBulundu As Boolean
        Dim KarsilastiracakNumara As String
        KarsilastiracakNumara = Trim(DataGridView2.CurrentRow.Cells(1).Value)
        NumaraBulundu = False
        For X = 0 To Y - 1
            If NumaraBulundu = False Then
                If Trim(DataGridView1.Rows(X).Cells(0).Value) = KarsilastiracakNumara Then
                    DataGridView1.Rows.RemoveAt(X)
                    NumaraBulundu = True
                End If
            End If
        Next
        Return 1
    End Function

    ''' <summary>
    ''' Loads both lesson tables for the picked date and copies their rows into DataGridView4 in one
    ''' shared column layout. It then lists each student once in DataGridView2. DataGridView2 is
    ''' never cleared here, so callers must clear it first, as Temizle does, or students appear
    ''' twice.
    ''' </summary>
    Function TariheGoreOgrenciBul()

        '1 DataGridView2 DataGridView4Ile Doluyor.
        '1 dersler bos ise mesaj panel vebilgi bobox gorunuyor.

        Label18.Visible = False
        ' The same date is given as both bounds, so only that day's lessons are returned.
        Me.DerslerTableAdapter.IkiTarihArasiTumDersler(Me.Database3DataSet.Dersler, CDate(DateTimePicker1.Text), CDate(DateTimePicker1.Text))
        Me.GrupDersTableAdapter.IkiTarihArasiTumDersler(Me.Database3DataSet.GrupDers, CDate(Format(DateTimePicker1.Text, "Short Date")), CDate(Format(DateTimePicker1.Text, "Short Date")))

        Dim ss As Integer
        Dim fff As Integer
        Dim Bayrak As Boolean
        Dim Kontol2 As String

        DataGridView4.Rows.Clear()

        ' One-to-one lessons. Slots not filled from Dersler get "*", and "(1-1)" is appended to
        ' cell 13 so the message shows the lesson type. Rows are read up to the second-last row of
        ' DerslerDataGridView.
        If DerslerDataGridView.Rows.Count > 1 Then
            For ss = 0 To DerslerDataGridView.Rows.Count - 2
                DataGridView4.Rows.Add("*", DerslerDataGridView.Rows(ss).Cells(1).Value, "*", DerslerDataGridView.Rows(ss).Cells(3).Value, DerslerDataGridView.Rows(ss).Cells(4).Value, "*", "*", "*", "*", DerslerDataGridView.Rows(ss).Cells(9).Value, DerslerDataGridView.Rows(ss).Cells(10).Value, "*", DerslerDataGridView.Rows(ss).Cells(12).Value, DerslerDataGridView.Rows(ss).Cells(13).Value & "(1-1)")
            Next
        End If

        ' Group lessons fill the same slots from different source columns. Cell 10 is "*", and
        ' cell 13 gets the trimmed group column 11 in brackets. Every row of GrupDersDataGridView
        ' is copied.
        If GrupDersDataGridView.Rows.Count > 0 Then
            For ss = 0 To GrupDersDataGridView.Rows.Count - 1
                DataGridView4.Rows.Add("*", GrupDersDataGridView.Rows(ss).Cells(5).Value, "*", GrupDersDataGridView.Rows(ss).Cells(6).Value, GrupDersDataGridView.Rows(ss).Cells(7).Value, "*", "*", "*", "*", GrupDersDataGridView.Rows(ss).Cells(2).Value, "*", "*", GrupDersDataGridView.Rows(ss).Cells(14).Value, GrupDersDataGridView.Rows(ss).Cells(4).Value & "(" & Trim(GrupDersDataGridView.Rows(ss).Cells(11).Value) & ")")
            Next
        End If

        ' One sort on cell 9 merges both lesson kinds into a single order. MesajOlustur lists
        ' lessons in this order, and the loop below keeps each student's last row in it.
        DataGridView4.Sort(DataGridView4.Columns(9), System.ComponentModel.ListSortDirection.Ascending)

        '-------------------
        If DataGridView4.Rows.Count = 1 Then
            ' A count of 1 is treated as no lessons, matching the loops that skip the last row.
            ' The notice is shown, DataGridView2 gets a fixed size, and OgrencilerTablosuBoyut is
            ' not called.
            Label18.Visible = True
            DataGridView2.Width = 498
            DataGridView2.Height = 157
            Return 1
        End If

        ' A row is added only when no later row has the same student number. A student with
        ' several lessons therefore appears once, unticked, with cells 3, 4 and 10 taken from the
        ' last lesson. For example, for student 17 on rows 2 and 5, row 2 is skipped and row 5 is
        ' added.
        For ss = 0 To DataGridView4.Rows.Count - 2

            Kontol2 = DataGridView4.Rows(ss).Cells(1).Value
            Bayrak = False
            For fff = ss + 1 To DataGridView4.Rows.Count - 2
                If DataGridView4.Rows(fff).Cells(1).Value = Kontol2 Then
                    Bayrak = True
                End If
            Next
            If Bayrak = False Then
                DataGridView2.Rows.Add(False, DataGridView4.Rows(ss).Cells(1).Value, DataGridView4.Rows(ss).Cells(3).Value, DataGridView4.Rows(ss).Cells(4).Value, DataGridView4.Rows(ss).Cells(10).Value)
            End If

        Next

        ' Column 4 of DataGridView2 holds DataGridView4 cell 10.
        DataGridView2.Sort(DataGridView2.Columns(4), System.ComponentModel.ListSortDirection.Ascending)

        OgrencilerTablosuBoyut()

        Return 1


    End Function

    ''' <summary>
    ''' Starts the screen over for the current date. It empties all three grids before
    ''' TariheGoreOgrenciBul, which only adds rows, then rebuilds the list. It also zeroes Label20
    ''' and SecilenMiktar so the tick count starts from nothing.
    ''' </summary>
    Function Temizle()
        DataGridView1.Rows.Clear()
        DataGridView2.Rows.Clear()
        DataGridView3.Rows.Clear()
        SilinecekTabloBoyut()
        MesajTabloBoyut()
        TariheGoreOgrenciBul()
        Label20.Text = "0"
        ' This raises CheckedChanged only if the box was ticked. Its handler then unticks the
        ' freshly built rows, which are already unticked.
        CheckBox7.Checked = False
        SecilenMiktar = 0
        Return 1
    End Function

    ''' <summary>
    ''' Loads Bilgiler and Dersler, then sets the message type and today's date and builds the list.
    ''' It styles the grids and only then sets IslemYap to True, so the select-all box acts on later
    ''' clicks.
    ''' </summary>
    Private Sub Form75_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.BilgilerTableAdapter.Fill(Me.Database2DataSet.Bilgiler)
        Me.DerslerTableAdapter.Fill(Me.Database3DataSet.Dersler)

        Panel5.Visible = False
        Giydir()
        RadioButton2.Checked = True
        ' If this changes the picker's value, ValueChanged already runs Temizle, so the list can
        ' be built twice. The explicit call below covers a picker already set to today.
        DateTimePicker1.Text = Today.Date
        Temizle()

        DataGridView1.RowsDefaultCellStyle.BackColor = Color.FromArgb(232, 232, 232)
        DataGridView1.AlternatingRowsDefaultCellStyle.BackColor = Color.FromArgb(242, 242, 242)
        DataGridView2.RowsDefaultCellStyle.BackColor = Color.FromArgb(232, 232, 232)
        DataGridView2.AlternatingRowsDefaultCellStyle.BackColor = Color.FromArgb(242, 242, 242)
        DataGridView3.RowsDefaultCellStyle.BackColor = Color.FromArgb(232, 232, 232)
        DataGridView3.AlternatingRowsDefaultCellStyle.BackColor = Color.FromArgb(242, 242, 242)

        IslemYap = True

        ' Each label becomes a child of a picture box, placed at its top-left corner, so it is
        ' drawn over the image and moves with it.
        Label91.Parent = PictureBox35
        Label91.Left = 0
        Label91.Top = 0

        Label113.Parent = PictureBox21
        Label113.Left = 0
        Label113.Top = 0

        Label1.Parent = PictureBox18
        Label1.Left = 0
        Label1.Top = 0

        Label2.Parent = PictureBox12
        Label2.Left = 0
        Label2.Top = 0

    End Sub

    ''' <summary>
    ''' Draws a double gray border at the form's edge. Sizes are reduced by 1 and 3 because
    ''' DrawRectangle covers one pixel more than the width and height given.
    ''' </summary>
    Private Sub Form75_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        e.Graphics.DrawRectangle(Pens.Gray, 0, 0, Width - 1, Height - 1)
        e.Graphics.DrawRectangle(Pens.Gray, 1, 1, Width - 3, Height - 3)
    End Sub
    Private Sub Label11_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles Label11.MouseEnter
        Label11.BackColor = Color.FromArgb(193, 208, 227)
    End Sub
    Private Sub Label11_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles Label11.MouseLeave
        Label11.BackColor = Color.FromArgb(242, 242, 242)
    End Sub
    Private Sub Label25_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles Label25.MouseEnter
        Label25.BackColor = Color.FromArgb(193, 208, 227)
    End Sub
    Private Sub Label25_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles Label25.MouseLeave
        Label25.BackColor = Color.FromArgb(242, 242, 242)
    End Sub
    ''' <summary>
    ''' Clearing every selection keeps the default highlight off, so the tick colours on
    ''' DataGridView2 rows stay visible.
    ''' </summary>
    Private Sub DataGridView1_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1.SelectionChanged
        DataGridView1.ClearSelection()
    End Sub
    Private Sub DataGridView2_SelectionChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DataGridView2.SelectionChanged
        DataGridView2.ClearSelection()
    End Sub
    Private Sub DataGridView3_SelectionChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DataGridView3.SelectionChanged
        DataGridView3.ClearSelection()
    End Sub
    ''' <summary>
    ''' The calendar title colour and Label5 and Label6 mark the picker while it has focus.
    ''' LostFocus undoes both.
    ''' </summary>
    Private Sub DateTimePicker1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles DateTimePicker1.GotFocus
        DateTimePicker1.CalendarTitleBackColor = Color.PaleGoldenrod
        Label5.Visible = True
        Label6.Visible = True
    End Sub
    Private Sub DateTimePicker1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles DateTimePicker1.LostFocus
        DateTimePicker1.CalendarTitleBackColor = Color.White
        Label5.Visible = False
        Label6.Visible = False
    End Sub
    ''' <summary>
    ''' Any date change rebuilds the list and drops all ticks.
    ''' </summary>
    Private Sub DateTimePicker1_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DateTimePicker1.ValueChanged
        Temizle()
    End Sub
    ''' <summary>
    ''' Changing the message type clears DataGridView3 and zeroes Label20, so nothing in the old
    ''' wording remains. A switch raises the handler of both the old button and the new one, so this
    ''' reset runs twice.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        DataGridView3.Rows.Clear()
        Label20.Text = "0"
        MesajTabloBoyut()
    End Sub
    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        DataGridView3.Rows.Clear()
        Label20.Text = "0"
        MesajTabloBoyut()
    End Sub
    Private Sub RadioButton3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton3.CheckedChanged
        DataGridView3.Rows.Clear()
        Label20.Text = "0"
        MesajTabloBoyut()
    End Sub
    Private Sub RadioButton4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton4.CheckedChanged
        DataGridView3.Rows.Clear()
        Label20.Text = "0"
        MesajTabloBoyut()
    End Sub
    ''' <summary>
    ''' With an empty list this does nothing. While IslemYap is False,
    ''' DataGridView2_CellContentClick is only syncing the box to the ticks, so the grids are left
    ''' as they are.
    ''' </summary>
    Private Sub CheckBox7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox7.CheckedChanged

        If DataGridView2.Rows.Count = 0 Then
            Exit Sub
        End If

        ' DataGridView1 is emptied first. Ticking all then rebuilds it without duplicates, and
        ' unticking all leaves it empty.
        If IslemYap = True Then
            'EĞER CHECKBOX TRUE DEĞERİNE SAHİP İSE
            DataGridView1.Rows.Clear()
            DataGridView3.Rows.Clear()
            Label20.Text = "0"
            Dim ss As Integer
            If CheckBox7.Checked = True Then
                'DataGridView2İDEKİ DÖNGÜ İLE KOLONLAR TRUE VE FONKSİYON RENKLER DEĞİŞTİRİLİYOR
                For ss = 0 To DataGridView2.Rows.Count - 1
                    DataGridView2.Rows(ss).Cells(0).Value = True
                    DataGridView2.Rows(ss).Cells(0).Style.BackColor = SecAnaRenk
                    DataGridView2.Rows(ss).Cells(1).Style.BackColor = SecAltRenk
                    DataGridView2.Rows(ss).Cells(2).Style.BackColor = SecAltRenk
                    DataGridView2.Rows(ss).Cells(3).Style.BackColor = SecAltRenk
                    DataGridView2.Rows(ss).Cells(4).Style.BackColor = SecAltRenk
                    DataGridView1.Rows.Add(Trim(DataGridView2.Rows(ss).Cells(1).Value), Trim(DataGridView2.Rows(ss).Cells(2).Value), Trim(DataGridView2.Rows(ss).Cells(3).Value), Trim(DataGridView2.Rows(ss).Cells(4).Value))
                Next
                ' SecilenMiktar must equal the number of ticked rows, because
                ' DataGridView2_CellContentClick compares it with the row count to set this box.
                SecilenMiktar = DataGridView2.Rows.Count
                SilinecekTabloBoyut()
            Else
                'DataGridView2İDEKİ DÖNGÜ İLE KOLONLAR FALSE VE FONKSİYON RENKLER DEĞİŞTİRİLİYOR
                For ss = 0 To DataGridView2.Rows.Count - 1
                    DataGridView2.Rows(ss).Cells(0).Value = False
                    DataGridView2.Rows(ss).Cells(0).Style.BackColor = Color.Empty
                    DataGridView2.Rows(ss).Cells(1).Style.BackColor = Color.Empty
                    DataGridView2.Rows(ss).Cells(2).Style.BackColor = Color.Empty
                    DataGridView2.Rows(ss).Cells(3).Style.BackColor = Color.Empty
                    DataGridView2.Rows(ss).Cells(4).Style.BackColor = Color.Empty
                Next
                SecilenMiktar = 0
                SilinecekTabloBoyut()
            End If
        End If


    End Sub
    ''' <summary>
    ''' Toggles the current row's tick. Header clicks are ignored, and a content click in any
    ''' column toggles the row. Ticking colours the row, adds 1 to SecilenMiktar and appends the
    ''' student to DataGridView1. Unticking clears the colours, subtracts 1, and calls DGVSIL to
    ''' remove the student.
    ''' </summary>
    Private Sub DataGridView2_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView2.CellContentClick

        If e.RowIndex < 0 Then
            Exit Sub
        End If

        DataGridView3.Rows.Clear()
        Label20.Text = "0"

        If DataGridView2.CurrentRow.Cells(0).Value = True Then
            DataGridView2.CurrentRow.Cells(0).Value = False
            DataGridView2.CurrentRow.Cells(0).Style.BackColor = Color.Empty
            DataGridView2.CurrentRow.Cells(1).Style.BackColor = Color.Empty
            DataGridView2.CurrentRow.Cells(2).Style.BackColor = Color.Empty
            DataGridView2.CurrentRow.Cells(3).Style.BackColor = Color.Empty
            DataGridView2.CurrentRow.Cells(4).Style.BackColor = Color.Empty
            SecilenMiktar = SecilenMiktar - 1
            DGVSIL()
            SilinecekTabloBoyut()
        Else
            DataGridView2.CurrentRow.Cells(0).Value = True
            DataGridView2.CurrentRow.Cells(0).Style.BackColor = SecAnaRenk
            DataGridView2.CurrentRow.Cells(1).Style.BackColor = SecAltRenk
            DataGridView2.CurrentRow.Cells(2).Style.BackColor = SecAltRenk
            DataGridView2.CurrentRow.Cells(3).Style.BackColor = SecAltRenk
            DataGridView2.CurrentRow.Cells(4).Style.BackColor = SecAltRenk
            SecilenMiktar = SecilenMiktar + 1
            DataGridView1.Rows.Add(Trim(DataGridView2.CurrentRow.Cells(1).Value), Trim(DataGridView2.CurrentRow.Cells(2).Value), Trim(DataGridView2.CurrentRow.Cells(3).Value), Trim(DataGridView2.CurrentRow.Cells(4).Value))
            SilinecekTabloBoyut()
        End If

        DataGridView2.CurrentCell.Selected = False
        ' The select-all box follows the count. With 3 rows and 2 ticked, ticking the third makes
        ' SecilenMiktar 3, and the box becomes ticked. IslemYap is False meanwhile, so the box's
        ' handler doesn't rebuild DataGridView1.
        If DataGridView2.Rows.Count = SecilenMiktar Then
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
    ''' Orders numeric cells by value, so "9" sorts before "10" rather than after it as text
    ''' comparison would place it. A non-numeric first value returns with Handled still False, so
    ''' the default comparison applies. A second value that can't convert to Decimal throws before
    ''' Handled is set, and the exception is caught with the same result.
    ''' </summary>
    Private Sub DataGridView3_SortCompare(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewSortCompareEventArgs) Handles DataGridView3.SortCompare
        'MOBİL VE TELEFONLARIN DOĞRU SIRALANMASI İÇİN
        If Not IsNumeric(e.CellValue1) Then Exit Sub
        Try
            Dim sayi1 As Decimal = e.CellValue1
            Dim sayi2 As Decimal = e.CellValue2
            If (sayi1 = sayi2) Then
                e.SortResult = 0
            ElseIf (sayi2 > sayi1) Then
                e.SortResult = -1
            Else
                e.SortResult = 1
            End If
            e.Handled = True
        Catch ex As Exception
        End Try
    End Sub

End Class
