Imports System.IO
Imports NUnit.Framework

<TestFixture>
Public Class ConversionTests
    ''' <summary>MP3 with the shipped settings: 44,100 Hz stereo, CBR 128 kbps.</summary>
    <Test>
    Public Sub ConvertsAListToMP3()
        Dim program As New Program()
        program.Run("100," & program.List(program.Audio("a.wav", 2), program.Audio("b.wav", 2)))
        For Each name As String In {"a.mp3", "b.mp3"}
            Dim probe = Program.Probe(Path.Combine(program.Output, name))
            Assert.That(probe("codec_name"), [Is].EqualTo("mp3"))
            Assert.That(probe("sample_rate"), [Is].EqualTo("44100"))
            Assert.That(probe("channels"), [Is].EqualTo("2"))
            Assert.That(probe("bit_rate"), [Is].EqualTo("128000"))
        Next
    End Sub
End Class
