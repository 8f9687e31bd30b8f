Imports System.IO
Imports NUnit.Framework

''' <summary>
''' Tags (the source's tags read through the Amp3dj stand-in into the encoder), and CD tracks
''' (the CDDB answer of the stand-in drive naming folders and files).
''' </summary>
<TestFixture>
Public Class TagTests
    ''' <summary>
    ''' Converts a tagged MP3 source to MP3 (ID 100) and M4A (ID 1) and a tagged OGG source to OGG
    ''' (ID 10) and MP3, each with its tag box set as given, and returns the outputs' probes by name. The tags
    ''' of m.* end in "M", those of o.* in "O".
    ''' </summary>
    Private Shared Function ConvertTagged(ByVal tagged As Boolean) As Dictionary(Of String, Dictionary(Of String, String))
        Dim program As New Program()
        program.SetIni("MP3 Settings", "chkMP3Tag", tagged.ToString())
        program.SetIni("M4A Settings", "chkM4ATag", tagged.ToString())
        program.SetIni("OGG Settings", "chkOGGTag", tagged.ToString())
        Dim mp3 As String = program.Audio("m.mp3", 1, "title=Song M", "artist=Singer M", "album=Record M")
        Dim ogg As String = program.Audio("o.ogg", 1, "title=Song O", "artist=Singer O", "album=Record O")
        program.Run("100," & program.List(mp3))
        program.Run("1," & program.List(mp3))
        program.Run("10," & program.List(ogg))
        program.Run("100," & program.List(ogg))
        Return {"m.mp3", "m.m4a", "o.ogg", "o.mp3"}.ToDictionary(Function(name) name, Function(name) Program.Probe(Path.Combine(program.Output, name)))
    End Function

    Private Shared Function Tag(ByVal probe As Dictionary(Of String, String), ByVal name As String) As String
        Dim value As String = Nothing
        probe.TryGetValue("tag:" & name, value)
        Return value
    End Function

    ''' <summary>With the tag boxes checked, the MP3, M4A and OGG outputs (and an OGG source's MP3) carry their source's title, artist and album.</summary>
    <Test>
    Public Sub CheckedTagBoxCarriesTheSourceTags()
        For Each output In ConvertTagged(True)
            Dim source As String = output.Key.Substring(0, 1).ToUpper()
            Assert.That(Tag(output.Value, "title"), [Is].EqualTo("Song " & source), output.Key)
            Assert.That(Tag(output.Value, "artist"), [Is].EqualTo("Singer " & source), output.Key)
            Assert.That(Tag(output.Value, "album"), [Is].EqualTo("Record " & source), output.Key)
        Next
    End Sub

    ''' <summary>With the tag boxes unchecked, the outputs carry no title, artist or album.</summary>
    <Test>
    Public Sub UncheckedTagBoxCarriesNoTags()
        For Each output In ConvertTagged(False)
            Assert.That(output.Value.Keys, Has.None.AnyOf("tag:title", "tag:artist", "tag:album"), output.Key)
        Next
    End Sub

    ''' <summary>
    ''' CD tracks with CDDB and the artist folder, artist, album and track-number name options land
    ''' at artist\album\"artist - album - N. title": artist and album from the disc's lookup (not the
    ''' track's own tags, which the second track has otherwise), each title by its track number.
    ''' </summary>
    <Test>
    Public Sub CDTracksAreNamedFromTheAlbumLookup()
        Dim program As New Program()
        For Each key As String In {"chkCDACDDB", "chkCDAArtistFolder", "chkCDAArtistFilename", "chkCDAAlbumFilename", "chkCDATrackNoFilename"}
            program.SetIni("CDA Settings", key, "True")
        Next
        Dim track1 As String = program.Audio("Track01.cda", 1, "title=First", "artist=The Band", "album=The Disc")
        Dim track2 As String = program.Audio("Track02.cda", 1, "title=Second", "artist=A Guest", "album=Another")
        program.Run("100," & program.List(track1, track2), Nothing, Path.GetDirectoryName(track1))
        Dim album As String = Path.Combine(program.Output, "The Band", "The Disc")
        Assert.That(Directory.GetFiles(album).Select(AddressOf Path.GetFileName),
                    [Is].EquivalentTo({"The Band - The Disc - 1. First.mp3", "The Band - The Disc - 2. Second.mp3"}))
        Assert.That(Program.Probe(Path.Combine(album, "The Band - The Disc - 1. First.mp3"))("codec_name"), [Is].EqualTo("mp3"))
    End Sub
End Class
