Partial Public Class BF2DS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AwardsRow
        Inherits Global.System.Data.DataRow
        
        Private tableAwards As AwardsDataTable
        
        Public Property count() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAwards.countColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAwards.countColumn) = value
            End Set
        End Property
        
        Public Property pid() As String
            Get
                Return CType(Me(Me.tableAwards.pidColumn),String)
            End Get
            Set
                Me(Me.tableAwards.pidColumn) = value
            End Set
        End Property
        
        Public Property AwardName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAwards.AwardNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAwards.AwardNameColumn) = value
            End Set
        End Property
        
        Public Property ImageIndex() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAwards.ImageIndexColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAwards.ImageIndexColumn) = value
            End Set
        End Property
        
        Public Property PlayerInfoRow() As PlayerInfoRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("PlayerInfoAwards")),PlayerInfoRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("PlayerInfoAwards"))
            End Set
        End Property
        
        Public Function IsTypeNull() As Boolean
            Return Me.IsNull(Me.tableAwards.TypeColumn)
        End Function
        
        Public Sub SetTypeNull()
            Me(Me.tableAwards.TypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsPlayerNull() As Boolean
            Return Me.IsNull(Me.tableAwards.PlayerColumn)
        End Function
        
        Public Sub SetPlayerNull()
            Me(Me.tableAwards.PlayerColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDescNull() As Boolean
            Return Me.IsNull(Me.tableAwards.DescColumn)
        End Function
        
        Public Sub SetDescNull()
            Me(Me.tableAwards.DescColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IscountNull() As Boolean
            Return Me.IsNull(Me.tableAwards.countColumn)
        End Function
        
        Public Sub SetcountNull()
            Me(Me.tableAwards.countColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsAwardNameNull() As Boolean
            Return Me.IsNull(Me.tableAwards.AwardNameColumn)
        End Function
        
        Public Sub SetAwardNameNull()
            Me(Me.tableAwards.AwardNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsImageIndexNull() As Boolean
            Return Me.IsNull(Me.tableAwards.ImageIndexColumn)
        End Function
        
        Public Sub SetImageIndexNull()
            Me(Me.tableAwards.ImageIndexColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class AwardsRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As AwardsRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As AwardsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As AwardsRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Public Delegate Sub AwardsRowChangeEventHandler(ByVal sender As Object, ByVal e As AwardsRowChangeEvent)
    
    Public Delegate Sub PlayerInfoRowChangeEventHandler(ByVal sender As Object, ByVal e As PlayerInfoRowChangeEvent)
    
    Public Delegate Sub TopRowChangeEventHandler(ByVal sender As Object, ByVal e As TopRowChangeEvent)
End Class
