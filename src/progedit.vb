Public Class progedit

    ' Sends one Roland Data Set 1 (DT1) message to the RD-2000: address sysxa-sysxd, data sysxe.
    ' The message is shown in TextBox1 even when no MIDI output is open.
    Public Sub Sysex()
        Dim sum As Integer = (128 - (sysxa + sysxb + sysxc + sysxd + sysxe) Mod 128) Mod 128
        Dim msg() As Byte = {&HF0, &H41, &H10, 0, 0, &H75, &H12, sysxa, sysxb, sysxc, sysxd, sysxe, sum, &HF7}
        TextBox1.AppendText(BitConverter.ToString(msg).Replace("-", " ") & " ")
        If hMidiOut = IntPtr.Zero Then Exit Sub

        Dim hdr As New MIDIHDR
        hdr.lpData = Marshal.AllocHGlobal(msg.Length)
        Marshal.Copy(msg, 0, hdr.lpData, msg.Length)
        hdr.dwBufferLength = msg.Length
        hdr.dwReserved = New IntPtr(7) {}
        Dim size As Integer = Marshal.SizeOf(hdr)
        Dim pHdr As IntPtr = Marshal.AllocHGlobal(size)
        Marshal.StructureToPtr(hdr, pHdr, False)
        midiOutPrepareHeader(hMidiOut, pHdr, size)
        midiOutLongMsg(hMidiOut, pHdr, size)
        ' The buffers are freed only once the driver has sent the message.
        Do While midiOutUnprepareHeader(hMidiOut, pHdr, size) = MIDIERR_STILLPLAYING
            Threading.Thread.Sleep(1)
        Loop
        Marshal.FreeHGlobal(pHdr)
        Marshal.FreeHGlobal(hdr.lpData)
    End Sub
End Class
