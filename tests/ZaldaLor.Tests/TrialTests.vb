Imports System.IO
Imports NUnit.Framework

''' <summary>
''' The trial: each conversion checks the licence stand-in, which counts the free conversions
''' left down in its file in program.Machine. The tests only lower that count.
''' </summary>
<TestFixture>
Public Class TrialTests
    ''' <summary>A program whose machine has the given number of free conversions left.</summary>
    Private Shared Function WithUsesLeft(ByVal left As Integer) As Program
        Dim program As New Program()
        File.WriteAllText(Path.Combine(program.Machine, "uses.dat"), left.ToString())
        Return program
    End Function

    Private Shared Function UsesLeft(ByVal program As Program) As String
        Return File.ReadAllText(Path.Combine(program.Machine, "uses.dat")).Trim()
    End Function

    ''' <summary>On a new machine a conversion uses one of the nine free ones, and the progress title counts it among the nine left.</summary>
    <Test>
    Public Sub ProgressTitleShowsTheFreeConversionsLeft()
        Dim program As New Program()
        Dim text As String = program.Run("100," & program.List(program.Audio("a.wav", 2)), {"until frmProgress.Visible=True", "print frmProgress.Text"})
        Assert.That(Program.Printed(text, "frmProgress.Text"), [Is].EqualTo("Progress - 9 free conversions left"))
        Assert.That(UsesLeft(program), [Is].EqualTo("8"))
    End Sub

    ''' <summary>The ninth, last free conversion shows frmTrial "one"; closing it lets the conversion go on.</summary>
    <Test>
    Public Sub LastFreeConversionShowsTrialAndConverts()
        Dim program As Program = WithUsesLeft(1)
        Dim text As String = program.Run("100," & program.List(program.Audio("a.wav", 1)),
                                         {"until frmTrial.Visible=True", "print frmTrial.strTrial", "print frmTrial.lblMsg.Text", "close frmTrial"})
        Assert.That(Program.Printed(text, "frmTrial.strTrial"), [Is].EqualTo("one"))
        StringAssert.Contains("last free conversion", Program.Printed(text, "frmTrial.lblMsg.Text"))
        Assert.That(File.Exists(Path.Combine(program.Output, "a.mp3")), [Is].True)
        Assert.That(UsesLeft(program), [Is].EqualTo("0"))
    End Sub

    ''' <summary>A tenth conversion shows frmTrial "zero"; closing it ends the program without converting.</summary>
    <Test>
    Public Sub NoFreeConversionShowsTrialAndEnds()
        Dim program As Program = WithUsesLeft(0)
        Dim text As String = program.Run("100," & program.List(program.Audio("a.wav", 1)),
                                         {"until frmTrial.Visible=True", "print frmTrial.strTrial", "print frmTrial.lblMsg.Text", "close frmTrial"})
        Assert.That(Program.Printed(text, "frmTrial.strTrial"), [Is].EqualTo("zero"))
        StringAssert.Contains("no free conversions left", Program.Printed(text, "frmTrial.lblMsg.Text"))
        Assert.That(File.Exists(Path.Combine(program.Output, "a.mp3")), [Is].False)
        Assert.That(UsesLeft(program), [Is].EqualTo("0"))
    End Sub
End Class
