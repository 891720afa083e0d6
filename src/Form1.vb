''' <summary>
''' Serves as the MDI parent window and main menu of the tool. Its menu handlers open the editor
''' forms through their default instances, start companion executables and PDFs found in the
''' application's own folder, and send text commands to the TxtMidi box on FrmMain. On load it
''' colours the MDI client area and makes FrmMain a child window at the top-left corner, and the
''' Settings item repeats that setup. Closing first runs FrmMain's close-MIDI button and then closes
''' this window.
''' </summary>
Public Class Form1

    ''' <summary>
    ''' The path is built from My.Application.Info.DirectoryPath, the folder holding this
    ''' application, so the lookup does not depend on the current working directory. If
    ''' Process.Start raises an error, such as a missing file, On Error jumps to L0. L0 shows a
    ''' message and then calls PerformClick on the Website item, which runs that item's handler as
    ''' if it had been clicked.
    ''' </summary>
    Private Sub VioletSynthToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles VioletSynthToolStripMenuItem.Click
        On Error GoTo L0
        Process.Start(IO.Path.Combine(My.Application.Info.DirectoryPath, "Violet Synth.exe"))
        ' Exit Sub stops the success path here so it does not run on into the message at L0.
        Exit Sub
L0:     MsgBox("Synth not loaded. You can purchase it at my website www.synthstudio.example")
        WebsiteToolStripMenuItem.PerformClick()
    End Sub

    ''' <summary>
    ''' Uses the same launch-or-fall-back-to-Website pattern as the Violet Synth handler, with a
    ''' different executable name.
    ''' </summary>
    Private Sub RedSynthToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RedSynthToolStripMenuItem.Click
        On Error GoTo L0
        Process.Start(IO.Path.Combine(My.Application.Info.DirectoryPath, "Red Synth.exe"))
        Exit Sub
L0:     MsgBox("Synth not loaded. You can purchase it at my website www.synthstudio.example")
        WebsiteToolStripMenuItem.PerformClick()

    End Sub

    ''' <summary>
    ''' Uses the same launch-or-fall-back pattern, for the Yellow synth executable.
    ''' </summary>
    Private Sub YellowSynthToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles YellowSynthToolStripMenuItem.Click
        On Error GoTo L0
        Process.Start(IO.Path.Combine(My.Application.Info.DirectoryPath, "Yellow synth.exe"))
        Exit Sub
