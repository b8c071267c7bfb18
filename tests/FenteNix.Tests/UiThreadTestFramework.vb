Imports System.Reflection
Imports System.Threading
Imports Xunit.Abstractions
Imports Xunit.Sdk

<Assembly: Xunit.TestFramework("FenteNix.Tests.UiThreadTestFramework", "FenteNix.Tests")>

''' <summary>
''' Runs every test on one thread with a Windows Forms message loop, as the program runs: the main
''' window, its timers and My.Forms' default forms belong to the thread that made them, and the
''' send workers report back to it through its synchronization context.
''' </summary>
Public Class UiThreadTestFramework
    Inherits XunitTestFramework

    Public Sub New(messageSink As IMessageSink)
        MyBase.New(messageSink)
    End Sub

    Protected Overrides Function CreateExecutor(assemblyName As AssemblyName) As ITestFrameworkExecutor
        Return New Executor(assemblyName, SourceInformationProvider, DiagnosticMessageSink)
    End Function

    Private Class Executor
        Inherits XunitTestFrameworkExecutor

        Public Sub New(assemblyName As AssemblyName, sourceInformationProvider As ISourceInformationProvider, diagnosticMessageSink As IMessageSink)
            MyBase.New(assemblyName, sourceInformationProvider, diagnosticMessageSink)
        End Sub

        Protected Overrides Sub RunTestCases(testCases As IEnumerable(Of IXunitTestCase), executionMessageSink As IMessageSink, executionOptions As ITestFrameworkExecutionOptions)
            Dim ui As New Thread(
                Sub()
                    SynchronizationContext.SetSynchronizationContext(New WindowsFormsSynchronizationContext())
                    Dim loopContext As New ApplicationContext()
                    Dim runner As New XunitTestAssemblyRunner(TestAssembly, testCases, DiagnosticMessageSink, executionMessageSink, executionOptions)
                    runner.RunAsync().ContinueWith(Sub(t)
                                                       runner.Dispose()
                                                       loopContext.ExitThread()
                                                   End Sub, TaskScheduler.FromCurrentSynchronizationContext())
                    Application.Run(loopContext)
                End Sub)
            ui.SetApartmentState(ApartmentState.STA)
            ui.IsBackground = True
            ui.Start()
        End Sub
    End Class
End Class
