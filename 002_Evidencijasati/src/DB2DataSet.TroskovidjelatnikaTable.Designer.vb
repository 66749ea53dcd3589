Option Strict Off
Option Explicit On

Partial Public Class DB2DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TroskovidjelatnikaDataTable
        Inherits Global.System.Data.TypedTableBase(Of TroskovidjelatnikaRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Brojdana1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBrojdana1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Brojdana2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBrojdana2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Brojdana3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBrojdana3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Brojdana4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBrojdana4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Brojdana5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBrojdana5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Brojdana6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBrojdana6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Brojdana7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBrojdana7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Brojdana8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBrojdana8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Brojdana9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBrojdana9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Brojdan10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBrojdan10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Brojdana11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBrojdana11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Brojdana12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBrojdana12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Brojdana13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBrojdana13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Brojdana14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBrojdana14
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Brojdana15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBrojdana15
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Brojdana16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBrojdana16
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Brojdana17Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBrojdana17
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Brojdana18Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBrojdana18
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Brojdana19Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBrojdana19
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Brojdana20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBrojdana20
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Default Public ReadOnly Property Item(ByVal index As Integer) As TroskovidjelatnikaRow
            Get
                Return CType(Me.Rows(index),TroskovidjelatnikaRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTroskovidjelatnikaRow(ByVal row As TroskovidjelatnikaRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTroskovidjelatnikaRow( _
                    ByVal ProjektID As Integer,  _
                    ByVal Djelatnik1 As Integer,  _
                    ByVal Djelatnik2 As Integer,  _
                    ByVal Djelatnik3 As Integer,  _
                    ByVal Djelatnik4 As Integer,  _
                    ByVal Djelatnik5 As Integer,  _
                    ByVal Djelatnik6 As Integer,  _
                    ByVal Djelatnik7 As Integer,  _
                    ByVal Djelatnik8 As Integer,  _
                    ByVal Djelatnik9 As Integer,  _
                    ByVal Djelatnik10 As Integer,  _
                    ByVal Djelatnik11 As Integer,  _
                    ByVal Djelatnik12 As Integer,  _
                    ByVal Djelatnik13 As Integer,  _
                    ByVal Djelatnik14 As Integer,  _
                    ByVal Djelatnik15 As Integer,  _
                    ByVal Djelatnik16 As Integer,  _
                    ByVal Djelatnik17 As Integer,  _
                    ByVal Djelatnik18 As Integer,  _
                    ByVal Djelatnik19 As Integer,  _
                    ByVal Djelatnik20 As Integer,  _
                    ByVal Iznos1 As Decimal,  _
                    ByVal Iznos2 As Decimal,  _
                    ByVal Iznos3 As Decimal,  _
                    ByVal Iznos4 As Decimal,  _
                    ByVal Iznos5 As Decimal,  _
                    ByVal Iznos6 As Decimal,  _
                    ByVal Iznos7 As Decimal,  _
                    ByVal Iznos8 As Decimal,  _
                    ByVal Iznos9 As Decimal,  _
                    ByVal Iznos10 As Decimal,  _
                    ByVal Iznos11 As Decimal,  _
                    ByVal Iznos12 As Decimal,  _
                    ByVal Iznos13 As Decimal,  _
                    ByVal Iznos14 As Decimal,  _
                    ByVal Iznos15 As Decimal,  _
                    ByVal Iznos16 As Decimal,  _
                    ByVal Iznos17 As Decimal,  _
                    ByVal Iznos18 As Decimal,  _
                    ByVal Iznos19 As Decimal,  _
                    ByVal Iznos20 As Decimal,  _
                    ByVal Ukupno As Decimal,  _
                    ByVal Brojdana1 As Decimal,  _
                    ByVal Brojdana2 As Decimal,  _
                    ByVal Brojdana3 As Decimal,  _
                    ByVal Brojdana4 As Decimal,  _
                    ByVal Brojdana5 As Decimal,  _
                    ByVal Brojdana6 As Decimal,  _
                    ByVal Brojdana7 As Decimal,  _
                    ByVal Brojdana8 As Decimal,  _
                    ByVal Brojdana9 As Decimal,  _
                    ByVal Brojdan10 As Decimal,  _
                    ByVal Brojdana11 As Decimal,  _
                    ByVal Brojdana12 As Decimal,  _
                    ByVal Brojdana13 As Decimal,  _
                    ByVal Brojdana14 As Decimal,  _
                    ByVal Brojdana15 As Decimal,  _
                    ByVal Brojdana16 As Decimal,  _
                    ByVal Brojdana17 As Decimal,  _
                    ByVal Brojdana18 As Decimal,  _
                    ByVal Brojdana19 As Decimal,  _
                    ByVal Brojdana20 As Decimal) As TroskovidjelatnikaRow
            Dim rowTroskovidjelatnikaRow As TroskovidjelatnikaRow = CType(Me.NewRow,TroskovidjelatnikaRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, ProjektID, Djelatnik1, Djelatnik2, Djelatnik3, Djelatnik4, Djelatnik5, Djelatnik6, Djelatnik7, Djelatnik8, Djelatnik9, Djelatnik10, Djelatnik11, Djelatnik12, Djelatnik13, Djelatnik14, Djelatnik15, Djelatnik16, Djelatnik17, Djelatnik18, Djelatnik19, Djelatnik20, Iznos1, Iznos2, Iznos3, Iznos4, Iznos5, Iznos6, Iznos7, Iznos8, Iznos9, Iznos10, Iznos11, Iznos12, Iznos13, Iznos14, Iznos15, Iznos16, Iznos17, Iznos18, Iznos19, Iznos20, Ukupno, Brojdana1, Brojdana2, Brojdana3, Brojdana4, Brojdana5, Brojdana6, Brojdana7, Brojdana8, Brojdana9, Brojdan10, Brojdana11, Brojdana12, Brojdana13, Brojdana14, Brojdana15, Brojdana16, Brojdana17, Brojdana18, Brojdana19, Brojdana20}
            rowTroskovidjelatnikaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTroskovidjelatnikaRow)
            Return rowTroskovidjelatnikaRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As Integer) As TroskovidjelatnikaRow
            Return CType(Me.Rows.Find(New Object() {ID}),TroskovidjelatnikaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TroskovidjelatnikaDataTable = CType(MyBase.Clone,TroskovidjelatnikaDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TroskovidjelatnikaDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnProjektID = MyBase.Columns("ProjektID")
            Me.columnDjelatnik1 = MyBase.Columns("Djelatnik1")
            Me.columnDjelatnik2 = MyBase.Columns("Djelatnik2")
            Me.columnDjelatnik3 = MyBase.Columns("Djelatnik3")
            Me.columnDjelatnik4 = MyBase.Columns("Djelatnik4")
            Me.columnDjelatnik5 = MyBase.Columns("Djelatnik5")
            Me.columnDjelatnik6 = MyBase.Columns("Djelatnik6")
            Me.columnDjelatnik7 = MyBase.Columns("Djelatnik7")
            Me.columnDjelatnik8 = MyBase.Columns("Djelatnik8")
            Me.columnDjelatnik9 = MyBase.Columns("Djelatnik9")
            Me.columnDjelatnik10 = MyBase.Columns("Djelatnik10")
            Me.columnDjelatnik11 = MyBase.Columns("Djelatnik11")
            Me.columnDjelatnik12 = MyBase.Columns("Djelatnik12")
            Me.columnDjelatnik13 = MyBase.Columns("Djelatnik13")
            Me.columnDjelatnik14 = MyBase.Columns("Djelatnik14")
            Me.columnDjelatnik15 = MyBase.Columns("Djelatnik15")
            Me.columnDjelatnik16 = MyBase.Columns("Djelatnik16")
            Me.columnDjelatnik17 = MyBase.Columns("Djelatnik17")
            Me.columnDjelatnik18 = MyBase.Columns("Djelatnik18")
            Me.columnDjelatnik19 = MyBase.Columns("Djelatnik19")
            Me.columnDjelatnik20 = MyBase.Columns("Djelatnik20")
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
            Me.columnUkupno = MyBase.Columns("Ukupno")
            Me.columnBrojdana1 = MyBase.Columns("Brojdana1")
            Me.columnBrojdana2 = MyBase.Columns("Brojdana2")
            Me.columnBrojdana3 = MyBase.Columns("Brojdana3")
            Me.columnBrojdana4 = MyBase.Columns("Brojdana4")
            Me.columnBrojdana5 = MyBase.Columns("Brojdana5")
            Me.columnBrojdana6 = MyBase.Columns("Brojdana6")
            Me.columnBrojdana7 = MyBase.Columns("Brojdana7")
            Me.columnBrojdana8 = MyBase.Columns("Brojdana8")
            Me.columnBrojdana9 = MyBase.Columns("Brojdana9")
            Me.columnBrojdan10 = MyBase.Columns("Brojdan10")
            Me.columnBrojdana11 = MyBase.Columns("Brojdana11")
            Me.columnBrojdana12 = MyBase.Columns("Brojdana12")
            Me.columnBrojdana13 = MyBase.Columns("Brojdana13")
            Me.columnBrojdana14 = MyBase.Columns("Brojdana14")
            Me.columnBrojdana15 = MyBase.Columns("Brojdana15")
            Me.columnBrojdana16 = MyBase.Columns("Brojdana16")
            Me.columnBrojdana17 = MyBase.Columns("Brojdana17")
            Me.columnBrojdana18 = MyBase.Columns("Brojdana18")
            Me.columnBrojdana19 = MyBase.Columns("Brojdana19")
            Me.columnBrojdana20 = MyBase.Columns("Brojdana20")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnProjektID = New Global.System.Data.DataColumn("ProjektID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProjektID)
            Me.columnDjelatnik1 = New Global.System.Data.DataColumn("Djelatnik1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDjelatnik1)
            Me.columnDjelatnik2 = New Global.System.Data.DataColumn("Djelatnik2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDjelatnik2)
            Me.columnDjelatnik3 = New Global.System.Data.DataColumn("Djelatnik3", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDjelatnik3)
            Me.columnDjelatnik4 = New Global.System.Data.DataColumn("Djelatnik4", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDjelatnik4)
            Me.columnDjelatnik5 = New Global.System.Data.DataColumn("Djelatnik5", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDjelatnik5)
            Me.columnDjelatnik6 = New Global.System.Data.DataColumn("Djelatnik6", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDjelatnik6)
            Me.columnDjelatnik7 = New Global.System.Data.DataColumn("Djelatnik7", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDjelatnik7)
            Me.columnDjelatnik8 = New Global.System.Data.DataColumn("Djelatnik8", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDjelatnik8)
            Me.columnDjelatnik9 = New Global.System.Data.DataColumn("Djelatnik9", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDjelatnik9)
            Me.columnDjelatnik10 = New Global.System.Data.DataColumn("Djelatnik10", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDjelatnik10)
            Me.columnDjelatnik11 = New Global.System.Data.DataColumn("Djelatnik11", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDjelatnik11)
            Me.columnDjelatnik12 = New Global.System.Data.DataColumn("Djelatnik12", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDjelatnik12)
            Me.columnDjelatnik13 = New Global.System.Data.DataColumn("Djelatnik13", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDjelatnik13)
            Me.columnDjelatnik14 = New Global.System.Data.DataColumn("Djelatnik14", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDjelatnik14)
            Me.columnDjelatnik15 = New Global.System.Data.DataColumn("Djelatnik15", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDjelatnik15)
            Me.columnDjelatnik16 = New Global.System.Data.DataColumn("Djelatnik16", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDjelatnik16)
            Me.columnDjelatnik17 = New Global.System.Data.DataColumn("Djelatnik17", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDjelatnik17)
            Me.columnDjelatnik18 = New Global.System.Data.DataColumn("Djelatnik18", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDjelatnik18)
            Me.columnDjelatnik19 = New Global.System.Data.DataColumn("Djelatnik19", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDjelatnik19)
            Me.columnDjelatnik20 = New Global.System.Data.DataColumn("Djelatnik20", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDjelatnik20)
            Me.columnIznos1 = New Global.System.Data.DataColumn("Iznos1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIznos1)
            Me.columnIznos2 = New Global.System.Data.DataColumn("Iznos2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIznos2)
            Me.columnIznos3 = New Global.System.Data.DataColumn("Iznos3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIznos3)
            Me.columnIznos4 = New Global.System.Data.DataColumn("Iznos4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIznos4)
            Me.columnIznos5 = New Global.System.Data.DataColumn("Iznos5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIznos5)
            Me.columnIznos6 = New Global.System.Data.DataColumn("Iznos6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIznos6)
            Me.columnIznos7 = New Global.System.Data.DataColumn("Iznos7", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIznos7)
            Me.columnIznos8 = New Global.System.Data.DataColumn("Iznos8", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIznos8)
            Me.columnIznos9 = New Global.System.Data.DataColumn("Iznos9", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIznos9)
            Me.columnIznos10 = New Global.System.Data.DataColumn("Iznos10", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIznos10)
            Me.columnIznos11 = New Global.System.Data.DataColumn("Iznos11", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIznos11)
            Me.columnIznos12 = New Global.System.Data.DataColumn("Iznos12", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIznos12)
            Me.columnIznos13 = New Global.System.Data.DataColumn("Iznos13", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIznos13)
            Me.columnIznos14 = New Global.System.Data.DataColumn("Iznos14", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIznos14)
            Me.columnIznos15 = New Global.System.Data.DataColumn("Iznos15", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIznos15)
            Me.columnIznos16 = New Global.System.Data.DataColumn("Iznos16", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIznos16)
            Me.columnIznos17 = New Global.System.Data.DataColumn("Iznos17", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIznos17)
            Me.columnIznos18 = New Global.System.Data.DataColumn("Iznos18", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIznos18)
            Me.columnIznos19 = New Global.System.Data.DataColumn("Iznos19", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIznos19)
            Me.columnIznos20 = New Global.System.Data.DataColumn("Iznos20", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIznos20)
            Me.columnUkupno = New Global.System.Data.DataColumn("Ukupno", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUkupno)
            Me.columnBrojdana1 = New Global.System.Data.DataColumn("Brojdana1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrojdana1)
            Me.columnBrojdana2 = New Global.System.Data.DataColumn("Brojdana2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrojdana2)
            Me.columnBrojdana3 = New Global.System.Data.DataColumn("Brojdana3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrojdana3)
            Me.columnBrojdana4 = New Global.System.Data.DataColumn("Brojdana4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrojdana4)
            Me.columnBrojdana5 = New Global.System.Data.DataColumn("Brojdana5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrojdana5)
            Me.columnBrojdana6 = New Global.System.Data.DataColumn("Brojdana6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrojdana6)
            Me.columnBrojdana7 = New Global.System.Data.DataColumn("Brojdana7", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrojdana7)
            Me.columnBrojdana8 = New Global.System.Data.DataColumn("Brojdana8", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrojdana8)
            Me.columnBrojdana9 = New Global.System.Data.DataColumn("Brojdana9", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrojdana9)
            Me.columnBrojdan10 = New Global.System.Data.DataColumn("Brojdan10", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrojdan10)
            Me.columnBrojdana11 = New Global.System.Data.DataColumn("Brojdana11", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrojdana11)
            Me.columnBrojdana12 = New Global.System.Data.DataColumn("Brojdana12", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrojdana12)
            Me.columnBrojdana13 = New Global.System.Data.DataColumn("Brojdana13", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrojdana13)
            Me.columnBrojdana14 = New Global.System.Data.DataColumn("Brojdana14", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrojdana14)
            Me.columnBrojdana15 = New Global.System.Data.DataColumn("Brojdana15", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrojdana15)
            Me.columnBrojdana16 = New Global.System.Data.DataColumn("Brojdana16", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrojdana16)
            Me.columnBrojdana17 = New Global.System.Data.DataColumn("Brojdana17", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrojdana17)
            Me.columnBrojdana18 = New Global.System.Data.DataColumn("Brojdana18", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrojdana18)
            Me.columnBrojdana19 = New Global.System.Data.DataColumn("Brojdana19", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrojdana19)
            Me.columnBrojdana20 = New Global.System.Data.DataColumn("Brojdana20", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrojdana20)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewTroskovidjelatnikaRow() As TroskovidjelatnikaRow
            Return CType(Me.NewRow,TroskovidjelatnikaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TroskovidjelatnikaRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TroskovidjelatnikaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TroskovidjelatnikaRowChangedEvent) Is Nothing) Then
                RaiseEvent TroskovidjelatnikaRowChanged(Me, New TroskovidjelatnikaRowChangeEvent(CType(e.Row,TroskovidjelatnikaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TroskovidjelatnikaRowChangingEvent) Is Nothing) Then
                RaiseEvent TroskovidjelatnikaRowChanging(Me, New TroskovidjelatnikaRowChangeEvent(CType(e.Row,TroskovidjelatnikaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TroskovidjelatnikaRowDeletedEvent) Is Nothing) Then
                RaiseEvent TroskovidjelatnikaRowDeleted(Me, New TroskovidjelatnikaRowChangeEvent(CType(e.Row,TroskovidjelatnikaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TroskovidjelatnikaRowDeletingEvent) Is Nothing) Then
                RaiseEvent TroskovidjelatnikaRowDeleting(Me, New TroskovidjelatnikaRowChangeEvent(CType(e.Row,TroskovidjelatnikaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveTroskovidjelatnikaRow(ByVal row As TroskovidjelatnikaRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
