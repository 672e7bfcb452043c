Partial Class Form7
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Leaving the numeric field puts it back in the resting look used by every field on this form:
    ''' a White background with both of its help labels, Label65 and Label66, hidden. This runs
    ''' whatever moves focus away, so the labels never stay on screen once the field is left.
    ''' </summary>
    Private Sub NumericUpDown3_LostFocus(sender As Object, e As EventArgs) Handles NumericUpDown3.LostFocus
        ' White is the resting colour. Each LostFocus handler here writes it back, so a field's
        ' colour depends only on whether it has focus at that moment.
        NumericUpDown3.BackColor = Color.White
        Label65.Visible = False
        Label66.Visible = False
    End Sub
    ''' <summary>
    ''' Each masked box has a GotFocus/LostFocus pair sharing one pair of labels. GotFocus paints
    ''' the box PaleGoldenrod and shows both labels, and LostFocus paints it White and hides the
    ''' same two. Both handlers must name the same labels, because a label shown only in GotFocus
    ''' would stay visible after the box is left. Only one control holds focus at a time, so at most
    ''' one box is highlighted with its labels showing.
    ''' </summary>
    Private Sub MaskedTextBox1_GotFocus(sender As Object, e As EventArgs) Handles MaskedTextBox1.GotFocus
        MaskedTextBox1.BackColor = Color.PaleGoldenrod
        ' For boxes 1 to 20 the label numbers rise by two per box: box N uses Label(69+2N) and
        ' Label(70+2N). Box 1 gets Label71 and Label72, and box 5 gets Label79 and Label80.
        Label71.Visible = True
        Label72.Visible = True
    End Sub
    ''' <summary>
    ''' Hides exactly the two labels that MaskedTextBox1_GotFocus showed, which keeps the pair in
    ''' step.
    ''' </summary>
    Private Sub MaskedTextBox1_LostFocus(sender As Object, e As EventArgs) Handles MaskedTextBox1.LostFocus
        MaskedTextBox1.BackColor = Color.White
        Label71.Visible = False
        Label72.Visible = False
    End Sub
    Private Sub MaskedTextBox2_GotFocus(sender As Object, e As EventArgs) Handles MaskedTextBox2.GotFocus
        MaskedTextBox2.BackColor = Color.PaleGoldenrod
        Label73.Visible = True
        Label74.Visible = True
    End Sub
    Private Sub MaskedTextBox2_LostFocus(sender As Object, e As EventArgs) Handles MaskedTextBox2.LostFocus
        MaskedTextBox2.BackColor = Color.White
        Label73.Visible = False
        Label74.Visible = False
    End Sub
    Private Sub MaskedTextBox3_GotFocus(sender As Object, e As EventArgs) Handles MaskedTextBox3.GotFocus
        MaskedTextBox3.BackColor = Color.PaleGoldenrod
        Label75.Visible = True
        Label76.Visible = True
    End Sub
    Private Sub MaskedTextBox3_LostFocus(sender As Object, e As EventArgs) Handles MaskedTextBox3.LostFocus
        MaskedTextBox3.BackColor = Color.White
        Label75.Visible = False
        Label76.Visible = False
    End Sub
    Private Sub MaskedTextBox4_GotFocus(sender As Object, e As EventArgs) Handles MaskedTextBox4.GotFocus
        MaskedTextBox4.BackColor = Color.PaleGoldenrod
        Label77.Visible = True
        Label78.Visible = True
    End Sub
    Private Sub MaskedTextBox4_LostFocus(sender As Object, e As EventArgs) Handles MaskedTextBox4.LostFocus
        MaskedTextBox4.BackColor = Color.White
        Label77.Visible = False
        Label78.Visible = False
    End Sub
    Private Sub MaskedTextBox5_GotFocus(sender As Object, e As EventArgs) Handles MaskedTextBox5.GotFocus
        MaskedTextBox5.BackColor = Color.PaleGoldenrod
        Label79.Visible = True
        Label80.Visible = True
    End Sub
    Private Sub MaskedTextBox5_LostFocus(sender As Object, e As EventArgs) Handles MaskedTextBox5.LostFocus
        MaskedTextBox5.BackColor = Color.White
        Label79.Visible = False
        Label80.Visible = False
    End Sub
    Private Sub MaskedTextBox6_GotFocus(sender As Object, e As EventArgs) Handles MaskedTextBox6.GotFocus
        MaskedTextBox6.BackColor = Color.PaleGoldenrod
        Label81.Visible = True
        Label82.Visible = True
    End Sub
    Private Sub MaskedTextBox6_LostFocus(sender As Object, e As EventArgs) Handles MaskedTextBox6.LostFocus
        MaskedTextBox6.BackColor = Color.White
        Label81.Visible = False
        Label82.Visible = False
    End Sub
    Private Sub MaskedTextBox7_GotFocus(sender As Object, e As EventArgs) Handles MaskedTextBox7.GotFocus
        MaskedTextBox7.BackColor = Color.PaleGoldenrod
        Label83.Visible = True
        Label84.Visible = True
    End Sub
    Private Sub MaskedTextBox7_LostFocus(sender As Object, e As EventArgs) Handles MaskedTextBox7.LostFocus
        MaskedTextBox7.BackColor = Color.White
        Label83.Visible = False
        Label84.Visible = False
    End Sub
    Private Sub MaskedTextBox8_GotFocus(sender As Object, e As EventArgs) Handles MaskedTextBox8.GotFocus
        MaskedTextBox8.BackColor = Color.PaleGoldenrod
        Label85.Visible = True
        Label86.Visible = True
    End Sub
    Private Sub MaskedTextBox8_LostFocus(sender As Object, e As EventArgs) Handles MaskedTextBox8.LostFocus
        MaskedTextBox8.BackColor = Color.White
        Label85.Visible = False
        Label86.Visible = False
    End Sub
    Private Sub MaskedTextBox9_GotFocus(sender As Object, e As EventArgs) Handles MaskedTextBox9.GotFocus
        MaskedTextBox9.BackColor = Color.PaleGoldenrod
        Label87.Visible = True
        Label88.Visible = True
    End Sub
    Private Sub MaskedTextBox9_LostFocus(sender As Object, e As EventArgs) Handles MaskedTextBox9.LostFocus
        MaskedTextBox9.BackColor = Color.White
        Label87.Visible = False
        Label88.Visible = False
    End Sub
    Private Sub MaskedTextBox10_GotFocus(sender As Object, e As EventArgs) Handles MaskedTextBox10.GotFocus
        MaskedTextBox10.BackColor = Color.PaleGoldenrod
        Label89.Visible = True
        Label90.Visible = True
    End Sub
    Private Sub MaskedTextBox10_LostFocus(sender As Object, e As EventArgs) Handles MaskedTextBox10.LostFocus
        MaskedTextBox10.BackColor = Color.White
        Label89.Visible = False
        Label90.Visible = False
    End Sub
    Private Sub MaskedTextBox11_GotFocus(sender As Object, e As EventArgs) Handles MaskedTextBox11.GotFocus
        MaskedTextBox11.BackColor = Color.PaleGoldenrod
        Label91.Visible = True
        Label92.Visible = True
    End Sub
    Private Sub MaskedTextBox11_LostFocus(sender As Object, e As EventArgs) Handles MaskedTextBox11.LostFocus
        MaskedTextBox11.BackColor = Color.White
        Label91.Visible = False
        Label92.Visible = False
    End Sub
    Private Sub MaskedTextBox12_GotFocus(sender As Object, e As EventArgs) Handles MaskedTextBox12.GotFocus
        MaskedTextBox12.BackColor = Color.PaleGoldenrod
        Label93.Visible = True
        Label94.Visible = True
    End Sub
    Private Sub MaskedTextBox12_LostFocus(sender As Object, e As EventArgs) Handles MaskedTextBox12.LostFocus
        MaskedTextBox12.BackColor = Color.White
        Label93.Visible = False
        Label94.Visible = False
    End Sub
    Private Sub MaskedTextBox13_GotFocus(sender As Object, e As EventArgs) Handles MaskedTextBox13.GotFocus
        MaskedTextBox13.BackColor = Color.PaleGoldenrod
        Label95.Visible = True
        Label96.Visible = True
    End Sub
    Private Sub MaskedTextBox13_LostFocus(sender As Object, e As EventArgs) Handles MaskedTextBox13.LostFocus
        MaskedTextBox13.BackColor = Color.White
        Label95.Visible = False
        Label96.Visible = False
    End Sub
    Private Sub MaskedTextBox14_GotFocus(sender As Object, e As EventArgs) Handles MaskedTextBox14.GotFocus
        MaskedTextBox14.BackColor = Color.PaleGoldenrod
        Label97.Visible = True
        Label98.Visible = True
    End Sub
    Private Sub MaskedTextBox14_LostFocus(sender As Object, e As EventArgs) Handles MaskedTextBox14.LostFocus
        MaskedTextBox14.BackColor = Color.White
        Label97.Visible = False
        Label98.Visible = False
    End Sub
    ''' <summary>
    ''' Box 15 is where the rising run reaches three-digit names: 69+30 = 99 and 70+30 = 100, so it
    ''' uses Label99 and Label100.
    ''' </summary>
    Private Sub MaskedTextBox15_GotFocus(sender As Object, e As EventArgs) Handles MaskedTextBox15.GotFocus
        MaskedTextBox15.BackColor = Color.PaleGoldenrod
        Label99.Visible = True
        Label100.Visible = True
    End Sub
    Private Sub MaskedTextBox15_LostFocus(sender As Object, e As EventArgs) Handles MaskedTextBox15.LostFocus
        MaskedTextBox15.BackColor = Color.White
        Label99.Visible = False
        Label100.Visible = False
    End Sub
    Private Sub MaskedTextBox16_GotFocus(sender As Object, e As EventArgs) Handles MaskedTextBox16.GotFocus
        MaskedTextBox16.BackColor = Color.PaleGoldenrod
        Label101.Visible = True
        Label102.Visible = True
    End Sub
    Private Sub MaskedTextBox16_LostFocus(sender As Object, e As EventArgs) Handles MaskedTextBox16.LostFocus
        MaskedTextBox16.BackColor = Color.White
        Label101.Visible = False
        Label102.Visible = False
    End Sub
    Private Sub MaskedTextBox17_GotFocus(sender As Object, e As EventArgs) Handles MaskedTextBox17.GotFocus
        MaskedTextBox17.BackColor = Color.PaleGoldenrod
        Label103.Visible = True
        Label104.Visible = True
    End Sub
    Private Sub MaskedTextBox17_LostFocus(sender As Object, e As EventArgs) Handles MaskedTextBox17.LostFocus
        MaskedTextBox17.BackColor = Color.White
        Label103.Visible = False
        Label104.Visible = False
    End Sub
    Private Sub MaskedTextBox18_GotFocus(sender As Object, e As EventArgs) Handles MaskedTextBox18.GotFocus
        MaskedTextBox18.BackColor = Color.PaleGoldenrod
        Label105.Visible = True
        Label106.Visible = True
    End Sub
    Private Sub MaskedTextBox18_LostFocus(sender As Object, e As EventArgs) Handles MaskedTextBox18.LostFocus
        MaskedTextBox18.BackColor = Color.White
        Label105.Visible = False
        Label106.Visible = False
    End Sub
    Private Sub MaskedTextBox19_GotFocus(sender As Object, e As EventArgs) Handles MaskedTextBox19.GotFocus
        MaskedTextBox19.BackColor = Color.PaleGoldenrod
        Label107.Visible = True
        Label108.Visible = True
    End Sub
    Private Sub MaskedTextBox19_LostFocus(sender As Object, e As EventArgs) Handles MaskedTextBox19.LostFocus
        MaskedTextBox19.BackColor = Color.White
        Label107.Visible = False
        Label108.Visible = False
    End Sub
    ''' <summary>
    ''' Box 20 closes the rising run with 69+40 = 109 and 70+40 = 110. Box 21 does not carry on at
    ''' 111.
    ''' </summary>
    Private Sub MaskedTextBox20_GotFocus(sender As Object, e As EventArgs) Handles MaskedTextBox20.GotFocus
        MaskedTextBox20.BackColor = Color.PaleGoldenrod
        Label109.Visible = True
        Label110.Visible = True
    End Sub
    Private Sub MaskedTextBox20_LostFocus(sender As Object, e As EventArgs) Handles MaskedTextBox20.LostFocus
        MaskedTextBox20.BackColor = Color.White
        Label109.Visible = False
        Label110.Visible = False
    End Sub
    ''' <summary>
    ''' From box 21 on, the label numbers fall by two per box: box N uses Label(191-2N) and
    ''' Label(192-2N). Box 21 gets Label149 and Label150, and box 40 gets Label111 and Label112. A
    ''' box added to either run must follow that run's formula, or its labels collide with another
    ''' box's labels.
    ''' </summary>
    Private Sub MaskedTextBox21_GotFocus(sender As Object, e As EventArgs) Handles MaskedTextBox21.GotFocus
        MaskedTextBox21.BackColor = Color.PaleGoldenrod
        Label149.Visible = True
        Label150.Visible = True
    End Sub
    Private Sub MaskedTextBox21_LostFocus(sender As Object, e As EventArgs) Handles MaskedTextBox21.LostFocus
        MaskedTextBox21.BackColor = Color.White
        Label149.Visible = False
        Label150.Visible = False
    End Sub
    Private Sub MaskedTextBox22_GotFocus(sender As Object, e As EventArgs) Handles MaskedTextBox22.GotFocus
        MaskedTextBox22.BackColor = Color.PaleGoldenrod
        Label147.Visible = True
        Label148.Visible = True
    End Sub
    Private Sub MaskedTextBox22_LostFocus(sender As Object, e As EventArgs) Handles MaskedTextBox22.LostFocus
        MaskedTextBox22.BackColor = Color.White
        Label147.Visible = False
        Label148.Visible = False
    End Sub
    Private Sub MaskedTextBox23_GotFocus(sender As Object, e As EventArgs) Handles MaskedTextBox23.GotFocus
        MaskedTextBox23.BackColor = Color.PaleGoldenrod
        Label145.Visible = True
        Label146.Visible = True
    End Sub
    Private Sub MaskedTextBox23_LostFocus(sender As Object, e As EventArgs) Handles MaskedTextBox23.LostFocus
        MaskedTextBox23.BackColor = Color.White
        Label145.Visible = False
        Label146.Visible = False
    End Sub
    Private Sub MaskedTextBox24_GotFocus(sender As Object, e As EventArgs) Handles MaskedTextBox24.GotFocus
        MaskedTextBox24.BackColor = Color.PaleGoldenrod
        Label143.Visible = True
        Label144.Visible = True
    End Sub
    Private Sub MaskedTextBox24_LostFocus(sender As Object, e As EventArgs) Handles MaskedTextBox24.LostFocus
        MaskedTextBox24.BackColor = Color.White
        Label143.Visible = False
        Label144.Visible = False
    End Sub
    Private Sub MaskedTextBox25_GotFocus(sender As Object, e As EventArgs) Handles MaskedTextBox25.GotFocus
        MaskedTextBox25.BackColor = Color.PaleGoldenrod
        Label141.Visible = True
        Label142.Visible = True
    End Sub
    Private Sub MaskedTextBox25_LostFocus(sender As Object, e As EventArgs) Handles MaskedTextBox25.LostFocus
        MaskedTextBox25.BackColor = Color.White
        Label141.Visible = False
        Label142.Visible = False
    End Sub
    Private Sub MaskedTextBox26_GotFocus(sender As Object, e As EventArgs) Handles MaskedTextBox26.GotFocus
        MaskedTextBox26.BackColor = Color.PaleGoldenrod
        Label139.Visible = True
        Label140.Visible = True
    End Sub
    Private Sub MaskedTextBox26_LostFocus(sender As Object, e As EventArgs) Handles MaskedTextBox26.LostFocus
        MaskedTextBox26.BackColor = Color.White
        Label139.Visible = False
        Label140.Visible = False
    End Sub
    Private Sub MaskedTextBox27_GotFocus(sender As Object, e As EventArgs) Handles MaskedTextBox27.GotFocus
        MaskedTextBox27.BackColor = Color.PaleGoldenrod
        Label137.Visible = True
        Label138.Visible = True
    End Sub
    Private Sub MaskedTextBox27_LostFocus(sender As Object, e As EventArgs) Handles MaskedTextBox27.LostFocus
        MaskedTextBox27.BackColor = Color.White
        Label137.Visible = False
        Label138.Visible = False
    End Sub
    Private Sub MaskedTextBox28_GotFocus(sender As Object, e As EventArgs) Handles MaskedTextBox28.GotFocus
        MaskedTextBox28.BackColor = Color.PaleGoldenrod
        Label135.Visible = True
        Label136.Visible = True
    End Sub
    Private Sub MaskedTextBox28_LostFocus(sender As Object, e As EventArgs) Handles MaskedTextBox28.LostFocus
        MaskedTextBox28.BackColor = Color.White
        Label135.Visible = False
        Label136.Visible = False
    End Sub
    Private Sub MaskedTextBox29_GotFocus(sender As Object, e As EventArgs) Handles MaskedTextBox29.GotFocus
        MaskedTextBox29.BackColor = Color.PaleGoldenrod
        Label133.Visible = True
        Label134.Visible = True
    End Sub
    Private Sub MaskedTextBox29_LostFocus(sender As Object, e As EventArgs) Handles MaskedTextBox29.LostFocus
        MaskedTextBox29.BackColor = Color.White
        Label133.Visible = False
        Label134.Visible = False
    End Sub
    ''' <summary>
    ''' Box 30 follows the falling formula: 191-60 = 131 and 192-60 = 132.
    ''' </summary>
    Private Sub MaskedTextBox30_GotFocus(sender As Object, e As EventArgs) Handles MaskedTextBox30.GotFocus
        MaskedTextBox30.BackColor = Color.PaleGoldenrod
        Label131.Visible = True
        Label132.Visible = True
    End Sub
    Private Sub MaskedTextBox30_LostFocus(sender As Object, e As EventArgs) Handles MaskedTextBox30.LostFocus
        MaskedTextBox30.BackColor = Color.White
        Label131.Visible = False
        Label132.Visible = False
    End Sub
    Private Sub MaskedTextBox31_GotFocus(sender As Object, e As EventArgs) Handles MaskedTextBox31.GotFocus
        MaskedTextBox31.BackColor = Color.PaleGoldenrod
        Label129.Visible = True
        Label130.Visible = True
    End Sub
    Private Sub MaskedTextBox31_LostFocus(sender As Object, e As EventArgs) Handles MaskedTextBox31.LostFocus
        MaskedTextBox31.BackColor = Color.White
        Label129.Visible = False
        Label130.Visible = False
    End Sub
    Private Sub MaskedTextBox32_GotFocus(sender As Object, e As EventArgs) Handles MaskedTextBox32.GotFocus
        MaskedTextBox32.BackColor = Color.PaleGoldenrod
        Label127.Visible = True
        Label128.Visible = True
    End Sub
    Private Sub MaskedTextBox32_LostFocus(sender As Object, e As EventArgs) Handles MaskedTextBox32.LostFocus
        MaskedTextBox32.BackColor = Color.White
        Label127.Visible = False
        Label128.Visible = False
    End Sub
    Private Sub MaskedTextBox33_GotFocus(sender As Object, e As EventArgs) Handles MaskedTextBox33.GotFocus
        MaskedTextBox33.BackColor = Color.PaleGoldenrod
        Label125.Visible = True
        Label126.Visible = True
    End Sub
    Private Sub MaskedTextBox33_LostFocus(sender As Object, e As EventArgs) Handles MaskedTextBox33.LostFocus
        MaskedTextBox33.BackColor = Color.White
        Label125.Visible = False
        Label126.Visible = False
    End Sub
    Private Sub MaskedTextBox34_GotFocus(sender As Object, e As EventArgs) Handles MaskedTextBox34.GotFocus
        MaskedTextBox34.BackColor = Color.PaleGoldenrod
        Label123.Visible = True
        Label124.Visible = True
    End Sub
    Private Sub MaskedTextBox34_LostFocus(sender As Object, e As EventArgs) Handles MaskedTextBox34.LostFocus
        MaskedTextBox34.BackColor = Color.White
        Label123.Visible = False
        Label124.Visible = False
    End Sub
    Private Sub MaskedTextBox35_GotFocus(sender As Object, e As EventArgs) Handles MaskedTextBox35.GotFocus
        MaskedTextBox35.BackColor = Color.PaleGoldenrod
        Label121.Visible = True
        Label122.Visible = True
    End Sub
    Private Sub MaskedTextBox35_LostFocus(sender As Object, e As EventArgs) Handles MaskedTextBox35.LostFocus
        MaskedTextBox35.BackColor = Color.White
        Label121.Visible = False
        Label122.Visible = False
    End Sub
    Private Sub MaskedTextBox36_GotFocus(sender As Object, e As EventArgs) Handles MaskedTextBox36.GotFocus
        MaskedTextBox36.BackColor = Color.PaleGoldenrod
        Label119.Visible = True
        Label120.Visible = True
    End Sub
    Private Sub MaskedTextBox36_LostFocus(sender As Object, e As EventArgs) Handles MaskedTextBox36.LostFocus
        MaskedTextBox36.BackColor = Color.White
        Label119.Visible = False
        Label120.Visible = False
    End Sub
    Private Sub MaskedTextBox37_GotFocus(sender As Object, e As EventArgs) Handles MaskedTextBox37.GotFocus
        MaskedTextBox37.BackColor = Color.PaleGoldenrod
        Label117.Visible = True
        Label118.Visible = True
    End Sub
    Private Sub MaskedTextBox37_LostFocus(sender As Object, e As EventArgs) Handles MaskedTextBox37.LostFocus
        MaskedTextBox37.BackColor = Color.White
        Label117.Visible = False
        Label118.Visible = False
    End Sub
    Private Sub MaskedTextBox38_GotFocus(sender As Object, e As EventArgs) Handles MaskedTextBox38.GotFocus
        MaskedTextBox38.BackColor = Color.PaleGoldenrod
        Label115.Visible = True
        Label116.Visible = True
    End Sub
    Private Sub MaskedTextBox38_LostFocus(sender As Object, e As EventArgs) Handles MaskedTextBox38.LostFocus
        MaskedTextBox38.BackColor = Color.White
        Label115.Visible = False
        Label116.Visible = False
    End Sub
    Private Sub MaskedTextBox39_GotFocus(sender As Object, e As EventArgs) Handles MaskedTextBox39.GotFocus
        MaskedTextBox39.BackColor = Color.PaleGoldenrod
        Label113.Visible = True
        Label114.Visible = True
    End Sub
    Private Sub MaskedTextBox39_LostFocus(sender As Object, e As EventArgs) Handles MaskedTextBox39.LostFocus
        MaskedTextBox39.BackColor = Color.White
        Label113.Visible = False
        Label114.Visible = False
    End Sub
    ''' <summary>
    ''' Box 40 ends the falling run at Label111 and Label112, just above Label110 used by box 20.
    ''' Boxes 1 to 40 therefore use every label from Label71 to Label150 exactly once.
    ''' </summary>
    Private Sub MaskedTextBox40_GotFocus(sender As Object, e As EventArgs) Handles MaskedTextBox40.GotFocus
        MaskedTextBox40.BackColor = Color.PaleGoldenrod
        Label111.Visible = True
        Label112.Visible = True
    End Sub
    Private Sub MaskedTextBox40_LostFocus(sender As Object, e As EventArgs) Handles MaskedTextBox40.LostFocus
        MaskedTextBox40.BackColor = Color.White
        Label111.Visible = False
        Label112.Visible = False
    End Sub
    ''' <summary>
    ''' Box 41 uses Label44 and Label45, outside both numbered runs. It is the only box whose
    ''' GotFocus also selects its text.
    ''' </summary>
    Private Sub MaskedTextBox41_GotFocus(sender As Object, e As EventArgs) Handles MaskedTextBox41.GotFocus
        MaskedTextBox41.BackColor = Color.PaleGoldenrod
        Label44.Visible = True
        Label45.Visible = True
        ' SelectAll runs after the colour and labels change, so the whole current value is
        ' highlighted and the next keystroke replaces it rather than being inserted among the
        ' existing characters.
        MaskedTextBox41.SelectAll()
    End Sub
    ''' <summary>
    ''' Only the look is undone on leaving: the highlight goes and Label44 and Label45 are hidden,
    ''' while the text is left unchanged.
    ''' </summary>
    Private Sub MaskedTextBox41_LostFocus(sender As Object, e As EventArgs) Handles MaskedTextBox41.LostFocus
        MaskedTextBox41.BackColor = Color.White
        Label44.Visible = False
        Label45.Visible = False
    End Sub

#Region "DERSLIK EKLE SIL"
    ''' <summary>
    ''' Deletes the classroom named by the grid's current cell. DerslikSil receives that cell's
    ''' text, not a row key, so whichever cell is current supplies the name. The user confirms
    ''' first; then the table is reloaded, the grid refreshed and the entry box cleared.
    ''' </summary>
    Private Sub Label161_Click(sender As Object, e As EventArgs) Handles Label161.Click

        ' With no rows there is no current cell to read, so the handler stops before
        ' CurrentCell.Value is touched.
        If DersliklerDataGridView.Rows.Count = 0 Then Exit Sub

        ' The prompt shows the trimmed name so the user sees what will go. YesNo allows only Yes
        ' or No, and only No returns early, so Yes always continues to the delete.
        If MsgBox("     " & Trim(DersliklerDataGridView.CurrentCell.Value) & " Adli Dersligi Silmek Uzeresiniz. Bu Dersligi Silmek Istediginizden Emin Misiniz?", MsgBoxStyle.YesNo, "Derslik Silme Onayi") = MsgBoxResult.No Then Exit Sub

        ' The same Trim is applied here as in the prompt, so the name passed to DerslikSil matches
        ' the name the user confirmed.
        DersliklerTableAdapter.DerslikSil(Trim(DersliklerDataGridView.CurrentCell.Value))
        ' Fill reads Database2DataSet.Derslikler again through the adapter after the delete, so
        ' the rows shown afterwards come from the table as it now stands.
        DersliklerTableAdapter.Fill(Database2DataSet.Derslikler)
        ' DerslikDgvBoyutlandir runs after Fill so that it works on the reloaded rows rather than
        ' the old ones.
        DerslikDgvBoyutlandir()

        ' Clearing and selecting TextBox1 leaves the new-name box empty with the cursor in it,
        ' ready for the next entry.
        TextBox1.Text = ""
        TextBox1.Select()
    End Sub
    ''' <summary>
    ''' Adds a classroom in four steps. It rejects an empty name, asks DerslikKacTaneVar whether the
    ''' name is already stored, inserts the name in proper case, then reloads and refreshes the grid
    ''' as the delete does. Every early exit shows a message box first.
    ''' </summary>
    Private Sub Label162_Click(sender As Object, e As EventArgs) Handles Label162.Click

        ' Because of Trim, a box holding only spaces counts as empty. In that case the box is left
        ' as it is and no database call is made.
        If Trim(TextBox1.Text) = "" Then
            MsgBox("     Lutfen 'Yeni Derslik Adi' Kutusuna Eklemek Istediginiz Dersligin Adini Yazdiktan Sonra 'Ekle' Butonuna Basiniz", MsgBoxStyle.OkOnly, "Derslik Adini Yazmadiniz.!")
            Exit Sub
        End If

        ' The count is taken for the trimmed text as typed. The proper-case conversion is applied
        ' only later, at insert.
        Dim a As Integer = DersliklerTableAdapter.DerslikKacTaneVar(Trim(TextBox1.Text))

        ' A count of 1 is treated as already stored: the user is told, the box is cleared and
        ' refocused, and nothing is inserted. A count of 0 falls through to the insert.
        If a = 1 Then
            MsgBox("     " & Trim(TextBox1.Text) & " Adli Dersligi Daha Once Kaydetmissiniz. Lutfen Farkli Bir Derslik Adi Girin", MsgBoxStyle.OkOnly, "Derslik Daha Once Kaydedilmis.!")
            TextBox1.Text = ""
            TextBox1.Select()
            Exit Sub
        End If

        ' The name is trimmed, lower-cased, then put into proper case before it is stored. For
        ' example, "  MAIN HALL  " is saved as "Main Hall" and "music room" as "Music Room".
        DersliklerTableAdapter.Insert(StrConv(LCase(Trim(TextBox1.Text)), VbStrConv.ProperCase))
        ' Reloading after the insert makes the new name appear among the rows.
        ' DerslikDgvBoyutlandir then runs in the same order as after a delete.
        DersliklerTableAdapter.Fill(Database2DataSet.Derslikler)
        DerslikDgvBoyutlandir()
        ' The box is cleared after a successful insert as well as after a duplicate, so both paths
        ' leave it empty and focused.
        TextBox1.Text = ""
        TextBox1.Select()
    End Sub
#End Region

#Region "BRANS EKLE SIL"
    ''' <summary>
    ''' Follows the same delete flow as for classrooms, applied to the subjects grid, BransSil and
    ''' Database2DataSet.Branslar, with TextBox2 as the entry box it clears afterwards.
    ''' </summary>
    Private Sub Label164_Click(sender As Object, e As EventArgs) Handles Label164.Click

        ' An empty subjects grid has no current cell, so the handler exits before trying to read
        ' one.
        If BranslarDataGridView.Rows.Count = 0 Then Exit Sub

        ' Only the No answer stops the delete. The trimmed current-cell text shown here is the
        ' same text passed to BransSil below.
        If MsgBox("     " & Trim(BranslarDataGridView.CurrentCell.Value) & " Adli Bransi Silmek Uzeresiniz. Bu Bransi Silmek Istediginizden Emin Misiniz?", MsgBoxStyle.YesNo, "Brans Silme Onayi") = MsgBoxResult.No Then Exit Sub

        ' BransSil runs before Fill, so the reload reads the table after the delete, and
        ' BransDgvBoyutlandir then works on the reloaded rows.
        BranslarTableAdapter.BransSil(Trim(BranslarDataGridView.CurrentCell.Value))
        BranslarTableAdapter.Fill(Database2DataSet.Branslar)
        BransDgvBoyutlandir()

        TextBox2.Text = ""
        TextBox2.Select()
    End Sub
    ''' <summary>
    ''' Adds a subject with the same checks as the classroom add. The trimmed text must not be
    ''' empty, and BransKacTaneVar must not report 1, before the proper-cased name is inserted.
    ''' </summary>
    Private Sub Label165_Click(sender As Object, e As EventArgs) Handles Label165.Click
        If Trim(TextBox2.Text) = "" Then
            MsgBox("     Lutfen 'Yeni Brans Adi' Kutusuna Eklemek Istediginiz Bransin Adini Yazdiktan Sonra 'Ekle' Butonuna Basiniz", MsgBoxStyle.OkOnly, "Brans Adini Yazmadiniz.!")
            Exit Sub
        End If

        ' BransKacTaneVar gets the trimmed, unconverted text, and its result decides between the
        ' duplicate message and the insert.
        Dim a As Integer = BranslarTableAdapter.BransKacTaneVar(Trim(TextBox2.Text))

        ' On a count of 1 the typed name is quoted in the message. The box is then cleared and
        ' given focus again so a different name can be typed.
        If a = 1 Then
            MsgBox("     " & Trim(TextBox2.Text) & " Adli Bransi Daha Once Kaydetmissiniz. Lutfen Farkli Bir Brans Adi Girin", MsgBoxStyle.OkOnly, "Brans Adi Daha Once Kaydedilmis.!")
            TextBox2.Text = ""
            TextBox2.Select()
            Exit Sub
        End If

        ' Uses the same conversion as for classrooms: "  physics  " is stored as "Physics" and
        ' "PHYSICAL EDUCATION" as "Physical Education".
        BranslarTableAdapter.Insert(StrConv(LCase(Trim(TextBox2.Text)), VbStrConv.ProperCase))
        BranslarTableAdapter.Fill(Database2DataSet.Branslar)
        BransDgvBoyutlandir()
        TextBox2.Text = ""
        TextBox2.Select()

    End Sub
#End Region

#Region "SINIF EKLE SIL"
    ''' <summary>
    ''' Deletes the student class named by the current cell of OgrenciSiniflariDataGridView. It uses
    ''' the same empty-grid guard and Yes/No confirmation as the other two deletes, and the adapter
    ''' method here is SinifSill.
    ''' </summary>
    Private Sub Label167_Click(sender As Object, e As EventArgs) Handles Label167.Click
        If OgrenciSiniflariDataGridView.Rows.Count = 0 Then Exit Sub

        If MsgBox("     " & Trim(OgrenciSiniflariDataGridView.CurrentCell.Value) & " Adli Sinifi Silmek Uzeresiniz. Bu Sinifi Silmek Istediginizden Emin Misiniz?", MsgBoxStyle.YesNo, "Sinif Silme Onayi") = MsgBoxResult.No Then Exit Sub

        ' SinifSill receives the trimmed name the user just confirmed. Fill and
        ' SinifDgvBoyutlandir follow, so the grid shows the table as it stands after the delete.
        OgrenciSiniflariTableAdapter.SinifSill(Trim(OgrenciSiniflariDataGridView.CurrentCell.Value))
        OgrenciSiniflariTableAdapter.Fill(Database2DataSet.OgrenciSiniflari)
        SinifDgvBoyutlandir()

        TextBox3.Text = ""
        TextBox3.Select()
    End Sub
    ''' <summary>
    ''' Adds a student class. Unlike the other two adds it has a third check, rejecting the reserved
    ''' name "(Grup)" between the empty check and the duplicate check.
    ''' </summary>
    Private Sub Label168_Click(sender As Object, e As EventArgs) Handles Label168.Click
        If Trim(TextBox3.Text) = "" Then
            MsgBox("     Lutfen 'Yeni Sinif Adi' Kutusuna Eklemek Istediginiz Sinifin Adini Yazdiktan Sonra 'Ekle' Butonuna Basiniz", MsgBoxStyle.OkOnly, "Sinif Adini Yazmadiniz.!")
            Exit Sub
        End If

        ' The trimmed text is compared with "(Grup)" before any database call, so " (Grup) " typed
        ' with spaces is caught too. The message says the program uses this name to mark group
        ' lessons, and the box is not cleared on this exit.
        If String.Equals(Trim(TextBox3.Text), "(Grup)", StringComparison.OrdinalIgnoreCase) Then
            MsgBox("          (Grup) Adi Program Tarafindan Grup Derslerini Tanimlamak Amaciyla Kullanildigindan, Sinif Adina (Grup) Verilemez", MsgBoxStyle.OkOnly, "Farkli Isim Girin")
            Exit Sub
        End If

        ' This line is reached only for a non-empty name other than "(Grup)". SinifKacTaneVar
        ' counts stored classes matching that trimmed name.
        Dim a As Integer = OgrenciSiniflariTableAdapter.SinifKacTaneVar(Trim(TextBox3.Text))

        ' A count of 1 shows the message, clears and refocuses the box, and returns without
        ' inserting. A count of 0 continues to the insert.
        If a = 1 Then
            MsgBox("     " & Trim(TextBox3.Text) & " Adli Sinifi Daha Once Kaydetmissiniz. Lutfen Farkli Bir Sinif Adi Girin", MsgBoxStyle.OkOnly, "Sinif Daha Once Kaydedilmis.!")
            TextBox3.Text = ""
            TextBox3.Select()
            Exit Sub
        End If

        ' The class name is stored in proper case, so "year two" becomes "Year Two". Fill then
        ' reloads Database2DataSet.OgrenciSiniflari so the new class is listed.
        OgrenciSiniflariTableAdapter.Insert(StrConv(LCase(Trim(TextBox3.Text)), VbStrConv.ProperCase))
        OgrenciSiniflariTableAdapter.Fill(Database2DataSet.OgrenciSiniflari)
        SinifDgvBoyutlandir()
        ' Clearing and selecting TextBox3 leaves the box empty and focused for the next class
        ' name.
        TextBox3.Text = ""
        TextBox3.Select()

    End Sub
#End Region

End Class
