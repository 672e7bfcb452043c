Imports System.Data.SqlServerCe
Partial Public Class Form75
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Lays out the drawn title bar and footer from the current Width and Height, so it must run
    ''' after the form has its final size. It returns 1 as an untyped Object and nothing depends on
    ''' that value.
    ''' </summary>
    Public Function Giydir()
        Baslik_Sol.Left = 2
        Baslik_Sol.Top = 2
        Baslik_Orta.Left = 42
        Baslik_Orta.Top = 2
        ' The middle piece fills the gap between the fixed left piece and the right piece, and the
        ' right piece starts where the middle one ends. For a Width of 1000, the middle piece runs
        ' from 42 to 897, the right piece sits at 897, and the close button sits at 960.
        Baslik_Orta.Width = (Width - 145)
        Baslik_Sag.Left = (Baslik_Orta.Width + 42)
        Baslik_Sag.Top = 2
        Kapat.Top = 6
        Kapat.Left = Width - 40
        ' Reparenting makes Zaman's coordinates relative to Alt_Sol, so (1, 4) places it inside
        ' the footer image rather than on the form.
        Zaman.Parent = Alt_Sol
        Zaman.Top = 4
        Zaman.Left = 1
        Zaman.Text = Today.Date.ToLongDateString
        Basligimiz.Parent = Baslik_Orta
        Basligimiz.Left = 3
        Basligimiz.Top = 3
        ' Keeps the footer 25 pixels above the bottom edge, whatever the form's height.
        Alt_Sol.Top = Height - 25
        Alt_Sol.Left = 2
        Return 1
    End Function
    ''' <summary>
    ''' Swaps the close button to its active image while the cursor is over it; MouseLeave puts the
    ''' inactive image back.
    ''' </summary>
    Private Sub Kapat_MouseEnter(sender As Object, e As EventArgs) Handles Kapat.MouseEnter
        Kapat.Image = My.Resources.PencereButonKapatAktif2
    End Sub
    Private Sub Kapat_MouseLeave(sender As Object, e As EventArgs) Handles Kapat.MouseLeave
        Kapat.Image = My.Resources.PencereButonKapatPasif
    End Sub
    Private Sub Kapat_Click(sender As Object, e As EventArgs) Handles Kapat.Click
        ' Disposing the form destroys its window, so the form cannot be shown again afterwards.
        Dispose()
    End Sub

    ''' <summary>
    ''' Example: with the form at (100,50) and the cursor at (130,60), the offset is (30,10). Moving
    ''' the cursor to (200,90) then puts the form at (170,80), so the grabbed point stays under the
    ''' cursor.
    ''' </summary>
    Private Sub Baslik_Sol_MouseDown(sender As Object, e As MouseEventArgs) Handles Baslik_Sol.MouseDown
        X = MousePosition.X - Location.X
        Y = MousePosition.Y - Location.Y
    End Sub
    ''' <summary>
    ''' The form only moves while the left button is held; other buttons leave its position
    ''' unchanged.
    ''' </summary>
    Private Sub Baslik_Sol_MouseMove(sender As Object, e As MouseEventArgs) Handles Baslik_Sol.MouseMove
        If e.Button = MouseButtons.Left Then
            NewPoint = MousePosition
            NewPoint.X -= X
            NewPoint.Y -= Y
            Location = NewPoint
        End If
    End Sub
    ''' <summary>
    ''' This uses the same offset capture as the left piece, so a drag started on any title-bar
    ''' piece moves the form in the same way.
    ''' </summary>
    Private Sub Baslik_Orta_MouseDown(sender As Object, e As MouseEventArgs) Handles Baslik_Orta.MouseDown
        X = MousePosition.X - Location.X
        Y = MousePosition.Y - Location.Y
    End Sub
    Private Sub Baslik_Orta_MouseMove(sender As Object, e As MouseEventArgs) Handles Baslik_Orta.MouseMove
        If e.Button = MouseButtons.Left Then
            NewPoint = MousePosition
            NewPoint.X -= X
            NewPoint.Y -= Y
            Location = NewPoint
        End If
    End Sub
    Private Sub Baslik_Sag_MouseDown(sender As Object, e As MouseEventArgs) Handles Baslik_Sag.MouseDown
        X = MousePosition.X - Location.X
        Y = MousePosition.Y - Location.Y
    End Sub
    Private Sub Baslik_Sag_MouseMove(sender As Object, e As MouseEventArgs) Handles Baslik_Sag.MouseMove
        If e.Button = MouseButtons.Left Then
            NewPoint = MousePosition
            NewPoint.X -= X
            NewPoint.Y -= Y
            Location = NewPoint
        End If
    End Sub


    ''' <summary>
    ''' Turns &amp;, &lt; and &gt; into pipe-delimited tokens and double quotes into single quotes.
    ''' Without the quote change, a double quote in a message would end the JSON string early in
    ''' Mesaj_Gonder.
    ''' </summary>
    Public Function OzelKarakterTemizle(ByVal Gelen As String) As String
        Dim Donut As String
        Donut = Replace(Gelen, "&", "|31|")
        Donut = Replace(Donut, "<", "|42|")
        Donut = Replace(Donut, ">", "|44|")
        Donut = Replace(Donut, """", "'")
        OzelKarakterTemizle = Donut
    End Function
    ''' <summary>
    ''' ASCII digits and letters pass through unchanged, a space becomes "+" or "%20", and every
    ''' other character becomes "%" plus two hex digits of its Asc value. For example, "a b&amp;"
    ''' gives "a%20b%26", or "a+b%26" when ArtiKullan is set.
    ''' </summary>
    Public Function URLEncode(StringToEncode As String, Optional ArtiKullan As Boolean = False) As String
        Dim TempAns As String
        Dim CurChr As Integer
        CurChr = 1
        ' The loop runs once for each character, with a 1-based index. For an empty input it never
        ' runs, and the function returns the unassigned TempAns, which is Nothing.
        Do Until CurChr - 1 = Len(StringToEncode)
            Select Case Asc(Mid(StringToEncode, CurChr, 1))
                Case 48 To 57, 65 To 90, 97 To 122
                    TempAns = TempAns & Mid(StringToEncode, CurChr, 1)
                Case 32
                    If ArtiKullan Then
                        TempAns = TempAns & "+"
                    Else
                        TempAns = TempAns & "%" & Hex(32)
                    End If
                Case Else
                    ' Padding with "00" and keeping the right two hex digits gives a single digit
                    ' a leading zero (a tab becomes "%09"). For codes above 255, only the low two
                    ' hex digits are kept.
                    TempAns = TempAns & "%" & _
                            Strings.Right("00" & Hex(Asc(Mid(StringToEncode, CurChr, 1))), 2)
            End Select
            CurChr = CurChr + 1
        Loop
        URLEncode = TempAns
    End Function
    ''' <summary>
    ''' The grid grows by 22 pixels per row from 25 pixels for one row, so three rows give 69. From
    ''' 8 rows on, the height stays at 157 and the width grows by 17 pixels. With no rows, the size
    ''' is left unchanged.
    ''' </summary>
    Public Function OgrencilerTablosuBoyut()
        If DataGridView2.Rows.Count = 1 Then
            DataGridView2.Width = 481
            DataGridView2.Height = 25
        End If
        If DataGridView2.Rows.Count = 2 Then
            DataGridView2.Width = 481
            DataGridView2.Height = 47
        End If
        If DataGridView2.Rows.Count = 3 Then
            DataGridView2.Width = 481
            DataGridView2.Height = 69
        End If
        If DataGridView2.Rows.Count = 4 Then
            DataGridView2.Width = 481
            DataGridView2.Height = 91
        End If
        If DataGridView2.Rows.Count = 5 Then
            DataGridView2.Width = 481
            DataGridView2.Height = 113
        End If
        If DataGridView2.Rows.Count = 6 Then
            DataGridView2.Width = 481
            DataGridView2.Height = 135
        End If
        If DataGridView2.Rows.Count = 7 Then
            DataGridView2.Width = 481
            DataGridView2.Height = 157
        End If
        If DataGridView2.Rows.Count > 7 Then
            DataGridView2.Width = 498
            DataGridView2.Height = 157
        End If
        Return 1
    End Function
    ''' <summary>
    ''' This follows the same 22-pixel-per-row steps as OgrencilerTablosuBoyut, but an empty grid
    ''' takes the full 157-pixel height.
    ''' </summary>
    Public Function SilinecekTabloBoyut()
        If DataGridView1.Rows.Count = 0 Then
            DataGridView1.Width = 433
            DataGridView1.Height = 157
        End If
        If DataGridView1.Rows.Count = 1 Then
            DataGridView1.Width = 433
            DataGridView1.Height = 25
        End If
        If DataGridView1.Rows.Count = 2 Then
            DataGridView1.Width = 433
            DataGridView1.Height = 47
        End If
        If DataGridView1.Rows.Count = 3 Then
            DataGridView1.Width = 433
            DataGridView1.Height = 69
        End If
        If DataGridView1.Rows.Count = 4 Then
            DataGridView1.Width = 433
            DataGridView1.Height = 91
        End If
        If DataGridView1.Rows.Count = 5 Then
            DataGridView1.Width = 433
            DataGridView1.Height = 113
        End If
        If DataGridView1.Rows.Count = 6 Then
            DataGridView1.Width = 433
            DataGridView1.Height = 135
        End If
        If DataGridView1.Rows.Count = 7 Then
            DataGridView1.Width = 433
            DataGridView1.Height = 157
        End If
        If DataGridView1.Rows.Count > 7 Then
            DataGridView1.Width = 450
            DataGridView1.Height = 157
        End If
        ' The count label follows the grid's new bottom edge, 3 pixels below it, so it must be
        ' placed after the height is set.
        Label12.Top = DataGridView1.Top + DataGridView1.Height + 3
        Label12.Text = "Secilen Ogrenci Sayisi: " & DataGridView1.Rows.Count
        Return 1
    End Function
    ''' <summary>
    ''' This grid starts at 45 pixels for one row and adds 22 per row, so 7 rows give 177. Empty and
    ''' overflowing grids also use that full height, and more than 7 rows adds 17 pixels of width.
    ''' </summary>
    Public Function MesajTabloBoyut()
        If DataGridView3.Rows.Count = 0 Then
            DataGridView3.Width = 979
            DataGridView3.Height = 177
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
    ''' Builds the JSON body as plain strings in three parts (credentials, recipients, settings),
    ''' posts it, and parses the reply by position. It returns the three-character result code and
    ''' stores the message ID in Mesaj_ID.
    ''' </summary>
    Public Function Mesaj_Gonder()
        Dim Baslik As String = "{""Credential"":{""Username"":""" & Replace(Replace(Kullanici_Adi, "\", "\\"), """", "\""") & """,""Password"":""" & Replace(Replace(Sifresi, "\", "\\"), """", "\""") & """,""ResellerID"":2},"
        Dim Bi_Kismi As String = ""
        Dim Degistir As Integer
        Dim gtu_str As String
        Dim gtu_ex As Integer
        Dim gtu_sonuc As String
        ' Each recipient carries its own text in CustomField1 after a "[Mesaj1]:" prefix, and the
        ' shared SmsContent is just "[Mesaj1]". The number is written without quotes, so Numaralar
        ' entries must be plain digits.
        For Degistir = 0 To Mesaj_Adeti - 1
            Bi_Kismi = Bi_Kismi & "{""Msisdn"":" & Numaralar(Degistir) & ",""Name"":"""",""Surname"":"""",""CustomField1"":""[Mesaj1]:" & Mesajlar(Degistir) & """},"
        Next
        ' Removes the trailing comma left by the loop. With Mesaj_Adeti at 0 the string is empty
        ' and Remove(-1) throws, so at least one message is required.
        Bi_Kismi = Bi_Kismi.Remove(Bi_Kismi.Length - 1)
        Bi_Kismi = """Sms"":{""ToMsisdns"":[" & Bi_Kismi & "],"
        Dim Son_Kismi As String = """ToGroups"":[],""IsCreateFromTeplate"":true,""SmsTitle"":""" & Gonderen_Adi & """,""SmsContent"":""[Mesaj1]"",""RequestGuid"":"""",""CanSendSmsToDuplicateMsisdn"":false,""SmsSendingType"":""ByNumber"",""SmsCoding"":""String"",""SenderName"":""" & Gonderen_Adi & """,""Route"":0,""ValidityPeriod"":0,""DataCoding"":""Default""}}"
        Dim sonuc As String
        Dim veri As Object
        veri = CreateObject("MSXML2.ServerXMLHTTP")
        ' The last argument, False, makes the request synchronous, so the call blocks the UI
        ' thread until the reply arrives.
        veri.Open("POST", My.Settings.SmsApiAdresi & "SendInstantSms", False)
        veri.setRequestHeader("Content-Type", "application/json")
        veri.send(Baslik & Bi_Kismi & Son_Kismi)
        sonuc = veri.ResponseText
        Dim virgulyeri As Integer = sonuc.IndexOf(",")
        ' The ID is taken from index 13 up to the first comma in the reply. A reply with no comma
        ' gives a negative length and Substring throws.
        Mesaj_ID = sonuc.Substring(13, virgulyeri - 13)
        ' Skips the four letters of "Code" plus two more characters and reads the next three. If
        ' "Code" is missing, IndexOf returns -1 and the read starts at index 5 instead.
        gtu_ex = sonuc.IndexOf("Code") + 6
        gtu_str = sonuc.Substring(gtu_ex, 3)
        gtu_sonuc = gtu_str
        Return gtu_sonuc
    End Function
    ''' <summary>
    ''' Applies the same code extraction as the end of Mesaj_Gonder to any reply text, and returns
    ''' the three characters as an Object.
    ''' </summary>
    Public Function Kod_Bul(ByVal Yazi As String)
        Dim gtu_ex As Integer
        Dim gtu_str As String
        Dim gtu_sonuc As String
        gtu_ex = Yazi.IndexOf("Code") + 6
        gtu_str = Yazi.Substring(gtu_ex, 3)
        gtu_sonuc = gtu_str
        Return gtu_sonuc
    End Function
    ''' <summary>
    ''' Replaces Turkish letters with their nearest ASCII letters using case-sensitive Replace, so
    ''' each case needs its own line.
    ''' </summary>
    Public Function TRKarakterTemizle(ByVal GelenStr As String) As String
        Dim duzelmis As String
        duzelmis = Replace(GelenStr, "İ", "I")
        duzelmis = Replace(duzelmis, "Ö", "O")
        duzelmis = Replace(duzelmis, "ö", "o")
        duzelmis = Replace(duzelmis, "ı", "i")
        duzelmis = Replace(duzelmis, "Ğ", "G")
        duzelmis = Replace(duzelmis, "ğ", "g")
        duzelmis = Replace(duzelmis, "Ş", "S")
        duzelmis = Replace(duzelmis, "ş", "s")
        duzelmis = Replace(duzelmis, "Ç", "C")
        duzelmis = Replace(duzelmis, "ç", "c")
        duzelmis = Replace(duzelmis, "Ü", "U")
        duzelmis = Replace(duzelmis, "ü", "u")
        Return duzelmis
    End Function

    ''' <summary>
    ''' Appends a suffix after an apostrophe, chosen from the last two characters of the name. Names
    ''' shorter than two characters always get "'in".
    ''' </summary>
    Public Function IyelikEki(ByVal GelenIsim As String) As String
        Dim Iyelik As String = "'in"
        If Len(GelenIsim) < 2 Then
            Return GelenIsim & Iyelik
        End If
        Dim SonHarf, SonlaraYakin As String
        SonHarf = GelenIsim.Substring(Len(GelenIsim) - 1, 1)
        SonlaraYakin = GelenIsim.Substring(Len(GelenIsim) - 2, 1)
        ' The last letter sets the suffix first. For example, "Ali" gets "'nin" and "Ufuk" keeps
        ' the default "'in".
        If SonHarf = "A" Or SonHarf = "E" Or SonHarf = "I" Or SonHarf = "a" Or SonHarf = "e" Or SonHarf = "i" Then Iyelik = "'nin"
        If SonHarf = "O" Or SonHarf = "U" Or SonHarf = "o" Or SonHarf = "u" Then Iyelik = "'nun"
        ' These checks on the second-to-last letter run after those on the last letter and
        ' override them. For example, "Onur" becomes "Onur'un", and "Leo" becomes "Leo'in" because
        ' the e replaces the 'nun set by the o.
        If SonlaraYakin = "A" Or SonlaraYakin = "E" Or SonlaraYakin = "I" Or SonlaraYakin = "a" Or SonlaraYakin = "e" Or SonlaraYakin = "i" Then Iyelik = "'in"
        If SonlaraYakin = "O" Or SonlaraYakin = "U" Or SonlaraYakin = "o" Or SonlaraYakin = "u" Then Iyelik = "'un"
        Return GelenIsim & Iyelik
    End Function
End Class
