Imports NUnit.Framework.Api
Imports NUnit.Framework.Interfaces
Imports NUnit.Framework.Internal

''' <summary>Runs the tests in this assembly on the main (STA) thread, prints each failure and a closing count.</summary>
Public Module Program

    ''' <summary>
    ''' STA together with RunOnMainThread keeps the tests on this one thread, which Windows Forms
    ''' needs for its forms and dialogs.
    ''' </summary>
    <STAThread()>
    Public Function Main(ByVal args() As String) As Integer
        Dim runner As New NUnitTestAssemblyRunner(New DefaultTestAssemblyBuilder())
        Dim settings As New Dictionary(Of String, Object) From {{NUnit.FrameworkPackageSettings.RunOnMainThread, True}}
        runner.Load(GetType(Program).Assembly, settings)
        Dim filter As ITestFilter = TestFilter.Empty
        If args.Length > 0 Then
            ' A regular expression on the tests' full names, such as "ReceiveTests".
            filter = TestFilter.FromXml("<filter><test re='1'>" & Security.SecurityElement.Escape(args(0)) & "</test></filter>")
        End If
        Dim result As ITestResult = runner.Run(TestListener.NULL, filter)
        Report(result)
        Console.WriteLine()
        Console.WriteLine(result.PassCount & " passed, " & result.FailCount & " failed")
        ' Exit code 0 needs no failure and at least one pass, so a filter that matches no test
        ' also returns 1.
        Return If(result.FailCount = 0 AndAlso result.PassCount > 0, 0, 1)
    End Function

    ''' <summary>
    ''' Walks the result tree recursively and prints only the leaves, one line per test case: its
    ''' status in capitals, such as PASSED, then its full name; a failure adds its message and stack
    ''' trace.
    ''' </summary>
    Private Sub Report(ByVal result As ITestResult)
        If result.HasChildren Then
            For Each child As ITestResult In result.Children
                Report(child)
            Next
        Else
            Console.WriteLine(result.ResultState.Status.ToString().ToUpper() & "  " & result.Test.FullName)
            If result.ResultState.Status = TestStatus.Failed Then
                Console.WriteLine("    " & result.Message)
                Console.WriteLine(result.StackTrace)
            End If
        End If
    End Sub

End Module
