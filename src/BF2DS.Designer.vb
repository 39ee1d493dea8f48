Option Explicit On
Option Strict On

Partial Public Class BF2DS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PlayerInfoDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Friend ReadOnly Property _roadkills_with_vehicle_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_roadkills_with_vehicle_2
            End Get
        End Property
        
        Friend ReadOnly Property _roadkills_with_vehicle_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_roadkills_with_vehicle_3
            End Get
        End Property
        
        Friend ReadOnly Property _roadkills_with_vehicle_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_roadkills_with_vehicle_4
            End Get
        End Property
        
        Friend ReadOnly Property _roadkills_with_vehicle_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_roadkills_with_vehicle_5
            End Get
        End Property
        
        Friend ReadOnly Property _roadkills_with_vehicle_6Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_roadkills_with_vehicle_6
            End Get
        End Property
        
        Friend ReadOnly Property Road_kill_with_vehicle_Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRoad_kill_with_vehicle_
            End Get
        End Property
        
        Friend ReadOnly Property _Time_using_weapon_0Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_Time_using_weapon_0
            End Get
        End Property
        
        Friend ReadOnly Property _Time_using_weapon_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_Time_using_weapon_1
            End Get
        End Property
        
        Friend ReadOnly Property _Time_using_weapon_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_Time_using_weapon_2
            End Get
        End Property
        
        Friend ReadOnly Property _Time_using_weapon_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_Time_using_weapon_3
            End Get
        End Property
        
        Friend ReadOnly Property _Time_using_weapon_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_Time_using_weapon_4
            End Get
        End Property
        
        Friend ReadOnly Property _Time_using_weapon_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_Time_using_weapon_5
            End Get
        End Property
        
        Friend ReadOnly Property _Time_using_weapon_6Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_Time_using_weapon_6
            End Get
        End Property
        
        Friend ReadOnly Property _Time_using_weapon_7Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_Time_using_weapon_7
            End Get
        End Property
        
        Friend ReadOnly Property _Time_using_weapon_8Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_Time_using_weapon_8
            End Get
        End Property
        
        Friend ReadOnly Property _Time_using_weapon_9Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_Time_using_weapon_9
            End Get
        End Property
        
        Friend ReadOnly Property _Time_using_weapon_10Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_Time_using_weapon_10
            End Get
        End Property
        
        Friend ReadOnly Property _Time_using_weapon_11Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_Time_using_weapon_11
            End Get
        End Property
        
        Friend ReadOnly Property _Time_using_weapon_12Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_Time_using_weapon_12
            End Get
        End Property
        
        Friend ReadOnly Property _kills_with_weapon_0Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_kills_with_weapon_0
            End Get
        End Property
        
        Friend ReadOnly Property _kills_with_weapon_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_kills_with_weapon_1
            End Get
        End Property
        
        Friend ReadOnly Property _kills_with_weapon_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_kills_with_weapon_2
            End Get
        End Property
        
        Friend ReadOnly Property _kills_with_weapon_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_kills_with_weapon_3
            End Get
        End Property
        
        Friend ReadOnly Property _kills_with_weapon_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_kills_with_weapon_4
            End Get
        End Property
        
        Friend ReadOnly Property _kills_with_weapon_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_kills_with_weapon_5
            End Get
        End Property
        
        Friend ReadOnly Property _kills_with_weapon_6Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_kills_with_weapon_6
            End Get
        End Property
        
        Friend ReadOnly Property _kills_with_weapon_7Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_kills_with_weapon_7
            End Get
        End Property
        
        Friend ReadOnly Property _kills_with_weapon_8Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_kills_with_weapon_8
            End Get
        End Property
        
        Friend ReadOnly Property _kills_with_weapon_9Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_kills_with_weapon_9
            End Get
        End Property
        
        Friend ReadOnly Property _kills_with_weapon_10Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_kills_with_weapon_10
            End Get
        End Property
        
        Friend ReadOnly Property _kills_with_weapon_11Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_kills_with_weapon_11
            End Get
        End Property
        
        Friend ReadOnly Property _kills_with_weapon_12Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_kills_with_weapon_12
            End Get
        End Property
        
        Friend ReadOnly Property _deaths_by_weapon_0Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_deaths_by_weapon_0
            End Get
        End Property
        
        Friend ReadOnly Property _deaths_by_weapon_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_deaths_by_weapon_1
            End Get
        End Property
        
        Friend ReadOnly Property _deaths_by_weapon_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_deaths_by_weapon_2
            End Get
        End Property
        
        Friend ReadOnly Property _deaths_by_weapon_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_deaths_by_weapon_3
            End Get
        End Property
        
        Friend ReadOnly Property _deaths_by_weapon_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_deaths_by_weapon_4
            End Get
        End Property
        
        Friend ReadOnly Property _deaths_by_weapon_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_deaths_by_weapon_5
            End Get
        End Property
        
        Friend ReadOnly Property _deaths_by_weapon_6Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_deaths_by_weapon_6
            End Get
        End Property
        
        Friend ReadOnly Property _deaths_by_weapon_7Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_deaths_by_weapon_7
            End Get
        End Property
        
        Friend ReadOnly Property _deaths_by_weapon_8Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_deaths_by_weapon_8
            End Get
        End Property
        
        Friend ReadOnly Property _deaths_by_weapon_9Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_deaths_by_weapon_9
            End Get
        End Property
        
        Friend ReadOnly Property _deaths_by_weapon_10Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_deaths_by_weapon_10
            End Get
        End Property
        
        Friend ReadOnly Property _deaths_by_weapon_11Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_deaths_by_weapon_11
            End Get
        End Property
        
        Friend ReadOnly Property _deaths_by_weapon_12Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_deaths_by_weapon_12
            End Get
        End Property
        
        Friend ReadOnly Property _Accuracy_with_weapon_0Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_Accuracy_with_weapon_0
            End Get
        End Property
        
        Friend ReadOnly Property _Accuracy_with_weapon_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_Accuracy_with_weapon_1
            End Get
        End Property
        
        Friend ReadOnly Property _Accuracy_with_weapon_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_Accuracy_with_weapon_2
            End Get
        End Property
        
        Friend ReadOnly Property _Accuracy_with_weapon_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_Accuracy_with_weapon_3
            End Get
        End Property
        
        Friend ReadOnly Property _Accuracy_with_weapon_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_Accuracy_with_weapon_4
            End Get
        End Property
        
        Friend ReadOnly Property _Accuracy_with_weapon_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_Accuracy_with_weapon_5
            End Get
        End Property
        
        Friend ReadOnly Property _Accuracy_with_weapon_6Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_Accuracy_with_weapon_6
            End Get
        End Property
        
        Friend ReadOnly Property _Accuracy_with_weapon_7Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_Accuracy_with_weapon_7
            End Get
        End Property
        
        Friend ReadOnly Property _Accuracy_with_weapon_8Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_Accuracy_with_weapon_8
            End Get
        End Property
        
        Friend ReadOnly Property _Accuracy_with_weapon_9Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_Accuracy_with_weapon_9
            End Get
        End Property
        
        Friend ReadOnly Property _Accuracy_with_weapon_10Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_Accuracy_with_weapon_10
            End Get
        End Property
        
        Friend ReadOnly Property _Accuracy_with_weapon_11Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_Accuracy_with_weapon_11
            End Get
        End Property
        
        Friend ReadOnly Property _Accuracy_with_weapon_12Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_Accuracy_with_weapon_12
            End Get
        End Property
        
        Friend ReadOnly Property Teamwork_score_Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTeamwork_score_
            End Get
        End Property
        
        Friend ReadOnly Property times_captured_control_pointColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntimes_captured_control_point
            End Get
        End Property
        
        Friend ReadOnly Property assists_capturing_control_pointColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnassists_capturing_control_point
            End Get
        End Property
        
        Friend ReadOnly Property times_defended_control_pointColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntimes_defended_control_point
            End Get
        End Property
        
        Friend ReadOnly Property healsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnheals
            End Get
        End Property
        
        Friend ReadOnly Property revivesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrevives
            End Get
        End Property
        
        Friend ReadOnly Property resuppliesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresupplies
            End Get
        End Property
        
        Friend ReadOnly Property repairsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrepairs
            End Get
        End Property
        
        Friend ReadOnly Property tgteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntgte
            End Get
        End Property
        
        Friend ReadOnly Property Driver_special_abilityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDriver_special_ability
            End Get
        End Property
        
        Friend ReadOnly Property kill_assists_as_driverColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkill_assists_as_driver
            End Get
        End Property
        
        Friend ReadOnly Property kill_assists_as_passengerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkill_assists_as_passenger
            End Get
        End Property
        
        Friend ReadOnly Property Combat_scoreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCombat_score
            End Get
        End Property
        
        Friend ReadOnly Property _Overall_small_arms_accuracyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column_Overall_small_arms_accuracy
            End Get
        End Property
        
        Friend ReadOnly Property killsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkills
            End Get
        End Property
        
        Friend ReadOnly Property kill_assistsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkill_assists
            End Get
        End Property
        
        Friend ReadOnly Property deathsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndeaths
            End Get
        End Property
        
        Friend ReadOnly Property suicidesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsuicides
            End Get
        End Property
        
        Friend ReadOnly Property Best_kill_streakColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBest_kill_streak
            End Get
        End Property
        
        Friend ReadOnly Property Worst_death_streak_Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnWorst_death_streak_
            End Get
        End Property
        
        Friend ReadOnly Property Top_victim_in_round_Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTop_victim_in_round_
            End Get
        End Property
        
        Friend ReadOnly Property Top_opponent_in_roundColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTop_opponent_in_round
            End Get
        End Property
        
        Friend ReadOnly Property kills_per_minuteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkills_per_minute
            End Get
        End Property
        
        Friend ReadOnly Property deaths_per_minuteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndeaths_per_minute
            End Get
        End Property
        
        Friend ReadOnly Property Overall_score_per_minuteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOverall_score_per_minute
            End Get
        End Property
        
        Friend ReadOnly Property kills_per_round_playedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkills_per_round_played
            End Get
        End Property
        
        Friend ReadOnly Property deaths_per_round_playedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndeaths_per_round_played
            End Get
        End Property
        
        Friend ReadOnly Property Commander_scoreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCommander_score
            End Get
        End Property
        
        Friend ReadOnly Property Time_as_commanderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTime_as_commander
            End Get
        End Property
        
        Friend ReadOnly Property Best_round_mapColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBest_round_map
            End Get
        End Property
        
        Friend ReadOnly Property Best_round_scoreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBest_round_score
            End Get
        End Property
        
        Friend ReadOnly Property _Best_round_score_on_this_map__0Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_Best_round_score_on_this_map__0
            End Get
        End Property
        
        Friend ReadOnly Property _Best_round_score_on_this_map__1Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_Best_round_score_on_this_map__1
            End Get
        End Property
        
        Friend ReadOnly Property _Best_round_score_on_this_map__2Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_Best_round_score_on_this_map__2
            End Get
        End Property
        
        Friend ReadOnly Property _Best_round_score_on_this_map__3Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_Best_round_score_on_this_map__3
            End Get
        End Property
        
        Friend ReadOnly Property _Best_round_score_on_this_map__4Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_Best_round_score_on_this_map__4
            End Get
        End Property
        
        Friend ReadOnly Property _Best_round_score_on_this_map__5Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_Best_round_score_on_this_map__5
            End Get
        End Property
        
        Friend ReadOnly Property _Best_round_score_on_this_map__6Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_Best_round_score_on_this_map__6
            End Get
        End Property
        
        Friend ReadOnly Property _Best_round_score_on_this_map__100Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_Best_round_score_on_this_map__100
            End Get
        End Property
        
        Friend ReadOnly Property _Best_round_score_on_this_map__101Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_Best_round_score_on_this_map__101
            End Get
        End Property
        
        Friend ReadOnly Property _Best_round_score_on_this_map__102Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_Best_round_score_on_this_map__102
            End Get
        End Property
        
        Friend ReadOnly Property _Best_round_score_on_this_map__103Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_Best_round_score_on_this_map__103
            End Get
        End Property
        
        Friend ReadOnly Property _Best_round_score_on_this_map__104Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_Best_round_score_on_this_map__104
            End Get
        End Property
        
        Friend ReadOnly Property _Best_round_score_on_this_map__105Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_Best_round_score_on_this_map__105
            End Get
        End Property
        
        Friend ReadOnly Property _wins_on_this_map_0Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_wins_on_this_map_0
            End Get
        End Property
        
        Friend ReadOnly Property _wins_on_this_map_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_wins_on_this_map_1
            End Get
        End Property
        
        Friend ReadOnly Property _wins_on_this_map_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_wins_on_this_map_2
            End Get
        End Property
        
        Friend ReadOnly Property _wins_on_this_map_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_wins_on_this_map_3
            End Get
        End Property
        
        Friend ReadOnly Property _wins_on_this_map_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_wins_on_this_map_4
            End Get
        End Property
        
        Friend ReadOnly Property _wins_on_this_map_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_wins_on_this_map_5
            End Get
        End Property
        
        Friend ReadOnly Property _wins_on_this_map_6Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_wins_on_this_map_6
            End Get
        End Property
        
        Friend ReadOnly Property _wins_on_this_map_100Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_wins_on_this_map_100
            End Get
        End Property
        
        Friend ReadOnly Property _wins_on_this_map_101Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_wins_on_this_map_101
            End Get
        End Property
        
        Friend ReadOnly Property _wins_on_this_map_102Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_wins_on_this_map_102
            End Get
        End Property
        
        Friend ReadOnly Property _wins_on_this_map_103Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_wins_on_this_map_103
            End Get
        End Property
        
        Friend ReadOnly Property _wins_on_this_map_104Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_wins_on_this_map_104
            End Get
        End Property
        
        Friend ReadOnly Property _wins_on_this_map_105Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_wins_on_this_map_105
            End Get
        End Property
        
        Friend ReadOnly Property _losses_on_this_map_0Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_losses_on_this_map_0
            End Get
        End Property
        
        Friend ReadOnly Property _losses_on_this_map_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_losses_on_this_map_1
            End Get
        End Property
        
        Friend ReadOnly Property _losses_on_this_map_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_losses_on_this_map_2
            End Get
        End Property
        
        Friend ReadOnly Property _losses_on_this_map_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_losses_on_this_map_3
            End Get
        End Property
        
        Friend ReadOnly Property _losses_on_this_map_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_losses_on_this_map_4
            End Get
        End Property
        
        Friend ReadOnly Property _losses_on_this_map_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_losses_on_this_map_5
            End Get
        End Property
        
        Friend ReadOnly Property _losses_on_this_map_6Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_losses_on_this_map_6
            End Get
        End Property
        
        Friend ReadOnly Property _losses_on_this_map_100Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_losses_on_this_map_100
            End Get
        End Property
        
        Friend ReadOnly Property _losses_on_this_map_101Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_losses_on_this_map_101
            End Get
        End Property
        
        Friend ReadOnly Property _losses_on_this_map_102Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_losses_on_this_map_102
            End Get
        End Property
        
        Friend ReadOnly Property _losses_on_this_map_103Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_losses_on_this_map_103
            End Get
        End Property
        
        Friend ReadOnly Property _losses_on_this_map_104Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_losses_on_this_map_104
            End Get
        End Property
        
        Friend ReadOnly Property _losses_on_this_map_105Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_losses_on_this_map_105
            End Get
        End Property
        
        Friend ReadOnly Property _Time_on_this_map_0Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_Time_on_this_map_0
            End Get
        End Property
        
        Friend ReadOnly Property _Time_on_this_map_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_Time_on_this_map_1
            End Get
        End Property
        
        Friend ReadOnly Property _Time_on_this_map_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_Time_on_this_map_2
            End Get
        End Property
        
        Friend ReadOnly Property _Time_on_this_map_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_Time_on_this_map_3
            End Get
        End Property
        
        Friend ReadOnly Property _Time_on_this_map_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_Time_on_this_map_4
            End Get
        End Property
        
        Friend ReadOnly Property _Time_on_this_map_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_Time_on_this_map_5
            End Get
        End Property
        
        Friend ReadOnly Property _Time_on_this_map_6Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_Time_on_this_map_6
            End Get
        End Property
        
        Friend ReadOnly Property _Time_on_this_map_100Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_Time_on_this_map_100
            End Get
        End Property
        
        Friend ReadOnly Property _Time_on_this_map_101Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_Time_on_this_map_101
            End Get
        End Property
        
        Friend ReadOnly Property _Time_on_this_map_102Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_Time_on_this_map_102
            End Get
        End Property
        
        Friend ReadOnly Property _Time_on_this_map_103Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_Time_on_this_map_103
            End Get
        End Property
        
        Friend ReadOnly Property _Time_on_this_map_104Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_Time_on_this_map_104
            End Get
        End Property
        
        Friend ReadOnly Property _Time_on_this_map_105Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_Time_on_this_map_105
            End Get
        End Property
        
        Friend ReadOnly Property _completed_on_this_map_0Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_completed_on_this_map_0
            End Get
        End Property
        
        Friend ReadOnly Property _completed_on_this_map_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_completed_on_this_map_1
            End Get
        End Property
        
        Friend ReadOnly Property _completed_on_this_map_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_completed_on_this_map_2
            End Get
        End Property
        
        Friend ReadOnly Property _completed_on_this_map_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_completed_on_this_map_3
            End Get
        End Property
        
        Friend ReadOnly Property _completed_on_this_map_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_completed_on_this_map_4
            End Get
        End Property
        
        Friend ReadOnly Property _completed_on_this_map_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_completed_on_this_map_5
            End Get
        End Property
        
        Friend ReadOnly Property _completed_on_this_map_6Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_completed_on_this_map_6
            End Get
        End Property
        
        Friend ReadOnly Property _completed_on_this_map_100Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_completed_on_this_map_100
            End Get
        End Property
        
        Friend ReadOnly Property _completed_on_this_map_101Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_completed_on_this_map_101
            End Get
        End Property
        
        Friend ReadOnly Property _completed_on_this_map_102Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_completed_on_this_map_102
            End Get
        End Property
        
        Friend ReadOnly Property _completed_on_this_map_103Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_completed_on_this_map_103
            End Get
        End Property
        
        Friend ReadOnly Property _completed_on_this_map_104Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_completed_on_this_map_104
            End Get
        End Property
        
        Friend ReadOnly Property _completed_on_this_map_105Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_completed_on_this_map_105
            End Get
        End Property
        
        Friend ReadOnly Property _incomplete_on_this_map_0Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_incomplete_on_this_map_0
            End Get
        End Property
        
        Friend ReadOnly Property _incomplete_on_this_map_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_incomplete_on_this_map_1
            End Get
        End Property
        
        Friend ReadOnly Property _incomplete_on_this_map_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_incomplete_on_this_map_2
            End Get
        End Property
        
        Friend ReadOnly Property _incomplete_on_this_map_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_incomplete_on_this_map_3
            End Get
        End Property
        
        Friend ReadOnly Property _incomplete_on_this_map_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_incomplete_on_this_map_4
            End Get
        End Property
        
        Friend ReadOnly Property _incomplete_on_this_map_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_incomplete_on_this_map_5
            End Get
        End Property
        
        Friend ReadOnly Property _incomplete_on_this_map_6Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_incomplete_on_this_map_6
            End Get
        End Property
        
        Friend ReadOnly Property _incomplete_on_this_map_100Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_incomplete_on_this_map_100
            End Get
        End Property
        
        Friend ReadOnly Property _incomplete_on_this_map_101Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_incomplete_on_this_map_101
            End Get
        End Property
        
        Friend ReadOnly Property _incomplete_on_this_map_102Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_incomplete_on_this_map_102
            End Get
        End Property
        
        Friend ReadOnly Property _incomplete_on_this_map_103Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_incomplete_on_this_map_103
            End Get
        End Property
        
        Friend ReadOnly Property _incomplete_on_this_map_104Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_incomplete_on_this_map_104
            End Get
        End Property
        
        Friend ReadOnly Property _incomplete_on_this_map_105Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_incomplete_on_this_map_105
            End Get
        End Property
        
        Friend ReadOnly Property _Server_IP_or_name_0Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_Server_IP_or_name_0
            End Get
        End Property
        
        Friend ReadOnly Property _Server_IP_or_name_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_Server_IP_or_name_1
            End Get
        End Property
        
        Friend ReadOnly Property _Server_IP_or_name_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_Server_IP_or_name_2
            End Get
        End Property
        
        Friend ReadOnly Property _Server_IP_or_name_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_Server_IP_or_name_3
            End Get
        End Property
        
        Friend ReadOnly Property _Server_IP_or_name_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_Server_IP_or_name_4
            End Get
        End Property
        
        Friend ReadOnly Property _Server_IP_or_name_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_Server_IP_or_name_5
            End Get
        End Property
        
        Friend ReadOnly Property _Server_IP_or_name_6Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_Server_IP_or_name_6
            End Get
        End Property
        
        Friend ReadOnly Property _Server_IP_or_name_7Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_Server_IP_or_name_7
            End Get
        End Property
        
        Friend ReadOnly Property _Server_IP_or_name_8Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_Server_IP_or_name_8
            End Get
        End Property
        
        Friend ReadOnly Property _Server_IP_or_name_9Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_Server_IP_or_name_9
            End Get
        End Property
        
        Friend ReadOnly Property times_kickedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntimes_kicked
            End Get
        End Property
        
        Friend ReadOnly Property times_bannedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntimes_banned
            End Get
        End Property
        
        Friend ReadOnly Property KDRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKDR
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As PlayerInfoRow
            Get
                Return CType(Me.Rows(index),PlayerInfoRow)
            End Get
        End Property
        
        Public Overloads Sub AddPlayerInfoRow(ByVal row As PlayerInfoRow)
            Me.Rows.Add(row)
        End Sub
        
    End Class
    
End Class
