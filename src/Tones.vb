' A form that loads Tones.csv into a grid, sends three Progedit.Sysex calls when a data row is
' clicked, and searches the grid text. Before each Sysex call it sets the shared sysxa to sysxe
' values. Searching resumes from adatarow, which Button2 resets.
Partial Public Class Tones
    Inherits System.Windows.Forms.Form

    Friend WithEvents DataGridView1 As DataGridView
    Friend WithEvents Label1 As Label
    Friend WithEvents TextBox1 As TextBox

    Private Sub Tones_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' One grid row per line of Tones.csv; its title line becomes row 0.
        For Each line In IO.File.ReadAllLines(IO.Path.Combine(My.Application.Info.DirectoryPath, "Tones.csv"))
            DataGridView1.Rows.Add(line.Split(","c))
        Next
    End Sub

    Private Sub DataGridView1_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick


        ' Row 0 holds the CSV title line, so clicking it (or a header, which gives -1) sends
        ' nothing.
        If e.RowIndex > 0 Then
            ' Each message follows the same order: clear Progedit.TextBox1, set all five sysx
            ' values, then call Sysex.
            Progedit.TextBox1.Text = ""

            sysxa = &H10
            sysxb = 0
            sysxc = sysxc1
            sysxd = &H20
            sysxe = 84
            Progedit.Sysex()

            Progedit.TextBox1.Text = ""
            sysxa = &H10
            sysxb = 0
            sysxc = sysxc1
            sysxd = &H21
            sysxe = CInt(DataGridView1.Rows.Item(e.RowIndex).Cells(5).Value)
            Progedit.Sysex()

            Progedit.TextBox1.Text = ""
            sysxa = &H10
            sysxb = 0
            sysxc = sysxc1
            sysxd = &H22
            ' Column 6 is sent one lower than it is shown. For example, 3 sends 2, while Label1
            ' still shows 3.
            sysxe = CInt(DataGridView1.Rows.Item(e.RowIndex).Cells(6).Value - 1)
            Progedit.Sysex()

            Label1.Text = DataGridView1.Rows.Item(e.RowIndex).Cells(5).Value & "  " & DataGridView1.Rows.Item(e.RowIndex).Cells(6).Value
        End If

    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Dim str As String = TextBox1.Text
        ' search through the first seven columns
        For rowidx = adatarow To 1441
            For colidx = 0 To 6
                ' Case is ignored. Only the first matching column in a row is highlighted.
                If DataGridView1(colidx, rowidx).Value.ToString.ToLower.Contains(str.ToLower) Then

                    ' change the backcolor of the first cell that contains matched string
                    DataGridView1.Item(colidx, rowidx).Style.BackColor = Color.Yellow
                    DataGridView1.CurrentCell = DataGridView1.Rows(rowidx).Cells(0)
                    adatarow = rowidx + 1
                    Exit Sub
                End If
            Next


        Next
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        TextBox1.Text = ""
        For rowidx = 1 To 1441
            For colidx = 0 To 6
                DataGridView1.Item(colidx, rowidx).Style.BackColor = Color.White
            Next

        Next
        ' The next search restarts below the title row.
        adatarow = 1
    End Sub
End Class
