Partial Public Class Form6
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs every time focus enters TabPage2, so each return to the tab reloads the Saatler table,
    ''' refills lists through BransDoldur and SaatleriDoldur, resizes DataGridView1 to the lesson
    ''' count and wipes the entry fields; anything typed on the tab before leaving it is discarded.
    ''' It repeats the second setup block of Form6_Load, but works on DataGridView1, HficiLabel,
    ''' HfsonuLabel, TextBox4 to TextBox9, TextBox27, TextBox28 and ComboBox3 to ComboBox6.
    ''' </summary>
    Private Sub TabPage2_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage2.Enter
        'Bu Sayfa, Tum Etkinliklerin Yapildigi Ogrenci Olustur ve Kaydet Sayfasidir.


        'Saatler Tablosundaki Degisiklikleri Aktar
        SaatlerTableAdapter1.Fill(Database3DataSet.Saatler)

        'Branslari Doldur.
        BransDoldur()

        'Saatleri Doldur
        SaatleriDoldur()

        'Datagrid'in Boyunu Sahan' Dakika' Dolg' Sahaya Gore Ayarla.
        Dim SahanSayisiYenile As Integer
        ' The lesson count is the first cell of the first row of SaatlerDataGridView. The grid
        ' must have at least one row, and that cell must convert with CInt: a text "8" gives 8,
        ' while an empty string or DBNull throws.
        SahanSayisiYenile = CInt(SaatlerDataGridView.Rows(0).Cells(0).Value)
        ' The height moves 22 pixels per lesson away from a base of 20 lessons. With 8 lessons it
        ' is 443 - (20 - 8) * 22 = 443 - 264 = 179. With 20 it stays 443, with 22 it grows to 487,
        ' and with 0 it drops to 3.
        DataGridView1.Height = 443 - (20 - SahanSayisiYenile) * 22

        ' Shows both label arrays at indexes 0 to count - 1, so a count of 8 touches indexes 0 to
        ' 7. Each array must hold at least that many labels or indexing throws, and a count of 0
        ' runs the loop zero times. All labels are switched off first, so a lowered count hides the rest.
        For Each Lbl As Label In HficiLabel
            Lbl.Visible = False
        Next
        For Each Lbl As Label In HfsonuLabel
            Lbl.Visible = False
        Next
        For i = 0 To SahanSayisiYenile - 1
            HficiLabel(i).Visible = True
            HfsonuLabel(i).Visible = True
        Next

        'TextBox'lari Temizle.
        TextBox4.Text = ""
        TextBox5.Text = ""
        TextBox6.Text = ""
        ' The four digit-only fields restart at "0" instead of blank. Their GotFocus and Click
        ' handlers select all text, so the first digit typed replaces the zero: typing 5 gives
        ' "5", not "05".
        TextBox7.Text = "0"
        TextBox8.Text = "0"
        TextBox27.Text = "0"
        TextBox28.Text = "0"
        ' TextBox9 also has the digit-only KeyPress filter, but unlike the other four it restarts
        ' empty rather than at "0".
        TextBox9.Text = ""

        'TextBox'un Odagini TC'ye Mau.
        TextBox4.Select()

        'ComboBox'lari Temizle.
        ComboBox3.SelectedIndex = 0
        ComboBox4.SelectedIndex = 0
        ComboBox5.SelectedIndex = 0
        ComboBox6.SelectedIndex = 0

    End Sub

    ''' <summary>
    ''' Runs once, before the form is first shown. It styles the grids, hides panels, sets the
    ''' default photo, builds the label arrays, reloads Saatler, fills classes and hours, sizes
    ''' DataGridView2 and resets the fields. The label-array calls must stay ahead of the
    ''' HficiLabelOgr loop, and the Fill must stay ahead of the count read.
    ''' </summary>
    Private Sub Form6_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'Hazirlik Yapiliyor

        'Butonlar Basmaya Hazirlaniyor...
        Giydir()

        'Ihanetini Stabil Etmeye Calis
        Panel15.Visible = False
        Panel16.Visible = False
        Panel18.Visible = False
        Panel19.Visible = False

        'Gereksiz :D
        DataGridView3.RowsDefaultCellStyle.BackColor = Color.FromArgb(CType(232, Byte), CType(232, Byte), CType(232, Byte))
        DataGridView3.AlternatingRowsDefaultCellStyle.BackColor = Color.FromArgb(CType(242, Byte), CType(242, Byte), CType(242, Byte))
        DataGridView4.RowsDefaultCellStyle.BackColor = Color.FromArgb(CType(232, Byte), CType(232, Byte), CType(232, Byte))
        DataGridView4.AlternatingRowsDefaultCellStyle.BackColor = Color.FromArgb(CType(242, Byte), CType(242, Byte), CType(242, Byte))
        DataGridView5.RowsDefaultCellStyle.BackColor = Color.FromArgb(CType(232, Byte), CType(232, Byte), CType(232, Byte))
        DataGridView5.AlternatingRowsDefaultCellStyle.BackColor = Color.FromArgb(CType(242, Byte), CType(242, Byte), CType(242, Byte))
        DataGridView6.RowsDefaultCellStyle.BackColor = Color.FromArgb(CType(232, Byte), CType(232, Byte), CType(232, Byte))
        DataGridView6.AlternatingRowsDefaultCellStyle.BackColor = Color.FromArgb(CType(242, Byte), CType(242, Byte), CType(242, Byte))


        'Fotografi Gosterme
        Try
            ' The path is built from the process's current directory, which need not be the
            ' executable's folder. If the file is missing or unreadable, the empty Catch leaves
            ' PictureBox22 as designed and loading continues. Image.FromFile keeps the file locked
            ' for as long as the Image object lives.
            PictureBox22.Image = Image.FromFile((My.Computer.FileSystem.CurrentDirectory) + "\Fotograflar\FotoYok.jpg")
        Catch ig As Exception
        End Try
        ' FotoYolu gets this marker text whether or not the image above loaded, because the
        ' assignment sits after the Try block.
        FotoYolu = "FotografSecilmemis"

        'Labelleri Array'e Alma
        LabelleriArrayYap()
        LabelleriArrayYapOgr()

        'Ogrenci Olustur Tab Yapiliyor

        'Saatler Tablosundaki Degisiklikleri Aktar
        SaatlerTableAdapter1.Fill(Database3DataSet.Saatler)

        'Siniflari Doldur
        SinifDoldur()

        'Saatleri Doldur
        SaatleriDoldurOgr()

        'Datagrid'in Boyunu Sahan' Dakika' Dolg' Sahaya Gore Ayarla.
        Dim SahanSayisi As Integer
        SahanSayisi = CInt(SaatlerDataGridView.Rows(0).Cells(0).Value)
        ' Uses the same formula as TabPage2_Enter, applied to DataGridView2: with 12 lessons the
        ' height is 443 - 8 * 22 = 267. Nothing in this file resizes DataGridView2 again after
        ' Load.
        DataGridView2.Height = 443 - (20 - SahanSayisi) * 22

        ' Shows HficiLabelOgr and HfsonuLabelOgr entries 0 to SahanSayisi - 1, so both arrays need
        ' at least SahanSayisi elements.
        For i = 0 To SahanSayisi - 1
            HficiLabelOgr(i).Visible = True
            HfsonuLabelOgr(i).Visible = True
        Next

        'Cinsiyeti Sec.
        RadioButton2.Checked = True

        'TextBox'lari Temizle.
        TextBox1.Text = ""
        TextBox2.Text = ""
        TextBox3.Text = ""
        TextBox21.Text = ""

        'TextBox'un Odagini TC'ye Mau.
        TextBox1.Select()

        'Degisik Labelleri Act

        Label66.Parent = PictureBox31
        Label66.Left = 0
        Label66.Top = 0

        Label91.Parent = PictureBox35
        Label91.Left = 0
        Label91.Top = 0

        Label119.Parent = PictureBox40
        Label119.Left = 0
        Label119.Top = 0

        Label113.Parent = PictureBox21
        Label113.Left = 0
        Label113.Top = 0

        'Degisik Labelleri Act'i
        Label207.Parent = PictureBox67
        Label207.Left = 0
        Label207.Top = 0
        Label204.Parent = PictureBox48
        Label204.Left = 0
        Label204.Top = 0
        Label205.Parent = PictureBox52
        Label205.Left = 0
        Label205.Top = 0
        Label206.Parent = PictureBox59
        Label206.Left = 0
        Label206.Top = 0
        Label208.Parent = PictureBox71
        Label208.Left = 0
        Label208.Top = 0

    End Sub

    Private Sub Form6_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        ' Draws a two-pixel grey frame. DrawRectangle's outline covers width + 1 pixels, so on a
        ' form 800 wide the outer rectangle spans x 0 to 799 and the inner one spans 1 to 798.
        ' Width and Height are the whole form's size, so the frame meets the edges only when the
        ' client area is that same size.
        e.Graphics.DrawRectangle(Pens.Gray, 0, 0, Width - 1, Height - 1)
        e.Graphics.DrawRectangle(Pens.Gray, 1, 1, Width - 3, Height - 3)
        Return
    End Sub

    'ONEMLI: Ogretmen Ler Tabi'ndaki Listelere Kac Eleman Ekleniyorsa Asagideki Islemin de O Kadar Defa Yapilmasi Gerekir.

    Private Sub Label215_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label215.MouseEnter
        ' Label215 to Label237 each have a MouseEnter/MouseLeave pair that swaps BackColor between
        ' 193,208,227 and 242,242,242. The 242 value equals the alternating row colour set in
        ' Form6_Load. The handlers are per-label copies with literal colours, so changing either
        ' colour means editing every pair.
        Label215.BackColor = Color.FromArgb(CType(193, Byte), CType(208, Byte), CType(227, Byte))
    End Sub

    Private Sub Label215_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label215.MouseLeave
        ' Leave always writes the fixed grey. It does not restore whatever colour the label had
        ' before the pointer arrived, so a different designer colour is replaced after the first
        ' hover.
        Label215.BackColor = Color.FromArgb(CType(242, Byte), CType(242, Byte), CType(242, Byte))
    End Sub

    Private Sub Label216_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label216.MouseEnter
        Label216.BackColor = Color.FromArgb(CType(193, Byte), CType(208, Byte), CType(227, Byte))
    End Sub

    Private Sub Label216_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label216.MouseLeave
        Label216.BackColor = Color.FromArgb(CType(242, Byte), CType(242, Byte), CType(242, Byte))
    End Sub

    Private Sub Label217_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label217.MouseEnter
        Label217.BackColor = Color.FromArgb(CType(193, Byte), CType(208, Byte), CType(227, Byte))
    End Sub

    Private Sub Label217_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label217.MouseLeave
        Label217.BackColor = Color.FromArgb(CType(242, Byte), CType(242, Byte), CType(242, Byte))
    End Sub

    Private Sub Label218_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label218.MouseEnter
        Label218.BackColor = Color.FromArgb(CType(193, Byte), CType(208, Byte), CType(227, Byte))
    End Sub

    Private Sub Label218_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label218.MouseLeave
        Label218.BackColor = Color.FromArgb(CType(242, Byte), CType(242, Byte), CType(242, Byte))
    End Sub

    Private Sub Label219_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label219.MouseEnter
        Label219.BackColor = Color.FromArgb(CType(193, Byte), CType(208, Byte), CType(227, Byte))
    End Sub

    Private Sub Label219_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label219.MouseLeave
        Label219.BackColor = Color.FromArgb(CType(242, Byte), CType(242, Byte), CType(242, Byte))
    End Sub

    Private Sub Label220_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label220.MouseEnter
        Label220.BackColor = Color.FromArgb(CType(193, Byte), CType(208, Byte), CType(227, Byte))
    End Sub

    Private Sub Label220_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label220.MouseLeave
        Label220.BackColor = Color.FromArgb(CType(242, Byte), CType(242, Byte), CType(242, Byte))
    End Sub

    Private Sub Label221_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label221.MouseEnter
        Label221.BackColor = Color.FromArgb(CType(193, Byte), CType(208, Byte), CType(227, Byte))
    End Sub

    Private Sub Label221_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label221.MouseLeave
        Label221.BackColor = Color.FromArgb(CType(242, Byte), CType(242, Byte), CType(242, Byte))
    End Sub

    Private Sub Label222_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label222.MouseEnter
        Label222.BackColor = Color.FromArgb(CType(193, Byte), CType(208, Byte), CType(227, Byte))
    End Sub

    Private Sub Label222_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label222.MouseLeave
        Label222.BackColor = Color.FromArgb(CType(242, Byte), CType(242, Byte), CType(242, Byte))
    End Sub

    Private Sub Label223_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label223.MouseEnter
        Label223.BackColor = Color.FromArgb(CType(193, Byte), CType(208, Byte), CType(227, Byte))
    End Sub

    Private Sub Label223_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label223.MouseLeave
        Label223.BackColor = Color.FromArgb(CType(242, Byte), CType(242, Byte), CType(242, Byte))
    End Sub

    Private Sub Label224_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label224.MouseEnter
        Label224.BackColor = Color.FromArgb(CType(193, Byte), CType(208, Byte), CType(227, Byte))
    End Sub

    Private Sub Label224_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label224.MouseLeave
        Label224.BackColor = Color.FromArgb(CType(242, Byte), CType(242, Byte), CType(242, Byte))
    End Sub

    Private Sub Label225_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label225.MouseEnter
        Label225.BackColor = Color.FromArgb(CType(193, Byte), CType(208, Byte), CType(227, Byte))
    End Sub

    Private Sub Label225_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label225.MouseLeave
        Label225.BackColor = Color.FromArgb(CType(242, Byte), CType(242, Byte), CType(242, Byte))
    End Sub

    Private Sub Label226_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label226.MouseEnter
        Label226.BackColor = Color.FromArgb(CType(193, Byte), CType(208, Byte), CType(227, Byte))
    End Sub

    Private Sub Label226_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label226.MouseLeave
        Label226.BackColor = Color.FromArgb(CType(242, Byte), CType(242, Byte), CType(242, Byte))
    End Sub

    Private Sub Label227_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label227.MouseEnter
        Label227.BackColor = Color.FromArgb(CType(193, Byte), CType(208, Byte), CType(227, Byte))
    End Sub

    Private Sub Label227_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label227.MouseLeave
        Label227.BackColor = Color.FromArgb(CType(242, Byte), CType(242, Byte), CType(242, Byte))
    End Sub

    Private Sub Label228_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label228.MouseEnter
        Label228.BackColor = Color.FromArgb(CType(193, Byte), CType(208, Byte), CType(227, Byte))
    End Sub

    Private Sub Label228_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label228.MouseLeave
        Label228.BackColor = Color.FromArgb(CType(242, Byte), CType(242, Byte), CType(242, Byte))
    End Sub

    Private Sub Label229_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label229.MouseEnter
        Label229.BackColor = Color.FromArgb(CType(193, Byte), CType(208, Byte), CType(227, Byte))
    End Sub

    Private Sub Label229_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label229.MouseLeave
        Label229.BackColor = Color.FromArgb(CType(242, Byte), CType(242, Byte), CType(242, Byte))
    End Sub

    Private Sub Label230_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label230.MouseEnter
        ' Label230 onward repeat the same two literal colours; no shared value holds them.
        Label230.BackColor = Color.FromArgb(CType(193, Byte), CType(208, Byte), CType(227, Byte))
    End Sub

    Private Sub Label230_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label230.MouseLeave
        Label230.BackColor = Color.FromArgb(CType(242, Byte), CType(242, Byte), CType(242, Byte))
    End Sub

    Private Sub Label231_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label231.MouseEnter
        Label231.BackColor = Color.FromArgb(CType(193, Byte), CType(208, Byte), CType(227, Byte))
    End Sub

    Private Sub Label231_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label231.MouseLeave
        Label231.BackColor = Color.FromArgb(CType(242, Byte), CType(242, Byte), CType(242, Byte))
    End Sub

    Private Sub Label232_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label232.MouseEnter
        Label232.BackColor = Color.FromArgb(CType(193, Byte), CType(208, Byte), CType(227, Byte))
    End Sub

    Private Sub Label232_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label232.MouseLeave
        Label232.BackColor = Color.FromArgb(CType(242, Byte), CType(242, Byte), CType(242, Byte))
    End Sub

    Private Sub Label233_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label233.MouseEnter
        Label233.BackColor = Color.FromArgb(CType(193, Byte), CType(208, Byte), CType(227, Byte))
    End Sub

    Private Sub Label233_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label233.MouseLeave
        Label233.BackColor = Color.FromArgb(CType(242, Byte), CType(242, Byte), CType(242, Byte))
    End Sub

    Private Sub Label234_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label234.MouseEnter
        Label234.BackColor = Color.FromArgb(CType(193, Byte), CType(208, Byte), CType(227, Byte))
    End Sub

    Private Sub Label234_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label234.MouseLeave
        Label234.BackColor = Color.FromArgb(CType(242, Byte), CType(242, Byte), CType(242, Byte))
    End Sub

    Private Sub Label235_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label235.MouseEnter
        Label235.BackColor = Color.FromArgb(CType(193, Byte), CType(208, Byte), CType(227, Byte))
    End Sub

    Private Sub Label235_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label235.MouseLeave
        Label235.BackColor = Color.FromArgb(CType(242, Byte), CType(242, Byte), CType(242, Byte))
    End Sub

    Private Sub Label236_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label236.MouseEnter
        Label236.BackColor = Color.FromArgb(CType(193, Byte), CType(208, Byte), CType(227, Byte))
    End Sub

    Private Sub Label236_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label236.MouseLeave
        Label236.BackColor = Color.FromArgb(CType(242, Byte), CType(242, Byte), CType(242, Byte))
    End Sub

    Private Sub Label237_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label237.MouseEnter
        Label237.BackColor = Color.FromArgb(CType(193, Byte), CType(208, Byte), CType(227, Byte))
    End Sub

    Private Sub Label237_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label237.MouseLeave
        ' This is the last pair in the run. Each label's pair is independent of the others, so
        ' hovering one label never changes another.
        Label237.BackColor = Color.FromArgb(CType(242, Byte), CType(242, Byte), CType(242, Byte))
    End Sub


    Private Sub TextBox7_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox7.Click
        ' A mouse click places the caret after focus has arrived, which would clear the selection
        ' made in TextBox7_GotFocus, so Click selects all again. With "0" selected, typing 7
        ' yields "7".
        TextBox7.SelectAll()
    End Sub

    Private Sub TextBox8_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox8.Click
        TextBox8.SelectAll()
    End Sub

    Private Sub TextBox27_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox27.Click
        ' Same select-on-click for TextBox27, one of the fields TabPage2_Enter resets to "0".
        TextBox27.SelectAll()
    End Sub

    Private Sub TextBox28_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox28.Click
        TextBox28.SelectAll()
    End Sub

    Private Sub TextBox7_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox7.KeyPress
        ' Keeps only 0 to 9 and backspace (character code 8). '5' gives Asc 53, inside 48 to 57,
        ' so it is kept. 'a' gives 97 and '-' gives 45, so Handled = True drops them. Keys that
        ' raise no KeyPress, such as Delete and the arrows, still work, so a field can be emptied
        ' completely.
        If (Asc(e.KeyChar) >= Asc("0") And Asc(e.KeyChar) <= Asc("9")) Or Asc(e.KeyChar) = 8 Then
            e.Handled = False
        Else
            e.Handled = True ' Dont show the Character
        End If
    End Sub

    Private Sub TextBox8_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox8.KeyPress
        ' Same filter as TextBox7. The seven digit-only handlers are separate copies, so changing
        ' the allowed characters means editing each of them.
        If (Asc(e.KeyChar) >= Asc("0") And Asc(e.KeyChar) <= Asc("9")) Or Asc(e.KeyChar) = 8 Then
            e.Handled = False
        Else
            e.Handled = True ' Dont show the Character
        End If
    End Sub

    Private Sub TextBox9_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox9.KeyPress
        ' TextBox9 gets the digit filter although TabPage2_Enter restarts it empty rather than at
        ' "0".
        If (Asc(e.KeyChar) >= Asc("0") And Asc(e.KeyChar) <= Asc("9")) Or Asc(e.KeyChar) = 8 Then
            e.Handled = False
        Else
            e.Handled = True ' Dont show the Character
        End If
    End Sub

    Private Sub TextBox13_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox13.KeyPress
        ' TextBox13 and TextBox14 are digit-only too, but neither setup routine in this file
        ' resets them.
        If (Asc(e.KeyChar) >= Asc("0") And Asc(e.KeyChar) <= Asc("9")) Or Asc(e.KeyChar) = 8 Then
            e.Handled = False
        Else
            e.Handled = True ' Dont show the Character
        End If
    End Sub

    Private Sub TextBox14_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox14.KeyPress
        If (Asc(e.KeyChar) >= Asc("0") And Asc(e.KeyChar) <= Asc("9")) Or Asc(e.KeyChar) = 8 Then
            e.Handled = False
        Else
            e.Handled = True ' Dont show the Character
        End If
    End Sub

    Private Sub TextBox27_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox27.KeyPress
        ' TextBox27's filter matches the others, so Handled = True drops a '.' or ',' and only
        ' whole numbers can be typed.
        If (Asc(e.KeyChar) >= Asc("0") And Asc(e.KeyChar) <= Asc("9")) Or Asc(e.KeyChar) = 8 Then
            e.Handled = False
        Else
            e.Handled = True ' Dont show the Character
        End If
    End Sub

    Private Sub TextBox28_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox28.KeyPress
        If (Asc(e.KeyChar) >= Asc("0") And Asc(e.KeyChar) <= Asc("9")) Or Asc(e.KeyChar) = 8 Then
            e.Handled = False
        Else
            e.Handled = True ' Dont show the Character
        End If
    End Sub

    Private Sub TextBox1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.GotFocus
        ' Every GotFocus/LostFocus pair below follows one pattern: GotFocus paints the control
        ' PaleGoldenrod and shows two labels, and LostFocus paints it White and hides them. Label
        ' numbers don't follow the box numbers (TextBox1 uses Label68 and Label69, TextBox2 uses
        ' Label72 and Label73), so check each pair before reusing it.
        TextBox1.BackColor = Color.PaleGoldenrod
        Label68.Visible = True
        Label69.Visible = True
    End Sub

    Private Sub TextBox1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.LostFocus
        ' LostFocus writes White instead of restoring an earlier colour, so a designer BackColor
        ' on this box is lost after its first focus.
        TextBox1.BackColor = Color.White
        Label68.Visible = False
        Label69.Visible = False
    End Sub

    Private Sub TextBox2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox2.GotFocus
        TextBox2.BackColor = Color.PaleGoldenrod
        Label72.Visible = True
        Label73.Visible = True
    End Sub

    Private Sub TextBox2_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox2.LostFocus
        TextBox2.BackColor = Color.White
        Label72.Visible = False
        Label73.Visible = False
    End Sub

    Private Sub TextBox3_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox3.GotFocus
        TextBox3.BackColor = Color.PaleGoldenrod
        Label70.Visible = True
        Label71.Visible = True
    End Sub

    Private Sub TextBox3_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox3.LostFocus
        TextBox3.BackColor = Color.White
        Label70.Visible = False
        Label71.Visible = False
    End Sub

    Private Sub TextBox4_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox4.GotFocus
        ' TextBox4 is the field that TabPage2_Enter focuses, so entering that tab shows Label74
        ' and Label75 at once.
        TextBox4.BackColor = Color.PaleGoldenrod
        Label74.Visible = True
        Label75.Visible = True
    End Sub

    Private Sub TextBox4_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox4.LostFocus
        TextBox4.BackColor = Color.White
        Label74.Visible = False
        Label75.Visible = False
    End Sub

    Private Sub TextBox5_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox5.GotFocus
        TextBox5.BackColor = Color.PaleGoldenrod
        Label76.Visible = True
        Label77.Visible = True
    End Sub

    Private Sub TextBox5_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox5.LostFocus
        TextBox5.BackColor = Color.White
        Label76.Visible = False
        Label77.Visible = False
    End Sub

    Private Sub TextBox6_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox6.GotFocus
        TextBox6.BackColor = Color.PaleGoldenrod
        Label78.Visible = True
        Label79.Visible = True
    End Sub

    Private Sub TextBox6_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox6.LostFocus
        TextBox6.BackColor = Color.White
        Label78.Visible = False
        Label79.Visible = False
    End Sub

    Private Sub TextBox7_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox7.GotFocus
        ' TextBox7 has no labels. Instead, GotFocus selects all text, so tabbing in over "0" lets
        ' the first digit replace it; TextBox7_Click covers the mouse case.
        TextBox7.BackColor = Color.PaleGoldenrod
        TextBox7.SelectAll()
    End Sub

    Private Sub TextBox7_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox7.LostFocus
        TextBox7.BackColor = Color.White
    End Sub

    Private Sub TextBox8_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox8.GotFocus
        TextBox8.BackColor = Color.PaleGoldenrod
        TextBox8.SelectAll()
    End Sub

    Private Sub TextBox8_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox8.LostFocus
        TextBox8.BackColor = Color.White
    End Sub

    Private Sub TextBox9_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox9.GotFocus
        ' TextBox9 pairs with Label64 and Label97, again not consecutive numbers.
        TextBox9.BackColor = Color.PaleGoldenrod
        Label64.Visible = True
        Label97.Visible = True
    End Sub

    Private Sub TextBox9_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox9.LostFocus
        TextBox9.BackColor = Color.White
        Label64.Visible = False
        Label97.Visible = False
    End Sub

    Private Sub TextBox10_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox10.GotFocus
        TextBox10.BackColor = Color.PaleGoldenrod
        Label103.Visible = True
        Label107.Visible = True
    End Sub

    Private Sub TextBox10_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox10.LostFocus
        TextBox10.BackColor = Color.White
        Label103.Visible = False
        Label107.Visible = False
    End Sub

    Private Sub TextBox11_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox11.GotFocus
        TextBox11.BackColor = Color.PaleGoldenrod
        Label100.Visible = True
        Label106.Visible = True
    End Sub

    Private Sub TextBox11_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox11.LostFocus
        TextBox11.BackColor = Color.White
        Label100.Visible = False
        Label106.Visible = False
    End Sub

    Private Sub TextBox12_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox12.GotFocus
        TextBox12.BackColor = Color.PaleGoldenrod
        Label104.Visible = True
        Label111.Visible = True
    End Sub

    Private Sub TextBox12_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox12.LostFocus
        TextBox12.BackColor = Color.White
        Label104.Visible = False
        Label111.Visible = False
    End Sub

    Private Sub TextBox13_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox13.GotFocus
        TextBox13.BackColor = Color.PaleGoldenrod
        Label102.Visible = True
        Label110.Visible = True
    End Sub

    Private Sub TextBox13_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox13.LostFocus
        TextBox13.BackColor = Color.White
        Label102.Visible = False
        Label110.Visible = False
    End Sub

    Private Sub TextBox14_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox14.GotFocus
        TextBox14.BackColor = Color.PaleGoldenrod
        Label99.Visible = True
        Label109.Visible = True
    End Sub

    Private Sub TextBox14_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox14.LostFocus
        TextBox14.BackColor = Color.White
        Label99.Visible = False
        Label109.Visible = False
    End Sub

    Private Sub TextBox15_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox15.GotFocus
        TextBox15.BackColor = Color.PaleGoldenrod
        Label105.Visible = True
        Label115.Visible = True
    End Sub

    Private Sub TextBox15_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox15.LostFocus
        TextBox15.BackColor = Color.White
        Label105.Visible = False
        Label115.Visible = False
    End Sub

    Private Sub TextBox16_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox16.GotFocus
        TextBox16.BackColor = Color.PaleGoldenrod
        Label121.Visible = True
        Label114.Visible = True
    End Sub

    Private Sub TextBox16_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox16.LostFocus
        TextBox16.BackColor = Color.White
        Label121.Visible = False
        Label114.Visible = False
    End Sub

    Private Sub TextBox17_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox17.GotFocus
        TextBox17.BackColor = Color.PaleGoldenrod
        Label123.Visible = True
        Label112.Visible = True
    End Sub

    Private Sub TextBox17_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox17.LostFocus
        TextBox17.BackColor = Color.White
        Label123.Visible = False
        Label112.Visible = False
    End Sub

    Private Sub TextBox18_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox18.GotFocus
        TextBox18.BackColor = Color.PaleGoldenrod
        Label120.Visible = True
        Label118.Visible = True
    End Sub

    Private Sub TextBox18_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox18.LostFocus
        TextBox18.BackColor = Color.White
        Label120.Visible = False
        Label118.Visible = False
    End Sub

    Private Sub TextBox19_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox19.GotFocus
        TextBox19.BackColor = Color.PaleGoldenrod
        Label135.Visible = True
        Label117.Visible = True
    End Sub

    Private Sub TextBox19_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox19.LostFocus
        TextBox19.BackColor = Color.White
        Label135.Visible = False
        Label117.Visible = False
    End Sub

    Private Sub TextBox20_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox20.GotFocus
        TextBox20.BackColor = Color.PaleGoldenrod
        Label122.Visible = True
        Label116.Visible = True
    End Sub

    Private Sub TextBox20_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox20.LostFocus
        TextBox20.BackColor = Color.White
        Label122.Visible = False
        Label116.Visible = False
    End Sub

    Private Sub TextBox21_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox21.GotFocus
        ' TextBox21 is emptied in Form6_Load, and its two labels appear only while it has focus.
        TextBox21.BackColor = Color.PaleGoldenrod
        Label144.Visible = True
        Label145.Visible = True
    End Sub

    Private Sub TextBox21_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox21.LostFocus
        TextBox21.BackColor = Color.White
        Label144.Visible = False
        Label145.Visible = False
    End Sub

    Private Sub TextBox22_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox22.GotFocus
        TextBox22.BackColor = Color.PaleGoldenrod
        Label146.Visible = True
        Label147.Visible = True
    End Sub

    Private Sub TextBox22_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox22.LostFocus
        TextBox22.BackColor = Color.White
        Label146.Visible = False
        Label147.Visible = False
    End Sub

    Private Sub TextBox23_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox23.GotFocus
        TextBox23.BackColor = Color.PaleGoldenrod
        Label149.Visible = True
        Label150.Visible = True
    End Sub

    Private Sub TextBox23_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox23.LostFocus
        TextBox23.BackColor = Color.White
        Label149.Visible = False
        Label150.Visible = False
    End Sub

    Private Sub TextBox24_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox24.GotFocus
        TextBox24.BackColor = Color.PaleGoldenrod
        Label152.Visible = True
        Label153.Visible = True
    End Sub

    Private Sub TextBox24_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox24.LostFocus
        TextBox24.BackColor = Color.White
        Label152.Visible = False
        Label153.Visible = False
    End Sub

    Private Sub TextBox25_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox25.GotFocus
        TextBox25.BackColor = Color.PaleGoldenrod
        Label275.Visible = True
        Label276.Visible = True
    End Sub

    Private Sub TextBox25_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox25.LostFocus
        TextBox25.BackColor = Color.White
        Label275.Visible = False
        Label276.Visible = False
    End Sub

    Private Sub TextBox26_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox26.GotFocus
        TextBox26.BackColor = Color.PaleGoldenrod
        Label269.Visible = True
        Label270.Visible = True
    End Sub

    Private Sub TextBox26_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox26.LostFocus
        TextBox26.BackColor = Color.White
        Label269.Visible = False
        Label270.Visible = False
    End Sub

    Private Sub TextBox27_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox27.GotFocus
        ' TextBox27 and TextBox28 behave like TextBox7 and TextBox8: they change colour and select
        ' all text, but show no labels.
        TextBox27.BackColor = Color.PaleGoldenrod
        TextBox27.SelectAll()
    End Sub

    Private Sub TextBox27_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox27.LostFocus
        TextBox27.BackColor = Color.White
    End Sub

    Private Sub TextBox28_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox28.GotFocus
        TextBox28.BackColor = Color.PaleGoldenrod
        TextBox28.SelectAll()
    End Sub

    Private Sub TextBox28_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox28.LostFocus
        TextBox28.BackColor = Color.White
    End Sub


    Private Sub ComboBox1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.GotFocus
        ' ComboBox1 follows the text-box pattern, using Label84 and Label85.
        ComboBox1.BackColor = Color.PaleGoldenrod
        Label84.Visible = True
        Label85.Visible = True
    End Sub

    Private Sub ComboBox1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.LostFocus
        ComboBox1.BackColor = Color.White
        Label84.Visible = False
        Label85.Visible = False
    End Sub


    Private Sub ComboBox3_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox3.GotFocus
        ' ComboBox3 to ComboBox6 only change colour. They are the combo boxes that TabPage2_Enter
        ' resets to index 0.
        ComboBox3.BackColor = Color.PaleGoldenrod
    End Sub

    Private Sub ComboBox3_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox3.LostFocus
        ComboBox3.BackColor = Color.White
    End Sub


    Private Sub ComboBox4_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox4.GotFocus
        ComboBox4.BackColor = Color.PaleGoldenrod
    End Sub

    Private Sub ComboBox4_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox4.LostFocus
        ComboBox4.BackColor = Color.White
    End Sub


    Private Sub ComboBox5_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox5.GotFocus
        ComboBox5.BackColor = Color.PaleGoldenrod
    End Sub

    Private Sub ComboBox5_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox5.LostFocus
        ComboBox5.BackColor = Color.White
    End Sub


    Private Sub ComboBox6_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox6.GotFocus
        ComboBox6.BackColor = Color.PaleGoldenrod
    End Sub

    Private Sub ComboBox6_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox6.LostFocus
        ComboBox6.BackColor = Color.White
    End Sub


    Private Sub NumericUpDown2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDown2.GotFocus
        ' NumericUpDown2 follows the same pattern with Label88 and Label89.
        NumericUpDown2.BackColor = Color.PaleGoldenrod
        Label88.Visible = True
        Label89.Visible = True
    End Sub

    Private Sub NumericUpDown2_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDown2.LostFocus
        NumericUpDown2.BackColor = Color.White
        Label88.Visible = False
        Label89.Visible = False
    End Sub

    Private Sub DateTimePicker1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles DateTimePicker1.GotFocus
        ' CalendarTitleBackColor colours the title of the drop-down calendar, not the date field.
        ' This picker's field therefore doesn't take the PaleGoldenrod fill the text boxes get;
        ' only Label101 and Label108 visibly react to focus.
        DateTimePicker1.CalendarTitleBackColor = Color.PaleGoldenrod
        Label101.Visible = True
        Label108.Visible = True
    End Sub

    Private Sub DateTimePicker1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles DateTimePicker1.LostFocus
        ' Hides Label101 and Label108 again when the picker loses focus.
        DateTimePicker1.CalendarTitleBackColor = Color.White
        Label101.Visible = False
        Label108.Visible = False
    End Sub

    Private Sub Label5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label5.Click
        ' Runs BilgiSonTableAdapter.BilgiBul with "1" into Database2DataSet.BilgiSon, then reports
        ' on the first row of BilgiSonDataGridView. With no rows it shows the nothing-saved
        ' message; otherwise it puts the trimmed second column of that row into the sentence.
        Dim Problem As Boolean
        'Son Eklenen Logini Goster.
        Try
            ' Any exception from the query, from reading the cell, or from converting it lands in
            ' the Catch. For example, a DBNull value cannot become the String that Trim expects.
            ' In that case the click ends with a short error message box.
            BilgiSonTableAdapter.BilgiBul(Database2DataSet.BilgiSon, "1")
            If BilgiSonDataGridView.Rows.Count = 0 Then
                MsgBox("          Sisteme Daha Once Hicbir Ogrenci Kaydedilmemistir.", MsgBoxStyle.OkOnly, "Sisteme Ogrenci Kaydedilmemis")
            Else
                ' Cells(1) is the second column of the first row. Trim removes spaces around the
                ' stored value, so a value padded with trailing blanks prints without them.
                MsgBox("          Sisteme En Son " + Trim(BilgiSonDataGridView.Rows(0).Cells(1).Value) + " Adli Ogrenci Kaydedilmistir.", MsgBoxStyle.OkOnly, "Bilgi")
            End If
        Catch
            Problem = True
            MsgBox("          Bilgi Alinamadi.", MsgBoxStyle.OkOnly, "Hata")
        End Try

    End Sub


End Class
