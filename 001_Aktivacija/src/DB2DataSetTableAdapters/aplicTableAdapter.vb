Namespace DB2DataSetTableAdapters

    Partial Public Class aplicTableAdapter
        Inherits DB2TableAdapter

        ''' <summary>
        ''' Binds the base adapter to the aplic table, whose name Fill and Update put into their
        ''' SQL.
        ''' </summary>
        Public Sub New()
            MyBase.New("aplic")
        End Sub

        ' The activation status recorded for the installation number.
        Public Function Status(ByVal Instbroj As String) As Object
            ' Nothing when no row has this installation number or its Status is NULL.
            Return Scalar("SELECT Status FROM aplic WHERE (Instbroj = ?)", Instbroj)
        End Function

        ' Records the installation number.
        Public Function noviupis(ByVal Instbroj As String) As Integer
            ' Status is not given, so the tests expect a new row's Status to read back as NULL
            ' until updatestatusa sets it.
            Return NonQuery("INSERT INTO aplic (Instbroj) VALUES (?)", Instbroj)
        End Function

        Public Function updatestatusa(ByVal Status As Integer, ByVal Instbroj As String) As Integer
            ' The values bind to the ?s by position, so Status must come before Instbroj; the
            ' result is 0 when the number was never recorded.
            Return NonQuery("UPDATE aplic SET Status = ? WHERE (Instbroj = ?)", Status, Instbroj)
        End Function
    End Class

End Namespace
