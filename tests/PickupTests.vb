Imports Microsoft.Win32

' Start, the pickup profiles in the registry, and the winding calculations.
Public Class PickupTests
    Inherits FormTest

    <Fact>
    Public Sub Start_connects_and_shows_nothing_saved_on_a_first_run()
        f = Open()
        Assert.Equal("Plugged", f.TextBox40.Text)
        Assert.Equal("Nothing Saved Yet", f.ComboBox1.Text)
        Assert.Equal("42", f.awgin.Text)
    End Sub

    <Fact>
    Public Sub Populate_default_lists_the_presets_and_selects_the_first()
        f = Open()
        f.Button7.PerformClick()
        ' Button7 fills both profile lists with the same 29 presets, so ComboBox1 and ComboBox2
        ' must stay equal in length.
        Assert.Equal(29, f.ComboBox1.Items.Count)
        Assert.Equal(29, f.ComboBox2.Items.Count)
        Assert.Equal(0, f.ComboBox1.SelectedIndex)
        Assert.Contains("1954 strat", f.ComboBox1.Items.Cast(Of String))
    End Sub

    <Fact>
    Public Sub Choosing_a_preset_loads_it_and_is_selected_again_after_a_restart()
        f = Open()
        f.Button7.PerformClick()
        f.ComboBox1.SelectedItem = "1954 strat"
        Assert.Equal("7956", f.GBTotalWinds.Text)
        Assert.Equal("10.8", f.GBBobbinHeight.Text)
        Assert.Equal("5.76K", f.resistance.Text)
        Assert.Equal("42", f.awgin.Text)
        Assert.Equal("1954 strat", f.ptype.Text)
        f.ComboBox1.SelectedItem = "rickenbacker 4001 bridge"
        Assert.Equal("43", f.awgin.Text)
        f.Close()
        ' Reopening with fresh:=False keeps the registry, so the profile chosen last must come
        ' back selected with its values loaded, here 8000 winds.
        f = Open(fresh:=False)
        Assert.Equal("rickenbacker 4001 bridge", f.ComboBox1.SelectedItem)
        Assert.Equal("8000", f.GBTotalWinds.Text)
    End Sub

    <Fact>
    Public Sub Loading_reads_the_directions_override_and_pause_after()
        f = Open()
        f.Button7.PerformClick()
        ' This preset has override, clockwise spindle and feeder right all set, and override in
        ' turn enables the ramp pause box.
        f.ComboBox1.SelectedItem = "example to show ramping over ride"
        Assert.True(f.CheckBox1.Checked And f.DIRCW.Checked And f.WireRight.Checked)
        Assert.True(f.ramppause.Enabled)
        Assert.Equal("This is an example", f.notes.Text.Substring(0, 18))
        f.DIRCCW.Checked = True
        f.CheckBox1.Checked = False
        f.PauseCo.Checked = True
        f.RadioButton5.Checked = True
        ' Saving and then switching away and back proves that the stored directions, pause choice
        ' and radio buttons are read back rather than left over on the form.
        Save("mine")
        f.ComboBox1.SelectedItem = "1954 strat"
        f.ComboBox1.SelectedItem = "mine"
        Assert.True(f.DIRCCW.Checked And f.PauseCo.Checked And f.RadioButton5.Checked)
        Assert.False(f.CheckBox1.Checked)
        Assert.False(f.ramppause.Enabled)
    End Sub

    ''' <summary>
    ''' Single() fails unless Button9 opened exactly one SaveBobbin dialog; the save click runs
    ''' under Answering, so any message box it raises is answered with the given buttons and its
    ''' text is returned.
    ''' </summary>
    Private Function Save(ByVal name As String, ParamArray buttons() As String) As List(Of String)
        f.Button9.PerformClick()
        Dim dialog As SaveBobbin = Application.OpenForms.OfType(Of SaveBobbin).Single()
        dialog.TextBox1.Text = name
        Return Answering(Sub() dialog.Button1.PerformClick(), buttons)
    End Function

    <Fact>
    Public Sub Saving_a_new_name_stores_the_form_values_and_lists_it()
        f = Open()
        f.GBTotalWinds.Text = "1234"
        f.resistance.Text = "6.1K"
        ' A fresh name raises no message box, closes the dialog, selects the new entry and stores
        ' Winds as a number in the entry's own subkey.
        Assert.Empty(Save("coil1"))
        Assert.Empty(Application.OpenForms.OfType(Of SaveBobbin))
        Assert.Equal("coil1", f.ComboBox1.SelectedItem)
        Assert.Equal(1234, Registry.CurrentUser.OpenSubKey(Key & "\coil1").GetValue("Winds"))
        f.GBTotalWinds.Text = "1"
        Save("coil2")
        f.ComboBox1.SelectedItem = "coil1"
        Assert.Equal("1234", f.GBTotalWinds.Text)
        Assert.Equal("6.1K", f.resistance.Text)
    End Sub

    <Fact>
    Public Sub Saving_an_existing_name_asks_and_No_keeps_the_dialog_open()
        f = Open()
        Save("coil1")
        f.GBTotalWinds.Text = "999"
        ' Answering "No" to the overwrite question leaves the stored value and the dialog as they
        ' were, so the open dialog can be clicked again.
        Dim asked As List(Of String) = Save("coil1", "No")
        Assert.Equal({"coil1 already exists, do you want to overwrite?"}, asked)
        Dim dialog As SaveBobbin = Application.OpenForms.OfType(Of SaveBobbin).Single()
        ' Open starts the form at 400 winds, and that default is what the first save stored.
        Assert.Equal(400, Registry.CurrentUser.OpenSubKey(Key & "\coil1").GetValue("Winds"))
        Answering(Sub() dialog.Button1.PerformClick(), "Yes")
        Assert.Empty(Application.OpenForms.OfType(Of SaveBobbin))
        Assert.Equal(999, Registry.CurrentUser.OpenSubKey(Key & "\coil1").GetValue("Winds"))
    End Sub

    <Fact>
    Public Sub Saving_an_empty_or_hint_name_gives_a_message_and_Cancel_closes()
        f = Open()
        f.Button9.PerformClick()
        Dim dialog As SaveBobbin = Application.OpenForms.OfType(Of SaveBobbin).Single()
        Assert.Equal("Please Enter new name. EG Coil1", dialog.TextBox1.Text)
        ' The dialog opens holding its hint text; saving with that text gives the same message
        ' each time and writes nothing to the registry.
        Assert.Equal({" Please Enter a Unique Name/Description in the Box"}, Answering(Sub() dialog.Button1.PerformClick()))
        Assert.Equal({" Please Enter a Unique Name/Description in the Box"}, Answering(Sub() dialog.Button1.PerformClick()))
        Assert.Empty(Registry.CurrentUser.OpenSubKey(Key).GetSubKeyNames())
        dialog.Button2.PerformClick()
        Assert.Empty(Application.OpenForms.OfType(Of SaveBobbin))
    End Sub

    <Fact>
    Public Sub Remove_asks_deletes_and_rebuilds_the_lists()
        f = Open()
        Save("coil1")
        Save("coil2")
        f.ComboBox1.SelectedItem = "coil1"
        ' Skip(1) checks that "No" gets one question and no further box, and both profiles stay
        ' listed.
        Assert.Empty(Answering(Sub() f.Button11.PerformClick(), "No").Skip(1))
        Assert.Equal(2, f.ComboBox1.Items.Count)
        Dim asked As List(Of String) = Answering(Sub() f.Button11.PerformClick(), "Yes")
        Assert.Equal({"Are you sure you want to delete coil1 from the list?"}, asked)
        Assert.Equal({"coil2"}, f.ComboBox1.Items.Cast(Of String))
        Answering(Sub() f.Button11.PerformClick(), "Yes")
        ' Deleting the last profile puts the placeholder back in the lists, and a further Remove
        ' only reports that nothing is left.
        Assert.Equal({"Nothing Saved Yet"}, f.ComboBox2.Items.Cast(Of String))
        Assert.Equal({"There are no saved items to remove"}, Answering(Sub() f.Button11.PerformClick()))
    End Sub

    <Fact>
    Public Sub Pitch_buttons_step_within_the_limits_and_recompute()
        f = Open()
        f.GBBobbinHeight.Text = "10"
        ' With a height of 10 and a starting pitch of 0.0250, one step up gives 0.0375. That makes
        ' 10 / 0.0375 = 266.7, cut to 266 winds a layer, a width of 266 x 0.0375 = 9.975, shown as
        ' 9.98, and 400 / 266 = 1.504 layers.
        f.Button23.PerformClick()
        Assert.Equal("0.0375", f.GBWireSize1.Text)
        Assert.Equal("266", f.GBWindsPerLayer.Text)
        Assert.Equal("9.98", f.calcwidth.Text)
        Assert.Equal("01.504", f.calculatedlayers.Text)
        ' Thirty steps run past the limits, so the pitch stops at 0.3000 going up and at 0.0250
        ' coming down.
        For i As Integer = 1 To 30
            f.Button23.PerformClick()
        Next
        Assert.Equal("0.3000", f.GBWireSize1.Text)
        For i As Integer = 1 To 30
            f.Button29.PerformClick()
        Next
        Assert.Equal("0.0250", f.GBWireSize1.Text)
        Assert.Equal("400", f.GBWindsPerLayer.Text)
    End Sub

    <Fact>
    Public Sub Height_winds_and_pitch_changes_recompute_the_layers()
        f = Open()
        f.GBBobbinHeight.Text = "5"
        ' 5 / 0.0250 = 200 winds a layer and 400 / 200 = 2 layers. Then 300 winds gives 1.5
        ' layers, and a pitch of 0.0500 gives 100 a layer and 3 layers.
        Assert.Equal("200", f.GBWindsPerLayer.Text)
        Assert.Equal("5", f.calcwidth.Text)
        Assert.Equal("02.000", f.calculatedlayers.Text)
        f.GBTotalWinds.Text = "300"
        Assert.Equal("01.500", f.calculatedlayers.Text)
        f.GBWireSize1.Text = "0.0500"
        Assert.Equal("100", f.GBWindsPerLayer.Text)
        Assert.Equal("03.000", f.calculatedlayers.Text)
        f.GBTotalWinds.Text = "0"
        ' Zero total winds also sets the winds per layer to 0.
        Assert.Equal("0", f.GBWindsPerLayer.Text)
    End Sub

    <Fact>
    Public Sub Speed_over_1000_locks_override_and_over_1500_is_clamped()
        f = Open()
        f.CheckBox1.Checked = True
        f.SpeedGB.Text = "1200"
        ' A speed of 1200 clears and disables override, 2000 is cut back to 1500, and 1000 keeps
        ' override disabled. Only at 999 is it enabled again.
        Assert.False(f.CheckBox1.Checked Or f.CheckBox1.Enabled)
        f.SpeedGB.Text = "2000"
        Assert.Equal("1500", f.SpeedGB.Text)
        f.SpeedGB.Text = "1000"
        Assert.False(f.CheckBox1.Enabled)
        f.SpeedGB.Text = "999"
        Assert.True(f.CheckBox1.Enabled)
    End Sub

    <Fact>
    Public Sub Override_enables_the_ramp_boxes()
        f = Open()
        f.CheckBox1.Checked = True
        ' Override switches the ramp pause and increments boxes on and off together.
        Assert.True(f.ramppause.Enabled And f.increments.Enabled)
        f.CheckBox1.Checked = False
        Assert.False(f.ramppause.Enabled Or f.increments.Enabled)
    End Sub
End Class
