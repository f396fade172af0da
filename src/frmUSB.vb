' Drives a USB HID coil winder from a Windows form and keeps bobbin presets as subkeys of a
' settings key under HKEY_CURRENT_USER. A command is built in two steps: calcit (or play_Click's
' own packing) converts step counts and speeds into four-byte fields, then sendit joins them with
' the eight bitNvalue control flags into BufferOut and writes one report. OnRead parses the
' winder's reports, moving Fpos, the wind counter and the RPM display, and sets commanddone when a
' move ends. jumptozero and checkfirmware wait for OnRead through event-pumping loops, so the HID
' callbacks must keep arriving on the form's thread.
Imports System.Math
Imports System.IO

Imports System.Drawing.SystemIcons
Imports System.Data
Imports Microsoft.Win32


Partial Public Class frmUSB
    Inherits System.Windows.Forms.Form



    ''' <summary>
    ''' Repeatedly takes value Mod outBase as the next digit, lowest first, then reverses the
    ''' string; e.g. 255 in base 16 gives 15 ("F"), then 15 ("F"), so "FF".
    ''' </summary>
    Function dec2baseN(ByVal value, ByVal outBase) As String
        'this method calculates the number system with base 2-10, 16, 32, 36 from a
        'decimal number 
        Dim tmp, outStr
        ' A Do...Loop While runs at least once, so a value of 0 still yields "0".
        Do
            tmp = value Mod outBase
            value = Int(value / outBase)
            ' Digits 10 and up become letters, 10 = "A", which is what allows bases above 10 up to
            ' 36.
            If tmp >= 10 Then tmp = Chr(Asc("A") + (tmp - 10))
            outStr = outStr & CStr(tmp)
        Loop While value <> 0
        dec2baseN = StrReverse(outStr)
    End Function

    ''' <summary>
    ''' Weights each character by inBase raised to its position from the right; e.g. "01100000" in
    ''' base 2 is 64 + 32 = 96, which is how sendit turns the bit flags into the control byte.
    ''' </summary>
    Function baseN2dec(ByVal value, ByVal inBase) As String
        'this method calculates the decimal number from a number system with base 
        '2-10, 16, 32, 36
        Dim tmp, outDec, i, digit
        ' Reversing puts the least significant digit at index 0, so position i carries weight
        ' inBase ^ i; upper case lets letters map through Asc - 65 + 10.
        tmp = StrReverse(UCase(value))

        For i = 0 To Len(tmp) - 1
            digit = Mid(tmp, i + 1, 1)
            If Not IsNumeric(digit) Then
                outDec = outDec + (Asc(digit) - 65 + 10) * (inBase ^ i)
            Else
                outDec = outDec + (inBase ^ i) * CInt(digit)
            End If
        Next
        baseN2dec = outDec
    End Function


    ''' <summary>
    ''' The ramp pause and increment boxes can only be edited while CheckBox1 is ticked; sendit
    ''' sends their values either way.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked = True Then
            ramppause.Enabled = True
            increments.Enabled = True
        Else
            ramppause.Enabled = False
            increments.Enabled = False
        End If
    End Sub


    ''' <summary>
    ''' Sends a first one-step feeder move with only bit 0 set, then after confirmation sends five
    ''' spindle-only commands, one per speed box f1 to f5, each scaled by TextBox10. All five go out
    ''' one after another without waiting for commanddone between them.
    ''' </summary>
    Private Sub play_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles play.Click

        Dim answer As Object
        ' TextBox40 is kept by OnPlugged and OnUnplugged; the jump skips everything except
        ' disabling the STOP button.
        If TextBox40.Text = "Un-Plugged" Then
            MsgBox("The Coil Winder does not seem to be connected to the USB Port")
            GoTo guessit
        End If

        ' Button12 is the STOP button, enabled only while this routine runs.
        replytype = 1
        countup = 0
        Button12.Enabled = True


        bit0value = "1"
        bit1value = "0"
        bit2value = "0"
        bit3value = "0"
        bit4value = "0"
        bit5value = "0"
        bit6value = "0"
        bit7value = "0"
        ypulses.Text = "0"
        tempwirecalc = 0.0125
        windings = 0

        ' Steps for a 0.0125 mm move: with stepmm 0.0125 the text is "00001", one step.
        xpulses.Text = Format(tempwirecalc / Val(stepmm.Text), "00000")
        basespeed.Text = "5000"


        ' basespeed 5000 and no spindle steps make calcit give the feeder 5000 as its speed.
        calcit()
        sendit()
        TextBox3.Text = 13.3333333328
        basespeed.Text = 10

        ' GroupBox13 stays disabled until the sequence ends or the user answers No.
        GroupBox13.Enabled = False

        ' Set the message box MessageBoxButtons.
        answer = MessageBox.Show("Please make sure that there is no wire in the feeder and no bobbin on the mount. Are you sure you want to proceed ?", "***** Warning *****", MessageBoxButtons.YesNo)

        ' Check to see which button the user clicked.
        If answer = DialogResult.No Then
            ' No button was clicked, so don't send anything.
        ElseIf answer = DialogResult.Yes Then
            ' Only bits 5 and 6 are set, so each of the five commands carries control byte 96.
            bit0value = "0"
            bit1value = "0"
            bit2value = "0"
            bit3value = "0"
            bit4value = "0"
            bit5value = "1"
            bit6value = "1"
            bit7value = "0"

            xpulses.Text = "0"
            X_Speed.Text = "0"

            'Bit 0 = EnableA / Bit 1 = EnableB / Bit 2 = DirA / Bit 3 = DirB / Bit 4 = HomeA / Bit 5 = HomeB / Bit 6 = Fire A / Bit 7 = Fire B
            ypulses.Text = Val(TextBox9.Text)  ' for rpm and time
            ' Speed for stage one; the frequency word below is speed x 2251800 / 65536, e.g. 100
            ' gives about 3435.97, which Val and the Long conversion round to 3436.
            Y_speed.Text = Val(f1.Text) * Val(TextBox10.Text)

            ' The raw word is kept as text, and Val reads it back before packing.
            f1RAW.Text = Val(Y_speed.Text) * 2251800
            f1RAW.Text = Val(f1RAW.Text) / 65536

            ' X is the feeder and Y the spindle; the feeder gets zero steps and zero frequency in
            ' every stage.
            LongToBytes(Val(xpulses.Text))
            XstepByte1 = btByte(0)
            XstepByte2 = btByte(1)
            XstepByte3 = btByte(2)
            XstepByte4 = btByte(3)

            LongToBytes(Val(ypulses.Text))
            YstepByte1 = btByte(0)
            YstepByte2 = btByte(1)
            YstepByte3 = btByte(2)
            YstepByte4 = btByte(3)

            LongToBytes(Val(X_Speed.Text))
            XFreqByte1 = btByte(0)
            XFreqByte2 = btByte(1)
            XFreqByte3 = btByte(2)
            XFreqByte4 = btByte(3)

            LongToBytes(Val(f1RAW.Text))
            YFreqByte1 = btByte(0)
            YFreqByte2 = btByte(1)
            YFreqByte3 = btByte(2)
            YFreqByte4 = btByte(3)
            ' Cleared before the run so OnRead can raise it when the winder reports a move has
            ' ended.
            commanddone = 0
            sendit()
            GBRPM.Text = "0000"

            ' Stages two to five repeat stage one with the next speed box; only the Y frequency
            ' changes, apart from the step count in stage four.
            Y_speed.Text = Val(f2.Text) * Val(TextBox10.Text)
            f2RAW.Text = Val(Y_speed.Text) * 2251800
            f2RAW.Text = Val(f2RAW.Text) / 65536

            LongToBytes(Val(xpulses.Text))
            XstepByte1 = btByte(0)
            XstepByte2 = btByte(1)
            XstepByte3 = btByte(2)
            XstepByte4 = btByte(3)

            LongToBytes(Val(ypulses.Text))
            YstepByte1 = btByte(0)
            YstepByte2 = btByte(1)
            YstepByte3 = btByte(2)
            YstepByte4 = btByte(3)

            LongToBytes(Val(X_Speed.Text))
            XFreqByte1 = btByte(0)
            XFreqByte2 = btByte(1)
            XFreqByte3 = btByte(2)
            XFreqByte4 = btByte(3)

            LongToBytes(Val(f2RAW.Text))
            YFreqByte1 = btByte(0)
            YFreqByte2 = btByte(1)
            YFreqByte3 = btByte(2)
            YFreqByte4 = btByte(3)


            sendit()
            GBRPM.Text = "0000"

            Y_speed.Text = Val(f3.Text) * Val(TextBox10.Text)
            f3RAW.Text = Val(Y_speed.Text) * 2251800
            f3RAW.Text = Val(f3RAW.Text) / 65536

            LongToBytes(Val(xpulses.Text))
            XstepByte1 = btByte(0)
            XstepByte2 = btByte(1)
            XstepByte3 = btByte(2)
            XstepByte4 = btByte(3)

            LongToBytes(Val(ypulses.Text))
            YstepByte1 = btByte(0)
            YstepByte2 = btByte(1)
            YstepByte3 = btByte(2)
            YstepByte4 = btByte(3)

            LongToBytes(Val(X_Speed.Text))
            XFreqByte1 = btByte(0)
            XFreqByte2 = btByte(1)
            XFreqByte3 = btByte(2)
            XFreqByte4 = btByte(3)

            LongToBytes(Val(f3RAW.Text))
            YFreqByte1 = btByte(0)
            YFreqByte2 = btByte(1)
            YFreqByte3 = btByte(2)
            YFreqByte4 = btByte(3)

            sendit()
            GBRPM.Text = "0000"

            Y_speed.Text = Val(f4.Text) * Val(TextBox10.Text)
            f4RAW.Text = Val(Y_speed.Text) * 2251800
            f4RAW.Text = Val(f4RAW.Text) / 65536

            LongToBytes(Val(xpulses.Text))
            XstepByte1 = btByte(0)
            XstepByte2 = btByte(1)
            XstepByte3 = btByte(2)
            XstepByte4 = btByte(3)

            ' Stage four asks for 100 fewer spindle steps than the others; the text is converted
            ' to a number before the subtraction.
            LongToBytes(Val(ypulses.Text - 100))
            YstepByte1 = btByte(0)
            YstepByte2 = btByte(1)
            YstepByte3 = btByte(2)
            YstepByte4 = btByte(3)

            LongToBytes(Val(X_Speed.Text))
            XFreqByte1 = btByte(0)
            XFreqByte2 = btByte(1)
            XFreqByte3 = btByte(2)
            XFreqByte4 = btByte(3)

            LongToBytes(Val(f4RAW.Text))
            YFreqByte1 = btByte(0)
            YFreqByte2 = btByte(1)
            YFreqByte3 = btByte(2)
            YFreqByte4 = btByte(3)

            sendit()
            GBRPM.Text = "0000"

            Y_speed.Text = Val(f5.Text) * Val(TextBox10.Text)
            f5RAW.Text = Val(Y_speed.Text) * 2251800
            f5RAW.Text = Val(f5RAW.Text) / 65536

            LongToBytes(Val(xpulses.Text))
            XstepByte1 = btByte(0)
            XstepByte2 = btByte(1)
            XstepByte3 = btByte(2)
            XstepByte4 = btByte(3)

            LongToBytes(Val(ypulses.Text))
            YstepByte1 = btByte(0)
            YstepByte2 = btByte(1)
            YstepByte3 = btByte(2)
            YstepByte4 = btByte(3)

            LongToBytes(Val(X_Speed.Text))
            XFreqByte1 = btByte(0)
            XFreqByte2 = btByte(1)
            XFreqByte3 = btByte(2)
            XFreqByte4 = btByte(3)

            LongToBytes(Val(f5RAW.Text))
            YFreqByte1 = btByte(0)
            YFreqByte2 = btByte(1)
            YFreqByte3 = btByte(2)
            YFreqByte4 = btByte(3)

            sendit()
            GBRPM.Text = "0000"

            ' Delay pumps events, so OnRead keeps updating the displays and STOP can still be
            ' clicked during these 3 seconds.
            Delay(3000)


        End If
        
        GroupBox13.Enabled = True
        
