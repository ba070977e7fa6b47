''' <summary>
''' Music Groove, opened from the main window as the program opens it.
''' </summary>
Public Class MusicTests
    Implements IDisposable

    ''' <summary>
    ''' The music default instance shown through Form1's Button2, as the program itself opens it.
    ''' </summary>
    Private ReadOnly groove As music

    Public Sub New()
        ' Form1 must be visible, because PerformClick raises Click only on a button that can be
        ' selected.
        MyProject.Forms.Form1.Show()
        MyProject.Forms.Form1.Button2.PerformClick()
        groove = MyProject.Forms.music
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Setting a default instance to Nothing disposes it, so the next test's access builds a
        ' new window.
        MyProject.Forms.music = Nothing
        MyProject.Forms.Form1 = Nothing
    End Sub

    Private Sub Confirm(ByVal ParamArray files As String())
        ' Confirm fills the dialog's private file list and raises its FileOk step, so music reacts
        ' as if the user had picked these files.
        GetType(System.Windows.Forms.FileDialog).GetField("fileNames", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).SetValue(groove.importdiag, files)
        GetType(System.Windows.Forms.FileDialog).GetMethod("OnFileOk", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(groove.importdiag, New Object() {New System.ComponentModel.CancelEventArgs()})
    End Sub

    <Fact>
    Public Sub AddTraxListsConfirmedFilesOnly()
        Assert.True(groove.Visible)
        Dim one As String = IO.Path.Combine(IO.Path.GetTempPath(), "one.mp3")
        Dim two As String = IO.Path.Combine(IO.Path.GetTempPath(), "two.wav")
        Confirm(one, two, one)
        Assert.Equal(New Object() {one, two, one}, groove.playlist.Items.Cast(Of Object)().ToArray())

        ' Add Trax, then Cancel: the dialog closes without FileOk.
        Dim cancel As New System.Windows.Forms.Timer With {.Interval = 200}
        AddHandler cancel.Tick, Sub()
                                    cancel.Stop()
                                    ' Add Trax waits on the modal dialog, so this tick runs inside
                                    ' that dialog's loop and presses the cancel button of the
                                    ' single open modal form.
                                    System.Windows.Forms.Application.OpenForms.Cast(Of System.Windows.Forms.Form)().Single(Function(open) open.Modal).CancelButton.PerformClick()
                                End Sub
        cancel.Start()
        groove.Button1.PerformClick()
        Assert.Equal(3, groove.playlist.Items.Count)
    End Sub

    <Fact>
    Public Sub PlayHandsTheSelectedPathToThePlayer()
        Dim two As String = IO.Path.Combine(IO.Path.GetTempPath(), "two.mp3")
        Confirm(IO.Path.Combine(IO.Path.GetTempPath(), "one.mp3"), two)
        groove.playlist.SelectedIndex = 1
        groove.Button2.PerformClick()
        Assert.Equal(two, groove.player.URL)
    End Sub
End Class
