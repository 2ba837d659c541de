''' <summary>
''' Tests Form1's menu commands by building the form, showing it and clicking its menu items through
''' PerformClick, then checking the form's state, and also start the built Minu.exe under mono to
''' check that it stays running. The clock test shifts the TZ environment variable so that local
''' time reads five o'clock, and restores it afterwards. The colour tests call PressWhenOpen before
''' each click, so that its timer can answer the modal colour dialog while the click is still
''' waiting.
''' </summary>
Public Class Form1Tests

    <Fact>
    Public Sub Start_MinuExeKeepsRunning()
        Dim exe = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Minu.exe")
        Using minu = Process.Start("mono", """" & exe & """")
            Try
                ' WaitForExit returns False only if the process is still running after 4000 ms.
                Assert.False(minu.WaitForExit(4000), "Minu.exe ended at once")
            Finally
                ' Kills the process so that it does not outlive the test.
                If Not minu.HasExited Then minu.Kill()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub Beenden_ClosesForm1()
        Dim form = New Form1()
        form.Show()
        form.BeendenToolStripMenuItem.PerformClick()
        Assert.True(form.IsDisposed)
    End Sub

    <Fact>
    Public Sub InVordergrund_AnSetsTopMost_AusClearsIt()
        Using form = New Form1()
            form.Show()
            form.AnToolStripMenuItem.PerformClick()
            Assert.True(form.TopMost)
            form.AusToolStripMenuItem.PerformClick()
            Assert.False(form.TopMost)
        End Using
    End Sub

    <Fact>
    Public Sub Maximieren_AnMaximizes_AusRestores()
        Using form = New Form1()
            form.Show()
            form.AnToolStripMenuItem1.PerformClick()
            Assert.Equal(FormWindowState.Maximized, form.WindowState)
            form.AusToolStripMenuItem1.PerformClick()
            Assert.Equal(FormWindowState.Normal, form.WindowState)
        End Using
    End Sub

    <Fact>
    Public Sub Uhr_BothLabelsShowOneTimeAsHHmmss()
        ' Moves local time to five o'clock, where an unpadded hour would read "5:".
        Dim offset = (29 - Date.UtcNow.Hour) Mod 24
        If offset > 14 Then offset -= 24
        ' Etc/GMT names use the opposite sign, so an offset of -5 gives "Etc/GMT+5", which is
        ' UTC-5, and 10:00 UTC becomes 05:00 local.
        Environment.SetEnvironmentVariable("TZ", "Etc/GMT" & If(offset > 0, "-", "+") & Math.Abs(offset))
        ' Clears the cached local zone so that Date.Now picks up the new TZ.
        TimeZoneInfo.ClearCachedData()
        Try
            Using form = New Form1()
                form.Show()
                Dim deadline = Date.UtcNow.AddSeconds(5)
                ' Pumps messages so the form's updates can run, until Label1 leaves its starting
                ' text or five seconds pass.
                While form.Label1.Text = "Uhrzeit" AndAlso Date.UtcNow < deadline
                    Application.DoEvents()
                End While
                Assert.Equal(form.Label1.Text, form.Label2.Text)
                Dim shown = Date.ParseExact(form.Label1.Text, "HH\:mm\:ss", Nothing)
                ' Allows for the wait and for the seconds that the shown time drops.
                Assert.InRange((Date.Now - shown).TotalSeconds, -1, 5)
            End Using
        Finally
            Environment.SetEnvironmentVariable("TZ", Nothing)
            TimeZoneInfo.ClearCachedData()
        End Try
    End Sub

    <Fact>
    Public Sub FarbeAendern_OkGivesEachLabelItsDialogsColor()
        Using form = New Form1()
            form.Show()
            form.ColorDialog1.Color = Drawing.Color.Red
            form.ColorDialog2.Color = Drawing.Color.Blue
            PressWhenOpen("OK")
            form.FarbeVonKleinerUhrzeitToolStripMenuItem.PerformClick()
            PressWhenOpen("OK")
            form.FarbeVonGroßerAnzeigeToolStripMenuItem.PerformClick()
            ' Compares ARGB values, because Color equality also compares whether a colour is a
            ' named colour.
            Assert.Equal(Drawing.Color.Red.ToArgb(), form.Label1.ForeColor.ToArgb())
            Assert.Equal(Drawing.Color.Blue.ToArgb(), form.Label2.ForeColor.ToArgb())
        End Using
    End Sub

    <Fact>
    Public Sub FarbeAendern_CancelKeepsTheLabelsColor()
        Using form = New Form1()
            form.Show()
            Dim before = form.Label1.ForeColor
            ' Sets Lime while the dialog is open, so the label would turn Lime if Cancel still
            ' applied the dialog's colour.
            PressWhenOpen("Cancel", Sub() form.ColorDialog1.Color = Drawing.Color.Lime)
            form.FarbeVonKleinerUhrzeitToolStripMenuItem.PerformClick()
            Assert.Equal(before, form.Label1.ForeColor)
        End Using
    End Sub

    ' Once the menu item has opened its modal dialog, runs whileOpen and presses the dialog's button.
    Private Shared Sub PressWhenOpen(buttonText As String, Optional whileOpen As Action = Nothing)
        Dim timer = New Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   ' Looks only at the direct child controls of each open form.
                                   Dim button = Application.OpenForms.Cast(Of Form)().SelectMany(Function(open) open.Controls.OfType(Of Button)()).FirstOrDefault(Function(b) b.Text = buttonText)
                                   ' The dialog is not open yet, so the timer tries again on its
                                   ' next tick.
                                   If button Is Nothing Then Return
                                   ' Disposing the timer stops it, so the button is pressed only
                                   ' once.
                                   timer.Dispose()
                                   whileOpen?.Invoke()
                                   button.PerformClick()
                               End Sub
        timer.Start()
    End Sub
End Class
