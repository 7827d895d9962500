Namespace DadosDataSetTableAdapters
    
    '''<summary>
    '''Holds the table adapters of DadosDataSet and the order in which changes are saved.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        Public Property UpdateOrder As UpdateOrderOption
        
        Public Property ElementosTableAdapter As ElementosTableAdapter
        
        Public Property BackupDataSetBeforeUpdate As Boolean
        
        '''<summary>
        '''Update Order Option
        '''</summary>
        Public Enum UpdateOrderOption
            
            InsertUpdateDelete = 0
        End Enum
    End Class
    
End Namespace
