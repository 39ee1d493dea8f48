''' <summary>
''' Shows one player's awards in three list views, drawn from a shared awards table and split by the
''' Type column into badges, medals and ribbons. Callers assign the table first and then set
''' PlayerName, which rebuilds all three lists. Selecting a single item in any list puts that item's
''' stored description into the tooltip for that list.
''' </summary>
Public Class AwardsControl

    ''' <summary>
    ''' If this is still Nothing when PlayerName is set, the three lists are cleared and left empty.
    ''' </summary>
    Public m_AwardsTable As BF2DS.AwardsDataTable

    Public Sub New()
        InitializeComponent()
    End Sub

    Public WriteOnly Property PlayerName() As String
        Set(ByVal value As String)


            If IsNothing(m_AwardsTable) Then
                Badges.Clear()
                Medals.Clear()
                Ribbons.Clear()
                Exit Property
            End If

            ' Single quotes are doubled so the name stays inside the quoted filter literal; for
            ' example, O'Neil becomes O''Neil.
            Dim filterName As String = Replace(value, "'", "''")
            Dim BadgesView As System.Data.DataView
            Dim MedalsView As System.Data.DataView
            Dim RibbonsView As System.Data.DataView
            ' The filter fixes Type and Player, so the sort effectively orders rows by ImageIndex.
            BadgesView = New System.Data.DataView(m_AwardsTable, "Type='Badge' and Player ='" + filterName + "'", "Type,Player,ImageIndex", System.Data.DataViewRowState.CurrentRows)
            MedalsView = New System.Data.DataView(m_AwardsTable, "Type='Medal' and Player ='" + filterName + "'", "Type,Player,ImageIndex", System.Data.DataViewRowState.CurrentRows)
            RibbonsView = New System.Data.DataView(m_AwardsTable, "Type='Ribbon' and Player ='" + filterName + "'", "Type,Player,ImageIndex", System.Data.DataViewRowState.CurrentRows)

            Dim lvitem As ListViewItem
            Dim dataviewrow As DataRowView


            ' The lists are cleared before filling so each assignment replaces the previous
            ' player's awards rather than adding to them.
            Badges.Clear()
            Medals.Clear()
            Ribbons.Clear()

            For Each dataviewrow In BadgesView
                lvitem = New ListViewItem(dataviewrow("AwardName").ToString, CInt(dataviewrow("ImageIndex")))
                lvitem.Tag = dataviewrow("Desc")
                Badges.Items.Add(lvitem)
            Next

            For Each dataviewrow In MedalsView
                lvitem = New ListViewItem(dataviewrow("AwardName").ToString, CInt(dataviewrow("ImageIndex")))
                ' Medal tooltips put the count first; a count of 3 with Desc "Gold" gives "(3)
                ' Gold".
                lvitem.Tag = "(" & dataviewrow("count") & ") " & dataviewrow("Desc")
                Medals.Items.Add(lvitem)
            Next

            For Each dataviewrow In RibbonsView
                lvitem = New ListViewItem(dataviewrow("AwardName").ToString, CInt(dataviewrow("ImageIndex")))
                lvitem.Tag = dataviewrow("Desc")
                Ribbons.Items.Add(lvitem)
            Next
        End Set
    End Property

    Private Sub Badges_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Badges.SelectedIndexChanged
        ' The tooltip changes only when exactly one item is selected; otherwise it keeps its
        ' previous text.
        If Badges.SelectedItems.Count = 1 Then
            ToolTip1.SetToolTip(Badges, Badges.SelectedItems(0).Tag)
        End If

    End Sub

    Private Sub Medals_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Medals.SelectedIndexChanged
        If Medals.SelectedItems.Count = 1 Then
            ToolTip1.SetToolTip(Medals, Medals.SelectedItems(0).Tag)
        End If
    End Sub

    Private Sub Ribbons_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ribbons.SelectedIndexChanged
        If Ribbons.SelectedItems.Count = 1 Then
            ToolTip1.SetToolTip(Ribbons, Ribbons.SelectedItems(0).Tag)
        End If
    End Sub
End Class
