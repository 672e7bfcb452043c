'''<summary>
'''Database3DataSet: the typed DataSet of VeriTabanlari\Database3.sdf, written by hand. It holds one
'''DataTable per table the program names, with its columns declared up front in the order of the
'''adapters' column mappings, so bound grids and BindingSource sorts find them before the first Fill.
'''</summary>
Public Class Database3DataSet
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' Each property is initialized when a Database3DataSet is constructed, before the rest of New
    ''' runs, so every instance owns its own tables. Being ReadOnly, a table cannot be replaced by
    ''' another after construction.
    ''' </summary>
    Public ReadOnly Property DanismanRapor As New DanismanRaporDataTable()
    Public ReadOnly Property DersKapatma As New DersKapatmaDataTable()
    Public ReadOnly Property DersKapatmaOgr As New DersKapatmaOgrDataTable()
    Public ReadOnly Property Dersler As New DerslerDataTable()
    Public ReadOnly Property DigerGelirler As New DigerGelirlerDataTable()
    Public ReadOnly Property DigerGiderler As New DigerGiderlerDataTable()
    Public ReadOnly Property Gonderim_Gecmisi As New Gonderim_GecmisiDataTable()
    Public ReadOnly Property GrupAtama As New GrupAtamaDataTable()
    Public ReadOnly Property GrupBirebirGeciciDers As New GrupBirebirGeciciDersDataTable()
    Public ReadOnly Property GrupDers As New GrupDersDataTable()
    Public ReadOnly Property GrupDersOgrenci As New GrupDersOgrenciDataTable()
    Public ReadOnly Property GrupDersOgretmen As New GrupDersOgretmenDataTable()
    Public ReadOnly Property GrupGecici As New GrupGeciciDataTable()
    Public ReadOnly Property Gruplar As New GruplarDataTable()
    Public ReadOnly Property IslemGecmisiOgrenci As New IslemGecmisiOgrenciDataTable()
    Public ReadOnly Property IslemGecmisiOgretmen As New IslemGecmisiOgretmenDataTable()
    Public ReadOnly Property MuhDersOgrenci As New MuhDersOgrenciDataTable()
    Public ReadOnly Property MuhDersOgretmen As New MuhDersOgretmenDataTable()
    Public ReadOnly Property MuhMakbuzTakip As New MuhMakbuzTakipDataTable()
    Public ReadOnly Property MuhOgrenciDetay As New MuhOgrenciDetayDataTable()
    Public ReadOnly Property MuhOgrenciOdeme As New MuhOgrenciOdemeDataTable()
    Public ReadOnly Property MuhOgretmenOdeme As New MuhOgretmenOdemeDataTable()
    Public ReadOnly Property MuhOgretmenUcretleri As New MuhOgretmenUcretleriDataTable()
    Public ReadOnly Property Notlar As New NotlarDataTable()
    Public ReadOnly Property Ogrenciler As New OgrencilerDataTable()
    Public ReadOnly Property OgretmenTel As New OgretmenTelDataTable()
    Public ReadOnly Property Ogretmenler As New OgretmenlerDataTable()
    Public ReadOnly Property Saatler As New SaatlerDataTable()
    Public ReadOnly Property SonOgretmenNo As New SonOgretmenNoDataTable()
    Public ReadOnly Property TaksitKalanBorclar As New TaksitKalanBorclarDataTable()
    Public ReadOnly Property TaksitOdemeleri As New TaksitOdemeleriDataTable()
    Public ReadOnly Property TaksitPlanlari As New TaksitPlanlariDataTable()

    ''' <summary>
    ''' VB runs member initializers right after MyBase.New, so all 32 table properties already hold
    ''' their tables when AddRange runs below.
    ''' </summary>
    Public Sub New()
        MyBase.New
        ' DataSetName becomes the root element name when the dataset is written to or read from
        ' XML.
        Me.DataSetName = "Database3DataSet"
        ' AddRange attaches each table to this dataset in the listed order, so Tables(0) is
        ' DanismanRapor and Tables(31) is TaksitPlanlari. A table owned by another DataSet, or two
        ' tables with the same name, would make it throw, and each of the 32 names given to
        ' MyBase.New here is distinct.
        Me.Tables.AddRange(New Global.System.Data.DataTable() {
            DanismanRapor,
            DersKapatma,
            DersKapatmaOgr,
            Dersler,
            DigerGelirler,
            DigerGiderler,
            Gonderim_Gecmisi,
            GrupAtama,
            GrupBirebirGeciciDers,
            GrupDers,
            GrupDersOgrenci,
            GrupDersOgretmen,
            GrupGecici,
            Gruplar,
            IslemGecmisiOgrenci,
            IslemGecmisiOgretmen,
            MuhDersOgrenci,
            MuhDersOgretmen,
            MuhMakbuzTakip,
            MuhOgrenciDetay,
            MuhOgrenciOdeme,
            MuhOgretmenOdeme,
            MuhOgretmenUcretleri,
            Notlar,
            Ogrenciler,
            OgretmenTel,
            Ogretmenler,
            Saatler,
            SonOgretmenNo,
            TaksitKalanBorclar,
            TaksitOdemeleri,
            TaksitPlanlari})
    End Sub

    ''' <summary>
    ''' Like every table class in this file, it is a plain DataTable subclass whose constructor only
    ''' fixes the table name and columns. Rows are untyped DataRow objects read by name, such as
    ''' row("OgrenciAdi"). This one has 13 columns.
    ''' </summary>
    Public Class DanismanRaporDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("DanismanRapor")
            ' Columns.Add gives each column AllowDBNull True with no key, default value or length
            ' limit, so any field a row lacks holds DBNull.
            Me.Columns.Add("OgrenciNumara", GetType(String))
            Me.Columns.Add("OgrenciAdi", GetType(String))
            Me.Columns.Add("OgrenciSoyadi", GetType(String))
            Me.Columns.Add("Sinifi", GetType(String))
            Me.Columns.Add("OgretmenNumara", GetType(String))
            Me.Columns.Add("OgretmenAdi", GetType(String))
            Me.Columns.Add("OgretmenSoyadi", GetType(String))
            Me.Columns.Add("Bransi", GetType(String))
            Me.Columns.Add("KonuDusunce", GetType(String))
            Me.Columns.Add("Odev", GetType(String))
            ' BaslangicSaat and BitisSaat are String columns, so comparing or sorting them
            ' compares characters, not times.
            Me.Columns.Add("BaslangicSaat", GetType(String))
            Me.Columns.Add("BitisSaat", GetType(String))
            ' Tarihi is this table's only DateTime column. Assigning a value that cannot convert
            ' to DateTime raises an exception.
            Me.Columns.Add("Tarihi", GetType(Global.System.DateTime))
        End Sub
    End Class

    ''' <summary>
    ''' Holds one OgretmenKodu column followed by 140 generated columns, 141 columns in all.
    ''' </summary>
    Public Class DersKapatmaDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("DersKapatma")
            Me.Columns.Add("OgretmenKodu", GetType(String))
            ' The loop joins the counter into the name: i = 1 gives "m1m" and i = 140 gives
            ' "m140m". Every generated column is String typed, and a lookup such as row("m7m")
            ' depends on this exact name format.
            For i As Integer = 1 To 140
                Me.Columns.Add("m" & i & "m", GetType(String))
            Next
        End Sub
    End Class

    ''' <summary>
    ''' Has the same generated layout as DersKapatmaDataTable, led by OgrenciNo instead of
    ''' OgretmenKodu. The two constructors differ only in the table name and that first column.
    ''' </summary>
    Public Class DersKapatmaOgrDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("DersKapatmaOgr")
            Me.Columns.Add("OgrenciNo", GetType(String))
            For i As Integer = 1 To 140
                Me.Columns.Add("m" & i & "m", GetType(String))
            Next
        End Sub
    End Class

    ''' <summary>
    ''' Has 14 columns: DersTarihi is DateTime, DersNo is Integer and the other twelve are String.
    ''' </summary>
    Public Class DerslerDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("Dersler")
            Me.Columns.Add("DersTarihi", GetType(Global.System.DateTime))
            Me.Columns.Add("OgrenciNo", GetType(String))
            Me.Columns.Add("OgretmenNo", GetType(String))
            Me.Columns.Add("OgrenciAdi", GetType(String))
            Me.Columns.Add("OgrenciSoyadi", GetType(String))
            Me.Columns.Add("OgretmenAdi", GetType(String))
            Me.Columns.Add("OgretmenSoyadi", GetType(String))
            Me.Columns.Add("Konu", GetType(String))
            ' When a Fill brings numeric text into this Integer column, it is converted. A value
            ' that cannot convert raises an error while the row loads.
            Me.Columns.Add("DersNo", GetType(Integer))
            Me.Columns.Add("DersSaati", GetType(String))
            Me.Columns.Add("OgrencininSinifi", GetType(String))
            Me.Columns.Add("DersinSinifi", GetType(String))
            Me.Columns.Add("Yoklama", GetType(String))
            Me.Columns.Add("DersinAdi", GetType(String))
        End Sub
    End Class

    ''' <summary>
    ''' Has six columns: GelirTarihi is DateTime and all the others are String.
    ''' </summary>
    Public Class DigerGelirlerDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("DigerGelirler")
            Me.Columns.Add("GelirTarihi", GetType(Global.System.DateTime))
            ' GelirTutari is text, so a sort on it orders characters ("100" comes before "20") and
            ' any sum must convert each value first.
            Me.Columns.Add("GelirTutari", GetType(String))
            Me.Columns.Add("Aciklama", GetType(String))
            Me.Columns.Add("PesinKart", GetType(String))
            Me.Columns.Add("GelirTuru", GetType(String))
            Me.Columns.Add("KayitKodu", GetType(String))
        End Sub
    End Class

    ''' <summary>
    ''' Has five columns led by KayitKodu. As in DigerGelirlerDataTable, only the date column is
    ''' DateTime, and Tutari is text.
    ''' </summary>
    Public Class DigerGiderlerDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("DigerGiderler")
            Me.Columns.Add("KayitKodu", GetType(String))
            Me.Columns.Add("GiderTuru", GetType(String))
            Me.Columns.Add("Aciklamasi", GetType(String))
            Me.Columns.Add("GiderTarihi", GetType(Global.System.DateTime))
            Me.Columns.Add("Tutari", GetType(String))
        End Sub
    End Class

    ''' <summary>
    ''' The column names here are lower case. DataTable lookups ignore case when only one column
    ''' matches, so row("Sms_Id") also finds sms_id.
    ''' </summary>
    Public Class Gonderim_GecmisiDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("Gonderim_Gecmisi")
            Me.Columns.Add("gecmis_kodu", GetType(String))
            Me.Columns.Add("gonderim_tarihi", GetType(Global.System.DateTime))
            Me.Columns.Add("gonderim_saati", GetType(String))
            Me.Columns.Add("gonderim_grubu", GetType(String))
            Me.Columns.Add("sms_id", GetType(String))
            ' kisi_sayisi is the only Integer column. The date and the time are held apart:
            ' gonderim_tarihi is DateTime and gonderim_saati is String.
            Me.Columns.Add("kisi_sayisi", GetType(Integer))
        End Sub
    End Class

    ''' <summary>
    ''' Has five String columns and no date or numeric fields.
    ''' </summary>
    Public Class GrupAtamaDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("GrupAtama")
            Me.Columns.Add("OgrenciNo", GetType(String))
            Me.Columns.Add("OgrenciAdi", GetType(String))
            Me.Columns.Add("OgrenciSoyadi", GetType(String))
            Me.Columns.Add("GrupAdi", GetType(String))
            Me.Columns.Add("GrupKodu", GetType(String))
        End Sub
    End Class

    ''' <summary>
    ''' Has 12 columns with the same names, types and order as GrupGeciciDataTable, so a row's
    ''' ItemArray from one table lines up position by position with the other.
    ''' </summary>
    Public Class GrupBirebirGeciciDersDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("GrupBirebirGeciciDers")
            Me.Columns.Add("Tarih", GetType(Global.System.DateTime))
            Me.Columns.Add("DersSaati", GetType(String))
            Me.Columns.Add("DersinAdi", GetType(String))
            Me.Columns.Add("Konu", GetType(String))
            Me.Columns.Add("OgretmenAdi", GetType(String))
            Me.Columns.Add("OgretmenSoyadi", GetType(String))
            Me.Columns.Add("Yoklama", GetType(String))
            Me.Columns.Add("OgrenciAdi", GetType(String))
            Me.Columns.Add("OgrenciSoyadi", GetType(String))
            Me.Columns.Add("Sinifi", GetType(String))
            Me.Columns.Add("Derslik", GetType(String))
            Me.Columns.Add("YedekSutun", GetType(String))
        End Sub
    End Class

    ''' <summary>
    ''' Has 16 columns. Tarih is DateTime, DersNo is Integer and the other fourteen are String.
    ''' </summary>
    Public Class GrupDersDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("GrupDers")
            Me.Columns.Add("DersKodu", GetType(String))
            Me.Columns.Add("Tarih", GetType(Global.System.DateTime))
            Me.Columns.Add("Saat", GetType(String))
            Me.Columns.Add("DersNo", GetType(Integer))
            Me.Columns.Add("DersAdi", GetType(String))
            Me.Columns.Add("OgrenciNo", GetType(String))
            Me.Columns.Add("OgrenciAdi", GetType(String))
            Me.Columns.Add("OgrenciSoyadi", GetType(String))
            Me.Columns.Add("OgretmenNo", GetType(String))
            Me.Columns.Add("OgretmenAdi", GetType(String))
            Me.Columns.Add("OgretmenSoyadi", GetType(String))
            Me.Columns.Add("GrupAdi", GetType(String))
            Me.Columns.Add("GrupKodu", GetType(String))
            Me.Columns.Add("Konu", GetType(String))
            Me.Columns.Add("Yoklama", GetType(String))
            ' derslik is lower case here, unlike Derslik in GrupGecici and GrupBirebirGeciciDers.
            ' A lookup under either casing still finds it, because no other column in this table
            ' differs only by case.
            Me.Columns.Add("derslik", GetType(String))
        End Sub
    End Class

    ''' <summary>
    ''' Has 16 columns. Its first seven, DersKodu through GrupKodu, have the same names, types and
    ''' order as the first seven of GrupDersOgretmenDataTable.
    ''' </summary>
    Public Class GrupDersOgrenciDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("GrupDersOgrenci")
            Me.Columns.Add("DersKodu", GetType(String))
            Me.Columns.Add("Tarih", GetType(Global.System.DateTime))
            Me.Columns.Add("Saat", GetType(String))
            Me.Columns.Add("DersNo", GetType(Integer))
            Me.Columns.Add("DersAdi", GetType(String))
            Me.Columns.Add("GrupAdi", GetType(String))
            Me.Columns.Add("GrupKodu", GetType(String))
            ' Borcu is text, as Alacagi is in GrupDersOgretmenDataTable.
            Me.Columns.Add("Borcu", GetType(String))
            Me.Columns.Add("OgrenciNo", GetType(String))
            Me.Columns.Add("Adi", GetType(String))
            Me.Columns.Add("Soyadi", GetType(String))
            Me.Columns.Add("Konu", GetType(String))
            Me.Columns.Add("OgretmenNo", GetType(String))
            Me.Columns.Add("OgretmenAd", GetType(String))
            Me.Columns.Add("OgretmenSoyad", GetType(String))
            Me.Columns.Add("Yoklama", GetType(String))
        End Sub
    End Class

    ''' <summary>
    ''' Has 12 columns. It uses OgretmenKodu where GrupDersOgrenciDataTable uses OgretmenNo, and
    ''' OgretmenAd and OgretmenSoyad keep the shorter spelling both tables share.
    ''' </summary>
    Public Class GrupDersOgretmenDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("GrupDersOgretmen")
            Me.Columns.Add("DersKodu", GetType(String))
            Me.Columns.Add("Tarih", GetType(Global.System.DateTime))
            Me.Columns.Add("Saat", GetType(String))
            Me.Columns.Add("DersNo", GetType(Integer))
            Me.Columns.Add("DersAdi", GetType(String))
            Me.Columns.Add("GrupAdi", GetType(String))
            Me.Columns.Add("GrupKodu", GetType(String))
            Me.Columns.Add("Alacagi", GetType(String))
            Me.Columns.Add("OgretmenKodu", GetType(String))
            Me.Columns.Add("OgretmenAd", GetType(String))
            Me.Columns.Add("OgretmenSoyad", GetType(String))
            Me.Columns.Add("Konu", GetType(String))
        End Sub
    End Class

    ''' <summary>
    ''' Has the same 12 columns as GrupBirebirGeciciDersDataTable. Each constructor lists its own
    ''' columns, so a change to one layout leaves the other unchanged.
    ''' </summary>
    Public Class GrupGeciciDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("GrupGecici")
            Me.Columns.Add("Tarih", GetType(Global.System.DateTime))
            Me.Columns.Add("DersSaati", GetType(String))
            Me.Columns.Add("DersinAdi", GetType(String))
            Me.Columns.Add("Konu", GetType(String))
            Me.Columns.Add("OgretmenAdi", GetType(String))
            Me.Columns.Add("OgretmenSoyadi", GetType(String))
            Me.Columns.Add("Yoklama", GetType(String))
            Me.Columns.Add("OgrenciAdi", GetType(String))
            Me.Columns.Add("OgrenciSoyadi", GetType(String))
            Me.Columns.Add("Sinifi", GetType(String))
            Me.Columns.Add("Derslik", GetType(String))
            Me.Columns.Add("YedekSutun", GetType(String))
        End Sub
    End Class

    ''' <summary>
    ''' Has two String columns, GrupAdi and GrupKodu, the pair also carried by GrupAtama and
    ''' GrupDers. No key is set, so duplicate pairs are accepted.
    ''' </summary>
    Public Class GruplarDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("Gruplar")
            Me.Columns.Add("GrupAdi", GetType(String))
            Me.Columns.Add("GrupKodu", GetType(String))
        End Sub
    End Class

    ''' <summary>
    ''' Has eight columns, the same as IslemGecmisiOgretmenDataTable except the first, which is
    ''' OgrenciNo here and OgretmenNo there.
    ''' </summary>
    Public Class IslemGecmisiOgrenciDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("IslemGecmisiOgrenci")
            Me.Columns.Add("OgrenciNo", GetType(String))
            Me.Columns.Add("Adi", GetType(String))
            Me.Columns.Add("Soyadi", GetType(String))
            Me.Columns.Add("IslemTuru", GetType(String))
            ' The date and the time are held apart: IslemTarihi is DateTime and IslemSaati is
            ' String.
            Me.Columns.Add("IslemTarihi", GetType(Global.System.DateTime))
            Me.Columns.Add("IslemSaati", GetType(String))
            Me.Columns.Add("Aciklama", GetType(String))
            Me.Columns.Add("Kullanici", GetType(String))
        End Sub
    End Class

    Public Class IslemGecmisiOgretmenDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("IslemGecmisiOgretmen")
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

    ''' <summary>
    ''' Has 11 columns: DersTarihi is DateTime, DersNo is Integer and the other nine are String.
    ''' </summary>
    Public Class MuhDersOgrenciDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("MuhDersOgrenci")
            Me.Columns.Add("OgrenciNo", GetType(String))
            Me.Columns.Add("OgretmenNo", GetType(String))
            Me.Columns.Add("OgretmenAd", GetType(String))
            Me.Columns.Add("OgretmenSoyad", GetType(String))
            Me.Columns.Add("DersTarihi", GetType(Global.System.DateTime))
            Me.Columns.Add("DersNo", GetType(Integer))
            Me.Columns.Add("Konusu", GetType(String))
            Me.Columns.Add("Borcu", GetType(String))
            Me.Columns.Add("Yoklama", GetType(String))
            Me.Columns.Add("DersinAdi", GetType(String))
            Me.Columns.Add("OdemeTuru", GetType(String))
        End Sub
    End Class

    ''' <summary>
    ''' Has 10 columns. It shares OgrenciNo, OgretmenNo, DersTarihi, DersNo, Konusu and Yoklama with
    ''' MuhDersOgrenciDataTable, but carries OgrenciAd, OgrenciSoyad, Alacagi and OgrenciSinifi in
    ''' place of that table's OgretmenAd, OgretmenSoyad, Borcu, DersinAdi and OdemeTuru.
    ''' </summary>
    Public Class MuhDersOgretmenDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("MuhDersOgretmen")
            Me.Columns.Add("OgrenciNo", GetType(String))
            Me.Columns.Add("OgretmenNo", GetType(String))
            Me.Columns.Add("OgrenciAd", GetType(String))
            Me.Columns.Add("OgrenciSoyad", GetType(String))
            Me.Columns.Add("DersTarihi", GetType(Global.System.DateTime))
            Me.Columns.Add("DersNo", GetType(Integer))
            Me.Columns.Add("Konusu", GetType(String))
            Me.Columns.Add("Alacagi", GetType(String))
            Me.Columns.Add("Yoklama", GetType(String))
            Me.Columns.Add("OgrenciSinifi", GetType(String))
        End Sub
    End Class

    ''' <summary>
    ''' Has only two Integer columns. Reading row("Ogretmen") yields a boxed Integer or DBNull, so
    ''' code that converts it must test for DBNull first.
    ''' </summary>
    Public Class MuhMakbuzTakipDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("MuhMakbuzTakip")
            Me.Columns.Add("Ogretmen", GetType(Integer))
            Me.Columns.Add("Ogrenci", GetType(Integer))
        End Sub
    End Class

    ''' <summary>
    ''' Has 20 columns, and DogumTarihi is the only one that is not String.
    ''' </summary>
    Public Class MuhOgrenciDetayDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("MuhOgrenciDetay")
            Me.Columns.Add("OgrenciNo", GetType(String))
            Me.Columns.Add("Adi", GetType(String))
            Me.Columns.Add("Soyadi", GetType(String))
            Me.Columns.Add("Sinifi", GetType(String))
            Me.Columns.Add("DogumTarihi", GetType(Global.System.DateTime))
            Me.Columns.Add("AnneAdi", GetType(String))
            Me.Columns.Add("BabaAdi", GetType(String))
            Me.Columns.Add("EvTelefonu", GetType(String))
            Me.Columns.Add("OgrenciCep", GetType(String))
            Me.Columns.Add("VeliCep", GetType(String))
            Me.Columns.Add("Adres", GetType(String))
            Me.Columns.Add("Notumuz", GetType(String))
            ' The three TC columns are text, so a value keeps any leading zeros it arrives with.
            Me.Columns.Add("OgrenciTC", GetType(String))
            Me.Columns.Add("AnneTC", GetType(String))
            Me.Columns.Add("BabaTC", GetType(String))
            Me.Columns.Add("Eposta", GetType(String))
            Me.Columns.Add("VeliCepiki", GetType(String))
            Me.Columns.Add("Eposta2", GetType(String))
            Me.Columns.Add("AnneMeslek", GetType(String))
            Me.Columns.Add("BabaMeslek", GetType(String))
        End Sub
    End Class

    ''' <summary>
    ''' Has 11 columns. The first seven match MuhOgretmenOdemeDataTable, with OgrenciNo in place of
    ''' OgretmenNo. MakbuzNo is Integer while OdemeTutari is text.
    ''' </summary>
    Public Class MuhOgrenciOdemeDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("MuhOgrenciOdeme")
            Me.Columns.Add("OgrenciNo", GetType(String))
            Me.Columns.Add("OdemeTarihi", GetType(Global.System.DateTime))
            Me.Columns.Add("OdemeTutari", GetType(String))
            Me.Columns.Add("MakbuzNo", GetType(Integer))
            Me.Columns.Add("OdemeyiYapan", GetType(String))
            Me.Columns.Add("OdemeyiAlan", GetType(String))
            Me.Columns.Add("Notu", GetType(String))
            Me.Columns.Add("PesinKart", GetType(String))
            Me.Columns.Add("Adi", GetType(String))
            Me.Columns.Add("Soyadi", GetType(String))
            Me.Columns.Add("Sinifi", GetType(String))
        End Sub
    End Class

    ''' <summary>
    ''' Has seven columns: OdemeTarihi is DateTime, MakbuzNo is Integer and the rest are String.
    ''' </summary>
    Public Class MuhOgretmenOdemeDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("MuhOgretmenOdeme")
            Me.Columns.Add("OgretmenNo", GetType(String))
            Me.Columns.Add("OdemeTarihi", GetType(Global.System.DateTime))
            Me.Columns.Add("OdemeTutari", GetType(String))
            Me.Columns.Add("MakbuzNo", GetType(Integer))
            Me.Columns.Add("OdemeyiYapan", GetType(String))
            Me.Columns.Add("OdemeyiAlan", GetType(String))
            Me.Columns.Add("Notu", GetType(String))
        End Sub
    End Class

    ''' <summary>
    ''' Has five String columns: OgretmenNo, then two column pairs, the second pair being the
    ''' GRP-prefixed twin of the first.
    ''' </summary>
    Public Class MuhOgretmenUcretleriDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("MuhOgretmenUcretleri")
            Me.Columns.Add("OgretmenNo", GetType(String))
            Me.Columns.Add("KurumaGelen", GetType(String))
            Me.Columns.Add("OgretmeneVerilecek", GetType(String))
            Me.Columns.Add("GRPKurumaGelen", GetType(String))
            Me.Columns.Add("GRPOgretmeneVerilecek", GetType(String))
        End Sub
    End Class

    ''' <summary>
    ''' Has six columns: Tarih is DateTime, SiraNo is Integer and the other four are String.
    ''' </summary>
    Public Class NotlarDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("Notlar")
            Me.Columns.Add("Tur", GetType(String))
            Me.Columns.Add("Numarasi", GetType(String))
            Me.Columns.Add("Tarih", GetType(Global.System.DateTime))
            Me.Columns.Add("SiraNo", GetType(Integer))
            Me.Columns.Add("Notu", GetType(String))
            Me.Columns.Add("Ekbilgi", GetType(String))
        End Sub
    End Class

    ''' <summary>
    ''' Has 13 columns. DersHakki, AldigiDers, IleriTarihDersSiniri and GrupHakki are Integer,
    ''' CezaBaslangic, CezaBitis and KayitTarihi are DateTime, and the remaining six are String.
    ''' </summary>
    Public Class OgrencilerDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("Ogrenciler")
            Me.Columns.Add("OgrenciNo", GetType(String))
            Me.Columns.Add("Adi", GetType(String))
            Me.Columns.Add("Soyadi", GetType(String))
            Me.Columns.Add("Sinifi", GetType(String))
            Me.Columns.Add("DersHakki", GetType(Integer))
            Me.Columns.Add("CezaBaslangic", GetType(Global.System.DateTime))
            Me.Columns.Add("CezaBitis", GetType(Global.System.DateTime))
            Me.Columns.Add("AldigiDers", GetType(Integer))
            Me.Columns.Add("IleriTarihDersSiniri", GetType(Integer))
            Me.Columns.Add("OdemeTuru", GetType(String))
            ' TaksitPlaniVarmi is a String column rather than Boolean, so its values are compared
            ' as text.
            Me.Columns.Add("TaksitPlaniVarmi", GetType(String))
            Me.Columns.Add("KayitTarihi", GetType(Global.System.DateTime))
            Me.Columns.Add("GrupHakki", GetType(Integer))
        End Sub
    End Class

    ''' <summary>
    ''' Has three String columns.
    ''' </summary>
    Public Class OgretmenTelDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("OgretmenTel")
            Me.Columns.Add("Kod", GetType(String))
            Me.Columns.Add("Telno", GetType(String))
            Me.Columns.Add("AdiSoyadi", GetType(String))
        End Sub
    End Class

    ''' <summary>
    ''' Has five columns, with VerdigiDers the only Integer and the rest String.
    ''' </summary>
    Public Class OgretmenlerDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("Ogretmenler")
            Me.Columns.Add("OgretmenKodu", GetType(String))
            Me.Columns.Add("Adi", GetType(String))
            Me.Columns.Add("Soyadi", GetType(String))
            Me.Columns.Add("Bransi", GetType(String))
            Me.Columns.Add("VerdigiDers", GetType(Integer))
        End Sub
    End Class

    ''' <summary>
    ''' Has 22 columns: the Integer DersSayisi, twenty String columns Ders1 to Ders20 written out
    ''' one by one, and Gun last. By index, Columns(0) is DersSayisi, Columns(20) is Ders20 and
    ''' Columns(21) is Gun.
    ''' </summary>
    Public Class SaatlerDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("Saatler")
            Me.Columns.Add("DersSayisi", GetType(Integer))
            Me.Columns.Add("Ders1", GetType(String))
            Me.Columns.Add("Ders2", GetType(String))
            Me.Columns.Add("Ders3", GetType(String))
            Me.Columns.Add("Ders4", GetType(String))
            Me.Columns.Add("Ders5", GetType(String))
            Me.Columns.Add("Ders6", GetType(String))
            Me.Columns.Add("Ders7", GetType(String))
            Me.Columns.Add("Ders8", GetType(String))
            Me.Columns.Add("Ders9", GetType(String))
            Me.Columns.Add("Ders10", GetType(String))
            Me.Columns.Add("Ders11", GetType(String))
            Me.Columns.Add("Ders12", GetType(String))
            Me.Columns.Add("Ders13", GetType(String))
            Me.Columns.Add("Ders14", GetType(String))
            Me.Columns.Add("Ders15", GetType(String))
            Me.Columns.Add("Ders16", GetType(String))
            Me.Columns.Add("Ders17", GetType(String))
            Me.Columns.Add("Ders18", GetType(String))
            Me.Columns.Add("Ders19", GetType(String))
            Me.Columns.Add("Ders20", GetType(String))
            Me.Columns.Add("Gun", GetType(String))
        End Sub
    End Class

    ''' <summary>
    ''' Has a single Integer column, SonOgretmenNosu.
    ''' </summary>
    Public Class SonOgretmenNoDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("SonOgretmenNo")
            Me.Columns.Add("SonOgretmenNosu", GetType(Integer))
        End Sub
    End Class

    ''' <summary>
    ''' All eight columns are String, so arithmetic among ToplamBorc, ToplamOdeme and KalanBorc must
    ''' convert each value first. Like the other two Taksit tables, it begins with OgrenciNo, Adi,
    ''' Soyadi and Sinifi and carries PlanAdi.
    ''' </summary>
    Public Class TaksitKalanBorclarDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("TaksitKalanBorclar")
            Me.Columns.Add("OgrenciNo", GetType(String))
            Me.Columns.Add("Adi", GetType(String))
            Me.Columns.Add("Soyadi", GetType(String))
            Me.Columns.Add("Sinifi", GetType(String))
            Me.Columns.Add("ToplamBorc", GetType(String))
            Me.Columns.Add("ToplamOdeme", GetType(String))
            Me.Columns.Add("KalanBorc", GetType(String))
            Me.Columns.Add("PlanAdi", GetType(String))
        End Sub
    End Class

    ''' <summary>
    ''' Has 12 columns: OdemeTarihi is DateTime, MakbuzNo is Integer and the other ten are String.
    ''' </summary>
    Public Class TaksitOdemeleriDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("TaksitOdemeleri")
            Me.Columns.Add("OgrenciNo", GetType(String))
            Me.Columns.Add("Adi", GetType(String))
            Me.Columns.Add("Soyadi", GetType(String))
            Me.Columns.Add("Sinifi", GetType(String))
            Me.Columns.Add("OdemeTarihi", GetType(Global.System.DateTime))
            Me.Columns.Add("OdemeTutari", GetType(String))
            Me.Columns.Add("MakbuzNo", GetType(Integer))
            Me.Columns.Add("OdemeyiYapan", GetType(String))
            Me.Columns.Add("OdemeyiAlan", GetType(String))
            Me.Columns.Add("Aciklama", GetType(String))
            Me.Columns.Add("PlanAdi", GetType(String))
            Me.Columns.Add("PesinKart", GetType(String))
        End Sub
    End Class

    ''' <summary>
    ''' Has nine columns. VadeTarihi is the only DateTime column, and VadeTutari and ToplamTutar are
    ''' text like every other column here.
    ''' </summary>
    Public Class TaksitPlanlariDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("TaksitPlanlari")
            Me.Columns.Add("OgrenciNo", GetType(String))
            Me.Columns.Add("Adi", GetType(String))
            Me.Columns.Add("Soyadi", GetType(String))
            Me.Columns.Add("Sinifi", GetType(String))
            Me.Columns.Add("VadeTarihi", GetType(Global.System.DateTime))
            Me.Columns.Add("VadeTutari", GetType(String))
            Me.Columns.Add("ToplamTutar", GetType(String))
            Me.Columns.Add("Aciklama", GetType(String))
            Me.Columns.Add("PlanAdi", GetType(String))
        End Sub
    End Class
End Class
