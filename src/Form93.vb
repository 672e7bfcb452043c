''' <summary>
''' One student's instalment account: pick a student's plan from the list, see its debt
''' (Label8 OgrenciNo, Label9 Adi Soyadi, Label10 Sinifi, Label11 PlanAdi, Label12 ToplamBorc,
''' Label13 ToplamOdeme, Label14 KalanBorc) and its unpaid instalments, then take a payment
''' (Form95) or rebuild the plan (Form94). Both read this default instance.
''' </summary>
Public Class Form93

    Function Giydir()
        'Sol ust kose sabit yerde duruyor

        Baslik_Sol.Left = 2
        Baslik_Sol.Top = 2

        'Baslik Sag ve Orta formdaki degisimlere bagli tekrar boyutlanabilir

        Baslik_Orta.Left = 42
        Baslik_Orta.Top = 2
        Baslik_Orta.Width = Me.Width - 145
        Baslik_Sag.Left = Baslik_Orta.Width + 42
        Baslik_Sag.Top = 2

        'Kapat butonun konumunu belirliyoruz

        Kapat.Top = 6
        Kapat.Left = Me.Width - 40

        Zaman.Parent = Alt_Sol
        Zaman.Top = 4
        Zaman.Left = 1
        Zaman.Text = Today.Date.ToLongDateString

        'Baslik Yazisini Yerlestiriyoruz

        Basligimiz.Parent = Baslik_Orta
        Basligimiz.Left = 3
        Basligimiz.Top = 3

        'Alt bilgi cubugunu Yerlestiriyoruz

        Alt_Sol.Top = Me.Height - 25
        Alt_Sol.Left = 2

        Return (1)
    End Function

    Private Sub Kapat_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Kapat.MouseEnter
        Kapat.Image = My.Resources.PencereButonKapatAktif2
    End Sub

    Private Sub Kapat_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Kapat.MouseLeave
        Kapat.Image = My.Resources.PencereButonKapatPasif
    End Sub

    Private Sub Kapat_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Kapat.Click
        Dispose()
    End Sub

    Dim NewPoint As New Point
    Dim X, Y As Integer

    'Baslik Noktalarini tasima

    Private Sub Baslik_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseDown, Baslik_Orta.MouseDown, Baslik_Sag.MouseDown
        X = MousePosition.X - Me.Location.X
        Y = MousePosition.Y - Me.Location.Y
    End Sub

    Private Sub Baslik_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseMove, Baslik_Orta.MouseMove, Baslik_Sag.MouseMove
        If e.Button = MouseButtons.Left Then
            NewPoint = MousePosition
            NewPoint.X -= X
            NewPoint.Y -= Y
            Me.Location = NewPoint
        End If
    End Sub

    Private Sub Form_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint
        e.Graphics.DrawRectangle(Pens.Gray, 0, 0, Me.Width - 1, Me.Height - 1)
        e.Graphics.DrawRectangle(Pens.Gray, 1, 1, Me.Width - 3, Me.Height - 3)
    End Sub

    Private Sub Form93_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Giydir()
        Label8.Text = "" : Label9.Text = "" : Label10.Text = "" : Label11.Text = ""
        Label12.Text = "" : Label13.Text = "" : Label14.Text = ""
        OgrenciAd.Text = "" : OgrenciSoyad.Text = ""
        TablolariDoldur()
    End Sub

    ''' <summary>
    ''' Reloads the list of plans and, for the student and plan in Label8 and Label11, the debt
    ''' labels and the plan grid. Form94 and Form95 call it after every write.
    ''' </summary>
    Public Function TablolariDoldur()
        Me.TaksitKalanBorclarTableAdapter.Fill(Me.Database3DataSet.TaksitKalanBorclar)
        DataGridView2.Rows.Clear()
        For Each Satir As DataRow In Database3DataSet.TaksitKalanBorclar.Rows
            DataGridView2.Rows.Add(Trim(Satir("OgrenciNo")), Trim(Satir("Adi")), Trim(Satir("Soyadi")), Trim(Satir("Sinifi") & ""), Trim(Satir("PlanAdi")), Trim(Satir("KalanBorc")))
        Next
        DataGridView2.ClearSelection()
        PlaniGoster()
        Return 1
    End Function

    ''' <summary>
    ''' Shows the plan of Label8 (OgrenciNo) and Label11 (PlanAdi): the debt row of
    ''' TaksitKalanBorclar into Label9-14, and the unpaid instalments in due-date order, so a
    ''' payment (Form95) is spread over the earliest ones first.
    ''' </summary>
    Private Function PlaniGoster()
        TaksitPlanlariDataGridView.Rows.Clear()
        If Trim(Label8.Text) = "" Then Return 1

        For Each Satir As DataRow In Database3DataSet.TaksitKalanBorclar.Rows
            If Trim(Satir("OgrenciNo")) = Trim(Label8.Text) And Trim(Satir("PlanAdi")) = Trim(Label11.Text) Then
                OgrenciAd.Text = Trim(Satir("Adi"))
                OgrenciSoyad.Text = Trim(Satir("Soyadi"))
                Label9.Text = Trim(Satir("Adi")) & " " & Trim(Satir("Soyadi"))
                Label10.Text = Trim(Satir("Sinifi") & "")
                Label12.Text = Trim(Satir("ToplamBorc"))
                Label13.Text = Trim(Satir("ToplamOdeme"))
                Label14.Text = Trim(Satir("KalanBorc"))
            End If
        Next

        Me.TaksitPlanlariTableAdapter.OgrenciPlanDoldur(Me.Database3DataSet.TaksitPlanlari, Trim(Label8.Text), Trim(Label11.Text))
        For Each Satir As DataRow In Database3DataSet.TaksitPlanlari.Select("", "VadeTarihi")
            TaksitPlanlariDataGridView.Rows.Add(Format(CDate(Satir("VadeTarihi")), "Short date"), Trim(Satir("VadeTutari")), Trim(Satir("Aciklama") & ""))
        Next
        Return 1
    End Function

    Private Sub DataGridView2_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView2.CellClick
        If e.RowIndex < 0 Then Exit Sub
        Label8.Text = DataGridView2.Rows(e.RowIndex).Cells(0).Value
        Label11.Text = DataGridView2.Rows(e.RowIndex).Cells(4).Value
        PlaniGoster()
    End Sub

    Private Sub Dugme_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label1.MouseEnter, Label2.MouseEnter
        sender.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Dugme_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label1.MouseLeave, Label2.MouseLeave
        sender.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    ''' <summary>
    ''' Take a payment (Form95) on the plan shown. Form95 reads this form's labels and grid.
    ''' </summary>
    Private Sub Label1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label1.Click
        If Trim(Label8.Text) = "" Then
            MsgBox("          Lutfen Once Listeden Bir Ogrenci ve Taksit Plani Seciniz.", MsgBoxStyle.OkOnly, "Taksit Plani Secilmemis")
            Exit Sub
        End If
        Form95.ShowDialog()
    End Sub

    ''' <summary>
    ''' Rebuild the plan shown (Form94), which also writes off the remaining debt.
    ''' </summary>
    Private Sub Label2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label2.Click
        If Trim(Label8.Text) = "" Then
            MsgBox("          Lutfen Once Listeden Bir Ogrenci ve Taksit Plani Seciniz.", MsgBoxStyle.OkOnly, "Taksit Plani Secilmemis")
            Exit Sub
        End If
        Form94.ShowDialog()
    End Sub

End Class
