Namespace DB2DataSetTableAdapters

    ' A staff member on a project: the hours worked, the hourly rate and the total.
    Partial Public Class djelatnicinaprojektuTableAdapter
        Inherits DB2TableAdapter

        ''' <summary>
        ''' Names the table for the base Fill and Update, which find rows by ID; the queries below
        ''' find them by project and staff member.
        ''' </summary>
        Public Sub New()
            MyBase.New("djelatnicinaprojektu")
        End Sub

        ''' <summary>
        ''' The hours already recorded for this staff member on this project; Nothing when no row
        ''' matches or brojsati is NULL.
        ''' </summary>
        Public Function staribrojsati(ByVal idprojekta As Integer, ByVal djelatnika As Integer) As Object
            Return Scalar("SELECT brojsati FROM djelatnicinaprojektu WHERE (idprojekta = ?) AND (djelatnika = ?)", idprojekta, djelatnika)
        End Function

        ''' <summary>
        ''' The hourly rate, looked up the same way; the tests expect totals such as 8 hours × 25 =
        ''' 200.
        ''' </summary>
        Public Function vrijednostsata(ByVal idprojekta As Integer, ByVal djelatnika As Integer) As Object
            Return Scalar("SELECT vrijednostsata FROM djelatnicinaprojektu WHERE (idprojekta = ?) AND (djelatnika = ?)", idprojekta, djelatnika)
        End Function

        ''' <summary>
        ''' Overwrites the hours rather than adding to them, so the caller passes the old hours plus
        ''' the new ones, for example 5 + 3 = 8.
        ''' </summary>
        Public Function novibrojsatiupdate(ByVal brojsati As Integer, ByVal idprojekta As Integer, ByVal djelatnika As Integer) As Integer
            Return NonQuery("UPDATE djelatnicinaprojektu SET brojsati = ? WHERE (idprojekta = ?) AND (djelatnika = ?)", brojsati, idprojekta, djelatnika)
        End Function

        ''' <summary>
        ''' Sets only the stored total; nothing here recomputes it from brojsati and vrijednostsata,
        ''' so both updates are needed to keep them consistent.
        ''' </summary>
        Public Function ukupnozadjelatnika(ByVal ukupnodjelatnik As Integer, ByVal idprojekta As Integer, ByVal djelatnika As Integer) As Integer
            Return NonQuery("UPDATE djelatnicinaprojektu SET ukupnodjelatnik = ? WHERE (idprojekta = ?) AND (djelatnika = ?)", ukupnodjelatnik, idprojekta, djelatnika)
        End Function
    End Class

End Namespace
