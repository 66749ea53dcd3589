Imports System.Reflection
Imports Mono.Data.Sqlite

' What the tests of both programs share: a fresh DB2.mdb made from DB2.sql, a user's mouse click,
' and a user who reads each message box and closes it.
Public Class TestSupport
    Implements IDisposable

    Public ReadOnly Folder As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
    Public ReadOnly Messages As New List(Of String)
    Private WithEvents User As New Timer() With {.Interval = 50}

    ' Makes DB2.mdb in a new folder and points the programs' |DataDirectory| at it.
    Public Sub New()
        IO.Directory.CreateDirectory(Folder)
        Execute(IO.File.ReadAllText(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "DB2.sql")))
        AppDomain.CurrentDomain.SetData("DataDirectory", Folder)
        User.Start()
    End Sub

    Public Function Execute(ByVal sql As String) As Object
        Using connection As New SqliteConnection("Data Source=" & IO.Path.Combine(Folder, "DB2.mdb"))
            connection.Open()
            Using command As New SqliteCommand(sql, connection)
                Return command.ExecuteScalar()
            End Using
        End Using
    End Function

    Public Shared Sub Click(ByVal control As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(control, {EventArgs.Empty})
        Application.DoEvents()
    End Sub

    ' While a message box is open, reads its text and closes it.
    Private Sub User_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles User.Tick
        For Each form As Form In Application.OpenForms.Cast(Of Form)().ToList()
            Dim text As PropertyInfo = form.GetType().GetProperty("UIAMessage", BindingFlags.Instance Or BindingFlags.NonPublic)
            If text IsNot Nothing Then
                Messages.Add(CStr(text.GetValue(form)))
                form.Close()
            End If
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        User.Dispose()
        For Each form As Form In Application.OpenForms.Cast(Of Form)().ToList()
            form.Close()
        Next
        IO.Directory.Delete(Folder, True)
    End Sub
End Class
