Partial Public Class Form6
    Inherits System.Windows.Forms.Form

    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView

    ''' <summary>
    ''' Marks every hour of all seven day columns as "Bos". The loop runs to the count held in
    ''' SaatlerDataGridView row 0, column 0. With a count of 0 nothing changes; a count of 8 touches
    ''' grid rows 0 to 7 and reads times from columns 1 to 8.
    ''' </summary>
    Private Sub Label220_Click(sender As System.Object, e As System.EventArgs) Handles Label220.Click
        'Bosalt
        For II = 1 To Me.SaatlerDataGridView.Rows(0).Cells(0).Value
            ' Hour II's start time is column II of row 0 and its end time is column II of row 1,
            ' because column 0 of row 0 holds the count instead.
            HficiLabelOgr(II - 1).Text = Me.SaatlerDataGridView.Rows(0).Cells(II).Value
            HfsonuLabelOgr(II - 1).Text = Me.SaatlerDataGridView.Rows(1).Cells(II).Value
            Me.DataGridView2.Rows(II - 1).Cells(0).Value = My.Resources.Bos20
            ' The tooltip, not the image, is the state that Label222_Click tests when saving.
            Me.DataGridView2.Rows(II - 1).Cells(0).ToolTipText = "Bos"
            Me.DataGridView2.Rows(II - 1).Cells(1).Value = My.Resources.Bos20
            Me.DataGridView2.Rows(II - 1).Cells(1).ToolTipText = "Bos"
            Me.DataGridView2.Rows(II - 1).Cells(2).Value = My.Resources.Bos20
            Me.DataGridView2.Rows(II - 1).Cells(2).ToolTipText = "Bos"
            Me.DataGridView2.Rows(II - 1).Cells(3).Value = My.Resources.Bos20
            Me.DataGridView2.Rows(II - 1).Cells(3).ToolTipText = "Bos"
            Me.DataGridView2.Rows(II - 1).Cells(4).Value = My.Resources.Bos20
            Me.DataGridView2.Rows(II - 1).Cells(4).ToolTipText = "Bos"
            Me.DataGridView2.Rows(II - 1).Cells(5).Value = My.Resources.Bos20
            Me.DataGridView2.Rows(II - 1).Cells(5).ToolTipText = "Bos"
            Me.DataGridView2.Rows(II - 1).Cells(6).Value = My.Resources.Bos20
            Me.DataGridView2.Rows(II - 1).Cells(6).ToolTipText = "Bos"
        Next
    End Sub

    ''' <summary>
    ''' Same as Label220_Click but sets every cell to "Dolu". On save, any tooltip other than "Bos"
    ''' is stored as blocked.
    ''' </summary>
    Private Sub Label221_Click(sender As System.Object, e As System.EventArgs) Handles Label221.Click
        'Doldur
        For II = 1 To Me.SaatlerDataGridView.Rows(0).Cells(0).Value
            HficiLabelOgr(II - 1).Text = Me.SaatlerDataGridView.Rows(0).Cells(II).Value
            HfsonuLabelOgr(II - 1).Text = Me.SaatlerDataGridView.Rows(1).Cells(II).Value
            Me.DataGridView2.Rows(II - 1).Cells(0).Value = My.Resources.Dolu20
            Me.DataGridView2.Rows(II - 1).Cells(0).ToolTipText = "Dolu"
            Me.DataGridView2.Rows(II - 1).Cells(1).Value = My.Resources.Dolu20
            Me.DataGridView2.Rows(II - 1).Cells(1).ToolTipText = "Dolu"
            Me.DataGridView2.Rows(II - 1).Cells(2).Value = My.Resources.Dolu20
            Me.DataGridView2.Rows(II - 1).Cells(2).ToolTipText = "Dolu"
            Me.DataGridView2.Rows(II - 1).Cells(3).Value = My.Resources.Dolu20
            Me.DataGridView2.Rows(II - 1).Cells(3).ToolTipText = "Dolu"
            Me.DataGridView2.Rows(II - 1).Cells(4).Value = My.Resources.Dolu20
            Me.DataGridView2.Rows(II - 1).Cells(4).ToolTipText = "Dolu"
            Me.DataGridView2.Rows(II - 1).Cells(5).Value = My.Resources.Dolu20
            Me.DataGridView2.Rows(II - 1).Cells(5).ToolTipText = "Dolu"
            Me.DataGridView2.Rows(II - 1).Cells(6).Value = My.Resources.Dolu20
            Me.DataGridView2.Rows(II - 1).Cells(6).ToolTipText = "Dolu"
        Next
    End Sub

    Private Sub Label222_Click(sender As System.Object, e As System.EventArgs) Handles Label222.Click

        ' Blank or whitespace-only names are rejected and focus returns to the name box.
        If Len(Trim(TextBox25.Text)) = 0 Then
            MsgBox("          Plan Icin Bir Ad Vermemissiniz. Ileride Bu Plani Bulmak Istediginizde Size Yardimci Olacak Bir Ad Veriniz.", , "Plan Adi Yazilmamis")
            TextBox25.Select()
            Exit Sub
        End If

        ' PlanBul fills the DersKapatmaSinif table for the trimmed name. The check then relies on
        ' DataGridView6 showing those rows, so any match stops the save before anything is
        ' written.
        Me.DersKapatmaSinifTableAdapter.PlanBul(Me.Database2DataSet.DersKapatmaSinif, Trim(TextBox25.Text))
        If DataGridView6.Rows.Count > 0 Then
            MsgBox("          '" & Trim(TextBox25.Text) & "' Adiyla Daha Once Bir Plan kaydetmissiniz. Lutfen Planiniza Baska Bir Ad Veriniz.", , "Plan Adi Daha Once Kaydedilmis")
            TextBox25.Select()
            Exit Sub
        End If

        ' There are 140 slots, one per day and hour: seven day columns with 20 hour slots each,
        ' where slot = row + 20 × column.
        Dim yazy(139) As String

        ' Every slot starts as "k". Hours with no grid row, and every cell not marked "Bos",
        ' therefore stay "k".
        For II = 0 To 139
            yazy(II) = "k"
        Next

        ' Example: grid row 3 in column 2 maps to slot 3 + 40 = 43. The offsets assume no more
        ' than 20 grid rows, so that each day keeps its own block of 20.
        For II = 0 To DataGridView2.Rows.Count - 1
            If Me.DataGridView2.Rows(II).Cells(0).ToolTipText = "Bos" Then
                yazy(II) = "a"
            End If
            If Me.DataGridView2.Rows(II).Cells(1).ToolTipText = "Bos" Then
                yazy(II + 20) = "a"
            End If
            If Me.DataGridView2.Rows(II).Cells(2).ToolTipText = "Bos" Then
                yazy(II + 40) = "a"
            End If
            If Me.DataGridView2.Rows(II).Cells(3).ToolTipText = "Bos" Then
                yazy(II + 60) = "a"
            End If
            If Me.DataGridView2.Rows(II).Cells(4).ToolTipText = "Bos" Then
                yazy(II + 80) = "a"
            End If
            If Me.DataGridView2.Rows(II).Cells(5).ToolTipText = "Bos" Then
                yazy(II + 100) = "a"
            End If
            If Me.DataGridView2.Rows(II).Cells(6).ToolTipText = "Bos" Then
                yazy(II + 120) = "a"
            End If
        Next

        ' The values after the name are passed in slot order, so the stored layout is day-major:
        ' all 20 hours of column 0 come first, then column 1, and so on.
        Me.DersKapatmaSinifTableAdapter.Insert(Trim(TextBox25.Text), yazy(0), yazy(1), yazy(2), yazy(3), yazy(4), yazy(5), yazy(6), yazy(7), yazy(8), yazy(9), yazy(10), yazy(11), yazy(12), yazy(13), yazy(14), yazy(15), yazy(16), yazy(17), yazy(18), yazy(19), yazy(20), yazy(21), yazy(22), yazy(23), yazy(24), yazy(25), yazy(26), yazy(27), yazy(28), yazy(29), yazy(30), yazy(31), yazy(32), yazy(33), yazy(34), yazy(35), yazy(36), yazy(37), yazy(38), yazy(39), yazy(40), yazy(41), yazy(42), yazy(43), yazy(44), yazy(45), yazy(46), yazy(47), yazy(48), yazy(49), yazy(50), yazy(51), yazy(52), yazy(53), yazy(54), yazy(55), yazy(56), yazy(57), yazy(58), yazy(59), yazy(60), yazy(61), yazy(62), yazy(63), yazy(64), yazy(65), yazy(66), yazy(67), yazy(68), yazy(69), yazy(70), yazy(71), yazy(72), yazy(73), yazy(74), yazy(75), yazy(76), yazy(77), yazy(78), yazy(79), yazy(80), yazy(81), yazy(82), yazy(83), yazy(84), yazy(85), yazy(86), yazy(87), yazy(88), yazy(89), yazy(90), yazy(91), yazy(92), yazy(93), yazy(94), yazy(95), yazy(96), yazy(97), yazy(98), yazy(99), yazy(100), yazy(101), yazy(102), yazy(103), yazy(104), yazy(105), yazy(106), yazy(107), yazy(108), yazy(109), yazy(110), yazy(111), yazy(112), yazy(113), yazy(114), yazy(115), yazy(116), yazy(117), yazy(118), yazy(119), yazy(120), yazy(121), yazy(122), yazy(123), yazy(124), yazy(125), yazy(126), yazy(127), yazy(128), yazy(129), yazy(130), yazy(131), yazy(132), yazy(133), yazy(134), yazy(135), yazy(136), yazy(137), yazy(138), yazy(139))
        MsgBox("          Planiniz Programa Basariyla Kaydedildi.", , "Plan Kaydi Basarili")

        ' Hides Panel18 and shrinks it to 1×1 at the top-left corner. This is the same reset that
        ' Label223_Click performs without saving.
        Me.Panel18.Visible = False
        Me.Panel18.Width = 1
        Me.Panel18.Height = 1
        Me.Panel18.Top = 0
        Me.Panel18.Left = 0

    End Sub

    ''' <summary>
    ''' Closes the panel without saving. The entered name and the grid state are left as they are.
    ''' </summary>
    Private Sub Label223_Click(sender As System.Object, e As System.EventArgs) Handles Label223.Click
        Me.Panel18.Visible = False
        Me.Panel18.Width = 1
        Me.Panel18.Height = 1
        Me.Panel18.Top = 0
        Me.Panel18.Left = 0
    End Sub
End Class
