Imports System.IO
Imports System.Runtime.Serialization.Json
Imports System.Text
Imports System.Xml.Linq
Imports NUnit.Framework

''' <summary>
''' ZaldaLor as the desktop starts it: a child process run from a fresh copy of the built program's
''' folder, with MONO_IOMAP=all, in a mount namespace of its own where the shared data folder the
''' program keeps its trial in is this test's folder (a new machine each test), and with this test's
''' home for the registry. Paths handed to the program are written with backslashes.
''' </summary>
Public Class Program
    Private Shared ReadOnly Repository As String = Path.GetFullPath(Path.Combine(TestContext.CurrentContext.TestDirectory, "..", "..", "..", "..", ".."))
    Public ReadOnly Folder, Bin, Machine, Home, Output As String

    Public Sub New()
        Folder = Path.Combine(Path.GetTempPath(), "zaldalor-" & Guid.NewGuid().ToString("N"))
        Bin = Path.Combine(Folder, "bin")
        Machine = Path.Combine(Folder, "machine")
        Home = Path.Combine(Folder, "home")
        Output = Path.Combine(Folder, "out")
        Directory.CreateDirectory(Bin)
        Directory.CreateDirectory(Machine)
        Directory.CreateDirectory(Home)
        For Each source As String In {Path.Combine(Repository, "ZaldaLor", "src", "bin", "Debug", "net48"), Path.Combine(Repository, "tests", "Driver", "bin", "Debug", "net48")}
            For Each file As String In Directory.GetFiles(source)
                IO.File.Copy(file, Path.Combine(Bin, Path.GetFileName(file)), True)
            Next
        Next
        SetIni("General", "txtDirectory", Win(Output))
    End Sub

    ''' <summary>The path as the program's users write it: backslashes, no drive.</summary>
    Public Shared Function Win(ByVal file As String) As String
        Return file.Replace("/", "\")
    End Function

    Public ReadOnly Property IniFile As String
        Get
            Return Path.Combine(Bin, "settings.ini")
        End Get
    End Property

    ''' <summary>The value of a key in the program's settings file, Nothing where there is none.</summary>
    Public Function Ini(ByVal section As String, ByVal key As String) As String
        Dim current As String = ""
        For Each line As String In IO.File.ReadAllLines(IniFile)
            If line.StartsWith("[") Then current = line.Trim("["c, "]"c)
            If current = section AndAlso line.StartsWith(key & "=") Then Return line.Substring(key.Length + 1)
        Next
        Return Nothing
    End Function

    ''' <summary>Changes a key the shipped settings file holds.</summary>
    Public Sub SetIni(ByVal section As String, ByVal key As String, ByVal value As String)
        Dim lines() As String = IO.File.ReadAllLines(IniFile)
        Dim current As String = ""
        For i As Integer = 0 To lines.Length - 1
            If lines(i).StartsWith("[") Then current = lines(i).Trim("["c, "]"c)
            If current = section AndAlso lines(i).StartsWith(key & "=") Then lines(i) = key & "=" & value
        Next
        IO.File.WriteAllLines(IniFile, lines)
    End Sub

    ''' <summary>A sound file of the given length made by ffmpeg, with the given tags.</summary>
    Public Function Audio(ByVal name As String, ByVal seconds As Double, ParamArray tags() As String) As String
        Dim file As String = Path.Combine(Folder, "in", name)
        Directory.CreateDirectory(Path.GetDirectoryName(file))
        Dim args As New StringBuilder("-v error -f lavfi -i sine=frequency=440:duration=" & seconds.ToString(Globalization.CultureInfo.InvariantCulture) & " -ac 2 -ar 44100")
        For Each tag As String In tags
            args.Append(" -metadata """ & tag & """")
        Next
        Tool("ffmpeg", args.ToString() & " -f " & If(name.EndsWith(".cda"), "flac", Path.GetExtension(name).Substring(1)) & " """ & file & """")
        Return file
    End Function

    ''' <summary>The list file the desktop hands over: UTF-16, one backslash path a line.</summary>
    Public Function List(ParamArray files() As String) As String
        Dim file As String = Path.Combine(Folder, "list.txt")
        IO.File.WriteAllLines(file, files.Select(AddressOf Win), Encoding.Unicode)
        Return Win(file)
    End Function

    ''' <summary>
    ''' Runs the program with the arguments, or the test driver with the script's steps, in the
    ''' folder given (else the program's), and returns what it wrote once it has ended by itself.
    ''' </summary>
    Public Function Run(ByVal arguments As String, Optional ByVal script() As String = Nothing, Optional ByVal workFolder As String = Nothing) As String
        Dim exe As String = Path.Combine(Bin, If(script Is Nothing, "ZaldaLor.exe", "ZaldaLor.TestDriver.exe"))
        Dim info As New ProcessStartInfo("unshare", "-m sh -c 'mkdir -p /usr/share/Zaldalor && mount --bind ""$0"" /usr/share/Zaldalor && cd ""$1"" && exec mono ""$2"" ${3:+""$3""}' " &
            """" & Machine & """ """ & If(workFolder, Bin) & """ """ & exe & """ """ & arguments & """")
        info.UseShellExecute = False
        info.RedirectStandardOutput = True
        info.RedirectStandardError = True
        info.EnvironmentVariables("MONO_IOMAP") = "all"
        info.EnvironmentVariables("HOME") = Home
        If script IsNot Nothing Then
            IO.File.WriteAllLines(Path.Combine(Folder, "script.txt"), script)
            info.EnvironmentVariables("ZALDALOR_SCRIPT") = Path.Combine(Folder, "script.txt")
        End If
        Using p As Process = Process.Start(info)
            Dim errors = p.StandardError.ReadToEndAsync()
            Dim text = p.StandardOutput.ReadToEndAsync()
            If Not p.WaitForExit(120000) Then
                p.Kill()
                Assert.Fail("the program did not end")
            End If
            Return text.Result & errors.Result
        End Using
    End Function

    ''' <summary>The value the test driver printed for the path.</summary>
    Public Shared Function Printed(ByVal text As String, ByVal path As String) As String
        For Each line As String In text.Split(ControlChars.Lf)
            If line.StartsWith(path & "=") Then Return line.Substring(path.Length + 1).TrimEnd(ControlChars.Cr)
        Next
        Assert.Fail("nothing printed for " & path & ": " & text)
        Return Nothing
    End Function

    ''' <summary>ffprobe's view of a sound file: the first stream's entries, then the format's, tags as tag:name.</summary>
    Public Shared Function Probe(ByVal file As String) As Dictionary(Of String, String)
        Dim json As String = Tool("ffprobe", "-v error -print_format json -show_format -show_streams """ & file & """")
        Dim root As XElement = XElement.Load(JsonReaderWriterFactory.CreateJsonReader(Encoding.UTF8.GetBytes(json), New Xml.XmlDictionaryReaderQuotas()))
        Dim entries As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
        For Each part As XElement In {root.Element("streams").Elements().First(), root.Element("format")}
            For Each entry As XElement In part.Elements()
                If entry.Name = "tags" Then
                    For Each tag As XElement In entry.Elements()
                        entries("tag:" & If(tag.Attribute("item"), CObj(tag.Name.LocalName)).ToString()) = tag.Value
                    Next
                ElseIf Not entries.ContainsKey(entry.Name.LocalName) Then
                    entries(entry.Name.LocalName) = entry.Value
                End If
            Next
        Next
        Return entries
    End Function

    Private Shared Function Tool(ByVal name As String, ByVal arguments As String) As String
        Dim info As New ProcessStartInfo(name, arguments) With {.UseShellExecute = False, .RedirectStandardOutput = True}
        Using p As Process = Process.Start(info)
            Dim text As String = p.StandardOutput.ReadToEnd()
            p.WaitForExit()
            Assert.That(p.ExitCode, [Is].EqualTo(0), name & " " & arguments)
            Return text
        End Using
    End Function
End Class
