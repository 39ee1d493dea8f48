' Stand-in for the reporting library (namespace DataDynamics.ActiveReports), a third-party product that no
' package registry serves. Only what DorlaRen calls is here: a report that loads its layout (an embedded .rpx
' XML file), runs over a DataSet table into fixed-size pages, and a viewer that shows those pages.
Imports System.Collections.Generic
Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports System.Xml
Imports RD = DataDynamics.ActiveReports.Document

Namespace Global.DataDynamics.ActiveReports

    Public Class ActiveReport
        Public Property DataSource As Object
        Public Property DataMember As String
        Public Property Document As RD.Document
        Public ReadOnly Property Sections As New SectionCollection
        Private pageSize As Size
        Private margin As Integer
        Private page As RD.Page
        Private y As Integer

        ' Reads the layout: a root with PageWidth, PageHeight and Margin (pixels), one element per section
        ' named after its class, inside it one element per control named after its class.
        Public Sub LoadLayout(ByVal type As Type, ByVal name As String)
            Dim xml As New XmlDocument
            Using s As IO.Stream = type.Assembly.GetManifestResourceStream(name)
                xml.Load(s)
            End Using
            Dim root As XmlElement = xml.DocumentElement
            Me.pageSize = New Size(CInt(root.GetAttribute("PageWidth")), CInt(root.GetAttribute("PageHeight")))
            Me.margin = CInt(root.GetAttribute("Margin"))
            Me.Sections.Clear()
            For Each e As XmlElement In root.SelectNodes("*")
                Dim sec As Section = CType(Me.Create(e.Name), Section)
                sec.Name = e.GetAttribute("Name")
                sec.Height = CInt(e.GetAttribute("Height"))
                If TypeOf sec Is GroupHeader Then CType(sec, GroupHeader).DataField = e.GetAttribute("DataField")
                For Each c As XmlElement In e.SelectNodes("*")
                    Dim ctl As ReportControl = CType(Me.Create(c.Name), ReportControl)
                    ctl.Name = c.GetAttribute("Name")
                    ctl.Text = c.GetAttribute("Text")
                    ctl.DataField = c.GetAttribute("DataField")
                    ctl.Bounds = New Rectangle(CInt(c.GetAttribute("Left")), CInt(c.GetAttribute("Top")), CInt(c.GetAttribute("Width")), CInt(c.GetAttribute("Height")))
                    If c.HasAttribute("Font") Then ctl.Font = CType(TypeDescriptor.GetConverter(GetType(Font)).ConvertFromInvariantString(c.GetAttribute("Font")), Font)
                    If c.HasAttribute("ForeColor") Then ctl.ForeColor = Color.FromName(c.GetAttribute("ForeColor"))
                    If c.HasAttribute("BackColor") Then ctl.BackColor = Color.FromName(c.GetAttribute("BackColor"))
                    sec.Controls.Add(ctl)
                Next
                Me.Sections.Add(sec)
            Next
        End Sub

        Private Function Create(ByVal className As String) As Object
            Return Activator.CreateInstance(GetType(Section).Assembly.GetType(GetType(Section).Namespace & "." & className, True))
        End Function

        ' Lays out the rows of DataSource's DataMember table into the pages of Document.
        Public Sub Run(ByVal syncDocument As Boolean)
            ' Only a DataTable, or a DataSet table chosen by DataMember, is read here, while the
            ' library also takes its own data source objects such as XMLDataSource.
            Dim table As DataTable = TryCast(Me.DataSource, DataTable)
            If TypeOf Me.DataSource Is DataSet Then table = CType(Me.DataSource, DataSet).Tables(Me.DataMember)
            Me.Document = New RD.Document
            Me.Document.PageSize = Me.pageSize
            Dim headers As New List(Of GroupHeader)
            Dim footers As New List(Of Section)
            For Each s As Section In Me.Sections
                If TypeOf s Is GroupHeader Then headers.Add(CType(s, GroupHeader))
                If TypeOf s Is GroupFooter Then footers.Insert(0, s)
            Next
            Dim keys(headers.Count - 1) As Object
            Dim last As DataRow = Nothing
            Me.NewPage()
            Me.Print(Me.Part(GetType(ReportHeader)), Nothing)
            For Each row As DataRow In table.Rows
                Dim k As Integer = headers.Count
                For i As Integer = headers.Count - 1 To 0 Step -1
                    Dim key As Object = Nothing
                    If headers(i).DataField <> "" Then key = row(headers(i).DataField)
                    If last Is Nothing OrElse Not Object.Equals(key, keys(i)) Then k = i
                    keys(i) = key
                Next
                If last IsNot Nothing Then
                    For i As Integer = footers.Count - 1 To k Step -1
                        Me.Print(footers(i), last)
                    Next
                End If
                For i As Integer = k To headers.Count - 1
                    Me.Print(headers(i), row)
                Next
                Me.Print(Me.Part(GetType(Detail)), row)
                last = row
            Next
            If last IsNot Nothing Then
                For i As Integer = footers.Count - 1 To 0 Step -1
                    Me.Print(footers(i), last)
                Next
            End If
            Me.Print(Me.Part(GetType(ReportFooter)), Nothing)
            Me.EndPage()
        End Sub

        Private Function Part(ByVal t As Type) As Section
            For Each s As Section In Me.Sections
                If s.GetType() Is t Then Return s
            Next
            Return Nothing
        End Function

        Private Sub NewPage()
            Me.page = New RD.Page
            Me.Document.Pages.Add(Me.page)
            Me.y = Me.margin
            Me.Place(Me.Part(GetType(PageHeader)), Nothing)
        End Sub

        Private Sub EndPage()
            Dim foot As Section = Me.Part(GetType(PageFooter))
            If foot Is Nothing Then Return
            Me.y = Me.pageSize.Height - Me.margin - foot.Height
            Me.Place(foot, Nothing)
        End Sub

        ' Places a section, starting a new page first when it does not fit above the page footer.
        Private Sub Print(ByVal s As Section, ByVal row As DataRow)
            If s Is Nothing Then Return
            Dim foot As Section = Me.Part(GetType(PageFooter))
            Dim bottom As Integer = Me.pageSize.Height - Me.margin
            If foot IsNot Nothing Then bottom -= foot.Height
            If Me.y + s.Height > bottom Then
                Me.EndPage()
                Me.NewPage()
            End If
            Me.Place(s, row)
        End Sub

        Private Sub Place(ByVal s As Section, ByVal row As DataRow)
            If s Is Nothing Then Return
            For Each c As ReportControl In s.Controls
                Dim r As New Rectangle(c.Bounds.X + Me.margin, c.Bounds.Y + Me.y, c.Bounds.Width, c.Bounds.Height)
                If TypeOf c Is Line Then
                    Me.page.Add(New RD.PageItem With {.Kind = RD.PageItemKind.Line, .Name = c.Name, .Text = "", .Location = r.Location, .Size = r.Size, .Font = c.Font, .Color = c.ForeColor})
                    Continue For
                End If
                If Not c.BackColor.IsEmpty Then
                    Me.page.Add(New RD.PageItem With {.Kind = RD.PageItemKind.Rectangle, .Name = c.Name, .Text = "", .Location = r.Location, .Size = r.Size, .Font = c.Font, .Color = c.BackColor})
                End If
                Dim text As String = c.Text
                If c.DataField = "PageNumber" Then
                    text = CStr(Me.Document.Pages.Count)
                ElseIf c.DataField <> "" AndAlso row IsNot Nothing Then
                    text = Convert.ToString(row(c.DataField))
                End If
                Me.page.Add(New RD.PageItem With {.Kind = RD.PageItemKind.Text, .Name = c.Name, .Text = text, .Location = r.Location, .Size = r.Size, .Font = c.Font, .Color = c.ForeColor})
            Next
            Me.y += s.Height
        End Sub
    End Class

    Public Class SectionCollection
        Inherits KeyedCollection(Of String, Section)

        Protected Overrides Function GetKeyForItem(ByVal item As Section) As String
            Return item.Name
        End Function
    End Class

    Public MustInherit Class Section
        Public Property Name As String
        ''' <summary>
        ''' Whole pixels in this stub, while the library measures section heights and control
        ''' positions in inches as Single values.
        ''' </summary>
        Public Property Height As Integer
        Public ReadOnly Property Controls As New List(Of ReportControl)
    End Class

    Public Class ReportHeader : Inherits Section
    End Class

    Public Class PageHeader : Inherits Section
    End Class

    Public Class GroupHeader : Inherits Section
        ' Column whose change in value starts a new group; empty means one group for the whole report.
        Public Property DataField As String
    End Class

    Public Class Detail : Inherits Section
    End Class

    Public Class GroupFooter : Inherits Section
    End Class

    Public Class PageFooter : Inherits Section
    End Class

    Public Class ReportFooter : Inherits Section
    End Class

    ' A control of a section; bounds in pixels from the section's top left. DataField names a column of the
    ' row, or "PageNumber"; without it the control prints Text.
    Public MustInherit Class ReportControl
        Public Property Name As String
        Public Property Text As String
        Public Property DataField As String
        Public Property Bounds As Rectangle
        Public Property Font As New Font("Arial", 10)
        Public Property ForeColor As Color = Color.Black
        Public Property BackColor As Color = Color.Empty
    End Class

    Public Class Label : Inherits ReportControl
    End Class

    Public Class TextBox : Inherits ReportControl
    End Class

    ' Drawn from the top left to the bottom right of its bounds.
    Public Class Line : Inherits ReportControl
    End Class

