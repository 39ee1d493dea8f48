''' <summary>
''' LabelText is public so callers can replace the "Loading" text.
''' </summary>
Public Class Wait

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

End Class
