''' <summary>
''' Form that handles its own Load event through a Handles clause.
''' </summary>
Public Class startupForm
    Private Sub startupForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
End Class