End Namespace

Namespace Global.DataDynamics.ActiveReports.DataSources
    ''' <summary>
    ''' An empty class in this stub, while the library's class of this name supplies report data
    ''' read from an XML file.
    ''' </summary>
    Public Class XMLDataSource
    End Class
End Namespace

Namespace Global.DataDynamics.ActiveReports.Toc
    Friend Class TocPlaceholder
    End Class
End Namespace

Namespace Global.DataDynamics.ActiveReports.Document

    ' The pages of a run report; each page lists its items in the order they were placed.
    Public Class Document
        Public Property PageSize As Size
        Public ReadOnly Property Pages As New List(Of Page)
    End Class

    Public Class Page : Inherits List(Of PageItem)
    End Class

    Public Enum PageItemKind
        Text
        Rectangle
        Line
    End Enum

    ' One placed item; Location and Size in pixels from the page's top left. Name is the layout control's name.
    Public Class PageItem
        Public Property Kind As PageItemKind
        Public Property Name As String
        Public Property Text As String
        Public Property Location As Point
        Public Property Size As Size
        Public Property Font As Font
        Public Property Color As Color
    End Class

End Namespace

Namespace Global.DataDynamics.ActiveReports.Viewer

    ' Shows a document's pages one below the other, white on grey, scrolling.
    Public Class Viewer
        Inherits UserControl

        Private Const Gap As Integer = 16
        Private doc As RD.Document

        ''' <summary>
        ''' This stub only paints the pages and scrolls them, while the library's viewer also has a
        ''' toolbar and zoom.
        ''' </summary>
        Public Sub New()
            Me.AutoScroll = True
            Me.BackColor = Color.Gray
            Me.DoubleBuffered = True
            Me.ResizeRedraw = True
        End Sub

        Public Property Document As RD.Document
            Get
                Return Me.doc
            End Get
            Set(ByVal value As RD.Document)
                Me.doc = value
                Me.AutoScrollPosition = Point.Empty
                If value Is Nothing Then
                    Me.AutoScrollMinSize = Size.Empty
                Else
                    Me.AutoScrollMinSize = New Size(value.PageSize.Width + 2 * Gap, value.Pages.Count * (value.PageSize.Height + Gap) + Gap)
                End If
                Me.Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            If Me.doc Is Nothing Then Return
            Dim w As Integer = Me.doc.PageSize.Width
            Dim h As Integer = Me.doc.PageSize.Height
            Dim x As Integer = Math.Max(Gap, (Me.ClientSize.Width - w) \ 2) + Me.AutoScrollPosition.X
            Dim top As Integer = Gap + Me.AutoScrollPosition.Y
            For Each p As RD.Page In Me.doc.Pages
                e.Graphics.FillRectangle(Brushes.White, x, top, w, h)
                For Each it As RD.PageItem In p
                    Dim r As New Rectangle(it.Location.X + x, it.Location.Y + top, it.Size.Width, it.Size.Height)
                    Select Case it.Kind
                        Case RD.PageItemKind.Line
                            Using pen As New Pen(it.Color)
                                e.Graphics.DrawLine(pen, r.Left, r.Top, r.Right, r.Bottom)
                            End Using
                        Case RD.PageItemKind.Rectangle
                            Using b As New SolidBrush(it.Color)
                                e.Graphics.FillRectangle(b, r)
                            End Using
                        Case Else
                            Using b As New SolidBrush(it.Color)
                                e.Graphics.DrawString(it.Text, it.Font, b, r)
                            End Using
                    End Select
                Next
                top += h + Gap
            Next
        End Sub

    End Class

End Namespace
