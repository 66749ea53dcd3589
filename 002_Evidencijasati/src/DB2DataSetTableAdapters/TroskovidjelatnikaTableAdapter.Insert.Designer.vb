Namespace DB2DataSetTableAdapters
    
    Partial Public Class TroskovidjelatnikaTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Insert(ByVal ProjektID As Global.System.Nullable(Of Integer), ByVal Djelatnik1 As Global.System.Nullable(Of Integer), ByVal Djelatnik2 As Global.System.Nullable(Of Integer), ByVal Djelatnik3 As Global.System.Nullable(Of Integer), ByVal Djelatnik4 As Global.System.Nullable(Of Integer), ByVal Djelatnik5 As Global.System.Nullable(Of Integer), ByVal Djelatnik6 As Global.System.Nullable(Of Integer), ByVal Djelatnik7 As Global.System.Nullable(Of Integer), ByVal Djelatnik8 As Global.System.Nullable(Of Integer), ByVal Djelatnik9 As Global.System.Nullable(Of Integer), ByVal Djelatnik10 As Global.System.Nullable(Of Integer), ByVal Djelatnik11 As Global.System.Nullable(Of Integer), ByVal Djelatnik12 As Global.System.Nullable(Of Integer), ByVal Djelatnik13 As Global.System.Nullable(Of Integer), ByVal Djelatnik14 As Global.System.Nullable(Of Integer), ByVal Djelatnik15 As Global.System.Nullable(Of Integer), ByVal Djelatnik16 As Global.System.Nullable(Of Integer), ByVal Djelatnik17 As Global.System.Nullable(Of Integer), ByVal Djelatnik18 As Global.System.Nullable(Of Integer), ByVal Djelatnik19 As Global.System.Nullable(Of Integer), ByVal Djelatnik20 As Global.System.Nullable(Of Integer), ByVal Iznos1 As Global.System.Nullable(Of Decimal), ByVal Iznos2 As Global.System.Nullable(Of Decimal), ByVal Iznos3 As Global.System.Nullable(Of Decimal), ByVal Iznos4 As Global.System.Nullable(Of Decimal), ByVal Iznos5 As Global.System.Nullable(Of Decimal), ByVal Iznos6 As Global.System.Nullable(Of Decimal), ByVal Iznos7 As Global.System.Nullable(Of Decimal), ByVal Iznos8 As Global.System.Nullable(Of Decimal), ByVal Iznos9 As Global.System.Nullable(Of Decimal), ByVal Iznos10 As Global.System.Nullable(Of Decimal), ByVal Iznos11 As Global.System.Nullable(Of Decimal), ByVal Iznos12 As Global.System.Nullable(Of Decimal), ByVal Iznos13 As Global.System.Nullable(Of Decimal), ByVal Iznos14 As Global.System.Nullable(Of Decimal), ByVal Iznos15 As Global.System.Nullable(Of Decimal), ByVal Iznos16 As Global.System.Nullable(Of Decimal), ByVal Iznos17 As Global.System.Nullable(Of Decimal), ByVal Iznos18 As Global.System.Nullable(Of Decimal), ByVal Iznos19 As Global.System.Nullable(Of Decimal), ByVal Iznos20 As Global.System.Nullable(Of Decimal), ByVal Ukupno As Global.System.Nullable(Of Decimal), ByVal Brojdana1 As Global.System.Nullable(Of Decimal), ByVal Brojdana2 As Global.System.Nullable(Of Decimal), ByVal Brojdana3 As Global.System.Nullable(Of Decimal), ByVal Brojdana4 As Global.System.Nullable(Of Decimal), ByVal Brojdana5 As Global.System.Nullable(Of Decimal), ByVal Brojdana6 As Global.System.Nullable(Of Decimal), ByVal Brojdana7 As Global.System.Nullable(Of Decimal), ByVal Brojdana8 As Global.System.Nullable(Of Decimal), ByVal Brojdana9 As Global.System.Nullable(Of Decimal), ByVal Brojdan10 As Global.System.Nullable(Of Decimal), ByVal Brojdana11 As Global.System.Nullable(Of Decimal), ByVal Brojdana12 As Global.System.Nullable(Of Decimal), ByVal Brojdana13 As Global.System.Nullable(Of Decimal), ByVal Brojdana14 As Global.System.Nullable(Of Decimal), ByVal Brojdana15 As Global.System.Nullable(Of Decimal), ByVal Brojdana16 As Global.System.Nullable(Of Decimal), ByVal Brojdana17 As Global.System.Nullable(Of Decimal), ByVal Brojdana18 As Global.System.Nullable(Of Decimal), ByVal Brojdana19 As Global.System.Nullable(Of Decimal), ByVal Brojdana20 As Global.System.Nullable(Of Decimal)) As Integer
            If (ProjektID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(ProjektID.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (Djelatnik1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(Djelatnik1.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (Djelatnik2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(Djelatnik2.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (Djelatnik3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(Djelatnik3.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (Djelatnik4.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(Djelatnik4.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (Djelatnik5.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(Djelatnik5.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (Djelatnik6.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(Djelatnik6.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (Djelatnik7.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(Djelatnik7.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (Djelatnik8.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(Djelatnik8.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (Djelatnik9.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(Djelatnik9.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (Djelatnik10.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(Djelatnik10.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (Djelatnik11.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(Djelatnik11.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (Djelatnik12.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(Djelatnik12.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (Djelatnik13.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(Djelatnik13.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (Djelatnik14.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(Djelatnik14.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (Djelatnik15.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(Djelatnik15.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (Djelatnik16.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(Djelatnik16.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (Djelatnik17.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(Djelatnik17.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (Djelatnik18.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(Djelatnik18.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (Djelatnik19.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(Djelatnik19.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (Djelatnik20.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(Djelatnik20.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (Iznos1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(Iznos1.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (Iznos2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(Iznos2.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (Iznos3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(Iznos3.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (Iznos4.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(Iznos4.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (Iznos5.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(Iznos5.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (Iznos6.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(Iznos6.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (Iznos7.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(Iznos7.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (Iznos8.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(Iznos8.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (Iznos9.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(Iznos9.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (Iznos10.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(Iznos10.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (Iznos11.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(Iznos11.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (Iznos12.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(Iznos12.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (Iznos13.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(Iznos13.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (Iznos14.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(Iznos14.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (Iznos15.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(Iznos15.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (Iznos16.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(Iznos16.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (Iznos17.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(Iznos17.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (Iznos18.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(Iznos18.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (Iznos19.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(Iznos19.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (Iznos20.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(Iznos20.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (Ukupno.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(Ukupno.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (Brojdana1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(Brojdana1.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (Brojdana2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(Brojdana2.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (Brojdana3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(Brojdana3.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (Brojdana4.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(Brojdana4.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (Brojdana5.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(Brojdana5.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (Brojdana6.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(Brojdana6.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (Brojdana7.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(Brojdana7.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (Brojdana8.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(Brojdana8.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (Brojdana9.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(Brojdana9.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (Brojdan10.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(Brojdan10.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (Brojdana11.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(Brojdana11.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (Brojdana12.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(Brojdana12.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = Global.System.DBNull.Value
            End If
            If (Brojdana13.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(Brojdana13.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (Brojdana14.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(55).Value = CType(Brojdana14.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            If (Brojdana15.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(56).Value = CType(Brojdana15.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (Brojdana16.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(57).Value = CType(Brojdana16.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(57).Value = Global.System.DBNull.Value
            End If
            If (Brojdana17.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(58).Value = CType(Brojdana17.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(58).Value = Global.System.DBNull.Value
            End If
            If (Brojdana18.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(59).Value = CType(Brojdana18.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(59).Value = Global.System.DBNull.Value
            End If
            If (Brojdana19.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(60).Value = CType(Brojdana19.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(60).Value = Global.System.DBNull.Value
            End If
            If (Brojdana20.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(61).Value = CType(Brojdana20.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(61).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
    End Class
    
End Namespace
