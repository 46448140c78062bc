Imports System.IO
Imports System.Reflection
Imports System.Text
Imports System.Threading

' Runs the program's windows on a UI thread of their own, as the program does, and lets the tests
' drive them from the test thread.
Public NotInheritable Class Ui
    Private Shared invoker As Control

    Shared Sub New()
        Console.SetOut(New Tee(Console.Out))
        Dim made As Control = Nothing
        Dim ready As New ManualResetEvent(False)
        Dim thread As New Thread(Sub()
                                     made = New Control()
                                     Dim handle As IntPtr = made.Handle
                                     ready.Set()
                                     Application.Run()
                                 End Sub)
        thread.SetApartmentState(ApartmentState.STA)
        thread.IsBackground = True
        thread.Start()
        ready.WaitOne()
        invoker = made
    End Sub

    Public Shared Function Run(Of T)(ByVal work As Func(Of T)) As T
        Return CType(invoker.Invoke(work), T)
    End Function

    Public Shared Sub Run(ByVal work As Action)
        invoker.Invoke(work)
    End Sub

    ' For what opens a modal message box: it doesn't wait.
    Public Shared Sub Post(ByVal work As Action)
        invoker.BeginInvoke(work)
    End Sub

    ' What is written to standard output (the browser stand-in writes its pages there). Kept
    ' apart from Ui, whose type initializer waits for the UI thread, which may write too.
    Public Shared ReadOnly Property Output() As StringBuilder
        Get
            Return Tee.Written
        End Get
    End Property

    Private Class Tee
        Inherits TextWriter
        Public Shared ReadOnly Written As New StringBuilder()
        Private ReadOnly original As TextWriter

        Public Sub New(ByVal original As TextWriter)
            Me.original = original
        End Sub

        Public Overrides ReadOnly Property Encoding() As Encoding
            Get
                Return original.Encoding
            End Get
        End Property

        Public Overrides Sub Write(ByVal value As Char)
            SyncLock Written
                Written.Append(value)
            End SyncLock
            original.Write(value)
        End Sub
    End Class
End Class

