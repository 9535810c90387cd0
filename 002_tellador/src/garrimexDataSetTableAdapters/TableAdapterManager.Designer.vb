Namespace garrimexDataSetTableAdapters
    
    ' Adapter, die nur als Plaetze des Managers vorkommen (der Designer setzt sie auf Nothing)
    Partial Public Class tbDruckFormTableAdapter
        Inherits Global.System.ComponentModel.Component
    End Class
    
    Partial Public Class tbDruckFormSubTableAdapter
        Inherits Global.System.ComponentModel.Component
    End Class
    
    Partial Public Class tbHerstellerDruckformTableAdapter
        Inherits Global.System.ComponentModel.Component
    End Class
    
    Partial Public Class tbHerstellerRegisterTableAdapter
        Inherits Global.System.ComponentModel.Component
    End Class
    
    Partial Public Class tbRegisterBuchstabeTableAdapter
        Inherits Global.System.ComponentModel.Component
    End Class
    
    Partial Public Class tbRegisterNameTableAdapter
        Inherits Global.System.ComponentModel.Component
    End Class
    
    ' Die Mitglieder, die der Designer setzt (UpdateAll ruft niemand)
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        Public Property UpdateOrder As UpdateOrderOption
        
        Public Property tbDruckFormTableAdapter As tbDruckFormTableAdapter
        
        Public Property tbDruckFormSubTableAdapter As tbDruckFormSubTableAdapter
        
        Public Property tbHerstellerTableAdapter As tbHerstellerTableAdapter
        
        Public Property tbHerstellerDruckformTableAdapter As tbHerstellerDruckformTableAdapter
        
        Public Property tbHerstellerRegisterTableAdapter As tbHerstellerRegisterTableAdapter
        
        Public Property tbRegisterBuchstabeTableAdapter As tbRegisterBuchstabeTableAdapter
        
        Public Property tbRegisterNameTableAdapter As tbRegisterNameTableAdapter
        
        Public Property BackupDataSetBeforeUpdate As Boolean
        
        Public Enum UpdateOrderOption
            InsertUpdateDelete = 0
            UpdateInsertDelete = 1
        End Enum
    End Class
    
End Namespace
