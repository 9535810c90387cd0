Namespace adraxusrDataSetTableAdapters
    
    ' Die Druckzeilen laufen ueber die Flachdatei; der Manager haelt nur den Platz fuer diesen Adapter
    Partial Public Class tbPrintLinesTableAdapter
        Inherits Global.System.ComponentModel.Component
    End Class
    
    ' Die Mitglieder, die der Designer setzt (UpdateAll ruft niemand)
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        Public Property UpdateOrder As UpdateOrderOption
        
        Public Property tbPrintLinesTableAdapter As tbPrintLinesTableAdapter
        
        Public Property tbSuccAdrTableAdapter As tbSuccAdrTableAdapter
        
        Public Property BackupDataSetBeforeUpdate As Boolean
        
        Public Enum UpdateOrderOption
            InsertUpdateDelete = 0
            UpdateInsertDelete = 1
        End Enum
    End Class
    
End Namespace
