'Sabit Bilgiler'in Konular sayfasindaki kisa konu adini (Form7.Button13) duzenler.
Public Class Kisaltma
    Dim NewPoint As New Point
    ''' <summary>
    ''' X and Y hold where the cursor grabbed the form, as an offset from its top-left corner. They
    ''' are set when a title piece is pressed and used while it is dragged.
    ''' </summary>
    Dim X, Y As Integer

    ''' <summary>
    ''' Places the self-drawn title bar, close button and footer by the form's size, so it must run
    ''' after that size is set. The middle piece is 145 pixels narrower than the form: a 400-wide
    ''' form gives 255, and the right piece starts at 255 + 42 = 297.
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

    Private Sub Kisaltma_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Giydir()
        TextBox1.Select()
    End Sub

    Private Sub Kapat_MouseEnter(sender As Object, e As EventArgs) Handles Kapat.MouseEnter
        Kapat.Image = My.Resources.PencereButonKapatAktif2
    End Sub

    Private Sub Kapat_MouseLeave(sender As Object, e As EventArgs) Handles Kapat.MouseLeave
        Kapat.Image = My.Resources.PencereButonKapatPasif
    End Sub

    ''' <summary>
    ''' Label3 cancels as well; disposing leaves Form7.Button13 as it was.
    ''' </summary>
    Private Sub Kapat_Click(sender As Object, e As EventArgs) Handles Kapat.Click, Label3.Click
        Me.Dispose()
    End Sub

    Private Sub Baslik_MouseDown(sender As Object, e As MouseEventArgs) Handles Baslik_Sol.MouseDown, Baslik_Orta.MouseDown, Baslik_Sag.MouseDown
        X = MousePosition.X - Me.Location.X
        Y = MousePosition.Y - Me.Location.Y
    End Sub

    Private Sub Baslik_MouseMove(sender As Object, e As MouseEventArgs) Handles Baslik_Sol.MouseMove, Baslik_Orta.MouseMove, Baslik_Sag.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            NewPoint = MousePosition
            ' Pressed at (500,300) with the form at (450,280), the offset is (50,20), so moving to
            ' (600,350) puts the form at (550,330).
            NewPoint.X -= X
            NewPoint.Y -= Y
            Me.Location = NewPoint
        End If
    End Sub

    'Tamam: kisa adi Form7'ye geri yazar.
    Private Sub Label2_Click(sender As Object, e As EventArgs) Handles Label2.Click
        ' Text made only of spaces counts as empty.
        If Trim(TextBox1.Text) = "" Then
            MsgBox("     Kisa Konu Adi Bos Birakilamaz.", MsgBoxStyle.OkOnly, "Kisa Ad Yazilmamis.!")
            TextBox1.Select()
            Exit Sub
        End If
        Form7.Button13.Text = Trim(TextBox1.Text)
        Me.Dispose()
    End Sub
End Class
