Imports System.Reflection

''' <summary>
''' Runs every Public Sub of the *Tests modules on this one UI thread, each on a fresh yotei.mdb,
''' and ends with the line "N passed, N failed".
''' </summary>
Module Program

    <STAThread>
    Function Main(ByVal args As String()) As Integer
        Dim passed, failed As Integer
        Dim tests = From t In GetType(Program).Assembly.GetTypes()
                    Where t.Name.EndsWith("Tests")
                    From m In t.GetMethods(BindingFlags.Public Or BindingFlags.Static Or BindingFlags.DeclaredOnly)
                    Where m.ReturnType Is GetType(Void) AndAlso m.GetParameters().Length = 0
                    Where args.Length = 0 OrElse args.Contains(m.Name)
                    Select m
        For Each test As MethodInfo In tests
            Try
                Window.FreshDatabase()
                test.Invoke(Nothing, Nothing)
                passed += 1
                Console.WriteLine("ok     " & test.DeclaringType.Name & "." & test.Name)
            Catch ex As TargetInvocationException
                failed += 1
                Console.WriteLine("FAILED " & test.DeclaringType.Name & "." & test.Name & ": " & ex.InnerException.ToString())
            Finally
                Window.CloseAll()
            End Try
        Next
        Console.WriteLine(passed & " passed, " & failed & " failed")
        Return If(failed = 0 AndAlso passed > 0, 0, 1)
    End Function

End Module
