''' <summary>
''' Step 1 of taking students from an Excel file: the file, the rows and the columns that hold the
''' student number, name, surname, class and the two phones, and what the saved students get (lesson
''' rights, registration date; Form36 reads these at save time, so this form stays open under it).
''' The rows are read through Excel into Form36's list, each flagged "H" for its duplicate check.
''' </summary>
Public Class Form35

    Dim NewPoint As New Point
    Dim X, Y As Integer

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

    Private Sub Form35_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Giydir()
        DateTimePicker2.Value = Today.Date
    End Sub

    Private Sub Form35_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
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
        Dispose()
    End Sub

    Private Sub Baslik_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseDown, Baslik_Orta.MouseDown, Baslik_Sag.MouseDown
        X = Control.MousePosition.X() - Me.Location.X
        Y = Control.MousePosition.Y() - Me.Location.Y
    End Sub

    Private Sub Baslik_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseMove, Baslik_Orta.MouseMove, Baslik_Sag.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            NewPoint = Control.MousePosition
            NewPoint.X = NewPoint.X - X
            NewPoint.Y = NewPoint.Y - Y
            Me.Location = NewPoint
        End If
    End Sub

    Private Sub Label1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label1.MouseEnter
        Label1.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label1.MouseLeave
        Label1.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.Click
        OpenFD.InitialDirectory = System.Environment.CurrentDirectory
        OpenFD.Title = "Excel Dosyanizi Seciniz"
        OpenFD.Filter = "Dosya Formati (*.xlsx;*.xls)|*.xlsx;*.xls"
        If OpenFD.ShowDialog = DialogResult.OK Then
            TextBox1.Text = OpenFD.FileName
        End If
    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click
        ' Under Mono a number typed into a box reaches its Value only with Enter; take what the boxes show.
        For Each Kutu As NumericUpDown In {NumericUpDown1, NumericUpDown2, NumericUpDown4, NumericUpDown5, NumericUpDown6, NumericUpDown9, NumericUpDown10, NumericUpDown11, NumericUpDown8, NumericUpDown7, NumericUpDown3}
            If IsNumeric(Kutu.Text) Then Kutu.Value = Math.Min(Math.Max(CDec(Kutu.Text), Kutu.Minimum), Kutu.Maximum)
        Next
        If Len(TextBox1.Text) = 0 Then
            MsgBox("          Ogrencilerinizin Kayitli Oldugu Excel Dosyasini Secmemissiniz. Lutfen Once Gozat Butonuna Basarak Excel Dosyanizi Bulun.", vbOKOnly, "Dosya Secilmemis")
            Exit Sub
        End If

        Dim xlApp As Object = CreateObject("Excel.Application")
        Try
        xlApp.Visible = False
        xlApp.Workbooks.Open(Trim(TextBox1.Text))

        ' Columns of Form36's list: sheet row, number, name, surname, class, check flag, two phones.
        Form36.DataGridView1.Rows.Clear()
        For R As Integer = NumericUpDown1.Value To NumericUpDown2.Value
            If Trim(xlApp.Cells(R, CInt(NumericUpDown4.Value)).Value & xlApp.Cells(R, CInt(NumericUpDown5.Value)).Value & xlApp.Cells(R, CInt(NumericUpDown6.Value)).Value) <> "" Then Form36.DataGridView1.Rows.Add(R, Trim(xlApp.Cells(R, CInt(NumericUpDown4.Value)).Value), Trim(xlApp.Cells(R, CInt(NumericUpDown5.Value)).Value), Trim(xlApp.Cells(R, CInt(NumericUpDown6.Value)).Value), Trim(xlApp.Cells(R, CInt(NumericUpDown9.Value)).Value), "H", Trim(xlApp.Cells(R, CInt(NumericUpDown10.Value)).Value), Trim(xlApp.Cells(R, CInt(NumericUpDown11.Value)).Value))
        Next

        xlApp.Workbooks.Close()
        xlApp.Quit()
        Catch
            Try
                xlApp.Workbooks.Close()
            Finally
                xlApp.Quit()
            End Try
            Throw
        End Try

        Form36.DgvBoyut()
        Form36.ShowDialog()
    End Sub
End Class
