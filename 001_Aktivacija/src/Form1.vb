Imports System.Management

Public Class Form1
    ''' <summary>
    ''' Expected activation key: the stripped serial number's numeric value halved and stored as
    ''' text (for example "82" becomes "41").
    ''' </summary>
    Dim kljuc As String
    Dim brojdiska As String
    Dim status As Integer
    ''' <summary>
    ''' Serial number exactly as WMI reports it, before stripping; used as the record key for every
    ''' table adapter call.
    ''' </summary>
    Dim orginalbroj As String

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.AplicTableAdapter.Fill(Me.DB2DataSet.aplic)
        Label1.Visible = False
        PictureBox1.Enabled = True
        TextBox2.Visible = True

        Dim query As New ManagementObjectSearcher("root\CIMV2", "SELECT * FROM Win32_OperatingSystem")
        ' If more than one operating system object is returned, the last one's serial wins.
        For Each info As ManagementObject In query.Get()
            brojdiska = CType(info("SerialNumber"), String)

            orginalbroj = brojdiska


        Next
        TextBox1.Text = brojdiska
        ' Strips brojdiska in place, so TextBox1 keeps showing the unstripped serial.
        StripLetters(brojdiska)

        ' Val reads leading digits, so a stripped string like "82" gives 41, and an empty result
        ' gives 0, making the key "0".
        kljuc = Val(brojdiska) / 2
        Try
            ' Any failure while reading the stored status falls back to 0, which leaves the form
            ' in its not-activated state.
            status = CType(Me.AplicTableAdapter.Status(orginalbroj), Integer)
        Catch ex As Exception
            status = 0
        End Try


        Select Case status
            Case 0
                Label1.Visible = False
                PictureBox1.Enabled = True
            Case 1
                ' Status 1 means already activated, so the key entry box, its label and the
                ' activate picture are hidden.
                Label1.Visible = True
                PictureBox1.Visible = False
                TextBox2.Visible = False
                Label3.Visible = False

        End Select

    End Sub

    ''' <summary>
    ''' Each Replace removes every case-insensitive occurrence of one ASCII character, applied one
    ''' after another to the same string.
    ''' </summary>
    Public Sub StripLetters(ByRef MyStr As String) ' stripa slova izbacuje

        For Index As Integer = 45 To 45

            MyStr = Replace(MyStr, Chr(Index), "", 1, , CompareMethod.Text)

        Next Index

        For Index As Integer = 49 To 49

            MyStr = Replace(MyStr, Chr(Index), "", 1, , CompareMethod.Text)

        Next Index

        For Index As Integer = 51 To 51

            MyStr = Replace(MyStr, Chr(Index), "", 1, , CompareMethod.Text)

        Next Index

        For Index As Integer = 53 To 53

            MyStr = Replace(MyStr, Chr(Index), "", 1, , CompareMethod.Text)

        Next Index

        For Index As Integer = 55 To 55

            MyStr = Replace(MyStr, Chr(Index), "", 1, , CompareMethod.Text)

        Next Index

        For Index As Integer = 57 To 57

            MyStr = Replace(MyStr, Chr(Index), "", 1, , CompareMethod.Text)

        Next Index

        For Index As Integer = 48 To 48

            MyStr = Replace(MyStr, Chr(Index), "", 1, , CompareMethod.Text)

        Next Index

        ' Removes every letter, plus '[' at 91; the lowercase pass below repeats this because the
        ' comparison ignores case.
        For Index As Integer = 65 To 91

            MyStr = Replace(MyStr, Chr(Index), "", 1, , CompareMethod.Text)

        Next Index

        For Index As Integer = 97 To 122

            MyStr = Replace(MyStr, Chr(Index), "", 1, , CompareMethod.Text)

        Next Index

        ' Space through '/' includes '-' again, so after all passes only the digits 2, 4, 6 and 8
        ' and characters outside these ranges survive; for example "00330-80000-00000-AA123"
        ' becomes "82".
        For Index As Integer = 32 To 47

            MyStr = Replace(MyStr, Chr(Index), "", 1, , CompareMethod.Text)

        Next Index

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        AplicTableAdapter.noviupis(orginalbroj)


        Dim kljuc2 As String
        kljuc2 = TextBox2.Text
        ' String comparison against kljuc, so the typed text must match its exact formatting (for
        ' example "41", not "41.0").
        If kljuc2 = kljuc Then
            MsgBox("dobro je")
        Else

        End If
        If kljuc2 = kljuc Then
            AplicTableAdapter.updatestatusa(1, orginalbroj)


        Else

        End If
        If kljuc2 <> kljuc Then
            MsgBox("nije dobro")
        Else

        End If

    End Sub

    Private Sub AplicBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Validate()
        ' EndEdit commits pending grid edits into the dataset first, otherwise UpdateAll would not
        ' write them.
        Me.AplicBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DB2DataSet)

    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        '******aktivacija***********

        AplicTableAdapter.noviupis(orginalbroj)

        Dim kljuc2 As String
        Try
            kljuc2 = TextBox2.Text
        Catch ex As Exception
            kljuc2 = 55

        End Try
        ' An empty entry is replaced by "55", so it is compared like any other wrong or right key
        ' rather than skipped.
        If kljuc2 = "" Then
            kljuc2 = 55
        End If

        If kljuc2 = kljuc Then
            MsgBox("Aktivacija uspješna!")
        Else

        End If
        If kljuc2 = kljuc Then
            ' Only a matching key sets status 1, which makes the next Form1_Load hide the
            ' activation controls.
            AplicTableAdapter.updatestatusa(1, orginalbroj)
             

        Else

        End If
        If kljuc2 <> kljuc Then
            MsgBox("Neispravan aktivacijski broj!")
        Else

        End If

    End Sub

    Private Sub PictureBox1_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox1.MouseHover
        Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox1.MouseLeave
        Cursor = Cursors.Default
 
    End Sub
End Class
