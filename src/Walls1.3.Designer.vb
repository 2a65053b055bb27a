Partial Public Class Walls1
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
        InitializeComponentPart8()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso Not (components Is Nothing) Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
