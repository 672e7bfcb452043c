Partial Public Class Form76
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Formun bileşenlerini güzelleştirmek için kullanılacak
    ''' </summary>
    ''' <returns>1 döndürüyor.</returns>
    Public Function Giydir()
        'Sağ taraftaki kısım
        Baslik_Sol.Left = 2
        ' The header is three images side by side, each two pixels from the form's top.
        Baslik_Sol.Top = 2
        Baslik_Orta.Left = 42
        Baslik_Orta.Top = 2
        ' The middle piece stretches with the form: its width is the form width less 145 pixels.
        ' On a 500-pixel form it is 355 wide, so the right piece starts at 355 + 42 = 397. Giydir
        ' must run again after a resize, or the header keeps its old width.
        Baslik_Orta.Width = Me.Width - (37 + 100 + 8)
        Baslik_Sag.Left = Baslik_Orta.Width + 42
        Baslik_Sag.Top = 2
        'Sol ustteki kapat butonunu saga hizalat
        Kapat.Top = 6
        ' The close button sits 40 pixels in from the right edge, at 460 on a 500-pixel form, so
        ' it follows that edge each time Giydir runs.
        Kapat.Left = Me.Width - 40
        'Zamani 3 parcali resmin icine tam yerlestir
        Zaman.Parent = Alt_Sol
        Zaman.Top = 4
        Zaman.Left = 1
        Zaman.Text = Today.Date.ToLongDateString
        'Basligimizi yine 3 parcali resmin icine ortala
        Basligimiz.Parent = Baslik_Orta
        Basligimiz.Left = 3
        Basligimiz.Top = 3
        'altta büyüyen kısmı hizala
        Alt_Sol.Top = Me.Height - 25
        Alt_Sol.Left = 2
        'bitti, return verelim
        Return 1
    End Function

    'KAPAT DÜĞMESİ OLAYLARI
    'Form kapatma kısmı
    Private Sub Kapat_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Kapat.MouseEnter
        'Button aktif hali
        Kapat.Image = My.Resources.PencereButonKapatAktif2
    End Sub
    ''' <summary>
    ''' MouseEnter and MouseLeave switch between the active and passive close images, which gives a
    ''' hover effect without a real button.
    ''' </summary>
    Private Sub Kapat_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Kapat.MouseLeave
        'Button pasif hali
        Kapat.Image = My.Resources.PencereButonKapatPasif
    End Sub

    Private Sub Kapat_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Kapat.Click
        ' Disposing destroys the window and its controls outright, so this instance cannot be
        ' shown again; a new Form76 has to be created.
        Me.Dispose()
    End Sub

