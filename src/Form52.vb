Imports System.Data.SqlServerCe
Imports System.Runtime.InteropServices

''' <summary>
''' Shows a receipt preview and prints it. The caller fills the public fields, and the form reads
''' the school's header and logo data from the Bilgiler table through a hidden grid. Each option
''' control reassigns PrintPreviewControl1.Document so the preview is drawn again by
''' PrintDocument1_PrintPage.
''' </summary>
Public Class Form52


#Region "SAYIYI YAZIYA ÇEVİRME"
    ''' <summary>
    ''' The receipt data below is read on every PrintPage pass, so it must be set before the preview
    ''' first renders. Later changes show only after the preview is redrawn.
    ''' </summary>
    Public OdenecekTutar As String
    Public OdenecekKurus As String
    Public TeslimAlan As String
    Public TeslimEden As String
    Public Notumuz As String
    Public MakbuzNo As String
    Public OgrenciNo As String
    Public AdiSoyadi As String
    Public Sinifi As String
    Public Tarihimiz As Date
    ''' <summary>
    ''' Spells out one group of up to three digits with the Birler, Onlar and Yuzler tables. Index 0
    ''' of each table is left as Nothing, so a zero digit adds no text. For example, "305" gives
    ''' "UCYUZ" + "" + "BES" = "UCYUZBES".
    ''' </summary>
    Public Function AltBasamakOku(ByVal Gelen As String)
        Dim userInt As String = ""
        Dim Birler(9) As String
        Dim Onlar(9) As String
        Dim Yuzler(9) As String

        Birler(1) = "BIR"
        Birler(2) = "IKI"
        Birler(3) = "UC"
        Birler(4) = "DORT"
        Birler(5) = "BES"
        Birler(6) = "ALTI"
        Birler(7) = "YEDI"
        Birler(8) = "SEKIZ"
        Birler(9) = "DOKUZ"

        Onlar(1) = "ON"
        Onlar(2) = "YIRMI"
        Onlar(3) = "OTUZ"
        Onlar(4) = "KIRK"
        Onlar(5) = "ELLI"
        Onlar(6) = "ALTMIS"
        Onlar(7) = "YETMIS"
        Onlar(8) = "SEKSEN"
        Onlar(9) = "DOKSAN"

        Yuzler(1) = "YUZ"
        Yuzler(2) = "IKIYUZ"
        Yuzler(3) = "UCYUZ"
        Yuzler(4) = "DORTYUZ"
        Yuzler(5) = "BESYUZ"
        Yuzler(6) = "ALTIYUZ"
        Yuzler(7) = "YEDIYUZ"
        Yuzler(8) = "SEKIZYUZ"
        Yuzler(9) = "DOKUZYUZ"


        userInt = ""

        ' Passing the input through Val removes leading zeros before the length test. For example,
        ' "045" becomes "45", a two-digit group, and gives Onlar(4)+Birler(5) = "KIRKBES". A group
        ' of "0" lands on Birler(0) and adds nothing, and any length other than 1 to 3 returns "".
        Gelen = Val(Gelen)

        If Len(Gelen) = 1 Then userInt = Birler(Val(Gelen))

        If Len(Gelen) = 2 Then userInt = Onlar(Val(Mid(Gelen, 1, 1))) + Birler(Val(Mid(Gelen, 2, 1)))

        If Len(Gelen) = 3 Then userInt = Yuzler(Val(Mid(Gelen, 1, 1))) + Onlar(Val(Mid(Gelen, 2, 1))) + Birler(Val(Mid(Gelen, 3, 1)))

        Return userInt
    End Function

    ''' <summary>
    ''' Spells out a whole number of up to 15 digits as one unspaced word. It pads to 15 characters
    ''' and reads five three-digit groups from the left: TRILYON, MILYAR, MILYON, BIN, then units.
    ''' Zero groups are skipped, so zero yields "".
    ''' </summary>
    Public Function Oku(ByVal Okunacak As String)
        Dim userInt As String = ""

        ' Left-padding fixes each scale at a known position. For example, 1250 becomes
        ' "000000000001250": characters 10-12 are the thousands group and 13-15 are the units.
        While Len(Okunacak) < 15
            Okunacak = "0" & Okunacak
        End While

        If Val(Mid(Okunacak, 1, 3)) > 0 Then userInt = userInt & AltBasamakOku(Mid(Okunacak, 1, 3)) & "TRILYON"

        If Val(Mid(Okunacak, 4, 3)) > 0 Then userInt = userInt & AltBasamakOku(Mid(Okunacak, 4, 3)) & "MILYAR"

        If Val(Mid(Okunacak, 7, 3)) > 0 Then userInt = userInt & AltBasamakOku(Mid(Okunacak, 7, 3)) & "MILYON"

        If Val(Mid(Okunacak, 10, 3)) > 0 Then
            Dim OnuOkudur As String = AltBasamakOku(Mid(Okunacak, 10, 3))
            ' A thousands group of exactly one is written as plain "BIN". So 1250 reads "BIN" +
            ' "IKIYUZELLI" = "BINIKIYUZELLI", while 2000 reads "IKIBIN".
            If OnuOkudur = "BIR" Then OnuOkudur = ""
            userInt = userInt + OnuOkudur + "BIN"
        End If

        If Val(Mid(Okunacak, 13, 3)) > 0 Then userInt = userInt & AltBasamakOku(Mid(Okunacak, 13, 3))

        Return userInt
    End Function
