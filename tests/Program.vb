''' <summary>
''' Runs the public Subs of each test module in the order they are written, prints each
''' failure and ends with the count; exits 1 on any failure.
''' </summary>
Module Program
    <STAThread>
    Function Main() As Integer
        Dim Passed, Failed As Integer
        For Each Group As Type In {GetType(MenuTests), GetType(SuperLabelTests)}
            For Each Test As MethodInfo In Group.GetMethods(BindingFlags.Public Or BindingFlags.Static Or BindingFlags.DeclaredOnly)
                Try
                    Test.Invoke(Nothing, Nothing)
                    Passed += 1
                Catch ex As TargetInvocationException
                    Failed += 1
                    Console.WriteLine("FAIL " & Group.Name & "." & Test.Name & ": " & ex.InnerException.Message)
                End Try
            Next
        Next
        Console.WriteLine(Passed & " passed, " & Failed & " failed")
        Return If(Failed = 0, 0, 1)
    End Function

    Sub Check(ByVal Condition As Boolean, ByVal What As String)
        If Not Condition Then Throw New Exception(What)
    End Sub
End Module
