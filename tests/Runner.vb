' Runs xunit's console runner in this process, so that the tests are the entry assembly: the
' program's version check then reads a plain version number as Application.ProductVersion, as it
' does in the program, and not the runner's. While the tests run, a control touched from a thread
' other than its own throws, as under the debugger; not after them, when the windows' tray icons
' are finalized on another thread.
Module Runner
    Function Main(ByVal args As String()) As Integer
        Control.CheckForIllegalCrossThreadCalls = True
        Dim exitCode As Integer = Reflection.Assembly.LoadFrom(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "xunit.console.exe")).EntryPoint.Invoke(Nothing, New Object() {args})
        Control.CheckForIllegalCrossThreadCalls = False
        Return exitCode
    End Function
End Module
