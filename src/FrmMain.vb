''' <summary>
''' Lists the MIDI output devices by name and keeps at most one open in the shared hMidiOut. Picking
''' an entry first closes any open device, then opens the picked one.
''' </summary>
Public Class FrmMain

    Private Sub FrmMain_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' The position in the list is the device ID that midiOutOpen takes.
        Dim caps As New MIDIOUTCAPS
        For i = 0 To midiOutGetNumDevs() - 1
            midiOutGetDevCaps(i, caps, Marshal.SizeOf(caps))
            lstMidiOut.Items.Add(caps.szPname)
        Next
    End Sub

    Private Sub lstMidiOut_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lstMidiOut.SelectedIndexChanged
        ' Closing first keeps the old handle from being overwritten while it is still open.
        cmdCloseMidi_Click(sender, e)
        midiOutOpen(hMidiOut, lstMidiOut.SelectedIndex, IntPtr.Zero, IntPtr.Zero, 0)
    End Sub

    Private Sub cmdCloseMidi_Click(sender As Object, e As EventArgs) Handles cmdCloseMidi.Click
        If hMidiOut <> IntPtr.Zero Then midiOutClose(hMidiOut)
        hMidiOut = IntPtr.Zero
    End Sub
End Class
