' Stand-in for the navigation bar control of a third-party Windows Forms control library (DevExpress.XtraNavBar).
' No package registry serves that library, so this file rebuilds, on standard Windows Forms, only the members
' the program calls: a scrolling column of groups, each a caption bar over a container that folds away on a click.
Option Strict Off
Option Explicit On

Namespace Global.DevExpress.XtraNavBar

    Public Enum NavBarGroupStyle
        [Default]
        ControlContainer
    End Enum

    ' The panel of controls shown under a group's caption.
    Public Class NavBarGroupControlContainer
        Inherits Panel
    End Class

    Public Class NavBarGroup
        Friend Owner As NavBarControl
        Friend Header As New NavBarGroupHeader(Me)
        Private mContainer As NavBarGroupControlContainer
        Private mExpanded As Boolean
        Private mClientHeight As Integer = 100
        Public GroupStyle As NavBarGroupStyle
        Public Name As String

        Public Property Caption() As String
            Get
                Return Header.Text
            End Get
            Set(ByVal value As String)
                Header.Text = value
            End Set
        End Property

        Public Property ControlContainer() As NavBarGroupControlContainer
            Get
                Return mContainer
            End Get
            Set(ByVal value As NavBarGroupControlContainer)
                mContainer = value
                Changed()
            End Set
        End Property

        Public Property Expanded() As Boolean
            Get
                Return mExpanded
            End Get
            Set(ByVal value As Boolean)
                mExpanded = value
                Header.Invalidate()
                Changed()
            End Set
        End Property

        ' Height of the container under the caption when the group is expanded.
        Public Property GroupClientHeight() As Integer
            Get
                Return mClientHeight
            End Get
            Set(ByVal value As Integer)
                mClientHeight = value
                Changed()
            End Set
        End Property

        Private Sub Changed()
            If Owner IsNot Nothing Then Owner.PerformLayout()
        End Sub
    End Class

    ' The caption bar of a group; a click folds or unfolds the group.
    Friend Class NavBarGroupHeader
        Inherits Control

        Private mGroup As NavBarGroup

        Public Sub New(ByVal aGroup As NavBarGroup)
            mGroup = aGroup
            Me.Font = New Font(Control.DefaultFont, FontStyle.Bold)
            Me.Height = Me.Font.Height + 10
            Me.Cursor = Cursors.Hand
            Me.SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            Dim g As Graphics = e.Graphics
            Dim r As Rectangle = Me.ClientRectangle
            Using lBrush As New System.Drawing.Drawing2D.LinearGradientBrush(r, SystemColors.ActiveCaption, SystemColors.GradientActiveCaption, System.Drawing.Drawing2D.LinearGradientMode.Horizontal)
                g.FillRectangle(lBrush, r)
            End Using
            TextRenderer.DrawText(g, Me.Text, Me.Font, New Rectangle(8, 0, r.Width - 30, r.Height), SystemColors.ActiveCaptionText, TextFormatFlags.VerticalCenter Or TextFormatFlags.Left)
            ' A triangle at the right: pointing up when expanded, down when folded.
            Dim x As Integer = r.Width - 18
            Dim y As Integer = r.Height \ 2
            Dim lPoints() As Point
            If mGroup.Expanded Then
                lPoints = New Point() {New Point(x, y + 3), New Point(x + 10, y + 3), New Point(x + 5, y - 3)}
            Else
                lPoints = New Point() {New Point(x, y - 3), New Point(x + 10, y - 3), New Point(x + 5, y + 3)}
            End If
            Using lBrush As New SolidBrush(SystemColors.ActiveCaptionText)
                g.FillPolygon(lBrush, lPoints)
            End Using
        End Sub

        Protected Overrides Sub OnClick(ByVal e As EventArgs)
            MyBase.OnClick(e)
            mGroup.Expanded = Not mGroup.Expanded
        End Sub
    End Class

    Public Class NavBarGroupCollection
        Private mOwner As NavBarControl
        Friend List As New System.Collections.Generic.List(Of NavBarGroup)

        Friend Sub New(ByVal aOwner As NavBarControl)
            mOwner = aOwner
        End Sub

        Public Sub AddRange(ByVal aGroups() As NavBarGroup)
            For Each lGroup As NavBarGroup In aGroups
                lGroup.Owner = mOwner
                List.Add(lGroup)
                mOwner.Controls.Add(lGroup.Header)
            Next
            mOwner.PerformLayout()
        End Sub
    End Class

    ' Groups stacked top to bottom, each a caption bar with its container below when expanded; scrolls when taller than itself.
    Public Class NavBarControl
        Inherits Panel
        Implements System.ComponentModel.ISupportInitialize

        Private mGroups As NavBarGroupCollection
        Public ActiveGroup As NavBarGroup
        Public View As ViewInfo.AdvExplorerBarViewInfoRegistrator

        Public Sub New()
            mGroups = New NavBarGroupCollection(Me)
            Me.AutoScroll = True
        End Sub

        Public ReadOnly Property Groups() As NavBarGroupCollection
            Get
                Return mGroups
            End Get
        End Property

        Protected Overrides Sub OnLayout(ByVal e As LayoutEventArgs)
            Dim y As Integer = Me.AutoScrollPosition.Y + 4
            Dim lWidth As Integer = Me.ClientSize.Width - 8
            If Me.VerticalScroll.Visible AndAlso Me.ClientSize.Width = Me.Width Then lWidth -= SystemInformation.VerticalScrollBarWidth
            For Each lGroup As NavBarGroup In mGroups.List
                lGroup.Header.SetBounds(4, y, lWidth, lGroup.Header.Height)
                y += lGroup.Header.Height
                Dim lContainer As NavBarGroupControlContainer = lGroup.ControlContainer
                If lContainer IsNot Nothing Then
                    lContainer.Visible = lGroup.Expanded
                    If lGroup.Expanded Then
                        lContainer.SetBounds(4, y, lWidth, lGroup.GroupClientHeight)
                        y += lGroup.GroupClientHeight
                    End If
                End If
                y += 6
            Next
            MyBase.OnLayout(e)
        End Sub

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
            Me.PerformLayout()
        End Sub
    End Class

End Namespace

Namespace Global.DevExpress.XtraNavBar.ViewInfo

    ' Names the painting style of a NavBarControl; this stand-in has one look.
    Public Class AdvExplorerBarViewInfoRegistrator
    End Class

End Namespace
