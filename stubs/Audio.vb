' Stand-in for one member of Mono's Visual Basic run-time library: My.Computer.Audio.Play(Byte(), AudioPlayMode).
' Mono's member disposes its MemoryStream before its SoundPlayer has read it; the SoundPlayer then throws
' ObjectDisposedException on a pool thread and the program ends at its first sound. This member keeps the
' stream alive with its player. Every other member of My.Computer.Audio stays Mono's own.
Namespace My

    Partial Friend Class MyComputer

        Private ReadOnly Wiedergabe As New Audio

        Public Shadows ReadOnly Property Audio() As Audio
            Get
                Return Wiedergabe
            End Get
        End Property
    End Class

    Friend Class Audio
        Inherits Microsoft.VisualBasic.Devices.Audio

        Private Spieler As System.Media.SoundPlayer

        ''' <summary>
        ''' Stops the sound before and plays the bytes as the mode asks.
        ''' </summary>
        Public Shadows Sub Play(ByVal data() As Byte, ByVal playMode As AudioPlayMode)
            If Spieler IsNot Nothing Then Spieler.Stop()
            Spieler = New System.Media.SoundPlayer(New System.IO.MemoryStream(data))
            Select Case playMode
                Case AudioPlayMode.WaitToComplete
                    Spieler.PlaySync()
                Case AudioPlayMode.BackgroundLoop
                    Spieler.PlayLooping()
                Case Else
                    Spieler.Play()
            End Select
        End Sub
    End Class
End Namespace
