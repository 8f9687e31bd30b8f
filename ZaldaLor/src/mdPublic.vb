''' <summary>
''' Shared across the program; strings start as Nothing and flags as False until set.
''' </summary>
Module mdPublic
    Public strWebsite As String
    Public strBuyURL As String
    Public strPath As String
    Public strVistaPath As String
    Public isTrialVersion As Boolean
    Public canShowBuy As Boolean
    Public isLastAudio As Boolean
    Public strFrmTrialFormLoad As Boolean
    Public IsFrmTrialisShow As Boolean

    ''' <summary>
    ''' The settings file beside the program: "[Section]" lines, then "key=value" lines.
    ''' </summary>
    Private Function IniFile() As String
        Return strPath & "\settings.ini"
    End Function

    ''' <summary>
    ''' Returns the value stored under the key in the section, or "null" when there is none.
    ''' </summary>
    Public Function LoadIni(ByVal strSection As String, ByVal strKey As String) As String
        Dim strCurrent As String = ""
        If Not System.IO.File.Exists(IniFile()) Then Return "null"
        For Each strLine As String In System.IO.File.ReadAllLines(IniFile())
            If strLine.StartsWith("[") Then
                strCurrent = strLine.Trim("["c, "]"c)
            ElseIf strCurrent = strSection AndAlso strLine.StartsWith(strKey & "=") Then
                Return strLine.Substring(Len(strKey) + 1)
            End If
        Next
        Return "null"
    End Function

    ''' <summary>
    ''' Stores the value under the key in the section, adding the section or the key where missing.
    ''' </summary>
    Public Sub SaveIni(ByVal strSection As String, ByVal strKey As String, ByVal strValue As String)
        Dim lines As New List(Of String)
        If System.IO.File.Exists(IniFile()) Then lines.AddRange(System.IO.File.ReadAllLines(IniFile()))
        Dim i As Integer = lines.IndexOf("[" & strSection & "]")
        If i < 0 Then
            lines.Add("[" & strSection & "]")
            i = lines.Count - 1
        End If
        i += 1
        Do While i < lines.Count AndAlso Not lines(i).StartsWith("[") AndAlso Not lines(i).StartsWith(strKey & "=")
            i += 1
        Loop
        If i < lines.Count AndAlso lines(i).StartsWith(strKey & "=") Then
            lines(i) = strKey & "=" & strValue
        Else
            lines.Insert(i, strKey & "=" & strValue)
        End If
        System.IO.File.WriteAllLines(IniFile(), lines)
    End Sub

    ''' <summary>
    ''' Waits the given number of seconds while the message loop keeps running.
    ''' </summary>
    Public Sub Delay(ByVal dblSeconds As Double)
        Dim dtEnd As DateTime = Now.AddSeconds(dblSeconds)
        Do While Now < dtEnd
            System.Windows.Forms.Application.DoEvents()
            System.Threading.Thread.Sleep(10)
        Loop
    End Sub
End Module
