''' <summary>
''' Sms Gonderme Paneli (Form5.Label17, yetki 39): Sms ekranlarini acan butonlar.
''' </summary>
Public Class Form73

    Dim NewPoint As New Point
    ''' <summary>
    ''' X and Y hold the cursor's offset from the form's corner, taken at mouse-down and used on
    ''' each drag move.
    ''' </summary>
    Dim X, Y As Integer

    Function Giydir()
        Baslik_Sol.Left = 2
        Baslik_Sol.Top = 2
        Baslik_Orta.Left = 42
        Baslik_Orta.Top = 2
        ' For a form 600 wide, Baslik_Orta becomes 455 wide and Baslik_Sag starts at 497, so the
        ' right piece always follows the middle one.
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

    Private Sub Form73_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Giydir()
    End Sub

    Private Sub Form73_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint
        e.Graphics.DrawRectangle(Pens.Gray, 0, 0, Me.Width - 1, Me.Height - 1)
        e.Graphics.DrawRectangle(Pens.Gray, 1, 1, Me.Width - 3, Me.Height - 3)
    End Sub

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
        ' MousePosition is in screen coordinates, which keeps the offset correct whichever header
        ' piece was pressed.
        X = MousePosition.X - Me.Location.X
        Y = MousePosition.Y - Me.Location.Y
    End Sub

    Private Sub Baslik_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseMove, Baslik_Orta.MouseMove, Baslik_Sag.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' With an offset of (100,50), a cursor at (600,320) moves the form to (500,270).
            NewPoint = MousePosition
            NewPoint.X -= X
            NewPoint.Y -= Y
            Me.Location = NewPoint
        End If
    End Sub

    Private Sub Buton_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label1.MouseEnter, Label2.MouseEnter, Label3.MouseEnter, Label4.MouseEnter, Label5.MouseEnter, Label6.MouseEnter, Label7.MouseEnter
        ' All seven menu labels share these two handlers. The sender cast means only Label
        ' controls may be wired to them.
        CType(sender, Label).BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Buton_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label1.MouseLeave, Label2.MouseLeave, Label3.MouseLeave, Label4.MouseLeave, Label5.MouseLeave, Label6.MouseLeave, Label7.MouseLeave
        ' Leaving a label restores the light gray background, undoing the highlight color set on
        ' enter.
        CType(sender, Label).BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click
        ' ShowDialog blocks this panel until the opened form closes. Each of these label handlers
        ' opens a default-instance form.
        Form25.ShowDialog()
    End Sub

    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click
        Form75.ShowDialog()
    End Sub

    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.Click
        Form76.ShowDialog()
    End Sub

    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.Click
        Form88.ShowDialog()
    End Sub

    Private Sub Label5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label5.Click
        Form74.ShowDialog()
    End Sub

    Private Sub Label6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label6.Click
        Form79.ShowDialog()
    End Sub

    ' Form59 raporu Label9'daki Sms ID ile sorgular; ID yuklemeden once verilir.
    Private Sub Label7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label7.Click
        ' The leading spaces in the prompt only indent the text in the dialog.
        Dim SmsID As String = Trim(InputBox("          Raporunu Gormek Istediginiz Gonderimin Sms ID Numarasini Giriniz.", "Gonderim Raporu"))
        ' Cancelling the InputBox returns an empty string, as does a blank entry, so either one
        ' ends the handler without opening Form59.
        If SmsID = "" Then Exit Sub
        ' Label7 and Label8 are cleared so that text left from an earlier use of Form59 does not
        ' appear with the new ID.
        Form59.Label7.Text = ""
        Form59.Label8.Text = ""
        Form59.Label9.Text = SmsID
        Form59.ShowDialog()
    End Sub

End Class