' Reached on every path, including the unplugged case, so STOP is never left enabled.
guessit:
        Button12.Enabled = False
    End Sub

    ''' <summary>
    ''' Opens the SaveBobbin form.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        SaveBobbin.Show()
    End Sub

    ''' <summary>
    ''' Refills both preset lists; without a "created" value under the settings key both lists get
    ''' only the placeholder, otherwise PrintKeys lists the saved presets.
    ''' </summary>
    Public Sub enreg()
        ComboBox1.Items.Clear()
        ComboBox2.Items.Clear()
        If My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\", "created", Nothing) Is Nothing Then
            ComboBox1.Items.Add("Nothing Saved Yet")
            ComboBox1.SelectedIndex = 0
            ComboBox2.Items.Add("Nothing Saved Yet")
            ComboBox2.SelectedIndex = 0
        Else
            Dim rkey As Microsoft.Win32.RegistryKey
            rkey = Registry.CurrentUser.OpenSubKey("Software\CyvaLor\Mini Coil Winder\")
            ' PrintKeys also sets regcount, which ComboBox1_SelectedIndexChanged checks before
            ' reading a preset.
            PrintKeys(rkey)
            rkey.Close()
        End If
    End Sub

    ''' <summary>
    ''' Each subkey name is one preset and goes into both lists, in the order GetSubKeyNames
    ''' returns.
    ''' </summary>
    Private Sub PrintKeys(ByVal rkey As Microsoft.Win32.RegistryKey)
        regcount = 0
        For Each sname As String In rkey.GetSubKeyNames()
            regcount = regcount + 1
            ComboBox1.Items.Add(sname)
            ComboBox2.Items.Add(sname)
        Next

        ' With the key present but no presets, the placeholder is shown and the wire size, wind
        ' count and speed fields get default values. When presets exist no item is selected here.
        If regcount = 0 Then
            ComboBox1.Items.Add("Nothing Saved Yet")
            ComboBox2.Items.Add("Nothing Saved Yet")
            GBWireSize1.Text = "0.0250"
            GBTotalWinds.Text = "400"
            SpeedGB.Text = "20"
            ComboBox1.SelectedIndex = 0
            ComboBox2.SelectedIndex = 0
        End If


    End Sub
    Sub setit()


    End Sub


    ''' <summary>
    ''' Deletes the preset selected in ComboBox1 after confirmation, then reloads both lists.
    ''' </summary>
    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        Dim answer As Object
        ' The placeholder is not a subkey, so trying to delete it would fail.
        If ComboBox1.SelectedItem = "Nothing Saved Yet" Then
            MsgBox("There are no saved items to remove")
            GoTo bypassit
        End If

        ' Set the message box MessageBoxButtons.
        answer = MessageBox.Show("Are you sure you want to delete " & ComboBox1.SelectedItem & " from the list?", "***** Warning *****", MessageBoxButtons.YesNo)

        ' Check to see which button the user clicked.
        If answer = DialogResult.No Then
            ' No button was clicked, so exit the subroutine (don't do anything).
            Exit Sub
        ElseIf answer = DialogResult.Yes Then
            'Delete File Here
            Dim key As Microsoft.Win32.RegistryKey
            ' The key is opened writable, which DeleteSubKey needs.
            key = Registry.CurrentUser.OpenSubKey("Software\CyvaLor\Mini Coil Winder", True)
            ' With True as the second argument, a missing subkey raises an exception.
            key.DeleteSubKey(ComboBox1.SelectedItem, True)
            key.Close()

            ' Selecting index 0 after the reload raises SelectedIndexChanged, which loads the
            ' first remaining preset or, with none left, stores the placeholder as LastSelected.
            enreg()
            ComboBox1.SelectedIndex = 0
            ComboBox2.SelectedIndex = 0
        End If

bypassit:

    End Sub


    ''' <summary>
    ''' Loads every stored value of the selected preset into the form; regcount &gt; 0 keeps it from
    ''' reading the placeholder as a subkey name.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        If regcount > 0 Then
            Dim temp As String
            temp = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\" & ComboBox1.SelectedItem, "notes", Nothing)
            notes.Text = temp
            temp = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\" & ComboBox1.SelectedItem, "WireSize", Nothing)
            GBWireSize1.Text = temp
            temp = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\" & ComboBox1.SelectedItem, "ACWireSize", Nothing)
            Bwire.Text = temp

            temp = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\" & ComboBox1.SelectedItem, "Winds", Nothing)
            GBTotalWinds.Text = temp
            temp = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\" & ComboBox1.SelectedItem, "Bobbinheight", Nothing)

            GBBobbinHeight.Text = temp
            temp = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\" & ComboBox1.SelectedItem, "BobbinWidth", Nothing)

            width.Text = temp
            temp = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\" & ComboBox1.SelectedItem, "BobbinLength", Nothing)

            BLength.Text = temp
            temp = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\" & ComboBox1.SelectedItem, "Resistance", Nothing)

            resistance.Text = temp
            temp = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\" & ComboBox1.SelectedItem, "ramppause", Nothing)

            ramppause.Text = temp
            temp = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\" & ComboBox1.SelectedItem, "BobbinDirection", Nothing)

            ' A BobbinDirection of 0 selects counter-clockwise and any other value clockwise; the
            ' other three flags below pick their first option only on 1.
            If temp = 0 Then
                DIRCCW.Checked = True
            Else
                DIRCW.Checked = True
            End If
            temp = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\" & ComboBox1.SelectedItem, "override", Nothing)

            ' Setting CheckBox1 also fires its CheckedChanged handler, which enables or disables
            ' the ramp fields.
            If temp = 1 Then
                CheckBox1.Checked = True
            Else
                CheckBox1.Checked = False
            End If

            temp = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\" & ComboBox1.SelectedItem, "WireDirection", Nothing)

            If temp = 1 Then
                WireRight.Checked = True
            Else
                RadioButton5.Checked = True
            End If

            temp = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\" & ComboBox1.SelectedItem, "Pauselayer", Nothing)

            If temp = 1 Then
                PauseCo.Checked = True
            Else
                RadioButton7.Checked = True
            End If


            temp = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\" & ComboBox1.SelectedItem, "Speed", Nothing)

            SpeedGB.Text = temp
            ptype.Text = ComboBox1.SelectedItem

        End If

        ' Runs even for the placeholder, so frmUSB_Load can select the same item on the next
        ' start.
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder", "LastSelected", ComboBox1.SelectedItem)
        ' Refreshes the gauge shown for the Bwire size just loaded.
        mmtoawg()

    End Sub

    Private Sub ramp_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub

    ''' <summary>
    ''' Sends only the control byte with bits 0 and 2 set; the rest of BufferOut is whatever the
    ''' last sendit left there.
    ''' </summary>
    Private Sub goright() Handles Button25.Click

        bit0value = "1"

        bit2value = "1"

        datacalc.Text = bit7value & bit6value & bit5value & bit4value & bit3value & bit2value & bit1value & bit0value

        ' With the other bits clear this is "00000101", which is 5.
        databits = baseN2dec(Val(bit7value) & Val(bit6value) & Val(bit5value) & Val(bit4value) & Val(bit3value) & Val(bit2value) & Val(bit1value) & Val(bit0value), 2)

        TextBox1.Text = databits


        BufferOut(0) = 0
        BufferOut(1) = databits

        ' BufferOut(0) is the report number 0; the control byte follows at index 1.
        hidWriteEx(VendorID, ProductID, BufferOut(0))
        ' Bit 2 is cleared at once so later commands do not carry it; bit 0 stays set.
        bit2value = "0"


    End Sub

    ''' <summary>
    ''' regcount is the number of saved presets, windings the spindle steps not yet forming a whole
    ''' wind, commanddone the end flag copied from byte 15 of each progress report.
    ''' </summary>
    Private regcount, windings, countup, commanddone As Object
    ''' <summary>
    ''' Receives one HID report of 65 bytes, indices 0 to 64.
    ''' </summary>
    Dim BufferIn(64) As Byte
    ''' <summary>
    ''' Scratch output of LongToBytes, read straight after each call.
    ''' </summary>
    Dim btByte(3) As Byte
    ''' <summary>
    ''' Four-byte step counts, lowest byte first, copied by sendit into report bytes 2 to 9.
    ''' </summary>
    Private XstepByte1, XstepByte2, XstepByte3, XstepByte4, YstepByte1, YstepByte2, YstepByte3, YstepByte4 As Byte
    ''' <summary>
    ''' Frequency words, lowest byte first, copied into report bytes 10 to 17.
    ''' </summary>
    Private XFreqByte1, XFreqByte2, XFreqByte3, XFreqByte4, YFreqByte1, YFreqByte2, YFreqByte3, YFreqByte4 As Byte

    Private Sub frmUSB_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Connects to the HID library before the registry lists are built.
        ConnectToHID(Me)
        enreg()
        ' The pickup chosen last time; when none was stored the current selection stays.
        ComboBox1.SelectedItem = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder", "LastSelected", ComboBox1.SelectedItem)
    End Sub

    ''' <summary>
    ''' Releases the HID connection when the form closes.
    ''' </summary>
    Private Sub frmUSB_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        DisconnectFromHID()
    End Sub

    ''' <summary>
    ''' Only a device matching VendorID and ProductID changes the status text that play_Click
    ''' checks.
    ''' </summary>
    Public Sub OnPlugged(ByVal pHandle As Integer)
        If hidGetVendorID(pHandle) = VendorID And hidGetProductID(pHandle) = ProductID Then TextBox40.Text = "Plugged"
    End Sub

    Public Sub OnUnplugged(ByVal pHandle As Integer)
        If hidGetVendorID(pHandle) = VendorID And hidGetProductID(pHandle) = ProductID Then TextBox40.Text = "Un-Plugged"
    End Sub

    ''' <summary>
    ''' Byte 1 of each report selects its kind: 2 is the firmware answer, 1 is progress; other kinds
    ''' are ignored.
    ''' </summary>
    Public Sub OnRead(ByVal pHandle As Integer)
        If hidRead(pHandle, BufferIn(0)) = False Then Exit Sub
        If BufferIn(1) = 2 Then
            ' The firmware answer, major and minor: 1.5 or later lets winding start.
            If BufferIn(2) > 1 Or (BufferIn(2) = 1 And BufferIn(3) >= 5) Then firmware = 1 Else firmware = 0
            ' Returning replytype to 1 ends the wait loop in checkfirmware.
            replytype = 1
        ElseIf BufferIn(1) = 1 Then
            ' Progress: spindle and feeder steps since the last report, the feeder's direction, the
            ' spindle's steps per second, and whether the move has ended.
            commanddone = BufferIn(15)
            ' Byte 10 gives the feeder's direction and the steps from byte 6 are scaled by stepmm;
            ' e.g. 80 steps at 0.0125 add 1.0 mm.
            If BufferIn(10) = 1 Then
                Fpos.Text = Format(Val(Fpos.Text) + BitConverter.ToInt32(BufferIn, 6) * Val(stepmm.Text), "00.0000")
            Else
                Fpos.Text = Format(Val(Fpos.Text) - BitConverter.ToInt32(BufferIn, 6) * Val(stepmm.Text), "00.0000")
            End If
            If itisrunning = 1 Then
                ' Whole winds of stepsrev steps; the rest of a wind waits for the next report, and
                ' nothing is left over once a move has ended.
                windings = windings + BitConverter.ToInt32(BufferIn, 2)
                ' E.g. 450 saved steps with stepsrev 200 give 2 winds and leave 50.
                Dim winds As Integer = Int(windings / Val(stepsrev.Text))
                windings = windings - winds * Val(stepsrev.Text)
                If commanddone = 1 Then windings = 0
                GBwindscomplete.Text = Format(Val(GBwindscomplete.Text) + winds, "0000000")
                counterGB = counterGB + winds
                ' Steps per second x 60 / steps per wind; 400 at 200 steps per wind shows 0120.
                GBRPM.Text = Format(BitConverter.ToInt32(BufferIn, 11) * 60 / Val(stepsrev.Text), "0000")
                ' The winding loop flips bit0value at each layer; a report with no steps turns the
                ' feeder of the running move.
                If commanddone = 0 And BufferIn(10) <> Val(bit0value) Then
                    Dim turn(64) As Byte
                    ' Keeps the other control bits and puts the current bit0value in bit 0; with
                    ' BufferOut(1) at 96 and bit0value "1" the byte is 97, and all step and
                    ' frequency bytes are zero.
                    turn(1) = (BufferOut(1) And 254) Or Val(bit0value)
                    hidWriteEx(VendorID, ProductID, turn(0))
                End If
            End If
        End If
    End Sub

    Private Sub Button12_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button12.Click
        ' STOP: the routines end on stopit, and a report with no steps and the run bits off halts
        ' the winder and drops what it has queued.
        stopit = 1
        ' Only the run bits are cleared; the other control bits keep their values.
        bit5value = "0"
        bit6value = "0"
        xpulses.Text = "0"
        ypulses.Text = "0"
        ' With both step counts zero calcit fills zero step fields, and the report sendit writes
        ' carries them.
        calcit()
        sendit()
    End Sub

    Private Sub Button19_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button19.Click
        ' Resume after a pause at the end of a layer.
        pauseit = 0
        Button19.Enabled = False
    End Sub

    ''' <summary>
    ''' Asks the winder for its firmware version and waits up to 2 seconds, in 10 ms steps, for
    ''' OnRead to store the answer in firmware.
    ''' </summary>
    Private Sub checkfirmware()
        ' Bit 7 alone asks the winder for its firmware version; OnRead takes the answer.
        replytype = 2
        BufferOut(0) = 0
        BufferOut(1) = 128
        hidWriteEx(VendorID, ProductID, BufferOut(0))
        Dim waited As Integer = 0
        ' If no answer arrives in time, firmware keeps its earlier value.
        Do While replytype = 2 And waited < 2000
            Delay(10)
            waited = waited + 10
        Loop
    End Sub

    ''' <summary>
    ''' Inverts the formula in the comment below and rounds; 0.127 mm gives 36, 0.254 mm gives 36 -
    ''' 5.98, which rounds to 30.
    ''' </summary>
    Private Sub mmtoawg()
        ' The nearest gauge to the wire in Bwire: gauge n is 0.127 mm x 92 ^ ((36 - n) / 39) across.
        awgin.Text = Round(36 - 39 * Log(Val(Bwire.Text) / 0.127) / Log(92))
    End Sub

    ''' <summary>
    ''' The value must fit in 32 bits, or CInt raises an OverflowException; e.g. 3436 becomes 108,
    ''' 13, 0, 0.
    ''' </summary>
    Private Sub LongToBytes(ByVal value As Long)
        ' Lowest byte first.
        btByte = BitConverter.GetBytes(CInt(value))
    End Sub

    ''' <summary>
    ''' Fills all four step and frequency fields for sendit from xpulses, ypulses and basespeed;
    ''' e.g. basespeed 5000 with 400 feeder and 8000 spindle steps gives the feeder 250.
    ''' </summary>
    Private Sub calcit()
        ' The spindle steps at basespeed; the feeder's rate is scaled so that both axes finish
        ' together, or is basespeed when the spindle does not turn.
        Y_speed.Text = Val(basespeed.Text)
        If Val(ypulses.Text) = 0 Then
            X_Speed.Text = Val(basespeed.Text)
        Else
            X_Speed.Text = Val(basespeed.Text) * Val(xpulses.Text) / Val(ypulses.Text)
        End If
        ' Same speed-to-word scaling as play_Click: 5000 gives about 171798.7, which rounds to
        ' 171799.
        XssFreqRAW.Text = Val(X_Speed.Text) * 2251800 / 65536
        YssFreqRAW.Text = Val(Y_speed.Text) * 2251800 / 65536

        LongToBytes(Val(xpulses.Text))
        XstepByte1 = btByte(0)
        XstepByte2 = btByte(1)
        XstepByte3 = btByte(2)
        XstepByte4 = btByte(3)

        LongToBytes(Val(ypulses.Text))
        YstepByte1 = btByte(0)
        YstepByte2 = btByte(1)
        YstepByte3 = btByte(2)
        YstepByte4 = btByte(3)

        LongToBytes(Val(XssFreqRAW.Text))
        XFreqByte1 = btByte(0)
        XFreqByte2 = btByte(1)
        XFreqByte3 = btByte(2)
        XFreqByte4 = btByte(3)

        LongToBytes(Val(YssFreqRAW.Text))
        YFreqByte1 = btByte(0)
        YFreqByte2 = btByte(1)
        YFreqByte3 = btByte(2)
        YFreqByte4 = btByte(3)
    End Sub

    ''' <summary>
    ''' Bytes 2 to 17 come from the fields last filled by calcit or play_Click, so one of them must
    ''' run first or the previous command's values go out again.
    ''' </summary>
    Private Sub sendit()
        ' One command report: the control bits, the feeder and spindle steps, their frequency words,
        ' then the ramp pause and increments.
        datacalc.Text = bit7value & bit6value & bit5value & bit4value & bit3value & bit2value & bit1value & bit0value
        ' The flags are joined from bit 7 down to bit 0, so bit0value becomes the lowest bit of
        ' the control byte.
        databits = baseN2dec(Val(bit7value) & Val(bit6value) & Val(bit5value) & Val(bit4value) & Val(bit3value) & Val(bit2value) & Val(bit1value) & Val(bit0value), 2)
        TextBox1.Text = databits
        BufferOut(0) = 0
        BufferOut(1) = databits
        Dim steps() As Byte = {XstepByte1, XstepByte2, XstepByte3, XstepByte4, YstepByte1, YstepByte2, YstepByte3, YstepByte4,
            XFreqByte1, XFreqByte2, XFreqByte3, XFreqByte4, YFreqByte1, YFreqByte2, YFreqByte3, YFreqByte4}
        steps.CopyTo(BufferOut, 2)
        ' Ramp pause at bytes 18 to 21 and increments at 22 to 25, lowest byte first, so BufferOut
        ' needs at least 26 bytes.
        BitConverter.GetBytes(CInt(Val(ramppause.Text))).CopyTo(BufferOut, 18)
        BitConverter.GetBytes(CInt(Val(increments.Text))).CopyTo(BufferOut, 22)
        hidWriteEx(VendorID, ProductID, BufferOut(0))
    End Sub

    ''' <summary>
    ''' Waits ms milliseconds while pumping messages, so clicks and OnRead callbacks run during the
    ''' wait; 0 or less returns at once.
    ''' </summary>
    Private Sub Delay(ByVal ms As Integer)
        Dim watch As Stopwatch = Stopwatch.StartNew()
        ' Sleeping 1 ms per pass keeps the wait from using a full processor core.
        Do While watch.ElapsedMilliseconds < ms
            Windows.Forms.Application.DoEvents()
            System.Threading.Thread.Sleep(1)
        Loop
    End Sub

    ''' <summary>
    ''' The direction bit is chosen from the sign of Fpos: a positive position sends bit 0 as 0,
    ''' zero or negative as 1.
    ''' </summary>
    Private Sub jumptozero()
        ' A feeder-only move back over the travel shown in Fpos.
        If Val(Fpos.Text) > 0 Then bit0value = "0" Else bit0value = "1"
        ' E.g. Fpos 2.5 with stepmm 0.0125 gives "00200"; travel under half a step rounds to
        ' "00000", and then no move is sent.
        xpulses.Text = Format(Abs(Val(Fpos.Text)) / Val(stepmm.Text), "00000")
        ypulses.Text = "0"
        If Val(xpulses.Text) > 0 Then
            commanddone = 0
            calcit()
            sendit()
            ' Spins with no timeout until OnRead copies a nonzero end flag from a progress report.
            Do While commanddone = 0
                Windows.Forms.Application.DoEvents()
            Loop
        End If
        ' Reset after the move or when there was none; this overwrites any changes OnRead made to
        ' Fpos during the move.
        Fpos.Text = "00.0000"
    End Sub

End Class