#Region "FORMU TAŞIMAK İÇİN KULLANILAN KODLAR"
    ''' <summary>
    ''' Each MouseDown stores the cursor's offset from the form's top-left corner, in screen
    ''' coordinates, in X and Y. All three header pieces share these two values.
    ''' </summary>
    Private Sub Baslik_Sol_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseDown
        X = Control.MousePosition.X - Me.Location.X
        Y = Control.MousePosition.Y - Me.Location.Y
    End Sub
    Private Sub Baslik_Sol_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseMove
        ' While the left button is held, the form is placed so that the pressed point stays under
        ' the cursor. Example: a form at (100, 50) pressed at (130, 60) gives an offset of (30,
        ' 10); with the cursor at (200, 90) the form moves to (170, 80).
        If e.Button = Windows.Forms.MouseButtons.Left Then
            NewPoint = Windows.Forms.Control.MousePosition
            NewPoint.X -= X
            NewPoint.Y -= Y
            Location = NewPoint
        End If
    End Sub

    ''' <summary>
    ''' The middle piece captures the offset the same way, so the form can be dragged from any part
    ''' of the header.
    ''' </summary>
    Private Sub Baslik_Orta_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Orta.MouseDown
        X = Control.MousePosition.X - Me.Location.X
        Y = Control.MousePosition.Y - Me.Location.Y
    End Sub
    ''' <summary>
    ''' This uses the offset stored by the MouseDown on this same piece.
    ''' </summary>
    Private Sub Baslik_Orta_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Orta.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            NewPoint = Windows.Forms.Control.MousePosition
            NewPoint.X -= X
            NewPoint.Y -= Y
            Location = NewPoint
        End If
    End Sub

    ''' <summary>
    ''' The right piece repeats the offset capture so that it can be a drag handle too.
    ''' </summary>
    Private Sub Baslik_Sag_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sag.MouseDown
        X = Control.MousePosition.X - Me.Location.X
        Y = Control.MousePosition.Y - Me.Location.Y
    End Sub
    ''' <summary>
    ''' This moves the form by the same rule, using the offset stored by this piece's MouseDown.
    ''' </summary>
    Private Sub Baslik_Sag_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sag.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            NewPoint = Windows.Forms.Control.MousePosition
            NewPoint.X -= X
            NewPoint.Y -= Y
            Location = NewPoint
        End If
    End Sub
#End Region

    ''' <summary>
    ''' The function walks the string one character at a time with 1-based Mid. It keeps ASCII
    ''' digits and letters as they are and turns every other character into a percent sign followed
    ''' by two hex digits.
    ''' </summary>
    Public Function URLEncode(ByVal StringToEncode As String, Optional ByVal ArtiKullan As Boolean = False) As String
        Dim TempAns As String
        Dim CurChr As Integer
        CurChr = 1
        ' The loop ends after the last character. For an empty string it never runs, so TempAns
        ' stays Nothing and Nothing is returned.
        Do Until CurChr - 1 = Len(StringToEncode)
            Select Case Asc(Mid(StringToEncode, CurChr, 1))
                ' Codes 48-57, 65-90 and 97-122 are 0-9, A-Z and a-z, so characters such as "-",
                ' "." and "_" are escaped as well.
                Case 48 To 57, 65 To 90, 97 To 122
                    TempAns = TempAns & Mid(StringToEncode, CurChr, 1)
                Case 32
                    ' With ArtiKullan set, a space becomes "+", as in form encoding. Otherwise
                    ' Hex(32) gives "20", so "a b" becomes "a%20b".
                    If ArtiKullan Then
                        TempAns = TempAns & "+"
                    Else
                        TempAns = TempAns & "%" & Hex(32)
                    End If
                Case Else
                    ' Codes below 16 give only one hex digit, so "00" is put in front and the last
                    ' two characters are kept. A line feed (10) gives Hex "A", then "00A", then
                    ' "%0A"; "/" (47) gives "%2F".
                    TempAns = TempAns & "%" & _
                            Microsoft.VisualBasic.Right("00" & Hex(Asc(Mid(StringToEncode, _
                            CurChr, 1))), 2)
            End Select
            CurChr = CurChr + 1
        Loop
        ' Assigning to the function name sets the value the function returns.
        URLEncode = TempAns
    End Function

    ''' <summary>
    ''' The student grid is sized to its rows: the first row takes 25 pixels and each further row
    ''' adds 22, so the height is 25 + 22 × (count − 1). Three rows give 69.
    ''' </summary>
    Public Function OgrencilerTablosuBoyut()
        If DataGridView2.Rows.Count = 1 Then
            DataGridView2.Width = 481
            DataGridView2.Height = 25
        End If
        If DataGridView2.Rows.Count = 2 Then
            DataGridView2.Width = 481
            DataGridView2.Height = 47
        End If
        If DataGridView2.Rows.Count = 3 Then
            DataGridView2.Width = 481
            DataGridView2.Height = 69
        End If
        If DataGridView2.Rows.Count = 4 Then
            DataGridView2.Width = 481
            DataGridView2.Height = 91
        End If
        If DataGridView2.Rows.Count = 5 Then
            DataGridView2.Width = 481
            DataGridView2.Height = 113
        End If
        If DataGridView2.Rows.Count = 6 Then
            DataGridView2.Width = 481
            DataGridView2.Height = 135
        End If
        If DataGridView2.Rows.Count = 7 Then
            DataGridView2.Width = 481
            DataGridView2.Height = 157
        End If
        ' Past seven rows the height stays at 157 and the grid widens by 17 pixels instead. With
        ' zero rows no case matches, so the size stays as it was.
        If DataGridView2.Rows.Count > 7 Then
            DataGridView2.Width = 498
            DataGridView2.Height = 157
        End If
        Return 1
    End Function

    ''' <summary>
    ''' The teacher grid is sized with the same height steps at a width of 433, and the result also
    ''' moves the count label.
    ''' </summary>
    Public Function SilinecekTabloBoyut()
        ' Unlike the student grid, an empty teacher grid gets the full 157-pixel height.
        If DataGridView1.Rows.Count = 0 Then
            DataGridView1.Width = 433
            DataGridView1.Height = 157
        End If
        If DataGridView1.Rows.Count = 1 Then
            DataGridView1.Width = 433
            DataGridView1.Height = 25
        End If
        If DataGridView1.Rows.Count = 2 Then
            DataGridView1.Width = 433
            DataGridView1.Height = 47
        End If
        If DataGridView1.Rows.Count = 3 Then
            DataGridView1.Width = 433
            DataGridView1.Height = 69
        End If
        If DataGridView1.Rows.Count = 4 Then
            DataGridView1.Width = 433
            DataGridView1.Height = 91
        End If
        If DataGridView1.Rows.Count = 5 Then
            DataGridView1.Width = 433
            DataGridView1.Height = 113
        End If
        If DataGridView1.Rows.Count = 6 Then
            DataGridView1.Width = 433
            DataGridView1.Height = 135
        End If
        If DataGridView1.Rows.Count = 7 Then
            DataGridView1.Width = 433
            DataGridView1.Height = 157
        End If
        If DataGridView1.Rows.Count > 7 Then
            DataGridView1.Width = 450
            DataGridView1.Height = 157
        End If
        ' The label follows the grid's new height, three pixels below its bottom edge, so all the
        ' sizing must be done before this line. With eight or more rows it lands at Top + 160.
        Label12.Top = DataGridView1.Top + DataGridView1.Height + 3
        ' The count shown is the grid's total row count, which includes the new-row placeholder if
        ' the grid allows adding rows.
        Label12.Text = "Secilen Ogretmen Sayisi: " & DataGridView1.Rows.Count

        Return 1
    End Function

End Class
