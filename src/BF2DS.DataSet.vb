Option Strict Off
Option Explicit On

Partial Public Class BF2DS
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Typed handle on the PlayerInfo table. InitClass creates it and adds it to Tables once, and
    ''' the PlayerInfo property returns this same instance. Rows added through the property are
    ''' therefore rows of the table the DataSet holds.
    ''' </summary>
    Private tablePlayerInfo As PlayerInfoDataTable
    
    ''' <summary>
    ''' Typed handle on the Awards table, the child side of the PlayerInfoAwards link. InitClass
    ''' creates and registers it right after PlayerInfo, and the Awards property returns this
    ''' instance.
    ''' </summary>
    Private tableAwards As AwardsDataTable
    
    ''' <summary>
    ''' Navigation link from a PlayerInfo row to its Awards rows, matched on the two pid columns.
    ''' InitClass builds it with createConstraints set to False, so checking and cascading come from
    ''' the separately added foreign key, not from this object.
    ''' </summary>
    Private relationPlayerInfoAwards As Global.System.Data.DataRelation
    
    ''' <summary>
    ''' The constructor runs InitClass straight after the base DataSet exists. Both typed tables,
    ''' the foreign key and the relation are therefore in place before a caller can reach the
    ''' PlayerInfo or Awards properties.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.InitClass
    End Sub
    
    ''' <summary>
    ''' Returns the table stored by InitClass. On an instance built with the constructor above it is
    ''' already a member of Tables under the name "PlayerInfo".
    ''' </summary>
    Public ReadOnly Property PlayerInfo() As PlayerInfoDataTable
        Get
            Return Me.tablePlayerInfo
        End Get
    End Property
    
    ''' <summary>
    ''' Returns the Awards table stored by InitClass. Its pid column is tied to PlayerInfo's pid by
    ''' both the PlayerInfoAwards constraint and the relation.
    ''' </summary>
    Public ReadOnly Property Awards() As AwardsDataTable
        Get
            Return Me.tableAwards
        End Get
    End Property
    
    ''' <summary>
    ''' Builds the whole schema in a fixed order: name the set, create and register both tables, add
    ''' the foreign key to the child table, then add the relation. The tables must be in this set's
    ''' Tables before the relation is added, because DataRelationCollection rejects a relation whose
    ''' tables belong to another set or none.
    ''' </summary>
    Private Sub InitClass()
        ' DataSetName becomes the root element name when the set is written out with WriteXml, and
        ' it is the name matched when XML is read back with ReadXml.
        Me.DataSetName = "BF2DS"
        Me.tablePlayerInfo = New PlayerInfoDataTable
        ' The PlayerInfoDataTable constructor has already created the table's columns, so
        ' pidColumn can be read a few lines below without being Nothing.
        MyBase.Tables.Add(Me.tablePlayerInfo)
        Me.tableAwards = New AwardsDataTable
        ' Both tables are registered before any cross-table object is created; moving the
        ' constraint or relation code above these Add calls would break the rule that both ends
        ' share one DataSet.
        MyBase.Tables.Add(Me.tableAwards)
        ' Deleting a player row deletes his award rows.
        Dim fkc As Global.System.Data.ForeignKeyConstraint
        ' The parent column is PlayerInfo's pid and the child column is Awards' pid, and the two
        ' must have the same data type. A foreign key needs a single matching parent for each
        ' child value, so the parent pid values must stay unique across PlayerInfo rows.
        fkc = New Global.System.Data.ForeignKeyConstraint("PlayerInfoAwards", New Global.System.Data.DataColumn() {Me.tablePlayerInfo.pidColumn}, New Global.System.Data.DataColumn() {Me.tableAwards.pidColumn})
        ' The constraint is added to the child table's collection. While EnforceConstraints is on,
        ' adding an Awards row whose pid has no PlayerInfo match then throws: with players "3" and
        ' "5" present, an award with pid "7" is rejected.
        Me.tableAwards.Constraints.Add(fkc)
        ' AcceptRejectRule.None means AcceptChanges or RejectChanges on a PlayerInfo row leaves
        ' the row states of its Awards rows alone. Each table's pending changes must be committed
        ' or rolled back on their own.
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        ' Cascade on update keeps the link intact when a key changes: if a player's pid goes from
        ' "3" to "9", every Awards row that held "3" is rewritten to "9" instead of the change
        ' failing the constraint.
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        ' The last argument is False, so the relation itself creates no constraint. It only
        ' provides parent/child navigation, such as GetChildRows on a player row. Enforcement
        ' stays with the constraint configured above, including its cascade and accept/reject
        ' rules.
        Me.relationPlayerInfoAwards = New Global.System.Data.DataRelation("PlayerInfoAwards", New Global.System.Data.DataColumn() {Me.tablePlayerInfo.pidColumn}, New Global.System.Data.DataColumn() {Me.tableAwards.pidColumn}, false)
        ' The relation name must be unique within Relations. Adding also checks that both tables
        ' belong to this DataSet, which the earlier Tables.Add calls guarantee.
        Me.Relations.Add(Me.relationPlayerInfoAwards)
    End Sub
    
    Partial Public Class PlayerInfoDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Key column for the PlayerInfoAwards link. Awards rows find their player through this
        ''' column's value, so changing it cascades to the children and deleting its row removes
        ''' them.
        ''' </summary>
        Private columnpid As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Nickname column, a separate column from pid. The link to Awards uses pid only, so nick
        ''' values can repeat across rows without affecting the relation.
        ''' </summary>
        Private columnnick As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Overall totals (score, join date, wins, losses) are single unsuffixed columns, one value
        ''' per player row.
        ''' </summary>
        Private columnGlobal_score As Global.System.Data.DataColumn
        
        Private columnDate_joined As Global.System.Data.DataColumn
        
        Private columnwins As Global.System.Data.DataColumn
        
        Private columnlosses As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' First of three game-mode columns, with suffixes 0 to 2; any loop over them has to stop
        ''' at 2.
        ''' </summary>
        Private columnGame_mode_0 As Global.System.Data.DataColumn
        
        Private columnGame_mode_1 As Global.System.Data.DataColumn
        
        Private columnGame_mode_2 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Total playing time, rank and the four "Favorite" columns are single values per row,
        ''' unlike the indexed groups that follow.
        ''' </summary>
        Private columnTotal_time_played As Global.System.Data.DataColumn
        
        Private columnRank As Global.System.Data.DataColumn
        
        Private columnFavorite_kit As Global.System.Data.DataColumn
        
        Private columnFavorite_map As Global.System.Data.DataColumn
        
        Private columnFavorite_vehicle As Global.System.Data.DataColumn
        
        Private columnFavorite_weapon As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Four per-army groups follow (time, wins, losses, best round score), each with three
        ''' columns suffixed 0 to 2, for twelve columns in all.
        ''' </summary>
        Private column_Time_in_army__0 As Global.System.Data.DataColumn
        
        Private column_Time_in_army__1 As Global.System.Data.DataColumn
        
        Private column_Time_in_army__2 As Global.System.Data.DataColumn
        
        Private column_wins_in_army__0 As Global.System.Data.DataColumn
        
        Private column_wins_in_army__1 As Global.System.Data.DataColumn
        
        Private column_wins_in_army__2 As Global.System.Data.DataColumn
        
        Private column_losses_in_army__0 As Global.System.Data.DataColumn
        
        Private column_losses_in_army__1 As Global.System.Data.DataColumn
        
        Private column_losses_in_army__2 As Global.System.Data.DataColumn
        
        Private column_Best_round_score_in_army__0 As Global.System.Data.DataColumn
        
        Private column_Best_round_score_in_army__1 As Global.System.Data.DataColumn
        
        Private column_Best_round_score_in_army__2 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Four per-kit groups follow (time, kills, deaths, kill/death ratio), each with seven
        ''' columns suffixed 0 to 6, for twenty-eight columns in all.
        ''' </summary>
        Private column_Time_playing_kit_0 As Global.System.Data.DataColumn
        
        Private column_Time_playing_kit_1 As Global.System.Data.DataColumn
        
        Private column_Time_playing_kit_2 As Global.System.Data.DataColumn
        
        Private column_Time_playing_kit_3 As Global.System.Data.DataColumn
        
        Private column_Time_playing_kit_4 As Global.System.Data.DataColumn
        
        Private column_Time_playing_kit_5 As Global.System.Data.DataColumn
        
        Private column_Time_playing_kit_6 As Global.System.Data.DataColumn
        
        Private column_kills_using_kit__0 As Global.System.Data.DataColumn
        
        Private column_kills_using_kit__1 As Global.System.Data.DataColumn
        
        Private column_kills_using_kit__2 As Global.System.Data.DataColumn
        
        Private column_kills_using_kit__3 As Global.System.Data.DataColumn
        
        Private column_kills_using_kit__4 As Global.System.Data.DataColumn
        
        Private column_kills_using_kit__5 As Global.System.Data.DataColumn
        
        Private column_kills_using_kit__6 As Global.System.Data.DataColumn
        
        Private column_deaths_using_kit__0 As Global.System.Data.DataColumn
        
        Private column_deaths_using_kit__1 As Global.System.Data.DataColumn
        
        Private column_deaths_using_kit__2 As Global.System.Data.DataColumn
        
        Private column_deaths_using_kit__3 As Global.System.Data.DataColumn
        
        Private column_deaths_using_kit__4 As Global.System.Data.DataColumn
        
        Private column_deaths_using_kit__5 As Global.System.Data.DataColumn
        
        Private column_deaths_using_kit__6 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The kill/death ratio per kit is a stored column of its own. Nothing shown here computes
        ''' it from the kills and deaths columns beside it, so it is read as stored.
        ''' </summary>
        Private column_Kill_death_ratio_using_kit_0 As Global.System.Data.DataColumn
        
        Private column_Kill_death_ratio_using_kit_1 As Global.System.Data.DataColumn
        
        Private column_Kill_death_ratio_using_kit_2 As Global.System.Data.DataColumn
        
        Private column_Kill_death_ratio_using_kit_3 As Global.System.Data.DataColumn
        
        Private column_Kill_death_ratio_using_kit_4 As Global.System.Data.DataColumn
        
        Private column_Kill_death_ratio_using_kit_5 As Global.System.Data.DataColumn
        
        Private column_Kill_death_ratio_using_kit_6 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Five per-vehicle groups follow (time, kills, deaths, accuracy, roadkills), each with
        ''' seven columns suffixed 0 to 6.
        ''' </summary>
        Private column_Time_using_vehicle_0 As Global.System.Data.DataColumn
        
        Private column_Time_using_vehicle_1 As Global.System.Data.DataColumn
        
        Private column_Time_using_vehicle_2 As Global.System.Data.DataColumn
        
        Private column_Time_using_vehicle_3 As Global.System.Data.DataColumn
        
        Private column_Time_using_vehicle_4 As Global.System.Data.DataColumn
        
        Private column_Time_using_vehicle_5 As Global.System.Data.DataColumn
        
        Private column_Time_using_vehicle_6 As Global.System.Data.DataColumn
        
        Private column_kills_with_vehicle_0 As Global.System.Data.DataColumn
        
        Private column_kills_with_vehicle_1 As Global.System.Data.DataColumn
        
        Private column_kills_with_vehicle_2 As Global.System.Data.DataColumn
        
        Private column_kills_with_vehicle_3 As Global.System.Data.DataColumn
        
        Private column_kills_with_vehicle_4 As Global.System.Data.DataColumn
        
        Private column_kills_with_vehicle_5 As Global.System.Data.DataColumn
        
        Private column_kills_with_vehicle_6 As Global.System.Data.DataColumn
        
        Private column_deaths_by_vehicle_0 As Global.System.Data.DataColumn
        
        Private column_deaths_by_vehicle_1 As Global.System.Data.DataColumn
        
        Private column_deaths_by_vehicle_2 As Global.System.Data.DataColumn
        
        Private column_deaths_by_vehicle_3 As Global.System.Data.DataColumn
        
        Private column_deaths_by_vehicle_4 As Global.System.Data.DataColumn
        
        Private column_deaths_by_vehicle_5 As Global.System.Data.DataColumn
        
        Private column_deaths_by_vehicle_6 As Global.System.Data.DataColumn
        
        Private column_Accuracy_with_vehicle_0 As Global.System.Data.DataColumn
        
        Private column_Accuracy_with_vehicle_1 As Global.System.Data.DataColumn
        
        Private column_Accuracy_with_vehicle_2 As Global.System.Data.DataColumn
        
        Private column_Accuracy_with_vehicle_3 As Global.System.Data.DataColumn
        
        Private column_Accuracy_with_vehicle_4 As Global.System.Data.DataColumn
        
        Private column_Accuracy_with_vehicle_5 As Global.System.Data.DataColumn
        
        Private column_Accuracy_with_vehicle_6 As Global.System.Data.DataColumn
        
        Private column_roadkills_with_vehicle_0 As Global.System.Data.DataColumn
        
        Private column_roadkills_with_vehicle_1 As Global.System.Data.DataColumn
        
        Private column_roadkills_with_vehicle_2 As Global.System.Data.DataColumn
        
        Private column_roadkills_with_vehicle_3 As Global.System.Data.DataColumn
        
        Private column_roadkills_with_vehicle_4 As Global.System.Data.DataColumn
        
        Private column_roadkills_with_vehicle_5 As Global.System.Data.DataColumn
        
        Private column_roadkills_with_vehicle_6 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' A single unsuffixed column, separate from the seven indexed roadkill columns just above
        ''' it.
        ''' </summary>
        Private columnRoad_kill_with_vehicle_ As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Four per-weapon groups follow (time, kills, deaths, accuracy). Each has thirteen columns
        ''' suffixed 0 to 12, so weapon loops run further than the kit and vehicle loops.
        ''' </summary>
        Private column_Time_using_weapon_0 As Global.System.Data.DataColumn
        
        Private column_Time_using_weapon_1 As Global.System.Data.DataColumn
        
        Private column_Time_using_weapon_2 As Global.System.Data.DataColumn
        
        Private column_Time_using_weapon_3 As Global.System.Data.DataColumn
        
        Private column_Time_using_weapon_4 As Global.System.Data.DataColumn
        
        Private column_Time_using_weapon_5 As Global.System.Data.DataColumn
        
        Private column_Time_using_weapon_6 As Global.System.Data.DataColumn
        
        Private column_Time_using_weapon_7 As Global.System.Data.DataColumn
        
        Private column_Time_using_weapon_8 As Global.System.Data.DataColumn
        
        Private column_Time_using_weapon_9 As Global.System.Data.DataColumn
        
        Private column_Time_using_weapon_10 As Global.System.Data.DataColumn
        
        Private column_Time_using_weapon_11 As Global.System.Data.DataColumn
        
        Private column_Time_using_weapon_12 As Global.System.Data.DataColumn
        
        Private column_kills_with_weapon_0 As Global.System.Data.DataColumn
        
        Private column_kills_with_weapon_1 As Global.System.Data.DataColumn
        
        Private column_kills_with_weapon_2 As Global.System.Data.DataColumn
        
        Private column_kills_with_weapon_3 As Global.System.Data.DataColumn
        
        Private column_kills_with_weapon_4 As Global.System.Data.DataColumn
        
        Private column_kills_with_weapon_5 As Global.System.Data.DataColumn
        
        Private column_kills_with_weapon_6 As Global.System.Data.DataColumn
        
        Private column_kills_with_weapon_7 As Global.System.Data.DataColumn
        
        Private column_kills_with_weapon_8 As Global.System.Data.DataColumn
        
        Private column_kills_with_weapon_9 As Global.System.Data.DataColumn
        
        Private column_kills_with_weapon_10 As Global.System.Data.DataColumn
        
        Private column_kills_with_weapon_11 As Global.System.Data.DataColumn
        
        Private column_kills_with_weapon_12 As Global.System.Data.DataColumn
        
        Private column_deaths_by_weapon_0 As Global.System.Data.DataColumn
        
        Private column_deaths_by_weapon_1 As Global.System.Data.DataColumn
        
        Private column_deaths_by_weapon_2 As Global.System.Data.DataColumn
        
        Private column_deaths_by_weapon_3 As Global.System.Data.DataColumn
        
        Private column_deaths_by_weapon_4 As Global.System.Data.DataColumn
        
        Private column_deaths_by_weapon_5 As Global.System.Data.DataColumn
        
        Private column_deaths_by_weapon_6 As Global.System.Data.DataColumn
        
        Private column_deaths_by_weapon_7 As Global.System.Data.DataColumn
        
        Private column_deaths_by_weapon_8 As Global.System.Data.DataColumn
        
        Private column_deaths_by_weapon_9 As Global.System.Data.DataColumn
        
        Private column_deaths_by_weapon_10 As Global.System.Data.DataColumn
        
        Private column_deaths_by_weapon_11 As Global.System.Data.DataColumn
        
        Private column_deaths_by_weapon_12 As Global.System.Data.DataColumn
        
        Private column_Accuracy_with_weapon_0 As Global.System.Data.DataColumn
        
        Private column_Accuracy_with_weapon_1 As Global.System.Data.DataColumn
        
        Private column_Accuracy_with_weapon_2 As Global.System.Data.DataColumn
        
        Private column_Accuracy_with_weapon_3 As Global.System.Data.DataColumn
        
        Private column_Accuracy_with_weapon_4 As Global.System.Data.DataColumn
        
        Private column_Accuracy_with_weapon_5 As Global.System.Data.DataColumn
        
        Private column_Accuracy_with_weapon_6 As Global.System.Data.DataColumn
        
        Private column_Accuracy_with_weapon_7 As Global.System.Data.DataColumn
        
        Private column_Accuracy_with_weapon_8 As Global.System.Data.DataColumn
        
        Private column_Accuracy_with_weapon_9 As Global.System.Data.DataColumn
        
        Private column_Accuracy_with_weapon_10 As Global.System.Data.DataColumn
        
        Private column_Accuracy_with_weapon_11 As Global.System.Data.DataColumn
        
        Private column_Accuracy_with_weapon_12 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Teamwork group: one score column plus single-valued counters for control points, heals,
        ''' revives, resupplies, repairs and driver or passenger assists.
        ''' </summary>
        Private columnTeamwork_score_ As Global.System.Data.DataColumn
        
        Private columntimes_captured_control_point As Global.System.Data.DataColumn
        
        Private columnassists_capturing_control_point As Global.System.Data.DataColumn
        
        Private columntimes_defended_control_point As Global.System.Data.DataColumn
        
        Private columnheals As Global.System.Data.DataColumn
        
        Private columnrevives As Global.System.Data.DataColumn
        
        Private columnresupplies As Global.System.Data.DataColumn
        
        Private columnrepairs As Global.System.Data.DataColumn
        
        Private columntgte As Global.System.Data.DataColumn
        
        Private columnDriver_special_ability As Global.System.Data.DataColumn
        
        Private columnkill_assists_as_driver As Global.System.Data.DataColumn
        
        Private columnkill_assists_as_passenger As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Combat group: score, small-arms accuracy, kills, assists, deaths, suicides and streak
        ''' columns, each a single value per player row.
        ''' </summary>
        Private columnCombat_score As Global.System.Data.DataColumn
        
        Private column_Overall_small_arms_accuracy As Global.System.Data.DataColumn
        
        Private columnkills As Global.System.Data.DataColumn
        
        Private columnkill_assists As Global.System.Data.DataColumn
        
        Private columndeaths As Global.System.Data.DataColumn
        
        Private columnsuicides As Global.System.Data.DataColumn
        
        Private columnBest_kill_streak As Global.System.Data.DataColumn
        
        Private columnWorst_death_streak_ As Global.System.Data.DataColumn
        
        Private columnTop_victim_in_round_ As Global.System.Data.DataColumn
        
        Private columnTop_opponent_in_round As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Rate columns are held as separate values beside the totals they relate to. Editing a
        ''' total does not change them through any code shown here.
        ''' </summary>
        Private columnkills_per_minute As Global.System.Data.DataColumn
        
        Private columndeaths_per_minute As Global.System.Data.DataColumn
        
        Private columnOverall_score_per_minute As Global.System.Data.DataColumn
        
        Private columnkills_per_round_played As Global.System.Data.DataColumn
        
        Private columndeaths_per_round_played As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Commander and best-round columns are single values. The best-round-per-map columns below
        ''' are indexed and kept apart from these.
        ''' </summary>
        Private columnCommander_score As Global.System.Data.DataColumn
        
        Private columnTime_as_commander As Global.System.Data.DataColumn
        
        Private columnBest_round_map As Global.System.Data.DataColumn
        
        Private columnBest_round_score As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Six per-map groups follow (best round score, wins, losses, time, completed, incomplete).
        ''' Each has thirteen columns with suffixes 0 to 6 and 100 to 105. Because of the jump from
        ''' 6 to 100, a loop counting 0 to 12 reaches only the first seven of each group.
        ''' </summary>
        Private column_Best_round_score_on_this_map__0 As Global.System.Data.DataColumn
        
        Private column_Best_round_score_on_this_map__1 As Global.System.Data.DataColumn
        
        Private column_Best_round_score_on_this_map__2 As Global.System.Data.DataColumn
        
        Private column_Best_round_score_on_this_map__3 As Global.System.Data.DataColumn
        
        Private column_Best_round_score_on_this_map__4 As Global.System.Data.DataColumn
        
        Private column_Best_round_score_on_this_map__5 As Global.System.Data.DataColumn
        
        Private column_Best_round_score_on_this_map__6 As Global.System.Data.DataColumn
        
        Private column_Best_round_score_on_this_map__100 As Global.System.Data.DataColumn
        
        Private column_Best_round_score_on_this_map__101 As Global.System.Data.DataColumn
        
        Private column_Best_round_score_on_this_map__102 As Global.System.Data.DataColumn
        
        Private column_Best_round_score_on_this_map__103 As Global.System.Data.DataColumn
        
        Private column_Best_round_score_on_this_map__104 As Global.System.Data.DataColumn
        
        Private column_Best_round_score_on_this_map__105 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Same thirteen suffixes as the best-round-score group above: 0 to 6, then 100 to 105.
        ''' </summary>
        Private column_wins_on_this_map_0 As Global.System.Data.DataColumn
        
        Private column_wins_on_this_map_1 As Global.System.Data.DataColumn
        
        Private column_wins_on_this_map_2 As Global.System.Data.DataColumn
        
        Private column_wins_on_this_map_3 As Global.System.Data.DataColumn
        
        Private column_wins_on_this_map_4 As Global.System.Data.DataColumn
        
        Private column_wins_on_this_map_5 As Global.System.Data.DataColumn
        
        Private column_wins_on_this_map_6 As Global.System.Data.DataColumn
        
        Private column_wins_on_this_map_100 As Global.System.Data.DataColumn
        
        Private column_wins_on_this_map_101 As Global.System.Data.DataColumn
        
        Private column_wins_on_this_map_102 As Global.System.Data.DataColumn
        
        Private column_wins_on_this_map_103 As Global.System.Data.DataColumn
        
        Private column_wins_on_this_map_104 As Global.System.Data.DataColumn
        
        Private column_wins_on_this_map_105 As Global.System.Data.DataColumn
        
        Private column_losses_on_this_map_0 As Global.System.Data.DataColumn
        
        Private column_losses_on_this_map_1 As Global.System.Data.DataColumn
        
        Private column_losses_on_this_map_2 As Global.System.Data.DataColumn
        
        Private column_losses_on_this_map_3 As Global.System.Data.DataColumn
        
        Private column_losses_on_this_map_4 As Global.System.Data.DataColumn
        
        Private column_losses_on_this_map_5 As Global.System.Data.DataColumn
        
        Private column_losses_on_this_map_6 As Global.System.Data.DataColumn
        
        Private column_losses_on_this_map_100 As Global.System.Data.DataColumn
        
        Private column_losses_on_this_map_101 As Global.System.Data.DataColumn
        
        Private column_losses_on_this_map_102 As Global.System.Data.DataColumn
        
        Private column_losses_on_this_map_103 As Global.System.Data.DataColumn
        
        Private column_losses_on_this_map_104 As Global.System.Data.DataColumn
        
        Private column_losses_on_this_map_105 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Time per map uses the same split suffix range as the other map groups, seven low and six
        ''' high.
        ''' </summary>
        Private column_Time_on_this_map_0 As Global.System.Data.DataColumn
        
        Private column_Time_on_this_map_1 As Global.System.Data.DataColumn
        
        Private column_Time_on_this_map_2 As Global.System.Data.DataColumn
        
        Private column_Time_on_this_map_3 As Global.System.Data.DataColumn
        
        Private column_Time_on_this_map_4 As Global.System.Data.DataColumn
        
        Private column_Time_on_this_map_5 As Global.System.Data.DataColumn
        
        Private column_Time_on_this_map_6 As Global.System.Data.DataColumn
        
        Private column_Time_on_this_map_100 As Global.System.Data.DataColumn
        
        Private column_Time_on_this_map_101 As Global.System.Data.DataColumn
        
        Private column_Time_on_this_map_102 As Global.System.Data.DataColumn
        
        Private column_Time_on_this_map_103 As Global.System.Data.DataColumn
        
        Private column_Time_on_this_map_104 As Global.System.Data.DataColumn
        
        Private column_Time_on_this_map_105 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The completed and incomplete groups each repeat the thirteen map suffixes, so a new map
        ''' suffix must be added to all six map groups.
        ''' </summary>
        Private column_completed_on_this_map_0 As Global.System.Data.DataColumn
        
        Private column_completed_on_this_map_1 As Global.System.Data.DataColumn
        
        Private column_completed_on_this_map_2 As Global.System.Data.DataColumn
        
        Private column_completed_on_this_map_3 As Global.System.Data.DataColumn
        
        Private column_completed_on_this_map_4 As Global.System.Data.DataColumn
        
        Private column_completed_on_this_map_5 As Global.System.Data.DataColumn
        
        Private column_completed_on_this_map_6 As Global.System.Data.DataColumn
        
        Private column_completed_on_this_map_100 As Global.System.Data.DataColumn
        
        Private column_completed_on_this_map_101 As Global.System.Data.DataColumn
        
        Private column_completed_on_this_map_102 As Global.System.Data.DataColumn
        
        Private column_completed_on_this_map_103 As Global.System.Data.DataColumn
        
        Private column_completed_on_this_map_104 As Global.System.Data.DataColumn
        
        Private column_completed_on_this_map_105 As Global.System.Data.DataColumn
        
        Private column_incomplete_on_this_map_0 As Global.System.Data.DataColumn
        
        Private column_incomplete_on_this_map_1 As Global.System.Data.DataColumn
        
        Private column_incomplete_on_this_map_2 As Global.System.Data.DataColumn
        
        Private column_incomplete_on_this_map_3 As Global.System.Data.DataColumn
        
        Private column_incomplete_on_this_map_4 As Global.System.Data.DataColumn
        
        Private column_incomplete_on_this_map_5 As Global.System.Data.DataColumn
        
        Private column_incomplete_on_this_map_6 As Global.System.Data.DataColumn
        
        Private column_incomplete_on_this_map_100 As Global.System.Data.DataColumn
        
        Private column_incomplete_on_this_map_101 As Global.System.Data.DataColumn
        
        Private column_incomplete_on_this_map_102 As Global.System.Data.DataColumn
        
        Private column_incomplete_on_this_map_103 As Global.System.Data.DataColumn
        
        Private column_incomplete_on_this_map_104 As Global.System.Data.DataColumn
        
        Private column_incomplete_on_this_map_105 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Ten server columns suffixed 0 to 9, the only group with that range.
        ''' </summary>
        Private column_Server_IP_or_name_0 As Global.System.Data.DataColumn
        
        Private column_Server_IP_or_name_1 As Global.System.Data.DataColumn
        
        Private column_Server_IP_or_name_2 As Global.System.Data.DataColumn
        
        Private column_Server_IP_or_name_3 As Global.System.Data.DataColumn
        
        Private column_Server_IP_or_name_4 As Global.System.Data.DataColumn
        
        Private column_Server_IP_or_name_5 As Global.System.Data.DataColumn
        
        Private column_Server_IP_or_name_6 As Global.System.Data.DataColumn
        
        Private column_Server_IP_or_name_7 As Global.System.Data.DataColumn
        
        Private column_Server_IP_or_name_8 As Global.System.Data.DataColumn
        
        Private column_Server_IP_or_name_9 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' times_kicked and times_banned can hold DBNull. PlayerInfoRow's Istimes_kickedNull and
        ''' Istimes_bannedNull test for that before a caller converts the values.
        ''' </summary>
        Private columntimes_kicked As Global.System.Data.DataColumn
        
        Private columntimes_banned As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' A single unsuffixed ratio column, separate from the seven per-kit ratio columns.
        ''' </summary>
        Private columnKDR As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Sets the table name and then runs InitClass. By the time the DataSet's InitClass asks
        ''' for pidColumn, the column already exists.
        ''' </summary>
        Public Sub New()
            MyBase.New
            ' This name is the key under which the DataSet's Tables collection finds the table and
            ' the element name the table gets in XML output.
            Me.TableName = "PlayerInfo"
            Me.InitClass
        End Sub
        
        ''' <summary>
        ''' Read by the DataSet's InitClass to wire both the foreign key and the relation. It must
        ''' not be Nothing when that runs.
        ''' </summary>
        Friend ReadOnly Property pidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpid
            End Get
        End Property
        
        ''' <summary>
        ''' Column accessors from here on are Friend, so only code in this assembly gets the
        ''' DataColumn objects. Each returns its field unchanged and performs no lookup by name.
        ''' </summary>
        Friend ReadOnly Property nickColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnick
            End Get
        End Property
        
        Friend ReadOnly Property Global_scoreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGlobal_score
            End Get
        End Property
        
        Friend ReadOnly Property Date_joinedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDate_joined
            End Get
        End Property
        
        Friend ReadOnly Property winsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnwins
            End Get
        End Property
        
        Friend ReadOnly Property lossesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlosses
            End Get
        End Property
        
        ''' <summary>
        ''' The three game-mode accessors map one-to-one onto the suffix 0 to 2 fields.
        ''' </summary>
        Friend ReadOnly Property Game_mode_0Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGame_mode_0
            End Get
        End Property
        
        Friend ReadOnly Property Game_mode_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGame_mode_1
            End Get
        End Property
        
        Friend ReadOnly Property Game_mode_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGame_mode_2
            End Get
        End Property
        
        Friend ReadOnly Property Total_time_playedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_time_played
            End Get
        End Property
        
        Friend ReadOnly Property RankColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRank
            End Get
        End Property
        
        Friend ReadOnly Property Favorite_kitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFavorite_kit
            End Get
        End Property
        
        Friend ReadOnly Property Favorite_mapColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFavorite_map
            End Get
        End Property
        
        Friend ReadOnly Property Favorite_vehicleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFavorite_vehicle
            End Get
        End Property
        
        Friend ReadOnly Property Favorite_weaponColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFavorite_weapon
            End Get
        End Property
        
        ''' <summary>
        ''' Army accessors keep the field names' leading underscore and double underscore, so call
        ''' sites must spell them the same way.
        ''' </summary>
        Friend ReadOnly Property _Time_in_army__0Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_Time_in_army__0
            End Get
        End Property
        
        Friend ReadOnly Property _Time_in_army__1Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_Time_in_army__1
            End Get
        End Property
        
        Friend ReadOnly Property _Time_in_army__2Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_Time_in_army__2
            End Get
        End Property
        
        Friend ReadOnly Property _wins_in_army__0Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_wins_in_army__0
            End Get
        End Property
        
        Friend ReadOnly Property _wins_in_army__1Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_wins_in_army__1
            End Get
        End Property
        
        Friend ReadOnly Property _wins_in_army__2Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_wins_in_army__2
            End Get
        End Property
        
        Friend ReadOnly Property _losses_in_army__0Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_losses_in_army__0
            End Get
        End Property
        
        Friend ReadOnly Property _losses_in_army__1Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_losses_in_army__1
            End Get
        End Property
        
        Friend ReadOnly Property _losses_in_army__2Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_losses_in_army__2
            End Get
        End Property
        
        Friend ReadOnly Property _Best_round_score_in_army__0Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_Best_round_score_in_army__0
            End Get
        End Property
        
        Friend ReadOnly Property _Best_round_score_in_army__1Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_Best_round_score_in_army__1
            End Get
        End Property
        
        Friend ReadOnly Property _Best_round_score_in_army__2Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_Best_round_score_in_army__2
            End Get
        End Property
        
        ''' <summary>
        ''' Kit accessors run 0 to 6 within each of the four kit groups, in the same order as the
        ''' fields.
        ''' </summary>
        Friend ReadOnly Property _Time_playing_kit_0Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_Time_playing_kit_0
            End Get
        End Property
        
        Friend ReadOnly Property _Time_playing_kit_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_Time_playing_kit_1
            End Get
        End Property
        
        Friend ReadOnly Property _Time_playing_kit_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_Time_playing_kit_2
            End Get
        End Property
        
        Friend ReadOnly Property _Time_playing_kit_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_Time_playing_kit_3
            End Get
        End Property
        
        Friend ReadOnly Property _Time_playing_kit_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_Time_playing_kit_4
            End Get
        End Property
        
        Friend ReadOnly Property _Time_playing_kit_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_Time_playing_kit_5
            End Get
        End Property
        
        Friend ReadOnly Property _Time_playing_kit_6Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_Time_playing_kit_6
            End Get
        End Property
        
        Friend ReadOnly Property _kills_using_kit__0Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_kills_using_kit__0
            End Get
        End Property
        
        Friend ReadOnly Property _kills_using_kit__1Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_kills_using_kit__1
            End Get
        End Property
        
        Friend ReadOnly Property _kills_using_kit__2Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_kills_using_kit__2
            End Get
        End Property
        
        Friend ReadOnly Property _kills_using_kit__3Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_kills_using_kit__3
            End Get
        End Property
        
        Friend ReadOnly Property _kills_using_kit__4Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_kills_using_kit__4
            End Get
        End Property
        
        Friend ReadOnly Property _kills_using_kit__5Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_kills_using_kit__5
            End Get
        End Property
        
        Friend ReadOnly Property _kills_using_kit__6Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_kills_using_kit__6
            End Get
        End Property
        
        Friend ReadOnly Property _deaths_using_kit__0Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_deaths_using_kit__0
            End Get
        End Property
        
        Friend ReadOnly Property _deaths_using_kit__1Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_deaths_using_kit__1
            End Get
        End Property
        
        Friend ReadOnly Property _deaths_using_kit__2Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_deaths_using_kit__2
            End Get
        End Property
        
        Friend ReadOnly Property _deaths_using_kit__3Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_deaths_using_kit__3
            End Get
        End Property
        
        Friend ReadOnly Property _deaths_using_kit__4Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_deaths_using_kit__4
            End Get
        End Property
        
        Friend ReadOnly Property _deaths_using_kit__5Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_deaths_using_kit__5
            End Get
        End Property
        
        Friend ReadOnly Property _deaths_using_kit__6Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_deaths_using_kit__6
            End Get
        End Property
        
        ''' <summary>
        ''' Ratio accessors return the stored ratio columns. Reading them gives whatever value was
        ''' last stored in the row, not a fresh calculation.
        ''' </summary>
        Friend ReadOnly Property _Kill_death_ratio_using_kit_0Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_Kill_death_ratio_using_kit_0
            End Get
        End Property
        
        Friend ReadOnly Property _Kill_death_ratio_using_kit_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_Kill_death_ratio_using_kit_1
            End Get
        End Property
        
        Friend ReadOnly Property _Kill_death_ratio_using_kit_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_Kill_death_ratio_using_kit_2
            End Get
        End Property
        
        Friend ReadOnly Property _Kill_death_ratio_using_kit_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_Kill_death_ratio_using_kit_3
            End Get
        End Property
        
        Friend ReadOnly Property _Kill_death_ratio_using_kit_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_Kill_death_ratio_using_kit_4
            End Get
        End Property
        
        Friend ReadOnly Property _Kill_death_ratio_using_kit_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_Kill_death_ratio_using_kit_5
            End Get
        End Property
        
        Friend ReadOnly Property _Kill_death_ratio_using_kit_6Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_Kill_death_ratio_using_kit_6
            End Get
        End Property
        
        ''' <summary>
        ''' Vehicle accessors run 0 to 6 for each of the five vehicle groups.
        ''' </summary>
        Friend ReadOnly Property _Time_using_vehicle_0Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_Time_using_vehicle_0
            End Get
        End Property
        
        Friend ReadOnly Property _Time_using_vehicle_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_Time_using_vehicle_1
            End Get
        End Property
        
        Friend ReadOnly Property _Time_using_vehicle_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_Time_using_vehicle_2
            End Get
        End Property
        
        Friend ReadOnly Property _Time_using_vehicle_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_Time_using_vehicle_3
            End Get
        End Property
        
        Friend ReadOnly Property _Time_using_vehicle_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_Time_using_vehicle_4
            End Get
        End Property
        
        Friend ReadOnly Property _Time_using_vehicle_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_Time_using_vehicle_5
            End Get
        End Property
        
        Friend ReadOnly Property _Time_using_vehicle_6Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_Time_using_vehicle_6
            End Get
        End Property
        
        Friend ReadOnly Property _kills_with_vehicle_0Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_kills_with_vehicle_0
            End Get
        End Property
        
        Friend ReadOnly Property _kills_with_vehicle_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_kills_with_vehicle_1
            End Get
        End Property
        
        Friend ReadOnly Property _kills_with_vehicle_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_kills_with_vehicle_2
            End Get
        End Property
        
        Friend ReadOnly Property _kills_with_vehicle_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_kills_with_vehicle_3
            End Get
        End Property
        
        Friend ReadOnly Property _kills_with_vehicle_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_kills_with_vehicle_4
            End Get
        End Property
        
        Friend ReadOnly Property _kills_with_vehicle_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_kills_with_vehicle_5
            End Get
        End Property
        
        Friend ReadOnly Property _kills_with_vehicle_6Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_kills_with_vehicle_6
            End Get
        End Property
        
        Friend ReadOnly Property _deaths_by_vehicle_0Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_deaths_by_vehicle_0
            End Get
        End Property
        
        Friend ReadOnly Property _deaths_by_vehicle_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_deaths_by_vehicle_1
            End Get
        End Property
        
        Friend ReadOnly Property _deaths_by_vehicle_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_deaths_by_vehicle_2
            End Get
        End Property
        
        Friend ReadOnly Property _deaths_by_vehicle_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_deaths_by_vehicle_3
            End Get
        End Property
        
        Friend ReadOnly Property _deaths_by_vehicle_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_deaths_by_vehicle_4
            End Get
        End Property
        
        Friend ReadOnly Property _deaths_by_vehicle_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_deaths_by_vehicle_5
            End Get
        End Property
        
        Friend ReadOnly Property _deaths_by_vehicle_6Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_deaths_by_vehicle_6
            End Get
        End Property
        
        ''' <summary>
        ''' Accuracy-per-vehicle accessors follow the same seven-slot layout as the time, kills and
        ''' deaths groups above.
        ''' </summary>
        Friend ReadOnly Property _Accuracy_with_vehicle_0Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_Accuracy_with_vehicle_0
            End Get
        End Property
        
        Friend ReadOnly Property _Accuracy_with_vehicle_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_Accuracy_with_vehicle_1
            End Get
        End Property
        
        Friend ReadOnly Property _Accuracy_with_vehicle_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_Accuracy_with_vehicle_2
            End Get
        End Property
        
        Friend ReadOnly Property _Accuracy_with_vehicle_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_Accuracy_with_vehicle_3
            End Get
        End Property
        
        Friend ReadOnly Property _Accuracy_with_vehicle_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_Accuracy_with_vehicle_4
            End Get
        End Property
        
        Friend ReadOnly Property _Accuracy_with_vehicle_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_Accuracy_with_vehicle_5
            End Get
        End Property
        
        Friend ReadOnly Property _Accuracy_with_vehicle_6Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_Accuracy_with_vehicle_6
            End Get
        End Property
        
        ''' <summary>
        ''' Roadkill accessors use the indexed columns. The unsuffixed roadkill column is a
        ''' different field.
        ''' </summary>
        Friend ReadOnly Property _roadkills_with_vehicle_0Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_roadkills_with_vehicle_0
            End Get
        End Property
        
        Friend ReadOnly Property _roadkills_with_vehicle_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_roadkills_with_vehicle_1
            End Get
        End Property
        
    End Class
    
    Partial Public Class PlayerInfoRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' DataRow.IsNull returns True when the column holds DBNull. Callers use it to check
        ''' times_kicked before converting the value to a number.
        ''' </summary>
        Public Function Istimes_kickedNull() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo.times_kickedColumn)
        End Function
        
        ''' <summary>
        ''' Same check for times_banned: True for DBNull, False for any stored value, including 0.
        ''' </summary>
        Public Function Istimes_bannedNull() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo.times_bannedColumn)
        End Function
    End Class
    
    ''' <summary>
    ''' Child table of the PlayerInfoAwards link. Each row records one award entry and points to its
    ''' player through the required pid column.
    ''' </summary>
    Public Class AwardsDataTable
        Inherits Global.System.Data.DataTable
        
        ''' <summary>
        ''' Column fields are set by InitClass when the table is built and set again by InitVars
        ''' after cloning, so they always refer to this table's own columns.
        ''' </summary>
        Private columnType As Global.System.Data.DataColumn
        
        Private columnPlayer As Global.System.Data.DataColumn
        
        Private columnAward As Global.System.Data.DataColumn
        
        Private columnDesc As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Integer column, filled from the count argument of AddAwardsRow.
        ''' </summary>
        Private columncount As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Child key of the PlayerInfoAwards link. InitClass sets AllowDBNull to False, so every
        ''' award row must carry a pid.
        ''' </summary>
        Private columnpid As Global.System.Data.DataColumn
        
        Private columnAwardName As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Integer column, filled from the ImageIndex argument of AddAwardsRow.
        ''' </summary>
        Private columnImageIndex As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The table name is set before InitClass runs, then InitClass adds the eight columns in
        ''' the order that AddAwardsRow relies on.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "Awards"
            Me.InitClass
        End Sub
        
        Friend ReadOnly Property TypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnType
            End Get
        End Property
        
        Friend ReadOnly Property PlayerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPlayer
            End Get
        End Property
        
        Friend ReadOnly Property DescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesc
            End Get
        End Property
        
        Friend ReadOnly Property countColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncount
            End Get
        End Property
        
        ''' <summary>
        ''' Read by the DataSet's InitClass as the child column of both the foreign key and the
        ''' relation.
        ''' </summary>
        Friend ReadOnly Property pidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpid
            End Get
        End Property
        
        Friend ReadOnly Property AwardNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAwardName
            End Get
        End Property
        
        Friend ReadOnly Property ImageIndexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImageIndex
            End Get
        End Property
        
        ''' <summary>
        ''' Builds and appends a row in one step. The arguments are placed in column order, except
        ''' pid, which is taken from the parent row rather than passed directly. Passing Nothing as
        ''' the parent leaves pid without a value, and because pid disallows null, Rows.Add then
        ''' rejects the row.
        ''' </summary>
        Public Function AddAwardsRow(ByVal Type As String, ByVal Player As String, ByVal Award As String, ByVal Desc As String, ByVal count As Integer, ByVal parentPlayerInfoRowByPlayerInfoAwards As PlayerInfoRow, ByVal AwardName As String, ByVal ImageIndex As Integer) As AwardsRow
            ' NewRow returns an AwardsRow because NewRowFromBuilder is overridden, so this CType
            ' succeeds. The row stays detached until Rows.Add.
            Dim rowAwardsRow As AwardsRow = CType(Me.NewRow,AwardsRow)
            ' Eight slots in the exact order of InitClass's Columns.Add calls. Slot 5 is pid, left
            ' Nothing here and filled from the parent below. Reordering the columns would store
            ' values in the wrong fields.
            Dim columnValuesArray() As Object = New Object() {Type, Player, Award, Desc, count, Nothing, AwardName, ImageIndex}
            ' Parses as Not (x Is Nothing), so the pid is copied only when a parent row is
            ' supplied.
            If (Not (parentPlayerInfoRowByPlayerInfoAwards) Is Nothing) Then
                ' Takes the parent's column 0 as the pid. That value must equal the parent's pid
                ' for the row to satisfy the PlayerInfoAwards constraint: a parent whose pid is
                ' "12" gives this row pid "12".
                columnValuesArray(5) = parentPlayerInfoRowByPlayerInfoAwards(0)
            End If
            ' ItemArray writes all eight values at once. A Nothing slot leaves that column at its
            ' default, and a value of the wrong type for its column, such as text for count,
            ' raises an exception before the row is added.
            rowAwardsRow.ItemArray = columnValuesArray
            ' Adding runs the table's checks: pid must not be DBNull, and while constraints are
            ' enforced it must match an existing PlayerInfo pid. If both hold, the row enters the
            ' table in the Added state.
            Me.Rows.Add(rowAwardsRow)
            Return rowAwardsRow
        End Function
        
        ''' <summary>
        ''' The base Clone copies the schema into the instance that CreateInstance returns. That is
        ''' why the cast to AwardsDataTable holds.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The cast depends on CreateInstance returning an AwardsDataTable. Without that
            ' override the base would not produce this type.
            Dim cln As AwardsDataTable = CType(MyBase.Clone,AwardsDataTable)
            ' Rebinds the private column fields to the clone's own columns. Otherwise the typed
            ' accessors on the clone would not refer to the clone's columns.
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Called by the base class whenever it needs a new instance of this table, for Clone and
        ''' for copies, so they come back typed.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AwardsDataTable
        End Function
        
        ''' <summary>
        ''' Looks each column up by name in the current Columns collection. DataColumnCollection
        ''' returns Nothing for a name it does not find, so these strings must match the names
        ''' InitClass uses.
        ''' </summary>
        Friend Sub InitVars()
            ' The lookups use the same names InitClass passes to each DataColumn constructor;
            ' renaming a column means changing both places.
            Me.columnType = MyBase.Columns("Type")
            Me.columnPlayer = MyBase.Columns("Player")
            Me.columnAward = MyBase.Columns("Award")
            Me.columnDesc = MyBase.Columns("Desc")
            Me.columncount = MyBase.Columns("count")
            Me.columnpid = MyBase.Columns("pid")
            Me.columnAwardName = MyBase.Columns("AwardName")
            Me.columnImageIndex = MyBase.Columns("ImageIndex")
        End Sub
        
        ''' <summary>
        ''' Creates the eight columns and adds them in a fixed order, which AddAwardsRow's value
        ''' array depends on. It then marks pid as required.
        ''' </summary>
        Private Sub InitClass()
            ' Nothing as the expression makes this an ordinary stored column, not a computed one.
            ' MappingType.Element writes the column as a child element in XML output.
            Me.columnType = New Global.System.Data.DataColumn("Type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnType)
            Me.columnPlayer = New Global.System.Data.DataColumn("Player", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPlayer)
            Me.columnAward = New Global.System.Data.DataColumn("Award", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAward)
            Me.columnDesc = New Global.System.Data.DataColumn("Desc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesc)
            ' count and ImageIndex are the two Integer columns; all others are String.
            Me.columncount = New Global.System.Data.DataColumn("count", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncount)
            ' pid is String here. The PlayerInfo pid column must have the same type for the
            ' foreign key to be created.
            Me.columnpid = New Global.System.Data.DataColumn("pid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpid)
            Me.columnAwardName = New Global.System.Data.DataColumn("AwardName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAwardName)
            Me.columnImageIndex = New Global.System.Data.DataColumn("ImageIndex", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImageIndex)
            ' Set after the column is added. Any row added with a DBNull pid, such as one from
            ' AddAwardsRow without a parent, is rejected.
            Me.columnpid.AllowDBNull = false
        End Sub
        
        ''' <summary>
        ''' Makes NewRow and the table's internal row creation produce AwardsRow objects, which the
        ''' casts in AddAwardsRow rely on.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AwardsRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base class which row type this table holds, so typed row arrays are created
        ''' with AwardsRow as their element type.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AwardsRow)
        End Function
    End Class
    
    Partial Public Class AwardsRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Only the table creates these rows, through NewRowFromBuilder. The builder ties the row
        ''' to its table before the body runs.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Caches the owning table as its typed class. Table is already set by the base
            ' constructor, so the cast finds an AwardsDataTable.
            Me.tableAwards = CType(Me.Table,AwardsDataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class PlayerInfoRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The row the event is about. It is set once in the constructor and exposed read-only
        ''' through Row.
        ''' </summary>
        Private eventRow As PlayerInfoRow
        
        ''' <summary>
        ''' What happened to the row, such as Add, Change, Delete or Commit, as reported by
        ''' ADO.NET's DataRowAction.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores both values as given. Neither argument is checked, so Row can be Nothing if the
        ''' caller passes Nothing.
        ''' </summary>
        Public Sub New(ByVal row As PlayerInfoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Returns the stored row; the property has no setter, so a handler cannot swap the row
        ''' out.
        ''' </summary>
        Public ReadOnly Property Row() As PlayerInfoRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the stored action; handlers can branch on it to tell an added row from a changed
        ''' or deleted one.
        ''' </summary>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' An EventArgs subclass with no members of its own, so it passes no row or action to its
    ''' handlers.
    ''' </summary>
    Public Class TopRowChangeEvent
        Inherits Global.System.EventArgs
    End Class
End Class
