''' <summary>
''' Constructs this class by calling InitializeComponent and doing nothing else.
''' </summary>
Public Class Form4

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
