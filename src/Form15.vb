Imports System.Drawing.Printing
''' <summary>
''' Renders the rows of Form12's DataGridView1 as a paged table inside PrintPreviewControl1 and
''' sends the same pages to the printer. PrintDocument1_PrintPage draws one page per call: the title
''' block on page 1 only, then a column header band and as many rows as fit above the bottom margin.
''' SiraTut and SayfaNo carry the position from one call to the next. Every action that rebuilds the
''' preview or prints therefore resets them first, then reassigns Document or calls Print. Column
''' widths come from the five combo boxes at draw time, so a new width shows only after a rebuild.
''' WndProc turns mouse-wheel messages into page scrolls of the preview.
''' </summary>
Public Class Form15
    ''' <summary>
    ''' Index of the next grid row to draw; it survives between PrintPage calls, so a page continues
    ''' where the previous one stopped.
    ''' </summary>
    Public SiraTut As Integer
    ''' <summary>
    ''' Current page number; the value 1 is what makes PrintPage draw the logo and title block.
    ''' </summary>
    Public SayfaNo As Integer
    Public Toplam As Integer
    ''' <summary>
    ''' Win32 message and scroll-bar codes that WndProc passes to SendMessage.
    ''' </summary>
    Const WM_MOUSEWHEEL = &H20A
    Const WM_VSCROLL = &H115
    Const SB_LINEUP = 0
    Const SB_LINEDOWN = 1
    Const SB_PAGEUP = 2
    Const SB_PAGEDOWN = 3
    Const SB_ENDSCROLL = 8

    ''' <summary>
    ''' Win32 SendMessage, used to push scroll commands straight to the preview control's window
    ''' handle.
    ''' </summary>
    Private Declare Auto Function SendMessage Lib "user32.dll" (ByVal hWnd As IntPtr, ByVal msg As Integer, ByVal wp As IntPtr, ByVal lp As IntPtr) As IntPtr

    Private Sub Form15_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.PrintPreviewControl1.Zoom = 1
        ' These are indexes into the designer item lists, which start at 60, 110, 60, 130 and 130,
        ' so the default widths are 62, 218, 99, 130 and 130.
        Me.ComboBox1.SelectedIndex = 2
        Me.ComboBox2.SelectedIndex = 108
        Me.ComboBox3.SelectedIndex = 39
        Me.ComboBox4.SelectedIndex = 0
        Me.ComboBox5.SelectedIndex = 0

        ' Making each label a child of the picture box behind it lets the label's Transparent
        ' background show that box's image instead of the panel.
        Label3.Parent = PictureBox15
        Label3.Left = 0
        Label3.Top = 0
        Label9.Parent = PictureBox19
        Label9.Left = 0
        Label9.Top = 0
        Label8.Parent = PictureBox23
        Label8.Left = 0
        Label8.Top = 0

        TrackBar1.BackColor = Color.FromArgb(217, 217, 217)
    End Sub


    Protected Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' Bottom of the printable area; the row loop stops once the next row would start at or
        ' below it.
        Dim yPos As Single = e.MarginBounds.Bottom
        Dim leftMargin As Single = e.MarginBounds.Left
        Dim topMargin As Single = e.MarginBounds.Top
        Dim fSayfaBaslik As Font = New Font("Arial", 16, FontStyle.Bold, GraphicsUnit.Point)
        Dim fBaslikAlti As Font = New Font("Arial", 12, FontStyle.Underline, GraphicsUnit.Point)
        Dim f10NormalBaski As Font = New Font("Arial", 10, FontStyle.Regular, GraphicsUnit.Point)
        Dim f10KalinBaski As Font = New Font("Arial", 10, FontStyle.Bold, GraphicsUnit.Point)
        Dim NormalYazi As System.Drawing.SolidBrush = New SolidBrush(System.Drawing.Color.Black)
        Dim rect As Rectangle = New System.Drawing.Rectangle(10, 10, 100, 20)

        Dim Sut1, Sut2, Sut3, Sut4, Sut5 As Integer

        ' The logo, institution name and date-range subtitle appear only on the first page; later
        ' pages start the table at the top margin.
        If Me.SayfaNo = 1 Then
            ' Any exception in the logo branch, such as a missing bitmap or a non-numeric size
            ' cell, is discarded, and drawing goes on with topMargin unchanged.
            Try
                If Form12.CheckBox1.Checked = True Then
                    ' The stored logo size is divided by 4; for example, a width cell of 400 gives
                    ' W = 100 page units.
                    Dim W As Integer = Val(Trim(Form12.BilgilerDataGridView.Rows(3).Cells(1).Value)) / 4
                    Dim H As Integer = Val(Trim(Form12.BilgilerDataGridView.Rows(4).Cells(1).Value)) / 4

                    ' The paths use / because the image file is opened by native code, which MONO_IOMAP does not map.
                    If Form5.GeciciMi = False Then
                        Using Logo As Image = Image.FromFile(My.Computer.FileSystem.CurrentDirectory & "/Logo/logo.bmp")
                            e.Graphics.DrawImage(Logo, leftMargin, topMargin, W, H)
                        End Using
                    End If
                    If Form5.GeciciMi = True Then
                        Using Logo As Image = Image.FromFile(My.Computer.FileSystem.CurrentDirectory & "/Logo/Gecici.bmp")
                            e.Graphics.DrawImage(Logo, leftMargin, topMargin, W, H)
                        End Using
                    End If

                    ' The name from grid rows 0 and 1 is drawn just to the right of the logo, one
                    ' unit past its width.
                    e.Graphics.DrawString(Trim(Form12.BilgilerDataGridView.Rows(0).Cells(1).Value) + " " + Trim(Form12.BilgilerDataGridView.Rows(1).Cells(1).Value), fSayfaBaslik, NormalYazi, leftMargin + W + 1, topMargin)
                    If Form12.CheckBox2.Checked = True Then
                        e.Graphics.DrawString(Form5.Label2.Text, f10NormalBaski, NormalYazi, leftMargin + W + 1, topMargin + 22)
                    End If
                    topMargin = topMargin + 50
                End If
            Catch ex As Exception
            End Try

            ' Without a logo the title starts at the left margin, and the block takes 52 units
            ' instead of 50.
            If Form12.CheckBox1.Checked = False Then
                e.Graphics.DrawString(Trim(Form12.BilgilerDataGridView.Rows(0).Cells(1).Value) + " " + Trim(Form12.BilgilerDataGridView.Rows(1).Cells(1).Value), fSayfaBaslik, NormalYazi, leftMargin, topMargin)
                If Form12.CheckBox2.Checked = True Then
                    e.Graphics.DrawString(Form5.Label2.Text, f10NormalBaski, NormalYazi, leftMargin, topMargin + 22)
                End If
                topMargin = topMargin + 52
            End If

            e.Graphics.DrawString("VERDIKLERI DERSLERE GORE SIRALI OGRETMENLER (" & Format(Form12.DateTimePicker1.Text, "Short date") & " - " & Format(Form12.DateTimePicker2.Text, "Short date") & ")", fBaslikAlti, NormalYazi, leftMargin, topMargin)
            topMargin = topMargin + 30

        End If

        ' The page number is drawn at y = 10 on every page, above the margin area.
        e.Graphics.DrawString("Sayfa : " & Me.SayfaNo, f10NormalBaski, NormalYazi, e.MarginBounds.Left, 10)

        ' Widths are read from the combo texts when the page is drawn, so changing a combo has no
        ' effect until the preview is rebuilt.
        Sut1 = Val(Me.ComboBox1.Text)
        Sut2 = Val(Me.ComboBox2.Text)
        Sut3 = Val(Me.ComboBox3.Text)
        Sut4 = Val(Me.ComboBox4.Text)
        Sut5 = Val(Me.ComboBox5.Text)

        ' With CheckBox3 unchecked, the header is a black band with white text and every row gets
        ' cell borders; when checked, the header text is black and rows have no borders. Each
        ' column starts after the previous widths plus a 2-unit gap per earlier column. With left
        ' margin 100 and the default widths, the columns start at 100, 164, 384, 485 and 617.
        If Form12.CheckBox3.Checked = False Then
            e.Graphics.FillRectangle(Brushes.Black, leftMargin, topMargin - 2, Sut1, 20)
            e.Graphics.FillRectangle(Brushes.Black, leftMargin + Sut1 + 2, topMargin - 2, Sut2, 20)
            e.Graphics.FillRectangle(Brushes.Black, leftMargin + Sut1 + Sut2 + 4, topMargin - 2, Sut3, 20)
            e.Graphics.FillRectangle(Brushes.Black, leftMargin + Sut1 + Sut2 + Sut3 + 4 + 2, topMargin - 2, Sut4, 20)
            e.Graphics.FillRectangle(Brushes.Black, leftMargin + Sut1 + Sut2 + Sut3 + Sut4 + 4 + 4, topMargin - 2, Sut5, 20)
            e.Graphics.DrawString("SIRA NO", f10KalinBaski, Brushes.White, leftMargin, topMargin)
            e.Graphics.DrawString("ADI VE SOYADI", f10KalinBaski, Brushes.White, leftMargin + Sut1 + 2, topMargin)
            e.Graphics.DrawString("BRANSI", f10KalinBaski, Brushes.White, leftMargin + Sut1 + Sut2 + 4, topMargin)
            e.Graphics.DrawString("VERDIGI 1-1", f10KalinBaski, Brushes.White, leftMargin + Sut1 + Sut2 + Sut3 + 4 + 2, topMargin)
            e.Graphics.DrawString("VERDIGI GRUP", f10KalinBaski, Brushes.White, leftMargin + Sut1 + Sut2 + Sut3 + Sut4 + 4 + 4, topMargin)
        Else
            e.Graphics.DrawString("SIRA NO", f10KalinBaski, Brushes.Black, leftMargin, topMargin)
            e.Graphics.DrawString("ADI VE SOYADI", f10KalinBaski, Brushes.Black, leftMargin + Sut1 + 2, topMargin)
            e.Graphics.DrawString("BRANSI", f10KalinBaski, Brushes.Black, leftMargin + Sut1 + Sut2 + 4, topMargin)
            e.Graphics.DrawString("VERDIGI 1-1", f10KalinBaski, Brushes.Black, leftMargin + Sut1 + Sut2 + Sut3 + 4 + 2, topMargin)
            e.Graphics.DrawString("VERDIGI GRUP", f10KalinBaski, Brushes.Black, leftMargin + Sut1 + Sut2 + Sut3 + Sut4 + 4 + 4, topMargin)
        End If

        ' The header cell outlines are drawn in both modes.
        e.Graphics.DrawRectangle(Pens.Black, leftMargin, topMargin - 2, Sut1, 20)
        e.Graphics.DrawRectangle(Pens.Black, leftMargin + Sut1 + 2, topMargin - 2, Sut2, 20)
        e.Graphics.DrawRectangle(Pens.Black, leftMargin + Sut1 + Sut2 + 4, topMargin - 2, Sut3, 20)
        e.Graphics.DrawRectangle(Pens.Black, leftMargin + Sut1 + Sut2 + Sut3 + 4 + 2, topMargin - 2, Sut4, 20)
        e.Graphics.DrawRectangle(Pens.Black, leftMargin + Sut1 + Sut2 + Sut3 + Sut4 + 4 + 4, topMargin - 2, Sut5, 20)

        topMargin = topMargin + 22

        ' The loop stops either when the grid rows run out or when the page space is used up.
        Do While SiraTut <= Form12.DataGridView1.Rows.Count - 1 And topMargin < yPos
            If Form12.CheckBox3.Checked = False Then
                e.Graphics.DrawRectangle(Pens.Black, leftMargin, topMargin - 2, Sut1, 20)
                e.Graphics.DrawRectangle(Pens.Black, leftMargin + Sut1 + 2, topMargin - 2, Sut2, 20)
                e.Graphics.DrawRectangle(Pens.Black, leftMargin + Sut1 + Sut2 + 4, topMargin - 2, Sut3, 20)
                e.Graphics.DrawRectangle(Pens.Black, leftMargin + Sut1 + Sut2 + Sut3 + 4 + 2, topMargin - 2, Sut4, 20)
                e.Graphics.DrawRectangle(Pens.Black, leftMargin + Sut1 + Sut2 + Sut3 + Sut4 + 4 + 4, topMargin - 2, Sut5, 20)
            End If
            ' Numbering is 1-based and continues across pages because it comes from SiraTut.
            e.Graphics.DrawString(SiraTut + 1, f10NormalBaski, NormalYazi, leftMargin, topMargin)
            ' Grid cells 0 to 3 fill the second to fifth printed columns.
            e.Graphics.DrawString(Trim(Form12.DataGridView1.Rows(SiraTut).Cells(0).Value), f10NormalBaski, NormalYazi, leftMargin + Sut1 + 2, topMargin)
            e.Graphics.DrawString(Trim(Form12.DataGridView1.Rows(SiraTut).Cells(1).Value), f10NormalBaski, NormalYazi, leftMargin + Sut1 + Sut2 + 4, topMargin)
            e.Graphics.DrawString(Trim(Form12.DataGridView1.Rows(SiraTut).Cells(2).Value), f10NormalBaski, NormalYazi, leftMargin + Sut1 + Sut2 + Sut3 + 4 + 2, topMargin)
            e.Graphics.DrawString(Trim(Form12.DataGridView1.Rows(SiraTut).Cells(3).Value), f10NormalBaski, NormalYazi, leftMargin + Sut1 + Sut2 + Sut3 + Sut4 + 4 + 4, topMargin)
            SiraTut += 1
            topMargin = topMargin + 20
        Loop

        ' Rows remain, so HasMorePages makes the framework call PrintPage again for another page,
        ' carrying SiraTut and the incremented SayfaNo.
        If SiraTut <= Form12.DataGridView1.Rows.Count - 1 Then
            e.HasMorePages = True
            topMargin = e.MarginBounds.Top
            SayfaNo += 1
        Else
            ' The last page ends with the report date under the final row. The preview then shows
            ' SayfaNo pages stacked one above another.
            e.Graphics.DrawString("* Rapor Olusturma Tarihi : " & Today.Date, f10NormalBaski, NormalYazi, leftMargin, topMargin)
            PrintPreviewControl1.Rows = SayfaNo
            e.HasMorePages = False
        End If
        fSayfaBaslik.Dispose()
        fBaslikAlti.Dispose()
        f10NormalBaski.Dispose()
        f10KalinBaski.Dispose()
        NormalYazi.Dispose()
    End Sub

    ''' <summary>
    ''' Resetting the counters before reassigning Document matters: the preview regenerates its
    ''' pages, and PrintPage would otherwise resume from the last row drawn.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        Toplam = 0
        SiraTut = 0
        SayfaNo = 1
        Me.PrintPreviewControl1.UseAntiAlias = CheckBox1.Checked
        Me.PrintPreviewControl1.Document = PrintDocument1
    End Sub

    Private Sub TrackBar1_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar1.Scroll
        ' The track bar runs from 25 to 500, so a value of 150 gives a zoom of 1.5.
        Me.PrintPreviewControl1.Zoom = Me.TrackBar1.Value / 100
        Me.Label8.Text = "Zoom : %" & Me.TrackBar1.Value
    End Sub


    ''' <summary>
    ''' All the label hover handlers swap between the same highlight and base colours, so the labels
    ''' look like buttons.
    ''' </summary>
    Private Sub Label7_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label7.MouseEnter
        Me.Label7.BackColor = Color.FromArgb(193, 208, 227)
    End Sub
    Private Sub Label7_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label7.MouseLeave
        Me.Label7.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub Label10_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label10.MouseEnter
        Me.Label10.BackColor = Color.FromArgb(193, 208, 227)
    End Sub
    Private Sub Label10_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label10.MouseLeave
        Me.Label10.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub Label11_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label11.MouseEnter
        Me.Label11.BackColor = Color.FromArgb(193, 208, 227)
    End Sub
    Private Sub Label11_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label11.MouseLeave
        Me.Label11.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub Label12_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label12.MouseEnter
        Me.Label12.BackColor = Color.FromArgb(193, 208, 227)
    End Sub
    Private Sub Label12_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label12.MouseLeave
        Me.Label12.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub Label13_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label13.MouseEnter
        Me.Label13.BackColor = Color.FromArgb(193, 208, 227)
    End Sub
    Private Sub Label13_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label13.MouseLeave
        Me.Label13.BackColor = Color.FromArgb(242, 242, 242)
    End Sub


    ''' <summary>
    ''' Rebuilds the preview from row 0 so that new column widths take effect.
    ''' </summary>
    Private Sub Label13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label13.Click
        Toplam = 0
        SiraTut = 0
        SayfaNo = 1
        Me.PrintPreviewControl1.Document = PrintDocument1
    End Sub
    ''' <summary>
    ''' The counters are reset whatever the dialog result, but the preview is rebuilt only when the
    ''' user confirms the new page settings.
    ''' </summary>
    Private Sub Label10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label10.Click
        Dim result As Windows.Forms.DialogResult
        result = PageSetupDialog1.ShowDialog
        Toplam = 0
        SiraTut = 0
        SayfaNo = 1
        If (result = Windows.Forms.DialogResult.OK) Then
            Me.PrintPreviewControl1.Document = PrintDocument1
        End If
    End Sub
    ''' <summary>
    ''' The counters must be reset before printing, because Print runs PrintPage starting from the
    ''' current SiraTut.
    ''' </summary>
    Private Sub Label12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label12.Click
        Dim result As Windows.Forms.DialogResult
        Toplam = 0
        SiraTut = 0
        SayfaNo = 1
        PrintDialog1.AllowSomePages = True
        PrintDialog1.ShowHelp = True
        result = PrintDialog1.ShowDialog
        If (result = Windows.Forms.DialogResult.OK) Then
            ' Mono's preview control leaves its own controller on the document; the printer's is put back first.
            PrintDocument1.PrintController = New YaziciDenetleyici
            PrintDocument1.Print()
        End If
    End Sub
    ''' <summary>
    ''' Prints straight away with the current printer and page settings, without showing a dialog.
    ''' </summary>
    Private Sub Label11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label11.Click
        Toplam = 0
        SiraTut = 0
        SayfaNo = 1
        ' Mono's preview control leaves its own controller on the document; the printer's is put back first.
        PrintDocument1.PrintController = New YaziciDenetleyici
        PrintDocument1.Print()
    End Sub

    ''' <summary>
    ''' The form has no control box, so this label is its only close action.
    ''' </summary>
    Private Sub Label7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label7.Click
        Me.Dispose()

    End Sub

    Protected Overrides Sub WndProc(ByRef m As Message)
        If m.Msg = WM_MOUSEWHEEL Then
            ' The wheel delta is in the high word of WParam; a negative value means the wheel
            ' moved toward the user, which scrolls down one page.
            Dim scroll As Integer = CInt((m.WParam.ToInt64() << 32) >> 48)
            If scroll < 0 Then
                SendMessage(Me.PrintPreviewControl1.Handle, WM_VSCROLL, SB_PAGEDOWN, IntPtr.Zero)
            Else
                SendMessage(Me.PrintPreviewControl1.Handle, WM_VSCROLL, SB_PAGEUP, IntPtr.Zero)
            End If
            ' The end-scroll message completes the scroll; the message is then still passed on to
            ' the base handler.
            SendMessage(Me.PrintPreviewControl1.Handle, WM_VSCROLL, SB_ENDSCROLL, IntPtr.Zero)
        End If
        MyBase.WndProc(m)
    End Sub


End Class
