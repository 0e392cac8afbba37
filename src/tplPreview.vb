''' <summary>
''' Declares a class whose Load event handler runs no code.
''' </summary>
Public Class tplPreview
    Private Sub tplPreview_Load(sender As Object, e As EventArgs) Handles Me.Load
    End Sub
End Class
