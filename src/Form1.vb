''' <summary>
''' Shows the current time in two labels, refreshed by a timer, and offers menu items to close the
''' window, keep it on top, maximize it and recolour each label. On every Timer1 tick, the time is
''' formatted once and the same string is written to both labels, so the two displays always match.
''' The menu handlers share no state except the form's own properties.
''' </summary>
Public Class Form1

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub BeendenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BeendenToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub FarbeÄndernToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FarbeÄndernToolStripMenuItem.Click

    End Sub

    Private Sub AnToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AnToolStripMenuItem.Click
        ' Stays in effect until the matching Aus item clears it.
        Me.TopMost = True
    End Sub

    Private Sub AusToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AusToolStripMenuItem.Click
        Me.TopMost = False
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Declared without a type, so it is an Object that holds the formatted string.
        Dim zeit

        ' HH gives a 24-hour clock. The escaped colons stay literal instead of using the culture's
        ' time separator, so 2:05:09 pm shows as 14:05:09.
        zeit = Format(Now(), "HH\:mm\:ss")

        Me.Label1.Text = zeit
        Me.Label2.Text = zeit
    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click

    End Sub

    ''' <summary>
    ''' Each label has its own dialog, so each keeps its own last pick. On cancel, the label keeps
    ''' its colour.
    ''' </summary>
    Private Sub FarbeVonKleinerUhrzeitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FarbeVonKleinerUhrzeitToolStripMenuItem.Click
        If ColorDialog1.ShowDialog() = DialogResult.OK Then Label1.ForeColor = ColorDialog1.Color
    End Sub

    Private Sub FarbeVonGroßerAnzeigeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FarbeVonGroßerAnzeigeToolStripMenuItem.Click
        If ColorDialog2.ShowDialog() = DialogResult.OK Then Label2.ForeColor = ColorDialog2.Color
    End Sub

    Private Sub AnToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AnToolStripMenuItem1.Click
        Me.WindowState = FormWindowState.Maximized
    End Sub

    Private Sub AusToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AusToolStripMenuItem1.Click
        ' Normal restores the size and position the form had before it was maximized.
        Me.WindowState = FormWindowState.Normal
    End Sub
End Class
