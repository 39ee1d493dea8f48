Partial Public Class BF2DS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PlayerInfoRow
        Inherits Global.System.Data.DataRow
        
        Public Function Is_deaths_by_weapon_12Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._deaths_by_weapon_12Column)
        End Function
        
        Public Sub Set_deaths_by_weapon_12Null()
            Me(Me.tablePlayerInfo._deaths_by_weapon_12Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_Accuracy_with_weapon_0Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._Accuracy_with_weapon_0Column)
        End Function
        
        Public Sub Set_Accuracy_with_weapon_0Null()
            Me(Me.tablePlayerInfo._Accuracy_with_weapon_0Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_Accuracy_with_weapon_1Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._Accuracy_with_weapon_1Column)
        End Function
        
        Public Sub Set_Accuracy_with_weapon_1Null()
            Me(Me.tablePlayerInfo._Accuracy_with_weapon_1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_Accuracy_with_weapon_2Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._Accuracy_with_weapon_2Column)
        End Function
        
        Public Sub Set_Accuracy_with_weapon_2Null()
            Me(Me.tablePlayerInfo._Accuracy_with_weapon_2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_Accuracy_with_weapon_3Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._Accuracy_with_weapon_3Column)
        End Function
        
        Public Sub Set_Accuracy_with_weapon_3Null()
            Me(Me.tablePlayerInfo._Accuracy_with_weapon_3Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_Accuracy_with_weapon_4Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._Accuracy_with_weapon_4Column)
        End Function
        
        Public Sub Set_Accuracy_with_weapon_4Null()
            Me(Me.tablePlayerInfo._Accuracy_with_weapon_4Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_Accuracy_with_weapon_5Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._Accuracy_with_weapon_5Column)
        End Function
        
        Public Sub Set_Accuracy_with_weapon_5Null()
            Me(Me.tablePlayerInfo._Accuracy_with_weapon_5Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_Accuracy_with_weapon_6Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._Accuracy_with_weapon_6Column)
        End Function
        
        Public Sub Set_Accuracy_with_weapon_6Null()
            Me(Me.tablePlayerInfo._Accuracy_with_weapon_6Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_Accuracy_with_weapon_7Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._Accuracy_with_weapon_7Column)
        End Function
        
        Public Sub Set_Accuracy_with_weapon_7Null()
            Me(Me.tablePlayerInfo._Accuracy_with_weapon_7Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_Accuracy_with_weapon_8Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._Accuracy_with_weapon_8Column)
        End Function
        
        Public Sub Set_Accuracy_with_weapon_8Null()
            Me(Me.tablePlayerInfo._Accuracy_with_weapon_8Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_Accuracy_with_weapon_9Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._Accuracy_with_weapon_9Column)
        End Function
        
        Public Sub Set_Accuracy_with_weapon_9Null()
            Me(Me.tablePlayerInfo._Accuracy_with_weapon_9Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_Accuracy_with_weapon_10Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._Accuracy_with_weapon_10Column)
        End Function
        
        Public Sub Set_Accuracy_with_weapon_10Null()
            Me(Me.tablePlayerInfo._Accuracy_with_weapon_10Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_Accuracy_with_weapon_11Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._Accuracy_with_weapon_11Column)
        End Function
        
        Public Sub Set_Accuracy_with_weapon_11Null()
            Me(Me.tablePlayerInfo._Accuracy_with_weapon_11Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_Accuracy_with_weapon_12Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._Accuracy_with_weapon_12Column)
        End Function
        
        Public Sub Set_Accuracy_with_weapon_12Null()
            Me(Me.tablePlayerInfo._Accuracy_with_weapon_12Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsTeamwork_score_Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo.Teamwork_score_Column)
        End Function
        
        Public Sub SetTeamwork_score_Null()
            Me(Me.tablePlayerInfo.Teamwork_score_Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Istimes_captured_control_pointNull() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo.times_captured_control_pointColumn)
        End Function
        
        Public Sub Settimes_captured_control_pointNull()
            Me(Me.tablePlayerInfo.times_captured_control_pointColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isassists_capturing_control_pointNull() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo.assists_capturing_control_pointColumn)
        End Function
        
        Public Sub Setassists_capturing_control_pointNull()
            Me(Me.tablePlayerInfo.assists_capturing_control_pointColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Istimes_defended_control_pointNull() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo.times_defended_control_pointColumn)
        End Function
        
        Public Sub Settimes_defended_control_pointNull()
            Me(Me.tablePlayerInfo.times_defended_control_pointColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IshealsNull() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo.healsColumn)
        End Function
        
        Public Sub SethealsNull()
            Me(Me.tablePlayerInfo.healsColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsrevivesNull() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo.revivesColumn)
        End Function
        
        Public Sub SetrevivesNull()
            Me(Me.tablePlayerInfo.revivesColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsresuppliesNull() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo.resuppliesColumn)
        End Function
        
        Public Sub SetresuppliesNull()
            Me(Me.tablePlayerInfo.resuppliesColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsrepairsNull() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo.repairsColumn)
        End Function
        
        Public Sub SetrepairsNull()
            Me(Me.tablePlayerInfo.repairsColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IstgteNull() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo.tgteColumn)
        End Function
        
        Public Sub SettgteNull()
            Me(Me.tablePlayerInfo.tgteColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDriver_special_abilityNull() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo.Driver_special_abilityColumn)
        End Function
        
        Public Sub SetDriver_special_abilityNull()
            Me(Me.tablePlayerInfo.Driver_special_abilityColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iskill_assists_as_driverNull() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo.kill_assists_as_driverColumn)
        End Function
        
        Public Sub Setkill_assists_as_driverNull()
            Me(Me.tablePlayerInfo.kill_assists_as_driverColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iskill_assists_as_passengerNull() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo.kill_assists_as_passengerColumn)
        End Function
        
        Public Sub Setkill_assists_as_passengerNull()
            Me(Me.tablePlayerInfo.kill_assists_as_passengerColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsCombat_scoreNull() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo.Combat_scoreColumn)
        End Function
        
        Public Sub SetCombat_scoreNull()
            Me(Me.tablePlayerInfo.Combat_scoreColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_Overall_small_arms_accuracyNull() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._Overall_small_arms_accuracyColumn)
        End Function
        
        Public Sub Set_Overall_small_arms_accuracyNull()
            Me(Me.tablePlayerInfo._Overall_small_arms_accuracyColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IskillsNull() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo.killsColumn)
        End Function
        
        Public Sub SetkillsNull()
            Me(Me.tablePlayerInfo.killsColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iskill_assistsNull() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo.kill_assistsColumn)
        End Function
        
        Public Sub Setkill_assistsNull()
            Me(Me.tablePlayerInfo.kill_assistsColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsdeathsNull() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo.deathsColumn)
        End Function
        
        Public Sub SetdeathsNull()
            Me(Me.tablePlayerInfo.deathsColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IssuicidesNull() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo.suicidesColumn)
        End Function
        
        Public Sub SetsuicidesNull()
            Me(Me.tablePlayerInfo.suicidesColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsBest_kill_streakNull() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo.Best_kill_streakColumn)
        End Function
        
        Public Sub SetBest_kill_streakNull()
            Me(Me.tablePlayerInfo.Best_kill_streakColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsWorst_death_streak_Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo.Worst_death_streak_Column)
        End Function
        
        Public Sub SetWorst_death_streak_Null()
            Me(Me.tablePlayerInfo.Worst_death_streak_Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsTop_victim_in_round_Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo.Top_victim_in_round_Column)
        End Function
        
        Public Sub SetTop_victim_in_round_Null()
            Me(Me.tablePlayerInfo.Top_victim_in_round_Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsTop_opponent_in_roundNull() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo.Top_opponent_in_roundColumn)
        End Function
        
        Public Sub SetTop_opponent_in_roundNull()
            Me(Me.tablePlayerInfo.Top_opponent_in_roundColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iskills_per_minuteNull() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo.kills_per_minuteColumn)
        End Function
        
        Public Sub Setkills_per_minuteNull()
            Me(Me.tablePlayerInfo.kills_per_minuteColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isdeaths_per_minuteNull() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo.deaths_per_minuteColumn)
        End Function
        
        Public Sub Setdeaths_per_minuteNull()
            Me(Me.tablePlayerInfo.deaths_per_minuteColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsOverall_score_per_minuteNull() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo.Overall_score_per_minuteColumn)
        End Function
        
        Public Sub SetOverall_score_per_minuteNull()
            Me(Me.tablePlayerInfo.Overall_score_per_minuteColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iskills_per_round_playedNull() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo.kills_per_round_playedColumn)
        End Function
        
        Public Sub Setkills_per_round_playedNull()
            Me(Me.tablePlayerInfo.kills_per_round_playedColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isdeaths_per_round_playedNull() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo.deaths_per_round_playedColumn)
        End Function
        
        Public Sub Setdeaths_per_round_playedNull()
            Me(Me.tablePlayerInfo.deaths_per_round_playedColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsCommander_scoreNull() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo.Commander_scoreColumn)
        End Function
        
        Public Sub SetCommander_scoreNull()
            Me(Me.tablePlayerInfo.Commander_scoreColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsTime_as_commanderNull() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo.Time_as_commanderColumn)
        End Function
        
        Public Sub SetTime_as_commanderNull()
            Me(Me.tablePlayerInfo.Time_as_commanderColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsBest_round_mapNull() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo.Best_round_mapColumn)
        End Function
        
        Public Sub SetBest_round_mapNull()
            Me(Me.tablePlayerInfo.Best_round_mapColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsBest_round_scoreNull() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo.Best_round_scoreColumn)
        End Function
        
        Public Sub SetBest_round_scoreNull()
            Me(Me.tablePlayerInfo.Best_round_scoreColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_Best_round_score_on_this_map__0Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._Best_round_score_on_this_map__0Column)
        End Function
        
        Public Sub Set_Best_round_score_on_this_map__0Null()
            Me(Me.tablePlayerInfo._Best_round_score_on_this_map__0Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_Best_round_score_on_this_map__1Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._Best_round_score_on_this_map__1Column)
        End Function
        
        Public Sub Set_Best_round_score_on_this_map__1Null()
            Me(Me.tablePlayerInfo._Best_round_score_on_this_map__1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_Best_round_score_on_this_map__2Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._Best_round_score_on_this_map__2Column)
        End Function
        
        Public Sub Set_Best_round_score_on_this_map__2Null()
            Me(Me.tablePlayerInfo._Best_round_score_on_this_map__2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_Best_round_score_on_this_map__3Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._Best_round_score_on_this_map__3Column)
        End Function
        
        Public Sub Set_Best_round_score_on_this_map__3Null()
            Me(Me.tablePlayerInfo._Best_round_score_on_this_map__3Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_Best_round_score_on_this_map__4Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._Best_round_score_on_this_map__4Column)
        End Function
        
        Public Sub Set_Best_round_score_on_this_map__4Null()
            Me(Me.tablePlayerInfo._Best_round_score_on_this_map__4Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_Best_round_score_on_this_map__5Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._Best_round_score_on_this_map__5Column)
        End Function
        
        Public Sub Set_Best_round_score_on_this_map__5Null()
            Me(Me.tablePlayerInfo._Best_round_score_on_this_map__5Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_Best_round_score_on_this_map__6Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._Best_round_score_on_this_map__6Column)
        End Function
        
        Public Sub Set_Best_round_score_on_this_map__6Null()
            Me(Me.tablePlayerInfo._Best_round_score_on_this_map__6Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_Best_round_score_on_this_map__100Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._Best_round_score_on_this_map__100Column)
        End Function
        
        Public Sub Set_Best_round_score_on_this_map__100Null()
            Me(Me.tablePlayerInfo._Best_round_score_on_this_map__100Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_Best_round_score_on_this_map__101Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._Best_round_score_on_this_map__101Column)
        End Function
        
        Public Sub Set_Best_round_score_on_this_map__101Null()
            Me(Me.tablePlayerInfo._Best_round_score_on_this_map__101Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_Best_round_score_on_this_map__102Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._Best_round_score_on_this_map__102Column)
        End Function
        
        Public Sub Set_Best_round_score_on_this_map__102Null()
            Me(Me.tablePlayerInfo._Best_round_score_on_this_map__102Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_Best_round_score_on_this_map__103Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._Best_round_score_on_this_map__103Column)
        End Function
        
        Public Sub Set_Best_round_score_on_this_map__103Null()
            Me(Me.tablePlayerInfo._Best_round_score_on_this_map__103Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_Best_round_score_on_this_map__104Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._Best_round_score_on_this_map__104Column)
        End Function
        
        Public Sub Set_Best_round_score_on_this_map__104Null()
            Me(Me.tablePlayerInfo._Best_round_score_on_this_map__104Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_Best_round_score_on_this_map__105Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._Best_round_score_on_this_map__105Column)
        End Function
        
        Public Sub Set_Best_round_score_on_this_map__105Null()
            Me(Me.tablePlayerInfo._Best_round_score_on_this_map__105Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_wins_on_this_map_0Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._wins_on_this_map_0Column)
        End Function
        
        Public Sub Set_wins_on_this_map_0Null()
            Me(Me.tablePlayerInfo._wins_on_this_map_0Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_wins_on_this_map_1Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._wins_on_this_map_1Column)
        End Function
        
        Public Sub Set_wins_on_this_map_1Null()
            Me(Me.tablePlayerInfo._wins_on_this_map_1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_wins_on_this_map_2Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._wins_on_this_map_2Column)
        End Function
        
        Public Sub Set_wins_on_this_map_2Null()
            Me(Me.tablePlayerInfo._wins_on_this_map_2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_wins_on_this_map_3Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._wins_on_this_map_3Column)
        End Function
        
        Public Sub Set_wins_on_this_map_3Null()
            Me(Me.tablePlayerInfo._wins_on_this_map_3Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_wins_on_this_map_4Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._wins_on_this_map_4Column)
        End Function
        
        Public Sub Set_wins_on_this_map_4Null()
            Me(Me.tablePlayerInfo._wins_on_this_map_4Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_wins_on_this_map_5Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._wins_on_this_map_5Column)
        End Function
        
        Public Sub Set_wins_on_this_map_5Null()
            Me(Me.tablePlayerInfo._wins_on_this_map_5Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_wins_on_this_map_6Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._wins_on_this_map_6Column)
        End Function
        
        Public Sub Set_wins_on_this_map_6Null()
            Me(Me.tablePlayerInfo._wins_on_this_map_6Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_wins_on_this_map_100Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._wins_on_this_map_100Column)
        End Function
        
        Public Sub Set_wins_on_this_map_100Null()
            Me(Me.tablePlayerInfo._wins_on_this_map_100Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_wins_on_this_map_101Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._wins_on_this_map_101Column)
        End Function
        
        Public Sub Set_wins_on_this_map_101Null()
            Me(Me.tablePlayerInfo._wins_on_this_map_101Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_wins_on_this_map_102Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._wins_on_this_map_102Column)
        End Function
        
        Public Sub Set_wins_on_this_map_102Null()
            Me(Me.tablePlayerInfo._wins_on_this_map_102Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_wins_on_this_map_103Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._wins_on_this_map_103Column)
        End Function
        
        Public Sub Set_wins_on_this_map_103Null()
            Me(Me.tablePlayerInfo._wins_on_this_map_103Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_wins_on_this_map_104Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._wins_on_this_map_104Column)
        End Function
        
        Public Sub Set_wins_on_this_map_104Null()
            Me(Me.tablePlayerInfo._wins_on_this_map_104Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_wins_on_this_map_105Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._wins_on_this_map_105Column)
        End Function
        
        Public Sub Set_wins_on_this_map_105Null()
            Me(Me.tablePlayerInfo._wins_on_this_map_105Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_losses_on_this_map_0Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._losses_on_this_map_0Column)
        End Function
        
        Public Sub Set_losses_on_this_map_0Null()
            Me(Me.tablePlayerInfo._losses_on_this_map_0Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_losses_on_this_map_1Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._losses_on_this_map_1Column)
        End Function
        
        Public Sub Set_losses_on_this_map_1Null()
            Me(Me.tablePlayerInfo._losses_on_this_map_1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_losses_on_this_map_2Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._losses_on_this_map_2Column)
        End Function
        
        Public Sub Set_losses_on_this_map_2Null()
            Me(Me.tablePlayerInfo._losses_on_this_map_2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_losses_on_this_map_3Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._losses_on_this_map_3Column)
        End Function
        
        Public Sub Set_losses_on_this_map_3Null()
            Me(Me.tablePlayerInfo._losses_on_this_map_3Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_losses_on_this_map_4Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._losses_on_this_map_4Column)
        End Function
        
        Public Sub Set_losses_on_this_map_4Null()
            Me(Me.tablePlayerInfo._losses_on_this_map_4Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_losses_on_this_map_5Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._losses_on_this_map_5Column)
        End Function
        
        Public Sub Set_losses_on_this_map_5Null()
            Me(Me.tablePlayerInfo._losses_on_this_map_5Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_losses_on_this_map_6Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._losses_on_this_map_6Column)
        End Function
        
        Public Sub Set_losses_on_this_map_6Null()
            Me(Me.tablePlayerInfo._losses_on_this_map_6Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_losses_on_this_map_100Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._losses_on_this_map_100Column)
        End Function
        
        Public Sub Set_losses_on_this_map_100Null()
            Me(Me.tablePlayerInfo._losses_on_this_map_100Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_losses_on_this_map_101Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._losses_on_this_map_101Column)
        End Function
        
        Public Sub Set_losses_on_this_map_101Null()
            Me(Me.tablePlayerInfo._losses_on_this_map_101Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_losses_on_this_map_102Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._losses_on_this_map_102Column)
        End Function
        
        Public Sub Set_losses_on_this_map_102Null()
            Me(Me.tablePlayerInfo._losses_on_this_map_102Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_losses_on_this_map_103Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._losses_on_this_map_103Column)
        End Function
        
        Public Sub Set_losses_on_this_map_103Null()
            Me(Me.tablePlayerInfo._losses_on_this_map_103Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_losses_on_this_map_104Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._losses_on_this_map_104Column)
        End Function
        
        Public Sub Set_losses_on_this_map_104Null()
            Me(Me.tablePlayerInfo._losses_on_this_map_104Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_losses_on_this_map_105Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._losses_on_this_map_105Column)
        End Function
        
        Public Sub Set_losses_on_this_map_105Null()
            Me(Me.tablePlayerInfo._losses_on_this_map_105Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_Time_on_this_map_0Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._Time_on_this_map_0Column)
        End Function
        
        Public Sub Set_Time_on_this_map_0Null()
            Me(Me.tablePlayerInfo._Time_on_this_map_0Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_Time_on_this_map_1Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._Time_on_this_map_1Column)
        End Function
        
        Public Sub Set_Time_on_this_map_1Null()
            Me(Me.tablePlayerInfo._Time_on_this_map_1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_Time_on_this_map_2Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._Time_on_this_map_2Column)
        End Function
        
    End Class
    
End Class
