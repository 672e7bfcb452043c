Imports System.Data.SqlServerCe
Imports System.Management
Imports System.IO.Compression
Partial Public Class Form25
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Lays out the custom title bar from three pieces, then places the close button and footer
    ''' from the current form size. It must run again after the form changes size. Returns the
    ''' constant 1.
    ''' </summary>
    Public Function Giydir()
        Baslik_Sol.Left = 2
        Baslik_Sol.Top = 2

        Baslik_Orta.Left = 42
        Baslik_Orta.Top = 2
        ' The middle piece fills the width left over. For a 1000-pixel-wide form it is 855 wide,
        ' so Baslik_Sag lands at 42 + 855 = 897, right after it.
        Baslik_Orta.Width = Me.Width - 145

        Baslik_Sag.Left = Baslik_Orta.Width + 42
        Baslik_Sag.Top = 2

        Kapat.Top = 6
        Kapat.Left = Me.Width - 40

        ' Once Alt_Sol is the parent, the Top and Left set below are measured from Alt_Sol, not
        ' from the form.
        Zaman.Parent = Alt_Sol
        Zaman.Top = 4
        Zaman.Left = 1
        Zaman.Text = Today.Date.ToLongDateString

        ' The caption is likewise positioned inside the middle piece, 3 pixels in from its corner.
        Basligimiz.Parent = Baslik_Orta
        Basligimiz.Left = 3
        Basligimiz.Top = 3

        Alt_Sol.Top = Me.Height - 25
        Alt_Sol.Left = 2

        Return 1
    End Function


    Private Sub Kapat_MouseEnter(sender As Object, e As EventArgs) Handles Kapat.MouseEnter
        Kapat.Image = My.Resources.PencereButonKapatAktif2
    End Sub

    Private Sub Kapat_MouseLeave(sender As Object, e As EventArgs) Handles Kapat.MouseLeave
        Kapat.Image = My.Resources.PencereButonKapatPasif
    End Sub

    Private Sub Kapat_Click(sender As Object, e As EventArgs) Handles Kapat.Click
        ' Disposing closes the window and releases its controls, so this instance can't be shown
        ' again.
        Me.Dispose()
    End Sub


    ''' <summary>
    ''' Stores how far the cursor is from the form's top-left corner when the press starts. The
    ''' MouseMove handlers subtract this offset so the grabbed point stays under the cursor.
    ''' </summary>
    Private Sub Baslik_Sol_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseDown
        X = MousePosition.X - Me.Location.X
        Y = MousePosition.Y - Me.Location.Y
    End Sub

    ''' <summary>
    ''' Moves the form only while the left button is held. Example: form at (100,50) and press at
    ''' (130,60) give an offset of (30,10), so moving the cursor to (200,90) puts the form at
    ''' (170,80).
    ''' </summary>
    Private Sub Baslik_Sol_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            NewPoint = MousePosition
            NewPoint.X = NewPoint.X - X
            NewPoint.Y = NewPoint.Y - Y
            Me.Location = NewPoint
        End If
    End Sub


    ''' <summary>
    ''' The same dragging as on the left piece, so a press anywhere on the title bar can move the
    ''' window.
    ''' </summary>
    Private Sub Baslik_Orta_MouseDown(sender As Object, e As MouseEventArgs) Handles Baslik_Orta.MouseDown
        X = MousePosition.X - Me.Location.X
        Y = MousePosition.Y - Me.Location.Y
    End Sub

    Private Sub Baslik_Orta_MouseMove(sender As Object, e As MouseEventArgs) Handles Baslik_Orta.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            NewPoint = MousePosition
            NewPoint.X = NewPoint.X - X
            NewPoint.Y = NewPoint.Y - Y
            Me.Location = NewPoint
        End If
    End Sub


    ''' <summary>
    ''' The same dragging on the right piece, using the shared offset set on MouseDown.
    ''' </summary>
    Private Sub Baslik_Sag_MouseDown(sender As Object, e As MouseEventArgs) Handles Baslik_Sag.MouseDown
        X = MousePosition.X - Me.Location.X
        Y = MousePosition.Y - Me.Location.Y
    End Sub

    Private Sub Baslik_Sag_MouseMove(sender As Object, e As MouseEventArgs) Handles Baslik_Sag.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            NewPoint = MousePosition
            NewPoint.X = NewPoint.X - X
            NewPoint.Y = NewPoint.Y - Y
            Me.Location = NewPoint
        End If
    End Sub

    ''' <summary>
    ''' Sizes the student grid to its rows: height is 25 plus 22 for each extra row, so 3 rows give
    ''' 69. Above 7 rows the height stays at 157 and the width grows from 481 to 498. With no rows
    ''' no branch matches, so the size is left as it was. Returns 1.
    ''' </summary>
    Function OgrencilerTablosuBoyut()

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
    ''' Applies the same 22-pixel-per-row sizing to the selection grid at width 433, but an empty
    ''' grid takes the full 157 height. It then places Label12 just under the grid and shows the row
    ''' count there. Returns 1.
    ''' </summary>
    Function SilinecekTabloBoyut()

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


        ' This must come after the sizing above because it reads the new height; with 2 rows the
        ' label sits 47 + 3 = 50 pixels below the grid's top.
        Label12.Top = DataGridView1.Top + DataGridView1.Height + 3
        Label12.Text = "Secilen Ogrenci Sayisi: " & DataGridView1.Rows.Count
        Return 1
    End Function
    ''' <summary>
    ''' Applies the same scheme to the message grid at width 979, starting from 45: 1 row gives 45
    ''' and 7 rows give 177. An empty grid also gets 157. Returns 1.
    ''' </summary>
    Function MesajTabloBoyut()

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

        If DataGridView3.Rows.Count > 7 Then 'scroll bar egreti
            DataGridView3.Width = 996
            DataGridView3.Height = 177
        End If

        Return 1
    End Function

    ''' <summary>
    ''' Posts one bulk SMS request and returns the three-character result code from the reply as a
    ''' string. As a side effect it stores the message ID in Mesaj_ID. It reads Numaralar and
    ''' Mesajlar in parallel for indexes 0 to Mesaj_Adeti - 1.
    ''' </summary>
    Function Mesaj_Gonder()
        ' The request body is built from three pieces: this opening with the Credential object,
        ' the Sms object with its recipient array, and Cikis with the remaining Sms fields and
        ' both closing braces.
        Dim Giris As String = "{""Credential"":{""Username"":""" & JsonMetni(Kullanici_Adi) & """,""Password"":""" & JsonMetni(Sifresi) & """,""ResellerID"":2},"
        Dim Gidecek_Liste As String = ""
        Dim j As Integer
        For j = 0 To Mesaj_Adeti - 1
            ' Each number goes in unquoted and without escaping. Its message text is escaped and
            ' placed in CustomField1 after the [Mesaj1]: prefix.
            Gidecek_Liste = Gidecek_Liste & "{""Msisdn"":" & Numaralar(j) & ",""Name"":"""",""Surname"":"""",""CustomField1"":""[Mesaj1]:" & JsonMetni(Mesajlar(j)) & """},"
        Next j
        ' Drops the comma after the last recipient. This needs Mesaj_Adeti to be at least 1,
        ' because with an empty list Remove(-1) throws.
        Gidecek_Liste = Gidecek_Liste.Remove(Gidecek_Liste.Length - 1)
        Gidecek_Liste = """Sms"":{""ToMsisdns"":[" & Gidecek_Liste & "],"
        Dim Cikis As String = """ToGroups"":[],""IsCreateFromTeplate"":true,""SmsTitle"":""" & JsonMetni(Gonderen_Adi) & """,""SmsContent"":""[Mesaj1]"",""RequestGuid"":"""",""CanSendSmsToDuplicateMsisdn"":false,""SmsSendingType"":""ByNumber"",""SmsCoding"":""String"",""SenderName"":""" & JsonMetni(Gonderen_Adi) & """,""Route"":0,""ValidityPeriod"":0,""DataCoding"":""Default""}}"

        Dim HttpReq
        HttpReq = CreateObject("MSXML2.ServerXMLHTTP")

        With HttpReq
            ' The third argument False makes the request synchronous, so send blocks the calling
            ' thread until the reply arrives.
            .Open("POST", My.Settings.SmsApiAdresi & "SendInstantSms", False)
            .setRequestHeader("Content-Type", "application/json")
            .send(Giris & Gidecek_Liste & Cikis)
        End With


        Dim Yanit As String
        Yanit = HttpReq.ResponseText
        Dim Indeksle As Integer
        ' Mesaj_ID takes the text from index 13 up to just before the first comma. If the first
        ' comma is at index 20, that gives 7 characters.
        Indeksle = Yanit.IndexOf(",")
        Mesaj_ID = Yanit.Substring(13, Indeksle - 13)



        Dim Kod As String
        ' The code is read starting 6 characters past the start of the first "Code" (past the four
        ' letters and the two characters after them), and is 3 characters long.
        Dim Indeks3 As Integer = Yanit.IndexOf("Code") + 6
        Kod = Yanit.Substring(Indeks3, 3)

        Return Kod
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

    ''' <summary>
    ''' Does the same code extraction as the end of Mesaj_Gonder, on whatever reply text is passed
    ''' in.
    ''' </summary>
    Function Kod_Bul(ByVal Yazi As String)
        Dim Kod As String
        Dim Indeks3 As Integer = Yazi.IndexOf("Code") + 6
        Kod = Yazi.Substring(Indeks3, 3)
        Return Kod
    End Function
    ''' <summary>
    ''' Removes from the selection grid the first row whose first cell, trimmed, equals the trimmed
    ''' second cell of the student grid's current row. Later duplicates stay. It needs a current row
    ''' in DataGridView2. It returns 1 and does not resize the grid.
    ''' </summary>
    Function DGVSIL()
        Dim i As Integer
        Dim iLast As Integer = DataGridView1.Rows.Count
        Dim TelefonNo As String = Trim(DataGridView2.CurrentRow.Cells(1).Value)
        Dim silindimi As Boolean = False

        For i = 0 To iLast - 1
            ' The flag also keeps the loop from reading Rows(i) after a removal. iLast was taken
            ' before the removal, so without the flag i would run one past the last row.
            If Not silindimi Then
                If Trim(DataGridView1.Rows(i).Cells(0).Value) = TelefonNo Then
                    DataGridView1.Rows.RemoveAt(i)
                    silindimi = True
                End If
            End If
        Next i
        Return 1
    End Function
End Class
