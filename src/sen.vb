''' <summary>
''' Button1 hides this form rather than closing it, then shows Form1's default instance.
''' </summary>
Public Class sen

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Hide()
        Form1.Show()
    End Sub
End Class
