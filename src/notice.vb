''' <summary>
''' Form whose link click handler has an empty body and does nothing.
''' </summary>
Public Class notice

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)

    End Sub
End Class
