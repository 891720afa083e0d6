<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FrmMain
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.lstMidiOut = New System.Windows.Forms.ListBox()
        Me.cmdCloseMidi = New System.Windows.Forms.Button()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TxtMidi = New System.Windows.Forms.RichTextBox()
        Me.SuspendLayout()
        '
        'lstMidiOut
        '
        Me.lstMidiOut.Location = New System.Drawing.Point(12, 12)
        Me.lstMidiOut.Name = "lstMidiOut"
        Me.lstMidiOut.Size = New System.Drawing.Size(250, 69)
        '
        'cmdCloseMidi
        '
        Me.cmdCloseMidi.Location = New System.Drawing.Point(272, 12)
        Me.cmdCloseMidi.Name = "cmdCloseMidi"
        Me.cmdCloseMidi.Size = New System.Drawing.Size(90, 23)
        Me.cmdCloseMidi.Text = "Close Midi"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(12, 90)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(350, 20)
        '
        'TxtMidi
        '
        Me.TxtMidi.Location = New System.Drawing.Point(12, 118)
        Me.TxtMidi.Name = "TxtMidi"
        Me.TxtMidi.Size = New System.Drawing.Size(350, 200)
        '
        'FrmMain
        '
        Me.ClientSize = New System.Drawing.Size(374, 330)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.lstMidiOut, Me.cmdCloseMidi, Me.TextBox2, Me.TxtMidi})
        Me.Name = "FrmMain"
        Me.Text = "Midi Settings"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lstMidiOut As ListBox
    Friend WithEvents cmdCloseMidi As Button
    Friend WithEvents TextBox2 As TextBox
    Friend WithEvents TxtMidi As RichTextBox
End Class
