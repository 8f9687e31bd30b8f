Imports System.IO
Imports NUnit.Framework

''' <summary>
''' The overwrite prompt: with chkOverwrite set, a target already in the output folder makes
''' ConvertToAudio show frmOverwrite and wait for its answer. Each test converts to MP3 over old
''' targets (a few bytes of text, so "left alone" and "converted over" are plain to tell) and ends
''' only if every wait in ConvertToAudio ends.
''' </summary>
<TestFixture>
Public Class OverwriteTests
    Private Const Old As String = "old target"

    ''' <summary>A program set to ask before overwriting, with an old file in place of each named target.</summary>
    Private Shared Function WithTargets(ByVal ParamArray names() As String) As Program
        Dim program As New Program()
        program.SetIni("General", "chkOverwrite", "True")
        Directory.CreateDirectory(program.Output)
        For Each name As String In names
            File.WriteAllText(Path.Combine(program.Output, name), Old)
        Next
        Return program
    End Function

    ''' <summary>Converts the sources (one-second WAVs of these names) to MP3, answering the prompt with the steps.</summary>
    Private Shared Function Convert(ByVal program As Program, ByVal sources() As String, ByVal ParamArray steps() As String) As String
        Return program.Run("100," & program.List(sources.Select(Function(name) program.Audio(name, 1)).ToArray()), steps)
    End Function

    Private Shared Function IsOld(ByVal program As Program, ByVal name As String) As Boolean
        Return File.ReadAllText(Path.Combine(program.Output, name)) = Old
    End Function

    Private Shared Function IsMP3(ByVal program As Program, ByVal name As String) As Boolean
        Return File.Exists(Path.Combine(program.Output, name)) AndAlso Program.Probe(Path.Combine(program.Output, name))("codec_name") = "mp3"
    End Function

    ''' <summary>Yes converts over the existing target, after showing which file it is.</summary>
    <Test>
    Public Sub YesConvertsOverTheTarget()
        Dim program As Program = WithTargets("a.mp3")
        Dim text As String = Convert(program, {"a.wav"}, "until frmOverwrite.Visible=True", "print frmOverwrite.lblMsg.Text", "click frmOverwrite.cmdYes")
        StringAssert.Contains(Program.Win(Path.Combine(program.Output, "a.mp3")), Program.Printed(text, "frmOverwrite.lblMsg.Text"))
        Assert.That(IsMP3(program, "a.mp3"), [Is].True)
    End Sub

    ''' <summary>Yes All converts this target and every later one without asking again.</summary>
    <Test>
    Public Sub YesAllConvertsTheRestWithoutAsking()
        Dim program As Program = WithTargets("a.mp3", "b.mp3")
        Convert(program, {"a.wav", "b.wav"}, "until frmOverwrite.Visible=True", "click frmOverwrite.cmdYesAll")
        Assert.That(IsMP3(program, "a.mp3"), [Is].True)
        Assert.That(IsMP3(program, "b.mp3"), [Is].True)
    End Sub

    ''' <summary>Skip leaves this target and goes on with the other files.</summary>
    <Test>
    Public Sub SkipLeavesTheTargetAndConvertsTheOthers()
        Dim program As Program = WithTargets("a.mp3")
        Convert(program, {"a.wav", "b.wav"}, "until frmOverwrite.Visible=True", "click frmOverwrite.cmdSkip")
        Assert.That(IsOld(program, "a.mp3"), [Is].True)
        Assert.That(IsMP3(program, "b.mp3"), [Is].True)
    End Sub

    ''' <summary>Skip All leaves every existing target without asking again, and converts the files that have none.</summary>
    <Test>
    Public Sub SkipAllLeavesEveryExistingTarget()
        Dim program As Program = WithTargets("a.mp3", "b.mp3")
        Convert(program, {"a.wav", "b.wav", "c.wav"}, "until frmOverwrite.Visible=True", "click frmOverwrite.cmdSkipAll")
        Assert.That(IsOld(program, "a.mp3"), [Is].True)
        Assert.That(IsOld(program, "b.mp3"), [Is].True)
        Assert.That(IsMP3(program, "c.mp3"), [Is].True)
    End Sub

    ''' <summary>Save As converts to the name chosen in the dialog (filtered by the format) and leaves the target.</summary>
    <Test>
    Public Sub SaveAsConvertsToTheChosenName()
        Dim program As Program = WithTargets("a.mp3")
        Dim chosen As String = Program.Win(Path.Combine(program.Output, "chosen.mp3"))
        Dim text As String = Convert(program, {"a.wav"}, "until frmOverwrite.Visible=True", "set frmOverwrite.CommonDialog.FileName=" & chosen,
                                     "click frmOverwrite.cmdSaveAs", "print frmOverwrite.CommonDialog.Filter", "acceptdialog")
        Assert.That(Program.Printed(text, "frmOverwrite.CommonDialog.Filter"), [Is].EqualTo("MP3 Files (*.mp3)|*.mp3"))
        Assert.That(IsOld(program, "a.mp3"), [Is].True)
        Assert.That(IsMP3(program, "chosen.mp3"), [Is].True)
    End Sub

    ''' <summary>Save As cancelled keeps the prompt open; Skip then leaves the target.</summary>
    <Test>
    Public Sub CancelledSaveAsKeepsThePrompt()
        Dim program As Program = WithTargets("a.mp3")
        Convert(program, {"a.wav"}, "until frmOverwrite.Visible=True", "click frmOverwrite.cmdSaveAs", "closedialog", "click frmOverwrite.cmdSkip")
        Assert.That(IsOld(program, "a.mp3"), [Is].True)
    End Sub

    ''' <summary>The "don't ask again" box answers Yes All and saves the overwrite prompt as off.</summary>
    <Test>
    Public Sub DontAskAnswersYesAllAndSavesTheSetting()
        Dim program As Program = WithTargets("a.mp3", "b.mp3")
        Convert(program, {"a.wav", "b.wav"}, "until frmOverwrite.Visible=True", "set frmOverwrite.chkOverwrite.Checked=True")
        Assert.That(IsMP3(program, "a.mp3"), [Is].True)
        Assert.That(IsMP3(program, "b.mp3"), [Is].True)
        Assert.That(program.Ini("General", "chkOverwrite"), [Is].EqualTo("False"))
    End Sub
End Class