' Each test gets a working folder of its own with amaban.ini, and the shop stand-in's data file.
Public MustInherit Class ProgramTest
    Implements IDisposable

    Protected ReadOnly Dir As String = Path.Combine(Path.GetTempPath(), "amaban-test-" & Guid.NewGuid().ToString("N"))
    Protected Shared ReadOnly DataFile As String = Environment.GetEnvironmentVariable("AMABAN_STUB_DATA")
    Private ReadOnly outputStart As Integer

    Protected Sub New()
        Directory.CreateDirectory(Dir)
        Environment.CurrentDirectory = Dir
        WriteData()
        SyncLock Ui.Output
            outputStart = Ui.Output.Length
        End SyncLock
    End Sub

    ' The shop: signed in, 1-Click on, password "password", and these items (ASIN stock title).
    Protected Sub WriteData(ByVal ParamArray items As String())
        WriteData("yes", "on", "amaban@1.0.0", items)
    End Sub

    Protected Sub WriteData(ByVal signedIn As String, ByVal oneClick As String, ByVal version As String, ByVal items As String())
        Dim lines As New List(Of String) From {"password=password", "signedin=" & signedIn, "oneclick=" & oneClick, "version=" & version}
        lines.AddRange(items.Select(Function(i) "item=" & i))
        File.WriteAllLines(DataFile, lines)
    End Sub

    Protected Function StockOf(ByVal asin As String) As Integer
        Return File.ReadAllLines(DataFile).First(Function(l) l.StartsWith("item=" & asin)).Split(" "c)(1)
    End Function

    ' amaban.ini with these items (ASIN and order count) and these other lines.
    Protected Sub WriteIni(ByVal items As String(,), ByVal ParamArray other As String())
        Dim ini As New StringBuilder("[Item]" & vbLf & "ItemNum=" & items.GetLength(0) & vbLf)
        For i As Integer = 0 To items.GetLength(0) - 1
            ini.Append("ASIN" & (i + 1) & "=" & items(i, 0) & vbLf & "Order" & (i + 1) & "=" & items(i, 1) & vbLf)
        Next
        For Each line As String In other
            ini.Append(line & vbLf)
        Next
        File.WriteAllText(Path.Combine(Dir, "amaban.ini"), ini.ToString())
    End Sub

    ' The main window as the program opens it.
    Protected Function Start() As Form1
        Return Ui.Run(Function()
                          Dim form As New Form1()
                          form.Show()
                          Return form
                      End Function)
    End Function

    Protected Shared Function Log(ByVal form As Form1) As String
        Return Ui.Run(Function() form.TextBox1.Text)
    End Function

    Protected Shared Function Rows(ByVal form As Form1) As String()
        Return Ui.Run(Function() form.DataGridView1.Rows.Cast(Of DataGridViewRow)().Select(Function(r) String.Join("|", r.Cells.Cast(Of DataGridViewCell)().Select(Function(c) c.Value))).ToArray())
    End Function

    Protected Shared Sub SelectRow(ByVal form As Form1, ByVal index As Integer)
        Ui.Run(Sub()
                   form.DataGridView1.ClearSelection()
                   form.DataGridView1.Rows(index).Selected = True
               End Sub)
    End Sub

    ' Stops the check with 停止 and waits out a check that is under way (0.8 s a row), so that
    ' none is left running when the test process ends.
    Protected Shared Sub StopCheck(ByVal form As Form1)
        Ui.Run(Sub() form.Button2.PerformClick())
        Thread.Sleep(Rows(form).Length * 1000 + 500)
    End Sub

    ' What the browser stand-in and the program wrote to standard output during this test.
    Protected Function Output() As String
        SyncLock Ui.Output
            Return Ui.Output.ToString(outputStart, Ui.Output.Length - outputStart)
        End SyncLock
    End Function

    Protected Shared Sub WaitFor(ByVal condition As Func(Of Boolean), Optional ByVal seconds As Integer = 20)
        Dim deadline As DateTime = DateTime.Now.AddSeconds(seconds)
        Do Until condition()
            If DateTime.Now > deadline Then Throw New TimeoutException("waited " & seconds & " s in vain")
            Thread.Sleep(100)
        Loop
    End Sub

    ' The window of type T that the program opened, once it is shown.
    Protected Shared Function Opened(Of T As Form)() As T
        Dim found As T = Nothing
        WaitFor(Function()
                    found = Ui.Run(Function() Application.OpenForms.OfType(Of T)().LastOrDefault(Function(f) f.Visible))
                    Return found IsNot Nothing
                End Function)
        Return found
    End Function

    ' Answers the message box that the program shows; returns its caption and text.
    Protected Shared Function Answer(ByVal result As DialogResult) As String
        Dim box As Form = Nothing
        WaitFor(Function()
                    box = Ui.Run(Function() Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.GetType().Name = "MessageBoxForm" AndAlso f.Visible))
                    Return box IsNot Nothing
                End Function)
        Return Ui.Run(Function()
                          Dim text As Object = box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box)
                          box.DialogResult = result
                          Return box.Text & ": " & text
                      End Function)
    End Function

    ' Stops every check and closes the other windows. The main windows stay, hidden, for the work
    ' that their browsers and checks may still finish.
    Public Sub Dispose() Implements IDisposable.Dispose
        Ui.Run(Sub()
                   For Each form As Form In Application.OpenForms.Cast(Of Form)().ToList()
                       If TypeOf form Is Form1 Then
                           CType(form, Form1).Timer1.Stop()
                           form.Hide()
                       ElseIf form.Visible Then
                           form.Close()
                       End If
                   Next
               End Sub)
        Environment.CurrentDirectory = Path.GetTempPath()
    End Sub
End Class
