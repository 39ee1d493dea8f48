' Stands in for the ADODB Recordset (a COM library) opened on the Jet text driver (a Windows driver).
' Neither is available here, so this reads the delimited file itself, following the schema.ini beside it.
Imports System.Collections.Generic
Imports System.IO
Imports System.Text
Imports System.Text.RegularExpressions

Namespace Global.ADODB
    Public Class Recordset
        Private mColumnNames As String()
        Private mRows As List(Of String())

        ''' <summary>
        ''' Column names: the header line's fields, or F1, F2, ... when the file has no header.
        ''' </summary>
        Public ReadOnly Property ColumnNames() As String()
            Get
                Return mColumnNames
            End Get
        End Property

        ''' <summary>
        ''' Data rows, one String per column; Nothing where a line has fewer fields.
        ''' </summary>
        Public ReadOnly Property Rows() As List(Of String())
            Get
                Return mRows
            End Get
        End Property

        ''' <summary>
        ''' Source is "select * from [file]" or "select top N * from [file]"; the connection string's
        ''' Data Source is the folder holding the file.
        ''' </summary>
        Public Sub Open(ByVal Source As Object, ByVal ActiveConnection As Object)
            Dim m As Match
            Dim szFolder As String = ""
            Dim szFile As String
            Dim bHeader As Boolean = True
            Dim cDelimiter As Char = ","c
            Dim oEncoding As Encoding = Encoding.GetEncoding(1252)
            Dim lRows As List(Of String())
            Dim nColumns As Integer
            Dim i As Integer

            m = Regex.Match(CStr(Source), "^\s*select\s+(top\s+(\d+)\s+)?\*\s+from\s+\[([^\]]+)\]\s*$", RegexOptions.IgnoreCase)
            If Not m.Success Then
                Throw New NotSupportedException("Only ""select * from [file]"" and ""select top N * from [file]"" are supported: " & CStr(Source))
            End If
            szFile = m.Groups(3).Value

            For Each szPart As String In CStr(ActiveConnection).Split(";"c)
                i = szPart.IndexOf("="c)
                If i > 0 AndAlso String.Compare(szPart.Substring(0, i).Trim(), "Data Source", True) = 0 Then
                    szFolder = szPart.Substring(i + 1).Trim()
                End If
            Next
            If szFolder <> "" AndAlso Not szFolder.EndsWith("\") AndAlso Not szFolder.EndsWith("/") Then
                szFolder = szFolder & "\"
            End If

            ' Settings come from the schema.ini section named after the file; without one the driver's defaults apply.
            If File.Exists(szFolder & "schema.ini") Then
                Dim bInSection As Boolean = False
                Dim szValue As String
                For Each szLine As String In File.ReadAllLines(szFolder & "schema.ini", Encoding.GetEncoding(1252))
                    szLine = szLine.Trim()
                    If szLine.StartsWith("[") Then
                        bInSection = String.Compare(szLine.Trim("["c, "]"c).Trim(), szFile, True) = 0
                    ElseIf bInSection AndAlso szLine.IndexOf("="c) > 0 Then
                        i = szLine.IndexOf("="c)
                        szValue = szLine.Substring(i + 1).Trim()
                        Select Case szLine.Substring(0, i).Trim().ToUpper()
                            Case "COLNAMEHEADER"
                                bHeader = String.Compare(szValue, "True", True) = 0
                            Case "FORMAT"
                                If String.Compare(szValue, "CSVDelimited", True) = 0 Then
                                    cDelimiter = ","c
                                ElseIf String.Compare(szValue, "TabDelimited", True) = 0 Then
                                    cDelimiter = ControlChars.Tab
                                ElseIf szValue.ToUpper().StartsWith("DELIMITED(") AndAlso szValue.Length > 11 Then
                                    cDelimiter = szValue.Chars(10)
                                Else
                                    Throw New NotSupportedException("Format not supported: " & szValue)
                                End If
                            Case "CHARACTERSET"
                                If String.Compare(szValue, "OEM", True) = 0 Then
                                    oEncoding = Encoding.GetEncoding(437)
                                End If
                        End Select
                    End If
                Next
            End If

            lRows = SplitRows(File.ReadAllText(szFolder & szFile, oEncoding), cDelimiter)

            If bHeader AndAlso lRows.Count > 0 Then
                mColumnNames = lRows(0)
                lRows.RemoveAt(0)
                ' A blank header field is named by its position, as the driver does.
                For i = 0 To mColumnNames.Length - 1
                    If mColumnNames(i) = "" Then mColumnNames(i) = "F" & (i + 1)
                Next
            Else
                For Each aRow As String() In lRows
                    nColumns = Math.Max(nColumns, aRow.Length)
                Next
                ReDim mColumnNames(nColumns - 1)
                For i = 0 To nColumns - 1
                    mColumnNames(i) = "F" & (i + 1)
                Next
            End If

            ' Every row gets exactly one value per column.
            For i = 0 To lRows.Count - 1
                Dim aValues As String() = lRows(i)
                ReDim Preserve aValues(mColumnNames.Length - 1)
                lRows(i) = aValues
            Next

            If m.Groups(2).Success AndAlso lRows.Count > CInt(m.Groups(2).Value) Then
                lRows.RemoveRange(CInt(m.Groups(2).Value), lRows.Count - CInt(m.Groups(2).Value))
            End If
            mRows = lRows
        End Sub

        Public Sub Close()
            mColumnNames = Nothing
            mRows = Nothing
        End Sub

        ''' <summary>
        ''' Splits the text into lines and fields. A field that starts with a quote runs to the closing
        ''' quote and may hold the delimiter and line breaks; "" inside it is one quote. Blank lines are skipped.
        ''' </summary>
        Private Shared Function SplitRows(ByVal szText As String, ByVal cDelimiter As Char) As List(Of String())
            Dim lRows As New List(Of String())
            Dim lFields As New List(Of String)
            Dim sbField As New StringBuilder()
            Dim bInQuotes As Boolean = False
            Dim c As Char
            Dim i As Integer = 0

            Do While i <= szText.Length
                If i = szText.Length Then
                    c = ControlChars.Lf
                    bInQuotes = False
                Else
                    c = szText.Chars(i)
                End If
                If bInQuotes Then
                    If c = """"c AndAlso i + 1 < szText.Length AndAlso szText.Chars(i + 1) = """"c Then
                        sbField.Append(c)
                        i = i + 1
                    ElseIf c = """"c Then
                        bInQuotes = False
                    Else
                        sbField.Append(c)
                    End If
                ElseIf c = """"c AndAlso sbField.Length = 0 Then
                    bInQuotes = True
                ElseIf c = cDelimiter Then
                    lFields.Add(sbField.ToString())
                    sbField.Length = 0
                ElseIf c = ControlChars.Cr OrElse c = ControlChars.Lf Then
                    If c = ControlChars.Cr AndAlso i + 1 < szText.Length AndAlso szText.Chars(i + 1) = ControlChars.Lf Then
                        i = i + 1
                    End If
                    lFields.Add(sbField.ToString())
                    sbField.Length = 0
                    If lFields.Count > 1 OrElse lFields(0) <> "" Then
                        lRows.Add(lFields.ToArray())
                    End If
                    lFields.Clear()
                Else
                    sbField.Append(c)
                End If
                i = i + 1
            Loop
            Return lRows
        End Function
    End Class
End Namespace
