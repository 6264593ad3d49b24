' Stand-in for the VLC ActiveX player (AxAXVLC.AxVLCPlugin2 from the AxInterop assembly on
' Windows). It plays no sound: it keeps the queued addresses and, on play, writes each one to
' standard output, so that a run shows what would sound.
Public Class AxVLCPlugin2
    Inherits System.Windows.Forms.Control
    Implements System.ComponentModel.ISupportInitialize

    Public Property OcxState As System.Windows.Forms.AxHost.State
    Public ReadOnly Property playlist As New Playlist

    Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
    End Sub

    Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
    End Sub
End Class

Public Class Playlist
    Public ReadOnly Property items As New PlaylistItems

    Public Sub add(ByVal address As String)
        items.Queued.Add(address)
    End Sub

    Public Sub play()
        For Each address As String In items.Queued
            Console.WriteLine("play " & address)
        Next
    End Sub

    Public Sub [stop]()
        Console.WriteLine("stop")
    End Sub
End Class

Public Class PlaylistItems
    Friend ReadOnly Queued As New List(Of String)

    Public Sub clear()
        Queued.Clear()
    End Sub
End Class
