''' <summary>
''' Reads a delimited text file into an ADODB recordset through the Jet OLE DB text provider, with
''' clsFPTypes holding the character set and delimiter codes. Execute passes to GetFileRecordSet,
''' which splits FileName into folder and file, writes a schema.ini for that file into the folder,
''' and then queries the file as a table of that folder. Delimiter, UseFirstLineForColumnNames,
''' FileName and CharacterSet must be set before Execute, because CreateSchemaFile reads them.
''' mSchemaFile carries the schema path from Execute to Dispose, which deletes that file.
''' </summary>
Public Class clsFPTypes
    Public Enum CharacterSets
        txtANSI
        txtOEM
    End Enum

    ''' <summary>
    ''' Each value is the character code of its delimiter, so Chr(CommaDelimiter) gives the ","
    ''' string that the Delimiter property expects.
    ''' </summary>
    Public Enum DelimiterType
        TabDelimiter = 9
        SpaceDelimiter = 32
        CommaDelimiter = 44
        Semicolon = 59
    End Enum
End Class

Public Class clsDelimitedtoRecordset
    Implements IDisposable

    ''' <summary>
    ''' Empty until CreateSchemaFile has run, and repointed to the newest folder on each Execute.
    ''' </summary>
    Private mSchemaFile As String
    Private mDelimiter As String
    Private mUseFirstLineForColumnNames As Boolean
    Private mFileName As String
    Private mCharacterSet As clsFPTypes.CharacterSets

    Public Property Delimiter() As String
        Get
            Return mDelimiter
        End Get
        Set(ByVal Value As String)
            mDelimiter = Value
        End Set
    End Property

    Public Property UseFirstLineForColumnNames() As Boolean
        Get
            Return mUseFirstLineForColumnNames
        End Get
        Set(ByVal Value As Boolean)
            mUseFirstLineForColumnNames = Value
        End Set
    End Property

    Public Property FileName() As String
        Get
            Return mFileName
        End Get
        Set(ByVal Value As String)
            mFileName = Value
        End Set
    End Property

    Public Property CharacterSet() As clsFPTypes.CharacterSets
        Get
            Return mCharacterSet
        End Get
        Set(ByVal Value As clsFPTypes.CharacterSets)
            mCharacterSet = Value
        End Set
    End Property

    ''' <summary>
    ''' OpenMode.Output replaces any schema.ini already in the folder. szFileFolder must end in a
    ''' backslash, or be empty for the current folder, as BreakUpFilename leaves it.
    ''' </summary>
    Private Sub CreateSchemaFile(ByRef szFileFolder As String, ByRef szFileTitle As String)
        Dim intFile As Short
        Dim szFormat As String

        intFile = FreeFile()

        FileOpen(intFile, szFileFolder & "schema.ini", OpenMode.Output)

        PrintLine(intFile, "[" & Trim(szFileTitle) & "]")

        If mUseFirstLineForColumnNames = True Then
            PrintLine(intFile, "ColNameHeader=True")
        Else
            PrintLine(intFile, "ColNameHeader=False")
        End If

        ' Comma and tab map to Jet's named formats, and any other string is written inside
        ' Delimited(), so ";" gives "Format=Delimited(;)".
        Select Case mDelimiter
            Case ","
                szFormat = "CSVDelimited"
            Case vbTab
                szFormat = "TabDelimited"
            Case Else
                szFormat = "Delimited(" & mDelimiter & ")"
        End Select

        PrintLine(intFile, "Format=" & szFormat)
        ' Jet guesses each column's type from this many leading rows.
        PrintLine(intFile, "MaxScanRows=25")

        Select Case mCharacterSet
            Case clsFPTypes.CharacterSets.txtANSI
                PrintLine(intFile, "CharacterSet=ANSI")
            Case clsFPTypes.CharacterSets.txtOEM
                PrintLine(intFile, "CharacterSet=OEM")
        End Select
        FileClose(intFile)
        mSchemaFile = szFileFolder & "schema.ini"
    End Sub

    ''' <summary>
    ''' Errors are swallowed, so Dispose before any Execute, or after the file is already gone, does
    ''' not throw.
    ''' </summary>
    Private Sub EraseSchemaFile()
        Try
            Kill(mSchemaFile)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' The three stages each rethrow failures as an Exception that names the stage and keeps the
    ''' original as InnerException.
    ''' </summary>
    Private Function GetFileRecordSet(Optional ByVal isFirstRowOnly As Boolean = False) _
    As ADODB.Recordset
        Dim strPath As String
        Dim strFile As String
        Dim strConnect As String
        Dim objRs As ADODB.Recordset

        Try
            BreakUpFilename(mFileName, strPath, strFile)
        Catch ex As Exception
            Throw New Exception("Error loading the delimited file while parsing the file name: " & ex.Message, ex)
        End Try

        Try
            CreateSchemaFile(strPath, strFile)
        Catch ex As Exception
            Throw New Exception("Error loading the delimited file while creating the ODBC schema file: " & ex.Message, ex)
        End Try

        Try
            strConnect = "Provider=Microsoft.Jet.OLEDB.4.0;"
            ' The folder is the data source and the file name in brackets is the table, which must
            ' match the schema.ini section header for its settings to apply.
            strConnect = strConnect & "Data Source=" & strPath & ";"
            strConnect = strConnect & "Extended Properties=Text"

            objRs = New ADODB.Recordset

            ' TOP 2 limits the result to at most two records.
            If isFirstRowOnly = True Then
                objRs.Open("select top 2 * from [" & strFile & "]", strConnect)
            Else
                objRs.Open("select * from [" & strFile & "]", strConnect)
            End If

            Return objRs

        Catch ex As Exception
            Throw New Exception("Error loading the delimited file while loading the recordset: " & ex.Message, ex)
        Finally
            ' The return value is already fixed when Finally runs, so clearing the local does not
            ' reach the caller's recordset.
            objRs = Nothing
        End Try

    End Function 'GetFileRecordSet


    ''' <summary>
    ''' Splits at the last backslash, so "C:\data\a.txt" gives "C:\data\" and "a.txt". Without a
    ''' backslash, File is the whole name and CurPath is left empty: the current folder.
    ''' </summary>
    Private Sub BreakUpFilename(ByRef fullfile As String, ByRef CurPath As String, ByRef File As String)
        Dim s As Short
        Dim foundslash As Boolean
        ' The scan runs from the last character backward. An empty or Nothing name gives s = 0,
        ' and Mid then throws, which the caller reports as a file name error.
        s = Len(fullfile)
        Do
            If Mid(fullfile, s, 1) = "\" Then
                ' Left drops the slash itself, and it is appended back after the loop, so "\a.txt"
                ' gives "\" and "a.txt".
                CurPath = Left(fullfile, s - 1)
                File = Mid(fullfile, s + 1)
                foundslash = True
            Else
                s = s - 1
                foundslash = False
            End If
        Loop Until foundslash Or s < 1
        If Not foundslash Then
            File = fullfile
        Else
            CurPath = CurPath & "\"
        End If
    End Sub

    ''' <summary>
    ''' Each call rewrites schema.ini from the current property values.
    ''' </summary>
    Public Function Execute(Optional ByVal isFirstRowOnly As Boolean = False) As ADODB.Recordset
        Return GetFileRecordSet(isFirstRowOnly)
    End Function

    ''' <summary>
    ''' Only schema.ini is removed, and recordsets returned by Execute are left open for their
    ''' callers.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        EraseSchemaFile()
        GC.SuppressFinalize(Me)
    End Sub
End Class