#End Region

    Private Sub Form52_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' PrintPage reads this table by row position through BilgilerDataGridView. Rows 0 and 1
        ' hold the two header lines and rows 3 and 4 hold the logo width and height, so the fill
        ' must come before any page is drawn.
        Me.BilgilerTableAdapter.Fill(Me.Database2DataSet.Bilgiler)
        ' Mono adds the rows of this hidden grid during the Fill without their values; binding it again reads them.
        BilgilerDataGridView.DataSource = Nothing : BilgilerDataGridView.DataSource = BilgilerBindingSource

        PrintPreviewControl1.Zoom = 1
        ' These defaults (logo shown, single copy) fire the CheckedChanged handlers, which assign
        ' the document and trigger the first preview render.
        RadioButton1.Checked = True
        RadioButton3.Checked = True
        ' Moving each label onto its PictureBox lets the label's transparent background show that
        ' picture. Left and Top are then relative to the new parent, so 0,0 puts the label at the
        ' picture's corner.
        Label3.Parent = PictureBox15
        Label3.Left = 0
        Label3.Top = 0
        Label4.Parent = PictureBox9
        Label4.Left = 0
        Label4.Top = 0

    End Sub

    Private Sub Label7_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label7.MouseEnter
        ' Hover highlight. MouseLeave puts back the 242,242,242 background set in the designer,
        ' and the Label11 pair works the same way.
        Label7.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label7_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label7.MouseLeave
        Label7.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub Label11_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label11.MouseEnter
        Label11.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label11_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label11.MouseLeave
        Label11.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    ''' <summary>
    ''' Draws one page holding one receipt, or two when RadioButton4 is checked. Every position is
    ''' an offset from X and Y, and the second copy repeats the first at 570 units lower.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Dim p As New Rectangle
        Dim Y As Single
        Dim X As Single
        Dim XUst As New Font("Arial", 14, FontStyle.Bold, GraphicsUnit.Point, 0)
        Dim XUst2 As New Font("Arial", 18, FontStyle.Bold, GraphicsUnit.Point, 0)
        Dim XDigerBaslik As New Font("Arial", 10, FontStyle.Bold, GraphicsUnit.Point, 0)
        Dim XDigerBilgi As New Font("Arial", 10, FontStyle.Regular, GraphicsUnit.Point, 0)
        Dim XDigerBilgi1 As New Font("Arial", 10, FontStyle.Underline, GraphicsUnit.Point, 0)
        Dim Firca As New SolidBrush(Color.Black)

        p = e.MarginBounds
        ' The frame starts 70 units above and left of the margin corner, so the 765 by 515 receipt
        ' sits wider than the margin box.
        X = p.Left - 70
        Y = p.Top - 70

        Dim Pen1 As Pen
        Dim DashValues As Single() = {3.0F, 3.0F}
        Pen1 = New Pen(Color.Black, 1)
        Pen1.DashPattern = DashValues


        'Çerçeve
        e.Graphics.DrawRectangle(Pens.Black, X, Y, 765, 515)
        ' The second rectangle, 2 units larger on every side, makes the frame a double border.
        e.Graphics.DrawRectangle(Pens.Black, X - 2, Y - 2, 769, 519)
        If RadioButton4.Checked Then
            ' The dashed cut line at Y+542 sits in the gap between the first frame, which ends
            ' near Y+517, and the second, which starts at Y+568.
            e.Graphics.DrawLine(Pen1, X - 2, Y + 542, X + 767, Y + 542)
            e.Graphics.DrawRectangle(Pens.Black, X, Y + 570, 765, 515)
            e.Graphics.DrawRectangle(Pens.Black, X - 2, Y + 568, 769, 519)
        End If

        'Logo işlemleri
        Try
            If RadioButton1.Checked = True Then
                Dim M As Integer
                Dim P2 As Integer
                ' The stored logo dimensions are drawn at a quarter size. For example, a stored
                ' 400 gives M = 100. Assigning to Integer rounds any fraction.
                M = (Val(Trim(BilgilerDataGridView.Rows.Item(3).Cells.Item(1).Value)) / 4)
                P2 = (Val(Trim(BilgilerDataGridView.Rows.Item(4).Cells.Item(1).Value)) / 4)
                ' Form5.GeciciMi selects the Gecici.bmp image instead of logo.bmp. Both files are
                ' loaded from the Logo folder under the current directory on every page.
                ' The paths use / because the image file is opened by native code, which MONO_IOMAP does not map.
                If Form5.GeciciMi = False Then
                    Using Logo As Image = Image.FromFile(My.Computer.FileSystem.CurrentDirectory & "/Logo/logo.bmp")
                        e.Graphics.DrawImage(Logo, X + 40, Y + 50, M, P2)
                    End Using
                End If
                If Form5.GeciciMi = True Then
                    Using Logo As Image = Image.FromFile(My.Computer.FileSystem.CurrentDirectory & "/Logo/Gecici.bmp")
                        e.Graphics.DrawImage(Logo, X + 40, Y + 50, M, P2)
                    End Using
                End If
                ' Kazan shifts the two header lines down to line up with the logo's height. For
                ' example, P2 = 100 gives (85/2) = 42.5, which rounds to 42, so the first line
                ' lands at Y+78.
                Dim Kazan As Integer = ((P2 - 15) / 2)
                ' The header text starts just right of the logo, at X+45+M, so a wider logo pushes
                ' the text right.
                e.Graphics.DrawString(Trim(BilgilerDataGridView.Rows.Item(0).Cells.Item(1).Value), XUst, Firca, X + 45 + M, Y + 36 + Kazan)
                e.Graphics.DrawString(Trim(BilgilerDataGridView.Rows.Item(1).Cells.Item(1).Value), XUst, Firca, X + 45 + M, Y + 60 + Kazan)

                If RadioButton4.Checked Then
                    If Form5.GeciciMi = False Then
                        Using Logo As Image = Image.FromFile(My.Computer.FileSystem.CurrentDirectory & "/Logo/logo.bmp")
                            e.Graphics.DrawImage(Logo, X + 40, Y + 620, M, P2)
                        End Using
                    End If
                    If Form5.GeciciMi = True Then
                        Using Logo As Image = Image.FromFile(My.Computer.FileSystem.CurrentDirectory & "/Logo/Gecici.bmp")
                            e.Graphics.DrawImage(Logo, X + 40, Y + 620, M, P2)
                        End Using
                    End If
                    e.Graphics.DrawString(Trim(BilgilerDataGridView.Rows.Item(0).Cells.Item(1).Value), XUst, Firca, X + 45 + M, Y + 606 + Kazan)
                    e.Graphics.DrawString(Trim(BilgilerDataGridView.Rows.Item(1).Cells.Item(1).Value), XUst, Firca, X + 45 + M, Y + 630 + Kazan)
                End If

            Else
                ' With no logo, the header lines take the logo's place at X+40, 24 units apart.
                e.Graphics.DrawString(Trim(BilgilerDataGridView.Rows.Item(0).Cells.Item(1).Value), XUst, Firca, X + 40, Y + 50)
                e.Graphics.DrawString(Trim(BilgilerDataGridView.Rows.Item(1).Cells.Item(1).Value), XUst, Firca, X + 40, Y + 74)
                If RadioButton4.Checked Then
                    e.Graphics.DrawString(Trim(BilgilerDataGridView.Rows.Item(0).Cells.Item(1).Value), XUst, Firca, X + 40, Y + 620)
                    e.Graphics.DrawString(Trim(BilgilerDataGridView.Rows.Item(1).Cells.Item(1).Value), XUst, Firca, X + 40, Y + 644)
                End If
            End If
        Catch ex As Exception

        End Try


        'Başlık
        e.Graphics.DrawString("TAHSILAT MAKBUZU", XUst2, Firca, X + 450, Y + 45)


        'Küçük Çerçeve kısmı Üstte
        e.Graphics.DrawRectangle(Pens.Black, X + 444, Y + 80, 275, 34)
        e.Graphics.FillRectangle(Brushes.LightGray, X + 445, Y + 81, 273, 32)
        ' Amount in figures, framed by hashes. For example, "150" and "50" show as "#150,50# TL".
        ' The kuruş string is printed exactly as given, with no padding.
        e.Graphics.DrawString("#" & Trim(OdenecekTutar) & "," & Trim(OdenecekKurus) & "# TL", XUst, Firca, X + 450, Y + 86)
        e.Graphics.DrawString("Tarih", XDigerBaslik, Firca, X + 450, Y + 130)
        e.Graphics.DrawString("Makbuz No", XDigerBaslik, Firca, X + 450, Y + 153)
        e.Graphics.DrawString(": " & Tarihimiz, XDigerBilgi, Firca, X + 530, Y + 130)
        e.Graphics.DrawString(": " & MakbuzNo, XDigerBilgi, Firca, X + 530, Y + 153)
        e.Graphics.DrawString("Ogrenci No", XDigerBaslik, Firca, X + 40, Y + 180)
        e.Graphics.DrawString("Adi ve Soyadi", XDigerBaslik, Firca, X + 40, Y + 200)
        e.Graphics.DrawString("Sinifi", XDigerBaslik, Firca, X + 40, Y + 220)
        e.Graphics.DrawString(": " & OgrenciNo, XDigerBilgi, Firca, X + 170, Y + 180)
        e.Graphics.DrawString(": " & AdiSoyadi, XDigerBilgi, Firca, X + 170, Y + 200)
        e.Graphics.DrawString(": " & Sinifi, XDigerBilgi, Firca, X + 170, Y + 220)
        e.Graphics.DrawString("Yukarida bilgileri verilen kurumumuz ogrencisine ait ders bedeli olarak, yalnız;", XDigerBilgi, Firca, X + 140, Y + 270)
        e.Graphics.DrawRectangle(Pens.Black, X + 133, Y + 296, 495, 22)
        e.Graphics.FillRectangle(Brushes.LightGray, X + 134, Y + 297, 493, 20)

        ' The kuruş text is tested first. So "00" prints lira only, even when the lira amount is
        ' also zero, which gives "#TL#". Otherwise a zero lira amount prints kuruş only, and any
        ' other amount prints both, such as 150,50 giving "#YUZELLITLELLIKURUŞ#".
        If Trim(OdenecekKurus) = "00" Then
            e.Graphics.DrawString("#" & Oku(Val(OdenecekTutar)) & "TL#", XDigerBilgi, Firca, X + 140, Y + 299)
        ElseIf Val(OdenecekTutar) = 0 Then
            e.Graphics.DrawString("#" & Oku(Val(OdenecekKurus)) & "KURUŞ#", XDigerBilgi, Firca, X + 140, Y + 299)
        Else
            e.Graphics.DrawString("#" & Oku(Val(OdenecekTutar)) & "TL" & Oku(Val(OdenecekKurus)) & "KURUŞ#", XDigerBilgi, Firca, X + 140, Y + 299)
        End If

        e.Graphics.DrawString("Tahsil edilmistir.", XDigerBilgi, Firca, X + 140, Y + 328)
        e.Graphics.DrawString("ODEMEYI YAPAN                                   ODEMEYI ALAN", XDigerBilgi1, Firca, X + 260, Y + 380)
        e.Graphics.DrawString(TeslimEden, XDigerBilgi, Firca, X + 260, Y + 450)
        e.Graphics.DrawString(TeslimAlan, XDigerBilgi, Firca, X + 520, Y + 450)

        ' The note line is drawn only when the note is not blank. Trim turns an unset (Nothing)
        ' note into "", so it is skipped too.
        If Not Trim(Notumuz) = "" Then
            e.Graphics.DrawString("NOT :" & Notumuz, XDigerBilgi, Firca, X + 40, Y + 520)
        End If

        '############################### 4Lü #########################
        If RadioButton4.Checked Then
            ' This repeats the upper receipt exactly, with each Y offset increased by 570, for
            ' example 45 to 615 and 520 to 1090. Any layout change must be made in both places.
            e.Graphics.DrawString("TAHSILAT MAKBUZU", XUst2, Firca, X + 450, Y + 615)

            'Küçük Çerçeve kısmı Üstte
            e.Graphics.DrawRectangle(Pens.Black, X + 444, Y + 650, 275, 34)
            e.Graphics.FillRectangle(Brushes.LightGray, X + 445, Y + 651, 273, 32)
            e.Graphics.DrawString("#" & Trim(OdenecekTutar) & "," & Trim(OdenecekKurus) & "# TL", XUst, Firca, X + 450, Y + 656)
            e.Graphics.DrawString("Tarih", XDigerBaslik, Firca, X + 450, Y + 700)
            e.Graphics.DrawString("Makbuz No", XDigerBaslik, Firca, X + 450, Y + 723)
            e.Graphics.DrawString(": " & Tarihimiz, XDigerBilgi, Firca, X + 530, Y + 700)
            e.Graphics.DrawString(": " & MakbuzNo, XDigerBilgi, Firca, X + 530, Y + 723)
            e.Graphics.DrawString("Ogrenci No", XDigerBaslik, Firca, X + 40, Y + 750)
            e.Graphics.DrawString("Adi ve Soyadi", XDigerBaslik, Firca, X + 40, Y + 770)
            e.Graphics.DrawString("Sinifi", XDigerBaslik, Firca, X + 40, Y + 790)
            e.Graphics.DrawString(": " & OgrenciNo, XDigerBilgi, Firca, X + 170, Y + 750)
            e.Graphics.DrawString(": " & AdiSoyadi, XDigerBilgi, Firca, X + 170, Y + 770)
            e.Graphics.DrawString(": " & Sinifi, XDigerBilgi, Firca, X + 170, Y + 790)
            e.Graphics.DrawString("Yukarida bilgileri verilen kurumumuz ogrencisine ait ders bedeli olarak, yalnız;", XDigerBilgi, Firca, X + 140, Y + 840)
            e.Graphics.DrawRectangle(Pens.Black, X + 133, Y + 866, 495, 22)
            e.Graphics.FillRectangle(Brushes.LightGray, X + 134, Y + 867, 493, 20)

            If Trim(OdenecekKurus) = "00" Then
                e.Graphics.DrawString("#" & Oku(Val(OdenecekTutar)) & "TL#", XDigerBilgi, Firca, X + 140, Y + 869)
            ElseIf Val(OdenecekTutar) = 0 Then
                e.Graphics.DrawString("#" & Oku(Val(OdenecekKurus)) & "KURUŞ#", XDigerBilgi, Firca, X + 140, Y + 869)
            Else
                e.Graphics.DrawString("#" & Oku(Val(OdenecekTutar)) & "TL" & Oku(Val(OdenecekKurus)) & "KURUŞ#", XDigerBilgi, Firca, X + 140, Y + 869)
            End If

            e.Graphics.DrawString("Tahsil edilmistir.", XDigerBilgi, Firca, X + 140, Y + 898)
            e.Graphics.DrawString("ODEMEYI YAPAN                                   ODEMEYI ALAN", XDigerBilgi1, Firca, X + 260, Y + 950)
            e.Graphics.DrawString(TeslimEden, XDigerBilgi, Firca, X + 260, Y + 1020)
            e.Graphics.DrawString(TeslimAlan, XDigerBilgi, Firca, X + 520, Y + 1020)
            If Not Trim(Notumuz) = "" Then
                e.Graphics.DrawString("NOT :" & Notumuz, XDigerBilgi, Firca, X + 40, Y + 1090)
            End If
        End If
        XUst.Dispose()
        XUst2.Dispose()
        XDigerBaslik.Dispose()
        XDigerBilgi.Dispose()
        XDigerBilgi1.Dispose()
        Firca.Dispose()
        Pen1.Dispose()
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        ' Anti-aliasing smooths only the on-screen preview. Reassigning Document makes the preview
        ' render again with the new setting.
        PrintPreviewControl1.UseAntiAlias = CheckBox1.Checked
        PrintPreviewControl1.Document = PrintDocument1
    End Sub

    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        ' This fires for both Evet and Hayir, because checking one radio button unchecks the
        ' other. Either way the preview is redrawn with or without the logo.
        PrintPreviewControl1.Document = PrintDocument1
    End Sub

    Private Sub RadioButton3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton3.CheckedChanged
        ' The Checked test stops a second redraw from the button that is being unchecked when the
        ' copy count changes.
        If RadioButton3.Checked = True Then
            PrintPreviewControl1.Document = PrintDocument1
        End If
    End Sub

    Private Sub RadioButton4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton4.CheckedChanged
        If RadioButton4.Checked = True Then
            PrintPreviewControl1.Document = PrintDocument1
        End If
    End Sub

#Region "MOUSEWHEEL İLE PREVİEWCONTROL'U KONTROL ETTİRMEK"
    ''' <summary>
    ''' Win32 message and scroll-bar command codes. The WndProc below passes the same values as
    ''' plain numbers: 2 for page up, 3 for page down and 8 for end scroll.
    ''' </summary>
    Private Const WM_MOUSEWHEEL As Integer = &H20A
    Private Const WM_VSCROLL As Integer = &H115
    Private Const SB_LINEUP As Integer = 0
    Private Const SB_LINEDOWN As Integer = 1
    Private Const SB_PAGEUP As Integer = 2
    Private Const SB_PAGEDOWN As Integer = 3
    Private Const SB_ENDSCROLL As Integer = 8

    <DllImport("user32.dll", CharSet:=CharSet.Auto, SetLastError:=True)> _
    Private Shared Function SendMessage(hWnd As IntPtr, msg As Integer, wp As IntPtr, lp As IntPtr) As IntPtr
    End Function

    ''' <summary>
    ''' Turns mouse-wheel turns on the form into page scrolls of the preview. The message is then
    ''' still passed to the base WndProc.
    ''' </summary>
    Protected Overrides Sub WndProc(ByRef m As Message)
        If m.Msg = WM_MOUSEWHEEL Then
            Dim d As Integer
            ' The wheel delta is the signed high word of WParam's low 32 bits, so shifting them
            ' right keeps its sign. A negative delta means the wheel turned toward the user, which
            ' pages down.
            d = CInt((m.WParam.ToInt64() << 32) >> 48)
            If d < 0 Then
                SendMessage(PrintPreviewControl1.Handle, WM_VSCROLL, New IntPtr(3), IntPtr.Zero)
            Else
                SendMessage(PrintPreviewControl1.Handle, WM_VSCROLL, New IntPtr(2), IntPtr.Zero)
            End If
            ' The end-scroll message completes the scroll sequence after each page step.
            SendMessage(PrintPreviewControl1.Handle, WM_VSCROLL, New IntPtr(8), IntPtr.Zero)
        End If
        MyBase.WndProc(m)
    End Sub
#End Region

    ''' <summary>
    ''' Printing needs two confirmations: page setup, then the print dialog. Cancelling either one
    ''' prints nothing. The preview is redrawn after page setup, so it shows the new paper and
    ''' margins before the print choice.
    ''' </summary>
    Private Sub Label11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label11.Click
        Dim DialogResult As DialogResult
        DialogResult = PageSetupDialog1.ShowDialog()
        If DialogResult = DialogResult.OK Then
            PrintDialog1.AllowSomePages = True
            PrintDialog1.ShowHelp = True
            PrintPreviewControl1.Document = PrintDocument1
            DialogResult = PrintDialog1.ShowDialog()
            If DialogResult = DialogResult.OK Then
                ' Mono: once the preview has drawn the document, its Print goes to the preview; this sends it to the printer.
                PrintDocument1.PrintController = New YaziciDenetleyici
                PrintDocument1.Print()
            End If
        End If
    End Sub

    Private Sub Label7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label7.Click
        ' The form has no control box, so this label is the way to close it.
        Dispose()
    End Sub
    
End Class
