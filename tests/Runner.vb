''' <summary>
''' Runs the tests inside the program as it starts: the program's own application object starts
''' it, and once its main window is shown every test of JobTests runs, in order, on the window's
''' thread. Then the window closes, the program ends as it does for a user, and the last line
''' counts what passed and failed.
''' </summary>
Public Module Runner
    Private passed As Integer
    Private failed As Integer

    <STAThread()> _
    Public Sub Main()
        AddHandler Radioz.My.MyProject.Forms.MyMainForm.Shown, AddressOf RunTests
        Radioz.My.MyProject.Application.Run(New String() {})
        Console.WriteLine(passed & " passed, " & failed & " failed")
        Environment.Exit(If(failed = 0 AndAlso passed > 0, 0, 1))
    End Sub

    Private Sub RunTests(ByVal sender As Object, ByVal e As EventArgs)
        For Each test As MethodInfo In GetType(JobTests).GetMethods(BindingFlags.Public Or BindingFlags.Static)
            Try
                test.Invoke(Nothing, Nothing)
                passed += 1
                Console.WriteLine("PASS " & test.Name)
            Catch ex As TargetInvocationException
                failed += 1
                Console.WriteLine("FAIL " & test.Name & ": " & ex.InnerException.ToString())
            End Try
        Next
        CType(sender, Form).Close()
    End Sub
End Module
