''' <summary>
''' Award names and descriptions from Lookup.csv, and the delimited file reader behind them.
''' </summary>
<TestFixture()> _
Public Class LookupTests

    ''' <summary>
    ''' A new folder is made for each test, named with a Guid in "N" form so no two runs share it.
    ''' TearDown deletes it with everything inside, including the schema.ini the reader writes
    ''' there.
    ''' </summary>
    Private mFolder As String

    <SetUp()> _
    Public Sub MakeFolder()
        mFolder = Path.Combine(Path.GetTempPath(), "dorlaren-" & Guid.NewGuid.ToString("N"))
        Directory.CreateDirectory(mFolder)
    End Sub

    <TearDown()> _
    Public Sub RemoveFolder()
        Directory.Delete(mFolder, True)
    End Sub

    ' The reader splits the file name at its last backslash, as on Windows.
    Private Function Reader(ByVal aText As String, ByVal aDelimiter As String, ByVal aHeader As Boolean, ByVal aCharacterSet As clsFPTypes.CharacterSets) As clsDelimitedtoRecordset
        ' The data file is always data.txt, so every schema written here has the section
        ' [data.txt].
        File.WriteAllText(Path.Combine(mFolder, "data.txt"), aText)
        Dim lReader As New clsDelimitedtoRecordset
        lReader.FileName = mFolder & "\data.txt"
        lReader.Delimiter = aDelimiter
        lReader.UseFirstLineForColumnNames = aHeader
        lReader.CharacterSet = aCharacterSet
        Return lReader
    End Function

    ''' <summary>
    ''' The schema is read anew at each call, so a check after a later Execute sees what that
    ''' Execute left.
    ''' </summary>
    Private Function Schema() As String
        Return File.ReadAllText(Path.Combine(mFolder, "schema.ini"))
    End Function

    <Test()> _
    Public Sub GetAwardInfoFindsEachKindAndKeepsValuesForAnUnknownId()
        ' One id of each kind is tried. The name must contain the part before "_", so "1031105_1"
        ' is checked for "1031105".
        For Each lId As String In New String() {"1031105_1", "2020419", "3040109"}
            Dim lName As String = Nothing
            Dim lDesc As String = Nothing
            AwardsLookup.Instance.GetAwardInfo(lId, lName, lDesc)
            StringAssert.Contains(lId.Split("_"c)(0), lName)
            Assert.IsNotEmpty(lDesc)
        Next
        ' An id missing from Lookup.csv must leave both ByRef values as they were passed in.
        Dim lKeptName As String = "name"
        Dim lKeptDesc As String = "desc"
        AwardsLookup.Instance.GetAwardInfo("9999999", lKeptName, lKeptDesc)
        Assert.AreEqual("name", lKeptName)
        Assert.AreEqual("desc", lKeptDesc)
    End Sub

    <Test()> _
    Public Sub WithoutTheLookupFileLookupsFindNothing()
        ' Lookup.csv is moved aside for this test only and put back in Finally, so later tests
        ' still find it.
        Dim lFile As String = Path.Combine(Application.StartupPath, "Lookup.csv")
        ' The error box that the lookup shows is closed as soon as it opens.
        Dim lTimer As New Timer
        ' Every 100 ms the tick closes each open modal form. A Windows Forms timer ticks on the UI
        ' thread, so it also runs while a modal box's own message loop waits.
        lTimer.Interval = 100
        AddHandler lTimer.Tick, Sub()
                                    For Each lBox As Form In Application.OpenForms.Cast(Of Form).ToArray
                                        If lBox.Modal Then lBox.Close()
                                    Next
                                End Sub
        File.Move(lFile, lFile & ".away")
        lTimer.Start()
        Try
            ' Passing True allows a non-public constructor, giving a new AwardsLookup apart from
            ' the shared Instance.
            Dim lLookup As AwardsLookup = CType(Activator.CreateInstance(GetType(AwardsLookup), True), AwardsLookup)
            Dim lName As String = "name"
            Dim lDesc As String = "desc"
            lLookup.GetAwardInfo("2020419", lName, lDesc)
            Assert.AreEqual("name", lName)
            Assert.AreEqual("desc", lDesc)
        Finally
            lTimer.Dispose()
            File.Move(lFile & ".away", lFile)
        End Try
    End Sub

    <Test()> _
    Public Sub SchemaFollowsDelimiterHeaderAndCharacterSet()
        ' Each Execute checks one mapping. "," gives CSVDelimited, a tab gives TabDelimited and
        ' ";" gives Delimited(;), and the header flag and character set are written as
        ' ColNameHeader and CharacterSet.
        Reader("a,b" & vbCrLf, ",", True, clsFPTypes.CharacterSets.txtANSI).Execute()
        StringAssert.Contains("[data.txt]", Schema())
        StringAssert.Contains("ColNameHeader=True", Schema())
        StringAssert.Contains("Format=CSVDelimited", Schema())
        StringAssert.Contains("CharacterSet=ANSI", Schema())
        Reader("a" & vbTab & "b" & vbCrLf, vbTab, True, clsFPTypes.CharacterSets.txtANSI).Execute()
        StringAssert.Contains("Format=TabDelimited", Schema())
        ' With no header line, "a;b" must come back as the first data row.
        Dim lRs As ADODB.Recordset = Reader("a;b" & vbCrLf, ";", False, clsFPTypes.CharacterSets.txtOEM).Execute()
        StringAssert.Contains("Format=Delimited(;)", Schema())
        StringAssert.Contains("ColNameHeader=False", Schema())
        StringAssert.Contains("CharacterSet=OEM", Schema())
        Assert.AreEqual(New String() {"a", "b"}, lRs.Rows(0))
    End Sub

    <Test()> _
    Public Sub FirstRowOnlyReturnsAtMostTwoRows()
        ' The file has a header and three data lines, yet Execute(True) must return only two rows.
        Dim lRs As ADODB.Recordset = Reader("ID,Name" & vbCrLf & "1,a" & vbCrLf & "2,b" & vbCrLf & "3,c" & vbCrLf, ",", True, clsFPTypes.CharacterSets.txtANSI).Execute(True)
        Assert.AreEqual(2, lRs.Rows.Count)
    End Sub

    <Test()> _
    Public Sub QuotedFieldWithADelimiterStaysOneField()
        ' The quotes are stripped, and the comma inside them does not split the field.
        Dim lRs As ADODB.Recordset = Reader("ID,Name,Desc" & vbCrLf & "1,""one, two"",x" & vbCrLf, ",", True, clsFPTypes.CharacterSets.txtANSI).Execute()
        Assert.AreEqual(New String() {"1", "one, two", "x"}, lRs.Rows(0))
    End Sub

    <Test()> _
    Public Sub DisposeDeletesTheSchema()
        ' Execute writes schema.ini beside the data file, and Dispose must delete it again.
        Dim lReader As clsDelimitedtoRecordset = Reader("a,b" & vbCrLf, ",", True, clsFPTypes.CharacterSets.txtANSI)
        lReader.Execute()
        Assert.IsTrue(File.Exists(Path.Combine(mFolder, "schema.ini")))
        lReader.Dispose()
        Assert.IsFalse(File.Exists(Path.Combine(mFolder, "schema.ini")))
    End Sub

End Class
