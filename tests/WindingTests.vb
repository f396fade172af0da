' Winding runs counted from the winder's reports, layer by layer, pause and STOP.
Public Class WindingTests
    Inherits FormTest

    ' A pickup of the given winds at 10 winds a layer (pitch 0.025 mm, 2 feeder steps a wind).
    Private Sub OpenPickup(ByVal winds As String, Optional firmware As String = "1.5")
        f = Open(firmware:=firmware)
        f.GBBobbinHeight.Text = "0.26"
        f.GBTotalWinds.Text = winds
        ' Ten winds a layer is what the other tests' arithmetic rests on. For example, 30 winds
        ' make three full layers, and 35 make three full layers plus a part layer of 5.
        Assert.Equal("10", f.GBWindsPerLayer.Text)
        f.zerofeederonstart.Checked = True
    End Sub

    Private Sub AssertButtonsBack()
        ' Once a run has ended, start, play, jog and GroupBox2 must all be usable again, and stop
        ' and resume must not.
        Assert.True(f.Button21.Enabled And f.play.Enabled And f.Button24.Enabled And f.GroupBox2.Enabled)
        Assert.False(f.Button12.Enabled Or f.Button19.Enabled)
        Assert.Equal("0000", f.GBRPM.Text)
    End Sub

    <Fact>
    Public Sub Whole_coil_counts_to_the_total_turning_at_each_layer_and_returns_to_zero()
        OpenPickup("30")
        f.returntozero.Checked = True
        ' lowestAfterHighest starts above any expected reading. Any sampled position below the
        ' peak lowers it, so it records how far back the feeder came after going out.
        Dim highest As Double = 0, lowestAfterHighest As Double = 1
        Dim t As Timer = EveryTick(
            Sub()
                highest = Math.Max(highest, Val(f.Fpos.Text))
                If Val(f.Fpos.Text) < highest Then lowestAfterHighest = Math.Min(lowestAfterHighest, Val(f.Fpos.Text))
            End Sub)
        Assert.Empty(Answering(Sub() f.Button21.PerformClick()))
        t.Dispose()
        Assert.Equal("0000030", f.GBwindscomplete.Text)
        ' One layer is 10 winds at 0.025 mm, which is 0.25 mm. The peak must therefore reach about
        ' a layer's width, while the lowest point after it must come back near zero.
        Assert.InRange(highest, 0.25, 0.49)
        Assert.InRange(lowestAfterHighest, -0.15, 0.15)
        Assert.Equal(2, Told("move feeder").Count)
        Assert.True(Told("feeder now").Count >= 2)
        ' The position shown must read zero exactly once the run has ended with returntozero
        ' checked.
        Assert.Equal("00.0000", f.Fpos.Text)
        AssertButtonsBack()
    End Sub

    <Fact>
    Public Sub Firmware_older_than_1_5_is_refused_and_nothing_moves()
        OpenPickup("30", firmware:="1.4")
        Dim refused As List(Of String) = Answering(Sub() f.Button21.PerformClick())
        ' The refusal text, including its leading space, must match exactly.
        Assert.Equal({" Sorry this Software will only work with Version 1.5 Firmware or higher. Please upgrade your Mini Coil Winder"}, refused)
        Assert.Single(Told("firmware asked"))
        ' Not even a single move may be sent once the firmware is refused.
        Assert.Empty(Told("move"))
        Assert.Equal("0000000", f.GBwindscomplete.Text)
    End Sub

    <Fact>
    Public Sub Ramp_each_layer_sends_one_move_a_layer_and_a_last_part_layer()
        OpenPickup("35")
        f.rampeachlayer.Checked = True
        f.Button21.PerformClick()
        Dim moves As List(Of String) = Told("move feeder")
        ' 35 winds give three full layers of 20 feeder steps each (10 winds at 2 steps), with the
        ' direction alternating from right. A fourth move of 10 steps left then covers the 5
        ' leftover winds, and that move carries 4000 spindle steps.
        Assert.Equal(4, moves.Count)
        Assert.StartsWith("winder: move feeder 20 steps right", moves(0))
        Assert.StartsWith("winder: move feeder 20 steps left", moves(1))
        Assert.StartsWith("winder: move feeder 10 steps left", moves(3))
        Assert.Contains("spindle 4000 steps", moves(3))
        Assert.Equal("0000035", f.GBwindscomplete.Text)
        AssertButtonsBack()
    End Sub

    <Fact>
    Public Sub Pause_at_each_layer_waits_until_resumed()
        OpenPickup("30")
        f.pauseatendofeachlayer.Checked = True
        Dim pausedAt As New List(Of String)
        Dim t As Timer = EveryTick(
            Sub()
                ' An enabled Button19 marks a pause. Each pause records the winds done and the
                ' moves sent so far, then clicks Button19 to resume.
                If Not f.Button19.Enabled Then Exit Sub
                pausedAt.Add(f.GBwindscomplete.Text & " after " & Told("move feeder").Count)
                f.Button19.PerformClick()
            End Sub)
        f.Button21.PerformClick()
        t.Dispose()
        ' The run pauses after layers one and two but not after the third, because the run
        ' finishes there.
        Assert.Equal({"0000010 after 1", "0000020 after 2"}, pausedAt)
        Assert.Equal("0000030", f.GBwindscomplete.Text)
        AssertButtonsBack()
    End Sub

    <Fact>
    Public Sub Stop_mid_run_halts_the_winder_and_skips_return_to_zero()
        ' 3000 winds keep the run going long enough for the stop to land mid-run.
        OpenPickup("3000")
        f.returntozero.Checked = True
        StartAndStopAfterTheFirstWind()
        Assert.InRange(Val(f.GBwindscomplete.Text), 1, 100)
    End Sub

    <Fact>
    Public Sub Stop_during_a_layer_move_ends_the_layer_by_layer_run()
        OpenPickup("30")
        f.rampeachlayer.Checked = True
        StartAndStopAfterTheFirstWind()
        ' With rampeachlayer, the stop must come within the first layer's move, so fewer than 10
        ' winds are counted.
        Assert.InRange(Val(f.GBwindscomplete.Text), 1, 9)
    End Sub

    Private Sub StartAndStopAfterTheFirstWind()
        Dim stopped As Boolean = False
        Dim t As Timer = EveryTick(
            Sub()
                ' The stopped flag keeps Button12 to a single click. A nonzero count means the
                ' first wind has been reported.
                If stopped Or Val(f.GBwindscomplete.Text) = 0 Then Exit Sub
                stopped = True
                f.Button12.PerformClick()
            End Sub)
        f.Button21.PerformClick()
        t.Dispose()
        ' Exactly one stop and one feeder move are allowed, so no later layer move and no
        ' return-to-zero move may follow the stop.
        Assert.Single(Told("stop"))
        Assert.Single(Told("move feeder"))
        AssertButtonsBack()
    End Sub

    <Fact>
    Public Sub Stop_during_a_layer_pause_ends_the_run()
        OpenPickup("30")
        f.pauseatendofeachlayer.Checked = True
        ' Stop is clicked as soon as the first layer pause enables Button19.
        Dim t As Timer = EveryTick(Sub() If f.Button19.Enabled Then f.Button12.PerformClick())
        f.Button21.PerformClick()
        t.Dispose()
        ' The count must stay at the first layer's 10 winds, with no layer after the pause.
        Assert.Equal("0000010", f.GBwindscomplete.Text)
        Assert.Single(Told("move feeder"))
        AssertButtonsBack()
    End Sub
End Class
