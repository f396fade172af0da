Partial Public Class frmUSB
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Writes a fixed set of winding presets under the current user's hive, one subkey per preset,
    ''' then reselects the first entry in both combo boxes. Nothing here catches exceptions. If any
    ''' write fails, for example when the key cannot be written, the presets already written stay in
    ''' place and the steps after the failed write do not run.
    ''' </summary>
    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click

        ' Registry.SetValue needs the full hive name as the first path segment, and it creates any
        ' missing keys along the path. HKEY_CURRENT_USER keeps the presets per Windows user and
        ' needs no administrator rights to write.
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder", "created", 1)

        ' The SetValue just above creates this key when it is missing, so OpenSubKey finds it here
        ' instead of returning Nothing. Moving this open ahead of that write would pass Nothing to
        ' PrintKeys on a first run, and the Close below would then throw. No writable flag is
        ' passed, so the key is opened read-only.
        Dim rkey As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("Software\CyvaLor\Mini Coil Winder\")

        ' Calls PrintKeys with the root key before this click writes any preset, so the key it
        ' gets holds no preset subkeys unless an earlier click already created them. Nothing here
        ' catches exceptions, so an exception thrown from PrintKeys skips the Close call below and
        ' every preset write after it.
        PrintKeys(rkey)

        ' PrintKeys receives this open key, so the key is closed only after that call returns. The
        ' writes below do not use this handle.
        rkey.Close()


        ' Writing an existing value overwrites it. Running this again resets every preset below to
        ' these figures and discards any edits made to them under the same names. Subkeys with
        ' other names are left untouched.
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder", "created", 1)
        ' Each preset is one subkey, and its name is the preset's only identifier. Renaming a
        ' preset here writes a new subkey and leaves the old one in place. Value names ignore
        ' case, so "Created" here and "created" on the root key are matched the same way on
        ' reading.
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\Example to show Ramping Over Ride", "Created", 1)
        ' Only this preset writes a notes value and sets override to 1. Every other preset below
        ' sets override to 0 and writes no notes.
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\Example to show Ramping Over Ride", "notes", "This is an example on how overriding the ramping can help give a slower starting ramp. To get to higher speeds above 20% you will need to let the software choose.")
        ' Integer arguments are stored as REG_DWORD and quoted ones as REG_SZ. So in every preset,
        ' Created, BobbinDirection, WireDirection, Speed, override and ramppause are numbers,
        ' while WireSize, ACWireSize, Winds, the three bobbin sizes and Resistance are text. Keep
        ' each value name the same kind in every preset so they all read back alike.
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\Example to show Ramping Over Ride", "WireSize", "0.1")
        ' The example is the only preset whose ACWireSize equals its WireSize. Every later preset
        ' pairs "0.0625" with either "0.0635" or "0.0558".
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\Example to show Ramping Over Ride", "ACWireSize", "0.1")
        ' At 200 turns this is the smallest Winds figure written here. The next smallest is 5000,
        ' so the example sits far below every other preset.
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\Example to show Ramping Over Ride", "Winds", "200")
        ' Whole-number sizes are written here without a decimal part, as "10", "5" and "20", while
        ' later presets write "13.0", "8.0" or "59.0". So the stored text for the same kind of
        ' figure does not follow one format.
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\Example to show Ramping Over Ride", "Bobbinheight", "10")
        ' A width of 5 appears only in this preset. The other presets use 4.0, 4.8, 6.2 or 6.5.
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\Example to show Ramping Over Ride", "BobbinWidth", "5")
        ' A length of 20 lies well outside the range of the other presets, which runs from 34.0 up
        ' to 71.0.
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\Example to show Ramping Over Ride", "BobbinLength", "20")
        ' Every preset writes the Integer 1 for both BobbinDirection and WireDirection. Only these
        ' two DWORDs would have to change for a preset with a different value.
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\Example to show Ramping Over Ride", "BobbinDirection", 1)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\Example to show Ramping Over Ride", "WireDirection", 1)
        ' Resistance is text with a trailing K, such as "0K" here or "5.76K" below, so it is not a
        ' plain number as stored.
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\Example to show Ramping Over Ride", "Resistance", "0K")
        ' Speed 600 and ramppause 100 are the same in every preset, so override and the notes
        ' value are the only ramping settings that differ between presets.
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\Example to show Ramping Over Ride", "Speed", 600)
        ' Override comes after Speed and before ramppause in every block. A write that fails here
        ' leaves this preset with a Speed value but no override or ramppause from this run.
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\Example to show Ramping Over Ride", "override", 1)
        ' After this write the example subkey holds fourteen values, one more than each preset
        ' below, because only this preset carries notes.
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\Example to show Ramping Over Ride", "ramppause", 100)


        ' This is the third write of the same root value in this click. Each one writes 1 over 1,
        ' so when the two above succeed this write changes nothing. It still runs before any
        ' preset after the example is written.
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder", "created", 1)
        ' The fourteen year-named presets from here through 1967 share wire sizes and the bobbin
        ' of 10.8 by 4.8 by 57.5. They differ only in Winds and Resistance: for example 7956 turns
        ' and "5.76K" here, against 8350 turns and "6.20K" for 1958.
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1954 Strat", "Created", 1)
        ' WireSize is "0.0625" in every preset after the example. ACWireSize is "0.0635" in most
        ' of them and "0.0558" in five: the first bridge preset with a 13.0 height, both presets
        ' with a 12.7 height, and both presets with a 56.0 length.
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1954 Strat", "WireSize", "0.0625")
        ' Decimal figures are fixed strings with a dot separator. They are stored the same
        ' whatever the Windows number format is.
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1954 Strat", "ACWireSize", "0.0635")
        ' Each Registry.SetValue call opens the key from its full path, writes one value and
        ' disposes the key again. No handle is held between these writes, and every line resolves
        ' the whole path anew.
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1954 Strat", "Winds", "7956")
        ' Bobbinheight is spelled with a lower-case h in every preset. Case does not matter for
        ' value names, but any other spelling would be a separate value.
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1954 Strat", "Bobbinheight", "10.8")
        ' The 4.8 width is shared by the year-named presets, the three 13.0-height presets, the
        ' two 12.7-height presets, the two 13.5-height presets and the 8.0-height preset. Only the
        ' example and the presets with 4.0, 6.2 or 6.5 widths differ.
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1954 Strat", "BobbinWidth", "4.8")
        ' Only the fourteen year-named presets use 57.5. The nearest other length is 57.0, which
        ' two later presets use.
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1954 Strat", "BobbinLength", "57.5")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1954 Strat", "BobbinDirection", 1)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1954 Strat", "WireDirection", 1)
        ' The same text, "5.76K", is written again for a later preset with 7630 turns against 7956
        ' here. Equal Resistance strings therefore do not mean equal turn counts, and nothing here
        ' derives one from the other.
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1954 Strat", "Resistance", "5.76K")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1954 Strat", "Speed", 600)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1954 Strat", "override", 0)
        ' Ramppause is the last value in every block. In a run where this subkey did not exist
        ' before, a ramppause value that is present shows that every earlier write in the block
        ' succeeded, because the first exception would have stopped the handler.
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1954 Strat", "ramppause", 100)

        ' Created is the first value in every block. If a later write in this block fails, the
        ' subkey stays in place with Created set to 1 but some values missing, so Created alone
        ' does not show that a preset is complete.
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1955 Strat", "Created", 1)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1955 Strat", "WireSize", "0.0625")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1955 Strat", "ACWireSize", "0.0635")
        ' This preset has 7844 turns, 112 fewer than the block above, yet its "5.89K" is higher
        ' than that block's "5.76K". The two figures are separate literals with no computed link.
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1955 Strat", "Winds", "7844")
        ' The height 10.8 is repeated as a literal in each year-named block rather than taken from
        ' one place. A typo in one block would give that preset alone a different bobbin.
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1955 Strat", "Bobbinheight", "10.8")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1955 Strat", "BobbinWidth", "4.8")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1955 Strat", "BobbinLength", "57.5")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1955 Strat", "BobbinDirection", 1)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1955 Strat", "WireDirection", 1)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1955 Strat", "Resistance", "5.89K")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1955 Strat", "Speed", 600)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1955 Strat", "override", 0)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1955 Strat", "ramppause", 100)


        ' The bobbin and wire figures here match the two year-named presets above. To change the
        ' shared bobbin for the whole group, each of the fourteen blocks must be edited, because
        ' there is no single copy to change.
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1956 Strat", "Created", 1)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1956 Strat", "WireSize", "0.0625")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1956 Strat", "ACWireSize", "0.0635")
        ' The Winds text is a plain integer string in every preset and never has a decimal part,
        ' unlike the size strings.
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1956 Strat", "Winds", "8012")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1956 Strat", "Bobbinheight", "10.8")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1956 Strat", "BobbinWidth", "4.8")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1956 Strat", "BobbinLength", "57.5")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1956 Strat", "BobbinDirection", 1)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1956 Strat", "WireDirection", 1)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1956 Strat", "Resistance", "5.98K")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1956 Strat", "Speed", 600)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1956 Strat", "override", 0)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1956 Strat", "ramppause", 100)

        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1957 Strat", "Created", 1)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1957 Strat", "WireSize", "0.0625")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1957 Strat", "ACWireSize", "0.0635")
        ' Across the year-named group Winds runs from 7626 to 8350, a spread of 724 turns.
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1957 Strat", "Winds", "8105")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1957 Strat", "Bobbinheight", "10.8")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1957 Strat", "BobbinWidth", "4.8")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1957 Strat", "BobbinLength", "57.5")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1957 Strat", "BobbinDirection", 1)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1957 Strat", "WireDirection", 1)
        ' Resistance in the year-named group ranges from "5.76K" up to "6.37K", always written
        ' with the trailing K.
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1957 Strat", "Resistance", "6.02K")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1957 Strat", "Speed", 600)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1957 Strat", "override", 0)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1957 Strat", "ramppause", 100)


        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1958 Strat", "Created", 1)
        ' WireSize "0.0625" is repeated in all twenty-eight blocks after the example and is never
        ' computed. Changing the wire for every preset means editing each block.
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1958 Strat", "WireSize", "0.0625")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1958 Strat", "ACWireSize", "0.0635")
        ' At 8350 turns this block has the highest Winds in the year-named group, yet its "6.20K"
        ' is below the "6.37K" written later for 8318 turns.
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1958 Strat", "Winds", "8350")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1958 Strat", "Bobbinheight", "10.8")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1958 Strat", "BobbinWidth", "4.8")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1958 Strat", "BobbinLength", "57.5")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1958 Strat", "BobbinDirection", 1)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1958 Strat", "WireDirection", 1)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1958 Strat", "Resistance", "6.20K")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1958 Strat", "Speed", 600)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1958 Strat", "override", 0)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1958 Strat", "ramppause", 100)

        ' Every block after the example writes the same thirteen values from Created to ramppause
        ' in this order. A new preset that writes all thirteen, with each value of the same kind,
        ' matches the others.
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1959 Strat", "Created", 1)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1959 Strat", "WireSize", "0.0625")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1959 Strat", "ACWireSize", "0.0635")
        ' This preset has fewer turns than the first year-named preset, 7925 against 7956, but a
        ' higher Resistance, "5.95K" against "5.76K".
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1959 Strat", "Winds", "7925")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1959 Strat", "Bobbinheight", "10.8")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1959 Strat", "BobbinWidth", "4.8")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1959 Strat", "BobbinLength", "57.5")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1959 Strat", "BobbinDirection", 1)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1959 Strat", "WireDirection", 1)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1959 Strat", "Resistance", "5.95K")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1959 Strat", "Speed", 600)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1959 Strat", "override", 0)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1959 Strat", "ramppause", 100)

        ' Five subkey names later in this handler begin with the same four digits as this one. Key
        ' names collide only when the whole name matches, ignoring case, so these stay separate
        ' presets.
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1960 Strat", "Created", 1)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1960 Strat", "WireSize", "0.0625")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1960 Strat", "ACWireSize", "0.0635")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1960 Strat", "Winds", "8293")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1960 Strat", "Bobbinheight", "10.8")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1960 Strat", "BobbinWidth", "4.8")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1960 Strat", "BobbinLength", "57.5")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1960 Strat", "BobbinDirection", 1)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1960 Strat", "WireDirection", 1)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1960 Strat", "Resistance", "6.33K")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1960 Strat", "Speed", 600)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1960 Strat", "override", 0)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1960 Strat", "ramppause", 100)


        ' If two blocks used the same subkey name, the later block would overwrite the earlier
        ' block's values and only one preset would remain. Every name written in this handler is
        ' distinct.
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1961 Strat", "Created", 1)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1961 Strat", "WireSize", "0.0625")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1961 Strat", "ACWireSize", "0.0635")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1961 Strat", "Winds", "8119")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1961 Strat", "Bobbinheight", "10.8")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1961 Strat", "BobbinWidth", "4.8")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1961 Strat", "BobbinLength", "57.5")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1961 Strat", "BobbinDirection", 1)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1961 Strat", "WireDirection", 1)
        ' The "6.19K" here and the "6.20K" of an earlier block differ by 0.01 in the text, while
        ' their turn counts differ by 231, 8119 against 8350.
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1961 Strat", "Resistance", "6.19K")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1961 Strat", "Speed", 600)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1961 Strat", "override", 0)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1961 Strat", "ramppause", 100)


        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1962 Strat", "Created", 1)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1962 Strat", "WireSize", "0.0625")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1962 Strat", "ACWireSize", "0.0635")
        ' This preset has 8220 turns with "6.22K", against 8350 turns with "6.20K" earlier. More
        ' turns does not mean a higher Resistance string here.
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1962 Strat", "Winds", "8220")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1962 Strat", "Bobbinheight", "10.8")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1962 Strat", "BobbinWidth", "4.8")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1962 Strat", "BobbinLength", "57.5")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1962 Strat", "BobbinDirection", 1)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1962 Strat", "WireDirection", 1)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1962 Strat", "Resistance", "6.22K")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1962 Strat", "Speed", 600)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1962 Strat", "override", 0)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1962 Strat", "ramppause", 100)

        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1963 Strat", "Created", 1)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1963 Strat", "WireSize", "0.0625")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1963 Strat", "ACWireSize", "0.0635")
        ' At 8318 turns this block has the second highest Winds in the year-named group, and its
        ' "6.37K" below is the highest Resistance of that group.
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1963 Strat", "Winds", "8318")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1963 Strat", "Bobbinheight", "10.8")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1963 Strat", "BobbinWidth", "4.8")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1963 Strat", "BobbinLength", "57.5")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1963 Strat", "BobbinDirection", 1)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1963 Strat", "WireDirection", 1)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1963 Strat", "Resistance", "6.37K")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1963 Strat", "Speed", 600)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1963 Strat", "override", 0)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1963 Strat", "ramppause", 100)

        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1964 Strat", "Created", 1)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1964 Strat", "WireSize", "0.0625")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1964 Strat", "ACWireSize", "0.0635")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1964 Strat", "Winds", "7980")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1964 Strat", "Bobbinheight", "10.8")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1964 Strat", "BobbinWidth", "4.8")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1964 Strat", "BobbinLength", "57.5")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1964 Strat", "BobbinDirection", 1)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1964 Strat", "WireDirection", 1)
        ' This preset stores 7980 turns with "6.25K", a higher Resistance than the "6.02K" stored
        ' for 8105 turns earlier.
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1964 Strat", "Resistance", "6.25K")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1964 Strat", "Speed", 600)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1964 Strat", "override", 0)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1964 Strat", "ramppause", 100)

        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1965 Strat", "Created", 1)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1965 Strat", "WireSize", "0.0625")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1965 Strat", "ACWireSize", "0.0635")
        ' At 7626 turns this block has the lowest Winds in the year-named group.
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1965 Strat", "Winds", "7626")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1965 Strat", "Bobbinheight", "10.8")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1965 Strat", "BobbinWidth", "4.8")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1965 Strat", "BobbinLength", "57.5")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1965 Strat", "BobbinDirection", 1)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1965 Strat", "WireDirection", 1)
        ' This Resistance carries one decimal, "5.8K", while most year-named presets carry two. So
        ' the number of digits in these strings varies.
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1965 Strat", "Resistance", "5.8K")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1965 Strat", "Speed", 600)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1965 Strat", "override", 0)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1965 Strat", "ramppause", 100)

        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1966 Strat", "Created", 1)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1966 Strat", "WireSize", "0.0625")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1966 Strat", "ACWireSize", "0.0635")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1966 Strat", "Winds", "7630")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1966 Strat", "Bobbinheight", "10.8")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1966 Strat", "BobbinWidth", "4.8")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1966 Strat", "BobbinLength", "57.5")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1966 Strat", "BobbinDirection", 1)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1966 Strat", "WireDirection", 1)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1966 Strat", "Resistance", "5.76K")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1966 Strat", "Speed", 600)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1966 Strat", "override", 0)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1966 Strat", "ramppause", 100)

        ' This is the last of the fourteen year-named blocks. The presets after it change the
        ' bobbin figures and, in five of them, ACWireSize.
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1967 Strat", "Created", 1)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1967 Strat", "WireSize", "0.0625")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1967 Strat", "ACWireSize", "0.0635")
        ' This preset has 7656 turns with "5.88K", higher in both figures than the two blocks
        ' before it, 7626 with "5.8K" and 7630 with "5.76K".
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1967 Strat", "Winds", "7656")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1967 Strat", "Bobbinheight", "10.8")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1967 Strat", "BobbinWidth", "4.8")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1967 Strat", "BobbinLength", "57.5")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1967 Strat", "BobbinDirection", 1)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1967 Strat", "WireDirection", 1)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1967 Strat", "Resistance", "5.88K")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1967 Strat", "Speed", 600)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1967 Strat", "override", 0)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1967 Strat", "ramppause", 100)

        ' The three bridge presets that follow use a 13.0 by 4.8 by 59.0 bobbin. The two neck
        ' presets after them use 12.7 by 4.8 by 52.5.
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1950-1951 Tele Bridge", "Created", 1)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1950-1951 Tele Bridge", "WireSize", "0.0625")
        ' This is one of the five presets with ACWireSize "0.0558" while WireSize stays "0.0625".
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1950-1951 Tele Bridge", "ACWireSize", "0.0558")
        ' This preset stores 8000 turns with "8.0K". The same pair appears in two later presets
        ' that have different bobbins, so identical Winds and Resistance do not imply the same
        ' bobbin.
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1950-1951 Tele Bridge", "Winds", "8000")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1950-1951 Tele Bridge", "Bobbinheight", "13.0")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1950-1951 Tele Bridge", "BobbinWidth", "4.8")
        ' Only the three presets with a 13.0 height use the 59.0 length.
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1950-1951 Tele Bridge", "BobbinLength", "59.0")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1950-1951 Tele Bridge", "BobbinDirection", 1)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1950-1951 Tele Bridge", "WireDirection", 1)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1950-1951 Tele Bridge", "Resistance", "8.0K")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1950-1951 Tele Bridge", "Speed", 600)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1950-1951 Tele Bridge", "override", 0)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1950-1951 Tele Bridge", "ramppause", 100)

        ' This block differs from the one above in ACWireSize, Winds and Resistance, and its
        ' bobbin figures match.
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1951-1964 Tele Bridge", "Created", 1)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1951-1964 Tele Bridge", "WireSize", "0.0625")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1951-1964 Tele Bridge", "ACWireSize", "0.0635")
        ' This preset has 9200 turns with "7.5K", below the "8.0K" stored for 8000 turns just
        ' above on the same bobbin, so Resistance here is not scaled from Winds.
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1951-1964 Tele Bridge", "Winds", "9200")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1951-1964 Tele Bridge", "Bobbinheight", "13.0")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1951-1964 Tele Bridge", "BobbinWidth", "4.8")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1951-1964 Tele Bridge", "BobbinLength", "59.0")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1951-1964 Tele Bridge", "BobbinDirection", 1)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1951-1964 Tele Bridge", "WireDirection", 1)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1951-1964 Tele Bridge", "Resistance", "7.5K")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1951-1964 Tele Bridge", "Speed", 600)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1951-1964 Tele Bridge", "override", 0)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1951-1964 Tele Bridge", "ramppause", 100)

        ' This is the third block with the 13.0 by 4.8 by 59.0 bobbin. Its subkey name shares its
        ' year range with a later 12.7-height preset, and the different ending keeps the two names
        ' distinct.
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1960-1970 Tele Bridge", "Created", 1)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1960-1970 Tele Bridge", "WireSize", "0.0625")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1960-1970 Tele Bridge", "ACWireSize", "0.0635")
        ' This preset has 7800 turns with "6.4K". The later 12.7-height preset with the same year
        ' range also has 7800 turns but stores "6.9K".
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1960-1970 Tele Bridge", "Winds", "7800")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1960-1970 Tele Bridge", "Bobbinheight", "13.0")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1960-1970 Tele Bridge", "BobbinWidth", "4.8")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1960-1970 Tele Bridge", "BobbinLength", "59.0")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1960-1970 Tele Bridge", "BobbinDirection", 1)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1960-1970 Tele Bridge", "WireDirection", 1)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1960-1970 Tele Bridge", "Resistance", "6.4K")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1960-1970 Tele Bridge", "Speed", 600)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1960-1970 Tele Bridge", "override", 0)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1960-1970 Tele Bridge", "ramppause", 100)

        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1950-1960 Tele Neck", "Created", 1)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1950-1960 Tele Neck", "WireSize", "0.0625")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1950-1960 Tele Neck", "ACWireSize", "0.0558")
        ' This preset has 8000 turns, as in the first 13.0-height preset, but stores "7.7K"
        ' instead of "8.0K", on a lower and shorter bobbin.
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1950-1960 Tele Neck", "Winds", "8000")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1950-1960 Tele Neck", "Bobbinheight", "12.7")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1950-1960 Tele Neck", "BobbinWidth", "4.8")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1950-1960 Tele Neck", "BobbinLength", "52.5")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1950-1960 Tele Neck", "BobbinDirection", 1)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1950-1960 Tele Neck", "WireDirection", 1)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1950-1960 Tele Neck", "Resistance", "7.7K")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1950-1960 Tele Neck", "Speed", 600)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1950-1960 Tele Neck", "override", 0)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1950-1960 Tele Neck", "ramppause", 100)


        ' This preset pairs with the one above, with the same ACWireSize "0.0558" and the same
        ' bobbin. The two differ only in Winds, 7800 against 8000, and Resistance, "6.9K" against
        ' "7.7K".
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1960-1970 Tele Neck", "Created", 1)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1960-1970 Tele Neck", "WireSize", "0.0625")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1960-1970 Tele Neck", "ACWireSize", "0.0558")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1960-1970 Tele Neck", "Winds", "7800")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1960-1970 Tele Neck", "Bobbinheight", "12.7")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1960-1970 Tele Neck", "BobbinWidth", "4.8")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1960-1970 Tele Neck", "BobbinLength", "52.5")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1960-1970 Tele Neck", "BobbinDirection", 1)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1960-1970 Tele Neck", "WireDirection", 1)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1960-1970 Tele Neck", "Resistance", "6.9K")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1960-1970 Tele Neck", "Speed", 600)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1960-1970 Tele Neck", "override", 0)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1960-1970 Tele Neck", "ramppause", 100)

        ' These two bass presets share 9000 turns, a 13.5 height and a 4.8 width. They differ in
        ' BobbinLength, 68.0 against 71.0, and Resistance, "9.2K" against "9.5K".
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1960 Jazz Bass Neck", "Created", 1)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1960 Jazz Bass Neck", "WireSize", "0.0625")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1960 Jazz Bass Neck", "ACWireSize", "0.0635")
        ' The 9000 here and the 9000 in the next block are separate literals, so editing one
        ' preset's Winds does not change the other.
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1960 Jazz Bass Neck", "Winds", "9000")
        ' 13.5 is the greatest Bobbinheight written here, and only these two presets use it.
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1960 Jazz Bass Neck", "Bobbinheight", "13.5")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1960 Jazz Bass Neck", "BobbinWidth", "4.8")
        ' 68.0 and the 71.0 in the next block are the only lengths above 59.0 in this handler.
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1960 Jazz Bass Neck", "BobbinLength", "68.0")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1960 Jazz Bass Neck", "BobbinDirection", 1)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1960 Jazz Bass Neck", "WireDirection", 1)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1960 Jazz Bass Neck", "Resistance", "9.2K")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1960 Jazz Bass Neck", "Speed", 600)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1960 Jazz Bass Neck", "override", 0)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1960 Jazz Bass Neck", "ramppause", 100)


        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1960 Jazz Bass Bridge", "Created", 1)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1960 Jazz Bass Bridge", "WireSize", "0.0625")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1960 Jazz Bass Bridge", "ACWireSize", "0.0635")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1960 Jazz Bass Bridge", "Winds", "9000")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1960 Jazz Bass Bridge", "Bobbinheight", "13.5")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1960 Jazz Bass Bridge", "BobbinWidth", "4.8")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1960 Jazz Bass Bridge", "BobbinLength", "71.0")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1960 Jazz Bass Bridge", "BobbinDirection", 1)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1960 Jazz Bass Bridge", "WireDirection", 1)
        ' "9.5K" is the highest Resistance written here, and it belongs to the longest bobbin,
        ' 71.0.
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1960 Jazz Bass Bridge", "Resistance", "9.5K")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1960 Jazz Bass Bridge", "Speed", 600)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1960 Jazz Bass Bridge", "override", 0)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1960 Jazz Bass Bridge", "ramppause", 100)

        ' This block keeps the "0.0635" ACWireSize and 4.8 width of the two presets above, but its
        ' height, length, Winds and Resistance all differ.
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1960 Precision Bass", "Created", 1)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1960 Precision Bass", "WireSize", "0.0625")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1960 Precision Bass", "ACWireSize", "0.0635")
        ' This preset pairs the highest turn count here, 10000, with the shortest classic bobbin,
        ' 34.0 long and 8.0 high.
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1960 Precision Bass", "Winds", "10000")
        ' A height of 8.0 is lower than every earlier preset, and only the 6.2 and 6.5 heights
        ' that follow are lower still.
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1960 Precision Bass", "Bobbinheight", "8.0")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1960 Precision Bass", "BobbinWidth", "4.8")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1960 Precision Bass", "BobbinLength", "34.0")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1960 Precision Bass", "BobbinDirection", 1)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1960 Precision Bass", "WireDirection", 1)
        ' Its "5.75K" sits just below the "5.76K" of two year-named presets, although this preset
        ' has 10000 turns against their 7956 and 7630.
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1960 Precision Bass", "Resistance", "5.75K")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1960 Precision Bass", "Speed", 600)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1960 Precision Bass", "override", 0)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\1960 Precision Bass", "ramppause", 100)

        ' This is the first preset whose height and width are equal. Every block after it keeps
        ' the two equal, except the one with a 4.0 width.
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\Gibson P90", "Created", 1)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\Gibson P90", "WireSize", "0.0625")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\Gibson P90", "ACWireSize", "0.0635")
        ' This preset has 10000 turns, the same as the preset just above, with "8.0K" against its
        ' "5.75K".
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\Gibson P90", "Winds", "10000")
        ' Only this preset uses 6.2 for height and width, and its 56.5 length is not used anywhere
        ' else.
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\Gibson P90", "Bobbinheight", "6.2")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\Gibson P90", "BobbinWidth", "6.2")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\Gibson P90", "BobbinLength", "56.5")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\Gibson P90", "BobbinDirection", 1)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\Gibson P90", "WireDirection", 1)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\Gibson P90", "Resistance", "8.0K")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\Gibson P90", "Speed", 600)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\Gibson P90", "override", 0)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\Gibson P90", "ramppause", 100)

        ' The slash in this subkey name stays part of a single key name; only a backslash
        ' separates registry subkeys. A backslash here would instead create a nested key.
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\Gibson 1959/60 PAF", "Created", 1)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\Gibson 1959/60 PAF", "WireSize", "0.0625")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\Gibson 1959/60 PAF", "ACWireSize", "0.0635")
        ' 5000 turns is the lowest count after the example. Three presets use it, and all three
        ' have a 6.5 by 6.5 cross-section.
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\Gibson 1959/60 PAF", "Winds", "5000")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\Gibson 1959/60 PAF", "Bobbinheight", "6.5")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\Gibson 1959/60 PAF", "BobbinWidth", "6.5")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\Gibson 1959/60 PAF", "BobbinLength", "57.0")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\Gibson 1959/60 PAF", "BobbinDirection", 1)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\Gibson 1959/60 PAF", "WireDirection", 1)
        ' "3.75K" is the lowest Resistance written after the example's "0K".
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\Gibson 1959/60 PAF", "Resistance", "3.75K")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\Gibson 1959/60 PAF", "Speed", 600)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\Gibson 1959/60 PAF", "override", 0)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\Gibson 1959/60 PAF", "ramppause", 100)

        ' This preset and the next differ only in BobbinWidth, 4.0 here against 6.5 there.
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\Rickenbacker 4001 Bridge", "Created", 1)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\Rickenbacker 4001 Bridge", "WireSize", "0.0625")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\Rickenbacker 4001 Bridge", "ACWireSize", "0.0558")
        ' This preset has 8000 turns with "8.0K", the same pair as the first 13.0-height preset,
        ' on a bobbin that is lower, narrower and shorter.
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\Rickenbacker 4001 Bridge", "Winds", "8000")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\Rickenbacker 4001 Bridge", "Bobbinheight", "6.5")
        ' 4.0 is the narrowest BobbinWidth written in this handler, even below the example's 5.
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\Rickenbacker 4001 Bridge", "BobbinWidth", "4.0")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\Rickenbacker 4001 Bridge", "BobbinLength", "56.0")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\Rickenbacker 4001 Bridge", "BobbinDirection", 1)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\Rickenbacker 4001 Bridge", "WireDirection", 1)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\Rickenbacker 4001 Bridge", "Resistance", "8.0K")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\Rickenbacker 4001 Bridge", "Speed", 600)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\Rickenbacker 4001 Bridge", "override", 0)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\Rickenbacker 4001 Bridge", "ramppause", 100)


        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\Rickenbacker 4001 Toaster Neck", "Created", 1)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\Rickenbacker 4001 Toaster Neck", "WireSize", "0.0625")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\Rickenbacker 4001 Toaster Neck", "ACWireSize", "0.0558")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\Rickenbacker 4001 Toaster Neck", "Winds", "8000")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\Rickenbacker 4001 Toaster Neck", "Bobbinheight", "6.5")
        ' A width of 6.5 here gives this block equal height and width, like the 6.5-height blocks
        ' around it.
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\Rickenbacker 4001 Toaster Neck", "BobbinWidth", "6.5")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\Rickenbacker 4001 Toaster Neck", "BobbinLength", "56.0")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\Rickenbacker 4001 Toaster Neck", "BobbinDirection", 1)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\Rickenbacker 4001 Toaster Neck", "WireDirection", 1)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\Rickenbacker 4001 Toaster Neck", "Resistance", "8.0K")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\Rickenbacker 4001 Toaster Neck", "Speed", 600)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\Rickenbacker 4001 Toaster Neck", "override", 0)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\Rickenbacker 4001 Toaster Neck", "ramppause", 100)

        ' This preset matches the one with the slash in its name in every value except Resistance,
        ' "3.9K" against "3.75K".
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\Ibanez Super 70", "Created", 1)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\Ibanez Super 70", "WireSize", "0.0625")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\Ibanez Super 70", "ACWireSize", "0.0635")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\Ibanez Super 70", "Winds", "5000")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\Ibanez Super 70", "Bobbinheight", "6.5")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\Ibanez Super 70", "BobbinWidth", "6.5")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\Ibanez Super 70", "BobbinLength", "57.0")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\Ibanez Super 70", "BobbinDirection", 1)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\Ibanez Super 70", "WireDirection", 1)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\Ibanez Super 70", "Resistance", "3.9K")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\Ibanez Super 70", "Speed", 600)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\Ibanez Super 70", "override", 0)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\Ibanez Super 70", "ramppause", 100)

        ' This preset differs from the previous one in BobbinLength, 55.5, and Resistance, "4.2K".
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\Di Marzio Super Distortion", "Created", 1)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\Di Marzio Super Distortion", "WireSize", "0.0625")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\Di Marzio Super Distortion", "ACWireSize", "0.0635")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\Di Marzio Super Distortion", "Winds", "5000")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\Di Marzio Super Distortion", "Bobbinheight", "6.5")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\Di Marzio Super Distortion", "BobbinWidth", "6.5")
        ' 55.5 is the shortest length among the 6.5-height presets, below the 56.0 and 57.0 used
        ' by the others.
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\Di Marzio Super Distortion", "BobbinLength", "55.5")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\Di Marzio Super Distortion", "BobbinDirection", 1)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\Di Marzio Super Distortion", "WireDirection", 1)
        ' "4.2K" is the highest of the three Resistance strings written for 5000 turns; the other
        ' two are "3.75K" and "3.9K".
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\Di Marzio Super Distortion", "Resistance", "4.2K")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\Di Marzio Super Distortion", "Speed", 600)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\Di Marzio Super Distortion", "override", 0)
        ' This is the last preset write. When it succeeds, every subkey in this handler has been
        ' fully written in this run, and control moves on to the call and the combo box resets
        ' below.
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\Mini Coil Winder\Di Marzio Super Distortion", "ramppause", 100)

        ' Runs only after every preset above has been written without an exception.
        enreg()

        ' Index 0 needs at least one item in each list; setting SelectedIndex on an empty ComboBox
        ' throws ArgumentOutOfRangeException. When the index actually changes,
        ' SelectedIndexChanged is raised, so any handler on these boxes runs here.
        ComboBox1.SelectedIndex = 0
        ' This box is set after ComboBox1, so any SelectedIndexChanged handler on ComboBox1 has
        ' already returned before this box changes. An exception from the first assignment leaves
        ' this one unset.
        ComboBox2.SelectedIndex = 0

    End Sub

End Class
