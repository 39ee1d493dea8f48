Imports Infragistics.Win
Imports Infragistics.Win.UltraWinGrid

''' <summary>
''' The main window's jobs: the player list read at start, Remove, the list saved on close, and
''' the rank drawn in UGPlayerInfo's Rank cell.
''' </summary>
<TestFixture()> _
Public Class MainWindowTests

    ''' <summary>
    ''' One form serves the whole fixture, so a test that changes its list affects the ones that
    ''' follow.
    ''' </summary>
    Private mForm As Form1
    ''' <summary>
    ''' Holds the last row UGPlayerInfo initialized; with only Alpha checked at start, this is
    ''' Alpha's row.
    ''' </summary>
    Private mRow As UltraGridRow

    <OneTimeSetUp()> _
    Public Sub Open()
        ' The names are written as "name:checked" lines, and only Alpha is checked.
        File.WriteAllText(UserListPath(), "Alpha:True" & vbCrLf & "Bravo:False" & vbCrLf & "Delta:False" & vbCrLf)
        mForm = New Form1
        ' The handler is attached before Show so that rows initialized while the form loads are
        ' caught.
        AddHandler mForm.UGPlayerInfo.InitializeRow, AddressOf RowInitialized
        mForm.Show()
        ' Messages are pumped for at most 10 seconds until a row arrives. If none does, mRow stays
        ' Nothing and the draw-filter test fails with its message.
        Dim lUntil As Date = Date.Now.AddSeconds(10)
        Do While mRow Is Nothing AndAlso Date.Now < lUntil
            Application.DoEvents()
        Loop
    End Sub

    Private Sub RowInitialized(ByVal sender As Object, ByVal e As InitializeRowEventArgs)
        mRow = e.Row
    End Sub

    <OneTimeTearDown()> _
    Public Sub Close()
        CloseForm(mForm)
    End Sub

    <Test()> _
    Public Sub StartListsUserlistNamesWithTheirChecks()
        Dim lItems As CheckedListBox.ObjectCollection = mForm.CheckedListBox1.Items
        ' Only the first three items are compared, because RemoveDropsOnlyTheSelectedName adds
        ' "Echo" to this shared form and tests run in no set order.
        Assert.AreEqual(New Object() {"Alpha", "Bravo", "Delta"}, New ArrayList(lItems).GetRange(0, 3).ToArray)
        Assert.IsTrue(mForm.CheckedListBox1.GetItemChecked(0))
        Assert.IsFalse(mForm.CheckedListBox1.GetItemChecked(1))
        Assert.IsFalse(mForm.CheckedListBox1.GetItemChecked(2))
    End Sub

    <Test()> _
    Public Sub WithoutUserlistTheListIsEmpty()
        ' The fixture's form read the file already at Open. The new form here finds none, and
        ' LoadPlayers is called on it directly.
        File.Delete(UserListPath())
        Using lForm As New Form1
            lForm.LoadPlayers()
            Assert.AreEqual(0, lForm.CheckedListBox1.Items.Count)
        End Using
    End Sub

    <Test()> _
    Public Sub RemoveDropsOnlyTheSelectedName()
        mForm.CheckedListBox1.Items.Add("Echo", False)
        Dim lCount As Integer = mForm.CheckedListBox1.Items.Count
        ' With no item selected, Remove must change nothing.
        mForm.CheckedListBox1.SelectedIndex = -1
        mForm.ButtonRemove.PerformClick()
        Assert.AreEqual(lCount, mForm.CheckedListBox1.Items.Count)
        mForm.CheckedListBox1.SelectedIndex = ItemIndex(mForm, "Echo")
        mForm.ButtonRemove.PerformClick()
        Assert.AreEqual(lCount - 1, mForm.CheckedListBox1.Items.Count)
        Assert.AreEqual(-1, ItemIndex(mForm, "Echo"))
    End Sub

    <Test()> _
    Public Sub ClosingSavesEveryNameWithItsCheck()
        ' This test uses its own form so that saving on Close leaves the fixture's form alone. The
        ' file must then hold every item in list order, the added Echo included.
        Dim lForm As Form1 = OpenForm("Bravo:True" & vbCrLf & "Delta:False" & vbCrLf)
        lForm.CheckedListBox1.Items.Add("Echo", False)
        lForm.Close()
        Assert.AreEqual(New String() {"Bravo:True", "Delta:False", "Echo:False"}, File.ReadAllLines(UserListPath()))
        CloseForm(lForm)
    End Sub

    <Test()> _
    Public Sub DrawFilterDrawsTheRankImageOnlyInTheRankCell()
        Assert.IsNotNull(mRow, "UGPlayerInfo initialized no row for Alpha")
        Dim lFilter As IUIElementDrawFilter = mForm.UGPlayerInfo.DrawFilter
        ' The cell lies away from the top left corner of what is drawn on.
        Dim lRect As New Rectangle(60, 10, 120, 35)
        Using lBitmap As New Bitmap(200, 50), lGraphics As Graphics = Graphics.FromImage(lBitmap), lBrush As New SolidBrush(Color.Blue)
            lGraphics.Clear(Color.Red)
            Dim lParams As New UIElementDrawParams(New TextUIElementBase(mRow.Cells("nick"), lRect), lGraphics, lBrush)
            ' Only BeforeDrawBackColor is asked for. On a non-Rank cell DrawElement returns False,
            ' leaving the grid to paint, so the pixel at (65, 15) inside the cell stays red.
            Assert.AreEqual(DrawPhase.BeforeDrawBackColor, lFilter.GetPhasesToFilter(lParams))
            Assert.IsFalse(lFilter.DrawElement(DrawPhase.BeforeDrawBackColor, lParams))
            Assert.AreEqual(Color.Red.ToArgb, lBitmap.GetPixel(65, 15).ToArgb)

            lParams = New UIElementDrawParams(New TextUIElementBase(mRow.Cells("Rank"), lRect), lGraphics, lBrush)
            Assert.IsTrue(lFilter.DrawElement(DrawPhase.BeforeDrawBackColor, lParams))
            ' The placeholder rank image is grey and starts at the cell's corner; the back brush
            ' fills the rest of the cell, and nothing outside it changes.
            Assert.AreEqual(Color.FromArgb(128, 128, 128).ToArgb, lBitmap.GetPixel(65, 15).ToArgb)
            ' The cell covers x 60 to 179 and y 10 to 44, so (170, 40) lies inside it and (5, 5)
            ' lies outside.
            Assert.AreEqual(Color.Blue.ToArgb, lBitmap.GetPixel(170, 40).ToArgb)
            Assert.AreEqual(Color.Red.ToArgb, lBitmap.GetPixel(5, 5).ToArgb)
        End Using
    End Sub

End Class
