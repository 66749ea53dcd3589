Imports Aktivacija

''' <summary>
''' xUnit makes a new instance for each test, so each test gets its own database folder and a newly
''' shown form.
''' </summary>
Public Class Form1Tests
    Implements IDisposable

    Private ReadOnly Support As New TestSupport()
    Private ReadOnly Form As New Form1()
    ''' <summary>
    ''' The machine identity the form is expected to show as its installation number.
    ''' </summary>
    Private ReadOnly Installation As String = IO.File.ReadAllText("/etc/machine-id").Trim()

    Public Sub New()
        Form.Show()
        ' Lets the form's Load run before any assertion reads its controls.
        Application.DoEvents()
    End Sub

    <Fact>
    Public Sub LoadShowsThisMachinesInstallationNumberAndTheKeyEntry()
        Assert.Equal(Installation, Form.Controls("TextBox1").Text)
        Assert.True(Form.Controls("TextBox2").Visible)
        Assert.True(Form.Controls("PictureBox1").Visible)
        Assert.False(Form.Controls("Label1").Visible)
    End Sub

    <Theory>
    <InlineData("12345")>
    <InlineData("")>
    Public Sub AWrongOrEmptyKeyIsRefusedAndTheNumberIsRecordedUnactivated(ByVal key As String)
        Form.Controls("TextBox2").Text = key
        TestSupport.Click(Form.Controls("PictureBox1"))

        ' Messages holds the text of every message box the support timer closed, so exactly one
        ' box must have appeared.
        Assert.Equal({"Neispravan aktivacijski broj!"}, Support.Messages)
        ' A refused key still records the installation number, with Status left NULL.
        Assert.Equal(Installation, Support.Execute("SELECT Instbroj FROM aplic"))
        Assert.Equal(DBNull.Value, Support.Execute("SELECT Status FROM aplic"))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Support.Dispose()
    End Sub
End Class
