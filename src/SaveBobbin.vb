''' <summary>
''' Saves the main form frmUSB's current winding settings as a named subkey under the program's key
''' in HKEY_CURRENT_USER. On load, the name box is filled from frmUSB.ComboBox1, or with a prompt
''' text when that shows the placeholder. On save, the prompt text and empty names are rejected.
''' PrintKeys then scans the existing subkeys and sets the shared passit flag to 1 if the user
''' declines an overwrite. Only while passit stays 0 are the values written, frmUSB.enreg called,
''' both combo boxes pointed at the name and the form closed.
''' </summary>
Public Class SaveBobbin
    ''' <summary>
    ''' Reset to 0 before each scan and set to 1 by PrintKeys on a refused overwrite; writing
    ''' happens only while it is 0.
    ''' </summary>
    Dim passit As Object
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' SetValue creates the parent key if it is absent, so OpenSubKey below returns a key
        ' rather than Nothing before Close is called.
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder", "created", 1)
        ' The load-time prompt counts as no name, and the box is cleared so the user types afresh.
        If TextBox1.Text = "Please Enter new name. EG Coil1" Or TextBox1.Text = "" Then
            TextBox1.Text = ""
            MsgBox(" Please Enter a Unique Name/Description in the Box")
        Else
            ' Cleared so a refusal from an earlier click does not block a save under a new name.
            passit = 0
            Dim cRegkey As Microsoft.Win32.RegistryKey
            cRegkey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("Software\CyvaLor\Mini Coil Winder\")
            PrintKeys(cRegkey)
            cRegkey.Close()
            If passit = 0 Then
                My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder", "created", 1)
                My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\" + Me.TextBox1.Text, "Created", 1)
                ' Val reads the leading number, so "0.2mm" gives 0.2 and non-numeric text gives 0.
                ' The Double result is stored as a string value, while the integer flags are
                ' stored as DWORDs.
                My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\" + Me.TextBox1.Text, "WireSize", Val(frmUSB.GBWireSize1.Text))
                My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\" + Me.TextBox1.Text, "ACWireSize", Val(frmUSB.Bwire.Text))
                My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\" + Me.TextBox1.Text, "Winds", Val(frmUSB.GBTotalWinds.Text))
                My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\" + Me.TextBox1.Text, "Bobbinheight", Val(frmUSB.GBBobbinHeight.Text))
                My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\" + Me.TextBox1.Text, "BobbinWidth", Val(frmUSB.width.Text))
                My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\" + Me.TextBox1.Text, "BobbinLength", Val(frmUSB.BLength.Text))
                ' Resistance, notes and ramppause are stored as the raw text, without Val.
                My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\" + Me.TextBox1.Text, "Resistance", frmUSB.resistance.Text)
                My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\" + Me.TextBox1.Text, "notes", frmUSB.notes.Text)
                ' Each check box or radio state is stored as 1 or 0.
                If frmUSB.CheckBox1.Checked Then
                    My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\" + Me.TextBox1.Text, "override", 1)
                Else
                    My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\" + Me.TextBox1.Text, "override", 0)
                End If
                My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\" + Me.TextBox1.Text, "ramppause", frmUSB.ramppause.Text)
                If frmUSB.DIRCW.Checked Then
                    My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\" + Me.TextBox1.Text, "BobbinDirection", 1)
                Else
                    My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\" + Me.TextBox1.Text, "BobbinDirection", 0)
                End If
                If frmUSB.WireRight.Checked Then
                    My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\" + Me.TextBox1.Text, "WireDirection", 1)
                Else
                    My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\" + Me.TextBox1.Text, "WireDirection", 0)
                End If
                If frmUSB.PauseCo.Checked Then
                    My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\" + Me.TextBox1.Text, "Pauselayer", 1)
                Else
                    My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\" + Me.TextBox1.Text, "Pauselayer", 0)
                End If
                My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\" + Me.TextBox1.Text, "Speed", Val(frmUSB.SpeedGB.Text))
                ' These run after every value is written and before Close.
                frmUSB.enreg()
                frmUSB.ComboBox1.SelectedItem = TextBox1.Text
                frmUSB.ComboBox2.SelectedItem = TextBox1.Text
                ' Reached only on a successful save; after a refused overwrite the form stays open
                ' for another name.
                Me.Close()
            End If
        End If
    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
    Private Sub SaveBobbin_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The placeholder entry in the combo box means nothing is stored yet.
        If frmUSB.ComboBox1.SelectedItem = "Nothing Saved Yet" Then
            TextBox1.Text = "Please Enter new name. EG Coil1"
        Else
            ' Prefills the selected name, so saving unchanged triggers the overwrite question.
            TextBox1.Text = frmUSB.ComboBox1.SelectedItem
        End If

    End Sub
    ''' <summary>
    ''' Asks once for each subkey whose name equals the entered text, in any letter case, as the
    ''' registry matches key names; only No sets passit, while Yes
    ''' leaves it 0 so the entry is overwritten.
    ''' </summary>
    Private Sub PrintKeys(ByVal rkey As Microsoft.Win32.RegistryKey)
        Dim s As String
        Dim reply As Object
        For Each s In rkey.GetSubKeyNames()
            ' Lower-casing both sides makes "Coil1" match an existing "COIL1".
            If LCase(s) = LCase(TextBox1.Text) Then
                reply = MessageBox.Show(TextBox1.Text + " already exists, do you want to overwrite?", "***** Warning *****", System.Windows.Forms.MessageBoxButtons.YesNo)
                If reply = Windows.Forms.DialogResult.No Then
                    passit = 1
                ElseIf reply = Windows.Forms.DialogResult.Yes Then
                End If
            End If
        Next

    End Sub
End Class
