''' <summary>
''' Other expenses (DigerGiderler): record one, list them by date range, change or delete the
''' one picked in the list. The expense types come from DigerGiderTurleri and are edited on
''' Form7's type page.
''' </summary>
Public Class Form77

    Function Giydir()
        'Sol ust kose sabit yerde duruyor

        Baslik_Sol.Left = 2
        ' The top-left corner piece stays fixed at 2,2; the middle and right pieces below depend
        ' on the current form width.
        Baslik_Sol.Top = 2

        'Baslik Sag ve Orta formdaki degisimlere bagli tekrar boyutlanabilir

        Baslik_Orta.Left = 42
        Baslik_Orta.Top = 2
        ' The middle strip takes the form width less 145, and the right piece starts where it
        ' ends. For a 600-wide form the strip is 455 wide and the right piece sits at 497.
        Baslik_Orta.Width = Me.Width - 145
        Baslik_Sag.Left = Baslik_Orta.Width + 42
        Baslik_Sag.Top = 2

        'Kapat butonun konumunu belirliyoruz

        Kapat.Top = 6
        ' The close button is kept 40 pixels in from the right edge, so it follows the form width.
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

        ' The return value is not used by Form77_Load.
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
    ''' <summary>
    ''' X and Y hold the cursor's offset from the form's top-left corner while the form is dragged
    ''' by its title pieces.
    ''' </summary>
    Dim X, Y As Integer

    'Baslik Noktalarini tasima

    Private Sub Baslik_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseDown, Baslik_Orta.MouseDown, Baslik_Sag.MouseDown
        ' These are screen coordinates. A form at 100,100 clicked at 130,110 gives X=30 and Y=10.
        X = MousePosition.X - Me.Location.X
        Y = MousePosition.Y - Me.Location.Y
    End Sub

    Private Sub Baslik_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseMove, Baslik_Orta.MouseMove, Baslik_Sag.MouseMove
        If e.Button = MouseButtons.Left Then
            NewPoint = MousePosition
            NewPoint.X -= X
            NewPoint.Y -= Y
            ' The form moves so the cursor keeps its grab offset. In the example above, moving the
            ' cursor to 200,150 puts the form at 170,140.
            Me.Location = NewPoint
        End If
    End Sub

    Private Sub Form_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint
        ' Two gray rectangles, one pixel apart, draw a two-pixel border. The -1 and -3 keep the
        ' right and bottom lines inside the client area.
        e.Graphics.DrawRectangle(Pens.Gray, 0, 0, Me.Width - 1, Me.Height - 1)
        e.Graphics.DrawRectangle(Pens.Gray, 1, 1, Me.Width - 3, Me.Height - 3)
    End Sub

    ''' <summary>
    ''' KayitKodu of the expense picked in the list; changing and deleting act on it.
    ''' </summary>
    Dim SeciliKod As String = ""

    Private Sub Form77_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Giydir()
        GiderTuruDoldur()
        ' Setting the pickers here does not trigger a refill, because the ValueChanged handler
        ' checks Me.Visible and the form is not shown yet. The list is filled once at the end.
        ComboBox3.SelectedIndex = 0
        DateTimePicker1.Value = Today.Date
        ' The list range starts on the first of the current month and ends today. The entry date
        ' defaults to today.
        DateTimePicker2.Value = New Date(Today.Year, Today.Month, 1)
        DateTimePicker3.Value = Today.Date
        GiderleriDoldur()
    End Sub

    ''' <summary>
    ''' Refills the expense-type list from DigerGiderTurleri; Form7 calls it when its "Diger Gider"
    ''' page closes.
    ''' </summary>
    Public Function GiderTuruDoldur()
        ' The first column of each type row becomes a combo item. GirilenTutar refuses to save
        ' until one of these items is selected.
        Me.DigerGiderTurleriTableAdapter.Fill(Me.Database2DataSet.DigerGiderTurleri)
        ComboBox1.Items.Clear()
        For Each Satir As DataRow In Database2DataSet.DigerGiderTurleri.Rows
            ComboBox1.Items.Add(Trim(Satir(0)))
        Next
        Return 1
    End Function

    ''' <summary>
    ''' Lists the expenses dated between the two pickers, in date order.
    ''' </summary>
    Public Function GiderleriDoldur()
        ' The adapter fills DigerGiderler with rows dated between the two pickers. Both values are
        ' reduced to their dates, so times of day play no part.
        Me.DigerGiderlerTableAdapter.IkiTarihArasiGiderler(Me.Database3DataSet.DigerGiderler, DateTimePicker2.Value.Date, DateTimePicker3.Value.Date)
        DataGridView1.Rows.Clear()
        ' An empty filter with a sort of GiderTarihi lists the rows in date order. The grid
        ' columns are date, type, description, amount and KayitKodu, and CellClick reads them back
        ' by these indexes.
        For Each Satir As DataRow In Database3DataSet.DigerGiderler.Select("", "GiderTarihi")
            DataGridView1.Rows.Add(Format(CDate(Satir("GiderTarihi")), "Short date"), Trim(Satir("GiderTuru")), Trim(Satir("Aciklamasi") & ""), Trim(Satir("Tutari")), Trim(Satir("KayitKodu")))
        Next
        ' After a refill nothing is picked, so changing or deleting needs a new click in the list.
        SeciliKod = ""
        DataGridView1.ClearSelection()
        Return 1
    End Function

    Private Sub DateTimePicker2_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DateTimePicker2.ValueChanged, DateTimePicker3.ValueChanged
        ' This handler serves both range pickers. It refills only once the form is visible, so the
        ' assignments made during Load are skipped.
        If Me.Visible Then GiderleriDoldur()
    End Sub

    Private Sub DataGridView1_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        ' A click on the column header row gives -1 and is ignored.
        If e.RowIndex < 0 Then Exit Sub
        Dim Satir As DataGridViewRow = DataGridView1.Rows(e.RowIndex)
        SeciliKod = Satir.Cells(4).Value
        ComboBox1.Text = Satir.Cells(1).Value
        Dim Ucret As Decimal = CDec(Satir.Cells(3).Value)
        TextBox7.Text = Int(Ucret)
        ' The amount is split into whole lira and kurus, and the kurus value is used as the
        ' ComboBox3 index. For 1250.75, TextBox7 gets 1250 and the index is 75.
        ComboBox3.SelectedIndex = Int(Ucret * 100 - Int(Ucret) * 100)
        DateTimePicker1.Value = CDate(Satir.Cells(0).Value)
        TextBox4.Text = Satir.Cells(2).Value
    End Sub

    Private Sub TextBox7_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles TextBox7.KeyPress
        ' Only digits (codes 48 to 57) and backspace (8) reach the amount box. And binds tighter
        ' than Or, so backspace is allowed on its own.
        If Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57 Or Asc(e.KeyChar) = 8 Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub Dugme_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label1.MouseEnter, Label2.MouseEnter, Label3.MouseEnter, Label4.MouseEnter
        ' The labels act as buttons. sender is reached late-bound to tint the hovered one light
        ' blue.
        sender.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Dugme_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label1.MouseLeave, Label2.MouseLeave, Label3.MouseLeave, Label4.MouseLeave
        sender.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    ''' <summary>
    ''' The amount in the editors, "#,##0.00"; Nothing (after a message) when no type is
    ''' chosen or the amount is zero.
    ''' </summary>
    Private Function GirilenTutar() As String
        If ComboBox1.SelectedIndex = -1 Then
            MsgBox("          Lutfen Bir Gider Kalemi Seciniz.", MsgBoxStyle.OkOnly, "Gider Kalemi Secilmemis")
            Return Nothing
        End If
        ' Val of an empty box is 0. An entry of 150 with 25 kurus gives 150.25, which is formatted
        ' as "150.25"; 1250.5 gives "1,250.50".
        Dim Tutar As Decimal = CDec(Val(Trim(TextBox7.Text)) + Val(ComboBox3.Text) / 100)
        If Tutar = 0 Then
            MsgBox("          Sifir (0) Liralik Bir Gider Kaydedemezsiniz. Lutfen Sifir Liradan Buyuk Bir Tutar Giriniz.", MsgBoxStyle.OkOnly, "Tutar Gecersiz")
            Return Nothing
        End If
        ' The formatted text is what both the duplicate check and the stored record receive.
        Return Format(Tutar, "#,##0.00")
    End Function

    Private Sub Label1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label1.Click
        Dim Tutar As String = GirilenTutar()
        If Tutar Is Nothing Then Exit Sub
        ' A record is a duplicate when its type, description, date and formatted amount all match
        ' an existing one.
        If DigerGiderlerTableAdapter.GiderBul(Trim(ComboBox1.Text), Trim(TextBox4.Text), DateTimePicker1.Value.Date, Tutar) > 0 Then
            MsgBox("          Bu Gider Daha Once Kaydedilmis.", MsgBoxStyle.OkOnly, "Gider Kayitli")
            Exit Sub
        End If
        ' The record key is the current time down to milliseconds. Label2 and Label3 later find
        ' the record by this key through SeciliKod.
        DigerGiderlerTableAdapter.Insert(Format(Now, "yyyyMMddHHmmssfff"), Trim(ComboBox1.Text), Trim(TextBox4.Text), DateTimePicker1.Value.Date, Tutar)
        MsgBox("          Gider Basariyla Kaydedilmistir.", MsgBoxStyle.OkOnly, "Islem Basarili")
        ' Type and date are kept, so several expenses of one kind or day can be entered in a row.
        TextBox7.Text = "" : ComboBox3.SelectedIndex = 0 : TextBox4.Text = ""
        GiderleriDoldur()
    End Sub

    Private Sub Label2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label2.Click
        If SeciliKod = "" Then
            MsgBox("          Lutfen Listeden Bir Gider Seciniz.", MsgBoxStyle.OkOnly, "Gider Secilmemis")
            Exit Sub
        End If
        Dim Tutar As String = GirilenTutar()
        If Tutar Is Nothing Then Exit Sub
        ' The record is found by the key taken from the clicked row, and every editor value
        ' overwrites its fields.
        DigerGiderlerTableAdapter.GideriGuncelle(Trim(ComboBox1.Text), Trim(TextBox4.Text), DateTimePicker1.Value.Date, Tutar, SeciliKod)
        MsgBox("          Gider Basariyla Guncellenmistir.", MsgBoxStyle.OkOnly, "Islem Basarili")
        GiderleriDoldur()
    End Sub

    Private Sub Label3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label3.Click
        If SeciliKod = "" Then
            MsgBox("          Lutfen Listeden Bir Gider Seciniz.", MsgBoxStyle.OkOnly, "Gider Secilmemis")
            Exit Sub
        End If
        If MsgBox("     Secili Gideri Silmek Istediginizden Emin Misiniz?", MsgBoxStyle.YesNo, "Silme Onayi") = MsgBoxResult.No Then
            Exit Sub
        End If
        ' The refill that follows also clears SeciliKod, so the deleted key cannot be used again.
        DigerGiderlerTableAdapter.GiderSil(SeciliKod)
        GiderleriDoldur()
    End Sub

    ''' <summary>
    ''' Opens Form7 on its income/expense type page with only the expense panel; Form7's close
    ''' puts its pages and panels back and calls GiderTuruDoldur.
    ''' </summary>
    Private Sub Label4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label4.Click
        ' Removing these five pages leaves the type page in front.
        Form7.TabControl1.Controls.Remove(Form7.TabPage1)
        Form7.TabControl1.Controls.Remove(Form7.TabPage2)
        Form7.TabControl1.Controls.Remove(Form7.TabPage3)
        Form7.TabControl1.Controls.Remove(Form7.TabPage4)
        Form7.TabControl1.Controls.Remove(Form7.TabPage5)
        ' Hiding Panel17 and moving Panel16 to 237 shows only the expense-type panel. NerdenGeldin
        ' tells Form7 which caller opened it.
        Form7.Panel17.Visible = False
        Form7.Panel16.Left = 237
        Form7.NerdenGeldin.Text = "Diger Gider"
        ' The dialog is modal, so this form waits until Form7 closes and has refreshed the type
        ' list.
        Form7.ShowDialog()
    End Sub

End Class
