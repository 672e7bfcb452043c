Imports System.Drawing.Printing
Imports System.Drawing.Drawing2D
Imports System.Runtime.InteropServices

''' <summary>
''' Prints the note schedule held in Form66.DataGridView1, drawing two notes per page in
''' PrintDocument1_PrintPage, and routes the preview, page setup and print buttons through the
''' shared SenetNo and VadeSayisi counters.
''' </summary>
Public Class Form68
    ''' <summary>
    ''' Text fields for the parties and places printed on every note; PrintPage trims each one
    ''' before drawing it, so surrounding spaces never reach the page.
    ''' </summary>
    Public AlacakliAdi As String
    Public BorcluAdi As String
    Public BorcluTC As String

    ''' <summary>
    ''' Three address lines of the debtor, printed one under another in the note body.
    ''' </summary>
    Public BorcluAdresBir As String
    Public BorcluAdresIki As String
    Public BorcluAdresUc As String

    ''' <summary>
    ''' Guarantor name and ID number; the guarantor block sits below the debtor block in the note
    ''' body.
    ''' </summary>
    Public KefilAdi As String
    Public KefilTc As String

    Public KefilAdresBir As String
    Public KefilAdresIki As String
    Public KefilAdresUc As String

    ''' <summary>
    ''' Mahkeme and OdemeTuru are set into fixed legal sentences, so they should be a bare place
    ''' name and a bare payment-type word.
    ''' </summary>
    Public Mahkeme As String
    Public OdemeTuru As String
    ''' <summary>
    ''' Printed once on every note in the system short date format.
    ''' </summary>
    Public SenetDuzenlemeTarihi As Date
    ''' <summary>
    ''' Total number of notes, taken from the grid row count before each preview or print; PrintPage
    ''' stops when SenetNo reaches it.
    ''' </summary>
    Public VadeSayisi As Integer
    ''' <summary>
    ''' One-based number of the note PrintPage draws next; it also picks the grid row (SenetNo - 1)
    ''' and whether the note goes in the upper (odd) or lower (even) half of the page.
    ''' </summary>
    Public SenetNo As Integer


    ''' <summary>
    ''' Spells a group of at most three digits as Turkish words with no spaces between them, for use
    ''' by Oku. A zero digit hits the unset array slot 0, which is Nothing and adds nothing to the
    ''' result, so "305" gives "UCYUZ" &amp; "" &amp; "BES" = "UCYUZBES".
    ''' </summary>
    Public Function AltBasamakOku(ByVal Gelen As String)
        ' Slot 0 of each table is left unset on purpose, so a zero digit contributes nothing when
        ' concatenated.
        Dim Birler(9) As String
        Dim Onlar(9) As String
        Dim Yuzler(9) As String
        Dim Sonuc As String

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

        Sonuc = ""

        ' Passing the text through Val drops leading zeros, so the padded group "007" from Oku
        ' becomes "7" and is read as one digit ("YEDI"), not as hundreds and tens.
        Gelen = Val(Gelen)
        ' Only lengths 1 to 3 match, so a longer input returns an empty string.
        If Len(Gelen) = 1 Then Sonuc = Birler(Val(Gelen))
        If Len(Gelen) = 2 Then Sonuc = Onlar(Val(Mid(Gelen, 1, 1))) & Birler(Val(Mid(Gelen, 2, 1)))
        If Len(Gelen) = 3 Then Sonuc = Yuzler(Val(Mid(Gelen, 1, 1))) & Onlar(Val(Mid(Gelen, 2, 1))) & Birler(Val(Mid(Gelen, 3, 1)))

        Return Sonuc
    End Function

    ''' <summary>
    ''' Spells a whole number of up to 15 digits in Turkish by splitting it into five three-digit
    ''' groups (trillion, billion, million, thousand, units) and spelling each non-zero group with
    ''' AltBasamakOku. Zero gives an empty string, which the caller replaces for the kurus amount.
    ''' </summary>
    Public Function Oku(ByVal Okunacak As String)
        Dim tmpSonuc As String

        tmpSonuc = ""

        ' Left-pads to 15 characters so every group sits at a fixed position; for example "1250"
        ' becomes "000000000001250", giving the groups 000, 000, 000, 001 and 250.
        While Len(Okunacak) < 15
            Okunacak = "0" & Okunacak
        End While

        ' Each group is skipped when it is zero, so 2000000 reads "IKIMILYON" with nothing for the
        ' empty thousand and unit groups.
        If Val(Mid(Okunacak, 1, 3)) > 0 Then tmpSonuc = tmpSonuc & AltBasamakOku(Mid(Okunacak, 1, 3)) & "TRILYON"
        If Val(Mid(Okunacak, 4, 3)) > 0 Then tmpSonuc = tmpSonuc & AltBasamakOku(Mid(Okunacak, 4, 3)) & "MILYAR"
        If Val(Mid(Okunacak, 7, 3)) > 0 Then tmpSonuc = tmpSonuc & AltBasamakOku(Mid(Okunacak, 7, 3)) & "MILYON"
        If Val(Mid(Okunacak, 10, 3)) > 0 Then
            Dim tempstr As String = AltBasamakOku(Mid(Okunacak, 10, 3))
            ' In Turkish one thousand is "BIN", not "BIR BIN", so a thousands group of exactly 1
            ' is dropped; 1250 reads "BIN" & "IKIYUZELLI". Groups such as 21 still read
            ' "YIRMIBIRBIN".
            If tempstr = "BIR" Then tempstr = ""
            tmpSonuc = tmpSonuc & tempstr & "BIN"
        End If
        ' The units group has no suffix word; it is appended as spelled.
        If Val(Mid(Okunacak, 13, 3)) > 0 Then tmpSonuc = tmpSonuc & AltBasamakOku(Mid(Okunacak, 13, 3))

        Return tmpSonuc
    End Function

    ''' <summary>
    ''' Resets the preview zoom to full size and prepares the labels used as menu buttons.
    ''' </summary>
    Private Sub Form68_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.PrintPreviewControl1.Zoom = 1
        ' Label1 stays on the form with no visible text because PrintPage borrows its font style
        ' for the printed captions.
        Label1.Text = ""
        ' A transparent label shows its parent's background, so making the header picture its
        ' parent lets the image show through behind the caption; Left and Top are then relative to
        ' the picture.
        Label10.Parent = PictureBox25
        Label10.Left = 0
        Label10.Top = 0
    End Sub

    ''' <summary>
    ''' The menu labels act as buttons: each lights up on mouse enter and returns to the form's 242
    ''' gray on mouse leave.
    ''' </summary>
    Private Sub Label13_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label13.MouseEnter
        Label13.BackColor = Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(227, Byte), Integer))
    End Sub
    Private Sub Label13_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label13.MouseLeave
        Label13.BackColor = Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
    End Sub
    Private Sub Label21_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label21.MouseEnter
        Label21.BackColor = Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(227, Byte), Integer))
    End Sub
    Private Sub Label21_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label21.MouseLeave
        Label21.BackColor = Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
    End Sub
    Private Sub Label22_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label22.MouseEnter
        Label22.BackColor = Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(227, Byte), Integer))
    End Sub
    Private Sub Label22_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label22.MouseLeave
        Label22.BackColor = Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
    End Sub

    ''' <summary>
    ''' Draws the notes for one printed page: the first note at the top margin and, if there is one,
    ''' the next note 521 units lower. Each note gets a left stub with number, amount, debtor and
    ''' due date, mirrored ornaments with a hatched band and vertical text, boxed header values, and
    ''' the body text with the amount in words. It reads rows from Form66.DataGridView1 by SenetNo -
    ''' 1, so SenetNo must run from 1 up to VadeSayisi and the grid must hold that many rows.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' The note starts 70 units left of the margin so its 765-unit-wide frame fits across the
        ' page.
        Dim left As Single = e.MarginBounds.Left - 70
        Dim top As Single = e.MarginBounds.Top
        Dim fontsmallbold As Font = New Font("Arial", 14, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Dim fontbigbold As Font = New Font("Arial", 18, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Dim fontbold As Font = New Font("Arial", 10, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Dim fontcontent As Font = New Font("Arial", 10, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        ' Captions use Arial 10 in Label1's style, which the designer sets to bold and underlined.
        Dim FontItalic As Font = New Font("Arial", 10, Label1.Font.Style, GraphicsUnit.Point, CType(0, Byte))
        Dim myBrush As New SolidBrush(Drawing.Color.Black)

        Dim TurkLirsit As Decimal
        Dim Kurus As Integer

        Dim TamKisim As Integer

        ' Fills the band between the side ornaments with a light gray 20 percent hatch pattern.
        Dim myHatchBrush As HatchBrush = New HatchBrush(HatchStyle.Percent20, Color.Gray, Color.White)
        ' Each pass draws one note. The loop ends with Exit Sub after the last note, or with Exit
        ' Do once a full page of two notes is drawn.
        Do
            ' Column 1 of the row holds the amount; the string is converted implicitly to Decimal,
            ' so a blank or non-numeric cell throws an exception here.
            TurkLirsit = Trim(CStr(Form66.DataGridView1.Rows(SenetNo - 1).Cells(1).Value))
            ' Int takes the lira part, and the result must fit in an Integer or Convert.ToInt32
            ' throws an exception.
            TamKisim = Convert.ToInt32(Int(TurkLirsit))
            ' Kurus is the remainder in hundredths; for 1250.75 it is 125075 - 125000 = 75.
            Kurus = (TurkLirsit * 100) - (CDec(TamKisim) * 100)   'Rakam Kurus
            ' Two nested rectangles, 2 units apart, give the note a double outer border.
            e.Graphics.DrawRectangle(Pens.Black, left, top, 765, 420)
            e.Graphics.DrawRectangle(Pens.Black, left - 2, top - 2, 769, 424)
            e.Graphics.DrawString("NO", FontItalic, myBrush, left + 6, top + 20)
            e.Graphics.DrawString(CStr(SenetNo), fontcontent, myBrush, left + 6, top + 40)

            e.Graphics.DrawString("LIRA", FontItalic, myBrush, left + 6, top + 70)
            ' The lira amount is shown with group separators between # marks, for example #1,250#.
            e.Graphics.DrawString("#" & Format(Val(TamKisim), "#,##") & "#", fontcontent, myBrush, left + 6, top + 90)

            e.Graphics.DrawString("KURUS", FontItalic, myBrush, left + 6, top + 120)
            e.Graphics.DrawString("#" & CStr(Kurus) & "#", fontcontent, myBrush, left + 6, top + 140)

            e.Graphics.DrawString("BORCLU", FontItalic, myBrush, left + 6, top + 170)
            ' The lowercased debtor name is split into five 10-character slices, one per stub
            ' line. Mid returns an empty string past the end, so short names leave blank lines,
            ' and characters after the 50th are not printed.
            e.Graphics.DrawString(Mid(Trim(LCase(BorcluAdi)), 1, 10), fontcontent, myBrush, left + 6, top + 190)
            e.Graphics.DrawString(Mid(Trim(LCase(BorcluAdi)), 11, 10), fontcontent, myBrush, left + 6, top + 210)
            e.Graphics.DrawString(Mid(Trim(LCase(BorcluAdi)), 21, 10), fontcontent, myBrush, left + 6, top + 230)
            e.Graphics.DrawString(Mid(Trim(LCase(BorcluAdi)), 31, 10), fontcontent, myBrush, left + 6, top + 250)
            e.Graphics.DrawString(Mid(Trim(LCase(BorcluAdi)), 41, 10), fontcontent, myBrush, left + 6, top + 270)

            e.Graphics.DrawString("VADE", FontItalic, myBrush, left + 6, top + 300)
            ' Shows this note's position in the series, for example "3 / 12".
            e.Graphics.DrawString(CStr(SenetNo) & " / " & CStr(VadeSayisi), fontcontent, myBrush, left + 6, top + 320)

            e.Graphics.DrawString("TARIH", FontItalic, myBrush, left + 6, top + 350)
            e.Graphics.DrawString(CStr(Form66.DataGridView1.Rows(SenetNo - 1).Cells(0).Value), fontcontent, myBrush, left + 6, top + 370)

            ' Draws the top corner ornaments. The odd and even branches differ only by single-unit
            ' offsets, and all coordinates are relative to left and top, so they fit either half
            ' of the page.
            If SenetNo Mod 2 = 0 Then
                e.Graphics.DrawLine(Pens.Black, left + 96, top + 10, left + 116, top + 10)
                e.Graphics.DrawLine(Pens.Black, left + 96, top + 10, left + 96, top + 21)
                e.Graphics.DrawLine(Pens.Black, left + 85, top + 20, left + 95, top + 20)
                e.Graphics.DrawLine(Pens.Black, left + 85, top + 20, left + 85, top + 80)

                e.Graphics.DrawLine(Pens.Black, left + 98, top + 12, left + 118, top + 12)
                e.Graphics.DrawLine(Pens.Black, left + 98, top + 12, left + 98, top + 23)
                e.Graphics.DrawLine(Pens.Black, left + 87, top + 23, left + 97, top + 23)
                e.Graphics.DrawLine(Pens.Black, left + 87, top + 22, left + 87, top + 82)

                e.Graphics.DrawRectangle(Pens.Black, left + 85, top + 10, 9, 8)
                e.Graphics.DrawRectangle(Pens.Black, left + 87, top + 12, 7, 6)
                e.Graphics.DrawRectangle(Pens.Black, left + 89, top + 14, 5, 4)
                e.Graphics.DrawRectangle(Pens.Black, left + 91, top + 16, 3, 2)

                e.Graphics.DrawLine(Pens.Black, left + 150, top + 10, left + 130, top + 10)
                e.Graphics.DrawLine(Pens.Black, left + 150, top + 10, left + 150, top + 20)
                e.Graphics.DrawLine(Pens.Black, left + 160, top + 20, left + 150, top + 20)
                e.Graphics.DrawLine(Pens.Black, left + 161, top + 20, left + 161, top + 80)

                e.Graphics.DrawLine(Pens.Black, left + 148, top + 12, left + 128, top + 12)
                e.Graphics.DrawLine(Pens.Black, left + 148, top + 12, left + 148, top + 23)
                e.Graphics.DrawLine(Pens.Black, left + 158, top + 23, left + 149, top + 23)
                e.Graphics.DrawLine(Pens.Black, left + 158, top + 22, left + 158, top + 82)

                e.Graphics.DrawRectangle(Pens.Black, left + 152, top + 10, 9, 8)
                e.Graphics.DrawRectangle(Pens.Black, left + 152, top + 12, 6, 6)
                e.Graphics.DrawRectangle(Pens.Black, left + 152, top + 14, 4, 4)
                e.Graphics.DrawRectangle(Pens.Black, left + 152, top + 16, 2, 2)
                e.Graphics.DrawLine(Pens.Black, left + 152, top + 12, left + 159, top + 12)

            Else
                e.Graphics.DrawLine(Pens.Black, left + 95, top + 10, left + 116, top + 10)
                e.Graphics.DrawLine(Pens.Black, left + 96, top + 10, left + 96, top + 21)
                e.Graphics.DrawLine(Pens.Black, left + 85, top + 20, left + 95, top + 20)
                e.Graphics.DrawLine(Pens.Black, left + 85, top + 20, left + 85, top + 80)

                e.Graphics.DrawLine(Pens.Black, left + 97, top + 12, left + 118, top + 12)
                e.Graphics.DrawLine(Pens.Black, left + 98, top + 12, left + 98, top + 23)
                e.Graphics.DrawLine(Pens.Black, left + 87, top + 22, left + 97, top + 22)
                e.Graphics.DrawLine(Pens.Black, left + 87, top + 22, left + 87, top + 82)
                e.Graphics.DrawRectangle(Pens.Black, left + 85, top + 10, 9, 8)
                e.Graphics.DrawRectangle(Pens.Black, left + 87, top + 12, 7, 6)
                e.Graphics.DrawRectangle(Pens.Black, left + 89, top + 14, 5, 4)
                e.Graphics.DrawRectangle(Pens.Black, left + 91, top + 16, 3, 2)

                e.Graphics.DrawLine(Pens.Black, left + 150, top + 10, left + 130, top + 10)
                e.Graphics.DrawLine(Pens.Black, left + 150, top + 10, left + 150, top + 20)
                e.Graphics.DrawLine(Pens.Black, left + 160, top + 20, left + 151, top + 20)
                e.Graphics.DrawLine(Pens.Black, left + 161, top + 20, left + 161, top + 80)

                e.Graphics.DrawLine(Pens.Black, left + 148, top + 12, left + 128, top + 12)
                e.Graphics.DrawLine(Pens.Black, left + 148, top + 12, left + 148, top + 22)
                e.Graphics.DrawLine(Pens.Black, left + 158, top + 22, left + 149, top + 22)
                e.Graphics.DrawLine(Pens.Black, left + 158, top + 22, left + 158, top + 82)

                e.Graphics.DrawRectangle(Pens.Black, left + 152, top + 10, 9, 8)
                e.Graphics.DrawRectangle(Pens.Black, left + 152, top + 12, 6, 6)
                e.Graphics.DrawRectangle(Pens.Black, left + 152, top + 14, 4, 4)
                e.Graphics.DrawRectangle(Pens.Black, left + 152, top + 16, 2, 2)
                e.Graphics.DrawLine(Pens.Black, left + 152, top + 12, left + 159, top + 12)

            End If

            ' Draws the bottom corner ornaments, the hatched band and the vertical caption; this
            ' block ends up under the top ornaments at the same x positions.
            If SenetNo Mod 2 = 0 Then
                e.Graphics.DrawLine(Pens.Black, left + 95, 389 + top, left + 116, 389 + top)
                e.Graphics.DrawLine(Pens.Black, left + 96, 389 + top, left + 96, 377 + top)
                e.Graphics.DrawLine(Pens.Black, left + 85, 378 + top, left + 95, 378 + top)
                e.Graphics.DrawLine(Pens.Black, left + 85, 378 + top, left + 85, 318 + top)

                e.Graphics.DrawLine(Pens.Black, left + 98, 387 + top, left + 118, 387 + top)
                e.Graphics.DrawLine(Pens.Black, left + 98, 387 + top, left + 98, 375 + top)
                e.Graphics.DrawLine(Pens.Black, left + 87, 376 + top, left + 97, 376 + top)
                e.Graphics.DrawLine(Pens.Black, left + 87, 376 + top, left + 87, 316 + top)

                e.Graphics.DrawRectangle(Pens.Black, left + 85, 380 + top, 9, 9)
                e.Graphics.DrawRectangle(Pens.Black, left + 87, 380 + top, 7, 7)
                e.Graphics.DrawRectangle(Pens.Black, left + 89, 380 + top, 5, 5)
                e.Graphics.DrawRectangle(Pens.Black, left + 91, 380 + top, 3, 3)

                e.Graphics.DrawLine(Pens.Black, left + 150, 389 + top, left + 130, 389 + top)
                e.Graphics.DrawLine(Pens.Black, left + 150, 389 + top, left + 150, 378 + top)
                e.Graphics.DrawLine(Pens.Black, left + 160, 378 + top, left + 151, 378 + top)
                e.Graphics.DrawLine(Pens.Black, left + 161, 378 + top, left + 161, 319 + top)

                e.Graphics.DrawLine(Pens.Black, left + 148, 387 + top, left + 128, 387 + top)
                e.Graphics.DrawLine(Pens.Black, left + 148, 387 + top, left + 148, 376 + top)
                e.Graphics.DrawLine(Pens.Black, left + 158, 376 + top, left + 149, 376 + top)
                e.Graphics.DrawLine(Pens.Black, left + 158, 376 + top, left + 158, 317 + top)

                e.Graphics.DrawRectangle(Pens.Black, left + 152, 380 + top, 9, 9)
                e.Graphics.DrawRectangle(Pens.Black, left + 152, 380 + top, 6, 7)
                e.Graphics.DrawRectangle(Pens.Black, left + 152, 380 + top, 4, 5)
                e.Graphics.DrawRectangle(Pens.Black, left + 152, 380 + top, 2, 3)
                e.Graphics.DrawLine(Pens.Black, left + 152, 387 + top, left + 159, 387 + top)

                ' Three hatched strips fill the space between the corner ornaments from top to
                ' bottom.
                e.Graphics.FillRectangle(myHatchBrush, left + 98, top + 13, 50, 373)
                e.Graphics.FillRectangle(myHatchBrush, left + 88, top + 23, 13, 352)
                e.Graphics.FillRectangle(myHatchBrush, left + 145, top + 23, 13, 352)

                ' After a -90 degree rotation a world point (x, y) lands at device (y, -x), so
                ' (-1020, 193) puts the text at x 193, y 1020 and runs it upward. This position is
                ' absolute, not derived from left or top, so it only lines up with the lower note
                ' under the default margins.
                Dim pnt2 As New PointF(-1020, 193)
                ' The rotation is needed so the text runs vertically along the left ornament.
                e.Graphics.RotateTransform(-90)
                e.Graphics.DrawString("{          O D E Y E C E K          }", FontItalic, Brushes.Black, pnt2)
                ' Clears the rotation so the header and body text after it are drawn upright.
                e.Graphics.ResetTransform()

            Else

                e.Graphics.DrawLine(Pens.Black, left + 95, 389 + top, left + 116, 389 + top)
                e.Graphics.DrawLine(Pens.Black, left + 96, 389 + top, left + 96, 378 + top)
                e.Graphics.DrawLine(Pens.Black, left + 85, 378 + top, left + 95, 378 + top)
                e.Graphics.DrawLine(Pens.Black, left + 85, 378 + top, left + 85, 318 + top)
                e.Graphics.DrawLine(Pens.Black, left + 97, 387 + top, left + 118, 387 + top)
                e.Graphics.DrawLine(Pens.Black, left + 98, 387 + top, left + 98, 376 + top)
                e.Graphics.DrawLine(Pens.Black, left + 87, 376 + top, left + 97, 376 + top)
                e.Graphics.DrawLine(Pens.Black, left + 87, 376 + top, left + 87, 316 + top)
                e.Graphics.DrawRectangle(Pens.Black, left + 85, 381 + top, 9, 8)
                e.Graphics.DrawRectangle(Pens.Black, left + 87, 381 + top, 7, 6)
                e.Graphics.DrawRectangle(Pens.Black, left + 89, 381 + top, 5, 4)
                e.Graphics.DrawRectangle(Pens.Black, left + 91, 381 + top, 3, 2)

                e.Graphics.DrawLine(Pens.Black, left + 150, 389 + top, left + 130, 389 + top)
                e.Graphics.DrawLine(Pens.Black, left + 150, 389 + top, left + 150, 378 + top)
                e.Graphics.DrawLine(Pens.Black, left + 160, 378 + top, left + 151, 378 + top)
                e.Graphics.DrawLine(Pens.Black, left + 161, 379 + top, left + 161, 319 + top)

                e.Graphics.DrawLine(Pens.Black, left + 148, 387 + top, left + 128, 387 + top)
                e.Graphics.DrawLine(Pens.Black, left + 148, 387 + top, left + 148, 376 + top)
                e.Graphics.DrawLine(Pens.Black, left + 158, 376 + top, left + 149, 376 + top)
                e.Graphics.DrawLine(Pens.Black, left + 158, 377 + top, left + 158, 317 + top)
                e.Graphics.DrawRectangle(Pens.Black, left + 152, 381 + top, 9, 8)
                e.Graphics.DrawRectangle(Pens.Black, left + 152, 381 + top, 6, 6)
                e.Graphics.DrawRectangle(Pens.Black, left + 152, 381 + top, 4, 4)
                e.Graphics.DrawRectangle(Pens.Black, left + 152, 381 + top, 2, 2)
                e.Graphics.DrawLine(Pens.Black, left + 152, 387 + top, left + 159, 387 + top)

                e.Graphics.FillRectangle(myHatchBrush, left + 98, top + 12, 50, 374)
                e.Graphics.FillRectangle(myHatchBrush, left + 88, top + 23, 13, 353)
                e.Graphics.FillRectangle(myHatchBrush, left + 145, top + 23, 13, 353)

                ' Same vertical caption for the upper note: (-498, 193) maps to device (193, 498),
                ' which is 522 units above the lower note's 1020.
                Dim pnt2 As New PointF(-498, 193)

                e.Graphics.RotateTransform(-90)
                e.Graphics.DrawString("{          O D E Y E C E K          }", FontItalic, Brushes.Black, pnt2)
                e.Graphics.ResetTransform()

            End If

            ' Header captions for the four boxed values along the top of the note.
            e.Graphics.DrawString("Odeme Gunu", FontItalic, myBrush, left + 220, top + 10)
            e.Graphics.DrawString("Turk lirasi", FontItalic, myBrush, left + 389, top + 10)
            e.Graphics.DrawString("Kurus", FontItalic, myBrush, left + 530, top + 10)
            e.Graphics.DrawString("No", FontItalic, myBrush, left + 680, top + 10)
            ' Each header box is a black outline with a light gray fill inset by one unit, so the
            ' outline stays visible.
            e.Graphics.DrawRectangle(Pens.Black, left + 215, top + 30, 100, 16)
            e.Graphics.FillRectangle(Brushes.LightGray, left + 216, top + 31, 98, 14)


            e.Graphics.DrawRectangle(Pens.Black, left + 375, top + 30, 100, 16)
            e.Graphics.FillRectangle(Brushes.LightGray, left + 376, top + 31, 98, 14)


            e.Graphics.DrawRectangle(Pens.Black, left + 525, top + 30, 54, 16)
            e.Graphics.FillRectangle(Brushes.LightGray, left + 526, top + 31, 52, 14)


            e.Graphics.DrawRectangle(Pens.Black, left + 667, top + 30, 56, 16)
            e.Graphics.FillRectangle(Brushes.LightGray, left + 668, top + 31, 54, 14)

            ' The boxed values repeat the stub's due date, lira, kurus and sequence number.
            e.Graphics.DrawString(CStr(Form66.DataGridView1.Rows(SenetNo - 1).Cells(0).Value), fontcontent, myBrush, left + 229, top + 30)
            e.Graphics.DrawString("#" & Format(Val(TamKisim), "#,##") & "#", fontcontent, myBrush, left + 380, top + 30)
            e.Graphics.DrawString("#" & CStr(Kurus) & "#", fontcontent, myBrush, left + 530, top + 30)
            e.Graphics.DrawString(CStr(SenetNo) & " / " & CStr(VadeSayisi), fontcontent, myBrush, left + 675, top + 30)

            ' Column 0 must convert to a Date for the worded due date, or CType throws an
            ' exception; the same cell is printed as raw text elsewhere on the note.
            Dim Tarih As Date = CType(Form66.DataGridView1.Rows(SenetNo - 1).Cells(0).Value, Date)
            Dim OdemeAy As Integer = Month(Tarih)
            Dim Ay As String
            Ay = ""
            ' Turkish month name for the due date; the names are written without Turkish letters,
            ' like the rest of the printed text.
            If OdemeAy = 1 Then Ay = "Ocak"
            If OdemeAy = 2 Then Ay = "Subat"
            If OdemeAy = 3 Then Ay = "Mart"
            If OdemeAy = 4 Then Ay = "Nisan"
            If OdemeAy = 5 Then Ay = "Mayis"
            If OdemeAy = 6 Then Ay = "Haziran"
            If OdemeAy = 7 Then Ay = "Temmuz"
            If OdemeAy = 8 Then Ay = "Agustos"
            If OdemeAy = 9 Then Ay = "Eylul"
            If OdemeAy = 10 Then Ay = "Ekim"
            If OdemeAy = 11 Then Ay = "Kasim"
            If OdemeAy = 12 Then Ay = "Aralik"
            ' Day and year are converted implicitly from Integer to String with no padding, so 5
            ' March 2024 prints as "5 Mart 2024".
            Dim Gun As String = Tarih.Day
            Dim Yil As String = Tarih.Year
            Dim FarkSagdan As Integer
            Dim FarkAsagidan As Integer
            ' Body text offsets from the note's left and top edges; every body line and its value
            ' below is placed relative to these two numbers.
            FarkSagdan = 180
            FarkAsagidan = 70
            e.Graphics.DrawString("Is bu emre Muharrer senedimin Mukabilinde ", fontcontent, myBrush, left + FarkSagdan + 40, top + FarkAsagidan)
            e.Graphics.DrawString(Gun & " " & Ay & " " & Yil, fontcontent, myBrush, left + FarkSagdan + 320, top + FarkAsagidan)
            e.Graphics.DrawString(" Tarihinde", fontcontent, myBrush, left + FarkSagdan + 505, top + FarkAsagidan)
            e.Graphics.DrawString("Sayin ", fontcontent, myBrush, left + FarkSagdan, top + FarkAsagidan + 20)
            e.Graphics.DrawString(Trim(AlacakliAdi), fontcontent, myBrush, left + FarkSagdan + 41, top + FarkAsagidan + 20)
            e.Graphics.DrawString(" veyahut emruhavalesine", fontcontent, myBrush, left + FarkSagdan + 413, top + FarkAsagidan + 20)

            e.Graphics.DrawString("Yukarida yazili yalniz ", fontcontent, myBrush, left + FarkSagdan, top + FarkAsagidan + 40)
            ' The lira amount in words goes on its own line between # marks; a zero lira amount
            ' gives "##" because Oku returns an empty string for zero.
            e.Graphics.DrawString("#" & Oku(CStr(Val(TamKisim))) & "#", fontcontent, myBrush, left + FarkSagdan + 135, top + FarkAsagidan + 40)
            e.Graphics.DrawString(" Turk Lirasi", fontcontent, myBrush, left + FarkSagdan + 497, top + FarkAsagidan + 40)

            Dim YazKurus As String
            ' The kurus amount is spelled the same way, and zero is written as "SIFIR" so the line
            ' is never left blank.
            YazKurus = Oku(CStr(Val(Kurus)))
            If Len(YazKurus) = 0 Then YazKurus = "SIFIR"
            e.Graphics.DrawString("#" & YazKurus & "#", fontcontent, myBrush, left + FarkSagdan, top + FarkAsagidan + 60)
            e.Graphics.DrawString(" Kurus odeyecegim Bedeli " & Trim(OdemeTuru) & " Ahzolunmustur. Is Bu bono", fontcontent, myBrush, left + FarkSagdan + 178, top + FarkAsagidan + 60)
            e.Graphics.DrawString("Vadesinde odenmedigi takdirde muteakip bonolarinda muacceliyet kesbedecegini, Ihtilaf", fontcontent, myBrush, left + FarkSagdan, top + FarkAsagidan + 80)
            e.Graphics.DrawString("Vukuunda " & Trim(Mahkeme) & " Mahkemelerinin selahiyetini simdiden kabul eylerim.", fontcontent, myBrush, left + FarkSagdan, top + FarkAsagidan + 100)
            e.Graphics.DrawString("Isim / Unvan : " & Trim(BorcluAdi), fontcontent, myBrush, left + FarkSagdan, top + FarkAsagidan + 130)

            ' The issue date sits on the same row as the first address line, in the right-hand
            ' column.
            e.Graphics.DrawString("Duzenleme Tarihi : " & Format(SenetDuzenlemeTarihi, "Short date"), fontcontent, myBrush, left + FarkSagdan + 370, top + FarkAsagidan + 150)
            e.Graphics.DrawString("Adres : " & Trim(BorcluAdresBir), fontcontent, myBrush, left + FarkSagdan, top + FarkAsagidan + 150)
            e.Graphics.DrawString(Trim(BorcluAdresIki), fontcontent, myBrush, left + FarkSagdan, top + FarkAsagidan + 170)
            e.Graphics.DrawString(Trim(BorcluAdresUc), fontcontent, myBrush, left + FarkSagdan, top + FarkAsagidan + 190)
            e.Graphics.DrawString("V.D; No su / T.C. Kimlik No : " & Trim(BorcluTC), fontcontent, myBrush, left + FarkSagdan, top + FarkAsagidan + 210)
            e.Graphics.DrawString("Kefil : " & Trim(KefilAdi), fontcontent, myBrush, left + FarkSagdan, top + FarkAsagidan + 230)
            e.Graphics.DrawString(Trim(KefilAdresBir), fontcontent, myBrush, left + FarkSagdan, top + FarkAsagidan + 250)
            e.Graphics.DrawString(Trim(KefilAdresIki), fontcontent, myBrush, left + FarkSagdan, top + FarkAsagidan + 270)
            e.Graphics.DrawString(Trim(KefilAdresUc), fontcontent, myBrush, left + FarkSagdan, top + FarkAsagidan + 290)
            e.Graphics.DrawString("V.D; No su / T.C. Kimlik No : " & Trim(KefilTc), fontcontent, myBrush, left + FarkSagdan, top + FarkAsagidan + 310)
            ' Two signature captions in the right column, one for the debtor and one for the
            ' guarantor, on the row of the debtor's ID line.
            e.Graphics.DrawString("Imza                              Imza", fontcontent, myBrush, left + FarkSagdan + 370, top + FarkAsagidan + 210)
            ' Underlines under the due date, creditor name, amount in words and kurus words; their
            ' y values sit 15 units below the matching body rows at 70, 90, 110 and 130.
            e.Graphics.DrawLine(Pens.Black, left + 500, 85 + top, left + 680, 85 + top)
            e.Graphics.DrawLine(Pens.Black, left + 221, 105 + top, left + 588, 105 + top)
            e.Graphics.DrawLine(Pens.Black, left + 315, 125 + top, left + 672, 125 + top)
            e.Graphics.DrawLine(Pens.Black, left + 180, 145 + top, left + 353, 145 + top)
            ' After the last note the preview is given one row per page, ceil(SenetNo / 2), so 5
            ' notes give 2 + 1 = 3 rows. SenetNo stays at VadeSayisi, so it must be reset to 1
            ' before the document is rendered again.
            If SenetNo = VadeSayisi Then
                PrintPreviewControl1.Rows = Int(SenetNo / 2) + SenetNo Mod 2
                e.HasMorePages = False
                DisposeAll(fontsmallbold, fontbigbold, fontbold, fontcontent, FontItalic, myBrush, myHatchBrush)
                Exit Sub
            Else
                ' Moves on to the next note. An odd number starts a new page, so the loop ends and
                ' HasMorePages asks for another PrintPage call that draws that note at the top.
                SenetNo = SenetNo + 1
                If SenetNo Mod 2 <> 0 Then
                    Exit Do
                End If
                ' An even note shares the page and is drawn 521 units below the top margin.
                top = e.MarginBounds.Top + 521
            End If
        Loop
        ' More notes remain, so the print system raises PrintPage again and that call continues
        ' from the already advanced SenetNo.
        e.HasMorePages = True
        top = e.MarginBounds.Top
        DisposeAll(fontsmallbold, fontbigbold, fontbold, fontcontent, FontItalic, myBrush, myHatchBrush)
    End Sub

    Private Shared Sub DisposeAll(ByVal ParamArray items() As IDisposable)
        For Each item As IDisposable In items
            item.Dispose()
        Next
    End Sub

    ''' <summary>
    ''' Windows message and scroll-bar codes used to turn the mouse wheel into page scrolling of the
    ''' preview.
    ''' </summary>
    Private Const WM_MOUSEWHEEL As Integer = &H20A
    Private Const WM_VSCROLL As Integer = &H115
    Private Const SB_LINEUP As Integer = 0
    Private Const SB_LINEDOWN As Integer = 1
    Private Const SB_PAGEUP As Integer = 2
    Private Const SB_PAGEDOWN As Integer = 3
    Private Const SB_ENDSCROLL As Integer = 8

    ''' <summary>
    ''' Sends a message straight to the preview control's window.
    ''' </summary>
    <DllImport("user32.dll", SetLastError:=True, _
        CharSet:=CharSet.Auto)> _
    Private Shared Function SendMessage(ByVal hWnd As IntPtr, ByVal msg As Integer, ByVal wp As IntPtr, ByVal lp As IntPtr) As IntPtr
    End Function

    ''' <summary>
    ''' Any mouse-wheel message the form receives scrolls the preview one page at a time, then still
    ''' goes to the base handler.
    ''' </summary>
    Protected Overrides Sub WndProc(ByRef m As System.Windows.Forms.Message)
        If m.Msg = WM_MOUSEWHEEL Then
            ' The high word of WParam holds the wheel delta; an arithmetic shift keeps its sign,
            ' and a negative value means the wheel turned toward the user.
            Dim Delta As Integer = CInt((m.WParam.ToInt64() << 32) >> 48)
            If Delta < 0 Then
                SendMessage(PrintPreviewControl1.Handle, WM_VSCROLL, New IntPtr(SB_PAGEDOWN), IntPtr.Zero)
            Else
                SendMessage(PrintPreviewControl1.Handle, WM_VSCROLL, New IntPtr(SB_PAGEUP), IntPtr.Zero)
            End If
            ' Ends the scroll sequence so the control finishes handling the page scroll.
            SendMessage(PrintPreviewControl1.Handle, WM_VSCROLL, New IntPtr(SB_ENDSCROLL), IntPtr.Zero)
        End If
        MyBase.WndProc(m)
    End Sub

    ''' <summary>
    ''' Opens page setup. The counters are reset first so that any later rendering of the preview
    ''' starts again from note 1 and covers every grid row.
    ''' </summary>
    Private Sub Label13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label13.Click
        VadeSayisi = Form66.DataGridView1.Rows.Count
        SenetNo = 1
        ' Only a confirmed dialog assigns the document to the preview again; the counters stay
        ' reset even if the dialog is cancelled.
        Dim resultat As DialogResult = PageSetupDialog1.ShowDialog()
        If resultat = Windows.Forms.DialogResult.OK Then
            PrintPreviewControl1.Document = PrintDocument1
        End If
    End Sub

    ''' <summary>
    ''' Prints the notes (only the pages of a range chosen in the dialog). VadeSayisi and SenetNo must
    ''' be reset before Print because rendering the preview leaves SenetNo at the last note.
    ''' </summary>
    Private Sub Label22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label22.Click
        VadeSayisi = Form66.DataGridView1.Rows.Count
        SenetNo = 1
        ' A page range chosen in this dialog is kept by YaziciDenetleyici: PrintPage still runs from
        ' note 1, but the pages before the range are not sent and the range's last page ends the job.
        PrintDialog1.AllowSomePages = True
        PrintDialog1.ShowHelp = True

        Dim resultat As DialogResult = PrintDialog1.ShowDialog()
        If resultat = Windows.Forms.DialogResult.OK Then
            ' Runs the PrintPage sequence on the chosen printer, starting from note 1.
            ' Mono: once the preview has drawn the document, its Print goes to the preview; this sends it to the printer.
            PrintDocument1.PrintController = New YaziciDenetleyici
            PrintDocument1.Print()
        End If
    End Sub

    ''' <summary>
    ''' The exit label disposes of the form, which closes it and releases its controls and print
    ''' components.
    ''' </summary>
    Private Sub Label21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label21.Click
        Me.Dispose()
    End Sub

End Class
