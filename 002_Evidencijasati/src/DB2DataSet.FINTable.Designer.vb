Partial Public Class DB2DataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class FINDataTable
        Inherits Global.System.Data.TypedTableBase(Of FINRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnProjektID As Global.System.Data.DataColumn
        
        Private columnStruka As Global.System.Data.DataColumn
        
        Private columnNaziv As Global.System.Data.DataColumn
        
        Private columnSit1 As Global.System.Data.DataColumn
        
        Private columnSit2 As Global.System.Data.DataColumn
        
        Private columnSit3 As Global.System.Data.DataColumn
        
        Private columnSit4 As Global.System.Data.DataColumn
        
        Private columnSit5 As Global.System.Data.DataColumn
        
        Private columnSit6 As Global.System.Data.DataColumn
        
        Private columnSit7 As Global.System.Data.DataColumn
        
        Private columnSit8 As Global.System.Data.DataColumn
        
        Private columnSit9 As Global.System.Data.DataColumn
        
        Private columnSit10 As Global.System.Data.DataColumn
        
        Private columnSit11 As Global.System.Data.DataColumn
        
        Private columnSit12 As Global.System.Data.DataColumn
        
        Private columnSit13 As Global.System.Data.DataColumn
        
        Private columnSit14 As Global.System.Data.DataColumn
        
        Private columnSit15 As Global.System.Data.DataColumn
        
        Private columnSit16 As Global.System.Data.DataColumn
        
        Private columnSit17 As Global.System.Data.DataColumn
        
        Private columnSit18 As Global.System.Data.DataColumn
        
        Private columnSit19 As Global.System.Data.DataColumn
        
        Private columnSit20 As Global.System.Data.DataColumn
        
        Private columnIznos1 As Global.System.Data.DataColumn
        
        Private columnIznos2 As Global.System.Data.DataColumn
        
        Private columnIznos3 As Global.System.Data.DataColumn
        
        Private columnIznos4 As Global.System.Data.DataColumn
        
        Private columnIznos5 As Global.System.Data.DataColumn
        
        Private columnIznos6 As Global.System.Data.DataColumn
        
        Private columnIznos7 As Global.System.Data.DataColumn
        
        Private columnIznos8 As Global.System.Data.DataColumn
        
        Private columnIznos9 As Global.System.Data.DataColumn
        
        Private columnIznos10 As Global.System.Data.DataColumn
        
        Private columnIznos11 As Global.System.Data.DataColumn
        
        Private columnIznos12 As Global.System.Data.DataColumn
        
        Private columnIznos13 As Global.System.Data.DataColumn
        
        Private columnIznos14 As Global.System.Data.DataColumn
        
        Private columnIznos15 As Global.System.Data.DataColumn
        
        Private columnIznos16 As Global.System.Data.DataColumn
        
        Private columnIznos17 As Global.System.Data.DataColumn
        
        Private columnIznos18 As Global.System.Data.DataColumn
        
        Private columnIznos19 As Global.System.Data.DataColumn
        
        Private columnIznos20 As Global.System.Data.DataColumn
        
        Private columnStatus1 As Global.System.Data.DataColumn
        
        Private columnStatus2 As Global.System.Data.DataColumn
        
        Private columnStatus3 As Global.System.Data.DataColumn
        
        Private columnStatus4 As Global.System.Data.DataColumn
        
        Private columnStatus5 As Global.System.Data.DataColumn
        
        Private columnStatus6 As Global.System.Data.DataColumn
        
        Private columnStatus7 As Global.System.Data.DataColumn
        
        Private columnStatus8 As Global.System.Data.DataColumn
        
        Private columnStatus9 As Global.System.Data.DataColumn
        
        Private columnStatus10 As Global.System.Data.DataColumn
        
        Private columnStatus11 As Global.System.Data.DataColumn
        
        Private columnStatus12 As Global.System.Data.DataColumn
        
        Private columnStatus13 As Global.System.Data.DataColumn
        
        Private columnStatus14 As Global.System.Data.DataColumn
        
        Private columnStatus15 As Global.System.Data.DataColumn
        
        Private columnStatus16 As Global.System.Data.DataColumn
        
        Private columnStatus17 As Global.System.Data.DataColumn
        
        Private columnStatus18 As Global.System.Data.DataColumn
        
        Private columnStatus19 As Global.System.Data.DataColumn
        
        Private columnStatus20 As Global.System.Data.DataColumn
        
        Private columnUkupnoplaceno As Global.System.Data.DataColumn
        
        Private columnFakturiranoneplaceno As Global.System.Data.DataColumn
        
        Private columnRazlika As Global.System.Data.DataColumn
        
        Private columnRez1 As Global.System.Data.DataColumn
        
        Private columnRez2 As Global.System.Data.DataColumn
        
        Private columnRez3 As Global.System.Data.DataColumn
        
        Private columnRez4 As Global.System.Data.DataColumn
        
        Private columnRez5 As Global.System.Data.DataColumn
        
        Private columnRez6 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "FIN"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ProjektIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProjektID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StrukaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStruka
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NazivColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNaziv
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Sit1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSit1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Sit2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSit2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Sit3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSit3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Sit4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSit4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Sit5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSit5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Sit6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSit6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Sit7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSit7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Sit8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSit8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Sit9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSit9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Sit10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSit10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Sit11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSit11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Sit12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSit12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Sit13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSit13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Sit14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSit14
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Sit15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSit15
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Sit16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSit16
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Sit17Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSit17
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Sit18Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSit18
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Sit19Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSit19
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Sit20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSit20
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Iznos1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIznos1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Iznos2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIznos2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Iznos3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIznos3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Iznos4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIznos4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Iznos5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIznos5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Iznos6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIznos6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Iznos7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIznos7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Iznos8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIznos8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Iznos9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIznos9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Iznos10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIznos10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Iznos11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIznos11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Iznos12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIznos12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Iznos13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIznos13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Iznos14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIznos14
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Iznos15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIznos15
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Iznos16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIznos16
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Iznos17Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIznos17
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Iznos18Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIznos18
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Iznos19Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIznos19
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Iznos20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIznos20
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Status1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatus1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Status2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatus2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Status3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatus3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Status4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatus4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Status5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatus5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Status6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatus6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Status7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatus7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Status8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatus8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Status9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatus9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Status10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatus10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Status11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatus11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Status12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatus12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Status13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatus13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Status14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatus14
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Status15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatus15
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Status16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatus16
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Status17Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatus17
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Status18Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatus18
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Status19Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatus19
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Status20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatus20
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UkupnoplacenoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUkupnoplaceno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FakturiranoneplacenoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFakturiranoneplaceno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RazlikaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRazlika
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Rez1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRez1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Rez2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRez2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Rez3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRez3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Rez4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRez4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Rez5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRez5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Rez6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRez6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(False)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Default Public ReadOnly Property Item(ByVal index As Integer) As FINRow
            Get
                Return CType(Me.Rows(index),FINRow)
            End Get
        End Property
        
        Public Event FINRowChanging As FINRowChangeEventHandler
        
        Public Event FINRowChanged As FINRowChangeEventHandler
        
        Public Event FINRowDeleting As FINRowChangeEventHandler
        
        Public Event FINRowDeleted As FINRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddFINRow(ByVal row As FINRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddFINRow(ByVal ProjektID As Integer, ByVal Struka As Integer, ByVal Naziv As Integer, ByVal Sit1 As String, ByVal Sit2 As String, ByVal Sit3 As String, ByVal Sit4 As String, ByVal Sit5 As String, ByVal Sit6 As String, ByVal Sit7 As String, ByVal Sit8 As String, ByVal Sit9 As String, ByVal Sit10 As String, ByVal Sit11 As String, ByVal Sit12 As String, ByVal Sit13 As String, ByVal Sit14 As String, ByVal Sit15 As String, ByVal Sit16 As String, ByVal Sit17 As String, ByVal Sit18 As String, ByVal Sit19 As String, ByVal Sit20 As String, ByVal Iznos1 As Decimal, ByVal Iznos2 As Decimal, ByVal Iznos3 As Decimal, ByVal Iznos4 As Decimal, ByVal Iznos5 As Decimal, ByVal Iznos6 As Decimal, ByVal Iznos7 As Decimal, ByVal Iznos8 As Decimal, ByVal Iznos9 As Decimal, ByVal Iznos10 As Decimal, ByVal Iznos11 As Decimal, ByVal Iznos12 As Decimal, ByVal Iznos13 As Decimal, ByVal Iznos14 As Decimal, ByVal Iznos15 As Decimal, ByVal Iznos16 As Decimal, ByVal Iznos17 As Decimal, ByVal Iznos18 As Decimal, ByVal Iznos19 As Decimal, ByVal Iznos20 As Decimal, ByVal Status1 As Integer, ByVal Status2 As Integer, ByVal Status3 As Integer, ByVal Status4 As Integer, ByVal Status5 As Integer, ByVal Status6 As Integer, ByVal Status7 As Integer, ByVal Status8 As Integer, ByVal Status9 As Integer, ByVal Status10 As Integer, ByVal Status11 As Integer, ByVal Status12 As Integer, ByVal Status13 As Integer, ByVal Status14 As Integer, ByVal Status15 As Integer, ByVal Status16 As Integer, ByVal Status17 As Integer, ByVal Status18 As Integer, ByVal Status19 As Integer, ByVal Status20 As Integer, ByVal Ukupnoplaceno As Decimal, ByVal Fakturiranoneplaceno As Decimal, ByVal Razlika As Decimal, ByVal Rez1 As String, ByVal Rez2 As String, ByVal Rez3 As String, ByVal Rez4 As String, ByVal Rez5 As String, ByVal Rez6 As String) As FINRow
            Dim rowFINRow As FINRow = CType(Me.NewRow,FINRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, ProjektID, Struka, Naziv, Sit1, Sit2, Sit3, Sit4, Sit5, Sit6, Sit7, Sit8, Sit9, Sit10, Sit11, Sit12, Sit13, Sit14, Sit15, Sit16, Sit17, Sit18, Sit19, Sit20, Iznos1, Iznos2, Iznos3, Iznos4, Iznos5, Iznos6, Iznos7, Iznos8, Iznos9, Iznos10, Iznos11, Iznos12, Iznos13, Iznos14, Iznos15, Iznos16, Iznos17, Iznos18, Iznos19, Iznos20, Status1, Status2, Status3, Status4, Status5, Status6, Status7, Status8, Status9, Status10, Status11, Status12, Status13, Status14, Status15, Status16, Status17, Status18, Status19, Status20, Ukupnoplaceno, Fakturiranoneplaceno, Razlika, Rez1, Rez2, Rez3, Rez4, Rez5, Rez6}
            rowFINRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowFINRow)
            Return rowFINRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As Integer) As FINRow
            Return CType(Me.Rows.Find(New Object() {ID}),FINRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As FINDataTable = CType(MyBase.Clone,FINDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FINDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnProjektID = MyBase.Columns("ProjektID")
            Me.columnStruka = MyBase.Columns("Struka")
            Me.columnNaziv = MyBase.Columns("Naziv")
            Me.columnSit1 = MyBase.Columns("Sit1")
            Me.columnSit2 = MyBase.Columns("Sit2")
            Me.columnSit3 = MyBase.Columns("Sit3")
            Me.columnSit4 = MyBase.Columns("Sit4")
            Me.columnSit5 = MyBase.Columns("Sit5")
            Me.columnSit6 = MyBase.Columns("Sit6")
            Me.columnSit7 = MyBase.Columns("Sit7")
            Me.columnSit8 = MyBase.Columns("Sit8")
            Me.columnSit9 = MyBase.Columns("Sit9")
            Me.columnSit10 = MyBase.Columns("Sit10")
            Me.columnSit11 = MyBase.Columns("Sit11")
            Me.columnSit12 = MyBase.Columns("Sit12")
            Me.columnSit13 = MyBase.Columns("Sit13")
            Me.columnSit14 = MyBase.Columns("Sit14")
            Me.columnSit15 = MyBase.Columns("Sit15")
            Me.columnSit16 = MyBase.Columns("Sit16")
            Me.columnSit17 = MyBase.Columns("Sit17")
            Me.columnSit18 = MyBase.Columns("Sit18")
            Me.columnSit19 = MyBase.Columns("Sit19")
            Me.columnSit20 = MyBase.Columns("Sit20")
            Me.columnIznos1 = MyBase.Columns("Iznos1")
            Me.columnIznos2 = MyBase.Columns("Iznos2")
            Me.columnIznos3 = MyBase.Columns("Iznos3")
            Me.columnIznos4 = MyBase.Columns("Iznos4")
            Me.columnIznos5 = MyBase.Columns("Iznos5")
            Me.columnIznos6 = MyBase.Columns("Iznos6")
            Me.columnIznos7 = MyBase.Columns("Iznos7")
            Me.columnIznos8 = MyBase.Columns("Iznos8")
            Me.columnIznos9 = MyBase.Columns("Iznos9")
            Me.columnIznos10 = MyBase.Columns("Iznos10")
            Me.columnIznos11 = MyBase.Columns("Iznos11")
            Me.columnIznos12 = MyBase.Columns("Iznos12")
            Me.columnIznos13 = MyBase.Columns("Iznos13")
            Me.columnIznos14 = MyBase.Columns("Iznos14")
            Me.columnIznos15 = MyBase.Columns("Iznos15")
            Me.columnIznos16 = MyBase.Columns("Iznos16")
            Me.columnIznos17 = MyBase.Columns("Iznos17")
            Me.columnIznos18 = MyBase.Columns("Iznos18")
            Me.columnIznos19 = MyBase.Columns("Iznos19")
            Me.columnIznos20 = MyBase.Columns("Iznos20")
            Me.columnStatus1 = MyBase.Columns("Status1")
            Me.columnStatus2 = MyBase.Columns("Status2")
            Me.columnStatus3 = MyBase.Columns("Status3")
            Me.columnStatus4 = MyBase.Columns("Status4")
            Me.columnStatus5 = MyBase.Columns("Status5")
            Me.columnStatus6 = MyBase.Columns("Status6")
            Me.columnStatus7 = MyBase.Columns("Status7")
            Me.columnStatus8 = MyBase.Columns("Status8")
            Me.columnStatus9 = MyBase.Columns("Status9")
            Me.columnStatus10 = MyBase.Columns("Status10")
            Me.columnStatus11 = MyBase.Columns("Status11")
            Me.columnStatus12 = MyBase.Columns("Status12")
            Me.columnStatus13 = MyBase.Columns("Status13")
            Me.columnStatus14 = MyBase.Columns("Status14")
            Me.columnStatus15 = MyBase.Columns("Status15")
            Me.columnStatus16 = MyBase.Columns("Status16")
            Me.columnStatus17 = MyBase.Columns("Status17")
            Me.columnStatus18 = MyBase.Columns("Status18")
            Me.columnStatus19 = MyBase.Columns("Status19")
            Me.columnStatus20 = MyBase.Columns("Status20")
            Me.columnUkupnoplaceno = MyBase.Columns("Ukupnoplaceno")
            Me.columnFakturiranoneplaceno = MyBase.Columns("Fakturiranoneplaceno")
            Me.columnRazlika = MyBase.Columns("Razlika")
            Me.columnRez1 = MyBase.Columns("Rez1")
            Me.columnRez2 = MyBase.Columns("Rez2")
            Me.columnRez3 = MyBase.Columns("Rez3")
            Me.columnRez4 = MyBase.Columns("Rez4")
            Me.columnRez5 = MyBase.Columns("Rez5")
            Me.columnRez6 = MyBase.Columns("Rez6")
        End Sub
        
    End Class
    
End Class
