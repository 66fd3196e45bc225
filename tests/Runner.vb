Imports System.Reflection

''' <summary>
''' Runs every public Sub whose name starts with "Test" in this assembly, each from a clean database
''' and fresh forms, and ends with the line "N passed, N failed".
''' </summary>
Module Runner
    <STAThread()>
    Function Main(ByVal args As String()) As Integer
        AddHandler Application.ThreadException, Sub(s, e) Ui.Failure = e.Exception
        Dim passed As Integer = 0, failed As Integer = 0
        Dim tests = (From t In GetType(Runner).Assembly.GetTypes() From m In t.GetMethods(BindingFlags.Public Or BindingFlags.Static)
                     Where m.Name.StartsWith("Test") AndAlso (args.Length = 0 OrElse m.Name.Contains(args(0)))
                     Order By m.Name.StartsWith("TestZ"), t.Name, m.Name Select m).ToList()
        For Each m In tests
            Try
                Ui.Reset()
                m.Invoke(Nothing, Nothing)
                Ui.Pump(50)
                If Ui.Failure IsNot Nothing Then Throw Ui.Failure
                passed += 1
                Console.WriteLine("PASS " & m.DeclaringType.Name & "." & m.Name)
            Catch ex As Exception
                failed += 1
                Dim inner As Exception = If(TypeOf ex Is TargetInvocationException, ex.InnerException, ex)
                Console.WriteLine("FAIL " & m.DeclaringType.Name & "." & m.Name & ": " & inner.ToString())
            End Try
        Next
        Console.WriteLine(passed & " passed, " & failed & " failed")
        Return If(failed = 0, 0, 1)
    End Function
End Module
