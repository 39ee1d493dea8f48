Option Strict Off
Option Explicit On
Imports Infragistics.Shared
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinGrid
Imports System.xml

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

End Class
