Option Strict Off
Option Explicit On

Partial Public Class BF2DS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PlayerInfoRow
        Inherits Global.System.Data.DataRow
        
        Public Function Is_deaths_using_kit__5Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._deaths_using_kit__5Column)
        End Function
        
        Public Sub Set_deaths_using_kit__5Null()
            Me(Me.tablePlayerInfo._deaths_using_kit__5Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_deaths_using_kit__6Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._deaths_using_kit__6Column)
        End Function
        
        Public Sub Set_deaths_using_kit__6Null()
            Me(Me.tablePlayerInfo._deaths_using_kit__6Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_Kill_death_ratio_using_kit_0Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._Kill_death_ratio_using_kit_0Column)
        End Function
        
        Public Sub Set_Kill_death_ratio_using_kit_0Null()
            Me(Me.tablePlayerInfo._Kill_death_ratio_using_kit_0Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_Kill_death_ratio_using_kit_1Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._Kill_death_ratio_using_kit_1Column)
        End Function
        
        Public Sub Set_Kill_death_ratio_using_kit_1Null()
            Me(Me.tablePlayerInfo._Kill_death_ratio_using_kit_1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_Kill_death_ratio_using_kit_2Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._Kill_death_ratio_using_kit_2Column)
        End Function
        
        Public Sub Set_Kill_death_ratio_using_kit_2Null()
            Me(Me.tablePlayerInfo._Kill_death_ratio_using_kit_2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_Kill_death_ratio_using_kit_3Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._Kill_death_ratio_using_kit_3Column)
        End Function
        
        Public Sub Set_Kill_death_ratio_using_kit_3Null()
            Me(Me.tablePlayerInfo._Kill_death_ratio_using_kit_3Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_Kill_death_ratio_using_kit_4Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._Kill_death_ratio_using_kit_4Column)
        End Function
        
        Public Sub Set_Kill_death_ratio_using_kit_4Null()
            Me(Me.tablePlayerInfo._Kill_death_ratio_using_kit_4Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_Kill_death_ratio_using_kit_5Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._Kill_death_ratio_using_kit_5Column)
        End Function
        
        Public Sub Set_Kill_death_ratio_using_kit_5Null()
            Me(Me.tablePlayerInfo._Kill_death_ratio_using_kit_5Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_Kill_death_ratio_using_kit_6Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._Kill_death_ratio_using_kit_6Column)
        End Function
        
        Public Sub Set_Kill_death_ratio_using_kit_6Null()
            Me(Me.tablePlayerInfo._Kill_death_ratio_using_kit_6Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_Time_using_vehicle_0Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._Time_using_vehicle_0Column)
        End Function
        
        Public Sub Set_Time_using_vehicle_0Null()
            Me(Me.tablePlayerInfo._Time_using_vehicle_0Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_Time_using_vehicle_1Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._Time_using_vehicle_1Column)
        End Function
        
        Public Sub Set_Time_using_vehicle_1Null()
            Me(Me.tablePlayerInfo._Time_using_vehicle_1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_Time_using_vehicle_2Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._Time_using_vehicle_2Column)
        End Function
        
        Public Sub Set_Time_using_vehicle_2Null()
            Me(Me.tablePlayerInfo._Time_using_vehicle_2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_Time_using_vehicle_3Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._Time_using_vehicle_3Column)
        End Function
        
        Public Sub Set_Time_using_vehicle_3Null()
            Me(Me.tablePlayerInfo._Time_using_vehicle_3Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_Time_using_vehicle_4Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._Time_using_vehicle_4Column)
        End Function
        
        Public Sub Set_Time_using_vehicle_4Null()
            Me(Me.tablePlayerInfo._Time_using_vehicle_4Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_Time_using_vehicle_5Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._Time_using_vehicle_5Column)
        End Function
        
        Public Sub Set_Time_using_vehicle_5Null()
            Me(Me.tablePlayerInfo._Time_using_vehicle_5Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_Time_using_vehicle_6Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._Time_using_vehicle_6Column)
        End Function
        
        Public Sub Set_Time_using_vehicle_6Null()
            Me(Me.tablePlayerInfo._Time_using_vehicle_6Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_kills_with_vehicle_0Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._kills_with_vehicle_0Column)
        End Function
        
        Public Sub Set_kills_with_vehicle_0Null()
            Me(Me.tablePlayerInfo._kills_with_vehicle_0Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_kills_with_vehicle_1Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._kills_with_vehicle_1Column)
        End Function
        
        Public Sub Set_kills_with_vehicle_1Null()
            Me(Me.tablePlayerInfo._kills_with_vehicle_1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_kills_with_vehicle_2Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._kills_with_vehicle_2Column)
        End Function
        
        Public Sub Set_kills_with_vehicle_2Null()
            Me(Me.tablePlayerInfo._kills_with_vehicle_2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_kills_with_vehicle_3Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._kills_with_vehicle_3Column)
        End Function
        
        Public Sub Set_kills_with_vehicle_3Null()
            Me(Me.tablePlayerInfo._kills_with_vehicle_3Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_kills_with_vehicle_4Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._kills_with_vehicle_4Column)
        End Function
        
        Public Sub Set_kills_with_vehicle_4Null()
            Me(Me.tablePlayerInfo._kills_with_vehicle_4Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_kills_with_vehicle_5Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._kills_with_vehicle_5Column)
        End Function
        
        Public Sub Set_kills_with_vehicle_5Null()
            Me(Me.tablePlayerInfo._kills_with_vehicle_5Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_kills_with_vehicle_6Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._kills_with_vehicle_6Column)
        End Function
        
        Public Sub Set_kills_with_vehicle_6Null()
            Me(Me.tablePlayerInfo._kills_with_vehicle_6Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_deaths_by_vehicle_0Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._deaths_by_vehicle_0Column)
        End Function
        
        Public Sub Set_deaths_by_vehicle_0Null()
            Me(Me.tablePlayerInfo._deaths_by_vehicle_0Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_deaths_by_vehicle_1Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._deaths_by_vehicle_1Column)
        End Function
        
        Public Sub Set_deaths_by_vehicle_1Null()
            Me(Me.tablePlayerInfo._deaths_by_vehicle_1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_deaths_by_vehicle_2Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._deaths_by_vehicle_2Column)
        End Function
        
        Public Sub Set_deaths_by_vehicle_2Null()
            Me(Me.tablePlayerInfo._deaths_by_vehicle_2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_deaths_by_vehicle_3Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._deaths_by_vehicle_3Column)
        End Function
        
        Public Sub Set_deaths_by_vehicle_3Null()
            Me(Me.tablePlayerInfo._deaths_by_vehicle_3Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_deaths_by_vehicle_4Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._deaths_by_vehicle_4Column)
        End Function
        
        Public Sub Set_deaths_by_vehicle_4Null()
            Me(Me.tablePlayerInfo._deaths_by_vehicle_4Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_deaths_by_vehicle_5Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._deaths_by_vehicle_5Column)
        End Function
        
        Public Sub Set_deaths_by_vehicle_5Null()
            Me(Me.tablePlayerInfo._deaths_by_vehicle_5Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_deaths_by_vehicle_6Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._deaths_by_vehicle_6Column)
        End Function
        
        Public Sub Set_deaths_by_vehicle_6Null()
            Me(Me.tablePlayerInfo._deaths_by_vehicle_6Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_Accuracy_with_vehicle_0Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._Accuracy_with_vehicle_0Column)
        End Function
        
        Public Sub Set_Accuracy_with_vehicle_0Null()
            Me(Me.tablePlayerInfo._Accuracy_with_vehicle_0Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_Accuracy_with_vehicle_1Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._Accuracy_with_vehicle_1Column)
        End Function
        
        Public Sub Set_Accuracy_with_vehicle_1Null()
            Me(Me.tablePlayerInfo._Accuracy_with_vehicle_1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_Accuracy_with_vehicle_2Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._Accuracy_with_vehicle_2Column)
        End Function
        
        Public Sub Set_Accuracy_with_vehicle_2Null()
            Me(Me.tablePlayerInfo._Accuracy_with_vehicle_2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_Accuracy_with_vehicle_3Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._Accuracy_with_vehicle_3Column)
        End Function
        
        Public Sub Set_Accuracy_with_vehicle_3Null()
            Me(Me.tablePlayerInfo._Accuracy_with_vehicle_3Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_Accuracy_with_vehicle_4Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._Accuracy_with_vehicle_4Column)
        End Function
        
        Public Sub Set_Accuracy_with_vehicle_4Null()
            Me(Me.tablePlayerInfo._Accuracy_with_vehicle_4Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_Accuracy_with_vehicle_5Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._Accuracy_with_vehicle_5Column)
        End Function
        
        Public Sub Set_Accuracy_with_vehicle_5Null()
            Me(Me.tablePlayerInfo._Accuracy_with_vehicle_5Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_Accuracy_with_vehicle_6Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._Accuracy_with_vehicle_6Column)
        End Function
        
        Public Sub Set_Accuracy_with_vehicle_6Null()
            Me(Me.tablePlayerInfo._Accuracy_with_vehicle_6Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_roadkills_with_vehicle_0Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._roadkills_with_vehicle_0Column)
        End Function
        
        Public Sub Set_roadkills_with_vehicle_0Null()
            Me(Me.tablePlayerInfo._roadkills_with_vehicle_0Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_roadkills_with_vehicle_1Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._roadkills_with_vehicle_1Column)
        End Function
        
        Public Sub Set_roadkills_with_vehicle_1Null()
            Me(Me.tablePlayerInfo._roadkills_with_vehicle_1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_roadkills_with_vehicle_2Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._roadkills_with_vehicle_2Column)
        End Function
        
        Public Sub Set_roadkills_with_vehicle_2Null()
            Me(Me.tablePlayerInfo._roadkills_with_vehicle_2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_roadkills_with_vehicle_3Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._roadkills_with_vehicle_3Column)
        End Function
        
        Public Sub Set_roadkills_with_vehicle_3Null()
            Me(Me.tablePlayerInfo._roadkills_with_vehicle_3Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_roadkills_with_vehicle_4Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._roadkills_with_vehicle_4Column)
        End Function
        
        Public Sub Set_roadkills_with_vehicle_4Null()
            Me(Me.tablePlayerInfo._roadkills_with_vehicle_4Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_roadkills_with_vehicle_5Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._roadkills_with_vehicle_5Column)
        End Function
        
        Public Sub Set_roadkills_with_vehicle_5Null()
            Me(Me.tablePlayerInfo._roadkills_with_vehicle_5Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_roadkills_with_vehicle_6Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._roadkills_with_vehicle_6Column)
        End Function
        
        Public Sub Set_roadkills_with_vehicle_6Null()
            Me(Me.tablePlayerInfo._roadkills_with_vehicle_6Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsRoad_kill_with_vehicle_Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo.Road_kill_with_vehicle_Column)
        End Function
        
        Public Sub SetRoad_kill_with_vehicle_Null()
            Me(Me.tablePlayerInfo.Road_kill_with_vehicle_Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_Time_using_weapon_0Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._Time_using_weapon_0Column)
        End Function
        
        Public Sub Set_Time_using_weapon_0Null()
            Me(Me.tablePlayerInfo._Time_using_weapon_0Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_Time_using_weapon_1Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._Time_using_weapon_1Column)
        End Function
        
        Public Sub Set_Time_using_weapon_1Null()
            Me(Me.tablePlayerInfo._Time_using_weapon_1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_Time_using_weapon_2Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._Time_using_weapon_2Column)
        End Function
        
        Public Sub Set_Time_using_weapon_2Null()
            Me(Me.tablePlayerInfo._Time_using_weapon_2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_Time_using_weapon_3Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._Time_using_weapon_3Column)
        End Function
        
        Public Sub Set_Time_using_weapon_3Null()
            Me(Me.tablePlayerInfo._Time_using_weapon_3Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_Time_using_weapon_4Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._Time_using_weapon_4Column)
        End Function
        
        Public Sub Set_Time_using_weapon_4Null()
            Me(Me.tablePlayerInfo._Time_using_weapon_4Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_Time_using_weapon_5Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._Time_using_weapon_5Column)
        End Function
        
        Public Sub Set_Time_using_weapon_5Null()
            Me(Me.tablePlayerInfo._Time_using_weapon_5Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_Time_using_weapon_6Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._Time_using_weapon_6Column)
        End Function
        
        Public Sub Set_Time_using_weapon_6Null()
            Me(Me.tablePlayerInfo._Time_using_weapon_6Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_Time_using_weapon_7Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._Time_using_weapon_7Column)
        End Function
        
        Public Sub Set_Time_using_weapon_7Null()
            Me(Me.tablePlayerInfo._Time_using_weapon_7Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_Time_using_weapon_8Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._Time_using_weapon_8Column)
        End Function
        
        Public Sub Set_Time_using_weapon_8Null()
            Me(Me.tablePlayerInfo._Time_using_weapon_8Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_Time_using_weapon_9Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._Time_using_weapon_9Column)
        End Function
        
        Public Sub Set_Time_using_weapon_9Null()
            Me(Me.tablePlayerInfo._Time_using_weapon_9Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_Time_using_weapon_10Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._Time_using_weapon_10Column)
        End Function
        
        Public Sub Set_Time_using_weapon_10Null()
            Me(Me.tablePlayerInfo._Time_using_weapon_10Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_Time_using_weapon_11Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._Time_using_weapon_11Column)
        End Function
        
        Public Sub Set_Time_using_weapon_11Null()
            Me(Me.tablePlayerInfo._Time_using_weapon_11Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_Time_using_weapon_12Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._Time_using_weapon_12Column)
        End Function
        
        Public Sub Set_Time_using_weapon_12Null()
            Me(Me.tablePlayerInfo._Time_using_weapon_12Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_kills_with_weapon_0Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._kills_with_weapon_0Column)
        End Function
        
        Public Sub Set_kills_with_weapon_0Null()
            Me(Me.tablePlayerInfo._kills_with_weapon_0Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_kills_with_weapon_1Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._kills_with_weapon_1Column)
        End Function
        
        Public Sub Set_kills_with_weapon_1Null()
            Me(Me.tablePlayerInfo._kills_with_weapon_1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_kills_with_weapon_2Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._kills_with_weapon_2Column)
        End Function
        
        Public Sub Set_kills_with_weapon_2Null()
            Me(Me.tablePlayerInfo._kills_with_weapon_2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_kills_with_weapon_3Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._kills_with_weapon_3Column)
        End Function
        
        Public Sub Set_kills_with_weapon_3Null()
            Me(Me.tablePlayerInfo._kills_with_weapon_3Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_kills_with_weapon_4Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._kills_with_weapon_4Column)
        End Function
        
        Public Sub Set_kills_with_weapon_4Null()
            Me(Me.tablePlayerInfo._kills_with_weapon_4Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_kills_with_weapon_5Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._kills_with_weapon_5Column)
        End Function
        
        Public Sub Set_kills_with_weapon_5Null()
            Me(Me.tablePlayerInfo._kills_with_weapon_5Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_kills_with_weapon_6Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._kills_with_weapon_6Column)
        End Function
        
        Public Sub Set_kills_with_weapon_6Null()
            Me(Me.tablePlayerInfo._kills_with_weapon_6Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_kills_with_weapon_7Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._kills_with_weapon_7Column)
        End Function
        
        Public Sub Set_kills_with_weapon_7Null()
            Me(Me.tablePlayerInfo._kills_with_weapon_7Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_kills_with_weapon_8Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._kills_with_weapon_8Column)
        End Function
        
        Public Sub Set_kills_with_weapon_8Null()
            Me(Me.tablePlayerInfo._kills_with_weapon_8Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_kills_with_weapon_9Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._kills_with_weapon_9Column)
        End Function
        
        Public Sub Set_kills_with_weapon_9Null()
            Me(Me.tablePlayerInfo._kills_with_weapon_9Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_kills_with_weapon_10Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._kills_with_weapon_10Column)
        End Function
        
        Public Sub Set_kills_with_weapon_10Null()
            Me(Me.tablePlayerInfo._kills_with_weapon_10Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_kills_with_weapon_11Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._kills_with_weapon_11Column)
        End Function
        
        Public Sub Set_kills_with_weapon_11Null()
            Me(Me.tablePlayerInfo._kills_with_weapon_11Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_kills_with_weapon_12Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._kills_with_weapon_12Column)
        End Function
        
        Public Sub Set_kills_with_weapon_12Null()
            Me(Me.tablePlayerInfo._kills_with_weapon_12Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_deaths_by_weapon_0Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._deaths_by_weapon_0Column)
        End Function
        
        Public Sub Set_deaths_by_weapon_0Null()
            Me(Me.tablePlayerInfo._deaths_by_weapon_0Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_deaths_by_weapon_1Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._deaths_by_weapon_1Column)
        End Function
        
        Public Sub Set_deaths_by_weapon_1Null()
            Me(Me.tablePlayerInfo._deaths_by_weapon_1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_deaths_by_weapon_2Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._deaths_by_weapon_2Column)
        End Function
        
        Public Sub Set_deaths_by_weapon_2Null()
            Me(Me.tablePlayerInfo._deaths_by_weapon_2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_deaths_by_weapon_3Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._deaths_by_weapon_3Column)
        End Function
        
        Public Sub Set_deaths_by_weapon_3Null()
            Me(Me.tablePlayerInfo._deaths_by_weapon_3Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_deaths_by_weapon_4Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._deaths_by_weapon_4Column)
        End Function
        
        Public Sub Set_deaths_by_weapon_4Null()
            Me(Me.tablePlayerInfo._deaths_by_weapon_4Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_deaths_by_weapon_5Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._deaths_by_weapon_5Column)
        End Function
        
        Public Sub Set_deaths_by_weapon_5Null()
            Me(Me.tablePlayerInfo._deaths_by_weapon_5Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_deaths_by_weapon_6Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._deaths_by_weapon_6Column)
        End Function
        
        Public Sub Set_deaths_by_weapon_6Null()
            Me(Me.tablePlayerInfo._deaths_by_weapon_6Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_deaths_by_weapon_7Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._deaths_by_weapon_7Column)
        End Function
        
        Public Sub Set_deaths_by_weapon_7Null()
            Me(Me.tablePlayerInfo._deaths_by_weapon_7Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_deaths_by_weapon_8Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._deaths_by_weapon_8Column)
        End Function
        
        Public Sub Set_deaths_by_weapon_8Null()
            Me(Me.tablePlayerInfo._deaths_by_weapon_8Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_deaths_by_weapon_9Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._deaths_by_weapon_9Column)
        End Function
        
        Public Sub Set_deaths_by_weapon_9Null()
            Me(Me.tablePlayerInfo._deaths_by_weapon_9Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_deaths_by_weapon_10Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._deaths_by_weapon_10Column)
        End Function
        
        Public Sub Set_deaths_by_weapon_10Null()
            Me(Me.tablePlayerInfo._deaths_by_weapon_10Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is_deaths_by_weapon_11Null() As Boolean
            Return Me.IsNull(Me.tablePlayerInfo._deaths_by_weapon_11Column)
        End Function
        
        Public Sub Set_deaths_by_weapon_11Null()
            Me(Me.tablePlayerInfo._deaths_by_weapon_11Column) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
