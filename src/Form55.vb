Partial Public Class Form55
    Inherits Form

    ''' <summary>
    ''' Fills BulunanAd and BulunanSoyad as results of AdSoyadBul, which callers read after the
    ''' call; both are cleared first, so blank input leaves them empty, and the function returns 1
    ''' on every path.
    ''' </summary>
    Public BulunanAd As String
    Public BulunanSoyad As String
    Public Function AdSoyadBul(ByVal AdSoyad As String)
        Dim x, y, z As Integer
        Dim sonuc() As String
        BulunanAd = ""
        BulunanSoyad = ""
        If Len(Trim(AdSoyad)) = 0 Then Return 1

        sonuc = Split(Trim(AdSoyad), " ")

        ' z indexes the last kept word: "Ali  Can" splits to Ali, "", Can, is compacted to Ali,
        ' Can, and z ends at 1, so the ReDim trims the array to two words.
        z = -1

        For x = 0 To sonuc.Length - 1
            If sonuc(x) <> "" Then
                z = z + 1
                sonuc(z) = sonuc(x)
            End If
        Next

        ReDim Preserve sonuc(z)

        BulunanSoyad = sonuc(sonuc.Length - 1)

        For y = 0 To sonuc.Length - 2
            BulunanAd = BulunanAd & Trim(sonuc(y)) & " "
        Next

        BulunanAd = Trim(BulunanAd)


        If Len(Trim(BulunanAd)) > 19 Then BulunanAd = BulunanAd.Substring(0, 19)
        If Len(Trim(BulunanSoyad)) > 19 Then BulunanSoyad = BulunanSoyad.Substring(0, 19)

        Return 1

    End Function

End Class
