''' <summary>
''' Loads the Bilgiler table and fills the username, password and sender-name fields from its rows
''' 8, 9 and 10, unless each holds its fixed first-run marker. Label2_Click posts the credentials to
''' the GetSenders service, checks the reply code and lists every returned sender name in
''' DataGridView1. Label3_Click then writes the username, password and first listed sender name back
''' through BilgiGuncelleme, so fetching must come before saving. The window draws its own frame:
''' Giydir places the title images, any of the three title pieces can drag the form using the shared
''' X/Y offsets, and Paint draws the border.
''' </summary>
Public Class Form74

    ''' <summary>
    ''' X and Y hold the cursor's offset from the form's top-left corner, taken on mouse-down. All
    ''' three title pieces share them, so a drag can start on any of them.
    ''' </summary>
    Dim NewPoint As New Point
    Dim X, Y As Integer

    ''' <summary>
    ''' Positions the title and footer images from the current form size. It always returns 1, and
    ''' Form74_Load ignores the result.
    ''' </summary>
    Function Giydir()
        Baslik_Sol.Left = 2
        Baslik_Sol.Top = 2
        Baslik_Orta.Left = 42
        Baslik_Orta.Top = 2
        ' With the designer width of 519, the middle strip becomes 374 wide, Baslik_Sag starts at
        ' 416 and Kapat sits at 479.
        Baslik_Orta.Width = Me.Width - 145
        Baslik_Sag.Left = Baslik_Orta.Width + 42
        Baslik_Sag.Top = 2
        Kapat.Top = 6
        Kapat.Left = Me.Width - 40
        ' Reparenting makes Top and Left relative to the image and draws the label over it.
        Zaman.Parent = Alt_Sol
        Zaman.Top = 4
        Zaman.Left = 1
        Zaman.Text = Today.Date.ToLongDateString
        Basligimiz.Parent = Baslik_Orta
        Basligimiz.Left = 3
        Basligimiz.Top = 3
        ' With a height of 503, the footer's top is at 478.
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

    ''' <summary>
    ''' Once disposed, this form instance cannot be shown again.
    ''' </summary>
    Private Sub Kapat_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Kapat.Click
        Me.Dispose()
    End Sub

    Private Sub Baslik_Sol_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseDown
        ' Both values are screen coordinates. With the form at (100,50) and the cursor at
        ' (130,60), the offset is (30,10).
        X = MousePosition.X - Me.Location.X
        Y = MousePosition.Y - Me.Location.Y
    End Sub

    Private Sub Baslik_Sol_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' The form moves only while the left button is held. With a cursor at (200,90) and an
            ' offset of (30,10), the form moves to (170,80).
            NewPoint = MousePosition
            NewPoint.X -= X
            NewPoint.Y -= Y
            Me.Location = NewPoint
        End If
    End Sub

    Private Sub Baslik_Orta_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Orta.MouseDown
        X = MousePosition.X - Me.Location.X
        Y = MousePosition.Y - Me.Location.Y
    End Sub

    Private Sub Baslik_Orta_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Orta.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            NewPoint = MousePosition
            NewPoint.X -= X
            NewPoint.Y -= Y
            Me.Location = NewPoint
        End If
    End Sub

    Private Sub Baslik_Sag_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sag.MouseDown
        X = MousePosition.X - Me.Location.X
        Y = MousePosition.Y - Me.Location.Y
    End Sub

    Private Sub Baslik_Sag_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sag.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            NewPoint = MousePosition
            NewPoint.X -= X
            NewPoint.Y -= Y
            Me.Location = NewPoint
        End If
    End Sub

    ''' <summary>
    ''' ASCII letters and digits pass through unchanged. A space becomes "+" when ArtiKullan is set
    ''' and "%20" otherwise, and every other character becomes "%" plus the last two hex digits of
    ''' its Asc code. For example, "a b-" gives "a%20b%2D".
    ''' </summary>
    Public Function URLEncode(ByVal StringToEncode As String, Optional ByVal ArtiKullan As Boolean = False) As String
        Dim TmpStr As String
        Dim TmpAsc As Integer
        Dim StringLen As Integer

        StringLen = Len(StringToEncode)

        For StringIndex As Integer = 1 To StringLen Step 1
            TmpAsc = Asc(Mid$(StringToEncode, StringIndex, 1))
            Select Case TmpAsc
                Case 48 To 57, 65 To 90, 97 To 122
                    TmpStr = TmpStr & Mid$(StringToEncode, StringIndex, 1)
                Case 32
                    If ArtiKullan = True Then
                        TmpStr = TmpStr & "+"
                    Else
                        TmpStr = TmpStr & "%" & Hex(32)
                    End If
                Case Else
                    TmpStr = TmpStr & "%" & Strings.Right("00" & Hex(Asc(Mid$(StringToEncode, StringIndex, 1))), 2)
            End Select
        Next StringIndex
        URLEncode = TmpStr
    End Function

    ''' <summary>
    ''' Finds the first "Code", skips six characters (the word plus the two characters after it) and
    ''' returns the next three. For example, "Code":200 yields "200". If "Code" is missing, IndexOf
    ''' gives -1, so reading starts at index 5. Text too short for those three characters makes
    ''' Substring throw.
    ''' </summary>
    Public Function Kod_Al(ByVal Yazi As String)
        Dim sCode As String
        Dim lCodeEndValue As Integer
        lCodeEndValue = (Yazi.IndexOf("Code")) + 6
        sCode = Yazi.Substring(lCodeEndValue, 3)
        Return sCode
    End Function

    ''' <summary>
    ''' Counts case-insensitive occurrences of "SenderName". Each InStr search starts one character
    ''' past the previous hit, and the loop ends when InStr returns 0. Label2_Click uses the count
    ''' as its extraction loop bound.
    ''' </summary>
    Public Function Gonderen_Adi_Say(ByVal Okunacak As String)
        Dim Karakterler, Bul As Long
        Do
            Bul = InStr(Bul + 1, Okunacak, "SenderName", CompareMethod.Text)
            If Not Bul = 0 Then Karakterler = Karakterler + 1
        Loop Until Bul = 0
        Return Karakterler
    End Function

    ''' <summary>
    ''' Fill must run first, because the values below are read through BilgilerDataGridView's
    ''' binding. Fewer than 11 table rows makes the Rows indexing throw.
    ''' </summary>
    Private Sub Form74_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.BilgilerTableAdapter.Fill(Me.Database2DataSet.Bilgiler)

        Giydir()
        BeklePanel.Visible = False
        ' Cells(1) is the Bilgi column. Label3_Click writes these three values with keys 9, 10 and
        ' 11.
        If BilgilerDataGridView.Rows(8).Cells(1).Value = "kadiilkgiris" Then
            TextBox1.Text = ""
        Else
            TextBox1.Text = BilgilerDataGridView.Rows(8).Cells(1).Value
        End If

        If BilgilerDataGridView.Rows(9).Cells(1).Value = "sifreilkgiris" Then
            TextBox2.Text = ""
        Else
            TextBox2.Text = BilgilerDataGridView.Rows(9).Cells(1).Value
        End If
        ' Only one stored sender name is ever restored, even if several were fetched earlier.
        DataGridView1.Rows.Clear()

        If BilgilerDataGridView.Rows(10).Cells(1).Value = "gadiilkgrs" Then
            DataGridView1.Rows.Clear()
        Else
            DataGridView1.Rows.Add(BilgilerDataGridView.Rows(10).Cells(1).Value)
        End If
    End Sub

    Private Sub Form74_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint
        ' The form has no system border, so two nested gray rectangles draw a 2-pixel frame. The
        ' sizes subtract 1 and 3 because DrawRectangle's outline covers the pixel at x plus the
        ' width.
        e.Graphics.DrawRectangle(Pens.Gray, 0, 0, Me.Width - 1, Me.Height - 1)
        e.Graphics.DrawRectangle(Pens.Gray, 1, 1, Me.Width - 3, Me.Height - 3)
    End Sub

    Private Sub Label2_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label2.MouseEnter
        Label2.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label2.MouseLeave
        ' This restores the background colour the designer assigned.
        Label2.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub Label3_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label3.MouseEnter
        Label3.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label3.MouseLeave
        Label3.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    ''' <summary>
    ''' The arrow labels on both sides of a box mark which input has focus. The TextBox2 and
    ''' TextBox3 handlers follow the same pattern.
    ''' </summary>
    Private Sub TextBox1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.GotFocus
        TextBox1.BackColor = Color.PaleGoldenrod
        Label4.Visible = True
        Label14.Visible = True
    End Sub

    Private Sub TextBox1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.LostFocus
        TextBox1.BackColor = Color.White
        Label4.Visible = False
        Label14.Visible = False
    End Sub

    Private Sub TextBox2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox2.GotFocus
        TextBox2.BackColor = Color.PaleGoldenrod
        Label5.Visible = True
        Label6.Visible = True
    End Sub

    Private Sub TextBox2_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox2.LostFocus
        TextBox2.BackColor = Color.White
        Label5.Visible = False
        Label6.Visible = False
    End Sub


    Private Sub TextBox3_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox3.GotFocus
        TextBox3.BackColor = Color.PaleGoldenrod
        Label7.Visible = True
        Label8.Visible = True
    End Sub

    Private Sub TextBox3_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox3.LostFocus
        TextBox3.BackColor = Color.White
        Label7.Visible = False
        Label8.Visible = False
    End Sub

    ''' <summary>
    ''' The checks run in order: username, password, at least one fetched sender name, network, then
    ''' a Yes/No confirmation. Each failure exits before anything is written.
    ''' </summary>
    Private Sub Label3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label3.Click
        If Trim(TextBox1.Text) = "" Then
            MsgBox("          Kullanici Adi Bilgisi Bos Birakilamaz. Lutfen Kullanici Adinizi Giriniz.", MsgBoxStyle.OkOnly Or MsgBoxStyle.SystemModal, "Kullanici Adi Girilmemis")
            TextBox1.Focus()
            Exit Sub
        End If

        If Trim(TextBox2.Text) = "" Then
            MsgBox("          Sifre Bilgisi Bos Birakilamaz. Lutfen Sifrenizi Giriniz.", MsgBoxStyle.OkOnly Or MsgBoxStyle.SystemModal, "Sifre Girilmemis")
            TextBox2.Focus()
            Exit Sub
        End If

        If DataGridView1.Rows.Count = 0 Then
            MsgBox("          Gonderen Adi Bilgisi Bos Birakilamaz. Lutfen Gonderen Ad(lar)inizi Cekiniz.", MsgBoxStyle.OkOnly Or MsgBoxStyle.SystemModal, "Gonderen Adi Cekilmemis")
            Exit Sub
        End If

        If My.Computer.Network.IsAvailable = False Then
            MsgBox("          Bilgisayarinizda Internet Baglantisi Yok. Bu Sebeple Girdiginiz Bilgilerin Dogrulugu Kontrol Edilemiyor.", MsgBoxStyle.OkOnly Or MsgBoxStyle.SystemModal, "Internet Baglantisi Yok")
            Exit Sub
        End If

        If MsgBox("          Bilgileriniz Sisteme Kaydedilecektir." & Chr(13) & Chr(13) & "          Devam Edip Kayit Islemini Tamamlamak Istediginizden Emin Misiniz?", MsgBoxStyle.YesNo Or MsgBoxStyle.SystemModal, "Kayit Onayi") = MsgBoxResult.No Then Exit Sub

        ' Refresh paints the wait panel now, because the updates below run on the UI thread and
        ' would otherwise block the repaint.
        BeklePanel.Visible = True
        BeklePanel.Refresh()
        ' The untrimmed text is stored here, while Label2_Click trims the values before sending
        ' them.
        Me.BilgilerTableAdapter.BilgiGuncelleme(TextBox1.Text, 9)
        Me.BilgilerTableAdapter.BilgiGuncelleme(TextBox2.Text, 10)
        ' Only the first row of the list is saved as the sender name.
        Me.BilgilerTableAdapter.BilgiGuncelleme(DataGridView1.Rows(0).Cells(0).Value, 11)
        MsgBox("          Girdiginiz Tum Bilgiler Basariyla Programa Kaydedildi. Kontorunuz Dahilinde Sms Gondermeye Baslayabilirsiniz.", MsgBoxStyle.OkOnly Or MsgBoxStyle.SystemModal, "Kayit Basarili")
        BeklePanel.Visible = False

    End Sub

    ''' <summary>
    ''' Runs the same empty and network checks as saving, without the sender-name check and without
    ''' SystemModal message boxes.
    ''' </summary>
    Private Sub Label2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label2.Click
        If Trim(TextBox1.Text) = "" Then
            MsgBox("          Kullanici Adi Bilgisi Bos Birakilamaz. Lutfen Kullanici Adinizi Giriniz.", MsgBoxStyle.OkOnly, "Kullanici Adi Girilmemis")
            TextBox1.Focus()
            Exit Sub
        End If

        If Trim(TextBox2.Text) = "" Then
            MsgBox("          Sifre Bilgisi Bos Birakilamaz. Lutfen Sifrenizi Giriniz.", MsgBoxStyle.OkOnly, "Sifre Girilmemis")
            TextBox2.Focus()
            Exit Sub
        End If

        If My.Computer.Network.IsAvailable = False Then
            MsgBox("          Bilgisayarinizda Internet Baglantisi Yok. Bu Sebeple Girdiginiz Bilgilerin Dogrulugu Kontrol Edilemiyor.", MsgBoxStyle.OkOnly, "Internet Baglantisi Yok")
            Exit Sub
        End If

        BeklePanel.Visible = True
        BeklePanel.Refresh()

        Dim xHttp As Object
        Dim sHTML As String

        ' The object is late-bound COM. Passing False to Open makes send block until the whole
        ' reply arrives.
        Try
        xHttp = CreateObject("MSXML2.ServerXMLHTTP")

        xHttp.Open("POST", My.Settings.SmsApiAdresi & "GetSenders", False)
        xHttp.setRequestHeader("Content-Type", "application/json")
        ' The JSON is built by hand. Backslashes are escaped before quotes, because the reverse
        ' order would double the backslash added for each quote. For example, a"b\ becomes a\"b\\.
        ' ResellerID is fixed at 2.
        xHttp.send("{""Credential"":{""Username"":""" & Replace(Replace(Trim(TextBox1.Text), "\", "\\"), """", "\""") & """,""Password"":""" & Replace(Replace(Trim(TextBox2.Text), "\", "\\"), """", "\""") & """,""ResellerID"":2}}")
        sHTML = xHttp.ResponseText


        ' Kod_Al is run again on the same text for each branch it reaches.
        If Kod_Al(sHTML) = "200" Then

            ' Clearing first makes a second fetch replace the list instead of appending to it.
            DataGridView1.Rows.Clear()
            Dim first As Integer = 0
            Dim last As Integer
            For i As Integer = 1 To Gonderen_Adi_Say(sHTML)
                ' Each search continues from the previous value start. Adding 13 skips
                ' SenderName":" (10 plus 3 characters), so "SenderName":"ABC" adds ABC, ending at
                ' the next double quote.
                first = sHTML.IndexOf("SenderName", first) + 13
                last = sHTML.IndexOf(Chr(34), first)
                DataGridView1.Rows.Add(sHTML.Substring(first, last - first))
            Next


            BeklePanel.Visible = False
            MsgBox("          Bilgileriniz Basariyla Dogrulandi ve Gonderen Ad(lar)iniz Basariyla Getirildi. Asagidaki KAYDET Butonuna Basarak Bilgileri Programa Kaydedip Sms Gondermeye Baslayabiliriniz.", MsgBoxStyle.OkOnly, "Dogrulama Basarili")

        ElseIf Kod_Al(sHTML) = "401" Then
            ' After a 401 the existing list is left as it was.
            BeklePanel.Visible = False
            MsgBox("Kullanici Adi veya Sifrenizi Hatali Girmissiniz.", MsgBoxStyle.OkOnly, "Hatali Veri")
            Exit Sub
        Else
            BeklePanel.Visible = False
            MsgBox("Sistemden Kaynakli Bir Sorun Olustu. Lutfen Daha Sonra Tekrar Deneyiniz.", MsgBoxStyle.OkOnly)
            Exit Sub
        End If
        Catch
            BeklePanel.Visible = False
            MsgBox("Sistemden Kaynakli Bir Sorun Olustu. Lutfen Daha Sonra Tekrar Deneyiniz.", MsgBoxStyle.OkOnly)
        End Try

    End Sub

End Class
