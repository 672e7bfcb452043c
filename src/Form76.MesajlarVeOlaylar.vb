Partial Public Class Form76
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fits DataGridView3 to its rows. From 1 to 7 rows the height is 45 plus 22 per extra row, so
    ''' 3 rows give 45 + 2*22 = 89. Above 7 rows the height stays at 177 and the width grows by 17.
    ''' An empty grid gets 157. Always returns 1.
    ''' </summary>
    Function MesajTabloBoyut()
        '+-----------------------------------------------------------
        ' Gönderilecek Mesajların Bulunduğu Tablonun Boyutunu Ayarla
        '+------------------------------------------------------------
        If DataGridView3.Rows.Count = 0 Then
            DataGridView3.Width = 979
            DataGridView3.Height = 157
        End If
        If DataGridView3.Rows.Count = 1 Then
            DataGridView3.Width = 979
            DataGridView3.Height = 45
        End If
        If DataGridView3.Rows.Count = 2 Then
            DataGridView3.Width = 979
            DataGridView3.Height = 67
        End If
        If DataGridView3.Rows.Count = 3 Then
            DataGridView3.Width = 979
            DataGridView3.Height = 89
        End If
        If DataGridView3.Rows.Count = 4 Then
            DataGridView3.Width = 979
            DataGridView3.Height = 111
        End If
        If DataGridView3.Rows.Count = 5 Then
            DataGridView3.Width = 979
            DataGridView3.Height = 133
        End If
        If DataGridView3.Rows.Count = 6 Then
            DataGridView3.Width = 979
            DataGridView3.Height = 155
        End If
        If DataGridView3.Rows.Count = 7 Then
            DataGridView3.Width = 979
            DataGridView3.Height = 177
        End If
        If DataGridView3.Rows.Count > 7 Then
            DataGridView3.Width = 996
            DataGridView3.Height = 177
        End If
        Return 1

    End Function

    ''' <summary>
    ''' Sends every message in one synchronous POST to the SMS gateway and returns a three-character
    ''' code read from the reply. The JSON body is three strings joined in order: credentials, the
    ''' recipient array, and the rest of the Sms object. The closing braces in Sms_Ek close both
    ''' objects opened earlier.
    ''' </summary>
    Function Mesaj_Gonder()
        Dim Sms_Ek As String, Kimlik As String, Cevap As String, Kod As String
        Dim KodYeri As Integer, I As Integer
        Dim Numara_Listesi As String
        Dim Virgul As Integer
        Dim Istek As Object
        Kimlik = "{""Credential"":{""Username"":""" & JsonMetin(Kullanici_Adi) & """,""Password"":""" & JsonMetin(Sifresi) & """,""ResellerID"":2},"
        Numara_Listesi = ""
        ' Each recipient carries its own text in CustomField1 after the [Mesaj1] prefix, and
        ' SmsContent is the bare [Mesaj1]. Each number is inserted without quotes, so Numaralar
        ' entries must hold only digits to keep the JSON valid.
        For I = 0 To Mesaj_Adeti - 1
            Numara_Listesi = Numara_Listesi & "{""Msisdn"":" & Numaralar(I) & ",""Name"":"""",""Surname"":"""",""CustomField1"":""[Mesaj1]:" & JsonMetin(Mesajlar(I)) & """},"
        Next
        ' Drops the trailing comma left by the loop. With Mesaj_Adeti = 0 the string is empty and
        ' Remove(-1) throws.
        Numara_Listesi = Numara_Listesi.Remove(Numara_Listesi.Length - 1)
        Numara_Listesi = """Sms"":{""ToMsisdns"":[" & Numara_Listesi & "],"
        Sms_Ek = """ToGroups"":[],""IsCreateFromTeplate"":true,""SmsTitle"":""" & JsonMetin(Gonderen_Adi) & """,""SmsContent"":""[Mesaj1]"",""RequestGuid"":"""",""CanSendSmsToDuplicateMsisdn"":false,""SmsSendingType"":""ByNumber"",""SmsCoding"":""String"",""SenderName"":""" & JsonMetin(Gonderen_Adi) & """,""Route"":0,""ValidityPeriod"":0,""DataCoding"":""Default""}}"
        ' Late-bound COM object. Open is called with False, so send blocks until the reply arrives
        ' and ResponseText can be read directly afterwards.
        Istek = CreateObject("MSXML2.ServerXMLHTTP")
        Istek.Open("POST", My.Settings.SmsApiAdresi & "SendInstantSms", False)
        Istek.setRequestHeader("Content-Type", "application/json")
        Istek.send(Kimlik & Numara_Listesi & Sms_Ek)
        Cevap = Istek.ResponseText
        ' Reads the reply by position, not by parsing JSON. The ID is the text from character 13
        ' up to the first comma, and the code is the three characters that start 6 after the first
        ' "Code". If there is no comma, Virgul - 13 is negative and Substring throws.
        Virgul = Cevap.IndexOf(",")
        Mesaj_ID = Cevap.Substring(13, Virgul - 13)
        KodYeri = Cevap.IndexOf("Code") + 6
        Kod = Cevap.Substring(KodYeri, 3)
        Return Kod
    End Function

    Private Function JsonMetin(ByVal Deger As String) As String
        Dim Sb As New System.Text.StringBuilder()
        For Each C As Char In If(Deger, "")
            Select Case C
                Case """"c : Sb.Append("\""")
                Case "\"c : Sb.Append("\\")
                Case Else
                    If AscW(C) < 32 Then
                        Sb.Append("\u" & AscW(C).ToString("x4"))
                    Else
                        Sb.Append(C)
                    End If
            End Select
        Next
        Return Sb.ToString()
    End Function

    ''' <summary>
    ''' Same position-based lookup as the end of Mesaj_Gonder: returns the 3 characters starting 6
    ''' after the first "Code". If "Code" is missing, IndexOf gives -1, so reading starts at index
    ''' 5.
    ''' </summary>
    Function Kod_Bul(ByVal Yazi As String)
        Dim KodYeri As Integer = Yazi.IndexOf("Code") + 6
        Dim Kod As String = Yazi.Substring(KodYeri, 3)
        Return Kod
    End Function

    ''' <summary>
    ''' Turns Turkish letters into plain ASCII ones, for example "Şükrü" becomes "Sukru".
    ''' MesajOlustur runs the teacher name, the date and each lesson time through it before they go
    ''' into the SMS text.
    ''' </summary>
    Function TRKarakterTemizle(ByVal GelenStr As String) As String
        Dim Yeni As String = Replace(GelenStr, "İ", "I")
        Yeni = Replace(Yeni, "Ö", "O")
        Yeni = Replace(Yeni, "ö", "o")
        Yeni = Replace(Yeni, "ı", "i")
        Yeni = Replace(Yeni, "Ğ", "G")
        Yeni = Replace(Yeni, "ğ", "g")
        Yeni = Replace(Yeni, "Ş", "S")
        Yeni = Replace(Yeni, "ş", "s")
        Yeni = Replace(Yeni, "Ç", "C")
        Yeni = Replace(Yeni, "ç", "c")
        Yeni = Replace(Yeni, "Ü", "U")
        Yeni = Replace(Yeni, "ü", "u")
        Return Yeni
    End Function

    ''' <summary>
    ''' Replaces &amp;, &lt; and &gt; with pipe-wrapped number tokens, and double quotes with single
    ''' quotes. The &amp; replacement must come first, otherwise any &amp; inside later tokens would
    ''' be replaced again.
    ''' </summary>
    Function OzelKarakterTemizle(ByVal Gelen As String) As String
        Dim Yeni As String = Replace(Gelen, "&", "|31|")
        Yeni = Replace(Yeni, "<", "|42|")
        Yeni = Replace(Yeni, ">", "|44|")
        Yeni = Replace(Yeni, """", "'")
        Return Yeni
    End Function

    ''' <summary>
    ''' Builds the SMS for the teacher in row GelenSatirNo of DataGridView1, where cell 1 is the
    ''' name and cell 2 the teacher code. DataGridView4 must already be filled and sorted by
    ''' TariheGoreOgrtmnBul. The message text, built for ASCII only, is the greeting, the date and
    ''' then " -time" for each lesson.
    ''' </summary>
    Function MesajOlustur(ByVal GelenSatirNo As Integer) As String
        Dim OgretmenKodu As String = Trim(DataGridView1.Rows(GelenSatirNo).Cells(2).Value)
        Dim Mesaj As String
        Dim I As Integer
        Dim SonSaat As String
        Mesaj = "Degerli Ogretmenimiz " & Trim(TRKarakterTemizle(DataGridView1.Rows(GelenSatirNo).Cells(1).Value)) & ", " & TRKarakterTemizle(CDate(DateTimePicker1.Text)) & " Tarihli Ders Saatleriniz:"
        SonSaat = ""
        ' Count - 2 skips the grid's empty new row. SonSaat holds only this teacher's last time
        ' added, and DataGridView4 is sorted by time, so repeated times collapse: times 10:00,
        ' 10:00, 14:00 give " -10:00 -14:00".
        For I = 0 To DataGridView4.Rows.Count - 2
            If DataGridView4.Rows(I).Cells(2).Value = OgretmenKodu And Not SonSaat = Trim(TRKarakterTemizle(DataGridView4.Rows(I).Cells(9).Value)) Then
                SonSaat = Trim(TRKarakterTemizle(DataGridView4.Rows(I).Cells(9).Value))
                Mesaj = Mesaj & " -" & SonSaat
            End If
        Next
        Return Mesaj
    End Function

    ''' <summary>
    ''' Message credits by text length: 1 to 160 characters give 1, 161 to 306 give 2, then one more
    ''' credit for every further 153 characters up to 918 (length 500 gives 4). An empty text or
    ''' more than 918 characters leaves Adet at 0.
    ''' </summary>
    Function KontorBul(ByVal Gelensms As String) As Integer
        Dim Adet As Integer
        Dim Uzunluk As Integer = Len(Gelensms)
        If Uzunluk > 0 And Uzunluk < 161 Then
            Adet = 1
        End If
        If Uzunluk > 160 And Uzunluk < 307 Then
            Adet = 2
        End If
        If Uzunluk > 306 And Uzunluk < 460 Then
            Adet = 3
        End If
        If Uzunluk > 459 And Uzunluk < 613 Then
            Adet = 4
        End If
        If Uzunluk > 612 And Uzunluk < 766 Then
            Adet = 5
        End If
        If Uzunluk > 765 And Uzunluk < 919 Then
            Adet = 6
        End If
        Return Adet
    End Function

    ''' <summary>
    ''' Keeps only the digits of the text and converts them, so "a1b2" gives 12 and a text without
    ''' digits gives Val("") = 0. More digits than an Integer can hold make CInt throw.
    ''' </summary>
    Function DizedekiSayiyiBul(ByVal GelenDize As String) As Integer
        Dim Karakterler() As Char = GelenDize.ToCharArray()
        Dim Sayi As String = ""
        For Each Karakter As Char In Karakterler
            If Char.IsDigit(Karakter) Then
                Sayi = Sayi & Karakter
            End If
        Next
        Return CInt(Val(Sayi))
    End Function

    ''' <summary>
    ''' Takes the teacher in DataGridView2's current row out of the selected list. It removes the
    ''' first DataGridView1 row whose cell 2 equals that teacher's code. The Silindi flag with AndAlso stops
    ''' any further cell reads once a row is gone, so the loop never touches an index beyond the
    ''' smaller row count.
    ''' </summary>
    Function DGVSIL()
        Dim I As Integer
        Dim Adet As Integer = DataGridView1.Rows.Count
        Dim Silindi As Boolean
        Dim Ad As String = Trim(DataGridView2.CurrentRow.Cells(3).Value)
        Silindi = False
        For I = 0 To Adet - 1
            If Not Silindi AndAlso Trim(DataGridView1.Rows(I).Cells(2).Value) = Ad Then
                DataGridView1.Rows.RemoveAt(I)
                Silindi = True
            End If
        Next
        Return 1
    End Function

    ''' <summary>
    ''' Rebuilds the teacher list for the chosen day. Single lessons and group lessons are both
    ''' loaded for that one date, then copied into DataGridView4 with the same columns: 2 code, 5
    ''' and 6 the two name parts, 9 time, 13 display name, and "*" in unused columns. DataGridView2
    ''' is not cleared here, so callers clear it first, as Temizle does.
    ''' </summary>
    Function TariheGoreOgrtmnBul()
        Label18.Visible = False
        Me.DerslerTableAdapter.IkiTarihArasiTumDersler(Me.Database3DataSet.Dersler, CDate(DateTimePicker1.Text), CDate(DateTimePicker1.Text))
        Me.GrupDersOgretmenTableAdapter.IkiTarihArasiTumDersler(Me.Database3DataSet.GrupDersOgretmen, CDate(Format(DateTimePicker1.Text, "Short Date")), CDate(Format(DateTimePicker1.Text, "Short Date")))
        DataGridView4.Rows.Clear()
        Dim I, J, K As Integer
        Dim Var As Boolean
        Dim OgretmenKod As String
        If DerslerDataGridView.Rows.Count > 1 Then
            ' The Dersler grid is read up to Count - 2 so its new row is skipped. The group grid
            ' loop below reads up to Count - 1 and takes its fields from different column
            ' positions.
            For K = 0 To DerslerDataGridView.Rows.Count - 2
                DataGridView4.Rows.Add("*", "*", DerslerDataGridView.Rows(K).Cells(2).Value, "*", "*", DerslerDataGridView.Rows(K).Cells(5).Value, DerslerDataGridView.Rows(K).Cells(6).Value, "*", "*", DerslerDataGridView.Rows(K).Cells(9).Value, "*", "*", "*", DerslerDataGridView.Rows(K).Cells(13).Value)
            Next
        End If
        If GrupDersOgretmenDataGridView.Rows.Count > 0 Then
            For K = 0 To GrupDersOgretmenDataGridView.Rows.Count - 1
                DataGridView4.Rows.Add("*", "*", GrupDersOgretmenDataGridView.Rows(K).Cells(8).Value, "*", "*", GrupDersOgretmenDataGridView.Rows(K).Cells(9).Value, GrupDersOgretmenDataGridView.Rows(K).Cells(10).Value, "*", "*", GrupDersOgretmenDataGridView.Rows(K).Cells(2).Value, "*", "*", "*", GrupDersOgretmenDataGridView.Rows(K).Cells(4).Value)
            Next
        End If
        ' Sorting by time here is what lets MesajOlustur list each teacher's times in order and
        ' drop repeats.
        DataGridView4.Sort(DataGridView4.Columns(9), System.ComponentModel.ListSortDirection.Ascending)
        ' A count of 1 means only the new row is present, so there are no lessons: the empty-list
        ' label is shown and DataGridView2 keeps its empty size.
        If DataGridView4.Rows.Count = 1 Then
            Label18.Visible = True
            DataGridView2.Width = 498
            DataGridView2.Height = 157
            Return 1
        End If
        ' Lists each teacher code once by keeping only its last occurrence: a row is added only
        ' when no later row has the same code. With codes A, B, A, row 0 is skipped and then B and
        ' A are added.
        For I = 0 To DataGridView4.Rows.Count - 2
            OgretmenKod = DataGridView4.Rows(I).Cells(2).Value
            Var = False
            For J = I + 1 To DataGridView4.Rows.Count - 2
                If DataGridView4.Rows(J).Cells(2).Value = OgretmenKod Then
                    Var = True
                End If
            Next
            If Not Var Then
                DataGridView2.Rows.Add(False, DataGridView4.Rows(I).Cells(13).Value, DataGridView4.Rows(I).Cells(5).Value & " " & DataGridView4.Rows(I).Cells(6).Value, DataGridView4.Rows(I).Cells(2).Value)
            End If
        Next
        DataGridView2.Sort(DataGridView2.Columns(1), System.ComponentModel.ListSortDirection.Ascending)
        OgrencilerTablosuBoyut()
        Return 1
    End Function

    ''' <summary>
    ''' Resets the form for the current date: empties all three grids, resizes them and reloads the
    ''' teacher list. Unticking CheckBox7 raises CheckedChanged, which only clears grids that are
    ''' already empty. SecilenMiktar is set to 0 last, after that handler has run.
    ''' </summary>
    Function Temizle()
        DataGridView1.Rows.Clear()
        DataGridView2.Rows.Clear()
        DataGridView3.Rows.Clear()
        SilinecekTabloBoyut()
        MesajTabloBoyut()
        TariheGoreOgrtmnBul()
        Label20.Text = "0"
        CheckBox7.Checked = False
        SecilenMiktar = 0
        Return 1
    End Function

    Private Sub Form76_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Teacher phone numbers and lessons are loaded before Temizle runs, because
        ' TariheGoreOgrtmnBul reads the lesson grid.
        Me.OgretmenTelTableAdapter.Fill(Me.Database3DataSet.OgretmenTel)
        Me.DerslerTableAdapter.Fill(Me.Database3DataSet.Dersler)
        Panel5.Visible = False
        Giydir()
        ' Today's date is set before Temizle, so the first teacher list is for today.
        DateTimePicker1.Text = Today.Date
        Temizle()
        Me.BilgilerTableAdapter.Fill(Me.Database2DataSet.Bilgiler)
        DataGridView1.RowsDefaultCellStyle.BackColor = Color.FromArgb(232, 232, 232)
        DataGridView1.AlternatingRowsDefaultCellStyle.BackColor = Color.FromArgb(242, 242, 242)
        DataGridView2.RowsDefaultCellStyle.BackColor = Color.FromArgb(232, 232, 232)
        DataGridView2.AlternatingRowsDefaultCellStyle.BackColor = Color.FromArgb(242, 242, 242)
        DataGridView3.RowsDefaultCellStyle.BackColor = Color.FromArgb(232, 232, 232)
        DataGridView3.AlternatingRowsDefaultCellStyle.BackColor = Color.FromArgb(242, 242, 242)
        ' Set only now, so the CheckBox7 change made inside Temizle during loading is ignored.
        IslemYap = True

        '+--------------------------------------------------------------------------------------------------------------------------
        'Form Son Rötuşlar
        '---------------------------------------------------------------------------------------------------------------------------
        Label91.Parent = PictureBox35
        ' Each caption label is moved inside its picture box, and its Left and Top become relative
        ' to that box, so 0,0 puts it in the box's top-left corner.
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
    ''' Draws a two-pixel gray frame as two nested rectangles. Width - 1 and Height - 1 are used
    ''' because DrawRectangle covers one pixel more than the given size.
    ''' </summary>
    Private Sub Form76_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        '+--------------------------------------------------------------------------------------------------------------------------
        'Form Çerçeve
        '---------------------------------------------------------------------------------------------------------------------------

        e.Graphics.DrawRectangle(Pens.Gray, 0, 0, Me.Width - 1, Me.Height - 1)
        e.Graphics.DrawRectangle(Pens.Gray, 1, 1, Me.Width - 3, Me.Height - 3)

    End Sub
    Private Sub Label11_MouseEnter(sender As Object, e As System.EventArgs) Handles Label11.MouseEnter
        ' Hover highlight. MouseLeave sets the colour back to 242, 242, 242.
        Label11.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label11_MouseLeave(sender As Object, e As System.EventArgs) Handles Label11.MouseLeave
        Label11.BackColor = Color.FromArgb(242, 242, 242)
    End Sub
    Private Sub Label25_MouseEnter(sender As Object, e As System.EventArgs) Handles Label25.MouseEnter
        ' Same hover highlight for the label that builds the message preview.
        Label25.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label25_MouseLeave(sender As Object, e As System.EventArgs) Handles Label25.MouseLeave
        Label25.BackColor = Color.FromArgb(242, 242, 242)
    End Sub
    '-------------------------------------------------------------------------------------------------------------------------
    Private Sub DateTimePicker1_GotFocus(sender As Object, e As System.EventArgs) Handles DateTimePicker1.GotFocus
        ' Marks the picker as active by changing its calendar title colour and showing Label5 and
        ' Label6. LostFocus reverses all three.
        DateTimePicker1.CalendarTitleBackColor = Color.PaleGoldenrod
        Label5.Visible = True
        Label6.Visible = True
    End Sub

    Private Sub DateTimePicker1_LostFocus(sender As Object, e As System.EventArgs) Handles DateTimePicker1.LostFocus
        DateTimePicker1.CalendarTitleBackColor = Color.White
        Label5.Visible = False
        Label6.Visible = False
    End Sub


    Private Sub DataGridView1_SelectionChanged(sender As System.Object, e As System.EventArgs) Handles DataGridView1.SelectionChanged
        ' Clears every selection right away so no highlight covers the colours set on ticked rows.
        DataGridView1.ClearSelection()

    End Sub

    Private Sub DataGridView2_SelectionChanged(sender As System.Object, e As System.EventArgs) Handles DataGridView2.SelectionChanged

        DataGridView2.ClearSelection()

    End Sub

    Private Sub DataGridView3_SelectionChanged(sender As System.Object, e As System.EventArgs) Handles DataGridView3.SelectionChanged
        DataGridView3.ClearSelection()
    End Sub

    Private Sub DateTimePicker1_ValueChanged(sender As System.Object, e As System.EventArgs) Handles DateTimePicker1.ValueChanged
        ' A new date makes every current selection invalid, so the whole form is reset and the
        ' list reloaded for that date.
        Temizle()
    End Sub

    Private Sub CheckBox7_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBox7.CheckedChanged
        '+-------------------------------------------------------------- 
        'Tümünü Seçer Checkboks, tıklandığı zaman
        '----------------------------------------------------------------
        If DataGridView2.Rows.Count = 0 Then Exit Sub
        ' False only while code sets the box to match individual clicks. In that case the ticks
        ' already match and nothing is rebuilt.
        If IslemYap Then
            ' DataGridView1 is rebuilt from scratch so ticking all never adds a teacher twice. The
            ' message preview and credit total are cleared because they no longer match the
            ' selection.
            DataGridView1.Rows.Clear()
            DataGridView3.Rows.Clear()
            Label20.Text = "0"
            Dim I As Integer
            If CheckBox7.Checked Then
                For I = 0 To DataGridView2.Rows.Count - 1
                    DataGridView2.Rows(I).Cells(0).Value = True
                    DataGridView2.Rows(I).Cells(0).Style.BackColor = SecAnaRenk
                    DataGridView2.Rows(I).Cells(1).Style.BackColor = SecAltRenk
                    DataGridView2.Rows(I).Cells(2).Style.BackColor = SecAltRenk
                    DataGridView2.Rows(I).Cells(3).Style.BackColor = SecAltRenk
                    ' DataGridView1 gets name, names and code in the same order as DataGridView2
                    ' columns 1 to 3. Label25_Click later reads cell 2 as the teacher code.
                    DataGridView1.Rows.Add(Trim(DataGridView2.Rows(I).Cells(1).Value), Trim(DataGridView2.Rows(I).Cells(2).Value), Trim(DataGridView2.Rows(I).Cells(3).Value))
                Next
                SecilenMiktar = DataGridView2.Rows.Count
                SilinecekTabloBoyut()
            Else
                For I = 0 To DataGridView2.Rows.Count - 1
                    DataGridView2.Rows(I).Cells(0).Value = False
                    DataGridView2.Rows(I).Cells(0).Style.BackColor = Color.Empty
                    DataGridView2.Rows(I).Cells(1).Style.BackColor = Color.Empty
                    DataGridView2.Rows(I).Cells(2).Style.BackColor = Color.Empty
                    DataGridView2.Rows(I).Cells(3).Style.BackColor = Color.Empty
                Next
                SecilenMiktar = 0
                SilinecekTabloBoyut()
            End If
        End If

    End Sub
    ''' <summary>
    ''' Toggles the tick on the clicked row, keeps DataGridView1 and SecilenMiktar in step, then
    ''' syncs CheckBox7. It works on CurrentRow, so a click on any cell's content toggles that row.
    ''' The old message preview is cleared because the selection has changed.
    ''' </summary>
    Private Sub DataGridView2_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView2.CellContentClick
        If e.RowIndex < 0 Then Exit Sub
        '+-------------------------------------------------------------------------------- 
        'Ders Listesinde Yer Alan bir Kişiye Tıklayınca Bu İşlem Yapılacak
        '13.01.2015
        '----------------------------------------------------------------------------------
        DataGridView3.Rows.Clear()
        Label20.Text = "0"
        If DataGridView2.CurrentRow.Cells(0).Value = True Then
            DataGridView2.CurrentRow.Cells(0).Value = False
            DataGridView2.CurrentRow.Cells(0).Style.BackColor = Color.Empty
            DataGridView2.CurrentRow.Cells(1).Style.BackColor = Color.Empty
            DataGridView2.CurrentRow.Cells(2).Style.BackColor = Color.Empty
            DataGridView2.CurrentRow.Cells(3).Style.BackColor = Color.Empty
            SecilenMiktar = SecilenMiktar - 1
            DGVSIL()
            SilinecekTabloBoyut()
        Else
            DataGridView2.CurrentRow.Cells(0).Value = True
            DataGridView2.CurrentRow.Cells(0).Style.BackColor = SecAnaRenk
            DataGridView2.CurrentRow.Cells(1).Style.BackColor = SecAltRenk
            DataGridView2.CurrentRow.Cells(2).Style.BackColor = SecAltRenk
            DataGridView2.CurrentRow.Cells(3).Style.BackColor = SecAltRenk
            SecilenMiktar = SecilenMiktar + 1
            DataGridView1.Rows.Add(Trim(DataGridView2.CurrentRow.Cells(1).Value), Trim(DataGridView2.CurrentRow.Cells(2).Value), Trim(DataGridView2.CurrentRow.Cells(3).Value))
            SilinecekTabloBoyut()
        End If

        DataGridView2.CurrentCell.Selected = False
        ' CheckBox7 ends up checked only when every row is ticked. IslemYap is off around the
        ' change so CheckedChanged does not clear and rebuild DataGridView1.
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
    ''' Compares cells as decimals so that numbers sort by value, for example 9 before 10 where text
    ''' order would put "10" first. If the first value is not numeric, or CDec fails on the second,
    ''' Handled stays False and the grid uses its default comparison.
    ''' </summary>
    Private Sub DataGridView3_SortCompare(sender As System.Object, e As System.Windows.Forms.DataGridViewSortCompareEventArgs) Handles DataGridView3.SortCompare

        If Not IsNumeric(e.CellValue1) Then Exit Sub
        Try
            Dim CV1 As Decimal = CDec(e.CellValue1)
            Dim CV2 As Decimal = CDec(e.CellValue2)
            If CV1 = CV2 Then
                e.SortResult = 0
            ElseIf CV2 > CV1 Then
                e.SortResult = -1
            Else
                e.SortResult = 1
            End If
            e.Handled = True
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Builds the preview: one row per selected teacher with name, phone, message text and credits,
    ''' and the credit total goes into Label20. Teachers without a phone number are listed on
    ''' Form78, which is shown once after the loop.
    ''' </summary>
    Private Sub Label25_Click(sender As System.Object, e As System.EventArgs) Handles Label25.Click
        If DataGridView1.Rows.Count = 0 Then
            MsgBox("          Sms Gondermek Icin Hicbir Ogretmen Secmediniz. Oncelikle Sol Taraftaki Tabloda Yer Alan Ogretmenlerden Sms Gondermek Istediginiz Ogretmenin Uzerine Tiklayarak, Sag Taraftaki Tabloya Aktarilmasini Saglayiniz.", , "Ogretmen Secilmedi")
            Exit Sub
        End If
        DataGridView3.Rows.Clear()
        Label20.Text = "0"
        Dim Hic_Bir_Numara_Yok As Boolean
        Hic_Bir_Numara_Yok = False
        Dim I As Integer
        Dim Mesajim As String
        Dim Aded As Integer
        Dim Sonuc As String
        Dim Toplam As Integer
        Toplam = 0
        Sonuc = ""
        For I = 0 To DataGridView1.Rows.Count - 1
            ' Filters the phone table by the teacher code in cell 2, then reads the number from
            ' TelnoTextBox. A blank number sends the teacher to the no-number list instead of the
            ' preview.
            Me.OgretmenTelTableAdapter.FillBy(Me.Database3DataSet.OgretmenTel, DataGridView1.Rows(I).Cells(2).Value)
            Sonuc = Trim(TelnoTextBox.Text)
            If Not Sonuc = "" Then
                Mesajim = MesajOlustur(I)
                Aded = KontorBul(Mesajim)
                DataGridView3.Rows.Add(DataGridView1.Rows(I).Cells(0).Value, DataGridView1.Rows(I).Cells(1).Value, Sonuc, Trim(Mesajim), Aded)
                ' Credits add up over all teachers: messages of 150 and 200 characters give 1 + 2
                ' = 3 in Label20.
                Toplam = Toplam + Aded
            Else
                Hic_Bir_Numara_Yok = True
                Form78.DataGridView1.Rows.Add(DataGridView1.Rows(I).Cells(1).Value)
            End If
        Next
        MesajTabloBoyut()
        Label20.Text = Toplam
        ' Shown as a modal dialog only after every teacher has been handled, so one window lists
        ' all the missing numbers.
        If Hic_Bir_Numara_Yok Then
            Form78.ShowDialog()
        End If
    End Sub

End Class
