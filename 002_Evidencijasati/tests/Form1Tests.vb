Imports System.Data
Imports Evidencijasati

''' <summary>
''' Each test starts from a new database seeded below and a shown form, so hours, totals and counts
''' start at the seed values.
''' </summary>
Public Class Form1Tests
    Implements IDisposable

    Private ReadOnly Support As New TestSupport()
    Private ReadOnly Form As New Form1()

    ' Two partners, each with a project; Ana has 5 hours at 25 on the first, Ivo is on the second.
    Public Sub New()
        ' The literal IDs 1 and 2 rely on each table numbering its rows from 1, so Investitor,
        ' idprojekta and djelatnika point at the rows inserted just before. Ana's total of 125 is
        ' 5 hours × 25.
        Support.Execute("INSERT INTO Partneri (Naziv) VALUES ('Grad Split'), ('Luka Ploče');" &
                        "INSERT INTO Osnovnipodaci (Brojprojekta, Investitor) VALUES ('P-01', 1), ('P-02', 2);" &
                        "INSERT INTO Djelatnici (Imeiprezime) VALUES ('Ana Anić'), ('Ivo Ivić');" &
                        "INSERT INTO djelatnicinaprojektu (idprojekta, djelatnika, brojsati, vrijednostsata, ukupnodjelatnik) VALUES (1, 1, 5, 25, 125), (2, 2, 0, 30, 0);")
        ' Show and DoEvents let Load fill the grids before a test reads them.
        Form.Show()
        Application.DoEvents()
    End Sub

    Private Function Grid(ByVal name As String) As DataGridView
        Return CType(Form.Controls(name), DataGridView)
    End Function

    ''' <summary>
    ''' Enters what a user would type and clicks the save picture; whichever staff row is selected
    ''' at that moment decides what is saved.
    ''' </summary>
    Private Sub Save(ByVal hours As String, ByVal description As String)
        Form.Controls("TextBox1").Text = hours
        Form.Controls("RichTextBox1").Text = description
        TestSupport.Click(Form.Controls("PictureBox1"))
    End Sub

    <Fact>
    Public Sub LoadListsTheProjectsAndTheSelectedProjectsStaff()
        Dim projects As DataGridView = Grid("OsnovnipodaciDataGridView")
        Dim staff As DataGridView = Grid("DjelatnicinaprojektuDataGridView")
        ' Column 1 holds the project number. Column 2 shows the partner through its formatted
        ' value, so Investitor 1 appears as Grad Split.
        Assert.Equal({"P-01", "P-02"}, projects.Rows.Cast(Of DataGridViewRow)().Select(Function(row) CStr(row.Cells(1).Value)))
        Assert.Equal({"Grad Split", "Luka Ploče"}, projects.Rows.Cast(Of DataGridViewRow)().Select(Function(row) CStr(row.Cells(2).FormattedValue)))
        Assert.Equal("Ana Anić", CStr(staff.Rows.Cast(Of DataGridViewRow)().Single().Cells(2).FormattedValue))

        ' Moving to the second project must narrow the staff grid to that project's only member.
        projects.CurrentCell = projects.Rows(1).Cells(1)
        Application.DoEvents()
        Assert.Equal("Ivo Ivić", CStr(staff.Rows.Cast(Of DataGridViewRow)().Single().Cells(2).FormattedValue))
    End Sub

    <Fact>
    Public Sub SavingHoursRecordsTheEntryAndAddsThemToTheStaffTotals()
        Save("3", "Nacrti")
        ' 5 seeded hours + 3 saved = 8, and 8 × 25 = 200; SQLite returns integers as Long, hence
        ' 8L.
        Assert.Equal(8L, Support.Execute("SELECT brojsati FROM djelatnicinaprojektu WHERE ID = 1"))
        Assert.Equal(200L, Support.Execute("SELECT ukupnodjelatnik FROM djelatnicinaprojektu WHERE ID = 1"))
        ' A single trosdjel2 row, its fields joined with |: project 1, today's date, 3 hours,
        ' staff member 1 and the description.
        Assert.Equal("1|" & Today.ToString("yyyy-MM-dd") & "|3|1|Nacrti", Support.Execute("SELECT idprojekta || '|' || date(datum) || '|' || sati || '|' || djelatnik || '|' || opis FROM trosdjel2"))
        ' Label7 adds up the hours saved since the form opened, not the stored total of 8.
        Assert.Equal("3", Form.Controls("Label7").Text)
        Assert.Single(Application.OpenForms.OfType(Of Form2)())
    End Sub

    <Fact>
    Public Sub CounterAddsUpTheEntriesAndTurnsRedAtEight()
        Save("3", "Nacrti")
        ' After 3 hours the label is not yet red.
        Assert.NotEqual(Color.Red, Form.Controls("Label7").ForeColor)

        Save("5", "Troškovnik")
        ' 3 + 5 = 8 reaches the threshold and turns the label red, while the stored hours grow to
        ' 5 + 3 + 5 = 13.
        Assert.Equal("8", Form.Controls("Label7").Text)
        Assert.Equal(Color.Red, Form.Controls("Label7").ForeColor)
        Assert.Equal(13L, Support.Execute("SELECT brojsati FROM djelatnicinaprojektu WHERE ID = 1"))
    End Sub

    <Fact>
    Public Sub NoHoursOrNoStaffMemberShowsTheMessageAndWritesNothing()
        ' Empty and non-numeric hours are refused first. Then, with no staff row selected, valid
        ' hours are refused because nothing is selected.
        Save("", "Nacrti")
        Save("3h", "Nacrti")
        Grid("DjelatnicinaprojektuDataGridView").ClearSelection()
        Save("3", "Nacrti")

        ' The messages come in the order they were shown. None of the three saves writes an entry,
        ' changes the seeded 5 hours or opens a Form2.
        Assert.Equal({"Niste unijeli radne sate!", "Niste unijeli radne sate!", "Niste odabrali projekt i djelatnika!"}, Support.Messages)
        Assert.Equal(0L, Support.Execute("SELECT COUNT(*) FROM trosdjel2"))
        Assert.Equal(5L, Support.Execute("SELECT brojsati FROM djelatnicinaprojektu WHERE ID = 1"))
        Assert.Empty(Application.OpenForms.OfType(Of Form2)())
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Support.Dispose()
    End Sub
End Class