L0:     MsgBox("Synth not loaded. You can purchase it at my website www.synthstudio.example")
        WebsiteToolStripMenuItem.PerformClick()
    End Sub

    ''' <summary>
    ''' Uses the same launch-or-fall-back pattern, for the SH1000 executable.
    ''' </summary>
    Private Sub SH1000ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SH1000ToolStripMenuItem.Click
        On Error GoTo L0
        Process.Start(IO.Path.Combine(My.Application.Info.DirectoryPath, "SH1000v21.exe"))
        Exit Sub
L0:     MsgBox("Synth not loaded. You can purchase it at my website www.synthstudio.example")
        WebsiteToolStripMenuItem.PerformClick()

    End Sub

    Private Sub ProgramEditToolStripMenuItem1_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub ProgramEditToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ProgramEditToolStripMenuItem.Click
    End Sub

    ''' <summary>
    ''' Each of these handlers calls Show on a form's default instance. Calling Show on a form that
    ''' is already open does not create a second copy; it only makes the existing one visible.
    ''' </summary>
    Private Sub VPianoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles VPianoToolStripMenuItem.Click
        vpiano.Show()
    End Sub

    Private Sub SNPianoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SNPianoToolStripMenuItem.Click
        Form2.Show()
    End Sub

    Private Sub ToneWheelOrganToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ToneWheelOrganToolStripMenuItem.Click
        organ.Show()
    End Sub

    Private Sub AboutToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AboutToolStripMenuItem.Click
        MsgBox("Midi ToolBox Copyright John Smith 2022  john.smith@example.com")
    End Sub

    ''' <summary>
    ''' The PDF opens in whatever program the shell associates with .pdf files. Unlike the synth
    ''' items, there is no On Error handler around this call.
    ''' </summary>
    Private Sub Firmware15UpdateToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Firmware15UpdateToolStripMenuItem.Click
        Process.Start(IO.Path.Combine(My.Application.Info.DirectoryPath, "RD2000_v15.pdf"))
    End Sub

    Private Sub MIDIImplimentationToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MIDIImplimentationToolStripMenuItem.Click
        Process.Start(IO.Path.Combine(My.Application.Info.DirectoryPath, "RD2000_MIDI.pdf"))
    End Sub

    Private Sub OtherTonesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OtherTonesToolStripMenuItem.Click
        Othertones.Show()
    End Sub

    Private Sub SystemCommonToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles SystemCommonToolStripMenuItem1.Click
        syscommon.Show()
    End Sub

    Private Sub SystemCompressorToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SystemCompressorToolStripMenuItem.Click

    End Sub

    Private Sub DelayToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DelayToolStripMenuItem.Click

    End Sub

    Private Sub SongRhythmToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SongRhythmToolStripMenuItem.Click
        Song.Show()
    End Sub

    Private Sub ReverbToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ReverbToolStripMenuItem.Click
        Reverb.Show()
    End Sub

    Private Sub EqualisationToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EqualisationToolStripMenuItem.Click
        EQ.Show()
    End Sub

    Private Sub FootControllersFCToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FootControllersFCToolStripMenuItem.Click
        FC.Show()
    End Sub

    Private Sub SysexToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles SysexToolStripMenuItem1.Click
        progedit.Show()
    End Sub

    Private Sub ProgramNameToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ProgramNameToolStripMenuItem.Click
        progname.Show()
    End Sub

    Private Sub SceneMemoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SceneMemoToolStripMenuItem.Click
        Scene.Show()
    End Sub

    Private Sub ZonesIntExtToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ZonesIntExtToolStripMenuItem.Click
        zone.Show()
    End Sub

    Private Sub InternalZoneToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles InternalZoneToolStripMenuItem.Click
        progint.Show()
    End Sub

    Private Sub ToneLibraryToolStripMenuItem_Click(sender As Object, e As EventArgs)
        Tones.Show()
    End Sub

    Private Sub ToneLibraryToolStripMenuItem_Click_1(sender As Object, e As EventArgs) Handles ToneLibraryToolStripMenuItem.Click
        Tones.Show()
    End Sub

    Private Sub ProgramLibraryToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles ProgramLibraryToolStripMenuItem1.Click
        proglib.Show()
    End Sub

    Private Sub ExternalZonePart1ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExternalZonePart1ToolStripMenuItem.Click
        zonext1.Show()
    End Sub

    Private Sub TremoloToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TremoloToolStripMenuItem.Click
        Trem.Show()
    End Sub

    Private Sub ModulationFXToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ModulationFXToolStripMenuItem.Click
        Effects.Show()
    End Sub

    Private Sub ProgramZoneEditToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ProgramZoneEditToolStripMenuItem.Click

    End Sub

    ''' <summary>
    ''' Owner and MdiParent are set before Show, so the keyboard form opens inside this window's
    ''' client area. Its location is set afterwards, as a position relative to that area. Any error
    ''' in these steps jumps to L0 at the end of the handler, so the remaining steps are skipped
    ''' without a message.
    ''' </summary>
    Private Sub KeyboardToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles KeyboardToolStripMenuItem.Click
        On Error GoTo L0
        keyboard.Owner = Me
        keyboard.MdiParent = Me
        keyboard.Show()
        keyboard.Location = New Point(50, 50)
L0:

    End Sub

    ''' <summary>
    ''' Only .txt files are listed in the dialog. On OK, the whole contents of TxtMidi are replaced
    ''' by the file read as plain text. On Cancel, nothing changes.
    ''' </summary>
    Private Sub OpenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OpenToolStripMenuItem.Click

        Dim openFileDialog1New As OpenFileDialog = New OpenFileDialog()

        openFileDialog1New.Filter = "Txt files (Text Files)|*.txt"
        openFileDialog1New.Title = "Open a Midi Dump .txt file"

        If openFileDialog1New.ShowDialog() = DialogResult.OK Then
            FrmMain.TxtMidi.LoadFile(openFileDialog1New.FileName, RichTextBoxStreamType.PlainText)
        End If
    End Sub

    Private Sub LenghtOfMainTextBoxDataInBytesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LenghtOfMainTextBoxDataInBytesToolStripMenuItem.Click
        ' TextLength is the character count of the text box, including spaces and line breaks, and
        ' that is the number written into TextBox2.
        FrmMain.TextBox2.Text = "Length of Data in Bytes = " & FrmMain.TxtMidi.TextLength
    End Sub

    Private Sub ClearMainTextBoxToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ClearMainTextBoxToolStripMenuItem.Click
        FrmMain.TxtMidi.Text = ""
    End Sub

    Private Sub CopyMainTextBoxToClipboardToolStripMenuItem_Click(sender As Object, e As EventArgs)
    End Sub

    ''' <summary>
    ''' When IsMdiContainer is set, child windows sit on an MdiClient control rather than on the
    ''' form surface, so that control's BackColor is what shows behind the children. The loop stops
    ''' at the first MdiClient it finds.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        For Each Control As Control In Me.Controls
            If TypeOf Control Is MdiClient Then
                Control.BackColor = Color.Blue
                Exit For
            End If

        Next
        ' Owner and MdiParent are assigned before Show so that FrmMain appears as a child inside
        ' this window. The error handler only starts at the next line, so it covers Show and the
        ' positioning but not these two assignments. Errors there are skipped silently through L0.
        FrmMain.Owner = Me
        FrmMain.MdiParent = Me
        On Error GoTo L0

        FrmMain.Show()
        FrmMain.Location = New Point(0, 0)
L0:


    End Sub

    Private Sub ToolStripMenuItem2_Click(sender As Object, e As EventArgs)
        FrmMain.TxtMidi.SelectedText = Clipboard.GetText
    End Sub

    Private Sub PasteFromWindowsClipboardToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PasteFromWindowsClipboardToolStripMenuItem.Click
        ' Assigning SelectedText replaces the current selection in TxtMidi. With no selection, it
        ' inserts the clipboard text at the caret.
        FrmMain.TxtMidi.SelectedText = Clipboard.GetText
    End Sub

    ''' <summary>
    ''' Repeats the Form1_Load steps, placing FrmMain as an MDI child at the top-left corner. Any
    ''' error jumps to L0 and is ignored.
    ''' </summary>
    Private Sub SettingsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SettingsToolStripMenuItem.Click
        On Error GoTo L0
        FrmMain.Owner = Me
        FrmMain.MdiParent = Me
        FrmMain.Show()
        FrmMain.Location = New Point(0, 0)
L0:
    End Sub

    Private Sub FileToolStripMenuItem_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub CloseToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles CloseToolStripMenuItem1.Click
        ' The close button's handler on FrmMain runs first, while FrmMain is still open. Closing
        ' this MDI parent afterwards also closes its child windows.
        FrmMain.cmdCloseMidi.PerformClick()
        Close()
    End Sub

    Private Sub WebsiteToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles WebsiteToolStripMenuItem.Click
        ' The address string is handed to the shell, which opens it in the default browser.
        Process.Start("www.synthstudio.example")
    End Sub

    Private Sub ManualToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ManualToolStripMenuItem.Click
        Process.Start(IO.Path.Combine(My.Application.Info.DirectoryPath, "miditoolbox.pdf"))
    End Sub

    ''' <summary>
    ''' Uses the same launch pattern, but on failure it only shows a message and does not trigger
    ''' the Website item.
    ''' </summary>
    Private Sub Blue3ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Blue3ToolStripMenuItem.Click
        On Error GoTo L0
        Process.Start(IO.Path.Combine(My.Application.Info.DirectoryPath, "Blue3.exe"))
        Exit Sub
L0:     MsgBox("Blue3 not loaded.")
    End Sub

    ''' <summary>
    ''' Uses the same pattern as Blue3: try the executable in the application folder, and on any
    ''' error show a message only.
    ''' </summary>
    Private Sub MidiPlayerToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MidiPlayerToolStripMenuItem.Click
        On Error GoTo L0
        Process.Start(IO.Path.Combine(My.Application.Info.DirectoryPath, "Midi Recorder.exe"))
        Exit Sub
L0:     MsgBox("Midi Recorder not loaded.")
    End Sub
End Class
