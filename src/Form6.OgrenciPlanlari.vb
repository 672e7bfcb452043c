Partial Public Class Form6
    Inherits System.Windows.Forms.Form

    Friend WithEvents Panel19 As System.Windows.Forms.Panel

    ''' <summary>
    ''' Copies the selected plan from DataGridView6 into the label arrays and DataGridView2, then
    ''' hides the selection panel.
    ''' </summary>
    Private Sub Label224_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label224.Click
        If Len(Trim(Label278.Text)) = 0 Then
            MsgBox("          Lutfen Once Listeden Yuklemek Istediginiz Plani Seciniz", , "Plan Secilmemis")
            Exit Sub
        End If

        ' The plan row comes from the grid's current cell, so a current cell must exist when a
        ' name is shown in Label278.
        Dim SeciliSatir As Integer = DataGridView6.CurrentCell.RowIndex

        ' The loop variable is an Object, so the index arithmetic below is late-bound; a count of
        ' zero skips the loop and only hides the panel.
        For SaatSayi As Object = 1 To SaatlerDataGridView.Rows(0).Cells(0).Value 'Burasi izin verilen(denetlenen alan) saat sayisi ile ayni. Yani bos gecilecek saatten itibaren sacma sapan degerler atiliyor.
            HficiLabelOgr(SaatSayi - 1).Text = SaatlerDataGridView.Rows(0).Cells.Item(SaatSayi).Value
            HfsonuLabelOgr(SaatSayi - 1).Text = SaatlerDataGridView.Rows(1).Cells.Item(SaatSayi).Value

            ' Only the exact value "a" shows the free icon; any other value shows the blocked
            ' icon. Example: hour 3 reads cell 3 for column 0 and cell 43 for column 2.
            If DataGridView6.Rows(SeciliSatir).Cells.Item(SaatSayi).Value = "a" Then
                DataGridView2.Rows(SaatSayi - 1).Cells(0).Value = My.Resources.Bos20
                DataGridView2.Rows(SaatSayi - 1).Cells(0).ToolTipText = "Bos"
            Else
                DataGridView2.Rows(SaatSayi - 1).Cells(0).Value = My.Resources.Dolu20
                DataGridView2.Rows(SaatSayi - 1).Cells(0).ToolTipText = "Dolu"
            End If

            If DataGridView6.Rows(SeciliSatir).Cells.Item(SaatSayi + 20).Value = "a" Then
                DataGridView2.Rows(SaatSayi - 1).Cells(1).Value = My.Resources.Bos20
                DataGridView2.Rows(SaatSayi - 1).Cells(1).ToolTipText = "Bos"
            Else
                DataGridView2.Rows(SaatSayi - 1).Cells(1).Value = My.Resources.Dolu20
                DataGridView2.Rows(SaatSayi - 1).Cells(1).ToolTipText = "Dolu"
            End If

            If DataGridView6.Rows(SeciliSatir).Cells.Item(SaatSayi + 40).Value = "a" Then
                DataGridView2.Rows(SaatSayi - 1).Cells(2).Value = My.Resources.Bos20
                DataGridView2.Rows(SaatSayi - 1).Cells(2).ToolTipText = "Bos"
            Else
                DataGridView2.Rows(SaatSayi - 1).Cells(2).Value = My.Resources.Dolu20
                DataGridView2.Rows(SaatSayi - 1).Cells(2).ToolTipText = "Dolu"
            End If

            If DataGridView6.Rows(SeciliSatir).Cells.Item(SaatSayi + 60).Value = "a" Then
                DataGridView2.Rows(SaatSayi - 1).Cells(3).Value = My.Resources.Bos20
                DataGridView2.Rows(SaatSayi - 1).Cells(3).ToolTipText = "Bos"
            Else
                DataGridView2.Rows(SaatSayi - 1).Cells(3).Value = My.Resources.Dolu20
                DataGridView2.Rows(SaatSayi - 1).Cells(3).ToolTipText = "Dolu"
            End If

            If DataGridView6.Rows(SeciliSatir).Cells.Item(SaatSayi + 80).Value = "a" Then
                DataGridView2.Rows(SaatSayi - 1).Cells(4).Value = My.Resources.Bos20
                DataGridView2.Rows(SaatSayi - 1).Cells(4).ToolTipText = "Bos"
            Else
                DataGridView2.Rows(SaatSayi - 1).Cells(4).Value = My.Resources.Dolu20
                DataGridView2.Rows(SaatSayi - 1).Cells(4).ToolTipText = "Dolu"
            End If

            If DataGridView6.Rows(SeciliSatir).Cells.Item(SaatSayi + 100).Value = "a" Then
                DataGridView2.Rows(SaatSayi - 1).Cells(5).Value = My.Resources.Bos20
                DataGridView2.Rows(SaatSayi - 1).Cells(5).ToolTipText = "Bos"
            Else
                DataGridView2.Rows(SaatSayi - 1).Cells(5).Value = My.Resources.Dolu20
                DataGridView2.Rows(SaatSayi - 1).Cells(5).ToolTipText = "Dolu"
            End If

            If DataGridView6.Rows(SeciliSatir).Cells.Item(SaatSayi + 120).Value = "a" Then
                DataGridView2.Rows(SaatSayi - 1).Cells(6).Value = My.Resources.Bos20
                DataGridView2.Rows(SaatSayi - 1).Cells(6).ToolTipText = "Bos"
            Else
                DataGridView2.Rows(SaatSayi - 1).Cells(6).Value = My.Resources.Dolu20
                DataGridView2.Rows(SaatSayi - 1).Cells(6).ToolTipText = "Dolu"
            End If
        Next


        ' Hides the panel and shrinks it to 1 by 1 at position (2,2), the same steps
        ' Label226_Click performs.
        Panel19.Visible = False
        Panel19.Width = 1
        Panel19.Height = 1
        Panel19.Top = 2
        Panel19.Left = 2
    End Sub
    ''' <summary>
    ''' Deletes the named plan after a Yes/No confirmation, then reloads the plan table.
    ''' </summary>
    Private Sub Label225_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label225.Click
        If Len(Trim(Label278.Text)) = 0 Then
            MsgBox("          Lutfen Once Listeden Silmek Istediginiz Plani Seciniz", , "Plan Secilmemis")
            Exit Sub
        End If
        ' The dialog offers only Yes and No, so any answer other than No goes on to the delete.
        If MsgBox("          '" & Trim(Label278.Text) & "' Adli Plani Programdan Kalici Olarak Silmek Istediniz. Bu Silme Isleminden Bu Plana Bagli Ogrenciler Etkilenmeyecektir. Bu Islem Sadece Plani Siler." & Chr(13) & Chr(13) & "          Devam Edip Plani Silmek Istiyor Musunuz?", MsgBoxStyle.YesNo, "Silme Onayi") = MsgBoxResult.No Then
            Exit Sub
        End If

        ' Deletes by the trimmed name, so it matches the name shown in the confirmation message.
        DersKapatmaSinifTableAdapter.PlanSil(Trim(Label278.Text))
        ' Refilling DersKapatmaSinif drops the deleted plan from the bound data; the label arrays,
        ' DataGridView2 and Label278 are left as they were.
        Me.DersKapatmaSinifTableAdapter.Fill(Me.Database2DataSet.DersKapatmaSinif)
        MsgBox("          Planiniz Basariyla Silinmistir.", , "Silme Islemi Basarili")

    End Sub
    ''' <summary>
    ''' Closes the selection panel without loading anything, using the same hide-and-shrink steps as
    ''' after a load.
    ''' </summary>
    Private Sub Label226_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label226.Click
        Panel19.Visible = False
        Panel19.Width = 1
        Panel19.Height = 1
        Panel19.Top = 2
        Panel19.Left = 2
    End Sub

End Class
