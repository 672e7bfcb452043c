''' <summary>
''' Manages login users and their permission codes. Load and each change call KullanicilariDoldur,
''' which reloads the user grid and clears the name, password and ticks. Clicking a user row puts
''' the name in the box and ticks the code of each checklist item found among that user's stored
''' codes, where an item's code is the number at the start of its text. Create, password change,
''' delete and save act on the name in the box. Permissions are saved by deleting all of the user's
''' stored codes and inserting one row for each ticked item.
''' </summary>
Public Class Form110

    ' Kullanici Yonetimi: users (Kullanicilar) and the permission codes (Yetkiler) the screens check
    ' with Form5.YetkiBul. A user's codes are saved by clearing theirs and writing the ticked ones.
    Private Sub Form110_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        KullanicilariDoldur()
    End Sub

    ''' <summary>
    ''' Runs after every change, so no user is selected afterwards and Button2, Button3 and Button4
    ''' need a grid row clicked again.
    ''' </summary>
    Private Sub KullanicilariDoldur()
        Me.KullanicilarTableAdapter.Fill(Me.Database2DataSet.Kullanicilar)
        TextBox1.Clear()
        TextBox2.Clear()
        For i = 0 To CheckedListBox1.Items.Count - 1
            CheckedListBox1.SetItemChecked(i, False)
        Next
    End Sub

    Private Function YetkiKodu(ByVal Satir As Integer) As Integer
        ' Takes the text before the first space; an item "38 Ogrenci Gruplari" gives 38, and text
        ' with no leading number gives 0.
        Return Val(Split(CheckedListBox1.Items(Satir), " ")(0))
    End Function

    Private Sub KullanicilarDataGridView_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles KullanicilarDataGridView.CellClick
        If e.RowIndex < 0 Then Exit Sub
        TextBox1.Text = KullanicilarDataGridView.Rows(e.RowIndex).Cells(0).Value
        ' The password box is cleared on selection, so a password change needs the new password
        ' typed in.
        TextBox2.Clear()
        Me.YetkilerTableAdapter.KullaniciBul(Me.Database2DataSet.Yetkiler, Trim(TextBox1.Text))
        For i = 0 To CheckedListBox1.Items.Count - 1
            ' Filters the just-loaded rows, e.g. "YetkiKodu = 38"; the box is ticked if at least
            ' one row matches.
            CheckedListBox1.SetItemChecked(i, Me.Database2DataSet.Yetkiler.Select("YetkiKodu = " & YetkiKodu(i)).Length > 0)
        Next
    End Sub

    Private Function BilgiTam() As Boolean
        If Trim(TextBox1.Text) = "" Or Trim(TextBox2.Text) = "" Then
            MsgBox("          Kullanici adi ve sifre bos birakilamaz.", MsgBoxStyle.OkOnly, "Eksik Bilgi")
            Return False
        End If
        Return True
    End Function

    ' Yeni kullanici
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If Not BilgiTam() Then Exit Sub
        ' The query fills a throwaway table and returns the number of rows found, so any value
        ' above 0 means the name is taken.
        If Me.KullanicilarTableAdapter.KullaniciBul(New Database2DataSet.KullanicilarDataTable, Trim(TextBox1.Text)) > 0 Then
            MsgBox("          Bu isimde bir kullanici zaten var.", MsgBoxStyle.OkOnly, "Kayitli Kullanici")
            Exit Sub
        End If
        Me.KullanicilarTableAdapter.Insert(Trim(TextBox1.Text), Trim(TextBox2.Text))
        ' Stores whatever boxes are ticked at creation as the new user's permissions.
        YetkileriYaz()
        KullanicilariDoldur()
    End Sub

    ' Sifre degistir
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If Not BilgiTam() Then Exit Sub
        ' The password goes first and the user name second, the name selecting the row to change.
        Me.KullanicilarTableAdapter.Guncelle(Trim(TextBox2.Text), Trim(TextBox1.Text))
        KullanicilariDoldur()
    End Sub

    ' Kullaniciyi sil
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If Trim(TextBox1.Text) = "" Then
            MsgBox("          Lutfen bir kullanici seciniz.", MsgBoxStyle.OkOnly, "Eksik Bilgi")
            Exit Sub
        End If
        If MsgBox(Trim(TextBox1.Text) & " kullanicisi silinsin mi?", MsgBoxStyle.YesNo, "Kullanici Silme") <> MsgBoxResult.Yes Then Exit Sub
        ' Removes the user's permission rows first, then the user row.
        Me.YetkilerTableAdapter.KullaniciSil(Trim(TextBox1.Text))
        Me.KullanicilarTableAdapter.KullaniciyiSil(Trim(TextBox1.Text))
        KullanicilariDoldur()
    End Sub

    ' Yetkileri kaydet
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        If Trim(TextBox1.Text) = "" Then
            MsgBox("          Lutfen bir kullanici seciniz.", MsgBoxStyle.OkOnly, "Eksik Bilgi")
            Exit Sub
        End If
        YetkileriYaz()
        MsgBox("          Yetkiler kaydedildi.", MsgBoxStyle.OkOnly, "Bilgi")
    End Sub

    Private Sub YetkileriYaz()
        ' Clearing first means unticked codes disappear and a re-save writes each ticked code
        ' exactly once.
        Me.YetkilerTableAdapter.KullaniciSil(Trim(TextBox1.Text))
        For Each i As Integer In CheckedListBox1.CheckedIndices
            Me.YetkilerTableAdapter.Insert(Trim(TextBox1.Text), YetkiKodu(i))
        Next
    End Sub
End Class
