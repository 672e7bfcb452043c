Namespace Database2DataSetTableAdapters
    
    '''<summary>
    '''The Arsiv table's adapter. Only the TableAdapterManager names it (set to Nothing by the designers); no
    '''form calls it, so it has no commands.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Public Class ArsivTableAdapter
        Inherits Global.System.ComponentModel.Component
    End Class
    
End Namespace
