' Stand-in for WaveLib.AudioMixer on the Windows mixer. There is no mixer here: the wave-out line's
' volume and mute are kept in memory.

Namespace WaveLib.AudioMixer

    Public Enum MixerType
        WaveOut
    End Enum

    Public Class Mixer
        Public ReadOnly Lines As New List(Of MixerLine) From {New MixerLine()}

        Public Sub New(ByVal type As MixerType)
        End Sub
    End Class

    Public Class MixerLine
        Public ReadOnly Property VolumeMin As Integer = 0
        Public ReadOnly Property VolumeMax As Integer = 65535
        Public Property Volume As Integer
        Public Property Mute As Boolean
    End Class

End Namespace
