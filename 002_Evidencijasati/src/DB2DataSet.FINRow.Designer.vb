Partial Public Class DB2DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class FINRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Status3() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableFIN.Status3Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Status3' in table 'FIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIN.Status3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Status4() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableFIN.Status4Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Status4' in table 'FIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIN.Status4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Status5() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableFIN.Status5Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Status5' in table 'FIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIN.Status5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Status6() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableFIN.Status6Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Status6' in table 'FIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIN.Status6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Status7() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableFIN.Status7Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Status7' in table 'FIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIN.Status7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Status8() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableFIN.Status8Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Status8' in table 'FIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIN.Status8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Status9() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableFIN.Status9Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Status9' in table 'FIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIN.Status9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Status10() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableFIN.Status10Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Status10' in table 'FIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIN.Status10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Status11() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableFIN.Status11Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Status11' in table 'FIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIN.Status11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Status12() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableFIN.Status12Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Status12' in table 'FIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIN.Status12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Status13() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableFIN.Status13Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Status13' in table 'FIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIN.Status13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Status14() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableFIN.Status14Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Status14' in table 'FIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIN.Status14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Status15() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableFIN.Status15Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Status15' in table 'FIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIN.Status15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Status16() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableFIN.Status16Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Status16' in table 'FIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIN.Status16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Status17() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableFIN.Status17Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Status17' in table 'FIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIN.Status17Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Status18() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableFIN.Status18Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Status18' in table 'FIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIN.Status18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Status19() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableFIN.Status19Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Status19' in table 'FIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIN.Status19Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Status20() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableFIN.Status20Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Status20' in table 'FIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIN.Status20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ukupnoplaceno() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFIN.UkupnoplacenoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ukupnoplaceno' in table 'FIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIN.UkupnoplacenoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fakturiranoneplaceno() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFIN.FakturiranoneplacenoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fakturiranoneplaceno' in table 'FIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIN.FakturiranoneplacenoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Razlika() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFIN.RazlikaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Razlika' in table 'FIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIN.RazlikaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rez1() As String
            Get
                Try 
                    Return CType(Me(Me.tableFIN.Rez1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rez1' in table 'FIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIN.Rez1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rez2() As String
            Get
                Try 
                    Return CType(Me(Me.tableFIN.Rez2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rez2' in table 'FIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIN.Rez2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rez3() As String
            Get
                Try 
                    Return CType(Me(Me.tableFIN.Rez3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rez3' in table 'FIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIN.Rez3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rez4() As String
            Get
                Try 
                    Return CType(Me(Me.tableFIN.Rez4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rez4' in table 'FIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIN.Rez4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rez5() As String
            Get
                Try 
                    Return CType(Me(Me.tableFIN.Rez5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rez5' in table 'FIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIN.Rez5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rez6() As String
            Get
                Try 
                    Return CType(Me(Me.tableFIN.Rez6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rez6' in table 'FIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIN.Rez6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProjektIDNull() As Boolean
            Return Me.IsNull(Me.tableFIN.ProjektIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProjektIDNull()
            Me(Me.tableFIN.ProjektIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStrukaNull() As Boolean
            Return Me.IsNull(Me.tableFIN.StrukaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStrukaNull()
            Me(Me.tableFIN.StrukaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNazivNull() As Boolean
            Return Me.IsNull(Me.tableFIN.NazivColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNazivNull()
            Me(Me.tableFIN.NazivColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSit1Null() As Boolean
            Return Me.IsNull(Me.tableFIN.Sit1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSit1Null()
            Me(Me.tableFIN.Sit1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSit2Null() As Boolean
            Return Me.IsNull(Me.tableFIN.Sit2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSit2Null()
            Me(Me.tableFIN.Sit2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSit3Null() As Boolean
            Return Me.IsNull(Me.tableFIN.Sit3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSit3Null()
            Me(Me.tableFIN.Sit3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSit4Null() As Boolean
            Return Me.IsNull(Me.tableFIN.Sit4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSit4Null()
            Me(Me.tableFIN.Sit4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSit5Null() As Boolean
            Return Me.IsNull(Me.tableFIN.Sit5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSit5Null()
            Me(Me.tableFIN.Sit5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSit6Null() As Boolean
            Return Me.IsNull(Me.tableFIN.Sit6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSit6Null()
            Me(Me.tableFIN.Sit6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSit7Null() As Boolean
            Return Me.IsNull(Me.tableFIN.Sit7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSit7Null()
            Me(Me.tableFIN.Sit7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSit8Null() As Boolean
            Return Me.IsNull(Me.tableFIN.Sit8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSit8Null()
            Me(Me.tableFIN.Sit8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSit9Null() As Boolean
            Return Me.IsNull(Me.tableFIN.Sit9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSit9Null()
            Me(Me.tableFIN.Sit9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSit10Null() As Boolean
            Return Me.IsNull(Me.tableFIN.Sit10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSit10Null()
            Me(Me.tableFIN.Sit10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSit11Null() As Boolean
            Return Me.IsNull(Me.tableFIN.Sit11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSit11Null()
            Me(Me.tableFIN.Sit11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSit12Null() As Boolean
            Return Me.IsNull(Me.tableFIN.Sit12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSit12Null()
            Me(Me.tableFIN.Sit12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSit13Null() As Boolean
            Return Me.IsNull(Me.tableFIN.Sit13Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSit13Null()
            Me(Me.tableFIN.Sit13Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSit14Null() As Boolean
            Return Me.IsNull(Me.tableFIN.Sit14Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSit14Null()
            Me(Me.tableFIN.Sit14Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSit15Null() As Boolean
            Return Me.IsNull(Me.tableFIN.Sit15Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSit15Null()
            Me(Me.tableFIN.Sit15Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSit16Null() As Boolean
            Return Me.IsNull(Me.tableFIN.Sit16Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSit16Null()
            Me(Me.tableFIN.Sit16Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSit17Null() As Boolean
            Return Me.IsNull(Me.tableFIN.Sit17Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSit17Null()
            Me(Me.tableFIN.Sit17Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSit18Null() As Boolean
            Return Me.IsNull(Me.tableFIN.Sit18Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSit18Null()
            Me(Me.tableFIN.Sit18Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSit19Null() As Boolean
            Return Me.IsNull(Me.tableFIN.Sit19Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSit19Null()
            Me(Me.tableFIN.Sit19Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSit20Null() As Boolean
            Return Me.IsNull(Me.tableFIN.Sit20Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSit20Null()
            Me(Me.tableFIN.Sit20Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIznos1Null() As Boolean
            Return Me.IsNull(Me.tableFIN.Iznos1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIznos1Null()
            Me(Me.tableFIN.Iznos1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIznos2Null() As Boolean
            Return Me.IsNull(Me.tableFIN.Iznos2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIznos2Null()
            Me(Me.tableFIN.Iznos2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIznos3Null() As Boolean
            Return Me.IsNull(Me.tableFIN.Iznos3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIznos3Null()
            Me(Me.tableFIN.Iznos3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIznos4Null() As Boolean
            Return Me.IsNull(Me.tableFIN.Iznos4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIznos4Null()
            Me(Me.tableFIN.Iznos4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIznos5Null() As Boolean
            Return Me.IsNull(Me.tableFIN.Iznos5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIznos5Null()
            Me(Me.tableFIN.Iznos5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIznos6Null() As Boolean
            Return Me.IsNull(Me.tableFIN.Iznos6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIznos6Null()
            Me(Me.tableFIN.Iznos6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIznos7Null() As Boolean
            Return Me.IsNull(Me.tableFIN.Iznos7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIznos7Null()
            Me(Me.tableFIN.Iznos7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIznos8Null() As Boolean
            Return Me.IsNull(Me.tableFIN.Iznos8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIznos8Null()
            Me(Me.tableFIN.Iznos8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIznos9Null() As Boolean
            Return Me.IsNull(Me.tableFIN.Iznos9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIznos9Null()
            Me(Me.tableFIN.Iznos9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIznos10Null() As Boolean
            Return Me.IsNull(Me.tableFIN.Iznos10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIznos10Null()
            Me(Me.tableFIN.Iznos10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIznos11Null() As Boolean
            Return Me.IsNull(Me.tableFIN.Iznos11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIznos11Null()
            Me(Me.tableFIN.Iznos11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIznos12Null() As Boolean
            Return Me.IsNull(Me.tableFIN.Iznos12Column)
        End Function
        
    End Class
    
End Class
