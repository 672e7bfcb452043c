' Sends SMS messages through an HTTP JSON service and provides the form's window chrome and grid
' sizing. Callers fill the public fields first: Numaralar and Mesajlar as parallel arrays (entry j
' of each goes to the same recipient), Mesaj_Adeti with how many entries to send, and
' Kullanici_Adi, Sifresi and Gonderen_Adi. Mesaj_Gonder then builds the request body and posts it
' synchronously to SendInstantSms under the address in My.Settings.SmsApiAdresi. It stores part of
' the reply in Mesaj_ID and returns the three-character code that Kod_Bul extracts. JsonMetni
' escapes each text placed in the body, while TRKarakterTemizle and OzelKarakterTemizle are
' separate text-replacement helpers.
Partial Public Class Form88
    Inherits System.Windows.Forms.Form

    Dim NewPoint As New Point
    Dim X, Y As Integer

    ''' <summary>
    ''' An upper bound of 9999 gives 10000 slots, so Mesaj_Adeti may be at most 10000; only entries
    ''' 0 to Mesaj_Adeti - 1 are sent.
    ''' </summary>
    Public Numaralar(9999) As String
    Public Mesajlar(9999) As String
    Public Mesaj_Adeti As Integer
    Public Kullanici_Adi As String
    Public Sifresi As String
    Public Gonderen_Adi As String
    Public Mesaj_ID As String

    Public Function Giydir()
        Baslik_Sol.Left = 2
        Baslik_Sol.Top = 2
        Baslik_Orta.Left = 42
        Baslik_Orta.Top = 2
        Baslik_Orta.Width = Me.Width - 145
        Baslik_Sag.Left = Baslik_Orta.Width + 42
        Baslik_Sag.Top = 2
        Kapat.Top = 6
        Kapat.Left = Me.Width - 40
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
        Me.Dispose()
    End Sub

    Private Sub Baslik_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseDown, Baslik_Orta.MouseDown, Baslik_Sag.MouseDown
        X = MousePosition.X - Me.Location.X
        Y = MousePosition.Y - Me.Location.Y
    End Sub

    Private Sub Baslik_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseMove, Baslik_Orta.MouseMove, Baslik_Sag.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            NewPoint = MousePosition
            NewPoint.X -= X
            NewPoint.Y -= Y
            Me.Location = NewPoint
        End If
    End Sub

    ' Tablolar sabit boyutlu; satirlar tabloya sigmazsa kaydirma cubugu icin genislik artar.
    Function OgrenciListeBoyut()
        ' Ten rows fit before the 17-pixel widening (530 to 547 here, 510 to 527 for
        ' DataGridView1), while DataGridView2 widens once it has more than five rows.
        If MuhOgrenciDetayDataGridView.Rows.Count > 10 Then
            MuhOgrenciDetayDataGridView.Width = 547
        Else
            MuhOgrenciDetayDataGridView.Width = 530
        End If
        Return 1
    End Function

    Function OgretmenListeBoyut()
        If DataGridView1.Rows.Count > 10 Then
            DataGridView1.Width = 527
        Else
            DataGridView1.Width = 510
        End If
        Return 1
    End Function

    Function Gonderlisteboyut()
        If DataGridView2.Rows.Count > 5 Then
            DataGridView2.Width = 527
        Else
            DataGridView2.Width = 510
        End If
        Return 1
    End Function

    Function Mesaj_Gonder()
        ' The body is built from three pieces joined at send time: Giris opens the object with the
        ' credentials, Gidecek_Liste adds the recipients, and Cikis closes it with the fixed
        ' sending options.
        Dim Giris As String = "{""Credential"":{""Username"":""" & JsonMetni(Kullanici_Adi) & """,""Password"":""" & JsonMetni(Sifresi) & """,""ResellerID"":2},"
        Dim Gidecek_Liste As String = ""
        Dim j As Integer
        For j = 0 To Mesaj_Adeti - 1
            ' Msisdn is written without quotes, so each Numaralar entry must be a bare number.
            ' Each message text goes into CustomField1 after "[Mesaj1]:", and SmsContent below is
            ' the literal "[Mesaj1]".
            Gidecek_Liste = Gidecek_Liste & "{""Msisdn"":" & Numaralar(j) & ",""Name"":"""",""Surname"":"""",""CustomField1"":""[Mesaj1]:" & JsonMetni(Mesajlar(j)) & """},"
        Next j
        ' Drops the comma after the last recipient. With Mesaj_Adeti at 0 the string is empty,
        ' Length - 1 is -1 and Remove throws, so at least one message is required.
        Gidecek_Liste = Gidecek_Liste.Remove(Gidecek_Liste.Length - 1)
        Gidecek_Liste = """Sms"":{""ToMsisdns"":[" & Gidecek_Liste & "],"
        Dim Cikis As String = """ToGroups"":[],""IsCreateFromTeplate"":true,""SmsTitle"":""" & JsonMetni(Gonderen_Adi) & """,""SmsContent"":""[Mesaj1]"",""RequestGuid"":"""",""CanSendSmsToDuplicateMsisdn"":false,""SmsSendingType"":""ByNumber"",""SmsCoding"":""String"",""SenderName"":""" & JsonMetni(Gonderen_Adi) & """,""Route"":0,""ValidityPeriod"":0,""DataCoding"":""Default""}}"

        Dim HttpReq
        HttpReq = CreateObject("MSXML2.ServerXMLHTTP")
        With HttpReq
            ' The third argument, False, makes the request synchronous: send blocks until the
            ' reply arrives, so ResponseText is ready below.
            .Open("POST", My.Settings.SmsApiAdresi & "SendInstantSms", False)
            .setRequestHeader("Content-Type", "application/json")
            .send(Giris & Gidecek_Liste & Cikis)
        End With

        Dim Yanit As String
        Yanit = HttpReq.ResponseText
        ' Takes the characters from index 13 up to the first comma; if that comma is at index 20,
        ' these are the 7 characters at 13 to 19. A reply whose first comma comes before index 13,
        ' or that has none, gives a negative length and throws.
        Mesaj_ID = Yanit.Substring(13, Yanit.IndexOf(",") - 13)
        Return Kod_Bul(Yanit)
    End Function

    Private Shared Function JsonMetni(ByVal Metin As String) As String
        If Metin Is Nothing Then Return ""
        Dim Sb As New System.Text.StringBuilder(Metin.Length)
        For Each C As Char In Metin
            Select Case C
                Case """"c
                    Sb.Append("\""")
                Case "\"c
                    Sb.Append("\\")
                Case ControlChars.Cr
                    Sb.Append("\r")
                Case ControlChars.Lf
                    Sb.Append("\n")
                Case ControlChars.Tab
                    Sb.Append("\t")
                Case Else
                    If AscW(C) < 32 Then
                        Sb.Append("\u").Append(AscW(C).ToString("x4"))
                    Else
                        Sb.Append(C)
                    End If
            End Select
        Next
        Return Sb.ToString()
    End Function

    Function Kod_Bul(ByVal Yazi As String)
        Dim Kod As String
        ' Skips the four letters of Code plus the two characters after them and returns the next
        ' three; for a reply containing "Code":200 that yields "200". If Code is absent, IndexOf
        ' gives -1 and reading starts at index 5.
        Dim Indeks3 As Integer = Yazi.IndexOf("Code") + 6
        Kod = Yazi.Substring(Indeks3, 3)
        Return Kod
    End Function

    Function TRKarakterTemizle(ByVal GelenStr As String) As String
        ' Each Turkish letter is replaced by its unaccented ASCII form, with upper and lower case
        ' handled separately; every other character is left as it is.
        Dim DonecekDize = Replace(GelenStr, "İ", "I")
        DonecekDize = Replace(DonecekDize, "ı", "i")
        DonecekDize = Replace(DonecekDize, "Ğ", "G")
        DonecekDize = Replace(DonecekDize, "ğ", "g")
        DonecekDize = Replace(DonecekDize, "Ş", "S")
        DonecekDize = Replace(DonecekDize, "ş", "s")
        DonecekDize = Replace(DonecekDize, "Ç", "C")
        DonecekDize = Replace(DonecekDize, "ç", "c")
        DonecekDize = Replace(DonecekDize, "Ü", "U")
        DonecekDize = Replace(DonecekDize, "ü", "u")
        DonecekDize = Replace(DonecekDize, "Ö", "O")
        DonecekDize = Replace(DonecekDize, "ö", "o")
        TRKarakterTemizle = DonecekDize
    End Function

    Function OzelKarakterTemizle(ByVal Gelen As String) As String
        ' &, < and > become the bar-delimited tokens shown, and a double quote becomes an
        ' apostrophe; Mesaj_Gonder calls neither this nor TRKarakterTemizle, only JsonMetni.
        Dim DonecekDize = Replace(Gelen, "&", "|31|")
        DonecekDize = Replace(DonecekDize, "<", "|42|")
        DonecekDize = Replace(DonecekDize, ">", "|44|")
        DonecekDize = Replace(DonecekDize, Chr(34), "'")
        OzelKarakterTemizle = DonecekDize
    End Function

End Class
