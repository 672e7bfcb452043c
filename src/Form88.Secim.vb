Partial Public Class Form88
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Number of ticked rows in MuhOgrenciDetayDataGridView; the handlers keep it equal to the
    ''' number shown in Label13.
    ''' </summary>
    Public SecilenMiktar As Integer
    ''' <summary>
    ''' Lowered to False while the code itself sets CheckBox7.Checked, then raised again, so code
    ''' handling that box can tell a sync from a user click.
    ''' </summary>
    Public IslemYap As Boolean
    ''' <summary>
    ''' Number of ticked rows in DataGridView1, kept equal to the number in Label14.
    ''' </summary>
    Public SecilenMiktar2 As Integer
    ''' <summary>
    ''' Same role as IslemYap for CheckBox1. As a Boolean it starts False, so
    ''' CheckBox1_CheckedChanged does nothing until a DataGridView1 cell click has raised it.
    ''' </summary>
    Public IslemYap2 As Boolean
    ''' <summary>
    ''' Back colour for column 0 of a ticked row; SecAltRenk colours the row's remaining columns.
    ''' </summary>
    Dim SecAnaRenk As Color = Color.FromArgb(28, 113, 170)
    Dim SecAltRenk As Color = Color.FromArgb(140, 198, 236)

    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents MuhOgrenciDetayDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents CheckBox7 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox

    ''' <summary>
    ''' Toggles the tick in column 0 of the current row. Because e.ColumnIndex is not checked, a
    ''' content click in any column toggles it. The row is recoloured, Label13 and SecilenMiktar
    ''' move by one, and CheckBox7 is synced.
    ''' </summary>
    Private Sub MuhOgrenciDetayDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles MuhOgrenciDetayDataGridView.CellContentClick
        If e.RowIndex < 0 Then Exit Sub
        DataGridView2.Rows.Clear()
        ' Column 0 holds the tick. An unset value does not equal True, so such a row is ticked on
        ' its first click.
        If MuhOgrenciDetayDataGridView.CurrentRow.Cells(0).Value = True Then
            MuhOgrenciDetayDataGridView.CurrentRow.Cells(0).Value = False
            MuhOgrenciDetayDataGridView.CurrentRow.Cells(0).Style.BackColor = Color.Empty
            MuhOgrenciDetayDataGridView.CurrentRow.Cells(1).Style.BackColor = Color.Empty
            MuhOgrenciDetayDataGridView.CurrentRow.Cells(2).Style.BackColor = Color.Empty
            MuhOgrenciDetayDataGridView.CurrentRow.Cells(3).Style.BackColor = Color.Empty
            MuhOgrenciDetayDataGridView.CurrentRow.Cells(4).Style.BackColor = Color.Empty
            MuhOgrenciDetayDataGridView.CurrentRow.Cells(5).Style.BackColor = Color.Empty
            MuhOgrenciDetayDataGridView.CurrentRow.Cells(6).Style.BackColor = Color.Empty
            MuhOgrenciDetayDataGridView.CurrentRow.Cells(7).Style.BackColor = Color.Empty
            ' Label13's text is converted to a number, decremented and written back, so it must
            ' always hold a number; for example, "3" becomes "2".
            Label13.Text -= 1
            SecilenMiktar = SecilenMiktar - 1

        Else
            ' Ticking colours column 0 differently from columns 1 to 7 so the tick cell stands
            ' out.
            MuhOgrenciDetayDataGridView.CurrentRow.Cells(0).Value = True
            MuhOgrenciDetayDataGridView.CurrentRow.Cells(0).Style.BackColor = SecAnaRenk
            MuhOgrenciDetayDataGridView.CurrentRow.Cells(1).Style.BackColor = SecAltRenk
            MuhOgrenciDetayDataGridView.CurrentRow.Cells(2).Style.BackColor = SecAltRenk
            MuhOgrenciDetayDataGridView.CurrentRow.Cells(3).Style.BackColor = SecAltRenk
            MuhOgrenciDetayDataGridView.CurrentRow.Cells(4).Style.BackColor = SecAltRenk
            MuhOgrenciDetayDataGridView.CurrentRow.Cells(5).Style.BackColor = SecAltRenk
            MuhOgrenciDetayDataGridView.CurrentRow.Cells(6).Style.BackColor = SecAltRenk
            MuhOgrenciDetayDataGridView.CurrentRow.Cells(7).Style.BackColor = SecAltRenk
            Label13.Text += 1
            SecilenMiktar = SecilenMiktar + 1
        End If
        ' Together with the SelectionChanged handler, this keeps the selection highlight from
        ' covering the tick colours.
        MuhOgrenciDetayDataGridView.CurrentCell.Selected = False
        ' CheckBox7 ends up checked only when every row is ticked. With 5 rows and 4 ticked,
        ' ticking the fifth makes 5 = 5 and checks the box; unticking any row clears it.
        If MuhOgrenciDetayDataGridView.Rows.Count = SecilenMiktar Then
            IslemYap = False
            CheckBox7.Checked = True
            IslemYap = True
        Else
            IslemYap = False
            CheckBox7.Checked = False
            IslemYap = True
        End If
    End Sub
    ''' <summary>
    ''' Ticks every row whose date in column 5 falls on today's month and day and unticks all the
    ''' others. SecilenMiktar is recounted from zero instead of being adjusted, so any earlier count
    ''' is replaced.
    ''' </summary>
    Private Sub Label33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        DataGridView2.Rows.Clear()
        Dim SecilenAy, SecilenGun, Sayi, i As Integer
        ' An empty grid returns at once, so no message is shown and the count is left as it was.
        Sayi = MuhOgrenciDetayDataGridView.Rows.Count
        If Sayi = 0 Then
            Exit Sub
        End If
        ' Only the month and day are compared, so the year of birth is ignored. A row dated 29
        ' February matches only on 29 February.
        SecilenAy = Today.Month
        SecilenGun = Today.Day
        SecilenMiktar = 0
        For i = 0 To Sayi - 1
            ' Column 5 is converted to Date implicitly. For example, on 14 March a row dated
            ' 2005-03-14 is ticked, and one dated 2005-03-15 is cleared.
            Dim myDate As Date = MuhOgrenciDetayDataGridView.Rows.Item(i).Cells(5).Value
            If myDate.Month = SecilenAy And myDate.Day = SecilenGun Then
                MuhOgrenciDetayDataGridView.Rows.Item(i).Cells(0).Value = True
                MuhOgrenciDetayDataGridView.Rows.Item(i).Cells(0).Style.BackColor = SecAnaRenk
                MuhOgrenciDetayDataGridView.Rows.Item(i).Cells(1).Style.BackColor = SecAltRenk
                MuhOgrenciDetayDataGridView.Rows.Item(i).Cells(2).Style.BackColor = SecAltRenk
                MuhOgrenciDetayDataGridView.Rows.Item(i).Cells(3).Style.BackColor = SecAltRenk
                MuhOgrenciDetayDataGridView.Rows.Item(i).Cells(4).Style.BackColor = SecAltRenk
                MuhOgrenciDetayDataGridView.Rows.Item(i).Cells(5).Style.BackColor = SecAltRenk
                MuhOgrenciDetayDataGridView.Rows.Item(i).Cells(6).Style.BackColor = SecAltRenk
                MuhOgrenciDetayDataGridView.Rows.Item(i).Cells(7).Style.BackColor = SecAltRenk
                SecilenMiktar = SecilenMiktar + 1
            Else
                MuhOgrenciDetayDataGridView.Rows.Item(i).Cells(0).Value = False
                MuhOgrenciDetayDataGridView.Rows.Item(i).Cells(0).Style.BackColor = Color.Empty
                MuhOgrenciDetayDataGridView.Rows.Item(i).Cells(1).Style.BackColor = Color.Empty
                MuhOgrenciDetayDataGridView.Rows.Item(i).Cells(2).Style.BackColor = Color.Empty
                MuhOgrenciDetayDataGridView.Rows.Item(i).Cells(3).Style.BackColor = Color.Empty
                MuhOgrenciDetayDataGridView.Rows.Item(i).Cells(4).Style.BackColor = Color.Empty
                MuhOgrenciDetayDataGridView.Rows.Item(i).Cells(5).Style.BackColor = Color.Empty
                MuhOgrenciDetayDataGridView.Rows.Item(i).Cells(6).Style.BackColor = Color.Empty
                MuhOgrenciDetayDataGridView.Rows.Item(i).Cells(7).Style.BackColor = Color.Empty
            End If
        Next
        ' The label is rebuilt from the fresh count rather than by adding or subtracting as the
        ' click handler does.
        Label13.Text = SecilenMiktar
        MuhOgrenciDetayDataGridView.CurrentCell.Selected = False
        If MuhOgrenciDetayDataGridView.Rows.Count = SecilenMiktar Then
            IslemYap = False
            CheckBox7.Checked = True
            IslemYap = True
        Else
            IslemYap = False
            CheckBox7.Checked = False
            IslemYap = True
        End If
        ' The message appears only after a full pass over a non-empty grid that matched nobody;
        ' every row is then unticked.
        If SecilenMiktar = 0 Then
            MsgBox("          Bugun Dogan Hicbir Ogrenci Bulunamadi.", Title:="Bugun Dogan Ogrenci Yok")
        End If
    End Sub

    ''' <summary>
    ''' Clearing the selection on every change means no row ever stays highlighted, so only the tick
    ''' colours show.
    ''' </summary>
    Private Sub MuhOgrenciDetayDataGridView_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MuhOgrenciDetayDataGridView.SelectionChanged
        MuhOgrenciDetayDataGridView.ClearSelection()
    End Sub

    ''' <summary>
    ''' Ticks or unticks every row of DataGridView1, which colours columns 0 to 5, to match
    ''' CheckBox1. The count is then set to Rows.Count or to 0.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        DataGridView2.Rows.Clear()
        Dim i As Integer
        ' With no rows the count and label are left untouched.
        If DataGridView1.Rows.Count = 0 Then Exit Sub
        ' Runs only for user changes. When DataGridView1_CellContentClick syncs the box, IslemYap2
        ' is False, so the rows it just set are not overwritten.
        If IslemYap2 = True Then
            If CheckBox1.Checked = True Then
                For i = 0 To DataGridView1.Rows.Count - 1
                    DataGridView1.Rows.Item(i).Cells(0).Value = True
                    DataGridView1.Rows.Item(i).Cells(0).Style.BackColor = SecAnaRenk
                    DataGridView1.Rows.Item(i).Cells(1).Style.BackColor = SecAltRenk
                    DataGridView1.Rows.Item(i).Cells(2).Style.BackColor = SecAltRenk
                    DataGridView1.Rows.Item(i).Cells(3).Style.BackColor = SecAltRenk
                    DataGridView1.Rows.Item(i).Cells(4).Style.BackColor = SecAltRenk
                    DataGridView1.Rows.Item(i).Cells(5).Style.BackColor = SecAltRenk
                Next
                ' Every row is now ticked, so the count is the row count and need not be
                ' accumulated.
                SecilenMiktar2 = DataGridView1.Rows.Count
                Label14.Text = SecilenMiktar2

            Else

                For i = 0 To DataGridView1.Rows.Count - 1
                    DataGridView1.Rows.Item(i).Cells(0).Value = False
                    DataGridView1.Rows.Item(i).Cells(0).Style.BackColor = Color.Empty
                    DataGridView1.Rows.Item(i).Cells(1).Style.BackColor = Color.Empty
                    DataGridView1.Rows.Item(i).Cells(2).Style.BackColor = Color.Empty
                    DataGridView1.Rows.Item(i).Cells(3).Style.BackColor = Color.Empty
                    DataGridView1.Rows.Item(i).Cells(4).Style.BackColor = Color.Empty
                    DataGridView1.Rows.Item(i).Cells(5).Style.BackColor = Color.Empty
                Next

                SecilenMiktar2 = 0
                Label14.Text = "0"

            End If
        End If
    End Sub
    ''' <summary>
    ''' Same toggle as MuhOgrenciDetayDataGridView_CellContentClick, but over columns 0 to 5, with
    ''' Label14, SecilenMiktar2 and CheckBox1.
    ''' </summary>
    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
        If e.RowIndex < 0 Then Exit Sub
        DataGridView2.Rows.Clear()
        If DataGridView1.CurrentRow.Cells(0).Value = True Then
            DataGridView1.CurrentRow.Cells(0).Value = False
            DataGridView1.CurrentRow.Cells(0).Style.BackColor = Color.Empty
            DataGridView1.CurrentRow.Cells(1).Style.BackColor = Color.Empty
            DataGridView1.CurrentRow.Cells(2).Style.BackColor = Color.Empty
            DataGridView1.CurrentRow.Cells(3).Style.BackColor = Color.Empty
            DataGridView1.CurrentRow.Cells(4).Style.BackColor = Color.Empty
            DataGridView1.CurrentRow.Cells(5).Style.BackColor = Color.Empty
            ' Relies on Label14 holding a number, as Label13 does.
            Label14.Text -= 1
            SecilenMiktar2 = SecilenMiktar2 - 1

        Else
            DataGridView1.CurrentRow.Cells(0).Value = True
            DataGridView1.CurrentRow.Cells(0).Style.BackColor = SecAnaRenk
            DataGridView1.CurrentRow.Cells(1).Style.BackColor = SecAltRenk
            DataGridView1.CurrentRow.Cells(2).Style.BackColor = SecAltRenk
            DataGridView1.CurrentRow.Cells(3).Style.BackColor = SecAltRenk
            DataGridView1.CurrentRow.Cells(4).Style.BackColor = SecAltRenk
            DataGridView1.CurrentRow.Cells(5).Style.BackColor = SecAltRenk
            Label14.Text += 1
            SecilenMiktar2 = SecilenMiktar2 + 1
        End If
        DataGridView1.CurrentCell.Selected = False
        ' Checking CheckBox1 here is guarded by IslemYap2, so syncing the box cannot trigger a
        ' bulk tick or untick.
        If DataGridView1.Rows.Count = SecilenMiktar2 Then
            IslemYap2 = False
            CheckBox1.Checked = True
            IslemYap2 = True
        Else
            IslemYap2 = False
            CheckBox1.Checked = False
            IslemYap2 = True
        End If
    End Sub

    Private Sub DataGridView1_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1.SelectionChanged
        DataGridView1.ClearSelection()
    End Sub

End Class
