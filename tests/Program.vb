''' <summary>
''' Runs the tests, then leaves with Environment.Exit: under Mono, a plain return from Main aborts
''' in the runtime's shutdown while the runner's threads are still waiting.
''' </summary>
Module Program
    Function Main(ByVal args As String()) As Integer
        Environment.Exit(Xunit.Runner.InProc.SystemConsole.ConsoleRunner.Run(args).GetAwaiter().GetResult())
        Return 0
    End Function
End Module
