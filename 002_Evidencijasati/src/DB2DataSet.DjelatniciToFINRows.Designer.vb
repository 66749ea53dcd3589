Partial Public Class DB2DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DjelatniciRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Imeiprezime() As String
            Get
                Try 
                    Return CType(Me(Me.tableDjelatnici.ImeiprezimeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Imeiprezime' in table 'Djelatnici' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDjelatnici.ImeiprezimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsImeiprezimeNull() As Boolean
            Return Me.IsNull(Me.tableDjelatnici.ImeiprezimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetImeiprezimeNull()
            Me(Me.tableDjelatnici.ImeiprezimeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class FINRow
        Inherits Global.System.Data.DataRow
        
        Private tableFIN As FINDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFIN = CType(Me.Table,FINDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableFIN.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableFIN.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProjektID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableFIN.ProjektIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProjektID' in table 'FIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIN.ProjektIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Struka() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableFIN.StrukaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Struka' in table 'FIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIN.StrukaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Naziv() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableFIN.NazivColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Naziv' in table 'FIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIN.NazivColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sit1() As String
            Get
                Try 
                    Return CType(Me(Me.tableFIN.Sit1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sit1' in table 'FIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIN.Sit1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sit2() As String
            Get
                Try 
                    Return CType(Me(Me.tableFIN.Sit2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sit2' in table 'FIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIN.Sit2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sit3() As String
            Get
                Try 
                    Return CType(Me(Me.tableFIN.Sit3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sit3' in table 'FIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIN.Sit3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sit4() As String
            Get
                Try 
                    Return CType(Me(Me.tableFIN.Sit4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sit4' in table 'FIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIN.Sit4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sit5() As String
            Get
                Try 
                    Return CType(Me(Me.tableFIN.Sit5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sit5' in table 'FIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIN.Sit5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sit6() As String
            Get
                Try 
                    Return CType(Me(Me.tableFIN.Sit6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sit6' in table 'FIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIN.Sit6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sit7() As String
            Get
                Try 
                    Return CType(Me(Me.tableFIN.Sit7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sit7' in table 'FIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIN.Sit7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sit8() As String
            Get
                Try 
                    Return CType(Me(Me.tableFIN.Sit8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sit8' in table 'FIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIN.Sit8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sit9() As String
            Get
                Try 
                    Return CType(Me(Me.tableFIN.Sit9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sit9' in table 'FIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIN.Sit9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sit10() As String
            Get
                Try 
                    Return CType(Me(Me.tableFIN.Sit10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sit10' in table 'FIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIN.Sit10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sit11() As String
            Get
                Try 
                    Return CType(Me(Me.tableFIN.Sit11Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sit11' in table 'FIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIN.Sit11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sit12() As String
            Get
                Try 
                    Return CType(Me(Me.tableFIN.Sit12Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sit12' in table 'FIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIN.Sit12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sit13() As String
            Get
                Try 
                    Return CType(Me(Me.tableFIN.Sit13Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sit13' in table 'FIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIN.Sit13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sit14() As String
            Get
                Try 
                    Return CType(Me(Me.tableFIN.Sit14Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sit14' in table 'FIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIN.Sit14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sit15() As String
            Get
                Try 
                    Return CType(Me(Me.tableFIN.Sit15Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sit15' in table 'FIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIN.Sit15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sit16() As String
            Get
                Try 
                    Return CType(Me(Me.tableFIN.Sit16Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sit16' in table 'FIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIN.Sit16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sit17() As String
            Get
                Try 
                    Return CType(Me(Me.tableFIN.Sit17Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sit17' in table 'FIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIN.Sit17Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sit18() As String
            Get
                Try 
                    Return CType(Me(Me.tableFIN.Sit18Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sit18' in table 'FIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIN.Sit18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sit19() As String
            Get
                Try 
                    Return CType(Me(Me.tableFIN.Sit19Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sit19' in table 'FIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIN.Sit19Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sit20() As String
            Get
                Try 
                    Return CType(Me(Me.tableFIN.Sit20Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sit20' in table 'FIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIN.Sit20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Iznos1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFIN.Iznos1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iznos1' in table 'FIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIN.Iznos1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Iznos2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFIN.Iznos2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iznos2' in table 'FIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIN.Iznos2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Iznos3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFIN.Iznos3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iznos3' in table 'FIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIN.Iznos3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Iznos4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFIN.Iznos4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iznos4' in table 'FIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIN.Iznos4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Iznos5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFIN.Iznos5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iznos5' in table 'FIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIN.Iznos5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Iznos6() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFIN.Iznos6Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iznos6' in table 'FIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIN.Iznos6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Iznos7() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFIN.Iznos7Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iznos7' in table 'FIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIN.Iznos7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Iznos8() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFIN.Iznos8Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iznos8' in table 'FIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIN.Iznos8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Iznos9() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFIN.Iznos9Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iznos9' in table 'FIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIN.Iznos9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Iznos10() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFIN.Iznos10Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iznos10' in table 'FIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIN.Iznos10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Iznos11() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFIN.Iznos11Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iznos11' in table 'FIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIN.Iznos11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Iznos12() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFIN.Iznos12Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iznos12' in table 'FIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIN.Iznos12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Iznos13() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFIN.Iznos13Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iznos13' in table 'FIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIN.Iznos13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Iznos14() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFIN.Iznos14Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iznos14' in table 'FIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIN.Iznos14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Iznos15() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFIN.Iznos15Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iznos15' in table 'FIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIN.Iznos15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Iznos16() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFIN.Iznos16Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iznos16' in table 'FIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIN.Iznos16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Iznos17() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFIN.Iznos17Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iznos17' in table 'FIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIN.Iznos17Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Iznos18() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFIN.Iznos18Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iznos18' in table 'FIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIN.Iznos18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Iznos19() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFIN.Iznos19Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iznos19' in table 'FIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIN.Iznos19Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Iznos20() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFIN.Iznos20Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iznos20' in table 'FIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIN.Iznos20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Status1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableFIN.Status1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Status1' in table 'FIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIN.Status1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Status2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableFIN.Status2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Status2' in table 'FIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIN.Status2Column) = value
            End Set
        End Property
        
    End Class
    
End Class
