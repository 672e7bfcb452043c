Imports System.Drawing.Printing
Imports System.Runtime.InteropServices

''' <summary>
''' Callers fill the public fields below before the form is shown, and the PrintPage handler reads
''' them each time the preview or the printer renders a page. The hidden Bilgiler grid supplies the
''' header text and logo size, and the radio buttons pick the layout.
''' </summary>
Public Class Form53

    ''' <summary>
    ''' All values are strings and are printed as given. OdenecekTutar holds the lira part and
    ''' OdenecekKurus the kuruş part; the words logic tests OdenecekKurus against the exact text
    ''' "00".
    ''' </summary>
    Public OdenecekTutar, OdenecekKurus, TeslimAlan, TeslimEden, Notumuz, MakbuzNo, OgretmenNo, AdiSoyadi, Bransi As String
    Public Tarihimiz As Date

#Region "Sayı Oku"

    ''' <summary>
    ''' Turns a group of up to three digits into uppercase Turkish words with no spaces. Val first
    ''' strips leading zeros, so "045" becomes "45", its length is 2, and the result is y1(4) &amp;
    ''' y(5) = "KIRKBES". A zero digit indexes element 0, which is never set, so it adds nothing:
    ''' "100" gives "YUZ". The result is untyped, and callers only pass non-zero groups.
    ''' </summary>
    Public Function AltBasamakOku(ByVal Gelen As String)
        Dim y(9), Oku, y1(9), y2(9) As String
        y(1) = "BIR"
        y(2) = "IKI"
        y(3) = "UC"
        y(4) = "DORT"
        y(5) = "BES"
        y(6) = "ALTI"
        y(7) = "YEDI"
        y(8) = "SEKIZ"
        y(9) = "DOKUZ"

        y1(1) = "ON"
        y1(2) = "YIRMI"
        y1(3) = "OTUZ"
        y1(4) = "KIRK"
        y1(5) = "ELLI"
        y1(6) = "ALTMIS"
        y1(7) = "YETMIS"
        y1(8) = "SEKSEN"
        y1(9) = "DOKSAN"

        y2(1) = "YUZ"
        y2(2) = "IKIYUZ"
        y2(3) = "UCYUZ"
        y2(4) = "DORTYUZ"
        y2(5) = "BESYUZ"
        y2(6) = "ALTIYUZ"
        y2(7) = "YEDIYUZ"
        y2(8) = "SEKIZYUZ"
        y2(9) = "DOKUZYUZ"

        Oku = ""
        Gelen = Val(Gelen)
        If Len(Gelen) = 1 Then Oku = y(Val(Gelen))
        If Len(Gelen) = 2 Then Oku = y1(Val(Mid(Gelen, 1, 1))) & y(Val(Mid(Gelen, 2, 1)))
        If Len(Gelen) = 3 Then Oku = y2(Val(Mid(Gelen, 1, 1))) & y1(Val(Mid(Gelen, 2, 1))) & y(Val(Mid(Gelen, 3, 1)))
        Return Oku
    End Function

    ''' <summary>
    ''' Left-pads the number to 15 digits and reads five 3-digit groups: trillions, billions,
    ''' millions, thousands, units. A group is named, followed by its scale word, only when it is
    ''' non-zero, so a zero input returns "". Example: "1250" pads to "000000000001250", giving
    ''' groups "001" and "250", which read as "BIN" and "IKIYUZELLI" for "BINIKIYUZELLI".
    ''' </summary>
    Public Function Oku(ByVal Okunacak As String)
        Dim OkunmusYazi As String
        OkunmusYazi = ""
        Do While Len(Okunacak) < 15
            Okunacak = "0" & Okunacak
        Loop
        If Val(Mid(Okunacak, 1, 3)) > 0 Then
            OkunmusYazi = OkunmusYazi & AltBasamakOku(Mid(Okunacak, 1, 3)) & "TRILYON"
        End If
        If Val(Mid(Okunacak, 4, 3)) > 0 Then
            OkunmusYazi = OkunmusYazi & AltBasamakOku(Mid(Okunacak, 4, 3)) & "MILYAR"
        End If
        If Val(Mid(Okunacak, 7, 3)) > 0 Then
            OkunmusYazi = OkunmusYazi & AltBasamakOku(Mid(Okunacak, 7, 3)) & "MILYON"
        End If
        If Val(Mid(Okunacak, 10, 3)) > 0 Then
            ' A lone one in the thousands group is dropped, giving "BIN" rather than "BIRBIN".
            ' Other groups keep "BIR", as in "BIRMILYON".
            Dim Birler As String = AltBasamakOku(Mid(Okunacak, 10, 3))
            Dim degisken As String = ""
            If Birler = "BIR" Then
                Birler = degisken
            End If
            OkunmusYazi = OkunmusYazi & Birler & "BIN"
        End If
        If Val(Mid(Okunacak, 13, 3)) > 0 Then
            OkunmusYazi = OkunmusYazi & AltBasamakOku(Mid(Okunacak, 13, 3))
        End If
        Return OkunmusYazi
    End Function

