''' <summary>
''' Stand-in for the Windows Media Player ActiveX control, which neither COM nor Mono's AxHost can
''' give here. It plays no sound: it keeps the address that URL is handed and shows it.
''' </summary>
Public Class AxWindowsMediaPlayer
    Inherits System.Windows.Forms.Label
    Implements System.ComponentModel.ISupportInitialize

    Private address As String

    Public Property OcxState As System.Windows.Forms.AxHost.State

    Public Property URL As String
        Get
            Return address
        End Get
        Set(ByVal value As String)
            address = value
            Me.Text = value
        End Set
    End Property

    Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
    End Sub

    Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
    End Sub
End Class
