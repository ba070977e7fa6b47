<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the windows through their own buttons, on the default instances that the program uses.
''' </summary>
Public Class WindowTests
    Implements IDisposable

    ''' <summary>
    ''' Default instance, made afresh for each test because xUnit builds a new class instance per
    ''' test and Dispose clears these instances.
    ''' </summary>
    Private ReadOnly main As Form1 = MyProject.Forms.Form1

    Public Sub New()
        main.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Nothing disposes each default instance; tests run one at a time because they all share
        ' these.
        MyProject.Forms.notice = Nothing
        MyProject.Forms.sen = Nothing
        MyProject.Forms.Form1 = Nothing
    End Sub

    <Fact>
    Public Sub ScriptEntriesKeepTheirTicksAcrossDone()
        main.Button1.PerformClick()
        Dim entries As sen = MyProject.Forms.sen
        Assert.False(main.Visible)
        Assert.True(entries.Visible)
        entries.CheckBox1.Checked = False
        entries.CheckBox10.Checked = True

        entries.Button1.PerformClick()
        Assert.False(entries.Visible)
        Assert.True(main.Visible)

        main.Button1.PerformClick()
        ' Done only hid sen, so the default instance survives and keeps the ticks set before.
        Assert.Same(entries, MyProject.Forms.sen)
        Assert.True(entries.Visible)
        Assert.False(entries.CheckBox1.Checked)
        Assert.True(entries.CheckBox10.Checked)
    End Sub

    <Fact>
    Public Sub HelpShowsTheNotice()
        main.Button3.PerformClick()
        Assert.True(MyProject.Forms.notice.Visible)
        Assert.StartsWith("The full-detailed help file is available for download.", MyProject.Forms.notice.Label1.Text)
    End Sub
End Class
