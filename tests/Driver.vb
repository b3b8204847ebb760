Imports System.Reflection
Imports System.Threading

''' <summary>
''' Runs the program in this process as its Main does, so that the program sees this process's
''' command line as its own, and carries out the commands read from standard input on the window's
''' thread, answering each with one line:
'''   get PATH          the value (an image as the colour of its first pixel)
'''   set PATH TEXT     sets a property from text
'''   do PATH [X Y]     calls a method, handing it EventArgs, or MouseEventArgs of the left button at X Y
''' PATH names members from the window down, a number standing for an item of a list.
''' </summary>
Module Driver

    Const Any As BindingFlags = BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.Static Or BindingFlags.FlattenHierarchy

    Private window As Form

    <STAThread()>
    Sub Main()
        ' As under a debugger, a control touched off its window's thread throws.
        Control.CheckForIllegalCrossThreadCalls = True
        ' The window takes commands once its message loop first goes idle, after it has loaded.
        AddHandler Application.Idle, Sub() If window Is Nothing Then window = Application.OpenForms(0)
        Dim commands As New Thread(AddressOf Serve) With {.IsBackground = True}
        commands.Start()
        BBLite.Form1.Main()
    End Sub

    Sub Serve()
        Do
            Dim line As String = Console.ReadLine()
            If line Is Nothing Then Return
            Do While window Is Nothing
                Thread.Sleep(50)
            Loop
            Try
                Console.WriteLine(window.Invoke(New Func(Of String)(Function() Run(line))))
            Catch ex As Exception
                Console.WriteLine("error: " & ex.GetBaseException().Message.Replace(vbLf, " "))
            End Try
        Loop
    End Sub

    Function Run(ByVal line As String) As String
        Dim words() As String = line.Split(New Char() {" "c}, 3)
        Dim names() As String = words(1).Split("."c)
        Dim owner As Object = window
        For i As Integer = 0 To names.Length - 2
            owner = Member(owner, names(i))
        Next
        Dim name As String = names(names.Length - 1)
        Select Case words(0)
            Case "get"
                Dim value As Object = Member(owner, name)
                If TypeOf value Is Bitmap Then Return ColorTranslator.ToHtml(CType(value, Bitmap).GetPixel(0, 0))
                Return If(value Is Nothing, "Nothing", value.ToString())
            Case "set"
                Dim p As PropertyInfo = owner.GetType().GetProperty(name, Any)
                p.SetValue(owner, Convert.ChangeType(words(2), p.PropertyType))
            Case "do"
                Dim method As MethodInfo = owner.GetType().GetMethod(name, Any)
                Dim args() As Object = {}
                If method.GetParameters().Length = 1 And words.Length > 2 Then
                    Dim xy() As String = words(2).Split(" "c)
                    args = {New MouseEventArgs(MouseButtons.Left, 1, CInt(xy(0)), CInt(xy(1)), 0)}
                ElseIf method.GetParameters().Length = 1 Then
                    args = {EventArgs.Empty}
                End If
                method.Invoke(owner, args)
        End Select
        Return "ok"
    End Function

    Function Member(ByVal owner As Object, ByVal name As String) As Object
        If IsNumeric(name) Then Return CType(owner, IList)(CInt(name))
        Dim p As PropertyInfo = owner.GetType().GetProperty(name, Any)
        If p IsNot Nothing Then Return p.GetValue(owner)
        Return owner.GetType().GetField(name, Any).GetValue(owner)
    End Function

End Module
