' Jobs 1-8 of Form1, the MDI main window, driven through its own menu items.
Public Class MainWindowTests

    <Fact>
    Sub StartTurnsTheClientBlueAndShowsMidiSettingsAtTheOrigin()
        OnUi(Sub(main)
                 Dim client = main.Controls.OfType(Of MdiClient)().Single()
                 Assert.Equal(Color.Blue, client.BackColor)
                 Assert.Same(main, Forms.FrmMain.MdiParent)
                 Assert.True(Forms.FrmMain.Visible)
                 Assert.Equal(New Point(0, 0), Forms.FrmMain.Location)
             End Sub)
    End Sub

    <Fact>
    Sub PasteReplacesTheSelectionWithClipboardText()
        OnUi(Sub(main)
                 Clipboard.SetText("41 10")
                 Forms.FrmMain.TxtMidi.Text = "F0 xx F7"
                 Forms.FrmMain.TxtMidi.Select(3, 2)
                 main.PasteFromWindowsClipboardToolStripMenuItem.PerformClick()
                 Assert.Equal("F0 41 10 F7", Forms.FrmMain.TxtMidi.Text)
             End Sub)
    End Sub

    <Fact>
    Sub LengthAndClearWorkOnTheMainTextBox()
        OnUi(Sub(main)
                 Forms.FrmMain.TxtMidi.Text = "F0 41 F7"
                 main.LenghtOfMainTextBoxDataInBytesToolStripMenuItem.PerformClick()
                 Assert.Equal("Length of Data in Bytes = 8", Forms.FrmMain.TextBox2.Text)
                 main.ClearMainTextBoxToolStripMenuItem.PerformClick()
                 Assert.Equal("", Forms.FrmMain.TxtMidi.Text)
             End Sub)
    End Sub

    <Fact>
    Sub KeyboardOpensAsAChildAt50x50()
        OnUi(Sub(main)
                 main.KeyboardToolStripMenuItem.PerformClick()
                 Assert.Same(main, Forms.keyboard.MdiParent)
                 Assert.True(Forms.keyboard.Visible)
                 Assert.Equal(New Point(50, 50), Forms.keyboard.Location)
             End Sub)
    End Sub
End Class
