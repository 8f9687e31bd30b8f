Imports NUnit.Framework

<TestFixture>
Public Class StartTests
    ''' <summary>Started bare, the program shows its settings window on the General panel.</summary>
    <Test>
    Public Sub BareStartShowsTheSettingsWindow()
        Dim program As New Program()
        ' The empty argument string is the bare start, and the prints come first so they capture
        ' the window as it first appears. The script then closes frmMain and clicks cmdLater on
        ' frmBuyNow, in that order, to end the run.
        Dim text As String = program.Run("", {"print frmMain.Visible", "print frmMain.pGeneral.Visible", "print frmMain.pMP3.Visible", "print frmMain.lblCmdID.Text",
                                               "close frmMain", "click frmBuyNow.cmdLater"})
        Assert.That(Program.Printed(text, "frmMain.Visible"), [Is].EqualTo("True"))
        Assert.That(Program.Printed(text, "frmMain.pGeneral.Visible"), [Is].EqualTo("True"))
        ' Only the General panel shows; the MP3 panel stays hidden.
        Assert.That(Program.Printed(text, "frmMain.pMP3.Visible"), [Is].EqualTo("False"))
        ' With no conversion ID passed, the label reads "none".
        Assert.That(Program.Printed(text, "frmMain.lblCmdID.Text"), [Is].EqualTo("none"))
    End Sub
End Class
