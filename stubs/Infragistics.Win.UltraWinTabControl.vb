' Stand-in for the tab controls of a third-party Windows Forms control library (Infragistics.Win.UltraWinTabControl).
' No package registry serves that library, so this file rebuilds, on standard Windows Forms, only the members
' the program calls: a tab control with one page per tab, and a tab strip over a page of shared controls.
Option Strict Off
Option Explicit On

Namespace Global.Infragistics.Win.UltraWinTabControl

    Public Class SelectedTabChangedEventArgs
        Inherits EventArgs

        ''' <summary>
        ''' Only the new tab is carried; the library's arguments also give the previously selected
        ''' tab.
        ''' </summary>
        Private mTab As UltraTab

        Public Sub New(ByVal aTab As UltraTab)
            mTab = aTab
        End Sub

        ' The newly selected tab, Nothing when no tab is left.
        Public ReadOnly Property Tab() As UltraTab
            Get
                Return mTab
            End Get
        End Property
    End Class

    Public Class UltraTab
        Friend Owner As UltraTabControlBase
        Private mText As String
        Private mTabPage As UltraTabPageControl
        Public Key As String
        Public Tag As Object

        Public Property Text() As String
            Get
                Return mText
            End Get
            Set(ByVal value As String)
                mText = value
                If Owner IsNot Nothing Then Owner.Invalidate()
            End Set
        End Property

        Public Property TabPage() As UltraTabPageControl
            Get
                Return mTabPage
            End Get
            Set(ByVal value As UltraTabPageControl)
                mTabPage = value
                If Owner IsNot Nothing Then Owner.ShowPages()
            End Set
        End Property
    End Class

    Public Class UltraTabsCollection
        Implements IEnumerable

        Private mOwner As UltraTabControlBase
        Friend List As New System.Collections.Generic.List(Of UltraTab)

        Friend Sub New(ByVal aOwner As UltraTabControlBase)
            mOwner = aOwner
        End Sub

        ''' <summary>
        ''' Tabs are found by index only; the library's collection also looks them up by key.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As UltraTab
            Get
                Return List(index)
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return List.Count
            End Get
        End Property

        ' A new tab whose key and caption are aKey.
        Public Function Add(ByVal aKey As String) As UltraTab
            Dim lTab As New UltraTab
            lTab.Key = aKey
            lTab.Text = aKey
            AddRange(New UltraTab() {lTab})
            Return lTab
        End Function

        Public Sub AddRange(ByVal aTabs() As UltraTab)
            For Each lTab As UltraTab In aTabs
                lTab.Owner = mOwner
                List.Add(lTab)
            Next
            mOwner.TabsChanged(-1)
        End Sub

        Public Sub Remove(ByVal aTab As UltraTab)
            Dim lIndex As Integer = List.IndexOf(aTab)
            If lIndex < 0 Then Exit Sub
            List.RemoveAt(lIndex)
            aTab.Owner = Nothing
            If aTab Is mOwner.SelectedTab Then
                mOwner.TabsChanged(lIndex)
            Else
                mOwner.TabsChanged(-1)
            End If
        End Sub

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return List.GetEnumerator()
        End Function
    End Class

    ' A page of controls shown for one tab of an UltraTabControl.
    Public Class UltraTabPageControl
        Inherits Panel

        Public Sub New()
            Me.Dock = DockStyle.Fill
        End Sub
    End Class

    ' A page of controls shown whatever tab is selected.
    Public Class UltraTabSharedControlsPage
        Inherits Panel

        Public Sub New()
            Me.Dock = DockStyle.Fill
        End Sub
    End Class

    ' A painted row of tab captions along the top; child controls fill the area below it.
    Public MustInherit Class UltraTabControlBase
        Inherits Control
        Implements System.ComponentModel.ISupportInitialize

        Public Event SelectedTabChanged(ByVal sender As Object, ByVal e As SelectedTabChangedEventArgs)

        Private mTabs As UltraTabsCollection
        Private mSelected As UltraTab
        Public SharedControlsPage As UltraTabSharedControlsPage

        Public Sub New()
            mTabs = New UltraTabsCollection(Me)
            Me.SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
        End Sub

        Public ReadOnly Property Tabs() As UltraTabsCollection
            Get
                Return mTabs
            End Get
        End Property

        Public Property SelectedTab() As UltraTab
            Get
                Return mSelected
            End Get
            Set(ByVal value As UltraTab)
                If value Is mSelected Then Exit Property
                mSelected = value
                ShowPages()
                Me.Invalidate()
                ' Only SelectedTabChanged is raised. The library first raises SelectedTabChanging,
                ' whose handler can cancel the change.
                RaiseEvent SelectedTabChanged(Me, New SelectedTabChangedEventArgs(value))
            End Set
        End Property

        ' Called after tabs are added or removed; aRemovedIndex is the place of the removed selected tab, else -1.
        Friend Sub TabsChanged(ByVal aRemovedIndex As Integer)
            If aRemovedIndex >= 0 Then
                If mTabs.Count = 0 Then
                    SelectedTab = Nothing
                Else
                    SelectedTab = mTabs(Math.Min(aRemovedIndex, mTabs.Count - 1))
                End If
            ElseIf mSelected Is Nothing AndAlso mTabs.Count > 0 AndAlso TypeOf Me Is UltraTabControl Then
                ' A strip waits for a click or SelectedTab: its callers set the caption after Tabs.Add.
                SelectedTab = mTabs(0)
            End If
            Me.Invalidate()
        End Sub

        Friend Overridable Sub ShowPages()
        End Sub

        Private ReadOnly Property HeaderHeight() As Integer
            Get
                Return Me.Font.Height + 8
            End Get
        End Property

        Public Overrides ReadOnly Property DisplayRectangle() As Rectangle
            Get
                Dim lRect As Rectangle = Me.ClientRectangle
                Return New Rectangle(0, HeaderHeight, lRect.Width, Math.Max(0, lRect.Height - HeaderHeight))
            End Get
        End Property

        Private Function TabBounds(ByVal g As Graphics) As Rectangle()
            Dim lRects(mTabs.Count - 1) As Rectangle
            Dim x As Integer = 2
            For i As Integer = 0 To mTabs.Count - 1
                Dim lWidth As Integer = TextRenderer.MeasureText(g, mTabs(i).Text & "", Me.Font).Width + 16
                lRects(i) = New Rectangle(x, 2, lWidth, HeaderHeight - 2)
                x += lWidth
            Next
            Return lRects
        End Function

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            Dim g As Graphics = e.Graphics
            g.Clear(Me.BackColor)
            g.DrawLine(SystemPens.ControlDark, 0, HeaderHeight - 1, Me.Width, HeaderHeight - 1)
            Dim lRects() As Rectangle = TabBounds(g)
            For i As Integer = 0 To lRects.Length - 1
                Dim r As Rectangle = lRects(i)
                If mTabs(i) Is mSelected Then
                    r.Y -= 2
                    r.Height += 2
                    g.FillRectangle(SystemBrushes.Window, r)
                Else
                    g.FillRectangle(SystemBrushes.ControlLight, r)
                End If
                g.DrawRectangle(SystemPens.ControlDark, r.X, r.Y, r.Width, r.Height - 1)
                TextRenderer.DrawText(g, mTabs(i).Text & "", Me.Font, r, Me.ForeColor, TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
            Next
            MyBase.OnPaint(e)
        End Sub

        Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
            MyBase.OnMouseDown(e)
            Using g As Graphics = Me.CreateGraphics()
                Dim lRects() As Rectangle = TabBounds(g)
                For i As Integer = 0 To lRects.Length - 1
                    If lRects(i).Contains(e.Location) Then
                        SelectedTab = mTabs(i)
                        Exit For
                    End If
                Next
            End Using
        End Sub

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
            ShowPages()
        End Sub
    End Class

    ' Tabs that each show their own TabPage.
    Public Class UltraTabControl
        Inherits UltraTabControlBase

        ''' <summary>
        ''' Every child other than the selected tab's page is hidden, so a shared controls page
        ''' placed among the children disappears too. In the library, shared controls show on every
        ''' tab.
        ''' </summary>
        Friend Overrides Sub ShowPages()
            Dim lPage As UltraTabPageControl = Nothing
            If SelectedTab IsNot Nothing Then lPage = SelectedTab.TabPage
            For Each c As Control In Me.Controls
                c.Visible = (c Is lPage)
            Next
        End Sub

        Protected Overrides Sub OnControlAdded(ByVal e As ControlEventArgs)
            MyBase.OnControlAdded(e)
            ShowPages()
        End Sub
    End Class

    ' A row of tabs over SharedControlsPage, which shows whatever tab is selected.
    Public Class UltraTabStripControl
        Inherits UltraTabControlBase
    End Class

End Namespace
