''' <summary>
''' Handles its base class's Load event with an empty handler, so loading adds no behavior.
''' </summary>
Public Class information

    Private Sub information_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
