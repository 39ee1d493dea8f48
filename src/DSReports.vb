' Holds report rows in a typed DataSet with a single table named "TheData" of four String columns:
' Section, Category, Best and Worst. The constructor creates the table and registers it, and the
' TheData property returns that same instance. Rows are added through AddTheDataRow, which relies
' on the table's overrides to build TheDataRow objects.
Option Strict Off
Option Explicit On

Partial Public Class DSReports
    Inherits Global.System.Data.DataSet
    
    Private tableTheData As TheDataDataTable
    
    Public Sub New()
        MyBase.New
        Me.DataSetName = "DSReports"
        Me.tableTheData = New TheDataDataTable
        ' Registering the table makes it reachable through Tables("TheData") as well as through
        ' the property.
        MyBase.Tables.Add(Me.tableTheData)
    End Sub
    
    Public ReadOnly Property TheData() As TheDataDataTable
        Get
            Return Me.tableTheData
        End Get
    End Property
    
    Public Class TheDataDataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New
            Me.TableName = "TheData"
            ' The columns must exist before any row is built, because AddTheDataRow fills values
            ' by position.
            Me.InitClass
        End Sub
        
        Public Function AddTheDataRow(ByVal Section As String, ByVal Category As String, ByVal Best As String, ByVal Worst As String) As TheDataRow
            ' NewRow goes through NewRowFromBuilder, so this cast to TheDataRow succeeds.
            Dim rowTheDataRow As TheDataRow = CType(Me.NewRow,TheDataRow)
            ' The values map by position, so the argument order must match the column order set in
            ' InitClass.
            rowTheDataRow.ItemArray = New Object() {Section, Category, Best, Worst}
            Me.Rows.Add(rowTheDataRow)
            Return rowTheDataRow
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' DataTable.Clone and Copy call this, so copies keep the typed table class.
            Return New TheDataDataTable
        End Function
        
        Private Sub InitClass()
            MyBase.Columns.Add(New Global.System.Data.DataColumn("Section", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("Category", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("Best", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("Worst", GetType(String), Nothing, Global.System.Data.MappingType.Element))
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Together with GetRowType, this makes every row of this table a TheDataRow.
            Return New TheDataRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TheDataRow)
        End Function
    End Class
    
    Public Class TheDataRow
        Inherits Global.System.Data.DataRow
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
End Class
