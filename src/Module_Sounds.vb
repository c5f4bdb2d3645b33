' The click and the alarm: WAV tones made in memory and played with System.Media.SoundPlayer.
Module Module_Sounds

    Private Const Rate As Integer = 44100
    Friend TonesPlayed As Integer

    ' A sine tone at an amplitude from Volume (0..100), then a tenth of a second of silence:
    ' Mono's player drops the last part of a sound that is shorter than one of its periods.
    Private Function Tone(ByVal Frequency As Double, ByVal Milliseconds As Integer, ByVal Volume As Double) As Byte()
        Dim toneSamples As Integer = Rate * Milliseconds \ 1000
        Dim samples As Integer = toneSamples + Rate \ 10
        Dim ms As New MemoryStream
        Dim w As New BinaryWriter(ms)
        w.Write(Text.Encoding.ASCII.GetBytes("RIFF"))
        w.Write(36 + samples * 2)
        w.Write(Text.Encoding.ASCII.GetBytes("WAVEfmt "))
        w.Write(16)
        w.Write(CShort(1))
        w.Write(CShort(1))
        w.Write(Rate)
        w.Write(Rate * 2)
        w.Write(CShort(2))
        w.Write(CShort(16))
        w.Write(Text.Encoding.ASCII.GetBytes("data"))
        w.Write(samples * 2)
        For i As Integer = 0 To samples - 1
            w.Write(CShort(If(i < toneSamples, 327 * Volume * Math.Sin(2 * Math.PI * Frequency * i / Rate), 0)))
        Next
        Return ms.ToArray()
    End Function

    ' Volume 0 is silent.
    Friend Sub PlayTone(ByVal Frequency As Double, ByVal Milliseconds As Integer, ByVal Volume As Double)
        If Volume <= 0 Then Return
        TonesPlayed += 1
        Dim player As New Media.SoundPlayer(New MemoryStream(Tone(Frequency, Milliseconds, Volume)))
        player.Play()
    End Sub

End Module
