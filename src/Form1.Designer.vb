<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PasteFromWindowsClipboardToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LenghtOfMainTextBoxDataInBytesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClearMainTextBoxToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CloseToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MidiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SysexToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.KeyboardToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SystemCommonToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SystemCommonToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SystemCompressorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ProgramEditToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ProgramLibraryToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ProgramNameToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SceneMemoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReverbToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EqualisationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DelayToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SongRhythmToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ZonesIntExtToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FootControllersFCToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KnobAssignmentsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ProgramZoneEditToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToneLibraryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InternalZoneToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TremoloToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ModulationFXToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExternalZonePart1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VPianoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SNPianoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToneWheelOrganToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OtherTonesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SynthToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Blue3ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MidiPlayerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.VioletSynthToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RedSynthToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.YellowSynthToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SH1000ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.WebsiteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ManualToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.RD2000ParamManualToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Firmware15UpdateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MIDIImplimentationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RD2000ManualToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog()
        Me.PageSetupDialog1 = New System.Windows.Forms.PageSetupDialog()
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1, Me.MidiToolStripMenuItem, Me.SystemCommonToolStripMenuItem, Me.ProgramEditToolStripMenuItem, Me.ProgramZoneEditToolStripMenuItem, Me.VPianoToolStripMenuItem, Me.SNPianoToolStripMenuItem, Me.ToneWheelOrganToolStripMenuItem, Me.OtherTonesToolStripMenuItem, Me.SynthToolStripMenuItem, Me.HelpToolStripMenuItem4})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(852, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OpenToolStripMenuItem, Me.PasteFromWindowsClipboardToolStripMenuItem, Me.LenghtOfMainTextBoxDataInBytesToolStripMenuItem, Me.ClearMainTextBoxToolStripMenuItem, Me.CloseToolStripMenuItem1})
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(37, 20)
        Me.ToolStripMenuItem1.Text = "File"
        '
        'OpenToolStripMenuItem
        '
        Me.OpenToolStripMenuItem.Name = "OpenToolStripMenuItem"
        Me.OpenToolStripMenuItem.Size = New System.Drawing.Size(273, 22)
        Me.OpenToolStripMenuItem.Text = "Open"
        '
        'PasteFromWindowsClipboardToolStripMenuItem
        '
        Me.PasteFromWindowsClipboardToolStripMenuItem.Name = "PasteFromWindowsClipboardToolStripMenuItem"
        Me.PasteFromWindowsClipboardToolStripMenuItem.Size = New System.Drawing.Size(273, 22)
        Me.PasteFromWindowsClipboardToolStripMenuItem.Text = "Paste from Windows Clipboard"
        '
        'LenghtOfMainTextBoxDataInBytesToolStripMenuItem
        '
        Me.LenghtOfMainTextBoxDataInBytesToolStripMenuItem.Name = "LenghtOfMainTextBoxDataInBytesToolStripMenuItem"
        Me.LenghtOfMainTextBoxDataInBytesToolStripMenuItem.Size = New System.Drawing.Size(273, 22)
        Me.LenghtOfMainTextBoxDataInBytesToolStripMenuItem.Text = "Lenght of Main Text Box Data In Bytes"
        '
        'ClearMainTextBoxToolStripMenuItem
        '
        Me.ClearMainTextBoxToolStripMenuItem.Name = "ClearMainTextBoxToolStripMenuItem"
        Me.ClearMainTextBoxToolStripMenuItem.Size = New System.Drawing.Size(273, 22)
        Me.ClearMainTextBoxToolStripMenuItem.Text = "Clear Main Text Box"
        '
        'CloseToolStripMenuItem1
        '
        Me.CloseToolStripMenuItem1.Name = "CloseToolStripMenuItem1"
        Me.CloseToolStripMenuItem1.Size = New System.Drawing.Size(273, 22)
        Me.CloseToolStripMenuItem1.Text = "Exit"
        '
        'MidiToolStripMenuItem
        '
        Me.MidiToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SettingsToolStripMenuItem, Me.SysexToolStripMenuItem1, Me.KeyboardToolStripMenuItem})
        Me.MidiToolStripMenuItem.Name = "MidiToolStripMenuItem"
        Me.MidiToolStripMenuItem.Size = New System.Drawing.Size(43, 20)
        Me.MidiToolStripMenuItem.Text = "Midi"
        '
        'SettingsToolStripMenuItem
        '
        Me.SettingsToolStripMenuItem.Name = "SettingsToolStripMenuItem"
        Me.SettingsToolStripMenuItem.Size = New System.Drawing.Size(124, 22)
        Me.SettingsToolStripMenuItem.Text = "Settings"
        '
        'SysexToolStripMenuItem1
        '
        Me.SysexToolStripMenuItem1.Name = "SysexToolStripMenuItem1"
        Me.SysexToolStripMenuItem1.Size = New System.Drawing.Size(124, 22)
        Me.SysexToolStripMenuItem1.Text = "Sysex"
        Me.SysexToolStripMenuItem1.Visible = False
        '
        'KeyboardToolStripMenuItem
        '
        Me.KeyboardToolStripMenuItem.Name = "KeyboardToolStripMenuItem"
        Me.KeyboardToolStripMenuItem.Size = New System.Drawing.Size(124, 22)
        Me.KeyboardToolStripMenuItem.Text = "Keyboard"
        '
        'SystemCommonToolStripMenuItem
        '
        Me.SystemCommonToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SystemCommonToolStripMenuItem1, Me.SystemCompressorToolStripMenuItem})
        Me.SystemCommonToolStripMenuItem.Name = "SystemCommonToolStripMenuItem"
        Me.SystemCommonToolStripMenuItem.Size = New System.Drawing.Size(57, 20)
        Me.SystemCommonToolStripMenuItem.Text = "System"
        Me.SystemCommonToolStripMenuItem.Visible = False
        '
        'SystemCommonToolStripMenuItem1
        '
        Me.SystemCommonToolStripMenuItem1.Name = "SystemCommonToolStripMenuItem1"
        Me.SystemCommonToolStripMenuItem1.Size = New System.Drawing.Size(179, 22)
        Me.SystemCommonToolStripMenuItem1.Text = "System Common"
        '
        'SystemCompressorToolStripMenuItem
        '
        Me.SystemCompressorToolStripMenuItem.Name = "SystemCompressorToolStripMenuItem"
        Me.SystemCompressorToolStripMenuItem.Size = New System.Drawing.Size(179, 22)
        Me.SystemCompressorToolStripMenuItem.Text = "System Compressor"
        '
        'ProgramEditToolStripMenuItem
        '
        Me.ProgramEditToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ProgramLibraryToolStripMenuItem1, Me.ProgramNameToolStripMenuItem, Me.SceneMemoToolStripMenuItem, Me.ReverbToolStripMenuItem, Me.EqualisationToolStripMenuItem, Me.DelayToolStripMenuItem, Me.SongRhythmToolStripMenuItem, Me.ZonesIntExtToolStripMenuItem, Me.FootControllersFCToolStripMenuItem, Me.KnobAssignmentsToolStripMenuItem})
        Me.ProgramEditToolStripMenuItem.Name = "ProgramEditToolStripMenuItem"
        Me.ProgramEditToolStripMenuItem.Size = New System.Drawing.Size(142, 20)
        Me.ProgramEditToolStripMenuItem.Text = "Program Common Edit"
        Me.ProgramEditToolStripMenuItem.Visible = False
        '
        'ProgramLibraryToolStripMenuItem1
        '
        Me.ProgramLibraryToolStripMenuItem1.Name = "ProgramLibraryToolStripMenuItem1"
        Me.ProgramLibraryToolStripMenuItem1.Size = New System.Drawing.Size(306, 22)
        Me.ProgramLibraryToolStripMenuItem1.Text = "Program Library"
        '
        'ProgramNameToolStripMenuItem
        '
        Me.ProgramNameToolStripMenuItem.Name = "ProgramNameToolStripMenuItem"
        Me.ProgramNameToolStripMenuItem.Size = New System.Drawing.Size(306, 22)
        Me.ProgramNameToolStripMenuItem.Text = "Program Name "
        '
        'SceneMemoToolStripMenuItem
        '
        Me.SceneMemoToolStripMenuItem.Name = "SceneMemoToolStripMenuItem"
        Me.SceneMemoToolStripMenuItem.Size = New System.Drawing.Size(306, 22)
        Me.SceneMemoToolStripMenuItem.Text = "Scene Memo"
        '
        'ReverbToolStripMenuItem
        '
        Me.ReverbToolStripMenuItem.Name = "ReverbToolStripMenuItem"
        Me.ReverbToolStripMenuItem.Size = New System.Drawing.Size(306, 22)
        Me.ReverbToolStripMenuItem.Text = "Reverb"
        '
        'EqualisationToolStripMenuItem
        '
        Me.EqualisationToolStripMenuItem.Name = "EqualisationToolStripMenuItem"
        Me.EqualisationToolStripMenuItem.Size = New System.Drawing.Size(306, 22)
        Me.EqualisationToolStripMenuItem.Text = "Equalisation"
        '
        'DelayToolStripMenuItem
        '
        Me.DelayToolStripMenuItem.Name = "DelayToolStripMenuItem"
        Me.DelayToolStripMenuItem.Size = New System.Drawing.Size(306, 22)
        Me.DelayToolStripMenuItem.Text = "Delay"
        '
        'SongRhythmToolStripMenuItem
        '
        Me.SongRhythmToolStripMenuItem.Name = "SongRhythmToolStripMenuItem"
        Me.SongRhythmToolStripMenuItem.Size = New System.Drawing.Size(306, 22)
        Me.SongRhythmToolStripMenuItem.Text = "Song/Rhythm"
        '
        'ZonesIntExtToolStripMenuItem
        '
        Me.ZonesIntExtToolStripMenuItem.Name = "ZonesIntExtToolStripMenuItem"
        Me.ZonesIntExtToolStripMenuItem.Size = New System.Drawing.Size(306, 22)
        Me.ZonesIntExtToolStripMenuItem.Text = "Zones Int/Ext"
        '
        'FootControllersFCToolStripMenuItem
        '
        Me.FootControllersFCToolStripMenuItem.Name = "FootControllersFCToolStripMenuItem"
        Me.FootControllersFCToolStripMenuItem.Size = New System.Drawing.Size(306, 22)
        Me.FootControllersFCToolStripMenuItem.Text = "Foot Controllers FC and Wheel Assignments"
        '
        'KnobAssignmentsToolStripMenuItem
        '
        Me.KnobAssignmentsToolStripMenuItem.Name = "KnobAssignmentsToolStripMenuItem"
        Me.KnobAssignmentsToolStripMenuItem.Size = New System.Drawing.Size(306, 22)
        Me.KnobAssignmentsToolStripMenuItem.Text = "Knob Assignments"
        '
        'ProgramZoneEditToolStripMenuItem
        '
        Me.ProgramZoneEditToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToneLibraryToolStripMenuItem, Me.InternalZoneToolStripMenuItem, Me.TremoloToolStripMenuItem, Me.ModulationFXToolStripMenuItem, Me.ExternalZonePart1ToolStripMenuItem})
        Me.ProgramZoneEditToolStripMenuItem.Name = "ProgramZoneEditToolStripMenuItem"
        Me.ProgramZoneEditToolStripMenuItem.Size = New System.Drawing.Size(118, 20)
        Me.ProgramZoneEditToolStripMenuItem.Text = "Program Zone Edit"
        Me.ProgramZoneEditToolStripMenuItem.Visible = False
        '
        'ToneLibraryToolStripMenuItem
        '
        Me.ToneLibraryToolStripMenuItem.Name = "ToneLibraryToolStripMenuItem"
        Me.ToneLibraryToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.ToneLibraryToolStripMenuItem.Text = "Tone Library"
        '
        'InternalZoneToolStripMenuItem
        '
        Me.InternalZoneToolStripMenuItem.Name = "InternalZoneToolStripMenuItem"
        Me.InternalZoneToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.InternalZoneToolStripMenuItem.Text = "Internal Zone"
        '
        'TremoloToolStripMenuItem
        '
        Me.TremoloToolStripMenuItem.Name = "TremoloToolStripMenuItem"
        Me.TremoloToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.TremoloToolStripMenuItem.Text = "Tremolo / Amp Simulator"
        '
        'ModulationFXToolStripMenuItem
        '
        Me.ModulationFXToolStripMenuItem.Name = "ModulationFXToolStripMenuItem"
        Me.ModulationFXToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.ModulationFXToolStripMenuItem.Text = "Modulation FX"
        '
        'ExternalZonePart1ToolStripMenuItem
        '
        Me.ExternalZonePart1ToolStripMenuItem.Name = "ExternalZonePart1ToolStripMenuItem"
        Me.ExternalZonePart1ToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.ExternalZonePart1ToolStripMenuItem.Text = "External Zone "
        '
        'VPianoToolStripMenuItem
        '
        Me.VPianoToolStripMenuItem.Name = "VPianoToolStripMenuItem"
        Me.VPianoToolStripMenuItem.Size = New System.Drawing.Size(59, 20)
        Me.VPianoToolStripMenuItem.Text = "V Piano"
        Me.VPianoToolStripMenuItem.Visible = False
        '
        'SNPianoToolStripMenuItem
        '
        Me.SNPianoToolStripMenuItem.Name = "SNPianoToolStripMenuItem"
        Me.SNPianoToolStripMenuItem.Size = New System.Drawing.Size(67, 20)
        Me.SNPianoToolStripMenuItem.Text = "SN Piano"
        Me.SNPianoToolStripMenuItem.Visible = False
        '
        'ToneWheelOrganToolStripMenuItem
        '
        Me.ToneWheelOrganToolStripMenuItem.Name = "ToneWheelOrganToolStripMenuItem"
        Me.ToneWheelOrganToolStripMenuItem.Size = New System.Drawing.Size(116, 20)
        Me.ToneWheelOrganToolStripMenuItem.Text = "Tone Wheel Organ"
        Me.ToneWheelOrganToolStripMenuItem.Visible = False
        '
        'OtherTonesToolStripMenuItem
        '
        Me.OtherTonesToolStripMenuItem.Name = "OtherTonesToolStripMenuItem"
        Me.OtherTonesToolStripMenuItem.Size = New System.Drawing.Size(82, 20)
        Me.OtherTonesToolStripMenuItem.Text = "Other Tones"
        Me.OtherTonesToolStripMenuItem.Visible = False
        '
        'SynthToolStripMenuItem
        '
        Me.SynthToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Blue3ToolStripMenuItem, Me.MidiPlayerToolStripMenuItem, Me.ToolStripSeparator1, Me.VioletSynthToolStripMenuItem, Me.RedSynthToolStripMenuItem, Me.YellowSynthToolStripMenuItem, Me.SH1000ToolStripMenuItem})
        Me.SynthToolStripMenuItem.Name = "SynthToolStripMenuItem"
        Me.SynthToolStripMenuItem.Size = New System.Drawing.Size(54, 20)
        Me.SynthToolStripMenuItem.Text = "Synths"
        '
        'Blue3ToolStripMenuItem
        '
        Me.Blue3ToolStripMenuItem.Name = "Blue3ToolStripMenuItem"
        Me.Blue3ToolStripMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.Blue3ToolStripMenuItem.Text = "Blue3"
        '
        'MidiPlayerToolStripMenuItem
        '
        Me.MidiPlayerToolStripMenuItem.Name = "MidiPlayerToolStripMenuItem"
        Me.MidiPlayerToolStripMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.MidiPlayerToolStripMenuItem.Text = "Midi Player"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(143, 6)
        '
        'VioletSynthToolStripMenuItem
        '
        Me.VioletSynthToolStripMenuItem.Name = "VioletSynthToolStripMenuItem"
        Me.VioletSynthToolStripMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.VioletSynthToolStripMenuItem.Text = "Violet Synth"
        '
        'RedSynthToolStripMenuItem
        '
        Me.RedSynthToolStripMenuItem.Name = "RedSynthToolStripMenuItem"
        Me.RedSynthToolStripMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.RedSynthToolStripMenuItem.Text = "Red Synth"
        '
        'YellowSynthToolStripMenuItem
        '
        Me.YellowSynthToolStripMenuItem.Name = "YellowSynthToolStripMenuItem"
        Me.YellowSynthToolStripMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.YellowSynthToolStripMenuItem.Text = "Yellow Synth"
        '
        'SH1000ToolStripMenuItem
        '
        Me.SH1000ToolStripMenuItem.Name = "SH1000ToolStripMenuItem"
        Me.SH1000ToolStripMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.SH1000ToolStripMenuItem.Text = "SH1000 Synth"
        '
        'HelpToolStripMenuItem4
        '
        Me.HelpToolStripMenuItem4.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.WebsiteToolStripMenuItem, Me.ManualToolStripMenuItem, Me.AboutToolStripMenuItem, Me.ToolStripSeparator2, Me.RD2000ParamManualToolStripMenuItem, Me.Firmware15UpdateToolStripMenuItem, Me.MIDIImplimentationToolStripMenuItem, Me.RD2000ManualToolStripMenuItem})
        Me.HelpToolStripMenuItem4.Name = "HelpToolStripMenuItem4"
        Me.HelpToolStripMenuItem4.Size = New System.Drawing.Size(44, 20)
        Me.HelpToolStripMenuItem4.Text = "Help"
        '
        'WebsiteToolStripMenuItem
        '
        Me.WebsiteToolStripMenuItem.Name = "WebsiteToolStripMenuItem"
        Me.WebsiteToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.WebsiteToolStripMenuItem.Text = "Website"
        '
        'ManualToolStripMenuItem
        '
        Me.ManualToolStripMenuItem.Name = "ManualToolStripMenuItem"
        Me.ManualToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.ManualToolStripMenuItem.Text = "Manual"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(190, 6)
        '
        'RD2000ParamManualToolStripMenuItem
        '
        Me.RD2000ParamManualToolStripMenuItem.Name = "RD2000ParamManualToolStripMenuItem"
        Me.RD2000ParamManualToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.RD2000ParamManualToolStripMenuItem.Text = "RD2000 Param Manual"
        Me.RD2000ParamManualToolStripMenuItem.Visible = False
        '
        'Firmware15UpdateToolStripMenuItem
        '
        Me.Firmware15UpdateToolStripMenuItem.Name = "Firmware15UpdateToolStripMenuItem"
        Me.Firmware15UpdateToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.Firmware15UpdateToolStripMenuItem.Text = "Firmware 1.5 Update"
        Me.Firmware15UpdateToolStripMenuItem.Visible = False
        '
        'MIDIImplimentationToolStripMenuItem
        '
        Me.MIDIImplimentationToolStripMenuItem.Name = "MIDIImplimentationToolStripMenuItem"
        Me.MIDIImplimentationToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.MIDIImplimentationToolStripMenuItem.Text = "MIDI Implimentation"
        Me.MIDIImplimentationToolStripMenuItem.Visible = False
        '
        'RD2000ManualToolStripMenuItem
        '
        Me.RD2000ManualToolStripMenuItem.Name = "RD2000ManualToolStripMenuItem"
        Me.RD2000ManualToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.RD2000ManualToolStripMenuItem.Text = "RD2000 Manual"
        Me.RD2000ManualToolStripMenuItem.Visible = False
        '
        'PrintPreviewDialog1
        '
        Me.PrintPreviewDialog1.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreviewDialog1.Enabled = True
        Me.PrintPreviewDialog1.Icon = CType(resources.GetObject("PrintPreviewDialog1.Icon"), System.Drawing.Icon)
        Me.PrintPreviewDialog1.Name = "PrintPreviewDialog1"
        Me.PrintPreviewDialog1.Visible = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Navy
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(852, 620)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "MidiToolBox Ver. 1.1.4"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents ToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents CloseToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents PrintDocument1 As Printing.PrintDocument
    Friend WithEvents PrintPreviewDialog1 As PrintPreviewDialog
    Friend WithEvents PageSetupDialog1 As PageSetupDialog
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents MidiToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SettingsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SynthToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents MidiPlayerToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Blue3ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents VPianoToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SNPianoToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToneWheelOrganToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ProgramEditToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents VioletSynthToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents RedSynthToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents YellowSynthToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SH1000ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As ToolStripSeparator
    Friend WithEvents OtherTonesToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SystemCommonToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SystemCommonToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents SystemCompressorToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents DelayToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SongRhythmToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ReverbToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents EqualisationToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ProgramZoneEditToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents FootControllersFCToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SysexToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents ProgramNameToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SceneMemoToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents KnobAssignmentsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ZonesIntExtToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents InternalZoneToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToneLibraryToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ProgramLibraryToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents ExternalZonePart1ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents TremoloToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ModulationFXToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents KeyboardToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem4 As ToolStripMenuItem
    Friend WithEvents WebsiteToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ManualToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As ToolStripSeparator
    Friend WithEvents RD2000ParamManualToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Firmware15UpdateToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents MIDIImplimentationToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents RD2000ManualToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents OpenToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents LenghtOfMainTextBoxDataInBytesToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ClearMainTextBoxToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents PasteFromWindowsClipboardToolStripMenuItem As ToolStripMenuItem
End Class
