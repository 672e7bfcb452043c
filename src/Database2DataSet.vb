'''<summary>
'''Database2DataSet: the typed DataSet of VeriTabanlari\Database2.sdf, written by hand. It holds one
'''DataTable per table the program names, with its columns declared up front in the order of the
'''adapters' column mappings, so bound grids and BindingSource sorts find them before the first Fill.
'''</summary>
Public Class Database2DataSet
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' As in Database1DataSet, each of the eleven tables is created by its property initializer,
    ''' and the constructor adds those very instances to Tables, so the property and the Tables
    ''' lookup reach the same rows.
    ''' </summary>
    Public ReadOnly Property BilgiSon As New BilgiSonDataTable()
    Public ReadOnly Property Bilgiler As New BilgilerDataTable()
    Public ReadOnly Property Branslar As New BranslarDataTable()
    Public ReadOnly Property DersKapatmaSinif As New DersKapatmaSinifDataTable()
    Public ReadOnly Property Derslikler As New DersliklerDataTable()
    Public ReadOnly Property DigerGelirTurleri As New DigerGelirTurleriDataTable()
    Public ReadOnly Property DigerGiderTurleri As New DigerGiderTurleriDataTable()
    Public ReadOnly Property Konular As New KonularDataTable()
    Public ReadOnly Property Kullanicilar As New KullanicilarDataTable()
    Public ReadOnly Property OgrenciSiniflari As New OgrenciSiniflariDataTable()
    Public ReadOnly Property Yetkiler As New YetkilerDataTable()

    Public Sub New()
        MyBase.New
        Me.DataSetName = "Database2DataSet"
        Me.Tables.AddRange(New Global.System.Data.DataTable() {
            BilgiSon,
            Bilgiler,
            Branslar,
            DersKapatmaSinif,
            Derslikler,
            DigerGelirTurleri,
            DigerGiderTurleri,
            Konular,
            Kullanicilar,
            OgrenciSiniflari,
            Yetkiler})
    End Sub

    Public Class BilgiSonDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("BilgiSon")
            ' BilgiSon and Bilgiler have the same two columns, an Integer BilgiKodu and a String
            ' Bilgi, but they are separate tables, so filling one leaves the other untouched.
            Me.Columns.Add("BilgiKodu", GetType(Integer))
            Me.Columns.Add("Bilgi", GetType(String))
        End Sub
    End Class

    Public Class BilgilerDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("Bilgiler")
            Me.Columns.Add("BilgiKodu", GetType(Integer))
            Me.Columns.Add("Bilgi", GetType(String))
        End Sub
    End Class

    Public Class BranslarDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("Branslar")
            Me.Columns.Add("Brans", GetType(String))
        End Sub
    End Class

    Public Class DersKapatmaSinifDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("DersKapatmaSinif")
            Me.Columns.Add("PlanAdi", GetType(String))
            ' After PlanAdi, the loop adds 140 text columns whose names put the counter between
            ' two "m"s: i = 1 gives "m1m" and i = 140 gives "m140m", for 141 columns in all. Code
            ' that reaches a slot by number must build the same name, and because both bounds are
            ' inclusive, changing 140 changes the column count directly.
            For i As Integer = 1 To 140
                Me.Columns.Add("m" & i & "m", GetType(String))
            Next
        End Sub
    End Class

    Public Class DersliklerDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("Derslikler")
            ' The single column has the same name as its table, "Derslikler". That is allowed
            ' because column names only need to be unique within one table.
            Me.Columns.Add("Derslikler", GetType(String))
        End Sub
    End Class

    Public Class DigerGelirTurleriDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("DigerGelirTurleri")
            Me.Columns.Add("GelirTuru", GetType(String))
        End Sub
    End Class

    Public Class DigerGiderTurleriDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("DigerGiderTurleri")
            Me.Columns.Add("GiderTuru", GetType(String))
        End Sub
    End Class

    Public Class KonularDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("Konular")
            Me.Columns.Add("Konu", GetType(String))
            Me.Columns.Add("KisaForm", GetType(String))
        End Sub
    End Class

    Public Class KullanicilarDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("Kullanicilar")
            Me.Columns.Add("KullaniciAdi", GetType(String))
            Me.Columns.Add("Sifresi", GetType(String))
        End Sub
    End Class

    Public Class OgrenciSiniflariDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("OgrenciSiniflari")
            Me.Columns.Add("OgrenciSinif", GetType(String))
        End Sub
    End Class

    Public Class YetkilerDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("Yetkiler")
            Me.Columns.Add("KullaniciAdi", GetType(String))
            ' YetkiKodu is an Integer, unlike the text columns elsewhere, so codes sort and
            ' compare numerically, placing 10 after 9.
            Me.Columns.Add("YetkiKodu", GetType(Integer))
        End Sub
    End Class
End Class
