''' <summary>
''' Starts Form1 as the program does, on the userlist.txt that a test gives it. The tests run with
''' the stats stand-in behind http_proxy, as test.sh starts them.
''' </summary>
Friend Module FormOpener

    Friend Function UserListPath() As String
        Return Path.Combine(Application.StartupPath, "userlist.txt")
    End Function

    Friend Function OpenForm(ByVal aUserList As String) As Form1
        File.WriteAllText(UserListPath(), aUserList)
        Dim lForm As New Form1
        lForm.Show()
        Application.DoEvents()
        Return lForm
    End Function

    Friend Sub CloseForm(ByVal aForm As Form1)
        aForm.Close()
        aForm.Dispose()
        File.Delete(UserListPath())
    End Sub

    Friend Function ItemIndex(ByVal aForm As Form1, ByVal aName As String) As Integer
        Return aForm.CheckedListBox1.Items.IndexOf(aName)
    End Function

    Friend Function FindTab(ByVal aForm As Form1, ByVal aName As String) As Infragistics.Win.UltraWinTabControl.UltraTab
        For Each lTab As Infragistics.Win.UltraWinTabControl.UltraTab In aForm.PlayerListTabs.Tabs
            If lTab.Text = aName Then Return lTab
        Next
        Return Nothing
    End Function

End Module
