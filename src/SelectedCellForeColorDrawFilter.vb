Imports Infragistics.Win
Imports Infragistics.Win.UltraWinGrid

''' <summary>
''' Draws a rank badge image over cells in the "Rank" column.
''' </summary>
Public Class SelectedCellForeColorDrawFilter
    Implements IUIElementDrawFilter

#Region "Constructor and Destructor"

    '------------------------------------------------------------------------------
    Public Sub New()
    End Sub 'New

#End Region 'Constructor and Destructor

#Region "IUIElementDrawFilter interface Implementation"

    '------------------------------------------------------------------------------
    Public Function GetPhasesToFilter(ByRef drawParams As UIElementDrawParams) As Infragistics.Win.DrawPhase Implements Infragistics.Win.IUIElementDrawFilter.GetPhasesToFilter

        '--if it is a cell
        If TypeOf drawParams.Element Is Infragistics.Win.TextUIElementBase AndAlso drawParams.Element.GetContext(GetType(UltraGridCell)) IsNot Nothing Then
            ' Only text elements inside a grid cell are filtered. For anything else the default
            ' return is DrawPhase.None.
            Return DrawPhase.BeforeDrawBackColor
        End If

    End Function 'GetPhasesToFilter

    '------------------------------------------------------------------------------
    Public Function DrawElement(ByVal drawPhase As Infragistics.Win.DrawPhase, ByRef drawParams As UIElementDrawParams) As Boolean Implements Infragistics.Win.IUIElementDrawFilter.DrawElement

        '--filter the phases for the element to draw
        Select Case drawPhase
            Case DrawPhase.BeforeDrawBackColor
                '--get the cell
                Dim cell As UltraGridCell = CType(drawParams.Element.SelectableItem, UltraGridCell)
                ' The image is StartupPath\<cell value>x.png, so a value of 5 loads "5x.png".
                ' A rank that is empty or "No Rank Found" has no image and is drawn as other cells.
                If cell.Column.Key = "Rank" AndAlso IsNumeric(cell.Value) Then
                    ' Fills the cell's area with its back brush before the badge is drawn at the
                    ' cell's top left corner.
                    drawParams.Graphics.FillRectangle(drawParams.BackBrush, drawParams.Element.Rect)
                    drawParams.Graphics.DrawImage(System.Drawing.Image.FromFile(System.IO.Path.Combine(System.Windows.Forms.Application.StartupPath, cell.Value & "x.png")), drawParams.Element.Rect.X, drawParams.Element.Rect.Y)
                    Return True
                End If
                ' Other columns keep the grid's default back color drawing.
                Return False

        End Select

    End Function 'DrawElement

#End Region 'IUIElementDrawFilter interface Implementation

End Class 'SelectedCellForeColorDrawFilter
