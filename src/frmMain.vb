' Part of Form1 that turns nullable database values into display text or whole numbers, opens a
' mail client when PictureBox1 is clicked, and declares three index enums. The formatting helpers
' are independent of each other, and each maps Nothing and DBNull to zero.
Option Strict Off
Option Explicit On
Imports System
Imports System.Windows.Forms
Imports System.Data.OleDb
Imports System.IO
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinCalcManager
Imports DevExpress


Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' aValue is a percentage, as the accuracy columns hold it. Format p0 multiplies by 100 and
    ''' rounds to a whole number, so 25.6 shows as 26 with the current culture's percent sign.
    ''' Nothing and DBNull give "0".
    ''' </summary>
    Public Function ToPercent(ByVal aValue As Object) As String
        If IsNothing(aValue) OrElse IsDBNull(aValue) Then Return "0"
        ' The alignment 0 in {0,0:p0} adds no padding, so only the p0 format shapes the text.
        Return String.Format("{0,0:p0}", CDbl(aValue) / 100)
    End Function

    ''' <summary>
    ''' Format n2 adds group separators and two decimals, so 1234.567 shows as 1,234.57 under a US
    ''' culture. Nothing and DBNull give "0".
    ''' </summary>
    Public Function FromFloat(ByVal aValue As Object) As String
        If IsNothing(aValue) OrElse IsDBNull(aValue) Then Return "0"
        Return String.Format("{0,0:n2}", CDbl(aValue))
    End Function

    ''' <summary>
    ''' Turns a possibly null database value into a Long, with Nothing and DBNull giving 0. CLng
    ''' rounds half to even, so 2.5 becomes 2 and 3.5 becomes 4, and text that is not numeric
    ''' throws.
    ''' </summary>
    Public Function NullProtect(ByVal aValue As Object) As Long
        If IsNothing(aValue) Then Return 0
        If (aValue Is DBNull.Value) Then Return 0
        Return CLng(aValue)
    End Function

    ''' <summary>
    ''' Any exception from Process.Start, such as having no handler for mailto, is caught and shown
    ''' as a message instead of reaching the caller.
    ''' </summary>
    Private Sub PictureBox1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBox1.Click
        Try
            System.Diagnostics.Process.Start("Mailto:author@mail.example")
        Catch exp As Exception
            MsgBox("Your system did not recognize the Mailto command." & vbCrLf & "Please check to make sure your system's" & "Path variable is properly set.")
        End Try
    End Sub

End Class


''' <summary>
''' The members take values 0 to 17 in declaration order, so inserting or reordering members changes
''' the number each one stands for.
''' </summary>
Friend Enum MedalsIndex
    _2020419
    _2020719
    _2020903
    _2020913
    _2020919
    _2021322
    _2021403
    _2021613
    _2051902
    _2051907
    _2051919
    _2190303
    _2190308
    _2190309
    _2190318
    _2190703
    _2191319
    _2191608
End Enum

''' <summary>
''' Each base code has three members, suffixed _1 to _3, giving 60 values numbered 0 to 59 in order.
''' </summary>
Friend Enum BadgesIndex
    _1031105_1
    _1031105_2
    _1031105_3
    _1031109_1
    _1031109_2
    _1031109_3
    _1031113_1
    _1031113_2
    _1031113_3
    _1031115_1
    _1031115_2
    _1031115_3
    _1031119_1
    _1031119_2
    _1031119_3
    _1031120_1
    _1031120_2
    _1031120_3
    _1031121_1
    _1031121_2
    _1031121_3
    _1031406_1
    _1031406_2
    _1031406_3
    _1031619_1
    _1031619_2
    _1031619_3
    _1031923_1
    _1031923_2
    _1031923_3
    _1032415_1
    _1032415_2
    _1032415_3
    _1190304_1
    _1190304_2
    _1190304_3
    _1190507_1
    _1190507_2
    _1190507_3
    _1190601_1
    _1190601_2
    _1190601_3
    _1191819_1
    _1191819_2
    _1191819_3
    _1220104_1
    _1220104_2
    _1220104_3
    _1220118_1
    _1220118_2
    _1220118_3
    _1220122_1
    _1220122_2
    _1220122_3
    _1220803_1
    _1220803_2
    _1220803_3
    _1222016_1
    _1222016_2
    _1222016_3
End Enum

''' <summary>
''' The 18 members take values 0 to 17 in declaration order.
''' </summary>
Friend Enum RibbonsIndex

    _3040109
    _3040718
    _3150914
    _3151920
    _3190105
    _3190118
    _3190318
    _3190409
    _3190605
    _3190803
    _3191305
    _3211305
    _3212201
    _3240102
    _3240301
    _3240703
    _3241213
    _3242303
End Enum
