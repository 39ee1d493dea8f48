' Loads the comma-separated Lookup.csv from the application folder into a DataSet table, through
' an ADO recordset, when the shared Instance is first created. A DataView sorted on ID then lets
' callers fetch an award's Name and Desc by key.
Imports System.IO
Imports System.Data.OleDb

Public Class AwardsLookup
    Public Shared Instance As New AwardsLookup
    Private DsImport1 As New DataSet()
    Private aDataview As DataView
    Private Sub New()
        Dim oRs As ADODB.Recordset
        Dim o As clsDelimitedtoRecordset = New clsDelimitedtoRecordset()
        o.FileName = Application.StartupPath() & "\Lookup.csv"
        o.CharacterSet = clsFPTypes.CharacterSets.txtANSI
        o.Delimiter = ","
        o.UseFirstLineForColumnNames = True
        Try
            oRs = o.Execute(False)

            Dim da As OleDbDataAdapter = New OleDbDataAdapter()
            da.MissingSchemaAction = MissingSchemaAction.AddWithKey

            ' Fill copies the recordset into a new table, which becomes Tables(0) for the view
            ' below.
            da.Fill(DsImport1, oRs, "ADODB.RecordSet")

            da.Dispose()
            da = Nothing

            Try
                oRs.Close()

            Catch
            End Try
            oRs = Nothing

        Catch ex As Exception
            MsgBox("Error reading the award description file:" & vbCrLf & ex.Message)
            ' An empty lookup table keeps the view below working; every lookup then finds nothing.
            DsImport1.Tables.Add().Columns.Add("ID")
        End Try
        ' Sorting on ID is what lets Find search by ID, and the empty filter keeps all current
        ' rows.
        aDataview = New DataView(DsImport1.Tables(0), "", "ID", DataViewRowState.CurrentRows)

        ' Dispose DelimitedToRecordset instance
        o.Dispose()
        o = Nothing
    End Sub
    Public Function GetAwardInfo(ByVal anID As String, ByRef aName As String, ByRef aDesc As String)
        Dim aRow As Integer

        aRow = aDataview.Find(anID)
        ' Find returns -1 when no row matches, and aName and aDesc then keep the caller's values.
        If Not aRow = -1 Then
            aName = aDataview(aRow).Item("Name").ToString
            aDesc = aDataview(aRow).Item("Desc").ToString
        End If
    End Function
End Class
