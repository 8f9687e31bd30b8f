Imports System.IO
Imports NUnit.Framework

<TestFixture>
Public Class ConversionTests
    ''' <summary>
    ''' One case per format ID: a stereo 44,100 Hz WAV and a mono 22,050 Hz FLAC become two
    ''' files of that format with the saved sample rate, channels, codec and bitrate or bits, cut by
    ''' the begin/end sliders (25-75% of 4 s leaves 2 s).
    ''' </summary>
    <TestCase(100, "mp3", "MP3 Settings", "cboMP3SampleRate=0 cboMP3Channels=0 cboMP3CBR=3", "mp3", "mp3", 48000, 1, "bit_rate", 96000)>
    <TestCase(1, "m4a", "M4A Settings", "cboM4ASampleRate=0 cboM4AChannels=0 cboM4ABitrate=4", "mov,mp4,m4a,3gp,3g2,mj2", "aac", 48000, 1, "bit_rate", 128000)>
    <TestCase(2, "aac", "AAC Settings", "cboAACSampleRate=4 cboAACChannels=0 cboAACBitrate=2", "aac", "aac", 22050, 1, "bit_rate", 96000)>
    <TestCase(11, "wma", "WMA Settings", "lstWMA=24", "asf", "wmav2", 44100, 1, "bit_rate", 32000)>
    <TestCase(10, "ogg", "OGG Settings", "rbOGGBitrate=True rbOGGQuality=False cboOGGChannels=0 cboOGGBitrate=2", "ogg", "vorbis", 44100, 1, "bit_rate", 96000)>
    <TestCase(12, "wav", "WAV Settings", "cboWAVCodec=1 cboWAVSampleRate=1 cboWAVChannels=0", "wav", "pcm_alaw", 22050, 1, "bit_rate", 176400)>
    <TestCase(3, "flac", "FLAC Settings", "lstFLAC=45", "flac", "flac", 22050, 1, "bits_per_raw_sample", 24)>
    <TestCase(5, "au", "General", "", "au", "pcm_s16be", 44100, 2, "bit_rate", 1411200)>
    <TestCase(4, "aiff", "General", "", "aiff", "pcm_s16be", 44100, 2, "bit_rate", 1411200)>
    Public Sub ConvertsAListWithTheSavedSettings(ByVal id As Integer, ByVal extension As String, ByVal section As String, ByVal settings As String,
                                                 ByVal format As String, ByVal codec As String, ByVal rate As Integer, ByVal channels As Integer, ByVal entry As String, ByVal value As Integer)
        Dim program As New Program()
        program.SetIni("General", "EdCutBegin", "25")
        program.SetIni("General", "EdCutEnd", "75")
        For Each setting As String In settings.Split({" "c}, StringSplitOptions.RemoveEmptyEntries)
            program.SetIni(section, setting.Split("="c)(0), setting.Split("="c)(1))
        Next
        program.Run(id & "," & program.List(Noise(program, "a.wav", 2, 44100), Noise(program, "b.flac", 1, 22050)))
        For Each name As String In {"a." & extension, "b." & extension}
            Dim probe = Program.Probe(Path.Combine(program.Output, name))
            Assert.That(probe("format_name"), [Is].EqualTo(format), name)
            Assert.That(probe("codec_name"), [Is].EqualTo(codec), name)
            Assert.That(probe("sample_rate"), [Is].EqualTo(rate.ToString()), name)
            Assert.That(probe("channels"), [Is].EqualTo(channels.ToString()), name)
            Assert.That(CDbl(probe(entry)), [Is].EqualTo(value).Within(6).Percent, name & " " & entry)
            Assert.That(CDbl(probe("duration")), [Is].EqualTo(2).Within(0.15), name & " duration")
        Next
    End Sub

    ''' <summary>
    ''' A begin above 0 with the end left at 100 trims the start only: 25% off 4 s leaves the
    ''' last 3 s.
    ''' </summary>
    <TestCase(100, "mp3")>
    <TestCase(1, "m4a")>
    <TestCase(11, "wma")>
    <TestCase(10, "ogg")>
    <TestCase(12, "wav")>
    <TestCase(3, "flac")>
    <TestCase(5, "au")>
    <TestCase(4, "aiff")>
    Public Sub TrimmingOnlyTheBeginKeepsTheSoundToItsEnd(ByVal id As Integer, ByVal extension As String)
        Dim program As New Program()
        program.SetIni("General", "EdCutBegin", "25")
        program.Run(id & "," & program.List(program.Audio("a.wav", 4)))
        Assert.That(CDbl(Program.Probe(Path.Combine(program.Output, "a." & extension))("duration")), [Is].EqualTo(3).Within(0.15))
    End Sub

    ''' <summary>
    ''' MP3 VBR: the VBR minimum and maximum bound the bitrate (96-112 kbps here; unbounded, -V5
    ''' gives ~47 kbps for the tone and ~125 kbps for the noise).
    ''' </summary>
    <Test>
    Public Sub MP3VBRKeepsBetweenTheMinimumAndMaximum()
        Dim program As New Program()
        program.SetIni("MP3 Settings", "rbMP3CBR", "False")
        program.SetIni("MP3 Settings", "rbMP3VBR", "True")
        program.SetIni("MP3 Settings", "cboMP3VBRQuality", "5")
        program.SetIni("MP3 Settings", "cboMP3VBRMin", "7")
        program.SetIni("MP3 Settings", "cboMP3VBRMax", "6")
        program.SetIni("MP3 Settings", "chkMP3Tag", "False")
        program.Run("100," & program.List(program.Audio("a.wav", 2), Noise(program, "b.wav", 2, 44100)))
        For Each name As String In {"a.mp3", "b.mp3"}
            Dim probe = Program.Probe(Path.Combine(program.Output, name))
            Assert.That(probe("sample_rate"), [Is].EqualTo("44100"), name)
            Assert.That(probe("channels"), [Is].EqualTo("2"), name)
            Assert.That(CDbl(probe("bit_rate")), [Is].InRange(90000, 116000), name)
        Next
    End Sub

    ''' <summary>
    ''' End of batch: with chkSound the notify sound beside the program plays, and with chkDelete
    ''' the listed sources are deleted once all are converted; then the program ends by itself.
    ''' </summary>
    <Test>
    Public Sub EndOfBatchPlaysTheSoundAndDeletesTheSources()
        Dim program As New Program()
        program.SetIni("General", "chkSound", "True")
        program.SetIni("General", "chkDelete", "True")
        Dim sources() As String = {program.Audio("a.wav", 1), program.Audio("b.ogg", 1)}
        Dim text As String = program.Run("12," & program.List(sources))
        Assert.That(text, Does.Contain("PlaySound: " & Path.Combine(program.Bin, "notify.wav") & " ("))
        Assert.That(File.Exists(Path.Combine(program.Output, "a.wav")) AndAlso File.Exists(Path.Combine(program.Output, "b.wav")), [Is].True, "converted")
        Assert.That(sources.Where(AddressOf File.Exists), [Is].Empty, "sources left")
    End Sub

    ''' <summary>
    ''' LoadSelectedList drops a listed path that doesn't exist; a source that can't be read shows
    ''' "File not supported!" and the batch goes on with the next file.
    ''' </summary>
    <Test>
    Public Sub MissingAndUnreadableSourcesAreLeftOut()
        Dim program As New Program()
        Dim good As String = program.Audio("a.wav", 1)
        Dim bad As String = Path.Combine(program.Folder, "in", "x.mp3")
        File.WriteAllText(bad, "not a sound")
        Dim missing As String = Path.Combine(program.Folder, "in", "gone.wav")
        ' The message box is the only open form without a name: its text is printed once it is
        ' open (until then the print fails), then closed.
        Dim script As New List(Of String) From {"until frmMain.txtFile.Text=" & Program.Win(bad), "print frmMain.lbItems.Items"}
        script.AddRange(Enumerable.Repeat("print .msgbox_text", 80))
        script.AddRange(Enumerable.Repeat("closedialog", 50))
        Dim text As String = program.Run("12," & program.List(bad, missing, good), script.ToArray())
        Assert.That(Program.Printed(text, "frmMain.lbItems.Items"), [Is].EqualTo(Program.Win(bad) & "|" & Program.Win(good)))
        Assert.That(Program.Printed(text, ".msgbox_text"), [Is].EqualTo("File not supported!"))
        Assert.That(Directory.GetFiles(program.Output).Select(AddressOf Path.GetFileName), [Is].EqualTo({"a.wav"}))
    End Sub

    ''' <summary>Pink noise (so encoders spend their full bitrate) with the given channels and rate.</summary>
    Private Shared Function Noise(ByVal program As Program, ByVal name As String, ByVal channels As Integer, ByVal rate As Integer) As String
        Dim file As String = Path.Combine(program.Folder, "in", name)
        Directory.CreateDirectory(Path.GetDirectoryName(file))
        Dim info As New ProcessStartInfo("ffmpeg", "-v error -f lavfi -i anoisesrc=d=4:c=pink:a=0.5 -ac " & channels & " -ar " & rate & " """ & file & """") With {.UseShellExecute = False}
        Using p As Process = Process.Start(info)
            p.WaitForExit()
            Assert.That(p.ExitCode, [Is].EqualTo(0), "ffmpeg " & info.Arguments)
        End Using
        Return file
    End Function
End Class
