Imports NUnit.Framework

<TestFixture>
Public Class BuildTests
    <Test>
    Public Sub InteropLibrariesLoad()
        Assert.That(GetType(ACTIVESOUNDEDITORLib.enumErrorCodes).Assembly.GetName().Name, [Is].EqualTo("Interop.ACTIVESOUNDEDITORLib"))
        Assert.That(GetType(AMP3DJLib.enumErrorCodes).Assembly.GetName().Name, [Is].EqualTo("Interop.AMP3DJLib"))
    End Sub
End Class
