Namespace Database1DataSetTableAdapters
    
    '''<summary>
    '''Holds the Database1 table adapters as the forms' designers hand them over. Nothing calls UpdateAll,
    '''so it keeps only what the designers set: the update order, the backup flag and one adapter per table.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        Public Property UpdateOrder As UpdateOrderOption
        
        Public Property BackupDataSetBeforeUpdate As Boolean
        
        Public Property IslemGecmisiOgrenciYeniTableAdapter As IslemGecmisiOgrenciYeniTableAdapter
        Public Property IslemGecmisiOgretmenYeniTableAdapter As IslemGecmisiOgretmenYeniTableAdapter
        Public Property SilinenOgrencilerTableAdapter As SilinenOgrencilerTableAdapter
        Public Property SilinenOgretmenlerTableAdapter As SilinenOgretmenlerTableAdapter
        Public Property UcretHatirlaBirebirTableAdapter As UcretHatirlaBirebirTableAdapter
        Public Property UcretHatirlaGrupTableAdapter As UcretHatirlaGrupTableAdapter
        Public Property UcretHatirlaGrupOgretmenTableAdapter As UcretHatirlaGrupOgretmenTableAdapter
        Public Property YanBranslarTableAdapter As YanBranslarTableAdapter
        
        Public Enum UpdateOrderOption
            InsertUpdateDelete = 0
        End Enum
    End Class
    
End Namespace
