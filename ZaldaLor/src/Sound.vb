Imports System.Runtime.InteropServices

''' <summary>
''' Flags combine with Or, e.g. SND_FILENAME Or SND_ASYNC gives &amp;H20001, playing a file without
''' blocking.
''' </summary>
Public Class Sound
    'Play the sound synchronously
    Public Const SND_SYNC As Integer = &H0
    'Play the sound asynchronously
    Public Const SND_ASYNC As Integer = &H1
    'The Name parameter points to a sound in memory
    Public Const SND_MEMORY As Integer = &H4
    'Do not play the default sound
    Public Const SND_NODEFAULT As Integer = &H2
    'The Name parameter is actually an alias created from the registry
    Public Const SND_ALIAS As Integer = &H10000
    'The Name parameter is a file name
    Public Const SND_FILENAME As Integer = &H20000
    'The Name parameter is an executable resource
    Public Const SND_RESOURCE As Integer = &H40004

    
    Declare Auto Function PlaySound Lib "winmm.dll" (ByVal name As String, ByVal hmod As Integer, ByVal flags As Integer) As Integer

    ''' <summary>
    ''' Overload for SND_MEMORY, where the byte array holds the whole sound instead of a name.
    ''' </summary>
    Declare Auto Function PlaySound Lib "winmm.dll" (ByVal name() As Byte, ByVal hmod As Integer, ByVal flags As Integer) As Integer
    
End Class
