' Stand-in for the USB coil winder itself (a device, not rebuilt here). It decodes each command
' report that the program sends, prints what it was told on the console, runs its moves one after
' another on a timer of the host's thread, and sends input reports as its motors turn.
' Settings (environment variables): WINDER_UNPLUGGED=1 starts it unplugged; WINDER_FIRMWARE
' (default 1.5) is the version it answers; WINDER_SPEED (default 1) runs its motors that many times
' faster than real time.
'
' Command report: byte 1 the control bits (bit 0 feeder right, bit 1 spindle clockwise, bit 2 jog
' the feeder one step, bits 5 and 6 run, bit 7 asks for the firmware version), bytes 2-5 feeder
' steps, 6-9 spindle steps, 10-13 feeder and 14-17 spindle frequency words (Hz x 2251800 / 65536),
' 18-21 ramp pause, 22-25 ramp increments, all little-endian. A report with no steps changes the
' directions of the running move, or, with the run bits off, stops it and drops what is queued.
' Input report: byte 1 is 2 for the firmware answer (bytes 2 and 3 major and minor), or 1 for
' progress: bytes 2-5 spindle steps and 6-9 feeder steps since the last report, 10 the feeder
' direction, 11-14 the spindle's steps per second, 15 set when the move has ended.
Public Class Winder

    Public Const VendorID As Integer = &H1781
    Public Const ProductID As Integer = &H853
    Public Const DeviceHandle As Integer = 1

    Public Event InputReport(ByVal report() As Byte)

    Public ReadOnly Plugged As Boolean = Environment.GetEnvironmentVariable("WINDER_UNPLUGGED") <> "1"
    Private ReadOnly firmware As Version = New Version(If(Environment.GetEnvironmentVariable("WINDER_FIRMWARE"), "1.5"))
    Private ReadOnly speed As Double = Val(If(Environment.GetEnvironmentVariable("WINDER_SPEED"), "1"))

    Private Class Move
        Public FeederSteps, SpindleSteps, FeederDone, SpindleDone As Integer
        Public FeederRate, SpindleRate, Seconds As Double
        Public FeederRight As Boolean
    End Class

    Private ReadOnly queue As New System.Collections.Generic.Queue(Of Move)
    Private current As Move
    Private WithEvents clock As New System.Windows.Forms.Timer With {.Interval = 10}
    Private ReadOnly watch As New Stopwatch

    Public Sub Halt()
        clock.Stop()
    End Sub

    Public Sub Receive(ByVal report() As Byte)
        Dim bits As Byte = report(1)
        Dim right As Boolean = (bits And 1) <> 0
        Dim side As String = If(right, "right", "left")
        If (bits And 128) <> 0 Then
            Console.WriteLine("winder: firmware asked, answering " & firmware.ToString())
            Send(New Byte() {0, 2, CByte(firmware.Major), CByte(firmware.Minor)})
        ElseIf (bits And 4) <> 0 Then
            Console.WriteLine("winder: jog feeder " & side)
            Send(Progress(0, 1, right, 0, True))
        Else
            Dim m As New Move With {
                .FeederSteps = BitConverter.ToInt32(report, 2), .SpindleSteps = BitConverter.ToInt32(report, 6),
                .FeederRate = Rate(BitConverter.ToInt32(report, 10)), .SpindleRate = Rate(BitConverter.ToInt32(report, 14)),
                .FeederRight = right}
            Dim spin As String = If((bits And 2) <> 0, "clockwise", "anticlockwise")
            If m.FeederSteps = 0 And m.SpindleSteps = 0 Then
                If (bits And 96) = 0 Then
                    Console.WriteLine("winder: stop")
                    queue.Clear()
                    If current IsNot Nothing Then Send(Progress(0, 0, right, 0, True))
                    current = Nothing
                ElseIf current IsNot Nothing Then
                    Console.WriteLine("winder: feeder now " & side & ", spindle " & spin)
                    current.FeederRight = right
                End If
            Else
                Console.WriteLine("winder: move feeder {0} steps {1} at word {2}, spindle {3} steps {4} at word {5}, ramp pause {6}, increments {7}",
                    m.FeederSteps, side, BitConverter.ToInt32(report, 10), m.SpindleSteps, spin, BitConverter.ToInt32(report, 14), BitConverter.ToInt32(report, 18), BitConverter.ToInt32(report, 22))
                queue.Enqueue(m)
                If Not clock.Enabled Then
                    watch.Restart()
                    clock.Start()
                End If
            End If
        End If
    End Sub

    Private Shared Function Rate(ByVal word As Integer) As Double
        Return word * 65536.0 / 2251800.0
    End Function

    ' Moves the motors by the time gone since the last tick, 50 ms at most, so that the program
    ' hears from it often; a tick ends with its move at most.
    Private Sub clock_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles clock.Tick
        Dim seconds As Double = Math.Min(watch.Elapsed.TotalSeconds, 0.05) * speed
        watch.Restart()
        If current Is Nothing Then
            If queue.Count = 0 Then
                clock.Stop()
                Exit Sub
            End If
            current = queue.Dequeue()
        End If
        Dim m As Move = current
        m.Seconds += seconds
        Dim feeder As Integer = Math.Min(m.FeederSteps, CInt(Math.Floor(m.FeederRate * m.Seconds))) - m.FeederDone
        Dim spindle As Integer = Math.Min(m.SpindleSteps, CInt(Math.Floor(m.SpindleRate * m.Seconds))) - m.SpindleDone
        m.FeederDone += feeder
        m.SpindleDone += spindle
        Dim done As Boolean = (m.FeederDone = m.FeederSteps Or m.FeederRate = 0) And (m.SpindleDone = m.SpindleSteps Or m.SpindleRate = 0)
        If done Then
            Console.WriteLine("winder: move done")
            current = Nothing
        End If
        If feeder <> 0 Or spindle <> 0 Or done Then Send(Progress(spindle, feeder, m.FeederRight, If(done, 0, m.SpindleRate), done))
    End Sub

    Private Shared Function Progress(ByVal spindle As Integer, ByVal feeder As Integer, ByVal right As Boolean, ByVal rate As Double, ByVal done As Boolean) As Byte()
        Dim report(HidLibrary.ReportLength - 1) As Byte
        report(1) = 1
        BitConverter.GetBytes(spindle).CopyTo(report, 2)
        BitConverter.GetBytes(feeder).CopyTo(report, 6)
        report(10) = If(right, CByte(1), CByte(0))
        BitConverter.GetBytes(CInt(rate)).CopyTo(report, 11)
        report(15) = If(done, CByte(1), CByte(0))
        Return report
    End Function

    Private Sub Send(ByVal report() As Byte)
        Array.Resize(report, HidLibrary.ReportLength)
        RaiseEvent InputReport(report)
    End Sub
End Class
