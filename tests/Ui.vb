Imports System.Reflection
Imports Microsoft.Win32

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Opens the program's own main form as the program does (its default instance, on a fresh or kept
' registry, with the winder stand-in's settings), keeps what the winder prints, and answers the
' message boxes that a job opens from a timer on the form's thread, as a user would.
Friend Module Ui
    Friend Const Key As String = "Software\CyvaLor\Mini Coil Winder"
    Friend Winder As IO.StringWriter

    Friend Function Open(Optional fresh As Boolean = True, Optional unplugged As Boolean = False, Optional firmware As String = "1.5") As frmUSB
        If fresh Then Registry.CurrentUser.DeleteSubKeyTree(Key, False)
        Environment.SetEnvironmentVariable("WINDER_UNPLUGGED", If(unplugged, "1", Nothing))
        Environment.SetEnvironmentVariable("WINDER_FIRMWARE", firmware)
        Environment.SetEnvironmentVariable("WINDER_SPEED", "10")
        ' A failure inside a handler then fails the test instead of opening Mono's error dialog.
        Application.SetUnhandledExceptionMode(UnhandledExceptionMode.ThrowException)
        Winder = New IO.StringWriter
        Console.SetOut(Winder)
        Dim f As frmUSB = Global.VALRARA.My.MyProject.Forms.frmUSB
        f.Show()
        Return f
    End Function

    ' The lines that the winder printed since the form opened, which start with the given words.
    Friend Function Told(ByVal start As String) As List(Of String)
        Return Winder.ToString().Split({Environment.NewLine}, StringSplitOptions.RemoveEmptyEntries).Where(Function(l) l.StartsWith("winder: " & start)).ToList()
    End Function

    ' Runs act on every tick of a timer of the form's thread while the job runs.
    Friend Function EveryTick(ByVal act As Action) As Timer
        Dim t As New Timer With {.Interval = 20}
        AddHandler t.Tick, Sub() act()
        t.Start()
        Return t
    End Function

    ' Runs the job, clicking the given buttons in turn on the message boxes that it opens (OK
    ' once they are used up); returns the texts of those boxes.
    Friend Function Answering(ByVal job As Action, ParamArray buttons() As String) As List(Of String)
        Dim seen As New List(Of String)
        Dim answered As New HashSet(Of Form)
        Dim answers As New Queue(Of String)(buttons)
        Dim t As Timer = EveryTick(
            Sub()
                For Each box As Form In Application.OpenForms.Cast(Of Form).Where(Function(o) o.Modal And Not answered.Contains(o) And o.Controls.OfType(Of Button).Any()).ToList()
                    answered.Add(box)
                    seen.Add(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box))
                    Dim name As String = If(answers.Count > 0, answers.Dequeue(), "OK")
                    box.Controls.OfType(Of Button).First(Function(b) b.Text = name).PerformClick()
                Next
            End Sub)
        job()
        t.Dispose()
        Return seen
    End Function

    Friend Sub Pump(ByVal ms As Integer)
        Dim watch As Stopwatch = Stopwatch.StartNew()
        Do While watch.ElapsedMilliseconds < ms
            Application.DoEvents()
        Loop
    End Sub
End Module

' Closes the form that a test opened.
Public MustInherit Class FormTest
    Implements IDisposable

    Friend f As frmUSB

    Public Sub Dispose() Implements IDisposable.Dispose
        If f IsNot Nothing Then f.Close()
    End Sub
End Class
