''' <summary>
''' Main window that opens three other windows through their default instances: Button1 hides it and
''' shows sen, while Button2 and Button3 show music and notice beside it.
''' </summary>
Public Class Form1

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Hidden, not closed: sen's Done shows this window again.
        Me.Hide()
        sen.Show()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        music.Show()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        notice.Show()
    End Sub
End Class
