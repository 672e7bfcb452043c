''' <summary>
''' The lesson menu that Form5's "Ders" entry opens once the licence check passes: 1-1 lessons are
''' written on Form1, group lessons on Form102.
''' </summary>
Public Class Form101
    ''' <summary>
    ''' X and Y keep the cursor's offset from the form's top-left corner, taken on a title-bar
    ''' mouse-down. Each drag move subtracts them from the cursor position, so the form follows the
    ''' cursor without jumping.
    ''' </summary>
    Dim NewPoint As Point
    Dim X, Y As Integer

    ''' <summary>
    ''' Lays out the borderless window's chrome from the current size, which is why it runs on Load.
    ''' With a width of 600 the middle title strip is 455 wide, the right piece starts at 497 and
    ''' the close button at 560. The footer, which shows today's long date, sits 25 pixels above the
    ''' bottom.
    ''' </summary>
    Function Giydir()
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

    Private Sub Kapat_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Kapat.MouseEnter
        Kapat.Image = My.Resources.PencereButonKapatAktif2
    End Sub

    Private Sub Kapat_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Kapat.MouseLeave
        Kapat.Image = My.Resources.PencereButonKapatPasif
    End Sub

    Private Sub Kapat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Kapat.Click
        Me.Dispose()
    End Sub

    Private Sub Baslik_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseDown, Baslik_Orta.MouseDown, Baslik_Sag.MouseDown
        X = MousePosition.X - Location.X
        Y = MousePosition.Y - Location.Y
    End Sub

    Private Sub Baslik_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseMove, Baslik_Orta.MouseMove, Baslik_Sag.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            NewPoint = MousePosition
            NewPoint.X -= X
            NewPoint.Y -= Y
            Location = NewPoint
        End If
    End Sub

    Private Sub Form101_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint
        ' Two nested gray rectangles give a two-pixel frame; the minus 1 and minus 3 keep both
        ' lines inside the drawable area.
        e.Graphics.DrawRectangle(Pens.Gray, 0, 0, Me.Width - 1, Me.Height - 1)
        e.Graphics.DrawRectangle(Pens.Gray, 1, 1, Me.Width - 3, Me.Height - 3)
    End Sub
    Private Sub Form101_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Giydir()
    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click
        ' ShowDialog on the default instance blocks this menu until the lesson window closes.
        Form1.ShowDialog()
    End Sub

    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click
        Form102.ShowDialog()
    End Sub

    Private Sub Label1_MouseEnter(sender As Object, e As EventArgs) Handles Label1.MouseEnter, Label2.MouseEnter
        ' Both menu labels share these handlers, so the colour goes to whichever label raised the
        ' event.
        CType(sender, Label).BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label1_MouseLeave(sender As Object, e As EventArgs) Handles Label1.MouseLeave, Label2.MouseLeave
        CType(sender, Label).BackColor = Color.FromArgb(242, 242, 242)
    End Sub
End Class
