' Play and the jog buttons through the winder stand-in, and the number-base conversion.
Public Class WinderTests
    Inherits FormTest

    ''' <summary>
    ''' After Yes, six feeder moves are expected. The first shifts the feeder one step right with no
    ''' spindle turn. Each of the five after it leaves the feeder still and turns the spindle
    ''' anticlockwise by the listed steps. Every move must be reported done, and GroupBox13 must be
    ''' enabled again while Button12 is not.
    ''' </summary>
    <Fact>
    Public Sub Play_confirmed_sends_a_feeder_move_then_five_notes_in_turn()
        f = Open()
        Answering(Sub() f.play.PerformClick(), "Yes")
        Dim moves As List(Of String) = Told("move feeder")
        Assert.Equal(6, moves.Count)
        Assert.StartsWith("winder: move feeder 1 steps right at word 171799, spindle 0 steps", moves(0))
        Dim notes As String() = {"500 steps anticlockwise at word 26938", "500 steps anticlockwise at word 30237", "500 steps anticlockwise at word 23999", "400 steps anticlockwise at word 11999", "500 steps anticlockwise at word 17979"}
        For i As Integer = 0 To 4
            ' The index i + 1 skips the opening feeder move, so that note i lines up with the i-th
            ' spindle-only move. The trailing comma stops a longer word number from passing as a
            ' prefix match.
            Assert.Contains("feeder 0 steps left at word 0, spindle " & notes(i) & ",", moves(i + 1))
        Next
        Assert.Equal(6, Told("move done").Count)
        Assert.True(f.GroupBox13.Enabled)
        Assert.False(f.Button12.Enabled)
    End Sub

    <Fact>
    Public Sub Play_answered_No_sends_no_note()
        f = Open()
        ' The single question is the feeder warning, and the one move feeder message shows that
        ' the opening move is sent whatever the answer. Only the five notes depend on Yes.
        Dim asked As List(Of String) = Answering(Sub() f.play.PerformClick(), "No")
        Assert.StartsWith("Please make sure that there is no wire in the feeder", asked.Single())
        Assert.Single(Told("move feeder"))
        Assert.True(f.GroupBox13.Enabled)
    End Sub

    <Fact>
    Public Sub Unplugged_winder_refuses_play_and_start()
        f = Open(unplugged:=True)
        Assert.Equal("Un-Plugged", f.TextBox40.Text)
        Dim message As String = "The Coil Winder does not seem to be connected to the USB Port"
        ' Both Play and Button21 must show this same single message when unplugged.
        Assert.Equal({message}, Answering(Sub() f.play.PerformClick()))
        Assert.Equal({message}, Answering(Sub() f.Button21.PerformClick()))
        ' An empty filter here checks that neither click told the winder anything.
        Assert.Empty(Told(""))
    End Sub

    <Fact>
    Public Sub Jog_buttons_move_the_feeder_one_step_each_way()
        f = Open()
        ' Button25 jogs the feeder right and Button24 jogs it left, and the reports must come in
        ' that order.
        f.Button25.PerformClick()
        f.Button24.PerformClick()
        Assert.Equal({"winder: jog feeder right", "winder: jog feeder left"}, Told("jog"))
    End Sub

    <Fact>
    Public Sub Number_bases_convert_both_ways()
        f = Open()
        ' dec2baseN writes digits above 9 as capital letters and gives "0" for zero.
        Assert.Equal("1A", f.dec2baseN(26, 16))
        Assert.Equal("0", f.dec2baseN(0, 2))
        Assert.Equal("Z", f.dec2baseN(35, 36))
        ' baseN2dec accepts lowercase digits and leading zeros, and gives Nothing for an empty
        ' string.
        Assert.Equal("26", f.baseN2dec("1a", 16))
        Assert.Equal("5", f.baseN2dec("00000101", 2))
        Assert.Null(f.baseN2dec("", 2))
    End Sub
End Class
