Imports System.Data.SqlClient

Partial Public Class Form6
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Saves the current weekly grid under the name typed in TextBox26, after rejecting a blank
    ''' name or one already stored.
    ''' </summary>
    Private Sub Label233_Click(sender As Object, e As EventArgs) Handles Label233.Click
        If Len(Trim(TextBox26.Text)) = 0 Then
            MsgBox("          Plan Icin Bir Ad Vermemissiniz. Ileride Bu Plani Bulmak Istediginizde Size Yardimci Olacak Bir Ad Veriniz.", vbOKOnly, "Plan Adi Yazilmamis")
            TextBox26.Select()
            Return
        End If
        ' PlanBul refills the DersKapatmaSinif table with rows matching the name, so the row count
        ' checked next depends on DataGridView5 showing that table; after a successful save the
        ' table stays limited to that name.
        DersKapatmaSinifTableAdapter.PlanBul(Database2DataSet.DersKapatmaSinif, Trim(TextBox26.Text))
        If DataGridView5.Rows.Count > 0 Then
            MsgBox("          '" & Trim(TextBox26.Text) & "' Adiyla Daha Once Bir Plan kaydetmissiniz. Lutfen Planiniza Baska Bir Ad Veriniz.", vbOKOnly, "Plan Adi Daha Once Kaydedilmis")
            TextBox26.Select()
            Return
        End If
        ' One entry per slot, 7 columns of 20 rows; every entry starts as "k", so any slot the
        ' grid does not reach is saved as "k".
        Dim x(139) As String
        Dim i As Integer
        For i = 0 To 139
            x(i) = "k"
        Next
        ' Column c of row r maps to x(r + 20 * c); for example row 3 of column 2 lands in x(43),
        ' and a cell with tooltip "Bos" flips its entry to "a". Each column owns exactly 20
        ' entries, so this packing holds only while DataGridView1 has at most 20 rows.
        For i = 0 To DataGridView1.Rows.Count - 1
            If DataGridView1.Rows(i).Cells(0).ToolTipText = "Bos" Then x(i) = "a"
            If DataGridView1.Rows(i).Cells(1).ToolTipText = "Bos" Then x(i + 20) = "a"
            If DataGridView1.Rows(i).Cells(2).ToolTipText = "Bos" Then x(i + 40) = "a"
            If DataGridView1.Rows(i).Cells(3).ToolTipText = "Bos" Then x(i + 60) = "a"
            If DataGridView1.Rows(i).Cells(4).ToolTipText = "Bos" Then x(i + 80) = "a"
            If DataGridView1.Rows(i).Cells(5).ToolTipText = "Bos" Then x(i + 100) = "a"
            If DataGridView1.Rows(i).Cells(6).ToolTipText = "Bos" Then x(i + 120) = "a"
        Next
        ' The plan name goes first, followed by the 140 entries in index order, which is the order
        ' the loader relies on when it reads the saved row back.
        DersKapatmaSinifTableAdapter.Insert(Trim(TextBox26.Text), x(0), x(1), x(2), x(3), x(4), x(5), x(6), x(7), x(8), x(9), x(10), x(11), x(12), x(13), x(14), x(15), x(16), x(17), x(18), x(19), x(20), x(21), x(22), x(23), x(24), x(25), x(26), x(27), x(28), x(29), x(30), x(31), x(32), x(33), x(34), x(35), x(36), x(37), x(38), x(39), x(40), x(41), x(42), x(43), x(44), x(45), x(46), x(47), x(48), x(49), x(50), x(51), x(52), x(53), x(54), x(55), x(56), x(57), x(58), x(59), x(60), x(61), x(62), x(63), x(64), x(65), x(66), x(67), x(68), x(69), x(70), x(71), x(72), x(73), x(74), x(75), x(76), x(77), x(78), x(79), x(80), x(81), x(82), x(83), x(84), x(85), x(86), x(87), x(88), x(89), x(90), x(91), x(92), x(93), x(94), x(95), x(96), x(97), x(98), x(99), x(100), x(101), x(102), x(103), x(104), x(105), x(106), x(107), x(108), x(109), x(110), x(111), x(112), x(113), x(114), x(115), x(116), x(117), x(118), x(119), x(120), x(121), x(122), x(123), x(124), x(125), x(126), x(127), x(128), x(129), x(130), x(131), x(132), x(133), x(134), x(135), x(136), x(137), x(138), x(139))
        MsgBox("          Planiniz Programa Basariyla Kaydedildi.", vbOKOnly, "Plan Kaydi Basarili")
        ' The panel is hidden and also shrunk to 1 by 1 at the form's corner, the same closed
        ' state the cancel handler below produces.
        Panel15.Visible = False
        Panel15.Width = 1
        Panel15.Height = 1
        Panel15.Top = 0
        Panel15.Left = 0
    End Sub

    ''' <summary>
    ''' Closes the save panel without storing anything, leaving it in the same collapsed state as
    ''' after a save.
    ''' </summary>
    Private Sub Label234_Click(sender As Object, e As EventArgs) Handles Label234.Click
        Panel15.Visible = False
        Panel15.Width = 1
        Panel15.Height = 1
        Panel15.Top = 0
        Panel15.Left = 0
    End Sub

    ''' <summary>
    ''' Loads the plan selected in DataGridView5 into DataGridView1, redrawing every slot cell's
    ''' image and tooltip.
    ''' </summary>
    Private Sub Label235_Click(sender As Object, e As EventArgs) Handles Label235.Click
        If Len(Trim(Label272.Text)) = 0 Then
            MsgBox("          Lutfen Once Listeden Yuklemek Istediginiz Plani Seciniz", vbOKOnly, "Plan Secilmemis")
            Return
        End If
        ' The row to load comes from DataGridView5's current cell, while Label272 is only checked
        ' for being non-empty.
        Dim y As Integer = DataGridView5.CurrentCell.RowIndex
        Dim i As Object
        ' The slot count comes from row 0, cell 0 of SaatlerDataGridView, so cells 1 to that count
        ' in rows 0 and 1 must exist.
        For i = 1 To SaatlerDataGridView.Rows(0).Cells(0).Value
            HficiLabel(i - 1).Text = SaatlerDataGridView.Rows(0).Cells.Item(i).Value
            HfsonuLabel(i - 1).Text = SaatlerDataGridView.Rows(1).Cells.Item(i).Value
            ' Cell i + 20 * c of the plan row is read for grid column c, one position past the
            ' save index x(i - 1 + 20 * c), because the saved row starts with the plan name. For
            ' example, i = 4 reads cells 4, 24, ... 124 for grid row 3. Any value other than "a"
            ' shows as full.
            If DataGridView5.Rows(y).Cells.Item(i).Value = "a" Then
                DataGridView1.Rows(i - 1).Cells(0).Value = My.Resources.Bos20
                DataGridView1.Rows(i - 1).Cells(0).ToolTipText = "Bos"
            Else
                DataGridView1.Rows(i - 1).Cells(0).Value = My.Resources.Dolu20
                DataGridView1.Rows(i - 1).Cells(0).ToolTipText = "Dolu"
            End If
            If DataGridView5.Rows(y).Cells.Item(i + 20).Value = "a" Then
                DataGridView1.Rows(i - 1).Cells(1).Value = My.Resources.Bos20
                DataGridView1.Rows(i - 1).Cells(1).ToolTipText = "Bos"
            Else
                DataGridView1.Rows(i - 1).Cells(1).Value = My.Resources.Dolu20
                DataGridView1.Rows(i - 1).Cells(1).ToolTipText = "Dolu"
            End If
            If DataGridView5.Rows(y).Cells.Item(i + 40).Value = "a" Then
                DataGridView1.Rows(i - 1).Cells(2).Value = My.Resources.Bos20
                DataGridView1.Rows(i - 1).Cells(2).ToolTipText = "Bos"
            Else
                DataGridView1.Rows(i - 1).Cells(2).Value = My.Resources.Dolu20
                DataGridView1.Rows(i - 1).Cells(2).ToolTipText = "Dolu"
            End If
            If DataGridView5.Rows(y).Cells.Item(i + 60).Value = "a" Then
                DataGridView1.Rows(i - 1).Cells(3).Value = My.Resources.Bos20
                DataGridView1.Rows(i - 1).Cells(3).ToolTipText = "Bos"
            Else
                DataGridView1.Rows(i - 1).Cells(3).Value = My.Resources.Dolu20
                DataGridView1.Rows(i - 1).Cells(3).ToolTipText = "Dolu"
            End If
            If DataGridView5.Rows(y).Cells.Item(i + 80).Value = "a" Then
                DataGridView1.Rows(i - 1).Cells(4).Value = My.Resources.Bos20
                DataGridView1.Rows(i - 1).Cells(4).ToolTipText = "Bos"
            Else
                DataGridView1.Rows(i - 1).Cells(4).Value = My.Resources.Dolu20
                DataGridView1.Rows(i - 1).Cells(4).ToolTipText = "Dolu"
            End If
            If DataGridView5.Rows(y).Cells.Item(i + 100).Value = "a" Then
                DataGridView1.Rows(i - 1).Cells(5).Value = My.Resources.Bos20
                DataGridView1.Rows(i - 1).Cells(5).ToolTipText = "Bos"
            Else
                DataGridView1.Rows(i - 1).Cells(5).Value = My.Resources.Dolu20
                DataGridView1.Rows(i - 1).Cells(5).ToolTipText = "Dolu"
            End If
            If DataGridView5.Rows(y).Cells.Item(i + 120).Value = "a" Then
                DataGridView1.Rows(i - 1).Cells(6).Value = My.Resources.Bos20
                DataGridView1.Rows(i - 1).Cells(6).ToolTipText = "Bos"
            Else
                DataGridView1.Rows(i - 1).Cells(6).Value = My.Resources.Dolu20
                DataGridView1.Rows(i - 1).Cells(6).ToolTipText = "Dolu"
            End If
        Next
        ' The load panel hides and shrinks to 1 by 1 at offset 2, matching its cancel handler.
        Panel16.Visible = False
        Panel16.Width = 1
        Panel16.Height = 1
        Panel16.Top = 2
        Panel16.Left = 2
    End Sub

    ''' <summary>
    ''' Deletes the stored plan named in Label272 after a Yes/No confirmation, then reloads the plan
    ''' list.
    ''' </summary>
    Private Sub Label236_Click(sender As Object, e As EventArgs) Handles Label236.Click
        If Len(Trim(Label272.Text)) = 0 Then
            MsgBox("          Lutfen Once Listeden Silmek Istediginiz Plani Seciniz", vbOKOnly, "Plan Secilmemis")
            Return
        End If
        If MsgBox("          '" & Trim(Label272.Text) & "' Adli Plani Programdan Kalici Olarak Silmek Istediniz. Bu Silme Isleminden Bu Plana Bagli Ogretmenler Etkilenmeyecektir. Bu Islem Sadece Plani Siler." & vbCr & vbCr & "          Devam Edip Plani Silmek Istiyor Musunuz?", vbYesNo, "Silme Onayi") = vbNo Then Return
        ' The delete is keyed by the text in Label272 rather than by the selected grid row, so
        ' every stored row with that name is passed to PlanSil.
        DersKapatmaSinifTableAdapter.PlanSil(Trim(Label272.Text))
        ' Fill reloads the whole table without a name filter, so the list drops the deleted plan
        ' and no longer carries any filter a save check left behind.
        DersKapatmaSinifTableAdapter.Fill(Database2DataSet.DersKapatmaSinif)
        MsgBox("          Planiniz Basariyla Silinmistir.", vbOKOnly, "Silme Islemi Basarili")
    End Sub

    ''' <summary>
    ''' Closes the load panel without changing DataGridView1.
    ''' </summary>
    Private Sub Label237_Click(sender As Object, e As EventArgs) Handles Label237.Click
        Panel16.Visible = False
        Panel16.Width = 1
        Panel16.Height = 1
        Panel16.Top = 2
        Panel16.Left = 2
    End Sub

    ''' <summary>
    ''' Passes the video address to Process.Start, so the system's default handler for the address
    ''' opens it.
    ''' </summary>
    Private Sub Label238_Click(sender As Object, e As EventArgs) Handles Label238.Click
        Dim address = "http://www.videos.example/videolar/3_yeni_kayit.mp4"
        ' Any exception from the launch is swallowed, so a failed launch leaves the form unchanged
        ' and shows no message.
        Try
            System.Diagnostics.Process.Start(address)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Does the same as the handler above, using the same address.
    ''' </summary>
    Private Sub Label239_Click(sender As Object, e As EventArgs) Handles Label239.Click
        Dim address = "http://www.videos.example/videolar/3_yeni_kayit.mp4"
        Try
            System.Diagnostics.Process.Start(address)
        Catch ex As Exception
        End Try
    End Sub
End Class