#End Region

    Private Sub Form53_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The Bilgiler rows feed the hidden grid that PrintPage reads by position: rows 0 and 1
        ' are header lines, rows 3 and 4 are the logo width and height. This fill must happen
        ' before the preview first renders.
        Me.BilgilerTableAdapter.Fill(Me.Database2DataSet.Bilgiler)
        ' Mono adds the rows of this hidden grid during the Fill without their values; binding it again reads them.
        BilgilerDataGridView.DataSource = Nothing : BilgilerDataGridView.DataSource = BilgilerBindingSource

        PrintPreviewControl1.Zoom = 1

        ' Setting these defaults raises their CheckedChanged handlers, and each handler reassigns
        ' the preview document.
        RadioButton1.Checked = True
        RadioButton3.Checked = True

        ' The labels have a transparent background, so moving them into the header picture boxes
        ' lets the image show behind the text. The coordinates become relative to the new parent.
        Label3.Parent = PictureBox19
        Label3.Left = 0
        Label3.Top = 0

        Label4.Parent = PictureBox15
        Label4.Left = 0
        Label4.Top = 0

    End Sub

    ''' <summary>
    ''' Hover highlight. The leave color must match the designer's 242 grey.
    ''' </summary>
    Private Sub Label7_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label7.MouseEnter
        Me.Label7.BackColor = Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(227, Byte), Integer))
    End Sub

    Private Sub Label7_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label7.MouseLeave
        Me.Label7.BackColor = Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
    End Sub

    Private Sub Label11_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label11.MouseEnter
        Me.Label11.BackColor = Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(227, Byte), Integer))
    End Sub

    Private Sub Label11_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label11.MouseLeave
        Me.Label11.BackColor = Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
    End Sub

    ''' <summary>
    ''' x and y sit 70 units left of and above the margin bounds. With the default 100 margins in
    ''' hundredths of an inch, that is 30. Two copies then reach y + 568 + 519 = 1117, or about 1147
    ''' from the page top, which still fits A4 height. Every element of the second copy is the first
    ''' one shifted down by 570.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Dim x As Single = e.MarginBounds.Left - 70
        Dim y As Single = e.MarginBounds.Top - 70
        Dim myFont1 As New Font("Arial", 14, FontStyle.Bold, GraphicsUnit.Point, 0)
        Dim myFont2, myFont3, myFont4 As Font
        myFont2 = New Font("Arial", 18, FontStyle.Bold, GraphicsUnit.Point, 0)
        myFont3 = New Font("Arial", 10, FontStyle.Bold, GraphicsUnit.Point, 0)
        myFont4 = New Font("Arial", 10, FontStyle.Regular, GraphicsUnit.Point, 0)
        Dim myFont5 As New Font("Arial", 10, FontStyle.Underline, GraphicsUnit.Point, 0)
        Dim myBrush As New SolidBrush(Color.Black)

        ' Double border: the outer rectangle is 2 units larger on every side than the inner one.
        e.Graphics.DrawRectangle(Pens.Black, x, y, 765, 515)
        e.Graphics.DrawRectangle(Pens.Black, x - 2, y - 2, 769, 519)

        Dim dashValues() As Single = {3, 3}
        Dim CizgiPen As New Pen(Color.Black, 1)
        CizgiPen.DashPattern = dashValues

        If RadioButton4.Checked Then
            ' The dashed cut line at y+542 lies between the first outer border's bottom (y+517)
            ' and the second copy's outer top (y+568).
            e.Graphics.DrawLine(CizgiPen, x - 2, y + 542, x + 767, y + 542)
            e.Graphics.DrawRectangle(Pens.Black, x, y + 570, 765, 515)
            e.Graphics.DrawRectangle(Pens.Black, x - 2, y + 568, 769, 519)
        End If

        ' Any failure here, such as a missing bitmap, fewer than five Bilgiler rows or a null
        ' cell, abandons the rest of the header for both copies. The rest of the voucher is still
        ' drawn.
        Try
            If RadioButton1.Checked Then
                ' Stored logo dimensions are quartered: 400 by 200 becomes 100 by 50. Assigning
                ' the Double quotient to an Integer rounds it, and a non-numeric cell gives 0.
                Dim LogoGenislik As Integer = (Val(Trim(BilgilerDataGridView.Rows(3).Cells(1).Value)) / 4)
                Dim LogoYukseklik As Integer = (Val(Trim(BilgilerDataGridView.Rows(4).Cells(1).Value)) / 4)
                ' The Boolean Form5.GeciciMi picks which bitmap is loaded. Both are looked up
                ' under the process's current directory, not the executable's folder.
                ' The paths use / because the image file is opened by native code, which MONO_IOMAP does not map.
                If Not Form5.GeciciMi Then
                    Using Logo As Image = System.Drawing.Image.FromFile((My.Computer.FileSystem.CurrentDirectory & "/Logo/logo.bmp"))
                        e.Graphics.DrawImage(Logo, x + 40, y + 50, LogoGenislik, LogoYukseklik)
                    End Using
                End If
                If Form5.GeciciMi Then
                    Using Logo As Image = System.Drawing.Image.FromFile((My.Computer.FileSystem.CurrentDirectory & "/Logo/Gecici.bmp"))
                        e.Graphics.DrawImage(Logo, x + 40, y + 50, LogoGenislik, LogoYukseklik)
                    End Using
                End If
                ' This offset centres the two 24-unit-spaced text lines against the logo. For a
                ' height of 50, (50-15)/2 = 17.5 rounds to 18, so the lines land at y+54 and y+78
                ' beside a logo spanning y+50 to y+100.
                Dim Boslugunuz As Integer = ((LogoYukseklik - 15) / 2)

                e.Graphics.DrawString(Trim(BilgilerDataGridView.Rows(0).Cells(1).Value), myFont1, myBrush, x + 45 + LogoGenislik, y + 36 + Boslugunuz)
                e.Graphics.DrawString(Trim(BilgilerDataGridView.Rows(1).Cells(1).Value), myFont1, myBrush, x + 45 + LogoGenislik, y + 60 + Boslugunuz)
                If RadioButton4.Checked Then
                    If Not Form5.GeciciMi Then
                        Using Logo As Image = System.Drawing.Image.FromFile((My.Computer.FileSystem.CurrentDirectory & "/Logo/logo.bmp"))
                            e.Graphics.DrawImage(Logo, x + 40, y + 620, LogoGenislik, LogoYukseklik)
                        End Using
                    End If
                    If Form5.GeciciMi Then
                        Using Logo As Image = System.Drawing.Image.FromFile((My.Computer.FileSystem.CurrentDirectory & "/Logo/Gecici.bmp"))
                            e.Graphics.DrawImage(Logo, x + 40, y + 620, LogoGenislik, LogoYukseklik)
                        End Using
                    End If
                    e.Graphics.DrawString(Trim(BilgilerDataGridView.Rows(0).Cells(1).Value), myFont1, myBrush, x + 45 + LogoGenislik, y + 606 + Boslugunuz)
                    e.Graphics.DrawString(Trim(BilgilerDataGridView.Rows(1).Cells(1).Value), myFont1, myBrush, x + 45 + LogoGenislik, y + 630 + Boslugunuz)
                End If
            Else
                ' Without a logo the header starts at the logo's own position, with the same
                ' 24-unit line spacing.
                e.Graphics.DrawString(Trim(BilgilerDataGridView.Rows(0).Cells(1).Value), myFont1, myBrush, x + 40, y + 50)
                e.Graphics.DrawString(Trim(BilgilerDataGridView.Rows(1).Cells(1).Value), myFont1, myBrush, x + 40, y + 74)
                If RadioButton4.Checked Then
                    e.Graphics.DrawString(Trim(BilgilerDataGridView.Rows(0).Cells(1).Value), myFont1, myBrush, x + 40, y + 620)
                    e.Graphics.DrawString(Trim(BilgilerDataGridView.Rows(1).Cells(1).Value), myFont1, myBrush, x + 40, y + 644)
                End If
            End If
        Catch ex As Exception
        End Try

        e.Graphics.DrawString("TEDIYE MAKBUZU", myFont2, myBrush, x + 465, y + 45)
        e.Graphics.DrawRectangle(Pens.Black, x + 444, y + 80, 275, 34)
        e.Graphics.FillRectangle(Brushes.LightGray, x + 445, y + 81, 273, 32)
        ' The amount in figures is the trimmed parts joined by a comma, with no number formatting
        ' applied. "1250" and "50" print as "#1250,50# TL".
        e.Graphics.DrawString("#" & Trim(OdenecekTutar) & "," & Trim(OdenecekKurus) & "# TL", myFont1, myBrush, x + 450, y + 86)

        e.Graphics.DrawString("Tarih", myFont3, myBrush, x + 450, y + 130)
        e.Graphics.DrawString("Makbuz No", myFont3, myBrush, x + 450, y + 153)
        ' The Date is turned into text by Visual Basic's default conversion under the current
        ' culture.
        e.Graphics.DrawString(": " & Tarihimiz, myFont4, myBrush, x + 530, y + 130)
        e.Graphics.DrawString(": " & MakbuzNo, myFont4, myBrush, x + 530, y + 153)

        e.Graphics.DrawString("Ogretmen No", myFont3, myBrush, x + 40, y + 180)
        e.Graphics.DrawString("Adi ve Soyadi", myFont3, myBrush, x + 40, y + 200)
        e.Graphics.DrawString("Bransi", myFont3, myBrush, x + 40, y + 220)
        e.Graphics.DrawString(": " & OgretmenNo, myFont4, myBrush, x + 170, y + 180)
        e.Graphics.DrawString(": " & AdiSoyadi, myFont4, myBrush, x + 170, y + 200)
        e.Graphics.DrawString(": " & Bransi, myFont4, myBrush, x + 170, y + 220)

        e.Graphics.DrawString("Yukarida bilgileri verilen kurumumuz ogretmenine, verdigi ders bedeli olarak, yalnız;", myFont4, myBrush, x + 140, y + 270)
        e.Graphics.DrawRectangle(Pens.Black, x + 133, y + 296, 535, 22)
        e.Graphics.FillRectangle(Brushes.LightGray, x + 134, y + 297, 533, 20)
        ' Three cases. With kuruş "00", only lira words: "1250" gives "#BINIKIYUZELLITL#". With
        ' zero lira, only kuruş words: "50" gives "#ELLIKURUŞ#". Otherwise both:
        ' "#BINIKIYUZELLITLELLIKURUŞ#". Val turns each field into a number before Oku reads it.
        If Trim(OdenecekKurus) = "00" Then
            e.Graphics.DrawString("#" & Oku(Val(OdenecekTutar)) & "TL" & "#", myFont4, myBrush, x + 140, y + 299)
        Else
            If Val(OdenecekTutar) = 0 Then
                e.Graphics.DrawString("#" & Oku(Val(OdenecekKurus)) & "KURUŞ" & "#", myFont4, myBrush, x + 140, y + 299)
            Else
                e.Graphics.DrawString("#" & Oku(Val(OdenecekTutar)) & "TL" & Oku(Val(OdenecekKurus)) & "KURUŞ" & "#", myFont4, myBrush, x + 140, y + 299)
            End If
        End If
        e.Graphics.DrawString("Odeme yapilmistir.", myFont4, myBrush, x + 140, y + 328)
        ' The run of spaces sets the gap between the two underlined captions, and the names below
        ' start at the same x offsets, 260 and 520.
        e.Graphics.DrawString("ODEMEYI YAPAN                                   ODEMEYI ALAN", myFont5, myBrush, x + 260, y + 380)
        e.Graphics.DrawString(TeslimEden, myFont4, myBrush, x + 260, y + 450)
        e.Graphics.DrawString(TeslimAlan, myFont4, myBrush, x + 520, y + 450)
        ' A blank or whitespace-only note prints nothing.
        If Not Trim(Notumuz) = "" Then
            e.Graphics.DrawString("NOT :" & Notumuz, myFont4, myBrush, x + 40, y + 520)
        End If

        ' This block mirrors the first copy line for line with +570 on every y. A change to the
        ' first copy's layout must be repeated here with the same offset.
        If RadioButton4.Checked Then
            e.Graphics.DrawString("TEDIYE MAKBUZU", myFont2, myBrush, x + 465, y + 615)
            e.Graphics.DrawRectangle(Pens.Black, x + 444, y + 650, 275, 34)
            e.Graphics.FillRectangle(Brushes.LightGray, x + 445, y + 651, 273, 32)
            e.Graphics.DrawString("#" & Trim(OdenecekTutar) & "," & Trim(OdenecekKurus) & "# TL", myFont1, myBrush, x + 450, y + 656)

            e.Graphics.DrawString("Tarih", myFont3, myBrush, x + 450, y + 700)
            e.Graphics.DrawString("Makbuz No", myFont3, myBrush, x + 450, y + 723)
            e.Graphics.DrawString(": " & Tarihimiz, myFont4, myBrush, x + 530, y + 700)
            e.Graphics.DrawString(": " & MakbuzNo, myFont4, myBrush, x + 530, y + 723)

            e.Graphics.DrawString("Ogretmen No", myFont3, myBrush, x + 40, y + 750)
            e.Graphics.DrawString("Adi ve Soyadi", myFont3, myBrush, x + 40, y + 770)
            e.Graphics.DrawString("Bransi", myFont3, myBrush, x + 40, y + 790)
            e.Graphics.DrawString(": " & OgretmenNo, myFont4, myBrush, x + 170, y + 750)
            e.Graphics.DrawString(": " & AdiSoyadi, myFont4, myBrush, x + 170, y + 770)
            e.Graphics.DrawString(": " & Bransi, myFont4, myBrush, x + 170, y + 790)

            e.Graphics.DrawString("Yukarida bilgileri verilen kurumumuz ogretmenine, verdigi ders bedeli olarak, yalnız;", myFont4, myBrush, x + 140, y + 840)
            e.Graphics.DrawRectangle(Pens.Black, x + 133, y + 866, 535, 22)
            e.Graphics.FillRectangle(Brushes.LightGray, x + 134, y + 867, 533, 20)
            If Trim(OdenecekKurus) = "00" Then
                e.Graphics.DrawString("#" & Oku(Val(OdenecekTutar)) & "TL" & "#", myFont4, myBrush, x + 140, y + 869)
            Else
                If Val(OdenecekTutar) = 0 Then
                    e.Graphics.DrawString("#" & Oku(Val(OdenecekKurus)) & "KURUŞ" & "#", myFont4, myBrush, x + 140, y + 869)
                Else
                    e.Graphics.DrawString("#" & Oku(Val(OdenecekTutar)) & "TL" & Oku(Val(OdenecekKurus)) & "KURUŞ" & "#", myFont4, myBrush, x + 140, y + 869)
                End If
            End If
            e.Graphics.DrawString("Odeme yapilmistir.", myFont4, myBrush, x + 140, y + 898)
            e.Graphics.DrawString("ODEMEYI YAPAN                                   ODEMEYI ALAN", myFont5, myBrush, x + 260, y + 950)
            e.Graphics.DrawString(TeslimEden, myFont4, myBrush, x + 260, y + 1020)
            e.Graphics.DrawString(TeslimAlan, myFont4, myBrush, x + 520, y + 1020)
            If Not Trim(Notumuz) = "" Then
                e.Graphics.DrawString("NOT :" & Notumuz, myFont4, myBrush, x + 40, y + 1090)
            End If
        End If

        myFont1.Dispose()
        myFont2.Dispose()
        myFont3.Dispose()
        myFont4.Dispose()
        myFont5.Dispose()
        myBrush.Dispose()
        CizgiPen.Dispose()
    End Sub

    ''' <summary>
    ''' Anti-aliasing affects only the on-screen preview. Reassigning the document makes the preview
    ''' control regenerate its pages, because it does not re-render when state it cannot see
    ''' changes.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        PrintPreviewControl1.UseAntiAlias = CheckBox1.Checked
        PrintPreviewControl1.Document = PrintDocument1
    End Sub

    ''' <summary>
    ''' A radio button raises CheckedChanged both when it is checked and when it is unchecked. So
    ''' this one handler also covers a switch to RadioButton2, and the preview re-renders with the
    ''' new logo choice.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        PrintPreviewControl1.Document = PrintDocument1
    End Sub

    Private Sub RadioButton3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton3.CheckedChanged
        ' Testing Checked here means a switch between single and double copy re-renders once, from
        ' the newly checked button, rather than twice.
        If RadioButton3.Checked Then
            PrintPreviewControl1.Document = PrintDocument1
        End If
    End Sub

    Private Sub RadioButton4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton4.CheckedChanged
        If RadioButton4.Checked Then
            PrintPreviewControl1.Document = PrintDocument1
        End If
    End Sub

