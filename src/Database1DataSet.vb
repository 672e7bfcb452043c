'''<summary>
'''Database1DataSet: the typed DataSet of VeriTabanlari\Database1.sdf, written by hand. It holds one
'''DataTable per table the program names, with its columns declared up front in the order of the
'''adapters' column mappings, so bound grids and BindingSource sorts find them before the first Fill.
'''</summary>
Public Class Database1DataSet
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' Each table is a ReadOnly auto-property with a New initializer, so all eight exist before the
    ''' constructor body runs and never change. The constructor registers these same objects in
    ''' Tables, so a property and Tables("YanBranslar") reach one table, and rows filled through
    ''' either are seen by both.
    ''' </summary>
    Public ReadOnly Property IslemGecmisiOgrenciYeni As New IslemGecmisiOgrenciYeniDataTable()
    Public ReadOnly Property IslemGecmisiOgretmenYeni As New IslemGecmisiOgretmenYeniDataTable()
    Public ReadOnly Property SilinenOgrenciler As New SilinenOgrencilerDataTable()
    Public ReadOnly Property SilinenOgretmenler As New SilinenOgretmenlerDataTable()
    Public ReadOnly Property UcretHatirlaBirebir As New UcretHatirlaBirebirDataTable()
    Public ReadOnly Property UcretHatirlaGrup As New UcretHatirlaGrupDataTable()
    Public ReadOnly Property UcretHatirlaGrupOgretmen As New UcretHatirlaGrupOgretmenDataTable()
    Public ReadOnly Property YanBranslar As New YanBranslarDataTable()

    Public Sub New()
        MyBase.New
        Me.DataSetName = "Database1DataSet"
        ' Each table already carries its name from its own constructor. A DataSet keeps table
        ' names unique, so adding another table under one of these names would throw.
        Me.Tables.AddRange(New Global.System.Data.DataTable() {
            IslemGecmisiOgrenciYeni,
            IslemGecmisiOgretmenYeni,
            SilinenOgrenciler,
            SilinenOgretmenler,
            UcretHatirlaBirebir,
            UcretHatirlaGrup,
            UcretHatirlaGrupOgretmen,
            YanBranslar})
    End Sub

    Public Class IslemGecmisiOgrenciYeniDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("IslemGecmisiOgrenciYeni")
            Me.Columns.Add("OgrenciNo", GetType(String))
            Me.Columns.Add("Adi", GetType(String))
            Me.Columns.Add("Soyadi", GetType(String))
            Me.Columns.Add("IslemTuru", GetType(String))
            ' IslemTarihi is a DateTime while IslemSaati is text, so the date sorts by value but
            ' the time sorts as a string: "9:05" comes after "10:00" unless times are zero-padded.
            Me.Columns.Add("IslemTarihi", GetType(Global.System.DateTime))
            Me.Columns.Add("IslemSaati", GetType(String))
            Me.Columns.Add("Aciklama", GetType(String))
            Me.Columns.Add("Kullanici", GetType(String))
        End Sub
    End Class

    Public Class IslemGecmisiOgretmenYeniDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("IslemGecmisiOgretmenYeni")
            Me.Columns.Add("OgretmenNo", GetType(String))
            Me.Columns.Add("Adi", GetType(String))
            Me.Columns.Add("Soyadi", GetType(String))
            Me.Columns.Add("IslemTuru", GetType(String))
            Me.Columns.Add("IslemTarihi", GetType(Global.System.DateTime))
            Me.Columns.Add("IslemSaati", GetType(String))
            Me.Columns.Add("Aciklama", GetType(String))
            Me.Columns.Add("Kullanici", GetType(String))
        End Sub
    End Class

    Public Class SilinenOgrencilerDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("SilinenOgrenciler")
            Me.Columns.Add("OgrenciNo", GetType(String))
            Me.Columns.Add("Adi", GetType(String))
            Me.Columns.Add("Soyadi", GetType(String))
            Me.Columns.Add("Sinifi", GetType(String))
        End Sub
    End Class

    Public Class SilinenOgretmenlerDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("SilinenOgretmenler")
            Me.Columns.Add("OgretmenKodu", GetType(String))
            Me.Columns.Add("Adi", GetType(String))
            Me.Columns.Add("Soyadi", GetType(String))
            Me.Columns.Add("Bransi", GetType(String))
            Me.Columns.Add("SilinmeTarihi", GetType(Global.System.DateTime))
        End Sub
    End Class

    Public Class UcretHatirlaBirebirDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("UcretHatirlaBirebir")
            Me.Columns.Add("OgrenciNo", GetType(String))
            Me.Columns.Add("OgretmenNo", GetType(String))
            ' Both fees are strings, so a grid sort compares text, placing "900" after "1000", and
            ' any sum needs each value parsed to a number first.
            Me.Columns.Add("OgrenciUcreti", GetType(String))
            Me.Columns.Add("OgretmenUcreti", GetType(String))
            Me.Columns.Add("Ders", GetType(String))
        End Sub
    End Class

    Public Class UcretHatirlaGrupDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("UcretHatirlaGrup")
            Me.Columns.Add("OgrenciNo", GetType(String))
            Me.Columns.Add("OgrenciAd", GetType(String))
            Me.Columns.Add("OgrenciSoyad", GetType(String))
            Me.Columns.Add("Sinifi", GetType(String))
            Me.Columns.Add("OgretmenNo", GetType(String))
            Me.Columns.Add("OgretmenAd", GetType(String))
            Me.Columns.Add("OgretmenSoyad", GetType(String))
            Me.Columns.Add("Bransi", GetType(String))
            ' Ucret is text as well, so sorting on it is textual rather than numeric, in the same
            ' way as the one-to-one fees.
            Me.Columns.Add("Ucret", GetType(String))
        End Sub
    End Class

    Public Class UcretHatirlaGrupOgretmenDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("UcretHatirlaGrupOgretmen")
            Me.Columns.Add("GrupKodu", GetType(String))
            Me.Columns.Add("OgretmenNo", GetType(String))
            Me.Columns.Add("Ucret", GetType(String))
            Me.Columns.Add("DersAdi", GetType(String))
        End Sub
    End Class

    Public Class YanBranslarDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("YanBranslar")
            ' Two string columns make one row per pair of teacher and secondary subject, the pair
            ' YanBranslarTableAdapter maps and inserts. A teacher with three secondary subjects
            ' has three rows with the same OgretmenNo.
            Me.Columns.Add("OgretmenNo", GetType(String))
            Me.Columns.Add("YanBransi", GetType(String))
        End Sub
    End Class
End Class
