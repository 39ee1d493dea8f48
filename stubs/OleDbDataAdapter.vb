' Stands in for System.Data.OleDb.OleDbDataAdapter: Mono's OleDb is not implemented, and on Windows
' filling from a recordset needs the ADODB COM library. It copies the ADODB stand-in's rows into a DataSet.
' It is compiled into the program because the same type in another assembly would be ambiguous with System.Data's.
Namespace Global.System.Data.OleDb
    Public Class OleDbDataAdapter
        Implements IDisposable

        Private mMissingSchemaAction As MissingSchemaAction = MissingSchemaAction.Add

        Public Property MissingSchemaAction() As MissingSchemaAction
            Get
                Return mMissingSchemaAction
            End Get
            Set(ByVal Value As MissingSchemaAction)
                mMissingSchemaAction = Value
            End Set
        End Property

        ''' <summary>
        ''' Adds the recordset's rows to the table srcTable of dataSet, creating the table and any
        ''' missing columns (as String) unless MissingSchemaAction says otherwise. Returns the number of rows added.
        ''' </summary>
        Public Function Fill(ByVal dataSet As DataSet, ByVal ADODBRecordSet As Object, ByVal srcTable As String) As Integer
            Dim oRs As ADODB.Recordset = CType(ADODBRecordSet, ADODB.Recordset)
            Dim oTable As DataTable
            Dim oRow As DataRow

            If dataSet.Tables.Contains(srcTable) Then
                oTable = dataSet.Tables(srcTable)
            Else
                oTable = New DataTable(srcTable)
            End If
            For Each szName As String In oRs.ColumnNames
                If Not oTable.Columns.Contains(szName) Then
                    Select Case mMissingSchemaAction
                        Case MissingSchemaAction.Add, MissingSchemaAction.AddWithKey
                            oTable.Columns.Add(szName, GetType(String))
                        Case MissingSchemaAction.Error
                            Throw New InvalidOperationException("Missing the column '" & szName & "' in the table '" & srcTable & "'.")
                    End Select
                End If
            Next
            If Not dataSet.Tables.Contains(srcTable) Then
                dataSet.Tables.Add(oTable)
            End If

            For Each aValues As String() In oRs.Rows
                oRow = oTable.NewRow()
                For i As Integer = 0 To oRs.ColumnNames.Length - 1
                    If oTable.Columns.Contains(oRs.ColumnNames(i)) AndAlso aValues(i) IsNot Nothing Then
                        oRow(oRs.ColumnNames(i)) = aValues(i)
                    End If
                Next
                oTable.Rows.Add(oRow)
            Next
            Return oRs.Rows.Count
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class
End Namespace
