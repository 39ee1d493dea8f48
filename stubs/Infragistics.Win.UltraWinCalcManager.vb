' Stand-in for Infragistics.Win.UltraWinCalcManager, part of a third-party control library that no
' package registry serves. Only the members the program calls are here: the form creates one and
' initializes it, nothing asks it to calculate.

Namespace Global.Infragistics.Win.UltraWinCalcManager

    Public Class UltraCalcManager
        Inherits System.ComponentModel.Component
        Implements System.ComponentModel.ISupportInitialize

        Public Sub New()
        End Sub

        Public Sub New(ByVal container As System.ComponentModel.IContainer)
            container.Add(Me)
        End Sub

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
