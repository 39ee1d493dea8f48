Option Strict Off
Option Explicit On

Partial Public Class BF2DS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PlayerInfoRow
        Inherits Global.System.Data.DataRow
        
        Public Property _Best_round_score_on_this_map__5() As Long
            Get
                If Me.Is_Best_round_score_on_this_map__5Null Then
                    Return 0
                Else
                    Return CType(Me(Me.tablePlayerInfo._Best_round_score_on_this_map__5Column),Long)
                End If
            End Get
            Set
                Me(Me.tablePlayerInfo._Best_round_score_on_this_map__5Column) = value
            End Set
        End Property
        
        Public Property _Best_round_score_on_this_map__6() As Long
            Get
                If Me.Is_Best_round_score_on_this_map__6Null Then
                    Return 0
                Else
                    Return CType(Me(Me.tablePlayerInfo._Best_round_score_on_this_map__6Column),Long)
                End If
            End Get
            Set
                Me(Me.tablePlayerInfo._Best_round_score_on_this_map__6Column) = value
            End Set
        End Property
        
        Public Property _Best_round_score_on_this_map__100() As Long
            Get
                If Me.Is_Best_round_score_on_this_map__100Null Then
                    Return 0
                Else
                    Return CType(Me(Me.tablePlayerInfo._Best_round_score_on_this_map__100Column),Long)
                End If
            End Get
            Set
                Me(Me.tablePlayerInfo._Best_round_score_on_this_map__100Column) = value
            End Set
        End Property
        
        Public Property _Best_round_score_on_this_map__101() As Long
            Get
                If Me.Is_Best_round_score_on_this_map__101Null Then
                    Return 0
                Else
                    Return CType(Me(Me.tablePlayerInfo._Best_round_score_on_this_map__101Column),Long)
                End If
            End Get
            Set
                Me(Me.tablePlayerInfo._Best_round_score_on_this_map__101Column) = value
            End Set
        End Property
        
        Public Property _Best_round_score_on_this_map__102() As Long
            Get
                If Me.Is_Best_round_score_on_this_map__102Null Then
                    Return 0
                Else
                    Return CType(Me(Me.tablePlayerInfo._Best_round_score_on_this_map__102Column),Long)
                End If
            End Get
            Set
                Me(Me.tablePlayerInfo._Best_round_score_on_this_map__102Column) = value
            End Set
        End Property
        
        Public Property _Best_round_score_on_this_map__103() As Long
            Get
                If Me.Is_Best_round_score_on_this_map__103Null Then
                    Return 0
                Else
                    Return CType(Me(Me.tablePlayerInfo._Best_round_score_on_this_map__103Column),Long)
                End If
            End Get
            Set
                Me(Me.tablePlayerInfo._Best_round_score_on_this_map__103Column) = value
            End Set
        End Property
        
        Public Property _Best_round_score_on_this_map__104() As Long
            Get
                If Me.Is_Best_round_score_on_this_map__104Null Then
                    Return 0
                Else
                    Return CType(Me(Me.tablePlayerInfo._Best_round_score_on_this_map__104Column),Long)
                End If
            End Get
            Set
                Me(Me.tablePlayerInfo._Best_round_score_on_this_map__104Column) = value
            End Set
        End Property
        
        Public Property _Best_round_score_on_this_map__105() As Long
            Get
                If Me.Is_Best_round_score_on_this_map__105Null Then
                    Return 0
                Else
                    Return CType(Me(Me.tablePlayerInfo._Best_round_score_on_this_map__105Column),Long)
                End If
            End Get
            Set
                Me(Me.tablePlayerInfo._Best_round_score_on_this_map__105Column) = value
            End Set
        End Property
        
        Public Property _wins_on_this_map_0() As Long
            Get
                If Me.Is_wins_on_this_map_0Null Then
                    Return 0
                Else
                    Return CType(Me(Me.tablePlayerInfo._wins_on_this_map_0Column),Long)
                End If
            End Get
            Set
                Me(Me.tablePlayerInfo._wins_on_this_map_0Column) = value
            End Set
        End Property
        
        Public Property _wins_on_this_map_1() As Long
            Get
                If Me.Is_wins_on_this_map_1Null Then
                    Return 0
                Else
                    Return CType(Me(Me.tablePlayerInfo._wins_on_this_map_1Column),Long)
                End If
            End Get
            Set
                Me(Me.tablePlayerInfo._wins_on_this_map_1Column) = value
            End Set
        End Property
        
        Public Property _wins_on_this_map_2() As Long
            Get
                If Me.Is_wins_on_this_map_2Null Then
                    Return 0
                Else
                    Return CType(Me(Me.tablePlayerInfo._wins_on_this_map_2Column),Long)
                End If
            End Get
            Set
                Me(Me.tablePlayerInfo._wins_on_this_map_2Column) = value
            End Set
        End Property
        
        Public Property _wins_on_this_map_3() As Long
            Get
                If Me.Is_wins_on_this_map_3Null Then
                    Return 0
                Else
                    Return CType(Me(Me.tablePlayerInfo._wins_on_this_map_3Column),Long)
                End If
            End Get
            Set
                Me(Me.tablePlayerInfo._wins_on_this_map_3Column) = value
            End Set
        End Property
        
        Public Property _wins_on_this_map_4() As Long
            Get
                If Me.Is_wins_on_this_map_4Null Then
                    Return 0
                Else
                    Return CType(Me(Me.tablePlayerInfo._wins_on_this_map_4Column),Long)
                End If
            End Get
            Set
                Me(Me.tablePlayerInfo._wins_on_this_map_4Column) = value
            End Set
        End Property
        
        Public Property _wins_on_this_map_5() As Long
            Get
                If Me.Is_wins_on_this_map_5Null Then
                    Return 0
                Else
                    Return CType(Me(Me.tablePlayerInfo._wins_on_this_map_5Column),Long)
                End If
            End Get
            Set
                Me(Me.tablePlayerInfo._wins_on_this_map_5Column) = value
            End Set
        End Property
        
        Public Property _wins_on_this_map_6() As Long
            Get
                If Me.Is_wins_on_this_map_6Null Then
                    Return 0
                Else
                    Return CType(Me(Me.tablePlayerInfo._wins_on_this_map_6Column),Long)
                End If
            End Get
            Set
                Me(Me.tablePlayerInfo._wins_on_this_map_6Column) = value
            End Set
        End Property
        
        Public Property _wins_on_this_map_100() As Long
            Get
                If Me.Is_wins_on_this_map_100Null Then
                    Return 0
                Else
                    Return CType(Me(Me.tablePlayerInfo._wins_on_this_map_100Column),Long)
                End If
            End Get
            Set
                Me(Me.tablePlayerInfo._wins_on_this_map_100Column) = value
            End Set
        End Property
        
        Public Property _wins_on_this_map_101() As Long
            Get
                If Me.Is_wins_on_this_map_101Null Then
                    Return 0
                Else
                    Return CType(Me(Me.tablePlayerInfo._wins_on_this_map_101Column),Long)
                End If
            End Get
            Set
                Me(Me.tablePlayerInfo._wins_on_this_map_101Column) = value
            End Set
        End Property
        
        Public Property _wins_on_this_map_102() As Long
            Get
                If Me.Is_wins_on_this_map_102Null Then
                    Return 0
                Else
                    Return CType(Me(Me.tablePlayerInfo._wins_on_this_map_102Column),Long)
                End If
            End Get
            Set
                Me(Me.tablePlayerInfo._wins_on_this_map_102Column) = value
            End Set
        End Property
        
        Public Property _wins_on_this_map_103() As Long
            Get
                If Me.Is_wins_on_this_map_103Null Then
                    Return 0
                Else
                    Return CType(Me(Me.tablePlayerInfo._wins_on_this_map_103Column),Long)
                End If
            End Get
            Set
                Me(Me.tablePlayerInfo._wins_on_this_map_103Column) = value
            End Set
        End Property
        
        Public Property _wins_on_this_map_104() As Long
            Get
                If Me.Is_wins_on_this_map_104Null Then
                    Return 0
                Else
                    Return CType(Me(Me.tablePlayerInfo._wins_on_this_map_104Column),Long)
                End If
            End Get
            Set
                Me(Me.tablePlayerInfo._wins_on_this_map_104Column) = value
            End Set
        End Property
        
        Public Property _wins_on_this_map_105() As Long
            Get
                If Me.Is_wins_on_this_map_105Null Then
                    Return 0
                Else
                    Return CType(Me(Me.tablePlayerInfo._wins_on_this_map_105Column),Long)
                End If
            End Get
            Set
                Me(Me.tablePlayerInfo._wins_on_this_map_105Column) = value
            End Set
        End Property
        
        Public Property _losses_on_this_map_0() As Long
            Get
                If Me.Is_losses_on_this_map_0Null Then
                    Return 0
                Else
                    Return CType(Me(Me.tablePlayerInfo._losses_on_this_map_0Column),Long)
                End If
            End Get
            Set
                Me(Me.tablePlayerInfo._losses_on_this_map_0Column) = value
            End Set
        End Property
        
        Public Property _losses_on_this_map_1() As Long
            Get
                If Me.Is_losses_on_this_map_1Null Then
                    Return 0
                Else
                    Return CType(Me(Me.tablePlayerInfo._losses_on_this_map_1Column),Long)
                End If
            End Get
            Set
                Me(Me.tablePlayerInfo._losses_on_this_map_1Column) = value
            End Set
        End Property
        
        Public Property _losses_on_this_map_2() As Long
            Get
                If Me.Is_losses_on_this_map_2Null Then
                    Return 0
                Else
                    Return CType(Me(Me.tablePlayerInfo._losses_on_this_map_2Column),Long)
                End If
            End Get
            Set
                Me(Me.tablePlayerInfo._losses_on_this_map_2Column) = value
            End Set
        End Property
        
        Public Property _losses_on_this_map_3() As Long
            Get
                If Me.Is_losses_on_this_map_3Null Then
                    Return 0
                Else
                    Return CType(Me(Me.tablePlayerInfo._losses_on_this_map_3Column),Long)
                End If
            End Get
            Set
                Me(Me.tablePlayerInfo._losses_on_this_map_3Column) = value
            End Set
        End Property
        
        Public Property _losses_on_this_map_4() As Long
            Get
                If Me.Is_losses_on_this_map_4Null Then
                    Return 0
                Else
                    Return CType(Me(Me.tablePlayerInfo._losses_on_this_map_4Column),Long)
                End If
            End Get
            Set
                Me(Me.tablePlayerInfo._losses_on_this_map_4Column) = value
            End Set
        End Property
        
        Public Property _losses_on_this_map_5() As Long
            Get
                If Me.Is_losses_on_this_map_5Null Then
                    Return 0
                Else
                    Return CType(Me(Me.tablePlayerInfo._losses_on_this_map_5Column),Long)
                End If
            End Get
            Set
                Me(Me.tablePlayerInfo._losses_on_this_map_5Column) = value
            End Set
        End Property
        
        Public Property _losses_on_this_map_6() As Long
            Get
                If Me.Is_losses_on_this_map_6Null Then
                    Return 0
                Else
                    Return CType(Me(Me.tablePlayerInfo._losses_on_this_map_6Column),Long)
                End If
            End Get
            Set
                Me(Me.tablePlayerInfo._losses_on_this_map_6Column) = value
            End Set
        End Property
        
        Public Property _losses_on_this_map_100() As Long
            Get
                If Me.Is_losses_on_this_map_100Null Then
                    Return 0
                Else
                    Return CType(Me(Me.tablePlayerInfo._losses_on_this_map_100Column),Long)
                End If
            End Get
            Set
                Me(Me.tablePlayerInfo._losses_on_this_map_100Column) = value
            End Set
        End Property
        
        Public Property _losses_on_this_map_101() As Long
            Get
                If Me.Is_losses_on_this_map_101Null Then
                    Return 0
                Else
                    Return CType(Me(Me.tablePlayerInfo._losses_on_this_map_101Column),Long)
                End If
            End Get
            Set
                Me(Me.tablePlayerInfo._losses_on_this_map_101Column) = value
            End Set
        End Property
        
        Public Property _losses_on_this_map_102() As Long
            Get
                If Me.Is_losses_on_this_map_102Null Then
                    Return 0
                Else
                    Return CType(Me(Me.tablePlayerInfo._losses_on_this_map_102Column),Long)
                End If
            End Get
            Set
                Me(Me.tablePlayerInfo._losses_on_this_map_102Column) = value
            End Set
        End Property
        
        Public Property _losses_on_this_map_103() As Long
            Get
                If Me.Is_losses_on_this_map_103Null Then
                    Return 0
                Else
                    Return CType(Me(Me.tablePlayerInfo._losses_on_this_map_103Column),Long)
                End If
            End Get
            Set
                Me(Me.tablePlayerInfo._losses_on_this_map_103Column) = value
            End Set
        End Property
        
        Public Property _losses_on_this_map_104() As Long
            Get
                If Me.Is_losses_on_this_map_104Null Then
                    Return 0
                Else
                    Return CType(Me(Me.tablePlayerInfo._losses_on_this_map_104Column),Long)
                End If
            End Get
            Set
                Me(Me.tablePlayerInfo._losses_on_this_map_104Column) = value
            End Set
        End Property
        
        Public Property _losses_on_this_map_105() As Long
            Get
                If Me.Is_losses_on_this_map_105Null Then
                    Return 0
                Else
                    Return CType(Me(Me.tablePlayerInfo._losses_on_this_map_105Column),Long)
                End If
            End Get
            Set
                Me(Me.tablePlayerInfo._losses_on_this_map_105Column) = value
            End Set
        End Property
        
        Public Property _Time_on_this_map_0() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlayerInfo._Time_on_this_map_0Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlayerInfo._Time_on_this_map_0Column) = value
            End Set
        End Property
        
        Public Property _Time_on_this_map_1() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlayerInfo._Time_on_this_map_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlayerInfo._Time_on_this_map_1Column) = value
            End Set
        End Property
        
        Public Property _Time_on_this_map_2() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlayerInfo._Time_on_this_map_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlayerInfo._Time_on_this_map_2Column) = value
            End Set
        End Property
        
        Public Property _Time_on_this_map_3() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlayerInfo._Time_on_this_map_3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlayerInfo._Time_on_this_map_3Column) = value
            End Set
        End Property
        
        Public Property _Time_on_this_map_4() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlayerInfo._Time_on_this_map_4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlayerInfo._Time_on_this_map_4Column) = value
            End Set
        End Property
        
        Public Property _Time_on_this_map_5() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlayerInfo._Time_on_this_map_5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlayerInfo._Time_on_this_map_5Column) = value
            End Set
        End Property
        
        Public Property _Time_on_this_map_6() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlayerInfo._Time_on_this_map_6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlayerInfo._Time_on_this_map_6Column) = value
            End Set
        End Property
        
        Public Property _Time_on_this_map_100() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlayerInfo._Time_on_this_map_100Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlayerInfo._Time_on_this_map_100Column) = value
            End Set
        End Property
        
        Public Property _Time_on_this_map_101() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlayerInfo._Time_on_this_map_101Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlayerInfo._Time_on_this_map_101Column) = value
            End Set
        End Property
        
        Public Property _Time_on_this_map_102() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlayerInfo._Time_on_this_map_102Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlayerInfo._Time_on_this_map_102Column) = value
            End Set
        End Property
        
        Public Property _Time_on_this_map_103() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlayerInfo._Time_on_this_map_103Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlayerInfo._Time_on_this_map_103Column) = value
            End Set
        End Property
        
        Public Property _Time_on_this_map_104() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlayerInfo._Time_on_this_map_104Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlayerInfo._Time_on_this_map_104Column) = value
            End Set
        End Property
        
        Public Property _Time_on_this_map_105() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlayerInfo._Time_on_this_map_105Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlayerInfo._Time_on_this_map_105Column) = value
            End Set
        End Property
        
        Public Property _completed_on_this_map_0() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlayerInfo._completed_on_this_map_0Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlayerInfo._completed_on_this_map_0Column) = value
            End Set
        End Property
        
        Public Property _completed_on_this_map_1() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlayerInfo._completed_on_this_map_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlayerInfo._completed_on_this_map_1Column) = value
            End Set
        End Property
        
        Public Property _completed_on_this_map_2() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlayerInfo._completed_on_this_map_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlayerInfo._completed_on_this_map_2Column) = value
            End Set
        End Property
        
        Public Property _completed_on_this_map_3() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlayerInfo._completed_on_this_map_3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlayerInfo._completed_on_this_map_3Column) = value
            End Set
        End Property
        
        Public Property _completed_on_this_map_4() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlayerInfo._completed_on_this_map_4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlayerInfo._completed_on_this_map_4Column) = value
            End Set
        End Property
        
        Public Property _completed_on_this_map_5() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlayerInfo._completed_on_this_map_5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlayerInfo._completed_on_this_map_5Column) = value
            End Set
        End Property
        
        Public Property _completed_on_this_map_6() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlayerInfo._completed_on_this_map_6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlayerInfo._completed_on_this_map_6Column) = value
            End Set
        End Property
        
        Public Property _completed_on_this_map_100() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlayerInfo._completed_on_this_map_100Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlayerInfo._completed_on_this_map_100Column) = value
            End Set
        End Property
        
        Public Property _completed_on_this_map_101() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlayerInfo._completed_on_this_map_101Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlayerInfo._completed_on_this_map_101Column) = value
            End Set
        End Property
        
        Public Property _completed_on_this_map_102() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlayerInfo._completed_on_this_map_102Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlayerInfo._completed_on_this_map_102Column) = value
            End Set
        End Property
        
        Public Property _completed_on_this_map_103() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlayerInfo._completed_on_this_map_103Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlayerInfo._completed_on_this_map_103Column) = value
            End Set
        End Property
        
        Public Property _completed_on_this_map_104() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlayerInfo._completed_on_this_map_104Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlayerInfo._completed_on_this_map_104Column) = value
            End Set
        End Property
        
        Public Property _completed_on_this_map_105() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlayerInfo._completed_on_this_map_105Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlayerInfo._completed_on_this_map_105Column) = value
            End Set
        End Property
        
        Public Property _incomplete_on_this_map_0() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlayerInfo._incomplete_on_this_map_0Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlayerInfo._incomplete_on_this_map_0Column) = value
            End Set
        End Property
        
    End Class
    
End Class
