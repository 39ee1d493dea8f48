' Stands in for System.Data.OleDb.OleDbDataAdapter: Mono's OleDb is not implemented, and on Windows
' filling from a recordset needs the ADODB COM library. It copies the ADODB stand-in's rows into a DataSet.
' It is compiled into the program because the same type in another assembly would be ambiguous with System.Data's.
Namespace Global.System.Data.OleDb
    Public Class OleDbDataAdapter
        Implements IDisposable

        Private mMissingSchemaAction As MissingSchemaAction

        Public Property MissingSchemaAction() As MissingSchemaAction
            Get
                Return mMissingSchemaAction
            End Get
            Set(ByVal Value As MissingSchemaAction)
                mMissingSchemaAction = Value
            End Set
        End Property

        ''' <summary>
        ''' Adds a table srcTable to dataSet with the recordset's columns (as String) and rows.
        ''' Returns the number of rows added.
        ''' </summary>
        Public Function Fill(ByVal dataSet As DataSet, ByVal ADODBRecordSet As Object, ByVal srcTable As String) As Integer
            Dim oRs As ADODB.Recordset = CType(ADODBRecordSet, ADODB.Recordset)
            Dim oTable As DataTable = dataSet.Tables.Add(srcTable)
            Dim oRow As DataRow

            For Each szName As String In oRs.ColumnNames
                oTable.Columns.Add(szName, GetType(String))
            Next
            For Each aValues As String() In oRs.Rows
                oRow = oTable.NewRow()
                For i As Integer = 0 To aValues.Length - 1
                    If aValues(i) IsNot Nothing Then oRow(i) = aValues(i)
                Next
                oTable.Rows.Add(oRow)
            Next
            Return oRs.Rows.Count
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class
End Namespace
