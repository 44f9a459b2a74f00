' Stand-in for the Windows Media Player control (AxWMPLib/WMPLib), a player host that can't be had
' here. It "plays" a URL by opening it over HTTP: playState becomes wmppsPlaying when the address
' answers and wmppsStopped when it doesn't. Based on a plain Control, since Mono's AxHost hosts
' nothing.
Imports System.ComponentModel
Imports System.Net

Namespace WMPLib
    Public Enum WMPPlayState
        wmppsUndefined = 0
        wmppsStopped = 1
        wmppsPaused = 2
        wmppsPlaying = 3
        wmppsBuffering = 6
        wmppsReady = 10
    End Enum

    Public Class Settings
        Public Property volume As Integer = 100
    End Class
End Namespace

Namespace AxWMPLib
    Public Class AxWindowsMediaPlayer
        Inherits Control
        Implements ISupportInitialize

        Private _url As String = ""
        Public Property OcxState As AxHost.State
        Public ReadOnly Property settings As New WMPLib.Settings
        Public Property playState As WMPLib.WMPPlayState = WMPLib.WMPPlayState.wmppsUndefined

        Public Property URL As String
            Get
                Return _url
            End Get
            Set(value As String)
                _url = value
                playState = WMPLib.WMPPlayState.wmppsBuffering
                Dim t As New Threading.Thread(Sub() playState = Open(value))
                t.IsBackground = True
                t.Start()
            End Set
        End Property

        Private Shared Function Open(address As String) As WMPLib.WMPPlayState
            Try
                Dim request = WebRequest.Create(address)
                request.Timeout = 5000
                Using response = request.GetResponse()
                    Return WMPLib.WMPPlayState.wmppsPlaying
                End Using
            Catch ex As Exception
                Return WMPLib.WMPPlayState.wmppsStopped
            End Try
        End Function

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
