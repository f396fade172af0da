' Drives a USB coil-winding device by building a one-byte command from eight "0"/"1" bit strings
' and sending it as a HID report with report number 0. The start button checks the connection and
' the firmware flag, then runs either one continuous move or a layer-by-layer loop. Both loops
' spin on Application.DoEvents and talk to other handlers through shared Object fields such as
' stopit, pauseit and counterGB. Text-change and button handlers keep the winds-per-layer, coil
' width and layer-count labels in step with bobbin height, wire size and total winds.
Partial Public Class frmUSB
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Together with ProductID, this is passed to every hidWriteEx call to choose which HID device
    ''' gets the report.
    ''' </summary>
    Private Const VendorID As Integer = &H1781 'or use decimal 6017
    Private Const ProductID As Integer = &H853


    ''' <summary>
    ''' Declared with upper bound 64, so it holds 65 bytes, indices 0 to 64; in this class only byte
    ''' 0 (report number) and byte 1 (command byte) are written.
    ''' </summary>
    Dim BufferOut(64) As Byte

    ''' <summary>
    ''' These are late-bound Object flags shared between handlers; stopit and pauseit are read
    ''' inside the DoEvents loops, so a click handled during DoEvents can end a run or release a
    ''' pause.
    ''' </summary>
    Private replytype, pauseit, stopit, databits, manualmode, pausetype, firmware, counterGB As Object
    ''' <summary>
    ''' Each holds "0" or "1" for one bit of the command byte; bit7value is the most significant
    ''' when the string is joined.
    ''' </summary>
    Private bit7value, bit6value, bit5value, bit4value, bit3value, bit2value, bit1value, bit0value As String
    Private itisrunning, readone, countercalc, tempwirecalc As Object

    Friend WithEvents xpulses As System.Windows.Forms.TextBox
    Friend WithEvents ypulses As System.Windows.Forms.TextBox
    Friend WithEvents datacalc As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents basespeed As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents stepsrev As System.Windows.Forms.TextBox
    Friend WithEvents stepmm As System.Windows.Forms.TextBox
    Friend WithEvents SpeedGB As System.Windows.Forms.TextBox
    Friend WithEvents TextBox40 As System.Windows.Forms.TextBox
    Friend WithEvents GBBobbinHeight As System.Windows.Forms.TextBox
    Friend WithEvents GBTotalWinds As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GBWireSize1 As System.Windows.Forms.Label
    Friend WithEvents Button29 As System.Windows.Forms.Button
    Friend WithEvents Button23 As System.Windows.Forms.Button
    Friend WithEvents play As System.Windows.Forms.Button
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents increments As System.Windows.Forms.TextBox
    Friend WithEvents ramppause As System.Windows.Forms.TextBox
    Friend WithEvents GBWindsPerLayer As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents GBRPM As System.Windows.Forms.Label
    Friend WithEvents GBwindscomplete As System.Windows.Forms.Label
    Friend WithEvents Button21 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button25 As System.Windows.Forms.Button
    Friend WithEvents Button24 As System.Windows.Forms.Button
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents WireRight As System.Windows.Forms.RadioButton
    Friend WithEvents DIRCW As System.Windows.Forms.RadioButton
    Friend WithEvents Bwire As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents calcwidth As System.Windows.Forms.Label
    Friend WithEvents windsperlayerori As System.Windows.Forms.TextBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Fpos As System.Windows.Forms.Label
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents restrictspeed As System.Windows.Forms.CheckBox
    Friend WithEvents returntozero As System.Windows.Forms.CheckBox
    Friend WithEvents counttest As System.Windows.Forms.TextBox
    Friend WithEvents zerofeederonstart As System.Windows.Forms.CheckBox
    Friend WithEvents restrictwiremax As System.Windows.Forms.CheckBox
    Friend WithEvents zerowindingsonstart As System.Windows.Forms.CheckBox
    Friend WithEvents pauseatendofeachlayer As System.Windows.Forms.CheckBox
    Friend WithEvents calculatedlayers As System.Windows.Forms.Label
    Friend WithEvents rampeachlayer As System.Windows.Forms.CheckBox

    ''' <summary>
    ''' Sends a single command with bit 2 set and bit 0 cleared, leaving the other six bit strings
    ''' as they are.
    ''' </summary>
    Private Sub goleft() Handles Button24.Click

        bit0value = "0" 'turn off right spooling motor
        bit2value = "1" 'turn on left spooling motor

        ' datacalc shows the joined eight-character string, most significant bit first, for
        ' example "01100100".
        datacalc.Text = bit7value & bit6value & bit5value & bit4value & bit3value & bit2value & bit1value & bit0value
        ' The same eight digits go to baseN2dec with 2 as its second argument, and the result
        ' becomes the byte sent at index 1.
        databits = baseN2dec(Val(bit7value) & Val(bit6value) & Val(bit5value) & Val(bit4value) & Val(bit3value) & Val(bit2value) & Val(bit1value) & Val(bit0value), 2)
        TextBox1.Text = databits
        BufferOut(0) = 0 'The first byte is the report number (0)
        BufferOut(1) = databits
        hidWriteEx(VendorID, ProductID, BufferOut(0)) 'send the report number and data in byte(1) to the usb device
        ' Clearing bit 2 after sending keeps any later command built from these strings from
        ' carrying it again.
        bit2value = "0" 'reset so you do not go left again

    End Sub


    ''' <summary>
    ''' Start handler: stops at the connection check or the firmware check, otherwise picks the
    ''' winding mode.
    ''' </summary>
    Private Sub Button21_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button21.Click


        ' The text "Un-Plugged" in TextBox40 is the only connection test here; the winding methods
        ' repeat it.
        If TextBox40.Text = "Un-Plugged" Then
            MsgBox("The Coil Winder does not seem to be connected to the USB Port")
            GoTo itended
        End If

        checkfirmware()

        ' checkfirmware sets firmware, and only the value 1 lets the run continue; any other value
        ' shows the message and exits.
        If firmware = 1 Then GoTo continue1

        MsgBox(" Sorry this Software will only work with Version 1.5 Firmware or higher. Please upgrade your Mini Coil Winder")

        GoTo itended
continue1:



        ' Continuous winding runs only when both per-layer options are off; either option switches
        ' to the layer-by-layer loop.
        If pauseatendofeachlayer.Checked = False And rampeachlayer.Checked = False Then
            startcoilwinding()
        Else
            windsinglelayers()
        End If


itended:


    End Sub

    ''' <summary>
    ''' Sends one move for the whole coil, then waits in a DoEvents loop until a stop request or
    ''' until the wind count reaches its target.
    ''' </summary>
    Private Sub startcoilwinding()

        counttest.Text = "0"
        Dim tempgbwindscomplete As Object

        pausetype = 0

        ' Truncates the speed to a whole number; writing SpeedGB.Text raises SpeedGB_TextChanged,
        ' which may also clamp it.
        SpeedGB.Text = Int(Val(SpeedGB.Text))

        manualmode = 0 'reset layercounter
        counterGB = 0
        stopit = 0 'reset the stopit variable


        itisrunning = 1 'set so we can see it


        countercalc = 0

        pauseit = 0
        replytype = 1


        If TextBox40.Text = "Un-Plugged" Then
            MsgBox("The Coil Winder does not seem to be connected to the USB Port")
            GoTo itended
        End If


        If zerowindingsonstart.Checked = False Then

            ' Without zeroing, the target is the displayed count plus the new winds, e.g. 500
            ' shown and 100 requested gives a stop at 600.
            tempgbwindscomplete = Val(GBwindscomplete.Text) + Val(GBTotalWinds.Text)

        End If

        TextBox6.Text = 0
        TextBox7.Text = 0
        TextBox8.Text = 0

        Button21.BackColor = Color.LightSteelBlue

        play.Enabled = False
        Button12.Enabled = True
        Button3.Enabled = False
        Button24.Enabled = False
        Button25.Enabled = False
        Button21.Enabled = False
        GroupBox2.Enabled = False
        readone = 0
        Button23.Enabled = False
        Button29.Enabled = False
        Button4.Enabled = False
        Button6.Enabled = False
        GroupBox3.Enabled = False
        If zerofeederonstart.Checked = True Then Fpos.Text = "00.0000"
        If zerowindingsonstart.Checked = True Then GBwindscomplete.Text = "0000000"
        ' The start byte takes bit 0 from WireRight and bit 1 from DIRCW, sets bits 5 and 6, and
        ' clears the rest; with both boxes checked it is "01100011".
        If WireRight.Checked = True Then
            bit0value = "1"
        Else
            bit0value = "0"
        End If
        If DIRCW.Checked = True Then
            bit1value = "1"
        Else
            bit1value = "0"
        End If
        bit2value = "0"
        bit3value = "0"
        bit4value = "0"
        bit5value = "1"
        bit6value = "1"
        bit7value = "0"

        tempwirecalc = Val(GBWireSize1.Text)

        ' Pulses per wind come from wire size divided by stepmm, rounded and zero-padded to five
        ' digits, e.g. 0.25 / 0.005 gives "00050".
        xpulses.Text = Format(tempwirecalc / Val(stepmm.Text), "00000")

        If Val(GBTotalWinds.Text) > 0 Then

            ' xpulses.Text is compared and multiplied as a number through late-bound conversion;
            ' with 100 winds, "00050" becomes 5000.
            If xpulses.Text > 0 Then
                xpulses.Text = xpulses.Text * Val(GBTotalWinds.Text)
            End If


            ' Spindle pulses are winds times steps per revolution, e.g. 100 × 200 = 20000.
            ypulses.Text = Val(GBTotalWinds.Text) * Val(stepsrev.Text)


        Else
            ypulses.Text = "0"
        End If

        countercalc = Val(GBTotalWinds.Text)

        ' With CheckBox1 unchecked the ramp pause is forced to 10; when checked, the user's value
        ' is kept.
        If CheckBox1.Checked = True Then
        Else
            ramppause.Text = 10
        End If

        ' The speed is scaled by TextBox3 before calcit and sendit run, which happens only after
        ' every pulse and speed box has been filled.
        basespeed.Text = Val(SpeedGB.Text) * Val(TextBox3.Text)
        calcit()
        sendit()

        ' The loop itself never changes GBwindscomplete or counterGB; it exits only when their
        ' values, or stopit, change during Application.DoEvents.
        Do

            Application.DoEvents()

            If stopit = 1 Then
                Button19.Image = My.Resources.pause


                GoTo itstopped
            End If

            If zerowindingsonstart.Checked = True Then
                ' The exit needs the displayed count to equal the target exactly, compared as
                ' numbers.
                If Val(GBwindscomplete.Text) = Val(GBTotalWinds.Text) Then
                    GoTo itended
                End If
            Else
                If Val(GBwindscomplete.Text) = tempgbwindscomplete Then
                    GoTo itended
                End If
            End If

            ' The first block resets counterGB to 0, so the second test then fails and bit 0 is
            ' flipped only once per layer.
            If counterGB >= Val(GBWindsPerLayer.Text) And bit0value = "1" Then
                counterGB = 0
                bit0value = "0"
            End If
            If counterGB >= Val(GBWindsPerLayer.Text) And bit0value = "0" Then
                counterGB = 0
                bit0value = "1"
            End If

        Loop
itended:

        ' Only normal completion reaches the return-to-zero step; a stop jumps straight past it to
        ' itstopped.
        If returntozero.Checked = True Then
            jumptozero()
        End If

itstopped:
        ' Both exits end here, clearing the running flag, zeroing the RPM display and re-enabling
        ' the controls that the start disabled.
        itisrunning = 0
        GBRPM.Text = "0000"
        Button21.BackColor = Color.LawnGreen
        play.Enabled = True
        Button12.Enabled = False
        Button19.Enabled = False
        Button3.Enabled = True
        Button24.Enabled = True
        Button25.Enabled = True
        Button21.Enabled = True
        GroupBox2.Enabled = True
        Button23.Enabled = True
        Button29.Enabled = True
        Button4.Enabled = True
        Button6.Enabled = True
        GroupBox3.Enabled = True
    End Sub
    ''' <summary>
    ''' Winds one layer per move: each finished layer may pause, then jumps back to forever to
    ''' recompute speed and send the next move.
    ''' </summary>
    Private Sub windsinglelayers()
        Dim layersleft, partwindings, tempgbwindscomplete As Object
        counttest.Text = "0"
        zerowindingsonstart.Checked = True
        'stop it preventing us getting to part layers

        SpeedGB.Text = Int(Val(SpeedGB.Text))

        manualmode = 0 'reset layercounter
        counterGB = 0
        stopit = 0 'reset the stopit variable


        itisrunning = 1 'set so we can see it


        countercalc = 0

        pausetype = 0
        replytype = 1


        If TextBox40.Text = "Un-Plugged" Then
            MsgBox("The Coil Winder does not seem to be connected to the USB Port")
            GoTo itended
        End If
        ' Winds in full layers, e.g. 2.5 layers of 40 gives Int(2.5) × 40 = 80.
        partwindings = Int(Val(calculatedlayers.Text)) * Val(GBWindsPerLayer.Text)
        ' layersleft holds a count of winds, not layers: the winds left after the full layers,
        ' e.g. 100 − 80 = 20.
        layersleft = Val(GBTotalWinds.Text) - partwindings

        If zerowindingsonstart.Checked = False Then

            tempgbwindscomplete = Val(GBwindscomplete.Text) + Val(GBWindsPerLayer.Text)

        End If


        TextBox6.Text = 0
        TextBox7.Text = 0
        TextBox8.Text = 0

        Button21.BackColor = Color.LightSteelBlue

        play.Enabled = False
        Button12.Enabled = True
        Button3.Enabled = False
        Button24.Enabled = False
        Button25.Enabled = False
        Button21.Enabled = False
        GroupBox2.Enabled = False
        readone = 0
        Button23.Enabled = False
        Button29.Enabled = False
        Button4.Enabled = False
        Button6.Enabled = False
        GroupBox3.Enabled = False
        If zerofeederonstart.Checked = True Then Fpos.Text = "00.0000"
        If zerowindingsonstart.Checked = True Then GBwindscomplete.Text = "0000000"
        If WireRight.Checked = True Then
            bit0value = "1"
        Else
            bit0value = "0"
        End If
        If DIRCW.Checked = True Then
            bit1value = "1"
        Else
            bit1value = "0"
        End If
        bit2value = "0"
        bit3value = "0"
        bit4value = "0"
        bit5value = "1"
        bit6value = "1"
        bit7value = "0"

        tempwirecalc = Val(GBWireSize1.Text)

        xpulses.Text = Format(tempwirecalc / Val(stepmm.Text), "00000")

        If Val(GBTotalWinds.Text) > 0 Then

            If xpulses.Text > 0 Then
                ' Each move covers one layer, or the whole coil if it is shorter than a layer,
                ' e.g. 40 winds × 50 = 2000 feed pulses.
                If Val(GBTotalWinds.Text) < Val(GBWindsPerLayer.Text) Then
                    xpulses.Text = xpulses.Text * Val(GBTotalWinds.Text)
                Else
                    xpulses.Text = xpulses.Text * Val(GBWindsPerLayer.Text)
                End If
            End If
            If Val(GBTotalWinds.Text) < Val(GBWindsPerLayer.Text) Then
                ypulses.Text = Val(GBTotalWinds.Text) * Val(stepsrev.Text)

            Else
                ypulses.Text = Val(GBWindsPerLayer.Text) * Val(stepsrev.Text)
            End If

        Else
            ypulses.Text = "0"
        End If

        ' countercalc is set to winds per layer here, where continuous mode sets it to total
        ' winds.
        countercalc = Val(GBWindsPerLayer.Text)

        If CheckBox1.Checked = True Then
        Else
            ramppause.Text = 10
        End If


' Label jumped back to after each layer, so every layer is sent as its own move with the current
' speed.
forever:


        basespeed.Text = Val(SpeedGB.Text) * Val(TextBox3.Text)
        calcit()
        sendit()

        Do

            Application.DoEvents()
            If stopit = 1 Then GoTo itstopped
            If zerowindingsonstart.Checked = True Then
                If Val(GBwindscomplete.Text) = Val(GBTotalWinds.Text) Then
                    GoTo itended
                End If
            Else
                If Val(GBwindscomplete.Text) = tempgbwindscomplete Then
                    GoTo itended
                End If
            End If

            If counterGB >= Val(GBWindsPerLayer.Text) And bit0value = "1" Then
                counterGB = 0
                bit0value = "0"
                ' While paused, Button19 shows the resume image and the inner loop spins until
                ' pauseit is no longer 1 or stopit becomes 1.
                If pauseatendofeachlayer.Checked = True Then
                    pausetype = 1
                    pauseit = 1
                    Button19.Image = My.Resources.resume
                    Button19.Enabled = True

                    Do While pauseit = 1
                        Application.DoEvents()

                        If stopit = 1 Then

                            Button19.Image = My.Resources.pause

                            GoTo itstopped
                        End If
                    Loop

                    Button12.Enabled = True
                    Button19.Image = My.Resources.pause
                End If

                If layersleft > 0 Then

                    ' Once the count reaches the full-layer total, the next move uses only the
                    ' remaining winds, e.g. 20 winds gives 50 × 20 = 1000 feed and 20 × 200 = 4000
                    ' spindle pulses.
                    If Val(GBwindscomplete.Text) = partwindings Then
                        xpulses.Text = Format(tempwirecalc / Val(stepmm.Text), "00000")
                        xpulses.Text = xpulses.Text * layersleft

                        ypulses.Text = layersleft * Val(stepsrev.Text)


                    End If

                End If
                GoTo stepper
            End If
            ' Mirror of the block above for the other feed direction; reaching either block ends
            ' this pass and sends the next layer.
            If counterGB >= Val(GBWindsPerLayer.Text) And bit0value = "0" Then


                counterGB = 0
                bit0value = "1"

                If pauseatendofeachlayer.Checked = True Then
                    pausetype = 1


                    pauseit = 1

                    Button19.Image = My.Resources.resume
                    Button19.Enabled = True

                    Do While pauseit = 1
                        Application.DoEvents()

                        If stopit = 1 Then

                            Button19.Image = My.Resources.pause

                            GoTo itstopped

                        End If
                    Loop

                    Button12.Enabled = True
                    Button19.Image = My.Resources.pause
                End If
                If layersleft > 0 Then

                    If Val(GBwindscomplete.Text) = partwindings Then

                        xpulses.Text = Format(tempwirecalc / Val(stepmm.Text), "00000")
                        xpulses.Text = xpulses.Text * layersleft
                        ypulses.Text = layersleft * Val(stepsrev.Text)

                    End If

                End If
                GoTo stepper
            End If

        Loop

' pausetype goes back to 0 before the next layer is sent.
stepper:

        pausetype = 0
        GoTo forever

itended:

        If returntozero.Checked = True Then
            jumptozero()
        End If

itstopped:
        itisrunning = 0
        GBRPM.Text = "0000"
        Button21.BackColor = Color.LawnGreen
        play.Enabled = True
        Button12.Enabled = False
        Button19.Enabled = False
        Button3.Enabled = True
        Button24.Enabled = True
        Button25.Enabled = True
        Button21.Enabled = True
        GroupBox2.Enabled = True
        Button23.Enabled = True
        Button29.Enabled = True
        Button4.Enabled = True
        Button6.Enabled = True
        GroupBox3.Enabled = True
    End Sub
    Private Sub GBBobbinHeight_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GBBobbinHeight.TextChanged

        ' windsperlayerori divides by Bwire, while GBWindsPerLayer below divides by GBWireSize1.
        windsperlayerori.Text = Int(Val(GBBobbinHeight.Text) / Val(Bwire.Text))


        ' E.g. a bobbin height of 10 and wire size 0.25 give Int(40) = 40 winds per layer; width
        ' 40 × 0.25 = 10; 100 winds gives "02.500" layers.
        GBWindsPerLayer.Text = Int(Val(GBBobbinHeight.Text) / Val(GBWireSize1.Text))
        calcwidth.Text = Val(GBWindsPerLayer.Text) * Val(GBWireSize1.Text)
        calculatedlayers.Text = Format(Val(GBTotalWinds.Text) / Val(GBWindsPerLayer.Text), "00.000")

    End Sub

    ''' <summary>
    ''' Raises wire size by 0.0125 per click; with the limit box checked it only rises while below
    ''' 0.3, so 0.2875 can still step to 0.3000.
    ''' </summary>
    Private Sub Button23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button23.Click
        If restrictwiremax.Checked = True Then

            If Val(GBWireSize1.Text) < 0.3 Then
                GBWireSize1.Text = Format(Val(GBWireSize1.Text) + 0.0125, "0.0000")

                ' Setting GBWireSize1.Text has already raised GBWireSize1_Changed, so these lines
                ' run after it and their zero-winds override is the value left shown.
                GBWindsPerLayer.Text = Int(Val(GBBobbinHeight.Text) / Val(GBWireSize1.Text))

                If Val(GBTotalWinds.Text) = 0 Then GBWindsPerLayer.Text = 0
            End If
        Else
            GBWireSize1.Text = Format(Val(GBWireSize1.Text) + 0.0125, "0.0000")

            GBWindsPerLayer.Text = Int(Val(GBBobbinHeight.Text) / Val(GBWireSize1.Text))

            If Val(GBTotalWinds.Text) = 0 Then GBWindsPerLayer.Text = 0


        End If
        ' calcwidth is rounded to two decimals here, while the bobbin-height handler writes it
        ' unformatted.
        calcwidth.Text = Format(Val(GBWindsPerLayer.Text) * Val(GBWireSize1.Text), "0.00")
        calculatedlayers.Text = Format(Val(GBTotalWinds.Text) / Val(GBWindsPerLayer.Text), "00.000")
    End Sub

    Private Sub Button29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button29.Click
        ' Lowers wire size by 0.0125 only while it is above 0.025, e.g. 0.0375 steps to 0.0250 and
        ' then stops.
        If Val(GBWireSize1.Text) > 0.025 Then


            GBWireSize1.Text = Format(Val(GBWireSize1.Text) - 0.0125, "0.0000")

            GBWindsPerLayer.Text = Int(Val(GBBobbinHeight.Text) / Val(GBWireSize1.Text))

            If Val(GBTotalWinds.Text) = 0 Then GBWindsPerLayer.Text = 0

        End If

        calcwidth.Text = Format(Val(GBWindsPerLayer.Text) * Val(GBWireSize1.Text), "0.00")
        calculatedlayers.Text = Format(Val(GBTotalWinds.Text) / Val(GBWindsPerLayer.Text), "00.000")
    End Sub

    ''' <summary>
    ''' Also fires when the buttons change the wire size; it recomputes winds per layer but does not
    ''' apply the zero-winds override.
    ''' </summary>
    Private Sub GBWireSize1_Changed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GBWireSize1.TextChanged

        GBWindsPerLayer.Text = Int(Val(GBBobbinHeight.Text) / Val(GBWireSize1.Text))


        calculatedlayers.Text = Format(Val(GBTotalWinds.Text) / Val(GBWindsPerLayer.Text), "00.000")
    End Sub


    Private Sub GBTotalWinds_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GBTotalWinds.TextChanged


        GBWindsPerLayer.Text = Int(Val(GBBobbinHeight.Text) / Val(GBWireSize1.Text))

        ' A total of 0 forces winds per layer to 0 before the layer count is formatted.
        If Val(GBTotalWinds.Text) = 0 Then GBWindsPerLayer.Text = 0

        calculatedlayers.Text = Format(Val(GBTotalWinds.Text) / Val(GBWindsPerLayer.Text), "00.000")

    End Sub

    Private Sub SpeedGB_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpeedGB.TextChanged

        ' Above 1000 CheckBox1 is unchecked and disabled, below 1000 it is enabled, and exactly
        ' 1000 leaves it as it was.
        If restrictspeed.Checked = True Then

            If Val(SpeedGB.Text) > 1000 Then
                CheckBox1.Checked = False
                CheckBox1.Enabled = False
            End If

            If Val(SpeedGB.Text) < 1000 Then
                CheckBox1.Enabled = True
            End If

            ' Clamping to 1500 raises this handler again, and the second pass sees 1500 and
            ' changes nothing further.
            If Val(SpeedGB.Text) > 1500 Then
                SpeedGB.Text = 1500

            End If

        Else
            ' Without the restriction CheckBox1 is always enabled, and Label29 and increments are
            ' shown; the restricted branch never hides them.
            CheckBox1.Enabled = True
            Label29.Visible = True
            increments.Visible = True
        End If


    End Sub
End Class
