''' <summary>
''' Main window: its first button shows the services form; its second makes the three option boxes
''' on the others form visible, then shows that form.
''' </summary>
Public Class Form1

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        services.Show()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        others.optimizebox.Visible = True
        others.increasemaxbox.Visible = True
        others.enablesecuritybox.Visible = True
        others.Show()
    End Sub
End Class
