Partial Public Class DB2DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class FINRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIznos12Null()
            Me(Me.tableFIN.Iznos12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIznos13Null() As Boolean
            Return Me.IsNull(Me.tableFIN.Iznos13Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIznos13Null()
            Me(Me.tableFIN.Iznos13Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIznos14Null() As Boolean
            Return Me.IsNull(Me.tableFIN.Iznos14Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIznos14Null()
            Me(Me.tableFIN.Iznos14Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIznos15Null() As Boolean
            Return Me.IsNull(Me.tableFIN.Iznos15Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIznos15Null()
            Me(Me.tableFIN.Iznos15Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIznos16Null() As Boolean
            Return Me.IsNull(Me.tableFIN.Iznos16Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIznos16Null()
            Me(Me.tableFIN.Iznos16Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIznos17Null() As Boolean
            Return Me.IsNull(Me.tableFIN.Iznos17Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIznos17Null()
            Me(Me.tableFIN.Iznos17Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIznos18Null() As Boolean
            Return Me.IsNull(Me.tableFIN.Iznos18Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIznos18Null()
            Me(Me.tableFIN.Iznos18Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIznos19Null() As Boolean
            Return Me.IsNull(Me.tableFIN.Iznos19Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIznos19Null()
            Me(Me.tableFIN.Iznos19Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIznos20Null() As Boolean
            Return Me.IsNull(Me.tableFIN.Iznos20Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIznos20Null()
            Me(Me.tableFIN.Iznos20Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStatus1Null() As Boolean
            Return Me.IsNull(Me.tableFIN.Status1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStatus1Null()
            Me(Me.tableFIN.Status1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStatus2Null() As Boolean
            Return Me.IsNull(Me.tableFIN.Status2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStatus2Null()
            Me(Me.tableFIN.Status2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStatus3Null() As Boolean
            Return Me.IsNull(Me.tableFIN.Status3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStatus3Null()
            Me(Me.tableFIN.Status3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStatus4Null() As Boolean
            Return Me.IsNull(Me.tableFIN.Status4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStatus4Null()
            Me(Me.tableFIN.Status4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStatus5Null() As Boolean
            Return Me.IsNull(Me.tableFIN.Status5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStatus5Null()
            Me(Me.tableFIN.Status5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStatus6Null() As Boolean
            Return Me.IsNull(Me.tableFIN.Status6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStatus6Null()
            Me(Me.tableFIN.Status6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStatus7Null() As Boolean
            Return Me.IsNull(Me.tableFIN.Status7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStatus7Null()
            Me(Me.tableFIN.Status7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStatus8Null() As Boolean
            Return Me.IsNull(Me.tableFIN.Status8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStatus8Null()
            Me(Me.tableFIN.Status8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStatus9Null() As Boolean
            Return Me.IsNull(Me.tableFIN.Status9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStatus9Null()
            Me(Me.tableFIN.Status9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStatus10Null() As Boolean
            Return Me.IsNull(Me.tableFIN.Status10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStatus10Null()
            Me(Me.tableFIN.Status10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStatus11Null() As Boolean
            Return Me.IsNull(Me.tableFIN.Status11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStatus11Null()
            Me(Me.tableFIN.Status11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStatus12Null() As Boolean
            Return Me.IsNull(Me.tableFIN.Status12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStatus12Null()
            Me(Me.tableFIN.Status12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStatus13Null() As Boolean
            Return Me.IsNull(Me.tableFIN.Status13Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStatus13Null()
            Me(Me.tableFIN.Status13Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStatus14Null() As Boolean
            Return Me.IsNull(Me.tableFIN.Status14Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStatus14Null()
            Me(Me.tableFIN.Status14Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStatus15Null() As Boolean
            Return Me.IsNull(Me.tableFIN.Status15Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStatus15Null()
            Me(Me.tableFIN.Status15Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStatus16Null() As Boolean
            Return Me.IsNull(Me.tableFIN.Status16Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStatus16Null()
            Me(Me.tableFIN.Status16Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStatus17Null() As Boolean
            Return Me.IsNull(Me.tableFIN.Status17Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStatus17Null()
            Me(Me.tableFIN.Status17Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStatus18Null() As Boolean
            Return Me.IsNull(Me.tableFIN.Status18Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStatus18Null()
            Me(Me.tableFIN.Status18Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStatus19Null() As Boolean
            Return Me.IsNull(Me.tableFIN.Status19Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStatus19Null()
            Me(Me.tableFIN.Status19Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStatus20Null() As Boolean
            Return Me.IsNull(Me.tableFIN.Status20Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStatus20Null()
            Me(Me.tableFIN.Status20Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUkupnoplacenoNull() As Boolean
            Return Me.IsNull(Me.tableFIN.UkupnoplacenoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUkupnoplacenoNull()
            Me(Me.tableFIN.UkupnoplacenoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFakturiranoneplacenoNull() As Boolean
            Return Me.IsNull(Me.tableFIN.FakturiranoneplacenoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFakturiranoneplacenoNull()
            Me(Me.tableFIN.FakturiranoneplacenoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRazlikaNull() As Boolean
            Return Me.IsNull(Me.tableFIN.RazlikaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRazlikaNull()
            Me(Me.tableFIN.RazlikaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRez1Null() As Boolean
            Return Me.IsNull(Me.tableFIN.Rez1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRez1Null()
            Me(Me.tableFIN.Rez1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRez2Null() As Boolean
            Return Me.IsNull(Me.tableFIN.Rez2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRez2Null()
            Me(Me.tableFIN.Rez2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRez3Null() As Boolean
            Return Me.IsNull(Me.tableFIN.Rez3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRez3Null()
            Me(Me.tableFIN.Rez3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRez4Null() As Boolean
            Return Me.IsNull(Me.tableFIN.Rez4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRez4Null()
            Me(Me.tableFIN.Rez4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRez5Null() As Boolean
            Return Me.IsNull(Me.tableFIN.Rez5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRez5Null()
            Me(Me.tableFIN.Rez5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRez6Null() As Boolean
            Return Me.IsNull(Me.tableFIN.Rez6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRez6Null()
            Me(Me.tableFIN.Rez6Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class OsnovnipodaciRow
        Inherits Global.System.Data.DataRow
        
        Private tableOsnovnipodaci As OsnovnipodaciDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableOsnovnipodaci = CType(Me.Table,OsnovnipodaciDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableOsnovnipodaci.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableOsnovnipodaci.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Brojprojekta() As String
            Get
                Try 
                    Return CType(Me(Me.tableOsnovnipodaci.BrojprojektaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Brojprojekta' in table 'Osnovnipodaci' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOsnovnipodaci.BrojprojektaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Investitor() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableOsnovnipodaci.InvestitorColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Investitor' in table 'Osnovnipodaci' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOsnovnipodaci.InvestitorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Vrstaprojekta() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableOsnovnipodaci.VrstaprojektaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Vrstaprojekta' in table 'Osnovnipodaci' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOsnovnipodaci.VrstaprojektaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tipobjekta() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableOsnovnipodaci.TipobjektaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipobjekta' in table 'Osnovnipodaci' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOsnovnipodaci.TipobjektaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Period() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableOsnovnipodaci.PeriodColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Period' in table 'Osnovnipodaci' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOsnovnipodaci.PeriodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ZOP() As String
            Get
                Try 
                    Return CType(Me(Me.tableOsnovnipodaci.ZOPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ZOP' in table 'Osnovnipodaci' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOsnovnipodaci.ZOPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Brojugovora() As String
            Get
                Try 
                    Return CType(Me(Me.tableOsnovnipodaci.BrojugovoraColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Brojugovora' in table 'Osnovnipodaci' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOsnovnipodaci.BrojugovoraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Statusugovora() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableOsnovnipodaci.StatusugovoraColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Statusugovora' in table 'Osnovnipodaci' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOsnovnipodaci.StatusugovoraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Idejniugovor() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOsnovnipodaci.IdejniugovorColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Idejniugovor' in table 'Osnovnipodaci' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOsnovnipodaci.IdejniugovorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Glavniugovor() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOsnovnipodaci.GlavniugovorColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Glavniugovor' in table 'Osnovnipodaci' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOsnovnipodaci.GlavniugovorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Izvedbeniugovor() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOsnovnipodaci.IzvedbeniugovorColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Izvedbeniugovor' in table 'Osnovnipodaci' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOsnovnipodaci.IzvedbeniugovorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Vrijednostugovora() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOsnovnipodaci.VrijednostugovoraColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Vrijednostugovora' in table 'Osnovnipodaci' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOsnovnipodaci.VrijednostugovoraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Brojponude() As String
            Get
                Try 
                    Return CType(Me(Me.tableOsnovnipodaci.BrojponudeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Brojponude' in table 'Osnovnipodaci' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOsnovnipodaci.BrojponudeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cijenagradnje() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOsnovnipodaci.CijenagradnjeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cijenagradnje' in table 'Osnovnipodaci' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOsnovnipodaci.CijenagradnjeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Povrsina() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOsnovnipodaci.PovrsinaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Povrsina' in table 'Osnovnipodaci' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOsnovnipodaci.PovrsinaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Vrijednostinvesticije() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOsnovnipodaci.VrijednostinvesticijeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Vrijednostinvesticije' in table 'Osnovnipodaci' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOsnovnipodaci.VrijednostinvesticijeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Postotak() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOsnovnipodaci.PostotakColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Postotak' in table 'Osnovnipodaci' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOsnovnipodaci.PostotakColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cijenapom2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOsnovnipodaci.Cijenapom2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cijenapom2' in table 'Osnovnipodaci' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOsnovnipodaci.Cijenapom2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Opis() As String
            Get
                Try 
                    Return CType(Me(Me.tableOsnovnipodaci.OpisColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Opis' in table 'Osnovnipodaci' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOsnovnipodaci.OpisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Isplativost() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOsnovnipodaci.IsplativostColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Isplativost' in table 'Osnovnipodaci' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOsnovnipodaci.IsplativostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rez2() As String
            Get
                Try 
                    Return CType(Me(Me.tableOsnovnipodaci.Rez2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rez2' in table 'Osnovnipodaci' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOsnovnipodaci.Rez2Column) = value
            End Set
        End Property
        
    End Class
    
End Class
