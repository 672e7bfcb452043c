''' <summary>
''' A choice among three options. The caller sets Label1 and the radio buttons, shows it and reads
''' RadioButtonN.Checked afterwards, so the form is only closed (not disposed) and the default
''' instance keeps the answer. Closing from the title bar counts as the third option (cancel).
''' </summary>
Public Class Form103
    ''' <summary>
    ''' X and Y hold the grab offset that a title-piece mouse-down stores and each left-button move
    ''' then uses; NewPoint is rebuilt from the cursor on every move.
    ''' </summary>
    Dim NewPoint As Point
    Dim X, Y As Integer

    Function Giydir()
        Baslik_Sol.Left = 2
        Baslik_Sol.Top = 2
        Baslik_Orta.Left = 42
        Baslik_Orta.Top = 2
        ' The layout follows the form's width; a 600-pixel form gives a 455-wide middle piece, a
        ' right piece at 497 and the close button at 560.
        Baslik_Orta.Width = Me.Width - 145
        Baslik_Sag.Left = Baslik_Orta.Width + 42
        Baslik_Sag.Top = 2
        Kapat.Top = 6
        Kapat.Left = Me.Width - 40
        ' After reparenting, Top and Left count from the footer picture rather than from the form.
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
        ' The option is checked before DialogResult is set, because setting it ends the modal
        ' dialog and the caller then reads the radio buttons.
        RadioButton3.Checked = True
        Me.DialogResult = DialogResult.Cancel
    End Sub

    Private Sub Baslik_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseDown, Baslik_Orta.MouseDown, Baslik_Sag.MouseDown
        ' MousePosition is in screen coordinates: a form at (100,50) clicked at (130,60) gives an
        ' offset of (30,10).
        X = MousePosition.X - Location.X
        Y = MousePosition.Y - Location.Y
    End Sub

    Private Sub Baslik_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseMove, Baslik_Orta.MouseMove, Baslik_Sag.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' This keeps the grab point under the cursor: with offset (30,10), a cursor at
            ' (200,90) moves the form to (170,80).
            NewPoint = MousePosition
            NewPoint.X -= X
            NewPoint.Y -= Y
            Location = NewPoint
        End If
    End Sub

    Private Sub Form103_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint
        e.Graphics.DrawRectangle(Pens.Gray, 0, 0, Me.Width - 1, Me.Height - 1)
        ' The two nested one-pixel rectangles make a two-pixel border.
        e.Graphics.DrawRectangle(Pens.Gray, 1, 1, Me.Width - 3, Me.Height - 3)
    End Sub
    Private Sub Form103_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Giydir()
    End Sub

    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click
        ' Ends the modal dialog and leaves whichever option the user chose.
        Me.DialogResult = DialogResult.OK
    End Sub

    Private Sub Label2_MouseEnter(sender As Object, e As EventArgs) Handles Label2.MouseEnter
        Label2.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label2_MouseLeave(sender As Object, e As EventArgs) Handles Label2.MouseLeave
        Label2.BackColor = Color.FromArgb(242, 242, 242)
    End Sub
End Class
