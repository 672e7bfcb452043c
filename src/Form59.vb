''' <summary>
''' Lays out the window's skin, then fills the Bilgiler table and reads the account details from
''' fixed grid rows. It passes them with the SMS ID shown in Label9 to RaporSorgula and writes the
''' returned text into TextBox1. The three title pieces share the X and Y fields for dragging:
''' MouseDown must store the cursor offset before MouseMove can use it.
''' </summary>
Public Class Form59

    ''' <summary>
    ''' Reused by all three title-piece MouseMove handlers to build the form's new screen location.
    ''' </summary>
    Dim NewPoint As New Point


    'WEB SERVİSİMİZDEN.
    Private ws As New com.vatansms.panel.OztekSmsWebService


    'GIYDIRICI FONKSİYON.
    Public Function Giydir()
        Baslik_Sol.Left = 2
        Baslik_Sol.Top = 2
        Baslik_Orta.Left = 42
        Baslik_Orta.Top = 2
        ' With the borderless form 513 wide, the middle piece becomes 368 wide, the right piece
        ' starts at 410, and Kapat sits at 473.
        Baslik_Orta.Width = Me.Width - 145
        Baslik_Sag.Left = Baslik_Orta.Width + 42
        Baslik_Sag.Top = 2
        Kapat.Top = 6
        Kapat.Left = Me.Width - 40

        ' Reparenting makes Top and Left relative to the footer image, so the transparent label
        ' shows it as its background.
        Zaman.Parent = Alt_Sol
        Zaman.Top = 4
        Zaman.Left = 1
        Zaman.Text = Today.Date.ToLongDateString
        Basligimiz.Parent = Baslik_Orta
        Basligimiz.Left = 3
        Basligimiz.Top = 3

        ' The footer sits 25 pixels above the bottom edge: 547 - 25 = 522.
        Alt_Sol.Top = Me.Height - 25
        Alt_Sol.Left = 2

        Return 1
    End Function


    'FORM CIZIM EVENTI
    Private Sub Form59_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint
        ' DrawRectangle covers width + 1 pixels, so Width - 1 keeps the outer line inside the
        ' form, and the second line is inset by one pixel.
        e.Graphics.DrawRectangle(Pens.Gray, 0, 0, Me.Width - 1, Me.Height - 1)
        e.Graphics.DrawRectangle(Pens.Gray, 1, 1, Me.Width - 3, Me.Height - 3)
    End Sub


    'FORM KAPATMA BUTONU EVENTLERI
    Private Sub Kapat_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Kapat.MouseEnter
        Me.Kapat.Image = My.Resources.PencereButonKapatAktif2
    End Sub
    Private Sub Kapat_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Kapat.MouseLeave
        Me.Kapat.Image = My.Resources.PencereButonKapatPasif
    End Sub
    Private Sub Kapat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Kapat.Click
        Dispose()
    End Sub


    'FORM TASIMA EVENTLERI SOLDAYSA.
    Private Sub Baslik_Sol_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseDown
        ' Offset of the cursor from the form's top-left corner in screen coordinates: a form at
        ' (100,50) clicked at (130,60) gives X=30, Y=10.
        X = MousePosition.X - Me.Location.X
        Y = MousePosition.Y - Me.Location.Y
    End Sub
    Private Sub Baslik_Sol_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseMove
        ' Only a left-button drag moves the form. A cursor at (200,90) then places the form at
        ' (170,80), keeping the grabbed point under the cursor.
        If e.Button = Windows.Forms.MouseButtons.Left Then
            NewPoint = MousePosition
            NewPoint.X = NewPoint.X - X
            NewPoint.Y = NewPoint.Y - Y
            Me.Location = NewPoint
        End If
    End Sub


    'FORM TASIMA EVENTLERI ORTADAYSA.
    Private Sub Baslik_Orta_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Orta.MouseDown
        X = MousePosition.X - Me.Location.X
        Y = MousePosition.Y - Me.Location.Y
    End Sub
    Private Sub Baslik_Orta_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Orta.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            NewPoint = MousePosition
            NewPoint.X = NewPoint.X - X
            NewPoint.Y = NewPoint.Y - Y
            Me.Location = NewPoint
        End If
    End Sub
    Private Sub Baslik_Sag_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sag.MouseDown
        X = MousePosition.X - Me.Location.X
        Y = MousePosition.Y - Me.Location.Y
    End Sub
    Private Sub Baslik_Sag_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sag.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            NewPoint = MousePosition
            NewPoint.X = NewPoint.X - X
            NewPoint.Y = NewPoint.Y - Y
            Me.Location = NewPoint
        End If
    End Sub

    'KOORDİNATLARI TUTAN DEĞİŞKENLERİMİZ.
    Private X, Y As Integer

    'FORM YÜKLEME OLAYI.
    Private Sub Form59_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Giydir()
        BeklePanel.Visible = True
        Dim RAPOR As String
        TextBox1.Text = ""

        ' ClearBeforeFill empties the table first, and the bound grid then lists its rows from
        ' index 0. Rows 8, 9 and 11 must exist, and column 1 is the Bilgi value.
        BilgilerTableAdapter.Fill(Database2DataSet.Bilgiler)
        Dim Kullanici_Adi As String = Trim(BilgilerDataGridView.Rows(8).Cells(1).Value)
        Dim Sifresi As String = Trim(BilgilerDataGridView.Rows(9).Cells(1).Value)
        Dim Kullanici_No As String = Trim(BilgilerDataGridView.Rows(11).Cells(1).Value)
        ' The caller must set Label9 before the form loads, because its text is used as the SMS
        ' ID.
        Dim SMS_ID As String = Trim(Label9.Text)

        RAPOR = ws.RaporSorgula(Kullanici_No, Kullanici_Adi, Sifresi, SMS_ID, "")
        ' The service separates report lines with "<br>", which become line breaks in the
        ' multiline box.
        TextBox1.Text = RAPOR.Replace("<br>", System.Environment.NewLine)
        BeklePanel.Visible = False
    End Sub

End Class
