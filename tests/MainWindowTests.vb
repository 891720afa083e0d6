' Form1, the MDI main window, driven through its own menu items.
Public Class MainWindowTests

    ''' <summary>
    ''' A child counts as shown when its MDI parent is the main window, it is visible, and it sits
    ''' at the given client location.
    ''' </summary>
    Private Shared Sub AssertShownAsChild(main As Form, child As Form, location As Point)
        Assert.Same(main, child.MdiParent)
        Assert.True(child.Visible)
        Assert.Equal(location, child.Location)
    End Sub

    <Fact>
    Sub StartTurnsTheClientBlueAndShowsMidiSettingsAtTheOrigin()
        OnUi(Sub(main)
                 Dim client = main.Controls.OfType(Of MdiClient)().Single()
                 Assert.Equal(Color.Blue, client.BackColor)
                 AssertShownAsChild(main, Forms.FrmMain, New Point(0, 0))
             End Sub)
    End Sub

    <Fact>
    Sub PasteReplacesTheSelectionWithClipboardText()
        OnUi(Sub(main)
                 Clipboard.SetText("41 10")
                 Forms.FrmMain.TxtMidi.Text = "F0 xx F7"
                 ' Selecting start 3, length 2 covers only "xx", so replacing the selection gives
                 ' "F0 41 10 F7"; inserting or appending would give something else.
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
                 ' 8 is the character count of "F0 41 F7" with its spaces, not the three bytes it
                 ' spells.
                 Assert.Equal("Length of Data in Bytes = 8", Forms.FrmMain.TextBox2.Text)
                 main.ClearMainTextBoxToolStripMenuItem.PerformClick()
                 Assert.Equal("", Forms.FrmMain.TxtMidi.Text)
             End Sub)
    End Sub

    <Fact>
    Sub KeyboardOpensAsAChildAt50x50()
        OnUi(Sub(main)
                 main.KeyboardToolStripMenuItem.PerformClick()
                 AssertShownAsChild(main, Forms.keyboard, New Point(50, 50))
             End Sub)
    End Sub

    <Fact>
    Sub SettingsShowsMidiSettingsAgainAtTheOrigin()
        OnUi(Sub(main)
                 ' After Close, My.Forms hands out a new FrmMain, so the menu item must show that
                 ' fresh instance.
                 Forms.FrmMain.Close()
                 main.SettingsToolStripMenuItem.PerformClick()
                 AssertShownAsChild(main, Forms.FrmMain, New Point(0, 0))
             End Sub)
    End Sub

    <Fact>
    Sub SynthsAndWebsiteStartTheirPrograms()
        ' Programs of the test's own stand in for Blue3, the Midi Player and the browser, each
        ' writing its name to a log: the first two in the program's folder, the last on PATH.
        Dim folder = IO.Path.GetDirectoryName(GetType(Global.RD2000.Form1).Assembly.Location)
        Dim log = IO.Path.Combine(folder, "started.log")
        ' Emptying the log first lets the line count and the comparison see only this test's
        ' starts.
        IO.File.WriteAllText(log, "")
        For Each name In {"Blue3.exe", "Midi Recorder.exe", "www.synthstudio.example"}
            Dim program = IO.Path.Combine(folder, name)
            ' Each program is a shell script that appends its own file name to the log; chmod
            ' makes it runnable.
            IO.File.WriteAllText(program, "#!/bin/sh" & vbLf & "basename ""$0"" >> """ & log & """" & vbLf)
            Process.Start("chmod", "+x """ & program & """").WaitForExit()
        Next
        ' With the folder first on PATH, a launch by bare name finds the script there.
        Environment.SetEnvironmentVariable("PATH", folder & IO.Path.PathSeparator & Environment.GetEnvironmentVariable("PATH"))
        OnUi(Sub(main)
                 main.Blue3ToolStripMenuItem.PerformClick()
                 main.MidiPlayerToolStripMenuItem.PerformClick()
                 main.WebsiteToolStripMenuItem.PerformClick()
             End Sub)
        ' The scripts run as separate processes, so this polls up to 50 times, 100 ms apart, until
        ' all three lines are there.
        For wait = 1 To 50
            If IO.File.ReadAllLines(log).Length = 3 Then Exit For
            Threading.Thread.Sleep(100)
        Next
        ' Sorting removes any dependence on which process wrote first.
        Assert.Equal({"Blue3.exe", "Midi Recorder.exe", "www.synthstudio.example"}, IO.File.ReadAllLines(log).OrderBy(Function(l) l))
    End Sub
End Class
