Partial Public Class BF2DS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PlayerInfoRow
        Inherits Global.System.Data.DataRow
        
        Private tablePlayerInfo As PlayerInfoDataTable
        
        Public Property _kills_with_weapon_11() As Long
            Get
                If Me.Is_kills_with_weapon_11Null Then
                    Return 0
                Else
                    Return CType(Me(Me.tablePlayerInfo._kills_with_weapon_11Column),Long)
                End If
            End Get
            Set
                Me(Me.tablePlayerInfo._kills_with_weapon_11Column) = value
            End Set
        End Property
        
        Public Property _kills_with_weapon_12() As Long
            Get
                If Me.Is_kills_with_weapon_12Null Then
                    Return 0
                Else
                    Return CType(Me(Me.tablePlayerInfo._kills_with_weapon_12Column),Long)
                End If
            End Get
            Set
                Me(Me.tablePlayerInfo._kills_with_weapon_12Column) = value
            End Set
        End Property
        
        Public Property _deaths_by_weapon_0() As Long
            Get
                If Me.Is_deaths_by_weapon_0Null Then
                    Return 0
                Else
                    Return CType(Me(Me.tablePlayerInfo._deaths_by_weapon_0Column),Long)
                End If
            End Get
            Set
                Me(Me.tablePlayerInfo._deaths_by_weapon_0Column) = value
            End Set
        End Property
        
        Public Property _deaths_by_weapon_1() As Long
            Get
                If Me.Is_deaths_by_weapon_1Null Then
                    Return 0
                Else
                    Return CType(Me(Me.tablePlayerInfo._deaths_by_weapon_1Column),Long)
                End If
            End Get
            Set
                Me(Me.tablePlayerInfo._deaths_by_weapon_1Column) = value
            End Set
        End Property
        
        Public Property _deaths_by_weapon_2() As Long
            Get
                If Me.Is_deaths_by_weapon_2Null Then
                    Return 0
                Else
                    Return CType(Me(Me.tablePlayerInfo._deaths_by_weapon_2Column),Long)
                End If
            End Get
            Set
                Me(Me.tablePlayerInfo._deaths_by_weapon_2Column) = value
            End Set
        End Property
        
        Public Property _deaths_by_weapon_3() As Long
            Get
                If Me.Is_deaths_by_weapon_3Null Then
                    Return 0
                Else
                    Return CType(Me(Me.tablePlayerInfo._deaths_by_weapon_3Column),Long)
                End If
            End Get
            Set
                Me(Me.tablePlayerInfo._deaths_by_weapon_3Column) = value
            End Set
        End Property
        
        Public Property _deaths_by_weapon_4() As Long
            Get
                If Me.Is_deaths_by_weapon_4Null Then
                    Return 0
                Else
                    Return CType(Me(Me.tablePlayerInfo._deaths_by_weapon_4Column),Long)
                End If
            End Get
            Set
                Me(Me.tablePlayerInfo._deaths_by_weapon_4Column) = value
            End Set
        End Property
        
        Public Property _deaths_by_weapon_5() As Long
            Get
                If Me.Is_deaths_by_weapon_5Null Then
                    Return 0
                Else
                    Return CType(Me(Me.tablePlayerInfo._deaths_by_weapon_5Column),Long)
                End If
            End Get
            Set
                Me(Me.tablePlayerInfo._deaths_by_weapon_5Column) = value
            End Set
        End Property
        
        Public Property _deaths_by_weapon_6() As Long
            Get
                If Me.Is_deaths_by_weapon_6Null Then
                    Return 0
                Else
                    Return CType(Me(Me.tablePlayerInfo._deaths_by_weapon_6Column),Long)
                End If
            End Get
            Set
                Me(Me.tablePlayerInfo._deaths_by_weapon_6Column) = value
            End Set
        End Property
        
        Public Property _deaths_by_weapon_7() As Long
            Get
                If Me.Is_deaths_by_weapon_7Null Then
                    Return 0
                Else
                    Return CType(Me(Me.tablePlayerInfo._deaths_by_weapon_7Column),Long)
                End If
            End Get
            Set
                Me(Me.tablePlayerInfo._deaths_by_weapon_7Column) = value
            End Set
        End Property
        
        Public Property _deaths_by_weapon_8() As Long
            Get
                If Me.Is_deaths_by_weapon_8Null Then
                    Return 0
                Else
                    Return CType(Me(Me.tablePlayerInfo._deaths_by_weapon_8Column),Long)
                End If
            End Get
            Set
                Me(Me.tablePlayerInfo._deaths_by_weapon_8Column) = value
            End Set
        End Property
        
        Public Property _deaths_by_weapon_9() As Long
            Get
                If Me.Is_deaths_by_weapon_9Null Then
                    Return 0
                Else
                    Return CType(Me(Me.tablePlayerInfo._deaths_by_weapon_9Column),Long)
                End If
            End Get
            Set
                Me(Me.tablePlayerInfo._deaths_by_weapon_9Column) = value
            End Set
        End Property
        
        Public Property _deaths_by_weapon_10() As Long
            Get
                If Me.Is_deaths_by_weapon_10Null Then
                    Return 0
                Else
                    Return CType(Me(Me.tablePlayerInfo._deaths_by_weapon_10Column),Long)
                End If
            End Get
            Set
                Me(Me.tablePlayerInfo._deaths_by_weapon_10Column) = value
            End Set
        End Property
        
        Public Property _deaths_by_weapon_11() As Long
            Get
                If Me.Is_deaths_by_weapon_11Null Then
                    Return 0
                Else
                    Return CType(Me(Me.tablePlayerInfo._deaths_by_weapon_11Column),Long)
                End If
            End Get
            Set
                Me(Me.tablePlayerInfo._deaths_by_weapon_11Column) = value
            End Set
        End Property
        
        Public Property _deaths_by_weapon_12() As Long
            Get
                If Me.Is_deaths_by_weapon_12Null Then
                    Return 0
                Else
                    Return CType(Me(Me.tablePlayerInfo._deaths_by_weapon_12Column),Long)
                End If
            End Get
            Set
                Me(Me.tablePlayerInfo._deaths_by_weapon_12Column) = value
            End Set
        End Property
        
        Public Property _Accuracy_with_weapon_0() As Single
            Get
                Try 
                    Return CType(Me(Me.tablePlayerInfo._Accuracy_with_weapon_0Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlayerInfo._Accuracy_with_weapon_0Column) = value
            End Set
        End Property
        
        Public Property _Accuracy_with_weapon_1() As Single
            Get
                Try 
                    Return CType(Me(Me.tablePlayerInfo._Accuracy_with_weapon_1Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlayerInfo._Accuracy_with_weapon_1Column) = value
            End Set
        End Property
        
        Public Property _Accuracy_with_weapon_2() As Single
            Get
                Try 
                    Return CType(Me(Me.tablePlayerInfo._Accuracy_with_weapon_2Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlayerInfo._Accuracy_with_weapon_2Column) = value
            End Set
        End Property
        
        Public Property _Accuracy_with_weapon_3() As Single
            Get
                Try 
                    Return CType(Me(Me.tablePlayerInfo._Accuracy_with_weapon_3Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlayerInfo._Accuracy_with_weapon_3Column) = value
            End Set
        End Property
        
        Public Property _Accuracy_with_weapon_4() As Single
            Get
                Try 
                    Return CType(Me(Me.tablePlayerInfo._Accuracy_with_weapon_4Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlayerInfo._Accuracy_with_weapon_4Column) = value
            End Set
        End Property
        
        Public Property _Accuracy_with_weapon_5() As Single
            Get
                Try 
                    Return CType(Me(Me.tablePlayerInfo._Accuracy_with_weapon_5Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlayerInfo._Accuracy_with_weapon_5Column) = value
            End Set
        End Property
        
        Public Property _Accuracy_with_weapon_6() As Single
            Get
                Try 
                    Return CType(Me(Me.tablePlayerInfo._Accuracy_with_weapon_6Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlayerInfo._Accuracy_with_weapon_6Column) = value
            End Set
        End Property
        
        Public Property _Accuracy_with_weapon_7() As Single
            Get
                Try 
                    Return CType(Me(Me.tablePlayerInfo._Accuracy_with_weapon_7Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlayerInfo._Accuracy_with_weapon_7Column) = value
            End Set
        End Property
        
        Public Property _Accuracy_with_weapon_8() As Single
            Get
                Try 
                    Return CType(Me(Me.tablePlayerInfo._Accuracy_with_weapon_8Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlayerInfo._Accuracy_with_weapon_8Column) = value
            End Set
        End Property
        
        Public Property _Accuracy_with_weapon_9() As Single
            Get
                Try 
                    Return CType(Me(Me.tablePlayerInfo._Accuracy_with_weapon_9Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlayerInfo._Accuracy_with_weapon_9Column) = value
            End Set
        End Property
        
        Public Property _Accuracy_with_weapon_10() As Single
            Get
                Try 
                    Return CType(Me(Me.tablePlayerInfo._Accuracy_with_weapon_10Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlayerInfo._Accuracy_with_weapon_10Column) = value
            End Set
        End Property
        
        Public Property _Accuracy_with_weapon_11() As Single
            Get
                Try 
                    Return CType(Me(Me.tablePlayerInfo._Accuracy_with_weapon_11Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlayerInfo._Accuracy_with_weapon_11Column) = value
            End Set
        End Property
        
        Public Property _Accuracy_with_weapon_12() As Single
            Get
                Try 
                    Return CType(Me(Me.tablePlayerInfo._Accuracy_with_weapon_12Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlayerInfo._Accuracy_with_weapon_12Column) = value
            End Set
        End Property
        
        Public Property Teamwork_score_() As Long
            Get
                If Me.IsTeamwork_score_Null Then
                    Return 0
                Else
                    Return CType(Me(Me.tablePlayerInfo.Teamwork_score_Column),Long)
                End If
            End Get
            Set
                Me(Me.tablePlayerInfo.Teamwork_score_Column) = value
            End Set
        End Property
        
        Public Property times_captured_control_point() As Long
            Get
                If Me.Istimes_captured_control_pointNull Then
                    Return 0
                Else
                    Return CType(Me(Me.tablePlayerInfo.times_captured_control_pointColumn),Long)
                End If
            End Get
            Set
                Me(Me.tablePlayerInfo.times_captured_control_pointColumn) = value
            End Set
        End Property
        
        Public Property assists_capturing_control_point() As Long
            Get
                If Me.Isassists_capturing_control_pointNull Then
                    Return 0
                Else
                    Return CType(Me(Me.tablePlayerInfo.assists_capturing_control_pointColumn),Long)
                End If
            End Get
            Set
                Me(Me.tablePlayerInfo.assists_capturing_control_pointColumn) = value
            End Set
        End Property
        
        Public Property times_defended_control_point() As Long
            Get
                If Me.Istimes_defended_control_pointNull Then
                    Return 0
                Else
                    Return CType(Me(Me.tablePlayerInfo.times_defended_control_pointColumn),Long)
                End If
            End Get
            Set
                Me(Me.tablePlayerInfo.times_defended_control_pointColumn) = value
            End Set
        End Property
        
        Public Property heals() As Long
            Get
                If Me.IshealsNull Then
                    Return 0
                Else
                    Return CType(Me(Me.tablePlayerInfo.healsColumn),Long)
                End If
            End Get
            Set
                Me(Me.tablePlayerInfo.healsColumn) = value
            End Set
        End Property
        
        Public Property revives() As Long
            Get
                If Me.IsrevivesNull Then
                    Return 0
                Else
                    Return CType(Me(Me.tablePlayerInfo.revivesColumn),Long)
                End If
            End Get
            Set
                Me(Me.tablePlayerInfo.revivesColumn) = value
            End Set
        End Property
        
        Public Property resupplies() As Long
            Get
                If Me.IsresuppliesNull Then
                    Return 0
                Else
                    Return CType(Me(Me.tablePlayerInfo.resuppliesColumn),Long)
                End If
            End Get
            Set
                Me(Me.tablePlayerInfo.resuppliesColumn) = value
            End Set
        End Property
        
        Public Property repairs() As Long
            Get
                If Me.IsrepairsNull Then
                    Return 0
                Else
                    Return CType(Me(Me.tablePlayerInfo.repairsColumn),Long)
                End If
            End Get
            Set
                Me(Me.tablePlayerInfo.repairsColumn) = value
            End Set
        End Property
        
        Public Property tgte() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlayerInfo.tgteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlayerInfo.tgteColumn) = value
            End Set
        End Property
        
        Public Property Driver_special_ability() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlayerInfo.Driver_special_abilityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlayerInfo.Driver_special_abilityColumn) = value
            End Set
        End Property
        
        Public Property kill_assists_as_driver() As Long
            Get
                If Me.Iskill_assists_as_driverNull Then
                    Return 0
                Else
                    Return CType(Me(Me.tablePlayerInfo.kill_assists_as_driverColumn),Long)
                End If
            End Get
            Set
                Me(Me.tablePlayerInfo.kill_assists_as_driverColumn) = value
            End Set
        End Property
        
        Public Property kill_assists_as_passenger() As Long
            Get
                If Me.Iskill_assists_as_passengerNull Then
                    Return 0
                Else
                    Return CType(Me(Me.tablePlayerInfo.kill_assists_as_passengerColumn),Long)
                End If
            End Get
            Set
                Me(Me.tablePlayerInfo.kill_assists_as_passengerColumn) = value
            End Set
        End Property
        
        Public Property Combat_score() As Long
            Get
                If Me.IsCombat_scoreNull Then
                    Return 0
                Else
                    Return CType(Me(Me.tablePlayerInfo.Combat_scoreColumn),Long)
                End If
            End Get
            Set
                Me(Me.tablePlayerInfo.Combat_scoreColumn) = value
            End Set
        End Property
        
        Public Property _Overall_small_arms_accuracy() As Single
            Get
                Try 
                    Return CType(Me(Me.tablePlayerInfo._Overall_small_arms_accuracyColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlayerInfo._Overall_small_arms_accuracyColumn) = value
            End Set
        End Property
        
        Public Property kills() As Long
            Get
                If Me.IskillsNull Then
                    Return 0
                Else
                    Return CType(Me(Me.tablePlayerInfo.killsColumn),Long)
                End If
            End Get
            Set
                Me(Me.tablePlayerInfo.killsColumn) = value
            End Set
        End Property
        
        Public Property kill_assists() As Long
            Get
                If Me.Iskill_assistsNull Then
                    Return 0
                Else
                    Return CType(Me(Me.tablePlayerInfo.kill_assistsColumn),Long)
                End If
            End Get
            Set
                Me(Me.tablePlayerInfo.kill_assistsColumn) = value
            End Set
        End Property
        
        Public Property deaths() As Long
            Get
                If Me.IsdeathsNull Then
                    Return 0
                Else
                    Return CType(Me(Me.tablePlayerInfo.deathsColumn),Long)
                End If
            End Get
            Set
                Me(Me.tablePlayerInfo.deathsColumn) = value
            End Set
        End Property
        
        Public Property suicides() As Long
            Get
                If Me.IssuicidesNull Then
                    Return 0
                Else
                    Return CType(Me(Me.tablePlayerInfo.suicidesColumn),Long)
                End If
            End Get
            Set
                Me(Me.tablePlayerInfo.suicidesColumn) = value
            End Set
        End Property
        
        Public Property Best_kill_streak() As Long
            Get
                If Me.IsBest_kill_streakNull Then
                    Return 0
                Else
                    Return CType(Me(Me.tablePlayerInfo.Best_kill_streakColumn),Long)
                End If
            End Get
            Set
                Me(Me.tablePlayerInfo.Best_kill_streakColumn) = value
            End Set
        End Property
        
        Public Property Worst_death_streak_() As Long
            Get
                If Me.IsWorst_death_streak_Null Then
                    Return 0
                Else
                    Return CType(Me(Me.tablePlayerInfo.Worst_death_streak_Column),Long)
                End If
            End Get
            Set
                Me(Me.tablePlayerInfo.Worst_death_streak_Column) = value
            End Set
        End Property
        
        Public Property Top_victim_in_round_() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlayerInfo.Top_victim_in_round_Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlayerInfo.Top_victim_in_round_Column) = value
            End Set
        End Property
        
        Public Property Top_opponent_in_round() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlayerInfo.Top_opponent_in_roundColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlayerInfo.Top_opponent_in_roundColumn) = value
            End Set
        End Property
        
        Public Property kills_per_minute() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlayerInfo.kills_per_minuteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlayerInfo.kills_per_minuteColumn) = value
            End Set
        End Property
        
        Public Property deaths_per_minute() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlayerInfo.deaths_per_minuteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlayerInfo.deaths_per_minuteColumn) = value
            End Set
        End Property
        
        Public Property Overall_score_per_minute() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlayerInfo.Overall_score_per_minuteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlayerInfo.Overall_score_per_minuteColumn) = value
            End Set
        End Property
        
        Public Property kills_per_round_played() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlayerInfo.kills_per_round_playedColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlayerInfo.kills_per_round_playedColumn) = value
            End Set
        End Property
        
        Public Property deaths_per_round_played() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlayerInfo.deaths_per_round_playedColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlayerInfo.deaths_per_round_playedColumn) = value
            End Set
        End Property
        
        Public Property Commander_score() As Long
            Get
                If Me.IsCommander_scoreNull Then
                    Return 0
                Else
                    Return CType(Me(Me.tablePlayerInfo.Commander_scoreColumn),Long)
                End If
            End Get
            Set
                Me(Me.tablePlayerInfo.Commander_scoreColumn) = value
            End Set
        End Property
        
        Public Property Time_as_commander() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlayerInfo.Time_as_commanderColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlayerInfo.Time_as_commanderColumn) = value
            End Set
        End Property
        
        Public Property Best_round_map() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlayerInfo.Best_round_mapColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlayerInfo.Best_round_mapColumn) = value
            End Set
        End Property
        
        Public Property Best_round_score() As Long
            Get
                If Me.IsBest_round_scoreNull Then
                    Return 0
                Else
                    Return CType(Me(Me.tablePlayerInfo.Best_round_scoreColumn),Long)
                End If
            End Get
            Set
                Me(Me.tablePlayerInfo.Best_round_scoreColumn) = value
            End Set
        End Property
        
        Public Property _Best_round_score_on_this_map__0() As Long
            Get
                If Me.Is_Best_round_score_on_this_map__0Null Then
                    Return 0
                Else
                    Return CType(Me(Me.tablePlayerInfo._Best_round_score_on_this_map__0Column),Long)
                End If
            End Get
            Set
                Me(Me.tablePlayerInfo._Best_round_score_on_this_map__0Column) = value
            End Set
        End Property
        
        Public Property _Best_round_score_on_this_map__1() As Long
            Get
                If Me.Is_Best_round_score_on_this_map__1Null Then
                    Return 0
                Else
                    Return CType(Me(Me.tablePlayerInfo._Best_round_score_on_this_map__1Column),Long)
                End If
            End Get
            Set
                Me(Me.tablePlayerInfo._Best_round_score_on_this_map__1Column) = value
            End Set
        End Property
        
        Public Property _Best_round_score_on_this_map__2() As Long
            Get
                If Me.Is_Best_round_score_on_this_map__2Null Then
                    Return 0
                Else
                    Return CType(Me(Me.tablePlayerInfo._Best_round_score_on_this_map__2Column),Long)
                End If
            End Get
            Set
                Me(Me.tablePlayerInfo._Best_round_score_on_this_map__2Column) = value
            End Set
        End Property
        
        Public Property _Best_round_score_on_this_map__3() As Long
            Get
                If Me.Is_Best_round_score_on_this_map__3Null Then
                    Return 0
                Else
                    Return CType(Me(Me.tablePlayerInfo._Best_round_score_on_this_map__3Column),Long)
                End If
            End Get
            Set
                Me(Me.tablePlayerInfo._Best_round_score_on_this_map__3Column) = value
            End Set
        End Property
        
        Public Property _Best_round_score_on_this_map__4() As Long
            Get
                If Me.Is_Best_round_score_on_this_map__4Null Then
                    Return 0
                Else
                    Return CType(Me(Me.tablePlayerInfo._Best_round_score_on_this_map__4Column),Long)
                End If
            End Get
            Set
                Me(Me.tablePlayerInfo._Best_round_score_on_this_map__4Column) = value
            End Set
        End Property
        
    End Class
    
End Class
