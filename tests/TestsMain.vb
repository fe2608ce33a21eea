''' <summary>
''' Runs the tests as xunit's generated entry point does, but without the watchdog thread that
''' ConsoleRunner.Run starts once they end: when Mono exits while that thread starts, it aborts
''' the process (exit code 134) after the tests passed.
''' </summary>
Friend Class TestsMain

    Public Shared Function Main(ByVal args As String()) As Integer
        Using runner As New Xunit.Runner.InProc.SystemConsole.ConsoleRunner(args)
            Return runner.EntryPoint().GetAwaiter().GetResult()
        End Using
    End Function

End Class
