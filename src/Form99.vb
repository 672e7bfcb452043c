''' <summary>
''' Edits one student's fee for a group lesson (Nerden = "Form100"): the fee is the whole part in
''' TextBox1 plus the hundredths chosen in ComboBox1. With CheckBox1 every student of the lesson
''' gets it. The row SatirNo of Form100's grid and its total follow.
''' </summary>
Public Class Form99
    ''' <summary>
    ''' NewPoint and X, Y do the title-bar drag: X and Y are the cursor's offset from the form
    ''' corner at mouse down.
    ''' </summary>
    Dim NewPoint As Point
    Dim X, Y As Integer

    Function Giydir()
        Baslik_Sol.Left = 2
        Baslik_Sol.Top = 2
        Baslik_Orta.Left = 42
        Baslik_Orta.Top = 2
        ' The middle strip width follows the form width, and the right piece and the close button
        ' are placed from it.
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

    Private Sub Form99_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint
        e.Graphics.DrawRectangle(Pens.Gray, 0, 0, Me.Width - 1, Me.Height - 1)
        e.Graphics.DrawRectangle(Pens.Gray, 1, 1, Me.Width - 3, Me.Height - 3)
    End Sub
    ''' <summary>
    ''' Load only lays out the window; the fields read on save (Nerden, DersKodu, OgrenciNo,
    ''' SatirNo) are not set here.
    ''' </summary>
    Private Sub Form99_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Giydir()
    End Sub

    Private Sub TextBox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox1.KeyPress
        ' Only digits 0 to 9 and Backspace (code 8) get through, so TextBox1 holds the whole-lira
        ' part and the hundredths come from ComboBox1.
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 8 Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub Label8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label8.Click
        ' TextBox1 "250" with ComboBox1 "75" gives 250 + 0.75 = 250.75. An empty TextBox1 counts
        ' as 0 through Val.
        Dim Ucret As Decimal = Val(Trim(TextBox1.Text)) + Val(ComboBox1.Text) / 100
        ' Only the Form100 mode writes anything; any other Nerden value just closes the form.
        If Trim(Nerden.Text) = "Form100" Then
            If CheckBox1.Checked = True Then
                ' Updates every student of the lesson DersKodu in the database, then puts the same
                ' formatted fee into column 4 of each grid row.
                GrupDersOgrenciTableAdapter1.DersUcretiGuncelleHepsi(Format(Ucret, "#,##0.00"), Trim(DersKodu.Text))
                For i = 0 To Form100.DataGridView3.Rows.Count - 1
                    Form100.DataGridView3.Rows(i).Cells(4).Value = Format(Ucret, "#,##0.00")
                Next
            Else
                GrupDersOgrenciTableAdapter1.DersUcretiGuncelle(Format(Ucret, "#,##0.00"), Trim(DersKodu.Text), Trim(OgrenciNo.Text))
                ' SatirNo is the grid row index of the edited student, so only that row of Form100
                ' changes.
                Form100.DataGridView3.Rows(CInt(SatirNo.Text)).Cells(4).Value = Format(Ucret, "#,##0.00")
            End If
            ' The total is summed again from all grid rows, so it matches the grid after either
            ' branch. Rows of 250.75 and 300.00 give 550.75.
            Dim Toplam As Decimal = 0
            For i = 0 To Form100.DataGridView3.Rows.Count - 1
                Toplam += CDec(Form100.DataGridView3.Rows(i).Cells(4).Value)
            Next
            Form100.Label22.Text = "Ogrencilerin Odeyecegi Toplam Ucret : " & Format(Toplam, "#,##0.00") & " TL"
        End If
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Cancel closes the form without writing anything.
    ''' </summary>
    Private Sub Label9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label9.Click
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' One handler serves both buttons, so the hover color is set on whichever label raised the
    ''' event.
    ''' </summary>
    Private Sub Label8_MouseEnter(sender As Object, e As EventArgs) Handles Label8.MouseEnter, Label9.MouseEnter
        CType(sender, Label).BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label8_MouseLeave(sender As Object, e As EventArgs) Handles Label8.MouseLeave, Label9.MouseLeave
        CType(sender, Label).BackColor = Color.FromArgb(242, 242, 242)
    End Sub
End Class
