''' <summary>
''' The rules of the typed DataSet that loading and unloading players rest on.
''' </summary>
<TestFixture()> _
Public Class BF2DSTests

    ''' <summary>
    ''' Sets pid and nick by column name and then adds the row, so the table's constraints run on
    ''' Rows.Add. A second row with a pid already present makes Add throw ConstraintException and
    ''' leaves the table as it was.
    ''' </summary>
    Private Function AddPlayer(ByVal aData As BF2DS, ByVal aPid As String, ByVal aNick As String) As BF2DS.PlayerInfoRow
        Dim lRow As BF2DS.PlayerInfoRow = CType(aData.PlayerInfo.NewRow, BF2DS.PlayerInfoRow)
        lRow("pid") = aPid
        lRow("nick") = aNick
        aData.PlayerInfo.Rows.Add(lRow)
        Return lRow
    End Function

    <Test()> _
    Public Sub SecondRowWithSamePidIsRefused()
        Dim lData As New BF2DS
        AddPlayer(lData, "100", "Alpha")
        Assert.Throws(Of ConstraintException)(Sub() AddPlayer(lData, "100", "Other"))
        Assert.IsNotNull(lData.PlayerInfo.Constraints("BF2DSKey1"))
        Assert.AreEqual(1, lData.PlayerInfo.Rows.Count)
    End Sub

    <Test()> _
    Public Sub KdrIsSetOnADetachedRowOnly()
        Dim lData As New BF2DS
        Dim lRow As DataRow = lData.PlayerInfo.NewRow
        lRow("pid") = "100"
        ' KDR has to be written here, before Rows.Add. ADO.NET lets a read-only column take a
        ' value only while its row is detached, which is why the later write throws
        ' ReadOnlyException.
        lRow("KDR") = 1.5
        lData.PlayerInfo.Rows.Add(lRow)
        Assert.AreEqual(1.5, CDbl(lRow("KDR")), 0.001)
        Assert.Throws(Of ReadOnlyException)(Sub() lRow("KDR") = 2)
    End Sub

    <Test()> _
    Public Sub AwardRowTakesItsParentsPid()
        Dim lData As New BF2DS
        Dim lPlayer As BF2DS.PlayerInfoRow = AddPlayer(lData, "100", "Alpha")
        ' The parent row is passed, not a pid, and the relation copies the parent's pid "100" into
        ' the award row.
        Dim lAward As BF2DS.AwardsRow = lData.Awards.AddAwardsRow("Medal", "Alpha", "_2020419", "desc", 2, lPlayer, "name", 0)
        Assert.AreEqual("100", lAward("pid"))
        Assert.AreSame(lPlayer, lAward.PlayerInfoRow)
    End Sub

    <Test()> _
    Public Sub DeletingAPlayerDeletesHisAwards()
        Dim lData As New BF2DS
        Dim lAlpha As BF2DS.PlayerInfoRow = AddPlayer(lData, "100", "Alpha")
        Dim lBravo As BF2DS.PlayerInfoRow = AddPlayer(lData, "200", "Bravo")
        lData.Awards.AddAwardsRow("Medal", "Alpha", "_2020419", "desc", 2, lAlpha, "name", 0)
        lData.Awards.AddAwardsRow("Ribbon", "Bravo", "_3040109", "desc", 1, lBravo, "name", 0)
        ' Accepting first makes the rows Unchanged, as loaded data is. Delete then only marks
        ' Alpha, and the next AcceptChanges removes him and, through the relation, his Medal,
        ' leaving Bravo's Ribbon.
        lData.AcceptChanges()
        lAlpha.Delete()
        lData.AcceptChanges()
        Assert.AreEqual(1, lData.Awards.Rows.Count)
        Assert.AreEqual("200", lData.Awards.Rows(0)("pid"))
    End Sub

End Class
