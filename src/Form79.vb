''' <summary>
''' Runs a borderless window that lets the user browse stored send-history records, look up the
''' per-recipient delivery status of a chosen record from an SMS web service, and delete records. On
''' load it fills the local tables, reads the service credentials from the Bilgiler grid, and checks
''' them with a GetCredit call before showing the history. Those credentials, kept in Kullanici_Adi
''' and Sifresi, are reused by Rapor_Sorgula when Label24 asks for a report. The title-bar pieces
''' share the X, Y and NewPoint fields to drag the form, and Giydir lays out the custom chrome from
''' the current form size.
''' </summary>
Public Class Form79
    ''' <summary>
    ''' X and Y hold the cursor's offset from the form's top-left corner, captured on MouseDown;
    ''' NewPoint is reused on each MouseMove to place the form.
    ''' </summary>
    Dim NewPoint As New Point
    Dim X, Y As Integer
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub
    Public Function Giydir()
        Baslik_Sol.Left = 2
        Baslik_Sol.Top = 2
        Baslik_Orta.Left = 42
        Baslik_Orta.Top = 2
        ' The middle piece stretches with the form. For example, a form 600 wide gives a middle
        ' width of 455, so the right piece starts at 497 and Kapat at 560.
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

        ' The returned value is not used by Form_Load.
        Return (1)
    End Function
    Private Sub Kapat_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Kapat.MouseEnter
        Kapat.Image = My.Resources.Resources.PencereButonKapatAktif2
    End Sub
    Private Sub Kapat_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Kapat.MouseLeave
        Kapat.Image = My.Resources.Resources.PencereButonKapatPasif
    End Sub
    Private Sub Kapat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Kapat.Click
        Me.Dispose()
    End Sub
    Private Sub Baslik_Sol_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseDown
        ' Both points are in screen coordinates. For example, with the form at (100,50) and a
        ' click at (130,60), X=30 and Y=10, so moving the cursor to (200,90) puts the form at
        ' (170,80).
        X = MousePosition.X - Me.Location.X
        Y = MousePosition.Y - Me.Location.Y
    End Sub
    Private Sub Baslik_Sol_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseMove
        ' Moves without the left button held are ignored, so hovering never shifts the form.
        If e.Button <> System.Windows.Forms.MouseButtons.Left Then Exit Sub
        NewPoint = MousePosition
        NewPoint.X -= X
        NewPoint.Y -= Y
        Me.Location = NewPoint
    End Sub
    Private Sub Baslik_Orta_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Orta.MouseDown
        X = MousePosition.X - Me.Location.X
        Y = MousePosition.Y - Me.Location.Y
    End Sub

    Private Sub Baslik_Orta_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Orta.MouseMove
        If e.Button <> System.Windows.Forms.MouseButtons.Left Then Exit Sub
        NewPoint = MousePosition
        NewPoint.X -= X
        NewPoint.Y -= Y
        Me.Location = NewPoint
    End Sub
    Private Sub Baslik_Sag_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sag.MouseDown
        X = MousePosition.X - Me.Location.X
        Y = MousePosition.Y - Me.Location.Y
    End Sub
    Private Sub Baslik_Sag_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sag.MouseMove
        If e.Button <> System.Windows.Forms.MouseButtons.Left Then Exit Sub
        NewPoint = MousePosition
        NewPoint.X -= X
        NewPoint.Y -= Y
        Me.Location = NewPoint
    End Sub

    Public Kullanici_Adi As String
    Public Sifresi As String

    Function URLEncode(ByVal StringToEncode As String, Optional ByVal ArtiKullan As Boolean = False) As String

        Dim TempAns As String

        Dim CurChr As Integer


        CurChr = 1

        ' Walks one character at a time through the 1-based Mid positions. Letters and digits are
        ' copied, spaces become "+" or "%20", and everything else becomes "%" plus two hex digits,
        ' so "a b!" gives "a%20b%21".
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

                    ' Padding with "00" and keeping the right two characters turns a one-digit hex
                    ' value such as Hex(10)="A" into "0A".
                    TempAns = TempAns & "%" & _
                    Strings.Right("00" & Hex(Asc(Mid(StringToEncode, CurChr, 1))), 2)

            End Select

            CurChr = CurChr + 1

        Loop

        URLEncode = TempAns


    End Function

    Function Rapor_Sorgula(ByVal Mesaj_Id_No)
        ' Backslashes are doubled before quotes are escaped, so the backslash added in front of
        ' each quote is not itself doubled. The message id goes in unquoted, as a JSON number.
        Dim PostText = "{""Credential"":{""Username"":""" + Replace(Replace(Kullanici_Adi, "\", "\\"), """", "\""") + """,""Password"":""" + Replace(Replace(Sifresi, "\", "\\"), """", "\""") + """,""ResellerID"":2}," + """" + "SmsHistoryID" + """" + ":" & Mesaj_Id_No & "," & """" & "StartPage" & """" & ":0," & """" & "PageSize" & """" & ":10000}"

        Dim XML = CreateObject("MSXML2.ServerXMLHTTP")
        With XML
            ' The last argument False makes the POST synchronous, so the UI thread waits until
            ' ResponseText is available.
            .Open("POST", My.Settings.SmsApiAdresi & "GetSmsHistoryDetails", False)
            .setRequestHeader("Content-Type", "application/json")
            .send(PostText)
        End With

        Return XML.ResponseText

    End Function
    Function Kod_Bul(ByVal Yazi As String)

        ' The code is taken as the three characters six places past the start of "Code", which
        ' skips the quote and colon. For example, "Code":200 yields "200".
        Dim Basla = Yazi.IndexOf("Code") + 6
        Dim Bitis = Yazi.Substring(Basla, 3)

        Return Bitis

    End Function
    Private Sub Form79_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        ' Bilgiler must be filled before the credentials are read, because they come from column 1
        ' of grid rows 8 and 9.
        Me.BilgilerTableAdapter.Fill(Me.Database2DataSet.Bilgiler)
        Giydir()
        Kullanici_Adi = (Trim(BilgilerDataGridView.Rows(8).Cells(1).Value))
        Sifresi = (Trim(BilgilerDataGridView.Rows(9).Cells(1).Value))

        If My.Computer.Network.IsAvailable = False Then
            MsgBox("          Bilgisayarinizda Internet Baglantisi Yok. Bu Sebeple Gonderim Gecmisiniz Alinamiyor.", , "Internet Baglantisi Yok")
            BeklePanel.Visible = False
            Me.Close()
            Exit Sub
        End If

        'Kredi miktarimin ogrenilmesi...
        Dim PostText = "{""Credential"":{""Username"":""" + Replace(Replace(Kullanici_Adi, "\", "\\"), """", "\""") + """,""Password"":""" + Replace(Replace(Sifresi, "\", "\\"), """", "\""") + """,""ResellerID"":2}}"

        Dim XML = CreateObject("MSXML2.ServerXMLHTTP")
        Dim Kod As String
        ' Any failure in the request or in parsing leaves Kod empty, which leads to the generic
        ' error message below.
        Try
        With XML
            .Open("POST", My.Settings.SmsApiAdresi & "GetCredit", False)
            .setRequestHeader("Content-Type", "application/json")
            .send(PostText)
        End With

        Kod = Kod_Bul(XML.ResponseText)
        Catch
            Kod = ""
        End Try

        ' Only "200" continues silently. "401" is reported as bad credentials, and every other
        ' value as a temporary problem.
        If Kod <> "200" Then

            If Kod = "401" Then

                MsgBox("          Programa Tanitmis Oldugunuz Uyelik Bilgileriniz Hatalidir. Lutfen (Sms Servis Saglayici Ayarlari) Bolumunden Sms Uyelik Bilgilerinizi Duzeltiniz.", , "Hatali Uyelik Bilgisi")
                BeklePanel.Visible = False
                Me.Close()

            Else

                MsgBox("          Gecici Olarak Bir Sorun Olustu. Lutfen Daha Sonra Tekrar Deneyin.", , "Hata Olustu")
                BeklePanel.Visible = False
                Me.Close()

            End If

        End If

        Me.Gonderim_GecmisiTableAdapter.Fill(Me.Database3DataSet.Gonderim_Gecmisi)
        ' Newest-first ordering uses column 1, and column 0 holds the record key, which stays
        ' hidden.
        Gonderim_GecmisiDataGridView.Sort(Gonderim_GecmisiDataGridView.Columns(1), System.ComponentModel.ListSortDirection.Descending)
        Gonderim_GecmisiDataGridView.Columns(0).Visible = False
        DataGridView1.RowsDefaultCellStyle.BackColor = Color.FromArgb(232, 232, 232)
        DataGridView1.AlternatingRowsDefaultCellStyle.BackColor = Color.FromArgb(242, 242, 242)

        BeklePanel.Visible = False


        Label66.Parent = PictureBox31
        Label66.Left = 0
        Label66.Top = 0

    End Sub
    Private Sub Form79_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint
        ' DrawRectangle covers width+1 pixels, so subtracting 1 and 3 keeps the two nested gray
        ' lines inside the client area.
        e.Graphics.DrawRectangle(Pens.Gray, 0, 0, Me.Width - 1, Me.Height - 1)
        e.Graphics.DrawRectangle(Pens.Gray, 1, 1, Me.Width - 3, Me.Height - 3)
    End Sub

    Private Sub Label12_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label12.MouseEnter
        Label12.BackColor = Color.FromArgb(193, 208, 227)
    End Sub
    Private Sub Label12_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label12.MouseLeave
        Label12.BackColor = Color.FromArgb(242, 242, 242)
    End Sub
    Private Sub Label24_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label24.MouseEnter
        Label24.BackColor = Color.FromArgb(193, 208, 227)
    End Sub
    Private Sub Label24_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label24.MouseLeave
        Label24.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub Label24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label24.Click

        If Gonderim_GecmisiDataGridView.Rows.Count = 0 Then
            Exit Sub
        End If

        BeklePanel.Visible = True
        ' Refresh paints the wait panel at once, because the synchronous request that follows
        ' blocks painting.
        BeklePanel.Refresh()

        ' Cells(4) of the selected row supplies the message id sent to GetSmsHistoryDetails.
        Dim Gelen As String = Rapor_Sorgula(Trim(Gonderim_GecmisiDataGridView.CurrentRow.Cells(4).Value))

        DataGridView1.Rows.Clear()

        Dim BaslangicNo As Integer = 0
        Dim BitisNo As Integer = 0

        ' Cells(5) caps the number of recipients read. The loop stops early when no further
        ' "Target" occurs in the reply.
        For i As Integer = 1 To CInt(CStr(Gonderim_GecmisiDataGridView.CurrentRow.Cells(5).Value))

            If Gelen.IndexOf("Target", BaslangicNo) = -1 Then Exit For
            ' Adding 8 skips the key, its closing quote and the colon, so the substring taken
            ' below starts at the 12-character target value. Status is located the same way, and
            ' its single following character is read as the code.
            BaslangicNo = Gelen.IndexOf("Target", BaslangicNo) + 8
            BitisNo = Gelen.IndexOf("Status", BitisNo) + 8

            Dim Kod As String = Gelen.Substring(BitisNo, 1)
            Dim Aciklama As String

            ' Codes that are not listed, such as 6, leave the description empty.
            Aciklama = ""
            If Kod = "1" Then Aciklama = "Gonderildi (Rapor Bekleniyor)"
            If Kod = "2" Then Aciklama = "Iletildi.!"
            If Kod = "3" Then Aciklama = "Zaman Asimina Ugradi"
            If Kod = "4" Then Aciklama = "Silinmis"
            If Kod = "5" Then Aciklama = "Iletilemedi"
            If Kod = "7" Then Aciklama = "Bilinmiyor"
            If Kod = "8" Then Aciklama = "Reddedildi"
            If Kod = "9" Then Aciklama = "Hata Olustu"

            DataGridView1.Rows.Add(Gelen.Substring(BaslangicNo, 12), Aciklama)

        Next


        BeklePanel.Visible = False

    End Sub


    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click

        If Gonderim_GecmisiDataGridView.Rows.Count = 0 Then
            Exit Sub
        End If

        Dim Cevap = MsgBox("          Sectiginiz Gonderim Gecmisi Sistemden Kalici Olarak Silinecektir. Devam Edip Silme Islemini Onayliyor Musunuz?", MsgBoxStyle.YesNo, "Silme Onayi")

        If Cevap = vbNo Then Exit Sub

        ' The row is deleted by its hidden column 0 key. The table is then refilled, re-sorted and
        ' column 0 hidden again, the same way as on load.
        Gonderim_GecmisiTableAdapter.Sil(Trim(Gonderim_GecmisiDataGridView.CurrentRow.Cells(0).Value))
        Me.Gonderim_GecmisiTableAdapter.Fill(Me.Database3DataSet.Gonderim_Gecmisi)
        Gonderim_GecmisiDataGridView.Sort(Gonderim_GecmisiDataGridView.Columns(1), System.ComponentModel.ListSortDirection.Descending)
        Gonderim_GecmisiDataGridView.Columns(0).Visible = False

    End Sub
End Class
