Namespace DB2DataSetTableAdapters

    Partial Public Class OsnovnipodaciTableAdapter
        Inherits DB2TableAdapter

        ''' <summary>
        ''' The table name that the base class's SELECT reads.
        ''' </summary>
        Public Sub New()
            MyBase.New("Osnovnipodaci")
        End Sub

        ''' <summary>
        ''' Same as Fill: reads every row into the typed table's columns, clearing it first unless
        ''' ClearBeforeFill is off.
        ''' </summary>
        Public Function FillByosnovnipodaci(ByVal dataTable As DB2DataSet.OsnovnipodaciDataTable) As Integer
            Return Fill(dataTable)
        End Function
    End Class

End Namespace
