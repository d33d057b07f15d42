''' <summary>
''' Sets up its components by calling InitializeComponent whenever an instance is constructed.
''' </summary>
Public Class Template_mrs1Line

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
