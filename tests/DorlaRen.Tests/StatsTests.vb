''' <summary>
''' Enabling and disabling players against the stats stand-in, their awards, and the parser's rules.
''' </summary>
<TestFixture()> _
Public Class StatsTests

    ''' <summary>
    ''' One form serves the fixture, opened with only Alpha checked. Each test that adds Charlie or
    ''' Bravo takes him off again, so the other tests see only Alpha.
    ''' </summary>
    Private mForm As Form1

    <OneTimeSetUp()> _
    Public Sub Open()
        mForm = OpenForm("Alpha:True" & vbCrLf)
    End Sub

    <OneTimeTearDown()> _
    Public Sub Close()
        CloseForm(mForm)
    End Sub

    Private Function PlayerRows(ByVal aNick As String) As DataRow()
        Return mForm.BF2DS1.PlayerInfo.Select("nick = '" & aNick & "'")
    End Function

    Private Function AwardRows(ByVal aNick As String) As DataRow()
        Return mForm.BF2DS1.Awards.Select("Player = '" & aNick & "'")
    End Function

    ' What follows the Add dialog: the name is listed checked, which loads him.
    Private Sub AddCharlie()
        mForm.CheckedListBox1.Items.Add("Charlie", True)
    End Sub

    Private Sub RemoveCharlie()
        ' The item is unchecked before it is removed, so the player is disabled while still
        ' listed. The tests expect that to unload his row, tab and awards.
        mForm.CheckedListBox1.SetItemChecked(ItemIndex(mForm, "Charlie"), False)
        mForm.CheckedListBox1.Items.Remove("Charlie")
    End Sub

    <Test()> _
    Public Sub EnablingAPlayerLoadsHisRowAwardsAndTab()
        AddCharlie()
        Try
            Assert.IsTrue(mForm.CheckedListBox1.GetItemChecked(ItemIndex(mForm, "Charlie")))
            ' The expected values come from the players.txt and awards.txt that the stats server
            ' reads.
            Assert.AreEqual(1, PlayerRows("Charlie").Length)
            Assert.AreEqual("7", PlayerRows("Charlie")(0)("Rank"))
            Assert.AreEqual("43001103", FindTab(mForm, "Charlie").Tag)
            ' Sorted by ImageIndex, the first of Charlie's medals must be 2020913, named "Medal
            ' 2020913".
            Dim lMedal As DataRow = mForm.BF2DS1.Awards.Select("Player = 'Charlie' and Type = 'Medal'", "ImageIndex")(0)
            Assert.AreEqual("Medal 2020913", lMedal("AwardName"))
            Assert.AreEqual(MedalsIndex._2020913, CType(lMedal("ImageIndex"), MedalsIndex))
            ' The seven awards are the 3 badges, 2 medals and 2 ribbons that
            ' SelectingAPlayersTabListsHisAwards counts on his tab.
            Assert.AreEqual(7, AwardRows("Charlie").Length)
        Finally
            RemoveCharlie()
        End Try
    End Sub

    <Test()> _
    Public Sub AFieldWithoutAValueLeavesTheOtherFieldsInTheirColumns()
        ' Bravo's stats have an empty rank, accuracy and suicides.
        Dim lRows As New List(Of Object)
        Dim lPainted As Exception = Nothing
        ' A paint error on the UI thread goes to Application.ThreadException. This handler keeps
        ' it so the test can assert there was none.
        Dim lPaintHandler As Threading.ThreadExceptionEventHandler = Sub(sender As Object, e As Threading.ThreadExceptionEventArgs) lPainted = e.Exception
        ' Records the nick of every row the grid initializes.
        AddHandler mForm.UGPlayerInfo.InitializeRow, Sub(sender As Object, e As Infragistics.Win.UltraWinGrid.InitializeRowEventArgs) lRows.Add(e.Row.Cells("nick").Value)
        AddHandler Application.ThreadException, lPaintHandler
        mForm.CheckedListBox1.Items.Add("Bravo", True)
        Try
            Dim lBravo As DataRow = PlayerRows("Bravo")(0)
            ' The empty rank stays "", and accuracy and suicides are DBNull. Kills 133 and best
            ' streak 11 still sit in their own columns, so no later value moved into an empty
            ' field's place.
            Assert.AreEqual("", lBravo("Rank"))
            Assert.IsTrue(IsDBNull(lBravo("Overall_small-arms_accuracy")))
            Assert.AreEqual(133, lBravo("kills"))
            Assert.IsTrue(IsDBNull(lBravo("suicides")))
            Assert.AreEqual(11, lBravo("Best_kill_streak"))
            ' The grid shows his row, with no rank image.
            mForm.UGPlayerInfo.Refresh()
            Application.DoEvents()
            Assert.IsNull(lPainted)
            CollectionAssert.Contains(lRows, "Bravo")
        Finally
            RemoveHandler Application.ThreadException, lPaintHandler
            mForm.CheckedListBox1.SetItemChecked(ItemIndex(mForm, "Bravo"), False)
            mForm.CheckedListBox1.Items.Remove("Bravo")
        End Try
    End Sub

    <Test()> _
    Public Sub DisablingAPlayerRemovesHisTabRowAndAwards()
        AddCharlie()
        Assert.IsNotNull(FindTab(mForm, "Charlie"))
        RemoveCharlie()
        Assert.IsNull(FindTab(mForm, "Charlie"))
        Assert.AreEqual(0, PlayerRows("Charlie").Length)
        Assert.AreEqual(0, AwardRows("Charlie").Length)
        Assert.AreEqual(1, PlayerRows("Alpha").Length)
    End Sub

    <Test()> _
    Public Sub SelectingAPlayersTabListsHisAwards()
        Dim lAwards As AwardsControl = mForm.AwardsControl1
        ' At start the first player's awards show.
        Assert.AreEqual(New Integer() {10, 8, 8}, New Integer() {lAwards.Badges.Items.Count, lAwards.Medals.Items.Count, lAwards.Ribbons.Items.Count})
        AddCharlie()
        Try
            mForm.PlayerListTabs.SelectedTab = FindTab(mForm, "Charlie")
            Assert.AreEqual(New Integer() {3, 2, 2}, New Integer() {lAwards.Badges.Items.Count, lAwards.Medals.Items.Count, lAwards.Ribbons.Items.Count})
            mForm.PlayerListTabs.SelectedTab = FindTab(mForm, "Alpha")
            Assert.AreEqual(10, lAwards.Badges.Items.Count)
            ' The second main tab is selected and messages are pumped before any item is selected,
            ' for the tooltips checked below.
            mForm.UltraTabControl1.SelectedTab = mForm.UltraTabControl1.Tabs(1)
            Application.DoEvents()
            lAwards.Medals.Items(0).Selected = True
            ' Selecting an item sets its list's tooltip, which for this medal reads "(4) Medal
            ' with id 2020419".
            Assert.AreEqual("(4) Medal with id 2020419", lAwards.ToolTip1.GetToolTip(lAwards.Medals))
            lAwards.Badges.Items(0).Selected = True
            StringAssert.StartsWith("Badge with id 1031105 at level 3", lAwards.ToolTip1.GetToolTip(lAwards.Badges))
        Finally
            RemoveCharlie()
        End Try
    End Sub

    <Test()> _
    Public Sub ParserFormatsTimesAccuraciesAndZerosAndSkipsUnknownAnswers()
        Dim lAlpha As DataRow = PlayerRows("Alpha")(0)
        ' A time of a day or more gets a "day(s)" prefix, while a shorter one is only h:mm:ss.
        ' Accuracy is kept as a percent, 44.47, and the test expects a zero field to be stored as
        ' DBNull.
        Assert.AreEqual("1 day(s) 8:54:35", lAlpha("Total_time_played"))
        Assert.AreEqual("9:01:15", lAlpha("Time_in_army_-0"))
        Assert.AreEqual(44.47, CDbl(lAlpha("Overall_small-arms_accuracy")), 0.001)
        Assert.IsTrue(IsDBNull(lAlpha("kills_with_vehicle-5")))
        Dim lCount As Integer = mForm.BF2DS1.PlayerInfo.Rows.Count
        ' The server answers an unknown nick with an "E" line. GetPlayerInfo must then return
        ' Nothing and add no row.
        Assert.IsNull(mForm.GetPlayerInfo("Nobody"))
        Assert.AreEqual(lCount, mForm.BF2DS1.PlayerInfo.Rows.Count)
        ' The server matches only the page name and the pid, not the host, so this URL reaches it
        ' through the proxy. For pid 1 the test expects "No Rank Found".
        Assert.AreEqual("No Rank Found", mForm.ParseRankInfo("http://stats.invalid/ASP/getrankinfo.aspx?pid=1"))
    End Sub

End Class
