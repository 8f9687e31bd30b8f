Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms

''' <summary>
''' Test driver: runs ZaldaLor in this process, from a copy of the program's folder, and plays the
''' script named by ZALDALOR_SCRIPT against its forms, one step a tick:
'''   click Form.Control          raises the control's Click (a button's PerformClick)
'''   raise Form.Control.Event     raises the event through the control's On-method
'''   set Form.Control.Prop=Value  sets a property (numbers and True/False converted)
'''   print Form.Control.Prop      writes "Form.Control.Prop=value" to standard output; a list
'''                                prints its items joined by "|"
'''   until Form.Control.Prop=Value  waits until the property has that value
'''   close Form                   closes the form
'''   closedialog                  closes the newest open form that is not one of the program's
'''   acceptdialog                 presses that form's accept button (Enter)
''' A form is found among the open forms by name, else as the program's default instance.
''' </summary>
Module Driver
    Private steps As New List(Of String)
    Private WithEvents ticker As New Timer With {.Interval = 100}

    Sub Main(ByVal args() As String)
        For Each line As String In File.ReadAllLines(Environment.GetEnvironmentVariable("ZALDALOR_SCRIPT"))
            If line.Trim() <> "" Then steps.Add(line.Trim())
        Next
        ticker.Start()
        ZaldaLor.My.MyApplication.Main(args)
    End Sub

    ''' <summary>
    ''' A step is taken off the list and posted to the message loop, so that this tick ends first:
    ''' a step that opens a modal window leaves the next steps to the ticks that come meanwhile.
    ''' </summary>
    Private Sub ticker_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles ticker.Tick
        If steps.Count = 0 Then Return
        Dim stepText As String = steps(0)
        If stepText.StartsWith("until ") AndAlso Not Run(stepText) Then Return
        steps.RemoveAt(0)
        Threading.SynchronizationContext.Current.Post(Sub(state) RunLogged(stepText), Nothing)
    End Sub

    Private Sub RunLogged(ByVal stepText As String)
        Try
            Run(stepText)
        Catch ex As Exception
            Console.WriteLine("error in " & stepText & ": " & ex.ToString())
        End Try
        Console.Out.Flush()
    End Sub

    Private Function Run(ByVal stepText As String) As Boolean
        Dim verb As String = stepText.Split(" "c)(0)
        Dim target As String = Mid(stepText, verb.Length + 2)
        Select Case verb
            Case "click"
                Dim control As Object = Find(target)
                If TypeOf control Is Button Then
                    DirectCast(control, Button).PerformClick()
                Else
                    control.GetType().GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(control, New Object() {EventArgs.Empty})
                End If
            Case "raise"
                Dim owner As Object = Find(target.Substring(0, target.LastIndexOf("."c)))
                Dim handler As MethodInfo = owner.GetType().GetMethod("On" & target.Substring(target.LastIndexOf("."c) + 1), BindingFlags.Instance Or BindingFlags.NonPublic)
                handler.Invoke(owner, New Object() {EventArgs.Empty})
            Case "close"
                DirectCast(Find(target), Form).Close()
            Case "set"
                Dim parts() As String = target.Split(New Char() {"="c}, 2)
                Dim owner As Object = Find(parts(0).Substring(0, parts(0).LastIndexOf("."c)))
                Dim prop As PropertyInfo = owner.GetType().GetProperty(parts(0).Substring(parts(0).LastIndexOf("."c) + 1))
                prop.SetValue(owner, Convert.ChangeType(parts(1), prop.PropertyType), Nothing)
            Case "print"
                Console.WriteLine(target & "=" & Show(Find(target)))
            Case "until"
                Dim parts() As String = target.Split(New Char() {"="c}, 2)
                Return Show(Find(parts(0))) = parts(1)
            Case "closedialog", "acceptdialog"
                For i As Integer = Application.OpenForms.Count - 1 To 0 Step -1
                    If Application.OpenForms(i).GetType().Assembly IsNot GetType(ZaldaLor.frmMain).Assembly Then
                        If verb = "closedialog" Then
                            Application.OpenForms(i).Close()
                        Else
                            Application.OpenForms(i).AcceptButton.PerformClick()
                        End If
                        Exit For
                    End If
                Next
        End Select
        Return True
    End Function

    Private Function Show(ByVal value As Object) As String
        If TypeOf value Is IEnumerable AndAlso Not TypeOf value Is String Then
            Return String.Join("|", DirectCast(value, IEnumerable).Cast(Of Object)().Select(Function(item) Convert.ToString(item)))
        End If
        Return Convert.ToString(value)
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
