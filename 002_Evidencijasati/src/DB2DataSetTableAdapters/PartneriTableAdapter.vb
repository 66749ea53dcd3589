Namespace DB2DataSetTableAdapters

    Partial Public Class PartneriTableAdapter
        Inherits DB2TableAdapter

        ''' <summary>
        ''' Binds the shared Fill and Update to the Partneri table by name.
        ''' </summary>
        Public Sub New()
            MyBase.New("Partneri")
        End Sub
    End Class

End Namespace
