' The Tone Library, reached through Form1's handler for it.
Public Class ToneLibraryTests

    Private Shared Function OpenTones(main As Global.RD2000.Form1) As Global.RD2000.Tones
        main.ToneLibraryToolStripMenuItem.PerformClick()
        ' adatarow is module-wide; setting it back to 1 keeps an earlier test's search from
        ' carrying over.
        adatarow = 1
        Return Forms.Tones
    End Function

    Private Shared Sub ClickRow(tones As Global.RD2000.Tones, row As Integer)
        ' OnCellClick is protected, so reflection is used to raise CellClick as a click on column
        ' 0 of the row would.
        Dim onCellClick = GetType(DataGridView).GetMethod("OnCellClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        onCellClick.Invoke(tones.DataGridView1, {New DataGridViewCellEventArgs(0, row)})
    End Sub

    <Fact>
    Sub ClickingAToneRowSendsItsBankAndProgramToZone1()
        OnUi(Sub(main)
                 Dim tones = OpenTones(main)
                 Assert.Equal(1442, tones.DataGridView1.Rows.Count)
                 Forms.FrmMain.lstMidiOut.SelectedIndex = 0
                 ClickRow(tones, 0)
                 ' Row 0 is the title row, so clicking it sends nothing.
                 Assert.Empty(Sent())
                 ClickRow(tones, 130)
                 Forms.FrmMain.cmdCloseMidi.PerformClick()
                 Assert.Equal("1  2", tones.Label1.Text)
                 ' Row 130 sends three DT1 messages to the Zone 1 block. The last checksum is
                 ' 0x10+0x20+0x22+0x01 = 83, and 128 - 83 = 45 = 0x2D.
                 Assert.Equal({"F0 41 10 00 00 75 12 10 00 20 20 54 5C F7",
                               "F0 41 10 00 00 75 12 10 00 20 21 01 2E F7",
                               "F0 41 10 00 00 75 12 10 00 20 22 01 2D F7"}, Sent())
             End Sub)
    End Sub

    <Fact>
    Sub SearchHighlightsTheNextMatchAndGoesOnFromTheRowAfter()
        OnUi(Sub(main)
                 Dim tones = OpenTones(main)
                 tones.TextBox1.Text = "TONE 13"
                 tones.Button1.PerformClick()
                 Assert.Equal(Color.Yellow, tones.DataGridView1(1, 13).Style.BackColor)
                 ' Each match leaves adatarow one past the matched row, so the second click
                 ' searches on from row 14, matches row 130 and leaves 131.
                 Assert.Equal(13, tones.DataGridView1.CurrentCell.RowIndex)
                 tones.Button1.PerformClick()
                 Assert.Equal(Color.Yellow, tones.DataGridView1(1, 130).Style.BackColor)
                 Assert.Equal(131, adatarow)

                 tones.TextBox1.Text = "no such tone"
                 tones.Button1.PerformClick()
                 ' A search that finds no match moves neither adatarow nor the current cell.
                 Assert.Equal(131, adatarow)
                 Assert.Equal(130, tones.DataGridView1.CurrentCell.RowIndex)
             End Sub)
    End Sub

    <Fact>
    Sub ResetEmptiesTheTextWhitensTheCellsAndRestartsAtRow1()
        OnUi(Sub(main)
                 Dim tones = OpenTones(main)
                 tones.TextBox1.Text = "Tone 1441"
                 tones.Button1.PerformClick()
                 tones.Button2.PerformClick()
                 Assert.Equal("", tones.TextBox1.Text)
                 ' Row 1441 was highlighted by the search just before, so this shows that the
                 ' reset clears a highlight.
                 Assert.Equal(Color.White, tones.DataGridView1(1, 1441).Style.BackColor)
                 Assert.Equal(1, adatarow)
             End Sub)
    End Sub
End Class
