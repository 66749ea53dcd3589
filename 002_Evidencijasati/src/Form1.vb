''' <summary>
''' A form that loads the project, partner, staff, staff-on-project and staff-cost tables into one
''' dataset and shows two linked grids. Clicking the picture box logs the typed hours for the
''' selected project and staff member. It then updates that pair's accumulated hours and their
''' value, hours times the hourly rate. Label7 holds a running total of hours for this form's
''' session, and a new Form2 opens after each entry.
''' </summary>
Public Class Form1

    Private Sub OsnovnipodaciBindingNavigatorSaveItem_Click(sender As System.Object, e As System.EventArgs)
        ' Validate commits the edit in the focused control, and EndEdit pushes the current row
        ' into the dataset. Only then does UpdateAll see every change to write back.
        Me.Validate()
        Me.OsnovnipodaciBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DB2DataSet)

    End Sub


    Private Sub Form1_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.DjelatnicinaprojektuTableAdapter.Fill(Me.DB2DataSet.djelatnicinaprojektu)
        Me.PartneriTableAdapter.Fill(Me.DB2DataSet.Partneri)
        Me.DjelatniciTableAdapter.Fill(Me.DB2DataSet.Djelatnici)
        Me.OsnovnipodaciTableAdapter.FillByosnovnipodaci(Me.DB2DataSet.Osnovnipodaci)
        Me.TroskovidjelatnikaTableAdapter.FillByID(Me.DB2DataSet.Troskovidjelatnika, 19)
        ' Mono's DataGridView maps its columns only when its data source is set, and the staff list
        ' had no columns to map before the projects were filled: set it again.
        DjelatnicinaprojektuDataGridView.DataSource = Nothing
        DjelatnicinaprojektuDataGridView.DataSource = DjelatnicinaprojektuBindingSource
        Label7.Text = ""

    End Sub

    ' Mono's combo box cell shows its value as it is, not the name that the column's list gives for it: look the name up.
    Private Sub Grid_CellFormatting(sender As System.Object, e As DataGridViewCellFormattingEventArgs) Handles OsnovnipodaciDataGridView.CellFormatting, DjelatnicinaprojektuDataGridView.CellFormatting
        ' Columns that are not combo boxes keep their value. For a combo column, the value member
        ' of each row in its BindingSource is compared to the cell value with Equals, so both must
        ' be the same type.
        Dim column As DataGridViewComboBoxColumn = TryCast(CType(sender, DataGridView).Columns(e.ColumnIndex), DataGridViewComboBoxColumn)
        If column Is Nothing Then Return
        For Each item As DataRowView In CType(column.DataSource, BindingSource)
            If item(column.ValueMember).Equals(e.Value) Then e.Value = item(column.DisplayMember) : Return
        Next
    End Sub

    Private Sub PictureBox1_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox1.Click


        Dim IDprojekta As Integer
        Dim datum As Date = Today

        Dim iddjel As Integer
        Dim brojsati As Decimal
        Dim ukupnobezporeza As Decimal
        Dim opisrada As String
        Dim sati As String = TextBox1.Text

        ' IsNumeric accepts fractions, but CInt later rounds them to even, so "2.5" is logged as
        ' 2.
        If Not IsNumeric(sati) Then
            MsgBox("Niste unijeli radne sate!", MsgBoxStyle.OkOnly)
        ElseIf OsnovnipodaciDataGridView.SelectedRows.Count = 0 OrElse DjelatnicinaprojektuDataGridView.SelectedRows.Count = 0 Then
            MsgBox("Niste odabrali projekt i djelatnika!", MsgBoxStyle.OkOnly)
        Else
            Dim staribrojsati As Decimal
            Dim vrijednostsata As Decimal
            Dim forma2 As Form2
            Dim ukupnosati As Decimal
            Dim brojač As Decimal

            ' The project ID comes from the first cell of the selected project row, and the staff
            ' ID from the third cell of the selected staff row.
            IDprojekta = CInt(OsnovnipodaciDataGridView.SelectedRows(0).Cells(0).Value)
            iddjel = CInt(DjelatnicinaprojektuDataGridView.SelectedRows(0).Cells(2).Value)
            opisrada = RichTextBox1.Text

            Trosdjel2TableAdapter1.ubacizapis(IDprojekta, datum, CInt(sati), iddjel, opisrada)

            ' If the lookup fails, counting starts from zero.
            Try
                staribrojsati = CDec(DjelatnicinaprojektuTableAdapter.staribrojsati(IDprojekta, iddjel))
            Catch ex As Exception
                staribrojsati = 0
            End Try

            ' Prior hours plus this entry in whole hours, as it is logged, e.g. 5 + 3 = 8.
            brojsati = staribrojsati + CInt(sati)

            DjelatnicinaprojektuTableAdapter.novibrojsatiupdate(CInt(brojsati), IDprojekta, iddjel)

            Try
                vrijednostsata = CDec(DjelatnicinaprojektuTableAdapter.vrijednostsata(IDprojekta, iddjel))
            Catch ex As Exception
                vrijednostsata = 0
            End Try

            ' For example, 8 hours at a rate of 12.5 gives 100. CInt rounds this amount before it
            ' is stored.
            ukupnobezporeza = brojsati * vrijednostsata

            DjelatnicinaprojektuTableAdapter.ukupnozadjelatnika(CInt(ukupnobezporeza), IDprojekta, iddjel)

            Try
                ' Label7 is emptied on load and CDec("") throws, so the first entry starts at 0.
                ' Entries of 5 and then 4 give 9, which turns the label red.
                brojač = CDec(Label7.Text)
            Catch ex As Exception
                brojač = 0
            End Try

            ukupnosati = CInt(sati) + brojač
            Label7.Text = CStr(ukupnosati)

            If ukupnosati >= 8 Then
                Label7.ForeColor = Color.Red
            End If

            ' Each successful entry opens a new Form2.
            forma2 = New Form2()
            forma2.Show()
        End If

    End Sub
End Class
