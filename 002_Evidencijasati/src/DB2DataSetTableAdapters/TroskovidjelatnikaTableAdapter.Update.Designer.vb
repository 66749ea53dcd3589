Option Strict Off
Option Explicit On

Namespace DB2DataSetTableAdapters
    
    Partial Public Class TroskovidjelatnikaTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
                    ByVal ProjektID As Global.System.Nullable(Of Integer),  _
                    ByVal Djelatnik1 As Global.System.Nullable(Of Integer),  _
                    ByVal Djelatnik2 As Global.System.Nullable(Of Integer),  _
                    ByVal Djelatnik3 As Global.System.Nullable(Of Integer),  _
                    ByVal Djelatnik4 As Global.System.Nullable(Of Integer),  _
                    ByVal Djelatnik5 As Global.System.Nullable(Of Integer),  _
                    ByVal Djelatnik6 As Global.System.Nullable(Of Integer),  _
                    ByVal Djelatnik7 As Global.System.Nullable(Of Integer),  _
                    ByVal Djelatnik8 As Global.System.Nullable(Of Integer),  _
                    ByVal Djelatnik9 As Global.System.Nullable(Of Integer),  _
                    ByVal Djelatnik10 As Global.System.Nullable(Of Integer),  _
                    ByVal Djelatnik11 As Global.System.Nullable(Of Integer),  _
                    ByVal Djelatnik12 As Global.System.Nullable(Of Integer),  _
                    ByVal Djelatnik13 As Global.System.Nullable(Of Integer),  _
                    ByVal Djelatnik14 As Global.System.Nullable(Of Integer),  _
                    ByVal Djelatnik15 As Global.System.Nullable(Of Integer),  _
                    ByVal Djelatnik16 As Global.System.Nullable(Of Integer),  _
                    ByVal Djelatnik17 As Global.System.Nullable(Of Integer),  _
                    ByVal Djelatnik18 As Global.System.Nullable(Of Integer),  _
                    ByVal Djelatnik19 As Global.System.Nullable(Of Integer),  _
                    ByVal Djelatnik20 As Global.System.Nullable(Of Integer),  _
                    ByVal Iznos1 As Global.System.Nullable(Of Decimal),  _
                    ByVal Iznos2 As Global.System.Nullable(Of Decimal),  _
                    ByVal Iznos3 As Global.System.Nullable(Of Decimal),  _
                    ByVal Iznos4 As Global.System.Nullable(Of Decimal),  _
                    ByVal Iznos5 As Global.System.Nullable(Of Decimal),  _
                    ByVal Iznos6 As Global.System.Nullable(Of Decimal),  _
                    ByVal Iznos7 As Global.System.Nullable(Of Decimal),  _
                    ByVal Iznos8 As Global.System.Nullable(Of Decimal),  _
                    ByVal Iznos9 As Global.System.Nullable(Of Decimal),  _
                    ByVal Iznos10 As Global.System.Nullable(Of Decimal),  _
                    ByVal Iznos11 As Global.System.Nullable(Of Decimal),  _
                    ByVal Iznos12 As Global.System.Nullable(Of Decimal),  _
                    ByVal Iznos13 As Global.System.Nullable(Of Decimal),  _
                    ByVal Iznos14 As Global.System.Nullable(Of Decimal),  _
                    ByVal Iznos15 As Global.System.Nullable(Of Decimal),  _
                    ByVal Iznos16 As Global.System.Nullable(Of Decimal),  _
                    ByVal Iznos17 As Global.System.Nullable(Of Decimal),  _
                    ByVal Iznos18 As Global.System.Nullable(Of Decimal),  _
                    ByVal Iznos19 As Global.System.Nullable(Of Decimal),  _
                    ByVal Iznos20 As Global.System.Nullable(Of Decimal),  _
                    ByVal Ukupno As Global.System.Nullable(Of Decimal),  _
                    ByVal Brojdana1 As Global.System.Nullable(Of Decimal),  _
                    ByVal Brojdana2 As Global.System.Nullable(Of Decimal),  _
                    ByVal Brojdana3 As Global.System.Nullable(Of Decimal),  _
                    ByVal Brojdana4 As Global.System.Nullable(Of Decimal),  _
                    ByVal Brojdana5 As Global.System.Nullable(Of Decimal),  _
                    ByVal Brojdana6 As Global.System.Nullable(Of Decimal),  _
                    ByVal Brojdana7 As Global.System.Nullable(Of Decimal),  _
                    ByVal Brojdana8 As Global.System.Nullable(Of Decimal),  _
                    ByVal Brojdana9 As Global.System.Nullable(Of Decimal),  _
                    ByVal Brojdan10 As Global.System.Nullable(Of Decimal),  _
                    ByVal Brojdana11 As Global.System.Nullable(Of Decimal),  _
                    ByVal Brojdana12 As Global.System.Nullable(Of Decimal),  _
                    ByVal Brojdana13 As Global.System.Nullable(Of Decimal),  _
                    ByVal Brojdana14 As Global.System.Nullable(Of Decimal),  _
                    ByVal Brojdana15 As Global.System.Nullable(Of Decimal),  _
                    ByVal Brojdana16 As Global.System.Nullable(Of Decimal),  _
                    ByVal Brojdana17 As Global.System.Nullable(Of Decimal),  _
                    ByVal Brojdana18 As Global.System.Nullable(Of Decimal),  _
                    ByVal Brojdana19 As Global.System.Nullable(Of Decimal),  _
                    ByVal Brojdana20 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_ID As Integer,  _
                    ByVal Original_ProjektID As Global.System.Nullable(Of Integer),  _
                    ByVal Original_Djelatnik1 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_Djelatnik2 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_Djelatnik3 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_Djelatnik4 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_Djelatnik5 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_Djelatnik6 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_Djelatnik7 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_Djelatnik8 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_Djelatnik9 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_Djelatnik10 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_Djelatnik11 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_Djelatnik12 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_Djelatnik13 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_Djelatnik14 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_Djelatnik15 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_Djelatnik16 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_Djelatnik17 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_Djelatnik18 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_Djelatnik19 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_Djelatnik20 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_Iznos1 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Iznos2 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Iznos3 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Iznos4 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Iznos5 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Iznos6 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Iznos7 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Iznos8 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Iznos9 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Iznos10 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Iznos11 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Iznos12 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Iznos13 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Iznos14 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Iznos15 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Iznos16 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Iznos17 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Iznos18 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Iznos19 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Iznos20 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Ukupno As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Brojdana1 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Brojdana2 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Brojdana3 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Brojdana4 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Brojdana5 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Brojdana6 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Brojdana7 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Brojdana8 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Brojdana9 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Brojdan10 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Brojdana11 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Brojdana12 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Brojdana13 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Brojdana14 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Brojdana15 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Brojdana16 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Brojdana17 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Brojdana18 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Brojdana19 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Brojdana20 As Global.System.Nullable(Of Decimal)) As Integer
            If (ProjektID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(ProjektID.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (Djelatnik1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Djelatnik1.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (Djelatnik2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Djelatnik2.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (Djelatnik3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Djelatnik3.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (Djelatnik4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Djelatnik4.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (Djelatnik5.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Djelatnik5.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (Djelatnik6.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Djelatnik6.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (Djelatnik7.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Djelatnik7.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (Djelatnik8.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Djelatnik8.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (Djelatnik9.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Djelatnik9.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (Djelatnik10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Djelatnik10.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (Djelatnik11.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Djelatnik11.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (Djelatnik12.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Djelatnik12.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (Djelatnik13.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Djelatnik13.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (Djelatnik14.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Djelatnik14.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (Djelatnik15.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Djelatnik15.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (Djelatnik16.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Djelatnik16.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (Djelatnik17.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Djelatnik17.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (Djelatnik18.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Djelatnik18.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (Djelatnik19.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Djelatnik19.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (Djelatnik20.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Djelatnik20.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (Iznos1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Iznos1.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (Iznos2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Iznos2.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (Iznos3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Iznos3.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (Iznos4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Iznos4.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (Iznos5.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Iznos5.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (Iznos6.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Iznos6.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (Iznos7.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(Iznos7.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (Iznos8.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Iznos8.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (Iznos9.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(Iznos9.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (Iznos10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(Iznos10.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (Iznos11.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(Iznos11.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (Iznos12.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(Iznos12.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (Iznos13.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(Iznos13.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (Iznos14.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(Iznos14.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (Iznos15.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(Iznos15.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (Iznos16.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(Iznos16.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (Iznos17.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(Iznos17.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (Iznos18.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(Iznos18.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (Iznos19.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(Iznos19.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (Iznos20.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(Iznos20.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (Ukupno.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(Ukupno.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (Brojdana1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(Brojdana1.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (Brojdana2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(Brojdana2.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (Brojdana3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(Brojdana3.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (Brojdana4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(Brojdana4.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (Brojdana5.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(Brojdana5.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (Brojdana6.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(Brojdana6.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (Brojdana7.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(Brojdana7.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (Brojdana8.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(Brojdana8.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (Brojdana9.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(Brojdana9.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (Brojdan10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(Brojdan10.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (Brojdana11.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(Brojdana11.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (Brojdana12.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(Brojdana12.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(53).Value = Global.System.DBNull.Value
            End If
            If (Brojdana13.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(Brojdana13.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (Brojdana14.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(Brojdana14.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            If (Brojdana15.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(Brojdana15.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (Brojdana16.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(Brojdana16.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(57).Value = Global.System.DBNull.Value
            End If
            If (Brojdana17.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(Brojdana17.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(58).Value = Global.System.DBNull.Value
            End If
            If (Brojdana18.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(Brojdana18.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(59).Value = Global.System.DBNull.Value
            End If
            If (Brojdana19.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(Brojdana19.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(60).Value = Global.System.DBNull.Value
            End If
            If (Brojdana20.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(Brojdana20.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(61).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(62).Value = CType(Original_ID,Integer)
            If (Original_ProjektID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(Original_ProjektID.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(64).Value = Global.System.DBNull.Value
            End If
            If (Original_Djelatnik1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(Original_Djelatnik1.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(66).Value = Global.System.DBNull.Value
            End If
            If (Original_Djelatnik2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(Original_Djelatnik2.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(68).Value = Global.System.DBNull.Value
            End If
            If (Original_Djelatnik3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(Original_Djelatnik3.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(70).Value = Global.System.DBNull.Value
            End If
            If (Original_Djelatnik4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(Original_Djelatnik4.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(72).Value = Global.System.DBNull.Value
            End If
            If (Original_Djelatnik5.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(Original_Djelatnik5.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(74).Value = Global.System.DBNull.Value
            End If
            If (Original_Djelatnik6.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(76).Value = CType(Original_Djelatnik6.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(76).Value = Global.System.DBNull.Value
            End If
            If (Original_Djelatnik7.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(Original_Djelatnik7.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(78).Value = Global.System.DBNull.Value
            End If
            If (Original_Djelatnik8.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(Original_Djelatnik8.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(80).Value = Global.System.DBNull.Value
            End If
            If (Original_Djelatnik9.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(Original_Djelatnik9.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(82).Value = Global.System.DBNull.Value
            End If
            If (Original_Djelatnik10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(84).Value = CType(Original_Djelatnik10.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(84).Value = Global.System.DBNull.Value
            End If
            If (Original_Djelatnik11.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(Original_Djelatnik11.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(86).Value = Global.System.DBNull.Value
            End If
            If (Original_Djelatnik12.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(88).Value = CType(Original_Djelatnik12.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(88).Value = Global.System.DBNull.Value
            End If
            If (Original_Djelatnik13.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(Original_Djelatnik13.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(90).Value = Global.System.DBNull.Value
            End If
            If (Original_Djelatnik14.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(Original_Djelatnik14.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(92).Value = Global.System.DBNull.Value
            End If
            If (Original_Djelatnik15.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(94).Value = CType(Original_Djelatnik15.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(94).Value = Global.System.DBNull.Value
            End If
            If (Original_Djelatnik16.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(96).Value = CType(Original_Djelatnik16.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(96).Value = Global.System.DBNull.Value
            End If
            If (Original_Djelatnik17.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(98).Value = CType(Original_Djelatnik17.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(98).Value = Global.System.DBNull.Value
            End If
            If (Original_Djelatnik18.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(100).Value = CType(Original_Djelatnik18.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(100).Value = Global.System.DBNull.Value
            End If
            If (Original_Djelatnik19.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(102).Value = CType(Original_Djelatnik19.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(102).Value = Global.System.DBNull.Value
            End If
            If (Original_Djelatnik20.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(104).Value = CType(Original_Djelatnik20.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(104).Value = Global.System.DBNull.Value
            End If
            If (Original_Iznos1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(106).Value = CType(Original_Iznos1.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(106).Value = Global.System.DBNull.Value
            End If
            If (Original_Iznos2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(108).Value = CType(Original_Iznos2.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(108).Value = Global.System.DBNull.Value
            End If
            If (Original_Iznos3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(110).Value = CType(Original_Iznos3.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(110).Value = Global.System.DBNull.Value
            End If
            If (Original_Iznos4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(112).Value = CType(Original_Iznos4.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(112).Value = Global.System.DBNull.Value
            End If
            If (Original_Iznos5.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(114).Value = CType(Original_Iznos5.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(114).Value = Global.System.DBNull.Value
            End If
            If (Original_Iznos6.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(116).Value = CType(Original_Iznos6.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(116).Value = Global.System.DBNull.Value
            End If
            If (Original_Iznos7.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(118).Value = CType(Original_Iznos7.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(118).Value = Global.System.DBNull.Value
            End If
            If (Original_Iznos8.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(119).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(120).Value = CType(Original_Iznos8.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(119).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(120).Value = Global.System.DBNull.Value
            End If
            If (Original_Iznos9.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(121).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(122).Value = CType(Original_Iznos9.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(121).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(122).Value = Global.System.DBNull.Value
            End If
            If (Original_Iznos10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(123).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(124).Value = CType(Original_Iznos10.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(123).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(124).Value = Global.System.DBNull.Value
            End If
            If (Original_Iznos11.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(126).Value = CType(Original_Iznos11.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(126).Value = Global.System.DBNull.Value
            End If
            If (Original_Iznos12.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(127).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(128).Value = CType(Original_Iznos12.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(127).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(128).Value = Global.System.DBNull.Value
            End If
            If (Original_Iznos13.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(129).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(130).Value = CType(Original_Iznos13.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(129).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(130).Value = Global.System.DBNull.Value
            End If
            If (Original_Iznos14.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(131).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(132).Value = CType(Original_Iznos14.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(131).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(132).Value = Global.System.DBNull.Value
            End If
            If (Original_Iznos15.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(133).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(134).Value = CType(Original_Iznos15.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(133).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(134).Value = Global.System.DBNull.Value
            End If
            If (Original_Iznos16.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(135).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(136).Value = CType(Original_Iznos16.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(135).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(136).Value = Global.System.DBNull.Value
            End If
            If (Original_Iznos17.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(137).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(138).Value = CType(Original_Iznos17.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(137).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(138).Value = Global.System.DBNull.Value
            End If
            If (Original_Iznos18.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(139).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(140).Value = CType(Original_Iznos18.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(139).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(140).Value = Global.System.DBNull.Value
            End If
            If (Original_Iznos19.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(141).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(142).Value = CType(Original_Iznos19.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(141).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(142).Value = Global.System.DBNull.Value
            End If
            If (Original_Iznos20.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(143).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(144).Value = CType(Original_Iznos20.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(143).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(144).Value = Global.System.DBNull.Value
            End If
            If (Original_Ukupno.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(145).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(146).Value = CType(Original_Ukupno.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(145).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(146).Value = Global.System.DBNull.Value
            End If
            If (Original_Brojdana1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(147).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(148).Value = CType(Original_Brojdana1.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(147).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(148).Value = Global.System.DBNull.Value
            End If
            If (Original_Brojdana2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(149).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(150).Value = CType(Original_Brojdana2.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(149).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(150).Value = Global.System.DBNull.Value
            End If
            If (Original_Brojdana3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(151).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(152).Value = CType(Original_Brojdana3.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(151).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(152).Value = Global.System.DBNull.Value
            End If
            If (Original_Brojdana4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(153).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(154).Value = CType(Original_Brojdana4.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(153).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(154).Value = Global.System.DBNull.Value
            End If
            If (Original_Brojdana5.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(155).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(156).Value = CType(Original_Brojdana5.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(155).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(156).Value = Global.System.DBNull.Value
            End If
            If (Original_Brojdana6.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(157).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(158).Value = CType(Original_Brojdana6.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(157).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(158).Value = Global.System.DBNull.Value
            End If
            If (Original_Brojdana7.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(159).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(160).Value = CType(Original_Brojdana7.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(159).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(160).Value = Global.System.DBNull.Value
            End If
            If (Original_Brojdana8.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(161).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(162).Value = CType(Original_Brojdana8.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(161).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(162).Value = Global.System.DBNull.Value
            End If
            If (Original_Brojdana9.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(163).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(164).Value = CType(Original_Brojdana9.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(163).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(164).Value = Global.System.DBNull.Value
            End If
            If (Original_Brojdan10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(165).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(166).Value = CType(Original_Brojdan10.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(165).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(166).Value = Global.System.DBNull.Value
            End If
            If (Original_Brojdana11.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(167).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(168).Value = CType(Original_Brojdana11.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(167).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(168).Value = Global.System.DBNull.Value
            End If
            If (Original_Brojdana12.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(169).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(170).Value = CType(Original_Brojdana12.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(169).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(170).Value = Global.System.DBNull.Value
            End If
            If (Original_Brojdana13.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(171).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(172).Value = CType(Original_Brojdana13.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(171).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(172).Value = Global.System.DBNull.Value
            End If
            If (Original_Brojdana14.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(173).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(174).Value = CType(Original_Brojdana14.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(173).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(174).Value = Global.System.DBNull.Value
            End If
            If (Original_Brojdana15.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(175).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(176).Value = CType(Original_Brojdana15.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(175).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(176).Value = Global.System.DBNull.Value
            End If
            If (Original_Brojdana16.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(177).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(178).Value = CType(Original_Brojdana16.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(177).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(178).Value = Global.System.DBNull.Value
            End If
            If (Original_Brojdana17.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(179).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(180).Value = CType(Original_Brojdana17.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(179).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(180).Value = Global.System.DBNull.Value
            End If
            If (Original_Brojdana18.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(181).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(182).Value = CType(Original_Brojdana18.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(181).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(182).Value = Global.System.DBNull.Value
            End If
            If (Original_Brojdana19.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(183).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(184).Value = CType(Original_Brojdana19.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(183).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(184).Value = Global.System.DBNull.Value
            End If
            If (Original_Brojdana20.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(185).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(186).Value = CType(Original_Brojdana20.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(185).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(186).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
        
    End Class
    
End Namespace
