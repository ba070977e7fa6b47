''' <summary>
''' Lets the user pick files through importdiag, adds each chosen path to playlist, and plays the
''' selected entry by handing its path to player.
''' </summary>
Public Class music

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        importdiag.ShowDialog()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        player.URL = playlist.SelectedItem
    End Sub

    Private Sub importdiag_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles importdiag.FileOk
        ' Runs only after the user confirms the dialog, so cancelling adds no entries.
        For Each fileName As String In importdiag.FileNames
            playlist.Items.Add(fileName)
        Next
    End Sub
End Class
