Imports System.IO
Imports System.Xml.Linq
Imports NUnit.Framework

''' <summary>
''' Drives ZaldaLor's settings window through the test driver and checks what it shows and saves.
''' Each test builds a Program, which gives it a fresh copy of the build and its own machine folder,
''' and turns its checks into one script of set, click, raise and print steps. It runs that script
''' once and reads back the "path=value" lines the driver printed. Settings appends the steps that
''' close frmMain and answer Later, so the process ends by itself, and Driven fails the run on any
''' "error in " text. A property printed several times comes back in script order, so the script's
''' order and the expected arrays must match step for step.
''' </summary>
<TestFixture>
Public Class SettingsTests
    ''' <summary>Every value the driver printed for the path, in the order printed.</summary>
    Private Shared Function PrintedAll(ByVal text As String, ByVal path As String) As List(Of String)
        ' Unlike Program.Printed, this keeps every match and not just the first, because one
        ' script prints the same property after each change; an empty list means the path was
        ' never printed, and the equality or index check that follows fails on it.
        Dim values As New List(Of String)
        For Each line As String In text.Split(ControlChars.Lf)
            ' The prefix includes "=", so a path that begins a longer path does not pick up the
            ' longer one's lines; splitting on Lf and trimming Cr accepts either line ending.
            If line.StartsWith(path & "=") Then values.Add(line.Substring(path.Length + 1).TrimEnd(ControlChars.Cr))
        Next
        Return values
    End Function

    ''' <summary>A bitrate list as the driver prints it.</summary>
    Private Shared Function kbps(ByVal ParamArray rates() As Integer) As String
        ' kbps(80, 64) gives "80 kbps|64 kbps", the form the tests expect a list's items to be
        ' printed in, joined with "|".
        Return String.Join("|", rates.Select(Function(r) r & " kbps"))
    End Function

    ''' <summary>Runs the script on the settings window of a bare start, then closes it and answers Later.</summary>
    Private Shared Function Settings(ByVal program As Program, ByVal ParamArray steps() As String) As String
        ' The two closing steps are what let the process exit: the tests expect frmBuyNow after
        ' frmMain closes, and Later dismisses it. Without them Run waits out its 120-second limit
        ' and fails.
        Return Driven(program, steps.Concat({"close frmMain", "click frmBuyNow.cmdLater"}).ToArray())
    End Function

    ''' <summary>Runs the script on a bare start; no step may have thrown.</summary>
    Private Shared Function Driven(ByVal program As Program, ByVal steps() As String) As String
        ' Empty arguments mean a bare start with no files to convert; the steps go to the test
        ' driver through the script file Run writes.
        Dim text As String = program.Run("", steps)
        ' A step that threw shows up as "error in " in the output, so it fails the test even when
        ' the later prints still match.
        Assert.That(text, Does.Not.Contain("error in "))
        Return text
    End Function

    ''' <summary>Each of the nine buttons shows its own panel and hides the other eight.</summary>
    <Test>
    Public Sub EachButtonShowsItsPanelAlone()
        ' buttons and panels are paired by index (button i shows panel i), so the two arrays must
        ' keep the same order.
        Dim buttons() As String = {"cmdGeneral", "cmdCDRipping", "cmdMP3", "cmdM4A", "cmdAAC", "cmdWMA", "cmdOGG", "cmdWAV", "cmdFLAC"}
        Dim panels() As String = {"pGeneral", "pCDA", "pMP3", "pM4A", "pAAC", "pWMA", "pOGG", "pWAV", "pFLAC"}
        Dim script As New List(Of String)
        ' FLAC first, so that General's button is seen to bring General back.
        Dim order() As Integer = {8, 0, 1, 2, 3, 4, 5, 6, 7}
        ' Each click is followed by all nine Visible prints, so each panel ends up with nine
        ' printed values, one per click, in click order.
        For Each i As Integer In order
            script.Add("click frmMain." & buttons(i))
            script.AddRange(panels.Select(Function(p) "print frmMain." & p & ".Visible"))
        Next
        Dim text As String = Settings(New Program(), script.ToArray())
        For p As Integer = 0 To panels.Length - 1
            ' The lambda below captures panel, a copy made inside the loop, rather than the loop
            ' variable p itself.
            Dim panel As Integer = p
            ' For panel p the expected list is "True" only at the clicks where the clicked index
            ' equals p; for pFLAC (index 8) that is True then eight False, since FLAC is clicked
            ' first.
            Assert.That(PrintedAll(text, "frmMain." & panels(p) & ".Visible"), [Is].EqualTo(order.Select(Function(b) If(b = panel, "True", "False")).ToList()), panels(p) & " after each of " & String.Join(",", order.Select(Function(b) buttons(b))))
        Next
    End Sub

    ''' <summary>
    ''' The MP3, M4A, AAC and OGG bitrate lists follow the sample rate and channels, entry for entry
    ''' as the SaveAs* tables in frmProgress map each index to kbps, and select the top rate (MP3 VBR:
    ''' the widest range).
    ''' </summary>
    <Test>
    Public Sub BitrateListsMatchTheEncoderTablesForEachRateAndChannels()
        ' Each list is printed right after its rate and channels are set, so it reflects that
        ' combination. cboMP3CBR.Items is printed twice, once per MP3 combination, so it is read
        ' by position with PrintedAll.
        Dim text As String = Settings(New Program(),
            "set frmMain.cboMP3SampleRate.SelectedIndex=4", "set frmMain.cboMP3Channels.SelectedIndex=0",
            "print frmMain.cboMP3CBR.Items", "print frmMain.cboMP3VBRMin.Items", "print frmMain.cboMP3CBR.SelectedIndex",
            "print frmMain.cboMP3VBRMin.SelectedIndex", "print frmMain.cboMP3VBRMax.SelectedIndex",
            "set frmMain.cboMP3SampleRate.SelectedIndex=8", "set frmMain.cboMP3Channels.SelectedIndex=1",
            "print frmMain.cboMP3CBR.Items", "print frmMain.cboMP3VBRMax.Items",
            "set frmMain.cboM4ASampleRate.SelectedIndex=1", "set frmMain.cboM4AChannels.SelectedIndex=1", "print frmMain.cboM4ABitrate.Items",
            "set frmMain.cboM4AChannels.SelectedIndex=0", "set frmMain.cboM4ASampleRate.SelectedIndex=5", "print frmMain.cboM4ABitrate.Items",
            "set frmMain.cboAACSampleRate.SelectedIndex=0", "set frmMain.cboAACChannels.SelectedIndex=1", "print frmMain.cboAACBitrate.Items",
            "set frmMain.cboAACSampleRate.SelectedIndex=3", "print frmMain.cboAACBitrate.Items", "print frmMain.cboAACBitrate.SelectedIndex",
            "set frmMain.cboOGGSampleRate.SelectedIndex=3", "set frmMain.cboOGGChannels.SelectedIndex=0", "print frmMain.cboOGGBitrate.Items",
            "set frmMain.cboOGGSampleRate.SelectedIndex=8", "print frmMain.cboOGGBitrate.Items")
        ' SaveAsMP3, 22,050 Hz mono: CBR and VBR lists alike.
        Assert.That(PrintedAll(text, "frmMain.cboMP3CBR.Items")(0), [Is].EqualTo(kbps(80, 64, 56, 48, 40, 32)))
        ' VBRMin's items are printed only once, so Printed's first match is enough here.
        Assert.That(Program.Printed(text, "frmMain.cboMP3VBRMin.Items"), [Is].EqualTo(kbps(80, 64, 56, 48, 40, 32)))
        ' With six entries at 22,050 Hz mono, CBR selects index 0 (80 kbps), VBR minimum selects
        ' the last index 5 (32 kbps) and VBR maximum selects 0 (80 kbps).
        Assert.That(Program.Printed(text, "frmMain.cboMP3CBR.SelectedIndex"), [Is].EqualTo("0"))
        Assert.That(Program.Printed(text, "frmMain.cboMP3VBRMin.SelectedIndex"), [Is].EqualTo("5"))
        Assert.That(Program.Printed(text, "frmMain.cboMP3VBRMax.SelectedIndex"), [Is].EqualTo("0"))
        ' SaveAsMP3, 8,000 Hz stereo: the VBR tables have no 40 kbps.
        Assert.That(PrintedAll(text, "frmMain.cboMP3CBR.Items")(1), [Is].EqualTo(kbps(160, 128, 112, 96, 80, 64, 56, 48, 40, 32, 24, 16)))
        ' This is the second MP3 combination: CBR has twelve entries and VBR eleven, the same list
        ' without 40.
        Assert.That(Program.Printed(text, "frmMain.cboMP3VBRMax.Items"), [Is].EqualTo(kbps(160, 128, 112, 96, 80, 64, 56, 48, 32, 24, 16)))
        ' SaveAsM4A, 44,100 Hz stereo and 16,000 Hz mono.
        Assert.That(PrintedAll(text, "frmMain.cboM4ABitrate.Items")(0), [Is].EqualTo(kbps(320, 256, 224, 192, 160, 128, 112, 96)))
        ' The second M4A print follows the switch to mono and sample rate index 5.
        Assert.That(PrintedAll(text, "frmMain.cboM4ABitrate.Items")(1), [Is].EqualTo(kbps(96, 80, 64, 48, 32, 16, 8)))
        ' SaveAsAAC, 48,000 Hz and 24,000 Hz stereo.
        Assert.That(PrintedAll(text, "frmMain.cboAACBitrate.Items")(0), [Is].EqualTo(kbps(320, 256, 224, 192, 160, 128, 112, 96)))
        ' The second AAC print follows rate index 3 with stereo still selected from the first
        ' step.
        Assert.That(PrintedAll(text, "frmMain.cboAACBitrate.Items")(1), [Is].EqualTo(kbps(256, 224, 192, 160, 128, 96, 64, 32, 16)))
        ' Printed once, after the second rate change: index 0 is that list's top rate, 256 kbps.
        Assert.That(Program.Printed(text, "frmMain.cboAACBitrate.SelectedIndex"), [Is].EqualTo("0"))
        ' SaveAsOGG, 24,000 Hz and 8,000 Hz mono.
        Assert.That(PrintedAll(text, "frmMain.cboOGGBitrate.Items")(0), [Is].EqualTo(kbps(80, 56, 48, 40)))
        ' The OGG 8,000 Hz list has only two entries, so index 0 is 16 kbps.
        Assert.That(PrintedAll(text, "frmMain.cboOGGBitrate.Items")(1), [Is].EqualTo(kbps(16, 8)))
    End Sub

    ''' <summary>
    ''' The WAV codec sets its sample-rate list, enables or fixes channels and sample size, and the
    ''' bitrate shown follows codec, rate, size and channels (rate x bits x channels).
    ''' </summary>
    <Test>
    Public Sub WavCodecSetsRatesChannelsSizeAndBitrate()
        ' These six prints are added after each of the three codec changes (4, 5 and 0), so each
        ' of these properties is printed three times, in that codec order.
        Dim state() As String = {"print frmMain.cboWAVSampleRate.Items", "print frmMain.cboWAVSampleRate.SelectedItem", "print frmMain.cboWAVChannels.Enabled",
                                 "print frmMain.cboWAVChannels.SelectedIndex", "print frmMain.cboWAVSampleSize.Enabled", "print frmMain.cboWAVBitrate.SelectedItem"}
        ' cboWAVBitrate.SelectedItem is printed seven times: in each of the three state groups,
        ' plus once after each of the four extra rate, channel or size changes, matching the seven
        ' values expected at the end.
        Dim script As New List(Of String)
        script.Add("set frmMain.cboWAVCodec.SelectedIndex=4")
        script.AddRange(state)
        ' With codec 4, index 3 of the four-rate compressed list is 8,000 Hz, which gives the
        ' second expected bitrate, 13 kbps.
        script.Add("set frmMain.cboWAVSampleRate.SelectedIndex=3")
        script.Add("print frmMain.cboWAVBitrate.SelectedItem")
        script.Add("set frmMain.cboWAVCodec.SelectedIndex=5")
        script.AddRange(state)
        script.Add("set frmMain.cboWAVSampleRate.SelectedIndex=2")
        script.Add("set frmMain.cboWAVChannels.SelectedIndex=0")
        script.Add("print frmMain.cboWAVBitrate.SelectedItem")
        script.Add("set frmMain.cboWAVCodec.SelectedIndex=1")
        script.Add("set frmMain.cboWAVSampleRate.SelectedIndex=1")
        script.Add("print frmMain.cboWAVBitrate.SelectedItem")
        ' Codec 0 is PCM; its first state group prints 1411 kbps, which is 44,100 × 16 × 2 =
        ' 1,411,200 bits per second.
        script.Add("set frmMain.cboWAVCodec.SelectedIndex=0")
        script.AddRange(state)
        script.Add("set frmMain.cboWAVSampleRate.SelectedIndex=4")
        script.Add("set frmMain.cboWAVChannels.SelectedIndex=0")
        script.Add("set frmMain.cboWAVSampleSize.SelectedIndex=2")
        ' Rate index 4 of the PCM list is 22,050 Hz, with mono and size index 2 (24-bit): 22,050 ×
        ' 24 × 1 = 529,200 bits per second, shown as 529 kbps.
        script.Add("print frmMain.cboWAVBitrate.SelectedItem")
        Dim text As String = Settings(New Program(), script.ToArray())
        Dim compressed As String = "44,100 Hz|22,050 Hz|11,025 Hz|8,000 Hz"
        Dim pcm As String = "48,000 Hz|44,100 Hz|32,000 Hz|24,000 Hz|22,050 Hz|16,000 Hz|12,000 Hz|11,025 Hz|8,000 Hz"
        ' The three entries come from codecs 4, 5 and 0: the two compressed codecs list four rates
        ' and PCM lists nine.
        Assert.That(PrintedAll(text, "frmMain.cboWAVSampleRate.Items"), [Is].EqualTo({compressed, compressed, pcm}))
        ' Each codec change reselects 44,100 Hz, even after a different rate was chosen under the
        ' previous codec.
        Assert.That(PrintedAll(text, "frmMain.cboWAVSampleRate.SelectedItem"), [Is].EqualTo({"44,100 Hz", "44,100 Hz", "44,100 Hz"}))
        ' GSM is mono only; sample size is PCM's alone.
        Assert.That(PrintedAll(text, "frmMain.cboWAVChannels.Enabled"), [Is].EqualTo({"False", "True", "True"}))
        ' Channel index 0 is the mono that GSM forces; the other two codecs come back to index 1.
        Assert.That(PrintedAll(text, "frmMain.cboWAVChannels.SelectedIndex"), [Is].EqualTo({"0", "1", "1"}))
        Assert.That(PrintedAll(text, "frmMain.cboWAVSampleSize.Enabled"), [Is].EqualTo({"False", "False", "True"}))
        ' GSM 44,100 and 8,000 Hz; Microsoft ADPCM 44,100 stereo and 11,025 mono; A-law 22,050 stereo;
        ' PCM 44,100 16-bit stereo and 22,050 24-bit mono.
        Assert.That(PrintedAll(text, "frmMain.cboWAVBitrate.SelectedItem"), [Is].EqualTo({"71 kbps", "13 kbps", "352 kbps", "44 kbps", "352 kbps", "1411 kbps", "529 kbps"}))
    End Sub

    ''' <summary>
    ''' The MP3 CBR/VBR and the OGG, AAC and M4A bitrate/quality radio buttons enable their own
    ''' controls and disable the others; the VBR minimum stays strictly below the maximum, else
    ''' both reset to the widest range.
    ''' </summary>
    <Test>
    Public Sub ModeSwitchesAndTheVbrRange()
        ' These five Enabled prints run twice, first in VBR mode and then in CBR mode, so each
        ' list has two entries.
        Dim mp3() As String = {"print frmMain.cboMP3CBR.Enabled", "print frmMain.cboMP3VBRMin.Enabled", "print frmMain.cboMP3VBRMax.Enabled", "print frmMain.cboMP3VBRQuality.Enabled", "print frmMain.lblMP3VBRMin.Enabled"}
        Dim script As New List(Of String)
        ' VBR is checked first, so the first value of each VBR control is "True" and CBR's is
        ' "False".
        script.Add("set frmMain.rbMP3VBR.Checked=True")
        script.AddRange(mp3)
        ' 44,100 Hz stereo: eight entries, loaded as minimum 5 (128 kbps) and maximum 0.
        script.AddRange({"set frmMain.cboMP3VBRMax.SelectedIndex=2", "print frmMain.cboMP3VBRMin.SelectedIndex", "print frmMain.cboMP3VBRMax.SelectedIndex",
                         "set frmMain.cboMP3VBRMin.SelectedIndex=1", "print frmMain.cboMP3VBRMin.SelectedIndex", "print frmMain.cboMP3VBRMax.SelectedIndex",
                         "set frmMain.cboMP3VBRMin.SelectedIndex=3", "set frmMain.cboMP3VBRMax.SelectedIndex=3", "print frmMain.cboMP3VBRMin.SelectedIndex", "print frmMain.cboMP3VBRMax.SelectedIndex"})
        ' Switching back to CBR after the VBR range steps gives the second value of each Enabled
        ' list.
        script.Add("set frmMain.rbMP3CBR.Checked=True")
        script.AddRange(mp3)
        For Each format As String In {"OGG", "AAC", "M4A"}
            Dim list As String = "cbo" & format & "Bitrate"
            ' Bitrate, Quality, then Bitrate again: this shows the list coming back on after
            ' Quality, and gives each list and slider three prints.
            For Each mode As String In {"Bitrate", "Quality", "Bitrate"}
                script.AddRange({"set frmMain.rb" & format & mode & ".Checked=True", "print frmMain." & list & ".Enabled", "print frmMain.tb" & format & "Quality.Enabled"})
            Next
        Next
        Dim text As String = Settings(New Program(), script.ToArray())
        ' CBR's list is off under VBR and on under CBR, the reverse of the four VBR controls
        ' checked next.
        Assert.That(PrintedAll(text, "frmMain.cboMP3CBR.Enabled"), [Is].EqualTo({"False", "True"}))
        For Each vbr As String In {"cboMP3VBRMin", "cboMP3VBRMax", "cboMP3VBRQuality", "lblMP3VBRMin"}
            Assert.That(PrintedAll(text, "frmMain." & vbr & ".Enabled"), [Is].EqualTo({"True", "False"}), vbr)
        Next
        ' 5 over 2 stands; 1 under 2 resets to 7 and 0; 3 equal to 3 resets again.
        Assert.That(PrintedAll(text, "frmMain.cboMP3VBRMin.SelectedIndex"), [Is].EqualTo({"5", "7", "7"}))
        ' Indexes run from the top rate at 0 downward, so "minimum below maximum" means the
        ' minimum's index is greater than the maximum's; on a reset the minimum goes to 7, the
        ' last of the eight entries.
        Assert.That(PrintedAll(text, "frmMain.cboMP3VBRMax.SelectedIndex"), [Is].EqualTo({"2", "0", "0"}))
        For Each format As String In {"OGG", "AAC", "M4A"}
            ' Both radio buttons of a format are expected to switch the list and the slider in
            ' opposite directions.
            Assert.That(PrintedAll(text, "frmMain.cbo" & format & "Bitrate.Enabled"), [Is].EqualTo({"True", "False", "True"}), format & " bitrate list")
            Assert.That(PrintedAll(text, "frmMain.tb" & format & "Quality.Enabled"), [Is].EqualTo({"False", "True", "False"}), format & " quality slider")
        Next
    End Sub

    ''' <summary>
    ''' CDDB enables the four naming options; the trim sliders keep begin below end and show their
    ''' value with %; the overwrite box sets frmMain.isOverwrite.
    ''' </summary>
    <Test>
    Public Sub CddbTrimAndOverwriteRules()
        Dim naming() As String = {"chkCDAArtistFolder", "chkCDAArtistFilename", "chkCDAAlbumFilename", "chkCDATrackNoFilename"}
        Dim script As New List(Of String)
        ' CDDB is unchecked before it is checked, so each naming option prints "False" then
        ' "True".
        script.Add("set frmMain.chkCDACDDB.Checked=False")
        script.AddRange(naming.Select(Function(c) "print frmMain." & c & ".Enabled"))
        script.Add("set frmMain.chkCDACDDB.Checked=True")
        script.AddRange(naming.Select(Function(c) "print frmMain." & c & ".Enabled"))
        ' Each move prints both sliders and both labels, so each of those four properties gets
        ' five values, one per move.
        For Each move As String In {"EdCutEnd.Value=40", "EdCutBegin.Value=25", "EdCutBegin.Value=40", "EdCutBegin.Value=30", "EdCutEnd.Value=30"}
            ' The slider's name is the text before the first dot, so "EdCutBegin.Value=40" raises
            ' EdCutBegin.Scroll.
            Dim slider As String = move.Substring(0, move.IndexOf("."c))
            ' Scroll is raised explicitly after Value is set, so the begin/end rule and the %
            ' labels are checked as they run on a scroll.
            script.AddRange({"set frmMain." & move, "raise frmMain." & slider & ".Scroll",
                             "print frmMain.EdCutBegin.Value", "print frmMain.lblBegin.Text", "print frmMain.EdCutEnd.Value", "print frmMain.lblEnd.Text"})
        Next
        ' isOverwrite is a member of frmMain, not a control, and is printed after each state of
        ' the box.
        script.AddRange({"set frmMain.chkOverwrite.Checked=False", "print frmMain.isOverwrite", "set frmMain.chkOverwrite.Checked=True", "print frmMain.isOverwrite"})
        Dim text As String = Settings(New Program(), script.ToArray())
        For Each c As String In naming
            Assert.That(PrintedAll(text, "frmMain." & c & ".Enabled"), [Is].EqualTo({"False", "True"}), c)
        Next
        ' End to 40; begin to 25; begin onto the end snaps to 0; begin 30; end onto begin snaps to 100.
        Assert.That(PrintedAll(text, "frmMain.EdCutBegin.Value"), [Is].EqualTo({"0", "25", "0", "30", "30"}))
        ' The labels are expected to follow the snapped value, not the value that was set; 40% for
        ' begin is never shown.
        Assert.That(PrintedAll(text, "frmMain.lblBegin.Text"), [Is].EqualTo({"0%", "25%", "0%", "30%", "30%"}))
        Assert.That(PrintedAll(text, "frmMain.EdCutEnd.Value"), [Is].EqualTo({"40", "40", "40", "40", "100"}))
        Assert.That(PrintedAll(text, "frmMain.lblEnd.Text"), [Is].EqualTo({"40%", "40%", "40%", "40%", "100%"}))
        Assert.That(PrintedAll(text, "frmMain.isOverwrite"), [Is].EqualTo({"False", "True"}))
    End Sub

    ''' <summary>
    ''' OK writes every setting to settings.ini and closes (in trial frmBuyNow shows); the next
    ''' start shows them all again.
    ''' </summary>
    <Test>
    Public Sub OkSavesEverySettingAndTheNextStartShowsThem()
        ' One Program is used for both runs, so the second start reads the settings.ini that OK
        ' wrote in the first.
        Dim program As New Program()
        ' The folder is written with backslashes, as the program's users type it; the same text is
        ' expected back in the file and on screen.
        Dim folder As String = Program.Win(Path.Combine(program.Folder, "chosen"))
        Dim changes() As String = {
            "set frmMain.txtDirectory.Text=" & folder, "set frmMain.chkOverwrite.Checked=False", "set frmMain.chkSound.Checked=True",
            "set frmMain.chkDelete.Checked=True", "set frmMain.chkOpenFolder.Checked=True", "set frmMain.EdCutBegin.Value=10", "set frmMain.EdCutEnd.Value=90",
            "set frmMain.lstWMA.SelectedIndex=3", "set frmMain.lstFLAC.SelectedIndex=7",
            "set frmMain.cboWAVCodec.SelectedIndex=5", "set frmMain.cboWAVSampleRate.SelectedIndex=2", "set frmMain.cboWAVChannels.SelectedIndex=0",
            "set frmMain.cboAACSampleRate.SelectedIndex=3", "set frmMain.cboAACChannels.SelectedIndex=0", "set frmMain.cboAACBitrate.SelectedIndex=2",
            "set frmMain.tbAACQuality.Value=300", "set frmMain.rbAACQuality.Checked=True",
            "set frmMain.cboM4ASampleRate.SelectedIndex=5", "set frmMain.cboM4ABitrate.SelectedIndex=1", "set frmMain.tbM4AQuality.Value=200",
            "set frmMain.chkM4ATag.Checked=False", "set frmMain.rbM4AQuality.Checked=True",
            "set frmMain.cboOGGSampleRate.SelectedIndex=2", "set frmMain.cboOGGChannels.SelectedIndex=0", "set frmMain.cboOGGBitrate.SelectedIndex=3",
            "set frmMain.tbOGGQuality.Value=8", "set frmMain.chkOGGTag.Checked=False", "set frmMain.rbOGGBitrate.Checked=True",
            "set frmMain.cboMP3SampleRate.SelectedIndex=4", "set frmMain.cboMP3Channels.SelectedIndex=0", "set frmMain.cboMP3CBR.SelectedIndex=2",
            "set frmMain.cboMP3VBRMax.SelectedIndex=1", "set frmMain.cboMP3VBRMin.SelectedIndex=4", "set frmMain.cboMP3VBRQuality.SelectedIndex=6",
            "set frmMain.chkMP3Tag.Checked=False", "set frmMain.rbMP3VBR.Checked=True",
            "set frmMain.cboRippingMethod.SelectedIndex=2", "set frmMain.chkCDAArtistFolder.Checked=False", "set frmMain.chkCDATrackNoFilename.Checked=False",
            "set frmMain.chkCDACDDB.Checked=False",
            "click frmMain.cmdOK", "print frmBuyNow.Visible", "click frmBuyNow.cmdLater"}
        ' The first field of every line (keys, section headers and blank lines alike) is taken
        ' before the run, so the later comparison also catches reordered, added or dropped lines.
        Dim shipped() As String = File.ReadAllLines(program.IniFile).Select(Function(line) line.Split("="c)(0)).ToArray()
        Dim text As String = Driven(program, changes)
        ' frmBuyNow appears right after OK, before Later closes it.
        Assert.That(Program.Printed(text, "frmBuyNow.Visible"), [Is].EqualTo("True"))
        ' The shipped file already held every key that OK writes.
        Assert.That(File.ReadAllLines(program.IniFile).Select(Function(line) line.Split("="c)(0)), [Is].EqualTo(shipped))

        ' Indexes are saved as numbers and check boxes and radio buttons as True or False. Keys
        ' the script did not set, such as cboWAVSampleSize, cboWAVBitrate and cboM4AChannels, hold
        ' whatever the window showed when OK was clicked.
        Dim saved As New Dictionary(Of String, String) From {
            {"General/txtDirectory", folder}, {"General/chkOverwrite", "False"}, {"General/chkSound", "True"}, {"General/chkDelete", "True"},
            {"General/chkOpenFolder", "True"}, {"General/EdCutBegin", "10"}, {"General/EdCutEnd", "90"},
            {"WMA Settings/lstWMA", "3"}, {"FLAC Settings/lstFLAC", "7"},
            {"WAV Settings/cboWAVCodec", "5"}, {"WAV Settings/cboWAVSampleRate", "2"}, {"WAV Settings/cboWAVSampleSize", "1"},
            {"WAV Settings/cboWAVChannels", "0"}, {"WAV Settings/cboWAVBitrate", "27"},
            {"AAC Settings/cboAACSampleRate", "3"}, {"AAC Settings/cboAACChannels", "0"}, {"AAC Settings/cboAACBitrate", "2"},
            {"AAC Settings/tbAACQuality", "300"}, {"AAC Settings/rbAACBitrate", "False"}, {"AAC Settings/rbAACQuality", "True"},
            {"M4A Settings/cboM4ASampleRate", "5"}, {"M4A Settings/cboM4AChannels", "1"}, {"M4A Settings/cboM4ABitrate", "1"},
            {"M4A Settings/tbM4AQuality", "200"}, {"M4A Settings/chkM4ATag", "False"}, {"M4A Settings/rbM4ABitrate", "False"}, {"M4A Settings/rbM4AQuality", "True"},
            {"OGG Settings/cboOGGSampleRate", "2"}, {"OGG Settings/cboOGGChannels", "0"}, {"OGG Settings/cboOGGBitrate", "3"},
            {"OGG Settings/tbOGGQuality", "8"}, {"OGG Settings/chkOGGTag", "False"}, {"OGG Settings/rbOGGBitrate", "True"}, {"OGG Settings/rbOGGQuality", "False"},
            {"MP3 Settings/cboMP3SampleRate", "4"}, {"MP3 Settings/cboMP3Channels", "0"}, {"MP3 Settings/cboMP3CBR", "2"},
            {"MP3 Settings/cboMP3VBRMin", "4"}, {"MP3 Settings/cboMP3VBRMax", "1"}, {"MP3 Settings/cboMP3VBRQuality", "6"},
            {"MP3 Settings/rbMP3CBR", "False"}, {"MP3 Settings/rbMP3VBR", "True"}, {"MP3 Settings/chkMP3Tag", "False"},
            {"CDA Settings/cboRippingMethod", "2"}, {"CDA Settings/chkCDAArtistFolder", "False"}, {"CDA Settings/chkCDAArtistFilename", "True"},
            {"CDA Settings/chkCDAAlbumFilename", "True"}, {"CDA Settings/chkCDATrackNoFilename", "False"}, {"CDA Settings/chkCDACDDB", "False"}}
        For Each entry In saved
            Dim parts() As String = entry.Key.Split("/"c)
            ' Ini returns the first matching key inside the named section, so a key name used in
            ' two sections is checked against its own section.
            Assert.That(program.Ini(parts(0), parts(1)), [Is].EqualTo(entry.Value), entry.Key)
        Next

        ' Combo boxes are compared by their shown text. cboMP3CBR index 2 in the 22,050 Hz mono
        ' list (80, 64, 56, ...) shows 56 kbps, VBR maximum 1 shows 64 and minimum 4 shows 40.
        ' WAV's 44 kbps is the Microsoft ADPCM 11,025 Hz mono value from the codec test.
        Dim shown As New Dictionary(Of String, String) From {
            {"txtDirectory.Text", folder}, {"chkOverwrite.Checked", "False"}, {"isOverwrite", "False"}, {"chkSound.Checked", "True"},
            {"chkDelete.Checked", "True"}, {"chkOpenFolder.Checked", "True"}, {"EdCutBegin.Value", "10"}, {"lblBegin.Text", "10%"},
            {"EdCutEnd.Value", "90"}, {"lblEnd.Text", "90%"}, {"lstWMA.SelectedIndex", "3"}, {"lstFLAC.SelectedIndex", "7"},
            {"cboWAVCodec.SelectedItem", "Microsoft ADPCM"}, {"cboWAVSampleRate.SelectedItem", "11,025 Hz"}, {"cboWAVChannels.SelectedItem", "Mono"},
            {"cboWAVBitrate.SelectedItem", "44 kbps"},
            {"cboAACSampleRate.SelectedItem", "24,000 Hz"}, {"cboAACChannels.SelectedItem", "Mono"}, {"cboAACBitrate.SelectedItem", "96 kbps"},
            {"tbAACQuality.Value", "300"}, {"rbAACQuality.Checked", "True"}, {"rbAACBitrate.Checked", "False"}, {"cboAACBitrate.Enabled", "False"}, {"tbAACQuality.Enabled", "True"},
            {"cboM4ASampleRate.SelectedItem", "16,000 Hz"}, {"cboM4ABitrate.SelectedItem", "160 kbps"}, {"tbM4AQuality.Value", "200"},
            {"chkM4ATag.Checked", "False"}, {"rbM4AQuality.Checked", "True"}, {"cboM4ABitrate.Enabled", "False"},
            {"cboOGGSampleRate.SelectedItem", "32,000 Hz"}, {"cboOGGChannels.SelectedItem", "Mono"}, {"cboOGGBitrate.SelectedItem", "64 kbps"},
            {"tbOGGQuality.Value", "8"}, {"chkOGGTag.Checked", "False"}, {"rbOGGBitrate.Checked", "True"}, {"cboOGGBitrate.Enabled", "True"}, {"tbOGGQuality.Enabled", "False"},
            {"cboMP3SampleRate.SelectedItem", "22,050 Hz"}, {"cboMP3Channels.SelectedItem", "Mono"}, {"cboMP3CBR.SelectedItem", "56 kbps"},
            {"cboMP3VBRMin.SelectedItem", "40 kbps"}, {"cboMP3VBRMax.SelectedItem", "64 kbps"}, {"cboMP3VBRQuality.SelectedIndex", "6"},
            {"chkMP3Tag.Checked", "False"}, {"rbMP3VBR.Checked", "True"}, {"cboMP3CBR.Enabled", "False"}, {"cboMP3VBRMin.Enabled", "True"},
            {"cboRippingMethod.SelectedIndex", "2"}, {"chkCDAArtistFolder.Checked", "False"}, {"chkCDATrackNoFilename.Checked", "False"},
            {"chkCDAAlbumFilename.Checked", "True"}, {"chkCDACDDB.Checked", "False"}, {"chkCDAArtistFilename.Enabled", "False"}}
        ' Settings closes the window and answers Later again, so the second run also ends; each
        ' key is printed once, so Printed is enough.
        text = Settings(program, shown.Keys.Select(Function(k) "print frmMain." & k).ToArray())
        For Each entry In shown
            Assert.That(Program.Printed(text, "frmMain." & entry.Key), [Is].EqualTo(entry.Value), entry.Key)
        Next
    End Sub

    ''' <summary>Cancel closes the window (in trial frmBuyNow shows) and leaves settings.ini as it was.</summary>
    <Test>
    Public Sub CancelClosesWithoutSaving()
        Dim program As New Program()
        ' The file is compared byte for byte, so any change to content, order, line endings or
        ' encoding would fail the test.
        Dim before() As Byte = File.ReadAllBytes(program.IniFile)
        ' The changes touch a check box, a slider and a combo box before Cancel, so the test
        ' covers more than one kind of control.
        Dim text As String = Driven(program, {"set frmMain.chkSound.Checked=True", "set frmMain.EdCutBegin.Value=20", "set frmMain.cboMP3SampleRate.SelectedIndex=0",
                                              "click frmMain.cmdCancel", "print frmBuyNow.Visible", "click frmBuyNow.cmdLater"})
        Assert.That(Program.Printed(text, "frmBuyNow.Visible"), [Is].EqualTo("True"))
        Assert.That(File.ReadAllBytes(program.IniFile), [Is].EqualTo(before))
    End Sub

    ''' <summary>
    ''' With no output folder in settings.ini LoadIni's "null" gives the default built from
    ''' the program's path; Browse, cancelled, gives C:\Converted Audio; About shows frmAbout.
    ''' </summary>
    <Test>
    Public Sub DefaultFolderBrowseAndAbout()
        Dim program As New Program()
        ' Only the line starting "txtDirectory=" is dropped, whatever its section; the section
        ' header and the other keys stay.
        File.WriteAllLines(program.IniFile, File.ReadAllLines(program.IniFile).Where(Function(line) Not line.StartsWith("txtDirectory=")))
        ' closedialog answers the folder dialog Browse opened; the following print shows what
        ' Browse put in the box.
        Dim text As String = Settings(program, "print frmMain.txtDirectory.Text", "click frmMain.cmdBrowse", "closedialog", "print frmMain.txtDirectory.Text",
                                      "click frmMain.cmdAbout", "print frmAbout.Visible", "close frmAbout", "print frmMain.Visible")
        Dim folders As List(Of String) = PrintedAll(text, "frmMain.txtDirectory.Text")
        ' The first three characters of Bin sit where a drive root such as "C:\" would be; with
        ' Bin under /tmp the expected text is "/tmConverted Audio".
        Assert.That(folders(0), [Is].EqualTo(program.Bin.Substring(0, 3) & "Converted Audio"))
        Assert.That(folders(1), [Is].EqualTo("C:\Converted Audio"))
        Assert.That(Program.Printed(text, "frmAbout.Visible"), [Is].EqualTo("True"))
        ' frmMain is still visible after frmAbout closes, so About does not end the settings
        ' window.
        Assert.That(Program.Printed(text, "frmMain.Visible"), [Is].EqualTo("True"))
    End Sub

    ''' <summary>Each start records the right-click entries (Permission, Command, Images) in the registry.</summary>
    <Test>
    Public Sub StartRecordsTheRightClickEntries()
        Dim program As New Program()
        ' No steps are given: the start alone, followed by the closing steps, must write the
        ' entries.
        Settings(program)
        ' This reads the values.xml that Mono keeps under HOME for each CurrentUser key, with the
        ' section folders in lower case. It maps each value's name attribute to its text.
        Dim values = Function(section As String) XElement.Load(Path.Combine(program.Home, ".mono", "registry", "CurrentUser", "software", "zaldalor", section, "values.xml")).
            Elements("value").ToDictionary(Function(v) v.Attribute("name").Value, Function(v) v.Value)
        Dim permission = values("permission")
        Assert.That(permission("Folders"), [Is].EqualTo("yes"))
        ' Only the start and end of the extension list are checked, so entries in the middle can
        ' change without failing.
        Assert.That(permission("Files"), Does.StartWith("0:.mp3:.mp2:.wav:").And.EndWith(":.gsm:.vox:"))
        ' The command is Bin joined to the exe with "/", the path as the program sees it under
        ' Mono.
        Assert.That(values("command")("VBCommand"), [Is].EqualTo(program.Bin & "/ZaldaLor.exe"))
        Dim images = values("images")
        ' Eleven entries means Option0Bitmap through Option10Bitmap; the first and tenth use
        ' conversion.bmp and the last uses settings.bmp.
        Assert.That(images.Count, [Is].EqualTo(11))
        Assert.That(images("Option0Bitmap"), [Is].EqualTo(program.Bin & "/img/conversion.bmp"))
        Assert.That(images("Option9Bitmap"), [Is].EqualTo(program.Bin & "/img/conversion.bmp"))
        Assert.That(images("Option10Bitmap"), [Is].EqualTo(program.Bin & "/img/settings.bmp"))
    End Sub
End Class
