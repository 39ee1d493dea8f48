Partial Public Class BF2DS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PlayerInfoRow
        Inherits Global.System.Data.DataRow
        
        Public Property _incomplete_on_this_map_1() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlayerInfo._incomplete_on_this_map_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlayerInfo._incomplete_on_this_map_1Column) = value
            End Set
        End Property
        
        Public Property _incomplete_on_this_map_2() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlayerInfo._incomplete_on_this_map_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlayerInfo._incomplete_on_this_map_2Column) = value
            End Set
        End Property
        
        Public Property _incomplete_on_this_map_3() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlayerInfo._incomplete_on_this_map_3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlayerInfo._incomplete_on_this_map_3Column) = value
            End Set
        End Property
        
        Public Property _incomplete_on_this_map_4() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlayerInfo._incomplete_on_this_map_4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlayerInfo._incomplete_on_this_map_4Column) = value
            End Set
        End Property
        
        Public Property _incomplete_on_this_map_5() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlayerInfo._incomplete_on_this_map_5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlayerInfo._incomplete_on_this_map_5Column) = value
            End Set
        End Property
        
        Public Property _incomplete_on_this_map_6() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlayerInfo._incomplete_on_this_map_6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlayerInfo._incomplete_on_this_map_6Column) = value
            End Set
        End Property
        
        Public Property _incomplete_on_this_map_100() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlayerInfo._incomplete_on_this_map_100Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlayerInfo._incomplete_on_this_map_100Column) = value
            End Set
        End Property
        
        Public Property _incomplete_on_this_map_101() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlayerInfo._incomplete_on_this_map_101Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlayerInfo._incomplete_on_this_map_101Column) = value
            End Set
        End Property
        
        Public Property _incomplete_on_this_map_102() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlayerInfo._incomplete_on_this_map_102Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlayerInfo._incomplete_on_this_map_102Column) = value
            End Set
        End Property
        
        Public Property _incomplete_on_this_map_103() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlayerInfo._incomplete_on_this_map_103Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlayerInfo._incomplete_on_this_map_103Column) = value
            End Set
        End Property
        
        Public Property _incomplete_on_this_map_104() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlayerInfo._incomplete_on_this_map_104Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlayerInfo._incomplete_on_this_map_104Column) = value
            End Set
        End Property
        
        Public Property _incomplete_on_this_map_105() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlayerInfo._incomplete_on_this_map_105Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlayerInfo._incomplete_on_this_map_105Column) = value
            End Set
        End Property
        
        Public Property _Server_IP_or_name_0() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlayerInfo._Server_IP_or_name_0Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlayerInfo._Server_IP_or_name_0Column) = value
            End Set
        End Property
        
        Public Property _Server_IP_or_name_1() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlayerInfo._Server_IP_or_name_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlayerInfo._Server_IP_or_name_1Column) = value
            End Set
        End Property
        
        Public Property _Server_IP_or_name_2() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlayerInfo._Server_IP_or_name_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlayerInfo._Server_IP_or_name_2Column) = value
            End Set
        End Property
        
        Public Property _Server_IP_or_name_3() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlayerInfo._Server_IP_or_name_3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlayerInfo._Server_IP_or_name_3Column) = value
            End Set
        End Property
        
        Public Property _Server_IP_or_name_4() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlayerInfo._Server_IP_or_name_4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlayerInfo._Server_IP_or_name_4Column) = value
            End Set
        End Property
        
        Public Property _Server_IP_or_name_5() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlayerInfo._Server_IP_or_name_5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlayerInfo._Server_IP_or_name_5Column) = value
            End Set
        End Property
        
        Public Property _Server_IP_or_name_6() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlayerInfo._Server_IP_or_name_6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlayerInfo._Server_IP_or_name_6Column) = value
            End Set
        End Property
        
        Public Property _Server_IP_or_name_7() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlayerInfo._Server_IP_or_name_7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlayerInfo._Server_IP_or_name_7Column) = value
            End Set
        End Property
        
        Public Property _Server_IP_or_name_8() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlayerInfo._Server_IP_or_name_8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlayerInfo._Server_IP_or_name_8Column) = value
            End Set
        End Property
        
        Public Property _Server_IP_or_name_9() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlayerInfo._Server_IP_or_name_9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlayerInfo._Server_IP_or_name_9Column) = value
            End Set
        End Property
        
        Public Property times_kicked() As Long
            Get
                If Me.Istimes_kickedNull Then
                    Return 0
                Else
                    Return CType(Me(Me.tablePlayerInfo.times_kickedColumn),Long)
                End If
            End Get
            Set
                Me(Me.tablePlayerInfo.times_kickedColumn) = value
            End Set
        End Property
        
        Public Property times_banned() As Long
            Get
                If Me.Istimes_bannedNull Then
                    Return 0
                Else
                    Return CType(Me(Me.tablePlayerInfo.times_bannedColumn),Long)
                End If
            End Get
            Set
                Me(Me.tablePlayerInfo.times_bannedColumn) = value
            End Set
        End Property
        
        Public Property KDR() As Single
            Get
                Try 
                    Return CType(Me(Me.tablePlayerInfo.KDRColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlayerInfo.KDRColumn) = value
            End Set
        End Property
        
        Public Function IsnickNull() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo.nickColumn)
        End Function
        
        Public Sub SetnickNull()
            Me(Me.tablePlayerInfo.nickColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsGlobal_scoreNull() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo.Global_scoreColumn)
        End Function
        
        Public Sub SetGlobal_scoreNull()
            Me(Me.tablePlayerInfo.Global_scoreColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDate_joinedNull() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo.Date_joinedColumn)
        End Function
        
        Public Sub SetDate_joinedNull()
            Me(Me.tablePlayerInfo.Date_joinedColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IswinsNull() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo.winsColumn)
        End Function
        
        Public Sub SetwinsNull()
            Me(Me.tablePlayerInfo.winsColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IslossesNull() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo.lossesColumn)
        End Function
        
        Public Sub SetlossesNull()
            Me(Me.tablePlayerInfo.lossesColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsGame_mode_0Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo.Game_mode_0Column)
        End Function
        
        Public Sub SetGame_mode_0Null()
            Me(Me.tablePlayerInfo.Game_mode_0Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsGame_mode_1Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo.Game_mode_1Column)
        End Function
        
        Public Sub SetGame_mode_1Null()
            Me(Me.tablePlayerInfo.Game_mode_1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsGame_mode_2Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo.Game_mode_2Column)
        End Function
        
        Public Sub SetGame_mode_2Null()
            Me(Me.tablePlayerInfo.Game_mode_2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsTotal_time_playedNull() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo.Total_time_playedColumn)
        End Function
        
        Public Sub SetTotal_time_playedNull()
            Me(Me.tablePlayerInfo.Total_time_playedColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsRankNull() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo.RankColumn)
        End Function
        
        Public Sub SetRankNull()
            Me(Me.tablePlayerInfo.RankColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFavorite_kitNull() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo.Favorite_kitColumn)
        End Function
        
        Public Sub SetFavorite_kitNull()
            Me(Me.tablePlayerInfo.Favorite_kitColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFavorite_mapNull() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo.Favorite_mapColumn)
        End Function
        
        Public Sub SetFavorite_mapNull()
            Me(Me.tablePlayerInfo.Favorite_mapColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFavorite_vehicleNull() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo.Favorite_vehicleColumn)
        End Function
        
        Public Sub SetFavorite_vehicleNull()
            Me(Me.tablePlayerInfo.Favorite_vehicleColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFavorite_weaponNull() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo.Favorite_weaponColumn)
        End Function
        
        Public Sub SetFavorite_weaponNull()
            Me(Me.tablePlayerInfo.Favorite_weaponColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_Time_in_army__0Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._Time_in_army__0Column)
        End Function
        
        Public Sub Set_Time_in_army__0Null()
            Me(Me.tablePlayerInfo._Time_in_army__0Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_Time_in_army__1Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._Time_in_army__1Column)
        End Function
        
        Public Sub Set_Time_in_army__1Null()
            Me(Me.tablePlayerInfo._Time_in_army__1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_Time_in_army__2Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._Time_in_army__2Column)
        End Function
        
        Public Sub Set_Time_in_army__2Null()
            Me(Me.tablePlayerInfo._Time_in_army__2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_wins_in_army__0Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._wins_in_army__0Column)
        End Function
        
        Public Sub Set_wins_in_army__0Null()
            Me(Me.tablePlayerInfo._wins_in_army__0Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_wins_in_army__1Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._wins_in_army__1Column)
        End Function
        
        Public Sub Set_wins_in_army__1Null()
            Me(Me.tablePlayerInfo._wins_in_army__1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_wins_in_army__2Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._wins_in_army__2Column)
        End Function
        
        Public Sub Set_wins_in_army__2Null()
            Me(Me.tablePlayerInfo._wins_in_army__2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_losses_in_army__0Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._losses_in_army__0Column)
        End Function
        
        Public Sub Set_losses_in_army__0Null()
            Me(Me.tablePlayerInfo._losses_in_army__0Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_losses_in_army__1Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._losses_in_army__1Column)
        End Function
        
        Public Sub Set_losses_in_army__1Null()
            Me(Me.tablePlayerInfo._losses_in_army__1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_losses_in_army__2Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._losses_in_army__2Column)
        End Function
        
        Public Sub Set_losses_in_army__2Null()
            Me(Me.tablePlayerInfo._losses_in_army__2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_Best_round_score_in_army__0Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._Best_round_score_in_army__0Column)
        End Function
        
        Public Sub Set_Best_round_score_in_army__0Null()
            Me(Me.tablePlayerInfo._Best_round_score_in_army__0Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_Best_round_score_in_army__1Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._Best_round_score_in_army__1Column)
        End Function
        
        Public Sub Set_Best_round_score_in_army__1Null()
            Me(Me.tablePlayerInfo._Best_round_score_in_army__1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_Best_round_score_in_army__2Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._Best_round_score_in_army__2Column)
        End Function
        
        Public Sub Set_Best_round_score_in_army__2Null()
            Me(Me.tablePlayerInfo._Best_round_score_in_army__2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_Time_playing_kit_0Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._Time_playing_kit_0Column)
        End Function
        
        Public Sub Set_Time_playing_kit_0Null()
            Me(Me.tablePlayerInfo._Time_playing_kit_0Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_Time_playing_kit_1Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._Time_playing_kit_1Column)
        End Function
        
        Public Sub Set_Time_playing_kit_1Null()
            Me(Me.tablePlayerInfo._Time_playing_kit_1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_Time_playing_kit_2Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._Time_playing_kit_2Column)
        End Function
        
        Public Sub Set_Time_playing_kit_2Null()
            Me(Me.tablePlayerInfo._Time_playing_kit_2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_Time_playing_kit_3Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._Time_playing_kit_3Column)
        End Function
        
        Public Sub Set_Time_playing_kit_3Null()
            Me(Me.tablePlayerInfo._Time_playing_kit_3Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_Time_playing_kit_4Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._Time_playing_kit_4Column)
        End Function
        
        Public Sub Set_Time_playing_kit_4Null()
            Me(Me.tablePlayerInfo._Time_playing_kit_4Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_Time_playing_kit_5Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._Time_playing_kit_5Column)
        End Function
        
        Public Sub Set_Time_playing_kit_5Null()
            Me(Me.tablePlayerInfo._Time_playing_kit_5Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_Time_playing_kit_6Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._Time_playing_kit_6Column)
        End Function
        
        Public Sub Set_Time_playing_kit_6Null()
            Me(Me.tablePlayerInfo._Time_playing_kit_6Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_kills_using_kit__0Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._kills_using_kit__0Column)
        End Function
        
        Public Sub Set_kills_using_kit__0Null()
            Me(Me.tablePlayerInfo._kills_using_kit__0Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_kills_using_kit__1Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._kills_using_kit__1Column)
        End Function
        
        Public Sub Set_kills_using_kit__1Null()
            Me(Me.tablePlayerInfo._kills_using_kit__1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_kills_using_kit__2Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._kills_using_kit__2Column)
        End Function
        
        Public Sub Set_kills_using_kit__2Null()
            Me(Me.tablePlayerInfo._kills_using_kit__2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_kills_using_kit__3Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._kills_using_kit__3Column)
        End Function
        
        Public Sub Set_kills_using_kit__3Null()
            Me(Me.tablePlayerInfo._kills_using_kit__3Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_kills_using_kit__4Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._kills_using_kit__4Column)
        End Function
        
        Public Sub Set_kills_using_kit__4Null()
            Me(Me.tablePlayerInfo._kills_using_kit__4Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_kills_using_kit__5Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._kills_using_kit__5Column)
        End Function
        
        Public Sub Set_kills_using_kit__5Null()
            Me(Me.tablePlayerInfo._kills_using_kit__5Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_kills_using_kit__6Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._kills_using_kit__6Column)
        End Function
        
        Public Sub Set_kills_using_kit__6Null()
            Me(Me.tablePlayerInfo._kills_using_kit__6Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_deaths_using_kit__0Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._deaths_using_kit__0Column)
        End Function
        
        Public Sub Set_deaths_using_kit__0Null()
            Me(Me.tablePlayerInfo._deaths_using_kit__0Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_deaths_using_kit__1Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._deaths_using_kit__1Column)
        End Function
        
        Public Sub Set_deaths_using_kit__1Null()
            Me(Me.tablePlayerInfo._deaths_using_kit__1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_deaths_using_kit__2Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._deaths_using_kit__2Column)
        End Function
        
        Public Sub Set_deaths_using_kit__2Null()
            Me(Me.tablePlayerInfo._deaths_using_kit__2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_deaths_using_kit__3Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._deaths_using_kit__3Column)
        End Function
        
        Public Sub Set_deaths_using_kit__3Null()
            Me(Me.tablePlayerInfo._deaths_using_kit__3Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_deaths_using_kit__4Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._deaths_using_kit__4Column)
        End Function
        
        Public Sub Set_deaths_using_kit__4Null()
            Me(Me.tablePlayerInfo._deaths_using_kit__4Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
End Class