#Region "Mouse Tekerlegiyle Scroll Tanım Alanı"
    ''' <summary>
    ''' Decimal values of the Win32 wheel and vertical-scroll messages and scroll-bar commands that
    ''' WndProc sends on to the preview control.
    ''' </summary>
    Private Const WM_MOUSEWHEEL As Integer = 522
    Private Const WM_VSCROLL As Integer = 277
    Private Const SB_LINEUP As Integer = 0
    Private Const SB_LINEDOWN As Integer = 1
    Private Const SB_PAGEUP As Integer = 2
    Private Const SB_PAGEDOWN As Integer = 3
    Private Const SB_ENDSCROLL As Integer = 8

    <System.Runtime.InteropServices.DllImport("user32.dll", EntryPoint:="SendMessage", CharSet:=System.Runtime.InteropServices.CharSet.Auto, SetLastError:=True)> _
    Private Shared Function SendMessage( _
        ByVal hWnd As IntPtr, _
        ByVal msg As Integer, _
        ByVal wp As IntPtr, _
        ByVal lp As IntPtr) _
        As IntPtr
    End Function

#End Region

    ''' <summary>
    ''' When a wheel message reaches the form, the sign of the high word of WParam, the wheel delta,
    ''' picks the direction: negative scrolls the preview a page down, positive a page up.
    ''' SB_ENDSCROLL then finishes the scroll action. The message still goes to the base handler
    ''' afterwards.
    ''' </summary>
    Protected Overrides Sub WndProc(ByRef m As System.Windows.Forms.Message)
        If m.Msg = WM_MOUSEWHEEL Then
            Dim WParam As Int32 = CInt((m.WParam.ToInt64() << 32) >> 48)
            If WParam < 0 Then
                SendMessage(Me.PrintPreviewControl1.Handle, WM_VSCROLL, CType(SB_PAGEDOWN, IntPtr), IntPtr.Zero)
            Else
                SendMessage(Me.PrintPreviewControl1.Handle, WM_VSCROLL, CType(SB_PAGEUP, IntPtr), IntPtr.Zero)
            End If
            SendMessage(Me.PrintPreviewControl1.Handle, WM_VSCROLL, CType(SB_ENDSCROLL, IntPtr), IntPtr.Zero)
        End If

        MyBase.WndProc(m)
    End Sub

    ''' <summary>
    ''' Page setup comes first, and cancelling it skips printing. The document is reassigned so the
    ''' preview shows the new page settings before the print dialog opens. Print runs PrintPage
    ''' again, reading the radio buttons and fields as they stand then.
    ''' </summary>
    Private Sub Label11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label11.Click
        Dim answer As DialogResult
        answer = PageSetupDialog1.ShowDialog()
        If answer = Windows.Forms.DialogResult.OK Then
            PrintDialog1.AllowSomePages = True
            PrintDialog1.ShowHelp = True
            PrintPreviewControl1.Document = PrintDocument1
            answer = PrintDialog1.ShowDialog()
            If answer = Windows.Forms.DialogResult.OK Then
                ' Mono: once the preview has drawn the document, its Print goes to the preview; this sends it to the printer.
                PrintDocument1.PrintController = New YaziciDenetleyici
                PrintDocument1.Print()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Disposing the form closes it. With the control box hidden, this label is the way out.
    ''' </summary>
    Private Sub Label7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label7.Click
        Me.Dispose()
    End Sub
End Class
