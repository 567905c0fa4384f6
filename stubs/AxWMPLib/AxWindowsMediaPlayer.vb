' Stand-in for the Windows Media Player ActiveX control (there is no COM here).
' It holds only what Form1 uses. Playing opens the URL and reports the status the
' control would; no sound device is used: nothing is decoded or heard.
Public Class AxWindowsMediaPlayer
    Inherits Control
    Implements System.ComponentModel.ISupportInitialize

    Private m_URL As String = ""
    Private m_status As String = ""

    Public Event StatusChange(ByVal sender As Object, ByVal e As EventArgs)

    Public Property OcxState As AxHost.State
    Public ReadOnly Property Ctlcontrols As New PlayerControls(Me)
    Public ReadOnly Property settings As New PlayerSettings

    ' Setting URL starts playing it, as the control does by default.
    Public Property URL As String
        Get
            Return m_URL
        End Get
        Set(ByVal value As String)
            m_URL = value
            Ctlcontrols.play()
        End Set
    End Property

    Public ReadOnly Property status As String
        Get
            Return m_status
        End Get
    End Property

    Private Sub SetStatus(ByVal value As String)
        m_status = value
        RaiseEvent StatusChange(Me, EventArgs.Empty)
    End Sub

    Public Class PlayerControls
        Private ReadOnly player As AxWindowsMediaPlayer

        Friend Sub New(ByVal owner As AxWindowsMediaPlayer)
            player = owner
        End Sub

        ' "Ready" is what the control falls back to when the URL can't be opened.
        Public Sub play()
            player.SetStatus("Connecting...")
            Try
                If Not IO.File.Exists(player.URL) Then WebRequest.Create(player.URL).GetResponse().Close()
                player.SetStatus("Playing")
            Catch ex As Exception
                player.SetStatus("Ready")
            End Try
        End Sub

        Public Sub [stop]()
            player.SetStatus("Stopped")
        End Sub
    End Class

    Public Class PlayerSettings
        Public Property volume As Integer = 50
        Public Property mute As Boolean
    End Class

    Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
    End Sub

    Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
    End Sub
End Class
