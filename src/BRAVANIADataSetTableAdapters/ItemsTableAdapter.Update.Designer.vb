Namespace BRAVANIADataSetTableAdapters
    
    Partial Public Class ItemsTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overridable Function Update( _
                    ByVal Type As Global.System.Nullable(Of Integer),  _
                    ByVal IconID As Global.System.Nullable(Of Short),  _
                    ByVal Parent As Global.System.Nullable(Of Integer),  _
                    ByVal UserID As Global.System.Nullable(Of Integer),  _
                    ByVal Name As String,  _
                    ByVal StartTime As Global.System.Nullable(Of Date),  _
                    ByVal EndTime As Global.System.Nullable(Of Date),  _
                    ByVal Latitude As Global.System.Nullable(Of Double),  _
                    ByVal Longitude As Global.System.Nullable(Of Double),  _
                    ByVal AvgSpeed As Global.System.Nullable(Of Double),  _
                    ByVal Distance As Global.System.Nullable(Of Double),  _
                    ByVal MaxSpeed As Global.System.Nullable(Of Double),  _
                    ByVal Altitude As Global.System.Nullable(Of Double),  _
                    ByVal Notes As String,  _
                    ByVal AllowDelete As Boolean,  _
                    ByVal AllowMove As Boolean,  _
                    ByVal i_custom1 As Global.System.Nullable(Of Integer),  _
                    ByVal i_custom2 As Global.System.Nullable(Of Integer),  _
                    ByVal i_custom3 As Global.System.Nullable(Of Integer),  _
                    ByVal i_custom4 As Global.System.Nullable(Of Integer),  _
                    ByVal i_custom5 As Global.System.Nullable(Of Integer),  _
                    ByVal i_custom6 As Global.System.Nullable(Of Integer),  _
                    ByVal i_custom7 As Global.System.Nullable(Of Integer),  _
                    ByVal i_custom8 As Global.System.Nullable(Of Integer),  _
                    ByVal i_custom9 As Global.System.Nullable(Of Integer),  _
                    ByVal i_custom10 As Global.System.Nullable(Of Integer),  _
                    ByVal i_custom11 As Global.System.Nullable(Of Integer),  _
                    ByVal i_custom12 As Global.System.Nullable(Of Integer),  _
                    ByVal i_custom13 As Global.System.Nullable(Of Integer),  _
                    ByVal i_custom14 As Global.System.Nullable(Of Integer),  _
                    ByVal i_custom15 As Global.System.Nullable(Of Integer),  _
                    ByVal i_custom16 As Global.System.Nullable(Of Integer),  _
                    ByVal i_custom17 As Global.System.Nullable(Of Integer),  _
                    ByVal i_custom18 As Global.System.Nullable(Of Integer),  _
                    ByVal i_custom19 As Global.System.Nullable(Of Integer),  _
                    ByVal i_custom20 As Global.System.Nullable(Of Integer),  _
                    ByVal i_custom21 As Global.System.Nullable(Of Integer),  _
                    ByVal i_custom22 As Global.System.Nullable(Of Integer),  _
                    ByVal t_custom1 As String,  _
                    ByVal t_custom2 As String,  _
                    ByVal t_custom3 As String,  _
                    ByVal t_custom4 As String,  _
                    ByVal t_custom5 As String,  _
                    ByVal t_custom6 As String,  _
                    ByVal t_custom7 As String,  _
                    ByVal t_custom8 As String,  _
                    ByVal t_custom9 As String,  _
                    ByVal t_custom10 As String,  _
                    ByVal t_custom11 As String,  _
                    ByVal d_custom1 As Global.System.Nullable(Of Double),  _
                    ByVal d_custom2 As Global.System.Nullable(Of Double),  _
                    ByVal d_custom3 As Global.System.Nullable(Of Double),  _
                    ByVal d_custom4 As Global.System.Nullable(Of Double),  _
                    ByVal d_custom5 As Global.System.Nullable(Of Double),  _
                    ByVal d_custom6 As Global.System.Nullable(Of Double),  _
                    ByVal d_custom7 As Global.System.Nullable(Of Double),  _
                    ByVal d_custom8 As Global.System.Nullable(Of Double),  _
                    ByVal d_custom9 As Global.System.Nullable(Of Double),  _
                    ByVal d_custom10 As Global.System.Nullable(Of Double),  _
                    ByVal d_custom11 As Global.System.Nullable(Of Double),  _
                    ByVal d_custom12 As Global.System.Nullable(Of Double),  _
                    ByVal d_custom13 As Global.System.Nullable(Of Double),  _
                    ByVal d_custom14 As Global.System.Nullable(Of Double),  _
                    ByVal b_custom1 As Boolean,  _
                    ByVal b_custom2 As Boolean,  _
                    ByVal b_custom3 As Boolean,  _
                    ByVal b_custom4 As Boolean,  _
                    ByVal b_custom5 As Boolean,  _
                    ByVal memo As String,  _
                    ByVal d_custom15 As Global.System.Nullable(Of Double),  _
                    ByVal d_custom16 As Global.System.Nullable(Of Double),  _
                    ByVal d_custom17 As Global.System.Nullable(Of Double),  _
                    ByVal t_custom12 As String,  _
                    ByVal i_custom23 As Global.System.Nullable(Of Integer),  _
                    ByVal i_custom24 As Global.System.Nullable(Of Integer),  _
                    ByVal i_custom25 As Global.System.Nullable(Of Integer),  _
                    ByVal i_custom26 As Global.System.Nullable(Of Integer),  _
                    ByVal d_custom18 As Global.System.Nullable(Of Double),  _
                    ByVal d_custom19 As Global.System.Nullable(Of Double),  _
                    ByVal d_custom20 As Global.System.Nullable(Of Double),  _
                    ByVal d_custom21 As Global.System.Nullable(Of Double),  _
                    ByVal d_custom22 As Global.System.Nullable(Of Double),  _
                    ByVal i_custom27 As Global.System.Nullable(Of Integer),  _
                    ByVal i_custom28 As Global.System.Nullable(Of Integer),  _
                    ByVal i_custom29 As Global.System.Nullable(Of Integer),  _
                    ByVal i_custom30 As Global.System.Nullable(Of Integer),  _
                    ByVal i_custom31 As Global.System.Nullable(Of Integer),  _
                    ByVal t_custom13 As String,  _
                    ByVal t_custom14 As String,  _
                    ByVal t_custom15 As String,  _
                    ByVal d_custom23 As Global.System.Nullable(Of Double),  _
                    ByVal d_custom24 As Global.System.Nullable(Of Double),  _
                    ByVal d_custom25 As Global.System.Nullable(Of Double),  _
                    ByVal i_custom32 As Global.System.Nullable(Of Integer),  _
                    ByVal i_custom33 As Global.System.Nullable(Of Integer),  _
                    ByVal i_custom34 As Global.System.Nullable(Of Integer),  _
                    ByVal i_custom35 As Global.System.Nullable(Of Integer),  _
                    ByVal i_custom36 As Global.System.Nullable(Of Integer),  _
                    ByVal T_CUSTOM16 As String,  _
                    ByVal Original_ItemID As Integer,  _
                    ByVal Original_Type As Global.System.Nullable(Of Integer),  _
                    ByVal Original_IconID As Global.System.Nullable(Of Short),  _
                    ByVal Original_Parent As Global.System.Nullable(Of Integer),  _
                    ByVal Original_UserID As Global.System.Nullable(Of Integer),  _
                    ByVal Original_Name As String,  _
                    ByVal Original_StartTime As Global.System.Nullable(Of Date),  _
                    ByVal Original_EndTime As Global.System.Nullable(Of Date),  _
                    ByVal Original_Latitude As Global.System.Nullable(Of Double),  _
                    ByVal Original_Longitude As Global.System.Nullable(Of Double),  _
                    ByVal Original_AvgSpeed As Global.System.Nullable(Of Double),  _
                    ByVal Original_Distance As Global.System.Nullable(Of Double),  _
                    ByVal Original_MaxSpeed As Global.System.Nullable(Of Double),  _
                    ByVal Original_Altitude As Global.System.Nullable(Of Double),  _
                    ByVal Original_Notes As String,  _
                    ByVal Original_AllowDelete As Boolean,  _
                    ByVal Original_AllowMove As Boolean,  _
                    ByVal Original_i_custom1 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_i_custom2 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_i_custom3 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_i_custom4 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_i_custom5 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_i_custom6 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_i_custom7 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_i_custom8 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_i_custom9 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_i_custom10 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_i_custom11 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_i_custom12 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_i_custom13 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_i_custom14 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_i_custom15 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_i_custom16 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_i_custom17 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_i_custom18 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_i_custom19 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_i_custom20 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_i_custom21 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_i_custom22 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_t_custom1 As String,  _
                    ByVal Original_t_custom2 As String,  _
                    ByVal Original_t_custom3 As String,  _
                    ByVal Original_t_custom4 As String,  _
                    ByVal Original_t_custom5 As String,  _
                    ByVal Original_t_custom6 As String,  _
                    ByVal Original_t_custom7 As String,  _
                    ByVal Original_t_custom8 As String,  _
                    ByVal Original_t_custom9 As String,  _
                    ByVal Original_t_custom10 As String,  _
                    ByVal Original_t_custom11 As String,  _
                    ByVal Original_d_custom1 As Global.System.Nullable(Of Double),  _
                    ByVal Original_d_custom2 As Global.System.Nullable(Of Double),  _
                    ByVal Original_d_custom3 As Global.System.Nullable(Of Double),  _
                    ByVal Original_d_custom4 As Global.System.Nullable(Of Double),  _
                    ByVal Original_d_custom5 As Global.System.Nullable(Of Double),  _
                    ByVal Original_d_custom6 As Global.System.Nullable(Of Double),  _
                    ByVal Original_d_custom7 As Global.System.Nullable(Of Double),  _
                    ByVal Original_d_custom8 As Global.System.Nullable(Of Double),  _
                    ByVal Original_d_custom9 As Global.System.Nullable(Of Double),  _
                    ByVal Original_d_custom10 As Global.System.Nullable(Of Double),  _
                    ByVal Original_d_custom11 As Global.System.Nullable(Of Double),  _
                    ByVal Original_d_custom12 As Global.System.Nullable(Of Double),  _
                    ByVal Original_d_custom13 As Global.System.Nullable(Of Double),  _
                    ByVal Original_d_custom14 As Global.System.Nullable(Of Double),  _
                    ByVal Original_b_custom1 As Boolean,  _
                    ByVal Original_b_custom2 As Boolean,  _
                    ByVal Original_b_custom3 As Boolean,  _
                    ByVal Original_b_custom4 As Boolean,  _
                    ByVal Original_b_custom5 As Boolean,  _
                    ByVal Original_d_custom15 As Global.System.Nullable(Of Double),  _
                    ByVal Original_d_custom16 As Global.System.Nullable(Of Double),  _
                    ByVal Original_d_custom17 As Global.System.Nullable(Of Double),  _
                    ByVal Original_t_custom12 As String,  _
                    ByVal Original_i_custom23 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_i_custom24 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_i_custom25 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_i_custom26 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_d_custom18 As Global.System.Nullable(Of Double),  _
                    ByVal Original_d_custom19 As Global.System.Nullable(Of Double),  _
                    ByVal Original_d_custom20 As Global.System.Nullable(Of Double),  _
                    ByVal Original_d_custom21 As Global.System.Nullable(Of Double),  _
                    ByVal Original_d_custom22 As Global.System.Nullable(Of Double),  _
                    ByVal Original_i_custom27 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_i_custom28 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_i_custom29 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_i_custom30 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_i_custom31 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_t_custom13 As String,  _
                    ByVal Original_t_custom14 As String,  _
                    ByVal Original_t_custom15 As String,  _
                    ByVal Original_d_custom23 As Global.System.Nullable(Of Double),  _
                    ByVal Original_d_custom24 As Global.System.Nullable(Of Double),  _
                    ByVal Original_d_custom25 As Global.System.Nullable(Of Double),  _
                    ByVal Original_i_custom32 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_i_custom33 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_i_custom34 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_i_custom35 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_i_custom36 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_T_CUSTOM16 As String) As Integer
            If (Type.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Type.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (IconID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(IconID.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (Parent.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Parent.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (UserID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(UserID.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (Name Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Name,String)
            End If
            If (StartTime.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(StartTime.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (EndTime.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(EndTime.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (Latitude.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Latitude.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (Longitude.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Longitude.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (AvgSpeed.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(AvgSpeed.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (Distance.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Distance.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (MaxSpeed.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(MaxSpeed.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (Altitude.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Altitude.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (Notes Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Notes,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(AllowDelete,Boolean)
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(AllowMove,Boolean)
            If (i_custom1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(i_custom1.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (i_custom2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(i_custom2.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (i_custom3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(i_custom3.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (i_custom4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(i_custom4.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (i_custom5.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(i_custom5.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (i_custom6.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(i_custom6.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (i_custom7.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(i_custom7.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (i_custom8.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(i_custom8.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (i_custom9.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(i_custom9.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (i_custom10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(i_custom10.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (i_custom11.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(i_custom11.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (i_custom12.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(i_custom12.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (i_custom13.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(i_custom13.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (i_custom14.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(i_custom14.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (i_custom15.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(i_custom15.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (i_custom16.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(i_custom16.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (i_custom17.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(i_custom17.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (i_custom18.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(i_custom18.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (i_custom19.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(i_custom19.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (i_custom20.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(i_custom20.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (i_custom21.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(i_custom21.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (i_custom22.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(i_custom22.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (t_custom1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(38).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(t_custom1,String)
            End If
            If (t_custom2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(39).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(t_custom2,String)
            End If
            If (t_custom3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(40).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(t_custom3,String)
            End If
            If (t_custom4 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(41).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(t_custom4,String)
            End If
            If (t_custom5 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(42).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(t_custom5,String)
            End If
            If (t_custom6 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(43).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(t_custom6,String)
            End If
            If (t_custom7 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(44).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(t_custom7,String)
            End If
            If (t_custom8 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(45).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(t_custom8,String)
            End If
            If (t_custom9 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(46).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(t_custom9,String)
            End If
            If (t_custom10 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(47).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(t_custom10,String)
            End If
            If (t_custom11 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(48).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(t_custom11,String)
            End If
            If (d_custom1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(d_custom1.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (d_custom2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(d_custom2.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (d_custom3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(d_custom3.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (d_custom4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(d_custom4.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (d_custom5.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(d_custom5.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(53).Value = Global.System.DBNull.Value
            End If
            If (d_custom6.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(d_custom6.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (d_custom7.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(d_custom7.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            If (d_custom8.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(d_custom8.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (d_custom9.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(d_custom9.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(57).Value = Global.System.DBNull.Value
            End If
            If (d_custom10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(d_custom10.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(58).Value = Global.System.DBNull.Value
            End If
            If (d_custom11.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(d_custom11.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(59).Value = Global.System.DBNull.Value
            End If
            If (d_custom12.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(d_custom12.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(60).Value = Global.System.DBNull.Value
            End If
            If (d_custom13.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(d_custom13.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(61).Value = Global.System.DBNull.Value
            End If
            If (d_custom14.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(d_custom14.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(62).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(63).Value = CType(b_custom1,Boolean)
            Me.Adapter.UpdateCommand.Parameters(64).Value = CType(b_custom2,Boolean)
            Me.Adapter.UpdateCommand.Parameters(65).Value = CType(b_custom3,Boolean)
            Me.Adapter.UpdateCommand.Parameters(66).Value = CType(b_custom4,Boolean)
            Me.Adapter.UpdateCommand.Parameters(67).Value = CType(b_custom5,Boolean)
            If (memo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(68).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(memo,String)
            End If
            If (d_custom15.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(d_custom15.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(69).Value = Global.System.DBNull.Value
            End If
            If (d_custom16.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(d_custom16.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(70).Value = Global.System.DBNull.Value
            End If
            If (d_custom17.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(d_custom17.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(71).Value = Global.System.DBNull.Value
            End If
            If (t_custom12 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(72).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(t_custom12,String)
            End If
            If (i_custom23.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(i_custom23.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(73).Value = Global.System.DBNull.Value
            End If
            If (i_custom24.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(i_custom24.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(74).Value = Global.System.DBNull.Value
            End If
            If (i_custom25.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(i_custom25.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(75).Value = Global.System.DBNull.Value
            End If
            If (i_custom26.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(76).Value = CType(i_custom26.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(76).Value = Global.System.DBNull.Value
            End If
            If (d_custom18.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(d_custom18.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(77).Value = Global.System.DBNull.Value
            End If
            If (d_custom19.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(d_custom19.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(78).Value = Global.System.DBNull.Value
            End If
            If (d_custom20.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(d_custom20.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(79).Value = Global.System.DBNull.Value
            End If
            If (d_custom21.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(d_custom21.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(80).Value = Global.System.DBNull.Value
            End If
            If (d_custom22.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(d_custom22.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(81).Value = Global.System.DBNull.Value
            End If
            If (i_custom27.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(i_custom27.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(82).Value = Global.System.DBNull.Value
            End If
            If (i_custom28.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(i_custom28.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(83).Value = Global.System.DBNull.Value
            End If
            If (i_custom29.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(84).Value = CType(i_custom29.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(84).Value = Global.System.DBNull.Value
            End If
            If (i_custom30.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(i_custom30.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(85).Value = Global.System.DBNull.Value
            End If
            If (i_custom31.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(i_custom31.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(86).Value = Global.System.DBNull.Value
            End If
            If (t_custom13 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(87).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(t_custom13,String)
            End If
            If (t_custom14 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(88).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(88).Value = CType(t_custom14,String)
            End If
            If (t_custom15 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(89).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(t_custom15,String)
            End If
            If (d_custom23.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(d_custom23.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(90).Value = Global.System.DBNull.Value
            End If
            If (d_custom24.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(d_custom24.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(91).Value = Global.System.DBNull.Value
            End If
            If (d_custom25.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(d_custom25.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(92).Value = Global.System.DBNull.Value
            End If
            If (i_custom32.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(i_custom32.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(93).Value = Global.System.DBNull.Value
            End If
            If (i_custom33.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(94).Value = CType(i_custom33.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(94).Value = Global.System.DBNull.Value
            End If
            If (i_custom34.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(i_custom34.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(95).Value = Global.System.DBNull.Value
            End If
            If (i_custom35.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(96).Value = CType(i_custom35.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(96).Value = Global.System.DBNull.Value
            End If
            If (i_custom36.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(i_custom36.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(97).Value = Global.System.DBNull.Value
            End If
            If (T_CUSTOM16 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(98).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(98).Value = CType(T_CUSTOM16,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(99).Value = CType(Original_ItemID,Integer)
            If (Original_Type.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(100).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(Original_Type.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(100).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(101).Value = Global.System.DBNull.Value
            End If
            If (Original_IconID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(102).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(Original_IconID.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(102).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(103).Value = Global.System.DBNull.Value
            End If
            If (Original_Parent.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(104).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(Original_Parent.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(104).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(105).Value = Global.System.DBNull.Value
            End If
            If (Original_UserID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(106).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(Original_UserID.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(106).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(107).Value = Global.System.DBNull.Value
            End If
            If (Original_Name Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(108).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(109).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(108).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(Original_Name,String)
            End If
            If (Original_StartTime.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(110).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(Original_StartTime.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(110).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(111).Value = Global.System.DBNull.Value
            End If
            If (Original_EndTime.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(112).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(Original_EndTime.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(112).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(113).Value = Global.System.DBNull.Value
            End If
            If (Original_Latitude.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(114).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(Original_Latitude.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(114).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(115).Value = Global.System.DBNull.Value
            End If
            If (Original_Longitude.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(116).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(Original_Longitude.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(116).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(117).Value = Global.System.DBNull.Value
            End If
            If (Original_AvgSpeed.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(118).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(119).Value = CType(Original_AvgSpeed.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(118).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(119).Value = Global.System.DBNull.Value
            End If
            If (Original_Distance.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(120).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(121).Value = CType(Original_Distance.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(120).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(121).Value = Global.System.DBNull.Value
            End If
            If (Original_MaxSpeed.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(122).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(123).Value = CType(Original_MaxSpeed.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(122).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(123).Value = Global.System.DBNull.Value
            End If
            If (Original_Altitude.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(124).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(Original_Altitude.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(124).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(125).Value = Global.System.DBNull.Value
            End If
            If (Original_Notes Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(126).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(127).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(126).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(127).Value = CType(Original_Notes,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(128).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(129).Value = CType(Original_AllowDelete,Boolean)
            Me.Adapter.UpdateCommand.Parameters(130).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(131).Value = CType(Original_AllowMove,Boolean)
            If (Original_i_custom1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(132).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(133).Value = CType(Original_i_custom1.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(132).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(133).Value = Global.System.DBNull.Value
            End If
            If (Original_i_custom2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(134).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(135).Value = CType(Original_i_custom2.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(134).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(135).Value = Global.System.DBNull.Value
            End If
            If (Original_i_custom3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(136).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(137).Value = CType(Original_i_custom3.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(136).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(137).Value = Global.System.DBNull.Value
            End If
            If (Original_i_custom4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(138).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(139).Value = CType(Original_i_custom4.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(138).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(139).Value = Global.System.DBNull.Value
            End If
            If (Original_i_custom5.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(140).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(141).Value = CType(Original_i_custom5.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(140).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(141).Value = Global.System.DBNull.Value
            End If
            If (Original_i_custom6.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(142).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(143).Value = CType(Original_i_custom6.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(142).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(143).Value = Global.System.DBNull.Value
            End If
            If (Original_i_custom7.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(144).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(145).Value = CType(Original_i_custom7.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(144).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(145).Value = Global.System.DBNull.Value
            End If
            If (Original_i_custom8.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(146).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(147).Value = CType(Original_i_custom8.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(146).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(147).Value = Global.System.DBNull.Value
            End If
            If (Original_i_custom9.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(148).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(149).Value = CType(Original_i_custom9.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(148).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(149).Value = Global.System.DBNull.Value
            End If
            If (Original_i_custom10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(150).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(151).Value = CType(Original_i_custom10.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(150).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(151).Value = Global.System.DBNull.Value
            End If
            If (Original_i_custom11.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(152).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(153).Value = CType(Original_i_custom11.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(152).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(153).Value = Global.System.DBNull.Value
            End If
            If (Original_i_custom12.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(154).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(155).Value = CType(Original_i_custom12.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(154).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(155).Value = Global.System.DBNull.Value
            End If
            If (Original_i_custom13.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(156).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(157).Value = CType(Original_i_custom13.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(156).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(157).Value = Global.System.DBNull.Value
            End If
            If (Original_i_custom14.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(158).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(159).Value = CType(Original_i_custom14.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(158).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(159).Value = Global.System.DBNull.Value
            End If
            If (Original_i_custom15.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(160).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(161).Value = CType(Original_i_custom15.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(160).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(161).Value = Global.System.DBNull.Value
            End If
            If (Original_i_custom16.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(162).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(163).Value = CType(Original_i_custom16.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(162).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(163).Value = Global.System.DBNull.Value
            End If
            If (Original_i_custom17.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(164).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(165).Value = CType(Original_i_custom17.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(164).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(165).Value = Global.System.DBNull.Value
            End If
            If (Original_i_custom18.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(166).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(167).Value = CType(Original_i_custom18.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(166).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(167).Value = Global.System.DBNull.Value
            End If
            If (Original_i_custom19.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(168).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(169).Value = CType(Original_i_custom19.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(168).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(169).Value = Global.System.DBNull.Value
            End If
            If (Original_i_custom20.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(170).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(171).Value = CType(Original_i_custom20.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(170).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(171).Value = Global.System.DBNull.Value
            End If
            If (Original_i_custom21.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(172).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(173).Value = CType(Original_i_custom21.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(172).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(173).Value = Global.System.DBNull.Value
            End If
            If (Original_i_custom22.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(174).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(175).Value = CType(Original_i_custom22.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(174).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(175).Value = Global.System.DBNull.Value
            End If
            If (Original_t_custom1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(176).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(177).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(176).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(177).Value = CType(Original_t_custom1,String)
            End If
            If (Original_t_custom2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(178).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(179).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(178).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(179).Value = CType(Original_t_custom2,String)
            End If
            If (Original_t_custom3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(180).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(181).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(180).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(181).Value = CType(Original_t_custom3,String)
            End If
            If (Original_t_custom4 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(182).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(183).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(182).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(183).Value = CType(Original_t_custom4,String)
            End If
            If (Original_t_custom5 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(184).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(185).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(184).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(185).Value = CType(Original_t_custom5,String)
            End If
            If (Original_t_custom6 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(186).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(187).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(186).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(187).Value = CType(Original_t_custom6,String)
            End If
            If (Original_t_custom7 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(188).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(189).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(188).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(189).Value = CType(Original_t_custom7,String)
            End If
            If (Original_t_custom8 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(190).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(191).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(190).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(191).Value = CType(Original_t_custom8,String)
            End If
            If (Original_t_custom9 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(192).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(193).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(192).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(193).Value = CType(Original_t_custom9,String)
            End If
            If (Original_t_custom10 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(194).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(195).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(194).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(195).Value = CType(Original_t_custom10,String)
            End If
            If (Original_t_custom11 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(196).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(197).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(196).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(197).Value = CType(Original_t_custom11,String)
            End If
            If (Original_d_custom1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(198).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(199).Value = CType(Original_d_custom1.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(198).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(199).Value = Global.System.DBNull.Value
            End If
            If (Original_d_custom2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(200).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(201).Value = CType(Original_d_custom2.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(200).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(201).Value = Global.System.DBNull.Value
            End If
            If (Original_d_custom3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(202).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(203).Value = CType(Original_d_custom3.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(202).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(203).Value = Global.System.DBNull.Value
            End If
            If (Original_d_custom4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(204).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(205).Value = CType(Original_d_custom4.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(204).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(205).Value = Global.System.DBNull.Value
            End If
            If (Original_d_custom5.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(206).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(207).Value = CType(Original_d_custom5.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(206).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(207).Value = Global.System.DBNull.Value
            End If
            If (Original_d_custom6.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(208).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(209).Value = CType(Original_d_custom6.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(208).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(209).Value = Global.System.DBNull.Value
            End If
            If (Original_d_custom7.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(210).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(211).Value = CType(Original_d_custom7.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(210).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(211).Value = Global.System.DBNull.Value
            End If
            If (Original_d_custom8.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(212).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(213).Value = CType(Original_d_custom8.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(212).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(213).Value = Global.System.DBNull.Value
            End If
            If (Original_d_custom9.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(214).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(215).Value = CType(Original_d_custom9.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(214).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(215).Value = Global.System.DBNull.Value
            End If
            If (Original_d_custom10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(216).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(217).Value = CType(Original_d_custom10.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(216).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(217).Value = Global.System.DBNull.Value
            End If
            If (Original_d_custom11.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(218).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(219).Value = CType(Original_d_custom11.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(218).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(219).Value = Global.System.DBNull.Value
            End If
            If (Original_d_custom12.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(220).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(221).Value = CType(Original_d_custom12.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(220).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(221).Value = Global.System.DBNull.Value
            End If
            If (Original_d_custom13.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(222).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(223).Value = CType(Original_d_custom13.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(222).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(223).Value = Global.System.DBNull.Value
            End If
            If (Original_d_custom14.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(224).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(225).Value = CType(Original_d_custom14.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(224).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(225).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(226).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(227).Value = CType(Original_b_custom1,Boolean)
            Me.Adapter.UpdateCommand.Parameters(228).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(229).Value = CType(Original_b_custom2,Boolean)
            Me.Adapter.UpdateCommand.Parameters(230).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(231).Value = CType(Original_b_custom3,Boolean)
            Me.Adapter.UpdateCommand.Parameters(232).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(233).Value = CType(Original_b_custom4,Boolean)
            Me.Adapter.UpdateCommand.Parameters(234).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(235).Value = CType(Original_b_custom5,Boolean)
            If (Original_d_custom15.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(236).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(237).Value = CType(Original_d_custom15.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(236).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(237).Value = Global.System.DBNull.Value
            End If
            If (Original_d_custom16.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(238).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(239).Value = CType(Original_d_custom16.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(238).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(239).Value = Global.System.DBNull.Value
            End If
            If (Original_d_custom17.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(240).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(241).Value = CType(Original_d_custom17.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(240).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(241).Value = Global.System.DBNull.Value
            End If
            If (Original_t_custom12 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(242).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(243).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(242).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(243).Value = CType(Original_t_custom12,String)
            End If
            If (Original_i_custom23.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(244).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(245).Value = CType(Original_i_custom23.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(244).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(245).Value = Global.System.DBNull.Value
            End If
            If (Original_i_custom24.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(246).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(247).Value = CType(Original_i_custom24.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(246).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(247).Value = Global.System.DBNull.Value
            End If
            If (Original_i_custom25.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(248).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(249).Value = CType(Original_i_custom25.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(248).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(249).Value = Global.System.DBNull.Value
            End If
            If (Original_i_custom26.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(250).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(251).Value = CType(Original_i_custom26.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(250).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(251).Value = Global.System.DBNull.Value
            End If
            If (Original_d_custom18.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(252).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(253).Value = CType(Original_d_custom18.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(252).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(253).Value = Global.System.DBNull.Value
            End If
            If (Original_d_custom19.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(254).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(255).Value = CType(Original_d_custom19.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(254).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(255).Value = Global.System.DBNull.Value
            End If
            If (Original_d_custom20.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(256).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(257).Value = CType(Original_d_custom20.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(256).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(257).Value = Global.System.DBNull.Value
            End If
            If (Original_d_custom21.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(258).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(259).Value = CType(Original_d_custom21.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(258).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(259).Value = Global.System.DBNull.Value
            End If
            If (Original_d_custom22.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(260).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(261).Value = CType(Original_d_custom22.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(260).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(261).Value = Global.System.DBNull.Value
            End If
            If (Original_i_custom27.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(262).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(263).Value = CType(Original_i_custom27.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(262).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(263).Value = Global.System.DBNull.Value
            End If
            If (Original_i_custom28.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(264).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(265).Value = CType(Original_i_custom28.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(264).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(265).Value = Global.System.DBNull.Value
            End If
            If (Original_i_custom29.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(266).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(267).Value = CType(Original_i_custom29.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(266).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(267).Value = Global.System.DBNull.Value
            End If
            If (Original_i_custom30.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(268).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(269).Value = CType(Original_i_custom30.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(268).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(269).Value = Global.System.DBNull.Value
            End If
            If (Original_i_custom31.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(270).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(271).Value = CType(Original_i_custom31.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(270).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(271).Value = Global.System.DBNull.Value
            End If
            If (Original_t_custom13 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(272).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(273).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(272).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(273).Value = CType(Original_t_custom13,String)
            End If
            If (Original_t_custom14 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(274).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(275).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(274).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(275).Value = CType(Original_t_custom14,String)
            End If
            If (Original_t_custom15 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(276).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(277).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(276).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(277).Value = CType(Original_t_custom15,String)
            End If
            If (Original_d_custom23.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(278).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(279).Value = CType(Original_d_custom23.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(278).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(279).Value = Global.System.DBNull.Value
            End If
            If (Original_d_custom24.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(280).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(281).Value = CType(Original_d_custom24.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(280).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(281).Value = Global.System.DBNull.Value
            End If
            If (Original_d_custom25.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(282).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(283).Value = CType(Original_d_custom25.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(282).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(283).Value = Global.System.DBNull.Value
            End If
            If (Original_i_custom32.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(284).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(285).Value = CType(Original_i_custom32.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(284).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(285).Value = Global.System.DBNull.Value
            End If
            If (Original_i_custom33.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(286).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(287).Value = CType(Original_i_custom33.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(286).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(287).Value = Global.System.DBNull.Value
            End If
            If (Original_i_custom34.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(288).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(289).Value = CType(Original_i_custom34.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(288).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(289).Value = Global.System.DBNull.Value
            End If
            If (Original_i_custom35.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(290).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(291).Value = CType(Original_i_custom35.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(290).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(291).Value = Global.System.DBNull.Value
            End If
            If (Original_i_custom36.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(292).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(293).Value = CType(Original_i_custom36.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(292).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(293).Value = Global.System.DBNull.Value
            End If
            If (Original_T_CUSTOM16 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(294).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(295).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(294).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(295).Value = CType(Original_T_CUSTOM16,String)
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
