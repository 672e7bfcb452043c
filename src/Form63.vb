''' <summary>
''' Fees of the 1-1 lesson open on Form3 when the teacher is paid once per lesson hour (any mode
''' but Muh1): each student's fee, and one teacher fee carried by the first student's row while the
''' others hold zero, as Form3 keeps it.
''' </summary>
Public Class Form63
    Dim NewPoint As Point
    Dim X, Y As Integer

    Function Giydir()
        Baslik_Sol.Left = 2
        Baslik_Sol.Top = 2
        Baslik_Orta.Left = 42
        Baslik_Orta.Top = 2
        ' The middle strip is 145 pixels narrower than the form; the right piece is placed at its
        ' end.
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
        ' Records the cursor's offset from the window for the drag in MouseMove.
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

    Private Sub Form63_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint
        e.Graphics.DrawRectangle(Pens.Gray, 0, 0, Me.Width - 1, Me.Height - 1)
        e.Graphics.DrawRectangle(Pens.Gray, 1, 1, Me.Width - 3, Me.Height - 3)
    End Sub
    Private Sub Form63_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Giydir()
        DataGridView1.Rows.Clear()
        For i = 0 To Form3.Dgv.Rows.Count - 1
            Dim No As String = Trim(Form3.Dgv.Rows(i).Cells(2).Value)
            ' "0.00" is kept when no MuhDersOgrenci record matches this student for the selected
            ' date and hour.
            Dim OgrUcret As String = Format(0, "#,##0.00")
            MuhDersOgrenciTableAdapter1.OgrenciBirDersBul(Database3DataSet.MuhDersOgrenci, Trim(Form3.bKodu.Text), Form1.SeciliTarih, Form1.SeciliSaatNo, No)
            If Database3DataSet.MuhDersOgrenci.Rows.Count > 0 Then OgrUcret = Trim(Database3DataSet.MuhDersOgrenci.Rows(0)("Borcu"))
            ' Only four columns are filled; the teacher fee is kept in TextBox1 instead of in the
            ' grid.
            DataGridView1.Rows.Add(No, Trim(Form3.Dgv.Rows(i).Cells(0).Value), Trim(Form3.Dgv.Rows(i).Cells(1).Value), OgrUcret)
        Next
        ' The teacher fee starts from the value shown on Form3, not from a query.
        TextBox1.Text = Trim(Form3.OgretmeneVerilcek.Text)
    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click
        ' Commits any cell still being edited before the fees are read.
        DataGridView1.EndEdit()
        Dim OgrtUcret As Decimal = 0
        ' Text that is not numeric saves a teacher fee of 0 rather than raising an error.
        If IsNumeric(Trim(TextBox1.Text)) Then OgrtUcret = CDec(Trim(TextBox1.Text))
        For i = 0 To DataGridView1.Rows.Count - 1
            Dim No As String = Trim(DataGridView1.Rows(i).Cells(0).Value)
            ' Each student's fee is saved as formatted text, so an empty or non-numeric cell makes
            ' CDec throw here.
            MuhDersOgrenciTableAdapter1.BirDersUcretGuncelle(Format(CDec(DataGridView1.Rows(i).Cells(3).Value), "#,##0.00"), Trim(Form3.bKodu.Text), Form1.SeciliTarih, Form1.SeciliSaatNo, No)
            ' Only the first row carries the teacher fee and the rest get zero, so the lesson is
            ' paid once; e.g. a fee of 300 with three students saves 300, 0 and 0.
            If i = 0 Then
                ' Muh2AlacakGuncelleme takes the date before the student number, unlike the fee
                ' update above.
                MuhDersOgretmenTableAdapter1.Muh2AlacakGuncelleme(Format(OgrtUcret, "#,##0.00"), Form1.SeciliTarih, No, Trim(Form3.bKodu.Text), Form1.SeciliSaatNo)
            Else
                MuhDersOgretmenTableAdapter1.Muh2AlacakGuncelleme(Format(0, "#,##0.00"), Form1.SeciliTarih, No, Trim(Form3.bKodu.Text), Form1.SeciliSaatNo)
            End If
        Next
        ' Writes the saved value back so Form3 shows the same fee that is now stored.
        Form3.OgretmeneVerilcek.Text = Format(OgrtUcret, "#,##0.00")
        MsgBox("          Ders Ucretleri Basariyla Guncellendi", , "Guncelleme Basarili")
        Me.Dispose()
    End Sub

    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click
        ' Closes without saving.
        Me.Dispose()
    End Sub

    Private Sub Label1_MouseEnter(sender As Object, e As EventArgs) Handles Label1.MouseEnter, Label2.MouseEnter
        ' Hover highlight shared by both labels through sender; MouseLeave restores the light
        ' gray.
        CType(sender, Label).BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label1_MouseLeave(sender As Object, e As EventArgs) Handles Label1.MouseLeave, Label2.MouseLeave
        CType(sender, Label).BackColor = Color.FromArgb(242, 242, 242)
    End Sub
End Class
