Namespace DB2DataSetTableAdapters

    ' The hours worked entries.
    Partial Public Class trosdjel2TableAdapter
        Inherits DB2TableAdapter

        Public Sub New()
            MyBase.New("trosdjel2")
        End Sub

        ''' <summary>
        ''' Adds one entry for each save. The values bind to the ?s in the listed column order, and
        ''' an opis of Nothing is stored as NULL.
        ''' </summary>
        Public Function ubacizapis(ByVal idprojekta As Integer, ByVal datum As Date, ByVal sati As Integer, ByVal djelatnik As Integer, ByVal opis As String) As Integer
            Return NonQuery("INSERT INTO trosdjel2 (idprojekta, datum, sati, djelatnik, opis) VALUES (?, ?, ?, ?, ?)", idprojekta, datum, sati, djelatnik, opis)
        End Function
    End Class

End Namespace
