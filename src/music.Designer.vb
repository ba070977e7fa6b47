<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class music
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(music))
        Me.player = New AxWMPLib.AxWindowsMediaPlayer
        Me.playlistn = New System.Windows.Forms.Label
        Me.playlist = New System.Windows.Forms.ListBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.importdiag = New System.Windows.Forms.OpenFileDialog
        Me.Button2 = New System.Windows.Forms.Button
        CType(Me.player, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'player
        '
        Me.player.Enabled = True
        Me.player.Location = New System.Drawing.Point(2, 1)
        Me.player.Name = "player"
        Me.player.OcxState = CType(resources.GetObject("player.OcxState"), System.Windows.Forms.AxHost.State)
        Me.player.Size = New System.Drawing.Size(341, 206)
        Me.player.TabIndex = 0
        '
        'playlistn
        '
        Me.playlistn.AutoSize = True
        Me.playlistn.Location = New System.Drawing.Point(349, 9)
        Me.playlistn.Name = "playlistn"
        Me.playlistn.Size = New System.Drawing.Size(46, 13)
        Me.playlistn.TabIndex = 1
        Me.playlistn.Text = "Play List"
        '
        'playlist
        '
        Me.playlist.FormattingEnabled = True
        Me.playlist.Location = New System.Drawing.Point(349, 25)
        Me.playlist.Name = "playlist"
        Me.playlist.Size = New System.Drawing.Size(120, 134)
        Me.playlist.TabIndex = 2
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(354, 182)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(108, 23)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "Add Trax"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'importdiag
        '
        Me.importdiag.FileName = "OpenFileDialog1"
        Me.importdiag.Filter = "Mp3 Music|*.mp3|WAV Files|*.wav"
        Me.importdiag.Multiselect = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(354, 160)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(108, 20)
        Me.Button2.TabIndex = 4
        Me.Button2.Text = "Play"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'music
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(472, 207)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.playlist)
        Me.Controls.Add(Me.playlistn)
        Me.Controls.Add(Me.player)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "music"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "VALNENO Scripter - Music Groove"
        CType(Me.player, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents player As AxWMPLib.AxWindowsMediaPlayer
    Friend WithEvents playlistn As System.Windows.Forms.Label
    Friend WithEvents playlist As System.Windows.Forms.ListBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents importdiag As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Button2 As System.Windows.Forms.Button
End Class
