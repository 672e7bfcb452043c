Imports System.Data.SqlServerCe
Partial Public Class Form7
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Moves the form with the cursor while the left button is held, subtracting the grab offset in
    ''' X and Y that a MouseDown handler such as Baslik_Sag_MouseDown stored. Example: form at
    ''' (100,50) grabbed at screen (130,60) gives X=30, Y=10; when the cursor reaches (200,90) the
    ''' form moves to (170,80), so the grabbed point stays under the cursor.
    ''' </summary>
    Private Sub Baslik_Orta_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Orta.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            NewPoint = MousePosition
            NewPoint.X -= X
            NewPoint.Y -= Y
            Location = NewPoint
        End If
    End Sub

    ''' <summary>
    ''' Records how far the cursor is from the form's top-left corner, in screen coordinates. Both
    ''' MouseMove handlers subtract this offset, so this must run on the press before any drag.
    ''' </summary>
    Private Sub Baslik_Sag_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sag.MouseDown
        X = MousePosition.X - Me.Location.X
        Y = MousePosition.Y - Me.Location.Y
    End Sub
    ''' <summary>
    ''' Same drag step as Baslik_Orta_MouseMove. Without the Left-button test, merely hovering would
    ''' keep moving the form by whatever offset was last stored.
    ''' </summary>
    Private Sub Baslik_Sag_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sag.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            NewPoint = MousePosition
            NewPoint.X -= X
            NewPoint.Y -= Y
            Me.Location = NewPoint
        End If
    End Sub

    ''' <summary>
    ''' Reloads the student class table from the database and copies the first cell of each grid row
    ''' into ComboBox2 on the default Form8 instance. Returns 1 on every path, so the value carries
    ''' no status.
    ''' </summary>
    Public Function SinifDoldur()
        ' The fill has to come first, because the row count and the cell values are then read from
        ' OgrenciSiniflariDataGridView and not from the table itself; the grid has to show the
        ' freshly filled rows.
        Me.OgrenciSiniflariTableAdapter.Fill(Me.Database2DataSet.OgrenciSiniflari)
        Dim Sayi As Integer = OgrenciSiniflariDataGridView.Rows.Count

        ' The combo box is cleared even when no rows come back, so Form8 never keeps classes that
        ' were deleted since the last call.
        Form8.ComboBox2.Items.Clear()
        If Sayi = 0 Then
            Return 1
        ElseIf Sayi >= 1 Then
            'Combobox'u doldur
            For s As Integer = 0 To Sayi - 1
                ' Cells(0) is assumed to hold the class name; its Value is added as it stands,
                ' including a null cell.
                Form8.ComboBox2.Items.Add(OgrenciSiniflariDataGridView.Rows(s).Cells(0).Value)
            Next

        End If
        Return 1
    End Function
    ''' <summary>
    ''' Sizes the branch grid to its row count: height is 45 for one row plus 22 per further row (3
    ''' rows gives 45 + 2*22 = 89), up to 177 at seven rows. With zero rows no branch matches and
    ''' the size is left as it was.
    ''' </summary>
    Public Function BransDgvBoyutlandir()
        If BranslarDataGridView.Rows.Count = 1 Then
            BranslarDataGridView.Width = 118
            BranslarDataGridView.Height = 45
        End If
        If BranslarDataGridView.Rows.Count = 2 Then
            BranslarDataGridView.Width = 118
            BranslarDataGridView.Height = 67
        End If
        If BranslarDataGridView.Rows.Count = 3 Then
            BranslarDataGridView.Width = 118
            BranslarDataGridView.Height = 89
        End If
        If BranslarDataGridView.Rows.Count = 4 Then
            BranslarDataGridView.Width = 118
            BranslarDataGridView.Height = 111
        End If
        If BranslarDataGridView.Rows.Count = 5 Then
            BranslarDataGridView.Width = 118
            BranslarDataGridView.Height = 133
        End If
        If BranslarDataGridView.Rows.Count = 6 Then
            BranslarDataGridView.Width = 118
            BranslarDataGridView.Height = 155
        End If
        If BranslarDataGridView.Rows.Count = 7 Then
            BranslarDataGridView.Width = 118
            BranslarDataGridView.Height = 177
        End If
        ' From eight rows on, the height stays at the seven-row value of 177 and the width grows
        ' by 17 (118 to 135), so the extra rows are reached by scrolling inside the grid.
        If BranslarDataGridView.Rows.Count > 7 Then
            BranslarDataGridView.Width = 135
            BranslarDataGridView.Height = 177
        End If
        Return 1
    End Function
    ''' <summary>
    ''' Same row-count sizing as BransDgvBoyutlandir for the classroom grid: width 124 up to seven
    ''' rows, 141 beyond, height 45 + 22*(rows-1) capped at 177.
    ''' </summary>
    Public Function DerslikDgvBoyutlandir()
        If DersliklerDataGridView.Rows.Count = 1 Then
            DersliklerDataGridView.Width = 124
            DersliklerDataGridView.Height = 45
        End If
        If DersliklerDataGridView.Rows.Count = 2 Then
            DersliklerDataGridView.Width = 124
            DersliklerDataGridView.Height = 67
        End If
        If DersliklerDataGridView.Rows.Count = 3 Then
            DersliklerDataGridView.Width = 124
            DersliklerDataGridView.Height = 89
        End If
        If DersliklerDataGridView.Rows.Count = 4 Then
            DersliklerDataGridView.Width = 124
            DersliklerDataGridView.Height = 111
        End If
        If DersliklerDataGridView.Rows.Count = 5 Then
            DersliklerDataGridView.Width = 124
            DersliklerDataGridView.Height = 133
        End If
        If DersliklerDataGridView.Rows.Count = 6 Then
            DersliklerDataGridView.Width = 124
            DersliklerDataGridView.Height = 155
        End If
        If DersliklerDataGridView.Rows.Count = 7 Then
            DersliklerDataGridView.Width = 124
            DersliklerDataGridView.Height = 177
        End If
        If DersliklerDataGridView.Rows.Count > 7 Then
            DersliklerDataGridView.Width = 141
            DersliklerDataGridView.Height = 177
        End If
        Return 1
    End Function
    ''' <summary>
    ''' Same sizing table for the student class grid, using the branch grid's widths of 118 and 135.
    ''' </summary>
    Public Function SinifDgvBoyutlandir()
        If OgrenciSiniflariDataGridView.Rows.Count = 1 Then
            OgrenciSiniflariDataGridView.Width = 118
            OgrenciSiniflariDataGridView.Height = 45
        End If
        If OgrenciSiniflariDataGridView.Rows.Count = 2 Then
            OgrenciSiniflariDataGridView.Width = 118
            OgrenciSiniflariDataGridView.Height = 67
        End If
        If OgrenciSiniflariDataGridView.Rows.Count = 3 Then
            OgrenciSiniflariDataGridView.Width = 118
            OgrenciSiniflariDataGridView.Height = 89
        End If
        If OgrenciSiniflariDataGridView.Rows.Count = 4 Then
            OgrenciSiniflariDataGridView.Width = 118
            OgrenciSiniflariDataGridView.Height = 111
        End If
        If OgrenciSiniflariDataGridView.Rows.Count = 5 Then
            OgrenciSiniflariDataGridView.Width = 118
            OgrenciSiniflariDataGridView.Height = 133
        End If
        If OgrenciSiniflariDataGridView.Rows.Count = 6 Then
            OgrenciSiniflariDataGridView.Width = 118
            OgrenciSiniflariDataGridView.Height = 155
        End If
        If OgrenciSiniflariDataGridView.Rows.Count = 7 Then
            OgrenciSiniflariDataGridView.Width = 118
            OgrenciSiniflariDataGridView.Height = 177
        End If
        If OgrenciSiniflariDataGridView.Rows.Count > 7 Then
            OgrenciSiniflariDataGridView.Width = 135
            OgrenciSiniflariDataGridView.Height = 177
        End If
        Return 1
    End Function
    ''' <summary>
    ''' Same sizing for the topic grid, which is much wider (503, then 520 past seven rows). Five
    ''' rows give 45 + 4*22 = 133.
    ''' </summary>
    Public Function KonuDgvBoyutlandir()
        If KonularDataGridView.Rows.Count = 1 Then
            KonularDataGridView.Width = 503
            KonularDataGridView.Height = 45
        End If
        If KonularDataGridView.Rows.Count = 2 Then
            KonularDataGridView.Width = 503
            KonularDataGridView.Height = 67
        End If
        If KonularDataGridView.Rows.Count = 3 Then
            KonularDataGridView.Width = 503
            KonularDataGridView.Height = 89
        End If
        If KonularDataGridView.Rows.Count = 4 Then
            KonularDataGridView.Width = 503
            KonularDataGridView.Height = 111
        End If
        If KonularDataGridView.Rows.Count = 5 Then
            KonularDataGridView.Width = 503
            KonularDataGridView.Height = 133
        End If
        If KonularDataGridView.Rows.Count = 6 Then
            KonularDataGridView.Width = 503
            KonularDataGridView.Height = 155
        End If
        If KonularDataGridView.Rows.Count = 7 Then
            KonularDataGridView.Width = 503
            KonularDataGridView.Height = 177
        End If
        If KonularDataGridView.Rows.Count > 7 Then
            KonularDataGridView.Width = 520
            KonularDataGridView.Height = 177
        End If
        Return 1
    End Function
    ''' <summary>
    ''' Sizes the income-type grid and then the expense-type grid independently with the same
    ''' 22-pixel steps, each 123 wide and 140 past seven rows. A maintainer changing one grid's
    ''' layout must change both blocks.
    ''' </summary>
    Public Function DigerGelirGiderBoyutlandir()

        If DigerGelirTurleriDataGridView.Rows.Count = 1 Then
            DigerGelirTurleriDataGridView.Width = 123
            DigerGelirTurleriDataGridView.Height = 45
        End If
        If DigerGelirTurleriDataGridView.Rows.Count = 2 Then
            DigerGelirTurleriDataGridView.Width = 123
            DigerGelirTurleriDataGridView.Height = 67
        End If
        If DigerGelirTurleriDataGridView.Rows.Count = 3 Then
            DigerGelirTurleriDataGridView.Width = 123
            DigerGelirTurleriDataGridView.Height = 89
        End If
        If DigerGelirTurleriDataGridView.Rows.Count = 4 Then
            DigerGelirTurleriDataGridView.Width = 123
            DigerGelirTurleriDataGridView.Height = 111
        End If
        If DigerGelirTurleriDataGridView.Rows.Count = 5 Then
            DigerGelirTurleriDataGridView.Width = 123
            DigerGelirTurleriDataGridView.Height = 133
        End If
        If DigerGelirTurleriDataGridView.Rows.Count = 6 Then
            DigerGelirTurleriDataGridView.Width = 123
            DigerGelirTurleriDataGridView.Height = 155
        End If
        If DigerGelirTurleriDataGridView.Rows.Count = 7 Then
            DigerGelirTurleriDataGridView.Width = 123
            DigerGelirTurleriDataGridView.Height = 177
        End If
        If DigerGelirTurleriDataGridView.Rows.Count > 7 Then
            DigerGelirTurleriDataGridView.Width = 140
            DigerGelirTurleriDataGridView.Height = 177
        End If

        ' The expense-type grid is sized from its own row count, so the two grids can end up with
        ' different heights.
        If DigerGiderTurleriDataGridView.Rows.Count = 1 Then
            DigerGiderTurleriDataGridView.Width = 123
            DigerGiderTurleriDataGridView.Height = 45
        End If
        If DigerGiderTurleriDataGridView.Rows.Count = 2 Then
            DigerGiderTurleriDataGridView.Width = 123
            DigerGiderTurleriDataGridView.Height = 67
        End If
        If DigerGiderTurleriDataGridView.Rows.Count = 3 Then
            DigerGiderTurleriDataGridView.Width = 123
            DigerGiderTurleriDataGridView.Height = 89
        End If
        If DigerGiderTurleriDataGridView.Rows.Count = 4 Then
            DigerGiderTurleriDataGridView.Width = 123
            DigerGiderTurleriDataGridView.Height = 111
        End If
        If DigerGiderTurleriDataGridView.Rows.Count = 5 Then
            DigerGiderTurleriDataGridView.Width = 123
            DigerGiderTurleriDataGridView.Height = 133
        End If
        If DigerGiderTurleriDataGridView.Rows.Count = 6 Then
            DigerGiderTurleriDataGridView.Width = 123
            DigerGiderTurleriDataGridView.Height = 155
        End If
        If DigerGiderTurleriDataGridView.Rows.Count = 7 Then
            DigerGiderTurleriDataGridView.Width = 123
            DigerGiderTurleriDataGridView.Height = 177
        End If
        If DigerGiderTurleriDataGridView.Rows.Count > 7 Then
            DigerGiderTurleriDataGridView.Width = 140
            DigerGiderTurleriDataGridView.Height = 177
        End If
        Return 1
    End Function
    ''' <summary>
    ''' Fills the two 20-slot arrays with the masked boxes for lesson times, so the rest of the form
    ''' can address the boxes by slot index. Form7_Load must call this before it attaches handlers,
    ''' and before the hours tab reads the stored times, because both index these arrays.
    ''' </summary>
    Public Function SaatleriArrayYap()
        'Hafta içi saatleri arraye ata
        HaftaIciSaatler(0) = MaskedTextBox1
        ' Weekday slot n holds MaskedTextBox(n+1), from box 1 to box 20.
        HaftaIciSaatler(1) = MaskedTextBox2
        HaftaIciSaatler(2) = MaskedTextBox3
        HaftaIciSaatler(3) = MaskedTextBox4
        HaftaIciSaatler(4) = MaskedTextBox5
        HaftaIciSaatler(5) = MaskedTextBox6
        HaftaIciSaatler(6) = MaskedTextBox7
        HaftaIciSaatler(7) = MaskedTextBox8
        HaftaIciSaatler(8) = MaskedTextBox9
        HaftaIciSaatler(9) = MaskedTextBox10
        HaftaIciSaatler(10) = MaskedTextBox11
        HaftaIciSaatler(11) = MaskedTextBox12
        HaftaIciSaatler(12) = MaskedTextBox13
        HaftaIciSaatler(13) = MaskedTextBox14
        HaftaIciSaatler(14) = MaskedTextBox15
        HaftaIciSaatler(15) = MaskedTextBox16
        HaftaIciSaatler(16) = MaskedTextBox17
        HaftaIciSaatler(17) = MaskedTextBox18
        HaftaIciSaatler(18) = MaskedTextBox19
        HaftaIciSaatler(19) = MaskedTextBox20

        'Hafta sonu saatleri arraye ata
        HaftaSonuSaatler(0) = MaskedTextBox40
        ' Weekend slots run backwards: slot 0 is MaskedTextBox40 and slot 19 is MaskedTextBox21.
        ' The stored column for slot n therefore lands in box 40-n.
        HaftaSonuSaatler(1) = MaskedTextBox39
        HaftaSonuSaatler(2) = MaskedTextBox38
        HaftaSonuSaatler(3) = MaskedTextBox37
        HaftaSonuSaatler(4) = MaskedTextBox36
        HaftaSonuSaatler(5) = MaskedTextBox35
        HaftaSonuSaatler(6) = MaskedTextBox34
        HaftaSonuSaatler(7) = MaskedTextBox33
        HaftaSonuSaatler(8) = MaskedTextBox32
        HaftaSonuSaatler(9) = MaskedTextBox31
        HaftaSonuSaatler(10) = MaskedTextBox30
        HaftaSonuSaatler(11) = MaskedTextBox29
        HaftaSonuSaatler(12) = MaskedTextBox28
        HaftaSonuSaatler(13) = MaskedTextBox27
        HaftaSonuSaatler(14) = MaskedTextBox26
        HaftaSonuSaatler(15) = MaskedTextBox25
        HaftaSonuSaatler(16) = MaskedTextBox24
        HaftaSonuSaatler(17) = MaskedTextBox23
        HaftaSonuSaatler(18) = MaskedTextBox22
        HaftaSonuSaatler(19) = MaskedTextBox21
        Return 1
    End Function

    ''' <summary>
    ''' Builds a short name of about 30 characters from TextBox4 and writes it to Button13. It
    ''' splits the text into words, gives each word an equal share of 30 characters, and cuts longer
    ''' words to that share minus one, followed by a dot.
    ''' </summary>
    Public Function Kisaltmaca()
        Dim K_SoZ As String
        Dim S As Integer
        Dim Kelime() As String
        Dim Sayi As Integer
        Dim Yeni_Kelime_Sayisi As Integer = -1

        ' Dashes and both kinds of slash become word breaks. Parentheses and ampersands are padded
        ' with spaces so they become separate tokens and are kept whole, since they are never
        ' longer than the share.
        K_SoZ = TextBox4.Text.Replace("-", " ")
        K_SoZ = K_SoZ.Replace("\", " ")
        K_SoZ = K_SoZ.Replace("/", " ")
        K_SoZ = K_SoZ.Replace(")", " ) ")
        K_SoZ = K_SoZ.Replace("(", " ( ")
        K_SoZ = K_SoZ.Replace("&", " & ")
        ' Splitting on a single space turns each run of extra spaces into empty strings; the loop
        ' below discards them.
        Kelime = Split(K_SoZ, " ")
        For S = 0 To Kelime.Length - 1
            ' Compacts the array in place: kept tokens are copied down to index
            ' Yeni_Kelime_Sayisi. Empty strings and lone ",", "." or ";" tokens are dropped. This
            ' is safe because the write index never passes the read index S.
            If (Kelime(S) <> "") And (Kelime(S) <> ",") And (Kelime(S) <> ".") And (Kelime(S) <> ";") Then
                Yeni_Kelime_Sayisi += 1
                Kelime(Yeni_Kelime_Sayisi) = Kelime(S)
            End If
        Next
        ' Trims the array to the kept tokens. Yeni_Kelime_Sayisi starts at -1, so when nothing is
        ' kept this gives a zero-length array and the next test picks 30.
        ReDim Preserve Kelime(Yeni_Kelime_Sayisi)

        If Kelime.Length = 0 Then
            Sayi = 30
        Else
            ' Int truncates the share per word: 4 words give Int(7.5) = 7, and 6 words give 5.
            Sayi = Int(30 / Kelime.Length)
        End If
        ' A share below 4 is raised to 4, so a cut word keeps at least 3 letters before its dot.
        ' For example, 10 words give 3, and 40 words give 0; both become 4.
        If Sayi < 4 Then Sayi = 4

        ' Button13 is rebuilt from empty each time, so the short name always reflects the current
        ' TextBox4 text.
        Button13.Text = ""
        For S = 0 To Kelime.Length - 1
            ' Only words longer than the share are cut. Example: "Introduction to Advanced
            ' Mathematics and Physics" has 6 words and a share of 5; "Introduction" becomes "Intr.
            ' " while "to" and "and" stay whole.
            If Len(Kelime(S)) > Sayi Then
                ' Mid is 1-based, so this keeps the first Sayi-1 characters, leaving room for the
                ' dot within the share.
                Kelime(S) = Mid(Kelime(S), 1, Sayi - 1)
                Kelime(S) = Kelime(S) + ". "
            End If
            ' Trim only removes the outer spaces. The space after a cut word's dot stays inside,
            ' so the example yields "Intr.  to Adva.  Math.  and Phys." with double spaces after
            ' each dot.
            Button13.Text = Trim(Button13.Text + " " + Kelime(S))
        Next

        Return 1
    End Function

    ''' <summary>
    ''' Runs Giydir first, then builds the time-box arrays, sizes the grids from whatever rows they
    ''' hold at load, applies the row colours, and wires the time boxes. The per-tab data is loaded
    ''' later, in the HandleCreated handlers.
    ''' </summary>
    Private Sub Form7_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Giydir()

        ' Must come before the handler loop below; that loop dereferences HaftaIciSaatler and
        ' HaftaSonuSaatler and would fail on empty slots.
        SaatleriArrayYap()
        BransDgvBoyutlandir()
        DerslikDgvBoyutlandir()
        SinifDgvBoyutlandir()
        KonuDgvBoyutlandir()

        ' Two close greys give alternate rows a light banding in all six grids. The lighter grey
        ' matches the resting colour of the hover labels.
        Dim BackColor_Degeri As Color = Color.FromArgb(232, 232, 232)
        Dim AltBackColor_Degeri As Color = Color.FromArgb(242, 242, 242)
        DersliklerDataGridView.RowsDefaultCellStyle.BackColor = BackColor_Degeri
        DersliklerDataGridView.AlternatingRowsDefaultCellStyle.BackColor = AltBackColor_Degeri
        BranslarDataGridView.RowsDefaultCellStyle.BackColor = BackColor_Degeri
        BranslarDataGridView.AlternatingRowsDefaultCellStyle.BackColor = AltBackColor_Degeri
        OgrenciSiniflariDataGridView.RowsDefaultCellStyle.BackColor = BackColor_Degeri
        OgrenciSiniflariDataGridView.AlternatingRowsDefaultCellStyle.BackColor = AltBackColor_Degeri
        KonularDataGridView.RowsDefaultCellStyle.BackColor = BackColor_Degeri
        KonularDataGridView.AlternatingRowsDefaultCellStyle.BackColor = AltBackColor_Degeri
        DigerGelirTurleriDataGridView.RowsDefaultCellStyle.BackColor = BackColor_Degeri
        DigerGelirTurleriDataGridView.AlternatingRowsDefaultCellStyle.BackColor = AltBackColor_Degeri
        DigerGiderTurleriDataGridView.RowsDefaultCellStyle.BackColor = BackColor_Degeri
        DigerGiderTurleriDataGridView.AlternatingRowsDefaultCellStyle.BackColor = AltBackColor_Degeri
        ' Attaches the shared select-all handlers to all 40 time boxes. The bound of 19 matches
        ' the 20 slots filled by SaatleriArrayYap.
        For d As Integer = 0 To 19
            AddHandler HaftaIciSaatler(d).GotFocus, AddressOf MaskedTextBox_GotFocus
            AddHandler HaftaSonuSaatler(d).GotFocus, AddressOf MaskedTextBox_GotFocus
            AddHandler HaftaIciSaatler(d).Click, AddressOf MaskedTextBox_Click
            AddHandler HaftaSonuSaatler(d).Click, AddressOf MaskedTextBox_Click
        Next
    End Sub

    ''' <summary>
    ''' Draws a two-pixel grey frame as two nested rectangles. DrawRectangle covers width+1 pixels,
    ''' so Width-1 ends on the last pixel column and the inner one is inset by one pixel on each
    ''' side.
    ''' </summary>
    Private Sub Form7_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        e.Graphics.DrawRectangle(Pens.Gray, 0, 0, Me.Width - 1, Me.Height - 1)
        e.Graphics.DrawRectangle(Pens.Gray, 1, 1, Me.Width - 3, Me.Height - 3)
    End Sub

    ''' <summary>
    ''' The label hover pairs below all switch between a blue tint on enter and the grey 242 on
    ''' leave, so each label shows as highlighted only while the cursor is over it.
    ''' </summary>
    Private Sub Label161_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label161.MouseEnter
        Label161.BackColor = Color.FromArgb(193, 208, 227)
    End Sub
    Private Sub Label161_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label161.MouseLeave
        Label161.BackColor = Color.FromArgb(242, 242, 242)
    End Sub
    Private Sub Label162_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label162.MouseEnter
        Label162.BackColor = Color.FromArgb(193, 208, 227)
    End Sub
    Private Sub Label162_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label162.MouseLeave
        Label162.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub Label164_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label164.MouseEnter
        Label164.BackColor = Color.FromArgb(193, 208, 227)
    End Sub
    Private Sub Label164_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label164.MouseLeave
        Label164.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub Label165_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label165.MouseEnter
        Label165.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label165_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label165.MouseLeave
        Label165.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub Label167_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label167.MouseEnter
        Label167.BackColor = Color.FromArgb(193, 208, 227)
    End Sub
    Private Sub Label167_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label167.MouseLeave
        Label167.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub Label168_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label168.MouseEnter
        Label168.BackColor = Color.FromArgb(193, 208, 227)
    End Sub
    Private Sub Label168_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label168.MouseLeave
        Label168.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub Label169_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label169.MouseEnter
        Label169.BackColor = Color.FromArgb(193, 208, 227)
    End Sub
    Private Sub Label169_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label169.MouseLeave
        Label169.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub Label170_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label170.MouseEnter
        Label170.BackColor = Color.FromArgb(193, 208, 227)
    End Sub
    Private Sub Label170_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label170.MouseLeave
        Label170.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub Label171_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label171.MouseEnter
        Label171.BackColor = Color.FromArgb(193, 208, 227)
    End Sub
    Private Sub Label171_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label171.MouseLeave
        Label171.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub Label172_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label172.MouseEnter
        Label172.BackColor = Color.FromArgb(193, 208, 227)
    End Sub
    Private Sub Label172_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label172.MouseLeave
        Label172.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub Label173_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label173.MouseEnter
        Label173.BackColor = Color.FromArgb(193, 208, 227)
    End Sub
    Private Sub Label173_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label173.MouseLeave
        Label173.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub Label174_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label174.MouseEnter
        Label174.BackColor = Color.FromArgb(193, 208, 227)
    End Sub
    Private Sub Label174_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label174.MouseLeave
        Label174.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub Label175_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label175.MouseEnter
        Label175.BackColor = Color.FromArgb(193, 208, 227)
    End Sub
    Private Sub Label175_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label175.MouseLeave
        Label175.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub Label176_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label176.MouseEnter
        Label176.BackColor = Color.FromArgb(193, 208, 227)
    End Sub
    Private Sub Label176_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label176.MouseLeave
        Label176.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub Label177_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label177.MouseEnter
        Label177.BackColor = Color.FromArgb(193, 208, 227)
    End Sub
    Private Sub Label177_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label177.MouseLeave
        Label177.BackColor = Color.FromArgb(242, 242, 242)
    End Sub


    ''' <summary>
    ''' Selects the whole time when a time box gets focus, so typing replaces the value instead of
    ''' inserting into the mask.
    ''' </summary>
    Private Sub MaskedTextBox_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim MT As MaskedTextBox = DirectCast(sender, MaskedTextBox)
        MT.SelectAll()
    End Sub

    ''' <summary>
    ''' Repeats the selection on Click so a mouse press that places the caret still leaves the whole
    ''' value selected.
    ''' </summary>
    Private Sub MaskedTextBox_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim MT As MaskedTextBox = DirectCast(sender, MaskedTextBox)
        MT.SelectAll()
    End Sub

    ''' <summary>
    ''' MaskedTextBox41 is not in either time array, so it gets its own click handler for the same
    ''' select-all behaviour.
    ''' </summary>
    Private Sub MaskedTextBox41_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaskedTextBox41.Click
        MaskedTextBox41.SelectAll()
    End Sub

    ''' <summary>
    ''' Runs when the tab page's window handle is created, which is usually when the page is first
    ''' shown, so the branch table loads on first visit. The grid is resized only after the fill,
    ''' since the size follows the row count.
    ''' </summary>
    Private Sub TabPage2_HandleCreated(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage2.HandleCreated
        Me.BranslarTableAdapter.Fill(Me.Database2DataSet.Branslar)
        BransDgvBoyutlandir()
    End Sub

    ''' <summary>
    ''' Classroom tab: same load-then-resize order as the branch tab.
    ''' </summary>
    Private Sub TabPage1_HandleCreated(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage1.HandleCreated
        Me.DersliklerTableAdapter.Fill(Me.Database2DataSet.Derslikler)
        DerslikDgvBoyutlandir()
    End Sub

    ''' <summary>
    ''' Student class tab: same order. SinifDoldur fills this same table again when it is called
    ''' separately.
    ''' </summary>
    Private Sub TabPage3_HandleCreated(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage3.HandleCreated
        Me.OgrenciSiniflariTableAdapter.Fill(Me.Database2DataSet.OgrenciSiniflari)
        SinifDgvBoyutlandir()
    End Sub

    ''' <summary>
    ''' Loads the stored lesson hours into the 40 time boxes. Row 0 holds weekday times and row 1
    ''' holds weekend times, each in columns 1 onward.
    ''' </summary>
    Private Sub TabPage4_HandleCreated(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage4.HandleCreated
        Dim Sayi As Integer
        ' The hours come from Database3DataSet, unlike the other tabs, which read
        ' Database2DataSet.
        Me.SaatlerTableAdapter1.Fill(Me.Database3DataSet.Saatler)
        ' The slot count is read from the first cell of the second row and applies to both rows.
        ' The grid needs at least two rows, and the count must not exceed 20, because only slots 0
        ' to 19 exist. Example: a stored 8 gives Sayi = 7, which fills slots 0 to 7 from columns 1
        ' to 8.
        Sayi = SaatlerDataGridView.Rows(1).Cells(0).Value - 1

        For d As Integer = 0 To Sayi
            ' Column d+1 goes to slot d, because column 0 of each row is not a time. Trim strips
            ' padding so the value fits the mask.
            HaftaIciSaatler(d).Text = Trim((SaatlerDataGridView.Rows(0).Cells(d + 1).Value))
            HaftaSonuSaatler(d).Text = Trim((SaatlerDataGridView.Rows(1).Cells(d + 1).Value))
        Next
        ' Each label is moved inside a picture box at its top-left corner, so it is drawn on the
        ' picture box's surface and moves with it.
        Label163.Parent = PictureBox33
        Label163.Left = 0
        Label163.Top = 0
        Label63.Parent = PictureBox37
        Label63.Left = 0
        Label63.Top = 0
        Label155.Parent = PictureBox41
        Label155.Left = 0
        Label155.Top = 0
    End Sub

    ''' <summary>
    ''' Topic tab: loads and sizes the grid, clears the short-name button, and puts the cursor in
    ''' the topic name box so typing can start at once.
    ''' </summary>
    Private Sub TabPage5_HandleCreated(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage5.HandleCreated
        Me.KonularTableAdapter.Fill(Me.Database2DataSet.Konular)
        KonuDgvBoyutlandir()
        Button13.Text = ""
        TextBox4.Select()
    End Sub

    ''' <summary>
    ''' Fills both the income-type and expense-type tables before sizing, because
    ''' DigerGelirGiderBoyutlandir reads the row counts of both grids. It then tints the two panels
    ''' and places the two labels inside their picture boxes.
    ''' </summary>
    Private Sub TabPage6_HandleCreated(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage6.HandleCreated
        Me.DigerGiderTurleriTableAdapter.Fill(Me.Database2DataSet.DigerGiderTurleri)
        Me.DigerGelirTurleriTableAdapter.Fill(Me.Database2DataSet.DigerGelirTurleri)
        DigerGelirGiderBoyutlandir()
        Panel14.BackColor = Color.FromArgb(201, 213, 218)
        Panel15.BackColor = Color.FromArgb(201, 213, 218)
        Label46.Parent = PictureBox49
        Label46.Left = 0
        Label46.Top = 0
        Label166.Parent = PictureBox54
        Label166.Left = 0
        Label166.Top = 0
    End Sub

    ''' <summary>
    ''' Shows the short name as the user types: text that is 30 characters or fewer after trimming
    ''' is copied as it stands, and longer text goes through Kisaltmaca.
    ''' </summary>
    Private Sub TextBox4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox4.TextChanged
        ' Len is measured on the trimmed text, so surrounding spaces do not push a 30-character
        ' name into abbreviation.
        If Len(Trim(TextBox4.Text)) <= 30 Then
            Button13.Text = Trim(TextBox4.Text)
        Else
            Kisaltmaca()
        End If
    End Sub

    ''' <summary>
    ''' Opens the Kisaltma form modally, pre-filled with the current short name. It does nothing
    ''' when the button is blank, for example on a freshly opened topic tab.
    ''' </summary>
    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        If Trim(Button13.Text) = "" Then Exit Sub

        Kisaltma.TextBox1.Text = Trim(Button13.Text)
        ' ShowDialog blocks until the Kisaltma form closes, so any code added after it sees that
        ' form's result.
        Kisaltma.ShowDialog()

    End Sub

    ''' <summary>
    ''' The field highlight pattern used by every handler below: on focus the control turns
    ''' PaleGoldenrod and its two marker labels appear; on LostFocus it returns to white and the
    ''' labels are hidden. Each GotFocus needs a matching LostFocus, or the highlight stays on.
    ''' </summary>
    Private Sub TextBox1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.GotFocus
        TextBox1.BackColor = Color.PaleGoldenrod
        Label57.Visible = True
        Label58.Visible = True
    End Sub

    Private Sub TextBox1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.LostFocus
        TextBox1.BackColor = Color.White
        Label57.Visible = False
        Label58.Visible = False
    End Sub

    Private Sub TextBox2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox2.GotFocus
        TextBox2.BackColor = Color.PaleGoldenrod
        Label59.Visible = True
        Label60.Visible = True
    End Sub

    Private Sub TextBox2_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox2.LostFocus
        TextBox2.BackColor = Color.White
        Label59.Visible = False
        Label60.Visible = False
    End Sub

    Private Sub TextBox3_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox3.GotFocus
        TextBox3.BackColor = Color.PaleGoldenrod
        Label61.Visible = True
        Label62.Visible = True
    End Sub

    Private Sub TextBox3_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox3.LostFocus
        TextBox3.BackColor = Color.White
        Label61.Visible = False
        Label62.Visible = False
    End Sub

    Private Sub TextBox4_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox4.GotFocus
        TextBox4.BackColor = Color.PaleGoldenrod
        Label151.Visible = True
        Label152.Visible = True
    End Sub

    Private Sub TextBox4_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox4.LostFocus
        TextBox4.BackColor = Color.White
        Label151.Visible = False
        Label152.Visible = False
    End Sub

    ''' <summary>
    ''' Same highlight pattern for TextBox5, using Label64 and Label156 as its marker pair.
    ''' </summary>
    Private Sub TextBox5_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox5.GotFocus
        TextBox5.BackColor = Color.PaleGoldenrod
        Label64.Visible = True
        Label156.Visible = True
    End Sub

    Private Sub TextBox5_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox5.LostFocus
        TextBox5.BackColor = Color.White
        Label64.Visible = False
        Label156.Visible = False
    End Sub

    ''' <summary>
    ''' Same highlight pattern for TextBox6, using Label158 and Label159.
    ''' </summary>
    Private Sub TextBox6_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox6.GotFocus
        TextBox6.BackColor = Color.PaleGoldenrod
        Label158.Visible = True
        Label159.Visible = True
    End Sub

    Private Sub TextBox6_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox6.LostFocus
        TextBox6.BackColor = Color.White
        Label158.Visible = False
        Label159.Visible = False
    End Sub

    ''' <summary>
    ''' Button13 shows the topic's short name, so it gets the same focus highlight as the input
    ''' fields. On LostFocus it returns to white, not to its original button colour.
    ''' </summary>
    Private Sub Button13_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button13.GotFocus
        Button13.BackColor = Color.PaleGoldenrod
        Label153.Visible = True
        Label154.Visible = True
    End Sub

    Private Sub Button13_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button13.LostFocus
        Button13.BackColor = Color.White
        Label153.Visible = False
        Label154.Visible = False
    End Sub

    ''' <summary>
    ''' Numeric boxes use the same highlight; the label pairs are not numbered in order, so
    ''' NumericUpDown1 uses Label67 and Label68.
    ''' </summary>
    Private Sub NumericUpDown1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDown1.GotFocus
        NumericUpDown1.BackColor = Color.PaleGoldenrod
        Label67.Visible = True
        Label68.Visible = True
    End Sub

    Private Sub NumericUpDown1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDown1.LostFocus
        NumericUpDown1.BackColor = Color.White
        Label67.Visible = False
        Label68.Visible = False
    End Sub

    Private Sub NumericUpDown2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDown2.GotFocus
        NumericUpDown2.BackColor = Color.PaleGoldenrod
        Label69.Visible = True
        Label70.Visible = True
    End Sub

    Private Sub NumericUpDown2_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDown2.LostFocus
        NumericUpDown2.BackColor = Color.White
        Label69.Visible = False
        Label70.Visible = False
    End Sub

    ''' <summary>
    ''' NumericUpDown3 uses Label65 and Label66, the pair numbered before those of the other two
    ''' numeric boxes.
    ''' </summary>
    Private Sub NumericUpDown3_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDown3.GotFocus
        NumericUpDown3.BackColor = Color.PaleGoldenrod
        Label65.Visible = True
        Label66.Visible = True
    End Sub
End Class
