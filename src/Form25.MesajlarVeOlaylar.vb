Partial Public Class Form25
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds one student's reminder text from the student number in column 0 of DataGridView1 row
    ''' GelenSatirNo. It refills Database3DataSet.TaksitPlanlari with that student's installments
    ''' and then reads TaksitPlanlariDataGridView, so it depends on that grid showing the rows just
    ''' filled. The shared table is overwritten on each call.
    ''' </summary>
    Function MesajOlustur(ByVal GelenSatirNo As Integer) As String
        Dim BuOgrenciSadeceBirTaksidiVar As Boolean
        Dim BuTaksitinTarihi As DateTime
        Dim BuTaksidinTutari As Decimal
        Dim BuOgrenciIcinOlusacakMesaj = ""
        Dim SatirSayisi As Integer
        Dim BuOgrencininOkulNumarasi = Trim(DataGridView1.Rows(GelenSatirNo).Cells(0).Value)

        ' RadioButton1 picks overdue installments as of today, and RadioButton2 picks installments
        ' due between the two pickers. The same choice later selects the closing sentence.
        If RadioButton1.Checked Then
            Me.TaksitPlanlariTableAdapter.OgrencininVadesiGecmisleri(Me.Database3DataSet.TaksitPlanlari, Format(Today.Date, "Short date"), Trim(BuOgrencininOkulNumarasi))
        End If

        If RadioButton2.Checked Then
            Me.TaksitPlanlariTableAdapter.IkiTarihArasiOgrenci(Me.Database3DataSet.TaksitPlanlari, Format(DateTimePicker1.Text, "Short date"), Format(DateTimePicker2.Text, "Short date"), Trim(BuOgrencininOkulNumarasi))
        End If

        ' The greeting follows the recipient choice. RadioButton3 addresses the parent and
        ' RadioButton4 addresses the student, which matches the phone number that Label25_Click
        ' chooses.
        If RadioButton3.Checked Then BuOgrenciIcinOlusacakMesaj = "Degerli Velimiz; "
        If RadioButton4.Checked Then BuOgrenciIcinOlusacakMesaj = "Degerli Ogrencimiz; "
        ' The flag marks the first installment, so the separator ", " goes only between entries
        ' and never before the first one.
        BuOgrenciSadeceBirTaksidiVar = True
        For SatirSayisi = 0 To TaksitPlanlariDataGridView.Rows.Count - 1
            ' Column 4 holds the due date and column 5 the amount. An amount of 1500 prints with
            ' thousands grouping and two decimals, using the current culture's separators.
            BuTaksitinTarihi = TaksitPlanlariDataGridView.Rows(SatirSayisi).Cells(4).Value
            BuTaksidinTutari = TaksitPlanlariDataGridView.Rows(SatirSayisi).Cells(5).Value
            If BuOgrenciSadeceBirTaksidiVar Then
                'ilk taksit
                BuOgrenciIcinOlusacakMesaj = BuOgrenciIcinOlusacakMesaj & Format(BuTaksitinTarihi, "Short date") & " tarihli " & Format(BuTaksidinTutari, "#,##0.00") & " TL"
                BuOgrenciSadeceBirTaksidiVar = False
            Else
                'diger taksitler
                BuOgrenciIcinOlusacakMesaj = BuOgrenciIcinOlusacakMesaj & ", " & Format(BuTaksitinTarihi, "Short date") & " tarihli " & Format(BuTaksidinTutari, "#,##0.00") & " TL"
            End If
        Next

        ' Two or more installments take the plural wording and one takes the singular. With no
        ' rows the text is only the greeting plus the singular sentence.
        If TaksitPlanlariDataGridView.Rows.Count > 1 Then
            If RadioButton1.Checked Then  'vadesi gecmiş taksitler secilmiş ise
                BuOgrenciIcinOlusacakMesaj &= " tutarindaki taksitlerinizin son odeme tarihi gecmistir."
            End If
            If RadioButton2.Checked Then  'iki tarih arası taksitler secilmiş ise
                BuOgrenciIcinOlusacakMesaj &= " tutarindaki taksitlerinizin son odeme tarihi yaklasmistir."
            End If
        Else
            If RadioButton1.Checked Then  'vadesi gecmiş taksitler secilmiş ise
                BuOgrenciIcinOlusacakMesaj &= " tutarindaki taksitinizin son odeme tarihi gecmistir."
            End If
            If RadioButton2.Checked Then  'iki tarih arası taksitler secilmiş ise
                BuOgrenciIcinOlusacakMesaj &= " tutarindaki taksitinizin son odeme tarihi yaklasmistir."
            End If
        End If

        ' RadioButton5 adds a closing note telling the reader to ignore the reminder if payment
        ' was already made.
        If RadioButton5.Checked Then BuOgrenciIcinOlusacakMesaj &= " Odeme yaptiysaniz bu mesaji dikkate almayiniz."
        Return BuOgrenciIcinOlusacakMesaj
    End Function
    ''' <summary>
    ''' Percent-encodes a string one character at a time. ASCII letters and digits pass through
    ''' unchanged, and every other character becomes "%" plus two hex digits of its Asc value. For
    ''' example, "&amp;" (Asc 38) becomes "%26".
    ''' </summary>
    Function URLEncode(ByVal StringToEncode As String, Optional ByVal ArtiKullan As Boolean = False) As String
        Dim TempAns As String
        Dim CurChr As Integer
        CurChr = 1
        ' The loop stops once CurChr has passed the last character, so an empty input returns the
        ' uninitialised TempAns.
        Do Until CurChr - 1 = Len(StringToEncode)
            Select Case Asc(Mid(StringToEncode, CurChr, 1))
                Case 48 To 57, 65 To 90, 97 To 122
                    TempAns = TempAns & Mid(StringToEncode, CurChr, 1)
                ' With ArtiKullan set, a space becomes "+" (form style). Otherwise it becomes
                ' "%20", so "a b" gives either "a+b" or "a%20b".
                Case 32
                    If ArtiKullan Then
                        TempAns = TempAns & "+"
                    Else
                        TempAns = TempAns & "%" & Hex(32)
                    End If
                Case Else
                    ' Right("00" & ...) left-pads single-digit hex codes. For example, a tab (Asc
                    ' 9) gives "%09".
                    TempAns = TempAns & "%" _
                        & Microsoft.VisualBasic.Right("00" & Hex(Asc(Mid(StringToEncode, _
                        CurChr, 1))), 2)
            End Select
            CurChr = CurChr + 1
        Loop
        URLEncode = TempAns
    End Function

    ''' <summary>
    ''' Maps a message length to SMS credits: 1–160 characters give 1, 161–306 give 2, 307–459 give
    ''' 3, 460–612 give 4, 613–765 give 5, and 766–918 give 6. An empty message or one over 918
    ''' characters matches no band and returns the function's default of 0. For example, a
    ''' 200-character reminder costs 2.
    ''' </summary>
    Function KontorBul(ByVal Gelensms As String) As Integer
        Dim GelenKarakterSayisi As Integer
        GelenKarakterSayisi = Len(Gelensms)
        If GelenKarakterSayisi > 0 And GelenKarakterSayisi < 161 Then KontorBul = 1
        If GelenKarakterSayisi > 160 And GelenKarakterSayisi < 307 Then KontorBul = 2
        If GelenKarakterSayisi > 306 And GelenKarakterSayisi < 460 Then KontorBul = 3
        If GelenKarakterSayisi > 459 And GelenKarakterSayisi < 613 Then KontorBul = 4
        If GelenKarakterSayisi > 612 And GelenKarakterSayisi < 766 Then KontorBul = 5
        If GelenKarakterSayisi > 765 And GelenKarakterSayisi < 919 Then KontorBul = 6
    End Function

    ''' <summary>
    ''' Keeps only the digit characters and converts them to an Integer. For example, "0 (532) 123"
    ''' becomes "0532123" and then 532123. A string with no digits gives Val("") = 0. More digits
    ''' than fit in an Integer make CInt raise an overflow exception.
    ''' </summary>
    Public Function DizedekiSayiyiBul(ByVal GelenDize As String) As Integer
        Dim c() As Char = GelenDize.ToCharArray()
        Dim donecek = ""
        For Each ch In c
            If Char.IsDigit(ch) Then
                donecek &= ch
            End If
        Next
        DizedekiSayiyiBul = CInt(Val(donecek))
    End Function

    ''' <summary>
    ''' Replaces Turkish letters with plain ASCII look-alikes, one Replace pass per character, and
    ''' returns the result.
    ''' </summary>
    Function TRKarakterTemizle(ByVal GelenStr As String) As String
        Dim DonecekDize = Replace(GelenStr, "İ", "I")
        DonecekDize = Replace(DonecekDize, "Ö", "O")
        DonecekDize = Replace(DonecekDize, "ö", "o")
        DonecekDize = Replace(DonecekDize, "ı", "i")
        DonecekDize = Replace(DonecekDize, "Ğ", "G")
        DonecekDize = Replace(DonecekDize, "ğ", "g")
        DonecekDize = Replace(DonecekDize, "Ş", "S")
        DonecekDize = Replace(DonecekDize, "ş", "s")
        DonecekDize = Replace(DonecekDize, "Ç", "C")
        DonecekDize = Replace(DonecekDize, "ç", "c")
        DonecekDize = Replace(DonecekDize, "Ü", "U")
        DonecekDize = Replace(DonecekDize, "ü", "u")
        TRKarakterTemizle = DonecekDize
    End Function

    ''' <summary>
    ''' Swaps "&amp;", "&lt;" and "&gt;" for fixed bar-delimited tokens and turns double quotes into
    ''' single quotes. "&amp;" is replaced first, so the "&amp;" characters are gone before the
    ''' other tokens are written.
    ''' </summary>
    Function OzelKarakterTemizle(ByVal Gelen As String) As String
        Dim DonecekDize = Replace(Gelen, "&", "|31|")
        DonecekDize = Replace(DonecekDize, "<", "|42|")
        DonecekDize = Replace(DonecekDize, ">", "|44|")
        DonecekDize = Replace(DonecekDize, Chr(34), "'")
        OzelKarakterTemizle = DonecekDize
    End Function

    ''' <summary>
    ''' Empties the student list (DataGridView2), the selection (DataGridView1) and the message list
    ''' (DataGridView3), and zeroes the count and credit labels. SecilenMiktar and CheckBox7 are
    ''' left for callers to reset. The return value of 1 is ignored by every caller shown.
    ''' </summary>
    Public Function Temizle()
        DataGridView1.Rows.Clear()
        DataGridView2.Rows.Clear()
        DataGridView3.Rows.Clear()
        Label12.Text = "Secilen Ogrenci Sayisi: 0"
        Label22.Text = "0"
        Temizle = 1
    End Function

    ''' <summary>
    ''' Sets the default options (overdue installments, parent recipient, closing note on), hides
    ''' the date-range panel and starts with empty grids.
    ''' </summary>
    Private Sub Form25_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Giydir()
        Panel2.Visible = False
        Panel10.Visible = False

        ' RadioButton1 is set while Panel2 is already hidden. If this unchecks RadioButton2, its
        ' handler keeps Panel2 hidden and clears the lists again.
        RadioButton1.Checked = True
        RadioButton3.Checked = True
        RadioButton5.Checked = True

        Me.BilgilerTableAdapter.Fill(Me.Database2DataSet.Bilgiler)

        Temizle()

        ' Gives the three grids alternating grey row colours. Selected student rows override these
        ' colours with per-cell styles.
        DataGridView1.RowsDefaultCellStyle.BackColor = Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(232, Byte), Integer))
        DataGridView1.AlternatingRowsDefaultCellStyle.BackColor = Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        DataGridView2.RowsDefaultCellStyle.BackColor = Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(232, Byte), Integer))
        DataGridView2.AlternatingRowsDefaultCellStyle.BackColor = Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        DataGridView3.RowsDefaultCellStyle.BackColor = Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(232, Byte), Integer))
        DataGridView3.AlternatingRowsDefaultCellStyle.BackColor = Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))

        CheckBox7.Checked = False
        ' IslemYap starts out True so that the select-all checkbox handler is active. It is set to
        ' False only around programmatic changes to CheckBox7.
        IslemYap = True
        SecilenMiktar = 0

        ' Each label is re-parented onto a picture box at (0,0), so it draws inside the image with
        ' the image as its background.
        Label91.Parent = PictureBox35
        Label91.Left = 0
        Label91.Top = 0

        Label113.Parent = PictureBox21
        Label113.Left = 0
        Label113.Top = 0

        Label1.Parent = PictureBox18
        Label1.Left = 0
        Label1.Top = 0

        Label3.Parent = PictureBox12
        Label3.Left = 0
        Label3.Top = 0

    End Sub

    ''' <summary>
    ''' Draws a two-pixel grey frame, as two nested rectangles one pixel apart, along the form's
    ''' edge.
    ''' </summary>
    Private Sub Form25_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        e.Graphics.DrawRectangle(Pens.Gray, 0, 0, Me.Width - 1, Me.Height - 1)
        e.Graphics.DrawRectangle(Pens.Gray, 1, 1, Me.Width - 3, Me.Height - 3)
    End Sub

    ''' <summary>
    ''' Hover feedback: the label gets a blue tint on enter and returns to the panel grey on leave.
    ''' The same pair is used for Label21 and Label25.
    ''' </summary>
    Private Sub Label11_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label11.MouseEnter
        Label11.BackColor = Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(227, Byte), Integer))
    End Sub


    Private Sub Label11_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label11.MouseLeave
        Label11.BackColor = Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
    End Sub

    Private Sub Label21_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label21.MouseEnter
        Label21.BackColor = Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(227, Byte), Integer))
    End Sub


    Private Sub Label21_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label21.MouseLeave
        Label21.BackColor = Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
    End Sub

    Private Sub Label25_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label25.MouseEnter
        Label25.BackColor = Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(227, Byte), Integer))
    End Sub

    Private Sub Label25_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label25.MouseLeave
        Label25.BackColor = Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
    End Sub

    ''' <summary>
    ''' Clearing the selection on every change keeps the default highlight from showing, so the only
    ''' visible marking is the checkbox-cell colouring.
    ''' </summary>
    Private Sub DataGridView1_SelectionChanged(sender As Object, e As EventArgs) Handles DataGridView1.SelectionChanged
        DataGridView1.ClearSelection()
    End Sub

    Private Sub DataGridView2_SelectionChanged(sender As Object, e As EventArgs) Handles DataGridView2.SelectionChanged
        DataGridView2.ClearSelection()
    End Sub

    Private Sub DataGridView3_SelectionChanged(sender As Object, e As EventArgs) Handles DataGridView3.SelectionChanged
        DataGridView3.ClearSelection()
    End Sub

    ''' <summary>
    ''' This handler also fires when RadioButton2 is unchecked, so switching between overdue and
    ''' date-range mode both shows or hides the date panel and discards the current lists and
    ''' selection count.
    ''' </summary>
    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        If RadioButton2.Checked Then
            Panel2.Visible = True
        Else
            Panel2.Visible = False
        End If
        CheckBox7.Checked = False
        SecilenMiktar = 0
        Temizle()
    End Sub

    ''' <summary>
    ''' Messages already built no longer match the changed option, so the message grid and credit
    ''' total are cleared and the messages must be rebuilt.
    ''' </summary>
    Private Sub RadioButton4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton4.CheckedChanged
        DataGridView3.Rows.Clear()
        Label22.Text = "0"
    End Sub

    Private Sub RadioButton6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton6.CheckedChanged
        DataGridView3.Rows.Clear()
        Label22.Text = "0"
    End Sub

    ''' <summary>
    ''' The found student list depends on the range, so any date change empties the grids.
    ''' SecilenMiktar and CheckBox7 are not reset here.
    ''' </summary>
    Private Sub DateTimePicker1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker1.ValueChanged
        Temizle()
    End Sub

    Private Sub DateTimePicker2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker2.ValueChanged
        Temizle()
    End Sub

    ''' <summary>
    ''' While a picker has focus, its calendar header is tinted and two helper labels are shown.
    ''' They are hidden again when focus leaves.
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

    Private Sub DateTimePicker2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles DateTimePicker2.GotFocus
        DateTimePicker2.CalendarTitleBackColor = Color.PaleGoldenrod
        Label2.Visible = True
        Label4.Visible = True
    End Sub

    Private Sub DateTimePicker2_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles DateTimePicker2.LostFocus
        DateTimePicker2.CalendarTitleBackColor = Color.White
        Label2.Visible = False
        Label4.Visible = False
    End Sub

    ''' <summary>
    ''' Select-all toggle for DataGridView2. It does nothing when the list is empty or when IslemYap
    ''' is False. The False case is how DataGridView2_CellContentClick syncs the box without
    ''' triggering a rebuild.
    ''' </summary>
    Private Sub CheckBox7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox7.CheckedChanged
        If DataGridView2.Rows.Count = 0 Then Exit Sub
        If IslemYap Then
            ' DataGridView1 is emptied first, so checking rebuilds the selection from scratch with
            ' no duplicates and unchecking leaves it empty. The message grid is cleared because
            ' the selection changes.
            DataGridView1.Rows.Clear()
            DataGridView3.Rows.Clear()
            Label22.Text = "0"
            Dim NoSatirv2 As Integer

            If CheckBox7.Checked Then
                For NoSatirv2 = 0 To DataGridView2.Rows.Count - 1
                    ' Column 0 is the checkbox. Columns 1–4 (student number, two name parts and
                    ' the value shown in the message grid's first column) are copied into
                    ' DataGridView1 columns 0–3.
                    DataGridView2.Rows(NoSatirv2).Cells(0).Value = True
                    DataGridView2.Rows(NoSatirv2).Cells(0).Style.BackColor = SecAnaRenk
                    DataGridView2.Rows(NoSatirv2).Cells(1).Style.BackColor = SecAltRenk
                    DataGridView2.Rows(NoSatirv2).Cells(2).Style.BackColor = SecAltRenk
                    DataGridView2.Rows(NoSatirv2).Cells(3).Style.BackColor = SecAltRenk
                    DataGridView2.Rows(NoSatirv2).Cells(4).Style.BackColor = SecAltRenk
                    DataGridView1.Rows.Add(Trim(DataGridView2.Rows(NoSatirv2).Cells(1).Value), Trim(DataGridView2.Rows(NoSatirv2).Cells(2).Value), Trim(DataGridView2.Rows(NoSatirv2).Cells(3).Value), Trim(DataGridView2.Rows(NoSatirv2).Cells(4).Value))
                Next
                ' After select-all, the count equals the row count. This is what CellContentClick
                ' compares against.
                SecilenMiktar = DataGridView2.Rows.Count
                SilinecekTabloBoyut()
            Else
                For NoSatirv2 = 0 To DataGridView2.Rows.Count - 1
                    DataGridView2.Rows(NoSatirv2).Cells(0).Value = False
                    DataGridView2.Rows(NoSatirv2).Cells(0).Style.BackColor = Color.Empty
                    DataGridView2.Rows(NoSatirv2).Cells(1).Style.BackColor = Color.Empty
                    DataGridView2.Rows(NoSatirv2).Cells(2).Style.BackColor = Color.Empty
                    DataGridView2.Rows(NoSatirv2).Cells(3).Style.BackColor = Color.Empty
                    DataGridView2.Rows(NoSatirv2).Cells(4).Style.BackColor = Color.Empty
                Next
                SecilenMiktar = 0
                SilinecekTabloBoyut()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Toggles the current row in or out of the selection, keeps SecilenMiktar in step, and then
    ''' syncs CheckBox7. It uses CurrentRow rather than e.RowIndex, so it relies on the click having
    ''' made the clicked row current.
    ''' </summary>
    Private Sub DataGridView2_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView2.CellContentClick
        If e.RowIndex < 0 Then Exit Sub
        DataGridView3.Rows.Clear()
        Label22.Text = "0"

        ' Only rows added with an explicit Boolean reach this compare, so the value is always True
        ' or False.
        If DataGridView2.CurrentRow.Cells(0).Value = True Then
            DataGridView2.CurrentRow.Cells(0).Value = False
            DataGridView2.CurrentRow.Cells(0).Style.BackColor = Color.Empty
            DataGridView2.CurrentRow.Cells(1).Style.BackColor = Color.Empty
            DataGridView2.CurrentRow.Cells(2).Style.BackColor = Color.Empty
            DataGridView2.CurrentRow.Cells(3).Style.BackColor = Color.Empty
            DataGridView2.CurrentRow.Cells(4).Style.BackColor = Color.Empty
            SecilenMiktar = SecilenMiktar - 1
            ' On deselect, the counter is decreased before DGVSIL runs. On select, the row's four
            ' values are appended to DataGridView1 in the same column order as select-all.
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

        ' The flag is lowered around the assignment so that CheckBox7_CheckedChanged does not
        ' clear and rebuild DataGridView1. For example, with three students selected one by one,
        ' the third click makes SecilenMiktar 3, equal to the row count, and the box ticks.
        ' Unticking one student drops the count to 2 and the box clears, while the other two stay
        ' selected.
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
    ''' Sorts the message grid numerically when both values convert to Decimal, so a credit count of
    ''' 2 sorts before 10 instead of after it, as text order would put it. If the first value is not
    ''' numeric, or the second fails CDec and lands in the Catch, Handled stays False and the grid
    ''' falls back to its default comparison.
    ''' </summary>
    Private Sub DataGridView3_SortCompare(ByVal sender As Object, ByVal e As DataGridViewSortCompareEventArgs) Handles DataGridView3.SortCompare

        If Not IsNumeric(e.CellValue1) Then Exit Sub

        Try
            Dim VAL1 As Decimal = CDec(e.CellValue1)
            Dim VAL2 As Decimal = CDec(e.CellValue2)

            ' SortResult -1 puts CellValue1 first. For example, VAL1 = 2 and VAL2 = 10 gives -1.
            If VAL1 = VAL2 Then
                e.SortResult = 0
                GoTo done

            ElseIf VAL2 > VAL1 Then
                e.SortResult = -1
                GoTo done
            Else
                e.SortResult = 1
                GoTo done
            End If

done:
            e.Handled = True
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Loads the student list. In date-range mode it first checks the range, then queries
    ''' installments, sorts them by student number and adds each student to DataGridView2 once,
    ''' skipping students found in SilinenOgrenciler.
    ''' </summary>
    Private Sub Label11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label11.Click
        Dim NoSatirv2 As Integer
        Dim BuKisiNo As String
        Dim BuKisiNov2 As String
        If RadioButton2.Checked Then
            ' The end date must not be earlier than the start date. A same-day range gives a
            ' DateDiff of 0 and passes.
            If DateDiff(DateInterval.Day, CDate(DateTimePicker1.Text), CDate(DateTimePicker2.Text)) < 0 Then
                MsgBox("          Bitis Tarihini, Baslangic Tarihinden Daha Kucuk Bir Tarih Secmissiniz. Lutfen Duzeltiniz.", MsgBoxStyle.OkOnly, "Tarih Araligi Yanlis Secilmis")
                Exit Sub
            End If
            ' The start date must not be before today. Yesterday gives a DateDiff of 1 and is
            ' rejected, while today gives 0 and passes. Past-due installments are handled only by
            ' the overdue option.
            If DateDiff(DateInterval.Day, CDate(DateTimePicker1.Text), Today.Date) > 0 Then
                MsgBox("          Sectiginiz Tarih Araligi Bugunun Tarihinden Onceki Tarihleri de Iceriyor. Hatirlatma Sms i Sadece Vadesi Ileri Tarihlerde Olan Taksitler Icin Gonderilir. Vadesi Gecmis Taksitler Icin Sms Gondermek Isterseniz, Lutfen 'Vade Tarihi Gecikmis Taksitleri Hatirlatma' Secenegini Seciniz.", MsgBoxStyle.OkOnly, "Tarih Araligi Yanlis Secilmis")
                Exit Sub
            End If
        End If

        ' Any previous list and selection are discarded before the new query, so the count,
        ' checkbox and grids start over together.
        CheckBox7.Checked = False
        SecilenMiktar = 0
        Temizle()

        If RadioButton1.Checked Then  'vadesi gecmiş taksitler secilmiş ise
            Me.TaksitPlanlariTableAdapter.VadesiGecmisler(Me.Database3DataSet.TaksitPlanlari, Format(Today.Date, "Short date"))
        End If

        If RadioButton2.Checked Then  'iki tarih arası taksitler secilmiş ise
            Me.TaksitPlanlariTableAdapter.IkiTarihArasi(Me.Database3DataSet.TaksitPlanlari, Format(DateTimePicker1.Text, "Short date"), Format(DateTimePicker2.Text, "Short date"))
        End If

        ' An empty result ends the method with a message suited to the active mode, and
        ' DataGridView2 stays empty.
        If TaksitPlanlariDataGridView.Rows.Count = 0 Then
            If RadioButton1.Checked Then
                MsgBox("          Bugunun Tarihi Itibariyla Vadesi Gecmis Hicbir Taksit Bulunmamaktadir.", MsgBoxStyle.OkOnly, "Uyari")
            End If
            If RadioButton2.Checked Then
                MsgBox("          " & Format(DateTimePicker1.Text, "Short date") & " - " & Format(DateTimePicker2.Text, "Short date") & " Tarihleri Arasinda Vadesi Gelecek Olan Hicbir Taksit Bulunmamaktadir.", MsgBoxStyle.OkOnly, "Uyari")
            End If
            Exit Sub
        End If

        ' Sorting by student number makes each student's installment rows adjacent. The loop below
        ' relies on this to drop repeats by comparing each row only with the previous one.
        TaksitPlanlariDataGridView.Sort(TaksitPlanlariDataGridView.Columns(0), System.ComponentModel.ListSortDirection.Ascending)

        ' This literal only seeds the "previous number" before the first row, so the first row is
        ' added unless its trimmed number equals the literal.
        BuKisiNo = "1947 siradisi numara 199287"

        For NoSatirv2 = 0 To TaksitPlanlariDataGridView.Rows.Count - 1
            BuKisiNov2 = TaksitPlanlariDataGridView.Rows(NoSatirv2).Cells(0).Value

            ' Fills SilinenOgrenciler with any match for this number. A non-empty grid means the
            ' student is excluded.
            Me.SilinenOgrencilerTableAdapter.Bul(Me.Database1DataSet.SilinenOgrenciler, Trim(BuKisiNov2))

            ' A row is added only when its number differs from the previous row's number and the
            ' student is not in the deleted list. For sorted numbers 12, 12, 15, student 12 is
            ' added once and 15 once. The checkbox column starts False.
            If Trim(BuKisiNov2) <> Trim(BuKisiNo) And SilinenOgrencilerDataGridView.Rows.Count = 0 Then
                DataGridView2.Rows.Add(False, Trim(TaksitPlanlariDataGridView.Rows(NoSatirv2).Cells(0).Value), Trim(TaksitPlanlariDataGridView.Rows(NoSatirv2).Cells(1).Value), Trim(TaksitPlanlariDataGridView.Rows(NoSatirv2).Cells(2).Value), Trim(TaksitPlanlariDataGridView.Rows(NoSatirv2).Cells(3).Value))
            End If
            ' The previous number is updated even for skipped rows. Because the rows are sorted, a
            ' deleted student's remaining rows still compare as repeats.
            BuKisiNo = BuKisiNov2
        Next

        OgrencilerTablosuBoyut()

    End Sub

    ''' <summary>
    ''' Builds the reminder table from the current selection. It needs at least one student in
    ''' DataGridView1 and rebuilds DataGridView3 and the credit total from scratch.
    ''' </summary>
    Private Sub Label25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label25.Click
        If DataGridView1.Rows.Count = 0 Then
            MsgBox("          Sms Gondermek Icin Hicbir Ogrenci Secmediniz. Oncelikle Sol Taraftaki Tabloda Yer Alan Ogrencilerden Sms Gondermek Istediginiz Ogrencinin Uzerine Tiklayarak, Sag Taraftaki Tabloya Aktarilmasini Saglayiniz.", MsgBoxStyle.OkOnly, "Ogrenci Secilmedi")
            Exit Sub
        End If

        DataGridView3.Rows.Clear()
        Label22.Text = "0"

        Dim BuKisiNo As Integer
        Dim OlusanMesaj As String
        Dim Kontor As Integer
        Dim Toplamkontor As Integer = 0
        Dim EtkinCepTel As String
        Dim TelePhoneYok As Boolean = False
        EtkinCepTel = ""

        For BuKisiNo = 0 To DataGridView1.Rows.Count() - 1
            ' Loads the student's detail record. The phone text boxes are read right after this,
            ' so they must show the record just filled. RadioButton3 takes the parent's mobile
            ' number and any other choice takes the student's.
            Me.MuhOgrenciDetayTableAdapter.FillBy(Me.Database3DataSet.MuhOgrenciDetay, DataGridView1.Rows(BuKisiNo).Cells(0).Value)
            If RadioButton3.Checked Then
                EtkinCepTel = Trim(VeliCepTextBox.Text)
            Else
                EtkinCepTel = Trim(OgrenciCepTextBox.Text)
            End If

            ' Students with a phone number get a message row with the column 3 value, full name,
            ' number, text and credits. Students without one are listed in Form78 instead and are
            ' not counted in the total.
            If EtkinCepTel <> "" Then
                ' BuKisiNo is the DataGridView1 row index, which MesajOlustur uses to read the
                ' student number again.
                OlusanMesaj = MesajOlustur(BuKisiNo)
                Kontor = KontorBul(OlusanMesaj)
                DataGridView3.Rows.Add(DataGridView1.Rows(BuKisiNo).Cells(3).Value, DataGridView1.Rows(BuKisiNo).Cells(1).Value & " " & DataGridView1.Rows(BuKisiNo).Cells(2).Value, EtkinCepTel, Trim(OlusanMesaj), Kontor)
                ' The credit total sums each message's band. For example, messages of 120 and 200
                ' characters give 1 + 2 = 3.
                Toplamkontor = Toplamkontor + Kontor
            Else
                TelePhoneYok = True
                Form78.DataGridView1.Rows.Add(DataGridView1.Rows(BuKisiNo).Cells(1).Value & " " & DataGridView1.Rows(BuKisiNo).Cells(2).Value)
            End If
        Next
        MesajTabloBoyut()
        Label22.Text = Toplamkontor

        ' Form78 opens modally only after all rows are processed and only if at least one student
        ' had no mobile number.
        If TelePhoneYok Then Form78.ShowDialog()

    End Sub

End Class
