' Midi Settings and progedit.Sysex: the MIDI output through the winmm stand-in.
Public Class MidiTests

    <Fact>
    Sub PickingTheDeviceOpensItAndCloseMidiAndExitCloseIt()
        OnUi(Sub(main)
                 Dim settings = Forms.FrmMain
                 Assert.Equal("RD-2000 (stand-in)", settings.lstMidiOut.Items.Cast(Of String).Single())
                 settings.lstMidiOut.SelectedIndex = 0
                 Assert.NotEqual(IntPtr.Zero, hMidiOut)
                 settings.cmdCloseMidi.PerformClick()
                 Assert.Equal(IntPtr.Zero, hMidiOut)

                 ' Index 0 is still selected after the close, so going through -1 makes setting 0
                 ' raise SelectedIndexChanged again and reopen the device.
                 settings.lstMidiOut.SelectedIndex = -1
                 settings.lstMidiOut.SelectedIndex = 0
                 main.CloseToolStripMenuItem1.PerformClick()
                 Assert.Equal(IntPtr.Zero, hMidiOut)
                 Assert.False(main.Visible)
             End Sub)
    End Sub

    ''' <summary>
    ''' Checksum for 0x54: 0x10+0x00+0x20+0x20+0x54 = 164, 164 mod 128 = 36, 128 - 36 = 92 = 0x5C.
    ''' For 0x30 the sum is 128, mod 128 gives 0, and the outer Mod 128 turns 128 - 0 into 0x00.
    ''' </summary>
    <Theory>
    <InlineData(&H54, "5C")>
    <InlineData(&H30, "00")>
    Sub SysexSendsOneDT1MessageWithTheRolandChecksum(data As Integer, sum As String)
        OnUi(Sub(main)
                 Forms.FrmMain.lstMidiOut.SelectedIndex = 0
                 sysxa = &H10 : sysxb = 0 : sysxc = &H20 : sysxd = &H20 : sysxe = data
                 Forms.progedit.Sysex()
                 ' hMidiOut is module-wide, so closing here keeps later tests, such as the
                 ' no-output one, from finding it still open.
                 Forms.FrmMain.cmdCloseMidi.PerformClick()
                 Dim expected = "F0 41 10 00 00 75 12 10 00 20 20 " & data.ToString("X2") & " " & sum & " F7"
                 Assert.Equal(expected, Forms.progedit.TextBox1.Text.Trim())
                 Assert.Equal({expected}, Sent())
             End Sub)
    End Sub

    <Fact>
    Sub SysexWithNoOutputOpenOnlyShowsTheMessage()
        OnUi(Sub(main)
                 sysxa = &H10 : sysxb = 0 : sysxc = &H20 : sysxd = &H21 : sysxe = 1
                 Forms.progedit.Sysex()
                 ' 0x10+0x00+0x20+0x21+0x01 = 82, and 128 - 82 = 46 = 0x2E.
                 Assert.Equal("F0 41 10 00 00 75 12 10 00 20 21 01 2E F7", Forms.progedit.TextBox1.Text.Trim())
                 Assert.Empty(Sent())
             End Sub)
    End Sub
End Class
