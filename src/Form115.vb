''' <summary>
''' Lets the user move the group lesson whose code is in GrpDersKodu to the room picked in
''' ComboBox1. Load calls Giydir to lay out the custom title bar and footer, and the three title
''' images share the X and Y offsets to drag the borderless window. On the update click, the lesson
''' is loaded into the hidden GrupDers grid, and its first row's date and cell 3 value feed two
''' room-clash queries: one-to-one lessons through DerslerTableAdapter, then group lessons through
''' GrupDersTableAdapter. Either clash can end the click through a No answer; only after both does
''' derslikguncelle save the room, Form100 shows it, and the form is disposed. This class never
''' fills GrpDersKodu or the combo's items, so both must be set before the click.
''' </summary>
Public Class Form115

    Private NewPoint As New System.Drawing.Point()
    ''' <summary>
    ''' Cursor offset from the form's top-left corner, taken on mouse down. Example: mouse at
    ''' (500,300) with the form at (400,250) gives X=100, Y=50, so a later mouse at (520,310) moves
    ''' the form to (420,260).
    ''' </summary>
    Private X As Integer
    Private Y As Integer

    ''' <summary>
    ''' Lays out the chrome from the current size, so it must run after the size is final. At width
    ''' 374, Baslik_Orta is 229 wide, Baslik_Sag sits at 271 and Kapat at 334. The return value is
    ''' ignored.
    ''' </summary>
    Function Giydir()


        Me.Baslik_Sol.Left = 2
        Me.Baslik_Sol.Top = 2
        Me.Baslik_Orta.Left = 42
        Me.Baslik_Orta.Top = 2
        Me.Baslik_Orta.Width = Me.Width - 145
        Me.Baslik_Sag.Left = Baslik_Orta.Width + 42
        Me.Baslik_Sag.Top = 2
        Me.Kapat.Top = 6


        Me.Kapat.Left = Me.Width - 40

        ' Reparenting makes Top and Left relative to the footer image and draws the date on top of
        ' it.
        Me.Zaman.Parent = Me.Alt_Sol
        Me.Zaman.Top = 4
        Me.Zaman.Left = 1
        Me.Zaman.Text = Today.Date.ToLongDateString

        Me.Basligimiz.Parent = Me.Baslik_Orta
        Me.Basligimiz.Left = 3
        Me.Basligimiz.Top = 3
        Me.Alt_Sol.Top = Me.Height - 25
        Me.Alt_Sol.Left = 2
        Return (1)

    End Function

    Private Sub Kapat_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Kapat.MouseEnter
        Me.Kapat.Image = My.Resources.PencereButonKapatAktif2
    End Sub

    Private Sub Kapat_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Kapat.MouseLeave
        Me.Kapat.Image = My.Resources.PencereButonKapatPasif
    End Sub

    Private Sub Kapat_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Kapat.Click
        Dispose()
    End Sub

    Private Sub Baslik_Sol_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseDown
        X = MousePosition.X - Location.X
        Y = MousePosition.Y - Location.Y
    End Sub

    Private Sub Baslik_Sol_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            NewPoint = MousePosition
            NewPoint.X -= X
            NewPoint.Y -= Y
            Location = NewPoint
        End If
    End Sub


    Private Sub Baslik_Orta_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Orta.MouseDown
        X = MousePosition.X - Location.X
        Y = MousePosition.Y - Location.Y
    End Sub

    Private Sub Baslik_Orta_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Orta.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            NewPoint = MousePosition
            NewPoint.X -= X
            NewPoint.Y -= Y
            Location = NewPoint
        End If
    End Sub


    Private Sub Baslik_Sag_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sag.MouseDown
        X = MousePosition.X - Location.X
        Y = MousePosition.Y - Location.Y
    End Sub
    Private Sub Baslik_Sag_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sag.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            NewPoint = MousePosition
            NewPoint.X -= X
            NewPoint.Y -= Y
            Location = NewPoint
        End If
    End Sub


    Private Sub Form115_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Giydir()
        Me.BeklePanel.Visible = False
    End Sub


    Private Sub Label2_Click(sender As System.Object, e As System.EventArgs) Handles Label2.Click
        Me.Dispose()
    End Sub

    Private Sub Label19_Click(sender As System.Object, e As System.EventArgs) Handles Label19.Click

        Dim Durum As Integer
        ' With an empty list the click does nothing and shows no message.
        If Me.ComboBox1.Items.Count > 0 Then
            Me.BeklePanel.Visible = True

            Dim Secilendeger As String = Trim(Me.ComboBox1.Text)

            ' The steps below read only row 0 of the grid, so at least one GrupDers row must match
            ' the code.
            Me.GrupDersTableAdapter.DersKodunaGoreBul(Me.Database3DataSet.GrupDers, Me.GrpDersKodu.Text)
            ' The round trip through a short-date string drops the time of day before the query; a
            ' result above zero means a clash.
            Durum = Me.DerslerTableAdapter.DerslikCakismaKontrol(CDate(Format(GrupDersDataGridView.Rows(0).Cells(1).Value, "Short date")), GrupDersDataGridView.Rows(0).Cells(3).Value, Trim(Me.ComboBox1.Text))
            If Durum > 0 Then
                If MsgBox("          Ders Olusturmak Istediginiz Bu Tarih ve Saatte " & Trim(Me.ComboBox1.Text) & " Dersliginde BireBir Ders Oldugundan Derslik Doludur. Devam Edip Yine de Bu Derslikte Ders Olusturmak Istiyor Musunuz?", MsgBoxStyle.YesNo, "Derslik Dolu") = vbNo Then
                    Me.BeklePanel.Visible = False
                    Exit Sub
                End If
            End If
            ' This query takes the lesson code as well, and its arguments come in a different
            ' order from the first query.
            Durum = Me.GrupDersTableAdapter.Derslik_Kontrol(GrupDersDataGridView.Rows(0).Cells(3).Value, Trim(Me.ComboBox1.Text), CDate(Format(GrupDersDataGridView.Rows(0).Cells(1).Value, "Short date")), Me.GrpDersKodu.Text)
            If Durum > 0 Then
                If MsgBox("          Ders Olusturmak Istediginiz Bu Tarih ve Saatte " & Trim(Me.ComboBox1.Text) & " Dersliginde Grup Ders Oldugundan Derslik Doludur. Devam Edip Yine de Bu Derslikte Ders Olusturmak Istiyor Musunuz?", MsgBoxStyle.YesNo, "Derslik Dolu") = vbNo Then
                    Me.BeklePanel.Visible = False
                    Exit Sub
                End If
            End If
            ' Saved before Form100's label changes, so the label shows only what was written.
            Me.GrupDersTableAdapter.derslikguncelle(Secilendeger, Me.GrpDersKodu.Text)

            Form100.Label31.Text = Secilendeger
            Me.BeklePanel.Visible = False
            Me.Dispose()
        End If


    End Sub
End Class
