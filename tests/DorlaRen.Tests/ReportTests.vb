Imports System.Globalization
Imports System.Threading
Imports DataDynamics.ActiveReports.Document

''' <summary>
''' The Report tab's best/worst report, and the formatting rules it rests on.
''' </summary>
<TestFixture()> _
Public Class ReportTests

    ''' <summary>
    ''' Each test runs under en-US and restores the culture afterwards, because "1,234.57" and the
    ''' percent strings depend on it.
    ''' </summary>
    Private mCulture As CultureInfo

    <SetUp()> _
    Public Sub UseUsCulture()
        mCulture = Thread.CurrentThread.CurrentCulture
        Thread.CurrentThread.CurrentCulture = New CultureInfo("en-US")
    End Sub

    <TearDown()> _
    Public Sub RestoreCulture()
        Thread.CurrentThread.CurrentCulture = mCulture
    End Sub

    ' Each detail line of the document as "section|statistic|best|worst".
    Private Function ReportLines(ByVal aDocument As Document) As List(Of String)
        ' Page items are read in order. A "Section" item sets the current section, Label5 starts a
        ' line with the statistic, Label6 adds the best, and Label7 adds the worst and ends the
        ' line, giving for example "Player Profile|Global Score|Alpha (48213)|Charlie (17655)".
        Dim lLines As New List(Of String)
        Dim lSection As String = ""
        Dim lLine As String = Nothing
        For Each lPage As Page In aDocument.Pages
            For Each lItem As PageItem In lPage
                Select Case lItem.Name
                    Case "Section"
                        lSection = lItem.Text
                    Case "Label5"
                        lLine = lSection & "|" & lItem.Text
                    Case "Label6"
                        lLine &= "|" & lItem.Text
                    Case "Label7"
                        lLines.Add(lLine & "|" & lItem.Text)
                End Select
            Next
        Next
        Return lLines
    End Function

    <Test()> _
    Public Sub ReportTabShowsBestAndWorstPlayerOfEachStatistic()
        ' Bravo is listed but unchecked, and the expected lines name only Alpha and Charlie.
        Dim lForm As Form1 = OpenForm("Alpha:True" & vbCrLf & "Charlie:True" & vbCrLf & "Bravo:False" & vbCrLf)
        Try
            ' Selecting the third tab, the Report tab, is what the test relies on to build the
            ' document read below.
            lForm.UltraTabControl1.SelectedTab = lForm.UltraTabControl1.Tabs(2)
            Dim lLines As List(Of String) = ReportLines(lForm.Viewer1.Document)
            CollectionAssert.Contains(lLines, "Player Profile|Global Score|Alpha (48213)|Charlie (17655)")
            CollectionAssert.Contains(lLines, "Player Profile|Kills/Deaths Ratio|Alpha (8.23)|Charlie (4.47)")
            ' The expected percents are formatted the same way under the same culture, so they
            ' match whatever percent pattern en-US has on the platform.
            CollectionAssert.Contains(lLines, "Combat|Accuracy|Alpha (" & (0.4447).ToString("p0") & ")|Charlie (" & (0.2954).ToString("p0") & ")")
            ' The report must hold nine distinct sections.
            Assert.AreEqual(9, lLines.ConvertAll(Function(aLine As String) aLine.Split("|"c)(0)).Distinct.Count)
        Finally
            CloseForm(lForm)
        End Try
    End Sub

    <Test()> _
    Public Sub ReportShowsAValueThatAPlayerLacksAsZero()
        ' Bravo's stats have no suicides and no accuracy, so he is the worst of both.
        Dim lForm As Form1 = OpenForm("Alpha:True" & vbCrLf & "Bravo:True" & vbCrLf)
        Try
            lForm.UltraTabControl1.SelectedTab = lForm.UltraTabControl1.Tabs(2)
            Dim lLines As List(Of String) = ReportLines(lForm.Viewer1.Document)
            ' A missing value counts as 0 and shows as "0", so Bravo is the worst in both lines.
            CollectionAssert.Contains(lLines, "Player Profile|Suicidal tendencies|Alpha needs Lithium (14.00)|Bravo (0)")
            CollectionAssert.Contains(lLines, "Combat|Accuracy|Alpha (" & (0.4447).ToString("p0") & ")|Bravo (0)")
        Finally
            CloseForm(lForm)
        End Try
    End Sub

    <Test()> _
    Public Sub ReportTabWithNoPlayerBuildsNothing()
        ' This form is created but never shown, and selecting the Report tab must then build no
        ' document.
        Using lForm As New Form1
            lForm.UltraTabControl1.SelectedTab = lForm.UltraTabControl1.Tabs(2)
            Assert.IsNull(lForm.Viewer1.Document)
        End Using
    End Sub

    <Test()> _
    Public Sub ValuesAreFormattedForTheReport()
        Using lForm As New Form1
            ' NullProtect turns Nothing and DBNull into 0 and "12" into 12. FromFloat gives two
            ' decimals with a group separator, so 1234.567 becomes "1,234.57", and ToPercent(25.6)
            ' rounds to 26 and ends with "%".
            Assert.AreEqual(0, lForm.NullProtect(Nothing))
            Assert.AreEqual(0, lForm.NullProtect(DBNull.Value))
            Assert.AreEqual(12, lForm.NullProtect("12"))
            Assert.AreEqual("1,234.57", lForm.FromFloat(1234.567))
            StringAssert.StartsWith("26", lForm.ToPercent(25.6))
            StringAssert.EndsWith("%", lForm.ToPercent(25.6))
        End Using
    End Sub

End Class
