' Runs every test of the Tests module in name order and ends with the line 'N passed, N failed'.
' With a name's beginning as argument, runs only those tests. With the argument "quitter", shows FM26 and presses Quitter (the J15 test runs it as a child).
Module Program
    <STAThread()>
    Function Main(ByVal args As String()) As Integer
        If args.Length > 0 AndAlso args(0) = "quitter" Then
            Dim menu As New BurChange.FM26
            menu.Show()
            Attendre()
            Console.WriteLine(menu.Controls.Find("Label3", True)(0).Text)
            Cliquer(menu, "Button9")
            Return 3
        End If
        Dim passed, failed As Integer
        For Each test In GetType(Tests).GetMethods().Where(Function(m) m.Name.StartsWith(If(args.Length > 0, args(0), "J"))).OrderBy(Function(m) m.Name)
            Try
                Vider()
                test.Invoke(Nothing, Nothing)
                passed += 1
                Console.WriteLine("ok   " & test.Name)
            Catch ex As Reflection.TargetInvocationException
                failed += 1
                Console.WriteLine("FAIL " & test.Name & ": " & ex.InnerException.ToString())
            End Try
            For Each f In Application.OpenForms.Cast(Of Form).ToList()
                f.Close()
            Next
        Next
        Console.WriteLine(passed & " passed, " & failed & " failed")
        Return If(failed = 0, 0, 1)
    End Function
End Module
