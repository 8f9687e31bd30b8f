Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms

''' <summary>
''' Test driver: runs ZaldaLor in this process, from a copy of the program's folder, and plays the
''' script named by ZALDALOR_SCRIPT against its forms, one step a tick:
'''   click Form.Control          raises the control's Click (a button's PerformClick)
'''   set Form.Control.Prop=Value  sets a property (numbers and True/False converted)
'''   print Form.Control.Prop      writes "Form.Control.Prop=value" to standard output
'''   until Form.Control.Prop=Value  waits until the property has that value
'''   close Form                   closes the form
''' A form is found among the open forms by name, else as the program's default instance.
''' </summary>
Module Driver
    Private steps As New Queue(Of String)
    Private WithEvents ticker As New Timer With {.Interval = 100}

    Sub Main(ByVal args() As String)
        For Each line As String In File.ReadAllLines(Environment.GetEnvironmentVariable("ZALDALOR_SCRIPT"))
            If line.Trim() <> "" Then steps.Enqueue(line.Trim())
        Next
        ticker.Start()
        ZaldaLor.My.MyApplication.Main(args)
    End Sub

    Private Sub ticker_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles ticker.Tick
        If steps.Count = 0 Then Return
        ticker.Stop()
        Try
            If Run(steps.Peek()) Then steps.Dequeue()
        Catch ex As Exception
            Console.WriteLine("error in " & steps.Peek() & ": " & ex.ToString())
            steps.Dequeue()
        End Try
        Console.Out.Flush()
        ticker.Start()
    End Sub

    Private Function Run(ByVal stepText As String) As Boolean
        Dim verb As String = stepText.Split(" "c)(0)
        Dim target As String = stepText.Substring(verb.Length + 1)
        Select Case verb
            Case "click"
                Dim control As Object = Find(target)
                If TypeOf control Is Button Then
                    DirectCast(control, Button).PerformClick()
                Else
                    control.GetType().GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(control, New Object() {EventArgs.Empty})
                End If
            Case "close"
                DirectCast(Find(target), Form).Close()
            Case "set"
                Dim parts() As String = target.Split(New Char() {"="c}, 2)
                Dim owner As Object = Find(parts(0).Substring(0, parts(0).LastIndexOf("."c)))
                Dim prop As PropertyInfo = owner.GetType().GetProperty(parts(0).Substring(parts(0).LastIndexOf("."c) + 1))
                prop.SetValue(owner, Convert.ChangeType(parts(1), prop.PropertyType), Nothing)
            Case "print"
                Console.WriteLine(target & "=" & Convert.ToString(Find(target)))
            Case "until"
                Dim parts() As String = target.Split(New Char() {"="c}, 2)
                Return Convert.ToString(Find(parts(0))) = parts(1)
        End Select
        Return True
    End Function

    ''' <summary>Resolves "Form", "Form.Member" or "Form.Member.Member" to the object.</summary>
    Private Function Find(ByVal path As String) As Object
        Dim names() As String = path.Split("."c)
        Dim current As Object = Nothing
        For Each open As Form In Application.OpenForms
            If open.Name = names(0) Then current = open
        Next
        If current Is Nothing Then
            current = ZaldaLor.My.MyProject.Forms.GetType().GetProperty(names(0)).GetValue(ZaldaLor.My.MyProject.Forms, Nothing)
        End If
        For i As Integer = 1 To names.Length - 1
            Dim flags As BindingFlags = BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.IgnoreCase
            Dim member As MemberInfo = current.GetType().GetMember(names(i), flags).FirstOrDefault()
            If TypeOf member Is FieldInfo Then
                current = DirectCast(member, FieldInfo).GetValue(current)
            Else
                current = DirectCast(member, PropertyInfo).GetValue(current, Nothing)
            End If
        Next
        Return current
    End Function
End Module
