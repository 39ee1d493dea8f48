' Stand-in for the draw-filter types of Infragistics.Win, part of a third-party control library that no
' package registry serves. Only the members the program calls are here; the grid stand-in in
' Infragistics.Win.UltraWinGrid.vb builds these elements and calls the filter when it paints a cell.

Namespace Global.Infragistics.Shared
    ' Form1.Imports.vb imports this namespace; nothing from it is used.
    Friend Module SharedPlaceholder
    End Module
End Namespace

Namespace Global.Infragistics.Win

    <Flags()> Public Enum DrawPhase
        None = 0
        BeforeDrawBackColor = 1
    End Enum

    Public Enum ImageBackgroundStyle
        Centered
        Stretched
    End Enum

    Public Interface IUIElementDrawFilter
        Function GetPhasesToFilter(ByRef drawParams As UIElementDrawParams) As DrawPhase
        Function DrawElement(ByVal drawPhase As DrawPhase, ByRef drawParams As UIElementDrawParams) As Boolean
    End Interface

    ''' <summary>A painted part of a control; its context is the object it shows (a grid cell), and
    ''' Rect is where it lies on the control.</summary>
    Public Class UIElement
        Private mContext As Object
        Private mRect As Rectangle

        Friend Sub New(ByVal context As Object, ByVal rect As Rectangle)
            mContext = context
            mRect = rect
        End Sub

        Public Function GetContext(ByVal type As Type) As Object
            If type IsNot Nothing AndAlso type.IsInstanceOfType(mContext) Then Return mContext
            Return Nothing
        End Function

        Public ReadOnly Property SelectableItem() As Object
            Get
                Return mContext
            End Get
        End Property

        Public ReadOnly Property Rect() As Rectangle
            Get
                Return mRect
            End Get
        End Property
    End Class

    Public Class TextUIElementBase
        Inherits UIElement

        Friend Sub New(ByVal context As Object, ByVal rect As Rectangle)
            MyBase.New(context, rect)
        End Sub
    End Class

    Public Structure UIElementDrawParams
        Private mElement As UIElement
        Private mGraphics As Graphics
        Private mBackBrush As Brush

        Friend Sub New(ByVal element As UIElement, ByVal graphics As Graphics, ByVal backBrush As Brush)
            mElement = element
            mGraphics = graphics
            mBackBrush = backBrush
        End Sub

        Public ReadOnly Property Element() As UIElement
            Get
                Return mElement
            End Get
        End Property

        Public ReadOnly Property Graphics() As Graphics
            Get
                Return mGraphics
            End Get
        End Property

        Public ReadOnly Property BackBrush() As Brush
            Get
                Return mBackBrush
            End Get
        End Property
    End Structure

End Namespace
