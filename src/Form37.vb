' Lists the groups of rows with the same student number that Form36's check found (ListBox1).
Public Class Form37

    ''' <summary>
    ''' Drag state shared by the two title-bar handlers: X and Y hold the cursor's offset from the
    ''' form's top-left corner, taken when the button is pressed, and NewPoint is reused on every
    ''' move.
    ''' </summary>
    Dim NewPoint As New Point
    Dim X, Y As Integer

    ''' <summary>
    ''' Lays out the title bar from the form's width, so it must run after the size is final. The
    ''' middle strip starts at 42 and is Width-145 wide, the right piece follows it, and the close
    ''' button sits 40 from the right edge. For example, a 600-wide form gives a middle strip 455
    ''' wide, the right piece at 497 and the close button at 560. The bottom bar is set 25 above the
    ''' bottom edge. The returned 1 is not used by Load.
    ''' </summary>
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

    Private Sub Form37_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Giydir()
    End Sub

    Private Sub Form37_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        ' Two nested gray outlines make a 2-pixel border; the -1 and -3 keep each rectangle's far
        ' edges inside the form.
        e.Graphics.DrawRectangle(Pens.Gray, 0, 0, Me.Width - 1, Me.Height - 1)
        e.Graphics.DrawRectangle(Pens.Gray, 1, 1, Me.Width - 3, Me.Height - 3)
    End Sub

    Private Sub Kapat_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Kapat.MouseEnter
        Kapat.Image = My.Resources.PencereButonKapatAktif2
    End Sub

    Private Sub Kapat_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Kapat.MouseLeave
        Kapat.Image = My.Resources.PencereButonKapatPasif
    End Sub

    ' Shown modally by Form36: closing hands control back to it, and what it put here is kept for its next use.
    Private Sub Kapat_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Kapat.Click
        Close()
    End Sub

    Private Sub Baslik_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseDown, Baslik_Orta.MouseDown, Baslik_Sag.MouseDown
        ' Screen cursor position minus form location gives the grab point within the form.
        X = Control.MousePosition.X() - Me.Location.X
        Y = Control.MousePosition.Y() - Me.Location.Y
    End Sub

    Private Sub Baslik_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseMove, Baslik_Orta.MouseMove, Baslik_Sag.MouseMove
        ' While the left button is held, subtracting the stored offset keeps the grabbed point
        ' under the cursor.
        If e.Button = Windows.Forms.MouseButtons.Left Then
            NewPoint = Control.MousePosition
            NewPoint.X = NewPoint.X - X
            NewPoint.Y = NewPoint.Y - Y
            Me.Location = NewPoint
        End If
    End Sub
End Class
