Option Strict Off
Option Explicit On

Namespace DB2DataSetTableAdapters
    
    '''<summary>
    '''TableAdapterManager is used to coordinate TableAdapters in the dataset to enable Hierarchical Update scenarios
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        Public Property UpdateOrder() As UpdateOrderOption
        
        Public Property BackupDataSetBeforeUpdate() As Boolean
        
        Public Property aplicTableAdapter() As aplicTableAdapter
        
        Public Property djelatnicinaprojektuTableAdapter() As djelatnicinaprojektuTableAdapter
        
        Public Property DjelatniciTableAdapter() As DjelatniciTableAdapter
        
        Public Property FINTableAdapter() As FINTableAdapter
        
        Public Property OsnovnipodaciTableAdapter() As OsnovnipodaciTableAdapter
        
        Public Property PartneriTableAdapter() As PartneriTableAdapter
        
        Public Property PeriodiTableAdapter() As PeriodiTableAdapter
        
        Public Property PrimljenepodlogeTableAdapter() As PrimljenepodlogeTableAdapter
        
        Public Property StatusifinancijaTableAdapter() As StatusifinancijaTableAdapter
        
        Public Property StatusiugovoraTableAdapter() As StatusiugovoraTableAdapter
        
        Public Property trosdjel2TableAdapter() As trosdjel2TableAdapter
        
        Public Property TroskovidjelatnikaTableAdapter() As TroskovidjelatnikaTableAdapter
        
        Public Property TroskoviprojektaTableAdapter() As TroskoviprojektaTableAdapter
        
        Public Property UGTableAdapter() As UGTableAdapter
        
        Public Property VrsteobjektaTableAdapter() As VrsteobjektaTableAdapter
        
        Public Property VrsteprojektaTableAdapter() As VrsteprojektaTableAdapter
        
        Public Property VrstetroskovaTableAdapter() As VrstetroskovaTableAdapter
        
        '''<summary>
        '''Update all changes to the dataset.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function UpdateAll(ByVal dataSet As DB2DataSet) As Integer
            If (dataSet.HasChanges = false) Then
                Return 0
            End If
            Dim result As Integer = 0
            For Each adapter As DB2TableAdapter In {Me.OsnovnipodaciTableAdapter, Me.DjelatniciTableAdapter, Me.PartneriTableAdapter, Me.djelatnicinaprojektuTableAdapter, Me.trosdjel2TableAdapter}
                If (Not (adapter) Is Nothing) Then
                    result = (result + adapter.Update(dataSet))
                End If
            Next
            If (Not (Me.TroskovidjelatnikaTableAdapter) Is Nothing) Then
                result = (result + Me.TroskovidjelatnikaTableAdapter.Update(dataSet))
            End If
            Return result
        End Function
        
        '''<summary>
        '''Update Order Option
        '''</summary>
        Public Enum UpdateOrderOption
            
            InsertUpdateDelete = 0
        End Enum
    End Class
    
    Partial Public Class aplicTableAdapter
        Inherits Global.System.ComponentModel.Component
    End Class
    
    Partial Public Class PeriodiTableAdapter
        Inherits Global.System.ComponentModel.Component
    End Class
    
    Partial Public Class PrimljenepodlogeTableAdapter
        Inherits Global.System.ComponentModel.Component
    End Class
    
    Partial Public Class StatusifinancijaTableAdapter
        Inherits Global.System.ComponentModel.Component
    End Class
    
    Partial Public Class StatusiugovoraTableAdapter
        Inherits Global.System.ComponentModel.Component
    End Class
    
    Partial Public Class TroskoviprojektaTableAdapter
        Inherits Global.System.ComponentModel.Component
    End Class
    
    Partial Public Class UGTableAdapter
        Inherits Global.System.ComponentModel.Component
    End Class
    
    Partial Public Class VrsteobjektaTableAdapter
        Inherits Global.System.ComponentModel.Component
    End Class
    
    Partial Public Class VrsteprojektaTableAdapter
        Inherits Global.System.ComponentModel.Component
    End Class
    
    Partial Public Class VrstetroskovaTableAdapter
        Inherits Global.System.ComponentModel.Component
    End Class
    
End Namespace
