Option Strict Off
Option Explicit On

Imports System


Partial Public Class BF2DS
    Inherits System.Data.DataSet
    
    Partial Public Class PlayerInfoDataTable
        Inherits System.Data.DataTable
        Implements System.Collections.IEnumerable
        
        ''' <summary>
        ''' Typed versions of the four row events. Each one carries the row already cast to
        ''' PlayerInfoRow, together with the original action.
        ''' </summary>
        Public Event PlayerInfoRowChanged As PlayerInfoRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowChanging before the change is committed, with the same action as the
        ''' base event. A handler can reject the change by throwing, as on the untyped RowChanging
        ''' event, because the exception leaves OnRowChanging unhandled.
        ''' </summary>
        Public Event PlayerInfoRowChanging As PlayerInfoRowChangeEventHandler
        
        ''' <summary>
        ''' Raised once per deleted row, after the untyped RowDeleted handlers have run. It fires
        ''' whether the deletion came from the row's own Delete or from RemovePlayerInfoRow.
        ''' </summary>
        Public Event PlayerInfoRowDeleted As PlayerInfoRowChangeEventHandler
        
        ''' <summary>
        ''' Raised while the row still holds readable current values. This is the last point at
        ''' which handlers can use the typed getters on a row being deleted.
        ''' </summary>
        Public Event PlayerInfoRowDeleting As PlayerInfoRowChangeEventHandler
        
        ''' <summary>
        ''' Each call returns a fresh row with the table's column defaults applied. Values can be
        ''' set through the typed properties before the row is added, and adding it raises the
        ''' Changing and Changed events with the Add action.
        ''' </summary>
        Public Function NewPlayerInfoRow() As PlayerInfoRow
            ' NewRow only creates a detached row. It is not in the table until it is added to
            ' Rows.
            Return CType(Me.NewRow,PlayerInfoRow)
        End Function
        
        ''' <summary>
        ''' Must return a PlayerInfoRow. NewPlayerInfoRow, the row events and the row constructor
        ''' all cast to this type and would fail on any other row class.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            ' The base table calls this override to create each row object, NewRow included, so
            ' every row this table creates is a PlayerInfoRow.
            Return New PlayerInfoRow(builder)
        End Function
        
        ''' <summary>
        ''' Must name the same type NewRowFromBuilder builds. The table uses it when it creates
        ''' typed row arrays.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            ' For example, the array returned by Select is built from this type. It can therefore
            ' be cast to PlayerInfoRow() as a whole instead of row by row.
            Return GetType(PlayerInfoRow)
        End Function
        
        ''' <summary>
        ''' This override runs for every action that raises RowChanged, such as Add, Change, Commit
        ''' and Rollback. A typed handler interested only in edits has to test the action it
        ''' receives.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
            ' The base method is what raises the untyped RowChanged event. Removing this call
            ' would silence that event while the typed one still fired.
            MyBase.OnRowChanged(e)
            ' The base handler runs before the typed event, so handlers on the plain RowChanged
            ' event always see the change first. The cast holds only because every row in this
            ' table is built by NewRowFromBuilder.
            RaiseEvent PlayerInfoRowChanged(Me, New PlayerInfoRowChangeEvent(CType(e.Row,PlayerInfoRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Raised before the change is committed, after the base handler has run.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
            ' If a handler of the untyped RowChanging event throws, the exception leaves here and
            ' the typed event below is never raised for that change.
            MyBase.OnRowChanging(e)
            ' RaiseEvent does nothing when no handler is attached, so the typed events need no
            ' subscribers for the table to work.
            RaiseEvent PlayerInfoRowChanging(Me, New PlayerInfoRowChangeEvent(CType(e.Row,PlayerInfoRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            ' e.Row is already marked Deleted here. Reading it through any typed getter throws
            ' DeletedRowInaccessibleException, so a handler that needs the removed values must
            ' read them with DataRowVersion.Original.
            RaiseEvent PlayerInfoRowDeleted(Me, New PlayerInfoRowChangeEvent(CType(e.Row,PlayerInfoRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Raised before the row is deleted, after the base handler has run.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
            ' Untyped RowDeleting handlers run first. If one throws, PlayerInfoRowDeleting is not
            ' raised.
            MyBase.OnRowDeleting(e)
            ' Typed deleting handlers run after the untyped ones and still see the row before its
            ' state changes to Deleted.
            RaiseEvent PlayerInfoRowDeleting(Me, New PlayerInfoRowChangeEvent(CType(e.Row,PlayerInfoRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Rows.Remove deletes the row first and then drops it, so PlayerInfoRowDeleting and
        ''' PlayerInfoRowDeleted both fire for it. The row must belong to this table's Rows. A row
        ''' from NewPlayerInfoRow that was never added is rejected with an exception.
        ''' </summary>
        Public Sub RemovePlayerInfoRow(ByVal row As PlayerInfoRow)
            ' Removes the row from the collection rather than only marking it Deleted. Once
            ' removed, it no longer takes part in change tracking.
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class PlayerInfoRow
        Inherits System.Data.DataRow
        
        ''' <summary>
        ''' The constructor is Friend, so only code in this assembly can construct a row directly.
        ''' Other callers get rows from NewPlayerInfoRow.
        ''' </summary>
        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            ' The base constructor attaches the row to the builder's table, and that table is what
            ' Me.Table returns on the next line.
            MyBase.New(rb)
            ' The table is cached once here. Me.Table is only a PlayerInfoDataTable when the row
            ' was built by that table.
            Me.tablePlayerInfo = CType(Me.Table,PlayerInfoDataTable)
        End Sub
        
        ''' <summary>
        ''' Every property in this class indexes the row by the cached DataColumn object from
        ''' tablePlayerInfo rather than by name, which avoids a name lookup on each access.
        ''' </summary>
        Public Property pid() As String
            Get
                ' Unlike the other text columns, pid has no DBNull guard. A null here surfaces as
                ' a plain InvalidCastException, not a StrongTypingException.
                Return CType(Me(Me.tablePlayerInfo.pidColumn),String)
            End Get
            Set
                ' Every setter writes through the DataRow indexer. The indexer converts the value
                ' to the column's type and, for a row already in a table, raises the changing and
                ' changed events that reach the typed events above.
                Me(Me.tablePlayerInfo.pidColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reading and writing go through the same nickColumn object, so renaming the column in the
        ''' table does not break this property.
        ''' </summary>
        Public Property nick() As String
            Get
                ' Example: on a fresh row whose nick column has no default, reading nick throws
                ' StrongTypingException, while reading wins on the same row quietly returns 0.
                Try 
                    ' The runtime conversion returns stored text unchanged. Only a value it cannot
                    ' turn into a String, such as DBNull, reaches the Catch below.
                    Return CType(Me(Me.tablePlayerInfo.nickColumn),String)
                Catch e As System.InvalidCastException
                    ' DBNull cannot convert to String, so reading a null nick throws. Callers that
                    ' may meet a null must check for it before reading.
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlayerInfo.nickColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Global_score is a single per-row total. Nothing here derives it from wins, kill counts
        ''' or best round scores.
        ''' </summary>
        Public Property Global_score() As Long
            Get
                ' A DBNull score reads as 0, so a missing value and a real zero look the same
                ' here. Call IsGlobal_scoreNull when the difference matters.
                If Me.IsGlobal_scoreNull Then
                    Return 0
                Else
                    ' CType converts the stored value to Long, so a stored 1500 reads back as
                    ' 1500.
                    Return CType(Me(Me.tablePlayerInfo.Global_scoreColumn),Long)
                End If
            End Get
            Set
                ' The setter always stores a Long and never DBNull. Once a score has been set, the
                ' column is no longer null.
                Me(Me.tablePlayerInfo.Global_scoreColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The join date is kept as text. Ordering or comparing it as a date needs parsing first.
        ''' </summary>
        Public Property Date_joined() As String
            Get
                Try 
                    ' The text comes back exactly as stored. No parsing or format check happens on
                    ' read or write, so any format rule lies with the code that writes it.
                    Return CType(Me(Me.tablePlayerInfo.Date_joinedColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlayerInfo.Date_joinedColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Per-row total of wins. Nothing in this class derives it from the three per-army win
        ''' columns, so their sum can differ from this value.
        ''' </summary>
        Public Property wins() As Long
            Get
                If Me.IswinsNull Then
                    ' Worked case: with wins null and losses 5, a win rate of wins / (wins +
                    ' losses) comes out as 0 / 5 = 0, the same as for a player known to have no
                    ' wins.
                    Return 0
                Else
                    Return CType(Me(Me.tablePlayerInfo.winsColumn),Long)
                End If
            End Get
            Set
                ' Setting wins stores a Long, so afterwards the null check above is false and the
                ' getter takes the Else branch.
                Me(Me.tablePlayerInfo.winsColumn) = value
            End Set
        End Property
        
        Public Property losses() As Long
            Get
                ' Null losses read as 0. With wins handled the same way, wins plus losses can look
                ' like a full record even when both columns are null.
                If Me.IslossesNull Then
                    Return 0
                Else
                    Return CType(Me(Me.tablePlayerInfo.lossesColumn),Long)
                End If
            End Get
            Set
                ' Writing losses does not touch wins or Global_score. Each count is its own column
                ' and must be updated separately.
                Me(Me.tablePlayerInfo.lossesColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Game modes are three separate text columns, indexes 0 to 2, each with the same DBNull
        ''' rule as nick.
        ''' </summary>
        Public Property Game_mode_0() As String
            Get
                Try 
                    ' Only this column is read, so a null in Game_mode_1 or Game_mode_2 does not
                    ' affect this getter.
                    Return CType(Me(Me.tablePlayerInfo.Game_mode_0Column),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' Setting a game mode changes only its own column. The other two keep their values
                ' or nulls.
                Me(Me.tablePlayerInfo.Game_mode_0Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Callers listing all three modes must read each one separately and be ready for a
        ''' StrongTypingException from any of them, since each may be null on its own.
        ''' </summary>
        Public Property Game_mode_1() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlayerInfo.Game_mode_1Column),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlayerInfo.Game_mode_1Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Game_mode_2 reads only its own column, so a null here throws even when modes 0 and 1
        ''' hold text.
        ''' </summary>
        Public Property Game_mode_2() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlayerInfo.Game_mode_2Column),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlayerInfo.Game_mode_2Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Played time is text, not a number. Summing or sorting it needs parsing first.
        ''' </summary>
        Public Property Total_time_played() As String
            Get
                Try 
                    ' Example of why parsing matters: as plain text, "9" sorts after "10", because
                    ' strings compare character by character.
                    Return CType(Me(Me.tablePlayerInfo.Total_time_playedColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' The setter stores the text as given. Any format that parsing readers expect has
                ' to be produced by the writer.
                Me(Me.tablePlayerInfo.Total_time_playedColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Rank is held as text even if it looks numeric, so comparing two ranks compares strings,
        ''' not numbers.
        ''' </summary>
        Public Property Rank() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlayerInfo.RankColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlayerInfo.RankColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The favourites are stored as text. Reading one that is null throws
        ''' StrongTypingException.
        ''' </summary>
        Public Property Favorite_kit() As String
            Get
                ' All four favourites use the same getter shape. The value is cast to String, and
                ' the InvalidCastException from a null becomes a StrongTypingException that keeps
                ' the original as its inner exception.
                Try 
                    Return CType(Me(Me.tablePlayerInfo.Favorite_kitColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlayerInfo.Favorite_kitColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Like the other favourites, the stored text is returned as is. This class does not check
        ''' it against any list of maps.
        ''' </summary>
        Public Property Favorite_map() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlayerInfo.Favorite_mapColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlayerInfo.Favorite_mapColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A null favourite vehicle throws on read even when the other favourites hold values, so
        ''' test each column for null separately.
        ''' </summary>
        Public Property Favorite_vehicle() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlayerInfo.Favorite_vehicleColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlayerInfo.Favorite_vehicleColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Favorite_weapon follows the favourites rule above. It is independent of the kit kill and
        ''' death counts, which are never consulted here.
        ''' </summary>
        Public Property Favorite_weapon() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlayerInfo.Favorite_weaponColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlayerInfo.Favorite_weaponColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' There is one column per army, indexes 0 to 2. Time, wins, losses and best round score
        ''' all follow the same index for the same army.
        ''' </summary>
        Public Property _Time_in_army__0() As String
            Get
                ' Army time is text, like total time played, so adding the three army times needs
                ' parsing. Nothing here checks that they add up to Total_time_played.
                Try 
                    Return CType(Me(Me.tablePlayerInfo._Time_in_army__0Column),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' Setting army 0 time does not touch Total_time_played, because the two are kept
                ' in separate columns.
                Me(Me.tablePlayerInfo._Time_in_army__0Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Index 1 pairs with _wins_in_army__1, _losses_in_army__1 and
        ''' _Best_round_score_in_army__1.
        ''' </summary>
        Public Property _Time_in_army__1() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlayerInfo._Time_in_army__1Column),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlayerInfo._Time_in_army__1Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Index 2 is the last army column. Its time, wins, losses and best score are read through
        ''' the properties with suffix 2.
        ''' </summary>
        Public Property _Time_in_army__2() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlayerInfo._Time_in_army__2Column),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlayerInfo._Time_in_army__2Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Like the other Long columns, a null reads as 0 and cannot be told apart from a real zero
        ''' without the matching Is...Null check.
        ''' </summary>
        Public Property _wins_in_army__0() As Long
            Get
                ' The null check runs first because converting DBNull with CType would throw
                ' InvalidCastException instead of yielding 0.
                If Me.Is_wins_in_army__0Null Then
                    Return 0
                Else
                    Return CType(Me(Me.tablePlayerInfo._wins_in_army__0Column),Long)
                End If
            End Get
            Set
                Me(Me.tablePlayerInfo._wins_in_army__0Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Per-army wins for index 1 come back as 0 when null. Check Is_wins_in_army__1Null before
        ''' treating 0 as a real count.
        ''' </summary>
        Public Property _wins_in_army__1() As Long
            Get
                If Me.Is_wins_in_army__1Null Then
                    Return 0
                Else
                    Return CType(Me(Me.tablePlayerInfo._wins_in_army__1Column),Long)
                End If
            End Get
            Set
                Me(Me.tablePlayerInfo._wins_in_army__1Column) = value
            End Set
        End Property
        
        Public Property _wins_in_army__2() As Long
            Get
                If Me.Is_wins_in_army__2Null Then
                    Return 0
                Else
                    Return CType(Me(Me.tablePlayerInfo._wins_in_army__2Column),Long)
                End If
            End Get
            Set
                Me(Me.tablePlayerInfo._wins_in_army__2Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Worked case for one army: wins 8 and null losses read as 8 and 0, so a per-army win rate
        ''' of 8 / (8 + 0) = 1 looks perfect even though losses are unknown.
        ''' </summary>
        Public Property _losses_in_army__0() As Long
            Get
                If Me.Is_losses_in_army__0Null Then
                    Return 0
                Else
                    Return CType(Me(Me.tablePlayerInfo._losses_in_army__0Column),Long)
                End If
            End Get
            Set
                Me(Me.tablePlayerInfo._losses_in_army__0Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Per-army losses use the same null-as-zero rule as the per-army wins above.
        ''' </summary>
        Public Property _losses_in_army__1() As Long
            Get
                If Me.Is_losses_in_army__1Null Then
                    Return 0
                Else
                    Return CType(Me(Me.tablePlayerInfo._losses_in_army__1Column),Long)
                End If
            End Get
            Set
                Me(Me.tablePlayerInfo._losses_in_army__1Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Losses for army index 2. Writing them does not update losses, the per-row total.
        ''' </summary>
        Public Property _losses_in_army__2() As Long
            Get
                If Me.Is_losses_in_army__2Null Then
                    Return 0
                Else
                    Return CType(Me(Me.tablePlayerInfo._losses_in_army__2Column),Long)
                End If
            End Get
            Set
                Me(Me.tablePlayerInfo._losses_in_army__2Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A null best score reads as 0, so a maximum over the three armies treats a missing score
        ''' as a real zero. Null, 250 and null give 250, and three nulls give 0.
        ''' </summary>
        Public Property _Best_round_score_in_army__0() As Long
            Get
                If Me.Is_Best_round_score_in_army__0Null Then
                    Return 0
                Else
                    Return CType(Me(Me.tablePlayerInfo._Best_round_score_in_army__0Column),Long)
                End If
            End Get
            Set
                Me(Me.tablePlayerInfo._Best_round_score_in_army__0Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Best round score for army index 1 is kept apart from Global_score, and setting one never
        ''' changes the other.
        ''' </summary>
        Public Property _Best_round_score_in_army__1() As Long
            Get
                If Me.Is_Best_round_score_in_army__1Null Then
                    Return 0
                Else
                    Return CType(Me(Me.tablePlayerInfo._Best_round_score_in_army__1Column),Long)
                End If
            End Get
            Set
                Me(Me.tablePlayerInfo._Best_round_score_in_army__1Column) = value
            End Set
        End Property
        
        Public Property _Best_round_score_in_army__2() As Long
            Get
                If Me.Is_Best_round_score_in_army__2Null Then
                    Return 0
                Else
                    Return CType(Me(Me.tablePlayerInfo._Best_round_score_in_army__2Column),Long)
                End If
            End Get
            Set
                ' Storing a score here changes only this army's column. A best score across armies
                ' is not kept anywhere in this class.
                Me(Me.tablePlayerInfo._Best_round_score_in_army__2Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' There is one column per kit, indexes 0 to 6. Time, kills, deaths and ratio share the
        ''' index for the same kit.
        ''' </summary>
        Public Property _Time_playing_kit_0() As String
            Get
                ' Kit time is text, one column per kit index, so totals across the seven kits need
                ' each value parsed first.
                Try 
                    Return CType(Me(Me.tablePlayerInfo._Time_playing_kit_0Column),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlayerInfo._Time_playing_kit_0Column) = value
            End Set
        End Property
        
        Public Property _Time_playing_kit_1() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlayerInfo._Time_playing_kit_1Column),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlayerInfo._Time_playing_kit_1Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Kit time for index 2 follows the same text rule. Its counts are _kills_using_kit__2 and
        ''' _deaths_using_kit__2.
        ''' </summary>
        Public Property _Time_playing_kit_2() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlayerInfo._Time_playing_kit_2Column),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlayerInfo._Time_playing_kit_2Column) = value
            End Set
        End Property
        
        Public Property _Time_playing_kit_3() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlayerInfo._Time_playing_kit_3Column),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlayerInfo._Time_playing_kit_3Column) = value
            End Set
        End Property
        
        Public Property _Time_playing_kit_4() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlayerInfo._Time_playing_kit_4Column),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlayerInfo._Time_playing_kit_4Column) = value
            End Set
        End Property
        
        Public Property _Time_playing_kit_5() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlayerInfo._Time_playing_kit_5Column),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlayerInfo._Time_playing_kit_5Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Index 6 is the highest kit index, and the kills, deaths and ratio properties for this
        ''' kit also end in 6.
        ''' </summary>
        Public Property _Time_playing_kit_6() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlayerInfo._Time_playing_kit_6Column),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlayerInfo._Time_playing_kit_6Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Kill counts read as 0 when null. Any ratio computed from these getters therefore treats
        ''' a missing count as zero.
        ''' </summary>
        Public Property _kills_using_kit__0() As Long
            Get
                ' Worked case: kit kills of 4, null and 7, with nulls for the other four kits,
                ' read as 4, 0, 7, 0, 0, 0, 0. Their sum is 11 whether or not the nulls were
                ' really zero.
                If Me.Is_kills_using_kit__0Null Then
                    Return 0
                Else
                    Return CType(Me(Me.tablePlayerInfo._kills_using_kit__0Column),Long)
                End If
            End Get
            Set
                Me(Me.tablePlayerInfo._kills_using_kit__0Column) = value
            End Set
        End Property
        
        Public Property _kills_using_kit__1() As Long
            Get
                If Me.Is_kills_using_kit__1Null Then
                    Return 0
                Else
                    Return CType(Me(Me.tablePlayerInfo._kills_using_kit__1Column),Long)
                End If
            End Get
            Set
                Me(Me.tablePlayerInfo._kills_using_kit__1Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Kit kills read as 0 when null. The Else branch converts the stored value to Long with
        ''' CType.
        ''' </summary>
        Public Property _kills_using_kit__2() As Long
            Get
                If Me.Is_kills_using_kit__2Null Then
                    Return 0
                Else
                    Return CType(Me(Me.tablePlayerInfo._kills_using_kit__2Column),Long)
                End If
            End Get
            Set
                Me(Me.tablePlayerInfo._kills_using_kit__2Column) = value
            End Set
        End Property
        
        Public Property _kills_using_kit__3() As Long
            Get
                If Me.Is_kills_using_kit__3Null Then
                    Return 0
                Else
                    Return CType(Me(Me.tablePlayerInfo._kills_using_kit__3Column),Long)
                End If
            End Get
            Set
                Me(Me.tablePlayerInfo._kills_using_kit__3Column) = value
            End Set
        End Property
        
        Public Property _kills_using_kit__4() As Long
            Get
                If Me.Is_kills_using_kit__4Null Then
                    Return 0
                Else
                    Return CType(Me(Me.tablePlayerInfo._kills_using_kit__4Column),Long)
                End If
            End Get
            Set
                Me(Me.tablePlayerInfo._kills_using_kit__4Column) = value
            End Set
        End Property
        
        Public Property _kills_using_kit__5() As Long
            Get
                If Me.Is_kills_using_kit__5Null Then
                    Return 0
                Else
                    Return CType(Me(Me.tablePlayerInfo._kills_using_kit__5Column),Long)
                End If
            End Get
            Set
                Me(Me.tablePlayerInfo._kills_using_kit__5Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A total across kits needs all seven getters, indexes 0 to 6.
        ''' </summary>
        Public Property _kills_using_kit__6() As Long
            Get
                If Me.Is_kills_using_kit__6Null Then
                    Return 0
                Else
                    Return CType(Me(Me.tablePlayerInfo._kills_using_kit__6Column),Long)
                End If
            End Get
            Set
                Me(Me.tablePlayerInfo._kills_using_kit__6Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Death counts also read as 0 when null. A ratio computed from them must handle a zero
        ''' divisor.
        ''' </summary>
        Public Property _deaths_using_kit__0() As Long
            Get
                ' Worked case: kills of 12 with a null death count read as 12 and 0. In VB, 12 / 0
                ' on these Long values gives Double Infinity, while 12 \ 0 throws
                ' DivideByZeroException.
                If Me.Is_deaths_using_kit__0Null Then
                    Return 0
                Else
                    Return CType(Me(Me.tablePlayerInfo._deaths_using_kit__0Column),Long)
                End If
            End Get
            Set
                Me(Me.tablePlayerInfo._deaths_using_kit__0Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Deaths for kit 1 follow the null-as-zero rule. A caller dividing kills by deaths for
        ''' this kit must first test for 0.
        ''' </summary>
        Public Property _deaths_using_kit__1() As Long
            Get
                If Me.Is_deaths_using_kit__1Null Then
                    Return 0
                Else
                    Return CType(Me(Me.tablePlayerInfo._deaths_using_kit__1Column),Long)
                End If
            End Get
            Set
                Me(Me.tablePlayerInfo._deaths_using_kit__1Column) = value
            End Set
        End Property
        
        Public Property _deaths_using_kit__2() As Long
            Get
                If Me.Is_deaths_using_kit__2Null Then
                    Return 0
                Else
                    Return CType(Me(Me.tablePlayerInfo._deaths_using_kit__2Column),Long)
                End If
            End Get
            Set
                Me(Me.tablePlayerInfo._deaths_using_kit__2Column) = value
            End Set
        End Property
        
        Public Property _deaths_using_kit__3() As Long
            Get
                If Me.Is_deaths_using_kit__3Null Then
                    Return 0
                Else
                    Return CType(Me(Me.tablePlayerInfo._deaths_using_kit__3Column),Long)
                End If
            End Get
            Set
                Me(Me.tablePlayerInfo._deaths_using_kit__3Column) = value
            End Set
        End Property
        
        Public Property _deaths_using_kit__4() As Long
            Get
                If Me.Is_deaths_using_kit__4Null Then
                    Return 0
                Else
                    Return CType(Me(Me.tablePlayerInfo._deaths_using_kit__4Column),Long)
                End If
            End Get
            Set
                Me(Me.tablePlayerInfo._deaths_using_kit__4Column) = value
            End Set
        End Property
        
        Public Property _deaths_using_kit__5() As Long
            Get
                If Me.Is_deaths_using_kit__5Null Then
                    Return 0
                Else
                    Return CType(Me(Me.tablePlayerInfo._deaths_using_kit__5Column),Long)
                End If
            End Get
            Set
                Me(Me.tablePlayerInfo._deaths_using_kit__5Column) = value
            End Set
        End Property
        
        Public Property _deaths_using_kit__6() As Long
            Get
                If Me.Is_deaths_using_kit__6Null Then
                    Return 0
                Else
                    Return CType(Me(Me.tablePlayerInfo._deaths_using_kit__6Column),Long)
                End If
            End Get
            Set
                Me(Me.tablePlayerInfo._deaths_using_kit__6Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The ratio is stored as its own text column. Nothing here recomputes it when the matching
        ''' kills or deaths change, so a writer must keep the three in step.
        ''' </summary>
        Public Property _Kill_death_ratio_using_kit_0() As String
            Get
                ' Worked case: kills 10 and deaths 4 are stored with ratio text 2.5. Writing kills
                ' as 14 leaves this getter returning 2.5 until the writer also stores 3.5.
                Try 
                    Return CType(Me(Me.tablePlayerInfo._Kill_death_ratio_using_kit_0Column),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlayerInfo._Kill_death_ratio_using_kit_0Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' As with the other ratio columns, a null ratio throws on read, even when the kills and
        ''' deaths for the same kit read as 0.
        ''' </summary>
        Public Property _Kill_death_ratio_using_kit_1() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlayerInfo._Kill_death_ratio_using_kit_1Column),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlayerInfo._Kill_death_ratio_using_kit_1Column) = value
            End Set
        End Property
        
        Public Property _Kill_death_ratio_using_kit_2() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlayerInfo._Kill_death_ratio_using_kit_2Column),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlayerInfo._Kill_death_ratio_using_kit_2Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The kit 3 ratio is stored apart from kills and deaths, so it may show a ratio that those
        ''' two columns no longer give.
        ''' </summary>
        Public Property _Kill_death_ratio_using_kit_3() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlayerInfo._Kill_death_ratio_using_kit_3Column),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlayerInfo._Kill_death_ratio_using_kit_3Column) = value
            End Set
        End Property
        
        Public Property _Kill_death_ratio_using_kit_4() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlayerInfo._Kill_death_ratio_using_kit_4Column),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlayerInfo._Kill_death_ratio_using_kit_4Column) = value
            End Set
        End Property
        
        Public Property _Kill_death_ratio_using_kit_5() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlayerInfo._Kill_death_ratio_using_kit_5Column),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlayerInfo._Kill_death_ratio_using_kit_5Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This is the last of the seven ratio columns. The text is returned as stored, so
        ''' comparing ratios between kits needs them parsed as numbers first.
        ''' </summary>
        Public Property _Kill_death_ratio_using_kit_6() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlayerInfo._Kill_death_ratio_using_kit_6Column),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlayerInfo._Kill_death_ratio_using_kit_6Column) = value
            End Set
        End Property
        
    End Class
    
End Class
