Imports System.Data.SqlServerCe
Imports System.Management
Imports System.Net.NetworkInformation
Imports System.Data.SqlClient
Imports System.IO.Ports
Partial Public Class Form6
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Records where the title strip was grabbed, as an offset from the form's top-left corner in
    ''' screen coordinates. The MouseMove handler below subtracts this offset again, so the form
    ''' moves without jumping its corner to the cursor.
    ''' </summary>
    Private Sub Baslik_Sag_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sag.MouseDown
        X = MousePosition.X - Me.Location.X
        Y = MousePosition.Y - Me.Location.Y
    End Sub

    Private Sub Baslik_Sag_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sag.MouseMove
        ' Moves the form only while the left button is held. Example: if it was grabbed at offset
        ' (40, 10) and the cursor is now at (500, 300), the form's new location is (460, 290).
        If e.Button() = Windows.Forms.MouseButtons.Left Then
            NewPoint = MousePosition
            NewPoint.X -= X
            NewPoint.Y -= Y
            Me.Location = NewPoint
        End If
    End Sub

    ''' <summary>
    ''' Loads the class table and binds ComboBox1 to its binding source, showing the OgrenciSinif
    ''' column. Always returns 1, and the caller shown ignores the result.
    ''' </summary>
    Function SinifDoldur()
        OgrenciSiniflariTableAdapter1.Fill(Me.Database2DataSet.OgrenciSiniflari)

        ComboBox1.DataSource = OgrenciSiniflariBindingSource
        ComboBox1.DisplayMember = "OgrenciSinif"

        Return 1
    End Function

    ''' <summary>
    ''' Rebuilds the two subject checklists from the Branslar data. Both grids are emptied first so
    ''' repeated calls don't duplicate rows, then each subject name is added unchecked to both.
    ''' </summary>
    Function BransDoldur()
        BranslarTableAdapter1.Fill(Me.Database2DataSet.Branslar)
        DataGridView3.Rows.Clear()
        DataGridView4.Rows.Clear()

        If BranslarDataGridView.Rows.Count > 0 Then
            ' Copies every row: the grid adds no empty new row (under Mono a bound grid's last
            ' row would pass for one). Trim strips leading and trailing spaces from each name.
            For i = 0 To BranslarDataGridView.Rows.Count - 1
                DataGridView3.Rows.Add(False, Trim(BranslarDataGridView.Rows(i).Cells(0).Value))
                DataGridView4.Rows.Add(False, Trim(BranslarDataGridView.Rows(i).Cells(0).Value))
            Next
        End If

        Return 1
    End Function

    ''' <summary>
    ''' Puts the hour and day labels into arrays so the grid handlers can reach them by row and
    ''' column index. Must run before SaatleriDoldur or the MouseMove and MouseLeave handlers, all
    ''' of which index these arrays.
    ''' </summary>
    Function LabelleriArrayYap()
        HficiLabel(0) = Label16
        HficiLabel(1) = Label17
        HficiLabel(2) = Label18
        HficiLabel(3) = Label19
        HficiLabel(4) = Label20
        HficiLabel(5) = Label21
        HficiLabel(6) = Label22
        HficiLabel(7) = Label23
        HficiLabel(8) = Label24
        HficiLabel(9) = Label25
        HficiLabel(10) = Label26
        HficiLabel(11) = Label27
        HficiLabel(12) = Label28
        HficiLabel(13) = Label29
        HficiLabel(14) = Label30
        HficiLabel(15) = Label31
        HficiLabel(16) = Label32
        HficiLabel(17) = Label33
        HficiLabel(18) = Label34
        HficiLabel(19) = Label35

        ' HfsonuLabel is filled in reverse label order, so index 0 is Label55 and index 19 is
        ' Label36; the array index, not the label number, matches the grid row.
        HfsonuLabel(0) = Label55
        HfsonuLabel(1) = Label54
        HfsonuLabel(2) = Label53
        HfsonuLabel(3) = Label52
        HfsonuLabel(4) = Label51
        HfsonuLabel(5) = Label50
        HfsonuLabel(6) = Label49
        HfsonuLabel(7) = Label48
        HfsonuLabel(8) = Label47
        HfsonuLabel(9) = Label46
        HfsonuLabel(10) = Label45
        HfsonuLabel(11) = Label44
        HfsonuLabel(12) = Label43
        HfsonuLabel(13) = Label42
        HfsonuLabel(14) = Label41
        HfsonuLabel(15) = Label40
        HfsonuLabel(16) = Label39
        HfsonuLabel(17) = Label38
        HfsonuLabel(18) = Label37
        HfsonuLabel(19) = Label36


        ' The Gunlabel index equals the DataGridView1 column index, with one label for each day
        ' column from 0 to 6.
        Gunlabel(0) = Label9
        Gunlabel(1) = Label10
        Gunlabel(2) = Label11
        Gunlabel(3) = Label12
        Gunlabel(4) = Label13
        Gunlabel(5) = Label14
        Gunlabel(6) = Label15

        ' Resets the last highlighted row and column to 0, so the first MouseMove restores a label
        ' that exists in the arrays.
        OncekiSat = 0
        OncekiSut = 0

        Return 1
    End Function

    ''' <summary>
    ''' Same mapping as LabelleriArrayYap, but for the labels around DataGridView2. It has its own
    ''' previous-position fields, so the two grids track hover separately.
    ''' </summary>
    Function LabelleriArrayYapOgr()
        HficiLabelOgr(0) = Label203
        HficiLabelOgr(1) = Label202
        HficiLabelOgr(2) = Label201
        HficiLabelOgr(3) = Label200
        HficiLabelOgr(4) = Label199
        HficiLabelOgr(5) = Label198
        HficiLabelOgr(6) = Label197
        HficiLabelOgr(7) = Label196
        HficiLabelOgr(8) = Label195
        HficiLabelOgr(9) = Label194
        HficiLabelOgr(10) = Label193
        HficiLabelOgr(11) = Label192
        HficiLabelOgr(12) = Label191
        HficiLabelOgr(13) = Label190
        HficiLabelOgr(14) = Label189
        HficiLabelOgr(15) = Label188
        HficiLabelOgr(16) = Label187
        HficiLabelOgr(17) = Label186
        HficiLabelOgr(18) = Label185
        HficiLabelOgr(19) = Label184


        HfsonuLabelOgr(0) = Label182
        HfsonuLabelOgr(1) = Label181
        HfsonuLabelOgr(2) = Label180
        HfsonuLabelOgr(3) = Label179
        HfsonuLabelOgr(4) = Label178
        HfsonuLabelOgr(5) = Label177
        HfsonuLabelOgr(6) = Label176
        HfsonuLabelOgr(7) = Label175
        HfsonuLabelOgr(8) = Label174
        HfsonuLabelOgr(9) = Label173
        HfsonuLabelOgr(10) = Label172
        HfsonuLabelOgr(11) = Label171
        HfsonuLabelOgr(12) = Label170
        HfsonuLabelOgr(13) = Label169
        HfsonuLabelOgr(14) = Label168
        HfsonuLabelOgr(15) = Label167
        HfsonuLabelOgr(16) = Label166
        HfsonuLabelOgr(17) = Label165
        HfsonuLabelOgr(18) = Label164
        HfsonuLabelOgr(19) = Label163

        GunlabelOgr(0) = Label161
        GunlabelOgr(1) = Label160
        GunlabelOgr(2) = Label159
        GunlabelOgr(3) = Label158
        GunlabelOgr(4) = Label157
        GunlabelOgr(5) = Label156
        GunlabelOgr(6) = Label155

        OncekiSatOgr = 0
        OncekiSutOgr = 0

        Return 1
    End Function

    ''' <summary>
    ''' Builds the blank weekly grid. Cell (0,0) of SaatlerDataGridView holds the number of hours;
    ''' in columns 1 to n, row 0 holds the text for HficiLabel and row 1 the text for HfsonuLabel.
    ''' The count can be at most 20, the size of the label arrays.
    ''' </summary>
    Function SaatleriDoldur()
        Dim toplamiter As Integer = CInt(SaatlerDataGridView.Rows(0).Cells(0).Value)

        DataGridView1.Rows.Clear()
        ' Adds one row per hour; the grid keeps no empty new row (Mono drops the values written
        ' into one). With 8 hours, rows 0 to 7 are added and written.
        DataGridView1.Rows.Add(toplamiter)

        For j = 1 To SaatlerDataGridView.Rows(0).Cells(0).Value
            HficiLabel(j - 1).Text = SaatlerDataGridView.Rows(0).Cells(j).Value
            HfsonuLabel(j - 1).Text = SaatlerDataGridView.Rows(1).Cells(j).Value
            ' Every cell starts as free, with the Bos20 image and the tooltip "Bos". The tooltip
            ' text is the state the CellClick handler reads, so the image and the tooltip must
            ' always be changed together.
            DataGridView1.Rows.Item(j - 1).Cells(0).Value = My.Resources.Bos20
            DataGridView1.Rows.Item(j - 1).Cells(1).Value = My.Resources.Bos20
            DataGridView1.Rows.Item(j - 1).Cells(2).Value = My.Resources.Bos20
            DataGridView1.Rows.Item(j - 1).Cells(3).Value = My.Resources.Bos20
            DataGridView1.Rows.Item(j - 1).Cells(4).Value = My.Resources.Bos20
            DataGridView1.Rows.Item(j - 1).Cells(5).Value = My.Resources.Bos20
            DataGridView1.Rows.Item(j - 1).Cells(6).Value = My.Resources.Bos20
            DataGridView1.Rows.Item(j - 1).Cells(0).ToolTipText = "Bos"
            DataGridView1.Rows.Item(j - 1).Cells(1).ToolTipText = "Bos"
            DataGridView1.Rows.Item(j - 1).Cells(2).ToolTipText = "Bos"
            DataGridView1.Rows.Item(j - 1).Cells(3).ToolTipText = "Bos"
            DataGridView1.Rows.Item(j - 1).Cells(4).ToolTipText = "Bos"
            DataGridView1.Rows.Item(j - 1).Cells(5).ToolTipText = "Bos"
            DataGridView1.Rows.Item(j - 1).Cells(6).ToolTipText = "Bos"

        Next

        Return 1
    End Function

    ''' <summary>
    ''' Mirror of SaatleriDoldur for DataGridView2 and the Ogr label arrays, reading the same
    ''' SaatlerDataGridView values.
    ''' </summary>
    Function SaatleriDoldurOgr()
        Dim toplamiter As Integer = CInt(SaatlerDataGridView.Rows(0).Cells(0).Value)

        DataGridView2.Rows.Clear()
        DataGridView2.Rows.Add(toplamiter)

        For j = 1 To SaatlerDataGridView.Rows(0).Cells(0).Value
            HficiLabelOgr(j - 1).Text = SaatlerDataGridView.Rows(0).Cells(j).Value
            HfsonuLabelOgr(j - 1).Text = SaatlerDataGridView.Rows(1).Cells(j).Value
            DataGridView2.Rows.Item(j - 1).Cells(0).Value = My.Resources.Bos20
            DataGridView2.Rows.Item(j - 1).Cells(1).Value = My.Resources.Bos20
            DataGridView2.Rows.Item(j - 1).Cells(2).Value = My.Resources.Bos20
            DataGridView2.Rows.Item(j - 1).Cells(3).Value = My.Resources.Bos20
            DataGridView2.Rows.Item(j - 1).Cells(4).Value = My.Resources.Bos20
            DataGridView2.Rows.Item(j - 1).Cells(5).Value = My.Resources.Bos20
            DataGridView2.Rows.Item(j - 1).Cells(6).Value = My.Resources.Bos20
            DataGridView2.Rows.Item(j - 1).Cells(0).ToolTipText = "Bos"
            DataGridView2.Rows.Item(j - 1).Cells(1).ToolTipText = "Bos"
            DataGridView2.Rows.Item(j - 1).Cells(2).ToolTipText = "Bos"
            DataGridView2.Rows.Item(j - 1).Cells(3).ToolTipText = "Bos"
            DataGridView2.Rows.Item(j - 1).Cells(4).ToolTipText = "Bos"
            DataGridView2.Rows.Item(j - 1).Cells(5).ToolTipText = "Bos"
            DataGridView2.Rows.Item(j - 1).Cells(6).ToolTipText = "Bos"

        Next

        Return 1
    End Function

    ''' <summary>
    ''' Removes TabPage1, 2, 4, 5 and 6 from Form7, leaving TabPage3, then writes the caller text
    ''' into NerdenGeldin. Form7 is opened modally, so this handler waits until the dialog closes.
    ''' </summary>
    Private Sub Label1_Click(sender As System.Object, e As System.EventArgs) Handles Label1.Click
        Form7.TabControl1.Controls.Remove(Form7.TabPage1)
        Form7.TabControl1.Controls.Remove(Form7.TabPage2)
        Form7.TabControl1.Controls.Remove(Form7.TabPage4)
        Form7.TabControl1.Controls.Remove(Form7.TabPage5)
        Form7.TabControl1.Controls.Remove(Form7.TabPage6)
        Form7.NerdenGeldin.Text = "Ogrenci Kayit"
        Form7.ShowDialog()
    End Sub

    Private Sub DataGridView1_CellClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        ' Toggles the current cell between free and busy, using its tooltip text as the state. A
        ' cell whose tooltip is neither "Bos" nor "Dolu" is left unchanged.
        If DataGridView1.CurrentCell.ToolTipText = "Bos" Then
            DataGridView1.CurrentCell.ToolTipText = "Dolu"
            DataGridView1.CurrentCell.Value = My.Resources.Dolu20
        ElseIf DataGridView1.CurrentCell.ToolTipText = "Dolu" Then
            DataGridView1.CurrentCell.ToolTipText = "Bos"
            DataGridView1.CurrentCell.Value = My.Resources.Bos20
        End If
    End Sub

    ''' <summary>
    ''' Same free/busy toggle for DataGridView2.
    ''' </summary>
    Private Sub DataGridView2_CellClick(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView2.CellClick
        If DataGridView2.CurrentCell.ToolTipText = "Bos" Then
            DataGridView2.CurrentCell.ToolTipText = "Dolu"
            DataGridView2.CurrentCell.Value = My.Resources.Dolu20
        ElseIf DataGridView2.CurrentCell.ToolTipText = "Dolu" Then
            DataGridView2.CurrentCell.ToolTipText = "Bos"
            DataGridView2.CurrentCell.Value = My.Resources.Bos20
        End If
    End Sub

    ''' <summary>
    ''' Toggles the check in column 0 by hand and, while it is checked, colours the row with
    ''' SecAnaRenk and SecAltRenk. Setting Color.Empty drops the cell's own colour so the grid's
    ''' default style shows again. Empty grids are ignored.
    ''' </summary>
    Private Sub DataGridView3_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView3.CellContentClick
        If e.RowIndex < 0 Then Exit Sub
        If DataGridView3.Rows.Count = 0 Then Exit Sub

        If DataGridView3.CurrentRow.Cells(0).Value = False Then
            DataGridView3.CurrentRow.Cells(0).Value = True
            DataGridView3.CurrentRow.Cells(0).Style.BackColor = SecAnaRenk
            DataGridView3.CurrentRow.Cells(1).Style.BackColor = SecAltRenk
        Else
            DataGridView3.CurrentRow.Cells(0).Value = False
            DataGridView3.CurrentRow.Cells(0).Style.BackColor = Color.Empty
            DataGridView3.CurrentRow.Cells(1).Style.BackColor = Color.Empty
        End If
        ' Drops the selection highlight so only the check colours show which subjects are chosen.
        DataGridView3.CurrentCell.Selected = False
    End Sub

    ''' <summary>
    ''' Same checklist toggle for DataGridView4.
    ''' </summary>
    Private Sub DataGridView4_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView4.CellContentClick
        If e.RowIndex < 0 Then Exit Sub
        If DataGridView4.Rows.Count = 0 Then Exit Sub

        If DataGridView4.CurrentRow.Cells(0).Value = False Then
            DataGridView4.CurrentRow.Cells(0).Value = True
            DataGridView4.CurrentRow.Cells(0).Style.BackColor = SecAnaRenk
            DataGridView4.CurrentRow.Cells(1).Style.BackColor = SecAltRenk
        Else
            DataGridView4.CurrentRow.Cells(0).Value = False
            DataGridView4.CurrentRow.Cells(0).Style.BackColor = Color.Empty
            DataGridView4.CurrentRow.Cells(1).Style.BackColor = Color.Empty
        End If
        DataGridView4.CurrentCell.Selected = False
    End Sub

    ''' <summary>
    ''' Clearing the selection on every change keeps any row from showing as selected, so the check
    ''' colours stay visible.
    ''' </summary>
    Private Sub DataGridView3_SelectionChanged(sender As System.Object, e As System.EventArgs) Handles DataGridView3.SelectionChanged
        DataGridView3.ClearSelection()
    End Sub

    Private Sub DataGridView4_SelectionChanged(sender As System.Object, e As System.EventArgs) Handles DataGridView4.SelectionChanged
        DataGridView4.ClearSelection()
    End Sub

    ''' <summary>
    ''' Highlights in maroon the hour label and the day label for the cell under the cursor, after
    ''' first restoring the previously highlighted pair to black on white.
    ''' </summary>
    Private Sub DataGridView1_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles DataGridView1.MouseMove
        ' PointToScreen of Location gives the grid's screen origin shifted by Left and Top; adding
        ' Left and Top back leaves X and Y as the cursor position in the grid's own coordinates,
        ' which HitTest expects. These locals shadow the form's drag offsets X and Y, which stay
        ' unchanged.
        Dim P As Point = DataGridView1.PointToScreen(DataGridView1.Location)
        Dim X As Integer = MousePosition.X - P.X + DataGridView1.Left
        Dim Y As Integer = MousePosition.Y - P.Y + DataGridView1.Top
        Dim hti As DataGridView.HitTestInfo = DataGridView1.HitTest(X, Y)
        Dim Row As Integer = hti.RowIndex
        Dim Col As Integer = hti.ColumnIndex
        ' Headers and empty space give -1, so the current highlight stays as it is.
        If Row < 0 Then Exit Sub
        If Col < 0 Then Exit Sub

        ' Columns 0 to 4 are labelled by HficiLabel and columns 5 and 6 by HfsonuLabel, so the
        ' restore must use the same array the earlier highlight used. Example: leaving row 3,
        ' column 6 whitens HfsonuLabel(3) and Gunlabel(6).
        If OncekiSut < 5 Then
            HficiLabel(OncekiSat).BackColor = Color.White
            HficiLabel(OncekiSat).ForeColor = Color.Black
        End If

        If OncekiSut > 4 Then
            HfsonuLabel(OncekiSat).BackColor = Color.White
            HfsonuLabel(OncekiSat).ForeColor = Color.Black
        End If

        Gunlabel(OncekiSut).BackColor = Color.White
        Gunlabel(OncekiSut).ForeColor = Color.Black

        If Col < 5 Then
            HficiLabel(Row).BackColor = Color.Maroon
            HficiLabel(Row).ForeColor = Color.White
        End If
        If Col > 4 Then
            HfsonuLabel(Row).BackColor = Color.Maroon
            HfsonuLabel(Row).ForeColor = Color.White
        End If
        Gunlabel(Col).BackColor = Color.Maroon
        Gunlabel(Col).ForeColor = Color.White

        ' Saved so that the next move or MouseLeave knows which labels to restore.
        OncekiSat = Row
        OncekiSut = Col


    End Sub

    ''' <summary>
    ''' Same hover highlight for DataGridView2, tracked through OncekiSatOgr and OncekiSutOgr.
    ''' </summary>
    Private Sub DataGridView2_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles DataGridView2.MouseMove
        Dim P As Point = DataGridView2.PointToScreen(DataGridView2.Location)
        Dim X As Integer = MousePosition.X - P.X + DataGridView2.Left
        Dim Y As Integer = MousePosition.Y - P.Y + DataGridView2.Top
        Dim hti As DataGridView.HitTestInfo = DataGridView2.HitTest(X, Y)
        Dim Row As Integer = hti.RowIndex
        Dim Col As Integer = hti.ColumnIndex
        If Row < 0 Then Exit Sub
        If Col < 0 Then Exit Sub

        If OncekiSutOgr < 5 Then
            HficiLabelOgr(OncekiSatOgr).BackColor = Color.White
            HficiLabelOgr(OncekiSatOgr).ForeColor = Color.Black
        End If

        If OncekiSutOgr > 4 Then
            HfsonuLabelOgr(OncekiSatOgr).BackColor = Color.White
            HfsonuLabelOgr(OncekiSatOgr).ForeColor = Color.Black
        End If

        GunlabelOgr(OncekiSutOgr).BackColor = Color.White
        GunlabelOgr(OncekiSutOgr).ForeColor = Color.Black

        If Col < 5 Then
            HficiLabelOgr(Row).BackColor = Color.Maroon
            HficiLabelOgr(Row).ForeColor = Color.White
        End If
        If Col > 4 Then
            HfsonuLabelOgr(Row).BackColor = Color.Maroon
            HfsonuLabelOgr(Row).ForeColor = Color.White
        End If
        GunlabelOgr(Col).BackColor = Color.Maroon
        GunlabelOgr(Col).ForeColor = Color.White

        OncekiSatOgr = Row
        OncekiSutOgr = Col

    End Sub

    ''' <summary>
    ''' Restores the last highlighted labels when the cursor leaves the grid. The saved position is
    ''' kept, so the next MouseMove restores the same labels again, which has no visible effect.
    ''' </summary>
    Private Sub DataGridView1_MouseLeave(sender As Object, e As System.EventArgs) Handles DataGridView1.MouseLeave
        If OncekiSut < 5 Then
            HficiLabel(OncekiSat).BackColor = Color.White
            HficiLabel(OncekiSat).ForeColor = Color.Black
        End If

        If OncekiSut > 4 Then
            HfsonuLabel(OncekiSat).BackColor = Color.White
            HfsonuLabel(OncekiSat).ForeColor = Color.Black
        End If
        Gunlabel(OncekiSut).BackColor = Color.White
        Gunlabel(OncekiSut).ForeColor = Color.Black
    End Sub

    ''' <summary>
    ''' Same restore for DataGridView2.
    ''' </summary>
    Private Sub DataGridView2_MouseLeave(sender As Object, e As System.EventArgs) Handles DataGridView2.MouseLeave
        If OncekiSutOgr < 5 Then
            HficiLabelOgr(OncekiSatOgr).BackColor = Color.White
            HficiLabelOgr(OncekiSatOgr).ForeColor = Color.Black
        End If

        If OncekiSutOgr > 4 Then
            HfsonuLabelOgr(OncekiSatOgr).BackColor = Color.White
            HfsonuLabelOgr(OncekiSatOgr).ForeColor = Color.Black
        End If
        GunlabelOgr(OncekiSutOgr).BackColor = Color.White
        GunlabelOgr(OncekiSutOgr).ForeColor = Color.Black
    End Sub

    ''' <summary>
    ''' Like Label1_Click, but removes TabPage1, 3, 4, 5 and 6, leaving TabPage2, and writes
    ''' "Ogretmen Kayit" into NerdenGeldin.
    ''' </summary>
    Private Sub Label6_Click(sender As System.Object, e As System.EventArgs) Handles Label6.Click
        Form7.TabControl1.Controls.Remove(Form7.TabPage1)
        Form7.TabControl1.Controls.Remove(Form7.TabPage3)
        Form7.TabControl1.Controls.Remove(Form7.TabPage4)
        Form7.TabControl1.Controls.Remove(Form7.TabPage5)
        Form7.TabControl1.Controls.Remove(Form7.TabPage6)
        Form7.NerdenGeldin.Text = "Ogretmen Kayit"
        Form7.ShowDialog()
    End Sub

    ''' <summary>
    ''' Runs every time the tab gets focus, so the hour table, class list and grid are reloaded and
    ''' the input fields are reset each time. The Saatler table is filled before SaatleriDoldurOgr
    ''' reads the hour count from SaatlerDataGridView.
    ''' </summary>
    Private Sub TabPage1_Enter(sender As System.Object, e As System.EventArgs) Handles TabPage1.Enter
        SaatlerTableAdapter1.Fill(Me.Database3DataSet.Saatler)
        SinifDoldur()
        SaatleriDoldurOgr()
        Dim toplamiter As Integer = CInt(SaatlerDataGridView.Rows(0).Cells(0).Value)
        ' Shrinks the grid by 22 pixels for each hour below 20; with 8 hours the height is 443 -
        ' 12 * 22 = 179.
        DataGridView2.Height = 443 - (20 - toplamiter) * 22
        ' Only the labels for existing hours are made visible; labels past the count are hidden.
        For Sat = 0 To HficiLabelOgr.Length - 1
            HficiLabelOgr(Sat).Visible = Sat < toplamiter
            HfsonuLabelOgr(Sat).Visible = Sat < toplamiter
        Next
        RadioButton2.Checked = True
        TextBox1.Text = ""
        TextBox2.Text = ""
        TextBox3.Text = ""
        TextBox21.Text = ""
        ' Puts the cursor in TextBox1, ready for the next entry.
        TextBox1.Select()
    End Sub

End Class
