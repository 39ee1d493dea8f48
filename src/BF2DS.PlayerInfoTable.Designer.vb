Option Strict Off
Option Explicit On

Partial Public Class BF2DS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PlayerInfoDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Public Overloads Function AddPlayerInfoRow( _
                    ByVal pid As String,  _
                    ByVal nick As String,  _
                    ByVal Global_score As Long,  _
                    ByVal Date_joined As String,  _
                    ByVal wins As Long,  _
                    ByVal losses As Long,  _
                    ByVal Game_mode_0 As String,  _
                    ByVal Game_mode_1 As String,  _
                    ByVal Game_mode_2 As String,  _
                    ByVal Total_time_played As String,  _
                    ByVal Rank As String,  _
                    ByVal Favorite_kit As String,  _
                    ByVal Favorite_map As String,  _
                    ByVal Favorite_vehicle As String,  _
                    ByVal Favorite_weapon As String,  _
                    ByVal _Time_in_army__0 As String,  _
                    ByVal _Time_in_army__1 As String,  _
                    ByVal _Time_in_army__2 As String,  _
                    ByVal _wins_in_army__0 As Long,  _
                    ByVal _wins_in_army__1 As Long,  _
                    ByVal _wins_in_army__2 As Long,  _
                    ByVal _losses_in_army__0 As Long,  _
                    ByVal _losses_in_army__1 As Long,  _
                    ByVal _losses_in_army__2 As Long,  _
                    ByVal _Best_round_score_in_army__0 As Long,  _
                    ByVal _Best_round_score_in_army__1 As Long,  _
                    ByVal _Best_round_score_in_army__2 As Long,  _
                    ByVal _Time_playing_kit_0 As String,  _
                    ByVal _Time_playing_kit_1 As String,  _
                    ByVal _Time_playing_kit_2 As String,  _
                    ByVal _Time_playing_kit_3 As String,  _
                    ByVal _Time_playing_kit_4 As String,  _
                    ByVal _Time_playing_kit_5 As String,  _
                    ByVal _Time_playing_kit_6 As String,  _
                    ByVal _kills_using_kit__0 As Long,  _
                    ByVal _kills_using_kit__1 As Long,  _
                    ByVal _kills_using_kit__2 As Long,  _
                    ByVal _kills_using_kit__3 As Long,  _
                    ByVal _kills_using_kit__4 As Long,  _
                    ByVal _kills_using_kit__5 As Long,  _
                    ByVal _kills_using_kit__6 As Long,  _
                    ByVal _deaths_using_kit__0 As Long,  _
                    ByVal _deaths_using_kit__1 As Long,  _
                    ByVal _deaths_using_kit__2 As Long,  _
                    ByVal _deaths_using_kit__3 As Long,  _
                    ByVal _deaths_using_kit__4 As Long,  _
                    ByVal _deaths_using_kit__5 As Long,  _
                    ByVal _deaths_using_kit__6 As Long,  _
                    ByVal _Kill_death_ratio_using_kit_0 As String,  _
                    ByVal _Kill_death_ratio_using_kit_1 As String,  _
                    ByVal _Kill_death_ratio_using_kit_2 As String,  _
                    ByVal _Kill_death_ratio_using_kit_3 As String,  _
                    ByVal _Kill_death_ratio_using_kit_4 As String,  _
                    ByVal _Kill_death_ratio_using_kit_5 As String,  _
                    ByVal _Kill_death_ratio_using_kit_6 As String,  _
                    ByVal _Time_using_vehicle_0 As String,  _
                    ByVal _Time_using_vehicle_1 As String,  _
                    ByVal _Time_using_vehicle_2 As String,  _
                    ByVal _Time_using_vehicle_3 As String,  _
                    ByVal _Time_using_vehicle_4 As String,  _
                    ByVal _Time_using_vehicle_5 As String,  _
                    ByVal _Time_using_vehicle_6 As String,  _
                    ByVal _kills_with_vehicle_0 As Long,  _
                    ByVal _kills_with_vehicle_1 As Long,  _
                    ByVal _kills_with_vehicle_2 As Long,  _
                    ByVal _kills_with_vehicle_3 As Long,  _
                    ByVal _kills_with_vehicle_4 As Long,  _
                    ByVal _kills_with_vehicle_5 As Long,  _
                    ByVal _kills_with_vehicle_6 As Long,  _
                    ByVal _deaths_by_vehicle_0 As Long,  _
                    ByVal _deaths_by_vehicle_1 As Long,  _
                    ByVal _deaths_by_vehicle_2 As Long,  _
                    ByVal _deaths_by_vehicle_3 As Long,  _
                    ByVal _deaths_by_vehicle_4 As Long,  _
                    ByVal _deaths_by_vehicle_5 As Long,  _
                    ByVal _deaths_by_vehicle_6 As Long,  _
                    ByVal _Accuracy_with_vehicle_0 As Single,  _
                    ByVal _Accuracy_with_vehicle_1 As Single,  _
                    ByVal _Accuracy_with_vehicle_2 As Single,  _
                    ByVal _Accuracy_with_vehicle_3 As Single,  _
                    ByVal _Accuracy_with_vehicle_4 As Single,  _
                    ByVal _Accuracy_with_vehicle_5 As Single,  _
                    ByVal _Accuracy_with_vehicle_6 As Single,  _
                    ByVal _roadkills_with_vehicle_0 As Long,  _
                    ByVal _roadkills_with_vehicle_1 As Long,  _
                    ByVal _roadkills_with_vehicle_2 As Long,  _
                    ByVal _roadkills_with_vehicle_3 As Long,  _
                    ByVal _roadkills_with_vehicle_4 As Long,  _
                    ByVal _roadkills_with_vehicle_5 As Long,  _
                    ByVal _roadkills_with_vehicle_6 As Long,  _
                    ByVal Road_kill_with_vehicle_ As Long,  _
                    ByVal _Time_using_weapon_0 As String,  _
                    ByVal _Time_using_weapon_1 As String,  _
                    ByVal _Time_using_weapon_2 As String,  _
                    ByVal _Time_using_weapon_3 As String,  _
                    ByVal _Time_using_weapon_4 As String,  _
                    ByVal _Time_using_weapon_5 As String,  _
                    ByVal _Time_using_weapon_6 As String,  _
                    ByVal _Time_using_weapon_7 As String,  _
                    ByVal _Time_using_weapon_8 As String,  _
                    ByVal _Time_using_weapon_9 As String,  _
                    ByVal _Time_using_weapon_10 As String,  _
                    ByVal _Time_using_weapon_11 As String,  _
                    ByVal _Time_using_weapon_12 As String,  _
                    ByVal _kills_with_weapon_0 As Long,  _
                    ByVal _kills_with_weapon_1 As Long,  _
                    ByVal _kills_with_weapon_2 As Long,  _
                    ByVal _kills_with_weapon_3 As Long,  _
                    ByVal _kills_with_weapon_4 As Long,  _
                    ByVal _kills_with_weapon_5 As Long,  _
                    ByVal _kills_with_weapon_6 As Long,  _
                    ByVal _kills_with_weapon_7 As Long,  _
                    ByVal _kills_with_weapon_8 As Long,  _
                    ByVal _kills_with_weapon_9 As Long,  _
                    ByVal _kills_with_weapon_10 As Long,  _
                    ByVal _kills_with_weapon_11 As Long,  _
                    ByVal _kills_with_weapon_12 As Long,  _
                    ByVal _deaths_by_weapon_0 As Long,  _
                    ByVal _deaths_by_weapon_1 As Long,  _
                    ByVal _deaths_by_weapon_2 As Long,  _
                    ByVal _deaths_by_weapon_3 As Long,  _
                    ByVal _deaths_by_weapon_4 As Long,  _
                    ByVal _deaths_by_weapon_5 As Long,  _
                    ByVal _deaths_by_weapon_6 As Long,  _
                    ByVal _deaths_by_weapon_7 As Long,  _
                    ByVal _deaths_by_weapon_8 As Long,  _
                    ByVal _deaths_by_weapon_9 As Long,  _
                    ByVal _deaths_by_weapon_10 As Long,  _
                    ByVal _deaths_by_weapon_11 As Long,  _
                    ByVal _deaths_by_weapon_12 As Long,  _
                    ByVal _Accuracy_with_weapon_0 As Single,  _
                    ByVal _Accuracy_with_weapon_1 As Single,  _
                    ByVal _Accuracy_with_weapon_2 As Single,  _
                    ByVal _Accuracy_with_weapon_3 As Single,  _
                    ByVal _Accuracy_with_weapon_4 As Single,  _
                    ByVal _Accuracy_with_weapon_5 As Single,  _
                    ByVal _Accuracy_with_weapon_6 As Single,  _
                    ByVal _Accuracy_with_weapon_7 As Single,  _
                    ByVal _Accuracy_with_weapon_8 As Single,  _
                    ByVal _Accuracy_with_weapon_9 As Single,  _
                    ByVal _Accuracy_with_weapon_10 As Single,  _
                    ByVal _Accuracy_with_weapon_11 As Single,  _
                    ByVal _Accuracy_with_weapon_12 As Single,  _
                    ByVal Teamwork_score_ As Long,  _
                    ByVal times_captured_control_point As Long,  _
                    ByVal assists_capturing_control_point As Long,  _
                    ByVal times_defended_control_point As Long,  _
                    ByVal heals As Long,  _
                    ByVal revives As Long,  _
                    ByVal resupplies As Long,  _
                    ByVal repairs As Long,  _
                    ByVal tgte As String,  _
                    ByVal Driver_special_ability As String,  _
                    ByVal kill_assists_as_driver As Long,  _
                    ByVal kill_assists_as_passenger As Long,  _
                    ByVal Combat_score As Long,  _
                    ByVal _Overall_small_arms_accuracy As Single,  _
                    ByVal kills As Long,  _
                    ByVal kill_assists As Long,  _
                    ByVal deaths As Long,  _
                    ByVal suicides As Long,  _
                    ByVal Best_kill_streak As Long,  _
                    ByVal Worst_death_streak_ As Long,  _
                    ByVal Top_victim_in_round_ As String,  _
                    ByVal Top_opponent_in_round As String,  _
                    ByVal kills_per_minute As Decimal,  _
                    ByVal deaths_per_minute As Decimal,  _
                    ByVal Overall_score_per_minute As Decimal,  _
                    ByVal kills_per_round_played As Decimal,  _
                    ByVal deaths_per_round_played As Decimal,  _
                    ByVal Commander_score As Long,  _
                    ByVal Time_as_commander As String,  _
                    ByVal Best_round_map As String,  _
                    ByVal Best_round_score As Long,  _
                    ByVal _Best_round_score_on_this_map__0 As Long,  _
                    ByVal _Best_round_score_on_this_map__1 As Long,  _
                    ByVal _Best_round_score_on_this_map__2 As Long,  _
                    ByVal _Best_round_score_on_this_map__3 As Long,  _
                    ByVal _Best_round_score_on_this_map__4 As Long,  _
                    ByVal _Best_round_score_on_this_map__5 As Long,  _
                    ByVal _Best_round_score_on_this_map__6 As Long,  _
                    ByVal _Best_round_score_on_this_map__100 As Long,  _
                    ByVal _Best_round_score_on_this_map__101 As Long,  _
                    ByVal _Best_round_score_on_this_map__102 As Long,  _
                    ByVal _Best_round_score_on_this_map__103 As Long,  _
                    ByVal _Best_round_score_on_this_map__104 As Long,  _
                    ByVal _Best_round_score_on_this_map__105 As Long,  _
                    ByVal _wins_on_this_map_0 As Long,  _
                    ByVal _wins_on_this_map_1 As Long,  _
                    ByVal _wins_on_this_map_2 As Long,  _
                    ByVal _wins_on_this_map_3 As Long,  _
                    ByVal _wins_on_this_map_4 As Long,  _
                    ByVal _wins_on_this_map_5 As Long,  _
                    ByVal _wins_on_this_map_6 As Long,  _
                    ByVal _wins_on_this_map_100 As Long,  _
                    ByVal _wins_on_this_map_101 As Long,  _
                    ByVal _wins_on_this_map_102 As Long,  _
                    ByVal _wins_on_this_map_103 As Long,  _
                    ByVal _wins_on_this_map_104 As Long,  _
                    ByVal _wins_on_this_map_105 As Long,  _
                    ByVal _losses_on_this_map_0 As Long,  _
                    ByVal _losses_on_this_map_1 As Long,  _
                    ByVal _losses_on_this_map_2 As Long,  _
                    ByVal _losses_on_this_map_3 As Long,  _
                    ByVal _losses_on_this_map_4 As Long,  _
                    ByVal _losses_on_this_map_5 As Long,  _
                    ByVal _losses_on_this_map_6 As Long,  _
                    ByVal _losses_on_this_map_100 As Long,  _
                    ByVal _losses_on_this_map_101 As Long,  _
                    ByVal _losses_on_this_map_102 As Long,  _
                    ByVal _losses_on_this_map_103 As Long,  _
                    ByVal _losses_on_this_map_104 As Long,  _
                    ByVal _losses_on_this_map_105 As Long,  _
                    ByVal _Time_on_this_map_0 As String,  _
                    ByVal _Time_on_this_map_1 As String,  _
                    ByVal _Time_on_this_map_2 As String,  _
                    ByVal _Time_on_this_map_3 As String,  _
                    ByVal _Time_on_this_map_4 As String,  _
                    ByVal _Time_on_this_map_5 As String,  _
                    ByVal _Time_on_this_map_6 As String,  _
                    ByVal _Time_on_this_map_100 As String,  _
                    ByVal _Time_on_this_map_101 As String,  _
                    ByVal _Time_on_this_map_102 As String,  _
                    ByVal _Time_on_this_map_103 As String,  _
                    ByVal _Time_on_this_map_104 As String,  _
                    ByVal _Time_on_this_map_105 As String,  _
                    ByVal _completed_on_this_map_0 As String,  _
                    ByVal _completed_on_this_map_1 As String,  _
                    ByVal _completed_on_this_map_2 As String,  _
                    ByVal _completed_on_this_map_3 As String,  _
                    ByVal _completed_on_this_map_4 As String,  _
                    ByVal _completed_on_this_map_5 As String,  _
                    ByVal _completed_on_this_map_6 As String,  _
                    ByVal _completed_on_this_map_100 As String,  _
                    ByVal _completed_on_this_map_101 As String,  _
                    ByVal _completed_on_this_map_102 As String,  _
                    ByVal _completed_on_this_map_103 As String,  _
                    ByVal _completed_on_this_map_104 As String,  _
                    ByVal _completed_on_this_map_105 As String,  _
                    ByVal _incomplete_on_this_map_0 As String,  _
                    ByVal _incomplete_on_this_map_1 As String,  _
                    ByVal _incomplete_on_this_map_2 As String,  _
                    ByVal _incomplete_on_this_map_3 As String,  _
                    ByVal _incomplete_on_this_map_4 As String,  _
                    ByVal _incomplete_on_this_map_5 As String,  _
                    ByVal _incomplete_on_this_map_6 As String,  _
                    ByVal _incomplete_on_this_map_100 As String,  _
                    ByVal _incomplete_on_this_map_101 As String,  _
                    ByVal _incomplete_on_this_map_102 As String,  _
                    ByVal _incomplete_on_this_map_103 As String,  _
                    ByVal _incomplete_on_this_map_104 As String,  _
                    ByVal _incomplete_on_this_map_105 As String,  _
                    ByVal _Server_IP_or_name_0 As String,  _
                    ByVal _Server_IP_or_name_1 As String,  _
                    ByVal _Server_IP_or_name_2 As String,  _
                    ByVal _Server_IP_or_name_3 As String,  _
                    ByVal _Server_IP_or_name_4 As String,  _
                    ByVal _Server_IP_or_name_5 As String,  _
                    ByVal _Server_IP_or_name_6 As String,  _
                    ByVal _Server_IP_or_name_7 As String,  _
                    ByVal _Server_IP_or_name_8 As String,  _
                    ByVal _Server_IP_or_name_9 As String,  _
                    ByVal times_kicked As Long,  _
                    ByVal times_banned As Long,  _
                    ByVal KDR As Single) As PlayerInfoRow
            Dim rowPlayerInfoRow As PlayerInfoRow = CType(Me.NewRow, PlayerInfoRow)
            Dim columnValuesArray() As Object = New Object() {pid, nick, Global_score, Date_joined, wins, losses, Game_mode_0, Game_mode_1, Game_mode_2, Total_time_played, Rank, Favorite_kit, Favorite_map, Favorite_vehicle, Favorite_weapon, _Time_in_army__0, _Time_in_army__1, _Time_in_army__2, _wins_in_army__0, _wins_in_army__1, _wins_in_army__2, _losses_in_army__0, _losses_in_army__1, _losses_in_army__2, _Best_round_score_in_army__0, _Best_round_score_in_army__1, _Best_round_score_in_army__2, _Time_playing_kit_0, _Time_playing_kit_1, _Time_playing_kit_2, _Time_playing_kit_3, _Time_playing_kit_4, _Time_playing_kit_5, _Time_playing_kit_6, _kills_using_kit__0, _kills_using_kit__1, _kills_using_kit__2, _kills_using_kit__3, _kills_using_kit__4, _kills_using_kit__5, _kills_using_kit__6, _deaths_using_kit__0, _deaths_using_kit__1, _deaths_using_kit__2, _deaths_using_kit__3, _deaths_using_kit__4, _deaths_using_kit__5, _deaths_using_kit__6, _Kill_death_ratio_using_kit_0, _Kill_death_ratio_using_kit_1, _Kill_death_ratio_using_kit_2, _Kill_death_ratio_using_kit_3, _Kill_death_ratio_using_kit_4, _Kill_death_ratio_using_kit_5, _Kill_death_ratio_using_kit_6, _Time_using_vehicle_0, _Time_using_vehicle_1, _Time_using_vehicle_2, _Time_using_vehicle_3, _Time_using_vehicle_4, _Time_using_vehicle_5, _Time_using_vehicle_6, _kills_with_vehicle_0, _kills_with_vehicle_1, _kills_with_vehicle_2, _kills_with_vehicle_3, _kills_with_vehicle_4, _kills_with_vehicle_5, _kills_with_vehicle_6, _deaths_by_vehicle_0, _deaths_by_vehicle_1, _deaths_by_vehicle_2, _deaths_by_vehicle_3, _deaths_by_vehicle_4, _deaths_by_vehicle_5, _deaths_by_vehicle_6, _Accuracy_with_vehicle_0, _Accuracy_with_vehicle_1, _Accuracy_with_vehicle_2, _Accuracy_with_vehicle_3, _Accuracy_with_vehicle_4, _Accuracy_with_vehicle_5, _Accuracy_with_vehicle_6, _roadkills_with_vehicle_0, _roadkills_with_vehicle_1, _roadkills_with_vehicle_2, _roadkills_with_vehicle_3, _roadkills_with_vehicle_4, _roadkills_with_vehicle_5, _roadkills_with_vehicle_6, Road_kill_with_vehicle_, _Time_using_weapon_0, _Time_using_weapon_1, _Time_using_weapon_2, _Time_using_weapon_3, _Time_using_weapon_4, _Time_using_weapon_5, _Time_using_weapon_6, _Time_using_weapon_7, _Time_using_weapon_8, _Time_using_weapon_9, _Time_using_weapon_10, _Time_using_weapon_11, _Time_using_weapon_12, _kills_with_weapon_0, _kills_with_weapon_1, _kills_with_weapon_2, _kills_with_weapon_3, _kills_with_weapon_4, _kills_with_weapon_5, _kills_with_weapon_6, _kills_with_weapon_7, _kills_with_weapon_8, _kills_with_weapon_9, _kills_with_weapon_10, _kills_with_weapon_11, _kills_with_weapon_12, _deaths_by_weapon_0, _deaths_by_weapon_1, _deaths_by_weapon_2, _deaths_by_weapon_3, _deaths_by_weapon_4, _deaths_by_weapon_5, _deaths_by_weapon_6, _deaths_by_weapon_7, _deaths_by_weapon_8, _deaths_by_weapon_9, _deaths_by_weapon_10, _deaths_by_weapon_11, _deaths_by_weapon_12, _Accuracy_with_weapon_0, _Accuracy_with_weapon_1, _Accuracy_with_weapon_2, _Accuracy_with_weapon_3, _Accuracy_with_weapon_4, _Accuracy_with_weapon_5, _Accuracy_with_weapon_6, _Accuracy_with_weapon_7, _Accuracy_with_weapon_8, _Accuracy_with_weapon_9, _Accuracy_with_weapon_10, _Accuracy_with_weapon_11, _Accuracy_with_weapon_12, Teamwork_score_, times_captured_control_point, assists_capturing_control_point, times_defended_control_point, heals, revives, resupplies, repairs, tgte, Driver_special_ability, kill_assists_as_driver, kill_assists_as_passenger, Combat_score, _Overall_small_arms_accuracy, kills, kill_assists, deaths, suicides, Best_kill_streak, Worst_death_streak_, Top_victim_in_round_, Top_opponent_in_round, kills_per_minute, deaths_per_minute, Overall_score_per_minute, kills_per_round_played, deaths_per_round_played, Commander_score, Time_as_commander, Best_round_map, Best_round_score, _Best_round_score_on_this_map__0, _Best_round_score_on_this_map__1, _Best_round_score_on_this_map__2, _Best_round_score_on_this_map__3, _Best_round_score_on_this_map__4, _Best_round_score_on_this_map__5, _Best_round_score_on_this_map__6, _Best_round_score_on_this_map__100, _Best_round_score_on_this_map__101, _Best_round_score_on_this_map__102, _Best_round_score_on_this_map__103, _Best_round_score_on_this_map__104, _Best_round_score_on_this_map__105, _wins_on_this_map_0, _wins_on_this_map_1, _wins_on_this_map_2, _wins_on_this_map_3, _wins_on_this_map_4, _wins_on_this_map_5, _wins_on_this_map_6, _wins_on_this_map_100, _wins_on_this_map_101, _wins_on_this_map_102, _wins_on_this_map_103, _wins_on_this_map_104, _wins_on_this_map_105, _losses_on_this_map_0, _losses_on_this_map_1, _losses_on_this_map_2, _losses_on_this_map_3, _losses_on_this_map_4, _losses_on_this_map_5, _losses_on_this_map_6, _losses_on_this_map_100, _losses_on_this_map_101, _losses_on_this_map_102, _losses_on_this_map_103, _losses_on_this_map_104, _losses_on_this_map_105, _Time_on_this_map_0, _Time_on_this_map_1, _Time_on_this_map_2, _Time_on_this_map_3, _Time_on_this_map_4, _Time_on_this_map_5, _Time_on_this_map_6, _Time_on_this_map_100, _Time_on_this_map_101, _Time_on_this_map_102, _Time_on_this_map_103, _Time_on_this_map_104, _Time_on_this_map_105, _completed_on_this_map_0, _completed_on_this_map_1, _completed_on_this_map_2, _completed_on_this_map_3, _completed_on_this_map_4, _completed_on_this_map_5, _completed_on_this_map_6, _completed_on_this_map_100, _completed_on_this_map_101, _completed_on_this_map_102, _completed_on_this_map_103, _completed_on_this_map_104, _completed_on_this_map_105, _incomplete_on_this_map_0, _incomplete_on_this_map_1, _incomplete_on_this_map_2, _incomplete_on_this_map_3, _incomplete_on_this_map_4, _incomplete_on_this_map_5, _incomplete_on_this_map_6, _incomplete_on_this_map_100, _incomplete_on_this_map_101, _incomplete_on_this_map_102, _incomplete_on_this_map_103, _incomplete_on_this_map_104, _incomplete_on_this_map_105, _Server_IP_or_name_0, _Server_IP_or_name_1, _Server_IP_or_name_2, _Server_IP_or_name_3, _Server_IP_or_name_4, _Server_IP_or_name_5, _Server_IP_or_name_6, _Server_IP_or_name_7, _Server_IP_or_name_8, _Server_IP_or_name_9, times_kicked, times_banned, KDR}
            rowPlayerInfoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPlayerInfoRow)
            Return rowPlayerInfoRow
        End Function
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PlayerInfoDataTable = CType(MyBase.Clone, PlayerInfoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PlayerInfoDataTable
        End Function
        
    End Class
    
End Class
