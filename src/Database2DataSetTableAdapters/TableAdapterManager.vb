Namespace Database2DataSetTableAdapters
    
    '''<summary>
    '''Holds the Database2 table adapters as the forms' designers hand them over. Nothing calls UpdateAll,
    '''so it keeps only what the designers set: the update order, the backup flag and one adapter per table.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        Public Property UpdateOrder As UpdateOrderOption
        
        Public Property BackupDataSetBeforeUpdate As Boolean
        
        Public Property ArsivTableAdapter As ArsivTableAdapter
        Public Property BilgiSonTableAdapter As BilgiSonTableAdapter
        Public Property BilgilerTableAdapter As BilgilerTableAdapter
        Public Property BranslarTableAdapter As BranslarTableAdapter
        Public Property DersKapatmaSinifTableAdapter As DersKapatmaSinifTableAdapter
        Public Property DersliklerTableAdapter As DersliklerTableAdapter
        Public Property DigerGelirTurleriTableAdapter As DigerGelirTurleriTableAdapter
        Public Property DigerGiderTurleriTableAdapter As DigerGiderTurleriTableAdapter
        Public Property KonularTableAdapter As KonularTableAdapter
        Public Property KullanicilarTableAdapter As KullanicilarTableAdapter
        Public Property OgrenciSiniflariTableAdapter As OgrenciSiniflariTableAdapter
        Public Property YetkilerTableAdapter As YetkilerTableAdapter
        
        Public Enum UpdateOrderOption
            InsertUpdateDelete = 0
        End Enum
    End Class
    
End Namespace
