' Stand-in for Managed DirectX's Microsoft.DirectX.AudioVideoPlayback.Audio. There is no sound
' device here: no sound is made. Duration is read from the file itself (WAV header, MP3 frame
' headers), and while it plays CurrentPosition follows the clock up to Duration.

Namespace Microsoft.DirectX.AudioVideoPlayback

    Public Class Audio
        Private ReadOnly clock As New Diagnostics.Stopwatch()
        Private fileDuration As Double

        ''' <summary>In hundredths of a decibel: 0 is full volume, lower values are negative.</summary>
        Public Property Volume As Integer

        Public Sub New(ByVal fileName As String, ByVal autoPlay As Boolean)
            Open(fileName)
            If autoPlay Then Play()
        End Sub

        Public Sub Open(ByVal fileName As String)
            [Stop]()
            fileDuration = ReadDuration(fileName)
        End Sub

        ''' <summary>
        ''' Play only starts the stopwatch, and Volume is stored but never read, whereas the DirectX
        ''' class plays the file at that volume.
        ''' </summary>
        Public Sub Play()
            clock.Start()
        End Sub

        Public Sub [Stop]()
            clock.Reset()
        End Sub

        ''' <summary>Seconds.</summary>
        Public ReadOnly Property Duration As Double
            Get
                Return fileDuration
            End Get
        End Property

        ''' <summary>Seconds played, up to Duration.</summary>
        Public ReadOnly Property CurrentPosition As Double
            Get
                Return Math.Min(clock.Elapsed.TotalSeconds, fileDuration)
            End Get
        End Property

        ''' <summary>
        ''' Only WAV and MP3 are recognised, so any other file ends in an InvalidDataException from
        ''' Mp3Duration, while the DirectX class opens any format DirectShow can decode.
        ''' </summary>
        Private Shared Function ReadDuration(ByVal fileName As String) As Double
            Dim data As Byte() = File.ReadAllBytes(fileName)
            If data.Length >= 12 AndAlso Text.Encoding.ASCII.GetString(data, 0, 4) = "RIFF" Then Return WavDuration(data)
            Return Mp3Duration(data)
        End Function

        Private Shared Function WavDuration(ByVal data As Byte()) As Double
            Dim byteRate As Integer = 0
            Dim pos As Integer = 12
            While pos + 8 <= data.Length
                Dim id As String = Text.Encoding.ASCII.GetString(data, pos, 4)
                Dim size As Integer = BitConverter.ToInt32(data, pos + 4)
                If id = "fmt " Then byteRate = BitConverter.ToInt32(data, pos + 16)
                If id = "data" AndAlso byteRate > 0 Then Return Math.Min(size, data.Length - pos - 8) / byteRate
                pos += 8 + size + (size And 1)
            End While
            Throw New InvalidDataException("No WAV data chunk")
        End Function

        Private Shared ReadOnly Mpeg1Bitrates As Integer() = {0, 32, 40, 48, 56, 64, 80, 96, 112, 128, 160, 192, 224, 256, 320}
        Private Shared ReadOnly Mpeg2Bitrates As Integer() = {0, 8, 16, 24, 32, 40, 48, 56, 64, 80, 96, 112, 128, 144, 160}
        Private Shared ReadOnly SampleRates As Integer() = {44100, 48000, 32000}

        ''' <summary>Adds up the Layer III frames: each holds 1152 samples (576 for MPEG-2/2.5).</summary>
        Private Shared Function Mp3Duration(ByVal data As Byte()) As Double
            Dim pos As Integer = 0
            If data.Length >= 10 AndAlso Text.Encoding.ASCII.GetString(data, 0, 3) = "ID3" Then
                pos = 10 + ((data(6) And &H7F) << 21 Or (data(7) And &H7F) << 14 Or (data(8) And &H7F) << 7 Or (data(9) And &H7F))
            End If
            Dim seconds As Double = 0
            Dim frames As Integer = 0
            While pos + 4 <= data.Length
                If data(pos) <> &HFF OrElse (data(pos + 1) And &HE0) <> &HE0 Then
                    pos += 1
                    Continue While
                End If
                Dim version As Integer = (data(pos + 1) >> 3) And 3   ' 3 = MPEG-1, 2 = MPEG-2, 0 = MPEG-2.5
                Dim bitrateIndex As Integer = data(pos + 2) >> 4
                Dim rateIndex As Integer = (data(pos + 2) >> 2) And 3
                If version = 1 OrElse ((data(pos + 1) >> 1) And 3) <> 1 OrElse bitrateIndex = 0 OrElse bitrateIndex = 15 OrElse rateIndex = 3 Then
                    pos += 1
                    Continue While
                End If
                Dim sampleRate As Integer = SampleRates(rateIndex) >> If(version = 3, 0, If(version = 2, 1, 2))
                Dim samples As Integer = If(version = 3, 1152, 576)
                Dim bitrate As Integer = If(version = 3, Mpeg1Bitrates(bitrateIndex), Mpeg2Bitrates(bitrateIndex)) * 1000
                Dim padding As Integer = (data(pos + 2) >> 1) And 1
                pos += (samples \ 8) * bitrate \ sampleRate + padding
                seconds += samples / sampleRate
                frames += 1
            End While
            If frames = 0 Then Throw New InvalidDataException("No MP3 frames")
            Return seconds
        End Function
    End Class

End Namespace
