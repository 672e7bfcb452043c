' Gives the forms' designers one place to hold a reference to each Database3 table adapter. Every
' member is an auto-implemented property with no logic, so nothing here creates, opens or links
' any adapter. Each adapter property stays Nothing until something assigns it.
Namespace Database3DataSetTableAdapters
    
    '''<summary>
    '''Holds the Database3 table adapters as the forms' designers hand them over. Nothing calls UpdateAll,
    '''so it keeps only what the designers set: the update order, the backup flag and one adapter per table.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' With no assignment this is InsertUpdateDelete, the enum's value 0.
        ''' </summary>
        Public Property UpdateOrder As UpdateOrderOption
        
        ''' <summary>
        ''' False until set.
        ''' </summary>
        Public Property BackupDataSetBeforeUpdate As Boolean
        
        ''' <summary>
        ''' Each property holds whatever instance was assigned, or Nothing; reading one that was
        ''' never set yields Nothing rather than a new adapter.
        ''' </summary>
        Public Property DanismanRaporTableAdapter As DanismanRaporTableAdapter
        Public Property DersKapatmaTableAdapter As DersKapatmaTableAdapter
        Public Property DersKapatmaOgrTableAdapter As DersKapatmaOgrTableAdapter
        Public Property DerslerTableAdapter As DerslerTableAdapter
        Public Property DigerGelirlerTableAdapter As DigerGelirlerTableAdapter
        Public Property DigerGiderlerTableAdapter As DigerGiderlerTableAdapter
        Public Property Gonderim_GecmisiTableAdapter As Gonderim_GecmisiTableAdapter
        Public Property GrupAtamaTableAdapter As GrupAtamaTableAdapter
        Public Property GrupBirebirGeciciDersTableAdapter As GrupBirebirGeciciDersTableAdapter
        Public Property GrupDersTableAdapter As GrupDersTableAdapter
        Public Property GrupDersOgrenciTableAdapter As GrupDersOgrenciTableAdapter
        Public Property GrupDersOgretmenTableAdapter As GrupDersOgretmenTableAdapter
        Public Property GrupGeciciTableAdapter As GrupGeciciTableAdapter
        Public Property GruplarTableAdapter As GruplarTableAdapter
        Public Property IslemGecmisiOgrenciTableAdapter As IslemGecmisiOgrenciTableAdapter
        Public Property IslemGecmisiOgretmenTableAdapter As IslemGecmisiOgretmenTableAdapter
        Public Property MuhDersOgrenciTableAdapter As MuhDersOgrenciTableAdapter
        Public Property MuhDersOgretmenTableAdapter As MuhDersOgretmenTableAdapter
        Public Property MuhMakbuzTakipTableAdapter As MuhMakbuzTakipTableAdapter
        Public Property MuhOgrenciDetayTableAdapter As MuhOgrenciDetayTableAdapter
        Public Property MuhOgrenciOdemeTableAdapter As MuhOgrenciOdemeTableAdapter
        Public Property MuhOgretmenOdemeTableAdapter As MuhOgretmenOdemeTableAdapter
        Public Property MuhOgretmenUcretleriTableAdapter As MuhOgretmenUcretleriTableAdapter
        Public Property NotlarTableAdapter As NotlarTableAdapter
        Public Property OgrencilerTableAdapter As OgrencilerTableAdapter
        Public Property OgretmenTelTableAdapter As OgretmenTelTableAdapter
        Public Property OgretmenlerTableAdapter As OgretmenlerTableAdapter
        Public Property SaatlerTableAdapter As SaatlerTableAdapter
        Public Property SonOgretmenNoTableAdapter As SonOgretmenNoTableAdapter
        Public Property TaksitKalanBorclarTableAdapter As TaksitKalanBorclarTableAdapter
        Public Property TaksitOdemeleriTableAdapter As TaksitOdemeleriTableAdapter
        Public Property TaksitPlanlariTableAdapter As TaksitPlanlariTableAdapter
        
        ''' <summary>
        ''' The only defined order; 0 is also the default of an unassigned UpdateOrder.
        ''' </summary>
        Public Enum UpdateOrderOption
            InsertUpdateDelete = 0
        End Enum
    End Class
    
End Namespace
