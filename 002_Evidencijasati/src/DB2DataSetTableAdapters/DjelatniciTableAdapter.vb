Namespace DB2DataSetTableAdapters

    Partial Public Class DjelatniciTableAdapter
        Inherits DB2TableAdapter

        ''' <summary>
        ''' Binds the shared Fill and Update to the Djelatnici table by name.
        ''' </summary>
        Public Sub New()
            MyBase.New("Djelatnici")
        End Sub
    End Class

End Namespace
